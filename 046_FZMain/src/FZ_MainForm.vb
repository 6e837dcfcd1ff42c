Option Strict Off
Option Explicit On

Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm
Imports FZ_PanDAForm
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_SharedClass
Imports FZ_CustomControl

Partial Public Class FZ_MainForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' Window index 0 mirrors the active window, and indices 1 to NUM_OF_DISPLAYS are the layout
    ''' slots. VB array bounds are inclusive, so the arrays declared with this constant have five
    ''' entries (0 to 4).
    ''' </summary>
    Friend Const NUM_OF_DISPLAYS As Integer = 4

    Friend ExitCode As Integer = 0

    Protected m_IsExecuted As Boolean = False

    ''' <summary>
    ''' Slot 0 is never set directly from a unit. It is refreshed by copying whichever window is
    ''' active, through SetImageWindow(wndImage(ActiveImageNo)).
    ''' </summary>
    Friend wndImage(NUM_OF_DISPLAYS) As ImageWindowControl
    Private m_ActiveNo As Integer = 0
    ''' <summary>
    ''' Zero is a valid value. Setting it changes only m_ActiveNo and leaves m_WndActiveNo on the
    ''' last non-zero window. That way SetWndImageMode still targets one of the windows 1 to 4 while
    ''' slot 0 is active.
    ''' </summary>
    Protected Property ActiveImageNo() As Integer
        Get
            Return m_ActiveNo
        End Get
        Set(ByVal Value As Integer)
            If Value = 0 Then
                m_ActiveNo = Value
            Else
                m_ActiveNo = Value
                m_WndActiveNo = Value
            End If

        End Set
    End Property
    ''' <summary>
    ''' Starts at 1 so that SetWndImageMode has a real layout window to work on before any non-zero
    ''' ActiveImageNo has been set.
    ''' </summary>
    Dim m_WndActiveNo As Integer = 1

    ''' <summary>
    ''' Converted with CInt to index ImageLayoutSizeMin and ImageLayoutSizeMax, and selects the
    ''' placement branch in ChangeImageLayout.
    ''' </summary>
    Friend ImageLayout As DISP_NUM = DISP_NUM.OneImage  '単画像、画像２分割、画像４分割等
    ''' <summary>
    ''' Declared WithEvents so that lstUnitList_SelectedItemChange receives its selection events.
    ''' </summary>
    Friend WithEvents lstUnitList As UnitFlow = New UnitFlow

    ''' <summary>
    ''' Filled page by page in Initialize. It then supplies the 24- and 40-pixel icon lists.
    ''' </summary>
    Protected manager As ProcItemIdentManager = New ProcItemIdentManager 'ProcItemIdentificationマネージャ

    ''' <summary>
    ''' Both size tables are indexed by layout number. An entry with zero width or height makes
    ''' ChangeImageLayout leave every window where it is.
    ''' </summary>
    Protected ImageLayoutSizeMin() As System.Drawing.Size '各イメージ表示レイアウトの最小時の大きさを記録する
    Protected ImageLayoutSizeMax() As System.Drawing.Size '各イメージ表示レイアウトの最大時の大きさを記録する(条件により変化)

    '40*40ピクセルのイメージリスト
    Protected ProcItemIconList24 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Both icon lists stay Nothing until Initialize builds them from manager.
    ''' </summary>
    Protected ProcItemIconList40 As System.Windows.Forms.ImageList

    ''' <summary>
    ''' Both fields are created in Initialize. Because they are WithEvents, assigning them attaches
    ''' the scdCAPTURE_SerialCommand and scdMEASIMAGE_SerialCommand handlers below.
    ''' </summary>
    Friend WithEvents scdCAPTURE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdMEASIMAGE As FZ_PanDAForm.SerialCommand

    ''' <summary>
    ''' Each panel array is declared with upper bound PNL_NUM, so it holds PNL_NUM + 1 entries (0 to
    ''' 4).
    ''' </summary>
    Protected Const PNL_NUM As Integer = 4
    Protected m_pnlCtrlOpened As Boolean
    Protected m_pnlCtrlLocked As Boolean
    Protected m_pnlEnabled(PNL_NUM) As Boolean
    Protected m_pnlOpened(PNL_NUM) As Boolean
    Protected m_pnlLocked(PNL_NUM) As Boolean
    Protected m_pnlInitSizeY(PNL_NUM) As Integer
    Protected m_pnlSumHeight As Integer
    Protected m_pnlMinSizeY(PNL_NUM) As Integer
    Protected m_pnlFixed(PNL_NUM) As Boolean
    Protected m_pnlPosX(PNL_NUM) As Integer
    Protected m_pnlPosY(PNL_NUM) As Integer
    Protected m_pnlSizeX(PNL_NUM) As Integer
    Protected m_pnlSizeY(PNL_NUM) As Integer
    Protected m_pnlLockShowed(PNL_NUM) As Boolean
    Protected m_pnlFgMouseDown As Boolean
    Protected m_pnlPosMouseDownY As Integer

    ''' <summary>
    ''' Define Map.
    ''' </summary>
    Protected Sub Initialize()

        Dim ItemNumbers As ArrayList
        Dim ItemNames As ArrayList

        ' Pages 0 to 6 are read in turn. Fresh ArrayLists are made for every page, so the lists
        ' handed to manager for one page are not refilled with the next page's items.
        For PageNo As Integer = 0 To 6
            ItemNumbers = New ArrayList
            ItemNames = New ArrayList
            FZ_FormBase.FZ_FormBase.GetItemList(PageNo, ItemNumbers, ItemNames)
            manager.SetItemList(PageNo, ItemNumbers, ItemNames)
        Next

        ' The same manager produces both icon sizes, 24 and 40 pixels square.
        ProcItemIconList24 = manager.GetImageList(New Size(24, 24))
        ProcItemIconList40 = manager.GetImageList(New Size(40, 40))

        ''カメラ、シャッター、キャプチャー
        scdCAPTURE = New FZ_PanDAForm.SerialCommand
        scdMEASIMAGE = New FZ_PanDAForm.SerialCommand

        ' The command text is the name the serial command is registered under. userForm ties it
        ' back to this form.
        scdCAPTURE.command = "CAPTURE"
        scdCAPTURE.userForm = Me
        scdMEASIMAGE.command = "MEASIMAGE"
        scdMEASIMAGE.userForm = Me
    End Sub

    ''' <summary>
    ''' Nothing happens when there are no units, no item, or a negative UnitNo. If an image window
    ''' is active and its SubNo is -1, the chosen unit is replaced by the one SearchCameraUnitNo
    ''' returns for that window. The list then selects and scrolls to the resulting unit, and the
    ''' text window shows it. That unit is loaded into the active window, and slot 0 is refreshed
    ''' from it. UnitListSetFocus turns RefreshEnabled back on by itself, and the last step turns it
    ''' on again for the path that never called it.
    ''' </summary>
    Private Sub lstUnitList_SelectedItemChange(ByVal item As FZ_CustomControl.UnitFlowItem) Handles lstUnitList.SelectedItemChange
        If GetUnitCount() < 1 Then
            Exit Sub
        End If
        If item Is Nothing Then
            Exit Sub
        End If
        If item.UnitNo >= 0 Then
            Dim No As Integer = item.UnitNo

            RefreshTextWindow()

            If ActiveImageNo <> 0 Then
                lstUnitList.RefreshEnabled = False

                If wndImage(ActiveImageNo).SubNo = -1 Then
                    Dim NewNo As Integer = wndImage(ActiveImageNo).SearchCameraUnitNo(No)
                    If NewNo <> No Then
                        No = NewNo
                        lstUnitList.RefreshEnabled = True
                        lstUnitList.RefreshEnabled = False
                    End If
                End If
            End If

            UnitListSetFocus(No, True, True)
            wndImage(ActiveImageNo).SetImageWindow(No, wndImage(ActiveImageNo).SubNo)
            wndImage(0).SetImageWindow(wndImage(ActiveImageNo))
            lstUnitList.RefreshEnabled = True
        End If
    End Sub

    ''' <summary>
    ''' Anchoring to top, left and right makes the list stretch with the panel's width while keeping
    ''' its height. The mode flags are combined so that name, sub text and icon are all drawn.
    ''' </summary>
    Protected Sub UnitListInitialize(ByVal Parent As Panel)

        lstUnitList.Parent = Parent
        lstUnitList.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

        lstUnitList.Mode = UnitFlowMode.ShowName Or UnitFlowMode.ShowSubText Or UnitFlowMode.ShowIcon

    End Sub

    ''' <summary>
    ''' Changing ItemHeight moves the rows, so the selected unit is scrolled back into view
    ''' afterwards. The normal size gives 48-pixel rows; the other gives 30.
    ''' </summary>
    Protected Sub UnitListSize(ByVal NormalSize As Boolean)
        If NormalSize Then
            '!!!Form側ではフォントサイズ以外の指定をしないため
            lstUnitList.ItemHeight = 48
        Else
            lstUnitList.ItemHeight = 30
        End If

        lstUnitList.EnsureVisible(lstUnitList.SelectUnitNo)
    End Sub

    ''' <summary>
    ''' A selection below 0 or at or past GetUnitCount() is reset to unit 0. Both bounds are tested,
    ''' because Or does not short-circuit. The first selected item is then scrolled into view and
    ''' shown in the text window. Refresh is held off for the whole update.
    ''' </summary>
    Protected Sub UnitListSelectedDisplay()
        Dim item As UnitFlowItem

        lstUnitList.RefreshEnabled = False

        'ITEM No. exceed Latest unit number
        If lstUnitList.SelectUnitNo < 0 Or _
            lstUnitList.SelectUnitNo >= GetUnitCount() Then
            lstUnitList.UnitSelect(0)
        End If

        Dim LineCount As Integer = CInt(lstUnitList.Height / CDbl(lstUnitList.ItemHeight))

        If lstUnitList.SelectedItemArray.Count > 0 Then
            item = CType(lstUnitList.SelectedItemArray(0), UnitFlowItem)
            lstUnitList.EnsureVisible(item.UnitNo)

            SetTextWindow(item.UnitNo, 1)
        End If

        lstUnitList.RefreshEnabled = True
    End Sub


    ''' <summary>
    ''' Selection is done with refresh held off. Refresh is turned back on before scrolling, so
    ''' EnsureVisible acts on the updated list. Scrolling and the text window update happen only
    ''' when their flags are set.
    ''' </summary>
    Public Sub UnitListSetFocus(ByVal UnitNo As Integer, Optional ByVal Scroll As Boolean = False, Optional ByVal SetText As Boolean = False)
        lstUnitList.RefreshEnabled = False

        lstUnitList.UnitSelect(UnitNo)

        lstUnitList.RefreshEnabled = True
        If Scroll Then
            lstUnitList.EnsureVisible(UnitNo)
        End If

        If SetText Then
            SetTextWindow(UnitNo, 1)
        End If
    End Sub

    ''' <summary>
    ''' After rebuilding the flow, every window 0 to 4 is checked. A UnitNo at or past the unit
    ''' count is reset to 0; for example, with 5 units a window on unit 7 goes to 0. A window with
    ''' SubNo -1 is then moved to the unit SearchCameraUnitNo reports. If that search returns -1,
    ''' SubNo becomes 0 instead.
    ''' </summary>
    Protected Sub MakeUnitList()
        Dim LoopIndex As Integer
        Dim CameraUnit As Integer

        lstUnitList.RefreshEnabled = False
        lstUnitList.MakeUnitFlow()

        For LoopIndex = 0 To wndImage.Length - 1
            If wndImage(LoopIndex).UnitNo >= GetUnitCount() Then
                wndImage(LoopIndex).UnitNo = 0
            End If

            If wndImage(LoopIndex).SubNo = -1 Then
                CameraUnit = wndImage(LoopIndex).SearchCameraUnitNo(wndImage(LoopIndex).UnitNo)
                If CameraUnit = -1 Then
                    wndImage(LoopIndex).SubNo = 0
                ElseIf CameraUnit <> wndImage(LoopIndex).UnitNo Then
                    wndImage(LoopIndex).UnitNo = CameraUnit
                End If
            End If
        Next LoopIndex

        lstUnitList.RefreshEnabled = True
    End Sub

    ''' <summary>
    ''' Each unit's judge value decides its label. 1 shows a black "OK". Any negative value is
    ''' stored as -1 and shows a red "NG". 0 clears the text. Other positive values are stored in
    ''' Judge but leave SubText as it was. GetUnitJudge is called a second time for the NG test.
    ''' </summary>
    Protected Sub JudgeUnitList()
        Try
            Dim UnitIndex As Integer
            Dim item As UnitFlowItem
            Dim result As Integer
            lstUnitList.RefreshEnabled = False
            'ﾕﾆｯﾄ判定の更新
            For UnitIndex = 0 To GetUnitCount() - 1
                item = lstUnitList.GetUnitFlowItem(UnitIndex)
                result = 0

                If item Is Nothing Then Continue For

                result = GetUnitJudge(UnitIndex)
                If result <= -1 Then
                    item.Judge = -1
                Else
                    item.Judge = result
                End If

                item.SubtextColor = System.Drawing.Color.Black
                If result = 1 Then
                    item.SubText = "OK"
                ElseIf GetUnitJudge(UnitIndex) <= -1 Then
                    item.SubText = "NG"
                    item.SubtextColor = System.Drawing.Color.Red
                ElseIf result = 0 Then
                    item.SubText = ""
                End If
            Next
            lstUnitList.RefreshEnabled = True
        Catch ex As Exception

        End Try
    End Sub

    '画像表示レイアウトを変更する
    Protected Sub ChangeImageLayout(ByVal Parent As Panel)

        ' The layout is skipped until the last window in the array exists.
        If wndImage(wndImage.Length - 1) Is Nothing Then
            Exit Sub
        End If
        Dim Mag() As Double
        Dim OrgX() As Integer
        Dim OrgY() As Integer

        Dim Layout As Size
        ' The small size is used unless the panel is wider than the form width minus 294. For
        ' example, a form 1024 wide gives a threshold of 730, so an 800-wide panel takes the
        ' maximum size.
        Layout = ImageLayoutSizeMin(CInt(ImageLayout))

        If (Parent.Width > (Me.Size.Width - 294)) Then
            Layout = ImageLayoutSizeMax(CInt(ImageLayout))
        End If

        If Layout.Width = 0 Or Layout.Height = 0 Then
            Exit Sub
        End If

        ' Each window's current magnification and origin are saved first, so that repositioning
        ' keeps its zoom and scroll. Slot 0 gets magnification -1 with origin 0,0.
        ReDim Mag(NUM_OF_DISPLAYS)
        ReDim OrgX(NUM_OF_DISPLAYS)
        ReDim OrgY(NUM_OF_DISPLAYS)
        Mag(0) = -1
        OrgX(0) = 0
        OrgY(0) = 0
        For i As Integer = 1 To NUM_OF_DISPLAYS
            Mag(i) = wndImage(i).Magnification
            OrgX(i) = wndImage(i).OriginX
            OrgY(i) = wndImage(i).OriginY
        Next

        Select Case ImageLayout
            Case DISP_NUM.OneImage
                ' Window 1 is centred. For example, a panel of 800x600 with a layout of 640x480
                ' places it at 80,60. With Option Strict Off, the division results are rounded
                ' into Integer. Windows 2 to 4 and slot 0 are erased.
                Dim X As Integer = Parent.Width / 2 - Layout.Width / 2
                Dim Y As Integer = Parent.Height / 2 - Layout.Height / 2

                '位置の変更
                wndImage(1).SetImageWindow(X, Y, Layout.Width, Layout.Height, Mag(1), OrgX(1), OrgY(1))
                wndImage(2).EraseImageWindow()
                wndImage(3).EraseImageWindow()
                wndImage(4).EraseImageWindow()
                wndImage(0).EraseImageWindow()
            Case DISP_NUM.TwoImages
                ' The spare width is split into three equal gaps. For a panel 800 wide and windows
                ' 320 wide, X is 53 and the second window starts at 426.
                Dim X As Integer = (Parent.Width - (Layout.Width * 2)) / 3
                Dim Y As Integer = Parent.Height / 2 - Layout.Height / 2
                '位置の変更
                wndImage(1).SetImageWindow(X, Y, Layout.Width, Layout.Height, Mag(1), OrgX(1), OrgY(1))
                wndImage(2).SetImageWindow(X * 2 + Layout.Width, Y, Layout.Width, Layout.Height, Mag(2), OrgX(2), OrgY(2))
                wndImage(3).EraseImageWindow()
                wndImage(4).EraseImageWindow()
                wndImage(0).EraseImageWindow()
            Case DISP_NUM.FourImages
                ' Same thirds rule on both axes, giving a 2x2 grid with equal gaps around and
                ' between the windows.
                Dim X As Integer = (Parent.Width - (Layout.Width * 2)) / 3
                Dim Y As Integer = (Parent.Height - (Layout.Height * 2)) / 3
                '位置の変更
                wndImage(1).SetImageWindow(X, Y, Layout.Width, Layout.Height, Mag(1), OrgX(1), OrgY(1))
                wndImage(2).SetImageWindow(X * 2 + Layout.Width, Y, Layout.Width, Layout.Height, Mag(2), OrgX(2), OrgY(2))
                wndImage(3).SetImageWindow(X, Y * 2 + Layout.Height, Layout.Width, Layout.Height, Mag(3), OrgX(3), OrgY(3))
                wndImage(4).SetImageWindow(X * 2 + Layout.Width, Y * 2 + Layout.Height, Layout.Width, Layout.Height, Mag(4), OrgX(4), OrgY(4))
                wndImage(0).EraseImageWindow()
            Case DISP_NUM.Thumbnail
                ' Four windows sit in a row, 5 pixels above the bottom, with the spare width split
                ' into five gaps. For example, a panel 800 wide with windows 150 wide gives X of
                ' 40, placing the windows at 40, 230, 420 and 610. Slot 0 is then drawn at
                ' 580x455, centred near the top, using the active window's saved zoom and origin.
                Dim X As Integer = (Parent.Width - (Layout.Width * 4)) / 5
                Dim Y As Integer = Parent.Height - Layout.Height - 5
                '位置の変更
                wndImage(1).SetImageWindow(X * 1 + Layout.Width * 0, Y, Layout.Width, Layout.Height, Mag(1), OrgX(1), OrgY(1))
                wndImage(2).SetImageWindow(X * 2 + Layout.Width * 1, Y, Layout.Width, Layout.Height, Mag(2), OrgX(2), OrgY(2))
                wndImage(3).SetImageWindow(X * 3 + Layout.Width * 2, Y, Layout.Width, Layout.Height, Mag(3), OrgX(3), OrgY(3))
                wndImage(4).SetImageWindow(X * 4 + Layout.Width * 3, Y, Layout.Width, Layout.Height, Mag(4), OrgX(4), OrgY(4))
                wndImage(0).SetImageWindow((Parent.Width - 580) / 2, 7, 580, 455, Mag(ActiveImageNo), OrgX(ActiveImageNo), OrgY(ActiveImageNo))
        End Select

    End Sub

    ''' <summary>
    ''' Reduces every mode to Through or Freeze. This lets SetWndImageMode detect a switch between
    ''' live and still images without caring which still mode is meant.
    ''' </summary>
    Private Function GetCameraShutterMode(ByVal mode As FZ_SharedClass.IMG_MODE) As FZ_SharedClass.IMG_MODE
        If mode = FZ_SharedClass.IMG_MODE.Through Then
            Return FZ_SharedClass.IMG_MODE.Through
        End If
        Return FZ_SharedClass.IMG_MODE.Freeze
    End Function

    ''' <summary>
    ''' The active window always takes the new mode; a request that is neither Through nor Freeze is
    ''' treated as LastNG. Through sets all windows live. Freeze changes only windows currently in
    ''' Through unless all is True. In the LastNG case without all, Freeze windows stay, Through
    ''' windows become Freeze, and the rest become LastNG; with all, every window becomes LastNG.
    ''' Windows 1 to 4 are redrawn and slot 0 is recopied. Measurement restarts only on a live/still
    ''' change, for example when an active Through window is asked for LastNG.
    ''' </summary>
    Friend Sub SetWndImageMode(ByVal mode As FZ_SharedClass.IMG_MODE, Optional ByVal all As Boolean = False)
        Dim oldmode As FZ_SharedClass.IMG_MODE
        Dim newMode As FZ_SharedClass.IMG_MODE

        oldmode = GetCameraShutterMode(wndImage(m_WndActiveNo).ImageMode)
        newmode = GetCameraShutterMode(mode)

        Select Case mode
            Case FZ_SharedClass.IMG_MODE.Through
                wndImage(m_WndActiveNo).ImageMode = FZ_SharedClass.IMG_MODE.Through
                For LoopIndex As Integer = 1 To NUM_OF_DISPLAYS
                    If wndImage(LoopIndex).ImageMode <> FZ_SharedClass.IMG_MODE.Through Then
                        wndImage(LoopIndex).ImageMode = FZ_SharedClass.IMG_MODE.Through
                    End If
                Next LoopIndex
            Case FZ_SharedClass.IMG_MODE.Freeze
                wndImage(m_WndActiveNo).ImageMode = FZ_SharedClass.IMG_MODE.Freeze
                For LoopIndex As Integer = 1 To NUM_OF_DISPLAYS
                    If wndImage(LoopIndex).ImageMode <> FZ_SharedClass.IMG_MODE.Freeze Then
                        If All = False And _
                           wndImage(LoopIndex).ImageMode <> FZ_SharedClass.IMG_MODE.Through Then
                            'なにもしない
                        Else
                            wndImage(LoopIndex).ImageMode = FZ_SharedClass.IMG_MODE.Freeze
                        End If
                    End If
                Next LoopIndex
            Case Else
                wndImage(m_WndActiveNo).ImageMode = FZ_SharedClass.IMG_MODE.LastNG
                For LoopIndex As Integer = 1 To NUM_OF_DISPLAYS
                    If wndImage(LoopIndex).ImageMode <> FZ_SharedClass.IMG_MODE.LastNG Then
                        If All = False And _
                           wndImage(LoopIndex).ImageMode = FZ_SharedClass.IMG_MODE.Freeze Then
                            'なにもしない
                        Else
                            If All = False And wndImage(LoopIndex).ImageMode = FZ_SharedClass.IMG_MODE.Through Then
                                wndImage(LoopIndex).ImageMode = FZ_SharedClass.IMG_MODE.Freeze
                            Else
                                wndImage(LoopIndex).ImageMode = FZ_SharedClass.IMG_MODE.LastNG
                            End If
                        End If
                    End If
                Next LoopIndex
        End Select

        For LoopIndex As Integer = 1 To NUM_OF_DISPLAYS
            wndImage(LoopIndex).SetImageWindow()
        Next LoopIndex
        wndImage(0).SetImageWindow(wndImage(m_WndActiveNo))

        If oldmode <> newmode Then
            MeasureStop()
            MeasureStart()
        End If
    End Sub


    ''' <summary>
    ''' Returns False if any of cameras 0 to 3 reports a ResolutionX above the limit. The limit for
    ''' type 0 is 1600 when the controller model is 1 and 640 otherwise. Type 1 always uses 1600.
    ''' Type 2 and any other type always return True.
    ''' </summary>
    Protected Function CheckCameraConnection() As Boolean
        Dim cameraType As Integer = GetSystemInfo(SystemInfoKind.CameraType)
        Dim controllerModel As Integer = GetSystemInfo(SystemInfoKind.ControllerModel)
        Dim i As Integer

        Dim needConnection As Boolean = False

        'コネクタとタイプごとに判別
        Select Case cameraType

            Case 0
                For i = 0 To 3
                    If controllerModel = 1 Then 'カメラデュアル
                        If GetCameraInfo(i, CameraInfoKind.ResolutionX, -1) > 1600 Then
                            needConnection = True
                        End If
                    Else
                        If GetCameraInfo(i, CameraInfoKind.ResolutionX, -1) > 640 Then
                            needConnection = True
                        End If
                    End If
                Next

            Case 1
                For i = 0 To 3
                    If GetCameraInfo(i, CameraInfoKind.ResolutionX, -1) > 1600 Then
                        needConnection = True
                    End If
                Next
            Case 2

        End Select

        '接続エラーの表示は呼び出し側で行う
        Return Not needConnection
    End Function

    ''' <summary>
    ''' Returns False only when today is 1 January and the year is no later than the year in the
    ''' condition. Every other day returns True.
    ''' </summary>
    Protected Function CheckSystemDate() As Boolean
        '日付エラーの表示は呼び出し側で行う
        Return Not ((Today.Year <= 2005) And (Today.Month = 1) And (Today.Day = 1))
    End Function

    ''' <summary>
    ''' Returns True without prompting when passwords are off or the bit for kind is clear; for
    ''' example, passwordBit 5 with kind 2 gives 0. Otherwise a masked keyboard of up to 16
    ''' characters is shown. A wrong entry shows a message, clears the text and prompts again.
    ''' Matching is an exact, case-sensitive Equals. Any dialog result other than OK ends the loop
    ''' and returns False.
    ''' </summary>
    Protected Function PasswordEntry(ByVal kind As PASSWORD_BIT) As Boolean
        Dim data As Password_SystemData = New Password_SystemData
        data.Load()
        If data.passwordUsed = False Then
            Return True
        End If
        If (data.passwordBit And kind) = 0 Then
            Return True
        End If

        OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
        Using key As Keyboard = New Keyboard
            key.Text = GetText("PasswordEntry")
            key.PasswordChar = "*"
            key.MaxLength = 16
            key.MultiLine = False

            Do While key.ShowDialog() = DialogResult.OK
                If data.passwordString.Equals(key.TextString) Then
                    Return True
                Else
                    Dim title As String = GetText("PasswordEntry")
                    Dim msg As String = GetText("PasswordIncorrect")
                    FZ_SharedClass.ShowMsg(title, msg, ConfirmForm.BUTTON_TYPE.OK, False)

                    key.TextString = ""
                End If
            Loop
        End Using

        Return False
    End Function

    ''' <summary>
    ''' Applies the same two tests as PasswordEntry without showing a prompt. True means
    ''' PasswordEntry would ask for the password.
    ''' </summary>
    Protected Function PasswordProtected(ByVal kind As PASSWORD_BIT) As Boolean
        Dim data As Password_SystemData = New Password_SystemData
        data.Load()
        If data.passwordUsed = False Then
            Return False
        End If
        If (data.passwordBit And kind) = 0 Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Passes straight through to the shared helper, so static callers do not need an instance.
    ''' </summary>
    Public Shared Function GetFolderPath(ByVal name As FOLDERNAME) As String
        Return FZ_SharedClass.GetFolderPath(name)
    End Function

    ''' <summary>
    ''' These file and flash helpers return the SaveLoad status code unchanged.
    ''' </summary>
    Friend Shared Function SaveBackupDataFile(ByVal fileName As String) As Integer
        Return FZ_PanDASupport.SaveLoad.SaveBackupDataFile(fileName)
    End Function


    Friend Shared Function LoadBackupDataFile(ByVal fileName As String) As Integer
        Return FZ_PanDASupport.SaveLoad.LoadBackupDataFile(fileName)
    End Function


    Friend Shared Function SaveSystemDataFile(ByVal fileName As String) As Integer
        Return FZ_PanDASupport.SaveLoad.SaveSystemDataFile(fileName)
    End Function


    Friend Shared Function LoadSystemDataFile(ByVal fileName As String) As Integer
        Return FZ_PanDASupport.SaveLoad.LoadSystemDataFile(fileName)
    End Function


    Friend Shared Function SaveSettingToFlash() As Integer
        Return FZ_PanDASupport.SaveLoad.SaveSettingToFlash()
    End Function

    '取得関数を作成する
    Protected Function GetSystemDataBool(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
        ' Only the exact text "True" gives True. An empty result gives defaultValue. Any other
        ' text, including "true" with the default binary comparison, gives False.
        Dim tmp As String = ""
        GetSystemData(section, key, tmp)
        If tmp = "True" Then
            Return True
        End If
        If tmp = "" Then Return defaultValue
        Return False
    End Function

    Protected Function GetSystemDataInt(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
        ' Any text Integer.Parse rejects gives defaultValue: empty text, words, or values past the
        ' Integer range. Surrounding spaces are accepted, so " 7 " reads as 7.
        Dim tmp As String = ""
        GetSystemData(section, key, tmp)
        Dim rtn As Integer
        Try
            rtn = Integer.Parse(tmp)
        Catch
            Return defaultValue
        End Try

        Return rtn
    End Function

    ''' <summary>
    ''' Reads a serial command's number argument as CInt does. False when the text is no number or
    ''' lies outside the Integer range; the screens then answer SERIAL_ER_ARGUMENT.
    ''' </summary>
    Protected Shared Function TryGetSerialArgument(ByVal text As String, ByRef value As Integer) As Boolean
        ' CInt rounds fractions to the nearest even number, so "2.5" gives 2 and "3.5" gives 4.
        ' Exceptions other than the two caught here pass to the caller.
        Try
            value = CInt(text)
        Catch ex As InvalidCastException
            Return False
        Catch ex As OverflowException
            Return False
        End Try
        Return True
    End Function

    'X Y座標のズーム
    Protected Sub ImageWindowZoomChange(ByVal wnd As ImageWindowControl)
        ' Copies the active window's settings into slot 0 so the large view follows the zoom.
        wndImage(0).SetImageWindow(wndImage(ActiveImageNo))
    End Sub
    Private Sub scdMEASIMAGE_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdMEASIMAGE.SerialCommand

        ' The result starts as failed, so a missing file or a non-zero Measure return keeps that
        ' code. Exactly one argument is required. Measure waits for processing to finish before
        ' its return is checked.
        result = SERIAL_ER_FAILED

        Select Case argumentCount
            Case 1
                If System.IO.File.Exists(argumentVisual(0)) = True Then
                    If Measure(argumentVisual(0), MeasureWait.WaitMeasureProc) = 0 Then
                        result = SERIAL_OK
                    End If
                End If
            Case Else
                result = SERIAL_ER_ARGUMENT

        End Select

    End Sub

    Private Sub scdCAPTURE_SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Integer, ByVal argumentVisual() As String, ByRef result As Integer) Handles scdCAPTURE.SerialCommand

        ' With no argument, the file goes to the capture directory from the saved settings, with a
        ' backslash added if missing. It is named from the current time down to milliseconds, with
        ' a .bmp extension. One argument is used as the full path. Any other count returns an
        ' argument error. A ScreenCapture return of 0 maps to SERIAL_OK.
        Select Case argumentCount

            Case 0
                Dim directory As String
                Dim fname As String

                Dim captureSettings As Captuer_SystemData = New Captuer_SystemData
                captureSettings.Load()
                directory = captureSettings.captureDirectory
                If directory.EndsWith("\") = False Then directory = directory & "\"
                fname = Date.Now.ToString("yyyy-MM-dd_HH-mm-ss-fff") & ".bmp"

                If ScreenCapture(directory & fname) = 0 Then
                    result = SERIAL_OK
                Else
                    result = SERIAL_ER_FAILED
                End If
            Case 1
                If ScreenCapture(argumentVisual(0)) = 0 Then
                    result = SERIAL_OK
                Else
                    result = SERIAL_ER_FAILED
                End If

            Case Else
                result = SERIAL_ER_ARGUMENT

        End Select

    End Sub
End Class
