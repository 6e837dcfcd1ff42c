Imports FZ_CustomControl

''' <summary>
''' 004 FilterHighContrast: colour mode, cut levels, colour extraction, region, live or frozen
''' display.
''' </summary>
Public Class FilterHighContrastUITests

    ''' <summary>
    ''' Factory for the form, passed to Run and Open.
    ''' </summary>
    Private Shared Function Make() As FilterHighContrast_UI.NormalForm
        Return New FilterHighContrast_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ColourModeIsKeptAndSwitchesTheSliders()
        Dim unit As Integer = Run("FilterHighContrast", AddressOf Make, Sub(f)
                                                                           ' Individual RGB mode must enable the red limit and
                                                                           ' disable the common one. Prepare starts from
                                                                           ' colorMode 0, so OK storing 1 shows the change.
                                                                           Find(Of RadioButton)(f, "radRGBIndividual").PerformClick()
                                                                           Assert.True(Find(Of LimitSlider)(f, "lmtRed").Enabled)
                                                                           Assert.False(Find(Of LimitSlider)(f, "lmtCommon").Enabled)
                                                                       End Sub, prepare:=Sub(u) SetN(u, "colorMode", 0))
        Assert.Equal(1.0, GetN(unit, "colorMode"))
    End Sub

    <Fact>
    Public Sub CutLevelsAreKeptOnOkAndDroppedOnCancel()
        ' Prepare sets uppCommon 255 and leaves lowCommon 0. Cancel must keep 0 and 255, and OK
        ' must store 40 and 180.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("FilterHighContrast", AddressOf Make, Sub(f)
                                                                               Find(Of LimitSlider)(f, "lmtCommon").LowValue = 40
                                                                               Find(Of LimitSlider)(f, "lmtCommon").UppValue = 180
                                                                           End Sub, button, Sub(u) SetN(u, "uppCommon", 255))
            Assert.Equal(If(button = "btnOK", 40.0, 0.0), GetN(unit, "lowCommon"))
            Assert.Equal(If(button = "btnOK", 180.0, 255.0), GetN(unit, "uppCommon"))
        Next
    End Sub

    <Fact>
    Public Sub ExtractedColourAreaIsStoredAndTheLevelsReloaded()
        ' The steps are done by hand instead of through Run, so the new levels can be written
        ' after Open and before the drag.
        Dim unit As Integer = NewUnit("FilterHighContrast")
        Dim form As FilterHighContrast_UI.NormalForm = Open(unit, AddressOf Make)
        ' The core answers the extraction with new levels; the form shows them.
        SetN(unit, "lowCommon", 12)
        SetN(unit, "uppCommon", 34)
        ' Extraction is checked on the colour control before the drag on the image.
        Find(Of CheckBox)(Find(Of ColorSetControl)(form, "colSet"), "chkExtract").Checked = True
        Drag(Find(Of SetupImageWindow)(form, "imgMain"), 50, 60, 90, 100)
        ' The sliders must show 12 and 34, the values written to the unit, so the form reloads the
        ' levels after the drag.
        Assert.Equal(12.0, Find(Of LimitSlider)(form, "lmtCommon").LowValue)
        Assert.Equal(34.0, Find(Of LimitSlider)(form, "lmtCommon").UppValue)
        Finish(form, "btnOK")
        ' OK stores the dragged area as figure 1, so its first element must no longer be 0.
        Assert.NotEqual(0, StoredFigure(unit, 1)(0))
    End Sub

    <Fact>
    Public Sub RegionIsKept()
        Dim unit As Integer = Run("FilterHighContrast", AddressOf Make, Sub(f)
                                                                           ' The region's figure control is on the second tab.
                                                                           Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                                                           DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                                                       End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        ' Figure 0 was prepared as {4}, with 4 >> 16 equal to 0, so the 1 comes from the drawing.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub DisplaySwitchesBetweenLiveAndFrozen()
        Dim form As FilterHighContrast_UI.NormalForm = Open(NewUnit("FilterHighContrast"), AddressOf Make)
        Dim img As SetupImageWindow = Find(Of SetupImageWindow)(form, "imgMain")
        ' The state before the click, which btnDispChange must flip.
        Dim before As Boolean = img.throughDisp
        Click(Find(Of Control)(form, "btnDispChange"))
        Assert.NotEqual(before, img.throughDisp)
        ' The label's text is compared with the names lblthrThrough when live and lblthrFreese
        ' when frozen, as they stand.
        Assert.Equal(If(img.throughDisp, "lblthrThrough", "lblthrFreese"), Find(Of Control)(form, "lblthrFreese").Text)
        Finish(form, "btnCancel")
    End Sub

    <Fact>
    Public Sub ColourSetControlLiesOnTopAndShowsThreeDigits()
        ' Runs inside WithDevice with the same settings string as the automatic colour case.
        WithDevice(Sub()
                       Dim form As FilterHighContrast_UI.NormalForm = Open(NewUnit("FilterHighContrast"), AddressOf Make)
                       Dim colSet As ColorSetControl = Find(Of ColorSetControl)(form, "colSet")
                       Dim numR As Control = Find(Of Control)(colSet, "numR")
                       ' GetChildAtPoint at colSet's centre, in parent coordinates, must return
                       ' colSet itself, so no sibling covers it there.
                       Assert.Same(colSet, colSet.Parent.GetChildAtPoint(colSet.Location + New Size(colSet.Width \ 2, colSet.Height \ 2)))
                       ' The R box must be wider than "255" in its own font plus a vertical scroll
                       ' bar's width.
                       Assert.True(numR.Width > TextRenderer.MeasureText("255", numR.Font).Width + SystemInformation.VerticalScrollBarWidth)
                       Finish(form, "btnCancel")
                   End Sub, "caminfo 0 10 1")
    End Sub

End Class
