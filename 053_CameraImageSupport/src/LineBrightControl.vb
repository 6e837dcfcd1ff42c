''' <summary>
''' 輝度ライン：設定画像の横1ラインの明るさ(濃度プロファイル)をグラフで表示する。
''' ラインは設定画像の上に描き、表示中に画像をクリックするとその高さに移る。
''' InitControl のあとで DataLoad を呼ぶ。
''' </summary>
Public Class LineBrightControl

#Region "定数定義"
    ''' <summary>
    ''' Tick period for UpdateProfile while the control is shown: at 500 ms the graph follows the
    ''' live image about twice a second.
    ''' </summary>
    Private Const REFRESH_INTERVAL As Integer = 500    ' スルー画像に合わせてグラフを描き直す間隔[ms]
    ''' <summary>
    ''' This is the top of the graph's vertical scale, and larger readings are clamped to it.
    ''' </summary>
    Private Const MAX_BRIGHT As Integer = 255          ' 明るさの最大値
#End Region

#Region "メンバー変数定義"
    ''' <summary>
    ''' Only DataLoad sets this. It gates the timer, UpdateProfile and both image-window handlers,
    ''' so no camera read happens before a camera number is known.
    ''' </summary>
    Private bInit As Boolean = False
    Private parentForm As ProcItemForm.ProcItemForm = Nothing
    Private WithEvents imageWindow As FZ_CustomControl.SetupImageWindow = Nothing
    Private WithEvents tmrRefresh As New Timer
    Private iCameraNo As Integer = 0
    ''' <summary>
    ''' This is the image row the profile is read from and the line is drawn on.
    ''' </summary>
    Private iLineY As Integer = 0
    ''' <summary>
    ''' Holds the last brightness row that was read successfully. It starts empty, so Paint draws
    ''' nothing until the first good read, and a failed read leaves the old values in place.
    ''' </summary>
    Private profile() As Integer = New Integer() {}
#End Region

#Region "初期化"
    '------------------------------------------------------------------------------
    '　機能：コントロール初期化
    '　引数：parentForm  設定画面
    '　　　　imageWindow 輝度ラインを描く設定画像
    '------------------------------------------------------------------------------
    Public Sub InitControl(ByRef parentForm As ProcItemForm.ProcItemForm, ByRef imageWindow As FZ_CustomControl.SetupImageWindow)
        Me.parentForm = parentForm
        Me.imageWindow = imageWindow
        Me.BackColor = Color.FromArgb(&HE6, &HE6, &HE1)

        Me.grpLineBright.TitleText = parentForm.GetText("LineBright")
        ' The interval is set here, but the timer only starts in VisibleChanged, and only after
        ' DataLoad has run.
        tmrRefresh.Interval = REFRESH_INTERVAL
    End Sub

    '------------------------------------------------------------------------------
    '　機能：カメラの画像を読み、ラインを画像の中央の高さに置く
    '------------------------------------------------------------------------------
    Public Sub DataLoad(ByVal cameraNo As Integer)
        Dim sizeX As Integer
        Dim sizeY As Integer

        iCameraNo = cameraNo
        ' If the size query fails or the height is not positive, the height falls back to 480,
        ' which puts the line at row 240. A 1200-row image puts it at row 600.
        If FZ_FormBase.FZ_FormBase.GetImageSize(parentForm.unitNo, iCameraNo, sizeX, sizeY) <> 0 Or sizeY <= 0 Then
            sizeY = 480
        End If
        iLineY = sizeY \ 2

        ' This must be set before UpdateProfile, which exits while it is False.
        bInit = True
        UpdateProfile()
    End Sub

    '------------------------------------------------------------------------------
    '　機能：表示の切替(表示中だけグラフを更新し、画像にラインを描く)
    '------------------------------------------------------------------------------
    Public Shadows Sub VisibleChanged(ByVal visible As Boolean)
        Me.Visible = visible
        ' The timer runs only while the control is visible and loaded, so hiding it stops the
        ' periodic reads.
        tmrRefresh.Enabled = visible And bInit
        If imageWindow IsNot Nothing Then
            ' Redraws the setup image so the drawn line follows the new visibility.
            imageWindow.Invalidate()
        End If
    End Sub
#End Region

#Region "内部処理"
    '------------------------------------------------------------------------------
    '　機能：ラインの明るさを読み直して描き直す
    '------------------------------------------------------------------------------
    Private Sub UpdateProfile()
        Dim sizeX As Integer
        Dim sizeY As Integer
        Dim data() As Integer = New Integer() {}

        If bInit = False Then Exit Sub

        ' If the size query fails or the width is not positive, the width falls back to 640.
        If FZ_FormBase.FZ_FormBase.GetImageSize(parentForm.unitNo, iCameraNo, sizeX, sizeY) <> 0 Or sizeX <= 0 Then
            sizeX = 640
        End If
        ' Reads a rectangle one pixel high across the full width at iLineY. The profile is
        ' replaced only when the call returns 0.
        If FZ_FormBase.FZ_FormBase.GetDensityProfile(parentForm.unitNo, iCameraNo, 0, New Rectangle(0, iLineY, sizeX, 1), data) = 0 Then
            profile = data
        End If
        lblLine.Text = "Y = " & iLineY
        pnlGraph.Invalidate()
    End Sub

    Private Sub tmrRefresh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRefresh.Tick
        UpdateProfile()
    End Sub

    '------------------------------------------------------------------------------
    '　機能：明るさのグラフ(横：画像のX、縦：0～255)
    '------------------------------------------------------------------------------
    Private Sub pnlGraph_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlGraph.Paint
        ' DrawLines needs at least two points.
        If profile.Length < 2 Then Exit Sub

        ' Subtracting 1 keeps the last point on the last pixel inside the panel.
        Dim w As Integer = pnlGraph.ClientSize.Width - 1
        Dim h As Integer = pnlGraph.ClientSize.Height - 1
        Dim points(profile.Length - 1) As PointF
        For i As Integer = 0 To profile.Length - 1
            ' X spreads the samples from 0 to w, and Y is inverted so brightness 255 sits at the
            ' top. For example, with w=300, h=100 and 641 samples, sample 320 with value 51 maps
            ' to (150, 80).
            points(i) = New PointF(CSng(i * w / (profile.Length - 1)), CSng(h - Math.Min(profile(i), MAX_BRIGHT) * h / MAX_BRIGHT))
        Next
        e.Graphics.DrawLines(Pens.Lime, points)
    End Sub

    '------------------------------------------------------------------------------
    '　機能：設定画像にラインを描く
    '------------------------------------------------------------------------------
    Private Sub imageWindow_DisplayUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles imageWindow.DisplayUpdate
        If Me.Visible = False Or bInit = False Then Exit Sub
        ' The line spans from 0 to the width of the last profile that was read.
        imageWindow.DrawLine(0, iLineY, profile.Length, iLineY)
    End Sub

    '------------------------------------------------------------------------------
    '　機能：表示中に画像をクリックするとラインをその高さに移す
    '------------------------------------------------------------------------------
    Private Sub imageWindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imageWindow.MouseDown
        If Me.Visible = False Or bInit = False Then Exit Sub
        ' Negative rows are clamped to 0. There is no upper clamp here.
        iLineY = Math.Max(imageWindow.GetLawPoint(e.X, e.Y).Y, 0)
        UpdateProfile()
        ' Redraws the image so the line appears at the new row.
        imageWindow.Invalidate()
    End Sub
#End Region

End Class
