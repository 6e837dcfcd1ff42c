' Edits the unit flow list UnitFlow1 through delete, copy/paste, drag moves inside the list,
' insertion of items dragged from the item tree, and copies dragged in from the second list
' UnitFlow2. Each handler checks the request first: the selection, the unit count limit, the end
' slot, and folder levels through ChkPasteToChild and ChkPasteUnitLevel or ChkDragUnitLevel. It
' then suspends redraw with RefreshEnabled, changes the data, rebuilds the list with MakeUnitFlow,
' reselects a unit, turns redraw back on and calls SetButtonControl. Copy and paste share
' m_CopyItemArray, m_CopyItemCount and PasteFlg: copy calls SetSelectedItemArray and sets
' PasteFlg, and paste reads the array. Delete, drag moves and inserts clear PasteFlg. UnitFlow2
' drags share m_DragItemArray, which is filled on mouse-down and read on mouse-up, and chkSelCnt
' switches between single and multi-select.
Partial Public Class FZ_FlowForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

#Region "定数制御"

#End Region

    '移動先が移動元の子ユニットではないかをチェックする
    Private Function ChkPasteToChild(ByVal m_SrcNo As Integer, ByVal m_DstNo As Integer) As Boolean
        Dim m_DstItem As FZ_CustomControl.UnitFlowItem
        Dim m_SrcItem As FZ_CustomControl.UnitFlowItem
        Dim m_LoopNo As Integer

        ' Returns False only when the source is a folder and the destination lies inside that
        ' folder's span at a different level. A plain unit as the source always passes.
        m_DstItem = UnitFlow1.GetUnitFlowItem(m_DstNo)
        m_SrcItem = UnitFlow1.GetUnitFlowItem(m_SrcNo)

        If m_SrcItem.isFolder Then
            '移動元がフォルダである場合　Start-End間で自分のレベル同じ位置に移動先がある場合NG
            For m_LoopNo = m_SrcItem.UnitNo To m_SrcItem.last_unitno
                ' The loop amounts to a range test on UnitNo. For example, a folder at 3 with
                ' last_unitno 7 and level 0, dropped onto unit 5 at level 1, is refused. Dropping
                ' it onto unit 3 itself, at the same level, passes.
                If m_DstItem.UnitNo = m_LoopNo And m_SrcItem.Level <> m_DstItem.Level Then
                    Return False
                End If
            Next
        End If

        Return True
    End Function

    Private Function ChkFolderSelected(ByVal m_UnitNo As Object) As Boolean
        Dim m_SelItem As FZ_CustomControl.UnitFlowItem

        ' m_UnitNo is taken as Object and handed straight to GetUnitFlowItem. The result only
        ' reports whether that unit is a folder.
        m_SelItem = UnitFlow1.GetUnitFlowItem(m_UnitNo)
        If m_SelItem.isFolder Then
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Asks for confirmation, then deletes the selected units through RemoveItemArray and leaves
    ''' the selection where the first removed unit was.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim FindNode As FZ_CustomControl.UnitFlowItem
        Dim m_Result As DialogResult
        Dim m_UnitNo As Integer

        '選択されていない場合はメッセージを表示する
        If UnitFlow1.SelectedItemArray.Count = 0 Then
            ' With nothing selected there is also nothing to paste, so the pending copy is
            ' dropped.
            Me.PasteFlg = False

            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowWarnMsg6"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        ' The clicked unit number is read before SetSelectedItemArray runs, because the later
        ' end-slot test works on this single unit.
        m_UnitNo = UnitFlow1.SelectItem.UnitNo
        SetSelectedItemArray()

        '連続選択でない場合
        If Not chkSelCnt.Checked And m_UnitNo = 0 Then
            ' The camera-at-the-top message is a notice only; the delete still goes on. In
            ' continuous mode the test looks at the first entry of m_CopyItemArray instead of the
            ' clicked unit.
            If isCameraImageUnit(0) Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                Me.GetText("FlowWarnMsg1") + vbCrLf + Me.GetText("FlowWarnMsg2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If
            '連続選択かつ先頭のアイテムが選択されている場合
        ElseIf chkSelCnt.Checked = True And m_CopyItemArray(0) = 0 Then
            If isCameraImageUnit(0) Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                Me.GetText("FlowWarnMsg1") + vbCrLf + Me.GetText("FlowWarnMsg2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If
        End If

        '最後のアイテムが選択されている場合
        If Not chkSelCnt.Checked Then
            ' A unit number equal to GetUnitCount() is the slot after the last unit, and a
            ' FOLDER_ED unit closes a folder. Neither can be deleted on its own in single-select
            ' mode.
            If m_UnitNo = GetUnitCount() Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                Me.GetText("FlowWarnMsg8"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Exit Sub
            Else
                FindNode = UnitFlow1.GetUnitFlowItem(m_UnitNo)
                If FindNode.ItemIdent = FOLDER_ED Then
                    Me.OpenTextData("FZ-Flow")
                    FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                    Me.GetText("FlowWarnMsg8"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    Exit Sub
                End If
            End If
        End If

        Using Frm As New DeleteConfirmForm()
            m_Result = Frm.ShowDialog()
            If m_Result = Windows.Forms.DialogResult.Yes Then
                UnitFlow1.RefreshEnabled = False
                ' After the delete, the selection moves to the first removed position, which is
                ' now taken by the unit that followed the removed block.
                m_UnitNo = m_CopyItemArray(0)

                'ユニットデータを削除する
                Call RemoveItemArray(False)

                UnitFlow1.RefreshEnabled = False
                'フローを再描画する
                UnitFlow1.MakeUnitFlow()
                UnitFlow1.UnitSelect(m_UnitNo)
                UnitFlow1.EnsureVisible(m_UnitNo)

                UnitFlow1.RefreshEnabled = True
            End If
        End Using


        ' Runs whether the dialog was confirmed or not, so any copy made before a delete attempt
        ' can no longer be pasted.
        Me.PasteFlg = False
        Call SetButtonControl()
    End Sub

    ''' <summary>
    ''' Both lists switch between the large and normal item heights with redraw held off. The choice
    ''' is saved as the text "True" or "False" under PanDA/FlowUnitListSize.
    ''' </summary>
    Private Sub chkSizeUnitlist_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSizeUnitlist.CheckStateChanged
        UnitFlow1.RefreshEnabled = False
        UnitFlow2.RefreshEnabled = False

        If chkSizeUnitlist.Checked Then
            UnitFlow1.ItemHeight = UNITFLOWSIZE_LARGE
            UnitFlow2.ItemHeight = UNITFLOWSIZE_LARGE
        Else
            UnitFlow1.ItemHeight = UNITFLOWSIZE_NORMAL
            UnitFlow2.ItemHeight = UNITFLOWSIZE_NORMAL
        End If

        UnitFlow1.RefreshEnabled = True
        UnitFlow2.RefreshEnabled = True

        Call SetSystemData("PanDA", "FlowUnitListSize", chkSizeUnitlist.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Marks the current selection for a later paste. PasteFlg becomes True only when every check
    ''' passes, and SetButtonControl then reflects it.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Me.PasteFlg = False '2007.1.23 add

        ' VB's Or evaluates both sides. The end slot (unit number equal to GetUnitCount()) counts
        ' as no selection in single-select mode.
        If UnitFlow1.SelectedItemArray.Count = 0 Or (chkSelCnt.Checked = False And UnitFlow1.SelectUnitNo = GetUnitCount()) Then
            Me.PasteFlg = False '2007.1.23 add
            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowWarnMsg6"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False) '2007.1.15 add
            Call SetButtonControl()
            Exit Sub
        End If

        ' ChkSelectedItemArray can still reject a selection that is not empty; this happens before
        ' SetSelectedItemArray replaces the copied set.
        If ChkSelectedItemArray() = False Then
            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), Me.GetText("FlowWarnMsg3"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False) '2007.1.15 add
            Call SetButtonControl()
            Exit Sub
        End If

        Call SetSelectedItemArray()
        UnitFlow1.Refresh()

        ' Setting the flag before SetButtonControl is what lets the paste button state follow a
        ' successful copy.
        Me.PasteFlg = True '2007.1.23 add
        Call SetButtonControl()

    End Sub

    ''' <summary>
    ''' Inserts the copied units at the selected unit. Every copied unit is checked against the
    ''' target before anything changes, so a failure leaves the flow untouched.
    ''' </summary>
    Private Sub btnPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        Dim i As Integer
        Dim m_UnitNo As Integer

        'ユニット数は10000が限界
        If GetUnitCount() > MaxUnitCount Then
            ' The test is strictly greater than MaxUnitCount, so a flow holding exactly
            ' MaxUnitCount units still gets through to AddItemArray.
            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowError1") & vbCrLf & Me.GetText("FlowError2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        Try
            ' SelectUnitNo is -1 when no unit is selected.
            If UnitFlow1.SelectUnitNo = -1 Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowWarnMsg6"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Exit Sub
            End If
            m_UnitNo = UnitFlow1.SelectItem.UnitNo

            ' Only a notice: pasting at position 0 ahead of a camera unit continues after the
            ' message.
            If m_UnitNo = 0 And isCameraImageUnit(0) Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                Me.GetText("FlowWarnMsg1") + vbCrLf + Me.GetText("FlowWarnMsg2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If
            'ｺﾋﾟｰアイテムが選択されていない場合
            If m_CopyItemCount <= 0 Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowWarnMsg6"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False) '2007.1.15 add
                Exit Sub
            End If

            'ペースト先をチェックする　フォルダ開始～終了間のレベルが違う単品ユニットは移動できない
            For i = 0 To m_CopyItemCount - 1
                ' A copied folder may not be pasted into its own span at another level. The first
                ' failing item stops the paste.
                If ChkPasteToChild(m_CopyItemArray(i), m_UnitNo) = False Then
                    Me.OpenTextData("FZ-Flow")
                    FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), Me.GetText("FlowWarnMsg4"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False) '2007.2.7 add
                    Exit Sub
                End If
            Next

            For i = 0 To m_CopyItemCount - 1
                If Not ChkPasteUnitLevel(m_CopyItemArray(i), m_UnitNo) Then
                    Me.OpenTextData("FZ-Flow")
                    FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), Me.GetText("FlowWarnMsg5"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    Exit Sub
                End If
            Next
            'フォルダー
            If m_CopyItemArray.Length > 1 Or ChkFolderSelected(m_CopyItemArray(0)) Then
                ' Shown when several units or a folder are pasted; it informs and does not cancel.
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                     Me.GetText("FlowWarnMsg9"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If


            UnitFlow1.RefreshEnabled = False

            '選択されているアイテムをコピー
            If Not AddItemArray(m_UnitNo) Then
                ' When AddItemArray fails, the list is still rebuilt below so the view matches
                ' whatever the data now holds.
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowError1") & vbCrLf & Me.GetText("FlowError2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If

            UnitFlow1.RefreshEnabled = False

            ' The rebuild and reselect happen with redraw suspended, and the list repaints once
            ' when RefreshEnabled goes back to True.
            UnitFlow1.MakeUnitFlow()
            UnitFlow1.UnitSelect(m_UnitNo)
            UnitFlow1.EnsureVisible(m_UnitNo)
            UnitFlow1.RefreshEnabled = True

            ' Keeps the image window on the paste position, starting again at sub-item 0.
            ImageWindowS.unitNo = m_UnitNo
            ImageWindowS.subNo = 0
            Call SetButtonControl()
        Catch ex As Exception
            Call ShowMsgExceptionErr()
        End Try

    End Sub

    ''' <summary>
    ''' Moves one unit, or a whole folder block, to the drop position. Multi-select turns this off,
    ''' both here and through ItemDragEnabled.
    ''' </summary>
    Private Sub UnitFlow1_ItemDragDrop(ByVal FromNode As FZ_CustomControl.UnitFlowItem, ByVal ToNode As FZ_CustomControl.UnitFlowItem) Handles UnitFlow1.ItemDragDrop
        Dim lTo As Integer = 0
        Dim movedCount As Integer = 0

        If chkSelCnt.Checked Then Exit Sub

        ' Dropping onto the unit just below the dragged one would leave the order unchanged.
        If FromNode.UnitNo = ToNode.UnitNo - 1 Then Exit Sub			'移動無しの場合は終了
        ' An unnamed single unit, or a folder whose last_unitno is not a FOLDER_ED, cannot be
        ' moved.
        If FromNode.isFolder = False And FromNode.GetDefaultTitle = "" Then Exit Sub		'単品ユニットが空の場合は終了
        If FromNode.isFolder = True Then
            If GetUnitItemIdent(FromNode.last_unitno) <> FOLDER_ED Then Exit Sub	'フォルダーの終わりが無い場合は終了
        End If

        '端(0番目)にカメラが存在することをチェック
        If (FromNode.UnitNo = 0 And isCameraImageUnit(0)) Or _
           (ToNode.UnitNo = 0 And isCameraImageUnit(0)) Then
            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                            Me.GetText("FlowWarnMsg1") + vbCrLf + Me.GetText("FlowWarnMsg2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
        End If

        '最後のアイテムか判定
        If Not chkSelCnt.Checked Then
            ' The end slot and a folder end marker cannot be dragged on their own, the same as for
            ' delete.
            If FromNode.UnitNo = GetUnitCount() Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                Me.GetText("FlowWarnMsg8"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Exit Sub
            Else
                Dim m_SelItem = UnitFlow1.GetUnitFlowItem(FromNode.UnitNo)
                If m_SelItem.ItemIdent = FOLDER_ED Then
                    Me.OpenTextData("FZ-Flow")
                    FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                    Me.GetText("FlowWarnMsg8"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    Exit Sub
                End If
            End If
        End If


        'ペースト先をチェックする　フォルダ開始～終了間のレベルが違う単品ユニットは移動できない
        If ChkPasteToChild(FromNode.UnitNo, ToNode.UnitNo) = False Then
            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), Me.GetText("FlowWarnMsg4"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        'フォルダー
        If Not ChkPasteUnitLevel(FromNode.UnitNo, ToNode.UnitNo) Then
            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), Me.GetText("FlowWarnMsg5"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        ' lTo is the unit to select after the move. For an upward move the block starts at the
        ' drop position, so it stays ToNode.UnitNo.
        lTo = ToNode.UnitNo
        UnitFlow1.RefreshEnabled = False

        '上へ移動
        If FromNode.UnitNo > ToNode.UnitNo Then
            'ユニット数が基準以下であるかのチェックは警告のみ
            If Not CheckMoveUnitCount(FromNode.UnitNo) Then
                ' CheckMoveUnitCount failing only asks for confirmation; OK goes on with the move.
                Me.OpenTextData("FZ-Flow")
                If FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                          Me.GetText("MoveUnitConfirm1") + vbCrLf + Me.GetText("MoveUnitConfirm2") _
                                          , FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK_CANCEL, False) <> Windows.Forms.DialogResult.OK Then
                    ' Redraw was suspended above, so it must be turned back on before leaving, or
                    ' the list would stop painting.
                    UnitFlow1.RefreshEnabled = True
                    Exit Sub
                End If
            End If

            ' A negative result from MoveUnitFolder means the move failed.
            If MoveUnitFolder(FromNode.UnitNo, ToNode.UnitNo) < 0 Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowError5"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If

        ElseIf ToNode.UnitNo = FromNode.UnitNo + 1 Then
            lTo = FromNode.UnitNo
        Else
            'ユニット数が基準以下であるかのチェックは警告のみ
            If Not CheckMoveUnitCount(FromNode.UnitNo) Then
                Me.OpenTextData("FZ-Flow")
                If FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                          Me.GetText("MoveUnitConfirm1") + vbCrLf + Me.GetText("MoveUnitConfirm2") _
                                          , FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK_CANCEL, False) <> Windows.Forms.DialogResult.OK Then
                    UnitFlow1.RefreshEnabled = True
                    Exit Sub
                End If
            End If

            ' For a downward move, the value MoveUnitFolder returns must be positive to count as a
            ' success.
            movedCount = MoveUnitFolder(FromNode.UnitNo, ToNode.UnitNo)
            If movedCount > 0 Then
                ' Taking the block out above the target moves the target up. For example, with a
                ' three-unit folder at 2 to 4 dropped at 8, the return value is 3 and lTo becomes
                ' 5.
                lTo = ToNode.UnitNo - movedCount
            Else
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowError5"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If

        End If


        UnitFlow1.MakeUnitFlow()
        UnitFlow1.UnitSelect(lTo)
        UnitFlow1.RefreshEnabled = True

        Me.PasteFlg = False '2007.1.23 add
        Call SetButtonControl()

    End Sub

    ''' <summary>
    ''' Finishes a drag from the item tree: if the pointer is over UnitFlow1, the item in SelItem is
    ''' inserted at the unit under the pointer.
    ''' </summary>
    Private Sub tvwItemList_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvwItemList.MouseUp
        Dim p As Point
        Dim m_UnitNo As Integer
        ' SelItem is set elsewhere when a tree drag starts. Without it, this mouse-up has nothing
        ' to insert.
        If SelItem Is Nothing Then Exit Sub

        ' The pointer's own position: after a drag out of the tree Mono gives the mouse-up Y = -1.
        p = Control.MousePosition                                       '座標制御取得
        p = UnitFlow1.PointToClient(p)                                  'ポイントをクライアント座標に変換

        ' The comparisons are strict, so a point exactly on the edge counts as outside. Clearing
        ' SelItem on every outside release means a later mouse-up cannot insert a stale item.
        If UnitFlow1.Left < p.X Then
            If p.X > UnitFlow1.Left + UnitFlow1.Width Then
                SelItem = Nothing
                Exit Sub
            End If
        Else
            SelItem = Nothing
            Exit Sub
        End If

        If UnitFlow1.Top < p.Y Then
            If p.Y > UnitFlow1.Top + UnitFlow1.Height Then
                SelItem = Nothing
                Exit Sub
            End If
        Else
            SelItem = Nothing
            Exit Sub
        End If


        ' MousePositionToUnitNo gives -1 when no unit lies under the point.
        m_UnitNo = UnitFlow1.MousePositionToUnitNo(p)

        If m_UnitNo = -1 Then
            Exit Sub
        End If

        ''' 数に制限があるところ
        ''' ユニット数は10001以上にはならない
        If GetUnitCount() > MaxUnitCount Then
            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowError1") & vbCrLf & Me.GetText("FlowError2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        '挿入する
        InsertItem(m_UnitNo, SelItem.ItemIdent)
        ' InsertItem runs before redraw is suspended; only the rebuild is batched.
        UnitFlow1.RefreshEnabled = False
        'フローを再描画する
        UnitFlow1.MakeUnitFlow()
        UnitFlow1.UnitSelect(m_UnitNo)
        UnitFlow1.RefreshEnabled = True
        ' Cleared so that one drag inserts once.
        SelItem = Nothing

        Me.PasteFlg = False
        Call SetButtonControl()

    End Sub

    ''' <summary>
    ''' Loads the drag set from UnitFlow2's selection. The array is reset first, so a press with
    ''' nothing selected leaves m_DragItemCount at 0 and the next mouse-up reports that nothing is
    ''' selected.
    ''' </summary>
    Private Sub UnitFlow2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UnitFlow2.MouseDown

        m_DragItemArray = Nothing
        m_DragItemCount = 0
        If UnitFlow2.SelectUnitNo = -1 Then
            Exit Sub
        End If

        Call SetDragItemArray() 'コピー
    End Sub

    ''' <summary>
    ''' Copies the units taken on mouse-down into UnitFlow1 at the release point. The unit count
    ''' limit is checked before any coordinate work.
    ''' </summary>
    Private Sub UnitFlow2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UnitFlow2.MouseUp
        Dim i As Integer
        Dim m_UnitNo As Integer

        ''' 数に制限があるところ
        ''' ユニット数は10001以上にはならない
        If GetUnitCount() > MaxUnitCount Then
            Me.OpenTextData("FZ-Flow")
            FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowError1") & vbCrLf & Me.GetText("FlowError2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
        End If

        Try

            ' The release point arrives in UnitFlow2 client coordinates and goes through screen
            ' coordinates into UnitFlow1's, so it can be compared with UnitFlow1.
            Dim p As New System.Drawing.Point(e.X, e.Y)
            p = UnitFlow2.PointToScreen(p) 'クライアント座標からスクリーン座標に変換
            p = UnitFlow1.PointToClient(p) 'スクリーン座標からクライアント座標に変換

            If UnitFlow1.Left < p.X Then
                If p.X > UnitFlow1.Left + UnitFlow1.Width Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If

            If UnitFlow1.Top < p.Y Then
                If p.Y > UnitFlow1.Top + UnitFlow1.Height Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If

            m_UnitNo = UnitFlow1.MousePositionToUnitNo(p)


            If m_UnitNo = -1 Then
                Exit Sub
            End If

            If m_UnitNo = 0 And isCameraImageUnit(0) Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                                Me.GetText("FlowWarnMsg1") + vbCrLf + Me.GetText("FlowWarnMsg2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If


            'コピーアイテムが選択されていない場合
            If m_DragItemCount <= 0 Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowWarnMsg6"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Exit Sub
            End If


            'ペースト先をチェックする　フォルダ開始～終了間のレベルが違う単品ユニットは移動できない
            For i = 0 To m_DragItemCount - 1
                ' The level check runs over every dragged unit before AddDragItemArray, so a
                ' failure leaves the flow unchanged.
                If ChkDragUnitLevel(m_DragItemArray(i), m_UnitNo) = False Then
                    Me.OpenTextData("FZ-Flow")
                    FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), Me.GetText("FlowWarnMsg5"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    Exit Sub
                End If
            Next

            UnitFlow1.RefreshEnabled = False

            '選択されているアイテムをコピー
            If Not AddDragItemArray(m_UnitNo) Then
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowErrorTitle"), Me.GetText("FlowError1") & vbCrLf & Me.GetText("FlowError2"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Else
                ' On success the folder notice is shown whatever was dragged, unlike paste, which
                ' shows it only for several units or a folder.
                Me.OpenTextData("FZ-Flow")
                FZ_PanDASupport.FZ_SharedClass.ShowMsg(Me.GetText("FlowWarnTitle"), _
                     Me.GetText("FlowWarnMsg9"), FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If




            UnitFlow1.RefreshEnabled = False
            'フローを再描画する
            UnitFlow1.MakeUnitFlow()
            UnitFlow1.UnitSelect(m_UnitNo)
            UnitFlow1.EnsureVisible(m_UnitNo)
            UnitFlow1.RefreshEnabled = True

            Me.PasteFlg = False
            Call SetButtonControl()
        Catch ex As Exception
            Call ShowMsgExceptionErr()
        End Try
    End Sub

    ''' <summary>
    ''' Switches UnitFlow1 between single and multi-select while keeping the selected unit number.
    ''' </summary>
    Private Sub chkSelCnt_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelCnt.CheckStateChanged
        Dim Select_No As Integer = 0

        UnitFlow1.RefreshEnabled = False

        '選択中のユニット番号を保存
        Select_No = UnitFlow1.SelectUnitNo

        '選択を解除
        UnitFlow1.UnitSelect(-1)

        ' The selection is cleared before MultiSelect changes, so no selection made in one mode
        ' carries into the other. The saved number, which may be -1, is selected again afterwards.
        UnitFlow1.MultiSelect = chkSelCnt.Checked

        '複数選択の場合　ドラッグ移動無効
        UnitFlow1.ItemDragEnabled = Not UnitFlow1.MultiSelect

        'ユニットをもう一度選択（スクロールバーを先頭へ）
        UnitFlow1.UnitSelect(Select_No)

        UnitFlow1.RefreshEnabled = True

        Call SetButtonControl()
    End Sub

    ''' <summary>
    ''' Keeps the image window on the selected unit. A Nothing item leaves unitNo as it was but
    ''' still resets subNo to 0.
    ''' </summary>
    Private Sub UnitFlow1_SelectedItemChange(ByVal item As FZ_CustomControl.UnitFlowItem) Handles UnitFlow1.SelectedItemChange
        If Not item Is Nothing Then
            Me.ImageWindowS.unitNo = item.UnitNo
        End If
        Me.ImageWindowS.subNo = 0
    End Sub

    Private Sub tvwItemList_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwItemList.AfterSelect
        Dim filePath As String
        Dim item As FZ_PanDASupport.ProcItemIdent

        ' Highlighting is drawn by hand: the previous node goes back to black on white before the
        ' new one turns white on blue.
        If Not (Me.SelectedNode Is Nothing) Then
            Me.SelectedNode.BackColor = Color.White
            Me.SelectedNode.ForeColor = Color.Black
        End If

        Me.SelectedNode = tvwItemList.SelectedNode
        Me.SelectedNode.BackColor = Color.Blue
        Me.SelectedNode.ForeColor = Color.White

        ' Matching SelectedImageIndex to the node's own image keeps the icon from changing when
        ' the node is selected.
        tvwItemList.SelectedImageIndex = tvwItemList.SelectedNode.ImageIndex

        ' The old guide bitmap is disposed before it is replaced; a Bitmap loaded from a file
        ' holds that file until disposed.
        If Not IsNothing(ImagePanel1.PanelImage) Then
            ImagePanel1.PanelImage.Dispose()
            ImagePanel1.PanelImage = Nothing
        End If

        ' Nodes whose ImageIndex equals m_ImageMax get no guide image. Other indexes are looked up
        ' in manager to get the ItemIdent that names the png file.
        If tvwItemList.SelectedNode.ImageIndex <> m_ImageMax Then
            item = manager.GetItem(tvwItemList.SelectedNode.ImageIndex)

            ' Joined with the system's own separator (a native image load takes no backslash
            ' path off Windows). A missing file just leaves the panel empty.
            filePath = System.IO.Path.Combine(GetCoreRAPath(), "ITEM_GUIDE", Me.GetText("GuideImageFolder"), item.ItemIdent & ".png")

            If System.IO.File.Exists(filePath) Then
                ImagePanel1.PanelImage = New System.Drawing.Bitmap(filePath)
            End If
        End If

        Call SetButtonControl()
    End Sub

End Class
