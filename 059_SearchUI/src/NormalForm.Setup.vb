' Sets up the model search settings dialog: the Load handler clears the shared path globals, gives
' one image window to the figure and coordinate setting controls, then calls InitControl and
' DataLoad before raising bInit. Tab changes are ignored until bInit is set. After that, each tab
' switch moves the shared buttons, image window and zoom control into the selected page,
' reconfigures figsetSetting for that page and picks the sub-image imgMain shows. InitControl
' records the camera format and size in UnitDataN and localizes the texts. OK and Cancel both
' reset dispimagekind to 0, but OK is refused while checkMemory is set.
Imports FZ_IntTypeLib.FIGURE_Constants
Imports FZ_IntTypeLib.CORRELATION_Constants
Imports ImageSysCtrl.ImageFile
Imports ImageSysCtrl.IMchanger
Imports ImageSysCtrl.ImageRecord
Imports ImageSysCtrl.idread
Imports FZ_IntTypeLib


Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '--- ｸﾞﾛｰﾊﾞﾙ変数初期化 ---
        g_gazouDir = ""
        g_ImageFilePath = ""
        g_UserFilePath = ""
        g_PrjFileName = ""
        ' bColorVGA is cleared here because InitControl only ever sets it to True.
        bColorVGA = False

        '--- 表示倍率(初期=-1:全体表示) ---
        imgMain.magnification = -1    'ｱﾌｨﾝ用(-1) 2013 09 05

        '--- 表示画像(初期=0:全体表示)
        UnitDataN("dispimagekind") = 0
        ' Starting at sub-image 1 matches what the tab 0 branch of tcNormal_SelectedIndexChanged
        ' selects.
        imgMain.subNo = 1     'ｱﾌｨﾝ用(0)  2013 09 05

        '--- 設定画像指定 ---
        imgMain.unitNo = unitNo

        '--- ｺﾝﾄﾛｰﾙに設定画像を設定 ---
        figsetSetting.ImageWindow = imgMain
        ' All three setting controls share imgMain, so whatever they draw appears in the same
        ' image window.
        stdsetPos.ImageWindow = imgMain
        stdsetRefPos.ImageWindow = imgMain

        ' InitControl fills in labels, limits and the camera size before DataLoad runs.
        InitControl()

        '--- TabControlを操作する「TabSwitchButton」と関連づける ---
        tsbNormal.TabControl = tcNormal

        DataLoad()

        ' bInit is raised last, so tab change events fired while the TabSwitchButton is bound or
        ' while DataLoad runs are ignored by tcNormal_SelectedIndexChanged.
        bInit = True

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'ユーザーによるＯＫボタン押下処理
        Dim strMsg As String
        Dim strTitle As String
        ' While checkMemory is nonzero, the four-line message is shown and the dialog stays open
        ' with no DialogResult set.
        If UnitDataN("checkMemory") Then
            strMsg = GetText("MessageMemoryNG1") + vbNewLine +
                     GetText("MessageMemoryNG2") + vbNewLine +
                     GetText("MessageMemoryNG3") + vbNewLine +
                     GetText("MessageMemoryNG4")
            strTitle = GetText("MsgboxTitle")
            FZ_CustomControl.MessageDialog.Show(strMsg, strTitle, MessageBoxButtons.OK)
            Exit Sub
        End If

        ' dispimagekind is reset on both the OK and Cancel paths, so the display kind returns to 0
        ' whichever way the dialog closes.
        UnitDataN("dispimagekind") = 0

        '--- DialogResult=OKにする ---
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        '--- ダイアログを閉じる ---
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel does no memory check, so the dialog can always be closed this way.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'ユーザーによるキャンセルボタン押下処理
        UnitDataN("dispimagekind") = 0

        '--- DialogResult=Cancelにする ---
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        '--- ダイアログを閉じる ---
        Me.Close()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        '--- ヘルプ ---
        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)
    End Sub

    '-------------------------------------------------------------------------------
    '   機能　: タブコントロールの選択インデックスが変更された様に見える時発生イベント
    '   備考　: 
    '   変更履歴　:　2013/01/21　新規作成
    '-------------------------------------------------------------------------------
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim iSel As Integer
        Dim pt As Point

        If Not (bInit) Then
            Exit Sub
        End If

        iSel = tcNormal.SelectedIndex
        ' SelectedIndex is -1 when no page is selected. In that case nothing is moved, and Case
        ' Else shows sub-image 0.
        If iSel >= 0 Then
            '--- コントロール関連付け(親だけ、天下りで子も移動） ---
            tcNormal.TabPages(iSel).Controls.Add(btnOK)
            tcNormal.TabPages(iSel).Controls.Add(btnCancel)
            tcNormal.TabPages(iSel).Controls.Add(btnHelp)
            tcNormal.TabPages(iSel).Controls.Add(imgMain)
            tcNormal.TabPages(iSel).Controls.Add(zoomMain)
        End If

        Select Case iSel
            Case 0
                '--- コントロール関連付け(親だけ、天下りで子も移動） ---
                tcNormal.TabPages(iSel).Controls.Add(figsetSetting)

                ' On tab 0, figsetSetting sits lower on the page and allows up to 8 figures,
                ' deletion and OR/NOT, using data ident 0.
                pt.X = 13
                pt.Y = 237
                figsetSetting.Location = pt
                figsetSetting.DeleteDisable = False
                figsetSetting.FigureMax = 8

                figsetSetting.DataIdentNum_Figure = 0
                figsetSetting.OrNotEnabled = True

                ' When the button shows the ModelDispEnd text, model display is active, so figure
                ' editing is locked until it ends.
                If btnModelDisp.Text = GetText("ModelDispEnd") Then
                    figsetSetting.Enabled = False
                Else
                    figsetSetting.Enabled = True
                End If

                If bDataChange Then
                    figsetSetting.CautionMessage = GetText("Message1")
                    figsetSetting.Caution()
                Else
                    figsetSetting.CautionMessage = ""
                End If

                ' With no figures, the control switches to edit mode and model display is
                ' disabled. Otherwise CheckExistModelData decides whether the not-saved message
                ' shows and whether Delete and Model display are enabled.
                If figsetSetting.FigCount = 0 Then
                    figsetSetting.SwitchEditMode()
                    btnModelDisp.Enabled = False
                Else
                    If Not CheckExistModelData() Then
                        lblModelRegMes.Visible = True
                        btnDel.Enabled = False
                        btnModelDisp.Enabled = False
                    Else
                        lblModelRegMes.Visible = False
                        btnDel.Enabled = True
                        btnModelDisp.Enabled = True
                    End If
                End If

                '--- 表示画像(1固定) ---
                imgMain.subNo = 1

            Case 1
                '--- コントロール関連付け(親だけ、天下りで子も移動） ---
                tcNormal.TabPages(iSel).Controls.Add(figsetSetting)
                ' Tab 1 reuses the same figsetSetting near the top of the page for a single
                ' figure, with no delete and no OR/NOT, under data ident 1. Here it is always
                ' enabled and shows no caution.
                pt.X = 13
                pt.Y = 15
                figsetSetting.Location = pt
                figsetSetting.DeleteDisable = True
                figsetSetting.FigureMax = 1

                figsetSetting.DataIdentNum_Figure = 1
                figsetSetting.OrNotEnabled = False

                figsetSetting.Enabled = True
                figsetSetting.CautionMessage = ""

                '--- 表示画像(0固定) ---
                imgMain.subNo = 0

            Case 2
                '--- 表示画像(2固定) ---
                imgMain.subNo = 2

            ' Tab 4 refreshes the multiple-output parameter state before showing sub-image 3. Tab
            ' 3 and any other index fall to Case Else and sub-image 0.
            Case 4
                UpdateMultiParamState()
                '--- 表示画像(3固定) ---
                imgMain.subNo = 3

            Case Else

                '--- 表示画像(0固定) ---
                imgMain.subNo = 0
        End Select

        '--- 再表示 ---
        imgMain.Refresh()

    End Sub

    Private Sub InitControl()
        Dim srcw As Integer
        Dim srch As Integer
        Dim ret As Integer

        Dim isColor As Boolean = False

        ' The raw format code is stored for later use, and only CFMT_RGB_COLOR counts as a color
        ' camera.
        ret = GetImageFormat(0)
        UnitDataN("cameraColor") = ret
        If ret = CAM_FORMAT.CFMT_RGB_COLOR Then
            isColor = True
        End If

        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")
        grpTotalJudge.TitleText = GetText("Reflect")
        TabPage2.Text = GetText("OutputParam")
        lblSerchX.Text = GetText("SearchX")
        lblSerchY.Text = GetText("SearchY")
        lblSerchAngle.Text = GetText("SearchAngle")
        LabelEx3.Text = GetText("Correlation")
        grpJudgeCondition.TitleText = GetText("JudgeCond")
        TabPage1.Text = GetText("MessureParam")
        grpPos.TitleText = GetText("DetectionCood")
        tabMenu3.Text = GetText("DetectionPoint")
        grpRefPos.TitleText = GetText("RefCoordSet")
        btnMeasureRef.Text = GetText("MeasureRef")
        TabPage3.Text = GetText("RefPos")

        tabMenu2.Text = GetText("RegionSet")

        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        ' This is only an initial caution text; the tab 0 branch sets or clears it on each switch.
        figsetSetting.CautionMessage = GetText("Message1")
        tabMenu1.Text = GetText("ModelRegist")
        btnModelDisp.Text = GetText("ModelDisp")
        btnReRegist.Text = GetText("ModelReregist")
        lblSearchMode1.Text = GetText("CullNum")
        lblSearchMode2.Text = GetText("CullNum")
        rdoSou1.Text = GetText("CR")
        rdoSou2.Text = GetText("CR")
        rdoKei1.Text = GetText("PT")
        rdoKei2.Text = GetText("PT")

        grpTurn1.TitleText = GetText("Rotation")
        grpTurn2.TitleText = GetText("Rotation")
        lblTurnRange1.Text = GetText("RotationAngle")
        lblTurnRange2.Text = GetText("RotationAngle")
        chkSerch.Text = GetText("Robust")
        chkSubPic.Text = GetText("SubPix")
        lblSeido1.Text = GetText("Precision")
        lblAntei2.Text = GetText("Stability")
        lblHighSpeed1.Text = GetText("HighSp")
        lblHighSpeed1A.Text = GetText("HighSp")       'ｱﾌｨﾝ用追加 2013 09 04
        lblHighSpeed2.Text = GetText("HighSp")
        lblHighSeido1.Text = GetText("HighPrecision")
        lblStab2.Text = GetText("Stab")
        lblAntei1.Text = GetText("Stability")
        lblStab.Text = GetText("Stab")
        lblCandidateLv.Text = GetText("CandidateLv")
        chkMakeModel.Text = GetText("MakeModel")
        chkMulti.Text = GetText("MultipleOutput")
        lblDetailLv.Text = GetText("DetailLv")
        lblSearchNum.Text = GetText("SearchNum")
        lblSort.Text = GetText("Sort")
        lblSearchNo.Text = GetText("SearchNo")
        lblMeassurement.Text = GetText("MeasureMsg")
        btnMeassure.Text = GetText("Measure")
        lblChopAngle.Text = GetText("ChoppingAngle")

        grpPanelPage1.TitleText = GetText("ModelParam")
        grpPanelPage2.TitleText = GetText("ModelParam")
        GroupPanel2.TitleText = GetText("MeasureCond")
        grpImageRegist.TitleText = GetText("ModelRegImage")
        lblModelRegMes.Text = GetText("ModelNoSaveMessage")
        btnDel.Text = GetText("Del")


        '--- キャリブレーションモードサポート ---
        coorsetpos.CalibrationModeSupport = True

        '--- スクロールモードサポート ---
        coorsetpos.ScrollModeSupport = True

        grpPanelPage1.Location = New Point(13, 5)
        grpPanelPage2.Location = New Point(13, 5)

        '--- CODE STANDARD CORRECT  2013-10-15
        With limTurnRange1
            ' Rotation range and search angle are both limited to -180 through 180.
            .MaxValue = 180
            .MinValue = -180
        End With

        With limSerchX
            ' Search X and Y accept -99999.9999 through 99999.9999.
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With

        With limSerchY
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With

        With limSerchAngle
            .MaxValue = 180
            .MinValue = -180
        End With

        With cmbSort
            ' Items are cleared first so a repeated call does not duplicate them. The add order
            ' fixes the indices: 0 CAsc, 1 CDesc, 2 XAsc, 3 XDesc, 4 YAsc, 5 YDesc.
            .Items.Clear()
            .Items.Add(GetText("CAsc"))
            .Items.Add(GetText("CDesc"))
            .Items.Add(GetText("XAsc"))
            .Items.Add(GetText("XDesc"))
            .Items.Add(GetText("YAsc"))
            .Items.Add(GetText("YDesc"))
        End With

        '--- ｻｰﾁ用の領域登録数を設定 ---
        figsetSetting.FigureMax = 8
        figsetSetting.OrNotEnabled = True

        '--- 画像サイズ取得、名前付きでデータテーブルに記録 ---
        ret = GetImageSize(0, srcw, srch)

        ' A return of 0 means the size was read. For example, a color camera at 640x480 sets
        ' bColorVGA, while a color camera at 1280x960 or a monochrome camera at 640x480 leaves it
        ' False.
        If ret = 0 Then
            '--- 正常取得  2013-10-15
            UnitDataN("cameraWidth") = srcw
            UnitDataN("cameraHeight") = srch

            '--- フラグを立てる  2013-10-15
            If (isColor = True And (srcw = 640 And srch = 480)) Then      '成立ならば
                bColorVGA = True
            Else
            End If
        Else
            '--- エラーならば  2013-10-15
            '-----------------------------------------------
            '  ||  カラーカメラはＶＧＡ（６４０Pix*４８０Pix）しかサポートしていない 
            '  ||  固定値を使用する
            srcw = 640
            ' On failure, 640x480 is recorded as the camera size, but bColorVGA is not raised even
            ' for a color camera.
            UnitDataN("cameraWidth") = srcw
            srch = 480
            UnitDataN("cameraHeight") = srch

        End If

        ' Re-registration stays disabled when the controls are first set up.
        btnReRegist.Enabled = False

    End Sub
End Class
