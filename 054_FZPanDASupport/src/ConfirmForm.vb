''' <summary>
''' 確認メッセージの表示。押されたボタンを DialogResult で返す(OK/Cancel/Yes/No)。
''' </summary>
Public Class ConfirmForm

    ''' <summary>
    ''' ボタンの組合せ。番号は FZ-Sub の SubConfirmForm.BUTTON_TYPE と同じ。
    ''' </summary>
    Public Enum BUTTON_TYPE
        ''' <summary>
        ''' No member has the value 2.
        ''' </summary>
        YES_NO = 0
        OK = 1
        OK_CANCEL = 3
    End Enum

#Region "変数定義"
    Private m_ButtonType As BUTTON_TYPE

    ''' <summary>
    ''' ShowDialog の前に設定する。Load でこの文の大きさにフォームを合わせる。
    ''' </summary>
    Public Property Message() As String
        Get
            ' The message is kept in the label itself, so it must be set before ShowDialog for
            ' Load to size the form to it.
            Return lblMessage.Text
        End Get
        Set(ByVal value As String)
            lblMessage.Text = value
        End Set
    End Property
#End Region

#Region "初期処理"
    ''' <summary>
    ''' タイトルとボタンの設定。eng_mode=True のときはテキストデータを使わず英語で表示する。
    ''' </summary>
    Public Sub New(ByVal Title As String, ByVal ButtonType As BUTTON_TYPE, ByVal eng_mode As Boolean)
        InitializeComponent()
        ' The title is used as given in both language modes.
        Me.Text = Title
        m_ButtonType = ButtonType

        ' In English mode the button captions stay as they were set in the designer.
        If eng_mode = False Then
            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
            btnOK.Text = GetText("MenuOK")
            btnCancel.Text = GetText("MenuCancel")
            btnYes.Text = GetText("MenuYes")
            btnNo.Text = GetText("MenuNo")
        End If

        ' OK shows for OK and OK_CANCEL, Cancel only for OK_CANCEL, and Yes and No only for
        ' YES_NO; Load lays out just the visible buttons.
        btnOK.Visible = (ButtonType = BUTTON_TYPE.OK Or ButtonType = BUTTON_TYPE.OK_CANCEL)
        btnCancel.Visible = (ButtonType = BUTTON_TYPE.OK_CANCEL)
        btnYes.Visible = (ButtonType = BUTTON_TYPE.YES_NO)
        btnNo.Visible = (ButtonType = BUTTON_TYPE.YES_NO)
    End Sub
#End Region

#Region "フォームイベント処理"
    ''' <summary>
    ''' Sizes the label and form to the measured message, lays the buttons out right to left, then
    ''' centers the form.
    ''' </summary>
    Private Sub ConfirmForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.SuspendLayout()
        ' メッセージのサイズをリサイズ
        Dim screenBounds As System.Drawing.Rectangle
        ' The Graphics object is disposed as soon as the message has been measured.
        Dim Gr As System.Drawing.Graphics = lblMessage.CreateGraphics()
        Dim s As System.Drawing.SizeF = Gr.MeasureString(lblMessage.Text, lblMessage.Font)
        Gr.Dispose()

        ' ボタン2つが収まる程度のサイズをセットする
        If s.Width < 220 Then s.Width = 220
        ' A minimum width of 220 keeps room for two buttons; for example, a 150-pixel message
        ' gives a 220-wide label and a 260-wide client area.
        lblMessage.Size = New Size(CInt(s.Width), CInt(s.Height))
        ' The 40 extra pixels are a side margin, and the 100 extra pixels hold the button row
        ' under the message.
        Me.ClientSize = New Size(CInt(s.Width) + 40, CInt(s.Height) + 100)

        ' 表示するボタンを右下から並べる
        Dim x As Integer = Me.ClientSize.Width - 10
        ' The order puts Cancel right of OK and No right of Yes; for example, with a client width
        ' of 260 and 75-wide buttons, Cancel lands at x=165 and OK at x=80.
        For Each btn As Control In New Control() {btnCancel, btnOK, btnNo, btnYes}
            If btn.Visible Then
                x = x - btn.Width - 10
                btn.Location = New Point(x, Me.ClientSize.Height - btn.Height - 20)
            End If
        Next

        ' フォームの位置を画面の中央に
        screenBounds = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        ' Uses the outer size set after ClientSize, so the borders count when centering.
        Me.Location = New Point(CInt((screenBounds.Width - Me.Width) / 2), CInt((screenBounds.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.ResumeLayout()
    End Sub
#End Region

#Region "ボタン処理"
    ''' <summary>
    ''' Each button closes the form with its own DialogResult, which ShowDialog returns to the
    ''' caller.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub
#End Region

End Class
