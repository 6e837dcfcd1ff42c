' Manages a form for registering model figures, one set per character index, together with three
' parameters per index that are stored behind UnitDataN and UnitDataS. Values for one index or
' model are reached by first writing "operateIndexNo" or "operateModelNo" and then reading or
' writing the named field, and every access here keeps that order. Figure slots are numbered
' indexNo * NumModel + modelNo, and two more slots after the last model slot hold the figures
' entered on tab 2. Once some figure is registered, changing any registration setting flags every
' slot in bRegistCheck and shows a warning, and RegistCheck removes the warning when no flagged
' slot still holds a figure. The index and model lists, the thumbnail windows in pnlView and the
' Entry, Edit and Delete buttons are kept in step by RefreshModelList, RefreshView and the
' selection handlers.
Imports FZ_CustomControl
Imports FZ_FormBase

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "候補の登録確率を変更"

    ' ---------------------------------------------------------------------------------
    '   機能：パラメータ一覧の更新
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub RefreshListParam()
        Dim i As Integer
        Dim lviParam As ListViewItem
        Dim strChara As String

        ' パラメータ一覧の消去
        Me.listParam.Items.Clear()

        ' Each row is labelled with the character at the same position in this string, so the
        ' string must be at least NumIndex characters long or Substring throws.
        strChara = UnitDataS("string")

        ' パラメータの参照
        For i = 0 To NumIndex - 1
            ' The index is selected before the three reads so they return that index's values. The
            ' columns are lower correlation, rough candidate and detail candidate, at SubItems 1
            ' to 3, which are the positions the scroll handlers below rewrite.
            UnitDataN("operateIndexNo") = i

            lviParam = New ListViewItem(strChara.Substring(i, 1))
            lviParam.SubItems.Add(UnitDataN("lowerCorrelation").ToString)
            lviParam.SubItems.Add(UnitDataN("roughCandidate").ToString)
            lviParam.SubItems.Add(UnitDataN("detailCandidate").ToString)
            Me.listParam.Items.Add(lviParam)
        Next

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub vsCorr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vsCorr.ValueChanged

        Dim i As Integer

        ' With cbAllSet checked, the new value goes to every index and to every row of listParam,
        ' which depends on RefreshListParam having built NumIndex rows. Otherwise only the index
        ' and row at paramIndex change.
        If Me.cbAllSet.Checked = True Then
            For i = 0 To NumIndex - 1
                UnitDataN("operateIndexNo") = i
                UnitDataN("lowerCorrelation") = Me.vsCorr.Value
                Me.listParam.Items(i).SubItems(1).Text = Me.vsCorr.Value.ToString
            Next
        Else
            ' paramIndex is set by listParam_SelectedIndexChanged. Column 1 of the row is the
            ' lower correlation column filled by RefreshListParam.
            UnitDataN("operateIndexNo") = Me.paramIndex
            UnitDataN("lowerCorrelation") = Me.vsCorr.Value
            Me.listParam.Items(Me.paramIndex).SubItems(1).Text = Me.vsCorr.Value.ToString
        End If

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub vsRCand_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vsRCand.ValueChanged

        Dim i As Integer

        ' This handler follows the same pattern as the correlation handler, but writes
        ' roughCandidate and column 2.
        If Me.cbAllSet.Checked = True Then
            For i = 0 To NumIndex - 1
                UnitDataN("operateIndexNo") = i
                UnitDataN("roughCandidate") = Me.vsRCand.Value
                Me.listParam.Items(i).SubItems(2).Text = Me.vsRCand.Value.ToString
            Next
        Else
            UnitDataN("operateIndexNo") = Me.paramIndex
            UnitDataN("roughCandidate") = Me.vsRCand.Value
            Me.listParam.Items(Me.paramIndex).SubItems(2).Text = Me.vsRCand.Value.ToString
        End If

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub vsDCand_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vsDCand.ValueChanged

        Dim i As Integer

        ' This handler follows the same pattern again, but writes detailCandidate and column 3.
        If Me.cbAllSet.Checked = True Then
            For i = 0 To NumIndex - 1
                UnitDataN("operateIndexNo") = i
                UnitDataN("detailCandidate") = Me.vsDCand.Value
                Me.listParam.Items(i).SubItems(3).Text = Me.vsDCand.Value.ToString
            Next
        Else
            UnitDataN("operateIndexNo") = Me.paramIndex
            UnitDataN("detailCandidate") = Me.vsDCand.Value
            Me.listParam.Items(Me.paramIndex).SubItems(3).Text = Me.vsDCand.Value.ToString
        End If

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub listParam_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listParam.SelectedIndexChanged

        ' インデックスの指定
        Try
            ' paramIndex moves only when the list has focus and a selection exists, so selection
            ' changes made from code leave it alone. The focused item is used rather than the
            ' first selected one, and any exception leaves paramIndex unchanged.
            If listParam.Focused = True AndAlso listParam.SelectedIndices.Count <> 0 Then
                For Each lvi As ListViewItem In Me.listParam.Items
                    If lvi.Focused = True Then
                        Me.paramIndex = lvi.Index
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        ' 項目データを読み込む
        Dim strChara As String
        strChara = UnitDataS("string")
        ' The character label is set only for a non-negative paramIndex, but the parameters below
        ' are read for paramIndex whatever its value.
        If Me.paramIndex >= 0 Then Me.lblCharacter.Text = GetText("Chara2") & strChara.Substring(Me.paramIndex, 1)

        ' パラメータの設定
        UnitDataN("operateIndexNo") = Me.paramIndex
        ' Assigning these values to the scroll bars raises their ValueChanged handlers for any
        ' value that differs, and those handlers write the value back. With cbAllSet checked, this
        ' copies the selected index's value to every index.
        Dim dCorr As Double = UnitDataN("lowerCorrelation")
        Dim dRCand As Double = UnitDataN("roughCandidate")
        Dim dDCand As Double = UnitDataN("detailCandidate")
        Me.vsCorr.Value = dCorr
        Me.vsRCand.Value = dRCand
        Me.vsDCand.Value = dDCand

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub chkTurn1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTurn1.CheckStateChanged

        Dim i As Integer

        ' The settings group follows the check box on every change, before the registration test
        ' and whatever its result.
        If CType(Me.chkTurn1, CheckBox).Checked = True Then
            Me.grpTurn1.Enabled = True
        Else
            Me.grpTurn1.Enabled = False
        End If

        ' bRegist becomes True only when RefreshList or RefreshModelList finds a registered
        ' figure. With none, there is nothing to invalidate. Unlike the other setting handlers,
        ' this one does not test bInit.
        If bRegist = False Then
            Exit Sub
        End If

        ' The red bold Message5 with lblMessage2 hidden is the pending display. RegistCheck turns
        ' it back into black regular Message3 with lblMessage2 shown.
        Me.lblMessage.ForeColor = Drawing.Color.Red
        Me.lblMessage.Text = GetText("Message5")
        Me.lblMessage.Font = fontBold
        Me.lblMessage2.Visible = False

        ' Every slot is flagged. For example, 3 indexes with 4 models flags slots 0 to 11.
        ' RegistCheck keeps the warning while any flagged slot still holds a figure, so each
        ' registered figure must be registered again.
        For i = 0 To NumIndex * NumModel - 1
            bRegistCheck(i) = True
        Next

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub trkSeido1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSeido1.ValueChanged

        Dim i As Integer

        ' Changes raised while bInit is False update neither the label nor the flags.
        If bInit = False Then
            Exit Sub
        End If

        ' The label shows the stored "stability" value converted to Integer, not the track bar's
        ' own value.
        Me.lblStabValue.Text = CType(UnitDataN("stability"), Integer).ToString

        If bRegist = False Then
            Exit Sub
        End If

        Me.lblMessage.ForeColor = Drawing.Color.Red
        Me.lblMessage.Text = GetText("Message5")
        Me.lblMessage.Font = fontBold
        Me.lblMessage2.Visible = False

        ' Every slot is flagged, as in chkTurn1_CheckStateChanged.
        For i = 0 To NumIndex * NumModel - 1
            bRegistCheck(i) = True
        Next

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub trkStab_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkStab.ValueChanged

        Dim i As Integer

        ' Changes raised while bInit is False are ignored, as in the other setting handlers.
        If bInit = False Then
            Exit Sub
        End If

        ' The label shows the stored "accuracy" value converted to Integer.
        Me.lblSeidoValue.Text = CType(UnitDataN("accuracy"), Integer).ToString

        If bRegist = False Then
            Exit Sub
        End If

        Me.lblMessage.ForeColor = Drawing.Color.Red
        Me.lblMessage.Text = GetText("Message5")
        Me.lblMessage.Font = fontBold
        Me.lblMessage2.Visible = False

        For i = 0 To NumIndex * NumModel - 1
            bRegistCheck(i) = True
        Next

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub limTurnRange1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles limTurnRange1.ValueChanged

        Dim i As Integer

        ' This setting updates no label; it only raises the warning and flags every slot.
        If bInit = False Then
            Exit Sub
        End If

        If bRegist = False Then
            Exit Sub
        End If

        Me.lblMessage.ForeColor = Drawing.Color.Red
        Me.lblMessage.Text = GetText("Message5")
        Me.lblMessage.Font = fontBold
        Me.lblMessage2.Visible = False

        For i = 0 To NumIndex * NumModel - 1
            bRegistCheck(i) = True
        Next

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：図形の編集モードが切り替わった時の処理
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub figsetSetting_ModeChanged(ByVal sender As Object, ByVal e As FigEditModeEventArgs) Handles figsetSetting.ModeChanged

        ' Only tab 2 reacts to mode changes. On other tabs the buttons and editMode are left as
        ' they are.
        If tcNormal.SelectedIndex = 2 Then

            If e.Mode = FigEditMode.View Then

                ' Returning to view mode sets editMode to 1, re-enables the model and region
                ' choice and shows the auto and clear buttons.
                editMode = 1
                Me.rbModel.Enabled = True
                Me.rbRegion.Enabled = True
                Me.btnAutoModel.Visible = True
                Me.btnAutoRegion.Visible = True
                Me.btnClearModel.Visible = True

                ' In region mode only auto-region can be used, and only while the control holds at
                ' least one figure. In model mode auto-model and clear need a figure, and
                ' auto-region is off.
                If Me.rbRegion.Checked = True Then
                    If Me.figsetSetting.FigCount > 0 Then
                        Me.btnAutoRegion.Enabled = True
                    Else
                        Me.btnAutoRegion.Enabled = False
                    End If
                    Me.btnAutoModel.Enabled = False
                    Me.btnClearModel.Enabled = False
                Else
                    If Me.figsetSetting.FigCount > 0 Then
                        Me.btnAutoModel.Enabled = True
                        Me.btnClearModel.Enabled = True
                    Else
                        Me.btnAutoModel.Enabled = False
                        Me.btnClearModel.Enabled = False
                    End If
                    Me.btnAutoRegion.Enabled = False
                End If

                ' 図形窓の設定
                SetWindowToFigure(False)

                Me.imgMain.Refresh()

            Else

                ' Any other mode sets editMode to 0, resets imgMain.subNo to 0 and hides the
                ' buttons while figures are being entered.
                editMode = 0
                Me.imgMain.subNo = 0
                Me.rbModel.Enabled = False
                Me.rbRegion.Enabled = False
                Me.btnAutoModel.Visible = False
                Me.btnClearModel.Visible = False
                Me.btnAutoRegion.Visible = False

                ' 図形窓の設定
                SetWindowToFigure(True)

                Me.imgMain.Refresh()

            End If

        End If

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub valRotdeg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim i As Integer

        ' Changes raised while bInit is False are ignored, as in the other setting handlers.
        If bInit = False Then
            Exit Sub
        End If

        If bRegist = False Then
            Exit Sub
        End If

        Me.lblMessage.ForeColor = Drawing.Color.Red
        Me.lblMessage.Text = GetText("Message5")
        Me.lblMessage.Font = fontBold
        Me.lblMessage2.Visible = False

        ' Every slot is flagged, as in the other setting handlers.
        For i = 0 To NumIndex * NumModel - 1
            bRegistCheck(i) = True
        Next

    End Sub

