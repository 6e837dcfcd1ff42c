Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' ショートカットの設定ダイアログ。運用画面の Adjustment パネルに並ぶ機能ボタンを選ぶ。
''' システムデータ "PanDA" の SHORTCUT_COUNT と SHORTCUT_FUNC0..(件数-1)(機能ID、GetShortcutID)を
''' 開くときに読み、OK で一覧の順に書く。予備機能(SC_OPERATION)は運用画面が常に先頭に置くので一覧に無い。
''' </summary>
Public Class ShortCutSettingForm

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Chooses which functions appear as shortcuts. Load centres the form on the primary screen and
    ''' opens the text table before its GetText calls. It then reads SHORTCUT_COUNT and that many
    ''' SHORTCUT_FUNCn ids straight from the core, not from the SystemDataManager cache, and adds
    ''' one item per GetShortcutID(i) in index order, ticked when its id was read. Because item i
    ''' stands for GetShortcutID(i), the list must not be sorted or reordered. OK writes each ticked
    ''' id to the next SHORTCUT_FUNCn from 0, with no gaps, then the new count. For example, ticking
    ''' items 1 and 4 stores FUNC0 and FUNC1 and a count of 2. On OK, stored ids that are not in the
    ''' list are dropped; Cancel writes nothing.
    ''' </summary>
    Private Sub ShortCutSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定(機能名は運用画面のボタンと同じテキスト)
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("ShortCutSettingTitle")
        lblShortcut.Text = GetText("ShortCutSettingFunction")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' 設定されている機能の読込み
        Dim used As New List(Of String)
        Dim count As Integer = FZ_SharedClass.GetSystemDataInt(SystemDataManager.SECTION_PANDA, "SHORTCUT_COUNT", 0)
        For j As Integer = 0 To count - 1
            Dim id As String = ""
            GetSystemData(SystemDataManager.SECTION_PANDA, "SHORTCUT_FUNC" & j.ToString(), id)
            used.Add(id)
        Next

        For i As Integer = 0 To GetShortcutCount() - 1
            clbShortcut.Items.Add(GetText(GetShortcutID(i)), used.Contains(GetShortcutID(i)))
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 選ばれた機能の保存
        Dim count As Integer = 0
        For i As Integer = 0 To clbShortcut.Items.Count - 1
            If clbShortcut.GetItemChecked(i) Then
                SystemDataManager.Instance.SetValue("SHORTCUT_FUNC" & count.ToString(), GetShortcutID(i))
                count = count + 1
            End If
        Next
        SystemDataManager.Instance.SetValue("SHORTCUT_COUNT", count)

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
