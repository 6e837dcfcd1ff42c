' Opens the adjustment form's setting, file and system dialogs and runs its measure and remeasure
' actions. Almost every dialog is wrapped the same way: MeasureStop and HideBackground(True)
' before the modal dialog, then HideBackground(False) and MeasureStart after it is disposed.
' Remeasuring takes images from a selected file list or, when LFileFlg is set, from a logging
' index. With repeat on, timPolling drives further calls, and m_RepeatMeasuring,
' m_RepeatRemeasStartFileName, RemeasCounter and RemeasFileCount decide when the loop stops.
' ChangeImageMode keeps the image windows and the view menu, label and combo box in step.
Imports FZ_FormBase.FZ_FormBase
Imports FZ_Main.FZ_MainForm
Imports FZ_CustomControl
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_SharedClass
Imports FZ_PanDAForm.FZ_PanDAForm

Partial Public Class FZ_AdjustmentForm
    Inherits FZ_Main.FZ_MainForm

#Region "---Adjustment Module Form For START---"

#End Region

#Region "---Setting Window---"

#Region "---Settings Window For START---"
    ''' <summary>
    ''' Measurement is stopped before the dialog opens and restarted only after it is disposed, so
    ''' no measurement runs while its settings are being edited. Output signals are reloaded only
    ''' when the dialog returns OK.
    ''' </summary>
    Friend Sub ShowMeasSettingWindow()
        Dim frm As New MeasureSettingForm
        MeasureStop()
        HideBackground(True)
        If frm.ShowDialog() = DialogResult.OK Then
            LoadOutputSignal()
        End If
        frm.Dispose()
        HideBackground(False)
        MeasureStart()
    End Sub
    Friend Sub ShowLoggingSettingWindow()
        Dim frm As New LoggingSettingForm
        MeasureStop()
        HideBackground(True)
        frm.ShowDialog()
        frm.Dispose()
        HideBackground(False)
        MeasureStart()
    End Sub
    ''' <summary>
    ''' Measurement data is cleared only when the user confirms with OK. The text and judge windows
    ''' are then redrawn so they do not keep showing cleared results.
    ''' </summary>
    Friend Sub ShowCrearMeasurementWindow()
        MeasureStop()
        HideBackground(True)

        Dim caption As String = GetText("CrearMeasurementTitle")
        Dim messageText As String = GetText("CrearMeasurementConfirm")
        If ShowMsg(caption, messageText, ConfirmForm.BUTTON_TYPE.OK_CANCEL) = Windows.Forms.DialogResult.OK Then
            ClearMeasureData()
            RefreshTextWindow()
            RefreshJudgeWindow()
        End If

        HideBackground(False)
        MeasureStart()
    End Sub
    Friend Sub ShowCrearLoggingImageWindow()
        MeasureStop()
        HideBackground(True)

        Dim caption As String = GetText("CrearLoggingImageTitle")
        Dim messageText As String = GetText("CrearLoggingImageConfirm")
        If ShowMsg(caption, messageText, ConfirmForm.BUTTON_TYPE.OK_CANCEL) = Windows.Forms.DialogResult.OK Then
            ' LFileFlg marks that the current remeasure source is the logged images, so clearing
            ' the log also clears the selected remeasure path and turns the select-image option
            ' off.
            ClearImageLogCount()
            If LFileFlg = True Then
                SetRemeasFilePath("")
                chkMeasSelectImg.Checked = False
                ChangeEnableControlSelectImg(False)
                lblImgName.Text = GetRemeasFilePath()
                Me.LFileFlg = False
            End If
        End If

        HideBackground(False)
        MeasureStart()
    End Sub
    Friend Sub ShowSaveLoggingWindow()
        MeasureStop()
        HideBackground(True)

        ' The operation panel is saved before the image save is attempted. Any exception from
        ' SaveImage is reported as a memory error, and measurement still restarts afterwards.
        SaveOperationPnl()
        Try
            Call SaveLastLoggingImage.SaveImage()
        Catch ex As Exception
            OpenTextData("FZ-PanDASupport")   'テキスト読込
            Dim caption As String = GetText("ErrorTitle")
            Dim messageText As String = GetText("ErrorMemory1") & vbCrLf & GetText("ErrorMemory2")
            Call ShowMsg(caption, messageText, ConfirmForm.BUTTON_TYPE.OK)
        End Try

        HideBackground(False)
        MeasureStart()
    End Sub
    Friend Sub ShowBackupConfirmWindow()
        MeasureStop()
        HideBackground(True)

        Dim caption As String = GetText("SaveDataTitle")
        Dim messageText As String = GetText("SaveDataConfirm")
        If ShowMsg(caption, messageText, ConfirmForm.BUTTON_TYPE.YES_NO) = Windows.Forms.DialogResult.Yes Then
            ' SaveProgressForm is given SaveSettingProcess as its work routine, so the settings
            ' save runs while that dialog is open.
            With New SaveProgressForm(AddressOf SaveSettingProcess)
                .ShowDialog()
                .Dispose()
            End With
        End If

        HideBackground(False)
        MeasureStart()
    End Sub

    ''' <summary>
    ''' Saves the operation panel, then writes the settings to flash. It returns True only when
    ''' SaveSettingToFlash returns 0; any other result counts as failure.
    ''' </summary>
    Friend Function SaveSettingProcess(ByVal Count As Integer) As Boolean
        Dim saveResult As Integer

        ' Step1: Save Operation Panel
        SaveOperationPnl()

        ' Step2: Processing Save File
        saveResult = SaveSettingToFlash()

        ' note: Return True if success.
        If saveResult = 0 Then
            Return True
        Else
            Return False
        End If

    End Function

#End Region

#Region "---File Window For START---"
    Friend Sub ShowFileSaveWindow()
        Dim frm As New FileSaveForm
        MeasureStop()
        HideBackground(True)

        SaveOperationPnl()

        ' The last used save and read folders are passed in, and are written back only when the
        ' dialog returns OK, so Cancel leaves them unchanged.
        frm.SaveFolder = fileSavePath
        frm.ReadFolder = fileSaveSelectPath
        If frm.ShowDialog() = DialogResult.OK Then
            fileSavePath = frm.SaveFolder
            fileSaveSelectPath = frm.ReadFolder
        End If
        frm.Dispose()
        HideBackground(False)
        MeasureStart()
    End Sub
    Friend Sub ShowFileLoadWindow()
        Dim frm As New FileLoadForm
        MeasureStop()
        HideBackground(True)

        frm.FilePath = fileLoadPath
        If frm.ShowDialog() = DialogResult.OK Then
            fileLoadPath = frm.FilePath
            ' Only OP and MDL loads change the panel layout, so only those kinds rebuild the
            ' panels; the other kinds just update fileLoadPath.
            If frm.Kind = FZ_SharedClass.FILE_EXT.OP Or frm.Kind = FZ_SharedClass.FILE_EXT.MDL Then
                InitOperationPnl()          'All PanelをPMの設定に
                CalcPnl()                   'LinkControlの再計算
                SetPnlRestructuredA()       'LinkControlの再形成
                SwitchPnlCtrlShowed()       'LinkControl表示切替
                SetSizeWndPnl()             'Panel Size Setting
            End If
        End If
        frm.Dispose()
        HideBackground(False)
        MeasureStart()
    End Sub
#End Region

#Region "---System Window---"
    Friend Sub ShowCameraConnectWindow()
        Dim frm As New CameraConnectForm
        MeasureStop()
        HideBackground(True)
        frm.ShowDialog()
        frm.Dispose()
        HideBackground(False)
        MeasureStart()
    End Sub
    Friend Sub ShowCameraSettingWindow()
        ' The camera type decides which settings form opens: 0 opens the standard form, 1 the
        ' analog form and 2 the IEEE1394 form. Any other value opens no form, but measurement is
        ' still stopped and restarted.
        Dim ModuleType As Integer = GetSystemInfo(SystemInfoKind.CameraType)
        MeasureStop()
        HideBackground(True)
        Select Case ModuleType
            Case 0
                With New CameraSettingForm
                    .ShowDialog()
                    .Dispose()
                End With
            Case 1
                With New CameraSettingAnalogForm
                    .ShowDialog()
                    .Dispose()
                End With
            Case 2
                With New CameraSettingIEEE1394Form
                    .ShowDialog()
                    .Dispose()
                End With
        End Select
        HideBackground(False)
        MeasureStart()
    End Sub

    Friend Sub ShowSTEPSettingWindow()
        MeasureStop()
        HideBackground(True)
        With New STEPSettingForm
            .ShowDialog()
            .Dispose()
        End With
        HideBackground(False)
        MeasureStart()
    End Sub
    Friend Sub ShowEthernetWindow()
        Dim ioIdent2 As String = ""
        ' The ioIdent2 entry of the IoModule system data selects the form. If the value matches no
        ' case, nothing opens and measurement is not stopped.
        GetSystemData("IoModule", "ioIdent2", ioIdent2)
        Select Case ioIdent2
            Case "UdpNormal"
                With New EthernetForm
                    MeasureStop()
                    HideBackground(True)
                    .ShowDialog()
                    .Dispose()
                    HideBackground(False)
                    MeasureStart()
                End With
            Case "UdpNormal2"
                With New EthernetForm
                    MeasureStop()
                    HideBackground(True)
                    .ShowDialog()
                    .Dispose()
                    HideBackground(False)
                    MeasureStart()
                End With
            Case "UdpPlcLink"
                With New EtherPLCLinkForm
                    MeasureStop()
                    HideBackground(True)
                    .ShowDialog()
                    .Dispose()
                    HideBackground(False)
                    MeasureStart()
                End With
        End Select
    End Sub
    Friend Sub ShowSerialWindow()
        Dim ioIdent1 As String = ""
        ' The ioIdent1 value selects the serial form in the same way. An unmatched value returns
        ' without stopping measurement.
        GetSystemData("IoModule", "ioIdent1", ioIdent1)
        Select Case ioIdent1
            Case "SerialNormal"
                With New SerialForm
                    MeasureStop()
                    HideBackground(True)
                    .ShowDialog()
                    .Dispose()
                    HideBackground(False)
                    MeasureStart()
                End With
            Case "SerialNormal2"
                With New SerialForm
                    MeasureStop()
                    HideBackground(True)
                    .ShowDialog()
                    .Dispose()
                    HideBackground(False)
                    MeasureStart()
                End With
            Case "SerialPlcLink"
                With New SerialPLCLinkForm
                    MeasureStop()
                    HideBackground(True)
                    .ShowDialog()
                    .Dispose()
                    HideBackground(False)
                    MeasureStart()
                End With
        End Select
    End Sub
    Friend Sub ShowParallelWindow()
        With New ParallelForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
        ' After the parallel dialog closes, RunOut is called with "ParallelIo" and 0.
        RunOut("ParallelIo", 0)
    End Sub
#If False Then 'FTP設定画面(FTPForm)はこの版に無い(メニュー項目も無い)
    Friend Sub ShowFTPWindow()
        With New FTPForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
#End If

    Friend Sub ShowDateTimeSettingWindow()
        With New DateTimeSettingForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowLanguageSettingWindow()
        MeasureStop()
        HideBackground(True)

        ' The language dialog and any save it triggers run while measurement is stopped and the
        ' background is hidden.
        ExecLanguageSetting()

        HideBackground(False)
        MeasureStart()
    End Sub

    Friend Sub ExecLanguageSetting()
        Dim frm As New LanguageSettingForm
        Dim exitCode As Integer

        ' exitCode stays 0 when no save runs, and it is set from the progress dialog when one
        ' does.
        exitCode = 0

        If frm.ShowDialog() = DialogResult.OK Then
            '更新処理
            If frm.FlagLanguageChange Then
                Dim savedlg As New SaveProgressForm(AddressOf SaveSettingProcess)
                savedlg.ShowDialog()
                exitCode = savedlg.ExitCode
                savedlg.Dispose()
            End If
            If frm.FlagLanguageChange = 2 And exitCode = 0 Then
                SystemReset()
            End If
        End If

        frm.Dispose()
    End Sub

    Friend Sub ShowFanControlSettingWindow()
        With New FanControlForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowStartupWindow()
        With New StartupForm("FZ2")
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowInitializeWindow()
        With New InitializeForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowRestartWindow()
        With New RestartForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowInformationWindow()
        With New InformationForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub

    Friend Sub ShowCaptureSettingWindow()
        With New CaptureSettingForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowOperationSwitchWindow()
        With New OperationSwitchForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowShortCutSettingWindow()
        With New ShortCutSettingForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowPasswordSettingWindow()
        With New PasswordSettingForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowOperationViewSettingWindow()
        With New OperationViewSettingForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub
    Friend Sub ShowEncTriggerSettingWindow()
        With New SetEncoderDataForm
            MeasureStop()
            HideBackground(True)
            .ShowDialog()
            .Dispose()
            HideBackground(False)
            MeasureStart()
        End With
    End Sub

#End Region
#End Region

#Region "---Measuring Settings Controls Control---"

    ''' <summary>
    ''' Measures once without waiting for the result.
    ''' </summary>
    Friend Sub MeasureOnButton()
        Call Measure(MeasureWait.NoWait)
    End Sub

    ''' <summary>
    ''' Checks image windows 1 to 4. It returns Through as soon as any one is in Through, and
    ''' otherwise returns Freeze, even when the windows are in another mode.
    ''' </summary>
    Private Function CheckImageMode() As FZ_SharedClass.IMG_MODE
        For i As Integer = 1 To 4
            If wndImage(i).ImageMode = FZ_SharedClass.IMG_MODE.Through Then
                Return FZ_SharedClass.IMG_MODE.Through
            End If
        Next
        Return FZ_SharedClass.IMG_MODE.Freeze
    End Function

    ''' <summary>
    ''' RemeasCounter is raised on every call, including the first one after repeat starts.
    ''' RepeatMeasOnButton resets it to 1, so with 3 selected files the calls see 2, 3 and 4, and
    ''' repeat stops at 4 because 4 &gt; 3.
    ''' </summary>
    Friend Sub RemeasOnButton()
        RemeasCounter = RemeasCounter + 1
        If Not LFileFlg Then
            ' If the selected file is gone, repeat is switched off, the error is shown with
            ' measurement stopped, and the select-image state is cleared before measurement
            ' restarts.
            If System.IO.File.Exists(GetRemeasFilePath()) = False Then
                If m_RepeatMeasuring Then RepeatMeasOnButton()
                MeasureStop()
                Dim caption As String = GetText("MenuRemeasure")
                Dim messageText As String = GetText("SelectImageErrorAccess1") & vbCrLf & GetText("SelectImageErrorAccess2")
                ShowMsg(caption, messageText, ConfirmForm.BUTTON_TYPE.OK)
                SetRemeasFilePath("")
                chkMeasSelectImg.Checked = False
                ChangeEnableControlSelectImg(False)
                lblImgName.Text = GetRemeasFilePath()

                MeasureStart()
                Exit Sub
            End If
            ' The polling state is saved before the timer is stopped, because the judge-monitor
            ' check below applies only when polling was running.
            Dim wasPolling As Boolean = timPolling.Enabled

            timPolling.Enabled = False
            ' A live Through display is switched to Freeze so the remeasured file image stays on
            ' screen.
            If CheckImageMode() = FZ_SharedClass.IMG_MODE.Through Then
                ChangeImageMode(FZ_SharedClass.IMG_MODE.Freeze)
            End If

            Dim imagefile As String = GetRemeasFilePath()
            Measure(GetRemeasFilePath(), MeasureWait.NoWait)

            Dim continueRepeat As Boolean = True
            If chkMonitorJG.Checked = True And chkRepeatMeas.Checked = True And wasPolling = True Then   '指定モニタが有効で、繰返し有効、計測前はタイマー稼動
                ' Waits by pumping messages until m_DisplayExecuted becomes True, so the total
                ' judge is read only after the result has been displayed.
                Do
                    Application.DoEvents()
                Loop While m_DisplayExecuted = False
                Dim totalJudge As Integer = GetTotalJudge()
                Dim fileName As String = GetRemeasFilePath()
                ' The combo text picks which result opens the monitor: "NG" matches a total judge
                ' of -1 and "OK" matches 1. No other value opens it.
                If (cmbMonitorJG_Type.Text = "NG" And totalJudge = -1) Or _
                    (cmbMonitorJG_Type.Text = "OK" And totalJudge = 1) Then
                    If MonitorJudgeMovePath = "" Then
                        ' If no move folder is set yet, the folder of the current image is used.
                        ' For example, "imgs\a.bmp" gives "imgs".
                        MonitorJudgeMovePath = fileName.Substring(0, fileName.LastIndexOfAny("\/".ToCharArray()))
                    End If
                    Using jgImgDlg As New JudgeMonitorForm(fileName, totalJudge)
                        jgImgDlg.MovePath = MonitorJudgeMovePath
                        jgImgDlg.ShowDialog()
                        MonitorJudgeMovePath = jgImgDlg.MovePath
                        If jgImgDlg.MoveImage Then
                            Try
                                ' The selection moves to the next image before the current file is
                                ' moved away.
                                Me.SelectImgNextOnButton()
                                ' Copy with overwrite, then delete. A failure in either step sets
                                ' continueRepeat to False, which stops repeating. If the copy succeeds
                                ' and the delete fails, the image exists in both places.
                                System.IO.File.Copy(fileName, jgImgDlg.MoveFileName, True)
                                System.IO.File.Delete(fileName)
                            Catch ex As Exception
                                continueRepeat = False
                                MessageDialog.Show(Me.GetText("ErrorFailedExec3"), Me.GetText("JudgeMonitorBtn1"))
                            End Try
                            If continueRepeat Then
                                ' The file list is rebuilt starting from the image after the moved
                                ' one. If the repeat start file was the moved one, the start
                                ' marker is reset to the current path, and the selection then
                                ' steps back one.
                                CreateFileNameList(GetNextMeasImageName(imagefile))
                                If System.IO.File.Exists(m_RepeatRemeasStartFileName) = False Then
                                    m_RepeatRemeasStartFileName = GetRemeasFilePath()
                                End If
                                Me.SelectImgPrevOnButton()
                            End If
                        End If
                        ' Repeat goes on only if the dialog asked to continue and no move error
                        ' occurred.
                        continueRepeat = jgImgDlg.ProcContinue And continueRepeat
                    End Using
                End If
            End If
            ' The timer is turned back on only while repeat mode is still on.
            timPolling.Enabled = m_RepeatMeasuring

            If m_RepeatMeasuring Then
                If continueRepeat = False Then
                    RepeatMeasOnButton()
                Else
                    Me.SelectImgNextOnButton()
                    ' An empty start file name ends repeat, clears the select-image state and
                    ' measures once with an empty path.
                    If m_RepeatRemeasStartFileName = "" Then    'ファイルのない場合は.NET_Adjと同じように処理  2012.09.10
                        RepeatMeasOnButton()
                        chkMeasSelectImg.Checked = False
                        ChangeEnableControlSelectImg(False)
                        lblImgName.Text = GetRemeasFilePath()
                        Measure("", MeasureWait.NoWait)
                    ElseIf RemeasCounter > RemeasFileCount Then
                        RepeatMeasOnButton()
                        Measure(GetRemeasFilePath(), MeasureWait.NoWait)
                    End If
                End If
            End If
        Else
            Dim wasPolling As Boolean = timPolling.Enabled
            timPolling.Enabled = False
            If CheckImageMode() = FZ_SharedClass.IMG_MODE.Through Then
                ChangeImageMode(FZ_SharedClass.IMG_MODE.Freeze)
            End If
            ' A negative LoggingFileIndex means no logged image is selected, so nothing is
            ' measured.
            If LoggingFileIndex >= 0 Then
                Measure(LoggingFileIndex, MeasureWait.NoWait)
            End If

            Dim continueRepeat As Boolean = True
            If chkMonitorJG.Checked = True And chkRepeatMeas.Checked = True And wasPolling = True Then   '指定モニタが有効で、繰返し有効、計測前はタイマー稼動
                Do
                    Application.DoEvents()
                Loop While m_DisplayExecuted = False
                Dim totalJudge As Integer = GetTotalJudge()
                Dim imagefile As Integer = LoggingFileIndex
                If (cmbMonitorJG_Type.Text = "NG" And totalJudge = -1) Or _
                    (cmbMonitorJG_Type.Text = "OK" And totalJudge = 1) Then
                    ' Only the dialog's continue choice matters in this branch. Logged images are
                    ' not moved.
                    Using jgImgDlg As New JudgeMonitorForm("!" & lblImgName.Text, totalJudge)
                        jgImgDlg.ShowDialog()
                        continueRepeat = jgImgDlg.ProcContinue
                    End Using
                End If
            End If
            timPolling.Enabled = m_RepeatMeasuring

            If m_RepeatMeasuring Then
                If continueRepeat = True Then Me.SelectImgNextOnButton()
                ' Repeat ends when the index comes back to the logging index where repeat started,
                ' or when the user chose to stop. The image at that index is then measured once
                ' more.
                If LoggingFileIndex = m_RepeatRemeasStartLoggingIndex Or continueRepeat = False Then
                    RepeatMeasOnButton()
                    Measure(LoggingFileIndex, MeasureWait.NoWait)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the entry after filename in the select-image list, wrapping at the end: with 4
    ''' entries, index 3 gives index 0. It returns "" when the list is empty or filename is not in
    ''' the list.
    ''' </summary>
    Private Function GetNextMeasImageName(ByVal filename As String) As String

        'm_SelectFileListから、filenameを抽出し、 m_RepeatRemeasStartFileName + 1　をかえす
        'カウント回数分（戻り値の型に依存）
        Dim retImageFile As String
        ' Fixed at 1, so the step is always one entry forward and the RemeasCount = 0 branch is
        ' not taken.
        Dim RemeasCount As Integer = 1  '今回は１つ次の画像を表示するだけだけど・・
        retImageFile = ""

        If GetSelectImgList.GetLength(0) = 0 Then    '再計測対象画像ファイルが無い場合は空文字を返す
            Return ""
        End If

        If RemeasCount = 0 Then
            retImageFile = GetSelectImgList(0)
        Else
            Dim idx As Integer = SearchSameStringIndex(GetSelectImgList, filename)
            Dim sz As Integer = GetSelectImgList.Length
            If idx <> -1 Then
                idx = idx + RemeasCount
                If idx >= sz Then         'indexより多い場合は数分減ずる
                    idx = idx - sz
                ElseIf idx < 0 Then       'indexより少ない場合は数分補う
                    idx = idx + sz
                End If
                retImageFile = GetSelectImgList(idx)
            End If
        End If

        Return retImageFile
    End Function

    ''' <summary>
    ''' The select-image check box picks the source: unchecked measures a live image, checked
    ''' remeasures the selected image.
    ''' </summary>
    Private Sub ExecuteMeasuring()
        If Not chkMeasSelectImg.Checked Then
            MeasureOnButton()
        Else
            RemeasOnButton()
        End If

    End Sub

    ''' <summary>
    ''' Toggles repeat measuring. Starting records where the cycle began so RemeasOnButton can tell
    ''' when the list or the logging index has wrapped. Stopping clears those markers.
    ''' </summary>
    Private Sub RepeatMeasOnButton()
        If Not m_RepeatMeasuring Then
            btnMeas.Text = GetText("MenuStopMeasure")
            If chkMeasSelectImg.Checked Then
                If CheckImageMode() = FZ_SharedClass.IMG_MODE.Through Then
                    ChangeImageMode(FZ_SharedClass.IMG_MODE.Freeze)
                    ' Messages are pumped after the switch to Freeze so the mode change is
                    ' processed before the timer starts.
                    Application.DoEvents()
                End If
                If LFileFlg = False Then
                    m_RepeatRemeasStartFileName = GetRemeasFilePath()
                    ' The counter starts at 1 and the file count is taken from the list here, at
                    ' the moment repeat starts.
                    RemeasFileCount = m_SelectFileList.Length
                    RemeasCounter = 1
                Else
                    m_RepeatRemeasStartLoggingIndex = LoggingFileIndex
                End If
            End If
            m_RepeatMeasuring = True
            ChangeEnableControlRepeatMeas(False)

            ' m_DisplayExecuted is set to True before the timer starts, the same flag that the
            ' wait loop in RemeasOnButton checks.
            m_DisplayExecuted = True
            timPolling.Enabled = True
        Else
            timPolling.Enabled = False
            btnMeas.Text = GetText("MenuExecuteMeasure")
            m_RepeatMeasuring = False
            ChangeEnableControlRepeatMeas(True)
            ' The start markers are cleared so the next start records new ones.
            m_RepeatRemeasStartFileName = ""
            m_RepeatRemeasStartLoggingIndex = 0
        End If
    End Sub

