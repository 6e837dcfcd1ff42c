Imports ProcItemForm

Module Main
    Sub main()
        Select Case Initialize.BeginSetupUnit()
            Case Initialize.operateNormal 'The current .exe file is the run after selecting a new unit.
                Application.Run(New NormalForm)
            Case Initialize.operateNonstop 'The current .exe file is the run after clicking cancel.
        End Select
        ' Runs for every result, after NormalForm closes when one opened.
        Initialize.EndSetupUnit()
    End Sub
End Module
