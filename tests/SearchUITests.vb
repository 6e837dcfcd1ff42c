Imports FZ_CustomControl

''' <summary>
''' 059 Search: model registration, search parameters, multi-search, reference point.
''' </summary>
Public Class SearchUITests

    Private Shared Function Make() As Search_UI.NormalForm
        Return New Search_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ModelIsRegisteredOnOkAndDroppedOnCancel()
        ' Cancel runs before OK, and both passes get the same seed from prepare.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("Search", AddressOf Make,
                                      Sub(f)
                                          ' The core registers the model from the region drawn; deleting it (Yes)
                                          ' drops it again.
                                          DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                          ' btnDel is enabled only while a model is registered.
                                          ' Checking it before and after the Yes answer shows that
                                          ' the deletion really dropped the model.
                                          Assert.True(Find(Of Control)(f, "btnDel").Enabled)
                                          ' The click on btnDel opens a confirmation dialog, and
                                          ' the second delegate answers it by pressing btnYes.
                                          AnswerDialog(Sub() Click(Find(Of Control)(f, "btnDel")), Sub(dlg) Find(Of Button)(dlg, "btnYes").PerformClick())
                                          Assert.False(Find(Of Control)(f, "btnDel").Enabled)
                                      End Sub, button, Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
            ' Even after the model is deleted, OK leaves the drawn figure, whose upper 16 bits
            ' read 1. After Cancel the seed {4} stays, and 4 >> 16 is 0.
            Assert.Equal(If(button = "btnOK", 1, 0), StoredFigure(unit, 0)(0) >> 16)
        Next
    End Sub

    <Fact>
    Public Sub SearchParametersAreKept()
        Dim unit As Integer = Run("Search", AddressOf Make,
                                  Sub(f)
                                      ' The values 8 and 3 differ, so the asserts below tell which
                                      ' slider writes which item: trkSeido1 writes stability and
                                      ' trkStab writes accuracy.
                                      Find(Of SliderSet)(f, "trkSeido1").Measurement = 8
                                      Find(Of SliderSet)(f, "trkStab").Measurement = 3
                                      ' Checking chkTurn1 turns rotation on (1). The upper value
                                      ' of limTurnRange1 becomes endAngle.
                                      Find(Of CheckBox)(f, "chkTurn1").CheckState = CheckState.Checked
                                      Find(Of LimitBox)(f, "limTurnRange1").UppValue = 30
                                      Find(Of ValueSetControl)(f, "valCandidateLv").Value = 65
                                  End Sub, prepare:=Sub(u) SetN(u, "searchMode", 0))
        ' prepare fixed searchMode at 0, and these values are read after OK.
        Assert.Equal(8.0, GetN(unit, "stability"))
        Assert.Equal(3.0, GetN(unit, "accuracy"))
        Assert.Equal(1.0, GetN(unit, "rotation"))
        Assert.Equal(30.0, GetN(unit, "endAngle"))
        Assert.Equal(65.0, GetN(unit, "candidateLevel"))
    End Sub

    <Fact>
    Public Sub MultiSearchOpensItsSettings()
        Dim unit As Integer = Run("Search", AddressOf Make,
                                  Sub(f)
                                      ' Page index 4 holds the multi-search settings.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                                      Dim count As ValueSetControl = Find(Of ValueSetControl)(f, "valSearchNo")
                                      ' valSearchNo is disabled until chkMulti is checked, so the
                                      ' count can only be set after checking it.
                                      Assert.False(count.Enabled)
                                      Find(Of CheckBox)(f, "chkMulti").CheckState = CheckState.Checked
                                      Assert.True(count.Enabled)
                                      count.Value = 5
                                      ' The sort choice is stored as its index, so index 2 reads
                                      ' back as 2.
                                      Find(Of ComboBox)(f, "cmbSort").SelectedIndex = 2
                                  End Sub, prepare:=Sub(u) SetN(u, "searchMode", 0))
        Assert.Equal(1.0, GetN(unit, "isMulti"))
        Assert.Equal(5.0, GetN(unit, "searchNo"))
        Assert.Equal(2.0, GetN(unit, "sort"))
    End Sub

    <Fact>
    Public Sub ReferenceAndDetectionPointsAreKept()
        Dim unit As Integer = Run("Search", AddressOf Make,
                                  Sub(f)
                                      ' The unit number is read inside the action so that the
                                      ' unit's data can be set and checked while the form is still
                                      ' open.
                                      Dim u As Integer = ProcItemForm.Initialize.unitNo
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      ' The detection point is set on page 2 and must survive the
                                      ' switch to page 3.
                                      Find(Of StandardSet)(f, "stdsetPos").PositionX = 50
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                      ' referencePosX is written into the unit directly, and
                                      ' btnMeasureRef must carry it into stdsetRefPos.
                                      SetN(u, "referencePosX", 210)
                                      Click(Find(Of Control)(f, "btnMeasureRef"))
                                      ' The click also turns prepare's -1 in measureReference into
                                      ' 0.
                                      Assert.Equal(0.0, GetN(u, "measureReference"))
                                      Assert.Equal(210.0, Find(Of StandardSet)(f, "stdsetRefPos").PositionX)
                                      ' Only Y is edited by hand. After OK, X keeps the measured
                                      ' 210 and Y is 99.
                                      Find(Of StandardSet)(f, "stdsetRefPos").PositionY = 99
                                  End Sub, prepare:=Sub(u) SetN(u, "measureReference", -1))
        Assert.Equal(50.0, GetN(unit, "detectionPosX"))
        Assert.Equal(210.0, GetN(unit, "referencePosX"))
        Assert.Equal(99.0, GetN(unit, "referencePosY"))
    End Sub

End Class