#End Region

#Region "---Image Display Mode Control---"
    ''' <summary>
    ''' All three view menu items are unchecked first so only one stays checked. Any mode other than
    ''' Through or Freeze is shown as the last-NG item, and the label gets a leading space.
    ''' </summary>
    Private Sub SetImageModeControl(ByVal mode As FZ_SharedClass.IMG_MODE)
        miViewThrough.Checked = False
        miViewFreeze.Checked = False
        miViewLastNG.Checked = False
        Select Case mode
            Case FZ_SharedClass.IMG_MODE.Through
                miViewThrough.Checked = True
                lblImageMode.Text = " " & miViewThrough.Text
                cmbImgMode.SelectedItem = miViewThrough.Text
            Case FZ_SharedClass.IMG_MODE.Freeze
                miViewFreeze.Checked = True
                lblImageMode.Text = " " & miViewFreeze.Text
                cmbImgMode.SelectedItem = miViewFreeze.Text
            Case Else
                miViewLastNG.Checked = True
                lblImageMode.Text = " " & miViewLastNG.Text
                cmbImgMode.SelectedItem = miViewLastNG.Text
        End Select

    End Sub
    ''' <summary>
    ''' The mode is applied to the image windows first, and then the menu, label and combo box are
    ''' set to match. The all flag is passed through unchanged.
    ''' </summary>
    Friend Sub ChangeImageMode(ByVal mode As FZ_SharedClass.IMG_MODE, Optional ByVal all As Boolean = False)
        SetWndImageMode(mode, all)
        SetImageModeControl(mode)
    End Sub

#End Region

End Class
