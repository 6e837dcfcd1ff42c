' Runs the adjustment screen. The constructor sets the paired image layout size limits. Load
' builds the five image windows, the unit list, the status and text windows and the panel layout,
' then reads saved "PanDA" settings. Activated runs only once: it checks the camera and the system
' date, then starts measurement. Closed stores panel state, stops measuring and detaches the
' windows. Measurement events refresh the display, and error events show labels that timers hide
' later. Serial handlers stop measurement, load or save data, rebuild the panels, reply with 0, -1
' or -2, and restart measurement; menu handlers call into the main form.
Imports FZ_Main.FZ_MainForm
Imports FZ_PanDAForm.FZ_PanDAForm
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_SharedClass
Imports FZ_FormBase.FZ_FormBase
Imports FZ_CustomControl

Partial Public Class FZ_AdjustmentForm
    Inherits FZ_Main.FZ_MainForm


#Region " ${ Form Initial } "

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Called after InitializeComponent, so the designer controls already exist when the base
        ' setup runs.
        MyBase.Initialize()

        ' Paired with ImageLayoutSizeMax by index. Entry 1 ranges from 720x560 to 848x656, entries
        ' 2 and 3 start at 360x290, and entry 4 ranges from 180x155 to 220x185. Entry 0 is zero in
        ' Min and zero in Max.
        ImageLayoutSizeMin = New Size() {New Size(0, 0), New Size(720, 560), _
                                                          New Size(360, 290), _
                                                          New Size(360, 290), _
                                                          New Size(180, 155)}
        ImageLayoutSizeMax = New Size() {New Size(0, 0), New Size(848, 656), _
                                                          New Size(500, 395), _
                                                          New Size(400, 320), _
                                                          New Size(220, 185)}
    End Sub

    Private Sub FZ_AdjustmentForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If any step below throws, the form stays open and only a memory error message is shown.
        ' Steps after the failing one, such as the settings reads, are skipped.
        Try
            ' Paired with ResumeLayout further down, so the sizing, window creation and panel
            ' calls are laid out in one pass.
            Me.SuspendLayout()

            '/// Č`ÉTÉCÉYÇåàíË
            Me.Size = New Size(1024, 768)
            ' The form is fixed at 1024x768 at the screen origin.
            Me.Location = New Point(0, 0)

            ' The panel is as high as the form minus the menu bar. For example, with a 26-pixel
            ' menu it is 1024x742, so panel and menu together fill 768.
            pnlForm.Size = New Size(1024, 768 - SystemInformation.MenuHeight)
            Me.AutoScroll = False

            ' On Windows CE the panel is moved down by the menu height and the form has no border
            ' or control box. Elsewhere the panel sits at the origin inside a fixed single border.
            If (Environment.OSVersion.Platform = PlatformID.WinCE) Then
                pnlForm.Location = New Point(0, SystemInformation.MenuHeight)
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.ControlBox = False
            Else
                pnlForm.Location = New Point(0, 0)
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
                Me.ControlBox = True
            End If

            SetupMenuLabel()

            '/// äOåÒåãâ Ç≤Ç∆ÇÃàêÿìoò^ÇãyÇ‘
            ReDim wndImage(4)
            ' Five windows, indexes 0 to 4, matching the five entries of the layout size arrays.
            Dim i As Integer
            For i = 0 To 4
                ' Each window receives its own index, the shared pnlImageWindow parent and the
                ' form's button image list.
                wndImage(i) = New ImageWindowControl(i, pnlImageWindow, _
                                                     Me.ButtonImageList)
                AddHandler wndImage(i).Button_Click, AddressOf ImageButton_Click
                ' Window 0 gets only the button handler. Its image clicks and zoom changes are not
                ' routed here, and miViewPosDisp_Click uses it as the target that copies the
                ' active window.
                If i <> 0 Then
                    AddHandler wndImage(i).Image_Click, AddressOf ImageWindow_Click
                    AddHandler wndImage(i).ZoomChanged, AddressOf ImageWindowZoomChange
                End If
            Next
            '/// ÉcÉäÅ[Ç≤Ç∆ÇÃàêÿìoò^ÇãyÇ‘
            Me.UnitListInitialize(Me.pnlDetailWindow)

            '/// îªíËèëÇ´çûÇ›àÊÇÃê›íË
            Call SetJudgeWindow(Me.pnlStatus.Handle, 6, -5, 90)
            '/// éûä‘ï\é¶àÊÇÃê›íË
            Call SetTimeWindow(Me.pnlStatus.Handle, 150, 44, 30)
            '/// ÉeÉLÉXÉgí èÌï\é¶çûÇ›àÊÇÃê›íË
            Call SetTextWindow(Me.pnlDetailResult.Handle)

            '/// âÊëúÉEÉCÉìÉhÉEÇ™ÇªÇÃÇ‹Ç‹ÇÃèÍçáèâä˙âªÇ™ïKóv
            ImageWindowLoad()

            ' The five panel calls from here to SetSizeWndPnl run in the same order after a
            ' successful system or backup load in the serial handlers. A change to this sequence
            ' should be made in those handlers too.
            Call InitOperationPnl()

            Call CalcPnl()

            Call SetPnlRestructuredA()

            Call SwitchPnlCtrlShowed()

            Call SetSizeWndPnl()

            Call LoadOutputSignal()

            '/// Ç±Ç±Ç≈ÇÕÅASystem îÒï\é¶Ç÷ÇÃçÏã∆ÉtÉHÉãÉ_ÇëIë
            fileLoadPath = GetFolderPath(2)
            ' Load and save share GetFolderPath(2); the save-select path uses argument 1.
            fileSavePath = GetFolderPath(2)
            fileSaveSelectPath = GetFolderPath(1)

            '/// à»â∫ÇãpêlâÊñ êlä‘åüç∏É`ÉFÉbÉNîªíË
            If (GetCoreRANo <> 0) Then
                '/// ïsç∑çjçÏëŒçÙ
                Me.pnlStatus.BackColor = Color.FromArgb(0, 128, 255)
                ' When GetCoreRANo is nonzero, the status panel turns blue (0,128,255) and these
                ' five system menu items are disabled for the whole session.
                Me.miSysParallel.Enabled = False
                Me.miSysSerial.Enabled = False
                Me.miSysLang.Enabled = False
                Me.miSysFanControl.Enabled = False
                Me.miSysDate.Enabled = False
            End If

            ' Layout resumes before the settings reads, so the checkbox and menu updates below are
            ' not batched with it.
            Me.ResumeLayout()

            '/// ÉVÉáÅ[ÉgÉJÉbÉgÉLÅ[ê›íË
            FZ_FormBase.FZ_FormBase.AddSystemData("PanDA", "SHORTCUT_COUNT", "1")
            ' The count "1" matches the single SHORTCUT_FUNC0 entry registered next.
            FZ_FormBase.FZ_FormBase.AddSystemData("PanDA", "SHORTCUT_FUNC0", "SC_NONSTOP")

            '/// èoóÕêMçÜÇÃèâä˙âªÇ≈í«â¡
            chkOutSignal.Checked = GetSystemDataBool("PanDA", "OutPutEnabled", False)

            chkAutoReMeasure.Checked = GetSystemDataBool("PanDA", "AutoReMeasureFlag", True)

            ' Written back as "True" or "False" by miViewFlowSize_Click, so the flow item size
            ' survives restarts.
            miViewFlowSize.Checked = GetSystemDataBool("PanDA", "FlowItemSize", True)

            '/// SysSetup:System Ç≈ÉXÉeÉbÉvêMçÜÉtÉBÉãÉ^ê›íË
            If FZ_FormBase.FZ_FormBase.GetSystemInfo(FZ_FormBase.FZ_FormBase.SystemInfoKind.fpgaVersion) < 200 Then
                ' With an FPGA version below 200, the STEP signal filter item is removed from
                ' miSysCont and disposed. From 200 upward it stays and is enabled.
                Me.miSysCont.MenuItems.Remove(Me.miSTEPSignalFilterSetting)
                Me.miSTEPSignalFilterSetting.Dispose()
            Else
                Me.miSTEPSignalFilterSetting.Enabled = True
            End If

            '/// è\à⁄åüèoÅFèÛë‘ä€éãä÷åW
            Me.cmbMonitorJG_Type.SelectedIndex = 1
        Catch ex As Exception
            ' The IDENT_FZMAIN text data is opened first so that the ErrorTitle and ErrorMemory
            ' lookups below find their strings.
            Me.OpenTextData(IDENT_FZMAIN)

            Dim aTitle As String = Me.GetText("ErrorTitle")
            Dim aMsg As String = Me.GetText("ErrorMemory1") + vbCrLf + Me.GetText("ErrorMemory2")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(aTitle, aMsg, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' <summary>
    ''' Set on the first activation and never cleared in this class, so the checks and MeasureStart
    ''' run once per form instance.
    ''' </summary>
    Private m_IsExecuted As Boolean
    Private Sub FZ_AdjustmentForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If m_IsExecuted Then
            Return
        End If

        m_IsExecuted = True

        ' The background is hidden while the camera and date messages may appear, and restored
        ' after both checks.
        HideBackground(True, True)

        Dim aTitle As String
        Dim aMsg As String
        ' A failed camera or date check only shows an OK message. Startup still continues to
        ' MeasureStart.
        If (CheckCameraConnection() = False) Then
            aTitle = Me.GetText("CameraTitle")
            aMsg = Me.GetText("CameraError2")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(aTitle, aMsg, _
                                                    ConfirmForm.BUTTON_TYPE.OK, False)
        End If

        If (CheckSystemDate() = False) Then
            aTitle = Me.GetText("ErrorTitle")
            aMsg = Me.GetText("ErrorTime1") + vbCrLf + _
                   Me.GetText("ErrorTime2")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(aTitle, aMsg, _
                                                   ConfirmForm.BUTTON_TYPE.OK, False)
        End If

        HideBackground(False, False)

        '/// ï \é¶ëOÇ…åvë™èàóùÇîOÇÃÇΩÇﬂäJénÇ∑ÇÈÅB
        Call MeasureStart()
        '/// Äwåi FF2 àÍéû ON
        RunOut("ParallelIo", 0)

        ' The flags are combined with Or, so the unit list allows display, selection and dragging
        ' across all scenes at once.
        lstUnitList.Mode = UnitFlowMode.Display Or _
                           UnitFlowMode.Select Or _
                           UnitFlowMode.Drag Or _
                           UnitFlowMode.AllScene
    End Sub

    ''' <summary>
    ''' Panel state is stored before measurement stops. Then each native window is detached by
    ''' passing -1 or IntPtr.Zero in place of the form's panel handles.
    ''' </summary>
    Private Sub FZ_AdjustmentForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        SaveOperationPnl()

        '/// åvë™èIóπÅière âÒâÊñ Ç≤Ç∆Ç…åvë™ÅAâÊëúêòïWÇÃÉäÉNÉGÉXÉgÇÉNÉäÉAÇ∑ÇÈÅB
        Call MeasureStop()
        Call SetImageWindow(-1, IntPtr.Zero)
        Call SetTextWindow(IntPtr.Zero)
        Call SetJudgeWindow(IntPtr.Zero, 0, 0, 0)
        Call SetTimeWindow(IntPtr.Zero, 0, 0, 0)
    End Sub

#End Region


#Region " ${ Form Measure } "

    ''' <summary>
    ''' When repeat measuring is on, RepeatMeasOnButton runs first, just as it does in ErrorProc.
    ''' </summary>
    Private Sub FZ_AdjustmentForm_MeasureInit() Handles MeasureInit1.MeasureInit
        If (m_RepeatMeasuring = True) Then
            RepeatMeasOnButton()
        End If

        ' Error labels and the logging timer are cleared so no stale error shows after
        ' reinitialization.
        If (lblLogError.Visible) Then
            lblLogError.Visible = False
        End If

        If (lblPLCError.Visible) Then
            lblPLCError.Visible = False
        End If

        If (timLogging.Enabled) Then
            timLogging.Enabled = False
        End If

        ' Reloads the image windows and refreshes the text, judge and time windows before the unit
        ' list is judged.
        Call ImageWindowLoad()

        Call RefreshTextWindow()
        Call RefreshJudgeWindow()
        Call RefreshTimeWindow()

        JudgeUnitList()

        '/// ÉtÉçÅ[ÇÃç≈èâÇÃÉJÅ[É\Éãà íuè„éËÇ©ÇÁçsÇ¢î•Ç‹ÇÈÇΩÇﬂ
        If lstUnitList.SelectUnitNo < 0 Then
            ' Runs only when no unit is selected (SelectUnitNo below 0): unit 0 is selected and
            ' scrolled into view. Refresh is switched off only around EnsureVisible and then
            ' switched back on.
            lstUnitList.UnitSelect(0)
            lstUnitList.RefreshEnabled = False
            lstUnitList.EnsureVisible(0)
            lstUnitList.RefreshEnabled = True
        End If
    End Sub


    ''' <summary>
    ''' The unit list is re-judged only when panel 2 and the control panel are both open.
    ''' m_DisplayExecuted is set on every display event either way.
    ''' </summary>
    Private Sub FZ_AdjustmentForm_MeasureDisp() Handles MeasureDisp1.MeasureDisp
        If m_pnlOpened(2) And _
           m_pnlCtrlOpened Then
            JudgeUnitList()
        End If
        m_DisplayExecuted = True
    End Sub

    Private Sub FZ_AdjustmentForm_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
        ' Whenever the form loses focus, focus moves to the output signal checkbox.
        Me.chkOutSignal.Focus()
    End Sub

#End Region


#Region " ${ Form ErrorProc } "

    ''' <summary>
    ''' Either error stops repeat measuring through RepeatMeasOnButton before the label handling.
    ''' Other error kinds do nothing else.
    ''' </summary>
    Private Sub ErrorProc1_ErrorProc(ByVal errorKind As FZ_PanDAForm.ErrorProc.ErrorKind) Handles ErrorProc1.ErrorProc
        If (m_RepeatMeasuring = True) Then
            RepeatMeasOnButton()
        End If

        Select Case errorKind
            Case FZ_PanDAForm.ErrorProc.ErrorKind.ImageLoggingError
                If (lblLogError.Visible = False) Then
                    lblLogError.Visible = True
                End If
                ' The time is recorded so timLogging_Tick can hide the label once enough time has
                ' passed.
                m_ImageLoggingErrorTime = Date.Now
                timLogging.Enabled = True

            Case FZ_PanDAForm.ErrorProc.ErrorKind.PlcLinkError
                If (lblPLCError.Visible = False) Then
                    lblPLCError.Visible = True
                End If
                ' Disabling and then re-enabling restarts the timer's interval, so the PLC label
                ' stays for a full interval after the latest link error.
                timPLCLinkError.Enabled = False
                timPLCLinkError.Enabled = True

            Case Else
                'DoNothing
        End Select
    End Sub

    Private Sub timLogging_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLogging.Tick
        ' TimeSpan.Seconds is the 0 to 59 seconds component of the elapsed time. With 12.4 s
        ' elapsed it is 12, which passes the check and hides the label.
        If ((Date.Now - m_ImageLoggingErrorTime).Seconds >= 10) Then
            If (lblLogError.Visible) Then
                lblLogError.Visible = False
            End If
            timLogging.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hides the PLC label on the first tick after the last restart and stops the timer until the
    ''' next link error.
    ''' </summary>
    Private Sub timPLCLinkError_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timPLCLinkError.Tick
        lblPLCError.Visible = False
        timPLCLinkError.Enabled = False
    End Sub

#End Region


#Region " ${ Form Serial Environment } "

    ''' <summary>
    ''' Reply codes: 0 success, -1 the load returned nonzero, -2 no file argument. Measurement is
    ''' stopped before the load and restarted after it on every path.
    ''' </summary>
    Private Sub scdSYSLOAD_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdSYSLOAD.SerialCommand
        Call MeasureStop()

        If argumentCount > 0 Then
            ' Only the first argument is used as the file to load. On success, the panels are
            ' rebuilt with the same sequence as Load.
            If (LoadSystemDataFile(argumentVisual(0)) = 0) Then
                Call InitOperationPnl()

                Call CalcPnl()

                Call SetPnlRestructuredA()

                Call SwitchPnlCtrlShowed()

                Call SetSizeWndPnl()

                result = 0
            Else
                result = -1
            End If
        Else
            result = -2
        End If

        Call MeasureStart()
    End Sub

    Private Sub scdSYSSAVE_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdSYSSAVE.SerialCommand
        Call MeasureStop()

        If (argumentCount > 0) Then
            ' Panel state is stored first, so the written file includes the current panel layout.
            Call SaveOperationPnl()

            If (SaveSystemDataFile(argumentVisual(0)) = 0) Then
                result = 0
            Else
                result = -1
            End If
        Else
            result = -2
        End If

        Call MeasureStart()
    End Sub

    ''' <summary>
    ''' Same flow and codes as the system data load, using the backup data file.
    ''' </summary>
    Private Sub scdBKDLOAD_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdBKDLOAD.SerialCommand
        Call MeasureStop()

        If argumentCount > 0 Then
            If (LoadBackupDataFile(argumentVisual(0)) = 0) Then
                Call InitOperationPnl()

                Call CalcPnl()

                Call SetPnlRestructuredA()

                Call SwitchPnlCtrlShowed()

                Call SetSizeWndPnl()

                result = 0
            Else
                result = -1
            End If
        Else
            result = -2
        End If

        Call MeasureStart()
    End Sub

    ''' <summary>
    ''' Same flow and codes as the system data save, using the backup data file.
    ''' </summary>
    Private Sub scdBKDSAVE_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdBKDSAVE.SerialCommand
        Call MeasureStop()

        If (argumentCount > 0) Then
            Call SaveOperationPnl()

            If (SaveBackupDataFile(argumentVisual(0)) = 0) Then
                result = 0
            Else
                result = -1
            End If
        Else
            result = -2
        End If

        Call MeasureStart()
    End Sub

    ''' <summary>
    ''' Arguments are ignored here, so this command never replies -2. It returns only 0 or -1 from
    ''' the flash save.
    ''' </summary>
    Private Sub scdDATASAVE_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdDATASAVE.SerialCommand
        Call MeasureStop()

        Call SaveOperationPnl()
        If (SaveSettingToFlash() = 0) Then
            result = 0
        Else
            result = -1
        End If

        Call MeasureStart()
    End Sub

    Private Sub scdDISPCOND_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdDISPCOND.SerialCommand
        ' Set only in the argument branch. Every value outside the three known codes exits
        ' earlier.
        Dim aMode As IMG_MODE

        ' With no arguments, the current mode is reported. With one or more, it is set. A negative
        ' count matches neither branch and leaves result unchanged.
        If argumentCount = 0 Then
            '/// ë—êM
            Dim modeCurrent As Integer
            Dim index As Integer
            For index = 1 To 4
                ' The first visible window in THROUGH or FREEZE mode decides the reply. LastNG
                ' sets 2 without leaving the loop, so a later THROUGH or FREEZE window overrides
                ' it. With no visible window in any of these modes, the reply stays 0.
                If wndImage(index).Visible And _
                   wndImage(index).ImageMode = IMG_MODE.THROUGH Then
                    modeCurrent = SERIAL_DISPCOND_THROUGH
                    Exit For
                End If
                If wndImage(index).Visible And _
                   wndImage(index).ImageMode = IMG_MODE.FREEZE Then
                    modeCurrent = SERIAL_DISPCOND_FREEZE
                    Exit For
                End If
                If wndImage(index).Visible And _
                   wndImage(index).ImageMode = IMG_MODE.LastNG Then
                    modeCurrent = SERIAL_DISPCOND_LASTNG
                End If
            Next

            ' The mode code goes back on the same ioIdent channel as a decimal string.
            SendString(ioIdent, CStr(modeCurrent))
            result = 0
        ElseIf argumentCount > 0 Then
            '/// éÛêM
            Dim aValue As Integer
            ' A first argument that cannot be read as a number replies -2 before any mode changes.
            If Not TryGetSerialArgument(argumentVisual(0), aValue) Then
                result = -2
                Exit Sub
            End If
            Select Case aValue
                Case SERIAL_DISPCOND_THROUGH
                    aMode = IMG_MODE.THROUGH
                Case SERIAL_DISPCOND_FREEZE
                    aMode = IMG_MODE.FREEZE
                Case SERIAL_DISPCOND_LASTNG
                    aMode = IMG_MODE.LastNG
                Case Else
                    result = -2
                    Exit Sub
            End Select

            ' The serial path passes True as the second argument, while the Through and Freeze
            ' menu items pass False.
            ChangeImageMode(aMode, True)
            result = 0
        End If
    End Sub

    ''' <summary>
    ''' ExitCode -1 is set before Close, so the Closed handler runs its cleanup with that code
    ''' already in place.
    ''' </summary>
    Private Sub scdSCRSWITCH_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdSCRSWITCH.SerialCommand
        ExitCode = -1
        Me.Close()
        result = 0
    End Sub

#End Region


#Region " ${ MenuItem Proc } "

    Private Sub miScnFlowEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miScnFlowEdit.Click
        Call ShowFlowEditWindow()
    End Sub

    Private Sub miScnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miScnChange.Click
        Call ShowScnSwitchWindow()
    End Sub

    Private Sub miScnMaint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miScnMaint.Click
        Call ShowSceneMaintenanceWindow()
    End Sub

    Private Sub miScnProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miScnProperty.Click
        ' Opens the item window for the currently selected unit number.
        Call ShowProcItemWindow(lstUnitList.SelectUnitNo)
    End Sub


    Private Sub miViewPanelDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewPanelDisp.Click
        Call PnlCtrlOnButton()
    End Sub

    Private Sub miViewTestMeasDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewTestMeasDisp.Click
        Call TestSettingOnButton()
    End Sub

    Private Sub miViewFlowDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewFlowDisp.Click
        Call FlowOnButton()
    End Sub

    Private Sub miViewDetailDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewDetailDisp.Click
        Call DetailOnButton()
    End Sub

    Private Sub miViewFlowSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewFlowSize.Click
        ' IIf inverts the check, so each click toggles the size; the new value is applied and then
        ' persisted.
        miViewFlowSize.Checked = CBool(IIf(miViewFlowSize.Checked = True, False, True))
        UnitListSize(miViewFlowSize.Checked)
        SetSystemData("PanDA", "FlowItemSize", miViewFlowSize.Checked.ToString())
    End Sub

    Private Sub miViewPosDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewPosDisp.Click
        ' Window 0 is only a copy target here, so nothing happens when it is the active one.
        If ActiveImageNo = 0 Then
            Return
        End If

        miViewPosDisp.Checked = CBool(IIf(miViewPosDisp.Checked = True, False, True))

        If miViewPosDisp.Checked Then
            ' Checked passes -1 to the active window and unchecked passes 0. The active window is
            ' then copied into window 0.
            wndImage(ActiveImageNo).SetImageWindow(-1)
        Else
            wndImage(ActiveImageNo).SetImageWindow(0)
        End If

        '/// SelectMesas ÇÃàƒè∫ÇÃÇΩÇﬂ
        wndImage(0).SetImageWindow(wndImage(ActiveImageNo))

        '/// SelectMesasÇ©ÇÁÉtÉHÅ[ÉJÉXÇéÛÇØÇÁÇÍÇƒÇ¢ÇÈÇÃÇÃâÒî
        Me.Focus()

        ' The final menu, radio and combo states are re-read from the window's SubNo, not from the
        ' toggle. A SubNo of -1 means position on with combo index 0; any other SubNo becomes the
        ' combo index.
        If wndImage(ActiveImageNo).SubNo = -1 Then
            miViewPosDisp.Checked = True
            rdoPositionOn.Checked = True
            cmbSubImage.SelectedIndex = 0
        Else
            miViewPosDisp.Checked = False
            rdoPositionOff.Checked = True
            cmbSubImage.SelectedIndex = wndImage(ActiveImageNo).SubNo
        End If

        ' Moves the unit list focus to the unit shown in the active window.
        UnitListSetFocus(wndImage(ActiveImageNo).UnitNo, True, False)
    End Sub

    Private Sub miViewThrough_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewThrough.Click
        ' Passes False, unlike the DISPCOND serial command, which passes True for the same mode
        ' change.
        ChangeImageMode(IMG_MODE.THROUGH, False)
    End Sub

    Private Sub miViewFreeze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewFreeze.Click
        ChangeImageMode(IMG_MODE.FREEZE, False)
    End Sub

#End Region


#Region " ${ Form Initial }  (windows desinger variables) "

#End Region


#Region " ${ Form Global Variables } "

    Friend LFileFlg As Boolean = False
    Friend LoggingFileIndex As Integer = -1
    Private m_RemeasFilePath As String = ""
    ''' <summary>
    ''' Read by MeasureInit and ErrorProc to decide whether RepeatMeasOnButton must run.
    ''' </summary>
    Friend m_RepeatMeasuring As Boolean = False
    ''' <summary>
    ''' Starts True and is set again by every MeasureDisp event.
    ''' </summary>
    Private m_DisplayExecuted As Boolean = True

#End Region


#Region " ${ Form Local Variables }  (windows desinger variables) "

    Private ViewSubImageCount As Integer = 31
    Private MonitorJudgeMovePath As String = ""

#End Region

End Class
