' Runs the operation screen: it lays out a fixed 1024x768 form, builds five image-window controls,
' starts measurement and parallel output on first activation, and releases them again on close.
' Window 0 mirrors whichever of windows 1–4 is active, and the click, sub-image and display-count
' handlers all go through ActiveImageNo and wndImage to keep it in step. Serial commands are
' handled here too: each load or save command stops measurement, does its work, reports a SERIAL_
' code through the ByRef result and then restarts measurement. After a successful load, the panel
' layout is rebuilt through InitOperationPnl, CalcPnl and SetPnlRestructuredA, as at startup.
' Error labels are shown by ErrorProc1 events and hidden again by their timers.
Imports FZ_PanDAForm
Imports FZ_PanDASupport
Imports FZ_Main


Partial Public Class FZ_SimpleOperationForm
  Inherits FZ_MainForm

#Region "変数宣言"
  'エラー表示

#End Region

#Region "FZ_SimpleOperationForm_Load イベント"
  ' 機能：Loadイベント
  Private Sub FZ_SimpleOperationForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' Any exception during setup is caught below and reported as a memory error message, so the
    ' form still opens.
    Try

      Me.SuspendLayout()

      Me.Location = New Point(0, 0)
      Me.Size = New Size(1024, 768)

      Me.pnlForm.Size = New Size(1024, 768)
      Me.pnlForm.Location = New Point(0, 0)

      Me.AutoScroll = False
      ' On Windows CE the form has no border or control box, so it covers the screen. Elsewhere it
      ' gets a fixed single border with a control box.
      If (Environment.OSVersion.Platform = PlatformID.WinCE) Then
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.ControlBox = False
      Else
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.ControlBox = True
      End If

      SetupMenuLabel()

      'ImageWindowControl生成
      ReDim Me.wndImage(4)
      ' Windows are created with their own index 0–4. Window 0 gets no click handler because it
      ' only displays a copy of the active window (see ImageWindow_Click).
      For i As Integer = 0 To 4
        wndImage(i) = New FZ_PanDASupport.ImageWindowControl(i, Me.pnlImageWindow, Me.ButtonImageList)

        If i <> 0 Then
          AddHandler wndImage(i).Image_Click, AddressOf ImageWindow_Click
        End If
      Next

      '処理部
      Call UnitListInitialize(Me.pnlFlow)

      'テキストウインドウの準備
      Call FZ_PanDAForm.FZ_PanDAForm.SetTextWindow(Me.pnlDetailResult.Handle)

      '運転画面 パネル関係
      Call InitOperationPnl()    'パネル関係の初期設定
      Call SetShortcutButtons() 'ショートカットボタン設定
      Call CalcPnl()             '各パネルの可視と不可視の条件を指定
      Call SetPnlRestructuredA()
      Call SetSizeWndPnl()

      Call SwitchPnlCtrlShowed() '(設定の精査を含む)

      ' A nonzero GetCoreRANo turns the status panel blue (RGB 0,128,255). Otherwise the panel
      ' keeps its designer colour.
      If FZ_PanDAForm.FZ_PanDAForm.GetCoreRANo() <> 0 Then
        pnlStatus.BackColor = System.Drawing.Color.FromArgb(0, 128, 255)
      End If

      Me.ResumeLayout()

      ' Control properties are applied after layout has resumed.
      Call SetControlProperty()

    Catch ex As Exception

      ' The FZMAIN text table is opened first so that GetText can resolve the error title and
      ' message keys.
      Me.OpenTextData(FZ_SharedClass.IDENT_FZMAIN)

      Dim strTitle As String
      Dim strVisual As String
      strTitle = Me.GetText("ErrorTitle")
      strVisual = Me.GetText("ErrorMemory1") & vbCrLf & Me.GetText("ErrorMemory2")

      Call FZ_SharedClass.ShowMsg(strTitle, strVisual, ConfirmForm.BUTTON_TYPE.OK, False)

    End Try

  End Sub
#End Region

