''' <summary>
''' Edits one camera's capture settings: shutter speed, gain, frame/field mode, the partial line
''' range and the strobe output timing. Values live in the parent form's UnitDataN table, keyed by a
''' name plus the camera number. InitControl must run first to set the parent, the captions and the
''' shutter list. DataLoad then binds the control to one camera, lays out the groups, reads the
''' stored values and finally sets bInit. From then on the handlers write shutter and range edits
''' back to UnitDataN. HideShutterSpeed and ShowShutterSpeed collapse and restore the layout using
''' saved positions.
''' </summary>
Public Class CameraSettingControlDigital

    ''' <summary>
    ''' Stays False until DataLoad finishes, so each handler returns early and control changes made
    ''' while loading are not written back to UnitDataN.
    ''' </summary>
    Private bInit As Boolean = False
    ''' <summary>
    ''' Appended to every data key, so camera 1 uses keys such as "shutterSpeed1" and "endY1".
    ''' </summary>
    Private iCameraNo As Integer = 0
    ''' <summary>
    ''' Smallest allowed partial range, counted inclusively as upper minus lower plus one.
    ''' </summary>
    Const MIN_PARTIAL_WIDTH As Integer = 12
    ' 親
    Private parentForm As ProcItemForm.ProcItemForm = Nothing
    ' シャッタスピードを非表示にする設定(制御用)
    Private tmpGrpCameraSetHeight As Integer 'カメラ条件設定グループの高さ
    ''' <summary>
    ''' These saved positions are captured by HideShutterSpeed and restored by ShowShutterSpeed.
    ''' </summary>
    Private tmpLblCameraGainTop As Integer
    Private tmpGrpFrameFieldTop As Integer
    Private tmpGrpPartialTop As Integer
    Private tmpGrpStrobeSetTop As Integer
    ''' <summary>
    ''' 0 while the shutter rows are shown and 1 while hidden, so a second hide cannot overwrite the
    ''' saved positions with collapsed ones.
    ''' </summary>
    Private hideShutterSpeedFlag As Integer = 0

    ''' <summary>
    ''' 標準値／直接指定の切り替え処理
    ''' </summary>
    Private Sub rdoNormal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNormal.CheckedChanged
        If Not bInit Then Return

        If rdoNormal.Checked Then
            cmbShutterSpeedNormal.Enabled = True
            numShutterSpeedDirect.Enabled = False
            ' Substring(2) drops the leading "1/", so "1/500" stores 500, the denominator, as the
            ' shutter speed.
            parentForm.UnitDataN("shutterSpeed" & iCameraNo) = Val(cmbShutterSpeedNormal.Text.Substring(2))
        Else
            cmbShutterSpeedNormal.Enabled = False
            numShutterSpeedDirect.Enabled = True
            parentForm.UnitDataN("shutterSpeed" & iCameraNo) = numShutterSpeedDirect.Measurement
        End If
    End Sub

    ''' <summary>
    ''' シャッタースピードの標準値の処理
    ''' </summary>
    Private Sub cmbShutterSpeedNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShutterSpeedNormal.SelectedIndexChanged
        If Not bInit Then Return
        ' Only the active input may write, so a combo change while direct mode is selected is
        ' ignored.
        If Not cmbShutterSpeedNormal.Enabled Then Return
        parentForm.UnitDataN("shutterSpeed" & iCameraNo) = Val(cmbShutterSpeedNormal.Text.Substring(2))
    End Sub

    ''' <summary>
    ''' シャッタースピード直接指定の処理
    ''' </summary>
    Private Sub numShutterSpeedDirect_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numShutterSpeedDirect.ValueChanged
        If Not bInit Then Return
        If Not numShutterSpeedDirect.Enabled Then Return
        parentForm.UnitDataN("shutterSpeed" & iCameraNo) = numShutterSpeedDirect.Measurement

    End Sub

    ''' <summary>
    ''' ゲインの処理
    ''' </summary>
    Private Sub sldCameraGain_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldCameraGain.ValueChanged
        ' The gain is not written here; the slider only gets its key through DataIdent in
        ' DataLoad.
        If Not bInit Then Return
    End Sub

    ''' <summary>
    ''' 低スライダの変化に対する処理
    ''' </summary>
    Private Sub limsldPartial_ValueChangedLow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles limsldPartial.ValueChangedLow
        If Not bInit Then Return

        Dim iU As Integer
        Dim iL As Integer
        With limsldPartial
            iL = CType(.LowValue, Integer)
            iU = CType(.UppValue, Integer)
            ' A range that is too narrow is widened by pulling the lower end down. Example: upper
            ' 100, lower 95 gives width 6, so lower becomes 89 and then 88 by the even rule, for a
            ' width of 13.
            If (iU - iL + 1) < MIN_PARTIAL_WIDTH Then
                iL = iU - MIN_PARTIAL_WIDTH + 1
            End If
            ' The lower end is kept even by rounding down, which can only widen the range.
            If (iL Mod 2) = 1 Then
                iL -= 1
            End If
            .LowValue = iL
            parentForm.UnitDataN("startY" & iCameraNo) = .LowValue
        End With
    End Sub

    ''' <summary>
    ''' 高スライダの変化に対する処理
    ''' </summary>
    Private Sub limsldPartial_ValueChangedUpp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles limsldPartial.ValueChangedUpp
        If Not bInit Then Return

        Dim iU As Integer
        Dim iL As Integer
        Dim iCamMaxLine As Integer
        With limsldPartial
            iL = CType(.LowValue, Integer)
            iU = CType(.UppValue, Integer)
            If (iU - iL + 1) < MIN_PARTIAL_WIDTH Then
                ' The upper end is pushed up to restore the minimum width. Example: lower 88,
                ' upper 95 becomes 99.
                iU = iL + MIN_PARTIAL_WIDTH - 1
            End If
            ' The upper end is kept odd, so with an even start the line count is even.
            If (iU Mod 2) = 0 Then
                iU += 1
            End If

            iCamMaxLine = FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.ResolutionY, -1)
            ' These overrides run after the width and odd rules and can undo them. A height from
            ' 1800 to 2043 pins the end to the last line, e.g. 1944 gives 1943. A height of 2044
            ' or more raises any end below 1921 to 1921.
            If iCamMaxLine >= 1800 And iCamMaxLine < 2044 Then
                iU = iCamMaxLine - 1
            ElseIf iCamMaxLine >= 2044 AndAlso iU < 1921 Then
                iU = 1921
            End If
            .UppValue = iU
            parentForm.UnitDataN("endY" & iCameraNo) = .UppValue
        End With
    End Sub

    ''' <summary>
    ''' STEP - STGOUT間のディレイの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub numStepDelay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numStepDelay.ValueChanged
        If Not bInit Then Return
        ' The label shows the measurement times 30 plus 90, rounded to an integer, e.g. 2 shows
        ' 150.
        lblStepDelayValue.Text = CType(numStepDelay.Measurement * 30.0R + 90.0R, Integer).ToString
    End Sub

    ''' <summary>
    ''' STGOUTパルス幅の処理
    ''' </summary>
    Private Sub numPulseWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPulseWidth.ValueChanged
        If Not bInit Then Return
        ' The label shows the measurement times 30, e.g. 3 shows 90.
        lblPulseWidthValue.Text = CType(numPulseWidth.Measurement * 30.0R, Integer).ToString
    End Sub

    ''' <summary>
    ''' 初期設定
    ''' </summary>
    Public Sub InitControl(ByRef parentForm As ProcItemForm.ProcItemForm)
        ' Must come before DataLoad and before any handler runs, because all of them read and
        ' write through parentForm.
        Me.parentForm = parentForm

        BackColor = Color.FromArgb(230, 230, 225)
        ' Captions come from the parent's text table by key.
        grpCameraSetting.TitleText = parentForm.GetText("CameraCondSetting")
        lblShutterSpeedTitle.Text = parentForm.GetText("Shutterspeed")
        rdoNormal.Text = parentForm.GetText("Standard")
        rdoDirect.Text = parentForm.GetText("Direct")
        lblCameraGainTitle.Text = parentForm.GetText("CameraGain")
        grpFrameField.TitleText = parentForm.GetText("FrameField")
        rdoFrame.Text = parentForm.GetText("Frame")
        rdoField.Text = parentForm.GetText("Field")
        grpPartial.TitleText = parentForm.GetText("PartialSet")
        lblPartialEnd.Text = parentForm.GetText("Up")
        lblPartialStart.Text = parentForm.GetText("Down")
        grpStrobeSetting.TitleText = parentForm.GetText("ElectronicflashSet")
        lblStepDelay.Text = parentForm.GetText("STGOUTdelay")
        lblPulseWidth.Text = parentForm.GetText("STGOUTwidth")
        lblPulsePolarity.Text = parentForm.GetText("STGOUTpolarity")
        rdoPulsePlus.Text = parentForm.GetText("Positive")
        rdoPulseMinus.Text = parentForm.GetText("Negative")

        ' DataLoad matches stored values against these items and takes their denominators via
        ' Substring(2), so each item must start with "1/". Clearing first avoids duplicate items
        ' if InitControl runs again.
        With cmbShutterSpeedNormal
            .Items.Clear()
            .BeginUpdate()
            .Items.Add("1/120")
            .Items.Add("1/200")
            .Items.Add("1/500")
            .Items.Add("1/1000")
            .Items.Add("1/2000")
            .Items.Add("1/4000")
            .Items.Add("1/8000")
            .Items.Add("1/20000")
            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' 読み込み
    ''' </summary>
    Public Sub DataLoad(ByVal cameraNo As Integer)

        Dim iIndex As Integer
        Dim bFind As Boolean, iSelectIndex As Integer
        Dim dVal As Double

        ' Set first, because every key and every GetCameraInfo call below depends on it.
        iCameraNo = cameraNo

        '   フレーム／フィールド表示がグレーになる件
        '   カメラ種別に異次元１(20150708バグ合併追加修正)
        If FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.iCamFrameField, -1) = 0 Then
            ' A frame/field kind of 0 shows that group and stacks the groups below the camera
            ' settings with 3-pixel gaps. Otherwise the group is hidden and the partial group
            ' moves up into its place.
            grpFrameField.Visible = True
            grpFrameField.Location = New System.Drawing.Point(0, grpCameraSetting.Bottom + 3)
            grpPartial.Location = New System.Drawing.Point(0, grpFrameField.Bottom + 3)
            grpStrobeSetting.Location = New System.Drawing.Point(0, grpPartial.Bottom + 3)
        Else
            grpFrameField.Visible = False
            grpPartial.Location = New System.Drawing.Point(0, grpCameraSetting.Bottom + 3)
            grpStrobeSetting.Location = New System.Drawing.Point(0, grpPartial.Bottom + 3)
        End If

        '==========================
        '* シャッタースピード選択
        '==========================
        ' 値読み込み
        dVal = parentForm.UnitDataN("shutterSpeed" & iCameraNo)
        ' コンボボックス設定値リストから読み込んだ値と同値の項目を取得
        iSelectIndex = 0 : bFind = False
        ' A linear search where the first match wins. If nothing matches, index 0 is kept and
        ' direct mode is chosen.
        For iIndex = 0 To cmbShutterSpeedNormal.Items.Count - 1
            ' Exact Double equality, so a stored 500 matches "1/500" but 500.5 matches nothing.
            If Val(cmbShutterSpeedNormal.Items(iIndex).ToString.Substring(2)) = dVal Then
                iSelectIndex = iIndex
                bFind = True
                Exit For
            End If
        Next
        ' コンボボックス項目を取得した場合は標準値オン、取得できなかった場合は直接指定オンとする
        If bFind Then
            ' The enabled states are set here directly instead of relying on
            ' rdoNormal_CheckedChanged.
            rdoNormal.Checked = True
            rdoDirect.Checked = False
            cmbShutterSpeedNormal.Enabled = True
            numShutterSpeedDirect.Enabled = False
        Else
            rdoNormal.Checked = False
            rdoDirect.Checked = True
            cmbShutterSpeedNormal.Enabled = False
            numShutterSpeedDirect.Enabled = True
        End If
        ' シャッターコントールに読み込んだ値を設定
        numShutterSpeedDirect.Measurement = dVal
        ' コンボボックスヲ選択
        cmbShutterSpeedNormal.SelectedIndex = iSelectIndex

        '==========================
        '* カメラゲイン選択
        '==========================
        ' データＩＤ設定
        sldCameraGain.DataIdent = "gain" & iCameraNo
        '==========================
        '* フレーム／フィールド選択
        '==========================
        ' データＩＤ設定
        rdoFrame.DataIdent = "frameMode" & iCameraNo
        ' Both radio buttons share one key, like the polarity pair below.
        rdoField.DataIdent = "frameMode" & iCameraNo

        '部分取り込み処理
        LoadPartial()

        '==========================
        '* STEP - STGOUT間ディレイ設定
        '==========================
        ' データＩＤ設定
        numStepDelay.DataIdent = "strobeDelay" & iCameraNo
        ' Same formula as numStepDelay_ValueChanged, but applied to the stored value.
        dVal = parentForm.UnitDataN("strobeDelay" & iCameraNo)
        lblStepDelayValue.Text = CType(dVal * 30.0R + 90.0R, Integer).ToString

        '==========================
        '* STGOUTパルス幅設定
        '==========================
        numPulseWidth.DataIdent = "pulseWidth" & iCameraNo
        lblPulseWidthValue.Text = CType(numPulseWidth.Measurement * 30.0R, Integer).ToString

        '==========================
        '* STGOUTパルス極性設定
        '==========================
        ' データＩＤ設定
        rdoPulsePlus.DataIdent = "pulsePolarity" & iCameraNo
        rdoPulseMinus.DataIdent = "pulsePolarity" & iCameraNo

        ' Set last, so handlers act only on changes made after loading.
        bInit = True
    End Sub

    ''' <summary>
    ''' シャッタースピードを非表示にする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub HideShutterSpeed()
        ' Hides the shutter rows and moves the gain row up into their place.
        If hideShutterSpeedFlag = 0 Then
            lblShutterSpeedTitle.Visible = False
            rdoNormal.Visible = False
            cmbShutterSpeedNormal.Visible = False
            rdoDirect.Visible = False
            numShutterSpeedDirect.Visible = False
            lblNormalUnit2.Visible = False
            lblDirectSub.Visible = False
            lblDirectUnit2.Visible = False

            ' Saved before anything moves, so ShowShutterSpeed can put everything back exactly.
            tmpGrpCameraSetHeight = grpCameraSetting.Height()
            tmpLblCameraGainTop = lblCameraGainTitle.Top
            tmpGrpFrameFieldTop = grpFrameField.Top
            tmpGrpPartialTop = grpPartial.Top
            tmpGrpStrobeSetTop = grpStrobeSetting.Top

            ' Shrinks the group by the vertical distance between the bottoms of the gain and
            ' shutter labels.
            grpCameraSetting.Height -= lblCameraGainTitle.Bottom - lblShutterSpeedTitle.Bottom
            lblCameraGainTitle.Top = lblShutterSpeedTitle.Top
            sldCameraGain.Top = lblCameraGainTitle.Top

            '   フレーム／フィールド表示がグレーになる件
            '   カメラ種別に異次元２(20150708バグ合併追加修正)
            If FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.iCamFrameField, -1) = 0 Then
                ' The same stacking rule as in DataLoad, now based on the shorter camera group.
                grpFrameField.Top = grpCameraSetting.Bottom + 3
                grpPartial.Top = grpFrameField.Bottom + 3
                grpStrobeSetting.Top = grpPartial.Bottom + 3
            Else
                grpPartial.Top = grpCameraSetting.Bottom + 3
                grpStrobeSetting.Top = grpPartial.Bottom + 3
            End If
        End If
        ' Set outside the check, so repeated calls simply leave the rows hidden.
        hideShutterSpeedFlag = 1
    End Sub

    ''' <summary>
    ''' シャッタースピードを表示する処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ShowShutterSpeed()
        ' Restores only after a hide; otherwise the saved fields would still be zero.
        If hideShutterSpeedFlag = 1 Then
            lblShutterSpeedTitle.Visible = True
            rdoNormal.Visible = True
            cmbShutterSpeedNormal.Visible = True
            rdoDirect.Visible = True
            numShutterSpeedDirect.Visible = True
            lblNormalUnit2.Visible = True
            lblDirectSub.Visible = True
            lblDirectUnit2.Visible = True

            ' Saved values are restored rather than recomputed, so a layout made by DataLoad while
            ' hidden is replaced by the positions saved at hide time.
            grpCameraSetting.Height = tmpGrpCameraSetHeight
            lblCameraGainTitle.Top = tmpLblCameraGainTop
            sldCameraGain.Top = tmpLblCameraGainTop

            grpFrameField.Top = tmpGrpFrameFieldTop
            grpPartial.Top = tmpGrpPartialTop
            grpStrobeSetting.Top = tmpGrpStrobeSetTop
        End If
        hideShutterSpeedFlag = 0
    End Sub

    ''' <summary>
    ''' 部分取り込み処理を読み込む
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadPartial()
        Dim iCamMaxLine As Integer
        Dim iCamMaxSample As Integer
        Dim dEndY As Double
        Dim dStartY As Double
        iCamMaxSample = FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.ResolutionX, -1)
        iCamMaxLine = FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.ResolutionY, -1)
        ' Reads the stored range, which is clamped below before the slider shows it.
        dEndY = parentForm.UnitDataN("endY" & iCameraNo)
        dStartY = parentForm.UnitDataN("startY" & iCameraNo)

        With limsldPartial
            ' 変更イベントを一時的に止める
            Dim bStopFlag As Boolean = .StopChangeEvent
            .StopChangeEvent = True

            .MinValue = 0
            ' 上端座標の最大値の設定
            If iCamMaxLine > 0 Then
                .MaxValue = iCamMaxLine - 1
            Else
                .MaxValue = 0
            End If

            ' 対象カメラサイズのマイナス補正
            If dEndY > .MaxValue Then
                dEndY = .MaxValue
            End If
            If dEndY < .MinValue Then
                dEndY = .MinValue
            End If
            If dStartY > dEndY - MIN_PARTIAL_WIDTH + 1 Then
                dStartY = dEndY - MIN_PARTIAL_WIDTH + 1
            End If
            If dStartY < .MinValue Then
                dStartY = .MinValue
            End If

            ' The slider is first spread to its full range, so each final value is assigned
            ' against the widest bounds rather than the previous pair.
            .UppValue = .MaxValue
            .LowValue = .MinValue
            .UppValue = dEndY
            .LowValue = dStartY

            .StopChangeEvent = bStopFlag
            ' The clamped values are written back so the stored data matches the slider. The
            ' even/odd rules of the handlers are not applied here.
            parentForm.UnitDataN("endY" & iCameraNo) = dEndY
            parentForm.UnitDataN("startY" & iCameraNo) = dStartY
        End With
    End Sub
End Class
