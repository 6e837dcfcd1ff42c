''' <summary>
''' ファイル保存。システムデータ・シーン・シーングループ・バックアップデータのいずれかを
''' 保存先フォルダー(SaveFolder)にファイルで保存する。シーンとシーングループは今のもの。
''' SaveFolder は OK のとき選んだフォルダーを返す。ReadFolder は呼出し元が次回のために
''' 預けるフォルダーで、そのまま返す。
''' </summary>
Public Class FileSaveForm

#Region "変数定義"
    ''' <summary>
    ''' Set by the caller before ShowDialog; OK replaces it with the folder the save went to.
    ''' </summary>
    Private m_SaveFolder As String = ""
    ''' <summary>
    ''' Only held for the caller: the form stores this value and returns it unchanged.
    ''' </summary>
    Private m_ReadFolder As String = ""

    ''' <summary>
    ''' On input, the folder shown in the browser; after a successful save, the chosen folder
    ''' without an added backslash.
    ''' </summary>
    Public Property SaveFolder() As String
        Get
            Return m_SaveFolder
        End Get
        Set(ByVal value As String)
            m_SaveFolder = value
        End Set
    End Property

    ''' <summary>
    ''' Read and written only by the caller.
    ''' </summary>
    Public Property ReadFolder() As String
        Get
            Return m_ReadFolder
        End Get
        Set(ByVal value As String)
            m_ReadFolder = value
        End Set
    End Property
#End Region

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Shows SaveFolder in the folder browser and preselects system data along with its default
    ''' file name.
    ''' </summary>
    Private Sub FileSaveForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        SetupMenuLabel()

        fbrSaveFolder.FolderName = m_SaveFolder
        ' 既定はシステムデータ(ファイル名はその既定名になる)
        rdoSystem.Checked = True
        ' Called directly because setting Checked on an already checked radio raises no
        ' CheckedChanged, so the handler might not fill the name.
        SetDefaultFileName()
    End Sub

    ''' <summary>
    ''' All four radios share this handler; the radio being unchecked also raises it, so only the
    ''' newly checked one resets the name.
    ''' </summary>
    Private Sub rdoKind_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSystem.CheckedChanged, rdoScene.CheckedChanged, rdoSceneGroup.CheckedChanged, rdoBackup.CheckedChanged
        If CType(sender, RadioButton).Checked Then
            SetDefaultFileName()
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The folder is given a trailing backslash, and then the typed name and the kind's
        ' extension are appended.
        Dim folder As String = FZ_SharedClass.SetTerminateBackslash(fbrSaveFolder.FolderName)
        Dim result As Integer

        ' 種類ごとに拡張子を付けて保存する
        If rdoScene.Checked Then
            ' The current scene is saved; for example, a name Scene3 becomes Scene3 plus the SCN
            ' extension in the chosen folder.
            result = SaveScene(GetSceneNo(), folder & txtFileName.Text & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.SCN))
        ElseIf rdoSceneGroup.Checked Then
            result = SaveSceneGroup(GetSceneGroupNo(), folder & txtFileName.Text & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.SGP))
        ElseIf rdoBackup.Checked Then
            result = SaveLoad.SaveBackupDataFile(folder & txtFileName.Text & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.BKD))
        Else
            ' System data is the fallback branch, and it is the kind preselected by Load.
            result = SaveLoad.SaveSystemDataFile(folder & txtFileName.Text & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.INI))
        End If

        ' On failure the form stays open and SaveFolder keeps its earlier value.
        If result <> 0 Then
            ' 保存できなければ画面は閉じない
            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("FileSaveError"), ConfirmForm.BUTTON_TYPE.OK, False)
            Return
        End If

        ' Stores the folder as chosen, without the backslash added for the save path.
        m_SaveFolder = fbrSaveFolder.FolderName
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel leaves SaveFolder and ReadFolder as they were.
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

        Me.Text = GetText("FileSaveTitle")
        pnlKind.TitleText = GetText("FileKind")
        rdoSystem.Text = GetText("FileKindSystem")
        rdoScene.Text = GetText("FileKindScene")
        rdoSceneGroup.Text = GetText("FileKindSceneGroup")
        rdoBackup.Text = GetText("FileKindBackup")
        lblSaveFolder.Text = GetText("FileSaveFolder")
        lblFileName.Text = GetText("FileName")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

    ''' <summary>
    ''' 種類の既定のファイル名(拡張子なし)
    ''' </summary>
    Private Sub SetDefaultFileName()
        ' Changing the kind overwrites any name the user has typed.
        If rdoScene.Checked Then
            ' The current scene number is appended, for example scene 3 gives Scene3.
            txtFileName.Text = "Scene" & GetSceneNo().ToString()
        ElseIf rdoSceneGroup.Checked Then
            ' The current scene group number is appended in the same way.
            txtFileName.Text = "SceneGroup" & GetSceneGroupNo().ToString()
        ElseIf rdoBackup.Checked Then
            txtFileName.Text = "BackupData"
        Else
            ' System data defaults to the base name of the system file, with its extension
            ' removed.
            txtFileName.Text = IO.Path.GetFileNameWithoutExtension(FZ_SharedClass.FILE_SYS_SYSTEM)
        End If
    End Sub

End Class
