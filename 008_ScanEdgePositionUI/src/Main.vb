Imports ProcItemForm

''' <summary>
''' Runs the form that BeginSetupUnit's result selects, normal or nonstop, then calls EndSetupUnit;
''' any other result runs no form.
''' </summary>
Module Main
    Sub main()
        Select Case Initialize.BeginSetupUnit()
            Case Initialize.operateNormal
                Application.Run(New NormalForm)
            Case Initialize.operateNonstop
                Application.Run(New NonstopForm)
        End Select
        Initialize.EndSetupUnit()
    End Sub
End Module
