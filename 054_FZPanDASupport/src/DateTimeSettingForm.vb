''' <summary>
''' 日付・時刻の設定ダイアログ。開くときにコントローラーの時計(OS のローカル時刻)を表示し、OK で
''' 選んだ日付・時刻をその時計に設定する。
''' </summary>
Public Class DateTimeSettingForm

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Sets the texts, then puts the controller's current local time into both pickers.
    ''' </summary>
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

        ' コントローラーの日付・時刻
        Dim clock As DateTime = FZ_SharedClass.LocalTime
        ' Both pickers get the same DateTime, but OK takes only the date part of the first and
        ' only the time of day of the second.
        dtpDate.Value = clock
        dtpTime.Value = clock
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' コントローラーの時計を設定する
        FZ_SharedClass.LocalTime = dtpDate.Value.Date + dtpTime.Value.TimeOfDay
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel leaves the controller clock unchanged.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
