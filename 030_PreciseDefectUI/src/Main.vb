Imports ProcItemForm

Module Main
    Sub main()
        Select Case Initialize.BeginSetupUnit()
            Case Initialize.operateNormal 'The unit is set up in normal mode.
                Application.Run(New NormalForm)
            Case Initialize.operateNonstop 'Nonstop adjustment: this part has no NonstopForm.
        End Select
        ' Runs for every result, after the form closes when one opened.
        Initialize.EndSetupUnit()
    End Sub
End Module
