Imports System.Reflection
Imports FZ_CustomControl

''' <summary>
''' 044 DisplayLastNG: judgement expressions and mode, image and data saving, overall judge.
''' </summary>
Public Class DisplayLastNGUITests

    Private Shared Function Make() As DisplayLastNG_UI.NormalForm
        Return New DisplayLastNG_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Clicks the expression cell of a row of the list and enters the expression in the dialog
    ''' that opens.
    ''' </summary>
    Private Shared Sub EnterExpression(ByVal list As CalculationList, ByVal row As Integer, ByVal expression As String)
        ' CalculationList is taken to host a ListView, and First throws if it holds none. Sub-item
        ' 1 (the second column) is the expression cell, so its bounds give the point to click.
        Dim lvw As ListView = list.Controls.OfType(Of ListView)().First()
        Dim cell As Rectangle = lvw.Items(row).SubItems(1).Bounds
        ' OnMouseClick is protected on Control, so reflection is needed to raise it on the
        ' ListView. The point lies 5 and 3 pixels inside the cell, so it hits the cell and not its
        ' border. The first lambda opens the dialog and the second fills it in.
        AnswerDialog(Sub() GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lvw, New Object() {New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 3, 0)}),
                     Sub(dlg)
                         ' The expression is set on the dialog and OK is pressed, so the list
                         ' takes it as if it had been typed.
                         CType(dlg, CalcDialog).CalculateStr = expression
                         Find(Of Button)(dlg, "btnOK").PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub JudgementExpressionAndModeAreKeptOnOkAndDroppedOnCancel()
        ' Cancel runs first and OK second. Both passes call Run with the same prepare step, so
        ' each starts from an empty expression and mode 0.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("DisplayLastNG", AddressOf Make,
                                      Sub(f)
                                          EnterExpression(Find(Of CalculationList)(f, "listJudge"), 1, "U1.JG")
                                          Find(Of RadioButton)(f, "rbAllNG").PerformClick()
                                      End Sub, button, Sub(u)
                                                           ' These prepared values are what Cancel must leave
                                                           ' behind.
                                                           FZ_FormBase.FZ_FormBase.SetUnitData(u, "judgeStr1", "")
                                                           SetN(u, "judgeMode", 0)
                                                       End Sub)
            ' On OK the test expects row 1's "U1.JG" and mode 1 from the all-NG radio; on Cancel
            ' it expects the prepared "" and 0.
            Dim kept As Boolean = button = "btnOK"
            Assert.Equal(If(kept, "U1.JG", ""), GetS(unit, "judgeStr1"))
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "judgeMode"))
        Next
    End Sub

    <Fact>
    Public Sub ImageSavingIsKept()
        Dim unit As Integer = Run("DisplayLastNG", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Find(Of CheckBox)(f, "cbsetImageFlag").CheckState = CheckState.Checked
                                      Find(Of UnitComboBox)(f, "ucbImage").ItemNo = 0
                                      Find(Of ValueSetControl)(f, "vsSaveCount").Value = 3
                                  End Sub, prepare:=Sub(u) SetN(u, "unitNo", -1))
        ' The checked image box is stored as 1, and the save count 3 passes through unchanged.
        Assert.Equal(1.0, GetN(unit, "setImageFlag"))
        Assert.Equal(0.0, GetN(unit, "unitNo"))
        Assert.Equal(3.0, GetN(unit, "saveCount"))
    End Sub

    <Fact>
    Public Sub DataSavingIsKept()
        Dim unit As Integer = Run("DisplayLastNG", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      Find(Of CheckBox)(f, "cbSaveData").CheckState = CheckState.Checked
                                      ' Row 0 of the data list is the first stored expression,
                                      ' which is read back as setupData0.
                                      EnterExpression(Find(Of CalculationList)(f, "clData"), 0, "U1.X")
                                  End Sub)
        ' Checking the save-data box stores saveType 1.
        Assert.Equal(1.0, GetN(unit, "saveType"))
        Assert.Equal("U1.X", GetS(unit, "setupData0"))
    End Sub

    <Fact>
    Public Sub OverallJudgeIsKept()
        ' overallJudge starts at 0, so the 1 read back comes from clicking the undo radio.
        Dim unit As Integer = Run("DisplayLastNG", AddressOf Make, Sub(f) Find(Of RadioButton)(f, "rdoUndo").PerformClick(),
                                  prepare:=Sub(u) SetN(u, "overallJudge", 0))
        Assert.Equal(1.0, GetN(unit, "overallJudge"))
    End Sub

End Class
