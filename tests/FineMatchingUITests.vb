Imports FZ_CustomControl

''' <summary>
''' 026 FineMatching: model, difference threshold, labelling, boundary, limits, test measurement.
''' </summary>
Public Class FineMatchingUITests

    ''' <summary>
    ''' Factory for the form, passed to Run.
    ''' </summary>
    Private Shared Function Make() As FineMatching_UI.NormalForm
        Return New FineMatching_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ModelRegionIsKept()
        ' The model's figure control is drawn on without switching tabs. Prepare sets figure 0 to
        ' {4}, whose 4 >> 16 is 0, so the stored 1 comes from the drawing.
        Dim unit As Integer = Run("FineMatching", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figsetModel"), Find(Of SetupImageWindow)(f, "imgMain")),
                                  prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

    <Fact>
    Public Sub DifferenceIsKeptOnOkAndDroppedOnCancel()
        ' Prepare sets difference 30, so Cancel keeps 30 and OK stores 77.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("FineMatching", AddressOf Make, Sub(f) Find(Of SliderSet)(f, "sldDiff").Measurement = 77, button,
                                      Sub(u) SetN(u, "difference", 30))
            Assert.Equal(If(button = "btnOK", 77.0, 30.0), GetN(unit, "difference"))
        Next
    End Sub

    <Fact>
    Public Sub LabellingEnablesItsSettingsAndIsKept()
        Dim unit As Integer = Run("FineMatching", AddressOf Make, Sub(f)
                                                                     ' Prepare sets inspection 0, so the labelling
                                                                     ' settings start disabled. The labelling radio turns
                                                                     ' them on and is stored as inspection 1.
                                                                     Assert.False(Find(Of ValueSetControl)(f, "numLabelNo").Enabled)
                                                                     Find(Of RadioButton)(f, "rdoLaleling").PerformClick()
                                                                     Assert.True(Find(Of ValueSetControl)(f, "numLabelNo").Enabled)
                                                                     Find(Of ValueSetControl)(f, "numLabelNo").Value = 5
                                                                     ' Sort index 3 is stored as sortCondition 3, and the
                                                                     ' upper label area limit as upperLabelArea 5000.
                                                                     Find(Of ComboBox)(f, "cmbSort").SelectedIndex = 3
                                                                     Find(Of LimitBox)(f, "limLabelMenseki").UppValue = 5000
                                                                 End Sub, prepare:=Sub(u) SetN(u, "inspection", 0))
        Assert.Equal(1.0, GetN(unit, "inspection"))
        Assert.Equal(5.0, GetN(unit, "labelNo"))
        Assert.Equal(3.0, GetN(unit, "sortCondition"))
        Assert.Equal(5000.0, GetN(unit, "upperLabelArea"))
    End Sub

    <Fact>
    Public Sub BoundarySettingsAreKept()
        Dim unit As Integer = Run("FineMatching", AddressOf Make, Sub(f)
                                                                     ' The boundary check and level 4 are stored as
                                                                     ' boundaryInspection 1 and boundaryLevel 4.
                                                                     Find(Of CheckBox)(f, "chkAriaKensa").CheckState = CheckState.Checked
                                                                     Find(Of ValueSetControl)(f, "valLevel").Value = 4
                                                                 End Sub)
        Assert.Equal(1.0, GetN(unit, "boundaryInspection"))
        Assert.Equal(4.0, GetN(unit, "boundaryLevel"))
    End Sub

    <Fact>
    Public Sub LimitsAreKept()
        Dim unit As Integer = Run("FineMatching", AddressOf Make, Sub(f)
                                                                     ' The limits go to upperQuantity, lowerArea and
                                                                     ' upperDefectX. The 2.5 checks that the area limit
                                                                     ' keeps a fraction.
                                                                     Find(Of LimitBox)(f, "limCount").UppValue = 12
                                                                     Find(Of LimitBox)(f, "limMenseki").LowValue = 2.5
                                                                     Find(Of LimitBox)(f, "limKPosX").UppValue = 300
                                                                 End Sub)
        Assert.Equal(12.0, GetN(unit, "upperQuantity"))
        Assert.Equal(2.5, GetN(unit, "lowerArea"))
        Assert.Equal(300.0, GetN(unit, "upperDefectX"))
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        ' Inside the action the unit number is read from ProcItemForm.Initialize.unitNo, because
        ' Run returns the unit only after the action has finished.
        Run("FineMatching", AddressOf Make, Sub(f)
                                               ' The results are written before the click, so the
                                               ' measure button has them to show.
                                               SetN(ProcItemForm.Initialize.unitNo, "numOfLabels", 3)
                                               SetN(ProcItemForm.Initialize.unitNo, "areaValue", 12.5)
                                               Click(Find(Of Control)(f, "btnMeassure"))
                                               ' Prepare set autoMeasure -1, and after the click it
                                               ' must be 0.
                                               Assert.Equal(0.0, GetN(ProcItemForm.Initialize.unitNo, "autoMeasure"))
                                               Assert.Equal("3", Find(Of Control)(f, "lblCount").Text)
                                               ' The area is shown with four decimals, so 12.5
                                               ' becomes "12.5000", while the count shows as "3".
                                               Assert.Equal("12.5000", Find(Of Control)(f, "lblMenseki").Text)
                                           End Sub, prepare:=Sub(u) SetN(u, "autoMeasure", -1))
    End Sub

End Class
