''' <summary>
''' 画面キャプチャの保存先設定ダイアログ。Captuer_SystemData.captureDirectory を開くときに読み、
''' OK で書く。キャプチャ側(調整画面、FZ-Sub、CAPTURE コマンド)は末尾の "\" が無ければ付ける。
''' </summary>
Public Class CaptureSettingForm
    ''' <summary>
    ''' One instance per dialog: Load fills it and OK writes the same object back.
    ''' </summary>
    Dim sysData As New Captuer_SystemData

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Centers the form, sets the label texts, then shows the stored capture folder.
    ''' </summary>
    Private Sub CaptureSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("CaptureSettingTitle")
        lblDirectory.Text = GetText("CaptureSettingDirectory")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' 保存先の読込み
        sysData.Load()
        ' Shows the stored path as it is, or the USB disk folder when no folder has been stored
        ' yet.
        txtDirectory.Text = sysData.captureDirectory
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 保存先の保存
        sysData.captureDirectory = txtDirectory.Text
        ' The text box content is stored as typed, with no check that the folder exists.
        sysData.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel writes nothing, so the stored folder stays as it was.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
