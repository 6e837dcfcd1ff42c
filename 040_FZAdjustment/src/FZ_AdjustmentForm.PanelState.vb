' Drives the adjustment form's image area and its side panels: the number of image windows shown,
' stepping through images for re-measurement, the output-signal and auto-remeasure checkboxes, and
' which controls stay usable during repeat measurement. Five side panels share the per-index
' arrays m_pnlOpened, m_pnlEnabled, m_pnlInitSizeY, m_pnlPosX/Y and m_pnlSizeX/Y, with 0 = test
' measurement, 1 = preview, 2 = flow, 3 = detail and 4 = window navi. These arrays are read from
' and written to Main_SystemData. Each panel button flips its open flag and then runs CalcPnl,
' SetPnlRestructuredA and SetSizeWndPnl in that order. In file mode, image stepping walks the
' sorted m_SelectFileList built by CreateFileNameList and stores the result in m_RemeasFilePath.
' In logging mode (LFileFlg) it cycles LoggingFileIndex instead.
Imports System.IO
Imports FZ_FormBase.FZ_FormBase
Imports FZ_Main.FZ_MainForm
Imports FZ_PanDASupport.FZ_SharedClass

Partial Public Class FZ_AdjustmentForm
    Inherits FZ_Main.FZ_MainForm

    ''' <summary>
    ''' 表示画像数の切り替え
    ''' </summary>
    Friend Sub ChangeNumOfDispImages(ByVal num As FZ_Main.DISP_NUM)
        ' All four menu checks are cleared first so that exactly one is checked after the Select.
        ' The combo box and ImageLayout follow the same choice, and any value other than one, two
        ' or four images falls through to the thumbnail layout.
        miView1Image.Checked = False
        miView2Images.Checked = False
        miView4Images.Checked = False
        miViewThumbnail.Checked = False

        Select Case num
            Case FZ_Main.DISP_NUM.OneImage
                miView1Image.Checked = True
                cmbDispNum.SelectedItem = miView1Image.Text
                Me.ImageLayout = FZ_Main.DISP_NUM.OneImage
            Case FZ_Main.DISP_NUM.TwoImages
                miView2Images.Checked = True
                cmbDispNum.SelectedItem = miView2Images.Text
                Me.ImageLayout = FZ_Main.DISP_NUM.TwoImages
            Case FZ_Main.DISP_NUM.FourImages
                miView4Images.Checked = True
                cmbDispNum.SelectedItem = miView4Images.Text
                Me.ImageLayout = FZ_Main.DISP_NUM.FourImages
            Case Else
                miViewThumbnail.Checked = True
                cmbDispNum.SelectedItem = miViewThumbnail.Text
                Me.ImageLayout = FZ_Main.DISP_NUM.Thumbnail
        End Select
    End Sub

    ''' <summary>
    ''' アクティブなイメージウィンドウ番号の表示
    ''' </summary>
    Private Sub SetLblActiveViewNo(ByVal WindowNo As Integer)
        ' Numbers outside 0–4 leave the label unchanged. Window 0 gets the detail text, and
        ' windows 1–4 get the keys numbered one lower (window 3 reads "ImageDisplayActive2"). The
        ' IDENT_FZMAIN text table is opened before any lookup.
        If WindowNo >= 0 And WindowNo <= 4 Then
            Me.OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)
            Select Case WindowNo
                Case 0
                    lblActiveViewNo.Text = Me.GetText("ImageDisplayActiveDetail")
                Case 1
                    lblActiveViewNo.Text = Me.GetText("ImageDisplayActive0")
                Case 2
                    lblActiveViewNo.Text = Me.GetText("ImageDisplayActive1")
                Case 3
                    lblActiveViewNo.Text = Me.GetText("ImageDisplayActive2")
                Case 4
                    lblActiveViewNo.Text = Me.GetText("ImageDisplayActive3")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' 前の選択画像へ切り替え
    ''' </summary>
    Private Sub SelectImgPrevOnButton()
        ' In file mode the step is -1 through the file list, and an empty result from
        ' SearchFilePath blanks both the label and the stored path. In logging mode "previous"
        ' raises LoggingFileIndex and wraps from count-1 back to 0, which is shown with the
        ' LoggingList1 text. With three entries the sequence is 0→1→2→0.
        If LFileFlg = False Then
            Dim filePath As String = SearchFilePath(GetRemeasFilePath(), -1)
            lblImgName.Text = filePath
            SetRemeasFilePath(filePath)
        ElseIf LoggingFileIndex < GetImageLogInfo(ImageLogInfoKind.ImageLogCount) - 1 Then
            LoggingFileIndex = LoggingFileIndex + 1
            lblImgName.Text = Me.GetText("LoggingList2") & LoggingFileIndex & Me.GetText("LoggingList3")
        ElseIf LoggingFileIndex = GetImageLogInfo(ImageLogInfoKind.ImageLogCount) - 1 Then
            lblImgName.Text = Me.GetText("LoggingList1")
            LoggingFileIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' 次の選択画像へ切り替え
    ''' </summary>
    Private Sub SelectImgNextOnButton()
        ' In logging mode "next" lowers the index, mirroring SelectImgPrevOnButton. With one or no
        ' entries it only shows LoggingList1, and index 0 wraps to count-1. Reaching 0 shows
        ' LoggingList1 rather than a numbered label. With three entries the sequence is 0→2→1→0.
        If LFileFlg = False Then
            Dim filePath As String = SearchFilePath(GetRemeasFilePath(), 1)
            lblImgName.Text = filePath
            SetRemeasFilePath(filePath)
        ElseIf GetImageLogInfo(ImageLogInfoKind.ImageLogCount) <= 1 Then
            lblImgName.Text = Me.GetText("LoggingList1")
        ElseIf LoggingFileIndex = 0 Then
            LoggingFileIndex = GetImageLogInfo(ImageLogInfoKind.ImageLogCount) - 1
            lblImgName.Text = Me.GetText("LoggingList2") & LoggingFileIndex & Me.GetText("LoggingList3")
        Else
            LoggingFileIndex = LoggingFileIndex - 1
            If LoggingFileIndex = 0 Then
                lblImgName.Text = Me.GetText("LoggingList1")
            Else
                lblImgName.Text = Me.GetText("LoggingList2") & LoggingFileIndex & Me.GetText("LoggingList3")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the field's array reference itself, so callers index the same array that
    ''' CreateFileNameList replaces.
    ''' </summary>
    Private Function GetSelectImgList() As String()
        Return m_SelectFileList
    End Function

    ''' <summary>
    ''' 指定ファイルと同じフォルダの画像ファイル一覧を作成する
    ''' </summary>
    Private Sub CreateFileNameList(ByVal path As String)
        ' Every file in the chosen file's folder matching the three patterns is gathered, one
        ' pattern after another. The combined list is then sorted with Array.Sort's default string
        ' comparison, so the final order is by full path, not grouped by extension.
        If File.Exists(path) Then
            Dim dirName As String
            Dim extList() As String
            Dim fileList As New ArrayList
            Dim files() As String
            Dim i As Integer
            Dim j As Integer

            extList = New String() {"*.byr", "*.bmp", "*.ifz"}
            dirName = System.IO.Path.GetDirectoryName(path)

            For i = 0 To extList.Length - 1
                files = Directory.GetFiles(dirName, extList(i))
                If files.Length <> 0 Then
                    For j = 0 To files.Length - 1
                        fileList.Add(files.GetValue(j).ToString)
                    Next
                End If
            Next

            m_SelectFileList = ToStringList(fileList)
            Array.Sort(m_SelectFileList)
        Else
            ' New String(0) {} declares upper bound 0, giving a one-element array whose element is
            ' Nothing. The re-measure path is also cleared, which disables the stepping controls
            ' in ChangeEnableControlSelectImg.
            m_SelectFileList = New String(0) {}
            m_RemeasFilePath = ""
        End If
    End Sub

    Private Function ToStringList(ByVal list As ArrayList) As String()
        ' Upper bound Count-1 gives an empty array when the list is empty (bound -1), so no
        ' special case is needed.
        Dim result(list.Count - 1) As String
        Dim i As Integer

        For i = 0 To list.Count - 1
            result(i) = CStr(list(i))
        Next

        Return result
    End Function

    ''' <summary>
    ''' 画像一覧から指定数だけ前後したファイルパスを取得する
    ''' </summary>
    Private Function SearchFilePath(ByVal FilePath As String, ByVal Num As Integer) As String
        ' Returns "" if the start file no longer exists, the list is empty, or the path is not in
        ' the list. A Num of 0 returns the first sorted entry. Otherwise the match index is
        ' shifted by Num and wrapped once. With 5 entries, index 4 plus 1 gives 5, which wraps to
        ' 0, and index 0 minus 1 gives -1, which wraps to 4. The shown callers pass -1 and 1, for
        ' which one wrap is enough.
        Dim result As String = ""

        If Not File.Exists(FilePath) Then
            Return ""
        End If

        If GetSelectImgList().GetLength(0) = 0 Then
            Return ""
        End If

        If Num <> 0 Then
            Dim index As Integer = SearchSameStringIndex(GetSelectImgList(), FilePath)
            Dim count As Integer = GetSelectImgList().Length
            If index <> -1 Then
                Dim newIndex As Integer = index + Num
                If newIndex >= count Then
                    newIndex = newIndex - count
                ElseIf newIndex < 0 Then
                    newIndex = newIndex + count
                End If
                result = GetSelectImgList()(newIndex)
            End If
        Else
            result = GetSelectImgList()(0)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Returns the first position whose entry equals the target under String.Equals, a
    ''' case-sensitive ordinal match, or -1. A path differing only in letter case therefore counts
    ''' as not found.
    ''' </summary>
    Private Function SearchSameStringIndex(ByVal List() As String, ByVal TargetString As String) As Integer
        Dim result As Integer = -1
        Dim count As Integer = List.Length

        If count <> 0 Then
            Dim i As Integer
            For i = 0 To count - 1
                If TargetString.Equals(List(i)) Then
                    result = i
                    Exit For
                End If
            Next
        End If

        Return result
    End Function

    ''' <summary>
    ''' イメージウィンドウの読み込み
    ''' </summary>
    Private Sub ImageWindowLoad()
        Dim activeNo As Integer
        Dim visibleCount As Integer = 0
        activeNo = 0
        Dim groupNo As Integer
        Dim sceneNo As Integer
        Dim unitNo As Integer
        Dim textWindow As Integer

        ' Each of the five windows is refreshed before counting visible ones. The count picks the
        ' layout, and counts of 0 or 3 fall back to one image.
        For i As Integer = 0 To 4
            wndImage(i).GetImageWindow()
            If wndImage(i).Visible Then
                visibleCount = visibleCount + 1
            End If
        Next

        FZ_PanDAForm.FZ_PanDAForm.GetTextWindow(unitNo, textWindow)
        MakeUnitList()

        Select Case visibleCount
            Case 1
                ChangeNumOfDispImages(FZ_Main.DISP_NUM.OneImage)
            Case 2
                ChangeNumOfDispImages(FZ_Main.DISP_NUM.TwoImages)
            Case 4
                ChangeNumOfDispImages(FZ_Main.DISP_NUM.FourImages)
            Case 5
                ChangeNumOfDispImages(FZ_Main.DISP_NUM.Thumbnail)
            Case Else
                ChangeNumOfDispImages(FZ_Main.DISP_NUM.OneImage)
        End Select

        ChangeImageLayout(pnlImageWindow)

        ' If window 0 shows a different unit than the text window reports, the unit list is
        ' focused on that unit. Otherwise a text-window value of 0 is replaced by 1.
        If wndImage(0).UnitNo <> unitNo Then
            activeNo = 0
            UnitListSetFocus(unitNo, True, False)
        ElseIf textWindow = 0 Then
            FZ_PanDAForm.FZ_PanDAForm.SetTextWindow(unitNo, 1)
        End If

        ' Picks the first visible window after 0 that shows the same unit as window 0, because the
        ' activeNo = 0 test stops later matches. For example, if windows 2 and 3 both match, 2
        ' becomes active. If none match, window 0 stays active.
        For i As Integer = 0 To 4
            If wndImage(i).Visible AndAlso (Not i = 0 And wndImage(0).UnitNo = wndImage(i).UnitNo And activeNo = 0) Then
                activeNo = i
            End If
        Next

        ImageWindow_Click(activeNo)
        UnitListSetFocus(unitNo, False, False)

        ' Scene group and scene labels are formatted as "number.title".
        groupNo = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupNo()
        lblSceneGroup.Text = String.Format("{0}.{1}", groupNo, FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(groupNo))
        sceneNo = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
        lblScene.Text = String.Format("{0}.{1}", sceneNo, FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(sceneNo))
    End Sub

    '-----------------------------------------------------------------------
    '   イベントハンドラ：各コントロールで発生したイベントを処理
    '-----------------------------------------------------------------------
    Private Sub btnPanelCtrl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPanelCtrl.Click
        PnlCtrlOnButton()   'メニュー(パネルコントロール)選択
    End Sub

    Private Sub btnPanel0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPanel0.Click
        TestSettingOnButton()   'メニュー(テスト測定)選択
    End Sub

    Private Sub btnPanel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPanel1.Click
        PreviewOnButton()   'メニュー(プレビュー)選択
    End Sub

    Private Sub btnPanel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPanel2.Click
        FlowOnButton()   'メニュー(フロー)選択
    End Sub


    Private Sub btnPanel3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel3.MouseDown
        ' The press position is converted to panel coordinates by adding the panel's Y. A drag is
        ' armed only when that value is positive.
        If e.Y + m_pnlPosY(3) > 0 Then
            '上方向への移動が可能ならば
            m_pnlFgMouseDown = True
            m_pnlPosMouseDownY = e.Y + m_pnlPosY(3)
        End If
    End Sub

    Private Sub btnPanel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel3.MouseMove
        Dim PanelPosMouseMoveY As Integer

        PanelPosMouseMoveY = m_pnlPosY(3) + e.Y

        If PanelPosMouseMoveY > 0 Or PanelPosMouseMoveY < m_pnlSumHeight + PNL_OFFSET_Y Then
            If m_pnlOpened(3) Then
                If m_pnlFgMouseDown Then
                    ' While panel 3 is open and a drag is armed, the panel is moved only when the
                    ' distance from the press point is a multiple of 10 pixels. For a press at
                    ' 100, a move to 90 repositions the panel but a move to 95 does not.
                    If (m_pnlPosMouseDownY - PanelPosMouseMoveY) Mod 10 = 0 Then
                        CalcPnlMove(e.Y)
                        SetPnlRestructuredB()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnPanel3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPanel3.MouseUp
        Dim PanelPosMouseUpY As Integer
        Dim intDiff As Integer

        PanelPosMouseUpY = m_pnlPosY(3) + e.Y
        ' intDiff is the signed distance between press and release in panel coordinates. Releasing
        ' always disarms the drag in MouseMove.
        intDiff = m_pnlPosMouseDownY - PanelPosMouseUpY

        If PanelPosMouseUpY > 0 Or PanelPosMouseUpY < m_pnlSumHeight + PNL_OFFSET_Y Then
            m_pnlFgMouseDown = False

            ' Movement under 3 pixels either way counts as a click and toggles the detail panel,
            ' so a press at 100 released at 102 (diff -2) opens or closes it. Anything larger is
            ' treated as a drag and applies a final move.
            If intDiff < 3 And intDiff > -3 Then
                DetailOnButton()
            ElseIf intDiff >= 3 Or intDiff <= -3 Then
                CalcPnlMove(e.Y)
                SetPnlRestructuredB()
            End If
        End If
    End Sub

    Private Sub btnPanel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPanel4.Click
        WindowNaviOnButton()    'メニュー(ウィンドウナビ)選択
    End Sub

    Private Sub btnOperationForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOperationForm.Click
        '通常測定結果入力画面のクリックイベント
        ExitCode = -1
        ' ExitCode is set before Close so that the value is already in place when the form closes.
        Me.Close()
    End Sub

    Private Sub btnSelectImgPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectImgPrev.Click
        SelectImgPrevOnButton()
        ' The image step always happens, but re-measurement follows only when both auto re-measure
        ' and measure-selected-image are checked.
        If chkAutoReMeasure.Checked And chkMeasSelectImg.Checked Then
            RemeasOnButton()
        End If
    End Sub

    Private Sub btnSelectImg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectImg.Click

        ShowSelectImageWindow()

    End Sub


    Private Sub btnSelectImgNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectImgNext.Click
        ' Same as the previous-image handler, but in the other direction.
        SelectImgNextOnButton()
        If chkAutoReMeasure.Checked And chkMeasSelectImg.Checked Then
            RemeasOnButton()
        End If
    End Sub


    ''' <summary>
    ''' 出力信号チェックボックスON/OFF時の処理
    ''' </summary>
    Private Sub chkOutSignal_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOutSignal.CheckStateChanged
        Call ChangeOutputSignal()

    End Sub
    ''' <summary>
    ''' メニュー(パネルコントロール)の選択
    ''' </summary>
    Private Sub PnlCtrlOnButton()
        ' The visibility flag is flipped first because SetSizeWndPnl and the checks below read
        ' m_pnlCtrlOpened. The unit list is judged only when the flow panel is open and the panel
        ' column is shown. The detail area is usable only when both the detail panel is open and
        ' the column is shown.
        SetPnlCtrlOpened()
        'フラグの入れ替え
        SwitchPnlCtrlShowed()
        'パネルコントロールの表示、非表示の切り替え
        SetSizeWndPnl()
        'ウィンドウ、パネルの大きさセット
        ChangeImageLayout(pnlImageWindow)
        'イメージウィンドウ番号とペインの対応を設定
        If m_pnlOpened(2) And m_pnlCtrlOpened Then
            JudgeUnitList()
        End If
        miViewPanelDisp.Checked = m_pnlCtrlOpened
        'ウィンドウメニューの設定
        pnlDetailResult.Enabled = m_pnlOpened(3) And m_pnlCtrlOpened

    End Sub

    ''' <summary>
    ''' メニュー(テスト測定)の選択
    ''' </summary>
    Private Sub TestSettingOnButton()
        ' Every panel toggle follows the same order: flip the open flag, recompute panel geometry,
        ' rebuild the panels, then resize the image area.
        SetPnlOpened(0)
        CalcPnl()
        SetPnlRestructuredA()
        SetSizeWndPnl()
        miViewTestMeasDisp.Checked = m_pnlOpened(0) 'ウィンドウメニューの設定
    End Sub

    ''' <summary>
    ''' メニュー(プレビュー)の選択
    ''' </summary>
    Private Sub PreviewOnButton()
        ' Unlike the other panel toggles, preview does not update any menu check.
        SetPnlOpened(1)
        CalcPnl()
        SetPnlRestructuredA()
        SetSizeWndPnl()
    End Sub

    ''' <summary>
    ''' メニュー(フロー)の選択
    ''' </summary>
    Private Sub FlowOnButton()
        SetPnlOpened(2)
        CalcPnl()
        SetPnlRestructuredA()
        SetSizeWndPnl()
        miViewFlowDisp.Checked = m_pnlOpened(2) 'ウィンドウメニューの設定
        ' The unit list is judged only when the flow panel has just been opened and the panel
        ' column is visible.
        If m_pnlOpened(2) And m_pnlCtrlOpened Then
            JudgeUnitList()
        End If
    End Sub

    ''' <summary>
    ''' メニュー(詳細結果)の選択
    ''' </summary>
    Private Sub DetailOnButton()
        SetPnlOpened(3)
        CalcPnl()
        SetPnlRestructuredA()
        SetSizeWndPnl()
        miViewDetailDisp.Checked = m_pnlOpened(3) 'ウィンドウメニューの設定
        ' Here the detail area follows the open flag alone, whereas PnlCtrlOnButton also requires
        ' the panel column to be shown.
        pnlDetailResult.Enabled = m_pnlOpened(3)
    End Sub

    ''' <summary>
    ''' メニュー(ウィンドウ)の選択
    ''' </summary>
    Private Sub WindowNaviOnButton()
        SetPnlOpened(4)
        CalcPnl()
        SetPnlRestructuredA()
        SetSizeWndPnl()
        miViewZoom.Checked = m_pnlOpened(4) 'ウィンドウメニューの設定
    End Sub

    ''' <summary>
    ''' Operationフォームへの出力信号ON/OFFを画面に表示する
    ''' </summary>
    Private Sub LoadOutputSignal()
        ' Only a value of 1 is treated as ON, and any other value shows OFF. A change to Checked
        ' raises CheckStateChanged, which runs ChangeOutputSignal and writes the state back.
        If FZ_PanDAForm.FZ_PanDAForm.GetMeasureOut() = 1 Then
            lblSignalOutputMsg.Text = Me.GetText("StsSignalOut") & " ON"
            chkOutSignal.Checked = True
        Else
            lblSignalOutputMsg.Text = Me.GetText("StsSignalOut") & " OFF"
            chkOutSignal.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' チェックボックスとOperationフォームへの信号出力を切り替える
    ''' </summary>
    Private Sub ChangeOutputSignal()
        ' The checkbox state is mapped to 1 or 0 for the measurement output. It is then persisted
        ' as "True" or "False" through Boolean.ToString.
        If chkOutSignal.Checked Then
            '出力時
            lblSignalOutputMsg.Text = Me.GetText("StsSignalOut") & " ON"
            FZ_PanDAForm.FZ_PanDAForm.SetMeasureOut(1)
        Else
            '非出力時
            lblSignalOutputMsg.Text = Me.GetText("StsSignalOut") & " OFF"
            FZ_PanDAForm.FZ_PanDAForm.SetMeasureOut(0)
        End If
        'PanDa終了時のチェックボックス状態を保存
        SetSystemData("Panda", "OutPutEnabled", chkOutSignal.Checked.ToString)
    End Sub

    ''' <summary>
    ''' OK判定、NG判定してもOperationフォームへ遷移しない場合にチェックをしておく
    ''' </summary>
    Private Sub ChangeAutoReMeasure()
        'PanDa終了時のチェックボックス状態を保存
        SetSystemData("PanDA", "AutoRemeasureFlag", chkAutoReMeasure.Checked.ToString)

    End Sub


    Private Sub chkAutoReMeasure_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAutoReMeasure.CheckStateChanged
        Call ChangeAutoReMeasure()

    End Sub

    Private Sub chkMeasSelectImg_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMeasSelectImg.CheckStateChanged


        '選択画像測定連動判定に応じて実行選択を設定
        chkMonitorJG.Enabled = chkMeasSelectImg.Enabled And chkMeasSelectImg.Checked
        ' The monitor-judgement and auto re-measure boxes are usable only while
        ' measure-selected-image is both enabled and checked. The type combo is computed last
        ' because it depends on chkMonitorJG's enabled state set just above.
        chkAutoReMeasure.Enabled = chkMeasSelectImg.Enabled And chkMeasSelectImg.Checked
        cmbMonitorJG_Type.Enabled = chkMonitorJG.Checked And chkMonitorJG.Enabled


    End Sub

    ''' <summary>
    ''' ウィンドウ、パネルの高さをセット
    ''' </summary>
    Private Sub SetSizeWndPnl()
        If m_pnlCtrlOpened Then
            ' When the panel column is shown, the image area gives up PNL_WIDTH for it. Otherwise
            ' it keeps only a 20-pixel margin. The height always loses PNL_OFFSET_Y.
            pnlImageWindow.Size = New System.Drawing.Size(pnlForm.Size.Width - PNL_WIDTH, pnlForm.Size.Height - PNL_OFFSET_Y)
        Else
            pnlImageWindow.Size = New System.Drawing.Size(pnlForm.Size.Width - 20, pnlForm.Size.Height - PNL_OFFSET_Y)
        End If
    End Sub


    Private Function GetRemeasFilePath() As String
        Return m_RemeasFilePath
    End Function

    Private Sub SetRemeasFilePath(ByVal path As String)
        m_RemeasFilePath = path
    End Sub


    ''' <summary>
    ''' チェックされているコントロールに応じて、出力信号のON_OFFを切り替えるか判定
    ''' </summary>
    ''' <param name="enable">ボタンが実行可能かを示す</param>
    ''' <remarks></remarks>
    Private Sub ChangeCheckedControlChkOutSignal(ByVal enable As Boolean)

        ' When measure-selected-image is off, the output checkbox follows enable. When it is on,
        ' output is forced off. Each guarded assignment writes only on a real change, and each
        ' change reaches ChangeOutputSignal through CheckStateChanged.
        If chkMeasSelectImg.Checked = False Then
            If chkOutSignal.Checked <> enable Then chkOutSignal.Checked = enable
        Else
            If chkOutSignal.Checked = True Then chkOutSignal.Checked = False
        End If


    End Sub
    ''' <summary>
    ''' チェックされているコントロールに応じて、出力信号チェックボックスのEnableを切り替えるか判定
    ''' </summary>
    ''' <param name="enable">ボタンが実行可能かを示す</param>
    ''' <remarks></remarks>
    Private Sub ChangeEnableControlChkOutSignal(ByVal enable As Boolean)

        If (chkOutSignal.Enabled <> enable) Then chkOutSignal.Enabled = enable

    End Sub

    ''' <summary>
    ''' 選択画像機能と連動測定判定に応じて、選択画像に関するボタンをEnableにするか判定
    ''' </summary>
    ''' <param name="enable">ボタンが実行可能かを示す</param>
    ''' <remarks></remarks>
    Private Sub ChangeEnableControlSelectImg(ByVal enable As Boolean)

        ' The stepping controls follow enable only when there is something to step through. In
        ' file mode that means a non-empty re-measure path, and in logging mode a LoggingFileIndex
        ' other than -1. Otherwise they are forced off even when enable is True.
        If LFileFlg = False Then
            If GetRemeasFilePath() <> "" Then
                btnSelectImgPrev.Enabled = enable
                btnSelectImgNext.Enabled = enable
                miViewSelectPrev.Enabled = enable
                miViewSelectNext.Enabled = enable
                chkMeasSelectImg.Enabled = enable
            Else
                btnSelectImgPrev.Enabled = False
                btnSelectImgNext.Enabled = False
                miViewSelectPrev.Enabled = False
                miViewSelectNext.Enabled = False
                chkMeasSelectImg.Enabled = False
            End If
        Else
            If LoggingFileIndex <> -1 Then
                btnSelectImgPrev.Enabled = enable
                btnSelectImgNext.Enabled = enable
                miViewSelectPrev.Enabled = enable
                miViewSelectNext.Enabled = enable
                chkMeasSelectImg.Enabled = enable
            Else
                btnSelectImgPrev.Enabled = False
                btnSelectImgNext.Enabled = False
                miViewSelectPrev.Enabled = False
                miViewSelectNext.Enabled = False
                chkMeasSelectImg.Enabled = False
            End If
        End If

        '選択画像測定連動判定に応じて実行選択を設定
        chkMonitorJG.Enabled = chkMeasSelectImg.Enabled And chkMeasSelectImg.Checked
        chkAutoReMeasure.Enabled = chkMeasSelectImg.Enabled And chkMeasSelectImg.Checked
        cmbMonitorJG_Type.Enabled = chkMonitorJG.Checked And chkMonitorJG.Enabled

    End Sub


    ''' <summary>
    ''' リピート測定中の処理を中断するか判定
    ''' </summary>
    ''' <param name="enable">ボタンが実行可能かを示す</param>
    ''' <remarks></remarks>
    Private Sub ChangeEnableControlRepeatMeas(ByVal enable As Boolean)


        '繰り返し測定中の設定変更が可能かを設定
        Me.miScn.Enabled = enable
        ' Menus and editing buttons are all switched by the same flag, so a repeat measurement
        ' locks them together.
        Me.miView.Enabled = enable
        Me.miMeas.Enabled = enable
        Me.miData.Enabled = enable
        Me.miSys.Enabled = enable
        Me.miHelp.Enabled = enable

        Me.btnEditFlow.Enabled = enable
        Me.btnSave.Enabled = enable
        '通常測定結果入力への遷移可否を設定
        Me.btnOperationForm.Enabled = enable
        Me.btnScnChange.Enabled = enable

        Call ChangeEnableControlChkOutSignal(enable)

        'リピート測定内容の設定可否を設定
        chkRepeatMeas.Enabled = enable

        Me.btnSelectImg.Enabled = enable

        ' This must run before the block below, because that block may re-enable chkMeasSelectImg
        ' afterwards.
        Call ChangeEnableControlSelectImg(enable)

        ' A non-empty image label overrides the decision just made and sets chkMeasSelectImg from
        ' enable alone, for example in logging mode with index -1. Its dependents are then
        ' recomputed in the usual order.
        If Me.lblImgName.Text <> "" Then

            '選択画像測定連動判定に応じて実行選択を設定
            chkMeasSelectImg.Enabled = enable
            chkMonitorJG.Enabled = chkMeasSelectImg.Enabled And chkMeasSelectImg.Checked
            chkAutoReMeasure.Enabled = chkMeasSelectImg.Enabled And chkMeasSelectImg.Checked
            cmbMonitorJG_Type.Enabled = chkMonitorJG.Checked And chkMonitorJG.Enabled

        End If

        '設定値の変更可否を設定
        chkApplyAll.Enabled = enable
        rdoPositionOn.Enabled = enable
        rdoPositionOff.Enabled = enable
        cmbSubImage.Enabled = enable
        cmbImgMode.Enabled = enable

    End Sub

    ''' <summary>
    ''' ファンコントロール設定値を変更する
    ''' </summary>
    ''' <param name="value">ファンコントロール値</param>
    ''' <remarks></remarks>
    Private Sub ChangeFanControlSetting(ByVal value As Integer)
        Dim cls As New FZ_PanDASupport.Fan_SystemData

        ' Read-modify-write, where only FanControl is changed between Load and Save.
        cls.Load()
        cls.FanControl = value
        cls.Save()

    End Sub


    '-----------------------------------------------------------------------
    '   ミニマム画面操作処理
    '-----------------------------------------------------------------------
    '    パネル　初期設定値の読み込み
    '-----------------------------------------------------------------------
    Friend Sub LoadOperationPnl()
        Dim cls As New FZ_PanDASupport.Main_SystemData

        cls.Load()

        ' Each panel index maps to fixed setting names: 0 test measurement, 1 preview, 2 flow, 3
        ' detail, 4 window navi. This mapping must match SaveOperationPnl.
        m_pnlCtrlOpened = cls.PanelControlOpened

        m_pnlEnabled(0) = cls.PanelEnabled_TestSetting
        m_pnlOpened(0) = cls.PanelOpened_TestSetting
        m_pnlInitSizeY(0) = cls.PanelSize_TestSetting

        m_pnlEnabled(1) = cls.PanelEnabled_Preview
        m_pnlOpened(1) = cls.PanelOpened_Preview
        m_pnlInitSizeY(1) = cls.PanelSize_Preview

        m_pnlEnabled(2) = cls.PanelEnabled_Flow
        m_pnlOpened(2) = cls.PanelOpened_Flow
        m_pnlInitSizeY(2) = cls.PanelSize_Flow

        m_pnlEnabled(3) = cls.PanelEnabled_Detail
        m_pnlOpened(3) = cls.PanelOpened_Detail
        m_pnlInitSizeY(3) = cls.PanelSize_Detail

        m_pnlEnabled(4) = cls.PanelEnabled_WindowNavi
        m_pnlOpened(4) = cls.PanelOpened_WindowNavi
        m_pnlInitSizeY(4) = cls.PanelSize_WindowNavi


        ' The stored flow item size is applied to the unit list immediately as well as to the menu
        ' check.
        miViewFlowSize.Checked = cls.FlowItemSize
        Call UnitListSize(miViewFlowSize.Checked)

    End Sub
    '-----------------------------------------------------------------------
    '    パネル　画面配置設定値の保存
    '-----------------------------------------------------------------------
    Friend Sub SaveOperationPnl()
        Dim cls As New FZ_PanDASupport.Main_SystemData

        ' Loading first means that fields not assigned here keep their loaded values when Save
        ' runs.
        cls.Load()

        cls.PanelControlOpened = m_pnlCtrlOpened

        cls.PanelEnabled_TestSetting = m_pnlEnabled(0)
        cls.PanelOpened_TestSetting = m_pnlOpened(0)
        cls.PanelSize_TestSetting = m_pnlInitSizeY(0)

        cls.PanelEnabled_Preview = m_pnlEnabled(1)
        cls.PanelOpened_Preview = m_pnlOpened(1)
        cls.PanelSize_Preview = m_pnlInitSizeY(1)

        cls.PanelEnabled_Flow = m_pnlEnabled(2)
        cls.PanelOpened_Flow = m_pnlOpened(2)
        cls.PanelSize_Flow = m_pnlInitSizeY(2)

        cls.PanelEnabled_Detail = m_pnlEnabled(3)
        cls.PanelOpened_Detail = m_pnlOpened(3)
        cls.PanelSize_Detail = m_pnlInitSizeY(3)

        cls.PanelEnabled_WindowNavi = m_pnlEnabled(4)
        cls.PanelOpened_WindowNavi = m_pnlOpened(4)
        cls.PanelSize_WindowNavi = m_pnlInitSizeY(4)

        cls.FlowItemSize = miViewFlowSize.Checked

        cls.Save()

    End Sub
    '-----------------------------------------------------------------------
    '   パネル　変数初期化処理
    '   引数:   なし
    '   戻値:   なし
    '   機能:   パネル　クラス用の変数を初期化する
    '-----------------------------------------------------------------------
    Private Sub InitOperationPnl()
        ' Loading must come first because InitPnlSizeVal copies m_pnlInitSizeY. The enabled flags
        ' read here are then replaced by InitPnlEnabled's fixed values.
        LoadOperationPnl()

        ' m_pnlSumHeight is the height left for panels after APPMGR_HEIGHT and PNL_OFFSET_Y. The
        ' panel-3 drag handlers compare against it.
        m_pnlSumHeight = pnlForm.Size.Height - APPMGR_HEIGHT - PNL_OFFSET_Y

        'パネルの有効化、折りたたみの初期化
        InitPnlEnabled()
        InitPnlFixed()
        'パネルの大きさと位置の初期化
        InitPnlSizeVal()
        InitPnlPosVal()
        'パネルの開閉ボタンの初期化
        InitPnlBtn()
        'モニタ結果の位置とタイトルの初期化
        InitDetailResultPos()
        'フロー一覧の位置と大きさの初期化
        InitUnitListPos()
        'ウィンドウメニューの初期値
        miViewPanelDisp.Checked = m_pnlCtrlOpened
        miViewTestMeasDisp.Checked = m_pnlOpened(0)
        miViewFlowDisp.Checked = m_pnlOpened(2)
        miViewDetailDisp.Checked = m_pnlOpened(3)
        miViewZoom.Checked = m_pnlOpened(4)

        miViewTestMeasDisp.Enabled = m_pnlCtrlOpened
        miViewFlowDisp.Enabled = m_pnlCtrlOpened
        miViewDetailDisp.Enabled = m_pnlCtrlOpened
        miViewZoom.Enabled = m_pnlCtrlOpened
        miViewFlowSize.Enabled = m_pnlCtrlOpened
        ' Assigning these may raise CheckStateChanged, which pushes the output signal and saves
        ' the values back.
        chkOutSignal.Checked = GetSystemDataBool("PanDA", "OutPutEnabled", False)
        chkAutoReMeasure.Checked = GetSystemDataBool("PanDA", "AutoReMeasureFlag", True)

    End Sub
    ''' <summary>
    ''' パネルの選択無効化セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitPnlEnabled()
        ' Preview (1) starts disabled and the other four panels start enabled. The panel searches
        ' below skip disabled panels.
        m_pnlEnabled(0) = True
        m_pnlEnabled(1) = False
        m_pnlEnabled(2) = True
        m_pnlEnabled(3) = True
        m_pnlEnabled(4) = True
    End Sub

    Private Sub InitPnlFixed()
        m_pnlFixed(0) = True
        m_pnlFixed(1) = True
        m_pnlFixed(2) = False
        m_pnlFixed(3) = False
        m_pnlFixed(4) = True
    End Sub
    '-------------------------------------------------------------------------------
    '   パネル　座標初期化
    '   機能：パネルの座標の初期化
    '-------------------------------------------------------------------------------
    Private Sub InitPnlPosVal()
        Dim i As Integer

        ' Panel 0 sits at PNL_OFFSET_Y. Panel 1 sits at 150 if panel 0 is enabled, or at the top
        ' otherwise. Each later panel is PNL_HEIGHT_INIT below the previous one, so with panel 0
        ' enabled, panel 4 is at 150 + 3×PNL_HEIGHT_INIT. All panels share X 750.
        m_pnlPosY(0) = PNL_OFFSET_Y
        If m_pnlEnabled(0) Then
            m_pnlPosY(1) = 150
        Else
            m_pnlPosY(1) = PNL_OFFSET_Y
        End If
        For i = 2 To 4 Step 1
            m_pnlPosY(i) = m_pnlPosY(i - 1) + PNL_HEIGHT_INIT
        Next
        For i = 0 To 4 Step 1
            m_pnlPosX(i) = 750
        Next
    End Sub

    '-------------------------------------------------------------------------------
    '   パネル　大きさ初期化
    '   機能：パネルの大きさの初期化
    '-------------------------------------------------------------------------------
    Private Sub InitPnlSizeVal()
        Dim i As Integer

        For i = 0 To 4 Step 1
            ' The width of 274 matches the panel button width set in InitPnlBtn. The minimum
            ' height equals the initial spacing PNL_HEIGHT_INIT.
            m_pnlSizeX(i) = 274
            m_pnlSizeY(i) = m_pnlInitSizeY(i)
            m_pnlMinSizeY(i) = PNL_HEIGHT_INIT
        Next
    End Sub

    '-------------------------------------------------------------------------------
    '   パネル　ボタン開閉初期化
    '   機能：パネルボタンの位置と大きさの初期化
    '-------------------------------------------------------------------------------
    Private Sub InitPnlBtn()
        Dim i As Integer
        Dim pntPnl As Point
        Dim sizeBtn As Size

        sizeBtn = New Size
        pntPnl = New Point
        pntPnl.X = 0
        pntPnl.Y = 0
        sizeBtn.Height = 20
        sizeBtn.Width = 274

        ' All five buttons receive the same point (0,0) and the same size, 274×20. Their captions
        ' come from GetPnlBtnString.
        For i = 0 To 4 Step 1
            SetPnlBtnPosAndSize(i, pntPnl, sizeBtn)
        Next

        btnPanel0.Text = GetPnlBtnString(0)
        btnPanel1.Text = GetPnlBtnString(1)
        btnPanel2.Text = GetPnlBtnString(2)
        btnPanel3.Text = GetPnlBtnString(3)
        btnPanel4.Text = GetPnlBtnString(4)
    End Sub

    '-------------------------------------------------------------------------------
    '   パネル　パネル番号チェック
    '   引数：パネル番号
    '   機能：パネル番号が正しいかを判断する
    '-------------------------------------------------------------------------------
    Private Function ChkPnlNo(ByVal pnlNo As Integer) As Boolean
        ' Valid panel numbers are 0–4. The setters ignore other values and the searches return -1
        ' for them.
        If pnlNo < 0 Or pnlNo > 4 Then
            Return False
        End If
        Return True
    End Function

    '-------------------------------------------------------------------------------
    '   パネル　座標セット
    '   引数：座標
    '   機能：パネルの座標を更新する
    '-------------------------------------------------------------------------------
    Private Sub SetPnlPos(ByVal x As Integer, ByVal y As Integer, ByVal pnlNo As Integer)
        If ChkPnlNo(pnlNo) Then
            m_pnlPosX(pnlNo) = x
            m_pnlPosY(pnlNo) = y
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   パネル　大きさセット
    '   引数：大きさ
    '   機能：パネルの大きさを更新する
    '-------------------------------------------------------------------------------
    Private Sub SetPnlSize(ByVal x As Integer, ByVal y As Integer, ByVal pnlNo As Integer)
        If ChkPnlNo(pnlNo) Then
            m_pnlSizeX(pnlNo) = x
            m_pnlSizeY(pnlNo) = y
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   パネル　パネルコントロール表示フラグ更新
    '   機能：パネルコントロール表示／非表示を更新する
    '-------------------------------------------------------------------------------
    Private Sub SetPnlCtrlOpened()
        ' Flips the column's visibility and enables or disables its menu items to match. The
        ' preview panel has no menu item here.
        If m_pnlCtrlOpened Then
            m_pnlCtrlOpened = False
        Else
            m_pnlCtrlOpened = True
        End If
        miViewTestMeasDisp.Enabled = m_pnlCtrlOpened
        miViewFlowDisp.Enabled = m_pnlCtrlOpened
        miViewDetailDisp.Enabled = m_pnlCtrlOpened
        miViewZoom.Enabled = m_pnlCtrlOpened
        miViewFlowSize.Enabled = m_pnlCtrlOpened
    End Sub

    '-------------------------------------------------------------------------------
    '   パネル　有効無効フラグ更新
    '   引数：パネル番号
    '   機能：パネルの有効無効フラグを更新する
    '-------------------------------------------------------------------------------
    Private Sub SetPnlEnabled(ByVal pnlNo As Integer)
        ' Out-of-range numbers are ignored. Otherwise the enabled flag is inverted.
        If ChkPnlNo(pnlNo) Then
            If m_pnlEnabled(pnlNo) Then
                m_pnlEnabled(pnlNo) = False
            Else
                m_pnlEnabled(pnlNo) = True
            End If
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   パネル　開閉フラグ更新
    '   引数：パネル番号
    '   機能：パネルの開閉フラグを更新する
    '-------------------------------------------------------------------------------
    Private Sub SetPnlOpened(ByVal pnlNo As Integer)
        ' Out-of-range numbers are ignored. Otherwise the open flag is inverted, and the callers
        ' rebuild the layout afterwards.
        If ChkPnlNo(pnlNo) Then
            If m_pnlOpened(pnlNo) Then
                m_pnlOpened(pnlNo) = False
            Else
                m_pnlOpened(pnlNo) = True
            End If
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   パネ　開始パネル有効検索
    '   戻値：パネル番号
    '   機能：有効な先頭のパネル番号を返す
    '-------------------------------------------------------------------------------
    Private Function SearchPnlStartEnabled() As Integer
        Dim i As Integer

        ' Returns the lowest enabled index, or -1 if none is enabled. With InitPnlEnabled's
        ' defaults this is 0.
        For i = 0 To 4 Step 1
            If m_pnlEnabled(i) Then Return i
        Next

        Return -1
    End Function

    '-------------------------------------------------------------------------------
    '   パネ　前方パネル有効検索
    '   戻値：パネル番号
    '   機能：前方の有効なパネル番号を返す
    '-------------------------------------------------------------------------------
    Private Function SearchPnlPrevEnabled(ByVal pnlNo As Integer) As Integer
        Dim i As Integer

        ' Scans downward from pnlNo-1. With the defaults, starting at 2 returns 0 because preview
        ' (1) is disabled.
        If Not ChkPnlNo(pnlNo) Then Return -1

        For i = pnlNo - 1 To 0 Step -1
            If m_pnlEnabled(i) Then Return i
        Next

        Return -1
    End Function

    '-------------------------------------------------------------------------------
    '   パネ　後方パネル有効検索
    '   戻値：パネル番号
    '   機能：後方の有効なパネル番号を返す
    '-------------------------------------------------------------------------------
    Private Function SearchPnlNextEnabled(ByVal pnlNo As Integer) As Integer
        Dim i As Integer

        ' Scans upward from pnlNo+1. With the defaults, starting at 0 returns 2, and starting at 4
        ' returns -1.
        If Not ChkPnlNo(pnlNo) Then Return -1

        For i = pnlNo + 1 To 4 Step 1
            If m_pnlEnabled(i) Then Return i
        Next

        Return -1
    End Function

End Class