#End Region

#Region "図形の登録"

    ' ---------------------------------------------------------------------------------
    '   機能：新しい図形の登録
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub btnEntryEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntry.Click, btnEdit.Click

        ' 図形の登録モードに変更
        Me.figsetSetting.SwitchEditMode()
        ' Entry and Edit share this handler. The control switches to edit mode, accepts at most 8
        ' figures and is tagged with the current slot. For example, indexNo 2, modelNo 1 and
        ' NumModel 4 give slot 9.
        Me.figsetSetting.FigureMax = 8

        ' 登録番号を指定
        Me.figsetSetting.DataIdentNum_Figure = Me.indexNo * Me.NumModel + Me.modelNo

        ' The registration panel and main image replace the index panel and thumbnails until
        ' FigureChanged or FigureCanceled switches them back on tab 0.
        Me.grppnlRegister.Visible = True
        Me.grppnlIndex.Visible = False
        Me.imgMain.Visible = True
        Me.zoomMain.Visible = True
        Me.pnlView.Visible = False

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' figTemp keeps its default values, so five zero elements are written to the current slot.
        Dim figTemp(4) As Integer

        ' 図形データの削除
        SetUnitFigure(Me.indexNo * Me.NumModel + Me.modelNo, figTemp)

        ' 登録チェック用フラグを無効に変更
        bRegistCheck(Me.indexNo * Me.NumModel + Me.modelNo) = False
        ' The deleted slot no longer needs registering again. RegistCheck can then restore the
        ' normal message if no other flagged slot holds a figure.
        RegistCheck()

        ' モデル一覧の更新
        RefreshModelList(Me.indexNo)

        ' モデル画像の再描画
        RefreshModelImage()

        ' With the slot emptied, only Entry is left enabled for it.
        Me.btnEntry.Enabled = True
        Me.btnEdit.Enabled = False
        Me.btnDelete.Enabled = False

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：図形入力をキャンセルした時の処理
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub figsetSetting_FigureCanceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureCanceled

        ' The active tab chooses the flow. Tab 2 edits the two slots after the model slots, and
        ' tab 0 edits the current model slot.
        Select Case tcNormal.SelectedIndex()

            Case 2  ' 辞書登録タブの場合

                If Me.rbRegion.Checked = True Then
                    ' The cursor moves to NumIndex * NumModel + 1 in region mode and to + 2
                    ' otherwise, the same positions FigureChanged moves to after storing a figure.
                    Me.imgMain.subNo = Me.NumIndex * Me.NumModel + 1
                Else
                    Me.imgMain.subNo = Me.NumIndex * Me.NumModel + 2
                End If

                ' 図形窓の設定
                SetWindowToFigure(False)

                Me.imgMain.Refresh()

            Case 0  ' 画像閲覧タブ

                ' Cancelling on tab 0 brings back the index panel and thumbnails and refreshes the
                ' current index.
                Me.grppnlRegister.Visible = False
                Me.grppnlIndex.Visible = True
                Me.imgMain.Visible = False
                Me.zoomMain.Visible = False
                Me.pnlView.Visible = True

                ' モデル一覧の更新
                RefreshModelList(Me.indexNo)

                ' モデル画像の再描画
                RefreshModelImage()

                ' ボタン制御
                If Me.listModel.Items(Me.modelNo).SubItems(1).Text = "" Then
                    ' An empty coordinate column marks an unregistered slot, because
                    ' RefreshModelList leaves it blank when the upper 16 bits of the slot's first
                    ' element are zero.
                    Me.btnEntry.Enabled = True
                    Me.btnEdit.Enabled = False
                    Me.btnDelete.Enabled = False
                Else
                    Me.btnEntry.Enabled = False
                    Me.btnEdit.Enabled = True
                    Me.btnDelete.Enabled = True
                End If

        End Select

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：図形が変更された時の処理
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged

        Select Case tcNormal.SelectedIndex()

            Case 2  ' 辞書登録タブの場合

                ' Region mode stores the figure in slot NumIndex * NumModel and moves the cursor
                ' one slot on. Model mode stores it in NumIndex * NumModel + 1 and moves to + 2.
                ' With 3 indexes and 4 models, these are slots 12 and 13.
                If Me.rbRegion.Checked = True Then

                    ' 図形データの設定
                    Dim figTemp(0) As Integer
                    Me.figsetSetting.GetFigureData(figTemp)
                    SetUnitFigure(Me.NumIndex * Me.NumModel, figTemp)

                    ' カーソルを次に
                    Me.imgMain.subNo = Me.NumIndex * Me.NumModel + 1

                Else

                    ' 図形データの設定
                    Dim figTemp(0) As Integer
                    Me.figsetSetting.GetFigureData(figTemp)
                    SetUnitFigure(Me.NumIndex * Me.NumModel + 1, figTemp)

                    ' カーソルを次に
                    Me.imgMain.subNo = Me.NumIndex * Me.NumModel + 2

                End If

                ' 図形窓の設定
                SetWindowToFigure(False)

                Me.imgMain.Refresh()

            Case 0  ' 画像閲覧タブの場合

                ' 図形データの設定
                Dim figTemp(0) As Integer

                ' The control's figure is compared with the stored slot. On a mismatch, the stored
                ' figure is put back into the control and Message2 is shown, so FigCount below is
                ' read after any such reset.
                CheckFigureRegister(Me.indexNo * Me.NumModel + Me.modelNo, figsetSetting, GetText("Message2"))

                ' With no figure in the control, SwitchEditMode is called again instead of the
                ' view returning to the thumbnails.
                If Me.figsetSetting.FigCount = 0 Then

                    Me.figsetSetting.SwitchEditMode()

                Else

                    ' 登録チェック用フラグを無効に変更
                    bRegistCheck(Me.indexNo * Me.NumModel + Me.modelNo) = False
                    ' A figure is present, so this slot's flag is cleared before RegistCheck
                    ' decides whether the warning can go.
                    RegistCheck()

                    ' オブジェクトの表示に戻す
                    Me.grppnlRegister.Visible = False
                    ' The thumbnail view comes back only when a figure is present.
                    Me.grppnlIndex.Visible = True
                    Me.imgMain.Visible = False
                    Me.zoomMain.Visible = False
                    Me.pnlView.Visible = True

                    ' モデル一覧の更新
                    RefreshModelList(Me.indexNo)

                    ' モデル画像の再描画
                    RefreshModelImage()

                End If

                ' ボタン制御
                If Me.listModel.Items(Me.modelNo).SubItems(1).Text = "" Then
                    ' The buttons follow the coordinate column just rewritten by RefreshModelList;
                    ' an empty column means only Entry is enabled.
                    Me.btnEntry.Enabled = True
                    Me.btnEdit.Enabled = False
                    Me.btnDelete.Enabled = False
                Else
                    Me.btnEntry.Enabled = False
                    Me.btnEdit.Enabled = True
                    Me.btnDelete.Enabled = True
                End If

        End Select

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub CheckFigureRegister(ByVal figureNo As Integer, ByRef figsetTarget As FigureSetControl, ByVal message As String)

        ' figDataS receives the figure currently in the control. figDataC and figTypeC receive the
        ' figure and kind stored for figureNo.
        Dim figDataC() As Integer
        Dim figDataS(0) As Integer
        Dim figLenS, figLenC, figTypeC As Integer
        Dim i As Integer
        Dim bok As Boolean

        ' 図形の保持数を求める
        figsetTarget.GetFigureData(figDataS)

        ' 図形がクリアされた場合を想定し、クリア後の図形を取得
        ReDim figDataC(0)
        Call GetUnitFigure(figureNo, figTypeC, figDataC)

        ' bok stays True only when both first elements have the same length in their low 16 bits
        ' and the compared leading elements match.
        bok = True

        ' 要素数で判定
        figLenS = figDataS(0) And &HFFFF
        figLenC = figDataC(0) And &HFFFF

        If figLenS = figLenC Then

            ' The number of elements compared is the length divided by 4, rounded up. A length of
            ' 10 gives Ceiling(2.5) = 3, so elements 0 to 2 are compared.
            For i = 0 To CType(System.Math.Ceiling(figLenC / 4), Integer) - 1

                If figDataS(i) <> figDataC(i) Then
                    bok = False
                    Exit For
                End If

            Next

        Else

            ' Different lengths count as a mismatch without comparing any elements.
            bok = False

        End If

        ' 図形が設定されていない時
        If bok = False Then

            ' 元の図形に戻す
            figsetTarget.FigureKind = figTypeC
            figsetTarget.SetFigureData(figDataC)

            ' メッセージボックスの表示
            MessageDialog.Show(message, GetText("MsgboxTitle"), MessageBoxButtons.OK)

        End If

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub RegistCheck()

        ' RegistCheck runs after a slot's flag is cleared on delete or registration, and decides
        ' whether the pending warning can go.
        Dim figTemp(0) As Integer
        Dim i, figType As Integer

        For i = 0 To NumIndex * NumModel - 1
            GetUnitFigure(i, figType, figTemp)
            ' Comparisons bind tighter than And, so this reads as the flag being True and the
            ' masked value being non-zero. One such slot keeps the warning and ends the check at
            ' once.
            If bRegistCheck(i) = True And (figTemp(0) And &HFFFF0000) <> 0 Then Exit Sub
        Next

        ' Only when no flagged slot holds a figure are all flags cleared and the normal message
        ' restored.
        For i = 0 To NumIndex * NumModel - 1
            bRegistCheck(i) = False
        Next
        Me.lblMessage.ForeColor = Drawing.Color.Black
        Me.lblMessage.Text = GetText("Message3")
        Me.lblMessage.Font = fontRegular
        Me.lblMessage2.Visible = True

    End Sub

