' Sets up the flow-editing form when it loads and moves the selection in the unit flow: to the
' top, to the bottom, one step up or down, or to the previous or next unit whose default title
' matches the node selected in the item tree. On load, a ProcItemIdentManager is filled with item
' lists for data types 0 to 6. The 24 and 40 pixel icon lists come from that manager, and one tree
' section is built for each type. The tree's image list and m_ImageMax are assigned before
' SetupItemTree runs. Each navigation handler selects a unit on UnitFlow1, turns RefreshEnabled
' off around EnsureVisible, then calls SetButtonControl so the button states follow the new
' selection.
Imports FZ_PanDAForm
Imports FZ_FormBase
Imports FZ_PanDASupport
Imports FZ_CustomControl
Imports System.Threading

Partial Public Class FZ_FlowForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    Private Sub FZ_FlowForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is pinned to the origin at 1024x768. On Windows CE the border and control box
        ' are removed; elsewhere a FixedSingle border stops the user from resizing it by dragging.
        Me.Location = New Point(0, 0)
        Me.Size = New Size(1024, 768)
        If System.Environment.OSVersion.Platform = PlatformID.WinCE Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Me.ControlBox = False
        Else
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            Me.ControlBox = True
        End If
        Try
            manager = New FZ_PanDASupport.ProcItemIdentManager
            Dim DType As Integer
            Dim ItemName As ArrayList
            Dim ItemToolTips As ArrayList

            'データタイプのリストセット
            For DType = 0 To 6
                ' New lists are created on each pass, so each data type gets its own list objects.
                ' GetItemList fills them for DType, and the manager then records them under that
                ' type.
                ItemName = New ArrayList
                ItemToolTips = New ArrayList
                Call GetItemList(DType, ItemName, ItemToolTips)
                manager.SetItemList(DType, ItemName, ItemToolTips)
            Next

            'アイコンの作成
            Me.IconList24 = manager.GetImageList(New Size(24, 24))
            'アイコンイメージリストに[全体(+)]を追加	
            Me.IconList24.Images.Add(Me.ImageList24.Images(0))

            'アイコンの作成
            Me.IconList40 = manager.GetImageList(New Size(40, 40))
            'アイコンイメージリストに[全体(+)]を追加	
            Me.IconList40.Images.Add(Me.ImageList40.Images(0))

            'ユニットフロー一覧サイズについて
            Call AddSystemData("PanDA", "FlowUnitListSize", "True")
            'キストゥールパネルサイズについて
            Call AddSystemData("PanDA", "FlowProcListSize", "False")
            SetupMenuLabel()
            SetupUnitFlow()
            SetButtonControl()
            ' These three buttons are disabled after SetButtonControl has run, so they start
            ' disabled whatever state it set.
            Me.btnInsert.Enabled = False
            Me.btnAdd.Enabled = False
            Me.btnSearchDown.Enabled = False

            Me.chkShowGuide.CheckState = CheckState.Unchecked

            Me.chkUseOtherScene.CheckState = CheckState.Unchecked
            Me.cmbScene.Hide()

            Me.tvwItemList.ImageList = Me.IconList24
            ' This is the last valid index of the 24 pixel list, which ends with the appended
            ' whole (+) image. For example, if the manager supplies 10 icons, the count is 11 and
            ' m_ImageMax is 10.
            m_ImageMax = Me.tvwItemList.ImageList.Images.Count - 1
            ' One tree section is built per data type, covering the same range 0 to 6 as the list
            ' loop above.
            Call SetupItemTree(0)
            Call SetupItemTree(1)
            Call SetupItemTree(2)
            Call SetupItemTree(3)
            Call SetupItemTree(4)
            Call SetupItemTree(5)
            Call SetupItemTree(6)

            Me.tvwItemList.Nodes(0).Expand()
            If Me.tvwItemList.Nodes(0).GetNodeCount(False) > 0 Then
                Me.tvwItemList.SelectedNode = Me.tvwItemList.Nodes(0).Nodes(0)
                ' The AfterSelect handler is called directly with Nothing as its event args, and
                ' this happens before m_FlagEndLoad is set to True.
                Call tvwItemList_AfterSelect(Me.tvwItemList, Nothing)
            End If

            'ロード終了
            m_FlagEndLoad = True

            Me.chkUseOtherScene.Visible = True

            '画面サイズ製御
            Me.chkSizeUnitlist.Checked = Me.GetSystemDataBool("PanDA", "FlowUnitListSize")
            Me.chkSizeImgProc.Checked = Me.GetSystemDataBool("PanDA", "FlowProcListSize")
            ' The handlers are called directly so the layout is applied even when assigning
            ' Checked left the value unchanged and no CheckStateChanged event was raised.
            Me.chkSizeUnitlist_CheckStateChanged(Nothing, Nothing)
            Me.chkSizeImgProc_CheckStateChanged(Nothing, Nothing)
        Catch ex As Exception
            ' Any exception skips the remaining load steps and is reported through
            ' ShowMsgExceptionErr, leaving the form partly set up.
            ShowMsgExceptionErr()
        End Try
    End Sub

    Private Sub FZ_FlowForm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        '間違ってクリック状態が変わらないようにLostFocusを持っていきます
        '暫定対応
        Me.chkSizeUnitlist.Focus()
    End Sub

    '******************************************************************************
    '機能　：●「37-選択されたタイトルを上方検索する」を履行する
    'パラメータ：
    'sender：未使用
    'e：未使用
    '戻り値：
    '　なし
    '備考：
    '　なし
    '******************************************************************************
    Private Sub btnSearchUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchUp.Click
        Dim count As Integer
        Dim IntI As Integer

        ' Nodes with a negative ImageIndex are not searched for. A node must be selected, because
        ' SelectedNode is dereferenced here.
        If Me.tvwItemList.SelectedNode.ImageIndex < 0 Then Return
        count = 1
        ' The loop bounds are evaluated once, so count changing inside the loop does not change
        ' which units are visited. With unit 5 selected, units 4, 3, 2, 1 and 0 are checked in
        ' that order and the first match wins. With 0 or -1 selected, nothing is checked.
        For IntI = Me.UnitFlow1.SelectUnitNo - count To 0 Step -1

            ' The match is plain string equality between the unit's default title and the tree
            ' node's text.
            If (Me.UnitFlow1.GetUnitFlowItem(IntI).GetDefaultTitle() = Me.tvwItemList.SelectedNode.Text) Then
                '任意の場所にユニットを表示
                Me.UnitFlow1.RefreshEnabled = False
                '対象ユニットを選択
                Me.UnitFlow1.UnitSelect(IntI)
                Me.UnitFlow1.EnsureVisible(IntI)
                Me.UnitFlow1.RefreshEnabled = True
                Me.SetButtonControl()
                Return
            End If
            count = count + 1
        Next
    End Sub

    '******************************************************************************
    '機能　：●「36-選択されたタイトルを下方検索する」を履行する
    'パラメータ：
    'sender：未使用
    'e：未使用
    '戻り値：
    '　なし
    '備考：
    '　なし
    '******************************************************************************
    Private Sub btnSearchDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchDown.Click
        If Me.tvwItemList.SelectedNode.ImageIndex < 0 Then Return

        ' The scan runs from the next unit to the last one. With the last unit selected, nothing
        ' is checked; with no selection (-1), the scan starts at unit 0.
        For IntI As Integer = Me.UnitFlow1.SelectUnitNo + 1 To GetUnitCount() - 1
            If (Me.UnitFlow1.GetUnitFlowItem(IntI).GetDefaultTitle() = Me.tvwItemList.SelectedNode.Text) Then
                '任意の場所にユニットを表示
                Me.UnitFlow1.RefreshEnabled = False
                '対象ユニットを選択
                Me.UnitFlow1.UnitSelect(IntI)
                Me.UnitFlow1.EnsureVisible(IntI)
                Me.UnitFlow1.RefreshEnabled = True
                Me.SetButtonControl()
                Return
            End If
        Next
    End Sub

    '******************************************************************************
    '機能　：●先頭のユニットを選択する
    'パラメータ：
    'sender：未使用
    'e：未使用
    '戻り値：
    '　なし
    '備考：
    '　なし
    '******************************************************************************
    Private Sub btnTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTop.Click
        '先頭に選択ユニットを表示
        Me.UnitFlow1.RefreshEnabled = False
        '先頭のユニットを選択
        Me.UnitFlow1.UnitSelect(0)
        Me.UnitFlow1.EnsureVisible(0)
        Me.UnitFlow1.RefreshEnabled = True
        Me.SetButtonControl()
    End Sub

    '******************************************************************************
    '機能　：●末尾のユニットを選択する
    'パラメータ：
    'sender：未使用
    'e：未使用
    '戻り値：
    '　なし
    '備考：
    '　なし
    '******************************************************************************
    Private Sub btnBottom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBottom.Click
        '末尾に選択ユニットを表示
        Me.UnitFlow1.RefreshEnabled = False
        '末尾のユニットを選択
        Me.UnitFlow1.UnitSelect(GetUnitCount())
        Me.UnitFlow1.EnsureVisible(GetUnitCount())
        Me.UnitFlow1.RefreshEnabled = True
        Me.SetButtonControl()
    End Sub

    '******************************************************************************
    '機能　：●１つ上のユニットを選択する
    'パラメータ：
    'sender：未使用
    'e：未使用
    '戻り値：
    '　なし
    '備考：
    '　なし
    '******************************************************************************
    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
        '１つ上にユニットを表示
        If Me.UnitFlow1.SelectUnitNo = -1 Then
            ' With nothing selected this picks unit 0; otherwise it picks the unit before the
            ' current one, which passes -1 when unit 0 is selected.
            Me.UnitFlow1.UnitSelect(0)
        Else
            Me.UnitFlow1.UnitSelect(Me.UnitFlow1.SelectUnitNo - 1)
        End If
        Me.UnitFlow1.RefreshEnabled = False
        ' SelectUnitNo is read again after UnitSelect, so EnsureVisible receives one less than the
        ' value as it stands after the selection call.
        Me.UnitFlow1.EnsureVisible(Me.UnitFlow1.SelectUnitNo - 1)
        Me.UnitFlow1.RefreshEnabled = True
        Me.SetButtonControl()
    End Sub

    '******************************************************************************
    '機能　：●１つ下のユニットを選択する
    'パラメータ：
    'sender：未使用
    'e：未使用
    '戻り値：
    '　なし
    '備考：
    '　なし
    '******************************************************************************
    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Dim msg As String
        Dim caption As String

        ' Moving down needs a current selection. Without one, the FZ-Flow text data is opened
        ' before the title and message are looked up, and the warning is shown with an OK button
        ' only.
        If Me.UnitFlow1.SelectUnitNo = -1 Then
            Me.OpenTextData("FZ-Flow")
            caption = Me.GetText("FlowErrorTitle")
            msg = Me.GetText("FlowWarnMsg6")
            'ユニットが選択されていません
            Call FZ_PanDASupport.FZ_SharedClass.ShowMsg(caption, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        '１つ下にユニットを表示
        Me.UnitFlow1.RefreshEnabled = False
        Me.UnitFlow1.UnitSelect(Me.UnitFlow1.SelectUnitNo + 1)
        ' SelectUnitNo is read again here after UnitSelect, so EnsureVisible gets one more than
        ' the value as it stands after that call.
        Me.UnitFlow1.EnsureVisible(Me.UnitFlow1.SelectUnitNo + 1)
        Me.UnitFlow1.RefreshEnabled = True
        Me.SetButtonControl()
    End Sub

End Class
