' Menu items, operation-panel buttons and image-display controls are routed here to dialogs,
' measurement runs and image-window updates on the adjustment form. Most handlers forward to a
' single Show…Window or measurement routine. Longer dialog routines pause measurement with
' MeasureStop, show a modal form and then resume with MeasureStart. Image display is kept in
' wndImage: windows 1 to 4 are the selectable views, ActiveImageNo holds the selected one (0 when
' none is selected), and wndImage(0) mirrors the active window. Handlers for combos and radio
' buttons test Focused first, so values set from code do not start a second round of changes.
#Region " Imports "

Imports System.Drawing.Imaging

Imports FZ_Main
Imports FZ_PanDAForm
Imports FZ_PanDASupport
Imports FZ_FormBase
Imports FZ_CustomControl

#End Region

Partial Public Class FZ_AdjustmentForm
    Inherits FZ_MainForm

#Region " Event Handler "

#Region " Menu "

#Region " View Menu "

    '【機能】
    '   ラスト不良画像モードへの切替
    '【履歴】
    '   2008.xx.xx
    Private Sub miViewLastNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewLastNG.Click
        ' False is passed for the flag that the image-mode combo fills from chkApplyAll.Checked,
        ' so this menu item does not apply the apply-all box.
        ChangeImageMode(FZ_PanDASupport.FZ_SharedClass.IMG_MODE.LastNG, False)
    End Sub

    '【機能】
    '   画像選択ボタン押下時の処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miViewSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewSelect.Click
        ' The whole select, relabel and optional remeasure sequence is in ShowSelectImageWindow.
        ShowSelectImageWindow()
    End Sub

    '【機能】
    '   前画像選択ボタン押下時の処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miViewSelectPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewSelectPrev.Click
        ' Steps back through the image list that the selection window built.
        SelectImgPrevOnButton()
    End Sub

    '【機能】
    '   次画像選択ボタン押下時の処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miViewSelectNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewSelectNext.Click
        ' Steps forward through the same image list as the previous-image item.
        SelectImgNextOnButton()
    End Sub

    '【機能】
    '   単一画像表示ボタン押下
    '【履歴】
    '   2008.xx.xx
    Private Sub miView1Image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView1Image.Click
        ' The display count is changed first and the panel is then laid out again, so the layout
        ' sees the new count.
        ChangeNumOfDispImages(FZ_Main.DISP_NUM.OneImage)
        ChangeImageLayout(pnlImageWindow)
        ' With one image shown, only window 1 is visible; any higher active number goes back to 0
        ' (no active window). For example, ActiveImageNo 3 becomes 0.
        If ActiveImageNo > 1 Then
            ImageWindow_Click(0)
        End If
    End Sub

    '【機能】
    '   二画像表示ボタン押下
    '【履歴】
    '   2008.xx.xx
    Private Sub miView2Images_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView2Images.Click
        ' The two-image layout follows the same count-then-layout order as the other display-count
        ' handlers.
        ChangeNumOfDispImages(FZ_Main.DISP_NUM.TwoImages)
        ChangeImageLayout(pnlImageWindow)
        ' Windows 3 and 4 are hidden in the two-image layout, so an active window above 2 is
        ' cleared.
        If ActiveImageNo > 2 Then
            ImageWindow_Click(0)
        End If
    End Sub

    '【機能】
    '   四画像表示ボタン押下
    '【履歴】
    '   2008.xx.xx
    Private Sub miView4Images_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView4Images.Click
        ' The four-image item uses DISP_NUM.FourImages (3). This matches combo index 2 in
        ' cmbDispNum_SelectedIndexChanged.
        ChangeNumOfDispImages(FZ_Main.DISP_NUM.FourImages)
        ' The panel is laid out again with the four-image count before the active window is
        ' checked.
        ChangeImageLayout(pnlImageWindow)
        ' All four windows stay visible, so only a number above 4 resets the selection.
        If ActiveImageNo > 4 Then
            ImageWindow_Click(0)
        End If
    End Sub

    '【機能】
    '   九画像表示ボタン押下
    '【履歴】
    '   2008.xx.xx
    Private Sub miViewThumbnail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewThumbnail.Click
        ' Same steps as the four-image item, with the thumbnail count.
        ChangeNumOfDispImages(FZ_Main.DISP_NUM.Thumbnail)
        ChangeImageLayout(pnlImageWindow)
        ' Uses the same limit of 4 as the four-image layout; ActiveImageNo is never set above 4 by
        ' the handlers in this file.
        If ActiveImageNo > 4 Then
            ImageWindow_Click(0)
        End If
    End Sub

    '【機能】
    '   ズーム一旦中止(１×)ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miViewZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewZoom.Click
        ' The zoom menu item starts the window navigation routine that the zoom button also uses.
        WindowNaviOnButton()
    End Sub

#End Region

#Region " Measure Menu "

    '【機能】
    '   計測実行ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miMeasMeas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMeasMeas.Click
        ' With repeat measuring on, this menu item starts or stops repeat mode through
        ' RepeatMeasOnButton instead of running one measurement.
        If chkRepeatMeas.Checked = False Then
            'ボタンが再計測モードの場合計測は行わない
            ExecuteMeasuring()
        Else
            ' This matches btnMeas_MouseDown, which handles the repeat case for the panel button.
            RepeatMeasOnButton()
        End If
    End Sub
    '【機能】
    '   計測設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miMeasSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMeasSetting.Click
        ' Opens the measurement settings dialog.
        ShowMeasSettingWindow()
    End Sub

    '【機能】
    '   ロギング設定の交換ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miMeasLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMeasLogging.Click
        ' Opens the logging settings dialog.
        ShowLoggingSettingWindow()
    End Sub

    '【機能】
    '   計測クリアの押下時処理
    '【履歴】
    '   2010.xx.xx
    Private Sub miMeasClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMeasClear.Click
        ' Opens the clear-measurement dialog; the method name is spelled as declared.
        ShowCrearMeasurementWindow()
    End Sub

