Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' システム情報の表示(バージョン、コントローラー、メモリー)。
''' </summary>
Public Class InformationForm

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Any exception in the body, from labels or from the system queries, shows the memory error
    ''' instead. Rows added before the failure stay in the list.
    ''' </summary>
    Private Sub InformationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
            ' Centres the form on the primary screen. For example, a 1024-wide screen and a
            ' 400-wide form give X = 312.
            Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

            ' Must come before every GetText call in this method.
            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
            Me.Text = GetText("InformationTitle")
            lstInformation.Columns(0).Text = GetText("InformationItem")
            lstInformation.Columns(1).Text = GetText("InformationValue")
            btnClose.Text = GetText("MenuClose")

            ' Rows appear in call order. Each value is already a string when it reaches
            ' AddInformation.
            AddInformation("InformationVersion", GetApplicationVersion(0))
            AddInformation("InformationModel", GetSystemInfo(SystemInfoKind.ControllerModel).ToString())
            AddInformation("InformationBspVersion", GetSystemInfo(SystemInfoKind.bspVersion).ToString())
            AddInformation("InformationFpgaVersion", GetSystemInfo(SystemInfoKind.fpgaVersion).ToString())
            ' Shown as "available / total" for standard memory.
            AddInformation("InformationMemory", String.Format("{0} / {1}", GetMemoryInfo(MemoryInfoKind.StandardAvailable), GetMemoryInfo(MemoryInfoKind.StandardTotal)))
        Catch ex As Exception
            ' Opened again because the exception may have been thrown before the first
            ' OpenTextData call finished.
            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("ErrorMemory1") & vbNewLine & GetText("ErrorMemory2"), ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' This form has no other way to close, so the result is always OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 1行追加：項目名(テキストデータ)と値
    ''' </summary>
    Private Sub AddInformation(ByVal textIdent As String, ByVal value As String)
        ' The item name from text data goes in column 0 and the value in column 1.
        Dim item As New ListViewItem(GetText(textIdent))
        item.SubItems.Add(value)
        lstInformation.Items.Add(item)
    End Sub

End Class
