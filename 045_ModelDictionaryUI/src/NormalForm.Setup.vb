' Sets up and drives a tabbed dialog for registering character models in an index-by-model
' dictionary, with the image window, zoom view and figure control all tied to one unit. On load it
' wires those controls to the unit, sets the control captions, copies stored unit settings into
' controls, fills the index and model lists and selects the first row of each. Each tab change
' moves the shared buttons and image views onto the visible page and points the figure control and
' image window at different figure slots. OK closes with OK unless a memory warning is declined.
Imports FZ_FormBase.FZ_FormBase
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "メソッド"
#Region "初期処理"
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nSize() As Integer
        Dim argColor() As Integer

        imgMain.magnification = -1
        ReDim argColor(0)

        'イメージウィンドウ初期設定
        SetImageWindow()
        '画像ウィンドウのユニット設定
        imgMain.unitNo = unitNo
        'ズーム領域の設定
        zoomMain.ImageWindow = imgMain
        '図形設定の設定
        figsetSetting.ImageWindow = imgMain

        '制御初期化
        InitControl()

        tsbNormal.TabControl = tcNormal

        '共通設定データの読込み
        DataLoad()

        ' Both lists are filled before the selection below, which reads Items(0) of each, so each
        ' list needs at least one row by then.
        RefreshIndexChara()
        RefreshModelList(0)

        grppnlRegister.Visible = False
        grppnlIndex.Visible = True

        imgMain.Visible = False
        zoomMain.Visible = False
        btnEntry.Enabled = False
        btnEdit.Enabled = False
        btnDelete.Enabled = False

        ' indexNo and modelNo are set to 0 to match the rows selected here.
        listIndex.Items(0).Focused = True
        listIndex.Items(0).Selected = True
        listModel.Items(0).Focused = True
        listModel.Items(0).Selected = True
        indexNo = 0
        modelNo = 0

        ' An empty second column in the first model row means nothing is registered there, so only
        ' Entry is offered; otherwise only Edit and Delete are.
        If (listModel.Items(0).SubItems(1).Text = "") Then
            btnEntry.Enabled = True
            btnEdit.Enabled = False
            btnDelete.Enabled = False
        Else
            btnEntry.Enabled = False
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        End If

        ' A one-element size array is passed for both figure slots that follow the
        ' NumIndex*NumModel model slots; for example, NumIndex 3 and NumModel 4 give slots 12 and
        ' 13.
        ReDim nSize(0)

        '全点マニュアルフラグを初期化
        SetUnitFigure(NumIndex * NumModel, nSize)
        SetUnitFigure(NumIndex * NumModel + 1, nSize)

        ' Each pass picks index i through operateAutoNo before writing -1 to autoIndex. With
        ' NumIndex 0 the loop would not run anyway.
        If NumIndex > 0 Then
            For i As Integer = 0 To NumIndex - 1
                UnitDataN("operateAutoNo") = i
                UnitDataN("autoIndex") = -1
            Next
        End If

        '初期化済みフラグセット
        bInit = True

    End Sub
#End Region

#Region "ボタン処理"
    ' ************************************************************
    '	関数名	: btnOK_Click
    '	機能概要	: OKボタン押下処理を行う
    '				  
    '	返り値	: なし
    '	機能説明	: 
    '	備考		: なし
    '************************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A non-zero memory check asks Yes/No; No returns with the form still open and
        ' DialogResult unchanged.
        If UnitDataN("checkMemory") <> 0 Then
            Dim str As String = GetText("MessageMemoryNG1")
            Dim title As String = GetText("MsgboxTitleWarning")
            Dim result As DialogResult = FZ_CustomControl.MessageDialog.Show(str, title, MessageBoxButtons.YesNo)
            If result = DialogResult.No Then
                'Cancelを選択した場合 
                Exit Sub
            End If
        End If

        ' DialogResult is set before Close so the caller receives OK.
        Me.DialogResult = DialogResult.OK

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '閉じる
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ' ************************************************************
    '	関数名	: btnHelp_Click
    '	機能概要	: ヘルプボタン押下処理
    '				  
    '	返り値	: なし
    '	機能説明	: 
    '	備考		: なし
    '************************************************************
    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHelp.Click
        Call FZ_FormBase.FZ_FormBase.ShowHelp("msr_model_dic.html")
    End Sub
