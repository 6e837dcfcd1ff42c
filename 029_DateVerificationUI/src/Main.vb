Imports ProcItemForm

Module Main
    Sub main()
        Select Case Initialize.BeginSetupUnit()
            Case 0 'The current .exe file is the run after selecting a new unit.
                Application.Run(New NormalForm)
            Case 1 'The current .exe file is the run after clicking cancel.
        End Select
        ' Runs for every result, after NormalForm closes when one opened.
        Initialize.EndSetupUnit()
    End Sub
End Module
