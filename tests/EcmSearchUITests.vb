Imports FZ_CustomControl

''' <summary>
''' 010 EcmSearch: the model and its mask, the small NG model and its mask, region, detection
''' point, reference, rotation and size change, limits, test measurement.
''' </summary>
Public Class EcmSearchUITests

    Private Shared Function Make() As EcmSearch_UI.NormalForm
        Return New EcmSearch_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Figures 0 to 4 are each stored as {4}, and 4 &gt;&gt; 16 is 0. Any later assert that a
    ''' figure's first word shifted right 16 bits is 1 therefore proves that figure was drawn during
    ''' the test.
    ''' </summary>
    Private Shared Sub NoFigures(ByVal unit As Integer)
        For fig As Integer = 0 To 4
            FZ_FormBase.FZ_FormBase.SetUnitFigure(unit, fig, New Integer() {4})
        Next
    End Sub

    ''' <summary>
    ''' One region is drawn on the main image through the settings figure control. Which figure
    ''' receives it depends on the page and button state at the moment of drawing.
    ''' </summary>
    Private Shared Sub Draw(ByVal form As Form)
        DrawRegion(Find(Of FigureSetControl)(form, "figsetSetting"), Find(Of SetupImageWindow)(form, "imgMain"))
    End Sub

    <Fact>
    Public Sub ModelAndItsMaskAreTaught()
        Dim unit As Integer = Run("EcmSearch", AddressOf Make, Sub(f)
                                                                  ' searchPosX is set on the core after the form opens
                                                                  ' and before the model is drawn. The 210 asserted
                                                                  ' next can therefore only come from the reload.
                                                                  SetN(ProcItemForm.Initialize.unitNo, "searchPosX", 210)
                                                                  Draw(f)
                                                                  ' Registering the model reloads the detection point the core set.
                                                                  Assert.Equal(210.0, Find(Of StandardSet)(f, "stdsetSearchPos").PositionX)
                                                                  ' After the mask button is clicked, the next drawing
                                                                  ' goes to the mask figure instead of the model.
                                                                  Click(Find(Of Control)(f, "btnMask"))
                                                                  Draw(f)
                                                              End Sub, prepare:=AddressOf NoFigures)
        ' The model is stored in figure 0 and its mask in figure 2.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
        Assert.Equal(1, StoredFigure(unit, 2)(0) >> 16)
    End Sub

    <Fact>
    Public Sub SmallNgModelAndItsMaskAreTaught()
        Dim unit As Integer = Run("EcmSearch", AddressOf Make, Sub(f)
                                                                  Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                                                  Draw(f)
                                                                  ' The small mask button is checked as enabled after
                                                                  ' the small NG model is drawn and before it is
                                                                  ' clicked.
                                                                  Assert.True(Find(Of Control)(f, "btnSmallMask").Enabled)
                                                                  Click(Find(Of Control)(f, "btnSmallMask"))
                                                                  Draw(f)
                                                              End Sub, prepare:=AddressOf NoFigures)
        ' The small NG model is stored in figure 3 and its mask in figure 4.
        Assert.Equal(1, StoredFigure(unit, 3)(0) >> 16)
        Assert.Equal(1, StoredFigure(unit, 4)(0) >> 16)
    End Sub

    <Fact>
    Public Sub RegionIsKept()
        Dim unit As Integer = Run("EcmSearch", AddressOf Make, Sub(f)
                                                                  Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                                                  Draw(f)
                                                              End Sub, prepare:=AddressOf NoFigures)
        ' The region drawn on tab 2 lands in figure 1. Figure 0 still holds exactly 4, so the
        ' model was left untouched.
        Assert.Equal(1, StoredFigure(unit, 1)(0) >> 16)
        Assert.Equal(4, StoredFigure(unit, 0)(0))
    End Sub

    <Fact>
    Public Sub DetectionPointIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("EcmSearch", AddressOf Make, Sub(f) Find(Of StandardSet)(f, "stdsetSearchPos").PositionX = 130, button,
                                      Sub(u) SetN(u, "searchPosX", 10))
            ' OK stores 130, while Cancel leaves the prepared 10.
            Assert.Equal(If(button = "btnOK", 130.0, 10.0), GetN(unit, "searchPosX"))
        Next
    End Sub

    <Fact>
    Public Sub ReferenceIsMeasured()
        ' Open and Finish are used instead of Run so that the core value can be changed between
        ' opening the form and clicking.
        Dim unit As Integer = NewUnit("EcmSearch")
        ' It starts at -1, so reading 0 afterwards proves the click wrote the flag.
        SetN(unit, "measureReference", -1)
        Dim form As EcmSearch_UI.NormalForm = Open(unit, AddressOf Make)
        ' The value is set after the form opened, so 77 can reach the reference control only
        ' through the button.
        SetN(unit, "referencePosX", 77)
        Click(Find(Of Control)(form, "btnMeasureRef"))
        Assert.Equal(0.0, GetN(unit, "measureReference"))
        Assert.Equal(77.0, Find(Of StandardSet)(form, "stdsetRefPos").PositionX)
        ' The form is closed with Cancel because only the shown values are under test.
        Finish(form, "btnCancel")
    End Sub

    <Fact>
    Public Sub RotationAndSizeChangeAreKept()
        Dim unit As Integer = Run("EcmSearch", AddressOf Make, Sub(f)
                                                                  Find(Of CheckBox)(f, "chkRotation").CheckState = CheckState.Checked
                                                                  ' Checking rotation enables the angle limit, and
                                                                  ' this is asserted before its upper value is
                                                                  ' written.
                                                                  Assert.True(Find(Of LimitBox)(f, "limTurnAlngle").Enabled)
                                                                  Find(Of LimitBox)(f, "limTurnAlngle").UppValue = 45
                                                                  Find(Of CheckBox)(f, "chkSizechange").CheckState = CheckState.Checked
                                                                  Find(Of ComboBox)(f, "cmbUmu").SelectedIndex = 1
                                                              End Sub, prepare:=Sub(u) SetN(u, "rotation", 0))
        ' rotation was prepared as 0, so the 1 comes from the box. Combo index 1 is stored as
        ' chgsize 2, one more than the index.
        Assert.Equal(1.0, GetN(unit, "rotation"))
        Assert.Equal(45.0, GetN(unit, "endAngle"))
        Assert.Equal(2.0, GetN(unit, "chgsize"))
    End Sub

    <Fact>
    Public Sub LimitsAreKept()
        Dim unit As Integer = Run("EcmSearch", AddressOf Make, Sub(f)
                                                                  Find(Of LimitBox)(f, "limCorr").LowValue = 70
                                                                  Find(Of LimitBox)(f, "limSerchX").UppValue = 500
                                                              End Sub)
        ' LowValue 70 and UppValue 500 reach lowerCorrelation and upperX unchanged.
        Assert.Equal(70.0, GetN(unit, "lowerCorrelation"))
        Assert.Equal(500.0, GetN(unit, "upperX"))
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        Dim unit As Integer = NewUnit("EcmSearch")
        Dim form As EcmSearch_UI.NormalForm = Open(unit, AddressOf Make)
        ' The results are written after the form opened, so the labels pick them up only through
        ' the measure click.
        SetN(unit, "correlation", 93.5)
        SetN(unit, "positionX", 12)
        Click(Find(Of Control)(form, "btnMeassure"))
        ' Values are shown with four decimals: 93.5 as "93.5000" and 12 as "12.0000".
        Assert.Equal("93.5000", Find(Of Control)(form, "lblMeasCorr").Text)
        Assert.Equal("12.0000", Find(Of Control)(form, "lblMeasSearchX").Text)
        Finish(form, "btnCancel")
    End Sub

End Class
