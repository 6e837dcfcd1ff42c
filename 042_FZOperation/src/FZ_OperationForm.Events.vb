' Runs the operation screen: it builds the 1024x768 layout and five image windows on load, starts
' measurement and the parallel I/O run output the first time the form is activated, and reverses
' both when it closes. Serial-command handlers stop measurement, save or load settings, rebuild
' the panel layout after a load, restart measurement, and report a SERIAL_* code through the ByRef
' result. Operation-panel handlers keep ActiveImageNo, the wndImage array, the sub-image combo and
' the position radios in step, with window 0 mirroring whichever of windows 1–4 is active. Flags
' such as m_DisplayExecuted, m_pnlOpened and m_pnlFgMouseDown carry state between the measurement
' events, timers and mouse handlers.
Imports FZ_Main.FZ_MainForm
Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_SharedClass
Imports FZ_PanDAForm.FZ_PanDAForm
Imports FZ_CustomControl


Partial Public Class FZ_OperationForm
    Inherits FZ_Main.FZ_MainForm


#Region "イベントプロシージャ"

#Region "フォーム関連"

    ''' <summary>
    ''' Builds the whole screen between SuspendLayout and ResumeLayout. Any exception during setup
    ''' is caught and shown as a memory error. OpenTextData(IDENT_FZMAIN) is called first so that
    ''' GetText resolves the message keys.
    ''' </summary>
    Private Sub FZ_OperationForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Me.SuspendLayout()
            ' The form and pnlForm are both pinned to a fixed 1024x768 area at the origin, and
            ' AutoScroll is turned off, so the panel layout code works in fixed coordinates.
            Me.Location = New Point(0, 0)
            Me.Size = New Size(1024, 768)
            pnlForm.Size = New Size(1024, 768)                                          ' 「CEで「ビルド後のイベント」からコピーする最後の行に下の行のような処理を入れる必要がある
            pnlForm.Location = New Point(0, 0)                                          ' リソースエディタでイベントを作れないのかなぁ・・・
            Me.AutoScroll = False

            ' On Windows CE the form has no border and no control box. On other platforms it keeps
            ' a fixed border and the control box.
            If Environment.OSVersion.Platform = PlatformID.WinCE Then
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None                 ' ボーダーなし
                Me.ControlBox = False                                                   ' コントロールボックス
            Else
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle          ' ボーダー（大きさ変更不可）
                Me.ControlBox = True                                                    ' コントロールボックス
            End If

            SetupMenuLabel()
            ' Creates five windows, indexes 0 to 4. Every window raises Button_Click. Only windows
            ' 1–4 are wired for Image_Click and ZoomChanged. Window 0 is the one that later copies
            ' the active window's settings in ImageWindow_Click.
            ReDim wndImage(4)                                                           ' ImageWindowControl オブジェクトの配列を初期化(サイズ変更)
            For ct As Integer = 0 To 4
                wndImage(ct) = New ImageWindowControl(ct, pnlImageWindow, ButtonImageList)

                ' メソッドとイベントを追加する
                AddHandler wndImage(ct).Button_Click, AddressOf ImageButton_Click       ' カスタムコントロールの　Buttonボタンクリックイベント　発生時に実行するメソッドの指定
                If ct <> 0 Then
                    AddHandler wndImage(ct).Image_Click, AddressOf ImageWindow_Click    ' カスタムコントロールの　Imageクリックイベント　発生時に実行するメソッドの指定
                    AddHandler wndImage(ct).ZoomChanged, AddressOf ImageWindowZoomChange
                End If
            Next

            ' The detail-result panel's handle is handed to the text window here. Its Paint
            ' handler calls RefreshTextWindow, and the Closed handler detaches it again with
            ' IntPtr.Zero.
            UnitListInitialize(pnlFlow)                                                 ' 進捗表示詳細化
            SetTextWindow(pnlDetailResult.Handle)

            ' Loads the windows, then initialises, calculates, restructures, shows and sizes the
            ' panels. The SYSLOAD and BKDLOAD handlers repeat this same sequence after a
            ' successful load so the layout follows the loaded data.
            ImageWindowLoad()
            InitOperationPnl()
            SetShortcutButtons()
            CalcPnl()
            SetPnlRestructuredA()
            SwitchPnlCtrlShowed()
            SetSizeWndPnl()

            ' A nonzero value from GetCoreRANo switches the status bar to a distinct blue so this
            ' state is visible on screen.
            If GetCoreRANo() <> 0 Then                                                  ' アドレス帯情報
                pnlStatus.BackColor = Color.FromArgb(0, 128, 255)                       ' ステータスバー背景色を変更
            End If

            Me.ResumeLayout()

            ' Runs after ResumeLayout. It records the sizes of panels 1–4 so RestorePanelSize can
            ' return a panel to them later. Panel 2's size is recorded again at the start of each
            ' drag.
            SetControlProperty()                                                        ' 操作パネル可変化
            StorePanelSize(1)
            StorePanelSize(2)                                                           ' 低解像度画面対応
            StorePanelSize(3)
            StorePanelSize(4)

        Catch exObj As Exception
            OpenTextData(IDENT_FZMAIN)
            Dim strTitle As String = GetText("ErrorTitle")
            Dim strMsg As String = GetText("ErrorMemory1") & vbCrLf & GetText("ErrorMemory2")
            ShowMsg(strTitle, strMsg, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' <summary>
    ''' Activated fires every time the form regains activation. The m_IsExecuted flag limits the
    ''' camera check, the date check and the start of measurement to the first activation only.
    ''' </summary>
    Private Sub FZ_OperationForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        If m_IsExecuted = False Then
            m_IsExecuted = True                                                         ' 他のフォームから戻ってきたときにフォーム状態がアクティブ化→メッセージ繰り返しを防止

            HideBackground(True, True)                                                  ' 低解像度用


            ' カメラの接続状態をチェックする
            If CheckCameraConnection() = False Then
                Dim strTitle As String = GetText("CameraTitle")
                Dim strMsg As String = GetText("CameraError2")
                ShowMsg(strTitle, strMsg, ConfirmForm.BUTTON_TYPE.OK, False)
            End If

            ' システム日時をチェックする
            If CheckSystemDate() = False Then
                Dim strTitle As String = GetText("ErrorTitle")
                Dim strMsg As String = GetText("ErrorTime1") & vbCrLf & GetText("ErrorTime2")
                ShowMsg(strTitle, strMsg, ConfirmForm.BUTTON_TYPE.OK, False)
            End If

            HideBackground(False)                                                       ' 低解像度用

            ' The code signal is set to 1 and measurement starts before the parallel I/O run
            ' output goes to 1. The Closed handler stops measurement first, then sets the code
            ' signal and then the run output back to 0.
            SetMeasureOut(1)                                                            ' コードシグナル   運転再開時にONに設定する
            ' Lists the unit names, sub text and icons together by combining the UnitFlowMode
            ' flags with Or.
            MeasureStart()
            RunOut(IDENT_PARALLELIO, 1)
            lstUnitList.Mode = UnitFlowMode.ShowName Or UnitFlowMode.ShowSubText Or UnitFlowMode.ShowIcon
        End If
    End Sub

    ''' <summary>
    ''' Stores the operation panel state before measurement stops. It then detaches every native
    ''' display by passing -1 or IntPtr.Zero, so the underlying library no longer draws into this
    ''' form's handles.
    ''' </summary>
    Private Sub FZ_OperationForm_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed

        SaveOperationPnl()
        MeasureStop()
        SetMeasureOut(0)                                                                ' コードシグナル
        RunOut(IDENT_PARALLELIO, 0)                                                     ' コード出力初期化 

        SetImageWindow(-1, IntPtr.Zero)                                                 ' ウィンドウ数可変 表示ウィンドウを閉じる(PanDA本体は全ウィンドウ始末できない)
        SetTextWindow(IntPtr.Zero)
        SetJudgeWindow(IntPtr.Zero, 0, 0, 0)
        SetTimeWindow(IntPtr.Zero, 0, 0, 0)

    End Sub

    Private Sub FZ_OperationForm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        btnFocusDummy.Focus()                                                           ' 親フォームのどこかをクリックするとアクティヴ枠が消えるのを防止する．ダミーボタンにフォーカスを移すことでアクティブ枠が消える
    End Sub

    ''' <summary>
    ''' Keeps the right edges of the scene-group and scene labels fixed while their text changes.
    ''' The edges are captured before the refresh, and each label's Left is then moved by its newly
    ''' measured text width. Example: lblScene at Left 800, Width 100 has right edge 900. If the new
    ''' text measures 60, Left becomes 840 and Width becomes 60.
    ''' </summary>
    Private Sub FZ_OperationForm_MeasureInit() Handles MeasureInit1.MeasureInit
        Dim sceneGroupRight As Integer = Me.lblSceneGroup.Left + Me.lblSceneGroup.Width
        Dim sceneRight As Integer = Me.lblScene.Left + Me.lblScene.Width

        ImageWindowLoad()

        ' A new measurement setup hides any error labels still showing and stops the logging-error
        ' timer, so errors from before the change do not stay on screen.
        If lblLogError.Visible Then lblLogError.Visible = False
        If lblPLCError.Visible Then lblPLCError.Visible = False

        If timLogging.Enabled Then timLogging.Enabled = False

        RefreshTextWindow()
        RefreshJudgeWindow()
        RefreshTimeWindow()

        ' MeasureString returns a Single width, which CInt rounds to whole pixels. The Graphics
        ' object is disposed once both labels are done.
        Dim g As Graphics = CreateGraphics()
        Dim w As Integer = CInt(g.MeasureString(lblSceneGroup.Text, lblSceneGroup.Font).Width)
        Me.lblSceneGroup.Left = sceneGroupRight - w
        Me.lblSceneGroup.Width = w

        w = CInt(g.MeasureString(lblScene.Text, lblScene.Font).Width)
        Me.lblScene.Left = sceneRight - w
        Me.lblScene.Width = w
        g.Dispose()

    End Sub

    ''' <summary>
    ''' The unit list is re-judged only when panel 1 and the control panel are both open. The
    ''' m_DisplayExecuted flag set here is what lets timPolling_Tick issue the next measurement.
    ''' </summary>
    Private Sub MeasureDisp1_MeasureDisp() Handles MeasureDisp1.MeasureDisp

        If m_pnlOpened(1) And m_pnlCtrlOpened Then JudgeUnitList()
        m_DisplayExecuted = True
    End Sub

    ''' <summary>
    ''' For a logging error, the label is shown or hidden according to blnErrorVisible, the error
    ''' time is stamped, and timLogging is started so the label can be cleared later. For a PLC link
    ''' error, the label follows blnErrorPLCVisible and its timer is restarted.
    ''' </summary>
    Private Sub ErrorProc1_ErrorProc(ByVal errorKind As FZ_PanDAForm.ErrorProc.ErrorKind) Handles ErrorProc1.ErrorProc
        Select Case errorKind
            Case FZ_PanDAForm.ErrorProc.ErrorKind.ImageLoggingError
                If blnErrorVisible Then
                    If Not lblLogError.Visible Then
                        lblLogError.Visible = True
                    End If
                Else
                    lblLogError.Visible = False
                End If
                m_ImageLoggingErrorTime = DateTime.Now
                timLogging.Enabled = True
            Case FZ_PanDAForm.ErrorProc.ErrorKind.PlcLinkError
                If blnErrorPLCVisible Then
                    lblPLCError.Visible = True
                Else
                    lblPLCError.Visible = False
                End If
                ' Disabling and then re-enabling the timer restarts its interval. The PLC label
                ' therefore stays up for a full interval after the most recent error, not after
                ' the first one.
                timPLCLinkError.Enabled = False
                timPLCLinkError.Enabled = True
        End Select
    End Sub

    Private Sub timLogging_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timLogging.Tick
        ' TimeSpan.Seconds is the 0–59 seconds component of the elapsed time since
        ' m_ImageLoggingErrorTime. It is not the total number of elapsed seconds.
        If (DateTime.Now - m_ImageLoggingErrorTime).Seconds >= 10 Then        '「ログファイルが書き込めません」を10秒間表示する 
            If blnErrorVisible Then
                If lblLogError.Visible Then lblLogError.Visible = False
            Else
                lblLogError.Visible = False
            End If
            timLogging.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hides the PLC link label and stops itself, so each error shows the label for one timer
    ''' interval.
    ''' </summary>
    Private Sub timPLCLinkError_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timPLCLinkError.Tick
        If blnErrorPLCVisible Then
            lblPLCError.Visible = False
        Else
            lblPLCError.Visible = False
        End If
        timPLCLinkError.Enabled = False
    End Sub

    ''' <summary>
    ''' A click on the detail-result area selects window 0, which is the "no single window active"
    ''' state in ImageWindow_Click.
    ''' </summary>
    Private Sub pnlDetailResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlDetailResult.Click
        ImageWindow_Click(0)
    End Sub

    Private Sub pnlDetailResult_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDetailResult.Paint
        RefreshTextWindow()
    End Sub

