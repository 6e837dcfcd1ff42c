Imports FZ_CustomControl

''' <summary>
''' 019 ColorData: region, colour or mono, reference colour, limits, test measurement.
''' </summary>
Public Class ColorDataUITests

    ''' <summary>
    ''' Each call builds a new ColorData form, and the tests pass it as the factory argument to Run
    ''' and Open.
    ''' </summary>
    Private Shared Function Make() As ColorData_UI.NormalForm
        Return New ColorData_UI.NormalForm()
    End Function

    <Fact>
    Public Sub RegionIsKept()
        ' The prepare step stores a one-word figure {4}, whose upper 16 bits are 0 (4 >> 16 = 0),
        ' so reading 1 there afterwards shows the region drawn through figsetAria was written to
        ' figure 0.
        Dim unit As Integer = Run("ColorData", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figsetAria"), Find(Of SetupImageWindow)(f, "imgMain")),
                                  prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub ColourAndMonoSwitch()
        Dim before As Double = 0
        Dim unit As Integer = Run("ColorData", AddressOf Make, Sub(f)
                                                                  ' The unit number is only known inside the action,
                                                                  ' from ProcItemForm.Initialize.unitNo, so the colour
                                                                  ' mode is read there while the form is open, before
                                                                  ' the button is pressed.
                                                                  before = GetN(ProcItemForm.Initialize.unitNo, "cameraColor")
                                                                  Click(Find(Of Control)(f, "btnMonoColor"))
                                                              End Sub)
        Dim after As Double = GetN(unit, "cameraColor")
        ' Pressing btnMonoColor must change cameraColor, and the new value must be one of the two
        ' modes, 1 or 2.
        Assert.NotEqual(before, after)
        Assert.Contains(after, {1.0, 2.0})
    End Sub

    <Fact>
    Public Sub ReferenceColourIsSetByTheCore()
        Dim unit As Integer = NewUnit("ColorData")
        ' Starting autoReference at -1 makes the 0 read after the click show that the button wrote
        ' it.
        SetN(unit, "autoReference", -1)
        Dim form As ColorData_UI.NormalForm = Open(unit, AddressOf Make)
        ' The reference values are set after the form has loaded, so colsetReference can only show
        ' 200 and 30 if the click read them back from the unit.
        SetN(unit, "referenceR", 200)
        SetN(unit, "referenceB", 30)
        Click(Find(Of Control)(form, "btnReference"))
        Assert.Equal(0.0, GetN(unit, "autoReference"))
        Assert.Equal(200, Find(Of ColorSetControl)(form, "colsetReference").R)
        Assert.Equal(30, Find(Of ColorSetControl)(form, "colsetReference").B)
        Finish(form, "btnCancel")
    End Sub

    <Fact>
    Public Sub LimitsAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("ColorData", AddressOf Make, Sub(f)
                                                                      ' On OK the test expects limAveColor's upper value
                                                                      ' in upperDifference and limAveDiff's in
                                                                      ' monoUpperDiffrence; on Cancel the prepared 99 and
                                                                      ' the unit's starting 0 must remain.
                                                                      Find(Of LimitBox)(f, "limAveColor").UppValue = 60
                                                                      Find(Of LimitBox)(f, "limAveDiff").UppValue = 25
                                                                  End Sub, button, Sub(u) SetN(u, "upperDifference", 99))
            Assert.Equal(If(button = "btnOK", 60.0, 99.0), GetN(unit, "upperDifference"))
            Assert.Equal(If(button = "btnOK", 25.0, 0.0), GetN(unit, "monoUpperDiffrence"))
        Next
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        Dim unit As Integer = NewUnit("ColorData")
        Dim form As ColorData_UI.NormalForm = Open(unit, AddressOf Make)
        ' The results are set after opening, and the labels must show them with four decimals: 1.5
        ' as "1.5000" and 2 as "2.0000".
        SetN(unit, "difference", 1.5)
        SetN(unit, "monoDeviation", 2)
        Click(Find(Of Control)(form, "btnMeassure"))
        Assert.Equal("1.5000", Find(Of Control)(form, "lblAverage").Text)
        Assert.Equal("2.0000", Find(Of Control)(form, "lblDiffDev").Text)
        Finish(form, "btnCancel")
    End Sub

End Class
