''' <summary>
''' 再起動の確認。OK でコントローラーを再起動する(SystemReset)。
''' </summary>
Public Class RestartForm

#Region "フォームのイベント処理"
    Private Sub RestartForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' Text data must be opened before any of the GetText calls below.
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("RestartTitle")
        lblMessage.Text = GetText("RestartConfirm")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The return value of SystemReset is not checked. If it throws, DialogResult is not set
        ' and the dialog stays open.
        SystemReset()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel only closes the dialog; no reset is requested.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
