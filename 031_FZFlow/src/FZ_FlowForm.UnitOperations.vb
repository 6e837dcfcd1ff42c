' Drives the unit-list editing of the flow form: it sets which toolbar buttons are enabled,
' inserts, deletes, renames and opens single units, and copies, pastes, drags, deletes and moves
' groups of units, treating a FOLDER_ST unit through its last_unitno as one block.
' SetSelectedItemArray must fill m_CopyItemArray and m_CopyItemCount from UnitFlow1 before
' AddItemArray or RemoveItemArray reads them, and SetDragItemArray fills m_DragItemArray from
' UnitFlow2 for AddDragItemArray. The unit-level calls return 0 on success; a nonzero result loads
' the "FZ-Flow" texts with OpenTextData and shows a message built from GetText keys.
' UnitFlow1.MakeUnitFlow is called between copies so later lookups by unit number see the current
' list.
Option Explicit On
Option Strict On
Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm
Imports FZ_PanDASupport.FZ_SharedClass

Partial Public Class FZ_FlowForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

#Region "メソッド"
    ''' <summary>
    ''' Recomputes every edit, navigation and search button from the selected UnitFlow1 item, the
    ''' multi-select (chkSelCnt) and other-scene (chkUseOtherScene) checkboxes, the tvwItemList
    ''' selection and PasteFlg, then shows "number.text" for the selection in lblUnitName.
    ''' </summary>
    Friend Sub SetButtonControl()
        Dim m_UnitItem As FZ_CustomControl.UnitFlowItem
        ' SelectUnitNo can equal this count, which is the row after the last unit; several tests
        ' below use that to keep Move Up, Bottom, Down, Delete and Copy off there.
        Dim m_UnitCount As Integer = GetUnitCount()
        Dim m_SelectUnitNo As Integer = Me.UnitFlow1.SelectUnitNo
        m_UnitItem = Me.UnitFlow1.GetUnitFlowItem(m_SelectUnitNo)
        ' Starts from a state where only Add is enabled, so an early exit leaves the buttons in
        ' that state.
        Me.btnRename.Enabled = False
        Me.btnMoveUp.Enabled = False
        Me.btnMoveDown.Enabled = False
        Me.btnCopy.Enabled = False
        Me.btnPaste.Enabled = False
        Me.btnDelete.Enabled = False
        Me.btnInsert.Enabled = False
        Me.btnAdd.Enabled = True
        Me.btnProperty.Enabled = False
        Me.btnNewFolder.Enabled = False
        If m_UnitItem Is Nothing Then Exit Sub
        ' A non-folder item whose default title is empty, with single selection, allows only
        ' insert, new folder and paste; PasteFlg is applied again near the end.
        If m_UnitItem.isFolder = False AndAlso m_UnitItem.GetDefaultTitle = "" AndAlso chkSelCnt.Checked = False Then
            Me.btnInsert.Enabled = True
            Me.btnNewFolder.Enabled = True
            Me.btnPaste.Enabled = PasteFlg
        End If
        ' A folder whose last unit is not a folder end gets only Insert, New Folder and Delete and
        ' returns here, so the navigation and label updates below are skipped.
        If m_UnitItem.isFolder AndAlso GetUnitItemIdent(m_UnitItem.last_unitno) <> FOLDER_ED Then
            Me.btnInsert.Enabled = True
            Me.btnNewFolder.Enabled = True
            Me.btnDelete.Enabled = True
            Exit Sub
        Else
            If chkSelCnt.Checked = False Then '複数ユニット選択中なら編集ボタンは全て禁止
                If chkUseOtherScene.Checked = True Then
                    Me.btnInsert.Enabled = True
                    Me.btnAdd.Enabled = True
                Else
                    ' With no tree node, or a node whose ImageIndex is m_ImageMax, there is
                    ' nothing to insert, so Insert and Add are turned off; choosing another scene
                    ' skips this test.
                    If tvwItemList.SelectedNode Is Nothing OrElse tvwItemList.SelectedNode.ImageIndex = m_ImageMax Then
                        If Me.btnInsert.Enabled = True Then Me.btnInsert.Enabled = False
                        If Me.btnAdd.Enabled = True Then Me.btnAdd.Enabled = False
                    Else
                        If Me.btnInsert.Enabled = False Then Me.btnInsert.Enabled = True
                        If Me.btnAdd.Enabled = False Then Me.btnAdd.Enabled = True
                    End If
                End If
                ' Property needs a non-empty default title and a unit that is not a folder start,
                ' while Rename below accepts either one, so a folder start can be renamed but has
                ' no property screen.
                If m_UnitItem.GetDefaultTitle <> "" And GetUnitItemIdent(m_UnitItem.UnitNo) <> FOLDER_ST Then
                    If Me.btnProperty.Enabled = False Then Me.btnProperty.Enabled = True
                Else
                    If Me.btnProperty.Enabled = True Then Me.btnProperty.Enabled = False
                End If
                If m_UnitItem.GetDefaultTitle <> "" Or GetUnitItemIdent(m_UnitItem.UnitNo) = FOLDER_ST Then
                    If Me.btnRename.Enabled = False Then Me.btnRename.Enabled = True
                Else
                    If Me.btnRename.Enabled = True Then Me.btnRename.Enabled = False
                End If

                ' Example: with 6 units (0 to 5) and the selection on unit 0, on the row at 6, or
                ' on a folder end, Move Up stays disabled.
                If m_SelectUnitNo <> m_UnitCount And m_SelectUnitNo <> 0 And UnitFlow1.SelectItem.ItemIdent <> FOLDER_ED Then
                    If Me.btnMoveUp.Enabled = False Then Me.btnMoveUp.Enabled = True
                Else
                    If Me.btnMoveUp.Enabled = True Then Me.btnMoveUp.Enabled = False
                End If
                ' For a folder the block ends at last_unitno, so at least one unit must follow the
                ' whole block; with 6 units a folder spanning 3 to 5 gives 5 < 5, false, and Move
                ' Down is disabled.
                If m_UnitItem.last_unitno < m_UnitCount - 1 And UnitFlow1.SelectItem.ItemIdent <> FOLDER_ED Then
                    If Me.btnMoveDown.Enabled = False Then Me.btnMoveDown.Enabled = True
                Else
                    If Me.btnMoveDown.Enabled = True Then Me.btnMoveDown.Enabled = False
                End If

                ' Reached for every single selection except the folder case that returned above.
                If Me.btnNewFolder.Enabled = False Then Me.btnNewFolder.Enabled = True
            Else
                Me.btnInsert.Enabled = False
                Me.btnAdd.Enabled = False
                Me.btnProperty.Enabled = False
                Me.btnRename.Enabled = False
                Me.btnMoveUp.Enabled = False
                Me.btnMoveDown.Enabled = False
                Me.btnNewFolder.Enabled = False
            End If
        End If

        '２列目処理なら検索上下ボタンは外部シーンの時のみ有効
        If tvwItemList.SelectedNode Is Nothing OrElse tvwItemList.SelectedNode.ImageIndex = m_ImageMax OrElse chkUseOtherScene.Checked Then
            If Me.btnSearchUp.Enabled = True Then Me.btnSearchUp.Enabled = False
            If Me.btnSearchDown.Enabled = True Then Me.btnSearchDown.Enabled = False
        Else
            If Me.btnSearchUp.Enabled = False Then Me.btnSearchUp.Enabled = True
            If Me.btnSearchDown.Enabled = False Then Me.btnSearchDown.Enabled = True
        End If


        ' The navigation buttons depend only on position: Top and Up need a unit above, Bottom and
        ' Down need the selection to be before the row after the last unit.
        If m_SelectUnitNo <> 0 Then
            If Me.btnTop.Enabled = False Then Me.btnTop.Enabled = True
            If Me.btnUp.Enabled = False Then Me.btnUp.Enabled = True
        Else
            If Me.btnTop.Enabled = True Then Me.btnTop.Enabled = False
            If Me.btnUp.Enabled = True Then Me.btnUp.Enabled = False
        End If
        If m_SelectUnitNo <> m_UnitCount Then
            If Me.btnBottom.Enabled = False Then Me.btnBottom.Enabled = True
            If Me.btnDown.Enabled = False Then Me.btnDown.Enabled = True
        Else
            If Me.btnBottom.Enabled = True Then Me.btnBottom.Enabled = False
            If Me.btnDown.Enabled = True Then Me.btnDown.Enabled = False
        End If


        ' Delete and Copy are decided here regardless of chkSelCnt, so they can become enabled
        ' again after the multi-selection branch turned the other edit buttons off.
        If m_UnitItem.Index <> -1 And m_SelectUnitNo <> m_UnitCount And UnitFlow1.SelectItem.ItemIdent <> FOLDER_ED Then
            If Me.btnDelete.Enabled = False Then Me.btnDelete.Enabled = True
        Else
            If Me.btnDelete.Enabled = True Then Me.btnDelete.Enabled = False
        End If

        If m_UnitItem.Index <> -1 And m_SelectUnitNo <> m_UnitCount And UnitFlow1.SelectItem.ItemIdent <> FOLDER_ED Then
            If Me.btnCopy.Enabled = False Then Me.btnCopy.Enabled = True
        Else
            If Me.btnCopy.Enabled = True Then Me.btnCopy.Enabled = False
        End If

        ' Paste ends up matching PasteFlg, overriding whatever the branches above set.
        If PasteFlg = False Then
            If Me.btnPaste.Enabled = True Then Me.btnPaste.Enabled = False
        Else
            If Me.btnPaste.Enabled = False Then Me.btnPaste.Enabled = True
        End If
        ' Index is -1 for an item that is not a real unit, in which case the label is cleared.
        If m_UnitItem.Index <> -1 Then
            Me.lblUnitName.Text = m_SelectUnitNo.ToString & "." & UnitFlow1.GetUnitFlowItem(m_SelectUnitNo).Text
        Else
            Me.lblUnitName.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Returns False when the limit check, InsertUnit or an exception fails, after the matching
    ''' message; True otherwise.
    ''' </summary>
    Friend Function InsertItem(ByVal UnitNo As Integer, ByVal SelectItemIdent As String) As Boolean
        Try
            ' The check is strictly greater-than, so a count equal to MaxUnitCount still lets
            ' InsertUnit run, and a refusal from InsertUnit reports the same limit message.
            If GetUnitCount() > MaxUnitCount Then
                Me.OpenTextData("FZ-Flow")
                Dim MsgText1 As String = Me.GetText("FlowErrorTitle") 'エラー
                Dim MsgText2 As String = Me.GetText("FlowError1") & ControlChars.NewLine & Me.GetText("FlowError2")  '流れの上限数を越えました。'流れは#UNIT_MAX(UNIT_MAX)#以上作成出来ません。
                ShowMsg(MsgText1, MsgText2, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Return False
            End If
            ' Inserting at position 0 an item whose ident does not contain "CameraImage" only
            ' shows a warning; the insertion still continues.
            If UnitNo = 0 And SelectItemIdent.IndexOf("CameraImage") < 0 Then
                Me.OpenTextData("FZ-Flow")
                Dim MsgText1 As String = Me.GetText("FlowWarnTitle") 'セット忘れ
                Dim MsgText2 As String = Me.GetText("FlowWarnMsg1") & ControlChars.NewLine & _
                Me.GetText("FlowWarnMsg2") '検査画像を選択していません ' 検査画像を選択して下さい。
                ShowMsg(MsgText1, MsgText2, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If
            If InsertUnit(UnitNo, SelectItemIdent) <> 0 Then
                Me.OpenTextData("FZ-Flow")
                Dim MsgText1 As String = Me.GetText("FlowErrorTitle") 'エラー
                Dim MsgText2 As String = Me.GetText("FlowError1") & ControlChars.NewLine & Me.GetText("FlowError2")  '流れの上限数を越えました。'流れは#UNIT_MAX(UNIT_MAX)#以上作成出来ません。
                ShowMsg(MsgText1, MsgText2, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                Return False
            End If
        Catch ex As System.Exception
            ShowMsgExceptionErr()
            Return False
        End Try
        Return True
    End Function
    Friend Sub RemoveItem(ByVal UnitNo As Integer)
        Try
            '削除後にTreeNodeを自動的に選択解除される
            If DeleteUnit(UnitNo) = 0 Then
                ' The view entry is removed only after DeleteUnit returned 0, so the displayed
                ' list follows the stored flow.
                UnitFlow1.SelectItem.Remove()
            Else
                Me.OpenTextData("FZ-Flow")
                Dim MsgText1 As String = Me.GetText("FlowErrorTitle") 'エラー
                Dim MsgText2 As String = Me.GetText("FlowError3") '流れを削除できません
                ShowMsg(MsgText1, MsgText2, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If
        Catch ex As System.Exception
            ShowMsgExceptionErr()
        End Try
    End Sub
    Friend Sub UnitRename(ByVal unitName As String, ByVal unitNo As Integer)
        Try
            ' An empty name falls back to the default title derived from the selected item's
            ' ident, so a unit is never given an empty title here.
            If unitName = "" Then unitName = FZ_CustomControl.UnitFlowItem.GetDefaultTitle(UnitFlow1.SelectItem.ItemIdent)
            If SetUnitTitle(unitNo, unitName) <> 0 Then     'もし失敗したら
                Me.OpenTextData("FZ-Flow")
                Dim MsgText1 As String = Me.GetText("FlowErrorTitle") 'エラー
                Dim MsgText2 As String = Me.GetText("FlowError4") 'ユニット名を設定できません
                ShowMsg(MsgText1, MsgText2, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            End If
        Catch ex As System.Exception
            ShowMsgExceptionErr()
        End Try
    End Sub
    Friend Sub OpenProcItem(ByVal Unitno As Integer)
        Try
            ' -1 is the value treated as no usable unit, reported with a message instead of
            ' calling SetupUnit.
            If Unitno = -1 Then
                Me.OpenTextData("FZ-Flow")
                Dim MsgText1 As String = Me.GetText("FlowErrorTitle") 'エラー
                Dim MsgText2 As String = Me.GetText("FlowWarnMsg6") 'ユニットを設定できません
                ShowMsg(MsgText1, MsgText2, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
            Else 'ユニットウィンドウを開く。
                ' Opens the unit's setup screen; the second argument is passed as 0 here.
                If SetupUnit(Unitno, 0) <> 0 Then ShowMsgScreenOpenErr()
            End If
        Catch ex As System.Exception
            ShowMsgExceptionErr()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True unless multi-selection is on and at least two selected items differ in Level
    ''' from the first; e.g. levels 1, 1, 2 give False.
    ''' </summary>
    Private Function ChkSelectedItemArray() As Boolean
        If Me.chkSelCnt.Checked = False Then Return True
        Dim i As Integer
        Dim m_SelectedItemArrayCount As Integer = UnitFlow1.SelectedItemArray.Count
        If m_SelectedItemArrayCount <= 1 Then Return True
        Dim m_SelectedItem1 As FZ_CustomControl.UnitFlowItem
        m_SelectedItem1 = CType(UnitFlow1.SelectedItemArray(0), FZ_CustomControl.UnitFlowItem)
        Dim m_Level As Integer = m_SelectedItem1.Level
        Dim m_SelectedItem2 As FZ_CustomControl.UnitFlowItem
        For i = 1 To m_SelectedItemArrayCount - 1
            m_SelectedItem2 = CType(UnitFlow1.SelectedItemArray(i), FZ_CustomControl.UnitFlowItem)
            If m_SelectedItem2.Level <> m_Level Then
                Return False
            End If
        Next
        Return True
    End Function
    Private Sub SetSelectedItemArray()
        m_CopyItemCount = UnitFlow1.SelectedItemArray.Count
        ' With zero selected items this ReDim gives an empty array, so the loops that read it do
        ' nothing.
        ReDim m_CopyItemArray(m_CopyItemCount - 1)
        Dim m_SelectedItem As FZ_CustomControl.UnitFlowItem
        Dim i As Integer
        For i = 0 To m_CopyItemCount - 1
            m_SelectedItem = CType(UnitFlow1.SelectedItemArray(i), FZ_CustomControl.UnitFlowItem)
            m_CopyItemArray(i) = m_SelectedItem.UnitNo
        Next
    End Sub
    ''' <summary>
    ''' Same snapshot as SetSelectedItemArray but taken from UnitFlow2, the list of another scene,
    ''' into the drag fields.
    ''' </summary>
    Private Sub SetDragItemArray()
        m_DragItemCount = UnitFlow2.SelectedItemArray.Count
        ReDim m_DragItemArray(m_DragItemCount - 1)
        Dim m_SelectedItem As FZ_CustomControl.UnitFlowItem
        Dim i As Integer
        For i = 0 To m_DragItemCount - 1
            m_SelectedItem = CType(UnitFlow2.SelectedItemArray(i), FZ_CustomControl.UnitFlowItem)
            m_DragItemArray(i) = m_SelectedItem.UnitNo
        Next
    End Sub
    ''' <summary>
    ''' Pastes each snapshot unit or folder block at m_Dest; returns False on the first failed copy,
    ''' leaving the copies already made in place.
    ''' </summary>
    Private Function AddItemArray(ByVal m_Dest As Integer) As Boolean
        Dim i As Integer
        ' Walking the list backwards while always inserting at m_Dest keeps the pasted units in
        ' their original order.
        For i = m_CopyItemCount - 1 To 0 Step -1
            Dim m_CopyCount As Integer = CopyUnitFolder(m_CopyItemArray(i), m_Dest)
            If m_CopyCount < 1 Then
                Return False
            End If
            ' Rebuilds the view so GetUnitFlowItem in the next CopyUnitFolder sees the shifted
            ' numbering.
            UnitFlow1.MakeUnitFlow()
            Dim k As Integer
            ' Source numbers at or after m_Dest moved down by the number just inserted; e.g.
            ' copying [1, 4] to 3: unit 4 goes in first as one unit, so entry 1 stays 1 and the
            ' next copy places it at 3 before the copy of 4.
            For k = 0 To m_CopyItemCount - 1
                If m_CopyItemArray(k) >= m_Dest Then
                    m_CopyItemArray(k) = m_CopyItemArray(k) + m_CopyCount
                End If
            Next
        Next
        Return True
    End Function
    ''' <summary>
    ''' Source numbers refer to UnitFlow2 and SelectSceneNo, so unlike AddItemArray no renumbering
    ''' is done between copies.
    ''' </summary>
    Private Function AddDragItemArray(ByVal m_Dest As Integer) As Boolean
        Dim i As Integer
        For i = m_DragItemCount - 1 To 0 Step -1
            Dim m_CopyCount As Integer = CopyUnitFolderFromScene(m_DragItemArray(i), m_Dest)
            If m_CopyCount < 1 Then
                Return False
            End If
            UnitFlow1.MakeUnitFlow()
        Next
        Return True
    End Function
    ''' <summary>
    ''' Returns how many units were copied to m_DestNo, 1 for a single unit or the block size for a
    ''' folder, and 0 for a folder end or any failure.
    ''' </summary>
    Private Function CopyUnitFolder(ByVal m_SrcNo As Integer, ByVal m_DestNo As Integer) As Integer
        Dim i As Integer
        Dim m_Result As Integer = 0
        Dim m_UnitItem As FZ_CustomControl.UnitFlowItem
        Dim m_Counter As Integer = 0
        Dim j As Integer
        m_UnitItem = UnitFlow1.GetUnitFlowItem(m_SrcNo)
        If m_UnitItem.ItemIdent = FOLDER_ED Then
            Return m_Result
        End If
        ' m_Counter counts folder starts copied without their end yet; on a failed copy that many
        ' FOLDER_ED units are inserted at the next target position so the partial copy stays
        ' balanced, and 0 is returned.
        If m_UnitItem.isFolder And m_UnitItem.ItemIdent = FOLDER_ST Then
            ' When the source lies before the target, inserts at the target do not shift the
            ' source, so unit i is read directly.
            If m_SrcNo < m_DestNo Then
                For i = m_UnitItem.UnitNo To m_UnitItem.last_unitno
                    Dim m_ItemIdent As String = GetUnitItemIdent(i)
                    If CopyUnit(i, m_DestNo + m_Result, 1) <> 0 Then
                        For j = 1 To m_Counter
                            InsertUnit(m_DestNo + m_Result, FOLDER_ED)
                        Next
                        Return 0
                    Else
                        If m_ItemIdent = FOLDER_ST Then
                            m_Counter += 1
                        End If
                        If m_ItemIdent = FOLDER_ED Then
                            m_Counter -= 1
                        End If
                        m_Result += 1
                    End If
                Next i
            Else
                For i = m_UnitItem.UnitNo To m_UnitItem.last_unitno
                    ' Here each insert lands before the source, shifting it by one per copy, so
                    ' the source is read at i + m_Result; e.g. block 5 to 7 into 2: after one copy
                    ' original unit 6 sits at 7.
                    Dim m_ItemIdent As String = GetUnitItemIdent(i + m_Result)
                    If CopyUnit(i + m_Result, m_DestNo + m_Result, 1) <> 0 Then
                        For j = 1 To m_Counter
                            InsertUnit(m_DestNo + m_Result, FOLDER_ED)
                        Next
                        Return 0
                    Else
                        If m_ItemIdent = FOLDER_ST Then
                            m_Counter += 1
                        End If
                        If m_ItemIdent = FOLDER_ED Then
                            m_Counter -= 1
                        End If
                        m_Result += 1
                    End If
                Next i
            End If
        Else
            ' A single unit is copied once; 1 is returned on success.
            If CopyUnit(m_UnitItem.UnitNo, m_DestNo, 1) <> 0 Then
                Return 0
            End If
            m_Result = 1
        End If
        Return m_Result
    End Function
    ''' <summary>
    ''' Same block copy as CopyUnitFolder but reading from scene SelectSceneNo through UnitFlow2,
    ''' with no source shift because the source numbers are not adjusted.
    ''' </summary>
    Private Function CopyUnitFolderFromScene(ByVal m_SrcNo As Integer, ByVal m_DestNo As Integer) As Integer
        Dim i As Integer
        Dim m_Result As Integer = 0
        Dim m_UnitItem As FZ_CustomControl.UnitFlowItem
        Dim m_Counter As Integer = 0
        Dim j As Integer
        m_UnitItem = UnitFlow2.GetUnitFlowItem(m_SrcNo)
        If m_UnitItem.ItemIdent = FOLDER_ED Then
            Return m_Result
        End If
        If m_UnitItem.isFolder And m_UnitItem.ItemIdent = FOLDER_ST Then
            For i = m_UnitItem.UnitNo To m_UnitItem.last_unitno
                Dim m_ItemIdent As String = GetUnitItemIdent(SelectSceneNo, i)
                If CopyUnit(SelectSceneNo, i, m_DestNo + m_Result, 1) <> 0 Then
                    For j = 1 To m_Counter
                        InsertUnit(m_DestNo + m_Result, FOLDER_ED)
                    Next
                    Return 0
                Else
                    If m_ItemIdent = FOLDER_ST Then
                        m_Counter += 1
                    End If
                    If m_ItemIdent = FOLDER_ED Then
                        m_Counter -= 1
                    End If
                    m_Result += 1
                End If
            Next i
        Else
            If CopyUnit(SelectSceneNo, m_UnitItem.UnitNo, m_DestNo, 1) <> 0 Then
                Return 0
            End If
            m_Result = 1
        End If
        Return m_Result
    End Function
    ''' <summary>
    ''' Deletes every unit or folder block in the copy snapshot; when m_Silent is False each
    ''' selected folder is first shown and confirmed with a Yes/No dialog.
    ''' </summary>
    Friend Sub RemoveItemArray(Optional ByVal m_Silent As Boolean = True)
        Dim i As Integer
        Dim m_Flg As Boolean
        Dim m_ResultNo As Integer
        Dim m_Result As Integer
        Try
            ' Working from the last entry to the first means a deletion only shifts units after
            ' it, so earlier entries keep their numbers provided the snapshot is in ascending
            ' order.
            For i = m_CopyItemCount - 1 To 0 Step -1
                ' m_Flg is changed only through the dialog call; once it is True no further prompt
                ' appears and m_ResultNo keeps the earlier answer for later folders.
                If m_Flg = False Then
                    If m_Silent = False And ChkFolderSelected(m_CopyItemArray(i)) Then
                        UnitFlow1.MakeUnitFlow(True)
                        UnitFlow1.UnitSelect(m_CopyItemArray(i))
                        UnitFlow1.EnsureVisible(m_CopyItemArray(i))
                        UnitFlow1.RefreshEnabled = True
                        ' RefreshEnabled is set only around the dialog so the selected and
                        ' scrolled-to folder is shown while the question is open.
                        m_ResultNo = FZ_CustomControl.MessageDialog.Show(Me.GetText("DeleteExplain3") & ControlChars.NewLine & Me.GetText("DeleteExplain2"), Me.GetText("DeleteTitle"), MessageBoxButtons.YesNo, m_Flg)
                        UnitFlow1.RefreshEnabled = False
                    End If
                End If
                ' A unit is deleted when silent, when the answer was Yes, or when it is not a
                ' selected folder; answering No skips only that folder.
                If m_Silent = True Or m_ResultNo = Windows.Forms.DialogResult.Yes Or ChkFolderSelected(m_CopyItemArray(i)) = False Then
                    m_Result = DeleteUnitFolder(m_CopyItemArray(i))
                    ' A result below 1, including 0 for a folder end, stops the loop with a
                    ' message, keeping the deletions already done.
                    If m_Result < 1 Then
                        Me.OpenTextData("FZ-Flow")
                        Dim MsgText1 As String = Me.GetText("FlowErrorTitle") 'エラー
                        Dim MsgText2 As String = Me.GetText("FlowError3") '流れを削除できません
                        ShowMsg(MsgText1, MsgText2, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                        Return
                    End If
                End If
            Next
        Catch ex As System.Exception
            ShowMsgExceptionErr()
        End Try
    End Sub
    ''' <summary>
    ''' Returns the number of units deleted, 1 for a single unit, 0 for a folder end or failure.
    ''' </summary>
    Private Function DeleteUnitFolder(ByVal m_UnitNo As Integer) As Integer
        Dim i As Integer
        Dim m_Result As Integer = 0
        Dim m_UnitItem As FZ_CustomControl.UnitFlowItem
        m_UnitItem = UnitFlow1.GetUnitFlowItem(m_UnitNo)
        If m_UnitItem.ItemIdent = FOLDER_ED Then
            Return m_Result
        End If
        If m_UnitItem.isFolder And m_UnitItem.ItemIdent = FOLDER_ST Then
            ' A folder whose last unit is not a folder end loses only its start unit.
            If GetUnitItemIdent(m_UnitItem.last_unitno) <> FOLDER_ED Then
                If DeleteUnit(m_UnitItem.UnitNo) <> 0 Then Return 0
                m_Result = 1
                Return m_Result
            Else
                ' Deleting from the end backwards keeps the numbers of the block's remaining units
                ' fixed until they are deleted.
                For i = m_UnitItem.last_unitno To m_UnitItem.UnitNo Step -1
                    If DeleteUnit(i) <> 0 Then
                        Return 0
                    Else
                        m_Result += 1
                    End If
                Next i
            End If
        Else
            If DeleteUnit(m_UnitItem.UnitNo) <> 0 Then
                Return 0
            End If
            m_Result = 1
        End If
        Return m_Result
    End Function
    ''' <summary>
    ''' Moves a unit or folder block so it ends up before the unit at m_DstNo, returning the number
    ''' of units moved or 0 on failure or for a folder end.
    ''' </summary>
    Private Function MoveUnitFolder(ByVal m_SrcNo As Integer, ByVal m_DstNo As Integer) As Integer
        Dim i As Integer
        Dim m_Result As Integer = 0
        Dim m_UnitItem As FZ_CustomControl.UnitFlowItem
        m_UnitItem = UnitFlow1.GetUnitFlowItem(m_SrcNo)
        If m_UnitItem.ItemIdent = FOLDER_ED Then
            Return m_Result
        End If
        If m_UnitItem.isFolder And m_UnitItem.ItemIdent = FOLDER_ST Then
            If m_SrcNo < m_DstNo Then
                For i = m_UnitItem.UnitNo To m_UnitItem.last_unitno
                    ' Each pass moves the unit now at m_SrcNo, since the previous one has left;
                    ' e.g. block 2 to 4 with target 8 moves three times and lands the units in
                    ' order just before the original unit 8.
                    If _MoveUnit(m_SrcNo, m_DstNo) <> 0 Then
                        Return 0
                    Else
                        m_Result += 1
                    End If
                Next i
            Else
                For i = m_UnitItem.UnitNo To m_UnitItem.last_unitno
                    ' Moving toward the front, the block's last position always holds the next
                    ' unit not yet moved, so repeating the move from last_unitno to the same
                    ' target keeps the original order.
                    If _MoveUnit(m_UnitItem.last_unitno, m_DstNo) <> 0 Then
                        Return 0
                    Else
                        m_Result += 1
                    End If
                Next i
            End If
        Else
            If _MoveUnit(m_UnitItem.UnitNo, m_DstNo) <> 0 Then
                Return 0
            End If
            m_Result = 1
        End If
        Return m_Result
    End Function
    ''' <summary>
    ''' Walks a unit one position at a time with MoveUnit between adjacent numbers; same position,
    ''' an empty ident or a target past the unit count return 0 with nothing moved.
    ''' </summary>
    Private Function _MoveUnit(ByVal m_SrcNo As Integer, ByVal m_DstNo As Integer) As Integer
        Dim i As Integer
        If m_SrcNo = m_DstNo Then
            Return 0
        End If
        If GetUnitItemIdent(m_SrcNo) = "" Then
            Return 0
        End If
        If m_DstNo > GetUnitCount() Then
            Return 0
        End If
        Dim m_Result As Integer = 0
        If m_SrcNo > m_DstNo Then
            ' Example: source 7, target 2 calls MoveUnit(7,6) down to MoveUnit(3,2).
            For i = m_SrcNo To m_DstNo + 1 Step -1
                m_Result = m_Result Or MoveUnit(i, i - 1)
            Next
        Else
            ' Stopping at m_DstNo - 2 makes the last call target m_DstNo - 1; e.g. source 2,
            ' target 8 calls MoveUnit(2,3) through MoveUnit(6,7), leaving the unit before the one
            ' that was at 8.
            For i = m_SrcNo To m_DstNo - 2
                m_Result = m_Result Or MoveUnit(i, i + 1)
            Next
        End If
        Return m_Result
    End Function
    ''' <summary>
    ''' Returns False if pasting the folder at m_DstNo would put any of its units deeper than
    ''' MAX_FOLDER_LEVEL; non-folders always pass.
    ''' </summary>
    Private Function ChkPasteUnitLevel(ByVal m_SrcNo As Integer, ByVal m_DstNo As Integer) As Boolean
        Dim m_DestItem As FZ_CustomControl.UnitFlowItem = UnitFlow1.GetUnitFlowItem(m_DstNo)
        Dim m_DestLevel As Integer = m_DestItem.Level
        Dim i As Integer
        Dim m_UnitItem As FZ_CustomControl.UnitFlowItem
        m_UnitItem = UnitFlow1.GetUnitFlowItem(m_SrcNo)
        If m_UnitItem.isFolder Then
            Dim m_SrcLevel As Integer = m_UnitItem.Level
            For i = m_UnitItem.UnitNo To m_UnitItem.last_unitno
                Dim m_Item As FZ_CustomControl.UnitFlowItem
                m_Item = UnitFlow1.GetUnitFlowItem(i)
                ' Depth after pasting is the target level plus the unit's depth inside the folder;
                ' e.g. target level 1 and a unit two levels below its folder give 3.
                If m_DestLevel + m_Item.Level - m_SrcLevel > MAX_FOLDER_LEVEL Then
                    Return False
                End If
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Same depth check for a block dragged from UnitFlow2, skipping numbers that return no item.
    ''' </summary>
    Private Function ChkDragUnitLevel(ByVal m_SrcNo As Integer, ByVal m_DstNo As Integer) As Boolean
        Dim m_DestItem As FZ_CustomControl.UnitFlowItem = UnitFlow1.GetUnitFlowItem(m_DstNo)
        Dim m_DestLevel As Integer = m_DestItem.Level
        Dim i As Integer
        Dim m_UnitItem As FZ_CustomControl.UnitFlowItem
        m_UnitItem = UnitFlow2.GetUnitFlowItem(m_SrcNo)
        If m_UnitItem.isFolder Then
            Dim m_SrcLevel As Integer = m_UnitItem.Level
            For i = m_UnitItem.UnitNo To m_UnitItem.last_unitno
                Dim m_Item As FZ_CustomControl.UnitFlowItem
                m_Item = UnitFlow2.GetUnitFlowItem(i)
                If m_Item IsNot Nothing Then
                    If m_Item.isFolder Then
                        ' Folder units inside the block count one level deeper than other units,
                        ' so nested folders hit the limit one level sooner.
                        If m_DestLevel + m_Item.Level - m_SrcLevel + 1 > MAX_FOLDER_LEVEL Then
                            Return False
                        End If
                    Else
                        If m_DestLevel + m_Item.Level - m_SrcLevel > MAX_FOLDER_LEVEL Then
                            Return False
                        End If
                    End If
                End If
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns False for a folder whose span last_unitno - UnitNo reaches MaxMoveUnit; e.g. a
    ''' folder from 3 to 12 has a span of 9. Single units always pass.
    ''' </summary>
    Private Function CheckMoveUnitCount(ByVal m_UnitNo As Integer) As Boolean
        Dim m_UnitItem As FZ_CustomControl.UnitFlowItem
        m_UnitItem = UnitFlow1.GetUnitFlowItem(m_UnitNo)
        If m_UnitItem.isFolder Then
            If m_UnitItem.last_unitno - m_UnitItem.UnitNo >= MaxMoveUnit Then
                Return False
            End If
        End If
        Return True
    End Function
#End Region
End Class
