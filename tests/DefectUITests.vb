Imports FZ_CustomControl

''' <summary>
''' 058 Defect: region, defect size range, criteria and area, test measurement.
''' </summary>
Public Class DefectUITests

    ''' <summary>
    ''' Each call builds a new Defect form for Run.
    ''' </summary>
    Private Shared Function Make() As Defect_UI.NormalForm
        Return New Defect_UI.NormalForm()
    End Function

    <Fact>
    Public Sub RegionIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' Cancel runs before OK, and the prepared figure {4} reads 0 after a right shift by
            ' 16.
            Dim unit As Integer = Run("Defect", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain")),
                                      button, Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
            ' OK must leave 1 in the upper 16 bits of the first word of figure 0, and Cancel must
            ' leave the prepared 0.
            Assert.Equal(If(button = "btnOK", 1, 0), StoredFigure(unit, 0)(0) >> 16)
        Next
    End Sub

    <Fact>
    Public Sub DefectSizeRangeKeepsLowerUnderUpper()
        Dim unit As Integer = Run("Defect", AddressOf Make,
                                  Sub(f)
                                      ' The size combos are set with tab 1 selected.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Find(Of ComboBox)(f, "cmbUpper").SelectedIndex = 4
                                      Find(Of ComboBox)(f, "cmbLower").SelectedIndex = 2
                                      ' An upper size below the lower one takes the lower one down with it.
                                      Find(Of ComboBox)(f, "cmbUpper").SelectedIndex = 1
                                      ' Lowering the upper index to 1, below the lower index of 2,
                                      ' must move the lower index to 1 as well, and both are
                                      ' stored as 1.
                                      Assert.Equal(1, Find(Of ComboBox)(f, "cmbLower").SelectedIndex)
                                  End Sub)
        Assert.Equal(1.0, GetN(unit, "upperDefect"))
        Assert.Equal(1.0, GetN(unit, "lowerDefect"))
    End Sub

    <Fact>
    Public Sub CriteriaAndAreaAreKept()
        Dim unit As Integer = Run("Defect", AddressOf Make,
                                  Sub(f)
                                      ' A rectangle region: the core measures areas in region inspection.
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                      ' The criteria, the area judgement and the upper area are
                                      ' expected in criteriaValue, areaJudge and upperArea, as
                                      ' 300, 35 and 900.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Find(Of NumericBox)(f, "numJudge").Value = 300
                                      Dim measArea As CheckBox = Find(Of CheckBox)(f, "chkMeasArea")
                                      ' The area box must be enabled for the rectangle drawn just
                                      ' before.
                                      Assert.True(measArea.Enabled)
                                      measArea.CheckState = CheckState.Checked
                                      ' Measuring the area fixes the size range and opens the area judgement.
                                      Assert.False(Find(Of ComboBox)(f, "cmbUpper").Enabled)
                                      Assert.True(Find(Of SliderSet)(f, "sldAreaJudge").Enabled)
                                      Find(Of SliderSet)(f, "sldAreaJudge").Measurement = 35
                                      Find(Of NumericBox)(f, "numUpperArea").Value = 900
                                  End Sub)
        Assert.Equal(300.0, GetN(unit, "criteriaValue"))
        Assert.Equal(1.0, GetN(unit, "measArea"))
        Assert.Equal(35.0, GetN(unit, "areaJudge"))
        Assert.Equal(900.0, GetN(unit, "upperArea"))
    End Sub

    <Fact>
    Public Sub ALineRegionTurnsAreaMeasurementOff()
        Dim unit As Integer = Run("Defect", AddressOf Make,
                                  Sub(f)
                                      ' A line with width is inspected along the line: no area to measure.
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"), 2)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      ' measArea is prepared as 1, so reading 0 at the end shows
                                      ' that the line region cleared it and did not only disable
                                      ' the box.
                                      Assert.False(Find(Of CheckBox)(f, "chkMeasArea").Enabled)
                                  End Sub, prepare:=Sub(u) SetN(u, "measArea", 1))
        Assert.Equal(0.0, GetN(unit, "measArea"))
    End Sub

    <Fact>
    Public Sub AStoredRectangleRegionReopensWithTheRectangleKind()
        ' The stored first word is (1 << 16) Or 24 = 65560, with 1 in the upper 16 bits and 24 in
        ' the lower ones; with that word, rdoKind0 must be checked when the form opens.
        Run("Defect", AddressOf Make,
            Sub(f) Assert.True(Find(Of RadioButton)(Find(Of FigureSetControl)(f, "figsetSetting"), "rdoKind0").Checked),
            prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {(1 << 16) Or 24, 8, 100, 80, 300, 240}))
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        Run("Defect", AddressOf Make, Sub(f)
                                         ' The unit is read inside the action, where the results
                                         ' are written for the test measurement to show.
                                         Dim u As Integer = ProcItemForm.Initialize.unitNo
                                         SetN(u, "defect", 42)
                                         SetN(u, "area", 7.5)
                                         Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                         ' Clicking btnMeassure must move autoMeasure from the
                                         ' prepared -1 to 0 and show defect 42 as "42.0000" and
                                         ' area 7.5 as "7.5000".
                                         Click(Find(Of Control)(f, "btnMeassure"))
                                         Assert.Equal(0.0, GetN(u, "autoMeasure"))
                                         Assert.Equal("42.0000", Find(Of Control)(f, "lblDefect").Text)
                                         Assert.Equal("7.5000", Find(Of Control)(f, "lblUpperAreaValue").Text)
                                     End Sub, prepare:=Sub(u) SetN(u, "autoMeasure", -1))
    End Sub

End Class
