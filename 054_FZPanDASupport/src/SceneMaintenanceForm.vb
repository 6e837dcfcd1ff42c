'------------------------------------------------------------------------------
' ［機能］ｼｰﾝｸﾞﾙｰﾌﾟの編集を行う画面を表示するクラス
'------------------------------------------------------------------------------

'----------------------
'   名前空間定義 
'----------------------
''' <summary>
''' Edits to scene titles, creators, notes and the group name are written through the FZ_PanDAForm
''' setters as soon as each field changes. CopyNo holds the scene chosen by Copy, or -1 when there
''' is none.
''' </summary>
Public Class SceneMaintenanceForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

#Region "変数定義"
    '------------------------
    '   変数定義 
    '------------------------
    Private CopyNo As Integer       ' コピー元のシーンNO

#End Region
#Region "プロパティー"
    '------------------------
    '   プロパティー定義 
    '------------------------
    ''' <summary>
    ''' コピー元のシーンNO
    ''' </summary>
    ''' <history>
    '''   2009/02/17 人的リソース編集機能の追加
    ''' </history>
    Private Property CopySceneNo() As Integer
        Get
            ' Returns the remembered source scene index; -1 means no scene has been copied, and
            ' any value of 0 or more names a row in lstScene.
            Return CopyNo
        End Get
        Set(ByVal Value As Integer)
            ' The field and the Paste button are updated together so the button's enabled state
            ' always matches whether a copy source exists.
            CopyNo = Value
            ' A negative value such as -1 disables Paste, while a value such as 0 or 3 enables it.
            ' Because of this, btnPaste_Click never runs while CopySceneNo is -1.
            If CopyNo < 0 Then
                btnPaste.Enabled = False
            Else
                btnPaste.Enabled = True
            End If
        End Set
    End Property

#End Region
#Region "サブプロシージャの定義"
    '------------------------
    '   サブプロシージャの定義 
    '------------------------
    ''' 	<summary>
    ''' 	画面のロード処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub SceneMaintenanceForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '------------------------------
        '   設定値を初期化
        '------------------------------
        ' ﾌｫｰﾑの位置を画面の中央にする
        Me.Location = New System.Drawing.Point(CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2), CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2))

        ' Formのサイズ変更禁止(WindowsCE TopLevel FormでのBorder対応 2007/12/14)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' 各ﾗﾍﾞﾙのﾃｷｽﾄを設定する
        SetupMenuLabel()

        ' ｼｰﾝのﾘｽﾄを作成する
        MakeSceneList()

        ' コピー状態を解除する
        CopySceneNo = -1

    End Sub

    ''' 	<summary>
    ''' 	画面のクローズ処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub SceneMaintenanceForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
    End Sub

    ''' 	<summary>
    ''' 	「終了」ボタンをクリックしたときのイベント処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' OK is returned even when nothing was edited, because every edit on this form has already
        ' been written through the FZ_PanDAForm setters as it happened and there is nothing left
        ' to save or roll back here.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' 	<summary>
    ''' 	「切替」ボタンをクリックしたときのイベント処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub btnSwitch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSwitch.Click
        ' Opens the scene-group switch dialog. Only an OK result is treated as a change that needs
        ' this form to refresh.
        Dim ChildForm As New SceneGroupSwitchForm   ' ｼｰﾝ切替画面

        ' After a switch, the list shows a different group, so it is rebuilt. The copy index is
        ' also dropped because it counted rows in the old list and would point at the wrong scene.
        If ChildForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' ｼｰﾝのﾘｽﾄを作成する
            MakeSceneList()

            ' コピー状態を解除する
            CopySceneNo = -1
        End If

        ' The dialog was shown modally, so closing it does not dispose it. It is disposed here
        ' whatever result it returned.
        ChildForm.Dispose()
    End Sub

    ''' 	<summary>
    ''' 	「編集」ボタンをクリックしたときのイベント処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Opens the scene-group edit dialog. As with the switch dialog, only OK leads to a rebuild
        ' of the list and a reset of the copy state.
        Dim ChildForm As New SceneGroupMaintenanceForm   ' ｼｰﾝ編集画面

        If ChildForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' ｼｰﾝのﾘｽﾄを作成する
            MakeSceneList()

            ' コピー状態を解除する
            CopySceneNo = -1
        End If

        ' Disposed explicitly for the same reason as the switch dialog: a form shown with
        ' ShowDialog stays alive after it closes.
        ChildForm.Dispose()
    End Sub

    ''' 	<summary>
    ''' 	「コピー」ボタンをクリックしたときのイベント処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' コピー元のｼｰﾝNoを保存
        CopySceneNo = lstScene.SelectedIndex
    End Sub

    ''' 	<summary>
    ''' 	「貼付」ボタンをクリックしたときのイベント処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub btnPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        ' Paste only runs while Paste is enabled, which means CopySceneNo is 0 or more. The target
        ' is the scene currently selected in lstScene.
        Dim MsgTitle As String          ' ﾒｯｾﾝｼﾞﾀｲﾄﾙ
        Dim MsgBody As String           ' ﾒｯｾｰｼﾞ本文
        Dim CopySceneTitle As String    ' ｺﾋﾟｰ元のシーン名
        Dim PasteSceneTitle As String   ' 貼付先のシーン名
        Dim ConfirmMsg As String        ' 確認ﾒｯｾｰｼﾞ
        Dim ConfirmMsg1 As String       ' 確認ﾒｯｾｰｼﾞ１
        Dim ConfirmMsg2 As String       ' 確認ﾒｯｾｰｼﾞ２
        Dim ConfirmMsg3 As String       ' 確認ﾒｯｾｰｼﾞ３

        Try
            ' Pasting a scene onto itself is refused. That case jumps straight to the
            ' MaintenanceSaveError3 message, and no confirmation is asked.
            If CopySceneNo <> lstScene.SelectedIndex Then
                ' コピーと貼付が異なるシーンの場合

                ' メッセージの内容を設定
                MsgTitle = GetText("MaintenanceOverwriteTitle")
                ' Both titles are read before the copy so the confirmation can name the source
                ' scene and the target scene.
                CopySceneTitle = FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(CopySceneNo)
                PasteSceneTitle = FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(lstScene.SelectedIndex)
                ConfirmMsg1 = GetText("MaintenanceOverwriteConfirm1")
                ConfirmMsg2 = GetText("MaintenanceOverwriteConfirm2")
                ConfirmMsg3 = GetText("MaintenanceOverwriteConfirm3")
                ' The placeholders are taken out of order, so the text reads Confirm3 'source'
                ' Confirm1 'target' Confirm2. For example, copying scene 2 "A" onto scene 5 "B"
                ' gives Confirm3 'A' Confirm1 'B' Confirm2.
                ConfirmMsg = String.Format("{4} '{0}' {2} '{1}' {3}", CopySceneTitle, PasteSceneTitle, _
                                            ConfirmMsg1, ConfirmMsg2, ConfirmMsg3)

                ' オーバーライトを行って良いか問い合わせる
                If ShowMsg(MsgTitle, ConfirmMsg, ConfirmForm.BUTTON_TYPE.YES_NO, False) = Windows.Forms.DialogResult.Yes Then
                    ' シーンをコピーする
                    If FZ_PanDAForm.FZ_PanDAForm.CopyScene(CopySceneNo, lstScene.SelectedIndex) = 0 Then
                        ' CopyScene returned 0, which the code treats as success. The target's
                        ' fields are re-read from the stored data rather than built from the
                        ' source, so what is shown is exactly what was written.
                        DispScene(lstScene.SelectedIndex)
                        ' Only the target row is rewritten, in the list's "number.title" form,
                        ' e.g. "5.A". CopySceneNo is kept, so the same source can be pasted onto
                        ' further scenes.
                        lstScene.Items.Item(lstScene.SelectedIndex) = String.Format("{0}.{1}", lstScene.SelectedIndex, FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(lstScene.SelectedIndex))
                    Else
                        ' Any nonzero result from CopyScene is reported with a two-line save
                        ' error, and the list is left unchanged.
                        MsgTitle = GetText("MaintenanceTitle")
                        MsgBody = GetText("MaintenanceSaveError1") + vbCrLf + GetText("MaintenanceSaveError2")
                        ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
                    End If
                End If
            Else
                ' The copy source and the paste target are the same index.
                MsgTitle = GetText("MaintenanceTitle")
                MsgBody = GetText("MaintenanceSaveError3")
                ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
            End If
        Catch ex As Exception
            ' On any exception, the text data is reopened before GetText is used, the same step
            ' SetupMenuLabel takes before it reads its strings. A memory error is then reported
            ' instead of letting the exception escape the click handler.
            OpenTextData("LORLANIA-PanDASupport")
            MsgTitle = GetText("ErrorTitle")
            MsgBody = GetText("ErrorMemory1") + vbCrLf + GetText("ErrorMemory2")
            ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try

    End Sub

    ''' 	<summary>
    ''' 	「消去」ボタンをクリックしたときのイベント処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clearing asks for confirmation first. It then wipes the selected scene, refreshes its
        ' row and cancels any pending copy.
        Try
            Dim MsgTitle As String          ' ﾒｯｾﾝｼﾞﾀｲﾄﾙ
            Dim SceneTitle As String        ' シーン名
            Dim ConfirmMsg As String        ' 確認ﾒｯｾｰｼﾞ
            Dim ConfirmMsg1 As String       ' 確認ﾒｯｾｰｼﾞ１
            Dim ConfirmMsg2 As String       ' 確認ﾒｯｾｰｼﾞ２

            ' メッセージの内容を設定
            MsgTitle = GetText("MaintenanceClearTitle")
            ' The title is read before clearing so the prompt can show which scene will be wiped,
            ' in the form Confirm1 'title' Confirm2.
            SceneTitle = FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(lstScene.SelectedIndex)
            ConfirmMsg1 = GetText("MaintenanceClearConfirm1")
            ConfirmMsg2 = GetText("MaintenanceClearConfirm2")
            ConfirmMsg = String.Format("{0} '{1}' {2}", ConfirmMsg1, SceneTitle, ConfirmMsg2)

            ' クリアを行って良いか問い合わせる
            If ShowMsg(MsgTitle, ConfirmMsg, ConfirmForm.BUTTON_TYPE.YES_NO, False) = Windows.Forms.DialogResult.Yes Then
                ' The index is kept in a local variable so that ClearScene, the row rewrite and
                ' the list-entry number all use the same scene.
                Dim SelectedIndex As Integer = lstScene.SelectedIndex

                ' シーンをクリアする
                FZ_PanDAForm.FZ_PanDAForm.ClearScene(SelectedIndex)

                ' データを更新する
                DispScene(lstScene.SelectedIndex)
                ' The row is rebuilt in the "number.title" form from the title as stored after
                ' clearing, not from text kept on this form.
                lstScene.Items.Item(SelectedIndex) = String.Format("{0}.{1}", SelectedIndex, FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(SelectedIndex))

                ' コピー状態を解除する
                CopySceneNo = -1
            End If
        Catch ex As Exception
            ' Same recovery as in Paste: the text data is reopened, then a memory error message is
            ' shown.
            OpenTextData("LORLANIA-PanDASupport")
            Dim MsgTitle As String          ' ﾒｯｾﾝｼﾞﾀｲﾄﾙ
            Dim MsgBody As String           ' ﾒｯｾｰｼﾞ本文
            MsgTitle = GetText("ErrorTitle")
            MsgBody = GetText("ErrorMemory1") + vbCrLf + GetText("ErrorMemory2")
            ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' 	<summary>
    ''' 	ｼｰﾝリストのｲﾝﾃﾞｯｸｽが変更されたときのイベント処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Private Sub lstScene_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstScene.SelectedIndexChanged
        ' ｼｰﾝ本体のﾃﾞｰﾀを表示する
        DispScene(lstScene.SelectedIndex)
    End Sub

    ''' <summary>
    ''' ｼｰﾝ名称変更時の処理
    ''' </summary>
    ''' <history>
    '''   2009/02/17 人的リソース編集機能の追加
    ''' </history>
    Private Sub skbScene_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles skbScene.ValueChanged
        ' Runs on every change to the title box, including when DispScene fills the box for a
        ' newly selected scene.
        Try
            Dim SceneNo As Integer      ' シーンNO

            ' The title always belongs to the scene selected in the list.
            SceneNo = lstScene.SelectedIndex
            ' When DispScene has just loaded the stored title, the two strings match and nothing
            ' is written. Only real user edits reach SetSceneTitle.
            If skbScene.TextString <> FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(SceneNo) Then
                ' SetSceneTitle returns 0 on success. Only then is the list row rewritten, e.g.
                ' scene 4 renamed to "X" becomes "4.X".
                If FZ_PanDAForm.FZ_PanDAForm.SetSceneTitle(SceneNo, skbScene.TextString) = 0 Then
                    ' The new label is read back through GetSceneTitle, so the row shows the title
                    ' as it was stored, not the raw text from the box.
                    lstScene.Items.Item(SceneNo) = String.Format("{0}.{1}", SceneNo, FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(SceneNo))
                Else
                    ' A nonzero result leaves the row unchanged and shows ErrorFailedExec3. The
                    ' text data is opened first so GetText can find the message.
                    OpenTextData("LORLANIA-PanDASupport")
                    Dim MsgTitle As String      ' エラー表示用タイトル
                    Dim MsgBody As String       ' エラー表示用本文
                    MsgTitle = GetText("ErrorTitle")
                    MsgBody = GetText("ErrorFailedExec3")
                    ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
                End If
            End If
        Catch ex As Exception
            ' Exceptions while saving the title are reported as a memory error.
            OpenTextData("LORLANIA-PanDASupport")
            Dim MsgTitle As String          ' ﾒｯｾﾝｼﾞﾀｲﾄﾙ
            Dim MsgBody As String           ' ﾒｯｾｰｼﾞ本文
            MsgTitle = GetText("ErrorTitle")
            MsgBody = GetText("ErrorMemory1") + vbCrLf + GetText("ErrorMemory2")
            ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' <summary>
    ''' ｼｰﾝ作成者編集時の処理
    ''' </summary>
    ''' <history>
    '''   2009/02/17 人的リソース編集機能の追加
    ''' </history>
    Private Sub skbCreator_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles skbCreator.ValueChanged
        ' Works like the title handler for the creator field. No list row shows the creator, so
        ' only failures produce any visible effect.
        Try
            Dim current As Integer = lstScene.SelectedIndex
            ' The comparison skips the write when DispScene has just copied the stored creator
            ' into the box.
            If skbCreator.TextString <> FZ_PanDAForm.FZ_PanDAForm.GetSceneMaker(current) Then
                ' Any nonzero return from SetSceneMaker counts as a failure and is reported with
                ' ErrorFailedExec3.
                If FZ_PanDAForm.FZ_PanDAForm.SetSceneMaker(current, skbCreator.TextString) <> 0 Then
                    OpenTextData("LORLANIA-PanDASupport")
                    Dim MsgTitle As String      ' エラー表示用タイトル
                    Dim MsgBody As String       ' エラー表示用本文
                    MsgTitle = GetText("ErrorTitle")
                    MsgBody = GetText("ErrorFailedExec3")
                    ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
                End If
            End If
        Catch ex As Exception
            ' Exceptions are reported as a memory error.
            OpenTextData("LORLANIA-PanDASupport")
            Dim MsgTitle As String          ' ﾒｯｾﾝｼﾞﾀｲﾄﾙ
            Dim MsgBody As String           ' ﾒｯｾｰｼﾞ本文
            MsgTitle = GetText("ErrorTitle")
            MsgBody = GetText("ErrorMemory1") + vbCrLf + GetText("ErrorMemory2")
            ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' 	<summary>
    ''' 	ｼｰﾝ説明編集時の処理
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/17 人的リソース編集機能の追加
    ''' 	</history>
    Private Sub skbNote_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles skbNote.ValueChanged
        ' Works like the creator handler for the scene description: it writes only when the text
        ' differs from the stored value and reports a nonzero result.
        Try
            Dim current As Integer = lstScene.SelectedIndex
            If skbNote.TextString <> FZ_PanDAForm.FZ_PanDAForm.GetSceneDescription(current) Then
                ' SetSceneDescription returns 0 on success. Success needs no further step because
                ' nothing else on the form shows the description.
                If FZ_PanDAForm.FZ_PanDAForm.SetSceneDescription(current, skbNote.TextString) <> 0 Then
                    OpenTextData("LORLANIA-PanDASupport")
                    Dim MsgTitle As String      ' エラー表示用タイトル
                    Dim MsgBody As String       ' エラー表示用本文
                    MsgTitle = GetText("ErrorTitle")
                    MsgBody = GetText("ErrorFailedExec3")
                    ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
                End If
            End If
        Catch ex As Exception
            ' Exceptions are reported as a memory error.
            OpenTextData("LORLANIA-PanDASupport")
            Dim MsgTitle As String          ' ﾒｯｾﾝｼﾞﾀｲﾄﾙ
            Dim MsgBody As String           ' ﾒｯｾｰｼﾞ本文
            MsgTitle = GetText("ErrorTitle")
            MsgBody = GetText("ErrorMemory1") + vbCrLf + GetText("ErrorMemory2")
            ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' 	<summary>
    ''' 	各コントロールのテキストを設定する
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Friend Sub SetupMenuLabel()

        '------------------------------
        '   共通項目
        '------------------------------

        ' ファイルを開く
        OpenTextData("LORLANIA-PanDASupport")

#Region "コントロールのテキストを設定"
        '------------------------------
        '   各文字を設定
        '------------------------------
        Me.Text = GetText("MaintenanceTitle")
        ' Every caption comes from the text data opened just above. GetText is therefore only
        ' called after OpenTextData.
        grpSceneGroup.TitleText = GetText("MaintenanceScenegroup")
        lblSceneGroupName.Text = GetText("MaintenanceSceneGroupName")
        grpScene.TitleText = GetText("MaintenanceScene")
        btnSwitch.Text = GetText("MaintenanceSwitch")
        btnEdit.Text = GetText("MaintenanceEdit")
        btnCopy.Text = GetText("MaintenanceCopy")
        btnPaste.Text = GetText("MaintenancePaste")
        btnClear.Text = GetText("MaintenanceClear")
        lblSceneName.Text = GetText("MaintenanceSceneName")
        lblNumberOfUnits.Text = GetText("MaintenanceNumberOfUnit")
        lblCreator.Text = GetText("MaintenanceSceneCreator")
        lblNote.Text = GetText("MaintenanceSceneNote")
        ' The close button reuses the MenuClose text key rather than a Maintenance one.
        btnClose.Text = GetText("MenuClose")
        ' The edit boxes' captions reuse the same keys as their matching labels, so each box is
        ' titled like the label next to it.
        skbCreator.Caption = GetText("MaintenanceSceneCreator")
        skbNote.Caption = GetText("MaintenanceSceneNote")
        skbScene.Caption = GetText("MaintenanceSceneName")
        skbSceneGroup.Caption = GetText("MaintenanceSceneGroupName")
#End Region

    End Sub

    ''' 	<summary>
    ''' 	ｼｰﾝ一覧を作成する
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Friend Sub MakeSceneList()
        ' Rebuilds the group header and the scene list from stored data. Any exception is reported
        ' instead of being raised to the caller.
        Try
            Dim SceneGroupNo As Integer      ' ｼｰﾝｸﾞﾙｰﾌﾟNO
            Dim SceneTitle As String        ' シーンタイトル
            Dim SceneNo As Integer          ' シーンNO

            ' ｼｰﾝｸﾞﾙｰﾌﾟ名を表示
            SceneGroupNo = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupNo()
            ' The header shows "groupNo.title", e.g. group 3 titled "G" becomes "3.G".
            txtSceneGroup.Text = String.Format("{0}.{1}", SceneGroupNo, FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(SceneGroupNo))

            ' シーングループ名称編集用コントロールに現在の値を設定する
            skbSceneGroup.TextString = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(SceneGroupNo)

            ' ｼｰﾝ一覧を表示
            lstScene.Items.Clear()
            ' Scenes are numbered from 0 to GetSceneCount - 1. A count of 0 runs no iterations and
            ' leaves the list empty.
            For SceneNo = 0 To FZ_PanDAForm.FZ_PanDAForm.GetSceneCount() - 1
                ' Each row is "number.title", the same form that the paste, clear and title
                ' handlers use later when they rewrite a single row.
                SceneTitle = FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(SceneNo)
                lstScene.Items.Add(String.Format("{0}.{1}", SceneNo, SceneTitle))
            Next

            ' 現在のｼｰﾝを選択
            If lstScene.Items.Count > 0 Then
                ' The current scene is only selected when rows exist, because setting
                ' SelectedIndex on an empty list would fail. A change of index raises
                ' SelectedIndexChanged, which fills the edit boxes through DispScene.
                lstScene.SelectedIndex = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
            End If
        Catch ex As Exception
            ' A failure while reading the group or the scenes is reported as a memory error.
            OpenTextData("LORLANIA-PanDASupport")
            Dim MsgTitle As String          ' ﾒｯｾﾝｼﾞﾀｲﾄﾙ
            Dim MsgBody As String           ' ﾒｯｾｰｼﾞ本文
            MsgTitle = GetText("ErrorTitle")
            MsgBody = GetText("ErrorMemory1") + vbCrLf + GetText("ErrorMemory2")
            ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' 	<summary>
    ''' 	選択されているシーンの情報を表示する
    ''' 	</summary>
    ''' 	<history>
    ''' 	2009/02/09 新規作成
    ''' 	</history>
    Friend Sub DispScene(ByVal index As Integer)

        ' Fills the three edit boxes for the scene at index. Their ValueChanged handlers then find
        ' the text equal to the stored values and write nothing.
        Dim UnitCount As Integer    ' ユニット数

        ' シーン名を表示
        skbScene.TextString = FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(index)
        ' The creator and the description are read by the same index as the title, so all three
        ' boxes describe one scene.
        skbCreator.TextString = FZ_PanDAForm.FZ_PanDAForm.GetSceneMaker(index)
        skbNote.TextString = FZ_PanDAForm.FZ_PanDAForm.GetSceneDescription(index)

        ' The unit count is read from FZ_FormBase without the index, so it reflects what
        ' GetUnitCount reports, not a lookup for the index that was passed.
        UnitCount = FZ_FormBase.FZ_FormBase.GetUnitCount()

        ' The count is added to the label text. "###0" prints at least one digit, so 0 shows as
        ' "0" and 12 shows as "12".
        lblNumberOfUnits.Text = String.Format("{0}  {1:###0}", GetText("MaintenanceNumberOfUnit"), UnitCount)

    End Sub


    ''' <summary>
    ''' シーングループ名称編集時の処理
    ''' </summary>
    ''' <history>
    '''   2009/02/17 人的リソース編集機能の追加
    ''' </history>
    Private Sub skbSceneGroup_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles skbSceneGroup.ValueChanged
        ' Saves the edited group title and then cancels any pending copy.
        Try
            ' The current group number is used for the comparison and for the header number.
            Dim current As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupNo()

            ' When MakeSceneList has just set the stored title into the box, the text is unchanged
            ' and nothing is written.
            If skbSceneGroup.TextString <> FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(current) Then
                ' The title is set with -1 as the first argument rather than the current number. A
                ' return of 0 is treated as success.
                If FZ_PanDAForm.FZ_PanDAForm.SetSceneGroupTitle(-1, skbSceneGroup.TextString) = 0 Then
                    ' The header is rebuilt from the text in the box, without reading the title
                    ' back, e.g. group 2 renamed to "New" shows "2.New".
                    txtSceneGroup.Text = String.Format("{0}.{1}", FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupNo(), skbSceneGroup.TextString)
                Else
                    ' A nonzero result leaves the header unchanged and shows ErrorFailedExec3.
                    OpenTextData("LORLANIA-PanDASupport")
                    Dim MsgTitle As String      ' エラー表示用タイトル
                    Dim MsgBody As String       ' エラー表示用本文
                    MsgTitle = GetText("ErrorTitle")
                    MsgBody = GetText("ErrorFailedExec3")
                    ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
                End If
            End If
            ' This sits outside the comparison, so every change event clears the copy source and
            ' disables Paste, even when the text was left unchanged.
            CopySceneNo = -1
        Catch ex As Exception
            ' Exceptions are reported as a memory error.
            OpenTextData("LORLANIA-PanDASupport")
            Dim MsgTitle As String          ' ﾒｯｾﾝｼﾞﾀｲﾄﾙ
            Dim MsgBody As String           ' ﾒｯｾｰｼﾞ本文
            MsgTitle = GetText("ErrorTitle")
            MsgBody = GetText("ErrorMemory1") + vbCrLf + GetText("ErrorMemory2")
            ShowMsg(MsgTitle, MsgBody, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub
#End Region

End Class
