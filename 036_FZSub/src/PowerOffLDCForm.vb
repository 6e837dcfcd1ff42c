''' <summary>
''' A confirmation dialog that reports the user's OK or Cancel choice through DialogResult. On load
''' it centres itself on the primary screen and fixes its border. It then fills its title,
''' explanation and button captions from the "FZ-Sub" text set. The caller reads DialogResult once
''' the form has closed.
''' </summary>
Public Class PowerOffLDCForm
    Private Sub PowerOffLDCForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'フォームのサイズを取得
        Dim screenBounds As System.Drawing.Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        'フォームの位置をパネルの中央に
        Me.Location = New Point((screenBounds.Width - Me.Width) / 2, (screenBounds.Height - Me.Height) / 2)
        ' A fixed border stops the user from resizing the dialog after it has been centred.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' Captions are set after the form is positioned, so centring uses the designed form size
        ' and not the text length.
        SetupMenuLabel()
    End Sub

#Region "ボタン処理"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close so that the caller can tell OK from Cancel after the
        ' form is gone.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' コントロールにテキストを設定する関数
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetupMenuLabel()

        ' OpenTextData is called before every GetText lookup below.
        OpenTextData("FZ-Sub")

        ' タイトル設定
        Me.Text = GetText("BtnLcdOff")

        ' 説明書き
        lblExplain.Text = GetText("MsgScnLock1") & vbCrLf & GetText("MsgScnLock2")

        ' OKボタン
        btnOK.Text = GetText("MenuOK")

        ' キャンセルボタン
        btnCancel.Text = GetText("MenuCancel")

    End Sub
End Class
