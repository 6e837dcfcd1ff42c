' Runs the settings dialog's shared form logic: OK, Cancel and Help, tab switching, control setup
' and data loading, and the events of the figure editor used for model registration. InitControl
' fills captions and limits and stores the camera format and size through UnitDataN; DataLoad then
' sets checkboxes, labels and visibility from unit values and the figure read with GetUnitFigure.
' The handlers keep btnModelDisp, btnDel, btnReRegist, the caution labels and imgMain.subNo in
' step with figsetSetting.FigCount and CheckExistModelData, often recomputing the same block in
' several places. bInit makes handlers ignore events raised during setup, bDataChange marks
' parameters changed since the figure was last registered, and bModelReg carries the savemdlimg
' value from entering edit mode to a cancel.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "フォーム共通処理"
    ''' <summary>
    ''' OKボタンクリック時に呼ばれる
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        'ダイアログ結果をOKにする
        'OKボタンがクリックされたとき、呼ばれる
        'DialogResultプロパティを、OK系にすると、
        'ボタンのClickイベントハンドラでCloseしなくても、
        'ダイアログが閉じる
        If UnitDataN("checkMemory") <> 0 Then
            ' OK is refused while checkMemory is nonzero: the four message texts are joined with
            ' line breaks into one warning and the handler returns, so DialogResult stays unset
            ' and the dialog remains open.
            Dim msg11 As String = GetText("MessageMemoryNG11")
            Dim msg12 As String = GetText("MessageMemoryNG12")
            Dim msg13 As String = GetText("MessageMemoryNG13")
            Dim msg14 As String = GetText("MessageMemoryNG14")
            Dim msgtitle As String = GetText("MsgboxTitleWarning")
            FZ_CustomControl.MessageDialog.Show(msg11 & vbCrLf & msg12 & vbCrLf & msg13 & vbCrLf & msg14, msgtitle, MessageBoxButtons.OK)
            Exit Sub
        Else
            ' DialogResult is set before Close so the caller receives OK; displayParameter is
            ' reset to 0 on the way out, the same value tabs 2 and 5 use.
            DialogResult = DialogResult.OK
            UnitDataN("displayParameter") = 0
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック時に呼ばれる
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnCancel.Click
        'ダイアログ結果をキャンセルにする
        'キャンセルボタンがクリックされたとき、呼ばれる
        'DialogResultプロパティを、キャンセル系にすると、
        'ボタンのClickイベントハンドラでCloseしなくても、
        'ダイアログが閉じる
        DialogResult = DialogResult.Cancel
        ' Cancel writes no unit values, unlike OK, which resets displayParameter before closing.
        Me.Close()
    End Sub

    ''' <summary>
    ''' ヘルプボタンクリック時に呼ばれる
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnHelp.Click
        'ヘルプファイルを表示する
        ProcItemForm.ProcItemForm.ShowHelp(HELPFILE)
    End Sub

    ''' <summary>
    ''' タブ選択が変更された時に呼ばれる
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles tcNormal.SelectedIndexChanged
        ' bInit is False while the form is being populated, so index changes raised during setup
        ' move no controls and write no unit data.
        If bInit = False Then Exit Sub
        ' SelectedIndex is -1 when no tab is selected; then no controls are moved and the Select
        ' below falls to Case Else.
        Dim selno As Integer = tcNormal.SelectedIndex

        If selno >= 0 Then
            'ヘルプボタンを追加
            tcNormal.TabPages(selno).Controls.Add(btnOK)
            ' Adding a control to another page's Controls moves it from its old parent, so one set
            ' of OK/Cancel/Help buttons, image and zoom follows the selected page instead of
            ' existing per tab.
            tcNormal.TabPages(selno).Controls.Add(btnCancel)
            tcNormal.TabPages(selno).Controls.Add(btnHelp)
            tcNormal.TabPages(selno).Controls.Add(imgMain)
            tcNormal.TabPages(selno).Controls.Add(zoomMain)
        End If

        ' Each tab index picks imgMain.subNo and, for some tabs, displayParameter; index 3 has no
        ' case of its own and takes Case Else with subNo 4.
        Select Case selno
            Case 0
                ' Tab 0 uses figsetSetting for model registration: up to 8 figures, deletion
                ' allowed, identifier 0, OR/NOT enabled. Tab 1 reuses the same control with other
                ' settings, so every switch must reapply all of them.
                tcNormal.TabPages(selno).Controls.Add(figsetSetting)
                figsetSetting.Location = New Point(13, 237)
                figsetSetting.DeleteDisable = False
                figsetSetting.FigureMax = 8
                figsetSetting.DataIdentNum_Figure = 0
                figsetSetting.OrNotEnabled = True

                ' While the model is being displayed (button caption is ModelDispEnd) the figure
                ' editor stays disabled, matching the state btnModelDisp_Click sets.
                If btnModelDisp.Text = GetText("ModelDispEnd") Then
                    figsetSetting.Enabled = False
                Else
                    figsetSetting.Enabled = True
                End If

                ' bDataChange is set by the rotation range and chkSerch handlers; the Message1
                ' caution reappears on every visit to this tab until FigureChanged or
                ' btnReRegist_Click clears the flag.
                If bDataChange = True Then
                    figsetSetting.CautionMessage = GetText("Message1")
                    figsetSetting.Caution()
                Else
                    figsetSetting.CautionMessage = ""
                End If

                ' 図形登録件数が0件の場合
                If figsetSetting.FigCount = 0 Then
                    ' 図形記録なしならば編集モードへ以降
                    figsetSetting.SwitchEditMode()
                    ' With no figures the editor is put into edit mode and model display is
                    ' unavailable.
                    btnModelDisp.Enabled = False
                Else
                    ' 登録図形有りならば、登録して問題ないか否かを表示(ラベルの表示）
                    If CheckExistModelData() = False Then
                        ' Without model data the "not saved" message is shown and delete and
                        ' display are disabled; this block overrides btnModelDisp's state just set
                        ' above, and the same block recurs in DataLoad, FigureCanceled,
                        ' FigureChanged and btnReRegist_Click.
                        lblModelRegMes.Visible = True
                        btnDel.Enabled = False
                        btnModelDisp.Enabled = False
                    Else
                        lblModelRegMes.Visible = False
                        btnDel.Enabled = True
                        btnModelDisp.Enabled = True
                    End If

                End If

                ' subNo 1 when figures exist, otherwise 0.
                If figsetSetting.FigCount > 0 Then
                    imgMain.subNo = 1
                Else
                    imgMain.subNo = 0
                End If

            Case 1
                ' Tab 1 places the same editor higher, at (13,15), allows one figure with
                ' identifier 1, no deletion, no caution and no OR/NOT, and always enables it.
                tcNormal.TabPages(selno).Controls.Add(figsetSetting)
                figsetSetting.Location = New Point(13, 15)
                figsetSetting.DeleteDisable = True
                figsetSetting.FigureMax = 1
                figsetSetting.DataIdentNum_Figure = 1
                figsetSetting.Enabled = True
                figsetSetting.CautionMessage = ""
                figsetSetting.OrNotEnabled = False
                imgMain.subNo = 4
            Case 2
                ' Tab 2 forces displayParameter 0 and uses subNo 3.
                UnitDataN("displayParameter") = 0
                imgMain.subNo = 3
            Case 4
                ' Tab 4 maps the display-kind radio buttons to displayParameter: position 0,
                ' correlation 1, deviation 2, area number 3; for example rdoDeviation checked
                ' stores 2. With none checked the previous value is kept.
                If rdoPosition.Checked = True Then
                    UnitDataN("displayParameter") = 0
                ElseIf rdoCorrelation.Checked = True Then
                    UnitDataN("displayParameter") = 1
                ElseIf rdoDeviation.Checked = True Then
                    UnitDataN("displayParameter") = 2
                ElseIf rdoAreaNum.Checked = True Then
                    UnitDataN("displayParameter") = 3
                End If
                imgMain.subNo = 2
            Case 5
                ' Tab 5 shares subNo 2 with tab 4 but always uses displayParameter 0.
                UnitDataN("displayParameter") = 0
                imgMain.subNo = 2

            Case Else
                imgMain.subNo = 4
        End Select
        ' A single Refresh after all branches redraws the image with the subNo chosen above.
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    Private Sub InitControl()
        ' bColor remembers a color camera for the VGA test after the size is read.
        Dim bColor As Boolean = False

        ' cameraColor stores the format reported for image index 0.
        UnitDataN("cameraColor") = GetImageFormat(0)

        ' --- 倣いの偏差範囲 ---
        If GetImageFormat(0) = FZ_CustomControl.ImportedImageType.COLOR Then
            ' The deviation limit depends on the image format: 0 to 221 for color, 0 to 127
            ' otherwise.
            bColor = True
            With limDeviation
                .MaxValue = 221
                .MinValue = 0
            End With
        Else
            With limDeviation
                .MaxValue = 127
                .MinValue = 0
            End With
        End If

        ' --- テキスト設定 ---
        rdoDo.Text = GetText("Do")
        ' Every caption comes from GetText by key; several keys (Precision, HighSp, Disp, NotDisp)
        ' serve paired controls on both parameter pages.
        rdoUndo.Text = GetText("DoNot")
        grpTotalJudge.TitleText = GetText("Reflect")
        TabPage2.Text = GetText("OutputParam")
        lblSerchX.Text = GetText("SearchX")
        lblSerchY.Text = GetText("SearchY")
        lblSerchAngle.Text = GetText("SearchAngle")
        lblCorrelation.Text = GetText("Correlation")
        lblDeviation.Text = GetText("Deviation")
        lblCount.Text = GetText("Count")
        grpJudgeCondition.TitleText = GetText("JudgeCond")
        TabPage1.Text = GetText("MessureParam")
        grpPos.TitleText = GetText("DetectionCood")
        tabMenu3.Text = GetText("DetectionPoint")
        grpRefPos.TitleText = GetText("RefCoordSet")
        btnMeasureRef.Text = GetText("MeasureRef")
        TabPage3.Text = GetText("RefPos")

        ' --- 新規項目のテキスト設定 ---
        tabMenu2.Text = GetText("RegionSet")

        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")

        ' The caution preset here is replaced by an empty text when tab 0 is selected and
        ' bDataChange is False.
        figsetSetting.CautionMessage = GetText("Message1")
        tabMenu1.Text = GetText("ModelRegist")
        btnModelDisp.Text = GetText("ModelDisp")
        btnReRegist.Text = GetText("ModelReregist")

        grpTurn1.TitleText = GetText("Rotation")
        lblTurnRange1.Text = GetText("RotationAngle")
        chkSerch.Text = GetText("Robust")
        chkSubPic.Text = GetText("SubPix")
        lblSeido1.Text = GetText("Precision")
        lblHighSpeed1.Text = GetText("HighSp")
        lblHighSpeed1A.Text = GetText("HighSp")
        lblHighSeido1.Text = GetText("HighPrecision")
        lblAntei1.Text = GetText("Stability")
        lblStab.Text = GetText("Stab")
        lblCandidateLv.Text = GetText("CandidateLv")
        chkMakeModel.Text = GetText("MakeModel")
        lblMeassurement.Text = GetText("MeasureMsg")
        btnMeassure.Text = GetText("Measure")
        lblChopAngle.Text = GetText("ChoppingAngle")

        grpPanelPage1.TitleText = GetText("ModelParam")
        grpPanelPage2.TitleText = GetText("SeparateModelParam")
        GroupPanel2.TitleText = GetText("MeasureCond")
        grpImageRegist.TitleText = GetText("ModelRegImage")
        lblModelRegMes.Text = GetText("ModelNoSaveMessage")
        btnDel.Text = GetText("Del")
        lblDivisionNumberX.Text = GetText("DivisionNumberX")
        lblDivisionNumberY.Text = GetText("DivisionNumberY")
        chkPlainAreaInspection.Text = GetText("PlainAreaInspection")
        btnClearNotArea.Text = GetText("ClearNotArea")
        btnSensitiveModelSetting.Text = GetText("SensitiveModelSetting")
        btnReturn.Text = GetText("Return")

        grpSeparateArea.TitleText = GetText("SeparateAreaSetting")
        lblRegionMargin.Text = GetText("RegionMargin")

        grpDisplaySetting.TitleText = GetText("DisplaySetting")
        lblDisplayKind.Text = GetText("DisplayKind")
        rdoPosition.Text = GetText("MeasurePosition")
        rdoCorrelation.Text = GetText("CorrelationVal")
        rdoDeviation.Text = GetText("DeviationVal")
        rdoAreaNum.Text = GetText("AreaNumber")

        MenuItemTitle.Text = GetText("AREA")
        MenuItemDeviation.Text = GetText("DEVIATION")
        MenuItemSearch.Text = GetText("SEARCH")
        MenuItemColorData.Text = GetText("COLORDATA")
        MenuItemOFF.Text = GetText("DISABLED")

        lblSeido2.Text = GetText("Precision")
        lblHighSpeed2.Text = GetText("HighSp")
        lblHighSpeed2A.Text = GetText("HighSp")
        lblHighSeido2.Text = GetText("HighPrecision")
        lblAntei2.Text = GetText("Stability")
        lblStab2.Text = GetText("Stab")

        lblAreaCautionMes.Text = GetText("Message4")

        grpOutputPosition.TitleText = GetText("OutputPostionSetting")
        lblMeasurePos.Text = GetText("OutputMeasure")
        lblSubregionPos.Text = GetText("OutputDiv")

        rdoDisp1.Text = GetText("Disp")
        rdoNotDisp1.Text = GetText("NotDisp")
        rdoDisp2.Text = GetText("Disp")
        rdoNotDisp2.Text = GetText("NotDisp")
        chkDisableKeep.Text = GetText("DisableKeep")

        ' Both parameter groups share the position (13,5); DataLoad shows page 1 and hides page 2
        ' so only one occupies it.
        grpPanelPage1.Location = New Point(13, 5)
        grpPanelPage2.Location = New Point(13, 5)

        ' --- 回転範囲 ---
        With limTurnRange1
            ' Rotation range input is limited to -180 to 180.
            .MaxValue = 180
            .MinValue = -180
        End With

        With limSerchX
            ' Search X and Y accept ±99999.9999 and the search angle ±180.
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With

        With limSerchY
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With

        With limSerchAngle
            .MaxValue = 180
            .MinValue = -180
        End With

        ' --- パラメータ設定 ---
        coorsetpos.CalibrationModeSupport = True
        coorsetpos.ScrollModeSupport = True

        ' Matches the limit of 8 that tab 0 reapplies each time it is selected.
        figsetSetting.FigureMax = 8

        ' --- 画像サイズ取得 ---
        Dim iWidth As Integer
        Dim iHeight As Integer
        ' GetImageSize returns 0 on success; any other result falls back to 640 x 480, so
        ' cameraWidth and cameraHeight are always written.
        If GetImageSize(0, iWidth, iHeight) = 0 Then
            UnitDataN("cameraWidth") = iWidth
            UnitDataN("cameraHeight") = iHeight
            ' bColorVGA is set only for a color image of exactly 640 x 480 read successfully; the
            ' fallback size never sets it. DataLoad reads it to decide searchMode.
            If bColor = True And iWidth = 640 And iHeight = 480 Then
                bColorVGA = True
            End If
        Else
            iWidth = 640
            iHeight = 480
            UnitDataN("cameraWidth") = iWidth
            UnitDataN("cameraHeight") = iHeight
        End If

        ' Re-registration stays disabled until model display is turned on.
        btnReRegist.Enabled = False

    End Sub

    'コントロールへのデータ設定
    Private Sub DataLoad()
        ' Unless the camera is color VGA, searchMode is forced to 0; for color VGA the stored
        ' searchMode is kept.
        If bColorVGA Then
        Else
            UnitDataN("searchMode") = 0
        End If
        ' Page 1 starts visible and page 2 hidden at the shared position.
        grpPanelPage1.Visible = True
        grpPanelPage2.Visible = False

        ' rotation = 1 checks chkTurn1 and enables its group; any other value unchecks and
        ' disables both.
        If CInt(UnitDataN("rotation")) = 1 Then
            chkTurn1.Checked = True
            grpTurn1.Enabled = True
        Else
            chkTurn1.Checked = False
            grpTurn1.Enabled = False
        End If

        ' Results are shown with four decimals, for example 12.5 as "12.5000"; count is shown as
        ' an integer.
        lblSoukanVal.Text = Format(UnitDataN("correlation"), "0.0000")
        lblSerchXVal.Text = Format(UnitDataN("searchPositionX"), "0.0000")
        lblSerchYVal.Text = Format(UnitDataN("searchPositionY"), "0.0000")
        lblSerchAngleVal.Text = Format(UnitDataN("angle"), "0.0000")
        lblDeviationVal.Text = Format(UnitDataN("deviation"), "0.0000")
        lblCountVal.Text = Format(UnitDataN("count"), "0")

        '図形コマンドで図形を取得する
        Dim iFigKind As Integer
        ' A one-element array is passed to GetUnitFigure; only its first element is examined
        ' below.
        Dim iFigSetting(0) As Integer
        GetUnitFigure(0, iFigKind, iFigSetting)
        figsetSetting.FigureKind = iFigKind

        ' The upper 16 bits of the first word are tested. Zero puts the editor in edit mode with
        ' the make-model and disable-keep boxes shown and the image-registration group hidden;
        ' nonzero does the opposite. For &H00010014 the upper part is 1, so the else branch runs,
        ' while CheckFigureRegister reads the low part, &H14 = 20, as a size.
        If (iFigSetting(0) And &HFFFF0000) = 0 Then
            figsetSetting.SwitchEditMode()
            btnModelDisp.Enabled = False
            chkMakeModel.Visible = True
            chkDisableKeep.Visible = True
            grpImageRegist.Visible = False
            lblAreaCautionMes.Visible = False
        Else
            btnModelDisp.Enabled = True
            chkMakeModel.Visible = False
            chkDisableKeep.Visible = False
            grpImageRegist.Visible = True
            ' With DisableAreaCount 0 the area caution is shown only if model data exists;
            ' otherwise it keeps its current visibility. A nonzero count hides it.
            Dim disableAreaCount As Integer = UnitDataN("DisableAreaCount")
            If disableAreaCount = 0 Then
                If CheckExistModelData() Then
                    lblAreaCautionMes.Visible = True
                End If
            Else
                lblAreaCautionMes.Visible = False
            End If
        End If

        ' --- 登録図形が存在するか否かで登録して問題ない画像かを表示 ---
        If CheckExistModelData() = False Then
            ' Runs after the figure test, so its btnModelDisp state wins; the subNo set here is
            ' overwritten by the second read below.
            lblModelRegMes.Visible = True
            btnDel.Enabled = False
            btnModelDisp.Enabled = False
            imgMain.subNo = 0
        Else
            lblModelRegMes.Visible = False
            btnDel.Enabled = True
            btnModelDisp.Enabled = True
            imgMain.subNo = 1
        End If

        ' --- メイン表示制御 ---
        '図形コマンドで図形を取得する
        Dim iFigKind2 As Integer
        ' The figure is read again and subNo depends on the whole first word being nonzero, not
        ' just its upper half as above.
        Dim iFigSetting2(0) As Integer
        GetUnitFigure(0, iFigKind2, iFigSetting2)

        If iFigSetting2(0) <> 0 Then
            imgMain.subNo = 1
        Else
            imgMain.subNo = 0
        End If

    End Sub