#Region "FZ_SimpleOperationForm_Activated イベント"
  ' 機能：Activatedイベント
  Private Sub FZ_SimpleOperationForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
    ' m_IsExecuted is set before any message box is shown, so the re-activation caused by closing
    ' those dialogs skips this block. Startup therefore runs once only.
    If m_IsExecuted = False Then
      m_IsExecuted = True

      Call HideBackground(True, True)

      ' The camera and date checks only warn the user. Measurement is still started below whatever
      ' they return.
      If CheckCameraConnection() = False Then
        Dim strTitle As String = Me.GetText("CameraTitle")
        Dim strVisual As String = Me.GetText("CameraError2")
        FZ_SharedClass.ShowMsg(strTitle, strVisual, ConfirmForm.BUTTON_TYPE.OK, False)
      End If

      If CheckSystemDate() = False Then
        Dim strTitle As String = Me.GetText("ErrorTitle")
        Dim strVisual As String = Me.GetText("ErrorTime1") & vbCrLf & Me.GetText("ErrorTime2")
        FZ_SharedClass.ShowMsg(strTitle, strVisual, ConfirmForm.BUTTON_TYPE.OK, False)
      End If
      Call HideBackground(False)
      ' Output is enabled, then measurement starts, then parallel I/O goes on. The Closed handler
      ' stops measurement first, then turns parallel I/O off, then disables output.
      Call FZ_PanDAForm.FZ_PanDAForm.SetMeasureOut(1)
      Call FZ_PanDAForm.FZ_PanDAForm.MeasureStart()
      Call RunOut(FZ_SharedClass.IDENT_PARALLELIO, 1)

    End If
  End Sub

