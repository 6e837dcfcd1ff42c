' Drives the search settings page of NormalForm. DataLoad copies the unit's stored settings, last
' measurement results and registered figure into the controls, and the event handlers write user
' actions back through UnitDataN, SetUnitData and SetUnitFigure. Most setting handlers return
' while bInit is False; otherwise they raise bDataChange and show the "Message1" caution on
' figsetSetting, and bDataChange is cleared once a page 0 figure change or a re-registration has
' been handled. The caption of btnModelDisp doubles as the model-display state that other handlers
' read, and CheckExistModelData, run last in each sequence, decides the model message and the
' delete and display buttons. Radio, checkbox and range handlers mirror values between the two
' search panels.
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "定数・変数定義部"

#Region "変数定義部"

#End Region

#Region "コントロール定義部"

#End Region

#End Region

#Region "配置関数定義部"

    ''' <summary>
    ''' データを反映させる
    ''' </summary>
    Private Sub DataLoad()

        ' When bColorVGA is False only rdoSou1 stays selectable and searchMode is overwritten with
        ' 0, so the branch below always takes the first panel in that case.
        If bColorVGA Then
            rdoSou1.Enabled = True
            rdoKei1.Enabled = True
        Else
            rdoSou1.Enabled = True
            rdoKei1.Enabled = False
            '画像セットが無い場合は、Ｗ座標の相関値指定の直線探索固定とする
            UnitDataN("searchMode") = 0
        End If

        ' searchMode 0 shows panel 1; any other value shows panel 2, copies startAngle and
        ' endAngle into its range control and forces rotation to 1, so the rotation check that
        ' follows always ticks chkTurn1 on that path.
        If UnitDataN("searchMode") = 0 Then
            rdoSou1.Checked = True
            grpPanelPage1.Visible = True
            grpPanelPage2.Visible = False
        Else
            '全周探索データをコピーし、切り替えは行わない
            limTurnRange2.LowValue = UnitDataN("startAngle")
            limTurnRange2.UppValue = UnitDataN("endAngle")
            UnitDataN("rotation") = 1
            rdoKei2.Checked = True
            grpPanelPage1.Visible = False
            grpPanelPage2.Visible = True
            chkTurn2.Checked = True
            chkTurn2.Enabled = False
        End If

        ' Rotation 1 ticks chkTurn1 and enables its group; any other value clears and disables
        ' them.
        If CInt(UnitDataN("rotation")) = 1 Then
            chkTurn1.Checked = True
            grpTurn1.Enabled = True
        Else
            chkTurn1.Checked = False
            grpTurn1.Enabled = False
        End If

        ' Count is shown with no decimals and the other results with four, e.g. a positionX of
        ' 12.3 reads "12.3000".
        lblSearchNumVal.Text = Format(UnitDataN("count"), "0")
        lblSoukanVal.Text = Format(UnitDataN("correlation"), "0.0000")
        lblSerchXVal.Text = Format(UnitDataN("positionX"), "0.0000")
        lblSerchYVal.Text = Format(UnitDataN("positionY"), "0.0000")
        lblSerchAngleVal.Text = Format(UnitDataN("angle"), "0.0000")

        ' Declared with one element; only element 0 is read afterwards.
        Dim figdata1(0) As Integer
        Dim figureKind As Integer
        GetUnitFigure(0, figureKind, figdata1)

        figsetSetting.FigureKind = figureKind

        ' Only the upper 16 bits of the first figure word are tested. When they are all zero the
        ' figure control is put into edit mode and model display is unavailable; otherwise the
        ' image-registration group is shown instead of chkMakeModel.
        If (figdata1(0) And &HFFFF0000) = 0 Then
            figsetSetting.SwitchEditMode()
            btnModelDisp.Enabled = False
            chkMakeModel.Visible = True
            grpImageRegist.Visible = False
        Else
            btnModelDisp.Enabled = True
            chkMakeModel.Visible = False
            grpImageRegist.Visible = True
        End If

        '隠しフラグをチェックし、モデル登録されていない場合の処理
        If CheckExistModelData() = False Then
            ' Reached when ModelExistState is 0; because this block runs after the figure check,
            ' it overrides the btnModelDisp state set above.
            lblModelRegMes.Visible = True
            btnDel.Enabled = False
            btnModelDisp.Enabled = False
        Else
            lblModelRegMes.Visible = False
            btnDel.Enabled = True
            btnModelDisp.Enabled = True
        End If

    End Sub

#End Region

#Region "イベント制御部"

    ''' <summary>
    ''' Handles only limTurnRange1; changes on limTurnRange2 reach it indirectly because
    ''' limTurnRange2_ValueChanged copies its limits into limTurnRange1.
    ''' </summary>
    Private Sub limTurnRange_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles limTurnRange1.ValueChanged

        If bInit = False Then Return
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()

    End Sub

    Private Sub chkSubPic_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSubPic.CheckStateChanged

        If bInit = False Then Return

    End Sub

#Region "図形設定コントロールのイベント"

    ''' <summary>
    ''' Acts only on page 0 of tcNormal. The caution is shown again only while unapplied changes are
    ''' pending, and chkMakeModel gets back the value that figsetSetting_ModeChanged captured in
    ''' bModelReg when editing started.
    ''' </summary>
    Private Sub figsetSetting_FigureCanceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureCanceled

        Dim currentPageNo As Integer
        currentPageNo = Me.tcNormal.SelectedIndex
        If currentPageNo <> 0 Then Return

        If bDataChange Then
            figsetSetting.CautionMessage = GetText("Message1")
            figsetSetting.Caution()
        End If

        ' With no figures there is nothing to show as a model; the model check below can still
        ' disable the button when FigCount is nonzero.
        If figsetSetting.FigCount = 0 Then
            btnModelDisp.Enabled = False
        Else
            btnModelDisp.Enabled = True
        End If

        '隠しフラグをチェックし、モデル登録されていない場合の処理
        If CheckExistModelData() = False Then
            lblModelRegMes.Visible = True
            btnDel.Enabled = False
            btnModelDisp.Enabled = False
        Else
            lblModelRegMes.Visible = False
            btnDel.Enabled = True
            btnModelDisp.Enabled = True
        End If

        chkMakeModel.Checked = bModelReg

    End Sub

    ''' <summary>
    ''' On page 1, figure 1 is only compared and restored. On page 0, figure 0 is compared and then
    ''' the positions and model state are refreshed. Other pages are ignored.
    ''' </summary>
    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged

        '図形設定
        Dim currentPageNo As Integer
        currentPageNo = Me.tcNormal.SelectedIndex

        If currentPageNo = 1 Then

            CheckFigureRegister(1, figsetSetting, GetText("Message3"))

        ElseIf currentPageNo = 0 Then

            Dim bResult As Boolean
            bResult = CheckFigureRegister(0, figsetSetting, GetText("Message2"))

            ' An empty figure set returns the control to edit mode so the user can draw again.
            If figsetSetting.FigCount = 0 Then
                figsetSetting.SwitchEditMode()
                btnModelDisp.Enabled = False
            Else
                btnModelDisp.Enabled = True
            End If

            '非表示データを参照し、自動的に検出位置を切り替える	
            UnitDataN("autoReference") = 0
            ' Positions are read back right after autoReference is written, so the controls show
            ' what the unit data holds after that assignment; StopChangeEvent is raised only
            ' around the two assignments and cleared right after.
            stdsetPos.StopChangeEvent = True
            stdsetPos.PositionX = UnitDataN("detectionPosX")
            stdsetPos.PositionY = UnitDataN("detectionPosY")
            stdsetPos.StopChangeEvent = False

            stdsetRefPos.StopChangeEvent = True
            stdsetRefPos.PositionX = UnitDataN("referencePosX")
            stdsetRefPos.PositionY = UnitDataN("referencePosY")
            stdsetRefPos.StopChangeEvent = False

            '隠しフラグをチェックし、モデル登録されていない場合の処理
            If CheckExistModelData() = False Then
                lblModelRegMes.Visible = True
                btnDel.Enabled = False
                btnModelDisp.Enabled = False

                ' The save-failure dialog appears only when the user asked for a model image, the
                ' figure matched the stored one and at least one figure exists, yet no model is
                ' registered.
                If chkMakeModel.Checked And bResult And Not (figsetSetting.FigCount = 0) Then
                    FZ_CustomControl.MessageDialog.Show(GetText("FailedSaveModelImage"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
                    imgMain.Refresh()
                End If

            Else
                lblModelRegMes.Visible = False
                btnDel.Enabled = True
                btnModelDisp.Enabled = True
            End If

            ' Cleared here so a later cancel on page 0 does not repeat the caution.
            bDataChange = False

        End If

    End Sub

    ''' <summary>
    ''' Entering edit mode hides model display and re-registration and records in bModelReg whether
    ''' savemdlimg is 1, for figsetSetting_FigureCanceled to restore. Leaving it re-enables display,
    ''' and enables re-registration only while btnModelDisp shows its display-end caption.
    ''' </summary>
    Private Sub figsetSetting_ModeChanged(ByVal sender As Object, ByVal e As FigEditModeEventArgs) Handles figsetSetting.ModeChanged

        Dim currentPageNo As Integer
        currentPageNo = Me.tcNormal.SelectedIndex
        If currentPageNo <> 0 Then Return

        If e.Mode = FigEditMode.Editing Then
            btnModelDisp.Enabled = False
            btnReRegist.Enabled = False
            chkMakeModel.Visible = True
            grpImageRegist.Visible = False
            If UnitDataN("savemdlimg") = 1 Then
                bModelReg = True
            Else
                bModelReg = False
            End If
        Else
            btnModelDisp.Enabled = True
            ' The button caption is the only record of whether the model image is currently shown.
            If btnModelDisp.Text = GetText("ModelDispEnd") Then
                btnReRegist.Enabled = True
            Else
                btnReRegist.Enabled = False
            End If
            chkMakeModel.Visible = False
            grpImageRegist.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' 図形の設定状態をチェックする
    ''' </summary>
    ''' <param name="figureNo">対象の図形Ｎｏ．</param>
    ''' <param name="figsetTarget">対象の図形設定コントロール</param>
    ''' <param name="message">表示するメッセージ</param>
    ''' <returns>同じ場合True</returns>
    Private Function CheckFigureRegister(ByVal figureNo As Integer, ByRef figsetTarget As FigureSetControl, ByVal message As String) As Boolean

        ' The low 16 bits of word 0 hold a size, and Ceiling(size / 4) words are compared starting
        ' at word 0. For example, sizes of 10 on both sides compare words 0 to 2, while sizes of
        ' 10 and 12 fail at once. Equal sizes of 0 compare nothing and count as a match. On any
        ' mismatch, the stored figure and its kind are pushed back into the control and message is
        ' shown, so the stored figure replaces the edit.
        Dim figdata1(0) As Integer
        Dim figdata2() As Integer
        figsetTarget.GetFigureData(figdata1)

        Dim size1, size2 As Integer
        Dim wCnt, i As Integer
        Dim figureKind As Integer
        ReDim figdata2(0)
        GetUnitFigure(figureNo, figureKind, figdata2)

        CheckFigureRegister = True

        size1 = figdata1(0) And &HFFFF
        size2 = figdata2(0) And &HFFFF

        If size1 = size2 Then
            wCnt = CInt(Math.Ceiling(size2 / 4))
            For i = 0 To wCnt - 1
                If figdata1(i) <> figdata2(i) Then
                    CheckFigureRegister = False
                    Exit For
                End If
            Next
        Else
            CheckFigureRegister = False
        End If

        If CheckFigureRegister = False Then
            figsetTarget.FigureKind = figureKind
            figsetTarget.SetFigureData(figdata2)
            MessageDialog.Show(message, GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If

    End Function

#End Region

    ''' <summary>
    ''' Toggles on the caption. While it reads ModelDisp, a click disables figure editing, sets
    ''' dispimagekind to 1 and allows re-registration; otherwise all three are reversed. imgMain is
    ''' refreshed either way so the shown image follows dispimagekind.
    ''' </summary>
    Private Sub btnModelDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModelDisp.Click

        If btnModelDisp.Text = GetText("ModelDisp") Then
            figsetSetting.Enabled = False
            btnModelDisp.Text = GetText("ModelDispEnd")
            UnitDataN("dispimagekind") = 1
            btnReRegist.Enabled = True
        Else
            figsetSetting.Enabled = True
            btnModelDisp.Text = GetText("ModelDisp")
            UnitDataN("dispimagekind") = 0
            btnReRegist.Enabled = False
        End If

        imgMain.Refresh()

    End Sub

    ''' <summary>
    ''' Declining the confirmation only repaints the image; nothing is written.
    ''' </summary>
    Private Sub btnReRegist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReRegist.Click

        If MessageDialog.Show(GetText("CautionMesReReg"), GetText("MsgboxTitleWarning"), MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            imgMain.Refresh()
            Return
        End If

        Dim figdata1(0) As Integer
        Dim rtc As Integer

        figsetSetting.GetFigureData(figdata1)
        rtc = SetUnitFigure(0, figdata1)

        ' A nonzero return shows Message2 but does not stop the steps below, so the control is
        ' reloaded from the stored figure 0 in every case.
        If rtc <> 0 Then
            MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If

        Dim figureKind As Integer
        GetUnitFigure(0, figureKind, figdata1)

        '非表示データを参照し、自動的に検出位置を切り替える	
        figsetSetting.SetFigureData(figdata1)
        ' Same read-back of detection and reference positions as in figsetSetting_FigureChanged.
        UnitDataN("autoReference") = 0
        stdsetPos.StopChangeEvent = True
        stdsetPos.PositionX = UnitDataN("detectionPosX")
        stdsetPos.PositionY = UnitDataN("detectionPosY")
        stdsetPos.StopChangeEvent = False

        stdsetRefPos.StopChangeEvent = True
        stdsetRefPos.PositionX = UnitDataN("referencePosX")
        stdsetRefPos.PositionY = UnitDataN("referencePosY")
        stdsetRefPos.StopChangeEvent = False

        ' Clearing the caution text here, and bDataChange at the end, marks the stored settings as
        ' applied.
        figsetSetting.CautionMessage = ""

        ' With no figures, the display toggle is forced back to its off state, as in the off
        ' branch of btnModelDisp_Click, and the control returns to edit mode.
        If figsetSetting.FigCount = 0 Then
            btnModelDisp.Enabled = False
            figsetSetting.Enabled = True
            btnModelDisp.Text = GetText("ModelDisp")
            UnitDataN("dispimagekind") = 0
            figsetSetting.SwitchEditMode()
            btnReRegist.Enabled = False
        Else
            btnModelDisp.Enabled = True
        End If

        '隠しフラグをチェックし、モデル登録されていない場合の処理
        If CheckExistModelData() = False Then
            lblModelRegMes.Visible = True
            btnDel.Enabled = False
            btnModelDisp.Enabled = False
        Else
            lblModelRegMes.Visible = False
            btnDel.Enabled = True
            btnModelDisp.Enabled = True
        End If

        imgMain.Refresh()

        bDataChange = False

    End Sub

    Private Sub chkSerch_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSerch.CheckStateChanged

        If bInit = False Then Return

        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()

    End Sub

    Private Sub btnMeassure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassure.Click
        Dim rtc As Integer

        rtc = SetUnitData("autoMeasure", 0)

        ' A return of -12 is handled as a memory shortage: the message is shown and the result
        ' labels and image keep their previous contents. Any other return refreshes them from the
        ' unit data.
        If rtc = -12 Then

            'NotEnoughMemoryNG
            FZ_CustomControl.MessageDialog.Show(GetText("MessageMemoryNG5"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
            Return

        End If


        lblSearchNumVal.Text = Format(UnitDataN("count"), "0")
        lblSoukanVal.Text = Format(UnitDataN("correlation"), "0.0000")
        lblSerchXVal.Text = Format(UnitDataN("positionX"), "0.0000")
        lblSerchYVal.Text = Format(UnitDataN("positionY"), "0.0000")
        lblSerchAngleVal.Text = Format(UnitDataN("angle"), "0.0000")
        imgMain.Refresh()

    End Sub

    ''' <summary>
    ''' Reacts specially only when rdoSou1 becomes unchecked. bInit is cleared while panel 2 is
    ''' filled, so the programmatic changes to limTurnRange2, chkTurn1 and rdoKei2 do not run their
    ''' own handlers, and is then restored. The change is recorded whether rdoSou1 became checked or
    ''' unchecked.
    ''' </summary>
    Private Sub rdoSou1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSou1.CheckedChanged

        If bInit = False Then Return
        If rdoSou1.Checked = False Then
            bInit = False
            '全周探索にデータをコピーし、切り替えは行わない
            limTurnRange2.LowValue = limTurnRange1.LowValue
            limTurnRange2.UppValue = limTurnRange1.UppValue
            chkTurn1.Checked = True
            grpTurn1.Enabled = True
            rdoKei2.Checked = True
            grpPanelPage1.Visible = False
            grpPanelPage2.Visible = True
            chkTurn2.Enabled = False
            bInit = True
        End If
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()

    End Sub

    ''' <summary>
    ''' Unchecking rdoKei2 switches back to panel 1. Because bInit stays True, setting rdoSou1 fires
    ''' rdoSou1_CheckedChanged, which skips its copy block but records the change, and ticking
    ''' chkTurn1 runs its handler as well.
    ''' </summary>
    Private Sub rdoKei2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKei2.CheckedChanged

        If bInit = False Then Return
        If rdoKei2.Checked = False Then
            rdoSou1.Checked = True
            grpPanelPage1.Visible = True
            grpPanelPage2.Visible = False
            chkTurn1.Checked = True
            grpTurn1.Enabled = True
        End If

    End Sub

    Private Sub chkTurn1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTurn1.CheckStateChanged

        If bInit = False Then Return
        If chkTurn1.Checked Then
            grpTurn1.Enabled = True
        Else
            grpTurn1.Enabled = False
        End If

        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()

    End Sub

    ''' <summary>
    ''' Copying into limTurnRange1 fires limTurnRange_ValueChanged, which records the change, so
    ''' edits on panel 2 end up in both range controls.
    ''' </summary>
    Private Sub limTurnRange2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles limTurnRange2.ValueChanged

        If bInit = False Then Return
        limTurnRange1.LowValue = limTurnRange2.LowValue
        limTurnRange1.UppValue = limTurnRange2.UppValue

    End Sub

    Private Sub trkSeido2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSeido2.ValueChanged

        If bInit = False Then Return

        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()

        ' The label is filled from UnitDataN("searchSpeed") rather than from the slider. CInt
        ' rounds halves to even, so a value of 2.5 shows as "2".
        lblStabValue2.Text = CInt(UnitDataN("searchSpeed")).ToString()

    End Sub

    ''' <summary>
    ''' Mirrors the state into chkTurn1, whose handler updates grpTurn1 and records the change.
    ''' </summary>
    Private Sub chkTurn2_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTurn2.CheckStateChanged

        If bInit = False Then Return
        chkTurn1.Checked = chkTurn2.Checked

    End Sub

    Private Sub trkSeido1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSeido1.ValueChanged

        If bInit = False Then Return

        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()

        ' Same pattern as trkSeido2_ValueChanged, reading stability from the unit data.
        lblStabValue.Text = CInt(UnitDataN("stability")).ToString()

    End Sub

    Private Sub trkStab_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkStab.ValueChanged

        If bInit = False Then Return

        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()

        ' Here lblSeidoValue is filled from accuracy.
        lblSeidoValue.Text = CInt(UnitDataN("accuracy")).ToString()

    End Sub

    ''' <summary>
    ''' The model is deleted only after a Yes, by writing autoModelDelete. If the model is then gone
    ''' while its image is displayed, the display toggle is reset as in btnModelDisp_Click. The
    ''' image is repainted even when the user declines.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        If MessageDialog.Show(GetText("CautionMes"), GetText("MsgboxTitleWarning"), MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            UnitDataN("autoModelDelete") = 0

            '隠しフラグをチェックし、モデル登録されていない場合の処理
            If CheckExistModelData() = False Then
                lblModelRegMes.Visible = True
                btnDel.Enabled = False
                btnModelDisp.Enabled = False
                If btnModelDisp.Text = GetText("ModelDispEnd") Then
                    figsetSetting.Enabled = True
                    btnModelDisp.Text = GetText("ModelDisp")
                    UnitDataN("dispimagekind") = 0
                    btnReRegist.Enabled = False
                End If
            Else
                lblModelRegMes.Visible = False
                btnDel.Enabled = True
                btnModelDisp.Enabled = True
            End If

        End If

        imgMain.Refresh()

    End Sub

    ''' <summary>
    ''' モデルデータが登録されているかを調べる
    ''' </summary>
    ''' <returns>モデルデータが登録されているならTrueと、そうでないならFalseを返す。</returns>
    Private Function CheckExistModelData() As Boolean

        ' Any nonzero ModelExistState counts as registered.
        If UnitDataN("ModelExistState") = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub valRotdeg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valRotdeg.ValueChanged

        If bInit = False Then Return

        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()

    End Sub

    ''' <summary>
    ''' Unlike the setting handlers, this has no bInit guard and does not raise bDataChange. The
    ''' reference position is read back right after measureReference is written.
    ''' </summary>
    Private Sub btnMeasureRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeasureRef.Click

        UnitDataN("measureReference") = 0
        stdsetRefPos.StopChangeEvent = True
        stdsetRefPos.PositionX = UnitDataN("referencePosX")
        stdsetRefPos.PositionY = UnitDataN("referencePosY")
        stdsetRefPos.StopChangeEvent = False

        imgMain.Refresh()

    End Sub

    Private Sub chkMulti_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMulti.CheckStateChanged
        UpdateMultiParamState()
    End Sub

    ''' <summary>
    ''' chkMulti is usable only while rdoSou1 is selected, and the six detail controls only when
    ''' rdoSou1 and chkMulti are both checked; for example, rdoSou1 on with chkMulti off disables
    ''' all six. Here it is called only from the chkMulti handler, with no bInit guard.
    ''' </summary>
    Private Sub UpdateMultiParamState()
        chkMulti.Enabled = rdoSou1.Checked

        Dim bEnable As Boolean
        bEnable = False
        If rdoSou1.Checked And chkMulti.Checked Then
            bEnable = True
        End If

        lblDetailLv.Enabled = bEnable
        valDetailLv.Enabled = bEnable
        lblSort.Enabled = bEnable
        cmbSort.Enabled = bEnable
        lblSearchNo.Enabled = bEnable
        valSearchNo.Enabled = bEnable
    End Sub

#End Region

End Class
