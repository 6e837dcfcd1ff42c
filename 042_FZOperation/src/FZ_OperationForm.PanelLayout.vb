' Lays out the operation screen: the image-window area on the left and a right-hand column of five
' collapsible panels, numbered 0 to 4, plus the shortcut buttons that drive measuring, saving and
' dialogs. Panel state lives in parallel arrays indexed by panel number (enabled, fixed, opened,
' saved height, current size and position) and is loaded from and saved to Main_SystemData. Each
' panel toggle flips its opened flag, then CalcPnl recomputes every height and Y position, and
' SetSizeWndPnl resizes the image area to the space the column leaves. Shortcut actions that open
' a modal dialog stop measuring and hide the background first, then undo both in reverse order
' afterwards.
Option Strict On
Option Explicit On

Imports System.Math
Imports FZ_Main
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_SharedClass

Partial Public Class FZ_OperationForm
    Inherits FZ_Main.FZ_MainForm

#Region "Windows フォーム デザイナが生成したコード "

#End Region


    Friend Sub ChangeNumOfDispImages(ByVal num As DISP_NUM)
        OpenTextData(IDENT_FZMAIN)

        ' The combo selection and ImageLayout are always set together; any value other than one,
        ' two or four images falls through to the thumbnail layout.
        Select Case num
            Case DISP_NUM.OneImage
                cmbDispNum.SelectedItem = GetText("MenuOneImage")
                Me.ImageLayout = DISP_NUM.OneImage

            Case DISP_NUM.TwoImages
                cmbDispNum.SelectedItem = GetText("MenuTwoImages")
                Me.ImageLayout = DISP_NUM.TwoImages

            Case DISP_NUM.FourImages
                cmbDispNum.SelectedItem = GetText("MenuFourImages")
                Me.ImageLayout = DISP_NUM.FourImages

            Case Else
                cmbDispNum.SelectedItem = GetText("MenuThumbnail")
                Me.ImageLayout = DISP_NUM.Thumbnail

        End Select

    End Sub


    Private Sub SetLblActiveViewNo(ByVal WindowNo As Integer)
		' 画像：アクティブ
		If WindowNo >= 0 And WindowNo <= 4 Then
			OpenTextData(IDENT_FZMAIN)
			Select Case WindowNo
				Case 0
					lblActiveViewNo.Text = GetText("ImageDisplayActiveDetail")
				Case 1
					lblActiveViewNo.Text = GetText("ImageDisplayActive0")
				Case 2
					lblActiveViewNo.Text = GetText("ImageDisplayActive1")
				Case 3
					lblActiveViewNo.Text = GetText("ImageDisplayActive2")
				Case 4
					lblActiveViewNo.Text = GetText("ImageDisplayActive3")
			End Select
		End If
	End Sub


	Private Sub PnlCtrlOnButton()
		' The opened flag must flip first, because SwitchPnlCtrlShowed and SetSizeWndPnl both read
		' m_pnlCtrlOpened to place the column and size the image area.
		Call SetPnlCtrlOpened()
		Call SwitchPnlCtrlShowed()
		Call SetSizeWndPnl()
		Call ChangeImageLayout(pnlImageWindow)
		If m_pnlOpened(1) And m_pnlCtrlOpened Then ' Flowが開いている
			Call JudgeUnitList() ' UnitListにフォーカスがないときにボタン上にある場合に発火
		End If

		' The detail result panel accepts input only while both the Detail panel and the whole
		' panel column are open.
		pnlDetailResult.Enabled = m_pnlOpened(2) And m_pnlCtrlOpened 'Detailの表示制御
	End Sub


	Private Sub PreviewOnButton()
		' Each panel button follows the same order: toggle the opened flag, recompute all heights
		' and positions, rebuild the panels, then resize the image area to match.
		Call SetPnlOpened(0)
		Call CalcPnl()
		Call SetPnlRestructuredA()
		Call SetSizeWndPnl()
	End Sub


	Private Sub FlowOnButton()
		Call SetPnlOpened(1)
		Call CalcPnl()
		Call SetPnlRestructuredA()
		Call SetSizeWndPnl()
		If m_pnlOpened(1) And m_pnlCtrlOpened Then ' パネル開放 かつ パネル制御の最大表示時
			Call JudgeUnitList()
		End If
	End Sub


	Private Sub DetailOnButton()
		Call SetPnlOpened(2)
		Call CalcPnl()
		Call SetPnlRestructuredA()
		Call SetSizeWndPnl()
		' Unlike PnlCtrlOnButton, this ignores whether the panel column itself is open.
		pnlDetailResult.Enabled = m_pnlOpened(2)
	End Sub


    Private Sub WindowNaviOnButton()
        Call SetPnlOpened(3)
        Call CalcPnl()
        Call SetPnlRestructuredA()
        Call SetSizeWndPnl()
    End Sub


    Private Sub AdjustmentOnButton()
        Call SetPnlOpened(4)
        Call CalcPnl()
        Call SetPnlRestructuredA()
        Call SetSizeWndPnl()
    End Sub


	Private Sub ImageWindowLoad()
		Dim DisplayedWindowCnt As Integer = 0
		Dim ActiveWindowNo As Integer = 0
		' Counts the visible windows among all five and picks as active the first of windows 1 to
		' 4 that shows the same unit as window 0; if none matches, window 0 stays active.
		For i As Integer = 0 To 4
			wndImage(i).GetImageWindow()

			If wndImage(i).Visible Then
				DisplayedWindowCnt += 1

				If i <> 0 And wndImage(0).UnitNo = wndImage(i).UnitNo And ActiveWindowNo = 0 Then
					ActiveWindowNo = i
				End If
			End If
		Next

		Dim SceneGroupNo As Integer
		Dim SceneNo As Integer
		Dim ActiveUnitNo As Integer
		Dim textWindowVisible As Integer
		GetTextWindow(ActiveUnitNo, textWindowVisible)

		MakeUnitList()

		' Only counts of 1, 2, 4 and 5 map to their own layout; a count of 0 or 3 falls back to
		' the one-image layout.
		Select Case DisplayedWindowCnt
			Case 1
				Call ChangeNumOfDispImages(DISP_NUM.OneImage)
			Case 2
				Call ChangeNumOfDispImages(DISP_NUM.TwoImages)
			Case 4
				Call ChangeNumOfDispImages(DISP_NUM.FourImages)
			Case 5
				Call ChangeNumOfDispImages(DISP_NUM.Thumbnail)
			Case Else
				Call ChangeNumOfDispImages(DISP_NUM.OneImage)
		End Select
		Call ChangeImageLayout(pnlImageWindow)

		' When window 0 shows a unit other than ActiveUnitNo, as left by GetTextWindow, window 0
		' becomes active and the unit list is moved onto that unit.
		If wndImage(0).UnitNo <> ActiveUnitNo Then
			ActiveWindowNo = 0
			Call UnitListSetFocus(ActiveUnitNo, True, False)
		End If
		Call ImageWindow_Click(ActiveWindowNo)

		Call UnitListSelectedDisplay()

		RefreshJudgeWindow() ' FZ_PanDAForm.vb
		RefreshTextWindow()
        RefreshTimeWindow()

		SceneGroupNo = GetSceneGroupNo()
		' Labels read "number.title", e.g. group 3 with title T shows "3.T".
		lblSceneGroup.Text = String.Format("{0}.{1}", SceneGroupNo, GetSceneGroupTitle(SceneGroupNo))
		SceneNo = GetSceneNo()
		lblScene.Text = String.Format("{0}.{1}", SceneNo, GetSceneTitle(SceneNo))

		Call SetSizeLabel()
	End Sub


	Friend Sub ShowProcItemWindow(ByVal UnitNo As Integer)
		' Unit setup opens only while nonstop adjustment is running; otherwise the call does
		' nothing.
		If IsNonstopAdjustment() Then
			Call SetupUnit(UnitNo, 1)
		End If
	End Sub


	Private Sub SetStringBtnNonstop()
		Dim strBtnName As String = objNonstopAdjustment.Name
		Dim strFuncID As String

		' A button with no name cannot be mapped to a shortcut slot, so nothing is updated.
		If strBtnName = "" Then
			Exit Sub
		End If

		' The slot number is whatever follows the shortcut prefix in the button name, e.g. prefix
		' plus "3" gives slot 3; Val yields 0 for a non-numeric rest.
		Dim pnlNo As Integer = CInt(Val(Replace(strBtnName, BTN_SHORTCUT_NAME, "")))
		strFuncID = m_FuncID(pnlNo)
		If strFuncID = "SC_NONSTOP" Then
			If PasswordEntry(PASSWORD_BIT.NonStopAdjust) = False Then
				Exit Sub
			End If

			' Text and highlight image reflect the current nonstop state: the highlight image is
			' shown while running and cleared while stopped.
			If IsNonstopAdjustment() Then
				objNonstopAdjustment.Text = GetText("OpePnlQuitNonStop")
				objNonstopAdjustment.ImageEnabledOFF = ButtonImageList.Images(1)
			Else
				objNonstopAdjustment.Text = GetText("OpePnlExecNonStop")
				objNonstopAdjustment.ImageEnabledOFF = Nothing
			End If

			Call SetStringSimpleNonstopAdj()
		End If

	End Sub


	Private Sub btnCallExtFnc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCallExtFncEvents.Click
		' Only ImageButton senders are handled; the button's name selects its slot in m_FuncID,
		' and that function ID chooses the action below.
		If String.Compare(sender.ToString, "FZ_CustomControl.ImageButton") = 0 Then
			Dim objButton As FZ_CustomControl.ImageButton
			objButton = CType(sender, FZ_CustomControl.ImageButton)
			Dim pnlNo As Integer = CInt(Val(Replace(objButton.Name, BTN_SHORTCUT_NAME, "")))

			Dim strFuncID As String = m_FuncID(pnlNo)
			OpenTextData(IDENT_FZMAIN)

			Select Case strFuncID
				Case "SC_OPERATION"
					If PasswordEntry(PASSWORD_BIT.SwitchAdjust) = False Then
						Exit Sub
					End If
					' Setting ExitCode to -1 before Close tells the caller this form closed to
					' switch modes.
					Me.ExitCode = -1
					Me.Close()
				Case "SC_MEASURE"
					Try
						Call Measure(MeasureWait.WaitMeasureProc)
                    Catch ex As Exception
                        Dim strTitle As String = GetText("ErrorTitle")
                        Dim strMessage As String = GetText("ErrorMemory1") & vbNewLine & GetText("ErrorMemory2")
                        ShowMsg(strTitle, strMessage, ConfirmForm.BUTTON_TYPE.OK, False)
                    End Try
                Case "SC_SCNCHANGE"
					Dim objChangeForm As New FZ_PanDASupport.SceneSwitchForm
					' Measuring is stopped and the background hidden before the modal dialog, then
					' restored in reverse order after it closes; the cases below follow the same
					' bracket.
					Call MeasureStop()
					Call HideBackground(True, False)
					objChangeForm.ShowDialog()
					objChangeForm.Dispose()
					Call HideBackground(False, False)
					Call MeasureStart()

				Case "SC_NONSTOP"
                    ' 初回は、計測が計測完了した時点で発火させる
					Call SetNonstopAdjustment()

				Case "SC_DATASAVE"
					Dim strMessage As String
					Dim strTitle As String
					Dim obj As SaveProgressForm
					Call MeasureStop()
					Call HideBackground(True, False)
					strTitle = GetText("SaveDataTitle")
					strMessage = GetText("SaveDataConfirm")
					If ShowMsg(strTitle, strMessage, ConfirmForm.BUTTON_TYPE.YES_NO, False) = Windows.Forms.DialogResult.Yes Then
						' SaveSettingProcess runs inside the progress dialog, which is disposed
						' once it closes.
						obj = New SaveProgressForm(AddressOf SaveSettingProcess, Nothing, 1, 1)
						obj.ShowDialog()
						obj.Dispose()
					End If
					Call HideBackground(False, False)
					Call MeasureStart()

				Case "SC_SAVELOGIMG"
					Call MeasureStop()
					Call SaveLastLoggingImage.SaveImage()
					Call MeasureStart()
				Case "SC_IMAGEMODE"
					' Image mode can be changed only when an image window other than window 0 is
					' active; the dialog starts from that window's current mode.
					If (Me.ActiveImageNo <> 0) Then
						Dim obj As ChangeImageModeForm
						obj = New ChangeImageModeForm(wndImage(Me.ActiveImageNo).ImageMode)
						If obj.ShowDialog = Windows.Forms.DialogResult.OK Then
							SetWndImageMode(obj.mode, False)
							Me.SetImageModeControl(obj.mode)
						End If
						obj.Dispose()
					End If

				Case "SC_IMAGEZOOM"
					' Each of windows 1 to 4 flips its own zoom flag, so they stay in step only if
					' they started equal; the button highlight follows window 1.
					For i As Integer = 1 To 4
						wndImage(i).ZoomEnabled = Not wndImage(i).ZoomEnabled
					Next
					If wndImage(1).ZoomEnabled Then
						objButton.ImageEnabledOFF = ButtonImageList.Images(1)
					Else
						objButton.ImageEnabledOFF = Nothing
					End If

				Case "SC_CLRMEASURE"
					Dim strMessage As String
					Dim strTitle As String
					Call MeasureStop()
					Call HideBackground(True, False)
					strTitle = GetText("CrearMeasurementTitle")
					strMessage = GetText("CrearMeasurementConfirm")
					If ShowMsg(strTitle, strMessage, ConfirmForm.BUTTON_TYPE.OK_CANCEL, False) = Windows.Forms.DialogResult.OK Then
						Call ClearMeasureData()
						Call RefreshTextWindow()
						Call RefreshJudgeWindow()
					End If
					Call HideBackground(False, False)
					Call MeasureStart()

				Case "SC_CLRLOGIMAGE"
					Dim strMessage As String
					Dim strTitle As String
					Call MeasureStop()
					Call HideBackground(True, False)
					strTitle = GetText("CrearLoggingImageTitle")
					strMessage = GetText("CrearLoggingImageConfirm")
					If ShowMsg(strTitle, strMessage, ConfirmForm.BUTTON_TYPE.OK_CANCEL, False) = Windows.Forms.DialogResult.OK Then
						Call ClearImageLogCount()
					End If
					Call HideBackground(False, False)
					Call MeasureStart()

				Case "SC_SYSTEMINFO"
					Dim objForm As InformationForm
					objForm = New InformationForm
					Call MeasureStop()
					Call HideBackground(True, False)
					objForm.ShowDialog()
					objForm.Dispose()
					Call HideBackground(False, False)
					Call MeasureStart()

				Case "SC_REBOOT"
					Dim objForm As RestartForm
					objForm = New RestartForm
					Call MeasureStop()
					Call HideBackground(True, False)
					objForm.ShowDialog()
					objForm.Dispose()
					Call HideBackground(False, False)
					Call MeasureStart()

				Case "SC_MEASURE_C"
					' Starts or stops continuous measuring: while on, the polling timer runs and
					' the other shortcut buttons are disabled; pressing again reverses all of it.
					If Not m_RepeatMeasuring Then
						m_RepeatMeasuring = True
						SetSC_ButtonEnabled(False)
						m_DisplayExecuted = True
						timPolling.Enabled = True
						objButton.ImageEnabledOFF = ButtonImageList.Images(1)
					Else
						timPolling.Enabled = False
						m_RepeatMeasuring = False
                        SetSC_ButtonEnabled(True)
						objButton.ImageEnabledOFF = Nothing
					End If

				Case "SC_CLRERROR"
					PutPort("ParallelIO", PORT_ERROR, PORT_SIGNAL_OFF)
				Case "SC_CLRPARALLEL"
					' Clears every parallel output first, then switches the OR0 output off
					' explicitly.
					PutAll("ParallelIO", 0UI)
					PutPort("ParallelIO", PORT_OR0, PORT_SIGNAL_OFF)

			End Select
		End If


	End Sub


	''' <summary>
	''' Count is not used; the panel layout is written to system data first, and the result is True
	''' only when the flash save returns 0.
	''' </summary>
	Friend Function SaveSettingProcess(ByVal Count As Integer) As Boolean
		Call SaveOperationPnl()
		If SaveSettingToFlash() = 0 Then
			Return True
		Else
			Return False
		End If
	End Function

	Private Sub SetSizeWndPnl()
		' With the panel column open, the image area gives up PNL_WIDTH of the form width;
		' collapsed, it leaves only the 20-pixel strip of the toggle button. 80 pixels of height
		' are always kept back.
		If m_pnlCtrlOpened Then
			pnlImageWindow.Size = New Size(pnlForm.Size.Width - PNL_WIDTH, pnlForm.Size.Height - 80)
		Else
			pnlImageWindow.Size = New Size(pnlForm.Size.Width - 20, pnlForm.Size.Height - 80)
		End If
	End Sub


	Private Sub LoadOperationPnl()
		Dim toolBoxProtected As Boolean
		Dim systemdata As Main_SystemData

		toolBoxProtected = PasswordProtected(PASSWORD_BIT.ToolBox)
		systemdata = New Main_SystemData()
		systemdata.Load()
		m_pnlCtrlOpened = systemdata.PanelControlOpened()
		m_pnlEnabled(0) = systemdata.PanelEnabled_Preview()
		m_pnlOpened(0) = systemdata.PanelOpened_Preview()
		m_pnlInitSizeY(0) = systemdata.PanelSize_Preview()
		m_pnlEnabled(1) = systemdata.PanelEnabled_Flow()
		m_pnlOpened(1) = systemdata.PanelOpened_Flow()
		m_pnlInitSizeY(1) = systemdata.PanelSize_Flow()
		m_pnlEnabled(2) = systemdata.PanelEnabled_Detail()
		m_pnlOpened(2) = systemdata.PanelOpened_Detail()
		m_pnlInitSizeY(2) = systemdata.PanelSize_Detail()
		m_pnlEnabled(3) = systemdata.PanelEnabled_WindowNavi()
		m_pnlOpened(3) = systemdata.PanelOpened_WindowNavi()
        m_pnlInitSizeY(3) = systemdata.PanelSize_WindowNavi()
        m_pnlEnabled(4) = systemdata.PanelEnabled_Adjustment()
        m_pnlInitSizeY(4) = systemdata.PanelSize_Adjustment()
        ' When the tool box is password protected, the Adjustment panel always starts closed
        ' whatever was saved.
        If toolBoxProtected Then ' パスワードがかかっている場合
            m_pnlOpened(4) = False
        Else
            m_pnlOpened(4) = systemdata.PanelOpened_Adjustment()
        End If

        Call UnitListSize(systemdata.FlowItemSize())
	End Sub


	Private Sub SaveOperationPnl()
		Dim systemdata As Main_SystemData
		systemdata = New Main_SystemData()
		' Loading first keeps the other system settings intact, so only the panel fields are
		' overwritten before saving.
		systemdata.Load()
		systemdata.PanelControlOpened() = m_pnlCtrlOpened
		systemdata.PanelEnabled_Preview() = m_pnlEnabled(0)
		systemdata.PanelOpened_Preview() = m_pnlOpened(0)
		systemdata.PanelSize_Preview() = m_pnlInitSizeY(0)
		systemdata.PanelEnabled_Flow() = m_pnlEnabled(1)
		systemdata.PanelOpened_Flow() = m_pnlOpened(1)
		systemdata.PanelSize_Flow() = m_pnlInitSizeY(1)
		systemdata.PanelEnabled_Detail() = m_pnlEnabled(2)
		systemdata.PanelOpened_Detail() = m_pnlOpened(2)
		systemdata.PanelSize_Detail() = m_pnlInitSizeY(2)
		systemdata.PanelEnabled_WindowNavi() = m_pnlEnabled(3)
		systemdata.PanelOpened_WindowNavi() = m_pnlOpened(3)
		systemdata.PanelSize_WindowNavi() = m_pnlInitSizeY(3)
        systemdata.PanelEnabled_Adjustment() = m_pnlEnabled(4)
        systemdata.PanelOpened_Adjustment() = m_pnlOpened(4)
        systemdata.PanelSize_Adjustment() = m_pnlInitSizeY(4)
        systemdata.Save()
	End Sub


	''' <summary>
	''' Order matters: loaded heights must be in place before InitPnlSizeVal copies them, and
	''' InitPnlHeight only fills in Flow and Detail heights that were loaded as 0 and always
	''' resets Preview, WindowNavi and Adjustment.
	''' </summary>
	Private Sub InitOperationPnl()
		' 全パネル初期化
		Call LoadOperationPnl()
		' The height the panel column can use is the form height minus the area reserved by
		' APPMGR_HEIGHT; CalcPnl shares this out.
		m_pnlSumHeight = pnlForm.Size.Height - APPMGR_HEIGHT - 0
		Call InitPnlEnabled()		' 可視属性
		Call InitPnlFixed()			' 固定属性
		Call InitPnlSizeVal()		' 各パネルの内部サイズの初期化(ただし、OPENされているとは限らない)
		Call InitPnlHeight()		' パネル初期化時の高さを決める
		Call InitPnlPosVal()		' 各パネルのPos(Form上)を決定
		Call InitPnlBtn()			' パネル操作用ボタンの初期化
		Call InitDetailResultPos() ' 結果表示と詳細画像の初期化
        Call InitUnitListPos()
    End Sub


    Private Sub InitPnlEnabled()
		' Panel 0 is always disabled, so it gets no height and CalcPnl skips it when stacking.
		m_pnlEnabled(0) = False ' PanelPreview→プロセストレーニング・チューニング画面(FZ_CreateForm)に変更のため
		m_pnlEnabled(1) = True
		m_pnlEnabled(2) = True
		m_pnlEnabled(3) = True
		m_pnlEnabled(4) = True
	End Sub


	Private Sub InitPnlFixed()
		' Fixed panels keep their own height and never share in the split of leftover height; only
		' Flow (1) and Detail (2) are resizable.
		m_pnlFixed(0) = True
		m_pnlFixed(1) = False
		m_pnlFixed(2) = False
		m_pnlFixed(3) = True
		m_pnlFixed(4) = True
	End Sub


    Private Sub InitPnlPosVal()
        ' Provisional stacking at PNL_HEIGHT_INIT intervals; CalcPnl replaces these Y positions
        ' with the real ones.
        m_pnlPosY(0) = 0                                                       ' Panel0-Topは、0に固定(戻ることは無い)
        For i As Integer = 0 To 4
            m_pnlPosX(i) = PNL_OFFSET_X + 20
            If i <> 0 Then
                m_pnlPosY(i) = m_pnlPosY(i - 1) + PNL_HEIGHT_INIT
            End If
        Next
    End Sub


	Private Sub InitPnlHeight()
		' A stored height of 0 means no saved size, so Flow and Detail get 100 as a default.
		If m_pnlInitSizeY(1) = 0 Then m_pnlInitSizeY(1) = 100
		If m_pnlInitSizeY(2) = 0 Then m_pnlInitSizeY(2) = 100
		m_pnlInitSizeY(0) = 150
		m_pnlInitSizeY(3) = 200
		m_pnlInitSizeY(4) = 100
	End Sub


	Private Sub InitPnlSizeVal()
		For i As Integer = 0 To 4
			m_pnlSizeX(i) = PNL_WIDTH - 20
			m_pnlSizeY(i) = m_pnlInitSizeY(i)
			' Every panel shares the same minimum height, PNL_HEIGHT_INIT, which CalcPnl and
			' CalcPnlMove use as the lower bound.
			m_pnlMinSizeY(i) = PNL_HEIGHT_INIT
		Next
	End Sub


	Private Sub InitPnlBtn()
		' Panel-OPEN/CLOSEボタン用変数
		Dim pntBtn As New Point
		Dim sizeBtn As New Size

		pntBtn.X = 0
		pntBtn.Y = 0
		sizeBtn.Height = 20
		sizeBtn.Width = PNL_WIDTH - 20

        ' All five open/close buttons get the same origin and a height of 20, matching the
        ' 20-pixel height CalcPnl gives a closed panel.
        For i As Integer = 0 To 4
            SetPnlBtnPosAndSize(i, pntBtn, sizeBtn)
        Next

		btnPanel0.Text = GetPnlBtnString(0)
		btnPanel1.Text = GetPnlBtnString(1)
		btnPanel2.Text = GetPnlBtnString(2)
		btnPanel3.Text = GetPnlBtnString(3)
		btnPanel4.Text = GetPnlBtnString(4)
	End Sub


	Private Function ChkPnlNo(ByVal pnlNo As Integer) As Boolean
		' Valid panel numbers are 0 to 4; the setters and searches use this to ignore anything
		' else.
		If pnlNo < 0 Or pnlNo > 4 Then
			Return False
		Else
			Return True
		End If
	End Function


	Private Sub SetPnlPos(ByVal x As Integer, ByVal y As Integer, ByVal pnlNo As Integer)
		If ChkPnlNo(pnlNo) Then
			m_pnlPosX(pnlNo) = x
			m_pnlPosY(pnlNo) = y
		End If
	End Sub


	Private Sub SetPnlSize(ByVal x As Integer, ByVal y As Integer, ByVal pnlNo As Integer)
		If ChkPnlNo(pnlNo) Then
			m_pnlSizeX(pnlNo) = x
			m_pnlSizeY(pnlNo) = y
		End If
	End Sub


	Private Sub SetPnlCtrlOpened()
		' Each call toggles the panel column between open and closed.
		If m_pnlCtrlOpened Then
			m_pnlCtrlOpened = False
		Else
			m_pnlCtrlOpened = True
		End If
	End Sub


	Private Sub SetPnlEnabled(ByVal pnlNo As Integer)
		If ChkPnlNo(pnlNo) Then
			If m_pnlEnabled(pnlNo) Then
				m_pnlEnabled(pnlNo) = False
			Else
				m_pnlEnabled(pnlNo) = True
			End If
		End If
	End Sub


	Private Sub SetPnlOpened(ByVal pnlNo As Integer)
		If ChkPnlNo(pnlNo) Then
			If m_pnlOpened(pnlNo) Then
				m_pnlOpened(pnlNo) = False
			Else
				m_pnlOpened(pnlNo) = True
			End If
		End If
	End Sub


	''' <summary>
	''' Returns the lowest enabled panel number, or -1 when none is enabled.
	''' </summary>
	Private Function SearchPnlStartEnabled() As Integer
		For i As Integer = 0 To 4
			If m_pnlEnabled(i) Then
				Return i
			End If
		Next

		Return -1
	End Function


	''' <summary>
	''' Returns the nearest enabled panel above pnlNo, or -1 when there is none or pnlNo is out of
	''' range; CalcPnl uses it to stack each panel under its predecessor.
	''' </summary>
	Private Function SearchPnlPrevEnabled(ByVal pnlNo As Integer) As Integer
		If ChkPnlNo(pnlNo) = False Then
			Return -1
		End If

		For i As Integer = pnlNo - 1 To 0 Step -1
			If m_pnlEnabled(i) Then
				Return i
			End If
		Next

		Return -1
	End Function


	''' <summary>
	''' Returns the nearest enabled panel below pnlNo, or -1 when there is none or pnlNo is out of
	''' range.
	''' </summary>
	Private Function SearchPnlNextEnabled(ByVal pnlNo As Integer) As Integer
		If ChkPnlNo(pnlNo) = False Then
			Return -1
		End If

		For i As Integer = pnlNo + 1 To 4
			If m_pnlEnabled(i) Then
				Return i
			End If
		Next

		Return -1
	End Function


    Private Sub CalcPnl()
        Dim cntPnlOpened As Integer = 0 ' Flow以外で開放されているパネル数を入れる
        Dim idxPnlOpened As Integer = 0 ' Flow以外で開放されているパネル位置を入れる
        Dim sumInitHeight As Integer
        Dim ratioHeight As Double

        ' 開放パネル数とその初期サイズ計算
        sumInitHeight = 0
        For i As Integer = 0 To 4
            ' Counts open, enabled, non-fixed panels and sums their saved heights; idxPnlOpened
            ' ends on the last such panel.
            If m_pnlEnabled(i) And Not m_pnlFixed(i) AndAlso m_pnlOpened(i) Then  '可視属性のあるパネルの内、開いているパネル.
                cntPnlOpened += 1
                idxPnlOpened = i
                sumInitHeight += m_pnlInitSizeY(i)
            End If
        Next

        ratioHeight = 0.0
        ' Flow's share of the free height comes from the ratio of saved heights, e.g. Flow 100 and
        ' Detail 300 give 0.25.
        If cntPnlOpened > 1 Then
            ' パネル高さの比率計算　(Flow)↑
            ratioHeight = CDbl(m_pnlInitSizeY(1)) / CDbl(sumInitHeight)
        End If

        ' 上下パネルを除いた縦幅計算 Deit/FlowFrame更新
        Dim newHeight(4) As Integer
        Dim sumPnlHeight As Integer = 0
        ' Closed enabled panels take 20, open fixed panels their saved height, and open resizable
        ' panels 0 for now, since they share what is left over later.
        For i As Integer = 0 To 3
            If m_pnlEnabled(i) Then
                If Not m_pnlOpened(i) Then
                    newHeight(i) = 20
                ElseIf m_pnlFixed(i) Then
                    newHeight(i) = m_pnlInitSizeY(i)
                Else
                    newHeight(i) = 0
                End If
            Else
                newHeight(i) = 0
            End If

            sumPnlHeight += newHeight(i)
        Next

        ' Works out the room left for Adjustment after WindowNavi and the space Flow and Detail
        ' need at least: their minimum height when open, or 20 when closed.
        Dim restHeight As Integer = m_pnlSumHeight - newHeight(3)
        If m_pnlEnabled(1) Then ' Flow
            If m_pnlOpened(1) Then
                restHeight -= m_pnlMinSizeY(1)
            Else
                restHeight -= 20
            End If
        End If

        If m_pnlEnabled(2) Then ' Detail
            If m_pnlOpened(2) Then
                restHeight -= m_pnlMinSizeY(2)
            Else
                restHeight -= 20
            End If
		End If

		If m_pnlOpened(4) Then
			' An open Adjustment panel gets its saved height but never more than that remaining
			' room; a closed one takes 20.
			If m_pnlInitSizeY(4) > restHeight Then
				newHeight(4) = restHeight
			Else
				newHeight(4) = m_pnlInitSizeY(4)
			End If
		Else
			newHeight(4) = 20

		End If

        sumPnlHeight += newHeight(4)

		' rest2Height is what remains for the resizable panels. Example: 700 total with WindowNavi
		' 200 and Adjustment 100 leaves 400; with ratio 0.25 and minimums below these values, Flow
		' gets CInt(400 * 0.25) = 100 and Detail 400 - 100 = 300.
		Dim rest2Height As Integer = m_pnlSumHeight - sumPnlHeight

		' 開放状態に応じた各パネルの高さの算出
		If cntPnlOpened = 1 Then
			' With a single resizable panel open, it takes all of the remaining height.
			newHeight(idxPnlOpened) = rest2Height
		ElseIf cntPnlOpened > 1 Then
			Dim opFlowHeight As Integer = 0

            If m_pnlOpened(1) Then
                opFlowHeight = CInt(rest2Height * ratioHeight)

                If opFlowHeight < m_pnlMinSizeY(1) Then
                    newHeight(1) = m_pnlMinSizeY(1)
                Else
                    newHeight(1) = opFlowHeight
                End If
            Else
                newHeight(1) = 20
            End If

			If m_pnlOpened(2) Then
				' Detail takes whatever Flow left, so rounding never leaves a gap; each is raised
				' to its minimum if the share falls short, which can make the total exceed the
				' column.
				opFlowHeight = rest2Height - newHeight(1)

				If opFlowHeight < m_pnlMinSizeY(2) Then
					newHeight(2) = m_pnlMinSizeY(2)
				Else
					newHeight(2) = opFlowHeight
				End If
			Else
				newHeight(2) = 20
			End If
		End If

		' サイズ、位置の適用
        For i As Integer = 0 To 4
            ' Each enabled panel sits directly under the previous enabled one; the first sits at
            ' 0. Disabled panels get position 0 and keep their old size.
            If m_pnlEnabled(i) Then
                Dim idxPrev As Integer = SearchPnlPrevEnabled(i)
                If idxPrev >= 0 Then
                    m_pnlPosY(i) = m_pnlPosY(idxPrev) + newHeight(idxPrev)
                Else
                    m_pnlPosY(i) = 0
                End If
                m_pnlSizeY(i) = newHeight(i)
            Else
                m_pnlPosY(i) = 0
            End If
        Next


    End Sub


    ''' <summary>
    ''' Moves the border between two open resizable panels by Ypos: a positive value grows the upper
    ''' panel and shrinks the lower one by the same amount, so their sum stays fixed.
    ''' </summary>
    Private Sub CalcPnlMove(ByVal Ypos As Integer)
        Dim cntOpenedPnl As Integer = 0
        Dim pos As Integer
        For i As Integer = 0 To 4
            If m_pnlEnabled(i) And Not m_pnlFixed(i) And m_pnlOpened(i) Then
                cntOpenedPnl += 1
                pos = i
            End If
        Next

        ' With the values InitPnlEnabled and InitPnlFixed set, only Flow and Detail can be
        ' counted, so pos is Detail and pos - 1 is Flow.
        If cntOpenedPnl >= 2 Then
            Dim sumHeight As Integer
            Dim prevHeight As Integer = m_pnlSizeY(pos - 1)
            Dim selfHeight As Integer = m_pnlSizeY(pos)
            Dim newPrevHeight As Integer
            Dim newSelfHeight As Integer
            Dim newSelfPos As Integer

            sumHeight = prevHeight + selfHeight
            newPrevHeight = prevHeight + Ypos
            newSelfHeight = selfHeight - Ypos

            ' Clamps so neither panel falls below its minimum. Example: heights 100 and 300,
            ' minimum 60, Ypos -80 gives 20, raised to 60, so the lower panel becomes 400 - 60 =
            ' 340.
            If newPrevHeight < m_pnlMinSizeY(pos - 1) Then
                newPrevHeight = m_pnlMinSizeY(pos - 1)
                newSelfHeight = sumHeight - newPrevHeight
            ElseIf newSelfHeight < m_pnlMinSizeY(pos) Then
                newSelfHeight = m_pnlMinSizeY(pos)
                newPrevHeight = sumHeight - newSelfHeight
            End If

            '新しい高さの設定
            m_pnlInitSizeY(pos - 1) = newPrevHeight
            ' The new heights are also written to the saved heights, so the next CalcPnl and
            ' SaveOperationPnl keep the user's split.
            m_pnlInitSizeY(pos) = newSelfHeight
            m_pnlSizeY(pos - 1) = newPrevHeight
            m_pnlSizeY(pos) = newSelfHeight

            '位置の変更
            newSelfPos = m_pnlPosY(pos - 1)
            m_pnlPosY(pos) = newSelfPos + newPrevHeight
        End If
    End Sub


	Private Sub SwitchPnlCtrlShowed()
		Dim pntCtrlBtn As New Point
		Dim sizeCtrlBtn As New Size

		sizeCtrlBtn.Width = 20
		' The toggle strip spans the whole panel column height including the APPMGR_HEIGHT area.
		sizeCtrlBtn.Height = m_pnlSumHeight + APPMGR_HEIGHT
		pntCtrlBtn.Y = 0
		' The strip sits at PNL_OFFSET_X beside the open column, or at x 1004 when the column is
		' collapsed.
		If m_pnlCtrlOpened Then
			pntCtrlBtn.X = PNL_OFFSET_X
		Else
			pntCtrlBtn.X = 1004
		End If

		Call SwitchPnlVisible(m_pnlCtrlOpened)
		Call SetCtrlBtnSizeAndPos(pntCtrlBtn, sizeCtrlBtn)
		Call SetPnlCtrlIcon(m_pnlCtrlOpened)
	End Sub


End Class