#End Region

#Region "フォームイベント処理"
    ' ************************************************************
    '	関数名	: tcNormal_SelectedIndexChanged
    '	機能概要	: タブ変更処理を行う
    '				  
    '	返り値	: なし
    '	機能説明	: 
    '	備考		: なし
    '************************************************************
    Private Sub tcNormal_SelectedIndexChanged( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
    ) Handles tcNormal.SelectedIndexChanged

        Dim index As Integer

        index = tcNormal.SelectedIndex

        If index >= 0 Then
            ' Adding a control to a page's Controls takes it off its previous parent, so one set
            ' of OK/Cancel/Help buttons follows whichever tab is shown.
            tcNormal.TabPages(index).Controls.Add(btnOK)
            tcNormal.TabPages(index).Controls.Add(btnCancel)
            tcNormal.TabPages(index).Controls.Add(btnHelp)
        End If

        tcNormal.TabPages(index).Controls.Add(imgMain)
        tcNormal.TabPages(index).Controls.Add(zoomMain)

        ' On the first tab the figure control sits inside the registration panel with OrNotEnabled
        ' on, and the image views give way to pnlView.
        If index = 0 Then
            '図形設定
            figsetSetting.Location = New System.Drawing.Point(13, 15)
            figsetSetting.OrNotEnabled = True
            grppnlRegister.Controls.Add(figsetSetting)
            imgMain.subNo = 0
            imgMain.Visible = False
            zoomMain.Visible = False
            pnlView.Visible = True
            SetWindowToFigure(True)

            '画像を更新する
            If autoModelChanged Then
                RefreshList()
                autoModelChanged = False
            End If


        ElseIf index = 1 Then
            imgMain.Visible = True
            imgMain.subNo = 0
            zoomMain.Visible = True
            pnlView.Visible = False

            imgMain.subNo = 0
            SetWindowToFigure(True)
            RefreshListParam()
        ElseIf index = 2 Then
            imgMain.Visible = True
            zoomMain.Visible = True
            pnlView.Visible = False
            figsetSetting.Location = New System.Drawing.Point(13, 55)
            figsetSetting.OrNotEnabled = False
            tcNormal.TabPages(index).Controls.Add(figsetSetting)
            If rbRegion.Checked Then
                figsetSetting.FigureMax = 1
                figsetSetting.DataIdentNum_Figure = NumIndex * NumModel
                imgMain.subNo = NumIndex * NumModel + 1
                ' Auto region is offered only once a region figure exists, and the model buttons
                ' are off in region mode.
                If figsetSetting.FigCount > 0 Then
                    btnAutoRegion.Enabled = True

                Else
                    btnAutoRegion.Enabled = False
                End If

                btnAutoModel.Enabled = False
                btnClearModel.Enabled = False
            Else
                figsetSetting.FigureMax = NumIndex
                figsetSetting.DataIdentNum_Figure = NumIndex * NumModel + 1
                imgMain.subNo = NumIndex * NumModel + 2

                btnAutoRegion.Enabled = False
                ' Auto model and clear are offered only when at least one figure is drawn.
                If figsetSetting.FigCount > 0 Then
                    btnAutoModel.Enabled = True
                    btnClearModel.Enabled = True
                Else
                    btnAutoModel.Enabled = False
                    btnClearModel.Enabled = False
                End If

            End If
            SetWindowToFigure(False)
        End If
    End Sub
#End Region

