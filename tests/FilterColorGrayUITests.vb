Imports FZ_CustomControl

''' <summary>
''' 006 FilterColorGray: filter kind, colour filter and gains, colour-to-grey settings, the standard
''' hue taught on the image.
''' </summary>
Public Class FilterColorGrayUITests

    ''' <summary>
    ''' Factory handed to Run and Open, so every case works on a newly built form.
    ''' </summary>
    Private Shared Function Make() As FilterColorGray_UI.NormalForm
        Return New FilterColorGray_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Resets the filter kind, the colour filter and the colour-to-grey kind to 0, so each case
    ''' starts from known values. Run takes it as its prepare step, and
    ''' StandardHueIsTaughtOnTheImage calls it directly before Open.
    ''' </summary>
    Private Shared Sub Prepare(ByVal unit As Integer)
        SetN(unit, "kind", 0)
        SetN(unit, "kindColor", 0)
        SetN(unit, "kindColorGray", 0)
    End Sub

    <Fact>
    Public Sub FilterKindIsKeptOnOkAndDroppedOnCancel()
        ' Cancel runs first, then OK, each on a new unit made by Run. So after Cancel the kind
        ' must still be 0, the value Prepare wrote, and after OK it must be 1 from the
        ' colour-to-grey choice.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("FilterColorGray", AddressOf Make, Sub(f)
                                                                            ' Choosing colour-to-grey must show its own group
                                                                            ' and hide the colour filter group before anything
                                                                            ' is stored.
                                                                            Find(Of RadioButton)(f, "rdoFiltKindColorGray").PerformClick()
                                                                            Assert.True(Find(Of Control)(f, "grpColorGrayFilt").Visible)
                                                                            Assert.False(Find(Of Control)(f, "grpColorFilt").Visible)
                                                                        End Sub, button, AddressOf Prepare)
            Assert.Equal(If(button = "btnOK", 1.0, 0.0), GetN(unit, "kind"))
        Next
    End Sub

    <Fact>
    Public Sub ColourFilterAndGainsAreKept()
        Dim unit As Integer = Run("FilterColorGray", AddressOf Make, Sub(f)
                                                                        ' Picking colour filter 8 must enable the gain
                                                                        ' sliders. OK then stores kindColor 8 and gainR 2.5.
                                                                        Find(Of RadioButton)(f, "rdoColFilt8").PerformClick()
                                                                        Assert.True(Find(Of SliderSet)(f, "sldR").Enabled)
                                                                        Find(Of SliderSet)(f, "sldR").Measurement = 2.5
                                                                    End Sub, prepare:=AddressOf Prepare)
        Assert.Equal(8.0, GetN(unit, "kindColor"))
        Assert.Equal(2.5, GetN(unit, "gainR"))
    End Sub

    <Fact>
    Public Sub ColourToGreySettingsAreKept()
        Dim unit As Integer = Run("FilterColorGray", AddressOf Make, Sub(f)
                                                                        Find(Of RadioButton)(f, "rdoFiltKindColorGray").PerformClick()
                                                                        ' The high setting must be picked before the
                                                                        ' saturation limit becomes enabled. It is stored as
                                                                        ' colour-to-grey kind 1.
                                                                        Find(Of RadioButton)(f, "rdoCGFiltHigh").PerformClick()
                                                                        Assert.True(Find(Of LimitSlider)(f, "limitS").Enabled)
                                                                        Find(Of LimitSlider)(f, "limitS").LowValue = 30
                                                                        Find(Of SliderSet)(f, "sldHRange").Measurement = 15
                                                                    End Sub, prepare:=AddressOf Prepare)
        Assert.Equal(1.0, GetN(unit, "kindColorGray"))
        Assert.Equal(30.0, GetN(unit, "lowerS"))
        Assert.Equal(15.0, GetN(unit, "hueRange"))
    End Sub

    <Fact>
    Public Sub StandardHueIsTaughtOnTheImage()
        ' The steps are done by hand instead of through Run, because standardH has to be written
        ' between opening the form and dragging on the image.
        Dim unit As Integer = NewUnit("FilterColorGray")
        Prepare(unit)
        Dim form As FilterColorGray_UI.NormalForm = Open(unit, AddressOf Make)
        Find(Of RadioButton)(form, "rdoFiltKindColorGray").PerformClick()
        ' The core answers the taught area with its hue; the form shows it.
        SetN(unit, "standardH", 120)
        ' The drag runs from (40,30) to (140,90). The hue slider must then show 120, the value
        ' written to the unit just before, so the form reads it back after the drag.
        Drag(Find(Of SetupImageWindow)(form, "imgMain"), 40, 30, 140, 90)
        Assert.Equal(120.0, Find(Of SliderSet)(form, "sldH").Measurement)
        Finish(form, "btnOK")
        ' Figure 0 stored by OK must have element 1 equal to 8. Its elements 4 and 5 must exceed
        ' elements 2 and 3, as the drag runs from the smaller coordinates to the larger ones.
        Dim fig As Integer() = StoredFigure(unit, 0)
        Assert.Equal(8, fig(1))
        Assert.True(fig(4) > fig(2) AndAlso fig(5) > fig(3))
    End Sub

End Class
