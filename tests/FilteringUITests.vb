Imports FZ_CustomControl

''' <summary>
''' 022 Filtering: filter, mask, order, levels, region, through or freeze.
''' </summary>
Public Class FilteringUITests

    ''' <summary>
    ''' Factory for the form, passed to Run and Open.
    ''' </summary>
    Private Shared Function Make() As Filtering_UI.NormalForm
        Return New Filtering_UI.NormalForm()
    End Function

    <Fact>
    Public Sub FilterMaskAndOrderAreKeptOnOkAndDroppedOnCancel()
        ' Cancel first, then OK, each on a new unit, with no prepare step.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("Filtering", AddressOf Make, Sub(f)
                                                                      ' Filter index 4, the 5x5 mask, the after order and
                                                                      ' the image target. OK stores filter 4 and 1 for
                                                                      ' each of the other three.
                                                                      Find(Of ComboBox)(f, "cmbProcess").SelectedIndex = 4
                                                                      Find(Of RadioButton)(f, "rdoMask55").PerformClick()
                                                                      Find(Of RadioButton)(f, "rdoAfter").PerformClick()
                                                                      Find(Of RadioButton)(f, "rdoImage").PerformClick()
                                                                  End Sub, button)
            ' kept is 1 for OK and 0 for Cancel. The filter is therefore expected as 4 * kept: 4
            ' after OK and 0 after Cancel.
            Dim kept As Double = If(button = "btnOK", 1.0, 0.0)
            Assert.Equal(4.0 * kept, GetN(unit, "filter"))
            Assert.Equal(kept, GetN(unit, "maskSize"))
            Assert.Equal(kept, GetN(unit, "order"))
            Assert.Equal(kept, GetN(unit, "targetImage"))
        Next
    End Sub

    <Fact>
    Public Sub LevelsAreKept()
        Dim unit As Integer = Run("Filtering", AddressOf Make, Sub(f)
                                                                  ' The level slider's 30 and 200 go to backLower and
                                                                  ' backUpper. Prepare sets backUpper 255, so 200
                                                                  ' shows the change.
                                                                  Find(Of LimitSlider)(f, "limSliderLebel").LowValue = 30
                                                                  Find(Of LimitSlider)(f, "limSliderLebel").UppValue = 200
                                                              End Sub, prepare:=Sub(u) SetN(u, "backUpper", 255))
        Assert.Equal(30.0, GetN(unit, "backLower"))
        Assert.Equal(200.0, GetN(unit, "backUpper"))
    End Sub

    <Fact>
    Public Sub RegionIsKept()
        Dim unit As Integer = Run("Filtering", AddressOf Make, Sub(f)
                                                                  ' The region's figure control is on the second tab.
                                                                  Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                                                  DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                                              End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        ' Figure 0 was prepared as {4}, and 4 >> 16 is 0, so the 1 comes from the drawn region.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub DisplaySwitchesBetweenThroughAndFreeze()
        Dim unit As Integer = NewUnit("Filtering")
        Dim form As Filtering_UI.NormalForm = Open(unit, AddressOf Make)
        Dim img As SetupImageWindow = Find(Of SetupImageWindow)(form, "imgMain")
        ' The state before the click, which must be flipped by btnDispChange.
        Dim before As Boolean = img.throughDisp
        Click(Find(Of Control)(form, "btnDispChange"))
        Assert.NotEqual(before, img.throughDisp)
        ' After the click, the label reads Through when the window is live and Freeze when it is
        ' frozen.
        Assert.Equal(If(img.throughDisp, "Through", "Freeze"), Find(Of Control)(form, "lblthrFreese").Text)
        Finish(form, "btnCancel")
    End Sub

End Class
