Imports FZ_CustomControl

''' <summary>
''' 052 ColorArea: eight HSV colour areas, binarizing, region, reference, test measurement.
''' </summary>
Public Class ColorAreaUITests

    ''' <summary>
    ''' Form factory passed to Run; it returns a new form on every call.
    ''' </summary>
    Private Shared Function Make() As ColorArea_UI.NormalForm
        Return New ColorArea_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ColourOfTheChosenAreaIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' Area 3 is chosen, and the pad is dragged from (0, 0) to (width - 1, height - 1), its
            ' last pixel inside the client area. Prepare sets multiSelect to 1 and upperH3 to 10.
            Dim unit As Integer = Run("ColorArea", AddressOf Make,
                                      Sub(f)
                                          Find(Of RadioButton)(f, "rdArea3").PerformClick()
                                          ' A drag over the whole hue/saturation pad selects every hue.
                                          Dim pad As Control = Find(Of Control)(Find(Of ColorExtractControl)(f, "colextColorArea"), "picPad")
                                          Drag(pad, 0, 0, pad.ClientSize.Width - 1, pad.ClientSize.Height - 1)
                                          Find(Of CheckBox)(f, "CheckBoxEx7").CheckState = CheckState.Checked
                                      End Sub, button, Sub(u)
                                                           SetN(u, "multiSelect", 1)
                                                           SetN(u, "upperH3", 10)
                                                       End Sub)
            Dim kept As Boolean = button = "btnOK"
            ' After OK, upperH3 must exceed 300; after Cancel it stays at 10. In both cases
            ' upperH0 stays 0, so only the chosen area changes.
            Assert.Equal(kept, GetN(unit, "upperH3") > 300)
            Assert.Equal(0.0, GetN(unit, "upperH0"))
            ' CheckBoxEx7 is checked as flag3, which must read 1 only after OK.
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "flag3"))
        Next
    End Sub

    <Fact>
    Public Sub BinarizingIsKeptAndAutoSettingShowsTheCoresLevels()
        Dim unit As Integer = Run("ColorArea", AddressOf Make,
                                  Sub(f)
                                      ' The unit is taken from ProcItemForm.Initialize.unitNo
                                      ' because Run has not returned it yet. Prepare sets
                                      ' autoLevel to -1.
                                      Dim u As Integer = ProcItemForm.Initialize.unitNo
                                      Dim level As GrayExtractControl = Find(Of GrayExtractControl)(f, "limTwoValLevel")
                                      Find(Of CheckBox)(f, "chkTwoReverse").CheckState = CheckState.Checked
                                      ' The levels are written into the unit before auto setting
                                      ' is clicked. The control must then show 60 and 190, and
                                      ' autoLevel must have become 0.
                                      SetN(u, "lowerBinary", 60)
                                      SetN(u, "upperBinary", 190)
                                      Click(Find(Of Control)(f, "btnAutoSetting"))
                                      Assert.Equal(0.0, GetN(u, "autoLevel"))
                                      Assert.Equal(60, level.LowValue)
                                      Assert.Equal(190, level.UppValue)
                                      ' A level changed after the auto setting is what gets
                                      ' stored: lowerBinary must read 70, not 60.
                                      level.LowValue = 70
                                  End Sub, prepare:=Sub(u) SetN(u, "autoLevel", -1))
        ' chkTwoReverse is checked as areaInv.
        Assert.Equal(1.0, GetN(unit, "areaInv"))
        Assert.Equal(70.0, GetN(unit, "lowerBinary"))
    End Sub

    <Fact>
    Public Sub RegionIsKept()
        Dim unit As Integer = Run("ColorArea", AddressOf Make,
                                  Sub(f)
                                      ' The region is drawn on page 2. Prepare resets figure 0 to
                                      ' {4}, so 1 above bit 16 shows the drawn region was stored.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetColorArea"), Find(Of SetupImageWindow)(f, "imgMain"))
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub ReferenceIsKept()
        Dim unit As Integer = Run("ColorArea", AddressOf Make, Sub(f)
                                                                  Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                                                  ' The reference is set on page 3: PositionX is
                                                                  ' checked as referencePosX and numRefArea as
                                                                  ' referenceArea.
                                                                  Find(Of StandardSet)(f, "stdsetColorArea").PositionX = 120
                                                                  Find(Of NumericBox)(f, "numRefArea").Value = 2
                                                              End Sub)
        Assert.Equal(120.0, GetN(unit, "referencePosX"))
        Assert.Equal(2.0, GetN(unit, "referenceArea"))
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        Run("ColorArea", AddressOf Make, Sub(f)
                                            Dim u As Integer = ProcItemForm.Initialize.unitNo
                                            ' Results are set on the unit before the measurement
                                            ' button is clicked. autoMeasure goes from -1 to 0,
                                            ' and the labels show 250.5 and 33 with four decimals.
                                            SetN(u, "area", 250.5)
                                            SetN(u, "gravityX", 33)
                                            Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                                            Click(Find(Of Control)(f, "btnMeassure"))
                                            Assert.Equal(0.0, GetN(u, "autoMeasure"))
                                            Assert.Equal("250.5000", Find(Of Control)(f, "lblMeasArea").Text)
                                            Assert.Equal("33.0000", Find(Of Control)(f, "lblMeasX").Text)
                                        End Sub, prepare:=Sub(u) SetN(u, "autoMeasure", -1))
    End Sub

    <Fact>
    Public Sub AutomaticSettingTakesTheClickedColourAgainAfterThePageSwitch()
        WithDevice(Sub()
                       ' The tab goes to page 2 and back to page 0 before automatic is checked. A
                       ' drag that starts and ends at (50, 50) then acts as a single click on the
                       ' image.
                       Dim unit As Integer = Run("ColorArea", AddressOf Make,
                                                 Sub(f)
                                                     Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                                     Find(Of TabControl)(f, "tcNormal").SelectedIndex = 0
                                                     Find(Of CheckBox)(f, "chkAutomatic").CheckState = CheckState.Checked
                                                     Drag(Find(Of SetupImageWindow)(f, "imgMain"), 50, 50, 50, 50)
                                                 End Sub, prepare:=Sub(u)
                                                                       SetN(u, "lowerV0", 20)
                                                                       SetN(u, "upperV0", 60)
                                                                   End Sub)
                       ' Both V limits must become 40, replacing the 20 and 60 set in prepare.
                       Assert.Equal(40.0, GetN(unit, "lowerV0"))
                       Assert.Equal(40.0, GetN(unit, "upperV0"))
                   End Sub, "caminfo 0 10 1")
    End Sub

End Class
