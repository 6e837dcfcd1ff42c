''' <summary>
''' システム初期化の確認。OK でコアの設定データ(シーングループ、シーン)を初期状態に戻す(ClearSettingData)。
''' </summary>
Public Class InitializeForm

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Only centres the form and sets the texts. Nothing is read from the core until OK is pressed.
    ''' </summary>
    Private Sub InitializeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("InitializeTitle")
        lblMessage.Text = GetText("InitializeConfirm")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 設定データの初期化
        ClearSettingData()
        ' OK tells the caller the data has already been cleared.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