#End Region

#Region "インデックス・モデル一覧の処理"

    ' ---------------------------------------------------------------------------------
    '   機能：インデックス一覧の更新
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub RefreshList()

        Dim i As Integer                    ' ループカウンタ
        Dim figTemp(0) As Integer           ' 図形データの格納用
        Dim lviTemp As ListViewItem         ' ListViewItemオブジェクトの参照用
        Dim strChara As String
        Dim j, figType As Integer

        ' インデックス一覧の初期化
        Me.listIndex.Items.Clear()

        ' bRegist is reset here and set again only if some slot of any index holds a figure.
        strChara = UnitDataS("string")
        bRegist = False

        ' インデックス一覧を更新
        For i = 0 To NumIndex - 1

            ' Each index row is labelled with the character at that position in the stored string.
            lviTemp = New ListViewItem(strChara.Substring(i, 1))

            UnitDataN("operateIndexNo") = i
            ' The second column starts with the stored "modelNum" for the index. RefreshModelList
            ' later replaces it with the count of registered figures for the index it refreshes.
            lviTemp.SubItems.Add(UnitDataN("modelNum").ToString)

            ' Every pass writes the same NumModel rows of listModel, so after the loop they show
            ' the slots of the last index, and listModel must already have NumModel rows.
            For j = 0 To NumModel - 1
                GetUnitFigure(i * NumModel + j, figType, figTemp)

                If (figTemp(0) And &HFFFF0000) <> 0 Then
                    Me.listModel.Items(j).SubItems(1).Text = "(100,100)"
                    bRegist = True
                Else
                    Me.listModel.Items(j).SubItems(1).Text = ""
                End If
            Next

            Me.listIndex.Items.Add(lviTemp)

        Next

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub listIndex_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listIndex.SelectedIndexChanged

        ' インデックスの指定
        Try
            ' Only a change made while the list has focus moves indexNo. It also resets modelNo to
            ' 0 before the thumbnails and model list are refreshed.
            If listIndex.Focused = True Then

                ' インデックス一覧からフォーカスしているオブジェクトのインデックス取得
                If listIndex.SelectedIndices.Count <> 0 Then
                    Me.indexNo = Me.listIndex.FocusedItem.Index
                End If

                Me.modelNo = 0

                ' 再描画
                RefreshView()

                ' モデル一覧の更新
                RefreshModelList(Me.indexNo)

            End If

            ' These lines run even when the list is not focused. If the model list has no rows
            ' they throw, and the handler below swallows the exception.
            listModel.Items(modelNo).Focused = True
            listModel.Items(modelNo).Selected = True

        Catch ex As Exception
            ' 一覧データが無い場合はインデックス一覧がフォーカスを持っているため、例外が発生する
        End Try

        ' ボタン制御
        Try
            ' The buttons follow the coordinate column for modelNo; any failure is swallowed and
            ' leaves them unchanged.
            If Me.listModel.Items(Me.modelNo).SubItems(1).Text = "" Then
                Me.btnEntry.Enabled = True
                Me.btnEdit.Enabled = False
                Me.btnDelete.Enabled = False
            Else
                Me.btnEntry.Enabled = False
                Me.btnEdit.Enabled = True
                Me.btnDelete.Enabled = True
            End If
        Catch ex As Exception
        End Try

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub listModel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listModel.SelectedIndexChanged

        ' Selection changes made from code while another control has focus, such as those from
        ' listIndex_SelectedIndexChanged, are ignored here.
        If Me.listModel.Focused Then

            ' インデックスの指定
            Try

                ' モデル一覧からフォーカスしているオブジェクトのインデックス取得
                If listModel.SelectedIndices.Count <> 0 Then
                    Me.modelNo = Me.listModel.FocusedItem.Index
                End If

                ' 再描画
                RefreshView()

            Catch ex As Exception
            End Try

            ' ボタン制御
            Try
                ' The count check stops an empty model list from being indexed at modelNo.
                If Me.listModel.Items.Count <> 0 Then
                    If Me.listModel.Items(Me.modelNo).SubItems(1).Text = "" Then
                        Me.btnEntry.Enabled = True
                        Me.btnEdit.Enabled = False
                        Me.btnDelete.Enabled = False
                    Else
                        Me.btnEntry.Enabled = False
                        Me.btnEdit.Enabled = True
                        Me.btnDelete.Enabled = True
                    End If
                End If
            Catch ex As Exception
            End Try

        End If


    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub RefreshModelImage()
        Dim headName As String
        Dim ctl As Control
        Dim iwtemp As ImageWindowS

        ' Thumbnail names are "img", then a two-digit index, then a one-digit model, so indexes
        ' below 10 get a leading zero. indexNo 5 with modelNo 3 matches "img053", and indexNo 12
        ' with modelNo 3 matches "img123".
        If Me.indexNo < 10 Then headName = "img0" Else headName = "img"

        ' Only the window for the current index and model is repainted, and the search stops at
        ' the first match.
        For Each ctl In pnlView.Controls
            If ctl.Name.Substring(0, 3) = "img" Then

                iwtemp = CType(ctl, ImageWindowS)

                If Not iwtemp Is Nothing Then

                    If ctl.Name = headName & Me.indexNo.ToString & Me.modelNo.ToString Then
                        iwtemp.Refresh()
                        Exit Sub
                    End If

                End If

            End If
        Next

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub RefreshView()
        Dim figTemp(0) As Integer
        Dim headName As String
        Dim i As Integer
        Dim ctl As Control
        Dim iwtemp As ImageWindowS
        Dim g As Graphics
        Dim p As Pen
        Dim ex As Exception

        ' Any error during the redraw is caught and ignored, leaving the thumbnails as they were.
        Try

            ' 画像欄の再描画
            If Me.indexNo < 10 Then headName = "img0" Else headName = "img"

            ' インデックス画像とモデル画像の描画
            For Each ctl In pnlView.Controls

                If ctl.Name.Substring(0, 3) = "img" Then
                    iwtemp = CType(ctl, ImageWindowS)

                    If Not iwtemp Is Nothing Then

                        ' The selected thumbnail gets a light green frame when its slot holds a
                        ' figure. Every other window is repainted, which removes a frame drawn
                        ' there before.
                        If ctl.Name = headName & Me.indexNo.ToString & Me.modelNo.ToString Then

                            ' 図形データの取得
                            GetUnitFigure(Me.indexNo * Me.NumModel + Me.modelNo, i, figTemp)

                            If (figTemp(0) And &HFFFF0000) <> 0 Then

                                ' 図形が登録されているのなら枠線を書き込む
                                p = New Pen(Drawing.Color.LightGreen, 2)
                                ' The frame is drawn with CreateGraphics and is not kept, so any
                                ' later repaint of that window clears it, including the Refresh in
                                ' RefreshModelImage.
                                g = iwtemp.CreateGraphics
                                g.DrawRectangle(p, 1, 1, 30, 30)
                                p.Dispose()
                                g.Dispose()

                            Else

                                ' 選択されなかった画像の再描画
                                iwtemp.Refresh()
                            End If

                        Else
                            ' 選択されなかった画像の再描画
                            iwtemp.Refresh()
                        End If
                    End If
                End If
            Next

        Catch ex

        End Try

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：モデル一覧の更新
    '   引数：index - 画像インデックス
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub RefreshModelList(ByVal index As Integer)

        Dim figTemp(0) As Integer       ' 図形データの格納用
        Dim figType As Integer            ' 図形データの格納用
        Dim figCounter As Integer = 0   ' モデルの総数カウント用
        Dim i As Integer                ' ループカウンタ

        ' モデル一覧の更新
        For i = 0 To NumModel - 1
            ' The slots for the index are index * NumModel + i. A slot counts as registered when
            ' the upper 16 bits of its first element are non-zero.
            GetUnitFigure(index * NumModel + i, figType, figTemp)

            If (figTemp(0) And &HFFFF0000) <> 0 Then

                ' 図形パラメータ
                UnitDataN("operateModelNo") = indexNo * NumModel + i
                ' The model is selected through operateModelNo, which is computed from the indexNo
                ' field rather than the index argument; every call here passes Me.indexNo. The
                ' text shows standardX and standardY as integers.
                Me.listModel.Items(i).SubItems(1).Text = "(" & CType(UnitDataN("standardX"), Integer).ToString & "," & CType(UnitDataN("standardY"), Integer).ToString & ")"
                ' figCounter becomes the figure count in the index list's second column. bRegist
                ' is set here when a figure is found, and this method never clears it.
                figCounter = figCounter + 1
                bRegist = True

            Else
                ' 図形パラメータ
                Me.listModel.Items(i).SubItems(1).Text = ""

            End If
        Next

        ' インデックス一覧のモデル数更新
        Me.listIndex.Items(index).SubItems(1).Text = figCounter.ToString

    End Sub

    ' ---------------------------------------------------------------------------------
    '   機能：
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub imgView_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim figTemp(0) As Integer
        Dim iwTemp As ImageWindowS
        Dim i, figType As Integer

        ' The sender is taken as the clicked thumbnail. The current rows in both lists lose focus
        ' and selection first, so the rows for the new position can take them afterwards.
        iwTemp = CType(sender, ImageWindowS)

        If Not iwTemp Is Nothing Then

            ' フォーカスを外す
            Me.listIndex.Items(Me.indexNo).Focused = False
            Me.listIndex.Items(Me.indexNo).Selected = False
            Me.listModel.Items(Me.modelNo).Focused = False
            Me.listModel.Items(Me.modelNo).Selected = False

            ' インデックスの入れ替え
            Me.indexNo = CType(iwTemp.Name.Substring(3, 2), Integer)
            Me.modelNo = CType(iwTemp.Name.Substring(5, 1), Integer)

            ' 再描画
            RefreshView()

            ' モデル一覧の更新
            RefreshModelList(Me.indexNo)

            ' フォーカスを指定
            Try

                ' Any failure while restoring focus or setting the buttons is swallowed, and the
                ' buttons keep their previous state.
                Me.listModel.Items(Me.modelNo).Focused = True
                Me.listModel.Items(Me.modelNo).Selected = True

                Me.listIndex.Items(Me.indexNo).Focused = True
                Me.listIndex.Items(Me.indexNo).Selected = True

                ' 図形データの取得
                GetUnitFigure(Me.indexNo * Me.NumModel + Me.modelNo, i, figTemp)

                ' Unlike the list handlers, the buttons here follow the stored figure rather than
                ' the list text.
                If (figTemp(0) And &HFFFF0000) <> 0 Then

                    Me.btnEntry.Enabled = False
                    Me.btnEdit.Enabled = True
                    Me.btnDelete.Enabled = True

                Else

                    Me.btnEntry.Enabled = True
                    Me.btnEdit.Enabled = False
                    Me.btnDelete.Enabled = False

                End If

                ' Focus ends on listModel, so later selection changes there are handled as user
                ' changes.
                Me.listModel.Focus()

            Catch ex As Exception
            End Try

        End If

    End Sub

