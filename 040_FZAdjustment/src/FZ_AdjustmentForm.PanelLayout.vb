' Lays out the adjustment form's column of five collapsible panels from shared per-panel arrays
' (enabled, opened, fixed, remembered and minimum heights). CalcPnl turns these arrays into a
' height and Y position for each panel, and CalcPnlMove moves the border between the two resizable
' panels by a dragged offset. The calculation methods write only the arrays, so an apply method
' must run afterwards before anything changes on screen. SetPnlRestructuredA applies every panel
' plus the icons, the inner lists and the bottom filler, while SetPnlRestructuredB re-applies only
' the resized pair. SwitchPnlCtrlShowed collapses or expands the whole column from
' m_pnlCtrlOpened.
Imports System.Math
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_DATA_ACQ
Imports FZ_CustomControl

Partial Public Class FZ_AdjustmentForm
    Inherits FZ_Main.FZ_MainForm

    ''' <summary>
    ''' Names the five panel slots in top-to-bottom order; the PNL_CTRL values serve as indices into
    ''' the m_pnl* arrays and map DEF1..DEF5 to gplPanel0..gplPanel4.
    ''' </summary>
    Enum ADJ_PNLCTRL
        TestSetting = PNL_CTRL.DEF1
        Preview = PNL_CTRL.DEF2
        Flow = PNL_CTRL.DEF3
        Detail = PNL_CTRL.DEF4
        WindowNavi = PNL_CTRL.DEF5
    End Enum

#Region "PanelCtrl Data"
    'PNL_OFFSET_X (Panels start at X 730) is declared in FZ_AdjustmentForm.vb.

#End Region

#Region "Controls"