#End Region

#Region " Data menu "

    '【機能】
    '   ロギング画像クリアの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miLoggingImageClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLoggingImageClear.Click

        ' Opens the dialog that clears the stored logging images.
        ShowCrearLoggingImageWindow()


    End Sub

    '【機能】
    '   最終ロギング画像の保存設定の押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSaveLastLoggingImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSaveLastLoggingImage.Click
        ' Opens the dialog that saves the last logging image.
        ShowSaveLoggingWindow()
    End Sub

    '【機能】
    '   シーン及び制御データの保存ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    '   2010.04.12
    Private Sub miDataBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDataBackup.Click
        ' btnSave_Click calls the same backup confirmation, so the menu item and the panel button
        ' behave alike.
        ShowBackupConfirmWindow()
    End Sub

    '【機能】
    '   ファイル保存ボタンの押下時処理
    '【履歴】
    '   2009.09.29
    Private Sub miDataSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDataSave.Click
        ' Opens the file save dialog.
        ShowFileSaveWindow()
    End Sub

    '【機能】
    '   ファイル読出ボタンの押下時処理
    '【履歴】
    '   2009.09.29
    Private Sub miDataLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDataLoad.Click
        ' Opens the file load dialog.
        ShowFileLoadWindow()
    End Sub

#End Region 'data

#Region " System Menu "

    '【機能】
    '   カメラの接続ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    '   2013.07.xx  ロギング表示対応
    Private Sub miSysCameraConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysCameraConnect.Click
        ' Opens the camera connection dialog.
        ShowCameraConnectWindow()
    End Sub

    '【機能】
    '   カメラの設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysCameraSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysCameraSetting.Click
        ' Opens the camera settings dialog.
        ShowCameraSettingWindow()
    End Sub

    '【機能】
    '   Ethernetボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysEthernet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysEthernet.Click
        ' Opens the Ethernet settings dialog.
        ShowEthernetWindow()
    End Sub

    '【機能】
    '   RS232C(シリアル)設定ボタンの押下時処理
    '【履歴】
    '   2010.03.30
    Private Sub miSysRS232C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysRS232C.Click
        ' The RS232C menu item opens the serial settings window.
        ShowSerialWindow()
    End Sub

    '【機能】
    '   パラレル入出力設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysParallel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysParallel.Click
        ' Opens the parallel I/O settings dialog.
        ShowParallelWindow()
    End Sub

    '【機能】
    '   FTP設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
#If False Then 'FTP設定画面(FTPForm)はこの版に無い(メニュー項目も無い)
    Private Sub miSysFTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowFTPWindow()
    End Sub