#End Region


    ''' <summary>
    ''' After setup, any rotation range change marks the parameters changed and shows the Message1
    ''' caution on the figure editor.
    ''' </summary>
    Private Sub limTurnRange_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles limTurnRange1.ValueChanged
        If bInit = False Then Exit Sub

        bDataChange = True

        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub

    Private Sub chkSubPic_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSubPic.CheckStateChanged
        If bInit = False Then Exit Sub

    End Sub

    ''' <summary>
    ''' Only tab 0 reacts to a cancelled figure edit.
    ''' </summary>
    Private Sub figsetSetting_FigureCanceled(ByVal sender As Object, ByVal e As EventArgs) Handles figsetSetting.FigureCanceled
        Dim selno As Integer = tcNormal.SelectedIndex

        If selno = 0 Then

            If bDataChange = True Then
                figsetSetting.CautionMessage = GetText("Message1")
                figsetSetting.Caution()
            End If

            ' 図形登録件数が0件の場合（キャンセル後や、タブ変更後のため）
            If figsetSetting.FigCount = 0 Then
                ' This FigCount-based state is immediately overridden by the model-data check that
                ' follows.
                btnModelDisp.Enabled = False
            Else
                btnModelDisp.Enabled = True
            End If
            ' --- 登録図形を保有するか否かで登録して問題ない画像かを表示 ---
            If CheckExistModelData() = False Then
                lblModelRegMes.Visible = True
                btnDel.Enabled = False
                btnModelDisp.Enabled = False
            Else
                lblModelRegMes.Visible = False
                btnDel.Enabled = True
                btnModelDisp.Enabled = True
            End If

            ' dispFlag returns to 0 and chkMakeModel is restored to bModelReg, the savemdlimg
            ' value captured when edit mode was entered.
            UnitDataN("dispFlag") = 0
            chkMakeModel.Checked = bModelReg

        End If

    End Sub

    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As EventArgs) Handles figsetSetting.FigureChanged
        ' The array is reused below to read the unit figure back into the editor.
        Dim iFigSetting(0) As Integer
        Dim selno As Integer = tcNormal.SelectedIndex

        ' On tab 1 the edited figure is compared with unit figure 1 through CheckFigureRegister,
        ' using Message3; nothing else is updated.
        If selno = 1 Then
            CheckFigureRegister(1, figsetSetting, GetText("Message3"))
        ElseIf selno = 0 Then

            ' DeformResions is True when SetUnitData("GetAreaItemKind", 0) returns 2. Then a
            ' matching result (0) still reloads the unit figure and shows Message2, while a result
            ' of 1 was already restored and reported by CheckFigureRegister, so the message is not
            ' shown twice.
            Dim DeformResions As Boolean = SetUnitData("GetAreaItemKind", 0) = 2

            Dim reg_result As Integer
            reg_result = CheckFigureRegister(0, figsetSetting, GetText("Message2"))
            If DeformResions And Not (reg_result = 1) Then
                ' 元に戻す
                Dim iFigKind2 As Integer
                GetUnitFigure(0, iFigKind2, iFigSetting)
                figsetSetting.FigureKind = iFigKind2
                figsetSetting.SetFigureData(iFigSetting)

                FZ_CustomControl.MessageDialog.Show( _
                    GetText("Message2"), _
                    GetText("MsgboxTitle"), _
                    MessageBoxButtons.OK)
            End If

            If figsetSetting.FigCount = 0 Then
                figsetSetting.SwitchEditMode()
                btnModelDisp.Enabled = False
            Else
                btnModelDisp.Enabled = True
            End If

            ' --- 自動記録座標を無効にする ---
            UnitDataN("autoReference") = 0

            ' --- GUI更新 ---
            stdsetPos.StopChangeEvent = True
            ' Positions are reloaded from unit data with StopChangeEvent held True and set back to
            ' False right after, the same bracket btnReRegist_Click uses.
            stdsetPos.PositionX = UnitDataN("detectionPosX")
            stdsetPos.PositionY = UnitDataN("detectionPosY")
            stdsetPos.StopChangeEvent = False
            stdsetRefPos.StopChangeEvent = True
            stdsetRefPos.PositionX = UnitDataN("referencePosX")
            stdsetRefPos.PositionY = UnitDataN("referencePosY")
            stdsetRefPos.StopChangeEvent = False

            ' --- 登録図形が存在するか否かで登録して問題ない画像かを表示 ---
            If CheckExistModelData() = False Then
                lblModelRegMes.Visible = True
                btnDel.Enabled = False
                btnModelDisp.Enabled = False
            Else
                lblModelRegMes.Visible = False
                btnDel.Enabled = True
                btnModelDisp.Enabled = True
            End If
            Dim iFigKind As Integer
            GetUnitFigure(0, iFigKind, iFigSetting)
            ' The area caution is updated only when the first word is neither 0 nor 4; for those
            ' values it keeps its current visibility.
            If iFigSetting(0) <> 0 And iFigSetting(0) <> 4 Then
                Dim disableAreaCount As Integer = UnitDataN("DisableAreaCount")
                If disableAreaCount = 0 Then
                    lblAreaCautionMes.Visible = True
                Else
                    lblAreaCautionMes.Visible = False
                End If
            End If
            ' Clearing bDataChange stops tab 0 from showing the Message1 caution.
            bDataChange = False
        End If

        ' Refresh runs for every tab, including tabs this handler otherwise ignores.
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Only tab 0 reacts to editor mode changes.
    ''' </summary>
    Private Sub figsetSetting_ModeChanged(ByVal sender As Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figsetSetting.ModeChanged
        Dim DisableAreaCount As Integer
        Dim selno As Integer = tcNormal.SelectedIndex

        If selno = 0 Then
            If e.Mode = FZ_CustomControl.FigEditMode.Editing Then
                lblAreaCautionMes.Visible = False
                btnModelDisp.Enabled = False
                btnReRegist.Enabled = False
                chkMakeModel.Visible = True
                chkDisableKeep.Visible = True
                grpImageRegist.Visible = False
                ' dispFlag is 1 only while in edit mode (FigEditMode.Editing). FigureCanceled and
                ' CheckFigureRegister set it back to 0.
                UnitDataN("dispFlag") = 1
                '現在のモデル登録状況を取得する
                If UnitDataN("savemdlimg") = 1 Then
                    ' bModelReg is a snapshot of savemdlimg at the start of editing;
                    ' FigureCanceled writes it back into chkMakeModel.
                    bModelReg = True
                Else
                    bModelReg = False
                End If
                ' The image uses subNo 0 for as long as editing lasts.
                imgMain.subNo = 0
                imgMain.Refresh()
            Else
                ' Leaving edit mode shows the area caution only when no disable areas exist and
                ' model data is present.
                DisableAreaCount = UnitDataN("DisableAreaCount")
                If DisableAreaCount = 0 Then
                    If CheckExistModelData() = True Then
                        lblAreaCautionMes.Visible = True
                    End If
                Else
                    lblAreaCautionMes.Visible = False
                End If
                ' Leaving edit mode enables model display whatever the model data state;
                ' re-registration is enabled only if the model is currently being displayed.
                btnModelDisp.Enabled = True
                If btnModelDisp.Text = GetText("ModelDispEnd") Then
                    btnReRegist.Enabled = True
                Else
                    btnReRegist.Enabled = False
                End If
                chkMakeModel.Visible = False
                chkDisableKeep.Visible = False
                grpImageRegist.Visible = True

                ' subNo is only raised to 1 here; with no figures it stays at 0 from edit mode.
                If figsetSetting.FigCount > 0 Then
                    imgMain.subNo = 1
                End If
                imgMain.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 編集中の図形とユニットに登録された図形が一致するか確認する
    ''' 一致しない場合はユニットの図形に戻してメッセージを表示する
    ''' </summary>
    ''' <param name="figureNo">図形番号</param>
    ''' <param name="figsetTarget">対象の図形設定コントロール</param>
    ''' <param name="message">表示するメッセージ</param>
    ''' <returns>0:一致 1:不一致</returns>
    Private Function CheckFigureRegister(ByVal figureNo As Integer, ByRef figsetTarget As FZ_CustomControl.FigureSetControl, ByVal message As String) As Integer
        ' Returns 0 when the edited figure matches the unit figure and 1 after restoring the unit
        ' figure and showing the message.
        Dim iResult As Integer = 0
        Dim bSame As Boolean
        Dim iUnitFig() As Integer
        Dim iEditFig(0) As Integer
        figsetTarget.GetFigureData(iEditFig)
        iUnitFig = New Integer(0) {}
        Dim iUnitSize As Integer
        Dim iEditSize As Integer
        Dim iFigKind As Integer
        GetUnitFigure(figureNo, iFigKind, iUnitFig)
        bSame = True
        ' The low 16 bits of the first word hold a size; Ceiling(size / 4) words are compared
        ' starting at the header word. Size 20 compares 5 words and size 22 compares Ceiling(5.5)
        ' = 6.
        iEditSize = iEditFig(0) And &HFFFF
        iUnitSize = iUnitFig(0) And &HFFFF
        If iEditSize = iUnitSize Then
            Dim iCount As Integer = CInt(Math.Ceiling(iUnitSize / 4))
            For i As Integer = 0 To iCount - 1
                If iEditFig(i) <> iUnitFig(i) Then
                    bSame = False
                    Exit For
                End If
            Next
        Else
            ' Different sizes count as a mismatch without comparing any words.
            bSame = False
        End If

        If bSame = False Then
            ' ユニットの図形に戻す
            figsetTarget.FigureKind = iFigKind
            figsetTarget.SetFigureData(iUnitFig)
            FZ_CustomControl.MessageDialog.Show(message, GetText("MsgboxTitle"), MessageBoxButtons.OK)
            iResult = 1
        End If
        ' dispFlag is cleared for both results, ending the edit-mode value set in ModeChanged.
        UnitDataN("dispFlag") = 0
        Return iResult
    End Function

    Private Sub btnModelDisp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnModelDisp.Click
        ' The button caption is the toggle state: with the ModelDisp caption, display starts by
        ' disabling the editor, setting dispimagekind 1 and allowing re-registration; otherwise
        ' all three are undone.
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

    Private Sub btnReRegist_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReRegist.Click
        ' Any answer other than Yes only refreshes the image and leaves the figure untouched.
        If FZ_CustomControl.MessageDialog.Show(GetText("CautionMesReReg"), GetText("MsgboxTitleWarning"), MessageBoxButtons.YesNo) <> DialogResult.Yes Then
            imgMain.Refresh()
            Exit Sub
        End If

        ' This visibility is written again after re-registration from a fresh DisableAreaCount,
        ' and that later value wins.
        Dim DisableAreaCount As Integer = CInt(UnitDataN("DisableAreaCount"))
        If DisableAreaCount = 0 Then
            lblAreaCautionMes.Visible = True
        Else
            lblAreaCautionMes.Visible = False
        End If

        ' --- 図形を再登録する ---
        Dim iFigSetting(0) As Integer
        figsetSetting.GetFigureData(iFigSetting)
        ' A nonzero SetUnitFigure result shows Message2 but does not stop the handler; the unit
        ' figure is then read back so the editor shows what the unit holds.
        If SetUnitFigure(0, iFigSetting) <> 0 Then
            FZ_CustomControl.MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If
        Dim iFigKind As Integer
        GetUnitFigure(0, iFigKind, iFigSetting)
        figsetSetting.SetFigureData(iFigSetting)

        ' --- 自動記録座標を無効にする ---
        UnitDataN("autoReference") = 0

        ' --- GUI更新 ---
        stdsetPos.StopChangeEvent = True
        stdsetPos.PositionX = UnitDataN("detectionPosX")
        stdsetPos.PositionY = UnitDataN("detectionPosY")
        stdsetPos.StopChangeEvent = False
        stdsetRefPos.StopChangeEvent = True
        stdsetRefPos.PositionX = UnitDataN("referencePosX")
        stdsetRefPos.PositionY = UnitDataN("referencePosY")
        stdsetRefPos.StopChangeEvent = False

        ' Re-registering clears the caution here and bDataChange at the end.
        figsetSetting.CautionMessage = ""
        ' With no figures left, model display is ended completely (editor enabled, caption and
        ' dispimagekind reset, edit mode, re-registration off), so btnModelDisp_Click's toggle
        ' starts from the display-off state.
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

        ' --- 登録図形が存在するか否かで登録して問題ない画像かを表示 ---
        If CheckExistModelData() = False Then
            lblModelRegMes.Visible = True
            btnDel.Enabled = False
            btnModelDisp.Enabled = False
        Else
            lblModelRegMes.Visible = False
            btnDel.Enabled = True
            btnModelDisp.Enabled = True
        End If

        ' The count is read again after SetUnitFigure, and the caution follows this final value.
        DisableAreaCount = CInt(UnitDataN("DisableAreaCount"))
        If DisableAreaCount = 0 Then
            lblAreaCautionMes.Visible = True
        Else
            lblAreaCautionMes.Visible = False
        End If
        imgMain.Refresh()
        bDataChange = False
    End Sub

    ''' <summary>
    ''' Like the rotation range handler: after setup it marks the parameters changed and shows the
    ''' Message1 caution.
    ''' </summary>
    Private Sub chkSerch_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSerch.CheckStateChanged
        If bInit = False Then Exit Sub

        bDataChange = True

        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub
End Class
