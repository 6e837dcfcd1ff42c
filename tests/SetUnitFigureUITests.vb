Imports FZ_CustomControl

''' <summary>
''' 041 SetUnitFigure: target unit, figure number and slot, figure parameters as expressions (with
''' CalcDialog).
''' </summary>
Public Class SetUnitFigureUITests

    Private Shared Function Make() As SetUnitFigure_UI.NormalForm
        Return New SetUnitFigure_UI.NormalForm()
    End Function

    <Fact>
    Public Sub TargetUnitIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' prepare sets targetUnitNo to -1, so choosing unit 0 is only visible after OK.
            Dim unit As Integer = Run("SetUnitFigure", AddressOf Make, Sub(f) Find(Of UnitComboBox)(f, "UnitcmbUnit").ItemNo = 0, button,
                                      Sub(u) SetN(u, "targetUnitNo", -1))
            Assert.Equal(If(button = "btnOK", 0.0, -1.0), GetN(unit, "targetUnitNo"))
        Next
    End Sub

    <Fact>
    Public Sub FigureNumberAndSlotAreKept()
        Dim unit As Integer = Run("SetUnitFigure", AddressOf Make,
                                  Sub(f)
                                      ' valRegistNo picks figure 3, which prepare filled on unit 0
                                      ' with one circle, so slot 0 shows Circle.
                                      Find(Of ValueSetControl)(f, "valRegistNo").Value = 3
                                      ' The slot list shows the kind of each slot's figure.
                                      Dim slots As ListView = Find(Of ListView)(f, "listTarget")
                                      Assert.Equal(f.GetText("Circle"), slots.Items(0).SubItems(1).Text)
                                      ' The list is focused and slot 5 is both focused and
                                      ' selected, so the form takes it as the current slot. Its
                                      ' index 5 is what targetFigureNo keeps.
                                      slots.Focus()
                                      slots.Items(5).Focused = True
                                      slots.Items(5).Selected = True
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(0, 3, New Integer() {(1 << 16) Or 20, 32, 320, 240, 50}))
        Assert.Equal(3.0, GetN(unit, "registFigureNo"))
        Assert.Equal(5.0, GetN(unit, "targetFigureNo"))
    End Sub

    <Fact>
    Public Sub ParameterOfTheFigureIsEnteredAsAnExpression()
        Dim unit As Integer = Run("SetUnitFigure", AddressOf Make,
                                  Sub(f)
                                      ' A rectangle has four parameters.
                                      Dim data As ListView = Find(Of ListView)(f, "listSetData")
                                      ' prepare put one rectangle into figure 0 of unit 0, so
                                      ' there are four parameter rows.
                                      Assert.Equal(4, data.Items.Count)
                                      data.Focus()
                                      data.Items(2).Focused = True
                                      data.Items(2).Selected = True
                                      ' btnEdit opens a CalcDialog for the selected row.
                                      ' CalculateStr sets the expression, and the dialog's OK
                                      ' hands it back to row 2.
                                      AnswerDialog(Sub() Click(Find(Of Control)(f, "btnEdit")),
                                                   Sub(dlg)
                                                       CType(dlg, CalcDialog).CalculateStr = "U1.X+5"
                                                       Find(Of Button)(dlg, "btnOK").PerformClick()
                                                   End Sub)
                                      Assert.Equal("U1.X+5", data.Items(2).SubItems(1).Text)
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(0, 0, New Integer() {(1 << 16) Or 24, 8, 10, 20, 110, 120}))
        ' Row index 2 is stored under setupData2, so the row index supplies the key's number.
        Assert.Equal("U1.X+5", GetS(unit, "setupData2"))
    End Sub

    <Fact>
    Public Sub ShapesOfTheChosenUnitsFigureAreListed()
        Run("SetUnitFigure", AddressOf Make,
            Sub(f)
                ' Choosing unit 2 reloads the slot list from that unit's figure. Past its two
                ' figures, slot 2 shows Undefined.
                Find(Of UnitComboBox)(f, "UnitcmbUnit").ItemNo = 2
                Dim slots As ListView = Find(Of ListView)(f, "listTarget")
                Assert.Equal({f.GetText("Box"), f.GetText("Circle"), f.GetText("Undefined")},
                             {slots.Items(0).SubItems(1).Text, slots.Items(1).SubItems(1).Text, slots.Items(2).SubItems(1).Text})
                slots.Focus()
                ' Selecting the circle in slot 1 fills listSetData with that shape's parameters.
                slots.Items(1).Focused = True
                slots.Items(1).Selected = True
                ' A circle has its centre and radius.
                Dim data As ListView = Find(Of ListView)(f, "listSetData")
                Assert.Equal({f.GetText("CenterX"), f.GetText("CenterY"), f.GetText("Radius")}, data.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            End Sub, prepare:=Sub(u)
                                  ' The Search unit's region as its figure control registers it: a rectangle and a NOT circle.
                                  FZ_PanDAForm.FZ_PanDAForm.InsertUnit(2, "Search")
                                  ' The first word's upper half is 2, matching the two figures
                                  ' that follow it.
                                  FZ_FormBase.FZ_FormBase.SetUnitFigure(2, 0, New Integer() {(2 << 16) Or 40, 8, 10, 20, 110, 120, &H10020, 60, 70, 15})
                              End Sub)
    End Sub

End Class
