''' <summary>
''' A maintenance dialog that lists the scene groups held by FZ_PanDAForm.FZ_PanDAForm and lets the
''' user copy one group onto another or clear one. Load fills the list with "number.title" entries
''' and selects the current scene group. Copy remembers the selected index through CopySceneGroupNo,
''' whose setter also switches the Paste button on or off. Paste and Clear each ask for
''' confirmation, call into FZ_PanDAForm, then rewrite only the affected list entry. A copy number
''' of -1 means nothing is copied; Load starts in that state and Clear returns to it.
''' </summary>
Public Class SceneGroupMaintenanceForm

    'コピーシーングループ　ナンバー
    Private CopyNo As Integer

    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The setter keeps btnPaste in step with the value: any negative number disables Paste, and 0
    ''' or more enables it. Assign through this property rather than CopyNo, or the button state
    ''' will stop matching the stored number.
    ''' </summary>
    Private Property CopySceneGroupNo() As Integer
        Get
            Return CopyNo
        End Get
        Set(ByVal value As Integer)
            CopyNo = value

            If CopyNo < 0 Then
                ' There Is no copy scenegroup
                btnPaste.Enabled = False
            Else
                ' There Is a copy scenegroup
                btnPaste.Enabled = True
            End If
        End Set
    End Property

    Private Sub SceneGroupMaintenanceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SceneGroupTitle As String
        Dim scenegroupnumber As Integer
        Dim ResourceText As String
        Dim ResourceTitle As String
        Dim scr As Rectangle
        Try
            scr = Screen.PrimaryScreen.Bounds
            '-------------------------------------
            ' Form  init
            '-------------------------------------
            Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
            ' A fixed single border stops the user from resizing the dialog after it has been
            ' centred on the primary screen.
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            '----------------------------------------
            ' Label setup
            '----------------------------------------
            SetupMenuLabel()

            '---------------------------------------
            ' Scenegroup list setup
            '---------------------------------------
            lstSceneGroup.Items.Clear()                                            ' Clear entire list of scenegroups

            ' List position equals scene group number, so SelectedIndex is used directly as the
            ' group number by Copy, Paste and Clear. For example, group 3 titled "A" is shown as
            ' "3.A" at index 3.
            For scenegroupnumber = 0 To (FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupCount() - 1)    ' Add titles to list
                SceneGroupTitle = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(scenegroupnumber)
                lstSceneGroup.Items.Add(String.Format("{0}.{1}", scenegroupnumber, SceneGroupTitle))
            Next scenegroupnumber

            If lstSceneGroup.Items.Count > 0 Then
                ' The current scene group is selected only when it falls inside the list. For
                ' example, with 4 groups and a current number of 5, the selection falls back to
                ' index 0.
                If lstSceneGroup.Items.Count > FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupNo() Then
                    lstSceneGroup.SelectedIndex = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupNo() ' Select current scenegroup
                Else
                    lstSceneGroup.SelectedIndex = 0
                End If
            End If
            ' Paste starts disabled until Copy is pressed.
            CopySceneGroupNo = -1
        Catch ex As Exception
            ' On any failure during loading, Paste stays disabled. OpenTextData is called again
            ' because the failure may have happened before SetupMenuLabel opened the text data.
            CopySceneGroupNo = -1
            Me.OpenTextData("LORLANIA-PanDASupport")
            ResourceTitle = Me.GetText("ErrorTitle")
            ResourceText = Me.GetText("ErrorMemory1") + vbNewLine + Me.GetText("ErrorMemory2")
            FZ_SharedClass.ShowMsg(ResourceTitle, ResourceText, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The dialog returns OK whether or not any copy or clear was made.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' If nothing is selected, SelectedIndex is -1, so pressing Copy leaves Paste disabled.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Copy scenegroup into scenegroup copy list
        CopySceneGroupNo = lstSceneGroup.SelectedIndex        ' Copy selected scenegroup
    End Sub

    Private Sub btnPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        Dim msg As String
        Dim msg1 As String
        Dim msg2 As String
        Dim msg3 As String
        Dim msgTitle As String
        Dim Fromtxt As String
        Dim toTxt As String
        Dim toscenegroup As Integer
        Dim Resulttocopy As Integer
        Dim ResulttocopyTitle As String
        Dim ResulttocopyText As String

        ' Pasting a group onto itself is refused and reported with MaintenanceSaveError3.
        If CopySceneGroupNo <> lstSceneGroup.SelectedIndex Then

            msgTitle = Me.GetText("MaintenanceOverwriteTitle")
            Fromtxt = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(CopySceneGroupNo)
            toTxt = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(lstSceneGroup.SelectedIndex)
            msg1 = Me.GetText("MaintenanceOverwriteConfirm1")
            msg2 = Me.GetText("MaintenanceOverwriteConfirm2")
            msg3 = Me.GetText("MaintenanceOverwriteConfirm3")
            ' The placeholders are reordered, so the message reads msg3, then the quoted source
            ' title, then msg1, then the quoted target title, then msg2.
            msg = String.Format("{4} '{0}' {2} '{1}' {3}", Fromtxt, toTxt, msg1, msg2, msg3)

            If FZ_SharedClass.ShowMsg(msgTitle, msg, ConfirmForm.BUTTON_TYPE.YES_NO, False) = Windows.Forms.DialogResult.Yes Then
                ' The target index is captured here so that the list entry refreshed afterwards is
                ' the one that was written.
                toscenegroup = lstSceneGroup.SelectedIndex
                Resulttocopy = FZ_PanDAForm.FZ_PanDAForm.CopySceneGroup(CopySceneGroupNo, lstSceneGroup.SelectedIndex)
                ' A nonzero return is treated as a failed copy.
                If Resulttocopy <> 0 Then
                    ResulttocopyTitle = Me.GetText("MaintenanceScenegroupTitle")
                    ResulttocopyText = Me.GetText("MaintenanceSaveError1") + vbNewLine + Me.GetText("MaintenanceSaveError2")
                    FZ_SharedClass.ShowMsg(ResulttocopyTitle, ResulttocopyText, ConfirmForm.BUTTON_TYPE.OK, False)
                End If
                ' The entry is refreshed even after a failure, so the list shows whatever title
                ' the group now holds.
                lstSceneGroup.Items(toscenegroup) = String.Format("{0}.{1}", toscenegroup, FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(toscenegroup))
            End If
        Else
            ResulttocopyTitle = Me.GetText("MaintenanceScenegroupTitle")
            ResulttocopyText = Me.GetText("MaintenanceSaveError3")
            FZ_SharedClass.ShowMsg(ResulttocopyTitle, ResulttocopyText, ConfirmForm.BUTTON_TYPE.OK, False)
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim msg As String
        Dim msg1 As String
        Dim msg2 As String
        Dim msgTitle As String
        Dim SceneGroupTitle As String
        Dim ClearSceneGroup As Integer
        Dim ClearSceneGroupTitle As String
        Dim ClearScenegroupText As String

        Try
            msgTitle = Me.GetText("MaintenanceClearTitle")
            msg1 = Me.GetText("MaintenanceClearConfirm1")
            msg2 = Me.GetText("MaintenanceClearConfirm2")
            SceneGroupTitle = FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(lstSceneGroup.SelectedIndex)
            msg = String.Format("{0} '{1}' {2}", msg1, SceneGroupTitle, msg2)

            If FZ_SharedClass.ShowMsg(msgTitle, msg, ConfirmForm.BUTTON_TYPE.YES_NO, False) = Windows.Forms.DialogResult.Yes Then
                ClearSceneGroup = lstSceneGroup.SelectedIndex       ' Clear selected scenegroup

                ' A nonzero result from ClearSceneGroup is reported as a clear error. The entry is
                ' still rewritten below.
                If FZ_PanDAForm.FZ_PanDAForm.ClearSceneGroup(ClearSceneGroup) <> 0 Then
                    ClearSceneGroupTitle = Me.GetText("MaintenanceScenegroupTitle")
                    ClearScenegroupText = Me.GetText("MaintenanceClearError1")
                    FZ_SharedClass.ShowMsg(ClearSceneGroupTitle, ClearScenegroupText, ConfirmForm.BUTTON_TYPE.OK, False)
                End If
                lstSceneGroup.Items(ClearSceneGroup) = String.Format("{0}.{1}", ClearSceneGroup, FZ_PanDAForm.FZ_PanDAForm.GetSceneGroupTitle(ClearSceneGroup))
                ' Any pending copy is dropped after a clear, whichever group was cleared, and this
                ' disables Paste.
                CopySceneGroupNo = -1
            End If
        Catch ex As Exception
            ' On an exception, the list and the copy state keep whatever values they had reached.
            ' Only the memory error message is shown.
            Me.OpenTextData("LORLANIA-PanDASupport")
            Dim ResourceText As String
            Dim ResourceTitle As String
            ResourceTitle = Me.GetText("ErrorTitle")
            ResourceText = Me.GetText("ErrorMemory1") + vbNewLine + Me.GetText("ErrorMemory2")
            FZ_SharedClass.ShowMsg(ResourceTitle, ResourceText, ConfirmForm.BUTTON_TYPE.OK, False)
        End Try
    End Sub

    ''' <summary>
    ''' Labels are read from the "LORLANIA-PanDASupport" text data, which is opened first so that
    ''' the GetText calls below read from it. Load calls this before building the list.
    ''' </summary>
    Friend Sub SetupMenuLabel()
        '----------------------------------------
        ' Label setup
        '----------------------------------------
        Me.OpenTextData("LORLANIA-PanDASupport")
        Me.Text = Me.GetText("MaintenanceScenegroupTitle")
        btnCopy.Text = Me.GetText("MaintenanceCopy")
        btnPaste.Text = Me.GetText("MaintenancePaste")
        btnClear.Text = Me.GetText("MaintenanceClear")
        btnClose.Text = Me.GetText("MenuClose")
    End Sub

End Class