#End Region

#Region "シリアルコマンド関連"

    ''' <summary>
    ''' Each file command follows the same pattern: stop measurement, do the work, then restart
    ''' measurement whatever the outcome. A return value of 0 from the file function gives
    ''' SERIAL_OK, any other value gives SERIAL_ER_FAILED, and a call with no arguments gives
    ''' SERIAL_ER_ARGUMENT. The first argument is passed on as the file to use.
    ''' </summary>
    Private Sub scdSYSSAVE_SerialCommand(ByVal ioIdent As String, _
                                         ByVal argumentCount As Integer, _
                                         ByVal argumentVisual() As String, _
                                         ByRef result As Integer) Handles scdSYSSAVE.SerialCommand

        MeasureStop()                                                                   ' 計測工程を停止

        If argumentCount > 0 Then                                                       ' 引数がある時パラメータをシステムファイルに出力する
            ' The operation panel state is stored before the system file is written, so the save
            ' picks up the current panel settings.
            SaveOperationPnl()
            If SaveSystemDataFile(argumentVisual(0)) = 0 Then
                result = SERIAL_OK
            Else
                result = SERIAL_ER_FAILED
            End If
        Else
            result = SERIAL_ER_ARGUMENT
        End If

        MeasureStart()                                                                  ' 計測を再開

    End Sub

    ''' <summary>
    ''' On a successful load the panel setup sequence from the Load handler is run again. On failure
    ''' the current layout is left as it is.
    ''' </summary>
    Private Sub scdSYSLOAD_SerialCommand(ByVal ioIdent As String, _
                                         ByVal argumentCount As Integer, _
                                         ByVal argumentVisual() As String, _
                                         ByRef result As Integer) Handles scdSYSLOAD.SerialCommand

        MeasureStop()                                                                   ' 計測工程を停止

        If argumentCount > 0 Then                                                       ' 引数がある時パラメータをシステムファイルに取り込む
            If LoadSystemDataFile(argumentVisual(0)) = 0 Then
                ' 2013/01/18 追加　読込後の設定戻し
                InitOperationPnl()
                CalcPnl()
                SetPnlRestructuredA()
                SwitchPnlCtrlShowed()
                SetSizeWndPnl()
                result = SERIAL_OK
            Else
                result = SERIAL_ER_FAILED
            End If
        Else
            result = SERIAL_ER_ARGUMENT
        End If

        MeasureStart()                                                                  ' 計測を再開

    End Sub

    ''' <summary>
    ''' Same flow as SYSSAVE, but the data is written to a backup file.
    ''' </summary>
    Private Sub scdBKDSAVE_SerialCommand(ByVal ioIdent As String, _
                                         ByVal argumentCount As Integer, _
                                         ByVal argumentVisual() As String, _
                                         ByRef result As Integer) Handles scdBKDSAVE.SerialCommand

        MeasureStop()                                                                   ' 計測工程を停止

        If argumentCount > 0 Then                                                       ' 引数がある時パラメータをバックアップファイルに出力する
            SaveOperationPnl()
            If SaveBackupDataFile(argumentVisual(0)) = 0 Then
                result = SERIAL_OK
            Else
                result = SERIAL_ER_FAILED
            End If
        Else
            result = SERIAL_ER_ARGUMENT
        End If

        MeasureStart()                                                                  ' 計測を再開

    End Sub

    ''' <summary>
    ''' Same flow as SYSLOAD, but from a backup file, including the panel rebuild after a successful
    ''' load.
    ''' </summary>
    Private Sub scdBKDLOAD_SerialCommand(ByVal ioIdent As String, _
                                         ByVal argumentCount As Integer, _
                                         ByVal argumentVisual() As String, _
                                         ByRef result As Integer) Handles scdBKDLOAD.SerialCommand

        MeasureStop()                                                                   ' 計測工程を停止

        If argumentCount > 0 Then                                                       ' 引数がある時パラメータをバックアップファイルに取り込む
            If LoadBackupDataFile(argumentVisual(0)) = 0 Then
                ' 2013/01/18 追加　読込後の設定戻し
                InitOperationPnl()
                CalcPnl()
                SetPnlRestructuredA()
                SwitchPnlCtrlShowed()
                SetSizeWndPnl()
                result = SERIAL_OK
            Else
                result = SERIAL_ER_FAILED
            End If
        Else
            result = SERIAL_ER_ARGUMENT
        End If

        MeasureStart()                                                                  ' 計測を再開

    End Sub

    ''' <summary>
    ''' Takes no arguments. It stores the panel state, then writes the settings to flash, with the
    ''' result following SaveSettingToFlash's return value.
    ''' </summary>
    Private Sub scdDATASAVE_SerialCommand(ByVal ioIdent As String, _
                                          ByVal argumentCount As Integer, _
                                          ByVal argumentVisual() As String, _
                                          ByRef result As Integer) Handles scdDATASAVE.SerialCommand

        MeasureStop()                                                                   ' 計測工程を停止

        SaveOperationPnl()
        If SaveSettingToFlash() = 0 Then
            result = SERIAL_OK
        Else
            result = SERIAL_ER_FAILED
        End If

        MeasureStart()                                                                  ' 計測を再開

    End Sub


#Region "統合バージョン仕様追加"

    ''' <summary>
    ''' With no arguments this is a query. Windows 1–4 are scanned in order, and the first visible
    ''' window whose mode is Through, Freeze or LastNG decides the reply. Example: window 1 hidden
    ''' and window 2 visible in Freeze sends SERIAL_DISPCOND_FREEZE. If no window matches, mode
    ''' keeps its Integer default of 0 and "0" is sent. With an argument, the mode is set on all
    ''' windows. A negative count matches neither branch, and result is left as passed in.
    ''' </summary>
    Private Sub scdDISPCOND_SerialCommand(ByVal ioIdent As String, _
                             ByVal argumentCount As Integer, _
                             ByVal argumentVisual As String(), _
                             ByRef result As Integer) Handles scdDISPCOND.SerialCommand

        Dim mode As Integer
        If argumentCount = 0 Then
            '現在表示している画像の内、一枚目の画像のモードを適用
            For i As Integer = 1 To 4
                If wndImage(i).Visible = True And wndImage(i).ImageMode = IMG_MODE.Through Then
                    mode = SERIAL_DISPCOND_THROUGH
                    Exit For
                ElseIf wndImage(i).Visible = True And wndImage(i).ImageMode = IMG_MODE.Freeze Then
                    mode = SERIAL_DISPCOND_FREEZE
                    Exit For
                ElseIf wndImage(i).Visible = True And wndImage(i).ImageMode = IMG_MODE.LastNG Then
                    mode = SERIAL_DISPCOND_LASTNG
                    Exit For
                End If
            Next
            Call SendString(ioIdent, CStr(mode))
            result = SERIAL_OK
        ElseIf argumentCount > 0 Then
            Dim imgMode As IMG_MODE
            Dim argMode As Integer
            ' An argument that TryGetSerialArgument cannot parse is rejected before the mode
            ' mapping. Values outside the three known codes are rejected in the Case Else branch.
            If Not TryGetSerialArgument(argumentVisual(0), argMode) Then
                result = SERIAL_ER_ARGUMENT
                Exit Sub
            End If
            Select Case argMode
                Case SERIAL_DISPCOND_THROUGH
                    imgMode = IMG_MODE.Through
                Case SERIAL_DISPCOND_FREEZE
                    imgMode = IMG_MODE.Freeze
                Case SERIAL_DISPCOND_LASTNG
                    imgMode = IMG_MODE.LastNG
                Case Else
                    result = SERIAL_ER_ARGUMENT
                    Exit Sub
            End Select
            ' Passing all = True applies the mode to every window, not only the active one, and
            ' then updates the mode label.
            ChangeImageMode(imgMode, True)
            result = SERIAL_OK
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Sets ExitCode to -1 before closing, so whatever code reads ExitCode after Close sees a
    ''' screen transition. result is assigned after Close returns.
    ''' </summary>
    Private Sub scdSCRSWITCH_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdSCRSWITCH.SerialCommand

        ExitCode = -1                                                                   ' フォーム終了コードを「画面遷移」にセット
        Me.Close()
        result = SERIAL_OK

    End Sub

