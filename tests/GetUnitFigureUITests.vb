Imports FZ_CustomControl

''' <summary>
''' 009 GetUnitFigure: unit and figure number.
''' </summary>
Public Class GetUnitFigureUITests

    ''' <summary>
    ''' Cancel runs first and then OK. Seeding unitNo with -1 keeps the two outcomes apart: OK
    ''' should store unit 0 and figure 3, while Cancel leaves unitNo at -1 and figureNo at 0.
    ''' </summary>
    <Fact>
    Public Sub UnitAndFigureNumberAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("GetUnitFigure", Function() New GetUnitFigure_UI.NormalForm(), Sub(f)
                                                                                                          Find(Of UnitComboBox)(f, "cmbUnitNo").ItemNo = 0
                                                                                                          Find(Of ValueSetControl)(f, "valFigureNo").Value = 3
                                                                                                      End Sub, button, Sub(u) SetN(u, "unitNo", -1))
            Assert.Equal(If(button = "btnOK", 0.0, -1.0), GetN(unit, "unitNo"))
            Assert.Equal(If(button = "btnOK", 3.0, 0.0), GetN(unit, "figureNo"))
        Next
    End Sub

    ''' <summary>
    ''' A Search unit is inserted as number 2 before the form opens. The test then picks the last
    ''' entry and expects unitNo 2, so the list must reach the scene's last unit.
    ''' </summary>
    <Fact>
    Public Sub UnitListOffersEveryUnit()
        ' The designer leaves MaxUnitNo at 0; the list still holds every unit of the scene.
        Dim unit As Integer = Run("GetUnitFigure", Function() New GetUnitFigure_UI.NormalForm(),
                                  Sub(f)
                                      ' The inner ComboBox is the UnitComboBox's first child, and
                                      ' the choice is made by its index rather than through
                                      ' ItemNo.
                                      Dim list As ComboBox = CType(Find(Of UnitComboBox)(f, "cmbUnitNo").Controls(0), ComboBox)
                                      list.SelectedIndex = list.Items.Count - 1
                                  End Sub, prepare:=Sub(u) FZ_PanDAForm.FZ_PanDAForm.InsertUnit(2, "Search"))
        Assert.Equal(2.0, GetN(unit, "unitNo"))
    End Sub

End Class
