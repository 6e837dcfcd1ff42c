Imports ProcItemForm

''' <summary>
''' Runs NormalForm only when BeginSetupUnit returns operateNormal; any other result skips the form,
''' and EndSetupUnit runs either way.
''' </summary>
Module Main
    Sub main()
        Select Case Initialize.BeginSetupUnit()
            Case Initialize.operateNormal
                Application.Run(New NormalForm)
        End Select
        Initialize.EndSetupUnit()
    End Sub
End Module
