''' <summary>
''' Lets the user map each 5-bit DI input pattern, 00000 to 11111, to a branch destination unit or
''' to the end-of-processing entry. DataLoad builds the 32 list rows from the UnitDataN keys
''' unitBranch0 to unitBranch31, and a negative stored value is shown as ENDNAME. Selecting a row
''' pushes its unit number into UnitcmbUnit, and changing the combo rewrites the focused row's text.
''' bSyncingCombo keeps those two handlers from feeding back into each other. OK reads the number
''' before the first "." in each row, asks for confirmation when a destination is at or before
''' unitNo, then calls DataSave to write the values back.
''' </summary>
Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "変数定義"
    Private Const HELPFILE As String = "brc_DI.html" 'ヘルプファイル
    ''' <summary>
    ''' True only while lstvCondition_SelectedIndexChanged is setting UnitcmbUnit.ItemNo, so the
    ''' combo handler skips the change that this causes instead of rewriting the row.
    ''' </summary>
    Private bSyncingCombo As Boolean = False
    ''' <summary>
    ''' Not Const because InitControl replaces it with localized text; every row comparison and
    ''' every save depends on rows holding exactly this string.
    ''' </summary>
    Private ENDNAME As String = "(処理終了)" '終了表示名
    ''' <summary>
    ''' This is the highest row index, not a count: the loops run from 0 to 31, giving 32 rows, one
    ''' per 5-bit input pattern.
    ''' </summary>
    Private Const MAXINPUTITEM As Integer = 31 'MAX入力項目数
#End Region

#Region "フォーム ロード"
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InitControl must run before DataLoad so that rows for negative values get the localized
        ' ENDNAME used by the later comparisons.
        InitControl()   ' コントロール初期化
        DataLoad()      ' データロード

        tsbNormal.TabControl = tcNormal
    End Sub
#End Region

#Region "OKボタン クリック"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim si As Integer
        Dim bLoopBack As Boolean = False

        For si = 0 To MAXINPUTITEM
            If lstvCondition.Items(si).SubItems(1).Text <> ENDNAME Then
                ' For a row "3.xxx", InStr finds "." at position 2, Substring(0, 1) gives "3" and
                ' Val gives 3.
                Dim iUnitNo As Integer = Val(lstvCondition.Items(si).SubItems(1).Text.Substring(0, InStr(lstvCondition.Items(si).SubItems(1).Text, ".") - 1))
                ' A destination at or before this unit's own number counts as a loop back. For
                ' example, with unitNo 5, a row pointing at 5 or 2 triggers the prompt, but 6 does
                ' not.
                If unitNo >= iUnitNo And iUnitNo >= 0 Then
                    bLoopBack = True
                    Exit For
                End If
            End If
        Next si
        If bLoopBack = True Then
            ' 自分自身を含む場合は、データの更新をやめる
            if FZ_CustomControl.MessageDialog.Show(GetText("Message1") & vbCrLf & _
                                  GetText("Message2"), _
                                  GetText("MsgboxTitle"), _
                                  MessageBoxButtons.YesNo) = DialogResult.No then Exit Sub
        End If
        ' Reached when there is no loop back or when the user answers Yes.
        DataSave()
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub
#End Region

#Region "キャンセルボタン クリック"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "ヘルプボタン クリック"
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)
    End Sub
#End Region

#Region "タブコントロール選択コントロール選択インデックス 変更"
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim index As Integer = tcNormal.SelectedIndex
        If index >= 0 Then
            ' Moves the shared OK, Cancel and Help buttons onto whichever tab is showing, since a
            ' control can have only one parent.
            tcNormal.TabPages(index).Controls.Add(btnOK)
            tcNormal.TabPages(index).Controls.Add(btnCancel)
            tcNormal.TabPages(index).Controls.Add(btnHelp)
        End If
    End Sub
#End Region

#Region "コントロール初期化"
    Private Sub InitControl()
        Dim lvwDataItem As System.Windows.Forms.ListView
        ' パラメータリストの設定
        lvwDataItem = lstvCondition
        lvwDataItem.View = View.Details
        lvwDataItem.Columns.Add(GetText("DIInput"), 86, HorizontalAlignment.Center) 'DI入力信号
        lvwDataItem.Columns.Add(GetText("DestUnit"), 220, HorizontalAlignment.Center) '分岐先ユニット
        lvwDataItem.FullRowSelect = True
        lvwDataItem = Nothing

        ENDNAME = GetText("EndProcess") '(処理終了)
        ' The combo shows ENDNAME as its "nothing" entry, which corresponds to ItemNo -1.
        UnitcmbUnit.NothingString = ENDNAME '(処理終了)
        UnitcmbUnit.SupportNothing = True

        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        tabMenu1.Text = GetText("Setting")

        lblDiInput.Text = GetText("DIInput") & " : "
        lblUnit.Text = GetText("DestUnit") & " : "
        grpCondition.TitleText = GetText("InputBranchSet") '分岐先設定
    End Sub
#End Region

#Region "データロード"
    Private Sub DataLoad()
        Dim si As Integer
        For si = 0 To MAXINPUTITEM
            Dim lvItem As New ListViewItem
            lstvCondition.Items.Add(lvItem)
            ' Pads the binary form with zeros and keeps the last five characters. For example, si
            ' = 6 gives "0000110", then "00110".
            Dim sTmp As String = "00000" & Convert.ToString(si, 2)
            lstvCondition.Items(si).Text = sTmp.Substring(sTmp.Length - 5, 5)
            ' A negative value means end of processing; zero and above are unit numbers, shown as
            ' "n.title".
            Dim value As Integer = UnitDataN("unitBranch" & si)
            Dim strText As String
            If value >= 0 Then
                strText = value & "." & FZ_FormBase.FZ_FormBase.GetUnitTitle(value)
            Else
                strText = ENDNAME
            End If
            lvItem.SubItems.Add(strText)
        Next si
        lblDiInputData.Text = "00000"
        lstvCondition.Items(0).Focused = True
        lstvCondition.Focus()
    End Sub
#End Region

#Region "データセーブ"
    Private Sub DataSave()
        Dim si As Integer
        For si = 0 To MAXINPUTITEM
            if lstvCondition.Items(si).SubItems(1).Text = ENDNAME then
                ' -1 is the stored marker for end of processing, matching the value >= 0 test in
                ' DataLoad.
                UnitDataN("unitBranch" & si) = -1
            Else
                Dim value As Integer = Val(lstvCondition.Items(si).SubItems(1).Text.Substring(0, InStr(lstvCondition.Items(si).SubItems(1).Text, ".") - 1))
                UnitDataN("unitBranch" & si) = value
            End If
        Next si
    End Sub
#End Region

#Region "パラメータリスト アイテム選択インデックス 変更"
    Private Sub lstvCondition_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstvCondition.SelectedIndexChanged
        bSyncingCombo = True
        Try
            If lstvCondition.Items.Count = 0 Then Exit Sub
            ' The row is taken from FocusedItem, not from the selection. An exception here, such
            ' as no focused item, is swallowed by the empty Catch.
            Dim ino As Integer = lstvCondition.FocusedItem.Index
            lblDiInputData.Text = lstvCondition.Items(ino).Text
            If lstvCondition.Items(ino).SubItems(1).Text = ENDNAME Then
                ' -1 selects the combo's ENDNAME entry.
                UnitcmbUnit.ItemNo = -1
            Else
                UnitcmbUnit.ItemNo = Val(lstvCondition.Items(ino).SubItems(1).Text.Substring(0, InStr(lstvCondition.Items(ino).SubItems(1).Text, ".") - 1))
            End If

        Catch ex As Exception

        End Try
        bSyncingCombo = False
    End Sub
#End Region

#Region "ユニットコンボボックス アイテム選択インデックス 変更"
    Private Sub UnitcmbUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitcmbUnit.SelectedIndexChanged
        Try
            If lstvCondition.Items.Count = 0 Or bSyncingCombo = True Then Exit Sub
            Dim ino As Integer = lstvCondition.FocusedItem.Index
            ' ItemNo -1 is the ENDNAME entry, so the row gets the marker text that DataSave turns
            ' into -1.
            If UnitcmbUnit.ItemNo = -1 Then
                lstvCondition.Items(ino).SubItems(1).Text = ENDNAME
                Exit Try
            End If
            lstvCondition.Items(ino).SubItems(1).Text = UnitcmbUnit.ItemNo & "." & _
                                                        FZ_FormBase.FZ_FormBase.GetUnitTitle(UnitcmbUnit.ItemNo)
        Catch ex As Exception

        End Try
        ' Returns focus to the list after every combo change.
        lstvCondition.Focus()
    End Sub
#End Region

End Class
