Imports FZ_CustomControl

''' <summary>
''' 033 EcCircleSearch: NormalForm's model, search and limits, test measurement; its NonstopForm's
''' limits.
''' </summary>
Public Class EcCircleSearchUITests

    Private Shared Function Make() As EcCircleSearch_UI.NormalForm
        Return New EcCircleSearch_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ModelIsKept()
        ' prepare stores figure 0 as {4}, and 4 >> 16 is 0. After the drawing the first word
        ' shifted right 16 bits reads 1, which shows a model was registered.
        Dim unit As Integer = Run("EcCircleSearch", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain")),
                                  prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub SearchSettingsAndLimitsAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("EcCircleSearch", AddressOf Make,
                                      Sub(f)
                                          Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                                          Find(Of RadioButton)(f, "rdoMultiSearch").PerformClick()
                                          Find(Of ValueSetControl)(f, "ValCirclewidth2").Value = 6
                                          Find(Of ComboBox)(f, "cmbSortCondition").SelectedIndex = 2
                                          Find(Of LimitBox)(f, "limRadius").UppValue = 90
                                          Find(Of LimitBox)(f, "limNum").LowValue = 2
                                      End Sub, button, Sub(u) SetN(u, "upperRadius", 50))
            ' Worked case for OK: multi-search gives SearchType 1, width 6 stays 6, sort index 2
            ' gives sort 2, upper radius is 90 and lower count is 2. Cancel leaves 0, 0, 0, 50 and
            ' 0.
            Dim kept As Boolean = button = "btnOK"
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "SearchType"))
            Assert.Equal(If(kept, 6.0, 0.0), GetN(unit, "circleWidth"))
            Assert.Equal(If(kept, 2.0, 0.0), GetN(unit, "sort"))
            Assert.Equal(If(kept, 90.0, 50.0), GetN(unit, "upperRadius"))
            Assert.Equal(If(kept, 2.0, 0.0), GetN(unit, "lowerSearchNum"))
        Next
    End Sub

    <Fact>
    Public Sub TypedColourSetsWhetherTheCircleIsTheBrighter()
        ' The body runs inside WithDevice, which gets the string at the end of the call as it
        ' stands.
        WithDevice(Sub()
                       Dim unit As Integer = Run("EcCircleSearch", AddressOf Make,
                                                 Sub(f)
                                                     Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                                     Find(Of CheckBox)(f, "chkColorUmu").CheckState = CheckState.Checked
                                                     Find(Of ColorSetControl)(f, "ColorSetControl1").R = 50
                                                 End Sub)
                       ' Typing R = 50 with the colour box checked stores colorBakR 50 and leaves
                       ' ObjectVal at 0. Both are read after the form closes.
                       Assert.Equal(50.0, GetN(unit, "colorBakR"))
                       Assert.Equal(0.0, GetN(unit, "ObjectVal"))
                   End Sub, "caminfo 0 10 1")
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        Run("EcCircleSearch", AddressOf Make, Sub(f)
                                                 ' The core results are written after the form has
                                                 ' opened and before the click, so the labels can
                                                 ' only show them by reading them when measure is
                                                 ' pressed.
                                                 Dim u As Integer = ProcItemForm.Initialize.unitNo
                                                 SetN(u, "positionX", 12.25)
                                                 SetN(u, "evoluation", 80)
                                                 SetN(u, "radius", 30.5)
                                                 SetN(u, "searchCount", 2)
                                                 Click(Find(Of Control)(f, "btnMeassure"))
                                                 ' autoMeasure was prepared as -1, so reading 0 shows
                                                 ' the click wrote it.
                                                 Assert.Equal(0.0, GetN(u, "autoMeasure"))
                                                 ' Results are shown with four decimals (12.25 shows
                                                 ' as "12.2500" and 80 as "80.0000"), while the
                                                 ' search count is shown as a bare "2".
                                                 Assert.Equal("12.2500", Find(Of Control)(f, "lblMeasSearchX").Text)
                                                 Assert.Equal("80.0000", Find(Of Control)(f, "lblMeassureCorr").Text)
                                                 Assert.Equal("30.5000", Find(Of Control)(f, "lblMeasAngle").Text)
                                                 Assert.Equal("2", Find(Of Control)(f, "lblMeasureSearchNum").Text)
                                             End Sub, prepare:=Sub(u) SetN(u, "autoMeasure", -1))
    End Sub

    <Fact>
    Public Sub NonstopLimitsAreWrittenOnOkOnly()
        For Each button As String In {"btnCancel", "btnOK"}
            ' The nonstop form is opened by hand instead of through Run. The unit is created and
            ' seeded with upperX 100 and radius 7 before anything reads it.
            Dim unit As Integer = NewUnit("EcCircleSearch")
            SetN(unit, "upperX", 100)
            SetN(unit, "radius", 7)
            ' Started as "EcCircleSearch_UI.exe unit Nonstop": the core does not begin the unit.
            Environment.SetEnvironmentVariable("FZSTUB_ARGS", unit.ToString() & " Nonstop")
            ' Both variables are set before BeginSetupUnit, which the next line requires to return
            ' operateNonstop.
            Environment.SetEnvironmentVariable("FZSTUB_PID", Process.GetCurrentProcess().Id.ToString())
            Assert.Equal(ProcItemForm.Initialize.operateNonstop, ProcItemForm.Initialize.BeginSetupUnit())
            Dim f As New EcCircleSearch_UI.NonstopForm()
            f.Show()
            ' DoEvents lets the shown form process its pending messages, so its loaded values are
            ' in place before the asserts.
            Application.DoEvents()
            ' The seeded upperX 100 appears in the X limit, and radius 7 is shown in
            ' lblMeassureAngle as "7.0000".
            Assert.Equal(100.0, Find(Of LimitBox)(f, "limSerchX").UppValue)
            Assert.Equal("7.0000", Find(Of Control)(f, "lblMeassureAngle").Text)
            Find(Of LimitBox)(f, "limSerchX").UppValue = 120
            Find(Of LimitBox)(f, "limNum").UppValue = 5
            Finish(f, button)
            ' OK writes 120 and 5. Cancel leaves the seeded 100 and the unset 0.
            Dim kept As Boolean = button = "btnOK"
            Assert.Equal(If(kept, 120.0, 100.0), GetN(unit, "upperX"))
            Assert.Equal(If(kept, 5.0, 0.0), GetN(unit, "upperSearchNum"))
        Next
    End Sub

End Class
