' Runs the registration tab of NormalForm. It reacts to figure-setting control events by comparing
' the figure drawn on screen with the stored figure for the selected target, then restores the
' target list panel and the Entry/Edit/Delete buttons. The bRegistCheck array holds one flag per
' target, indexed by indexNo * NumModel + modelNo. Parameter handlers set every flag and show the
' red bold Message5. RegistCheck clears the flags and restores the black Message3 once no flagged
' target has nonzero upper bits in its stored figure header. bInit suppresses handler cascades
' while controls are changed from code, and bRegist gates the change warning.
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'members

    Private Sub listModel_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles listModel.LostFocus
        'Nop
    End Sub

    ''' <summary>
    ''' FigureSetControlのキャンセル処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント データを格納している EventArgs オブジェクト</param>
    ''' <remarks>図形登録時キャンセル処理</remarks>
    Private Sub figsetSetting_FigureCanceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureCanceled

        '図形登録状態でなければ終了
        Select Case tcNormal.SelectedIndex
            ' Only the teaching tab (index 0) restores the panels; a cancel raised on any other
            ' tab is ignored.
            Case 0  'tppgTeaching
            Case Else
                Exit Sub
        End Select


        '設定内容登録パネルinvisible
        grppnlRegister.Visible = False

        '設定対象選択パネルvisible
        grppnlIndex.Visible = True

        'Targetリストの表示
        imgMain.Visible = False
        zoomMain.Visible = False
        pnlView.Visible = True
        ' Reloading the list and image lets the list reflect stored data, since the canceled edit
        ' was never saved.
        RefreshModelList(indexNo)
        RefreshModelImage()

        'Model名がきたてなら、Entryのみをenable
        If listModel.Items(modelNo).SubItems(1).Text = "" Then
            ' A target whose second column is empty has no registered model, so it can only be
            ' entered, not edited or deleted.
            btnEntry.Enabled = True
            btnEdit.Enabled = False
            btnDelete.Enabled = False
        Else
            btnEntry.Enabled = False
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 設定した図形が登録可能か否かのチェック＆メッセージ表示
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント データを格納している EventArgs オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged
        Dim currentFigureSetting() As Integer

        '図形登録状態でなければ終了
        Select Case tcNormal.SelectedIndex
            ' On the search tab the figure number is NumIndex * NumModel, one slot past the last
            ' per-target slot. No panel switching follows.
            Case 1      'tppgSearch
                Me.CheckFigureRegister(NumIndex * NumModel, figsetSetting, GetText("Message6"))
                Return

            Case 0      'tppgTeaching
                'OK
            Case Else
                Exit Sub

        End Select

        ' Nothing later in this method reads this array.
        ReDim currentFigureSetting(0)

        '図形確定
        Me.CheckFigureRegister(indexNo * NumModel + modelNo, _
                    figsetSetting, GetText("Message2"))

        '図形の数：０　⇒　登録せず
        If figsetSetting.FigCount = 0 Then
            'チェックモードへ遷移
            figsetSetting.SwitchEditMode()
        Else
            'Normali変更時の処理
            bRegistCheck(indexNo * NumModel + modelNo) = False
            ' The current target's flag is cleared before RegistCheck runs, so this edit alone
            ' does not keep the warning message showing.
            RegistCheck()
            ' FigCount is read after CheckFigureRegister, so after a mismatch it counts the
            ' restored stored figure, not the figure that was drawn.
            Me.UnitDataN("autoReference") = indexNo * NumModel + modelNo

            '設定内容登録パネルをfalse
            grppnlRegister.Visible = False

            '設定対象選択パネルをtrue
            grppnlIndex.Visible = True

            'Targetリストの表示
            imgMain.Visible = False
            zoomMain.Visible = False
            pnlView.Visible = True
            RefreshModelList(indexNo)
            RefreshModelImage()
        End If

        'Model名がきたてなら、Entryのみをenable
        If listModel.Items(modelNo).SubItems(1).Text = "" Then
            ' Same Entry-versus-Edit/Delete rule as the cancel handler, applied to whichever panel
            ' is now showing.
            btnEntry.Enabled = True
            btnEdit.Enabled = False
            btnDelete.Enabled = False
        Else
            btnEntry.Enabled = False
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 図形の登録可否チェック
    ''' </summary>
    ''' <param name="figureNo">＜対象Figure No.</param>
    ''' <param name="figsetTarget">＜描画対象FigureSetControl</param>
    ''' <param name="message">＜図形が異なる場合に表示するメッセージ</param>
    ''' <remarks></remarks>
    Private Sub CheckFigureRegister(ByVal figureNo As Integer, _
        ByRef figsetTarget As FigureSetControl, ByVal message As String)

        Dim figureSetting() As Integer              '＜画面上の図形
        Dim currentFigureSetting() As Integer       '＜現在の設定図形
        Dim retFigKind As Integer                   '＜戻り値：図形の種別
        Dim retChk As Boolean                       '＜戻り値：図形の一致
        Dim lenSetting As Integer
        Dim lenCurrent As Integer

        '画面上の図形を取得
        ReDim figureSetting(0)
        ' The low 16 bits of element 0 hold a length that the comparison below uses for both
        ' arrays.
        figsetTarget.GetFigureData(figureSetting)

        '現在の設定図形を取得
        ReDim currentFigureSetting(0)
        Call GetUnitFigure(figureNo, retFigKind, currentFigureSetting)

        '画面上の図形と現在の設定図形を比較
        retChk = True
        ' For example, if both lengths are 10, loopEnd = Ceiling(10 / 4) = 3, so elements 0 to 2
        ' are compared. Element 0 is always included, so its upper 16 bits must match too. A
        ' length of 0 compares nothing and counts as a match.
        lenSetting = figureSetting(0) And &HFFFF
        lenCurrent = currentFigureSetting(0) And &HFFFF
        If lenSetting = lenCurrent Then
            Dim loopEnd As Integer
            loopEnd = CInt(Math.Ceiling(lenCurrent / 4))
            For ii As Integer = 0 To loopEnd - 1
                If Not figureSetting(ii) = currentFigureSetting(ii) Then
                    retChk = False
                    Exit For
                End If
            Next
        Else
            ' When the lengths differ, the contents are not examined at all.
            retChk = False
        End If

        '異なる図形の場合、設定ファイルの図形に戻し、メッセージを表示
        If Not retChk Then
            ' The kind is set before the data, so the restored data is applied under the stored
            ' figure kind.
            figsetTarget.FigureKind = retFigKind
            figsetTarget.SetFigureData(currentFigureSetting)
            ' The message appears only after the control already shows the stored figure again.
            MessageDialog.Show(message, Me.GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If

    End Sub

    ''' <summary>
    ''' Model登録チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RegistCheck()
        Dim figureKind As Integer

        Dim figureSetting() As Integer

        '全SEARCH用Targetの図形数をチェック
        ReDim figureSetting(0)
        ' The scan stops at the first target that is still flagged and whose element 0 has any of
        ' its upper 16 bits set. In that case the flags and the red warning stay as they are.
        For ii As Integer = 0 To NumIndex * NumModel - 1
            Call GetUnitFigure(ii, figureKind, figureSetting)
            If bRegistCheck(ii) And ((figureSetting(0) And &HFFFF0000) <> 0) Then
                Return
            End If
        Next

        ' The flags are cleared only when no flagged target passed that test, which includes the
        ' case where no flag is set.
        For ii As Integer = 0 To NumIndex * NumModel - 1
            bRegistCheck(ii) = False
        Next

        '全てregist_i_s<>1ならばメッセージを変更
        lblMessage.ForeColor = Color.Black
        lblMessage.Text = GetText("Message3")
        lblMessage.Font = fontRegular

        ' Message3 and lblMessage2 are shown together, the reverse of the Message5 state set by
        ' the parameter handlers.
        lblMessage2.Visible = True

    End Sub

    ''' <summary>
    ''' [Turn Reference No.:1]ラジオボタン変更時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント データを格納している EventArgs オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub rdoSou1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSou1.CheckedChanged
        If Not bInit Then Exit Sub

        ' While bInit is False, the rdoKei2, limTurnRange2 and chkTurn2 handlers return at once,
        ' so these programmatic changes do not echo back here.
        If Not rdoSou1.Checked Then
            bInit = False
            ' Page 2 starts from page 1's turn range. limTurnRange2_ValueChanged copies edits back
            ' the other way.
            limTurnRange2.LowValue = limTurnRange1.LowValue
            limTurnRange2.UppValue = limTurnRange1.UppValue

            rdoKei2.Checked = True
            grpPanelPage1.Visible = False
            grpPanelPage2.Visible = True
            ' Both turn checkboxes are forced on and chkTurn2 is locked, so page 2 always runs
            ' with turning enabled.
            chkTurn1.Checked = True
            chkTurn2.Checked = True
            chkTurn2.Enabled = False
            bInit = True
        End If

        ' The warning and flags below run for either radio state, but only when bRegist is set.
        If Not bRegist Then Exit Sub

        lblMessage.ForeColor = Color.Red
        lblMessage.Text = GetText("Message5")
        lblMessage.Font = fontBold
        lblMessage2.Visible = False

        '更新データフラグを設定
        For ii As Integer = 0 To NumIndex * NumModel - 1
            ' Any parameter change affects all targets, so every target is flagged, not just the
            ' selected one.
            bRegistCheck(ii) = True
        Next

    End Sub

    Private Sub chkSerch1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSerch1.CheckStateChanged
        If Not bInit Then Exit Sub

        If Not bRegist Then Exit Sub

        lblMessage.ForeColor = Color.Red
        lblMessage.Text = GetText("Message5")
        lblMessage.Font = fontBold
        lblMessage2.Visible = False

        '更新データフラグを設定
        For ii As Integer = 0 To NumIndex * NumModel - 1
            bRegistCheck(ii) = True
        Next

    End Sub

    ''' <summary>
    ''' Measures with the current settings and shows the results without changing the registration
    ''' flags.
    ''' </summary>
    Private Sub btnMeassure_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMeassure.Click
        Dim retCode As Integer
        Dim Words As String
        Dim Title As String

        retCode = SetUnitData("autoMeasure", 0)
        ' A return code of -12 shows the memory message and leaves the previous result labels
        ' unchanged.
        If retCode = -12 Then
            Words = GetText("MessageMemoryNG5")
            Title = GetText("MsgboxTitle")
            MessageDialog.Show(Words, Title, MessageBoxButtons.OK)
            Return
        End If

        ' Each value is shown with four decimals; for example, 12.3 is shown as "12.3000".
        lblMeasCorr.Text = Format(Me.UnitDataN("correlation"), "0.0000")
        lblMeasX.Text = Format(Me.UnitDataN("x"), "0.0000")
        lblMeasY.Text = Format(Me.UnitDataN("y"), "0.0000")
        lblMeasAngle.Text = Format(Me.UnitDataN("angle"), "0.0000")

        ' Redraws the main image after the measurement.
        imgMain.Refresh()
    End Sub

    Private Sub rdoKei2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoKei2.CheckedChanged
        If Not bInit Then Exit Sub

        ' When rdoSou2 is checked, the form returns to the rdoSou1 layout on page 1 with the turn
        ' group enabled.
        If rdoSou2.Checked Then
            rdoSou1.Checked = True
            grpTurn1.Enabled = True
            grpPanelPage1.Visible = True
            grpPanelPage2.Visible = False
        End If
    End Sub

    Private Sub chkTurn1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTurn1.CheckStateChanged
        ' There is no bInit guard here, so the group's enabled state follows the checkbox even
        ' during programmatic changes such as those from chkTurn2.
        If chkTurn1.Checked Then
            grpTurn1.Enabled = True
        Else
            grpTurn1.Enabled = False
        End If

        If Not bRegist Then Exit Sub

        lblMessage.ForeColor = Color.Red
        lblMessage.Text = GetText("Message5")
        lblMessage.Font = fontBold
        lblMessage2.Visible = False

        '更新データフラグを設定
        For ii As Integer = 0 To NumIndex * NumModel - 1
            bRegistCheck(ii) = True
        Next

    End Sub

    Private Sub limTurnRange2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles limTurnRange2.ValueChanged
        If Not bInit Then Exit Sub

        ' Mirrors page 2's range into page 1 so both pages keep the same turn limits.
        limTurnRange1.LowValue = limTurnRange2.LowValue
        limTurnRange1.UppValue = limTurnRange2.UppValue

    End Sub

    Private Sub trkSeido2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSeido2.ValueChanged
        If Not bInit Then Exit Sub

        ' The label shows the stored "searchSpeed" value, rounded by CInt, and not the trackbar
        ' position itself.
        lblStabValue2.Text = CInt(Me.UnitDataN("searchSpeed")).ToString()

        If Not bRegist Then Exit Sub

        lblMessage.ForeColor = Color.Red
        lblMessage.Text = GetText("Message5")
        lblMessage.Font = fontBold
        lblMessage2.Visible = False

        '更新データフラグを設定
        For ii As Integer = 0 To NumIndex * NumModel - 1
            bRegistCheck(ii) = True
        Next

    End Sub

    Private Sub chkTurn2_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTurn2.CheckStateChanged
        If Not bInit Then Exit Sub
        ' Mirrors into chkTurn1, whose handler then enables or disables grpTurn1 and raises the
        ' change warning.
        chkTurn1.Checked = chkTurn2.Checked

    End Sub

    Private Sub trkSeido1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSeido1.ValueChanged
        If Not bInit Then Exit Sub

        ' This trackbar updates lblStabValue from the "stability" value.
        lblStabValue.Text = CInt(Me.UnitDataN("stability")).ToString()
        If Not bRegist Then Exit Sub

        lblMessage.ForeColor = Color.Red
        lblMessage.Text = GetText("Message5")
        lblMessage.Font = fontBold

        lblMessage2.Visible = False

        '更新データフラグを設定
        For ii As Integer = 0 To NumIndex * NumModel - 1
            bRegistCheck(ii) = True
        Next

    End Sub

    Private Sub trkStab_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkStab.ValueChanged
        If Not bInit Then Exit Sub

        ' This trackbar updates lblSeidoValue from the "accuracy" value.
        lblSeidoValue.Text = CInt(Me.UnitDataN("accuracy")).ToString()
        If Not bRegist Then Exit Sub

        lblMessage.ForeColor = Color.Red
        lblMessage.Text = GetText("Message5")
        lblMessage.Font = fontBold

        lblMessage2.Visible = False

        '更新データフラグを設定
        For ii As Integer = 0 To NumIndex * NumModel - 1
            bRegistCheck(ii) = True
        Next
    End Sub

    Private Sub limTurnRange1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles limTurnRange1.ValueChanged
        If Not bInit Then Exit Sub
        ' Page 1 range edits only raise the warning. They are not copied to limTurnRange2.
        If Not bRegist Then Exit Sub

        lblMessage.ForeColor = Color.Red
        lblMessage.Text = GetText("Message5")
        lblMessage.Font = fontBold

        lblMessage2.Visible = False

        '更新データフラグを設定
        For ii As Integer = 0 To NumIndex * NumModel - 1
            bRegistCheck(ii) = True
        Next

    End Sub

    Private Sub figsetSetting_ModeChanged(ByVal sender As Object, ByVal e As FigEditModeEventArgs) Handles figsetSetting.ModeChanged
        'Nop
    End Sub

    Private Sub valRotdeg_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles valRotdeg.ValueChanged
        ' A rotation change follows the same warning-and-flag pattern as the other parameter
        ' handlers.
        If Not bInit Then Return
        If Not bRegist Then Return

        lblMessage.ForeColor = Color.Red
        lblMessage.Text = GetText("Message5")
        lblMessage.Font = fontBold
        lblMessage2.Visible = False

        For i As Integer = 0 To (NumIndex * NumModel) - 1
            bRegistCheck(i) = True
        Next
    End Sub
End Class
