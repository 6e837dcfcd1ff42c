Imports FZ_CustomControl

''' <summary>
''' 001 LabelData: label unit and number, area and centre-of-gravity limits, output settings, test
''' measurement.
''' </summary>
Public Class LabelDataUITests

    ''' <summary>
    ''' Passed to Run and Open by address, so each test builds a fresh form.
    ''' </summary>
    Private Shared Function Make() As LabelData_UI.NormalForm
        Return New LabelData_UI.NormalForm()
    End Function

    ''' <summary>
    ''' labelUnit is seeded with -1, so reading 0 afterwards shows that the form wrote the chosen
    ''' unit; label number 7 is checked alongside.
    ''' </summary>
    <Fact>
    Public Sub LabelUnitAndNumberAreKept()
        Dim unit As Integer = Run("LabelData", AddressOf Make, Sub(f)
                                                                  Find(Of UnitComboBox)(f, "UnitcmbUnit").ItemNo = 0
                                                                  Find(Of NumericBox)(f, "numLabelNumber").Value = 7
                                                              End Sub, prepare:=Sub(u) SetN(u, "labelUnit", -1))
        Assert.Equal(0.0, GetN(unit, "labelUnit"))
        Assert.Equal(7.0, GetN(unit, "labelNo"))
    End Sub

    ''' <summary>
    ''' Three limits are set through their LimitBoxes. Only upperArea is seeded (100), so Cancel
    ''' expects 100 there and 0 for both gravity limits, while OK expects 5000, -10 and 20.
    ''' </summary>
    <Fact>
    Public Sub AreaAndGravityLimitsAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("LabelData", AddressOf Make, Sub(f)
                                                                      Find(Of LimitBox)(f, "limArea").UppValue = 5000
                                                                      Find(Of LimitBox)(f, "limPointX").LowValue = -10
                                                                      Find(Of LimitBox)(f, "limPointY").UppValue = 20
                                                                  End Sub, button, Sub(u) SetN(u, "upperArea", 100))
            Assert.Equal(If(button = "btnOK", 5000.0, 100.0), GetN(unit, "upperArea"))
            Assert.Equal(If(button = "btnOK", -10.0, 0.0), GetN(unit, "lowerGravityX"))
            Assert.Equal(If(button = "btnOK", 20.0, 0.0), GetN(unit, "upperGravityY"))
        Next
    End Sub

    <Fact>
    Public Sub TypedLimitIsTakenByAClickOnOkAndDroppedByCancel()
        ' Typed into the upper area box, no Enter, then the button clicked (the focus
        ' stays in the box).
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("LabelData", AddressOf Make, Sub(f)
                                                                      ' The last NumericBox in the LimitBox is taken as
                                                                      ' the upper limit, and its TextBox is the field the
                                                                      ' text goes into.
                                                                      Dim upper As NumericBox = Find(Of LimitBox)(f, "limArea").Controls.OfType(Of NumericBox)().Last()
                                                                      Dim typed As TextBox = upper.Controls.OfType(Of TextBox)().First()
                                                                      ' The form is activated before the focus is set so
                                                                      ' that the focus can land in the text box, and the
                                                                      ' assertion confirms that it did.
                                                                      f.Activate()
                                                                      typed.Focus()
                                                                      typed.Text = "77"
                                                                      Assert.True(typed.Focused)
                                                                  End Sub, button, Sub(u) SetN(u, "upperArea", 100))
            ' OK must take the 77 still sitting in the focused box, and Cancel keeps the seeded
            ' 100.
            Assert.Equal(If(button = "btnOK", 77.0, 100.0), GetN(unit, "upperArea"))
        Next
    End Sub

    <Fact>
    Public Sub OutputSettingsAreKept()
        ' Turning calibration on and choosing rdoUndo are expected to store 1 in both calibration
        ' and overallJudge.
        Dim unit As Integer = Run("LabelData", AddressOf Make, Sub(f)
                                                                  Find(Of RadioButton)(f, "rdoCalibOn").PerformClick()
                                                                  Find(Of RadioButton)(f, "rdoUndo").PerformClick()
                                                              End Sub)
        Assert.Equal(1.0, GetN(unit, "calibration"))
        Assert.Equal(1.0, GetN(unit, "overallJudge"))
    End Sub

    ''' <summary>
    ''' The form is opened directly on a new unit instead of through Run. Results and limits are
    ''' written into the unit after the form is open, and only then is the measure button clicked.
    ''' </summary>
    <Fact>
    Public Sub TestMeasurementShowsTheUnitsResults()
        Dim unit As Integer = NewUnit("LabelData")
        Dim form As LabelData_UI.NormalForm = Open(unit, AddressOf Make)
        SetN(unit, "area", 123.5)
        SetN(unit, "gravityX", 4)
        SetN(unit, "lowerArea", 0)
        SetN(unit, "upperArea", 100)
        Click(Find(Of Control)(form, "btnMeassure"))
        ' The labels show four decimals: 123.5 appears as 123.5000 and 4 as 4.0000.
        Assert.Equal("123.5000", Find(Of Control)(form, "lblArea").Text)
        Assert.Equal("4.0000", Find(Of Control)(form, "lblPointX").Text)
        ' The test measurement judged the unit: its area lies above its upper limit.
        Assert.Equal(-1, FZ_FormBase.FZ_FormBase.GetUnitJudge(unit))
        ' The form is closed with Cancel, and nothing it stores is checked here.
        Finish(form, "btnCancel")
    End Sub

End Class
