Imports FZ_CustomControl

''' <summary>
''' 034 FilterExtractColor: HSV ranges 0 to 7, their flags, exclusion, background, region, output
''' image.
''' </summary>
Public Class FilterExtractColorUITests

    ''' <summary>
    ''' Factory for the form, passed to Run.
    ''' </summary>
    Private Shared Function Make() As FilterExtractColor_UI.NormalForm
        Return New FilterExtractColor_UI.NormalForm()
    End Function

    <Fact>
    Public Sub RangeOfTheChosenColourIsKeptOnOkAndDroppedOnCancel()
        ' Cancel first, then OK, each on a fresh unit. Prepare sets multiSelect 1 and upperH3 10,
        ' so after Cancel upperH3 stays 10, and after OK it must pass 300 from the full-pad drag.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("FilterExtractColor", AddressOf Make,
                                      Sub(f)
                                          ' Selects colour 3, so the drag writes only colour 3's
                                          ' range.
                                          Find(Of RadioButton)(f, "rdArea3").PerformClick()
                                          ' A drag over the whole hue/saturation pad selects every hue.
                                          Dim pad As Control = Find(Of Control)(Find(Of ColorExtractControl)(f, "colorExtract"), "picPad")
                                          ' The corners (0,0) and (width-1, height-1) keep both
                                          ' ends of the drag inside the pad's client area.
                                          Drag(pad, 0, 0, pad.ClientSize.Width - 1, pad.ClientSize.Height - 1)
                                      End Sub, button, Sub(u)
                                                           SetN(u, "multiSelect", 1)
                                                           SetN(u, "upperH3", 10)
                                                       End Sub)
            Assert.Equal(button = "btnOK", GetN(unit, "upperH3") > 300)
            ' Colour 0 is never selected, so upperH0 stays 0 on both buttons.
            Assert.Equal(0.0, GetN(unit, "upperH0"))
        Next
    End Sub

    <Fact>
    Public Sub FlagsAreFreeOnlyWithMultiSelect()
        Dim unit As Integer = Run("FilterExtractColor", AddressOf Make,
                                  Sub(f)
                                      Dim flag3 As CheckBox = Find(Of CheckBox)(f, "CheckBoxEx7")
                                      ' Prepare sets multiSelect 0, so the flag starts disabled.
                                      ' Checking chkColorSelect enables it, and OK stores
                                      ' multiSelect 1 and flag3 1.
                                      Assert.False(flag3.Enabled)
                                      Find(Of CheckBox)(f, "chkColorSelect").CheckState = CheckState.Checked
                                      Assert.True(flag3.Enabled)
                                      flag3.CheckState = CheckState.Checked
                                  End Sub, prepare:=Sub(u) SetN(u, "multiSelect", 0))
        Assert.Equal(1.0, GetN(unit, "multiSelect"))
        Assert.Equal(1.0, GetN(unit, "flag3"))
    End Sub

    <Fact>
    Public Sub ExclusionAndBackgroundBelongToTheChosenColour()
        Dim unit As Integer = Run("FilterExtractColor", AddressOf Make,
                                  Sub(f)
                                      ' With colour 5 chosen, the exclusion and background go to
                                      ' ornot5 and backGround5, and colorSetArea becomes 5.
                                      Find(Of RadioButton)(f, "rdArea5").PerformClick()
                                      Find(Of CheckBox)(f, "chkOrNot").CheckState = CheckState.Checked
                                      Find(Of ComboBox)(f, "cmbBackGround").SelectedIndex = 2
                                  End Sub, prepare:=Sub(u) SetN(u, "multiSelect", 1))
        Assert.Equal(5.0, GetN(unit, "colorSetArea"))
        Assert.Equal(1.0, GetN(unit, "ornot5"))
        Assert.Equal(2.0, GetN(unit, "backGround5"))
        ' Colour 0's exclusion stays 0, so these settings are held per colour.
        Assert.Equal(0.0, GetN(unit, "ornot0"))
    End Sub

    <Fact>
    Public Sub RegionIsKept()
        Dim unit As Integer = Run("FilterExtractColor", AddressOf Make,
                                  Sub(f)
                                      ' The region's figure control is on the second tab.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      DrawRegion(Find(Of FigureSetControl)(f, "figureset"), Find(Of SetupImageWindow)(f, "imgMain"))
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        ' Figure 0 was prepared as {4}, and 4 >> 16 is 0, so a 1 here comes from the drawn region.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub OutputImageSettingsAreKept()
        Dim unit As Integer = Run("FilterExtractColor", AddressOf Make,
                                  Sub(f)
                                      ' The all-colour image is stored as outputImage 1, the
                                      ' inverted area as invert 1, and fill index 1 as fill 1.
                                      Find(Of RadioButton)(f, "rdoAllColorImage").PerformClick()
                                      Find(Of CheckBox)(f, "chkAreaInv").CheckState = CheckState.Checked
                                      Find(Of ComboBox)(f, "cmbFillMode").SelectedIndex = 1
                                  End Sub)
        Assert.Equal(1.0, GetN(unit, "outputImage"))
        Assert.Equal(1.0, GetN(unit, "invert"))
        Assert.Equal(1.0, GetN(unit, "fill"))
    End Sub

    <Fact>
    Public Sub DisplayedImageFollowsTheImageKind()
        Dim unit As Integer = Run("FilterExtractColor", AddressOf Make,
                                  Sub(f)
                                      ' Prepare sets multiSelect 1 before the form opens. Colour 4
                                      ' with image kind 2 must make the window show sub-image 14.
                                      Find(Of RadioButton)(f, "rdArea4").PerformClick()
                                      Find(Of ComboBox)(f, "cmbImageKind").SelectedIndex = 2
                                      ' The selected-colour image of colour 4.
                                      Assert.Equal(14, Find(Of SetupImageWindow)(f, "imgMain").subNo)
                                  End Sub, prepare:=Sub(u) SetN(u, "multiSelect", 1))
        ' The image kind is stored as the chosen index, 2.
        Assert.Equal(2.0, GetN(unit, "imageKind"))
    End Sub

    <Fact>
    Public Sub ClearedRangeIsKept()
        ' upperH0 is prepared as 10, and the clear button must leave it at 359.
        Dim unit As Integer = Run("FilterExtractColor", AddressOf Make,
                                  Sub(f) Click(Find(Of Control)(f, "btnClear")),
                                  prepare:=Sub(u) SetN(u, "upperH0", 10))
        Assert.Equal(359.0, GetN(unit, "upperH0"))
    End Sub

    <Fact>
    Public Sub AutomaticSettingTakesTheColourOfTheClickedPixel()
        ' The case runs inside WithDevice, with the settings string as its second argument, so the
        ' clicked image has a measured pixel value.
        WithDevice(Sub()
                       Dim unit As Integer = Run("FilterExtractColor", AddressOf Make,
                                                 Sub(f)
                                                     Find(Of CheckBox)(f, "chkAutomatic").CheckState = CheckState.Checked
                                                     ' A drag whose start and end are both (50,50) acts
                                                     ' as a single click on the image.
                                                     Drag(Find(Of SetupImageWindow)(f, "imgMain"), 50, 50, 50, 50)
                                                 End Sub, prepare:=Sub(u)
                                                                       SetN(u, "lowerH0", 100)
                                                                       SetN(u, "upperH0", 200)
                                                                   End Sub)
                       ' The stand-in's pixel has the middle of the range, its measured value.
                       Assert.Equal(150.0, GetN(unit, "lowerH0"))
                       ' Both ends of the prepared range, 100 to 200, must collapse to the one
                       ' value 150.
                       Assert.Equal(150.0, GetN(unit, "upperH0"))
                   End Sub, "caminfo 0 10 1")
    End Sub

End Class