#End Region

    ''' <summary>
    ''' Fills m_pnlPosY and m_pnlSizeY for every panel so the stack exactly fills m_pnlSumHeight:
    ''' closed and fixed panels take set heights, and up to two resizable panels share what is left.
    ''' </summary>
    Private Sub CalcPnl()

        Dim UnitTypeHeight(4) As Integer
        Dim NoneFixedEnabledCount As Integer = 0
        Dim NoneFixedEnabledTop As Integer = 0
        Dim NoneFixedExpandHeight As Integer = 0
        Dim AssignPnlSum As Integer = 0
        Dim LowerShare As Double = 0.0
        Dim PanelHeight(4) As Integer
        Dim UnitTypeHeightSum As Integer = 0
        Dim RestHeight As Integer = 0
        Dim RestHeightNonFixed As Integer = 0
        Dim RestHeightFixed As Integer = 0
        Dim buf As Integer = 0

        'Temporary 2012/04/18
        m_pnlInitSizeY(0) = 50 + 124

        ' Each match overwrites NoneFixedEnabledTop, so it ends as the highest enabled, opened,
        ' non-fixed index, not the lowest.
        For i As Integer = 0 To FZ_CustomControl.UnitFlow.MAX_UNIT_TYPE - 1
            If m_pnlEnabled(i) And Not m_pnlFixed(i) And m_pnlOpened(i) Then
                NoneFixedEnabledCount += 1
                NoneFixedEnabledTop = i
            End If
        Next

        LowerShare = 0

        ' With two resizable panels, the pair is taken as NoneFixedEnabledTop and the index
        ' directly above it.
        If NoneFixedEnabledCount = 2 Then
            RestHeight = 0
            ' LowerShare is the lower panel's share of the pair's previous heights. Example: 174
            ' and 348 give 348 / 522, about 0.667.
            LowerShare = m_pnlInitSizeY(NoneFixedEnabledTop) / (m_pnlInitSizeY(NoneFixedEnabledTop - 1) + m_pnlInitSizeY(NoneFixedEnabledTop))
        End If

        ' A closed panel shows only its 20 pixel title strip, and a fixed open panel keeps its
        ' remembered height. A resizable open panel starts at 0 here and gets its share of the
        ' remainder below, while a disabled panel adds nothing.
        For i As Integer = 0 To UnitFlow.MAX_UNIT_TYPE - 1
            If m_pnlEnabled(i) Then
                If Not m_pnlOpened(i) Then
                    PanelHeight(i) = 20
                ElseIf m_pnlFixed(i) Then
                    PanelHeight(i) = m_pnlInitSizeY(i)
                Else
                    PanelHeight(i) = 0
                End If
                UnitTypeHeightSum += PanelHeight(i)
            Else
                PanelHeight(i) = 0
            End If
        Next

        ' Example: m_pnlSumHeight 600 with one closed panel (20) and one fixed panel (174) leaves
        ' 406 for the resizable panels.
        RestHeight = m_pnlSumHeight - UnitTypeHeightSum

        If NoneFixedEnabledCount = 2 Then
            Dim HeightBuf0 As Integer = 0
            Dim HeightBuf1 As Integer = 0
            Dim HeightBuf0min As Integer = 0
            Dim HeightBuf1min As Integer = 0
            'Ratio
            HeightBuf0 = CInt(RestHeight * (1 - LowerShare))
            HeightBuf1 = CInt(RestHeight * (LowerShare))
            HeightBuf0min = 0
            HeightBuf1min = 0

            If (HeightBuf0 > m_pnlMinSizeY(NoneFixedEnabledTop - 1)) Then
                PanelHeight(NoneFixedEnabledTop - 1) = HeightBuf0
            Else
                PanelHeight(NoneFixedEnabledTop - 1) = m_pnlMinSizeY(NoneFixedEnabledTop - 1)
                HeightBuf0min = m_pnlMinSizeY(NoneFixedEnabledTop - 1) - HeightBuf0
            End If

            If (HeightBuf1 > m_pnlMinSizeY(NoneFixedEnabledTop)) Then
                PanelHeight(NoneFixedEnabledTop) = HeightBuf1
            Else
                PanelHeight(NoneFixedEnabledTop) = m_pnlMinSizeY(NoneFixedEnabledTop)
                HeightBuf1min = m_pnlMinSizeY(NoneFixedEnabledTop) - HeightBuf1
            End If

            ' Each panel gives up whatever its partner had to be raised to reach its minimum, so
            ' the pair still totals RestHeight. Example: 135 and 271 with an upper minimum of 150
            ' give 150 and 271 - 15 = 256.
            PanelHeight(NoneFixedEnabledTop - 1) -= HeightBuf1min
            PanelHeight(NoneFixedEnabledTop) -= HeightBuf0min

            'UnitTypeHeight ApplyNewUnitTypeHeight To InitialUnitTypeHeight
            m_pnlInitSizeY(NoneFixedEnabledTop - 1) = PanelHeight(NoneFixedEnabledTop - 1)
            m_pnlInitSizeY(NoneFixedEnabledTop) = PanelHeight(NoneFixedEnabledTop)
        ElseIf NoneFixedEnabledCount = 1 Then
            ' A single resizable panel takes the whole remainder. With none, the space stays
            ' unassigned and the filler placed by SetPnlBottomSize covers it.
            PanelHeight(NoneFixedEnabledTop) = RestHeight
        End If

        Dim PrevPnlNo As Integer

        ' Stacks each enabled panel directly under the previous enabled panel returned by
        ' SearchPnlPrevEnabled. The first enabled panel starts at PNL_OFFSET_Y.
        For iPnlNo As Integer = 0 To FZ_CustomControl.UnitFlow.MAX_UNIT_TYPE - 1
            If m_pnlEnabled(iPnlNo) Then
                PrevPnlNo = SearchPnlPrevEnabled(iPnlNo)
                If PrevPnlNo >= 0 Then  'if fixed mode or extawin unit is enabled?
                    m_pnlPosY(iPnlNo) = m_pnlPosY(PrevPnlNo) + PanelHeight(PrevPnlNo)
                Else
                    m_pnlPosY(iPnlNo) = PNL_OFFSET_Y
                End If
                m_pnlSizeY(iPnlNo) = PanelHeight(iPnlNo)
            Else
                ' A disabled panel gets only a reset Y and keeps whatever m_pnlSizeY it last had.
                m_pnlPosY(iPnlNo) = PNL_OFFSET_Y
            End If
        Next

    End Sub

    ''' <summary>
    ''' Moves the border between the last resizable open panel and the panel above it by Ypos
    ''' pixels: a positive value grows the upper panel and shrinks the lower one. The pair's
    ''' combined height never changes.
    ''' </summary>
    Private Sub CalcPnlMove(ByVal Ypos As Integer)

        Dim NoneFixedEnabledCount As Integer = 0
        Dim NoneFixedEnabledTop As Integer

        For i As Integer = 0 To FZ_CustomControl.UnitFlow.MAX_UNIT_TYPE - 1
            If m_pnlEnabled(i) And Not m_pnlFixed(i) And m_pnlOpened(i) Then
                NoneFixedEnabledCount += 1
                NoneFixedEnabledTop = i
            End If
        Next

        If NoneFixedEnabledCount >= 2 Then

            Dim sizeNowPat0 As Integer = m_pnlSizeY(NoneFixedEnabledTop - 1)
            Dim sizeNowPat1 As Integer = m_pnlSizeY(NoneFixedEnabledTop)

            'Positive Value = Buf0 Expand
            'Negative Value = Buf0 Shrink

            Dim sizePnl As Integer
            Dim sizePnlNoneFixed As Integer
            sizePnl = sizeNowPat0 + sizeNowPat1

            Dim sizeBuf0 As Integer
            sizeBuf0 = sizeNowPat0 + Ypos
            Dim sizeBuf1 As Integer
            sizeBuf1 = sizeNowPat1 - Ypos

            ' Only one minimum is enforced per call, and the upper one is checked first. Example:
            ' sizes 200 and 300, Ypos -120, upper minimum 100 give 80, which is raised to 100, so
            ' the lower panel gets 400.
            If sizeBuf0 < m_pnlMinSizeY(NoneFixedEnabledTop - 1) Then
                sizeBuf0 = m_pnlMinSizeY(NoneFixedEnabledTop - 1)
                sizeBuf1 = sizePnl - sizeBuf0
            ElseIf sizeBuf1 < m_pnlMinSizeY(NoneFixedEnabledTop) Then
                sizeBuf1 = m_pnlMinSizeY(NoneFixedEnabledTop)
                sizeBuf0 = sizePnl - sizeBuf1
            End If

            ' The remembered heights are also updated so a later CalcPnl keeps the dragged split.
            ' Only the lower panel's Y moves, because the upper panel's top stays where it was.
            m_pnlInitSizeY(NoneFixedEnabledTop - 1) = sizeBuf0
            m_pnlInitSizeY(NoneFixedEnabledTop) = sizeBuf1

            m_pnlSizeY(NoneFixedEnabledTop - 1) = sizeBuf0
            m_pnlSizeY(NoneFixedEnabledTop) = sizeBuf1

            Dim iPosTop As Integer = m_pnlPosY(NoneFixedEnabledTop - 1)
            m_pnlPosY(NoneFixedEnabledTop) = iPosTop + sizeBuf0

        End If

    End Sub

    ''' <summary>
    ''' Shows or hides the panel column and moves the 20-pixel toggle strip to match. The toggle
    ''' strip sits at PNL_OFFSET_X while the column is open and at X 1004 while it is closed.
    ''' </summary>
    Private Sub SwitchPnlCtrlShowed()

        Dim tmpSiz As New Size
        Dim tmpPos As New Point

        tmpSiz.Width = 20
        ' The strip spans the full panel stack plus APPMGR_HEIGHT.
        tmpSiz.Height = m_pnlSumHeight + APPMGR_HEIGHT

        tmpPos.Y = PNL_OFFSET_Y

        If m_pnlCtrlOpened Then
            tmpPos.X = PNL_OFFSET_X
        Else
            tmpPos.X = 1004
        End If

        SwitchPnlVisible(m_pnlCtrlOpened)
        SetCtrlBtnSizeAndPos(tmpPos, tmpSiz)
        SetPnlCtrlIcon(m_pnlCtrlOpened)

    End Sub

    ''' <summary>
    ''' Disabled panels are left alone, so they stay hidden when the column reopens. The Detail
    ''' panel also switches input on its result area, and the bottom filler follows fg in every
    ''' case.
    ''' </summary>
    Private Sub SwitchPnlVisible(ByVal fg As Boolean)

        If m_pnlEnabled(PNL_CTRL.DEF1) Then
            gplPanel0.Visible = fg
        End If
        If m_pnlEnabled(PNL_CTRL.DEF2) Then
            gplPanel1.Visible = fg
        End If
        If m_pnlEnabled(PNL_CTRL.DEF3) Then
            gplPanel2.Visible = fg
        End If
        If m_pnlEnabled(PNL_CTRL.DEF4) Then

            gplPanel3.Visible = fg
            pnlDetailResult.Enabled = fg

        End If
        If m_pnlEnabled(PNL_CTRL.DEF5) Then
            gplPanel4.Visible = fg
        End If

        iplPanel.Visible = fg

    End Sub

    ''' <summary>
    ''' Copies the computed geometry to every panel and its title icon, then resizes the flow list,
    ''' the detail result area and the filler beneath the stack.
    ''' </summary>
    Private Sub SetPnlRestructuredA()

        Dim tmpPos As New Point
        Dim tmpSiz As New Size

        Dim VSizeTotal As Integer = 0

        For iPnlNo As Integer = 0 To FZ_CustomControl.UnitFlow.MAX_UNIT_TYPE - 1

            If m_pnlEnabled(iPnlNo) Then

                tmpPos.X = m_pnlPosX(iPnlNo)
                tmpPos.Y = m_pnlPosY(iPnlNo)
                tmpSiz.Width = m_pnlSizeX(iPnlNo)
                tmpSiz.Height = m_pnlSizeY(iPnlNo)
                ' Only enabled panels count toward the height that positions the filler.
                VSizeTotal += m_pnlSizeY(iPnlNo)

            End If

            ' A disabled panel receives the previous panel's geometry, which has no effect because
            ' SetPnlSizeAndPos only hides it.
            SetPnlSizeAndPos(iPnlNo, m_pnlEnabled(iPnlNo), tmpPos, tmpSiz)
            SetPnlIcon(iPnlNo, m_pnlOpened(iPnlNo))

        Next

        SetPnlUnitListSize()
        SetPnlDetailResultSize()
        SetPnlBottomSize(VSizeTotal)

    End Sub

    ''' <summary>
    ''' Re-applies only the two panels a border drag changes. Their combined height is unchanged, so
    ''' the filler below needs no update.
    ''' </summary>
    Private Sub SetPnlRestructuredB()

        Dim tmpPos As New Point
        Dim tmpSiz As New Size

        Dim NoneFixdEnabledTop As Integer

        ' Takes the first qualifying panel, unlike the count loops that keep the last. If none
        ' qualifies, the index stays 0, so panels 0 and 1 are re-applied.
        For iPnlNo As Integer = 0 To UnitFlow.MAX_UNIT_TYPE - 1
            If m_pnlEnabled(iPnlNo) And Not m_pnlFixed(iPnlNo) And m_pnlOpened(iPnlNo) Then
                NoneFixdEnabledTop = iPnlNo
                Exit For
            End If
        Next

        For iPnlNo As Integer = NoneFixdEnabledTop To NoneFixdEnabledTop + 1

            If m_pnlEnabled(iPnlNo) Then

                tmpPos.X = m_pnlPosX(iPnlNo)
                tmpPos.Y = m_pnlPosY(iPnlNo)
                tmpSiz.Width = m_pnlSizeX(iPnlNo)
                tmpSiz.Height = m_pnlSizeY(iPnlNo)

            End If

            SetPnlSizeAndPos(iPnlNo, m_pnlEnabled(iPnlNo), tmpPos, tmpSiz)

        Next

        SetPnlUnitListSize()
        SetPnlDetailResultSize()

    End Sub

    Private Sub SetPnlBottomSize(ByVal height As Integer)

        ' The filler starts 20 pixels right of the column origin, beside the toggle strip, and
        ' reaches to the bottom of pnlForm. Example: form height 700, PNL_OFFSET_Y 40 and stack
        ' height 500 leave a filler 160 high.
        Dim tmpPos As New Point(PNL_OFFSET_X + 20, PNL_OFFSET_Y + height)
        Dim tmpSiz As New Size(PNL_WIDTH, pnlForm.Size.Height - PNL_OFFSET_Y - height)

        iplPanel.Location = tmpPos
        iplPanel.Size = tmpSiz

    End Sub

    ''' <summary>
    ''' Indices 0 and 1 come from ImageList1. Index 2 is ImageList2's first image, 3 and 4 both give
    ''' its second image, and any other index returns Nothing.
    ''' </summary>
    Private Function GetTmpTriangleIcon(ByVal iconNo As Integer) As Image

        If iconNo >= 0 And iconNo <= 4 Then
            Select Case iconNo
                Case 0
                    Return ImageList1.Images.Item(0)
                Case 1
                    Return ImageList1.Images.Item(1)
                Case 2
                    Return ImageList2.Images.Item(0)
                Case Else
                    Return ImageList2.Images.Item(1)
            End Select
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' The icon is taken from m_pnlOpened, not from stateOpened: image 1 while open and image 0
    ''' while closed. Invalid or disabled panel numbers are ignored.
    ''' </summary>
    Private Sub SetPnlIcon(ByVal pnlNo As Integer, ByVal stateOpened As Boolean)

        If ChkPnlNo(pnlNo) And m_pnlEnabled(pnlNo) Then
            Select Case pnlNo
                Case PNL_CTRL.DEF1
                    If m_pnlOpened(PNL_CTRL.DEF1) Then
                        btnPanel0.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel0.Icon = GetTmpTriangleIcon(0)
                    End If
                Case PNL_CTRL.DEF2
                    If m_pnlOpened(PNL_CTRL.DEF2) Then
                        btnPanel1.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel1.Icon = GetTmpTriangleIcon(0)
                    End If
                Case PNL_CTRL.DEF3
                    If m_pnlOpened(PNL_CTRL.DEF3) Then
                        btnPanel2.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel2.Icon = GetTmpTriangleIcon(0)
                    End If
                Case PNL_CTRL.DEF4
                    If m_pnlOpened(PNL_CTRL.DEF4) Then
                        btnPanel3.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel3.Icon = GetTmpTriangleIcon(0)
                    End If
                Case Else
                    If m_pnlOpened(PNL_CTRL.DEF5) Then
                        btnPanel4.Icon = GetTmpTriangleIcon(1)
                    Else
                        btnPanel4.Icon = GetTmpTriangleIcon(0)
                    End If
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Reads m_pnlCtrlOpened directly; image 2 marks the open column and image 3 the closed column.
    ''' </summary>
    Private Sub SetPnlCtrlIcon(ByVal stateOpened As Boolean)

        If m_pnlCtrlOpened Then
            btnPanelCtrl.Icon = GetTmpTriangleIcon(2)
        Else
            btnPanelCtrl.Icon = GetTmpTriangleIcon(3)
        End If

    End Sub

    ''' <summary>
    ''' Returns the localized caption for a panel's title button via GetText, or Nothing for a
    ''' number ChkPnlNo rejects.
    ''' </summary>
    Private Function GetPnlBtnString(ByVal pnlNo As Integer) As String

        If ChkPnlNo(pnlNo) Then
            Select Case pnlNo
                Case PNL_CTRL.DEF1
                    Return (Me.GetText("OpePnlBtnTestMeasSetting"))
                Case PNL_CTRL.DEF2
                    Return (Me.GetText("OpePnlBtnPreview"))
                Case PNL_CTRL.DEF3
                    Return (Me.GetText("OpePnlBtnFlow"))
                Case PNL_CTRL.DEF4
                    Return (Me.GetText("OpePnlBtnDetail"))
                Case PNL_CTRL.DEF5
                    Return (Me.GetText("OpePnlBtnWndNavi"))
            End Select
        End If

        Return Nothing

    End Function

    Private Sub SetCtrlBtnSizeAndPos(ByVal pos As Point, ByVal siz As Size)

        btnPanelCtrl.Location = pos
        btnPanelCtrl.Size = siz

    End Sub

    ''' <summary>
    ''' Visibility is always set from enabled, but location and size are applied only when
    ''' m_pnlEnabled marks the panel. Any number not matched as DEF1 to DEF4 goes to gplPanel4.
    ''' </summary>
    Private Sub SetPnlSizeAndPos(ByVal pnlNo As Integer, ByVal enabled As Boolean, ByVal pos As Point, ByVal siz As Size)

        Select Case pnlNo
            Case PNL_CTRL.DEF1
                gplPanel0.Visible = enabled
                If m_pnlEnabled(PNL_CTRL.DEF1) Then
                    gplPanel0.Location = pos
                    gplPanel0.Size = siz
                End If
            Case PNL_CTRL.DEF2
                gplPanel1.Visible = enabled
                If m_pnlEnabled(PNL_CTRL.DEF2) Then
                    gplPanel1.Location = pos
                    gplPanel1.Size = siz
                End If
            Case PNL_CTRL.DEF3
                gplPanel2.Visible = enabled
                If m_pnlEnabled(PNL_CTRL.DEF3) Then
                    gplPanel2.Location = pos
                    gplPanel2.Size = siz
                End If
            Case PNL_CTRL.DEF4
                gplPanel3.Visible = enabled
                If m_pnlEnabled(PNL_CTRL.DEF4) Then
                    gplPanel3.Location = pos
                    gplPanel3.Size = siz
                End If
            Case Else
                gplPanel4.Visible = enabled
                If m_pnlEnabled(PNL_CTRL.DEF5) Then
                    gplPanel4.Location = pos
                    gplPanel4.Size = siz
                End If
        End Select

    End Sub

    ''' <summary>
    ''' After ChkPnlNo accepts pnlNo, any value not matched as DEF1 to DEF4 moves btnPanel4.
    ''' </summary>
    Private Sub SetPnlBtnPosAndSize(ByVal pnlNo As Integer, ByVal pos As Point, ByVal siz As Size)

        If ChkPnlNo(pnlNo) Then
            Select Case pnlNo
                Case PNL_CTRL.DEF1
                    btnPanel0.Location = pos
                    btnPanel0.Size = siz
                Case PNL_CTRL.DEF2
                    btnPanel1.Location = pos
                    btnPanel1.Size = siz
                Case PNL_CTRL.DEF3
                    btnPanel2.Location = pos
                    btnPanel2.Size = siz
                Case PNL_CTRL.DEF4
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
        ' The detail window starts below the flow panel's title strip, and the list sits at the
        ' origin of its own parent.
        pnlDetailWindow.Location = New Point(0, PNL_TITLE_HEIGHT)

    End Sub

    Private Sub InitDetailResultPos()

        pnlDetailResult.Location = New Point(0, 20)

    End Sub

    Private Sub SetPnlUnitListSize()
        ' The content area is the flow panel's height minus its title. It is hidden when nothing
        ' is left; otherwise the list is sized to exactly fill the window.
        If (m_pnlSizeY(PNL_CTRL.DEF3) - PNL_TITLE_HEIGHT) = 0 Then
            pnlDetailWindow.Visible = False
        Else
            InitUnitListPos()
            pnlDetailWindow.Visible = True
            pnlDetailWindow.Size = New Size(m_pnlSizeX(PNL_CTRL.DEF3), m_pnlSizeY(PNL_CTRL.DEF3) - PNL_TITLE_HEIGHT)
            lstUnitList.Size = pnlDetailWindow.Size
            lstUnitList.Refresh()
        End If
    End Sub

    Private Sub SetPnlDetailResultSize()

        InitDetailResultPos()
        ' The detail result area fills the Detail panel below its 20 pixel title, so a closed
        ' Detail panel (20 high) leaves it 0 high.
        pnlDetailResult.Size = New Size(m_pnlSizeX(PNL_CTRL.DEF4), m_pnlSizeY(PNL_CTRL.DEF4) - 20)

    End Sub

    Private Sub chkMonitorJG_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMonitorJG.CheckStateChanged
        ' The type selector is usable only while the monitor checkbox is both checked and itself
        ' enabled.
        cmbMonitorJG_Type.Enabled = chkMonitorJG.Checked And chkMonitorJG.Enabled
    End Sub
End Class