#End Region

  ''' <summary>
  ''' SaveOperationPnl runs first, while the panels still hold their current state. Afterwards the
  ''' measurement side is handed -1 and IntPtr.Zero so it no longer draws into the handles of this
  ''' closing form.
  ''' </summary>
  Private Sub FZ_SimpleOperationForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
    Call SaveOperationPnl()

    '計測停止
    Call FZ_PanDAForm.FZ_PanDAForm.MeasureStop()

    '外部出力の終了
    Call FZ_FormBase.FZ_FormBase.RunOut(FZ_SharedClass.IDENT_PARALLELIO, 0)
    Call FZ_PanDAForm.FZ_PanDAForm.SetMeasureOut(0)

    '描画系の解放
    Call FZ_PanDAForm.FZ_PanDAForm.SetImageWindow(-1, IntPtr.Zero)
    Call FZ_PanDAForm.FZ_PanDAForm.SetTextWindow(IntPtr.Zero)
    Call FZ_PanDAForm.FZ_PanDAForm.SetJudgeWindow(IntPtr.Zero, 0, 0, 0)

  End Sub

  ''' <summary>
  ''' Runs before each measurement: it reloads the image windows, hides both error labels, stops
  ''' their timers, refreshes the text and judge windows, and then right-aligns the scene labels.
  ''' </summary>
  Private Sub FZ_SimpleOperationForm_MeasureInit() Handles MeasureInit1.MeasureInit

    '測定前に呼ばれる関数

    Dim grSceneGroup As Graphics
    Dim intLabelWidth As Integer

    ' The right edges are captured before resizing so that the labels grow or shrink to the left.
    ' For example, Left 500 and Width 100 give a right edge of 600; text measuring 130 px then
    ' yields Left 470 and Width 130.
    Dim intSceneGroupRight As Integer = Me.lblSceneGroup.Left + Me.lblSceneGroup.Width
    Dim intSceneRight As Integer = Me.lblScene.Left + Me.lblScene.Width

    Call ImageWindowLoad()

    ' Both branches leave the label hidden. The flag only decides whether Visible is checked
    ' before it is set.
    If blnErrorVisible = True Then
      If Me.lblLogError.Visible = True Then Me.lblLogError.Visible = False
    Else
      Me.lblLogError.Visible = False
    End If

    If Me.timLogging.Enabled = True Then Me.timLogging.Enabled = False
    If blnErrorPLCVisible = True Then
      If Me.lblPLCError.Visible = True Then Me.lblPLCError.Visible = False
    Else
      Me.lblPLCError.Visible = False
    End If
    If Me.timPLCLinkError.Enabled = True Then Me.timPLCLinkError.Enabled = False

    'テキストウインドウを更新
    Call FZ_PanDAForm.FZ_PanDAForm.RefreshTextWindow()

    'ジャッジウインドウを更新
    Call FZ_PanDAForm.FZ_PanDAForm.RefreshJudgeWindow()

    ' The Graphics object is used only to measure text, and it is disposed after both labels are
    ' sized.
    grSceneGroup = Me.CreateGraphics

    intLabelWidth = CInt(grSceneGroup.MeasureString(Me.lblSceneGroup.Text, Me.lblSceneGroup.Font).Width)
    Me.lblSceneGroup.Left = intSceneGroupRight - intLabelWidth
    Me.lblSceneGroup.Width = intLabelWidth

    intLabelWidth = CInt(grSceneGroup.MeasureString(Me.lblScene.Text, Me.lblScene.Font).Width)
    Me.lblScene.Left = intSceneRight - intLabelWidth
    Me.lblScene.Width = intLabelWidth
    grSceneGroup.Dispose()

  End Sub

  ''' <summary>
  ''' Shows the error label for the reported kind and starts the timer that will hide it again.
  ''' </summary>
  Private Sub ErrorProc1_ErrorProc(ByVal errorKind As ErrorProc.ErrorKind) Handles ErrorProc1.ErrorProc

    Select Case errorKind
      Case ErrorProc.ErrorKind.ImageLoggingError
        ' ロギングエラー
        If blnErrorVisible = True Then
          If Me.lblLogError.Visible = False Then
            Me.lblLogError.Visible = True
          End If
        Else
          Me.lblLogError.Visible = False
        End If

        ' The timestamp is refreshed on every logging error, so repeated errors keep the label up
        ' until 10 seconds after the latest one.
        m_ImageLoggingErrorTime = DateTime.Now

        Me.timLogging.Enabled = True

      Case ErrorProc.ErrorKind.PlcLinkError
        'PLCリンクエラー
        If blnErrorPLCVisible = True Then
          If Me.lblPLCError.Visible = False Then Me.lblPLCError.Visible = True
        Else
          Me.lblPLCError.Visible = False
        End If
        ' Disabling and then re-enabling restarts the timer's interval, so the PLC label hides one
        ' full interval after the most recent error.
        Me.timPLCLinkError.Enabled = False
        Me.timPLCLinkError.Enabled = True
    End Select

  End Sub

  ''' <summary>
  ''' Each tick compares the Seconds part of the time elapsed since m_ImageLoggingErrorTime with 10.
  ''' Once that is reached, the timer hides the label and stops itself.
  ''' </summary>
  Private Sub timLogging_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timLogging.Tick
    '10秒後に、エラー表示を消す
    If (System.DateTime.Now - m_ImageLoggingErrorTime).Seconds >= 10 Then
      If blnErrorVisible = True Then
        If Me.lblLogError.Visible = True Then
          Me.lblLogError.Visible = False
        End If
      Else
        Me.lblLogError.Visible = False
      End If
      Me.timLogging.Enabled = False
    End If
  End Sub

  ''' <summary>
  ''' This timer hides the PLC label on its first tick and then stops, so the label lasts exactly
  ''' one timer interval.
  ''' </summary>
  Private Sub timPLCLinkError_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timPLCLinkError.Tick
    If blnErrorPLCVisible = True Then
      If Me.lblPLCError.Visible = True Then Me.lblPLCError.Visible = False
    Else
      Me.lblPLCError.Visible = False
    End If
    Me.timPLCLinkError.Enabled = False
  End Sub

  ''' <summary>
  ''' Every repaint of the panel redraws the text window into it, so its content survives being
  ''' covered and uncovered.
  ''' </summary>
  Private Sub pnlDetailResult_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDetailResult.Paint
    'テキストウインドウにも写す
    FZ_PanDAForm.FZ_PanDAForm.RefreshTextWindow()

  End Sub

  ''' <summary>
  ''' argumentVisual(0) is passed as the file to load. A return of 0 counts as success and triggers
  ''' a rebuild of the panel layout from the loaded data. Measurement restarts on every path,
  ''' including the argument error.
  ''' </summary>
  Private Sub scdBKDLOAD_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdBKDLOAD.SerialCommand
    'ロード時計測停止
    FZ_PanDAForm.FZ_PanDAForm.MeasureStop()

    ' With no argument, nothing is loaded and the result is SERIAL_ER_ARGUMENT.
    If argumentCount > 0 Then
      If FZ_MainForm.LoadBackupDataFile(argumentVisual(0)) = 0 Then
        InitOperationPnl()    'パネル関係の初期設定
        CalcPnl()
        SetPnlRestructuredA()
        SwitchPnlCtrlShowed()
        SetSizeWndPnl()

        result = FZ_SharedClass.SERIAL_OK
      Else
        result = FZ_SharedClass.SERIAL_ER_FAILED
      End If
    Else
      result = FZ_SharedClass.SERIAL_ER_ARGUMENT
    End If

    '計測再開
    FZ_PanDAForm.FZ_PanDAForm.MeasureStart()
  End Sub

  ''' <summary>
  ''' The panel state is stored by SaveOperationPnl before SaveBackupDataFile writes the file named
  ''' by argumentVisual(0). A return of 0 means SERIAL_OK.
  ''' </summary>
  Private Sub scdBKDSAVE_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdBKDSAVE.SerialCommand
    'セーブ時計測停止
    FZ_PanDAForm.FZ_PanDAForm.MeasureStop()

    If argumentCount > 0 Then
      SaveOperationPnl()
      If FZ_MainForm.SaveBackupDataFile(argumentVisual(0)) = 0 Then
        result = FZ_SharedClass.SERIAL_OK
      Else
        result = FZ_SharedClass.SERIAL_ER_FAILED
      End If
    Else
      result = FZ_SharedClass.SERIAL_ER_ARGUMENT
    End If

    '計測再開
    FZ_PanDAForm.FZ_PanDAForm.MeasureStart()
  End Sub

  ''' <summary>
  ''' Same flow as the backup load, but using LoadSystemDataFile. On success the panels are rebuilt
  ''' in the same order.
  ''' </summary>
  Private Sub scdSYSLOAD_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdSYSLOAD.SerialCommand
    'ロード時計測停止
    FZ_PanDAForm.FZ_PanDAForm.MeasureStop()

    If argumentCount > 0 Then
      If FZ_MainForm.LoadSystemDataFile(argumentVisual(0)) = 0 Then
        InitOperationPnl()    'パネル関係の初期設定
        CalcPnl()
        SetPnlRestructuredA()
        SwitchPnlCtrlShowed()
        SetSizeWndPnl()

        result = FZ_SharedClass.SERIAL_OK
      Else
        result = FZ_SharedClass.SERIAL_ER_FAILED
      End If
    Else
      result = FZ_SharedClass.SERIAL_ER_ARGUMENT
    End If

    '計測再開
    FZ_PanDAForm.FZ_PanDAForm.MeasureStart()
  End Sub

  ''' <summary>
  ''' Same flow as the backup save, but using SaveSystemDataFile. SaveOperationPnl runs first here
  ''' too.
  ''' </summary>
  Private Sub scdSYSSAVE_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdSYSSAVE.SerialCommand
    'セーブ時計測停止
    FZ_PanDAForm.FZ_PanDAForm.MeasureStop()

    If argumentCount > 0 Then
      SaveOperationPnl()
      If FZ_MainForm.SaveSystemDataFile(argumentVisual(0)) = 0 Then
        result = FZ_SharedClass.SERIAL_OK
      Else
        result = FZ_SharedClass.SERIAL_ER_FAILED
      End If
    Else
      result = FZ_SharedClass.SERIAL_ER_ARGUMENT
    End If

    '計測再開
    FZ_PanDAForm.FZ_PanDAForm.MeasureStart()
  End Sub

  ''' <summary>
  ''' Any arguments are ignored: the current settings are always saved to flash, with the panel
  ''' state stored first.
  ''' </summary>
  Private Sub scdDATASAVE_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdDATASAVE.SerialCommand
    'セーブ時計測停止
    FZ_PanDAForm.FZ_PanDAForm.MeasureStop()

    SaveOperationPnl()
    If FZ_MainForm.SaveSettingToFlash() = 0 Then
      result = FZ_SharedClass.SERIAL_OK
    Else
      result = FZ_SharedClass.SERIAL_ER_FAILED
    End If

    '計測再開
    FZ_PanDAForm.FZ_PanDAForm.MeasureStart()
  End Sub

  ''' <summary>
  ''' With no arguments this command queries the display condition and replies through SendString.
  ''' With an argument it sets the image mode of the active window.
  ''' </summary>
  Private Sub scdDISPCOND_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdDISPCOND.SerialCommand
    Dim intDispMode As Integer

    If argumentCount = 0 Then
      '画面取得
      For j As Integer = 1 To 4
        If wndImage(j).Visible = True And wndImage(j).ImageMode = FZ_SharedClass.IMG_MODE.Through Then
          intDispMode = FZ_SharedClass.SERIAL_DISPCOND_THROUGH
          Exit For
        ElseIf wndImage(j).Visible = True And wndImage(j).ImageMode = FZ_SharedClass.IMG_MODE.Freeze Then
          intDispMode = FZ_SharedClass.SERIAL_DISPCOND_FREEZE
          Exit For
        ElseIf wndImage(j).Visible = True And wndImage(j).ImageMode = FZ_SharedClass.IMG_MODE.LastNG Then
          intDispMode = FZ_SharedClass.SERIAL_DISPCOND_LASTNG
        End If
      Next

      ' If no visible window matches, intDispMode keeps its default of 0.
      SendString(ioIdent, CStr(intDispMode))
      result = FZ_SharedClass.SERIAL_OK
    ElseIf argumentCount > 0 Then
      '開くべきイメージ
      Dim imageMode As FZ_SharedClass.IMG_MODE

      Dim intCode As Integer
      ' An argument that cannot be parsed is rejected before any mode change is made.
      If Not TryGetSerialArgument(argumentVisual(0), intCode) Then
        result = FZ_SharedClass.SERIAL_ER_ARGUMENT
        Exit Sub
      End If

      ' Only the three SERIAL_DISPCOND_ codes map to image modes. Any other number returns
      ' SERIAL_ER_ARGUMENT.
      Select Case intCode
        Case FZ_SharedClass.SERIAL_DISPCOND_THROUGH
          imageMode = FZ_SharedClass.IMG_MODE.Through
        Case FZ_SharedClass.SERIAL_DISPCOND_FREEZE
          imageMode = FZ_SharedClass.IMG_MODE.Freeze
        Case FZ_SharedClass.SERIAL_DISPCOND_LASTNG
          imageMode = FZ_SharedClass.IMG_MODE.LastNG
        Case Else
          '例外設定
          result = FZ_SharedClass.SERIAL_ER_ARGUMENT
          Exit Sub
      End Select

      Call ChangeImageMode(imageMode, True)

      result = FZ_SharedClass.SERIAL_OK

    End If

  End Sub

  ''' <summary>
  ''' Sets ExitCode to -1 and closes the form, leaving the screen the same way as btnCallExt_base
  ''' but without a password prompt. The OK result is set after Close returns.
  ''' </summary>
  Private Sub scdSCRSWITCH_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdSCRSWITCH.SerialCommand

    ExitCode = -1
    Me.Close()

    result = FZ_SharedClass.SERIAL_OK

  End Sub


  Private Sub btnCallExt_base_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCallExt_base.Click
    ' The screen is left only if the SwitchAdjust password is accepted. Otherwise nothing changes.
    If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.SwitchAdjust) = False Then Exit Sub
    ExitCode = -1
    Me.Close()
  End Sub

  '機能：表示数を選択する
  '引数：なし
  '戻値：なし
  Private Sub cmbDispNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDispNum.SelectedIndexChanged
    ' Indexes 0, 1 and 2 select one, two and four images, and any other index selects the
    ' thumbnail view. If the active window is no longer shown, ImageWindow_Click(0) clears the
    ' selection. For example, choosing two images while window 3 is active leaves nothing
    ' selected.
    If cmbDispNum.SelectedIndex = 0 Then
      '主画面以外の画面をすべて消す
      ChangeNumOfDispImages(DISP_NUM.OneImage)

      'レイアウト
      ChangeImageLayout(Me.pnlImageWindow)

      If ActiveImageNo > 1 Then
        ImageWindow_Click(0)
      End If
    ElseIf cmbDispNum.SelectedIndex = 1 Then
      '１番目と２番目以外の画面をすべて消す
      ChangeNumOfDispImages(DISP_NUM.TwoImages)
      'レイアウト
      ChangeImageLayout(Me.pnlImageWindow)
      If ActiveImageNo > 2 Then
        ImageWindow_Click(0)
      End If
    ElseIf cmbDispNum.SelectedIndex = 2 Then
      ChangeNumOfDispImages(DISP_NUM.FourImages)
      'レイアウト
      ChangeImageLayout(Me.pnlImageWindow)
      If ActiveImageNo > 4 Then
        ImageWindow_Click(0)
      End If
    Else
      ChangeNumOfDispImages(DISP_NUM.Thumbnail)
      'レイアウト
      ChangeImageLayout(Me.pnlImageWindow)
      ' The thumbnail view uses the same limit of 4, so any active window 1–4 stays selected.
      If ActiveImageNo > 4 Then
        ImageWindow_Click(0)
      End If
    End If

  End Sub

  '機能：サブ画像を表示
  '引数：なし
  '戻値：なし
  Private Sub rdoPositionOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPositionOn.CheckedChanged

    ' Only a change made by the user, with focus on one of the radios, is acted on. This keeps the
    ' Checked assignments below and in ImageWindow_Click from re-entering the handler.
    If rdoPositionOn.Focused = False And rdoPositionOff.Focused = False Then Exit Sub
    ' wndImage(4) is the last window built in Load, so if it is Nothing the windows are not ready
    ' yet. ActiveImageNo 0 means no window is selected.
    If Me.wndImage(4) Is Nothing Then Exit Sub
    If ActiveImageNo = 0 Then Exit Sub

    ' On sets the sub number to -1 and Off sets sub image 0. chkApplyAll applies the change to all
    ' of windows 1–4 instead of only the active one.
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

    '注意：順番を変えると、フォーカスの表示がおかしくなります
    '影響：フォーカスがおかしくなると、トラックバーの挙動がおかしくなります

    Me.Focus()
    ' The radios and the combo are resynchronised from the window's actual SubNo after the change.
    If wndImage(ActiveImageNo).SubNo = -1 Then

      rdoPositionOn.Checked = True
      cmbSubImage.SelectedIndex = 0
    Else
      rdoPositionOff.Checked = True
      cmbSubImage.SelectedIndex = wndImage(ActiveImageNo).SubNo
    End If

    UnitListSetFocus(wndImage(ActiveImageNo).UnitNo, True, True)

    ' Window 0 is refreshed last so that it mirrors the updated active window.
    wndImage(0).SetImageWindow(wndImage(ActiveImageNo))

  End Sub

  '機能：サブ画像を選択する
  '引数：なし
  '戻値：なし
  Private Sub cmbSubImage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSubImage.SelectedIndexChanged

    ' This acts only on a user selection, for the same re-entry reason as the radio handler.
    ' Choosing a sub image implies the Off position.
    If cmbSubImage.Focused = False Then Exit Sub
    If Me.wndImage(4) Is Nothing Then Exit Sub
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

  '機能：アクティブ画面を変更する
  '引数：なし
  '戻値：なし
  Private Sub ImageWindow_Click(ByVal WindowNo As Integer)
    ' Deactivates the previous window together with window 0, then activates WindowNo and copies
    ' its mode, unit focus, text window and sub-image settings into the shared controls. WindowNo
    ' 0 means none is selected.
    Dim blnEnabled As Boolean

    If Me.wndImage(4) Is Nothing Then Exit Sub

    If ActiveImageNo <> 0 Then
      wndImage(ActiveImageNo).Active = False
      wndImage(0).Active = False

    End If

    ActiveImageNo = WindowNo

    If ActiveImageNo <> 0 Then
      wndImage(ActiveImageNo).Active = True
      wndImage(0).Active = True

      ChangeImageMode(wndImage(ActiveImageNo).ImageMode, False)

      wndImage(0).SetImageWindow(wndImage(ActiveImageNo))
      UnitListSetFocus(wndImage(ActiveImageNo).UnitNo, False, False)
      UnitListSelectedDisplay()
      FZ_PanDAForm.FZ_PanDAForm.RefreshTextWindow()


      If wndImage(ActiveImageNo).SubNo = -1 Then
        rdoPositionOn.Checked = True
        cmbSubImage.SelectedIndex = 0
      Else
        rdoPositionOff.Checked = True
        cmbSubImage.SelectedIndex = wndImage(ActiveImageNo).SubNo
      End If
    End If

    ' The sub-image controls and the mode label are usable only while a window 1–4 is active.
    blnEnabled = CBool(IIf(ActiveImageNo = 0, False, True))

    chkApplyAll.Enabled = blnEnabled
    rdoPositionOn.Enabled = blnEnabled
    rdoPositionOff.Enabled = blnEnabled
    cmbSubImage.Enabled = blnEnabled
    lblImgMode.Visible = blnEnabled

    SetLblActiveViewNo(ActiveImageNo)

  End Sub

  ''' <summary>
  ''' Each panel button acts only after the ChangeLayout password is accepted.
  ''' </summary>
  Private Sub btnPanelCtrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanelCtrl.Click
    If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
    PnlCtrlOnButton()

  End Sub

  Private Sub btnPanel0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel0.Click
    If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
    PreviewOnButton()
  End Sub

  Private Sub btnPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel1.Click
    If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
    FlowOnButton()
  End Sub

  Private Sub btnPanel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel2.MouseDown
    ' m_pnlPosY(2)+e.Y gives the pointer position along the panel stack. The press position and
    ' the panel size are saved so the size can be restored if the password is later refused.
    If e.Y + m_pnlPosY(2) > 0 Then
      m_pnlFgMouseDown = True
      m_pnlPosMouseDownY = e.Y + m_pnlPosY(2)

      StorePanelSize(2)
    End If
  End Sub

  Private Sub btnPanel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel2.MouseMove
    Dim intPnlLastPosY As Integer = m_pnlPosY(2) + e.Y
    Dim intPnlMove As Integer

    If intPnlLastPosY > 0 Or intPnlLastPosY < m_pnlSumHeight + 0 Then
      If m_pnlOpened(2) = True AndAlso m_pnlFgMouseDown = True Then

        ' The layout is redrawn only when the drag distance is a multiple of 10 px. For example, a
        ' press at 120 and a pointer at 100 gives 20, which moves the panel, while 105 gives 15,
        ' which is skipped.
        intPnlMove = m_pnlPosMouseDownY - intPnlLastPosY
        If intPnlMove Mod 10 = 0 Then
          CalcPnlMove(e.Y)
          SetPnlRestructuredB()
        End If
      End If
    End If
  End Sub

  Private Sub btnPanel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel2.MouseUp
    Dim intPnlLastPosY As Integer
    Dim intPnlMove As Integer

    ' A release without a recorded press is ignored.
    If m_pnlFgMouseDown = False Then Exit Sub

    intPnlLastPosY = m_pnlPosY(2) + e.Y
    intPnlMove = m_pnlPosMouseDownY - intPnlLastPosY

    If intPnlLastPosY > 0 Or intPnlLastPosY < m_pnlSumHeight + 0 Then
      m_pnlFgMouseDown = False

      ' A movement under 3 px counts as a click and toggles the detail panel. For example, a press
      ' at 120 released at 118 gives 2, so it is a click, while a release at 110 gives 10, so it
      ' is a drag.
      If intPnlMove < 3 And intPnlMove > -3 Then        '3pixel未満ならサイズ切換
        If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.ChangeLayout) = True Then
          DetailOnButton()
        Else
          RestorePanelSize(2)
          SetPnlRestructuredB()
        End If

      ElseIf intPnlMove >= 3 Or intPnlMove <= -3 Then   '3pixel以上なら移動する

        ' A drag is applied only with the ChangeLayout password. Otherwise the size saved at
        ' MouseDown is restored, and the layout is redrawn either way.
        If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.ChangeLayout) = True Then
          CalcPnlMove(e.Y)
        Else
          RestorePanelSize(2)
        End If
        SetPnlRestructuredB()

      End If
    End If

  End Sub

  ''' <summary>
  ''' Opens or closes the window navigation panel after the ChangeLayout password is accepted.
  ''' </summary>
  Private Sub btnPanel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel3.Click
    If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
    WindowNaviOnButton()
  End Sub

  Private Sub btnPanel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel4.Click
    ' While panel 4 is open, closing it needs the ChangeLayout password; opening it needs the
    ' ToolBox password.
    If m_pnlOpened(4) = True Then
      If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.ChangeLayout) = False Then Exit Sub
    Else
      If FZ_SharedClass.PasswordEntry(FZ_SharedClass.PASSWORD_BIT.ToolBox) = False Then Exit Sub
    End If
    AdjustmentOnButton()
  End Sub

#Region "HideBackground関数"
  ' 機能：背景を隠す
  Private Sub HideBackground(ByVal flag As Boolean, Optional ByVal screen_all As Boolean = False)

  End Sub


#End Region


End Class
