Imports FZ_CustomControl

''' <summary>
''' 008 ScanEdgePosition: NormalForm's region and scan lines, per-area on/off, edge settings,
''' levels, limits, output; NonstopForm's limits.
''' </summary>
Public Class ScanEdgePositionUITests

    ''' <summary>
    ''' Passed to Run by the NormalForm tests, so each run builds its own form.
    ''' </summary>
    Private Shared Function Make() As ScanEdgePosition_UI.NormalForm
        Return New ScanEdgePosition_UI.NormalForm()
    End Function

    <Fact>
    Public Sub RegionIsKept()
        ' The seeded figure {4} has 0 in its upper half (4 >> 16), so the 1 asserted below comes
        ' from the drawn region.
        Dim unit As Integer = Run("ScanEdgePosition", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figsetArea"), Find(Of SetupImageWindow)(f, "imgMain")),
                                  prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub ScanLinesAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' scanLines is seeded with 3, which Cancel leaves in place while OK stores 8.
            Dim unit As Integer = Run("ScanEdgePosition", AddressOf Make, Sub(f) Find(Of ValueSetControl)(f, "valsetScanLine").Value = 8, button,
                                      Sub(u) SetN(u, "scanLines", 3))
            Assert.Equal(If(button = "btnOK", 8.0, 3.0), GetN(unit, "scanLines"))
            ' The scan area is made again for the new lines.
            Assert.Equal(If(button = "btnOK", 1.0, 0.0), GetN(unit, "MakeScanArea"))
        Next
    End Sub

    <Fact>
    Public Sub AnAreaIsSwitchedOnAndOff()
        Dim unit As Integer = Run("ScanEdgePosition", AddressOf Make, Sub(f)
                                                                         ' Area 2 switched on packs as 2 * 65536 + 1 =
                                                                         ' 131073.
                                                                         Find(Of ValueSetControl)(f, "valAreaNoC").Value = 2
                                                                         Find(Of CheckBox)(f, "chkAreaEnabledC").CheckState = CheckState.Checked
                                                                     End Sub)
        ' Area number in the upper 16 bits, on (1) or off (0) in the lower.
        Assert.Equal(2.0 * &H10000 + 1, GetN(unit, "SetAreaEnabled"))
    End Sub

    <Fact>
    Public Sub ScanAreasAreMadeAndOneIsSwitchedOff()
        Dim unit As Integer = Run("ScanEdgePosition", AddressOf Make,
                                  Sub(f)
                                      Dim areaNo As ValueSetControl = Find(Of ValueSetControl)(f, "valAreaNoC")
                                      Dim enabled As CheckBox = Find(Of CheckBox)(f, "chkAreaEnabledC")
                                      ' Four scan lines give four areas to switch.
                                      Find(Of ValueSetControl)(f, "valsetScanLine").Value = 4
                                      areaNo.Value = 2
                                      ' Newly made areas start on. The check box shows the state
                                      ' of whichever area number is selected, so area 1 stays on
                                      ' after area 2 is switched off.
                                      Assert.True(enabled.Checked)
                                      enabled.CheckState = CheckState.Unchecked
                                      areaNo.Value = 1
                                      Assert.True(enabled.Checked)
                                      areaNo.Value = 2
                                      Assert.False(enabled.Checked)
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {(1 << 16) Or 24, 8, 100, 80, 499, 239}))
        ' The region 100..499 in four columns of 100: the point (350, 100) lies in area 2, which is off.
        Assert.Equal(2, FZ_FormBase.FZ_FormBase.SetUnitData(unit, "Position2AreaNo", 350.0 * 65536 + 100))
        ' With 100-wide columns from x 100, (350 - 100) / 100 gives area 2. x 50 lies left of the
        ' region, so no area is found and -1 comes back.
        Assert.Equal(-1, FZ_FormBase.FZ_FormBase.SetUnitData(unit, "Position2AreaNo", 50.0 * 65536 + 100))
        ' Area 2 reads as off (0) after being unchecked in the form.
        Assert.Equal(0, FZ_FormBase.FZ_FormBase.SetUnitData(unit, "GetAreaEnabled", 2.0))
    End Sub

    <Fact>
    Public Sub EdgeSettingsAreKept()
        Dim unit As Integer = Run("ScanEdgePosition", AddressOf Make, Sub(f)
                                                                         ' Checking chkSpec enables the edge colour control.
                                                                         ' It also turns the seeded colorSpecification of 0
                                                                         ' into 1.
                                                                         Find(Of CheckBox)(f, "chkSpec").CheckState = CheckState.Checked
                                                                         Assert.True(Find(Of ColorSetControl)(f, "colsetEdge").Enabled)
                                                                         ' After the two radio clicks, detectionMode and
                                                                         ' measureType are expected to read 1.
                                                                         Find(Of RadioButton)(f, "rdoOut").PerformClick()
                                                                         Find(Of RadioButton)(f, "rdoDiff").PerformClick()
                                                                     End Sub, prepare:=Sub(u) SetN(u, "colorSpecification", 0))
        Assert.Equal(1.0, GetN(unit, "colorSpecification"))
        Assert.Equal(1.0, GetN(unit, "detectionMode"))
        Assert.Equal(1.0, GetN(unit, "measureType"))
    End Sub

    <Fact>
    Public Sub LevelsAreKept()
        Dim unit As Integer = Run("ScanEdgePosition", AddressOf Make, Sub(f)
                                                                         ' The absolute kind binds the level slider to edgeLevelAbs.
                                                                         Find(Of RadioButton)(f, "rdoZet").PerformClick()
                                                                         ' With the absolute kind chosen, the 300 goes to
                                                                         ' edgeLevelAbs and edgeLevel stays at 0.
                                                                         Find(Of SliderSet)(f, "sldEdgeLevel").Measurement = 300
                                                                         Find(Of SliderSet)(f, "sldNoiseLevel").Measurement = 20
                                                                     End Sub, prepare:=Sub(u) SetN(u, "edgeLevelKind", 0))
        Assert.Equal(1.0, GetN(unit, "edgeLevelKind"))
        Assert.Equal(300.0, GetN(unit, "edgeLevelAbs"))
        Assert.Equal(0.0, GetN(unit, "edgeLevel"))
        Assert.Equal(20.0, GetN(unit, "noiseLevel"))
    End Sub

    <Fact>
    Public Sub LimitsAreKept()
        Dim unit As Integer = Run("ScanEdgePosition", AddressOf Make, Sub(f)
                                                                         ' LimitBox1 maps to upperPeakX and LimitBox11 to
                                                                         ' upperLostPoint, as the asserts check. The names
                                                                         ' are used as they stand.
                                                                         Find(Of LimitBox)(f, "LimitBox1").UppValue = 400
                                                                         Find(Of LimitBox)(f, "LimitBox11").UppValue = 3
                                                                     End Sub)
        Assert.Equal(400.0, GetN(unit, "upperPeakX"))
        Assert.Equal(3.0, GetN(unit, "upperLostPoint"))
    End Sub

    <Fact>
    Public Sub OutputSettingsAreKept()
        Dim unit As Integer = Run("ScanEdgePosition", AddressOf Make, Sub(f)
                                                                         ' rdoCalibOn sets calibration to 1, and
                                                                         ' RadioButtonEx5 turns the seeded overallJudge of 0
                                                                         ' into 1.
                                                                         Find(Of RadioButton)(f, "rdoCalibOn").PerformClick()
                                                                         Find(Of RadioButton)(f, "RadioButtonEx5").PerformClick()
                                                                     End Sub, prepare:=Sub(u) SetN(u, "overallJudge", 0))
        Assert.Equal(1.0, GetN(unit, "calibration"))
        Assert.Equal(1.0, GetN(unit, "overallJudge"))
    End Sub

    <Fact>
    Public Sub NonstopLimitsAreWrittenOnOkOnly()
        For Each button As String In {"btnCancel", "btnOK"}
            ' The NonstopForm must show the seeded upperPeakX of 250 in limEdgeXMax when it opens.
            ' Only OK writes the 280 back.
            Dim unit As Integer = Run("ScanEdgePosition", Function() New ScanEdgePosition_UI.NonstopForm(),
                                      Sub(f)
                                          Assert.Equal(250.0, Find(Of LimitBox)(f, "limEdgeXMax").UppValue)
                                          Find(Of LimitBox)(f, "limEdgeXMax").UppValue = 280
                                      End Sub, button, Sub(u) SetN(u, "upperPeakX", 250))
            Assert.Equal(If(button = "btnOK", 280.0, 250.0), GetN(unit, "upperPeakX"))
        Next
    End Sub

End Class