#End If

    '【機能】
    '   日時データ交換ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysDate.Click
        ' Opens the date and time settings dialog.
        ShowDateTimeSettingWindow()
    End Sub

    '【機能】
    '   言語設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysLang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysLang.Click
        ' Opens the language settings dialog.
        ShowLanguageSettingWindow()
    End Sub

    '【機能】
    '   ファン制御設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysFanControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysFanControl.Click
        ' Opens the fan control settings dialog.
        ShowFanControlSettingWindow()
    End Sub

    '【機能】
    '   解析スタートアップ設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysStartup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysStartup.Click
        ' Opens the startup settings dialog.
        ShowStartupWindow()
    End Sub

    '【機能】
    '   初期化設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysInit.Click
        ' Opens the initialize dialog.
        ShowInitializeWindow()
    End Sub

    '【機能】
    '   再起動設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysRestart.Click
        ' Opens the restart dialog.
        ShowRestartWindow()
    End Sub

    '【機能】
    '   情報の設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysInfo.Click
        ' Opens the information dialog.
        ShowInformationWindow()
    End Sub

    '【機能】
    '   キャプチャの実行ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysCaptExe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysCaptExe.Click
        ' Captuer_SystemData supplies the capture directory; it is loaded fresh on each click, so
        ' a change made in the capture settings dialog applies to the next capture.
        Dim capdata As New Captuer_SystemData
        Dim savefname As String
        Dim savepath As String

        capdata.Load()

        ' The file name is built from the current time down to milliseconds, so two captures
        ' within the same second still get different names.
        savefname = DateTime.Now.ToString("yyyy-MM-dd_HH-mm-ss-fff") & ".bmp"
        savepath = capdata.captureDirectory

        ' A directory set without a trailing backslash gets one here, so the file name below is
        ' not joined onto the folder name.
        If savepath.EndsWith("\") = False Then
            savepath = savepath & "\"
        End If

        ' ScreenCapture returns 0 on success; any other value shows an OK-only error built from
        ' two text keys. No retry is made and the handler ends.
        If FZ_FormBase.FZ_FormBase.ScreenCapture(savepath & savefname) <> 0 Then
            Dim ttl As String = GetText("CaptureErrorTitle")
            Dim msg As String = GetText("CaptureErrorAccess1") & ControlChars.CrLf & _
                                   GetText("CaptureErrorAccess2")
            FZ_SharedClass.ShowMsg(ttl, msg, ConfirmForm.BUTTON_TYPE.OK, False)
        End If
    End Sub

    '【機能】
    '   キャプチャの設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysCaptSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysCaptSet.Click
        ' Opens the capture settings dialog.
        ShowCaptureSettingWindow()
    End Sub

    '【機能】
    '   オペレーション切換の設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysOpeSwch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysOpeSwch.Click
        ' Opens the operation switch dialog.
        ShowOperationSwitchWindow()
    End Sub

    '【機能】
    '   ショートカットキーの作成設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysCreShrtcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysCreShrtcut.Click
        ' Opens the shortcut creation dialog.
        ShowShortCutSettingWindow()
    End Sub

    '【機能】
    '   パスワード設定ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miSysPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysPassword.Click
        ' Opens the password settings dialog.
        ShowPasswordSettingWindow()
    End Sub

    '【機能】
    '   Operation View設定ボタンの押下時処理
    '【履歴】
    '   2009.xx.xx
    Private Sub miSysOpeView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSysOpeView.Click
        ' Opens the Operation View settings dialog.
        ShowOperationViewSettingWindow()
    End Sub

    '【機能】
    '   STEP信号フィルタ設定ボタンの押下時処理
    '【履歴】
    '   2010.09.xx  STEP信号設定
    Private Sub miSTEPSignalFilterSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSTEPSignalFilterSetting.Click
        ' Opens the STEP signal filter settings dialog.
        ShowSTEPSettingWindow()
    End Sub

#End Region 'system

#Region " Enc Setting "



    '【機能】
    '   Enc設定ボタンの押下時処理
    '【履歴】
    '   2011.07.xx  Enc設定
    Private Sub miEncTriggerSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miEncTriggerSetting.Click
        ' Opens the Enc trigger settings dialog.
        ShowEncTriggerSettingWindow()
    End Sub

#End Region

#Region " Help Menu "

    '【機能】
    '   マニュアルボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub miHelpManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miHelpManual.Click
        ' The main text set is loaded first, so GetText("HelpIndex") reads from that set and not
        ' from text another dialog left loaded.
        OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
        FZ_FormBase.FZ_FormBase.ShowHelp(GetText("HelpIndex"))
    End Sub

#End Region

    '【機能】
    '   画像ズームのメニュー項目クリック処理
    '【履歴】
    '   2010.06.xx
    Private Sub miViewImgZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewImgZoom.Click
        ' The menu check mark holds the zoom state; it is flipped first and then copied to the
        ' windows.
        miViewImgZoom.Checked = Not miViewImgZoom.Checked

        ' Only windows 1 to 4 get the setting; wndImage(0), the mirror window, is left as it is.
        For k As Integer = 1 To 4
            wndImage(k).ZoomEnabled = miViewImgZoom.Checked
        Next
    End Sub

#End Region

#Region " Control Buttons "

#Region " Panel1 "

    '【機能】
    '   計測実行ボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    '   2012.03.14  真っ黒画面対応
    Private Sub btnMeas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeas.Click
        ' The Click event handles only a single measurement; in repeat mode the press is handled
        ' by btnMeas_MouseDown, so a click does nothing here.
        Try
            If chkRepeatMeas.Checked = False Then
                'ボタンが再計測モードの場合計測は行わない
                ExecuteMeasuring()
            End If
        Catch ex As Exception
            'メモリ不足による真っ黒画面防止用
            OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
            Dim ttl As String = GetText("ErrorTitle")
            Dim msg As String = GetText("ErrorMemory1") & ControlChars.CrLf & _
                                   GetText("ErrorMemory2")
            ' The button is disabled while the error is shown. It is enabled again only if the
            ' dialog returns OK; any other result leaves it disabled.
            btnMeas.Enabled = False
            ' ShowMsg is given the OK button type, so OK is the result expected when the user
            ' closes the message.
            If FZ_SharedClass.ShowMsg(ttl, msg, ConfirmForm.BUTTON_TYPE.OK, False) = Windows.Forms.DialogResult.OK Then
                btnMeas.Enabled = True
            End If
        End Try
    End Sub

    '【機能】
    '   計測実行ボタンを押したまま押し続けた時の処理
    '【履歴】
    '   2012.03.14  真っ黒画面対応
    Private Sub btnMeas_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMeas.MouseDown
        ' Repeat measuring starts on mouse down, not on click, so it begins as soon as the button
        ' is pressed.
        Try
            ' When the repeat box is clear, this handler does nothing and btnMeas_Click runs the
            ' single measurement.
            If chkRepeatMeas.Checked Then
                'ボタンが再計測モードの場合計測は行わない
                RepeatMeasOnButton()
            End If
        Catch ex As Exception
            'メモリ不足による真っ黒画面防止用
            OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
            Dim ttl As String = GetText("ErrorTitle")
            Dim msg As String = GetText("ErrorMemory1") & ControlChars.CrLf & _
                                   GetText("ErrorMemory2")
            ' Uses the same disable and re-enable on OK as btnMeas_Click, so a failure in either
            ' event leaves the button in the same state.
            btnMeas.Enabled = False
            If FZ_SharedClass.ShowMsg(ttl, msg, ConfirmForm.BUTTON_TYPE.OK, False) = Windows.Forms.DialogResult.OK Then
                btnMeas.Enabled = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Scene switching from the panel button uses the same modal dialog routine as the menu.
    ''' </summary>
    Private Sub btnScnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScnChange.Click
        ShowScnSwitchWindow()
    End Sub

    '【機能】
    '   シーン及び制御データの保存ボタンの押下時処理
    '【履歴】
    '   2011.09.xx
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Same backup confirmation as miDataBackup_Click.
        ShowBackupConfirmWindow()
    End Sub

    '【機能】
    '   フロー編集の実行ボタンの押下時処理
    '【履歴】
    '   2009.xx.xx
    Private Sub btnEditFlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditFlow.Click
        ' Starts the external flow editor; measurement is paused around the launch inside
        ' ShowFlowEditWindow.
        ShowFlowEditWindow()
    End Sub

#End Region

#End Region

    '【機能】
    '   ユニットアイコンボタンの押下時処理
    '【履歴】
    '   2008.xx.xx
    Private Sub lstUnitList_ItemButtonClick(ByVal item As UnitFlowItem) Handles lstUnitList.ItemButtonClick
        ' Opens the settings of the unit whose icon was clicked in the flow list; the range check
        ' is in ShowProcItemWindow.
        ShowProcItemWindow(item.UnitNo)
    End Sub

    '【機能】
    '   表示数選択変更の処理
    '【履歴】
    '   2008.xx.xx
    Private Sub cmbDispNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDispNum.SelectedIndexChanged
        ' Index 0 is one image, 1 is two, 2 is four and any other index, including -1 when nothing
        ' is selected, gives the thumbnail layout. Each branch clears ActiveImageNo when it points
        ' past the windows that stay visible.
        If cmbDispNum.SelectedIndex = 0 Then
            ChangeNumOfDispImages(FZ_Main.DISP_NUM.OneImage)
            ChangeImageLayout(pnlImageWindow)
            If ActiveImageNo > 1 Then
                ImageWindow_Click(0)
            End If
        ElseIf cmbDispNum.SelectedIndex = 1 Then
            ChangeNumOfDispImages(FZ_Main.DISP_NUM.TwoImages)
            ChangeImageLayout(pnlImageWindow)
            If ActiveImageNo > 2 Then
                ImageWindow_Click(0)
            End If
        ElseIf cmbDispNum.SelectedIndex = 2 Then
            ChangeNumOfDispImages(FZ_Main.DISP_NUM.FourImages)
            ChangeImageLayout(pnlImageWindow)
            If ActiveImageNo > 4 Then
                ImageWindow_Click(0)
            End If
        Else
            ChangeNumOfDispImages(FZ_Main.DISP_NUM.Thumbnail)
            ChangeImageLayout(pnlImageWindow)
            If ActiveImageNo > 4 Then
                ImageWindow_Click(0)
            End If
        End If
    End Sub

    '【機能】
    '   詳細設定ボタンの押下時処理
    '【パラメータ】
    '   WindowNo    : Image Window No.
    '【履歴】
    '   2008.xx.xx
    Private Sub ImageButton_Click(ByVal WindowNo As Integer)

        ' A negative UnitNo means the window has no unit assigned, so there is no settings dialog
        ' to open.
        If wndImage(WindowNo).UnitNo < 0 Then
            Exit Sub
        End If

        ' The list can return Nothing for a unit number it does not hold; that case is ignored.
        Dim Item As UnitFlowItem = lstUnitList.GetUnitFlowItem(wndImage(WindowNo).UnitNo)
        If Item Is Nothing Then
            Exit Sub
        End If
        ' Units with an empty default title get no settings dialog.
        If Item.GetDefaultTitle() <> "" Then
            ShowProcItemWindow(wndImage(WindowNo).UnitNo)
        End If
    End Sub

    '【機能】
    '   ウインドウのクリック処理
    '【パラメータ】
    '   WindowNo    : Image Window No.
    '【履歴】
    '   2008.xx.xx
    '   2009.03.27  ボタンＳＴＡＲＴ処理中でも操作可能な様に修正
    Private Sub ImageWindow_Click(ByVal WindowNo As Integer)

        ' Window 4 is the last one tested; while it is Nothing the image windows are not ready,
        ' and selection changes are ignored.
        If wndImage(4) Is Nothing Then
            Exit Sub
        End If

        ' The old window and the mirror window are both marked inactive before ActiveImageNo
        ' changes, so no window is left highlighted. Index 0 has nothing to clear.
        If ActiveImageNo <> 0 Then
            wndImage(ActiveImageNo).Active = False
            wndImage(0).Active = False
        End If

        ' WindowNo 0 deselects every window; 1 to 4 select that window.
        ActiveImageNo = WindowNo

        ' For a real selection, the mode, mirror content, unit focus and sub-image controls are
        ' all taken from the chosen window.
        If ActiveImageNo <> 0 Then
            wndImage(ActiveImageNo).Active = True
            wndImage(0).Active = True
            ' The panel's image-mode display follows the selected window's mode, with apply-all
            ' off so other windows keep their modes.
            ChangeImageMode(wndImage(ActiveImageNo).ImageMode, False)
            ' wndImage(0) copies the selected window, so the large view shows the same image.
            wndImage(0).SetImageWindow(wndImage(ActiveImageNo))
            ' The unit list moves its focus to the unit shown in the selected window.
            UnitListSetFocus(wndImage(ActiveImageNo).UnitNo, False, False)

            ' SubNo -1 means the position display is shown; other values are sub-image numbers,
            ' and the combo index is taken directly from them. For example, SubNo 2 selects combo
            ' entry 2.
            If wndImage(ActiveImageNo).SubNo = -1 Then
                miViewPosDisp.Checked = True
                rdoPositionOn.Checked = True
                cmbSubImage.SelectedIndex = 0
            Else
                miViewPosDisp.Checked = False
                rdoPositionOff.Checked = True
                cmbSubImage.SelectedIndex = wndImage(ActiveImageNo).SubNo
            End If

            ' The detail button text follows the selection state: one label when a window is
            ' active and another when none is.
            btnPanel3.Text = GetText("OpePnlBtnDetail")
        Else
            ' With no window active, the mode controls show window 1's mode: THROUGH maps to combo
            ' index 0 and every other mode, LastNG included, shows as freeze (index 1).
            btnPanel3.Text = GetText("OpePnlBtnDetailActive")
            Select Case wndImage(1).ImageMode
                Case FZ_SharedClass.IMG_MODE.THROUGH
                    lblImageMode.Text = " " & GetText("MenuThrough")
                    cmbImgMode.SelectedIndex = 0
                Case Else
                    lblImageMode.Text = " " & GetText("MenuFreeze")
                    cmbImgMode.SelectedIndex = 1
            End Select
        End If

        ' windowActive is True only when a window from 1 to 4 is active.
        Dim windowActive As Boolean = IIf(ActiveImageNo = 0, False, True)
        ' While repeat measuring runs, the enabled state of these controls is left unchanged, so a
        ' selection change cannot turn them back on during a run.
        If m_RepeatMeasuring = False Then
            chkApplyAll.Enabled = windowActive
            rdoPositionOn.Enabled = windowActive
            rdoPositionOff.Enabled = windowActive
            cmbSubImage.Enabled = windowActive
            cmbImgMode.Enabled = windowActive
            miViewPosDisp.Enabled = windowActive
            miViewImgMode.Enabled = windowActive
        End If

        ' The active-window number label is updated last, after all the state above is set.
        SetLblActiveViewNo(ActiveImageNo)

    End Sub

    '【機能】
    '   Detail Resultのクリック処理
    '【履歴】
    '   2008.xx.xx
    Private Sub pnlDetailResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlDetailResult.Click
        ' Clicking the detail result panel deselects every image window.
        ImageWindow_Click(0)
    End Sub

    '【機能】
    '   Detail Resultのペイント処理
    '【履歴】
    '   2008.xx.xx
    Private Sub pnlDetailResult_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDetailResult.Paint
        ' The text window is redrawn from the paint event, so results reappear after the panel is
        ' covered or invalidated.
        RefreshTextWindow()
    End Sub

    '【機能】
    '   STP Timerのペイント処理
    '【履歴】
    '   2008.xx.xx
    Private Sub pnlStatus_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlStatus.Paint
        ' The status panel's paint redraws both the time display and the judgement display.
        RefreshTimeWindow()
        RefreshJudgeWindow()
    End Sub

    '【機能】
    '   画像モード選択変更の処理
    '【履歴】
    '   2008.xx.xx
    '   2008.04.xx
    Private Sub cmbImgMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbImgMode.SelectedIndexChanged
        ' SelectedIndex is also set from code, in ImageWindow_Click and SetupMenuLabel. Checking
        ' Focused keeps those updates from changing the image mode; only a user choice gets
        ' through.
        If cmbImgMode.Focused = False Then Exit Sub

        If cmbImgMode.SelectedIndex = 0 Then
            ChangeImageMode(FZ_SharedClass.IMG_MODE.THROUGH, chkApplyAll.Checked)
        ElseIf cmbImgMode.SelectedIndex = 1 Then
            ChangeImageMode(FZ_SharedClass.IMG_MODE.FREEZE, chkApplyAll.Checked)
        ElseIf cmbImgMode.SelectedIndex = 2 Then
            ChangeImageMode(FZ_SharedClass.IMG_MODE.LastNG, chkApplyAll.Checked)
        End If
    End Sub

    '【機能】
    '   Positionのラジオボタン変更の処理
    '【履歴】
    '   2008.xx.xx
    Private Sub rdoPositionOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPositionOn.CheckedChanged

        ' Runs only when one of the two radio buttons has focus. Checked changes made from code,
        ' including the ones later in this method, therefore stop here.
        If rdoPositionOn.Focused = False And rdoPositionOff.Focused = False Then Exit Sub

        ' Same readiness test as ImageWindow_Click.
        If wndImage(4) Is Nothing Then
            Exit Sub
        End If

        ' With no active window there is no target for the position setting.
        If ActiveImageNo = 0 Then
            Exit Sub
        End If

        ' SetImageWindow(-1) turns on the position display; 0 shows sub-image 0. chkApplyAll
        ' decides whether only the active window or all four windows change.
        If rdoPositionOn.Checked Then
            If chkApplyAll.Checked = False Then
                wndImage(ActiveImageNo).SetImageWindow(-1)
            Else
                For k As Integer = 1 To 4
                    wndImage(k).SetImageWindow(-1)
                Next
            End If
        Else
            If chkApplyAll.Checked = False Then
                wndImage(ActiveImageNo).SetImageWindow(0)
            Else
                For k As Integer = 1 To 4
                    wndImage(k).SetImageWindow(0)
                Next

            End If
        End If

        ' After the change, the form takes focus and the controls are set again from the active
        ' window's stored SubNo, so they show what SetImageWindow kept.
        Me.Focus()

        If wndImage(ActiveImageNo).SubNo = -1 Then
            miViewPosDisp.Checked = True
            rdoPositionOn.Checked = True
            cmbSubImage.SelectedIndex = 0
        Else
            miViewPosDisp.Checked = False
            rdoPositionOff.Checked = True
            cmbSubImage.SelectedIndex = wndImage(ActiveImageNo).SubNo
        End If
        ' The unit list focus is refreshed with both flags True, where the window-click path
        ' passes False and False.
        UnitListSetFocus(wndImage(ActiveImageNo).UnitNo, True, True)

        ' The mirror window is updated last, after the active window's sub-image has changed.
        wndImage(0).SetImageWindow(wndImage(ActiveImageNo))
    End Sub

    '【機能】
    '   サブ画像選択変更の処理
    '【履歴】
    '   2008.xx.xx
    Private Sub cmbSubImage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSubImage.SelectedIndexChanged
        ' Like the other combo, code-driven index changes (SetupMenuLabel, ImageWindow_Click) are
        ' ignored.
        If cmbSubImage.Focused = False Then Exit Sub

        If wndImage(4) Is Nothing Then
            Exit Sub
        End If

        If ActiveImageNo = 0 Then
            Exit Sub
        End If

        ' The combo index is used directly as the sub-image number, for one window or for windows
        ' 1 to 4 when apply-all is checked.
        If chkApplyAll.Checked = False Then
            wndImage(ActiveImageNo).SetImageWindow(cmbSubImage.SelectedIndex)
        Else
            For k As Integer = 1 To 4
                wndImage(k).SetImageWindow(cmbSubImage.SelectedIndex)
            Next
        End If

        ' Choosing a sub-image always means the position display is off, so both radio buttons and
        ' the menu check are set to match without reading them back from the window.
        miViewPosDisp.Checked = False
        rdoPositionOn.Checked = False
        rdoPositionOff.Checked = True

        ' The large view copies the active window again so it shows the new sub-image.
        wndImage(0).SetImageWindow(wndImage(ActiveImageNo))
    End Sub

    '【機能】
    '   ポーリングタイマーのTickイベント処理
    '【履歴】
    '   2008.xx.xx
    Private Sub timPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timPolling.Tick
        '計測タイマーで更新が検知された場合計測を行う
        If m_DisplayExecuted = True Then
            ' The flag is cleared before measuring. If the flag is set again while
            ' ExecuteMeasuring runs, a later tick measures again.
            m_DisplayExecuted = False
            ExecuteMeasuring()


        End If
    End Sub

#End Region

#Region " Shared Internal Methods "

    '【機能】
    '   操作pnl1-4のラベル表示を設定する（言語切替時に呼び出される）
    '【履歴】
    '   2008.xx.xx
    '   2010.xx.xx  STEP信号対応
    '   2012.03.13  Wait処理の追加
    '   2012.06.07  1.05        MenuメソッドをMainメソッドに統一
    '   2013.05.xx  LANGメニュー変更対応
    '   2013.07.xx  ロギング表示対応
    Friend Sub SetupMenuLabel()
        ' The main text set is loaded before any GetText call. When the MenuCancel text is the
        ' Japanese label, the file-name box uses bold Arial; for any other language it uses
        ' regular Courier New.
        Me.OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
        'ファイル名表示枠のフォント
        If GetText("MenuCancel") = "キャンセル" Then
            lblImgName.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            'ファイル名表示枠のフォント
            lblImgName.Font = New Font("Courier New", 9, FontStyle.Regular)
        End If

        ' Each menu caption is read again from the current text set; this method is meant to run
        ' after a language change.
        Me.miScn.Text = GetText("MenuScene")
        Me.miScnFlowEdit.Text = GetText("MenuEditFlow")
        Me.miScnChange.Text = GetText("MenuSceneSwitch")
        Me.miScnMaint.Text = GetText("MenuSceneMaintenance")
        Me.miScnProperty.Text = GetText("MenuProperty")
        Me.miView.Text = GetText("MenuView")
        Me.miViewPanelDisp.Text = GetText("MenuOperationPanel")
        Me.miViewTestMeasDisp.Text = GetText("MenuTestMeasSetting")
        Me.miViewFlowDisp.Text = GetText("MenuFlowView")
        Me.miViewDetailDisp.Text = GetText("MenuDetailView")
        Me.miViewZoom.Text = GetText("MenuZoom")
        Me.miViewFlowSize.Text = GetText("MenuFlowSize")
        Me.miViewPosDisp.Text = GetText("MenuPositionView")
        Me.miViewDispNum.Text = GetText("MenuDisplayNumber")
        Me.miView1Image.Text = GetText("MenuOneImage")
        Me.miView2Images.Text = GetText("MenuTwoImages")
        Me.miView4Images.Text = GetText("MenuFourImages")
        Me.miViewThumbnail.Text = GetText("MenuThumbnail")
        Me.miViewImgMode.Text = GetText("MenuImageMode")
        Me.miViewThrough.Text = GetText("MenuThrough")
        Me.miViewFreeze.Text = GetText("MenuFreeze")
        Me.miViewLastNG.Text = GetText("MenuLastNG")
        Me.miViewImgSelection.Text = GetText("MenuImgSelection")
        Me.miViewSelect.Text = GetText("MenuSelectImage")
        Me.miViewSelectPrev.Text = GetText("MenuPrevImage")
        Me.miViewSelectNext.Text = GetText("MenuNextImage")
        Me.miViewImgZoom.Text = GetText("MenuZoomImage")

        Me.miMeas.Text = GetText("MenuMeasure")
        Me.miMeasMeas.Text = GetText("MenuExecuteMeasure")
        Me.miMeasSetting.Text = GetText("MenuMeasureSetting")
        'Enc設定
        Me.miEncTriggerSetting.Text = GetText("MenuEncSetting")
        Me.miMeasLogging.Text = GetText("MenuLoggingSetting")
        Me.miMeasClear.Text = GetText("MenuClearMeasurement")
        Me.miLoggingImageClear.Text = GetText("MenuClearLoggingImage")
        Me.miSaveLastLoggingImage.Text = GetText("MenuSaveLastLoggingImage")
        Me.miData.Text = GetText("MenuData")
        Me.miDataBackup.Text = GetText("MenuDataSave")
        Me.miDataSave.Text = GetText("MenuFileSave")
        Me.miDataLoad.Text = GetText("MenuFileLoad")

        Me.miSys.Text = GetText("MenuSystem")
        Me.miSysCamera.Text = GetText("MenuCamera")
        Me.miSysCameraConnect.Text = GetText("MenuCameraConnect")
        Me.miSysCameraSetting.Text = GetText("MenuCameraSetting")
        Me.miSysCom.Text = GetText("MenuCommunication")
        Me.miSysEthernet.Text = GetText("MenuEthernet")

        Me.miSysRS232C.Text = GetText("MenuRS232C")
        Me.miSysSerial.Text = GetText("MenuSerial")
        Me.miSysParallel.Text = GetText("MenuParallel")
        Me.miSysCont.Text = GetText("MenuController")
        Me.miSysDate.Text = GetText("MenuDateSetting")
        Me.miSysLang.Text = GetText("MenuLanguageSetting")

        Me.miSysStartup.Text = GetText("MenuStartupSetting")
        Me.miSysInit.Text = GetText("MenuInitialize")
        Me.miSysRestart.Text = GetText("MenuRestart")
        Me.miSysInfo.Text = GetText("MenuInformation")
        Me.miSysCapt.Text = GetText("MenuCapture")
        Me.miSysCaptExe.Text = GetText("MenuExecuteCapture")
        Me.miSysCaptSet.Text = GetText("MenuCaptureSetting")
        Me.miSysOpeSwch.Text = GetText("MenuOperationSwitch")
        Me.miSysCreShrtcut.Text = GetText("MenuCreateShortCut")
        Me.miSysFanControl.Text = GetText("MenuFanControl")
        Me.miSysPassword.Text = GetText("MenuPasswordSetting")
        Me.miSysOpeView.Text = GetText("MenuOperationView")
        'STEP信号設定
        Me.miSTEPSignalFilterSetting.Text = GetText("MenuSTEPSetting")
        Me.miHelp.Text = GetText("MenuHelp")
        Me.miHelpManual.Text = GetText("MenuManual")
        ' The panel buttons reuse the menu text keys, so a button and its matching menu item
        ' always show the same words.
        Me.btnMeas.Text = GetText("MenuExecuteMeasure")
        Me.btnSave.Text = GetText("MenuDataSave")
        Me.btnScnChange.Text = GetText("MenuSceneSwitch")
        Me.btnEditFlow.Text = GetText("MenuEditFlow")

        Me.btnOperationForm.Text = GetText("OpePnlOperationForm")
        Me.chkOutSignal.Text = GetText("TestMeasSetSignalOut")
        Me.chkRepeatMeas.Text = GetText("TestMeasSetRepeatMeas")
        Me.chkMeasSelectImg.Text = GetText("TestMeasSetReMeas")
        Me.btnSelectImg.Text = GetText("MenuSelectImage")
        Me.chkAutoReMeasure.Text = GetText("TestMeasAutoReMeas")
        Me.chkMonitorJG.Text = GetText("TestMeasMonitorJudge")

        Me.lblAdjustingMsg.Text = GetText("StsAdjusting")
        Me.lblLogError.Text = GetText("ErrorLogging")
        Me.lblPLCError.Text = GetText("ErrorPLCLink")

        Me.lblImgLayout.Text = GetText("MenuDisplayNumber")
        ' Clearing the items and setting SelectedIndex to 0 raises
        ' cmbDispNum_SelectedIndexChanged, which has no focus test, so relabelling also switches
        ' the display to one image.
        Me.cmbDispNum.Items.Clear()
        Me.cmbDispNum.Items.Add(GetText("MenuOneImage"))
        Me.cmbDispNum.Items.Add(GetText("MenuTwoImages"))
        Me.cmbDispNum.Items.Add(GetText("MenuFourImages"))
        Me.cmbDispNum.Items.Add(GetText("MenuThumbnail"))
        Me.cmbDispNum.SelectedIndex = 0
        Me.lblActiveView.Text = GetText("ImageDisplayActive")
        Me.lblActiveViewNo.Text = GetText("ImageDisplayActive0")
        Me.chkApplyAll.Text = GetText("ImageDisplayApplyAll")
        Me.lblImageModeMsg.Text = GetText("MenuImageMode")
        Me.lblSubImageMsg.Text = GetText("ImageDisplaySubImage")
        ' The order of the entries must stay THROUGH, FREEZE, LastNG, because
        ' cmbImgMode_SelectedIndexChanged maps indexes 0, 1 and 2 to those modes.
        Me.cmbImgMode.Items.Clear()
        Me.cmbImgMode.Items.Add(GetText("MenuThrough"))
        Me.cmbImgMode.Items.Add(GetText("MenuFreeze"))
        Me.cmbImgMode.Items.Add(GetText("MenuLastNG"))
        ' This assignment does not change the image mode, because the handler exits while the
        ' combo is not focused.
        Me.cmbImgMode.SelectedIndex = 0
        Me.lblPosition.Text = GetText("MenuPositionView")
        cmbSubImage.Items.Clear()
        ' The loop runs from 0 through ViewSubImageCount inclusive, so there is one more entry
        ' than the count. For example, a count of 3 gives entries 0 to 3. The text key is used as
        ' spelled.
        For j As Integer = 0 To ViewSubImageCount
            cmbSubImage.Items.Add(GetText("ImgaeDisplaySubImgNo") & j)
        Next
        cmbSubImage.SelectedIndex = 0
    End Sub

    '【機能】
    '   背景を隠す
    '【引数】
    '   flag        :ダイアログが表示されている場合:True 非表示の場合:False
    '   screen_all  :全画面の表示の時:True 小画面の表示の時:False
    '【返値】
    '   なし
    '【履歴】
    '   2010.11.08  背景を隠さないにする
    Private Sub HideBackground(ByVal flag As Boolean, Optional ByVal screen_all As Boolean = False)
        '背景の制御は行わないように変更する
    End Sub

    '【機能】
    '   計測に応じて使用禁止するコントロールの有効/無効を設定する
    '【引数】
    '   flag        :メニューを使えるようにする:True 使えないようにする:False
    '【返値】
    '   なし
    '【履歴】
    '   2009.06.xx
    Friend Sub ChangeEnableCtrlsForMeas(ByVal flag As Boolean)
        ' Top-level menus are addressed by position 0 to 4, so adding or reordering top menus
        ' changes which ones are locked during measurement.
        Me.mainMenu1.MenuItems.Item(0).Enabled = flag
        Me.mainMenu1.MenuItems.Item(1).Enabled = flag
        Me.mainMenu1.MenuItems.Item(2).Enabled = flag
        Me.mainMenu1.MenuItems.Item(3).Enabled = flag
        Me.mainMenu1.MenuItems.Item(4).Enabled = flag
        ' フロー編集実行
        Me.btnEditFlow.Enabled = flag

    End Sub

    '【機能】
    '   ユニット設定実行と表示
    '【履歴】
    '   2008.xx.xx
    Friend Sub ShowProcItemWindow(ByVal UnitNo As Integer)
        ' Repeat measuring is ended before the unit dialog opens.
        If m_RepeatMeasuring Then
            RepeatMeasOnButton()
        End If
        ' UnitNo must lie in 0 to GetUnitCount()-1. With 5 units, 0 to 4 are accepted and 5 or -1
        ' is ignored without a message.
        If UnitNo >= 0 And FZ_FormBase.FZ_FormBase.GetUnitCount() > 0 And UnitNo < FZ_FormBase.FZ_FormBase.GetUnitCount() Then
            MeasureStop()
            ' SetupUnit returning nonzero shows an error. MeasureStart still runs afterwards, so
            ' measurement resumes in both cases.
            If SetupUnit(UnitNo, 0) <> 0 Then
                OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
                Dim ttl As String = GetText("ErrorTitle")
                Dim msg As String = GetText("ErrorFailedExec1") & ControlChars.CrLf & _
                                       GetText("ErrorFailedExec2")
                FZ_SharedClass.ShowMsg(ttl, msg, ConfirmForm.BUTTON_TYPE.OK, False)
            End If
            MeasureStart()
        End If
    End Sub

    '【機能】
    '   イメージセレクトウインドウの表示
    '【履歴】
    '   2008.xx.xx
    Friend Sub ShowSelectImageWindow()

        ' The remeasure is noted here and carried out only after the dialog is disposed and
        ' measurement has restarted.
        Dim remeasureAfterClose As Boolean = False

        MeasureStop()
        HideBackground(True)

        Dim dlgSelImage As New FZ_PanDASupport.SelectImageForm()
        'カレントのリメジャーファイルパス
        dlgSelImage.FilePath = Me.GetRemeasFilePath()
        ' The dialog is given the current remeasure path and file kind, so it opens on the current
        ' selection.
        dlgSelImage.FileFlg = LFileFlg

        ' All state is updated only when the dialog returns OK; Cancel leaves the file kind, index
        ' and label unchanged.
        If dlgSelImage.ShowDialog() = DialogResult.OK Then
            LFileFlg = dlgSelImage.FileFlg
            LoggingFileIndex = dlgSelImage.FileIndex
            ' LFileFlg False means a remeasure file was chosen: its path is shown, the file-name
            ' list is built from it, and the path is stored for the next call.
            If LFileFlg = False Then
                'リメジャーファイル選択の場合
                lblImgName.Text = dlgSelImage.FilePath
                CreateFileNameList(dlgSelImage.FilePath)
                SetRemeasFilePath(dlgSelImage.FilePath)
            Else
                'ロギングファイル選択の場合
                If LoggingFileIndex = 0 Then
                    ' Logging index 0 has its own label; other indexes are placed between two text
                    ' pieces. For example, index 3 shows LoggingList2, then 3, then LoggingList3.
                    Me.lblImgName.Text = Me.GetText("LoggingList1")
                Else
                    Me.lblImgName.Text = Me.GetText("LoggingList2") & LoggingFileIndex & Me.GetText("LoggingList3")
                End If
            End If

            'イメージの変更に応じた変更(ボタン，コンボボックス等の制御)
            ChangeEnableControlSelectImg(True)

            ' An automatic remeasure needs both the auto remeasure box and the
            ' measure-selected-image box to be checked.
            If chkAutoReMeasure.Checked = True And _
               chkMeasSelectImg.Checked = True Then

                remeasureAfterClose = True
            End If
        End If
        ' The dialog is disposed on every path, OK or Cancel, before measurement restarts.
        dlgSelImage.Dispose()

        HideBackground(False)

        ' Measurement resumes before any remeasure, so RemeasOnButton runs with measurement active
        ' again.
        MeasureStart()


        If remeasureAfterClose = True Then
            'リメジャー
            RemeasOnButton()
        End If

    End Sub

    '【機能】
    '   フロー編集ウインドウの表示
    '【履歴】
    '   2008.xx.xx
    Friend Sub ShowFlowEditWindow()

        ' The editor path is the core path joined directly to the executable name, so
        ' GetCoreRAPath must return a path that ends with a separator.
        Dim exename As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath() & "FZ-Flow.exe"

        ' Measurement is paused around the launch and resumed even when Execute returns nonzero.
        MeasureStop()
        ' A nonzero result from Execute is shown as an execution-failure message with the same
        ' text keys that ShowProcItemWindow uses.
        If FZ_FormBase.FZ_FormBase.Execute(exename, "") <> 0 Then
            OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
            Dim ttl As String = GetText("ErrorTitle")
            Dim msg As String = GetText("ErrorFailedExec1") & ControlChars.CrLf & _
                                   GetText("ErrorFailedExec2")
            FZ_SharedClass.ShowMsg(ttl, msg, ConfirmForm.BUTTON_TYPE.OK, False)
        End If
        MeasureStart()
    End Sub

    '【機能】
    '   シーン切り替えウインドウの表示
    '【履歴】
    '   2008.xx.xx
    '   2009.11.06  シーン維持設定によるシーン切替対応
    '   2010.09.xx  STEP信号対応
    '   2012.02.07  シーンメンテ復帰
    Friend Sub ShowScnSwitchWindow()

        ' A new dialog instance is created on each call and disposed after it closes.
        Dim dlgSceneSwitch As New FZ_PanDASupport.SceneSwitchForm()
        MeasureStop()
        HideBackground(True)
        ' The dialog's result is not checked; measurement resumes whatever the user chose.
        dlgSceneSwitch.ShowDialog()
        dlgSceneSwitch.Dispose()

        HideBackground(False)
        MeasureStart()

    End Sub

    '【機能】
    '   シーンメンテナンスウインドウの表示
    '【履歴】
    '   2012.xx.xx  情報表示
    Friend Sub ShowSceneMaintenanceWindow()
        'フォームは毎回newで生成
        Dim dlgSceneMaint As New SceneMaintenanceForm()
        ' Measurement stays stopped while the maintenance dialog is open and while the scene
        ' labels are rebuilt.
        MeasureStop()
        HideBackground(True)
        dlgSceneMaint.ShowDialog()
        dlgSceneMaint.Dispose()

        'シーングループNo，シーンNoの表示
        Me.lblSceneGroup.Text = String.Format("{0}.{1}", _
                                              FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupNo(), _
                                              FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupNo()))
        ' The group and scene labels are rebuilt as number, dot, title (for example "2.Title")
        ' because maintenance may have renamed or changed them.
        Me.lblScene.Text = String.Format("{0}.{1}", _
                                         FZ_PanDAForm.FZ_PanDAForm.GetSceneNo(), _
                                         FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()))

        HideBackground(False)

        ' The form is refreshed to show the new labels before measurement starts again.
        Me.Refresh()
        MeasureStart()

    End Sub

#End Region


End Class
