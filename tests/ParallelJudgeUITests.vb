Imports FZ_CustomControl

''' <summary>
''' 013 ParallelJudge: limits of its 16 expressions (its only form, the NonstopForm).
''' </summary>
Public Class ParallelJudgeUITests

    ''' <summary>
    ''' Each pass runs on the unit that Run returns, Cancel first and then OK. The prepare action
    ''' seeds upperCalc15 with 50, so the two outcomes can be told apart by that value.
    ''' </summary>
    <Fact>
    Public Sub ExpressionLimitsAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("ParallelJudge", Function() New ParallelJudge_UI.NonstopForm(), Sub(f)
                                                                                                          ' The seeded 50 must already show in the last limit
                                                                                                          ' box, so the form has read the unit's data by the
                                                                                                          ' time the action runs.
                                                                                                          Assert.Equal(50.0, Find(Of LimitBox)(f, "limValue15").UppValue)
                                                                                                          Find(Of LimitBox)(f, "limValue0").LowValue = -3
                                                                                                          Find(Of LimitBox)(f, "limValue15").UppValue = 70
                                                                                                      End Sub, button, Sub(u) SetN(u, "upperCalc15", 50))
            ' lowerCalc0 is never seeded, so Cancel leaves it at 0 while OK stores the -3 that was
            ' typed.
            Assert.Equal(If(button = "btnOK", -3.0, 0.0), GetN(unit, "lowerCalc0"))
            Assert.Equal(If(button = "btnOK", 70.0, 50.0), GetN(unit, "upperCalc15"))
        Next
    End Sub

End Class