#End Region

#Region "インデックス表示ラベルの更新処理"

    ' ---------------------------------------------------------------------------------
    '   機能：インデックスの各文字描画ラベルを更新する処理
    '   引数：
    '   戻値：
    '   備考：
    ' ---------------------------------------------------------------------------------
    Private Sub RefreshIndexChara()

        Dim str As String

        str = UnitDataS("string")

        ' The stored string must hold at least 36 characters, one for each label from lblIndex0 to
        ' lblIndex35, or Substring throws.
        Me.lblIndex0.Text = str.Substring(0, 1)
        Me.lblIndex1.Text = str.Substring(1, 1)
        Me.lblIndex2.Text = str.Substring(2, 1)
        Me.lblIndex3.Text = str.Substring(3, 1)
        Me.lblIndex4.Text = str.Substring(4, 1)
        Me.lblIndex5.Text = str.Substring(5, 1)
        Me.lblIndex6.Text = str.Substring(6, 1)
        Me.lblIndex7.Text = str.Substring(7, 1)
        Me.lblIndex8.Text = str.Substring(8, 1)
        Me.lblIndex9.Text = str.Substring(9, 1)
        Me.lblIndex10.Text = str.Substring(10, 1)
        Me.lblIndex11.Text = str.Substring(11, 1)
        Me.lblIndex12.Text = str.Substring(12, 1)
        Me.lblIndex13.Text = str.Substring(13, 1)
        Me.lblIndex14.Text = str.Substring(14, 1)
        Me.lblIndex15.Text = str.Substring(15, 1)
        Me.lblIndex16.Text = str.Substring(16, 1)
        Me.lblIndex17.Text = str.Substring(17, 1)
        Me.lblIndex18.Text = str.Substring(18, 1)
        Me.lblIndex19.Text = str.Substring(19, 1)
        Me.lblIndex20.Text = str.Substring(20, 1)
        Me.lblIndex21.Text = str.Substring(21, 1)
        Me.lblIndex22.Text = str.Substring(22, 1)
        Me.lblIndex23.Text = str.Substring(23, 1)
        Me.lblIndex24.Text = str.Substring(24, 1)
        Me.lblIndex25.Text = str.Substring(25, 1)
        Me.lblIndex26.Text = str.Substring(26, 1)
        Me.lblIndex27.Text = str.Substring(27, 1)
        Me.lblIndex28.Text = str.Substring(28, 1)
        Me.lblIndex29.Text = str.Substring(29, 1)
        Me.lblIndex30.Text = str.Substring(30, 1)
        Me.lblIndex31.Text = str.Substring(31, 1)
        Me.lblIndex32.Text = str.Substring(32, 1)
        Me.lblIndex33.Text = str.Substring(33, 1)
        Me.lblIndex34.Text = str.Substring(34, 1)
        Me.lblIndex35.Text = str.Substring(35, 1)

    End Sub

#End Region

End Class
