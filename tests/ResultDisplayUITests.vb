Imports FZ_CustomControl

''' <summary>
''' 021 ResultDisplay: display items added (through SelectDisplay), deleted, copied and pasted, and
''' edited in their figure and text panels.
''' </summary>
Public Class ResultDisplayUITests

    Private Shared Function Make() As ResultDisplay_UI.NormalForm
        Return New ResultDisplay_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Types text on the keyboard screen that act opens and confirms it.
    ''' </summary>
    Private Shared Sub EnterText(ByVal act As Action, ByVal text As String)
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
                                                          Dim list As ListView = Find(Of ListView)(dlg, "listType")
                                                          list.Focus()
                                                          list.Items(1).Focused = True
                                                          list.Items(1).Selected = True
                                                          Click(Find(Of Control)(dlg, "btnOK"))
                                                      End Sub))
        Assert.Equal("DisplayLine", GetS(unit, "assign0"))
    End Sub

    <Fact>
    Public Sub DeleteAndPasteAreSentToTheUnit()
        Dim unit As Integer = Run("ResultDisplay", AddressOf Make,
                                  Sub(f)
                                      Click(Find(Of Control)(f, "btnCopy"))
                                      Dim list As ListView = Find(Of ListView)(f, "listDisplay")
                                      list.Focus()
                                      list.Items(2).Focused = True
                                      list.Items(2).Selected = True
                                      Click(Find(Of Control)(f, "btnPaste"))
                                      Click(Find(Of Control)(f, "btnClear"))
                                  End Sub, prepare:=Sub(u)
                                                        FZ_FormBase.FZ_FormBase.SetUnitData(u, "ident0", "DisplayBox")
                                                        FZ_FormBase.FZ_FormBase.SetUnitData(u, "delete2", "x")
                                                    End Sub)
        ' Item 0 pasted onto item 2, then item 2 deleted.
        Assert.Equal(2.0, GetN(unit, "copy"))
        Assert.Equal("", GetS(unit, "delete2"))
    End Sub

    <Fact>
    Public Sub FigurePanelIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("ResultDisplay", AddressOf Make,
                                      Sub(f)
                                          Click(OwnButton(f, "btnEdit"))
                                          Assert.True(Find(Of Control)(f, "pnlFigure").Visible)
                                          EnterExpression(Find(Of CalculationBox)(f, "clbF1"), "U0.X")
                                          EnterText(Sub() Click(Find(Of Control)(f, "btnPanelFTitle")), "Mark")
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
                                      Dim box As SoftKeyboard = Find(Of SoftKeyboard)(f, "skString")
                                      EnterText(Sub() Click(box.Controls(0)), "Lot")
                                      Click(Find(Of Control)(f, "btnPanelSOK"))
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitData(u, "ident0", "DisplayString"))
        Assert.Equal("Lot", GetS(unit, "0.setString"))
    End Sub

End Class
