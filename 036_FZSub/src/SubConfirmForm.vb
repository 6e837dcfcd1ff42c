''' <summary>
''' A single-button message dialog whose size follows its text. The constructor sets the title and
''' the OK caption. Message writes straight into the label. On load, the label is measured, the form
''' is grown to fit it, and the form is centred on the primary screen.
''' </summary>
Public Class SubConfirmForm
    Public Enum BUTTON_TYPE
        YES_NO = 0
        OK
        EXECUTE_CANCEL
        OK_CANCEL
        CLOSE
        YES_NO_ALL
        ALL_YES_NO_CANCEL
    End Enum

#Region "変数定義"
    Public Property Message() As String
        Get
            ' The property is backed by the label itself, so a message set before the form is
            ' shown is what Load measures.
            Return lblMessage.Text
        End Get
        Set(ByVal value As String)
            lblMessage.Text = value
        End Set
    End Property
#End Region

#Region "初期処理"
    ''' <summary>
    ''' タイトルの設定
    ''' </summary>
    ''' <param name="Title"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal Title As String, ByVal ButtonType As BUTTON_TYPE)
        InitializeComponent()
        Me.Text = Title

        OpenTextData("FZ-Sub")
        btnOK.Text = GetText("MenuOK")
    End Sub
#End Region

#Region "フォームイベント処理"
    Private Sub SubConfirmForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Suspending layout batches the size, location and border changes into one layout pass.
        Me.SuspendLayout()
        ' メッセージのサイズをリサイズ
        Dim screenBounds As System.Drawing.Rectangle
        Dim Gr As System.Drawing.Graphics = lblMessage.CreateGraphics()
        Dim s As System.Drawing.SizeF = Gr.MeasureString(lblMessage.Text, lblMessage.Font)
        ' The Graphics object is disposed as soon as the measurement is taken.
        Gr.Dispose()

        ' ボタンに収まる程度のサイズをセットする
        If s.Width < 220 Then s.Width = 220
        lblMessage.Size = New Size(CInt(s.Width), CInt(s.Height))
        ' The form adds 40 pixels of width and 125 of height around the label, which leaves room
        ' below the text.
        Me.Size = New Size(CInt(s.Width) + 40, CInt(s.Height) + 125)

        ' フォームのサイズを取得
        screenBounds = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        ' フォームの位置をパネルの中央に
        Me.Location = New Point((screenBounds.Width - Me.Width) / 2, (screenBounds.Height - Me.Height) / 2)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.ResumeLayout()
    End Sub
#End Region

#Region "ボタン処理"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Closing with DialogResult.OK is the only result this button produces.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
#End Region
    
End Class
