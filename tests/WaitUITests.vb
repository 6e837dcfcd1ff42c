Imports FZ_CustomControl

''' <summary>
''' 011 Wait: the waiting time.
''' </summary>
Public Class WaitUITests

    <Fact>
    Public Sub WaitingTimeIsKeptOnOkAndDroppedOnCancel()
        ' The same unit serves both passes, so Cancel, which runs first, must leave 100 in place,
        ' and OK then writes 500.
        Dim unit As Integer = NewUnit("Wait")
        SetN(unit, "waitingTime", 100)
        For Each button As String In {"btnCancel", "btnOK"}
            Dim form As Wait_UI.NormalForm = Open(unit, Function() New Wait_UI.NormalForm())
            Find(Of NumericBox)(form, "numWaitTime").Value = 500
            Finish(form, button)
            Assert.Equal(If(button = "btnOK", 500.0, 100.0), GetN(unit, "waitingTime"))
        Next
    End Sub

End Class
