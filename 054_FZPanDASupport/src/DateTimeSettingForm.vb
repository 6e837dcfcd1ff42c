''' <summary>
''' 日付・時刻の設定ダイアログ。開くときにコントローラーの現在の日付・時刻(調整画面の CheckSystemDate と
''' 同じ時計)を表示する。コアに日付・時刻を設定する呼出しはこの版には宣言されていないので、OK は
''' 時計を変えずに閉じる。
''' </summary>
Public Class DateTimeSettingForm

#Region "フォームのイベント処理"
    Private Sub DateTimeSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("DateTimeTitle")
        lblDate.Text = GetText("DateTimeDate")
        lblTime.Text = GetText("DateTimeTime")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' 現在の日付・時刻
        dtpDate.Value = Now
        dtpTime.Value = Now
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
