''' <summary>
''' シーン(とシーングループ)の切替。OK で選んだシーングループ・シーンに切り替える。
''' </summary>
Public Class SceneSwitchForm

#Region "フォームイベント処理"
    Private Sub SceneSwitchForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
            Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

            SetupMenuLabel()

            ' シーングループリスト
            For i As Integer = 0 To GetSceneGroupCount() - 1
                ' Rows are "number.title", so the combo index is the scene group number.
                cmbSceneGroup.Items.Add(String.Format("{0}.{1}", i, GetSceneGroupTitle(i)))
            Next
            ' When the current number is beyond the list, the combo stays unselected; the scene
            ' combo below follows the same rule.
            If GetSceneGroupNo() < cmbSceneGroup.Items.Count Then
                cmbSceneGroup.SelectedIndex = GetSceneGroupNo()
            End If

            ' シーンリスト
            For i As Integer = 0 To GetSceneCount() - 1
                ' The scene list is filled once here from GetSceneCount and is not refilled when
                ' another group is picked, so the chosen index is passed on as it is.
                cmbScene.Items.Add(String.Format("{0}.{1}", i, GetSceneTitle(i)))
            Next
            If GetSceneNo() < cmbScene.Items.Count Then
                cmbScene.SelectedIndex = GetSceneNo()
            End If
        Catch ex As Exception
            ' Reopened in case the exception occurred before SetupMenuLabel loaded the text data.
            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("ErrorMemory1") & vbNewLine & GetText("ErrorMemory2"), ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub
#End Region

#Region "ボタン処理"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim result As Integer = 0
        ' When no scene is selected, scene 0 is used.
        Dim sceneNo As Integer = Math.Max(cmbScene.SelectedIndex, 0)

        ' シーングループが変わるときはグループごと、同じグループならシーンだけ切り替える
        If cmbSceneGroup.SelectedIndex >= 0 And cmbSceneGroup.SelectedIndex <> GetSceneGroupNo() Then
            ' Taken only when a group is selected and it differs from the current one. For
            ' example, from group 0 scene 2, picking group 1 and scene 3 calls ChangeSceneGroup(1,
            ' 3).
            result = ChangeSceneGroup(cmbSceneGroup.SelectedIndex, sceneNo)
        ElseIf sceneNo <> GetSceneNo() Then
            ' Same group, or no group selected: only a different scene number triggers
            ' ChangeScene. If neither differs, result stays 0 and the dialog closes with OK.
            result = ChangeScene(sceneNo)
        End If

        ' A non-zero result shows an error and keeps the dialog open.
        If result <> 0 Then
            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("ErrorFailedExec3"), ConfirmForm.BUTTON_TYPE.OK, False)
            Exit Sub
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

        Me.Text = GetText("SceneSwitchTitle")
        lblSceneGroup.Text = GetText("StartupSelectScenegroup")
        lblScene.Text = GetText("StartupSelectScene")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
