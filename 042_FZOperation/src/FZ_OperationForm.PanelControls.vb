' Lays out the operation form's collapsible side panels, its shortcut buttons and its status
' labels. Panel geometry lives in the m_pnl* arrays indexed by OPE_PNLCTRL, and the
' SetPnlRestructured routines copy it into gplPanel0 to gplPanel4 through SetPnlSizeAndPos before
' resizing the flow list, the detail result area and the bottom iplPanel. Shortcut buttons are
' built in two steps: GetShortCutSetting fills m_FuncID, m_FuncName and m_FuncCount from system
' data, then SetShortcutButtons clones btnCallExt_base once per entry. SetSC_ButtonEnabled later
' maps each button back to its entry through the number in its name. SetControlProperty places the
' status windows and labels from a loaded ControlProperty.
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_SharedClass
Imports FZ_PanDAForm
Imports FZ_FormBase
Imports FZ_CustomControl
Imports FZ_Main

Partial Public Class FZ_OperationForm
    Inherits FZ_MainForm

    ''' <summary>
    ''' Shows or hides every enabled group panel together; disabled panels keep their current
    ''' visibility, while iplPanel follows fg unconditionally.
    ''' </summary>
    Private Sub SwitchPnlVisible(ByVal fg As Boolean)
        If m_pnlEnabled(OPE_PNLCTRL.Preview) = True Then
            gplPanel0.Visible = fg
        End If
        If m_pnlEnabled(OPE_PNLCTRL.Flow) = True Then
            gplPanel1.Visible = fg
        End If
        If m_pnlEnabled(OPE_PNLCTRL.Detail) = True Then
            gplPanel2.Visible = fg
        End If
        If m_pnlEnabled(OPE_PNLCTRL.WindowNavi) = True Then
            gplPanel3.Visible = fg
            ' The detail result area is enabled together with the WindowNavi panel, not with the
            ' Detail panel.
            pnlDetailResult.Enabled = fg
        End If
        If m_pnlEnabled(OPE_PNLCTRL.Adjustment) = True Then
            gplPanel4.Visible = fg
        End If
        iplPanel.Visible = fg
    End Sub

    ''' <summary>
    ''' Full relayout: every panel gets its position, size and triangle icon from the arrays, then
    ''' the inner areas and the bottom panel follow.
    ''' </summary>
    Private Sub SetPnlRestructuredA()
        Dim pnlPos As Point 'パネル位置(下限)
        Dim pnlSiz As Size 'パネルサイズ
        Dim TotalSizeY As Integer

        TotalSizeY = 0
        For i As Integer = 0 To MAX_UNIT_TYPE - 1
            If m_pnlEnabled(i) = True Then
                pnlPos.X = m_pnlPosX(i)
                pnlPos.Y = m_pnlPosY(i)
                pnlSiz.Width = m_pnlSizeX(i)
                pnlSiz.Height = m_pnlSizeY(i)
                ' Only enabled panels add height, so the bottom panel starts where a gapless stack
                ' of the enabled panels would end.
                TotalSizeY += m_pnlSizeY(i)
            End If
            ' Disabled panels are still passed in, carrying the previous panel's values, but
            ' SetPnlSizeAndPos uses them only to hide the panel.
            SetPnlSizeAndPos(i, m_pnlEnabled(i), pnlPos, pnlSiz)
            SetPnlIcon(i, m_pnlOpened(i))
        Next
        SetPnlUnitListSize()
        SetPnlDetailResultSize()
        SetPnlBottomSize(TotalSizeY)
    End Sub

    ''' <summary>
    ''' Partial relayout after a panel opens or closes: only the first movable open panel and the
    ''' panel after it are moved; icons and the bottom panel are left as they are.
    ''' </summary>
    Private Sub SetPnlRestructuredB()
        Dim pnlPos As Point 'パネル位置(下限)
        Dim pnlSiz As Size 'パネルサイズ
        Dim index As Integer

        '必要な開始位置のパネル番号を求める
        index = 0
        For i As Integer = 0 To MAX_UNIT_TYPE - 1
            If m_pnlEnabled(i) = True And m_pnlFixed(i) = False And m_pnlOpened(i) = True Then
                index = i
                Exit For
            End If
        Next

        For i As Integer = index To index + 1
            If m_pnlEnabled(i) = True Then
                pnlPos.X = m_pnlPosX(i)
                pnlPos.Y = m_pnlPosY(i)
                pnlSiz.Width = m_pnlSizeX(i)
                pnlSiz.Height = m_pnlSizeY(i)
            End If
            SetPnlSizeAndPos(i, m_pnlEnabled(i), pnlPos, pnlSiz)
        Next
        SetPnlUnitListSize()
        SetPnlDetailResultSize()
    End Sub

    Private Sub SetPnlBottomSize(ByVal height As Integer)
        Dim pnlPos As Point 'パネル位置(下限)
        Dim pnlSiz As Size 'パネルサイズ

        ' The bottom panel sits at a fixed x of 750 and fills the form height below the stacked
        ' panels; with a form height of 900 and height 600 it is placed at y 600 and is 300 tall.
        pnlPos.X = 750 '20111005 from
        pnlPos.Y = 0 + height
        pnlSiz.Width = PNL_WIDTH '20111005 from
        pnlSiz.Height = pnlForm.Size.Height - 0 - height
        iplPanel.Location = pnlPos
        iplPanel.Size = pnlSiz
    End Sub

    ''' <summary>
    ''' Codes 0 and 1 come from ImageList1 and are used for the panel buttons (1 when open, 0 when
    ''' closed); 2 comes from ImageList2, 3 and 4 both give ImageList2's second image, and any other
    ''' code gives Nothing.
    ''' </summary>
    Private Function GetTmpTriangleIcon(ByVal iconNo As Integer) As Image
        If iconNo >= 0 And iconNo <= 4 Then
            Select Case iconNo
                Case 0
                    Return ImageList1.Images(0)
                Case 1
                    Return ImageList1.Images(1)
                Case 2
                    Return ImageList2.Images(0)
                Case Else
                    Return ImageList2.Images(1)
            End Select
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The icon follows the stored m_pnlOpened flag for the panel; invalid or disabled panels are
    ''' left unchanged.
    ''' </summary>
    Private Sub SetPnlIcon(ByVal pnlNo As Integer, ByVal stateOpened As Boolean)
        If ChkPnlNo(pnlNo) = True Then
            If m_pnlEnabled(pnlNo) = False Then
                Exit Sub
            End If
            Select Case pnlNo
                Case OPE_PNLCTRL.Preview
                    If m_pnlOpened(OPE_PNLCTRL.Preview) = True Then
                        btnPanel0.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel0.Icon = GetTmpTriangleIcon(0)
                    End If
                Case OPE_PNLCTRL.Flow
                    If m_pnlOpened(OPE_PNLCTRL.Flow) = True Then
                        btnPanel1.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel1.Icon = GetTmpTriangleIcon(0)
                    End If
                Case OPE_PNLCTRL.Detail
                    If m_pnlOpened(OPE_PNLCTRL.Detail) = True Then
                        btnPanel2.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel2.Icon = GetTmpTriangleIcon(0)
                    End If
                Case OPE_PNLCTRL.WindowNavi
                    If m_pnlOpened(OPE_PNLCTRL.WindowNavi) = True Then
                        btnPanel3.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel3.Icon = GetTmpTriangleIcon(0)
                    End If
                Case OPE_PNLCTRL.Adjustment
                    If m_pnlOpened(OPE_PNLCTRL.Adjustment) = True Then
                        btnPanel4.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel4.Icon = GetTmpTriangleIcon(0)
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The control button shows icon 2 while m_pnlCtrlOpened is set and icon 3 otherwise.
    ''' </summary>
    Private Sub SetPnlCtrlIcon(ByVal stateOpened As Boolean)
        If m_pnlCtrlOpened = True Then
            btnPanelCtrl.Icon = GetTmpTriangleIcon(2)
        Else
            btnPanelCtrl.Icon = GetTmpTriangleIcon(3)
        End If
    End Sub

    ''' <summary>
    ''' The flow panel button shows its normal caption, followed by the non-stop caption while
    ''' non-stop adjustment is active.
    ''' </summary>
    Private Sub SetStringSimpleNonstopAdj()
        Dim strOriginal As String
        Dim strNonstop As String

        OpenTextData(IDENT_FZMAIN)
        strOriginal = GetPnlBtnString(OPE_PNLCTRL.Flow)
        strNonstop = GetText("OpePnlNonStopd")
        If IsNonstopAdjustment() = True Then
            btnPanel1.Text = strOriginal & " " & strNonstop
        Else
            btnPanel1.Text = strOriginal
        End If
    End Sub

    Private Function GetPnlBtnString(ByVal pnlNo As Integer) As String
        ' Opening the IDENT_FZMAIN text set first makes the GetText calls below read from it.
        OpenTextData(IDENT_FZMAIN)
        If ChkPnlNo(pnlNo) = True Then
            Select Case pnlNo
                Case OPE_PNLCTRL.Preview
                    Return GetText("OpePnlBtnPreview")
                Case OPE_PNLCTRL.Flow
                    Return GetText("OpePnlBtnFlow")
                Case OPE_PNLCTRL.Detail
                    Return GetText("OpePnlBtnDetail")
                Case OPE_PNLCTRL.WindowNavi
                    Return GetText("OpePnlBtnWndNavi")
                ' Case Else covers Adjustment; panel numbers rejected by ChkPnlNo return Nothing.
                Case Else
                    Return GetText("OpePnlBtnAdjustment")
            End Select
        End If
        Return Nothing
    End Function

    Private Sub SetCtrlBtnSizeAndPos(ByVal pos As Point, ByVal siz As Size)
        btnPanelCtrl.Location = pos
        btnPanelCtrl.Size = siz
    End Sub

    ''' <summary>
    ''' Visibility comes from the enabled argument, but location and size are applied only when the
    ''' stored m_pnlEnabled flag is set; there is no ChkPnlNo check, so any number outside 0 to 3
    ''' acts on gplPanel4.
    ''' </summary>
    Private Sub SetPnlSizeAndPos(ByVal pnlNo As Integer, ByVal enabled As Boolean, ByVal pos As Point, _
                                 ByVal siz As Size)
        Select Case pnlNo
            Case OPE_PNLCTRL.Preview
                gplPanel0.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.Preview) = True Then
                    gplPanel0.Location = pos
                    gplPanel0.Size = siz
                End If
            Case OPE_PNLCTRL.Flow
                gplPanel1.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.Flow) = True Then
                    gplPanel1.Location = pos
                    gplPanel1.Size = siz
                End If
            Case OPE_PNLCTRL.Detail
                gplPanel2.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.Detail) = True Then
                    gplPanel2.Location = pos
                    gplPanel2.Size = siz
                End If
            Case OPE_PNLCTRL.WindowNavi
                gplPanel3.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.WindowNavi) = True Then
                    gplPanel3.Location = pos
                    gplPanel3.Size = siz
                End If
            Case Else
                gplPanel4.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.Adjustment) = True Then
                    gplPanel4.Location = pos
                    gplPanel4.Size = siz
                End If
        End Select
    End Sub

    Private Sub SetPnlBtnPosAndSize(ByVal pnlNo As Integer, ByVal pos As Point, ByVal siz As Size)
        If ChkPnlNo(pnlNo) = True Then
            Select Case pnlNo
                Case OPE_PNLCTRL.Preview
                    btnPanel0.Location = pos
                    btnPanel0.Size = siz
                Case OPE_PNLCTRL.Flow
                    btnPanel1.Location = pos
                    btnPanel1.Size = siz
                Case OPE_PNLCTRL.Detail
                    btnPanel2.Location = pos
                    btnPanel2.Size = siz
                Case OPE_PNLCTRL.WindowNavi
                    btnPanel3.Location = pos
                    btnPanel3.Size = siz
                Case Else
                    btnPanel4.Location = pos
                    btnPanel4.Size = siz
            End Select
        End If
    End Sub

    Private Sub InitUnitListPos()
        lstUnitList.Location = New Point(0, 0)
        ' The 20 px offset leaves room at the top of the panel and matches the 20 subtracted from
        ' the panel heights in the size routines below.
        pnlFlow.Location = New Point(0, 20)
    End Sub

    Private Sub InitDetailResultPos()
        pnlDetailResult.Location = New Point(0, 20)
    End Sub

    Private Sub SetPnlUnitListSize()
        ' A flow panel exactly 20 tall has no room below its top strip, so the flow area is
        ' hidden; for example, a height of 220 gives a 200-tall pnlFlow and list.
        If m_pnlSizeY(OPE_PNLCTRL.Flow) - 20 = 0 Then
            pnlFlow.Visible = False
        Else
            InitUnitListPos()
            pnlFlow.Visible = True
            pnlFlow.Size = New Size(m_pnlSizeX(OPE_PNLCTRL.Flow), m_pnlSizeY(OPE_PNLCTRL.Flow) - 20)
            lstUnitList.Size = pnlFlow.Size
            lstUnitList.Refresh()
        End If
    End Sub

    Private Sub SetPnlDetailResultSize()
        InitDetailResultPos()
        ' Unlike the flow area, this is not hidden at height 20, so a 20-tall Detail panel gives a
        ' zero-height result area.
        pnlDetailResult.Size = New Size(m_pnlSizeX(OPE_PNLCTRL.Detail), m_pnlSizeY(OPE_PNLCTRL.Detail) - 20)
    End Sub

    ''' <summary>
    ''' Saves the y position of panel index together with the heights of it and the panel above it;
    ''' only indexes 1 to 4 are accepted, because index - 1 must exist.
    ''' </summary>
    Private Sub StorePanelSize(ByVal index As Integer)
        If index > 0 And index <= 4 Then
            m_TempPosY(index) = m_pnlPosY(index)
            m_TempInitSizeY(index - 1) = m_pnlInitSizeY(index - 1)
            m_TempInitSizeY(index) = m_pnlInitSizeY(index)
            m_TempSizeY(index - 1) = m_pnlSizeY(index - 1)
            m_TempSizeY(index) = m_pnlSizeY(index)
        End If
    End Sub

    ''' <summary>
    ''' Undoes StorePanelSize for the same index by copying the saved values back into the live
    ''' arrays.
    ''' </summary>
    Private Sub RestorePanelSize(ByVal index As Integer)
        If index > 0 And index <= 4 Then
            m_pnlPosY(index) = m_TempPosY(index)
            m_pnlInitSizeY(index - 1) = m_TempInitSizeY(index - 1)
            m_pnlInitSizeY(index) = m_TempInitSizeY(index)
            m_pnlSizeY(index - 1) = m_TempSizeY(index - 1)
            m_pnlSizeY(index) = m_TempSizeY(index)
        End If
    End Sub

    Private Sub SetShortcutButtons()
        Dim ID As Integer
        Dim SPACE As Integer
        Dim strKey As String = ""
        Dim pnt As System.Drawing.Point = btnCallExt_base.Location


        SPACE = 5

        ' Each layout key overrides the template button only when it parses to a positive number;
        ' Convert.ToInt16 throws for values above 32767.
        GetSystemData("PanDA", "SC_Button_Height", strKey)
        If Val(strKey) > 0 Then
            btnCallExt_base.Height = Convert.ToInt16(Val(strKey))
        End If

        GetSystemData("PanDA", "SC_Button_Width", strKey)
        If Val(strKey) > 0 Then
            btnCallExt_base.Width = Convert.ToInt16(Val(strKey))
        End If

        GetSystemData("PanDA", "SC_Button_Top", strKey)
        If Val(strKey) > 0 Then
            pnt.Y = Convert.ToInt16(Val(strKey))
        End If
        GetSystemData("PanDA", "SC_Button_Left", strKey)
        If Val(strKey) > 0 Then
            pnt.X = Convert.ToInt16(Val(strKey))
        End If
        btnCallExt_base.Location = pnt

        GetSystemData("PanDA", "SC_Button_Pitch", strKey)
        If Val(strKey) > 0 Then
            SPACE = Convert.ToInt16(Val(strKey))
        End If

        '予備＋定義分のボタンを生成
        GetShortCutSetting()
        For ID = 0 To m_FuncCount - 1
            btnCallExtFnc = New FZ_CustomControl.ImageButton
            ' The numeric suffix is the slot index, which SetSC_ButtonEnabled parses back to find
            ' the function ID.
            btnCallExtFnc.Name = BTN_SHORTCUT_NAME & ID.ToString
            btnCallExtFnc.Text = m_FuncName(ID)
            pnt.X = btnCallExt_base.Location.X
            ' Buttons stack downward at a pitch of height plus SPACE; with a template y of 10, a
            ' height of 30 and a pitch of 5, slot 2 lands at y 80.
            pnt.Y = btnCallExt_base.Location.Y + (btnCallExt_base.Height + SPACE) * (ID)
            btnCallExtFnc.Location = pnt
            btnCallExtFnc.Height = btnCallExt_base.Height
            btnCallExtFnc.Width = btnCallExt_base.Width
            btnCallExtFnc.ButtonStyle = btnCallExt_base.ButtonStyle
            btnCallExtFnc.Visible = True
            btnCallExtFnc.BackColor = btnCallExt_base.BackColor
            btnCallExtFnc.ForeColor = btnCallExt_base.ForeColor
            btnCallExtFnc.TextAlign = btnCallExt_base.TextAlign
            btnCallExtFnc.TransparentBackground = False
            btnCallExtFnc.Enabled = True
            btnCallExtFnc.Font = btnCallExt_base.Font
            ' Every shortcut button shares one click handler.
            AddHandler btnCallExtFnc.Click, AddressOf btnCallExtFnc_Click
            gplPanel4.Controls.Add(btnCallExtFnc)

            If m_FuncID(ID) = "SC_NONSTOP" Then             '20110811  追加
                ' The non-stop button is kept in objNonstopAdjustment and gets its own caption in
                ' place of the configured name.
                objNonstopAdjustment = btnCallExtFnc
                OpenTextData(IDENT_FZMAIN)
                btnCallExtFnc.Text = GetText("OpePnlExecNonStop")
            End If
        Next ID
        ' The Adjustment panel's initial height reaches one pitch past the last button; three
        ' buttons with the values above give 10 + 35 * 3 = 115.
        m_pnlInitSizeY(OPE_PNLCTRL.Adjustment) = btnCallExt_base.Location.Y + (btnCallExt_base.Height + SPACE) * (m_FuncCount)
    End Sub

    ''' <summary>
    ''' Slot 0 always holds the spare function from GetShortcutID(-1); configured keys fill later
    ''' slots only when they match a known shortcut ID, so empty or unknown keys are skipped and
    ''' duplicates are added twice.
    ''' </summary>
    Private Sub GetShortCutSetting()
        Dim j As Integer
        Dim i As Integer
        Dim funcKey As String
        Dim strRet As String = ""
        Dim configuredCount As Integer = 0

        '使用ショートカット数を取得
        m_FuncCount = GetShortcutCount()

        '配列の初期化
        ReDim m_FuncName(m_FuncCount)

        '表示名設定の情報を読み込み
        OpenTextData("FZ-PanDASupport")

        '設定されているショートカットキー数を取得
        GetSystemData("PanDA", "SHORTCUT_COUNT", strRet)
        ' A missing count leaves configuredCount at 0, which gives only the spare button.
        If strRet <> "" Then
            ' Val reads only the leading number, so non-numeric text gives 0.
            configuredCount = CInt(Val(strRet))
        End If
        ' ReDim n makes n + 1 slots, room for the spare plus configuredCount entries.
        ReDim m_FuncID(configuredCount)
        ReDim m_FuncName(configuredCount)

        '予備機能を追加
        m_FuncID(0) = GetShortcutID(-1)
        m_FuncName(0) = GetText(m_FuncID(0))
        ' From here on m_FuncCount counts filled entries, not known functions.
        m_FuncCount = 1

        '設定からキーを参照し、機能と対応付けしていく
        For j = 0 To configuredCount - 1
            funcKey = ""
            ' Format(j, "") gives the plain number, so the keys read are SHORTCUT_FUNC0,
            ' SHORTCUT_FUNC1 and so on.
            GetSystemData("PanDA", "SHORTCUT_FUNC" & Format(j, ""), funcKey)
            If funcKey <> "" Then
                For i = 0 To GetShortcutCount() - 1
                    If funcKey = GetShortcutID(i) Then
                        m_FuncID(m_FuncCount) = funcKey
                        m_FuncName(m_FuncCount) = GetText(funcKey)
                        m_FuncCount = m_FuncCount + 1
                        Exit For
                    End If
                Next i
            End If
        Next j
    End Sub

    ''' <summary>
    ''' Enables or disables the adjustment-side controls and every shortcut button in gplPanel4,
    ''' except the SC_MEASURE_C button, which keeps its state.
    ''' </summary>
    Private Sub SetSC_ButtonEnabled(ByVal isEnabled As Boolean)
        Dim ctrl As Control                '20110803 add
        Dim funcID As String               '20110803
        Dim slotText As String             '20110803

        rdoPositionOn.Enabled = isEnabled                               '20110803 update
        rdoPositionOff.Enabled = isEnabled                              '20110803 update
        cmbSubImage.Enabled = isEnabled

        For Each ctrl In gplPanel4.Controls
            ' Only controls whose ToString matches the ImageButton type name are treated as
            ' shortcut buttons.
            If String.Compare(ctrl.ToString, "FZ_CustomControl.ImageButton") = 0 Then   '20110803 add
                slotText = Replace(ctrl.Name, BTN_SHORTCUT_NAME, "")
                ' The name suffix written in SetShortcutButtons gives the slot; Val of a name
                ' without a number gives slot 0.
                funcID = m_FuncID(CInt(Val(slotText)))

                If funcID = "SC_MEASURE_C" Then        '20121128 add
                    Continue For                      '20121128 add 現在測長機能は、必ず押せる形とする
                End If

                ctrl.Enabled = isEnabled
            End If
        Next ctrl
    End Sub

    ''' <summary>
    ''' Reads the saved layout and applies it to the native judge and time windows and to the status
    ''' labels; the Graphics object is used for text measurement and is disposed at the end.
    ''' </summary>
    Private Sub SetControlProperty()
        Dim objControlProperty As ControlProperty
        Dim g As Graphics
        Dim pt As Point
        Dim sampleWidth As Integer
        Dim textSize As SizeF

        textSize = New SizeF()    'BUGパッチ対応 2015.01.09
        objControlProperty = New ControlProperty()
        objControlProperty.Load()
        g = Me.CreateGraphics()

        '判定ウインドウ
        If objControlProperty.JudgeResultVisible = True Then
            ' The judge window is raised by five pixels per size code, so code 1 at top 100 is
            ' drawn at 95 with a graphics size of 30; when hidden, it gets a zero handle and fixed
            ' values.
            FZ_PanDAForm.FZ_PanDAForm.SetJudgeWindow(pnlStatus.Handle, CInt(objControlProperty.JudgeResultLeft), _
                           CInt(objControlProperty.JudgeResultTop) - (CInt(objControlProperty.JudgeResultSize) * 5), _
                           GetSizeGraphics(CInt(objControlProperty.JudgeResultSize)))
        Else
            FZ_PanDAForm.FZ_PanDAForm.SetJudgeWindow(New System.IntPtr(), 6, -5, 90)
        End If

        'ロボット操作中
        lblOperatingMsg.Visible = objControlProperty.TranModeVisible
        pt = New Point(CInt(objControlProperty.TranModeLeft), CInt(objControlProperty.TranModeTop))
        lblOperatingMsg.Location = pt
        lblOperatingMsg.Font = New Font("Arial", GetSizeLabel(CInt(objControlProperty.TranModeSize)), FontStyle.Regular)
        textSize = g.MeasureString(lblOperatingMsg.Text, lblOperatingMsg.Font)
        lblOperatingMsg.Width = CInt(textSize.Width)
        lblOperatingMsg.Height = CInt(textSize.Height)

        '搬送進捗
        If objControlProperty.TranTimeVisible = True Then
            ' The time window is also shifted left by 1.5 times its graphics size, so size code 2
            ' moves it 135 px left of the saved position.
            FZ_PanDAForm.FZ_PanDAForm.SetTimeWindow(pnlStatus.Handle, CInt(objControlProperty.TranTimeLeft) - CInt(GetSizeGraphics(CInt(objControlProperty.TranTimeSize)) * 1.5), _
                                  CInt(objControlProperty.TranTimeTop) - (CInt(objControlProperty.TranTimeSize) * 5), _
                                  GetSizeGraphics(CInt(objControlProperty.TranTimeSize)))
        Else
            FZ_PanDAForm.FZ_PanDAForm.SetTimeWindow(New System.IntPtr(), 150, 44, 30)
        End If

        'シーングループ
        lblSceneGroup.Font = New Font("Arial", GetSizeLabel(CInt(objControlProperty.SceneGroupSize)), FontStyle.Regular)
        textSize = g.MeasureString("0.シーングループ 0", lblSceneGroup.Font)
        ' sampleWidth is the width of a long sample line in the scene group font. Both scene labels
        ' take it as their width, so it must be measured before the scene label below.
        sampleWidth = CInt(g.MeasureString("00.１２３４５６７８９０１２３４５６７８９", lblSceneGroup.Font).Width)
        lblSceneGroup.Visible = objControlProperty.SceneGroupVisible
        ' The label is right-aligned: its right edge sits at SceneGroupLeft plus the width of the
        ' short sample text, and the wider sampleWidth extends it to the left.
        pt = New Point(CInt(objControlProperty.SceneGroupLeft) + CInt(textSize.Width) - sampleWidth, CInt(objControlProperty.SceneGroupTop))
        lblSceneGroup.Location = pt
        lblSceneGroup.Width = sampleWidth
        lblSceneGroup.Height = CInt(textSize.Height)

        'シーン
        lblScene.Font = New Font("Arial", GetSizeLabel(CInt(objControlProperty.SceneSize)), FontStyle.Regular)
        textSize = g.MeasureString("1.シーン 0", lblScene.Font)
        lblScene.Visible = objControlProperty.SceneVisible
        ' sampleWidth here still comes from the scene group font, not the scene font.
        pt = New Point(CInt(objControlProperty.SceneLeft) + CInt(textSize.Width) - sampleWidth, CInt(objControlProperty.SceneTop))
        lblScene.Location = pt
        lblScene.Width = sampleWidth
        lblScene.Height = CInt(textSize.Height)

        '改探合致呼称(エラー)
        lblLogError.Visible = False
        pt = New Point(CInt(objControlProperty.ErrorLeft), CInt(objControlProperty.ErrorTop))
        lblLogError.Location = pt
        lblLogError.Font = New Font("Arial", GetSizeLabel(CInt(objControlProperty.ErrorSize)), FontStyle.Regular)
        textSize = g.MeasureString(lblLogError.Text, lblLogError.Font)
        lblLogError.Width = CInt(textSize.Width)
        lblLogError.Height = CInt(textSize.Height)

        'PLCエラー
        lblPLCError.Visible = False
        pt = New Point(CInt(objControlProperty.PLCErrorLeft), CInt(objControlProperty.PLCErrorTop))
        lblPLCError.Location = pt
        lblPLCError.Font = New Font("Arial", GetSizeLabel(CInt(objControlProperty.PLCErrorSize)), FontStyle.Regular)
        textSize = g.MeasureString(lblPLCError.Text, lblPLCError.Font)
        lblPLCError.Width = CInt(textSize.Width)
        lblPLCError.Height = CInt(textSize.Height)
        g.Dispose()

        blnErrorVisible = objControlProperty.ErrorVisible
        blnErrorPLCVisible = objControlProperty.PLCErrorVisible
    End Sub
    ''' <summary>
    ''' Maps a saved size code to a label font size: 0 gives 10, 2 gives 50, and 1 or any other code
    ''' gives 18.
    ''' </summary>
    Private Function GetSizeLabel(ByVal code As Integer) As Integer
        Select Case code
            Case 2
                Return 50
            Case 1
                Return 18
            Case 0
                Return 10
            Case Else
                Return 18
        End Select
    End Function

    ''' <summary>
    ''' Shrinks both scene labels to their current text while keeping their right edges; a label at
    ''' left 100 with width 300 and text 120 wide moves to left 280.
    ''' </summary>
    Private Sub SetSizeLabel()
        Dim g1 As Graphics
        Dim x As Integer
        Dim edges2 As Integer
        Dim edges As Integer

        edges = lblSceneGroup.Left + lblSceneGroup.Width
        edges2 = lblScene.Left + lblScene.Width
        g1 = CreateGraphics()
        x = CInt(g1.MeasureString(lblSceneGroup.Text, lblSceneGroup.Font).Width)
        lblSceneGroup.Left = edges - x
        lblSceneGroup.Width = x
        x = CInt(g1.MeasureString(lblScene.Text, lblScene.Font).Width)
        lblScene.Left = edges2 - x
        lblScene.Width = x
        g1.Dispose()
    End Sub

    ''' <summary>
    ''' Maps a saved size code to a native window size: 0 gives 13, 2 gives 90, and 1 or any other
    ''' code gives 30.
    ''' </summary>
    Private Function GetSizeGraphics(ByVal code As Integer) As Integer
        Select Case code
            Case 2
                Return 90
            Case 1
                Return 30
            Case 0
                Return 13
            Case Else
                Return 30
        End Select
    End Function

    ''' <summary>
    ''' The values index the m_pnl* arrays and match the digit of gplPanelN and btnPanelN.
    ''' </summary>
    Public Enum OPE_PNLCTRL           'パネル管理用
        Preview = 0
        Flow = 1
        Detail = 2
        WindowNavi = 3
        Adjustment = 4
    End Enum

End Class
