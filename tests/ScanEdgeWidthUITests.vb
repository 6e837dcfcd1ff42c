Imports FZ_CustomControl

''' <summary>
''' 048 ScanEdgeWidth: NormalForm's region and scan lines, per-area on/off, edge colour, levels,
''' limits, test measurement; NonstopForm's limits.
''' </summary>
Public Class ScanEdgeWidthUITests

    ''' <summary>
    ''' Passed to Run by the NormalForm tests, so each run builds its own form.
    ''' </summary>
    Private Shared Function Make() As ScanEdgeWidth_UI.NormalForm
        Return New ScanEdgeWidth_UI.NormalForm()
    End Function

    <Fact>
    Public Sub RegionAndScanLinesAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' The region and the scan lines are set in one pass and kept or dropped together by
            ' the same button.
            Dim unit As Integer = Run("ScanEdgeWidth", AddressOf Make,
                                      Sub(f)
                                          DrawRegion(Find(Of FigureSetControl)(f, "figsetArea"), Find(Of SetupImageWindow)(f, "imgMain"))
                                          Find(Of ValueSetControl)(f, "valsetScanLine").Value = 8
                                      End Sub, button, Sub(u)
                                                           FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4})
                                                           SetN(u, "scanLines", 3)
                                                       End Sub)
            Dim kept As Boolean = button = "btnOK"
            ' The seeded {4} gives 4 >> 16 = 0, so 1 appears only when OK stores the drawn region.
            Assert.Equal(If(kept, 1, 0), StoredFigure(unit, 0)(0) >> 16)
            Assert.Equal(If(kept, 8.0, 3.0), GetN(unit, "scanLines"))
            ' The scan area is made again for the new lines.
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "MakeScanArea"))
        Next
    End Sub

    <Fact>
    Public Sub AnAreaIsSwitchedOn()
        Dim unit As Integer = Run("ScanEdgeWidth", AddressOf Make,
                                  Sub(f)
                                      ' Tab 2 is selected first, and the area number here is set
                                      ' through valRegionCol.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      Find(Of ValueSetControl)(f, "valRegionCol").Value = 2
                                      Find(Of CheckBox)(f, "chkAreaEnabledC").CheckState = CheckState.Checked
                                  End Sub)
        ' Area number in the upper 16 bits, on (1) or off (0) in the lower.
        Assert.Equal(2.0 * &H10000 + 1, GetN(unit, "SetAreaEnabled"))
    End Sub

    <Fact>
    Public Sub AnAreaIsSwitchedOffAndOnFromItsMenu()
        Run("ScanEdgeWidth", AddressOf Make,
            Sub(f)
                Dim img As SetupImageWindow = Find(Of SetupImageWindow)(f, "imgMain")
                ' A region drawn with four scan lines gives four areas.
                DrawRegion(Find(Of FigureSetControl)(f, "figsetArea"), img)
                Find(Of ValueSetControl)(f, "valsetScanLine").Value = 4
                ' x 170 lies in area 1 of the four columns across the region (x 100 to 300).
                Assert.Equal(0, SwitchArea(f, img, 170, 150, "MenuItemOff", 1))
                Assert.Equal(1, SwitchArea(f, img, 170, 150, "MenuItemOn", 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub EdgeColourPickedFromTheImageIsKept()
        Dim unit As Integer = Run("ScanEdgeWidth", AddressOf Make,
                                  Sub(f)
                                      ' Tab 1 is selected before the edge colour controls are
                                      ' used.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Find(Of CheckBox)(f, "chkSpec").CheckState = CheckState.Checked
                                      Dim colour As ColorSetControl = Find(Of ColorSetControl)(f, "colsetEdge")
                                      Assert.True(colour.Enabled)
                                      ' The core gives the picked colour back packed as &HRRGGBB.
                                      SetN(ProcItemForm.Initialize.unitNo, "Color", &HC81E0A)
                                      Find(Of CheckBox)(colour, "chkExtract").CheckState = CheckState.Checked
                                      ' With extract checked, the drag stores a figure in slot 1
                                      ' and picks the colour. &HC81E0A unpacks to R 200, G 30 and
                                      ' B 10, as the asserts check.
                                      Drag(Find(Of SetupImageWindow)(f, "imgMain"), 60, 50, 120, 100)
                                      Find(Of RadioButton)(f, "rdoOut").PerformClick()
                                  End Sub)
        Assert.Equal(1, StoredFigure(unit, 1)(0) >> 16)
        Assert.Equal(1.0, GetN(unit, "colorSpecification"))
        Assert.Equal(200.0, GetN(unit, "colorR"))
        Assert.Equal(30.0, GetN(unit, "colorG"))
        Assert.Equal(10.0, GetN(unit, "colorB"))
        Assert.Equal(1.0, GetN(unit, "detectionMode"))
    End Sub

    <Fact>
    Public Sub LevelsAreKept()
        Dim unit As Integer = Run("ScanEdgeWidth", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      ' The absolute kind binds the level slider to edgeLevelAbs.
                                      Find(Of RadioButton)(f, "rdoZet").PerformClick()
                                      Find(Of SliderSet)(f, "sldEdgeLevel").Measurement = 300
                                      Find(Of SliderSet)(f, "sldNoiseLevel").Measurement = 20
                                  End Sub, prepare:=Sub(u) SetN(u, "edgeLevel", 50))
        Assert.Equal(1.0, GetN(unit, "edgeLevelKind"))
        Assert.Equal(300.0, GetN(unit, "edgeLevelAbs"))
        Assert.Equal(50.0, GetN(unit, "edgeLevel"))
        Assert.Equal(20.0, GetN(unit, "noiseLevel"))
    End Sub

    <Fact>
    Public Sub LimitsAreKept()
        Dim unit As Integer = Run("ScanEdgeWidth", AddressOf Make,
                                  Sub(f)
                                      ' LimitBox1 maps to upperMaxWidth and LimitBox11's lower
                                      ' limit to lowerLostPoint, as the asserts check.
                                      Find(Of LimitBox)(f, "LimitBox1").UppValue = 40
                                      Find(Of LimitBox)(f, "LimitBox11").LowValue = 1
                                  End Sub)
        Assert.Equal(40.0, GetN(unit, "upperMaxWidth"))
        Assert.Equal(1.0, GetN(unit, "lowerLostPoint"))
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        Run("ScanEdgeWidth", AddressOf Make, Sub(f)
                                                ' The results are written to the unit the form
                                                ' opened with, after it is up.
                                                Dim u As Integer = ProcItemForm.Initialize.unitNo
                                                SetN(u, "MAXW", 12.5)
                                                SetN(u, "LOST", 2)
                                                Click(Find(Of Control)(f, "btnMeasure"))
                                                ' Here the click writes 1 to autoMeasure, where
                                                ' PreciseDefect's measure button wrote 0.
                                                Assert.Equal(1.0, GetN(u, "autoMeasure"))
                                                Assert.Equal("12.5000", Find(Of Control)(f, "lblEdgeWithMax").Text)
                                                ' LOST shows as a whole number ("2"), while MAXW
                                                ' shows four decimals ("12.5000").
                                                Assert.Equal("2", Find(Of Control)(f, "lblLostPoint").Text)
                                            End Sub)
    End Sub

    <Fact>
    Public Sub NonstopLimitsAreWrittenOnOkOnly()
        For Each button As String In {"btnCancel", "btnOK"}
            ' Built by hand instead of through Run, because the form must begin in Nonstop mode
            ' from FZSTUB_ARGS and FZSTUB_PID.
            Dim unit As Integer = NewUnit("ScanEdgeWidth")
            SetN(unit, "upperAveWidth", 30)
            ' The unit is seeded with an upper limit of 30 and an AVEW result of 21, and the form
            ' must show both on opening.
            SetN(unit, "AVEW", 21)
            ' Started as "ScanEdgeWidth_UI.exe unit Nonstop": the core does not begin the unit.
            Environment.SetEnvironmentVariable("FZSTUB_ARGS", unit.ToString() & " Nonstop")
            Environment.SetEnvironmentVariable("FZSTUB_PID", Process.GetCurrentProcess().Id.ToString())
            ' BeginSetupUnit must report operateNonstop from the arguments set above before the
            ' form is built.
            Assert.Equal(ProcItemForm.Initialize.operateNonstop, ProcItemForm.Initialize.BeginSetupUnit())
            Dim f As New ScanEdgeWidth_UI.NonstopForm()
            f.Show()
            ' DoEvents lets the shown form finish loading before its controls are read.
            Application.DoEvents()
            Assert.Equal(30.0, Find(Of LimitBox)(f, "limAveWidth").UppValue)
            Assert.Equal("21.0000", Find(Of Control)(f, "lblEdgeWithAve").Text)
            Find(Of LimitBox)(f, "limAveWidth").UppValue = 35
            ' Finish closes the form with the given button. After it, upperAveWidth reads 35 only
            ' on OK and stays 30 on Cancel.
            Finish(f, button)
            Assert.Equal(If(button = "btnOK", 35.0, 30.0), GetN(unit, "upperAveWidth"))
        Next
    End Sub

End Class
