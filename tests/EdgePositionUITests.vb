Imports FZ_CustomControl

''' <summary>
''' 049 EdgePosition: region, edge colour, reference point, colour and mono parameters, profile
''' graph, test measurement.
''' </summary>
Public Class EdgePositionUITests

    Private Shared Function Make() As EdgePosition_UI.NormalForm
        Return New EdgePosition_UI.NormalForm()
    End Function

    ''' <summary>
    ''' A registered arc-kind region (the second word holds the kind bits the profile graph needs).
    ''' </summary>
    Private Shared Sub WithRegion(ByVal unit As Integer)
        ' The first word shifted right 16 bits is 1, the same marker the tests check for a drawn
        ' figure. The graph, colour and parameter tests start from this registered region.
        FZ_FormBase.FZ_FormBase.SetUnitFigure(unit, 0, New Integer() {&H10008, &H40})
    End Sub

    <Fact>
    Public Sub RegionIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' prepare resets figure 0 to {4}, whose upper half is 0, before each pass.
            Dim unit As Integer = Run("EdgePosition", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figsetModel"), Find(Of SetupImageWindow)(f, "imgMain")),
                                      button, Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
            ' OK stores the drawn region (giving 1 after the shift), while Cancel leaves the
            ' prepared word (giving 0).
            Assert.Equal(If(button = "btnOK", 1, 0), StoredFigure(unit, 0)(0) >> 16)
        Next
    End Sub

    <Fact>
    Public Sub EdgeColourPickedFromTheImageIsKept()
        Dim unit As Integer = Run("EdgePosition", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Dim colour As ColorSetControl = Find(Of ColorSetControl)(f, "colsetEdge")
                                      ' The colour control starts disabled and becomes enabled
                                      ' only once the colour specification box is checked.
                                      ' Checking that box also stores colorSpecification 1.
                                      Assert.False(colour.Enabled)
                                      Find(Of CheckBox)(f, "chkSpec").CheckState = CheckState.Checked
                                      Assert.True(colour.Enabled)
                                      ' The core gives the picked colour back packed as &HRRGGBB.
                                      SetN(ProcItemForm.Initialize.unitNo, "colorArea", &H14283C)
                                      ' Checking extract and then dragging on the image picks the
                                      ' colour. The drag is also stored as figure 1.
                                      Find(Of CheckBox)(colour, "chkExtract").CheckState = CheckState.Checked
                                      Drag(Find(Of SetupImageWindow)(f, "imgMain"), 60, 50, 120, 100)
                                  End Sub, prepare:=AddressOf WithRegion)
        Assert.Equal(1, StoredFigure(unit, 1)(0) >> 16)
        Assert.Equal(1.0, GetN(unit, "colorSpecification"))
        ' Worked unpacking of &H14283C: &H14 is 20, &H28 is 40 and &H3C is 60.
        Assert.Equal(20.0, GetN(unit, "colorR"))
        Assert.Equal(40.0, GetN(unit, "colorG"))
        Assert.Equal(60.0, GetN(unit, "colorB"))
    End Sub

    <Fact>
    Public Sub OneDigitColourWidthIsTakenOnTab()
        ' "5" typed into the R width over the 0 shown, then Tab.
        Run("EdgePosition", AddressOf Make,
            Sub(f)
                Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                Find(Of CheckBox)(f, "chkSpec").CheckState = CheckState.Checked
                ' numGR is the up-down control whose value is stored as colorDevR.
                Dim width As NumericUpDown = Find(Of NumericUpDown)(f, "numGR")
                TypeInto(f, width, "5")
                ' &H100 is the Win32 WM_KEYDOWN message. The Tab goes to the up-down's inner
                ' TextBox, the control that receives typed keys.
                Post(width.Controls.OfType(Of TextBox)().First(), &H100, Keys.Tab)
                ' The value is read while the form is still open, so the 5 was stored when Tab
                ' left the box and not when the form closed.
                Assert.Equal(5.0, GetN(ProcItemForm.Initialize.unitNo, "colorDevR"))
            End Sub, prepare:=AddressOf WithRegion)
    End Sub

    <Fact>
    Public Sub ReferenceIsTakenFromTheCore()
        Dim unit As Integer = Run("EdgePosition", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      ' referencePosX is set on the core after the form opened, so
                                      ' 123 reaches the reference control only through the button.
                                      SetN(ProcItemForm.Initialize.unitNo, "referencePosX", 123)
                                      Click(Find(Of Control)(f, "btnMeasureRef"))
                                      ' autoReference was prepared as -1, so reading 0 shows the
                                      ' click wrote it.
                                      Assert.Equal(0.0, GetN(ProcItemForm.Initialize.unitNo, "autoReference"))
                                      Dim reference As StandardSet = Find(Of StandardSet)(f, "stdsetReference")
                                      Assert.Equal(123.0, reference.PositionX)
                                      ' Y is set by hand after X came from the core. The 45 is
                                      ' read back as referencePosY once the form closes.
                                      reference.PositionY = 45
                                  End Sub, prepare:=Sub(u)
                                                        WithRegion(u)
                                                        SetN(u, "autoReference", -1)
                                                    End Sub)
        Assert.Equal(45.0, GetN(unit, "referencePosY"))
    End Sub

    <Fact>
    Public Sub ColourParametersAreKept()
        Dim unit As Integer = Run("EdgePosition", AddressOf Make,
                                  Sub(f)
                                      ' A mono camera: the colour pages are reached through the mono/colour switch.
                                      Click(Find(Of Control)(f, "btnMonoColor"))
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                      Find(Of RadioButton)(f, "rdoZet").PerformClick()
                                      Find(Of SliderSet)(f, "sldEdgeLevel").Measurement = 300
                                      Find(Of ValueSetControl)(f, "numEdgeNo").Value = 2
                                      Find(Of LimitBox)(f, "limX").UppValue = 500
                                  End Sub, prepare:=AddressOf WithRegion)
        ' The mono/colour switch stores cameraColor 2, and the rdoZet radio stores edgeLevelKind
        ' 1. The absolute level 300, edge number 2 and upper X 500 pass through unchanged.
        Assert.Equal(2.0, GetN(unit, "cameraColor"))
        Assert.Equal(1.0, GetN(unit, "edgeLevelKind"))
        Assert.Equal(300.0, GetN(unit, "edgeLevelAbs"))
        Assert.Equal(2.0, GetN(unit, "edgeNo"))
        Assert.Equal(500.0, GetN(unit, "upperX"))
    End Sub

    <Fact>
    Public Sub MonoParametersAreKept()
        Dim unit As Integer = Run("EdgePosition", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                                      ' edgeLevelKind was prepared as 1, so the 0 read back comes
                                      ' from this radio.
                                      Find(Of RadioButton)(f, "rdoSouMono").PerformClick()
                                      Find(Of SliderSet)(f, "sldEdgeLevelMono").Measurement = 60
                                      Find(Of SliderSet)(f, "sldNoiseLevelMono").Measurement = 15
                                      ' The second detect-mode radio is stored as monoDetectMode
                                      ' 1.
                                      Find(Of RadioButton)(f, "rdoMonoDetectMode2").PerformClick()
                                  End Sub, prepare:=Sub(u)
                                                        WithRegion(u)
                                                        SetN(u, "edgeLevelKind", 1)
                                                    End Sub)
        Assert.Equal(0.0, GetN(unit, "edgeLevelKind"))
        Assert.Equal(60.0, GetN(unit, "edgeLevel"))
        Assert.Equal(15.0, GetN(unit, "noiseLevel"))
        Assert.Equal(1.0, GetN(unit, "monoDetectMode"))
    End Sub

    <Fact>
    Public Sub ProfileGraphIsPaged()
        Run("EdgePosition", AddressOf Make,
            Sub(f)
                Dim u As Integer = ProcItemForm.Initialize.unitNo
                Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                Dim expand As CheckBox = Find(Of CheckBox)(f, "chkGraphExpand")
                Assert.True(expand.Enabled)
                ' With the prepared region present the expand box is enabled, and checking it
                ' stores graphExpand 1.
                expand.CheckState = CheckState.Checked
                Assert.Equal(1.0, GetN(u, "graphExpand"))
                ' At the first page only the forward buttons work.
                Assert.False(Find(Of Control)(f, "btnLL").Enabled)
                Assert.True(Find(Of Control)(f, "btnR").Enabled)
                ' The offset is raised to its maximum of 5 before the click, so the button states
                ' asserted afterwards are those of the last page.
                SetN(u, "graphOffset", 5)
                Click(Find(Of Control)(f, "btnR"))
                ' Clicking btnR records the value 2 in graphMove.
                Assert.Equal(2.0, GetN(u, "graphMove"))
                ' At the last page only the backward buttons work.
                Assert.False(Find(Of Control)(f, "btnRR").Enabled)
                Assert.True(Find(Of Control)(f, "btnL").Enabled)
            End Sub, prepare:=Sub(u)
                                  WithRegion(u)
                                  ' Offset 0 out of a maximum of 5 puts the graph on its first
                                  ' page when the form opens.
                                  SetN(u, "graphOffset", 0)
                                  SetN(u, "graphOffsetMax", 5)
                              End Sub)
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        Run("EdgePosition", AddressOf Make, Sub(f)
                                               Dim u As Integer = ProcItemForm.Initialize.unitNo
                                               ' The result is written after the form opened and
                                               ' before the click, and it is shown with four
                                               ' decimals as "101.5000".
                                               SetN(u, "positionX", 101.5)
                                               Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                                               Click(Find(Of Control)(f, "btnMeassureMono"))
                                               ' autoMeasure was prepared as -1, so 0 shows the
                                               ' click wrote it.
                                               Assert.Equal(0.0, GetN(u, "autoMeasure"))
                                               Assert.Equal("101.5000", Find(Of Control)(f, "lblXValMono").Text)
                                           End Sub, prepare:=Sub(u)
                                                                 WithRegion(u)
                                                                 SetN(u, "autoMeasure", -1)
                                                             End Sub)
    End Sub

End Class
