''' <summary>
''' 保存処理の進捗表示。表示されると保存処理 proc を count = startCount ～ endCount の順に呼び、
''' 終わると自分で閉じる。ExitCode 0=すべて成功 -1=失敗(False が返った、または例外)。
''' </summary>
Public Class SaveProgressForm

    ''' <summary>
    ''' 保存処理。count は何回目の呼出しか。成功なら True を返す。
    ''' </summary>
    Public Delegate Function SaveProcess(ByVal count As Integer) As Boolean

#Region "変数定義"
    Private m_Process As SaveProcess
    Private m_Message As String
    Private m_StartCount As Integer
    Private m_EndCount As Integer
    ''' <summary>
    ''' Starts at -1, so the form reports failure if it closes before ExecuteProcess has finished.
    ''' </summary>
    Private m_ExitCode As Integer = -1

    ''' <summary>
    ''' 保存処理の結果 0=成功 -1=失敗
    ''' </summary>
    Public ReadOnly Property ExitCode() As Integer
        Get
            Return m_ExitCode
        End Get
    End Property
#End Region

#Region "初期処理"
    ''' <summary>
    ''' message を省略(Nothing)したときはテキストデータの文を表示する。
    ''' </summary>
    Public Sub New(ByVal proc As SaveProcess, Optional ByVal message As String = Nothing, Optional ByVal startCount As Integer = 1, Optional ByVal endCount As Integer = 1)
        InitializeComponent()
        m_Process = proc
        m_Message = message
        m_StartCount = startCount
        m_EndCount = endCount
    End Sub
#End Region

#Region "フォームイベント処理"
    Private Sub SaveProgressForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("SaveProgressTitle")
        If m_Message Is Nothing Then
            lblMessage.Text = GetText("SaveProgressMessage")
        Else
            lblMessage.Text = m_Message
        End If

        ' Minimum sits one below the first count so the bar starts empty. For example, counts 1 to
        ' 3 give Minimum 0 and Maximum 3, and the bar is full after count 3. Math.Max keeps
        ' Maximum from falling below Minimum when endCount is below startCount.
        prgSave.Minimum = m_StartCount - 1
        prgSave.Maximum = Math.Max(m_EndCount, m_StartCount - 1)
        prgSave.Value = prgSave.Minimum
    End Sub

    ''' <summary>
    ''' BeginInvoke queues ExecuteProcess behind the Shown event, so the form is painted before the
    ''' first save call.
    ''' </summary>
    Private Sub SaveProgressForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' 画面を描いてから保存を始める
        Me.BeginInvoke(New MethodInvoker(AddressOf ExecuteProcess))
    End Sub
#End Region

#Region "保存処理"
    Private Sub ExecuteProcess()
        Dim result As Integer = 0

        For count As Integer = m_StartCount To m_EndCount
            ' Pumps pending messages so the label and progress bar repaint between save calls.
            Application.DoEvents()
            Try
                ' A False result and an exception both count as failure; the exception itself is
                ' not kept.
                If m_Process(count) = False Then
                    result = -1
                End If
            Catch ex As Exception
                result = -1
            End Try
            ' Stops at the first failure, so later counts never run and the bar stays at the last
            ' successful count.
            If result <> 0 Then
                Exit For
            End If
            prgSave.Value = count
        Next

        m_ExitCode = result
        ' DialogResult is OK on success and failure alike, so callers must read ExitCode. An empty
        ' range leaves result at 0 and reports success.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
#End Region

End Class
