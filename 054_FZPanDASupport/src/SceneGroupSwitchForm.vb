''' <summary>
''' シーングループの切替。OK で選んだシーングループに切り替え(シーン0)、DialogResult.OK を返す。
''' </summary>
Public Class SceneGroupSwitchForm

#Region "フォームイベント処理"
    Private Sub SceneGroupSwitchForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception while centring, labelling or filling the list shows a memory error. The
        ' dialog then stays open with whatever rows were already added.
        Try
            Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
            Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

            SetupMenuLabel()

            ' 行の位置 = シーングループNo
            lstSceneGroup.Items.Clear()
            ' Row i shows as "i.title", so SelectedIndex is the scene group number.
            For i As Integer = 0 To GetSceneGroupCount() - 1
                lstSceneGroup.Items.Add(String.Format("{0}.{1}", i, GetSceneGroupTitle(i)))
            Next
            ' When the current number is beyond the list, nothing is selected and OK does nothing
            ' until a row is picked.
            If GetSceneGroupNo() < lstSceneGroup.Items.Count Then
                lstSceneGroup.SelectedIndex = GetSceneGroupNo()
            End If
        Catch ex As Exception
            ' Opened again here because the exception may occur before SetupMenuLabel has opened
            ' the text data.
            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("ErrorMemory1") & vbNewLine & GetText("ErrorMemory2"), ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub
#End Region

#Region "ボタン処理"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If lstSceneGroup.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' Choosing the current group closes with OK without calling ChangeSceneGroup; any other
        ' group is switched to with its scene 0.
        If lstSceneGroup.SelectedIndex <> GetSceneGroupNo() Then
            ' On failure the error is shown and the dialog stays open.
            If ChangeSceneGroup(lstSceneGroup.SelectedIndex, 0) <> 0 Then
                FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("ErrorFailedExec3"), ConfirmForm.BUTTON_TYPE.OK, False)
                Exit Sub
            End If
        End If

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

        Me.Text = GetText("SceneGroupSwitchTitle")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
