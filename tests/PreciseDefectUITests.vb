Imports FZ_CustomControl

''' <summary>
''' 030 PreciseDefect: region, element parameters, area judgement, tap position, test measurement.
''' </summary>
Public Class PreciseDefectUITests

    ''' <summary>
    ''' Passed to Run by the NormalForm tests, so each run builds its own form.
    ''' </summary>
    Private Shared Function Make() As PreciseDefect_UI.NormalForm
        Return New PreciseDefect_UI.NormalForm()
    End Function

    <Fact>
    Public Sub RegionIsKept()
        ' Figure 0 is seeded as {4}, and 4 >> 16 is 0. A 1 in the upper half afterwards can
        ' therefore only come from the region drawn on imgMain being stored.
        Dim unit As Integer = Run("PreciseDefect", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figRegion"), Find(Of SetupImageWindow)(f, "imgMain")),
                                  prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub ElementParametersAreKeptOnOkAndDroppedOnCancel()
        ' Only xElmSize is seeded (5), so after Cancel the other two values read back as 0.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("PreciseDefect", AddressOf Make, Sub(f)
                                                                          Find(Of ValueSetControl)(f, "vsxElmSize").Value = 12
                                                                          Find(Of ValueSetControl)(f, "vsyCompPitch").Value = 3
                                                                          ' A checked box is stored as 1.0 in direction8, as
                                                                          ' the last assert expects.
                                                                          Find(Of CheckBox)(f, "cbdirection8").CheckState = CheckState.Checked
                                                                      End Sub, button, Sub(u) SetN(u, "xElmSize", 5))
            Dim kept As Boolean = button = "btnOK"
            Assert.Equal(If(kept, 12.0, 5.0), GetN(unit, "xElmSize"))
            Assert.Equal(If(kept, 3.0, 0.0), GetN(unit, "yCompPitch"))
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "direction8"))
        Next
    End Sub

    <Fact>
    Public Sub AreaJudgementIsKept()
        Dim unit As Integer = Run("PreciseDefect", AddressOf Make, Sub(f)
                                                                      Dim slider As SliderSet = Find(Of SliderSet)(f, "sldAreaJudge")
                                                                      ' Areas are measured in a region of areas, here a rectangle.
                                                                      DrawRegion(Find(Of FigureSetControl)(f, "figRegion"), Find(Of SetupImageWindow)(f, "imgMain"))
                                                                      ' The slider is disabled until area measurement is
                                                                      ' checked, so its value is set only after the check
                                                                      ' box is ticked.
                                                                      Assert.False(slider.Enabled)
                                                                      Assert.True(Find(Of CheckBox)(f, "chkMeasArea").Enabled)
                                                                      Find(Of CheckBox)(f, "chkMeasArea").CheckState = CheckState.Checked
                                                                      Assert.True(slider.Enabled)
                                                                      ' The slider's Measurement goes to areaJudge and the
                                                                      ' numeric box's Value goes to upperArea.
                                                                      slider.Measurement = 40
                                                                      Find(Of NumericBox)(f, "numAreaJudge").Value = 250
                                                                  End Sub)
        Assert.Equal(1.0, GetN(unit, "measArea"))
        Assert.Equal(40.0, GetN(unit, "areaJudge"))
        Assert.Equal(250.0, GetN(unit, "upperArea"))
    End Sub

    <Fact>
    Public Sub TappedPositionIsPassedToTheUnit()
        ' Filled inside the form action and compared after Run returns, once the unit holds the
        ' tap.
        Dim expected As Point
        Dim unit As Integer = Run("PreciseDefect", AddressOf Make, Sub(f)
                                                                      Dim img As SetupImageWindow = Find(Of SetupImageWindow)(f, "imgMain")
                                                                      ' The last point pressed is the middle of the drag.
                                                                      expected = img.GetLawPoint(80, 70)
                                                                      ' A drag from (60, 50) to (100, 90) has its middle
                                                                      ' at (80, 70), which GetLawPoint turned into the
                                                                      ' expected point.
                                                                      Drag(img, 60, 50, 100, 90)
                                                                  End Sub, prepare:=Sub(u)
                                                                                        ' tapX and tapY are seeded with -1, so a match can
                                                                                        ' only come from the tap being written.
                                                                                        SetN(u, "tapX", -1)
                                                                                        SetN(u, "tapY", -1)
                                                                                    End Sub)
        Assert.Equal(CDbl(expected.X), GetN(unit, "tapX"))
        Assert.Equal(CDbl(expected.Y), GetN(unit, "tapY"))
        ' Rules out both sides still being the seeded -1.
        Assert.True(expected.X >= 0)
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        ' The results are written to the unit the form opened with, read through
        ' ProcItemForm.Initialize.unitNo, after the form is up.
        Run("PreciseDefect", AddressOf Make, Sub(f)
                                                SetN(ProcItemForm.Initialize.unitNo, "defect", 1.5)
                                                SetN(ProcItemForm.Initialize.unitNo, "area", 20)
                                                ' btnMease is used as it stands. The click writes 0
                                                ' to autoMeasure over the seeded -1 and shows defect
                                                ' 1.5 as "1.5000" and area 20 as "20.0000".
                                                Click(Find(Of Control)(f, "btnMease"))
                                                Assert.Equal(0.0, GetN(ProcItemForm.Initialize.unitNo, "autoMeasure"))
                                                Assert.Equal("1.5000", Find(Of Control)(f, "lblCondDefValue").Text)
                                                Assert.Equal("20.0000", Find(Of Control)(f, "lblCondAreaValue").Text)
                                            End Sub, prepare:=Sub(u) SetN(u, "autoMeasure", -1))
    End Sub

End Class
