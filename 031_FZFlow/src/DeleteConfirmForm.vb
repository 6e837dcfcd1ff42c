Public Class DeleteConfirmForm
    ''' <summary>
    ''' ロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DeleteConfirmForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''フォームを中央に配置する
        Dim screenRect As Rectangle
        screenRect = Screen.PrimaryScreen.Bounds
        ' Centred on the full primary screen bounds, so a taskbar is not taken into account. For
        ' example, a 1920-wide screen and a 360-wide form give X = 780.
        Me.Location = New Point(CInt((screenRect.Width - Me.Width) / 2), _
          CInt((screenRect.Height - Me.Height) / 2))

        ''フォームの枠を固定する
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ''ラベル名称の設定
        Call SetupMenuLabel()

    End Sub

    ''' <summary>
    ''' Yes ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        ' Setting DialogResult before closing is what lets the caller of ShowDialog see Yes rather
        ' than Cancel.
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub

    ''' <summary>
    ''' No ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub


    ''' <summary>
    ''' ラベル名称の設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetupMenuLabel()
        '表示テキストの設定
        Call OpenTextData("FZ-Flow")

        ' GetText reads from the text data opened just above, so that call must come first.
        Me.Text = GetText("DeleteTitle")
        Me.lblMessage.Text = GetText("DeleteExplain1") + vbCrLf + GetText("DeleteExplain2")

        Me.btnYes.Text = GetText("MenuYes")
        Me.btnNo.Text = GetText("MenuNo")
    End Sub
End Class
