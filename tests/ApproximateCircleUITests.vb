Imports FZ_CustomControl

''' <summary>
''' 018 ApproximateCircle: point count and method, point expressions, output coordinates.
''' </summary>
Public Class ApproximateCircleUITests

    ''' <summary>
    ''' Passed to Run as the form factory; each call builds a new form, so no test shares a form
    ''' with another.
    ''' </summary>
    Private Shared Function Make() As ApproximateCircle_UI.NormalForm
        Return New ApproximateCircle_UI.NormalForm()
    End Function

    <Fact>
    Public Sub PointCountAndMethodAreKeptOnOkAndDroppedOnCancel()
        ' Cancel runs first, then OK, each on a unit whose method is prepared to 0. pointNum is
        ' not prepared, so the Cancel case also relies on it starting at 0.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("ApproximateCircle", AddressOf Make, Sub(f)
                                                                              ' Clicking rdoCalc is what turns method into 1, as
                                                                              ' the OK assertion below checks.
                                                                              Find(Of RadioButton)(f, "rdoCalc").PerformClick()
                                                                              Find(Of ValueSetControl)(f, "valPoints").Value = 5
                                                                              ' Expression input opens for the points counted.
                                                                              Assert.True(Find(Of CalculationBox)(f, "calY4").Enabled)
                                                                              ' With five points set, calY4 is still enabled and
                                                                              ' calX5 is not, so the last box in use carries index
                                                                              ' 4.
                                                                              Assert.False(Find(Of CalculationBox)(f, "calX5").Enabled)
                                                                          End Sub, button, Sub(u) SetN(u, "method", 0))
            Assert.Equal(If(button = "btnOK", 1.0, 0.0), GetN(unit, "method"))
            Assert.Equal(If(button = "btnOK", 5.0, 0.0), GetN(unit, "pointNum"))
        Next
    End Sub

    <Fact>
    Public Sub PointExpressionsAreKept()
        ' method 1 and pointNum 3 are prepared so that point 2 is already in use when its Y
        ' expression is entered.
        Dim unit As Integer = Run("ApproximateCircle", AddressOf Make, Sub(f) EnterExpression(Find(Of CalculationBox)(f, "calY2"), "U0.Y+1"),
                                  prepare:=Sub(u)
                                               SetN(u, "method", 1)
                                               SetN(u, "pointNum", 3)
                                           End Sub)
        ' The expression is kept exactly as typed and read back as text with GetS, not as a number
        ' with GetN.
        Assert.Equal("U0.Y+1", GetS(unit, "setupData5"))
    End Sub

    <Fact>
    Public Sub OutputCoordinatesAreKept()
        ' No button is given here, yet the click is expected to be saved, so this Run keeps the
        ' edits.
        Dim unit As Integer = Run("ApproximateCircle", AddressOf Make, Sub(f) Find(Of RadioButton)(f, "rdoCalibOn").PerformClick(), prepare:=Sub(u) SetN(u, "calibration", 0))
        Assert.Equal(1.0, GetN(unit, "calibration"))
    End Sub

End Class
