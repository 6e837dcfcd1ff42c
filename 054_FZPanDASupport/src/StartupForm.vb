' Shows and edits the startup settings: whether a start scene and scene group are applied, which
' settings screen opens, the measurement manager bar state, two priority choices, and the
' parallel, serial and Ethernet communication modules. On load the form fills its labels and lists
' from text data, then SetCommModule selects the stored modules, then LoadStartupData copies
' sysData into the controls. This order matters because each SelectedIndex assignment needs the
' list to be filled first. OK writes the controls back through SaveStartupData. The display lists
' and their "M" lists must stay aligned by position, because a combo's index picks the stored
' identifier.
Imports FZ_CustomControl
Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

Public Class StartupForm
    Inherits FZ_PanDAForm.FZ_PanDAForm
    ''' <summary>
    ''' Holds the startup settings for this form. LoadStartupData fills it and SaveStartupData
    ''' writes it back, and both use this one instance.
    ''' </summary>
    Dim sysData As New Startup_SystemData
    ''' <summary>
    ''' Set only by the New(ident) constructor. With the parameterless constructor it stays Nothing,
    ''' which VB compares as unequal to "FZ2", so the screen panel is hidden.
    ''' </summary>
    Dim identType As String

#Region " フォームのイベント処理 "
    Private Sub StartupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Centres the form on the primary screen, e.g. screen width 1024 and form width 400
            ' give x = (1024 - 400) / 2 = 312.
            Dim scrRect As Rectangle = Screen.PrimaryScreen.Bounds

            ' フォームの表示位置を設定
            Me.Location = New Point(CInt((scrRect.Width - Me.Width) / 2), CInt((scrRect.Height - Me.Height) / 2))

            'フォームのボーダーを固定する 2009.12.15
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

            ' FZ2のみOperationを表示
            If identType <> "FZ2" Then
                ' Hiding the panel leaves its radio buttons in place. LoadStartupData still checks
                ' one of them, so SaveStartupData writes back the loaded screen choice unchanged.
                pnlScreen.Visible = False
                ' Shrinks the form by 151 - 60 = 91 pixels to take up the space of the hidden
                ' panel.
                Me.Height = Me.Height - (151 - 60)
            End If

            ' メニューに表示するラベルのテキスト設定
            SetupMenuLabel()

            ' シーンリストの設定
            SetupSceneList()

            ' シーングループリストの設定
            SetupSceneGroupList()

            ' Set Comm Module
            SetCommModule()

            ' スタートアップ設定の読込み
            LoadStartupData()
        Catch ex As Exception
            ' Any exception from the setup steps above ends up here. The text data is opened again
            ' before GetText, as every other text lookup in this form does.
            OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

            Dim strCaption As String = GetText("ErrorTitle")
            Dim strBody As String = GetText("ErrorMemory1") & vbNewLine & _
                GetText("ErrorMemory2")

            ' After the OK-only message the form closes, so the user never sees a partly filled
            ' form.
            FZ_SharedClass.ShowMsg(strCaption, strBody, ConfirmForm.BUTTON_TYPE.OK, False)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The message offers only an OK button and its result is not checked, so the settings are
    ''' always saved and the form closed.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim strCaption As String = GetText("StartupTitle")
        Dim strBody As String = GetText("StartupConfirm")
        ' 確認メッセージの表示
        FZ_SharedClass.ShowMsg(strCaption, strBody, ConfirmForm.BUTTON_TYPE.OK, False)

        ' スタートアップ設定の保存
        SaveStartupData()

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Dim helpKey As String = GetText("HelpStartup")

        ShowHelp(helpKey)
    End Sub

    ''' <summary>
    ''' Keeps both combos enabled only while the checkbox is ticked. LoadStartupData also sets the
    ''' same state directly when it assigns Checked.
    ''' </summary>
    Private Sub chkSelectScene_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelectScene.CheckStateChanged
        If chkSelectScene.Checked = True Then
            ' シーンリスト、シーングループリストを変更可能にする
            cmbScene.Enabled = True
            cmbSceneGroup.Enabled = True
        Else
            ' シーンリスト、シーングループリストを変更不可にする
            cmbScene.Enabled = False
            cmbSceneGroup.Enabled = False
        End If
    End Sub
#End Region

    ''' <summary>
    ''' メニューに表示するラベルのテキスト設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetupMenuLabel()
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        ' タイトルの設定
        Me.Text = GetText("StartupTitle")
        pnlScene.TitleText = GetText("StartupScene")

        ' 各ラベルのテキスト設定
        chkSelectScene.Text = GetText("StartupSceneCheck")
        lblScene.Text = GetText("StartupSelectScene")
        lblSceneGroup.Text = GetText("StartupSelectScenegroup")
        pnlScreen.TitleText = GetText("StartupSelectScreen")
        rdoRegulation.Text = GetText("StartupRegulation")
        rdoOperation.Text = GetText("StartupOperation")

        pnlManager.TitleText = GetText("StartupManagerState")
        rdoManagerClose.Text = GetText("StartupManagerClose")
        rdoManagerOpen.Text = GetText("StartupManagerOpen")

        pnlOperationPriority.TitleText = GetText("StartupOperationPriority")
        rdoMeasureResultPriority.Text = GetText("StartupMeasureResult")
        rdoMenuOperationPriority.Text = GetText("StartupMenuOperation")

        pnlMeasureInit.TitleText = GetText("StartupMeasureInit")
        rdoMeasureTriggerPriority.Text = GetText("StartupTrigger")
        rdoMeasureDrawingPriority.Text = GetText("StartupMasureDrawing")

        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
        btnHelp.Text = GetText("MenuHelp")
    End Sub

    ''' <summary>
    ''' シーンリストの設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetupSceneList()
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        ' Each item reads "index.title", e.g. scene 3 gives "3.<title>". If the count is 0 the
        ' loop adds nothing, and the SelectedIndex = 0 below throws an exception, which the Load
        ' handler catches.
        For i As Integer = 0 To GetSceneCount() - 1
            cmbScene.Items.Add(String.Format("{0}.{1}", i, GetSceneTitle(i)))
        Next
        cmbScene.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' シーングループリストの設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetupSceneGroupList()
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        ' The scene group list always has 32 entries, indexes 0 to 31, whatever the scene count.
        For i As Integer = 0 To 31
            cmbSceneGroup.Items.Add(String.Format("{0}.{1}", i, GetSceneGroupTitle(i)))
        Next
        cmbSceneGroup.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' スタートアップ設定の読込み
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub LoadStartupData()
        ' The stored scene and scene group numbers below become combo indexes directly. They must
        ' lie within the filled lists, or the assignment throws and the Load handler reports the
        ' error.
        sysData.Load()
        ' 起動シーンの選択
        If sysData.StartupSceneCheck = 0 Then
            chkSelectScene.Checked = False
            cmbScene.Enabled = False
            cmbSceneGroup.Enabled = False
        Else
            chkSelectScene.Checked = True
            cmbScene.Enabled = True
            cmbSceneGroup.Enabled = True
        End If

        ' シーンの設定します。
        cmbScene.SelectedIndex = sysData.InitialSceneNo

        ' シーングループの設定します。
        cmbSceneGroup.SelectedIndex = sysData.initialSceneGroupNo

        '画面
        If sysData.ConfigScreenSetting = "0" Then rdoRegulation.Checked = True Else rdoOperation.Checked = True

        ' 計測管理バーの状態 0=close 1=open
        If sysData.MeasureManagerState = 0 Then
            ' Only 0 selects the closed state; any other stored value selects open. The two
            ' priority settings below follow the same rule.
            rdoManagerClose.Checked = True
        Else
            rdoManagerOpen.Checked = True
        End If

        ' 動作優先
        If sysData.operationPriority = 0 Then
            rdoMeasureResultPriority.Checked = True
        Else
            rdoMenuOperationPriority.Checked = True
        End If

        ' 計測初期化優先
        If sysData.measureInitPriority = 0 Then
            rdoMeasureTriggerPriority.Checked = True
        Else
            rdoMeasureDrawingPriority.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' スタートアップ設定の保存
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SaveStartupData()
        ' 起動シーンの選択
        If chkSelectScene.Checked = False Then
            ' Stored as 1 or 0, which LoadStartupData reads back as non-zero or zero.
            sysData.StartupSceneCheck = 0
        Else
            sysData.StartupSceneCheck = 1
        End If

        ' スタートアップ
        If chkSelectScene.Checked = True Then
            ' シーンの設定します。
            sysData.InitialSceneNo = cmbScene.SelectedIndex

            ' シーングループの設定します。
            sysData.initialSceneGroupNo = cmbSceneGroup.SelectedIndex

        End If

        '画面
        If rdoRegulation.Checked = True Then
            ' The screen choice sets two values at once: Regulation writes "0" and 0, Operation
            ' writes "1" and 1.
            sysData.ConfigScreenSetting = "0"
            sysData.execMeasureOut = 0
        Else
            sysData.ConfigScreenSetting = "1"
            sysData.execMeasureOut = 1
        End If

        ' 計測管理バーの状態 0=close 1=open
        If rdoManagerClose.Checked = True Then
            sysData.MeasureManagerState = 0
        Else
            sysData.MeasureManagerState = 1
        End If

        ' 動作優先
        If rdoMeasureResultPriority.Checked = True Then
            sysData.operationPriority = 0
        Else
            sysData.operationPriority = 1
        End If

        ' 計測初期化優先
        If rdoMeasureTriggerPriority.Checked = True Then
            sysData.measureInitPriority = 0
        Else
            sysData.measureInitPriority = 1
        End If

        ' The sysData settings are saved before the module identifiers, so a failure in the module
        ' step below still leaves those settings stored.
        sysData.Save()

        'Comm Module
        Dim strItems As String = GetText("StartupCommModuleParallellListM")
        ' セミコロンでリストを分割する
        Dim strModule() As String = strItems.Split(CType(";", Char))
        ' The selected index of the display combo picks the entry at the same position in the "M"
        ' list. For example, index 1 picks the second semicolon-separated entry, so both lists
        ' need the same number of entries.
        SetSystemData("IoModule", "ioIdent0", strModule(cmbModuleParallel.SelectedIndex))

        strItems = GetText("StartupCommModuleSerialListM")
        ' セミコロンでリストを分割する
        strModule = strItems.Split(CType(";", Char))
        SetSystemData("IoModule", "ioIdent1", strModule(cmbModuleSerial.SelectedIndex))

        strItems = GetText("StartupCommModuleEtherListM")
        ' セミコロンでリストを分割する
        strModule = strItems.Split(CType(";", Char))
        SetSystemData("IoModule", "ioIdent2", strModule(cmbModuleEther.SelectedIndex))

    End Sub

    ''' <summary>
    ''' Fills the three module combos from the display lists. It then selects, in each combo, the
    ''' position where the "M" list matches the stored identifier.
    ''' </summary>
    Private Sub SetCommModule()

        Dim i As Integer = 0

        'Comm Module
        Dim strItems As String = GetText("StartupCommModuleParallellList")
        ' セミコロンでリストを分割する
        Dim strModule() As String = strItems.Split(CType(";", Char))

        'Parallel
        For Each module1 As String In strModule
            cmbModuleParallel.Items.Add(module1)
        Next

        ' Shared by all three GetSystemData calls below, and compared with the "M" entries after
        ' each call.
        Dim strData As String = ""

        'RS232
        strItems = GetText("StartupCommModuleSerialList")
        ' セミコロンでリストを分割する
        strModule = strItems.Split(CType(";", Char))
        For Each module1 As String In strModule
            cmbModuleSerial.Items.Add(module1)
        Next

        'Ether
        strItems = GetText("StartupCommModuleEtherList")
        ' セミコロンでリストを分割する
        strModule = strItems.Split(CType(";", Char))
        For Each module1 As String In strModule
            cmbModuleEther.Items.Add(module1)
        Next

        'Parallel
        strItems = GetText("StartupCommModuleParallellListM")
        ' セミコロンでリストを分割する
        strModule = strItems.Split(CType(";", Char))

        GetSystemData("IoModule", "ioIdent0", strData)
        i = 0
        ' Index 0 is the fallback when no entry matches the stored value. The loop does not stop
        ' at a match, so with duplicate entries the last match wins.
        cmbModuleParallel.SelectedIndex = 0
        For Each module1 As String In strModule
            If strData = module1 Then
                cmbModuleParallel.SelectedIndex = i
            End If
            i = i + 1
        Next

        'RS232
        strItems = GetText("StartupCommModuleSerialListM")
        ' セミコロンでリストを分割する
        strModule = strItems.Split(CType(";", Char))
        GetSystemData("IoModule", "ioIdent1", strData)
        i = 0
        ' Same matching as the parallel module, against the serial "M" list and the ioIdent1
        ' entry.
        cmbModuleSerial.SelectedIndex = 0
        For Each module1 As String In strModule
            If strData = module1 Then
                cmbModuleSerial.SelectedIndex = i
            End If

            i = i + 1
        Next

        'Ether
        strItems = GetText("StartupCommModuleEtherListM")
        ' セミコロンでリストを分割する
        strModule = strItems.Split(CType(";", Char))
        GetSystemData("IoModule", "ioIdent2", strData)
        i = 0
        ' Same matching again for the Ethernet module and the ioIdent2 entry.
        cmbModuleEther.SelectedIndex = 0
        For Each module1 As String In strModule
            If strData = module1 Then
                cmbModuleEther.SelectedIndex = i
            End If

            i = i + 1
        Next

    End Sub


    ''' <summary>
    ''' Leaves identType as Nothing, so the form opens without the screen panel.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' The ident value decides only whether the screen panel stays visible: it stays only when
    ''' ident is "FZ2".
    ''' </summary>
    Public Sub New(ByVal ident As String)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        identType = ident
    End Sub

End Class
