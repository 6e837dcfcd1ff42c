' Shows the measured edge widths (maximum, minimum, average) and the lost point count read from
' UnitDataN, and lets the user edit an upper and lower limit for each of the four. Load copies the
' stored limits into the limit controls. OK writes them back and closes with an OK result. Cancel
' closes without writing, so any edits are dropped.
Imports FZ.ItemFormBase
Imports FZ.DefineBase
Imports FZ.GlobalBase
Imports FZ_CustomControl

Public Class NonstopForm

    Private Sub NonstopForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        tabNonstopJudge.Text = GetText("JudgementPara")

        '取得されているユネストデータの取得
        lblEdgeWithMax.Text = String.Format("{0:0.0000}", UnitDataN("MAXW"))
        lblEdgeWithMin.Text = String.Format("{0:0.0000}", UnitDataN("MINW"))
        lblEdgeWithAve.Text = String.Format("{0:0.0000}", UnitDataN("AVEW"))
        ' The lost point count is shown with no decimals.
        lblLostPoint.Text = String.Format("{0:0}", UnitDataN("LOST"))

        limMaxWidth.UppValue = UnitDataN("upperMaxWidth")
        limMaxWidth.LowValue = UnitDataN("lowerMaxWidth")
        limMinWidth.UppValue = UnitDataN("upperMinWidth")
        limMinWidth.LowValue = UnitDataN("lowerMinWidth")
        limAveWidth.UppValue = UnitDataN("upperAveWidth")
        limAveWidth.LowValue = UnitDataN("lowerAveWidth")
        limLost.UppValue = UnitDataN("upperLostPoint")
        limLost.LowValue = UnitDataN("lowerLostPoint")

        tsbNonstop.TabControl = tcNonstop

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' These writes happen only on OK, so the caller sees new limits only after an OK result.
        UnitDataN("upperMaxWidth") = limMaxWidth.UppValue
        UnitDataN("lowerMaxWidth") = limMaxWidth.LowValue
        UnitDataN("upperMinWidth") = limMinWidth.UppValue
        UnitDataN("lowerMinWidth") = limMinWidth.LowValue
        UnitDataN("upperAveWidth") = limAveWidth.UppValue
        UnitDataN("lowerAveWidth") = limAveWidth.LowValue
        UnitDataN("upperLostPoint") = limLost.UppValue
        UnitDataN("lowerLostPoint") = limLost.LowValue

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub tcNonstop_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNonstop.SelectedIndexChanged
        Dim SelectIndex As Integer = tcNonstop.SelectedIndex
        ' SelectedIndex is -1 when no tab is selected, so the guard skips that case.
        If 0 <= SelectIndex Then
            ' A control has only one parent, so adding the buttons to the selected page moves them
            ' there and keeps them visible on every tab.
            tcNonstop.TabPages(SelectIndex).Controls.Add(btnOK)
            tcNonstop.TabPages(SelectIndex).Controls.Add(btnCancel)
        End If

    End Sub
End Class
