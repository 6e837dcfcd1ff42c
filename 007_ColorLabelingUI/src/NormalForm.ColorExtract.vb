' Runs the color-extraction panel of the form: it paints the stored hue/saturation ranges onto the
' color pad, reacts to range and option changes, and locks or unlocks the per-area selection
' controls. Range edits, background changes and clears go through ColorUpdate, and image-kind
' changes go through ImageKindUpdate; some handlers then refresh imgMain so the preview is
' redrawn. The painter and ColorSelectSetting both read their settings from UnitDataN, using keys
' built from a prefix plus a slot index from 0 to 7.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "色抽出関連イベント"
    ''' <summary>
    ''' 選択した色を表示
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">パラメータ</param>
    Private Sub colorExtract_PaintColorPad(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles colextColorArea.PaintColorPad
        ' Walks eight slots; each slot's values sit under keys such as "flag3", "ornot3" and
        ' "lowerH3".
        For i As Integer = 0 To 7

            Dim dLowH As Integer
            Dim dUppH As Integer
            Dim dLowS As Integer
            Dim dUppS As Integer
            Dim myColor As Color

            ' A slot whose flag is 0 is skipped, so only slots with a nonzero flag are drawn.
            If UnitDataN("flag" & i.ToString) = 0 Then Continue For
            ' An ornot value of 0 draws the area in black, and any other value draws it in red.
            If UnitDataN("ornot" & i.ToString) = 0 Then
                myColor = Color.Black
            Else
                myColor = Color.Red
            End If

            ' Only the H and S bounds are read, because the pad draws areas on those two axes and
            ' V is not shown.
            dLowH = CInt(UnitDataN("lowerH" & i.ToString))
            dUppH = CInt(UnitDataN("upperH" & i.ToString))
            dLowS = CInt(UnitDataN("lowerS" & i.ToString))
            dUppS = CInt(UnitDataN("upperS" & i.ToString))

            ' For example, a slot with flag 1, ornot 1, H 30–60 and S 100–255 is drawn as a red
            ' area over that part of the pad.
            colextColorArea.DrawOtherColorArea(dLowH, dUppH, dLowS, dUppS, myColor, e.Graphics)
        Next
    End Sub
    ''' <summary>
    ''' 色抽出範囲が変更された
    ''' </summary>
    ''' <param name="sender">呼び出し元に関する情報を含んだ </paramref>
    ''' <param name="e">イベントデータを含む</param>
    Private Sub colorExtract_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colextColorArea.ValueChanged
        ' ColorUpdate runs before imgMain.Refresh, so the repaint shows the new range.
        ColorUpdate()
        imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' Ｈ、Ｓ、Ｖの手動、自動設定状況
    ''' </summary>
    ''' <param name="sender">呼び出し元に関する情報を含んだ </paramref>
    ''' <param name="e">イベントデータを含む</param>
    Private Sub chkAutomatic_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutomatic.CheckStateChanged
        colextColorArea.AutoSetting = chkAutomatic.Checked
    End Sub

#End Region

#Region "表示演算用の色情報画面の更新"
    ''' <summary>
    ''' 除外があるかないか
    ''' </summary>
    ''' <param name="sender">呼び出し元に関する情報を含んだ </paramref>
    ''' <param name="e">イベントデータを含む</param>
    Private Sub chkOrNot_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOrNot.CheckStateChanged
        ' Only the pad is repainted; neither ColorUpdate nor an image refresh runs here.
        colextColorArea.Refresh()
    End Sub
    ''' <summary>
    ''' 背景色（白、黒）
    ''' </summary>
    ''' <param name="sender">呼び出し元に関する情報を含んだ </paramref>
    ''' <param name="e">イベントデータを含む</param>
    Private Sub cmbBackGround_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBackground.SelectedIndexChanged
        ' Unlike a range change, this does not refresh imgMain itself.
        ColorUpdate()
    End Sub
    ''' <summary>
    ''' クリアボタンを押された
    ''' </summary>
    ''' <param name="sender">呼び出し元に関する情報を含んだ </paramref>
    ''' <param name="e">イベントデータを含む</param>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Resets to the full ranges: H from 0 to 359, and S and V from 0 to 255.
        colextColorArea.H_Low = 0
        colextColorArea.H_Upp = 359
        colextColorArea.S_Low = 0
        colextColorArea.S_Upp = 255
        colextColorArea.V_Low = 0
        colextColorArea.V_Upp = 255
        ' Plotted points are cleared before ColorUpdate runs, so the update starts from the full
        ' range with no points.
        colextColorArea.ClearProtPoint()
        ColorUpdate()
    End Sub
    ''' <summary>
    ''' 読込の画像のタイプ
    ''' </summary>
    ''' <param name="sender">呼び出し元に関する情報を含んだ </paramref>
    ''' <param name="e">イベントデータを含む</param>
    Private Sub cmbImageKind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbImageKind.SelectedIndexChanged
        ' The image kind is applied first, and the refresh then shows the image in that kind.
        ImageKindUpdate()
        imgMain.Refresh()
    End Sub
#End Region

#Region "自動色選択"
    ''' <summary>
    ''' 自動色選択より連動して処理する
    ''' </summary>
    ''' <param name="sender">呼び出し元に関する情報を含んだ </paramref>
    ''' <param name="e">イベントデータを含む</param>
    Private Sub chkColorSelect_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkColorSelect.CheckStateChanged
        ' The checkbox's own state is not read; the result depends only on
        ' UnitDataN("multiSelect").
        ColorSelectSetting()
    End Sub
    ''' <summary>
    ''' 自動色選択条件の有効無効設定
    ''' </summary>
    Private Sub ColorSelectSetting()
        ' When multiSelect is 0, only the first checkbox stays checked, all eight checkboxes and
        ' area buttons are locked, and area 0 is selected.
        If UnitDataN("multiSelect") = 0 Then
            CheckBoxEx1.Checked = True
            CheckBoxEx2.Checked = False
            CheckBoxEx3.Checked = False
            CheckBoxEx4.Checked = False
            CheckBoxEx5.Checked = False
            CheckBoxEx6.Checked = False
            CheckBoxEx7.Checked = False
            CheckBoxEx8.Checked = False

            CheckBoxEx1.Enabled = False
            CheckBoxEx2.Enabled = False
            CheckBoxEx3.Enabled = False
            CheckBoxEx4.Enabled = False
            CheckBoxEx5.Enabled = False
            CheckBoxEx6.Enabled = False
            CheckBoxEx7.Enabled = False
            CheckBoxEx8.Enabled = False

            rdArea0.Enabled = False
            rdArea1.Enabled = False
            rdArea2.Enabled = False
            rdArea3.Enabled = False
            rdArea4.Enabled = False
            rdArea5.Enabled = False
            rdArea6.Enabled = False
            rdArea7.Enabled = False

            ' Area 0 becomes the only selection while the area buttons are disabled.
            rdArea0.Checked = True
        Else
            ' Otherwise all controls are enabled again, but their checked states and the selected
            ' area are left as they were.
            CheckBoxEx1.Enabled = True
            CheckBoxEx2.Enabled = True
            CheckBoxEx3.Enabled = True
            CheckBoxEx4.Enabled = True
            CheckBoxEx5.Enabled = True
            CheckBoxEx6.Enabled = True
            CheckBoxEx7.Enabled = True
            CheckBoxEx8.Enabled = True

            rdArea0.Enabled = True
            rdArea1.Enabled = True
            rdArea2.Enabled = True
            rdArea3.Enabled = True
            rdArea4.Enabled = True
            rdArea5.Enabled = True
            rdArea6.Enabled = True
            rdArea7.Enabled = True
        End If
    End Sub
#End Region

End Class
