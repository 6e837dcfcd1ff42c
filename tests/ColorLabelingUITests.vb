Imports FZ_CustomControl

''' <summary>
''' 007 ColorLabeling: colour selection of eight areas, binarizing, region, reference, measurement
''' and limits, output.
''' </summary>
Public Class ColorLabelingUITests

    ''' <summary>
    ''' Each call builds a new ColorLabeling form, which the tests pass as the factory to Run.
    ''' </summary>
    Private Shared Function Make() As ColorLabeling_UI.NormalForm
        Return New ColorLabeling_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ColourOfTheChosenAreaIsKeptOnOkAndDroppedOnCancel()
        ' Cancel runs before OK, each on its own new unit, with upperH3 prepared as 10.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("ColorLabeling", AddressOf Make,
                                      Sub(f)
                                          ' Area 3 is chosen first, so the colour picked on the
                                          ' pad is expected to land only in area 3's fields.
                                          Find(Of RadioButton)(f, "rdArea3").PerformClick()
                                          ' A drag over the whole hue/saturation pad selects every hue.
                                          Dim pad As Control = Find(Of Control)(Find(Of ColorExtractControl)(f, "colextColorArea"), "picPad")
                                          Drag(pad, 0, 0, pad.ClientSize.Width - 1, pad.ClientSize.Height - 1)
                                          ' The test expects this box to set flag3 to 1 when OK
                                          ' keeps the changes, and to leave 0 on Cancel.
                                          Find(Of CheckBox)(f, "CheckBoxEx7").CheckState = CheckState.Checked
                                      End Sub, button, Sub(u) SetN(u, "upperH3", 10))
            Dim kept As Boolean = button = "btnOK"
            ' A hue above 300 can only come from the drag, since the prepared value is 10; upperH0
            ' staying 0 shows that area 0 was left alone.
            Assert.Equal(kept, GetN(unit, "upperH3") > 300)
            Assert.Equal(0.0, GetN(unit, "upperH0"))
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "flag3"))
        Next
    End Sub

    <Fact>
    Public Sub BinarizingIsKeptAndAutoSettingShowsTheCoresLevels()
        Dim unit As Integer = Run("ColorLabeling", AddressOf Make,
                                  Sub(f)
                                      Dim level As GrayExtractControl = Find(Of GrayExtractControl)(f, "limTwoValLevel")
                                      ' Checking chkTwoReverse is expected to store areaInv as 1.
                                      Find(Of CheckBox)(f, "chkTwoReverse").CheckState = CheckState.Checked
                                      ' The core's levels are written before btnAutoSetting is
                                      ' clicked, and the GrayExtractControl must then show 60 and
                                      ' 190.
                                      SetN(ProcItemForm.Initialize.unitNo, "lowerBinary", 60)
                                      SetN(ProcItemForm.Initialize.unitNo, "upperBinary", 190)
                                      Click(Find(Of Control)(f, "btnAutoSetting"))
                                      Assert.Equal(60, level.LowValue)
                                      Assert.Equal(190, level.UppValue)
                                      ' Changing the lower level after the auto setting makes the
                                      ' stored 70 prove that the value comes from the control, not
                                      ' from the 60 the core gave.
                                      level.LowValue = 70
                                  End Sub)
        Assert.Equal(1.0, GetN(unit, "areaInv"))
        Assert.Equal(70.0, GetN(unit, "lowerBinary"))
    End Sub

    <Fact>
    Public Sub RegionIsKeptAndTheReferenceReloaded()
        Dim unit As Integer = Run("ColorLabeling", AddressOf Make,
                                  Sub(f)
                                      ' referencePosX is changed while the form is open, so the
                                      ' StandardSet showing 150 after a region is drawn on tab 2
                                      ' means the reference was read again from the unit.
                                      SetN(ProcItemForm.Initialize.unitNo, "referencePosX", 150)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetColorArea"), Find(Of SetupImageWindow)(f, "imgMain"))
                                      Assert.Equal(150.0, Find(Of StandardSet)(f, "stdsetColorArea").PositionX)
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        ' The prepared figure {4} has 0 in its upper 16 bits, so reading 1 shows that the drawn
        ' region replaced it.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub ReferenceIsKept()
        Dim unit As Integer = Run("ColorLabeling", AddressOf Make, Sub(f)
                                                                      ' The reference controls are edited with tab 3
                                                                      ' selected.
                                                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                                                      Find(Of StandardSet)(f, "stdsetColorArea").PositionX = 120
                                                                      Find(Of NumericBox)(f, "numRefArea").Value = 2
                                                                  End Sub)
        Assert.Equal(120.0, GetN(unit, "referencePosX"))
        Assert.Equal(2.0, GetN(unit, "referenceArea"))
    End Sub

    <Fact>
    Public Sub MeasurementParametersAndLimitsAreKept()
        Dim unit As Integer = Run("ColorLabeling", AddressOf Make, Sub(f)
                                                                      ' The list index is expected to be stored as the
                                                                      ' same number: index 2 gives sortCondition 2.
                                                                      Find(Of ComboBox)(f, "cmbSortCondition").SelectedIndex = 2
                                                                      Find(Of NumericBox)(f, "numLabelNo").Value = 4
                                                                      ' The upper area of 900 and the lower gravity X of
                                                                      ' 15 are expected in upperArea and lowerGravityX.
                                                                      Find(Of LimitBox)(f, "limArea").UppValue = 900
                                                                      Find(Of LimitBox)(f, "lmtGravityX").LowValue = 15
                                                                  End Sub)
        Assert.Equal(2.0, GetN(unit, "sortCondition"))
        Assert.Equal(4.0, GetN(unit, "labelNo"))
        Assert.Equal(900.0, GetN(unit, "upperArea"))
        Assert.Equal(15.0, GetN(unit, "lowerGravityX"))
    End Sub

    <Fact>
    Public Sub AutomaticSettingTakesTheColourTheCoreAnswersAtTheClickedPixel()
        ' The whole run is passed to WithDevice together with the string that follows it.
        WithDevice(Sub()
                       Dim unit As Integer = Run("ColorLabeling", AddressOf Make,
                                                 Sub(f)
                                                     Find(Of CheckBox)(f, "chkAutomatic").CheckState = CheckState.Checked
                                                     ' A drag that starts and ends at 200,150 acts as a
                                                     ' single click at that pixel of the image window.
                                                     Drag(Find(Of SetupImageWindow)(f, "imgMain"), 200, 150, 200, 150)
                                                 End Sub, prepare:=Sub(u)
                                                                       ' the core's measured saturation and value of area 0
                                                                       SetN(u, "S0", 255)
                                                                       SetN(u, "V0", 255)
                                                                   End Sub)
                       ' The 255 expected in lowerS0 and lowerV0 matches the S0 and V0 prepared
                       ' for area 0, so automatic setting is shown to take the core's values.
                       Assert.Equal(255.0, GetN(unit, "lowerS0"))
                       Assert.Equal(255.0, GetN(unit, "lowerV0"))
                   End Sub, "caminfo 0 10 1")
    End Sub

    <Fact>
    Public Sub OutputSettingsAreKept()
        Dim unit As Integer = Run("ColorLabeling", AddressOf Make, Sub(f)
                                                                      ' Both radio buttons are expected to store 1, in
                                                                      ' calibration and in overallJudge.
                                                                      Find(Of RadioButton)(f, "rdoCalibOn").PerformClick()
                                                                      Find(Of RadioButton)(f, "rdoUndo").PerformClick()
                                                                  End Sub)
        Assert.Equal(1.0, GetN(unit, "calibration"))
        Assert.Equal(1.0, GetN(unit, "overallJudge"))
    End Sub

End Class
