' Runs a small strip of buttons whose right and bottom edges are pinned at x = 1024 and y = 768.
' The strip collapses to a single toggle button or expands to show capture, backlight-off and
' line-switch buttons. On load it reads the capture and startup settings, picks the collapsed or
' expanded size from the startup state and lays the panel out. It then hides itself unless
' GetCoreRANo returns 0. Every size change sets m_PnlSize first and calls UpdatePnlLayout second,
' because the layout reads that field rather than taking a parameter. Error events from ErrorProc1
' are filtered, and the remaining ones stop measurement, show a modal message, raise the parallel
' error output and restart measurement.
Imports FZ_PanDAForm
Imports FZ_CustomControl
Imports FZ_PanDASupport

Public Class FZ_AppMgrForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    ''' <summary>
    ''' Expanded width of both the form and pnlForm; the expanded button positions are computed from
    ''' it, e.g. 294 - 80 - 25 = 189 for btnLcdOff when all three buttons show.
    ''' </summary>
    Private Const APPMGR_WIDTH_MAX As Integer = 294
    ''' <summary>
    ''' Also used as a right-side offset when placing buttons in LayoutPnlButtons.
    ''' </summary>
    Private Const APPMGR_HEIGHT As Integer = 40


    ''' <summary>
    ''' Loaded in the Load handler; btnCapture_Click loads its own Captuer_SystemData instead of
    ''' reading this field.
    ''' </summary>
    Private CaptureSysData As New Captuer_SystemData
    ''' <summary>
    ''' Its MeasureManagerState decides at startup whether the panel opens collapsed (0) or expanded
    ''' (any other value).
    ''' </summary>
    Private StartupSysData As New Startup_SystemData

    ''' <summary>
    ''' Read by UpdatePnlLayout to choose the layout; starts at MAX, but Load overwrites it before
    ''' the first layout.
    ''' </summary>
    Private m_PnlSize As PNL_SIZE = PNL_SIZE.MAX
    Private m_IsOpenErrorDlg As Boolean = False
    ''' <summary>
    ''' Toggled by btnLine_Click; because it starts at 1, the first click selects 0.
    ''' </summary>
    Private m_CurrentCoreRANo As Integer = 1

    Public Sub New()
        ' The default setting is applied right after the designer controls exist and before Load
        ' runs.
        MyBase.New()

        '
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        '
        InitializeComponent()

        ' デフォルト設定を読む
        SystemDataManager.Instance.SetDefaultPanDASetting()

    End Sub

    '
    ' 唯一のアプリケーション オブジェクトのインスタンスを作成します。
    '
    Public Shared Sub Main()
        ' Runs the form's default instance, so Load, the button handlers and ErrorProc1 all act on
        ' this one object.
        Application.Run(FZ_AppMgrForm)

    End Sub

    Private Sub FZ_AppMgrForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This position lasts only until UpdatePnlLayout below pins the form to the 1024 x 768
        ' corner.
        Me.Location = New Point(0, 728)

        '-------------------------------------------
        'メニュー文字列設定
        '-------------------------------------------
        SetupMenuLabel()


        '********************************
        'システムデータオブジェクト生成
        '********************************
        CaptureSysData.Load()   '画像損失ブロックオブジェクト
        StartupSysData.Load()   'システム設定オブジェクト

        '********************************
        'サイズ変更
        '********************************
        If StartupSysData.MeasureManagerState = 0 Then
            'Min
            SetPnlSize(PNL_SIZE.MIN)
        Else
            'Max
            SetPnlSize(PNL_SIZE.MAX)
        End If
        ' Must follow SetPnlSize because UpdatePnlLayout branches on m_PnlSize; expanded, it
        ' leaves a 294 x 40 form at (730, 728).
        UpdatePnlLayout()

        '********************************
        'フォームを非表示
        '********************************
        'CoreRA1モニタ(0)以外のときは非表示にする
        If FZ_PanDAForm.FZ_PanDAForm.GetCoreRANo() <> 0 Then
            ' Shrinks the form to nothing and moves it off-screen instead of closing it, so the
            ' message loop started in Main keeps running.
            Me.Height = 0
            Me.Width = 0
            Me.Location = New Point(-100, -100)
        End If
    End Sub

    '
    Private Sub btnPnlSizeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPnlSizeChange.Click
        ' Flips the state first, because the layout call below reads it.
        ChangePnlSize()

        'パネルの移動とサイズ変更
        UpdatePnlLayout()

    End Sub

    'キャプチャボタンクリック時のハンドラ
    Private Sub btnCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCapture.Click

        Dim captureSys As Captuer_SystemData = New Captuer_SystemData()
        captureSys.Load()

        ' Milliseconds in the timestamp keep two captures taken within the same second from
        ' sharing a name.
        Dim fileName As String = DateTime.Now.ToString("yyyy-MM-dd_HH-mm-ss-fff") + ".bmp"
        Dim dirName As String = captureSys.captureDirectory
        ' Adds a trailing separator so the file name is not joined onto the last folder name.
        If dirName.EndsWith("\") = False Then
            dirName = dirName + "\"
        End If
        ' Any nonzero result from ScreenCapture is treated as failure.
        If ScreenCapture(dirName + fileName) <> 0 Then
            ' Opens FZ-Sub again because ShowMessageDlgCoreRAError opens the main text set, and
            ' the keys below belong to FZ-Sub.
            OpenTextData("FZ-Sub")
            Dim dlg As New SubConfirmForm(GetText("CaptureErrorTitle"), SubConfirmForm.BUTTON_TYPE.OK)
            dlg.Message = GetText("CaptureError1") + vbCrLf + GetText("CaptureError2")
            dlg.ShowDialog()
            dlg.Dispose()
        End If
    End Sub

    Private Sub btnLcdOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLcdOff.Click
        'バックライトボタンクリック時のハンドラ
        Dim lcdDlg As New PowerOffLDCForm()

        ' LCDバックライトを消して「バックライトを戻す」フォームを表示します。
        If lcdDlg.ShowDialog() = DialogResult.OK Then
            Dim backLightDlg As New BackLightForm()
            ' LCDバックライトを消します。
            SetLcdBacklight(0)
            ' The backlight is switched off only after OK in the first dialog, and this modal form
            ' then blocks until it is closed.
            backLightDlg.ShowDialog()
            backLightDlg.Dispose()

        End If
        ' Disposed on both paths, whether or not OK was chosen.
        lcdDlg.Dispose()

    End Sub

    '-------------------------------------------
    'Line イルミボタンクリック時のハンドラ
    '-------------------------------------------
    Private Sub btnLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLine.Click
        'CoreRA1:0, CoreRA2:1

        If m_CurrentCoreRANo = 0 Then
            ' Only 0 becomes 1; any other value, including 1, becomes 0.
            m_CurrentCoreRANo = 1
        Else
            m_CurrentCoreRANo = 0
        End If
        FZ_PanDAForm.FZ_PanDAForm.SetCurrentCoreRA(m_CurrentCoreRANo)
    End Sub

    '
    Friend Sub SetupMenuLabel()
        ' Called from Load before the system data is read; all three labels come from the FZ-Sub
        ' text set.
        OpenTextData("FZ-Sub")
        btnCapture.Text = GetText("BtnCapture")
        btnLcdOff.Text = GetText("BtnLcdOff")
        btnLine.Text = GetText("BtnLine")
    End Sub

    Private Function GetPnlSize() As PNL_SIZE
        Return m_PnlSize
    End Function

    Private Sub SetPnlSize(ByVal size As PNL_SIZE)
        m_PnlSize = size
    End Sub

    ''' <summary>
    ''' Only MIN and MAX are handled; any other PNL_SIZE value leaves the state unchanged.
    ''' </summary>
    Private Sub ChangePnlSize()

        'フラグ
        Select Case GetPnlSize()
            Case PNL_SIZE.MIN
                SetPnlSize(PNL_SIZE.MAX)
            Case PNL_SIZE.MAX
                SetPnlSize(PNL_SIZE.MIN)
        End Select

    End Sub

    '-------------------------------------------
    'AppMagr上のボタンレイアウト
    '-------------------------------------------
    Private Sub LayoutPnlButtons()
        ' The button set depends on two inputs, a single CoreRA or more, and whether the
        ' illumination type is 0. btnLcdOff shows only for type 0, btnLine only with more than one
        ' CoreRA, and btnCapture in every case.
        Dim count As Integer = FZ_PanDAForm.FZ_PanDAForm.GetCoreRACount()
        Dim IlluminationType As Integer = FZ_FormBase.FZ_FormBase.GetSystemInfo(FZ_FormBase.FZ_FormBase.SystemInfoKind.IlluminationType)

        If count = 1 Then
            If IlluminationType = 0 Then
                'Capture & LCDOff 表示
                'Line 非表示
                btnCapture.Visible = True
                btnLcdOff.Visible = True
                btnLine.Visible = False

                'ボタン配置
                btnLcdOff.Location = New Point(pnlForm.Width - btnCapture.Width - APPMGR_HEIGHT, 5)
                btnCapture.Location = New Point(pnlForm.Width - btnCapture.Width - btnLcdOff.Width - 70, 5)
            Else
                'Capture 表示
                'Line & LCDOff 非表示
                btnCapture.Visible = True
                btnLcdOff.Visible = False
                btnLine.Visible = False

                'ボタン配置
                btnCapture.Location = New Point(pnlForm.Width - btnCapture.Width - APPMGR_HEIGHT, 5)
            End If
        Else
            If IlluminationType = 0 Then
                'Capture & LCDOff & Line
                '全てのボタンを表示
                btnCapture.Visible = True
                btnLcdOff.Visible = True
                btnLine.Visible = True
                ' Sizes are forced to 80 x 30 only in this branch; with pnlForm 294 wide the
                ' buttons land at x = 189, 104 and 19, from right to left.
                btnLcdOff.Size = New Size(80, 30)
                btnCapture.Size = New Size(80, 30)
                btnLine.Size = New Size(80, 30)

                btnLcdOff.Location = New Point(pnlForm.Width - btnCapture.Width - 25, 5)
                btnCapture.Location = New Point(pnlForm.Width - btnCapture.Width - btnLcdOff.Width - 30, 5)
                btnLine.Location = New Point(pnlForm.Width - btnCapture.Width - btnLcdOff.Width - btnLine.Width - 35, 5)
            Else
                'Capture & Line 表示
                'LCDOff 非表示
                btnCapture.Visible = True
                btnLcdOff.Visible = False
                btnLine.Visible = True
                btnCapture.Location = New Point(pnlForm.Width - btnLine.Width - APPMGR_HEIGHT, 5)
                btnLine.Location = New Point(pnlForm.Width - btnCapture.Width - btnLine.Width - 70, 5)
            End If
        End If
    End Sub

    '-------------------------------------------
    'AppMagr上のボタンレイアウト
    '-------------------------------------------
    Private Sub UpdatePnlLayout()

        Select Case GetPnlSize()
            Case PNL_SIZE.MIN
                ' Collapsed, the form and panel shrink to the toggle button's width, and the other
                ' buttons are hidden and parked at the origin.
                Me.Width = btnPnlSizeChange.Width
                Me.Height = APPMGR_HEIGHT

                pnlForm.Width = btnPnlSizeChange.Width
                pnlForm.Height = APPMGR_HEIGHT

                btnPnlSizeChange.Text = "<"
                btnPnlSizeChange.Location = New Point(0, 0)
                ' Hidden here; the MAX path makes them visible again through LayoutPnlButtons.
                btnCapture.Visible = False
                btnLcdOff.Visible = False
                btnLine.Visible = False
                btnCapture.Location = New Point(0, 0)
                btnLcdOff.Location = New Point(0, 0)
                btnLine.Location = New Point(0, 0)
            Case PNL_SIZE.MAX
                Me.Width = APPMGR_WIDTH_MAX
                Me.Height = APPMGR_HEIGHT

                pnlForm.Width = APPMGR_WIDTH_MAX
                pnlForm.Height = APPMGR_HEIGHT
                btnPnlSizeChange.Text = ">"

                ' Keeps the toggle at the panel's right edge, so on screen it sits at x = 1024
                ' minus its width in both states.
                btnPnlSizeChange.Location = New Point(pnlForm.Width - btnPnlSizeChange.Width, 0)

                ' Only the expanded branch calls this, since its positions rely on pnlForm already
                ' being 294 wide.
                LayoutPnlButtons()
        End Select


        '表示位置固定化
        Me.Location = New Point(1024 - Me.Width, 768 - Me.Height)

    End Sub


    '-------------------------------------------
    'エラーハンドリング
    '-------------------------------------------
    '
    Private Sub ErrorProc1_ErrorProc(ByVal errorKind As FZ_PanDAForm.ErrorProc.ErrorKind) Handles ErrorProc1.ErrorProc

        ' CoreRAStartError and CoreRAInternalError fall into empty cases and are ignored; every
        ' other kind shows the dialog, and DoEvents then handles pending messages.
        Select Case errorKind
            Case FZ_PanDAForm.ErrorProc.ErrorKind.CoreRAStartError            'CoreRAがアクティブになるまでのエラー
            Case FZ_PanDAForm.ErrorProc.ErrorKind.CoreRAInternalError
            Case Else
                ShowMessageDlgCoreRAError(errorKind)
                Application.DoEvents()
        End Select

    End Sub

    '--------------------------------------------------
    'エラーメッセージダイアログを表示する
    '--------------------------------------------------
    Friend Sub ShowMessageDlgCoreRAError(ByVal errorKind As FZ_PanDAForm.ErrorProc.ErrorKind)

        ' Measurement stays stopped while the modal dialog is open and is restarted by
        ' MeasureStart at the end, for every error kind.
        MeasureStop()

        'テキスト取得
        OpenTextData(FZ_SharedClass.IDENT_FZMAIN)

        Dim dlg As New SubConfirmForm(GetText("ErrorTitle"), SubConfirmForm.BUTTON_TYPE.OK)

        Select Case errorKind
            Case FZ_PanDAForm.ErrorProc.ErrorKind.CameraError 'CoreRA エラー　すでに計測中に起きているエラー
                dlg.Message = GetText("ErrorCamera1")

            Case FZ_PanDAForm.ErrorProc.ErrorKind.IllumConError
                dlg.Message = GetText("ErrorParallel")

            Case FZ_PanDAForm.ErrorProc.ErrorKind.FanError
                dlg.Message = GetText("ErrorFan")

            Case FZ_PanDAForm.ErrorProc.ErrorKind.CameraChanged
                dlg.Message = GetText("ErrorCameraChange1") + vbCrLf + GetText("ErrorCameraChange2")

            Case FZ_PanDAForm.ErrorProc.ErrorKind.DataLoadError
                dlg.Message = GetText("ErrorDataLoad1") + vbCrLf + GetText("ErrorDataLoad2") + vbCrLf + GetText("ErrorDataLoad3")

            Case Else
                dlg.Message = GetText("ErrorSystem")

        End Select

        'エラーメッセージ表示時にパラレル出力をONにする
        FZ_FormBase.FZ_FormBase.PutPort("ParallelIo", FZ_SharedClass.PORT_ERROR, 1)

        ' The error output was set to 1 just before this and stays on while the dialog is shown.
        dlg.ShowDialog()


        'IL制御エラーの場合、ILをOFFする
        If errorKind = FZ_PanDAForm.ErrorProc.ErrorKind.IllumConError Then
            ' Only for IllumConError is the port reset to 0 after the dialog, and only if
            ' IoInitialize returns 0; for the other kinds the output is left at 1.
            If FZ_FormBase.FZ_FormBase.IoInitialize("ParallelIo") = 0 Then
                FZ_FormBase.FZ_FormBase.PutPort("ParallelIo", FZ_SharedClass.PORT_ERROR, 0)      'ILをOFF
            End If
        End If


        dlg.Dispose()

        MeasureStart()

    End Sub
End Class
