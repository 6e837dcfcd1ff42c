''' <summary>
''' 020 ElapsedTime: its form opens and closes for the unit (it has nothing to set).
''' </summary>
Public Class ElapsedTimeUITests

    <Fact>
    Public Sub FormOpensAndClosesWithOk()
        Dim unit As Integer = NewUnit("ElapsedTime")
        Dim form As ElapsedTime_UI.NormalForm = Open(unit, Function() New ElapsedTime_UI.NormalForm())
        Assert.True(form.Visible)
        Click(Find(Of Control)(form, "btnOK"))
        Assert.False(form.Visible)
        Assert.Equal(1, ProcItemForm.Initialize.exitMode)
        form.Dispose()
        ProcItemForm.Initialize.EndSetupUnit()
    End Sub

End Class
