' Handles the editing commands of the flow form: inserting, appending, creating folders, opening
' unit properties, moving units up or down, renaming, and the setup of labels, the flow view and
' the item tree. Each editing handler follows the same steps. It checks the unit limit and the
' selection, where a SelectUnitNo of -1 means nothing is selected. It then changes the unit list
' through InsertItem, AddDragItemArray, MoveUnit, MoveUnitFolder or UnitRename. Finally it
' rebuilds UnitFlow1 with RefreshEnabled off, reselects and scrolls, turns refresh back on, clears
' PasteFlg and calls SetButtonControl. New units come either from the tree node picked in
' tvwItemList, whose ImageIndex holds the item number, or, while UnitFlow2 is visible, from the
' drag item array. Every message first calls OpenTextData("FZ-Flow") and then GetText for its
' strings.
Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDASupport.FZ_SharedClass
Imports System.Drawing
Imports FZ_PanDAForm.FZ_PanDAForm
Imports FZ_PanDASupport.ConfirmForm
Imports FZ_PanDASupport.GetDistForm


Partial Public Class FZ_FlowForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    '選択している処理アイテム
    'メイン処理の最大数

#Region " Private Procedure "

    ''' <summary>
    ''' Inserts at the position selected in UnitFlow1. The source is the units collected from
    ''' UnitFlow2 when that flow is visible, and otherwise the single item picked in tvwItemList.
    ''' Any path that does not exit early ends by rebuilding the flow, selecting unitNo and pointing
    ''' ImageWindowS at that unit.
    ''' </summary>
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Dim i As Integer = 0

        Dim unitNo As Integer
        Dim ttl As String
        Dim msg As String

        '処理数が上限を超えている場合は処理を終了する
        If GetUnitCount() > MaxUnitCount Then
            ' This branch runs only when the count is strictly greater than MaxUnitCount, so a
            ' flow that holds exactly MaxUnitCount units still passes the check.
            OpenTextData("FZ-Flow")

            ttl = GetText("FlowErrorTitle")
            msg = GetText("FlowError1") & vbCrLf & GetText("FlowError2")

            ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        ' The visibility of UnitFlow2 alone decides whether the dragged units or the tree item are
        ' inserted.
        If UnitFlow2.Visible = True Then
            ' The handler is called directly with Nothing as the mouse arguments, and
            ' m_DragItemCount and m_DragItemArray are read right after this call.
            UnitFlow2_MouseDown(UnitFlow2, Nothing)
            unitNo = UnitFlow1.SelectUnitNo

            ' With no dragged items there is nothing to insert, so the handler leaves before any
            ' change is made.
            If m_DragItemCount <= 0 Then
                OpenTextData("FZ-Flow")

                ttl = GetText("FlowErrorTitle")
                msg = GetText("FlowWarnMsg6")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)

                Exit Sub
            End If

            ' This is a warning only. There is no Exit Sub, so insertion in front of a camera
            ' image unit at position 0 still goes ahead once the message is closed.
            If unitNo = 0 And isCameraImageUnit(0) = True Then
                OpenTextData("FZ-Flow")

                ttl = GetText("FlowWarnTitle")
                msg = GetText("FlowWarnMsg1") & vbCrLf & GetText("FlowWarnMsg2")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If

            'フォルダ貼付時の親フォルダのレベル確認
            For i = 0 To m_DragItemCount - 1
                ' Every dragged item is checked against the target position before anything is
                ' inserted. A single failure aborts the whole insert with the flow unchanged.
                If ChkDragUnitLevel(m_DragItemArray(i), unitNo) = False Then
                    OpenTextData("FZ-Flow")

                    ttl = GetText("FlowWarnTitle")
                    msg = GetText("FlowWarnMsg5")
                    ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    Exit Sub
                End If
            Next

            'リフレッシュイベントを一時不許可
            UnitFlow1.RefreshEnabled = False

            '挿入処理
            If AddDragItemArray(unitNo) = False Then
                ' AddDragItemArray returned False, which gives the same limit message used when
                ' the unit count is too high. Execution then still falls through to the rebuild
                ' below.
                OpenTextData("FZ-Flow")

                ttl = GetText("FlowErrorTitle")
                msg = GetText("FlowError1") & vbCrLf & GetText("FlowError2")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Else
                ' A successful insert also shows a message (FlowWarnMsg9) before falling through
                ' to the rebuild.
                OpenTextData("FZ-Flow")
                ttl = GetText("FlowWarnTitle")
                msg = GetText("FlowWarnMsg9")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If
        Else
            ' Child nodes get their ImageIndex from item.ItemNo in SetupItemTree, and it is passed
            ' back to manager.GetItem as the item number. If the index is negative, nothing is
            ' inserted and unitNo keeps its default value of 0, so the rebuild below selects unit
            ' 0.
            If tvwItemList.SelectedNode.ImageIndex >= 0 Then
                Dim item As FZ_PanDASupport.ProcItemIdent
                unitNo = UnitFlow1.SelectUnitNo
                item = manager.GetItem(tvwItemList.SelectedNode.ImageIndex)

                ' A value of -1 means no unit is selected in UnitFlow1, so there is no insert
                ' position.
                If unitNo = -1 Then
                    OpenTextData("FZ-Flow")

                    ttl = GetText("FlowErrorTitle")
                    msg = GetText("FlowWarnMsg6")
                    ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    Exit Sub
                End If

                ' The new item takes position unitNo, and the units from unitNo onward move down
                ' by one.
                InsertItem(unitNo, item.ItemIdent)
            End If
        End If
        'リフレッシュイベントを一時不許可
        UnitFlow1.RefreshEnabled = False
        ' On the drag path RefreshEnabled is already False. Setting it here covers the tree path,
        ' so MakeUnitFlow, UnitSelect and EnsureVisible all run with refresh off until it is
        ' turned back on.
        UnitFlow1.MakeUnitFlow()
        UnitFlow1.UnitSelect(unitNo)
        UnitFlow1.EnsureVisible(unitNo)
        'リフレッシュイベントを許可
        UnitFlow1.RefreshEnabled = True

        ' The image window follows the unit that is now selected, and its sub number is reset to
        ' 0.
        ImageWindowS.unitNo = unitNo
        ImageWindowS.subNo = 0
        ' Every editing handler ends by clearing PasteFlg and recomputing the button states
        ' through SetButtonControl.
        PasteFlg = False
        Call SetButtonControl()
    End Sub

    ''' <summary>
    ''' Works like btnInsert_Click, but the position is GetUnitCount(), the index just past the last
    ''' unit, so the units are appended. This path has no camera-unit check and no folder-level
    ''' check.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If GetUnitCount() > MaxUnitCount Then
            OpenTextData("FZ-Flow")

            Dim ttl As String = GetText("FlowErrorTitle")
            Dim msg As String = GetText("FlowError1") & vbCrLf & GetText("FlowError2")
            ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        If UnitFlow2.Visible = True Then
            UnitFlow2_MouseDown(UnitFlow2, Nothing)
            ' The count is taken before anything is added. For example, with 5 units the dragged
            ' units are placed starting at index 5.
            Dim unitCount As Integer = GetUnitCount()

            If m_DragItemCount <= 0 Then
                OpenTextData("FZ-Flow")

                Dim ttl As String = GetText("FlowErrorTitle")
                Dim msg As String = GetText("FlowWarnMsg6")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)

                Exit Sub
            End If

            'リフレッシュイベントを一時不許可
            UnitFlow1.RefreshEnabled = False

            '追加処理
            If AddDragItemArray(unitCount) = False Then
                OpenTextData("FZ-Flow")

                Dim ttl As String = GetText("FlowErrorTitle")
                Dim msg As String = GetText("FlowError1") & vbCrLf & GetText("FlowError2")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Else
                OpenTextData("FZ-Flow")
                Dim ttl As String = GetText("FlowWarnTitle")
                Dim msg As String = GetText("FlowWarnMsg9")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)

            End If
        Else
            If tvwItemList.SelectedNode.ImageIndex >= 0 Then
                Dim unitCount As Integer
                Dim item As FZ_PanDASupport.ProcItemIdent
                ' With 5 units the count is 5, so InsertItem places the tree item at index 5,
                ' after the current last unit.
                unitCount = GetUnitCount()
                item = manager.GetItem(tvwItemList.SelectedNode.ImageIndex)

                InsertItem(unitCount, item.ItemIdent)

            End If
        End If
        'リフレッシュイベントを一時不許可
        UnitFlow1.RefreshEnabled = False
        UnitFlow1.MakeUnitFlow()
        ' GetUnitCount() is read again after the insert, so the selection lands on the last unit.
        ' For example, 5 units plus 1 appended gives a count of 6, so unit 5 is selected. When
        ' several units were appended, the last of them is selected.
        UnitFlow1.UnitSelect(GetUnitCount() - 1)
        UnitFlow1.EnsureVisible(GetUnitCount() - 1)
        'リフレッシュイベントを許可
        UnitFlow1.RefreshEnabled = True

        ImageWindowS.unitNo = GetUnitCount() - 1
        ImageWindowS.subNo = 0
        PasteFlg = False
        Call SetButtonControl()

    End Sub

    ''' <summary>
    ''' Creates a folder by inserting a start marker (FOLDER_ST) and an end marker (FOLDER_ED) as a
    ''' pair at the selected position, as long as the selected item's Level is below
    ''' MAX_FOLDER_LEVEL.
    ''' </summary>
    Private Sub btnNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewFolder.Click
        Dim unitNo As Integer
        Dim nextNo As Integer

        '処理数が上限を超えている場合は処理を終了する
        If GetUnitCount() > MaxUnitCount Then
            OpenTextData("FZ-Flow")
            Dim ttl As String = GetText("FlowErrorTitle")
            Dim msg As String = GetText("FlowError1") & vbCrLf & GetText("FlowError2")
            ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        '現在の選択番号を取得
        unitNo = UnitFlow1.SelectUnitNo

        ' A folder needs a selected position, so a SelectUnitNo of -1 stops the command.
        If unitNo = -1 Then
            OpenTextData("FZ-Flow")

            Dim ttl As String = GetText("FlowErrorTitle")
            Dim msg As String = GetText("FlowWarnMsg6")
            ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        ' The level test uses the selected item's Level. When the limit is reached, FlowWarnMsg5
        ' is shown in the else branch; the same message reports failed level checks in the insert
        ' and move commands.
        If UnitFlow1.SelectItem.Level < MAX_FOLDER_LEVEL Then
            '次の選択位置を生成
            nextNo = unitNo + 1

            'フォルダ開始挿入
            If InsertItem(unitNo, FOLDER_ST) = True Then
                'フォルダ終了挿入
                If InsertItem(unitNo + 1, FOLDER_ED) = False Then
                    ' The end marker could not be inserted, so the start marker just added is
                    ' deleted again, leaving no start without an end. The selection then falls
                    ' back to unitNo.
                    FZ_PanDAForm.FZ_PanDAForm.DeleteUnit(unitNo)   '開始を削除
                    nextNo = unitNo
                End If
            Else
                ' The start marker could not be inserted, so nothing was added and the selection
                ' stays on unitNo.
                nextNo = unitNo
            End If

            'リフレッシュイベントを一時不許可
            UnitFlow1.RefreshEnabled = False

            ' Worked example: with unit 3 selected, the start marker goes to 3, the end marker to
            ' 4, and the unit that was selected moves to 5. The flow then selects and expands node
            ' 3, and moves the selection to nextNo, which is 4.
            UnitFlow1.MakeUnitFlow()
            UnitFlow1.UnitSelect(unitNo)
            ' Expand is applied to the start marker at unitNo before the selection moves to
            ' nextNo, so the new folder is shown open.
            UnitFlow1.SelectItem.Expand()    'ノードを展開
            UnitFlow1.UnitSelect(nextNo)
            UnitFlow1.EnsureVisible(UnitFlow1.SelectUnitNo)
            'リフレッシュイベントを許可
            UnitFlow1.RefreshEnabled = True

            PasteFlg = False
            Call SetButtonControl()
        Else
            OpenTextData("FZ-Flow")
            Dim ttl As String = GetText("FlowWarnTitle")
            Dim msg As String = GetText("FlowWarnMsg5")
            ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Opens the property form for the selected unit after scrolling it into view. SelectUnitNo is
    ''' read again when OpenProcItem is called.
    ''' </summary>
    Private Sub btnProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProperty.Click
        Dim unitNo As Integer

        '現在の選択番号を取得
        unitNo = UnitFlow1.SelectUnitNo

        If unitNo = -1 Then
            OpenTextData("FZ-Flow")

            Dim ttl As String = GetText("FlowErrorTitle")
            Dim msg As String = GetText("FlowWarnMsg6")
            ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        'リフレッシュイベントを一時不許可
        UnitFlow1.RefreshEnabled = False

        UnitFlow1.EnsureVisible(unitNo)
        'リフレッシュイベントを許可
        UnitFlow1.RefreshEnabled = True

        'プロパティフォームを表示
        OpenProcItem(UnitFlow1.SelectUnitNo)

        PasteFlg = False
        Call SetButtonControl()

    End Sub

    ''' <summary>
    ''' Opens the properties of the unit whose item button was clicked, whatever the current
    ''' selection is.
    ''' </summary>
    Private Sub UnitFlow1_ItemButtonClick(ByVal item As FZ_CustomControl.UnitFlowItem) Handles UnitFlow1.ItemButtonClick
        'プロパティフォームを表示
        OpenProcItem(item.UnitNo)

        PasteFlg = False
        Call SetButtonControl()
    End Sub

    ''' <summary>
    ''' Moves the selected unit up by one position. A folder is moved together with its children
    ''' through MoveUnitFolder. Any exception inside the handler is reported through
    ''' ShowMsgExceptionErr.
    ''' </summary>
    Private Sub btnMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveUp.Click
        Try

            Dim unitNo As Integer

            '選択番号を取得
            unitNo = UnitFlow1.SelectUnitNo

            If unitNo = -1 Then
                OpenTextData("FZ-Flow")

                Dim ttl As String = GetText("FlowErrorTitle")
                Dim msg As String = GetText("FlowWarnMsg6")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Exit Sub
            End If

            ' This warns when the destination is position 0 while unit 0 is a camera image unit.
            ' It does not stop the move.
            If unitNo - 1 = 0 And isCameraImageUnit(0) = True Then
                OpenTextData("FZ-Flow")

                Dim ttl As String = GetText("FlowWarnTitle")
                Dim msg As String = GetText("FlowWarnMsg1") & vbCrLf & GetText("FlowWarnMsg2")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If

            If UnitFlow1.SelectItem.isFolder = True Then
                'フォルダの場合は子要素をすべて移動

                'フォルダ貼付時の親フォルダのレベル確認
                If ChkPasteUnitLevel(unitNo, unitNo - 1) = False Then
                    OpenTextData("FZ-Flow")

                    Dim ttl As String = GetText("FlowWarnTitle")
                    Dim msg As String = GetText("FlowWarnMsg5")
                    ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    Exit Sub
                End If
                ' When CheckMoveUnitCount returns False, the user is asked with OK/Cancel, and
                ' only OK lets the move continue.
                If CheckMoveUnitCount(unitNo) = False Then
                    OpenTextData("FZ-Flow")
                    Dim ttl As String = GetText("FlowWarnTitle")
                    Dim msg As String = GetText("MoveUnitConfirm1") & vbCrLf & GetText("MoveUnitConfirm2")
                    Dim res As DialogResult
                    res = ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK_CANCEL, False)
                    If res <> Windows.Forms.DialogResult.OK Then
                        Exit Sub
                    End If
                End If
                ' MoveUnitFolder reports success with a positive return value, so zero or less is
                ' treated as failure.
                If MoveUnitFolder(unitNo, unitNo - 1) <= 0 Then
                    OpenTextData("FZ-Flow")

                    Dim ttl As String = GetText("FlowErrorTitle")
                    Dim msg As String = GetText("FlowError5")
                    ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                End If
            Else
                '選択位置を入れ替え
                If FZ_PanDAForm.FZ_PanDAForm.MoveUnit(unitNo, unitNo - 1) <> 0 Then
                    ' MoveUnit reports success with 0, unlike MoveUnitFolder, so any other value
                    ' is treated as failure.
                    OpenTextData("FZ-Flow")

                    Dim ttl As String = GetText("FlowErrorTitle")
                    Dim msg As String = GetText("FlowError5")
                    ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                End If
            End If

            'リフレッシュイベントを一時不許可
            UnitFlow1.RefreshEnabled = False
            ' The rebuild runs even after a failed move. The selection goes to unitNo - 1, and for
            ' a nested item (Level > 0) the parent is expanded so the moved item can be seen.
            ' EnsureVisible uses the unit number of the selected item.
            UnitFlow1.MakeUnitFlow()
            UnitFlow1.UnitSelect(unitNo - 1)
            If UnitFlow1.SelectItem.Level > 0 Then
                UnitFlow1.SelectItem.Parent.Expand()   '入れ替え先ノードの親を展開
            End If
            UnitFlow1.EnsureVisible(UnitFlow1.SelectItem.UnitNo)
            'リフレッシュイベントを許可
            UnitFlow1.RefreshEnabled = True

            PasteFlg = False
            Call SetButtonControl()
        Catch ex As Exception
            ShowMsgExceptionErr()
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected unit down by one position, or moves a whole folder past the unit that
    ''' follows it. It uses the same confirm and error handling as btnMoveUp_Click.
    ''' </summary>
    Private Sub btnMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveDown.Click
        Try
            Dim unitNo As Integer
            '選択番号を取得
            unitNo = UnitFlow1.SelectUnitNo

            If unitNo = -1 Then
                OpenTextData("FZ-Flow")

                Dim ttl As String = GetText("FlowErrorTitle")
                Dim msg As String = GetText("FlowWarnMsg6")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Exit Sub
            End If

            ' Unlike the move-up check, this one tests unitNo itself, warning when unit 0 is the
            ' camera image unit being moved away from position 0.
            If unitNo = 0 And isCameraImageUnit(0) = True Then
                OpenTextData("FZ-Flow")

                Dim ttl As String = GetText("FlowWarnTitle")
                Dim msg As String = GetText("FlowWarnMsg1") & vbCrLf & GetText("FlowWarnMsg2")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If

            If UnitFlow1.SelectItem.isFolder = True Then
                'フォルダの場合は子要素をすべて移動
                Dim targetNo As Integer
                ' The target is two past the selected item's last_unitno. For example, a folder at
                ' 3 with last_unitno 6 gives targetNo 8.
                targetNo = UnitFlow1.SelectItem.last_unitno + 2

                'フォルダ貼付時の親フォルダのレベル確認
                If ChkPasteUnitLevel(unitNo, targetNo) = False Then
                    OpenTextData("FZ-Flow")

                    Dim ttl As String = GetText("FlowWarnTitle")
                    Dim msg As String = GetText("FlowWarnMsg5")
                    ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    Exit Sub
                End If

                ' This exits without moving when last_unitno + 2 equals unitNo + 1, that is when
                ' last_unitno is unitNo - 1. The check comes after the level check, so the level
                ' warning can still appear first.
                If targetNo = unitNo + 1 Then
                    Exit Sub    '選択要素が次のフォルダだったら移動を省略
                End If
                If CheckMoveUnitCount(unitNo) = False Then
                    OpenTextData("FZ-Flow")
                    Dim ttl As String = GetText("FlowWarnTitle")
                    Dim msg As String = GetText("MoveUnitConfirm1") & vbCrLf & GetText("MoveUnitConfirm2")
                    Dim res As DialogResult
                    res = ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK_CANCEL, False)
                    If res <> Windows.Forms.DialogResult.OK Then
                        Exit Sub
                    End If
                End If
                If MoveUnitFolder(unitNo, targetNo) <= 0 Then
                    OpenTextData("FZ-Flow")

                    Dim ttl As String = GetText("FlowErrorTitle")
                    Dim msg As String = GetText("FlowError5")
                    ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                End If
            Else
                '選択位置を入れ替え
                If FZ_PanDAForm.FZ_PanDAForm.MoveUnit(unitNo, unitNo + 1) <> 0 Then
                    OpenTextData("FZ-Flow")

                    Dim ttl As String = GetText("FlowErrorTitle")
                    Dim msg As String = GetText("FlowError5")
                    ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                End If
            End If

            'リフレッシュイベントを一時不許可
            UnitFlow1.RefreshEnabled = False
            UnitFlow1.MakeUnitFlow()
            ' The selection always goes to unitNo + 1, whatever the size of the folder that was
            ' moved.
            UnitFlow1.UnitSelect(unitNo + 1)
            If UnitFlow1.SelectItem.Level > 0 Then
                UnitFlow1.SelectItem.Parent.Expand()   '入れ替え先ノードの親を展開
            End If
            UnitFlow1.EnsureVisible(UnitFlow1.SelectItem.UnitNo)
            'リフレッシュイベントを許可
            UnitFlow1.RefreshEnabled = True

            PasteFlg = False
            Call SetButtonControl()
        Catch ex As Exception
            ShowMsgExceptionErr()
        End Try

    End Sub

    ''' <summary>
    ''' Opens the rename dialog with the current title filled into both Source and Destination. Only
    ''' OK renames the unit and rebuilds the flow; PasteFlg and the button states are reset on
    ''' cancel as well.
    ''' </summary>
    Private Sub btnRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRename.Click
        Try
            Dim unitNo As Integer
            '選択番号を取得
            unitNo = UnitFlow1.SelectUnitNo

            If unitNo = -1 Then
                OpenTextData("FZ-Flow")

                Dim ttl As String = GetText("FlowErrorTitle")
                Dim msg As String = GetText("FlowWarnMsg6")
                ShowMsg(ttl, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Exit Sub
            End If

            Using frm As New UnitRenameForm()
                frm.Source = GetUnitTitle(unitNo)
                frm.Destination = GetUnitTitle(unitNo)
                frm.UnitNo = unitNo

                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    UnitRename(frm.Destination, unitNo)
                    'リフレッシュイベントを一時不許可
                    UnitFlow1.RefreshEnabled = False
                    UnitFlow1.MakeUnitFlow()
                    UnitFlow1.UnitSelect(unitNo)
                    UnitFlow1.EnsureVisible(unitNo)
                    'リフレッシュイベントを許可
                    UnitFlow1.RefreshEnabled = True
                End If
            End Using

            PasteFlg = False
            Call SetButtonControl()
        Catch ex As Exception
            ShowMsgExceptionErr()
        End Try

    End Sub

    ''' <summary>
    ''' SelItem holds the item picked in the tree. It is cleared when no node is selected or when
    ''' the node is a top-level category with no Parent. Otherwise it is looked up with ImageIndex
    ''' as the item number.
    ''' </summary>
    Private Sub tvwItemList_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvwItemList.MouseDown
        Dim preImageIndex As Integer = 0

        If tvwItemList.SelectedNode Is Nothing Then
            SelItem = Nothing
            Exit Sub
        End If

        '親ノードの場合はアイテムを選択していない
        If tvwItemList.SelectedNode.Parent Is Nothing Then
            SelItem = Nothing
            Exit Sub
        End If

        SelItem = manager.GetItem(tvwItemList.SelectedNode.ImageIndex)
    End Sub

    ''' <summary>
    ''' Clicking in the flow clears the item picked in the tree, so the button states no longer take
    ''' that item into account.
    ''' </summary>
    Private Sub UnitFlow1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UnitFlow1.MouseDown
        SelItem = Nothing   '選択アイテムを解除
        Call SetButtonControl()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' The help text is read from the same text table as the messages, so OpenTextData must
        ' come before GetText.
        OpenTextData("FZ-Flow")

        Dim msg As String = GetText("HelpFlow")
        ShowHelp(msg)
    End Sub

    Private Sub btnChangeAllFigureLocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeAllFigureLocate.Click
        Using fm As New FZ_PanDASupport.ChangeAllFigureLocateForm
            ' On Windows CE the dialog is opened maximized; on other platforms it keeps its own
            ' window state.
            If Environment.OSVersion.Platform = PlatformID.WinCE Then
                fm.WindowState = FormWindowState.Maximized
            End If
            fm.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Loads the "FZ-Flow" text table that every GetText below reads from. The order of the
    ''' Nodes.Add calls sets the category indexes 0 to 6, which SetupItemTree uses as processNo, so
    ''' this method must run first. Each call adds seven more top-level nodes.
    ''' </summary>
    Friend Sub SetupMenuLabel()
        Me.OpenTextData("FZ-Flow")

        'タイトル
        Me.Text = Me.GetText("MenuTitle")

        '追加(最後尾)ボタン
        Me.btnAdd.Text = Me.GetText("MenuAddBottom")

        '挿入ボタン
        Me.btnInsert.Text = Me.GetText("MenuInsert")

        'プロパティボタン
        Me.btnProperty.Text = Me.GetText("MenuProperty")

        '削除ボタン
        Me.btnDelete.Text = Me.GetText("MenuDelete")

        'コピーボタン
        Me.btnCopy.Text = Me.GetText("MenuCopy")

        '貼付ボタン
        Me.btnPaste.Text = Me.GetText("MenuPaste")

        'ひとつ上ボタン
        Me.btnMoveUp.Text = Me.GetText("MenuMoveup")

        'ひとつ下ボタン
        Me.btnMoveDown.Text = Me.GetText("MenuMovedown")

        '名前の変更ボタン
        Me.btnRename.Text = Me.GetText("MenuRename")

        'ヘルプボタン
        Me.btnHelp.Text = Me.GetText("MenuHelp")

        '終了ボタン
        Me.btnClose.Text = Me.GetText("MenuClose")

        'ガイドラインを表示チェックボックス
        Me.chkShowGuide.Text = Me.GetText("MenuShowGuide")

        'イメージ処理表示チェックボックス
        Me.chkSizeImgProc.Text = Me.GetText("MenuSizeProc")

        '処理一覧表示チェックボックス
        Me.chkSizeUnitlist.Text = Me.GetText("MenuSizeUnitlist")

        'シーン変更チェックボックス
        Me.chkUseOtherScene.Text = Me.GetText("MenuOtherScene")
        Me.lblRefScene.Text = Me.GetText("OtherSceneRef")

        ' The category indexes are: measurement 0, image input 1, image change 2, support 3,
        ' branch 4, output 5, display 6.
        Me.tvwItemList.Nodes.Add(Me.GetText("KindMeasurement"))
        Me.tvwItemList.Nodes.Add(Me.GetText("KindImageInput"))
        Me.tvwItemList.Nodes.Add(Me.GetText("KindImageChange"))
        Me.tvwItemList.Nodes.Add(Me.GetText("KindSupport"))
        Me.tvwItemList.Nodes.Add(Me.GetText("KindBranch"))
        Me.tvwItemList.Nodes.Add(Me.GetText("KindOutput"))
        Me.tvwItemList.Nodes.Add(Me.GetText("KindDisplay"))

        '複数選択チェックボックス
        Me.chkSelCnt.Text = Me.GetText("MenuMultiSelect")

        '新しいフォルダ
        Me.btnNewFolder.Text = Me.GetText("MenuNewFolder")

        'シーン全体のシフトボタン
        Me.btnChangeAllFigureLocate.Text = Me.GetText("ShiftAllArea")
    End Sub

    ''' <summary>
    ''' Puts UnitFlow1 into Item_SelectOnly mode with item dragging on, builds the flow and selects
    ''' unit 0 with refresh off. Any exception is shown as text in a MsgBox and is not passed on.
    ''' </summary>
    Friend Sub SetupUnitFlow()
        Try
            Me.UnitFlow1.Mode = FZ_CustomControl.UnitFlowMode.Item_SelectOnly
            Me.UnitFlow1.ItemDragEnabled = True
            'リフレッシュイベントを一時不許可
            Me.UnitFlow1.RefreshEnabled = False
            Me.UnitFlow1.MakeUnitFlow()
            Me.UnitFlow1.UnitSelect(0)
            Me.UnitFlow1.EnsureVisible(0)
            'リフレッシュイベントを許可
            Me.UnitFlow1.RefreshEnabled = True
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the category node at index processNo with the items from manager.GetProcessItems. The
    ''' category node's ImageIndex is set to m_ImageMax, and each child's ImageIndex holds
    ''' item.ItemNo, which btnInsert, btnAdd and tvwItemList_MouseDown pass back to manager.GetItem.
    ''' An out-of-range processNo raises an exception, which is caught and shown in a MsgBox.
    ''' </summary>
    Friend Sub SetupItemTree(ByVal processNo As Integer)
        Try
            Me.tvwItemList.Nodes(processNo).ImageIndex = Me.m_ImageMax
            For Each item As FZ_PanDASupport.ProcItemIdent In manager.GetProcessItems(processNo)
                Dim newNode As New TreeNode(item.ItemTitle)
                newNode.ImageIndex = item.ItemNo
                Me.tvwItemList.Nodes(processNo).Nodes.Add(newNode)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

#End Region

End Class
