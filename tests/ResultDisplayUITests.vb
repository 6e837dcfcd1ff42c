Imports FZ_CustomControl

''' <summary>
''' 021 ResultDisplay: display items added (through SelectDisplay), deleted, copied and pasted, and
''' edited in their figure and text panels.
''' </summary>
Public Class ResultDisplayUITests

    ''' <summary>
    ''' Passed to Run by every test here, so each run builds its own form.
    ''' </summary>
    Private Shared Function Make() As ResultDisplay_UI.NormalForm
        Return New ResultDisplay_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Types text on the keyboard screen that act opens and confirms it.
    ''' </summary>
    Private Shared Sub EnterText(ByVal act As Action, ByVal text As String)
        ' The dialog is cast with CType, so act must open a Keyboard; any other dialog throws
        ' InvalidCastException instead of taking the text.
        AnswerDialog(act, Sub(dlg)
                              CType(dlg, Keyboard).TextString = text
                              Click(Find(Of Control)(dlg, "btnOK"))
                          End Sub)
    End Sub

    <Fact>
    Public Sub AddAssignsTheDisplayChosen()
        Dim unit As Integer = Run("ResultDisplay", AddressOf Make,
                                  Sub(f) AnswerDialog(Sub() Click(Find(Of Control)(f, "btnAdd")),
                                                      Sub(dlg)
                                                          ' Item 1 of listType gets both focus and selection
                                                          ' before OK. The assert below expects that choice to
                                                          ' store DisplayLine in ident0.
                                                          Dim list As ListView = Find(Of ListView)(dlg, "listType")
                                                          list.Focus()
                                                          list.Items(1).Focused = True
                                                          list.Items(1).Selected = True
                                                          Click(Find(Of Control)(dlg, "btnOK"))
                                                      End Sub))
        ' The core makes the slot the item chosen; the list shows it as "0.<name>".
        Assert.Equal("DisplayLine", GetS(unit, "ident0"))
    End Sub

    <Fact>
    Public Sub PasteCopiesTheItemAndDeleteEmptiesItsSlot()
        ' Slot 0 is seeded as a DisplayBox titled Mark, with expression U0.X and a figure stored
        ' at index 1000.
        Dim unit As Integer = Run("ResultDisplay", AddressOf Make,
                                  Sub(f)
                                      Dim list As ListView = Find(Of ListView)(f, "listDisplay")
                                      ' Kept so the pasted row can be compared with the copied
                                      ' one, with "0." turned into "2.".
                                      Dim boxRow As String = list.Items(0).Text
                                      Click(Find(Of Control)(f, "btnCopy"))
                                      list.Focus()
                                      list.Items(2).Focused = True
                                      list.Items(2).Selected = True
                                      Click(Find(Of Control)(f, "btnPaste"))
                                      ' Replace changes every "0." in the row text, so this holds
                                      ' only while the item's own text contains no other "0.".
                                      Assert.Equal(boxRow.Replace("0.", "2."), list.Items(2).Text)
                                      Assert.Equal("Mark", list.Items(2).SubItems(1).Text)
                                      list.Items(0).Focused = True
                                      list.Items(0).Selected = True
                                      Click(Find(Of Control)(f, "btnClear"))
                                      Assert.Equal("0.", list.Items(0).Text)
                                  End Sub, prepare:=Sub(u)
                                                        FZ_FormBase.FZ_FormBase.SetUnitData(u, "ident0", "DisplayBox")
                                                        FZ_FormBase.FZ_FormBase.SetUnitData(u, "title0", "Mark")
                                                        FZ_FormBase.FZ_FormBase.SetUnitData(u, "0.calcstr0", "U0.X")
                                                        ' The figure's first word is (1 << 16) Or 24 =
                                                        ' 65560, which puts 1 in the upper half. Slot 0's
                                                        ' figure lives at 1000, and the asserts read slot
                                                        ' 2's at 3000.
                                                        FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 1000, New Integer() {(1 << 16) Or 24, 8, 1, 2, 3, 4})
                                                    End Sub)
        ' Item 0 pasted onto slot 2 with its data and figure, then item 0 deleted.
        Assert.Equal("DisplayBox", GetS(unit, "ident2"))
        Assert.Equal("U0.X", GetS(unit, "2.calcstr0"))
        ' The figure is copied word for word from index 1000 to 3000, following slot n at (n + 1)
        ' * 1000.
        Assert.Equal(New Integer() {(1 << 16) Or 24, 8, 1, 2, 3, 4}, StoredFigure(unit, 3000))
        Assert.Equal("", GetS(unit, "ident0"))
        Assert.Equal("", GetS(unit, "0.calcstr0"))
        ' After the delete, slot 0's figure reads back as the single word 0, and its ident and
        ' expression as empty strings.
        Assert.Equal(New Integer() {0}, StoredFigure(unit, 1000))
    End Sub

    <Fact>
    Public Sub FigurePanelIsKeptOnOkAndDroppedOnCancel()
        ' Slot 0 is seeded as a DisplayBox, so Edit opens the figure panel. The TextPanel test
        ' seeds DisplayString and gets pnlText instead.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("ResultDisplay", AddressOf Make,
                                      Sub(f)
                                          Click(OwnButton(f, "btnEdit"))
                                          Assert.True(Find(Of Control)(f, "pnlFigure").Visible)
                                          EnterExpression(Find(Of CalculationBox)(f, "clbF1"), "U0.X")
                                          EnterText(Sub() Click(Find(Of Control)(f, "btnPanelFTitle")), "Mark")
                                          ' Panel OK only hides the panel. The expression and
                                          ' title reach the unit with the form's OK, so after
                                          ' Cancel both read back empty.
                                          Click(Find(Of Control)(f, "btnPanelFOK"))
                                          Assert.False(Find(Of Control)(f, "pnlFigure").Visible)
                                      End Sub, button, Sub(u) FZ_FormBase.FZ_FormBase.SetUnitData(u, "ident0", "DisplayBox"))
            Assert.Equal(If(button = "btnOK", "U0.X", ""), GetS(unit, "0.calcstr0"))
            Assert.Equal(If(button = "btnOK", "Mark", ""), GetS(unit, "title0"))
        Next
    End Sub

    <Fact>
    Public Sub TextPanelIsKept()
        Dim unit As Integer = Run("ResultDisplay", AddressOf Make,
                                  Sub(f)
                                      Click(OwnButton(f, "btnEdit"))
                                      Assert.True(Find(Of Control)(f, "pnlText").Visible)
                                      ' The keyboard screen is opened by clicking the first child
                                      ' control of skString.
                                      Dim box As SoftKeyboard = Find(Of SoftKeyboard)(f, "skString")
                                      EnterText(Sub() Click(box.Controls(0)), "Lot")
                                      Click(Find(Of Control)(f, "btnPanelSOK"))
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitData(u, "ident0", "DisplayString"))
        Assert.Equal("Lot", GetS(unit, "0.setString"))
    End Sub

    <Fact>
    Public Sub TypedJudgementIsTakenByAClickOnPanelOk()
        ' The judgement string and the lower limit typed, no Enter or Tab, then the panel's
        ' OK and the program's OK clicked (the focus stays in the string box).
        Dim unit As Integer = Run("ResultDisplay", AddressOf Make,
                                  Sub(f)
                                      Click(OwnButton(f, "btnEdit"))
                                      ' The first Panel of displaySetF holds the judgement
                                      ' controls. Its first TextBox is the judgement string, and
                                      ' its fourth NumericUpDown, index 3, is the lower limit read
                                      ' back as 0.colorLow.
                                      Dim color As Panel = Find(Of DisplaySet)(f, "displaySetF").Controls.OfType(Of Panel)().First()
                                      Dim judge As TextBox = color.Controls.OfType(Of TextBox)().First()
                                      TypeInto(f, color.Controls.OfType(Of NumericUpDown)().ElementAt(3), "4")
                                      ' &H201 is the Windows WM_LBUTTONDOWN message, posted to the
                                      ' string box before it takes focus.
                                      Post(judge, &H201)
                                      judge.Focus()
                                      ' The text is set directly, with no Enter or Tab, so the
                                      ' string must be taken when panel OK is clicked.
                                      judge.Text = "10+5"
                                      Click(Find(Of Control)(f, "btnPanelFOK"))
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitData(u, "ident0", "DisplayCircle"))
        ' Stored as typed ("10+5"), not worked out to 15.
        Assert.Equal("10+5", GetS(unit, "0.colorStr"))
        Assert.Equal(4.0, GetN(unit, "0.colorLow"))
    End Sub

End Class
