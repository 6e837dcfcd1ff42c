Imports ProcItemForm

Module Main
    Sub main()
        ' Only a NonstopForm exists here; it sets the limits in both modes.
        Select Case Initialize.BeginSetupUnit()
            Case Initialize.operateNormal, Initialize.operateNonstop
                Application.Run(New NonstopForm)
        End Select
        Initialize.EndSetupUnit()
    End Sub
End Module