#Region "制御処理"
    ' ************************************************************
    '	関数名	: InitControl
    '	機能概要	: 制御の初期化処理を行う
    '				  
    '	返り値	: なし
    '	機能説明	: 
    '	備考		: なし
    '************************************************************
    Private Sub InitControl()
        Dim nWidth As Integer
        Dim nHeight As Integer
        Dim strModel As String
        Dim i As Integer
        Dim bColor As Boolean

        bColor = False

        ' The format of image 0 is stored as cameraColor; the value 2 is treated as colour.
        UnitDataN("cameraColor") = GetImageFormat(0)
        If GetImageFormat(0) = 2 Then
            bColor = True
        End If

        '自動抽出
        tabAuto.Text = GetText("AutoExtract")

        '計測パラメータ
        tabParameter.Text = GetText("MessureParam")

        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        figsetSetting.CautionMessage = GetText("Message1")


        tabModel.Text = GetText("ModelRegist")

        lblRegInfo.Text = GetText("RegistInfo")
        lblNo.Text = GetText("No") & " ： "

        grpPanelPage1.Location = New System.Drawing.Point(13, 5)

        ' listModel must already contain NumModel rows, or Items(i) fails.
        For i = 0 To NumModel - 1
            listModel.Items(i).SubItems(0).Text = GetText("Model") & CStr(i)
        Next i

        clmModel.Text = GetText("Model")
        clmCenter.Text = GetText("Center")
        clmChar.Text = GetText("Chara")
        clmCorr.Text = GetText("Corr")
        clmRCand.Text = GetText("RCand")
        clmDCand.Text = GetText("VCand")

        ' listIndex is cleared and rebuilt with two columns; its rows are added later by
        ' RefreshIndexChara during load.
        With listIndex
            .Clear()
            .View = View.Details
            .Columns.Add(GetText("No") & ".", 105, HorizontalAlignment.Center)
            .Columns.Add(GetText("Count"), 48, HorizontalAlignment.Center)
            .FullRowSelect = True
        End With

        ' A return of 0 means the size was read. Any other result stores 640x480 instead.
        ' bColorVGA is only set true here, for a colour 640x480 image, and is never cleared.
        If GetImageSize(0, nWidth, nHeight) = 0 Then
            UnitDataN("cameraWidth") = nWidth
            UnitDataN("cameraHeight") = nHeight
            If (bColor And nWidth = 640 And nHeight = 480) Then
                bColorVGA = True
            End If
        Else
            nWidth = 640
            nHeight = 480
            UnitDataN("cameraWidth") = nWidth
            UnitDataN("cameraHeight") = nHeight
        End If

        '文字列設定
        strModel = UnitDataS("string")
        ' The stored string is cut into three consecutive StringLength-wide pieces, e.g. 8 gives
        ' 0-7, 8-15 and 16-23. A string shorter than three times StringLength makes Substring
        ' throw.
        string1.TextString = strModel.Substring(0, StringLength)
        string2.TextString = strModel.Substring(StringLength, StringLength)
        string3.TextString = strModel.Substring(StringLength * 2, StringLength)

        string1.Caption = GetText("lblstring0")
        string2.Caption = GetText("lblstring1")
        string3.Caption = GetText("lblstring2")

    End Sub
#End Region

#Region "設定データ処理"
    ' ************************************************************
    '	関数名	: DataLoad
    '	機能概要	: 設定データの読込み処理を行う
    '				  
    '	返り値	: なし
    '	機能説明	: 
    '	備考		: なし
    '************************************************************
    Private Sub DataLoad()
        Dim nData As Integer

        ' Only rotation 1 checks chkTurn1 and enables its group; any other value clears and
        ' disables both.
        nData = UnitDataN("rotation")
        If nData = 1 Then
            chkTurn1.Checked = True
            grpTurn1.Enabled = True
        Else
            chkTurn1.Checked = False
            grpTurn1.Enabled = False
        End If

        RefreshList()
        RefreshListParam()

        ' operateIndexNo starts at 0, matching indexNo 0 chosen in load.
        UnitDataN("operateIndexNo") = 0

        ' The three scroll controls take their values straight from unit data, so each stored
        ' value has to fall within that control's range.
        vsCorr.Value = UnitDataN("lowerCorrelation")
        vsRCand.Value = UnitDataN("roughCandidate")
        vsDCand.Value = UnitDataN("detailCandidate")

    End Sub
#End Region

#Region "その他"
    ' ************************************************************
    '	関数名	: cbAllSet_CheckStateChanged
    '	機能概要	: パラメータ確認セットイベント処理
    '				  
    '	返り値	: なし
    '	機能説明	: 
    '	備考		: なし
    '************************************************************
    Private Sub cbAllSet_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbAllSet.CheckStateChanged

        ' While all-set is checked, the parameter list is locked and its character label hidden;
        ' unchecking restores both.
        If cbAllSet.Checked = True Then
            listParam.Enabled = False
            lblCharacter.Visible = False
        Else
            listParam.Enabled = True
            lblCharacter.Visible = True
        End If
    End Sub

#End Region
#End Region

End Class
