''' <summary>
''' 運用画面の切替ダイアログ。Startup_SystemData.OperationScreen(0=運用画面 1=シンプル運用画面)を
''' 開くときに読み、OK で書く。ランチャーは調整画面を閉じたあと OperationScreen + 1 で FZ-Main を起動する。
''' </summary>
Public Class OperationSwitchForm
    ''' <summary>
    ''' The same instance is loaded in Load and saved in OK, so any other values it holds are
    ''' written back unchanged.
    ''' </summary>
    Dim sysData As New Startup_SystemData

#Region "フォームのイベント処理"
    Private Sub OperationSwitchForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("OperationSwitchTitle")
        pnlScreen.TitleText = GetText("OperationSwitchScreen")
        rdoOperation.Text = GetText("OperationSwitchOperation")
        rdoSimpleOperation.Text = GetText("OperationSwitchSimpleOperation")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' 運用画面の読込み
        sysData.Load()
        ' Any value other than 1, whether 0 or unexpected, selects the normal operation screen.
        If sysData.OperationScreen = 1 Then rdoSimpleOperation.Checked = True Else rdoOperation.Checked = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 運用画面の保存
        If rdoSimpleOperation.Checked Then sysData.OperationScreen = 1 Else sysData.OperationScreen = 0
        ' Saved on every OK, even when the choice did not change.
        sysData.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Nothing is saved on Cancel, so the stored screen stays as loaded.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
