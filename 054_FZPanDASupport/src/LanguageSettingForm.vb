''' <summary>
''' 言語設定。設定は Language_SystemData。OK のとき FlagLanguageChange に結果を返す：
''' 0=変更なし 1=設定を保存した(初回起動の言語設定済み) 2=言語を変えた(保存のあと再起動が要る)。
''' </summary>
Public Class LanguageSettingForm

#Region "変数定義"
    ''' <summary>
    ''' Loaded when the form opens. btnOK compares the selection with this same object and saves it.
    ''' </summary>
    Private sysData As New Language_SystemData
    ''' <summary>
    ''' Reset to 0 on each OK. After Cancel it keeps its last value, which is 0 unless OK ran
    ''' before.
    ''' </summary>
    Private m_FlagLanguageChange As Integer = 0

    Public ReadOnly Property FlagLanguageChange() As Integer
        Get
            Return m_FlagLanguageChange
        End Get
    End Property
#End Region

#Region "フォームのイベント処理"
    Private Sub LanguageSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
            Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

            ' Opens the text data, which the GetText("LanguageList") call below needs.
            SetupMenuLabel()

            ' 言語リスト(セミコロン区切り)
            For Each language As String In GetText("LanguageList").Split(CType(";", Char))
                ' Each segment becomes one entry, so an entry's index is the Language value stored
                ' for it.
                cmbLanguage.Items.Add(language)
            Next

            sysData.Load()
            ' A stored index past the list or below 0 falls back to the first language.
            If sysData.Language >= 0 And sysData.Language < cmbLanguage.Items.Count Then
                cmbLanguage.SelectedIndex = sysData.Language
            Else
                cmbLanguage.SelectedIndex = 0
            End If
        Catch ex As Exception
            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("ErrorMemory1") & vbNewLine & GetText("ErrorMemory2"), ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The flag is rebuilt from scratch on every OK.
        m_FlagLanguageChange = 0

        ' 言語を変えたときは再起動が要る
        If cmbLanguage.SelectedIndex >= 0 And cmbLanguage.SelectedIndex <> sysData.Language Then
            ' With no selection (-1), the stored language is never overwritten.
            sysData.Language = cmbLanguage.SelectedIndex
            m_FlagLanguageChange = 2
        End If

        ' 初回起動の言語設定を済みにする
        If sysData.StartupLanguageSet = 0 Then
            ' On first run, the flag is 1 if the language stayed the same, but stays 2 if it also
            ' changed. For example, a first run that picks a different language returns 2.
            sysData.StartupLanguageSet = 1
            If m_FlagLanguageChange = 0 Then m_FlagLanguageChange = 1
        End If

        If m_FlagLanguageChange <> 0 Then
            ' Nothing is written when the flag is 0, meaning a later run with the same language
            ' and the first-run mark already set.
            sysData.Save()
        End If

        ' Always OK, even with no change. The caller reads FlagLanguageChange to learn what
        ' happened.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 各ラベルのテキスト設定
    ''' </summary>
    Friend Sub SetupMenuLabel()
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Me.Text = GetText("LanguageTitle")
        lblLanguage.Text = GetText("LanguageSelect")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
