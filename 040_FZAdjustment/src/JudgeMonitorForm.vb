''' <summary>
''' A dialog that reports an OK or NG judgement for an image file and lets the user decide how
''' processing goes on. The constructor fills the captions and the result message from the text
''' table. A file name starting with "!" disables the move controls. Each button sets the flags
''' exposed by MoveImage and ProcContinue, then closes the form: adjust gives false and false, void
''' gives continue without moving, and move gives both true. MoveFileName joins the folder chosen in
''' FolderBrowser1 with the image's bare file name.
''' </summary>
Public Class JudgeMonitorForm
    Inherits FZ_FormBase.FZ_FormBase

    ''' <summary>退避元ファイル名取得用</summary>
    Public ImageFile As String

    ''' <summary>移動指示</summary>
    Private move_image As Boolean = False
    Public ReadOnly Property MoveImage() As Boolean
        Get
            Return move_image
        End Get
    End Property

    ''' <summary>
    ''' ボタンの選択により以降の処理を続行する
    ''' </summary>
    ''' <remarks>Ｍｏｖｅ、Ｖｏｉｄすると続行</remarks>
    Private cont_proc As Boolean = False
    Public ReadOnly Property ProcContinue() As Boolean
        Get
            Return cont_proc
        End Get
    End Property

    ''' <summary>
    ''' 移動先パス
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Public Property MovePath() As String
        Get
            Return FolderBrowser1.FolderName
        End Get
        Set(ByVal Value As String)
            FolderBrowser1.FolderName = Value
        End Set
    End Property

    ''' <summary>
    ''' 移動後のフルパスファイル名
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Public ReadOnly Property MoveFileName() As String
        Get
            Return IO.Path.Combine(FolderBrowser1.FolderName, GetFileName(ImageFile))
        End Get
    End Property

    Public Sub New(ByVal filename As String, ByVal jg As Integer)
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)

        ImageFile = filename

      
        ' Only 1 (OK) and -1 (NG) produce a message; any other value leaves the label as the
        ' designer set it.
        Select Case jg
            Case 1 : ｌblResultMsg.Text = GetText("JudgeMonitor1") + "OK" + GetText("JudgeMonitor2")
            Case -1 : ｌblResultMsg.Text = GetText("JudgeMonitor1") + "NG" + GetText("JudgeMonitor2")
        End Select
        FolderBrowser1.RootFolder = FZ_Main.FZ_MainForm.GetFolderPath(FZ_PanDASupport.FZ_SharedClass.FOLDERNAME.Root)
        btnAdjust.Text = GetText("JudgeMonitorBtn0")
        btnMoveImage.Text = GetText("JudgeMonitorBtn1")
        btnVoid.Text = GetText("JudgeMonitorBtn2")
        LabelEx3.Text = GetText("JudgeMonitorMoveImageTo")
        Me.Text = GetText("JudgeMonitorTitle")

        ' A leading "!" marks a name that is only displayed: the mark is stripped for the label,
        ' and moving is disabled.
        If ImageFile.Substring(0, 1) = "!" Then
            lblFileName.Text = ImageFile.Substring(1)
            btnMoveImage.Enabled = False
            FolderBrowser1.Enabled = False
            LabelEx3.Enabled = False

        Else
            lblFileName.Text = GetFileName(ImageFile)

        End If
    End Sub

    '閉じる(調整中止)
    Private Sub btnAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjust.Click
        Me.Close()

        move_image = False
        cont_proc = False

    End Sub

    'Move
    Private Sub btnMoveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveImage.Click

        OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)


        ' This is an exact string comparison, so a target in the image's own folder is refused
        ' before any overwrite prompt.
        If MoveFileName = ImageFile Then
            FZ_CustomControl.MessageDialog.Show(GetText("JudgeMonitorMoveErr0"), GetText("JudgeMonitorBtn1"))
            Exit Sub
        End If

        ' Answering No returns with both flags unchanged and the form still open, so the user can
        ' pick another folder.
        If IO.File.Exists(MoveFileName) Then
            If FZ_CustomControl.MessageDialog.Show(GetText("JudgeMonitorOverwriteConfirm1") + Chr(13) + Chr(10) + _
                GetText("JudgeMonitorOverwriteConfirm2"), GetText("JudgeMonitorBtn1"), _
                        MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
        End If


        ' These flags are reached only after both checks pass, so a refused move never reports
        ' continuation.
        move_image = True
        cont_proc = True


        Me.Close()

    End Sub

    ''' <summary>
    ''' フルパスファイル名が渡されたらファイル名だけ返す
    ''' </summary>
    ''' <param name="FullPath">String</param>
    ''' <returns>String</returns>
    ''' <remarks>空白ならエラー時のことを考慮して空白を返す</remarks>
    Private Function GetFileName(ByVal FullPath As String) As String

        Dim ss() As String
        ' The path is split on both backslash and slash, so "C:\img/a.bmp" gives "a.bmp", and a
        ' path ending in a separator gives "".
        ss = FullPath.Split("\/".ToCharArray())

        Try
            Return ss(ss.Length - 1)
        Catch
            Return ""
        End Try

    End Function

    '初期位置画面中央
    Private Sub JudgeMonitorForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Location = FZ_CustomControl.ControlBase.SetCenterScreen(Me)

    End Sub

    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoid.Click
        ' Void continues processing but leaves the image where it is.
        move_image = False
        cont_proc = True
        Me.Close()
    End Sub
End Class
