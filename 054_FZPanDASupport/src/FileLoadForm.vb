''' <summary>
''' ファイル読込。システムデータ(.ini)・シーン(.scn)・シーングループ(.sgp)・
''' バックアップデータ(.bkd)のファイルを拡張子で見分けて読み込む。シーンとシーングループは
''' 今のものに読む。FilePath は開いたときのファイルかフォルダーで、OK のとき読んだファイル。
''' Kind は読んだファイルの種類。
''' </summary>
Public Class FileLoadForm

#Region "変数定義"
    ''' <summary>
    ''' Set by the caller before ShowDialog, and replaced only after a successful load.
    ''' </summary>
    Private m_FilePath As String = ""
    ''' <summary>
    ''' Stays All until a file has loaded successfully.
    ''' </summary>
    Private m_Kind As FZ_SharedClass.FILE_EXT = FZ_SharedClass.FILE_EXT.All

    ''' <summary>
    ''' On input, a file or a folder to start browsing from; after OK, the full path of the loaded
    ''' file.
    ''' </summary>
    Public Property FilePath() As String
        Get
            Return m_FilePath
        End Get
        Set(ByVal value As String)
            m_FilePath = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, because the kind always comes from the extension of the file that was loaded.
    ''' </summary>
    Public ReadOnly Property Kind() As FZ_SharedClass.FILE_EXT
        Get
            Return m_Kind
        End Get
    End Property
#End Region

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Centers the form, sets the texts, builds the file-type filter, and picks the starting folder
    ''' from FilePath.
    ''' </summary>
    Private Sub FileLoadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        SetupMenuLabel()

        ' 読み込めるファイルの種類
        fdlFilePath.Filter = GetText("FileKindSystem") & "|*" & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.INI) & _
            "|" & GetText("FileKindScene") & "|*" & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.SCN) & _
            "|" & GetText("FileKindSceneGroup") & "|*" & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.SGP) & _
            "|" & GetText("FileKindBackup") & "|*" & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.BKD)

        ' 前回のファイルならそのフォルダーから、フォルダーならそこから選ぶ
        If IO.File.Exists(m_FilePath) Then
            ' When FilePath names an existing file, browsing starts in its folder with that file
            ' preselected.
            fdlFilePath.RootFolder = IO.Path.GetDirectoryName(m_FilePath)
            fdlFilePath.FileName = m_FilePath
        Else
            ' Anything that is not an existing file is used as the root folder directly.
            fdlFilePath.RootFolder = m_FilePath
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim path As String = fdlFilePath.FileName
        Dim kind As FZ_SharedClass.FILE_EXT = FZ_SharedClass.FILE_EXT.All
        ' Starting at -1 means an extension matching no kind falls through the Select and is
        ' reported as a load error.
        Dim result As Integer = -1

        ' ルートフォルダーからの相対名は完全なパスにする
        If path <> "" AndAlso Not IO.Path.IsPathRooted(path) Then
            ' A name relative to the browser root is joined to the root folder with a trailing
            ' backslash, for example root Data and name a.scn become Data\a.scn.
            path = FZ_SharedClass.SetTerminateBackslash(fdlFilePath.RootFolder) & path
        End If

        ' 拡張子で種類を見分けて読む
        Select Case IO.Path.GetExtension(path).ToLower()
            ' The lower-cased extension, with the dot that IO.Path.GetExtension keeps, is compared
            ' with each kind's extension.
            Case FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.INI)
                kind = FZ_SharedClass.FILE_EXT.INI
                result = SaveLoad.LoadSystemDataFile(path)
            Case FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.SCN)
                kind = FZ_SharedClass.FILE_EXT.SCN
                ' The scene file is loaded into the current scene number, and a scene group file
                ' into the current group number.
                result = LoadScene(GetSceneNo(), path)
            Case FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.SGP)
                kind = FZ_SharedClass.FILE_EXT.SGP
                result = LoadSceneGroup(GetSceneGroupNo(), path)
            Case FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.BKD)
                kind = FZ_SharedClass.FILE_EXT.BKD
                result = SaveLoad.LoadBackupDataFile(path)
        End Select

        ' On failure or an unknown type the form stays open, and FilePath and Kind keep their
        ' earlier values.
        If result <> 0 Then
            ' 読めなければ画面は閉じない
            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("FileLoadError"), ConfirmForm.BUTTON_TYPE.OK, False)
            Return
        End If

        ' Only a successful load updates the path and kind that the caller reads.
        m_FilePath = path
        m_Kind = kind
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel leaves FilePath and Kind as they were.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 各ラベルのテキスト設定
    ''' </summary>
    Friend Sub SetupMenuLabel()
        ' Loads this assembly's text data before any GetText lookup below.
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Me.Text = GetText("FileLoadTitle")
        lblFilePath.Text = GetText("FileName")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