#End Region

#Region "操作パネル部"

    ''' <summary>
    ''' Goes through the same -1 screen-transition close, but only after the SwitchAdjust password
    ''' check passes.
    ''' </summary>
    Private Sub btnAdjustForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If PasswordEntry(PASSWORD_BIT.SwitchAdjust) = False Then Exit Sub
        ExitCode = -1                                                                   ' フォーム終了コードを「画面遷移」にセット
        Me.Close()

    End Sub

    ''' <summary>
    ''' Indexes 0–3 select one, two, four or thumbnail display. If the active window number is now
    ''' beyond what the layout shows, the selection falls back to window 0. Example: window 3
    ''' active, then two images chosen, gives 3 &gt; 2 and ImageWindow_Click(0). Thumbnail uses the
    ''' same limit of 4 as four images.
    ''' </summary>
    Private Sub cmbDispNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDispNum.SelectedIndexChanged

        If cmbDispNum.SelectedIndex = 0 Then
            ChangeNumOfDispImages(FZ_Main.DISP_NUM.OneImage)                            ' 1画面表示
            ChangeImageLayout(pnlImageWindow)
            If ActiveImageNo > 1 Then ImageWindow_Click(0)
        ElseIf cmbDispNum.SelectedIndex = 1 Then
            ChangeNumOfDispImages(FZ_Main.DISP_NUM.TwoImages)                            ' 2画面表示
            ChangeImageLayout(pnlImageWindow)
            If ActiveImageNo > 2 Then ImageWindow_Click(0)
        ElseIf cmbDispNum.SelectedIndex = 2 Then
            ChangeNumOfDispImages(FZ_Main.DISP_NUM.FourImages)                           ' 4画面表示
            ChangeImageLayout(pnlImageWindow)
            If ActiveImageNo > 4 Then ImageWindow_Click(0)
        Else
            ChangeNumOfDispImages(FZ_Main.DISP_NUM.Thumbnail)                           ' サムネイル表示
            ChangeImageLayout(pnlImageWindow)                                           ' ウィンドウレイアウト変更
            If ActiveImageNo > 4 Then ImageWindow_Click(0)
        End If
    End Sub

    ''' <summary>
    ''' The focus guard lets only a user click through. The code later in this method and in
    ''' ImageWindow_Click sets Checked itself, and those programmatic changes return here at once.
    ''' The other guards skip the handler before the windows exist and when window 0 is selected.
    ''' SetImageWindow(-1) selects position-detection mode and SetImageWindow(0) selects sub image
    ''' 0, for the active window or, with chkApplyAll, for windows 1–4.
    ''' </summary>
    Private Sub rdoPositionOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPositionOn.CheckedChanged
        'サブイメージのモードと画像との同期
        '0~4=>サブイメージ番号、表示 -1＝位置検出モード

        If rdoPositionOn.Focused = False And rdoPositionOff.Focused = False Then Exit Sub
        If wndImage(4) Is Nothing Then Exit Sub
        If ActiveImageNo = 0 Then Exit Sub
        If rdoPositionOn.Checked = True Then

            If chkApplyAll.Checked = False Then
                wndImage(ActiveImageNo).SetImageWindow(-1)
            Else
                For i As Integer = 1 To 4
                    wndImage(i).SetImageWindow(-1)
                Next
            End If

        Else
            If chkApplyAll.Checked = False Then
                wndImage(ActiveImageNo).SetImageWindow(0)
            Else
                For i As Integer = 1 To 4
                    wndImage(i).SetImageWindow(0)
                Next
            End If

        End If
        ' Re-reads SubNo from the active window, so the radios and combo show what the window
        ' actually accepted. Position mode always shows sub image 0 in the combo.
        If wndImage(ActiveImageNo).SubNo = -1 Then
            rdoPositionOn.Checked = True
            cmbSubImage.SelectedIndex = 0
        Else
            rdoPositionOff.Checked = True
            cmbSubImage.SelectedIndex = wndImage(ActiveImageNo).SubNo
        End If

        UnitListSetFocus(wndImage(ActiveImageNo).UnitNo, True, False)
        wndImage(0).SetImageWindow(wndImage(ActiveImageNo))
    End Sub

    ''' <summary>
    ''' Follows the same guards and the same apply-to-one-or-all rule as the position radios.
    ''' Choosing a sub image always leaves position mode, and window 0 is refreshed from the active
    ''' window afterwards.
    ''' </summary>
    Private Sub cmbSubImage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSubImage.SelectedIndexChanged
        'サブイメージのモードと画像との同期

        If cmbSubImage.Focused = False Then Exit Sub
        If wndImage(4) Is Nothing Then Exit Sub
        If ActiveImageNo = 0 Then Exit Sub

        If chkApplyAll.Checked = False Then
            wndImage(ActiveImageNo).SetImageWindow(cmbSubImage.SelectedIndex)
        Else
            For i As Integer = 1 To 4
                wndImage(i).SetImageWindow(cmbSubImage.SelectedIndex)
            Next
        End If
        rdoPositionOn.Checked = False
        rdoPositionOff.Checked = True
        wndImage(0).SetImageWindow(wndImage(ActiveImageNo))

    End Sub

    Private Sub lstUnitList_ItemButtonClick(ByVal item As FZ_CustomControl.UnitFlowItem) Handles lstUnitList.ItemButtonClick
        If item.UnitNo > 0 Then                                                         ' ユニット番号が0の場合はフッターのため処理しない
            ShowProcItemWindow(item.UnitNo)                                             ' 処理項目設定ウィンドウを開く
        End If
    End Sub

    ''' <summary>
    ''' Issues one non-blocking Measure per completed display. MeasureDisp1 sets m_DisplayExecuted,
    ''' and this tick clears it before measuring, so a new measurement waits until the previous
    ''' result has been shown.
    ''' </summary>
    Private Sub timPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timPolling.Tick

        If m_DisplayExecuted = True Then
            m_DisplayExecuted = False
            Measure(FZ_PanDAForm.FZ_PanDAForm.MeasureWait.NoWait)
        End If
    End Sub

    ''' <summary>
    ''' Opens the processing-item window for the unit shown in the clicked window. This also applies
    ''' to window 0, which receives only button clicks.
    ''' </summary>
    Private Sub ImageButton_Click(ByVal WindowNo As Integer)
        ShowProcItemWindow(wndImage(WindowNo).UnitNo)
    End Sub

    ''' <summary>
    ''' Does nothing until window 4 exists. Otherwise it clears the Active flag on the previous
    ''' window and on window 0, records the new number, and when that number is not 0 it marks the
    ''' new window and window 0 active and copies the window's mode, unit focus and sub-image state
    ''' into window 0 and the panel controls.
    ''' </summary>
    Private Sub ImageWindow_Click(ByVal WindowNo As Integer)
        If wndImage(4) Is Nothing Then Exit Sub                                         ' 一度もイベントが発生していない場合は処理終了

        If ActiveImageNo <> 0 Then                                                      ' 全画面表示でない場合のアクティブイメージ切り替え時処理
            wndImage(ActiveImageNo).Active = False
            wndImage(0).Active = False
        End If
        ActiveImageNo = WindowNo                                                        ' 現在選択されているイメージウィンドウを記録
        ' Loads the FZMAIN text table so the GetText calls below resolve the button and mode
        ' labels.
        OpenTextData(IDENT_FZMAIN)

        If ActiveImageNo <> 0 Then                                                      ' 全画面表示でない場合のアクティブイメージ切り替え時処理

            wndImage(ActiveImageNo).Active = True
            wndImage(0).Active = True
            ChangeImageMode(wndImage(ActiveImageNo).ImageMode)                          ' イメージモードの変更
            wndImage(0).SetImageWindow(wndImage(ActiveImageNo))

            UnitListSetFocus(wndImage(ActiveImageNo).UnitNo, True, False)
            UnitListSelectedDisplay()
            If wndImage(ActiveImageNo).SubNo = -1 Then
                rdoPositionOn.Checked = True
                cmbSubImage.SelectedIndex = 0
            Else
                rdoPositionOff.Checked = True
                cmbSubImage.SelectedIndex = wndImage(ActiveImageNo).SubNo
            End If
            btnPanel2.Text = GetText("OpePnlBtnDetail")
        Else
            btnPanel2.Text = GetText("OpePnlBtnDetailActive")

            ' Shows the mode label from window 1 while window 0 is selected. Through shows its own
            ' label, and every other mode, LastNG included, shows the Freeze label.
            Select Case wndImage(1).ImageMode                                           ' ダミーイメージウィンドウ０を作ったので、全画面表示中の画像モードは１へ移動
                Case IMG_MODE.Through
                    lblImgMode.Text = GetText("MenuThrough")
                Case Else
                    lblImgMode.Text = GetText("MenuFreeze")
            End Select
        End If

        ' IIf returns an Object, which is converted to Boolean here. The apply-all, position and
        ' sub-image controls are usable only while a window 1–4 is selected.
        Dim windowSelected As Boolean = IIf(ActiveImageNo = 0, False, True)
        chkApplyAll.Enabled = windowSelected
        rdoPositionOn.Enabled = windowSelected
        rdoPositionOff.Enabled = windowSelected
        cmbSubImage.Enabled = windowSelected
        SetLblActiveViewNo(ActiveImageNo)
    End Sub

    ''' <summary>
    ''' Each layout button needs the ChangeLayout password before its panel action runs.
    ''' </summary>
    Private Sub btnPanelCtrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanelCtrl.Click
        If PasswordEntry(PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
        PnlCtrlOnButton()
    End Sub

    Private Sub btnPanel0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel0.Click
        If PasswordEntry(PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
        PreviewOnButton()
    End Sub

    Private Sub btnPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel1.Click
        If PasswordEntry(PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
        FlowOnButton()
    End Sub

    ''' <summary>
    ''' A press is accepted only below the top of panel 2 (m_pnlPosY(2)). The grip position is
    ''' recorded in the same coordinates, and the panel size is saved so a refused password can undo
    ''' the drag.
    ''' </summary>
    Private Sub btnPanel2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel2.MouseDown

        If e.Y + m_pnlPosY(2) > 0 Then
            m_pnlFgMouseDown = True                                                     ' パネル移動中のフラグをセット
            m_pnlPosMouseDownY = e.Y + m_pnlPosY(2)                                     ' パネルの上部を基準点，マウスカーソル位置をグリップ位置として記録
            StorePanelSize(2)
        End If
    End Sub

    ''' <summary>
    ''' While panel 2 is open and being dragged, the layout is recalculated only when the distance
    ''' from the grip is a multiple of 10, which thins the redraws. Example: grip 200, pointer at
    ''' 180 gives 20 and redraws. At 185 it gives 15 and is skipped.
    ''' </summary>
    Private Sub btnPanel2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel2.MouseMove

        Dim pos_to_Y As Integer = m_pnlPosY(2) + e.Y
        If pos_to_Y > 0 Or pos_to_Y < m_pnlSumHeight + 0 Then
            If m_pnlOpened(2) AndAlso m_pnlFgMouseDown = True Then
                Dim pnl_move_Y As Integer = m_pnlPosMouseDownY - pos_to_Y
                If pnl_move_Y Mod 10 = 0 Then                                           ' 10単位に間引きを行う
                    CalcPnlMove(e.Y)
                    SetPnlRestructuredB()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' On release, a movement under 3 px either way counts as a click, which opens the detail panel
    ''' after the password check. A larger movement commits the drag. A refused password restores
    ''' the size saved at MouseDown. Example: grip 200, release 198 gives 2 and is treated as a
    ''' click.
    ''' </summary>
    Private Sub btnPanel2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel2.MouseUp

        If m_pnlFgMouseDown = False Then Exit Sub

        Dim pos_to_Y As Integer = m_pnlPosY(2) + e.Y
        Dim pnl_move_Y As Integer = m_pnlPosMouseDownY - pos_to_Y

        If pos_to_Y > 0 Or pos_to_Y < m_pnlSumHeight + 0 Then
            m_pnlFgMouseDown = False
            If pnl_move_Y < 3 And pnl_move_Y > -3 Then
                If PasswordEntry(PASSWORD_BIT.ChangeLayout) = True Then
                    DetailOnButton()
                Else
                    RestorePanelSize(2)
                    SetPnlRestructuredB()
                End If

            ElseIf pnl_move_Y >= 3 Or pnl_move_Y <= -3 Then
                If PasswordEntry(PASSWORD_BIT.ChangeLayout) = True Then
                    CalcPnlMove(e.Y)
                Else
                    RestorePanelSize(2)
                End If
                SetPnlRestructuredB()
            End If
        End If
    End Sub

    Private Sub btnPanel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel3.Click
        If PasswordEntry(PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
        WindowNaviOnButton()
    End Sub

    Private Sub btnPanel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel4.Click

        ' While panel 4 is open, closing it needs the ChangeLayout password; opening it needs the
        ' ToolBox password.
        If m_pnlOpened(4) Then
            If PasswordEntry(PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
        Else
            If PasswordEntry(PASSWORD_BIT.ToolBox) = False Then Exit Sub
        End If
        AdjustmentOnButton()
    End Sub

#End Region

#End Region

#Region "内部プロシージャ"

    ' バックグラウンド表示
    Private Sub HideBackground(ByVal flag As Boolean, Optional ByVal screen_all As Boolean = False)

    End Sub


    ''' <summary>
    ''' Sets the nonstop-adjustment flag explicitly. The overload with no arguments toggles it. Both
    ''' refresh the button text afterwards so it matches the flag.
    ''' </summary>
    Private Sub SetNonstopAdjustment(ByVal flag As Boolean)
        m_fgNonstopAdjustment = flag
        SetStringBtnNonstop()
    End Sub

    Private Sub SetNonstopAdjustment()
        If IsNonstopAdjustment() Then
            m_fgNonstopAdjustment = False
        Else
            m_fgNonstopAdjustment = True
        End If
        SetStringBtnNonstop()
    End Sub

    Private Function IsNonstopAdjustment() As Boolean
        Return m_fgNonstopAdjustment
    End Function

    ' メニュー・ラベルの文字列を設定する
    Friend Sub SetupMenuLabel()
        ' The combo items are appended, so each call adds another full set. Setting SelectedIndex
        ' to 0 raises cmbDispNum's SelectedIndexChanged handler, which applies the one-image
        ' layout.
        OpenTextData(IDENT_FZMAIN)
        lblOperatingMsg.Text = GetText("StsOperating")
        btnPanel0.Text = GetText("OpePnlBtnPreview")
        btnPanel1.Text = GetText("OpePnlBtnFlow")
        btnPanel2.Text = GetText("OpePnlBtnDetail")
        btnPanel3.Text = GetText("OpePnlBtnWndNavi")
        lblImgLayout.Text = GetText("MenuDisplayNumber")
        cmbDispNum.Items.Add(GetText("MenuOneImage"))
        cmbDispNum.Items.Add(GetText("MenuTwoImages"))
        cmbDispNum.Items.Add(GetText("MenuFourImages"))
        cmbDispNum.Items.Add(GetText("MenuThumbnail"))
        cmbDispNum.SelectedIndex = 0
        lblActiveView.Text = GetText("ImageDisplayActive")
        lblActiveViewNo.Text = GetText("ImageDisplayActive0")
        chkApplyAll.Text = GetText("ImageDisplayApplyAll")
        lblImageModeMsg.Text = GetText("MenuImageMode")
        lblSubImageMsg.Text = GetText("ImageDisplaySubImage")
        lblPosition.Text = GetText("MenuPositionView")
        ' The loop runs from 0 to ViewSubImageCount inclusive, giving ViewSubImageCount + 1
        ' entries. Each entry's index equals the SubNo that is written to
        ' cmbSubImage.SelectedIndex.
        For i As Integer = 0 To ViewSubImageCount
            cmbSubImage.Items.Add(GetText("ImgaeDisplaySubImgNo") & CStr(i))
        Next
        cmbSubImage.SelectedIndex = 0
        btnPanel4.Text = GetText("OpePnlBtnAdjustment")
        lblLogError.Text = GetText("ErrorLogging")
        lblPLCError.Text = GetText("ErrorPLCLink")
    End Sub

    ' イメージモード表示を更新する
    Private Sub SetImageModeControl(ByVal mode As IMG_MODE)
        ' Any mode other than Through or Freeze is labelled as LastNG.
        OpenTextData(IDENT_FZMAIN)
        Select Case mode
            Case IMG_MODE.Through
                lblImgMode.Text = GetText("MenuThrough")
            Case IMG_MODE.Freeze
                lblImgMode.Text = GetText("MenuFreeze")
            Case Else
                lblImgMode.Text = GetText("MenuLastNG")
        End Select
    End Sub

    ' イメージモードを変更する
    Friend Sub ChangeImageMode(ByVal mode As IMG_MODE, Optional ByVal all As Boolean = False)
        ' Applies the mode to the windows first (all of them when all is True) and then updates
        ' the mode label to match.
        SetWndImageMode(mode, all)
        SetImageModeControl(mode)
    End Sub

#End Region

End Class
