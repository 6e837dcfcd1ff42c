Imports FZ_CustomControl

''' <summary>
''' 038 TransPolar: conversion region, polar parameters, converted-image display.
''' </summary>
Public Class TransPolarUITests

    ''' <summary>
    ''' Run takes this as the factory for the form it opens, so each run gets a new NormalForm.
    ''' </summary>
    Private Shared Function Make() As TransPolar_UI.NormalForm
        Return New TransPolar_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ConversionRegionIsKept()
        ' Before the form opens, prepare stores figure 0 of the unit as the single value 4;
        ' drawing the region must replace it.
        Dim unit As Integer = Run("TransPolar", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain")),
                                  prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        ' Only the bits above the low 16 are checked, so any stored value from 65536 to 131071
        ' passes, since shifting right by 16 gives 1.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub PolarParametersAreKeptOnOkAndDroppedOnCancel()
        ' Cancel runs before OK, and each pass gets its own unit from Run, so the Cancel result
        ' cannot carry over into the OK check.
        For Each button As String In {"btnCancel", "btnOK"}
            ' Prepare sets ImageRefresh to -1, so reading 0.0 inside the form code shows the form
            ' wrote it during the changes; that read uses Initialize.unitNo because unit is
            ' assigned only after Run returns.
            Dim unit As Integer = Run("TransPolar", AddressOf Make,
                                      Sub(f)
                                          ' A new unit opens in region drawing, which locks the parameters; the
                                          ' circle parameters are open for a circle region only.
                                          Assert.False(Find(Of SliderSet)(f, "sldCutOut").Enabled)
                                          ' The third argument 3 changes the drawing, and the next
                                          ' assertion expects sldCutOut to be enabled after it.
                                          DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"), 3)
                                          Assert.True(Find(Of SliderSet)(f, "sldCutOut").Enabled)
                                          Find(Of SliderSet)(f, "sldCutOut").Measurement = 90
                                          Find(Of ValueSetControl)(f, "vsetOverlapStart").Value = 10
                                          Find(Of ValueSetControl)(f, "vsetOverlapEnd").Value = 20
                                          ' Each change asks the core for a new converted image.
                                          Assert.Equal(0.0, GetN(ProcItemForm.Initialize.unitNo, "ImageRefresh"))
                                      End Sub, button, Sub(u) SetN(u, "ImageRefresh", -1))
            ' On Cancel the unit keeps 0.0 for all three values, because prepare writes only
            ' ImageRefresh.
            Dim kept As Boolean = button = "btnOK"
            Assert.Equal(If(kept, 90.0, 0.0), GetN(unit, "cutOutAngle"))
            Assert.Equal(If(kept, 10.0, 0.0), GetN(unit, "overlapStart"))
            Assert.Equal(If(kept, 20.0, 0.0), GetN(unit, "overlapEnd"))
        Next
    End Sub

    <Fact>
    Public Sub ConvertedImageDisplayIsKept()
        Dim unit As Integer = Run("TransPolar", AddressOf Make,
                                  Sub(f)
                                      ' The region is drawn first, and chkTransImage is expected
                                      ' to be enabled once the drawing is done.
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                      Assert.True(Find(Of CheckBox)(f, "chkTransImage").Enabled)
                                      Find(Of CheckBox)(f, "chkTransImage").CheckState = CheckState.Checked
                                      ' The region cannot be edited on the converted image.
                                      Assert.Null(Find(Of FigureSetControl)(f, "figsetSetting").ImageWindow)
                                  End Sub)
        ' No button is passed to Run here, so with Run's own closing the checked box is expected
        ' to reach the unit as 1.0.
        Assert.Equal(1.0, GetN(unit, "dispTransImage"))
    End Sub

End Class
