Imports System.IO
Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' 再計測する画像の選択。画像ファイル(FileFlg=False、FilePath)かロギング画像(FileFlg=True、FileIndex 0=最新)。
''' 呼出し側は FilePath と FileFlg を設定してから開き、OK のとき3つを読む。
''' </summary>
Public Class SelectImageForm

#Region "プロパティー"
    ''' <summary>
    ''' The defaults describe an image file with no path yet and the newest logged image.
    ''' </summary>
    Private m_FilePath As String = ""
    Private m_FileFlg As Boolean = False
    Private m_FileIndex As Integer = 0

    ''' <summary>再計測ファイルのパス</summary>
    Public Property FilePath() As String
        Get
            Return m_FilePath
        End Get
        Set(ByVal value As String)
            m_FilePath = value
        End Set
    End Property

    ''' <summary>False=画像ファイル True=ロギング画像</summary>
    Public Property FileFlg() As Boolean
        Get
            Return m_FileFlg
        End Get
        Set(ByVal value As Boolean)
            m_FileFlg = value
        End Set
    End Property

    ''' <summary>ロギング画像の番号 0=最新</summary>
    Public Property FileIndex() As Integer
        Get
            Return m_FileIndex
        End Get
        Set(ByVal value As Integer)
            m_FileIndex = value
        End Set
    End Property
#End Region

#Region "フォームのイベント処理"
    Private Sub SelectImageForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
            Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
            Me.Text = GetText("SelectImageTitle")
            rdoFile.Text = GetText("SelectImageFile")
            rdoLogging.Text = GetText("SelectImageLogging")
            btnOK.Text = GetText("MenuOK")
            btnCancel.Text = GetText("MenuCancel")

            ' 画像ファイル
            fdlImage.RootFolder = FZ_SharedClass.GetFolderPath(FZ_SharedClass.FOLDERNAME.Root)
            ' Each extension gets a "*" prefix, and the three are joined with ";".
            Dim patterns As String = "*" & FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.BYR) & ";*" & _
                                     FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.BMP) & ";*" & _
                                     FZ_SharedClass.GetFileExtension(FZ_SharedClass.FILE_EXT.IFZ)
            ' The same pattern list appears on both sides of the "|".
            fdlImage.Filter = patterns & "|" & patterns
            ' Starts the file control on the caller's path.
            fdlImage.FileName = m_FilePath

            ' ロギング画像：0=最新、n=n個前
            For i As Integer = 0 To GetImageLogInfo(ImageLogInfoKind.ImageLogCount) - 1
                ' Item i is logged image i. Item 0 uses LoggingList1, and the others read
                ' LoggingList2 & i & LoggingList3, so i = 2 puts "2" between the two texts.
                If i = 0 Then
                    cmbLogging.Items.Add(GetText("LoggingList1"))
                Else
                    cmbLogging.Items.Add(GetText("LoggingList2") & i & GetText("LoggingList3"))
                End If
            Next
            ' With no logged images, the logging option is disabled and no item is selected.
            rdoLogging.Enabled = (cmbLogging.Items.Count > 0)
            If cmbLogging.Items.Count > 0 Then
                ' The caller's index is clamped into the list. For example, FileIndex 5 with 3
                ' items selects 2, and -1 selects 0.
                cmbLogging.SelectedIndex = Math.Min(Math.Max(m_FileIndex, 0), cmbLogging.Items.Count - 1)
            End If

            ' A request for a logged image falls back to the file option when no logged image
            ' exists.
            If m_FileFlg And rdoLogging.Enabled Then
                rdoLogging.Checked = True
            Else
                rdoFile.Checked = True
            End If
        Catch ex As Exception
            ' Reopened in case the exception occurred before the text data was loaded above.
            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("ErrorMemory1") & vbNewLine & GetText("ErrorMemory2"), ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, which enables only the input that matches the checked
    ''' option.
    ''' </summary>
    Private Sub rdo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFile.CheckedChanged, rdoLogging.CheckedChanged
        fdlImage.Enabled = rdoFile.Checked
        cmbLogging.Enabled = rdoLogging.Checked
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If rdoLogging.Checked Then
            m_FileFlg = True
            ' The combo index is the logged-image number because items were added in order from 0.
            ' FilePath keeps its previous value.
            m_FileIndex = cmbLogging.SelectedIndex
        Else
            ' 画像ファイルが選ばれていなければ閉じない
            If fdlImage.FileName = "" Then
                ' Without a file name, the dialog stays open.
                Exit Sub
            End If
            m_FileFlg = False
            ' ルートフォルダーからの相対名はフルパスにする
            If Path.IsPathRooted(fdlImage.FileName) Then
                ' A rooted name is used as it is. FileIndex keeps its previous value.
                m_FilePath = fdlImage.FileName
            Else
                ' A relative name is appended directly to RootFolder, so the result is a full path
                ' only if RootFolder ends with a separator.
                m_FilePath = fdlImage.RootFolder & fdlImage.FileName
            End If
        End If

        ' OK is set only after FileFlg, and either FileIndex or FilePath, have been updated.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
