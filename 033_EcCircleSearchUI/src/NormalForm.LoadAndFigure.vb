' Sets up and drives the circle search settings dialog. On load it configures the controls, sets
' their texts from GetText, reads the image size and colour format, and fills the result labels
' and the model figure from unitDataN and GetUnitFigure. The one figsetSetting control is shared
' by the tabs: each tab change moves the common buttons, the image window and the figure control
' to the selected page, and points the figure control at the model, the region or figure 4. Figure
' events compare the control's figure with the stored unit figure through CheckFigureRegister and
' then return the control to the model figure. Tab changes take effect only after Load sets bInit.
Imports System.Math

Imports FZ_CustomControl

Imports ProcItemForm
Imports FZ_FormBase


Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm


#Region "フォームロードイベント"
    ''' <summary>
    ''' <para>機能：フォームロードイベント</para>
    ''' <para>備考：</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' コントロール初期化
        Call InitControl()

        ' データ表示＆読込
        Call DataLoad()

        ' 再設定フラグをOFFに初期化
        unitDataN("remodel") = 0

        ' Set last, after InitControl and DataLoad have run, so any tab change raised while the
        ' form is still filling its controls is ignored by tcNormal_SelectedIndexChanged.
        bInit = True

    End Sub
#End Region

#Region "OKボタンクリックイベント"
    ''' <summary>
    ''' <para>機能：OKボタンクリックイベント</para>
    ''' <para>備考：</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close so a caller waiting on ShowDialog receives OK.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
#End Region

#Region "キャンセルボタンクリックイベント"
    ''' <summary>
    ''' <para>機能：キャンセルボタンクリックイベント</para>
    ''' <para>備考：</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Same pattern as OK, so the caller receives Cancel and can tell the two buttons apart.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "ヘルプボタンクリックイベント"
    ''' <summary>
    ''' <para>機能：ヘルプボタンクリックイベント</para>
    ''' <para>備考：</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' フォームベース側のヘルプ起動(親クラス)
        Call ShowHelp(HELPFILE)
    End Sub
#End Region


#Region "タブページ変更イベント"
    ''' <summary>
    ''' <para>機能：タブページ変更イベント</para>
    ''' <para>備考：</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' Guards against SelectedIndexChanged firing during initialisation, before the shared
        ' controls are fully configured.
        If bInit = False Then
            Exit Sub
        End If
        Dim intTabIndex As Integer

        ' SelectedIndex is -1 when no page is selected, so the Add calls below are skipped in that
        ' case and the Select Case falls through to Case Else.
        intTabIndex = tcNormal.SelectedIndex
        '//各タブページにコントロールを貼付け
        If intTabIndex >= 0 Then
            '//OK,CancelButton

            tcNormal.TabPages(intTabIndex).Controls.Add(Me.btnOK)
            ' A WinForms control has only one parent, so each Add moves these shared buttons off
            ' the previously selected page and onto this one.
            tcNormal.TabPages(intTabIndex).Controls.Add(Me.btnCancel)
            tcNormal.TabPages(intTabIndex).Controls.Add(Me.btnHelp)
            ' imgMain and zoomMain move with the page for the same reason, so one image window
            ' serves every tab.
            tcNormal.TabPages(intTabIndex).Controls.Add(Me.imgMain)

            tcNormal.TabPages(intTabIndex).Controls.Add(Me.zoomMain)
        End If

        Select Case intTabIndex
            ' On the model tab the figure control is put back into grpModelRegist. EdgeDisp or
            ' ModelDisp is chosen by iRegistMode, and neither runs for any other mode value.
            Case MODELREG_TAB 'FIGSET
                '再設定フラグをOFFにする
                unitDataN("remodel") = 0

                Me.grpModelRegist.Controls.Add(Me.figsetSetting)
                Me.figsetSetting.DeleteDisable = False
                If iRegistMode = EDGE_MODE Then
                    Call EdgeDisp()
                ElseIf iRegistMode = MODELREG_MODE Then
                    Call ModelDisp()
                End If
            ' The same figsetSetting control is moved onto this page at a fixed position and
            ' pointed at the search region figure. Deleting the figure is turned off here, while
            ' the model tab allows it.
            Case AREASET_TAB 'REFFIG
                Me.tcNormal.TabPages(intTabIndex).Controls.Add(Me.figsetSetting)
                Me.figsetSetting.Location = New Point(13, 15)
                Me.figsetSetting.DeleteDisable = True
                Me.figsetSetting.FigureKind = 3
                Me.figsetSetting.FigureMax = 1
                Me.imgMain.subNo = 0
                Me.figsetSetting.DataIdentNum_Figure = FIGURE_NO_REGION
                Me.figsetSetting.Enabled = True
                Me.figsetSetting.NotOnlyFigureEnabled = False
                Me.figsetSetting.OrNotEnabled = False

            Case COLOR_TAB 'SERIES
                ' The colour reference control draws on the shared image window. The four colour
                ' controls below are enabled together only when chkColorUmu is checked.
                Me.colsetReference.ImageWindow = imgMain
                If Me.chkColorUmu.Checked = True Then
                    Me.chkForeColor.Enabled = True
                    Me.chkBakColor.Enabled = True
                    Me.ColorSetControl1.Enabled = True
                    Me.colsetReference.Enabled = True
                Else
                    Me.chkForeColor.Enabled = False
                    Me.chkBakColor.Enabled = False
                    Me.ColorSetControl1.Enabled = False
                    Me.colsetReference.Enabled = False
                End If

                Me.imgMain.subNo = 0

            ' subNo 4 is set on the image window for this tab. The figure control is pointed back
            ' at the model figure before FigCount is read.
            Case MEASSURE_TAB 'ADVANCED
                Me.imgMain.subNo = 4
                Me.figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
                ' With no figure counted, every measurement group and the measure button are
                ' hidden and lblWarning is shown instead. With a figure, the single or multi
                ' search radio button decides which condition group is visible.
                If Me.figsetSetting.FigCount > 0 Then
                    Me.grpSearchType.Visible = True
                    Me.lblWarning.Visible = False
                    Me.grpCircleType.Visible = True
                    Me.grpJudgeCondition.Visible = True
                    Me.btnMeassure.Visible = True
                    Me.lblMeassurement.Visible = True

                    If Me.rdoMultiSearch.Checked = True Then
                        Me.grpMeasureCondition2.Visible = True
                        Me.grpMeasureCondition1.Visible = False
                    Else
                        Me.grpMeasureCondition2.Visible = False
                        Me.grpMeasureCondition1.Visible = True
                    End If
                Else
                    Me.grpSearchType.Visible = False
                    Me.lblWarning.Visible = True
                    Me.grpMeasureCondition1.Visible = False
                    Me.grpMeasureCondition2.Visible = False
                    Me.grpCircleType.Visible = False
                    Me.grpJudgeCondition.Visible = False
                    Me.btnMeassure.Visible = False
                    Me.lblMeassurement.Visible = False

                End If

                ' Each grouping distance input follows its own advanced setting checkbox.
                If Me.chkAdvancedSetting1.Checked = True Then
                    Me.ValgroupingDistance1.Enabled = True
                Else
                    Me.ValgroupingDistance1.Enabled = False
                End If

                If Me.chkAdvancedSetting2.Checked = True Then
                    Me.ValgroupingDistance2.Enabled = True
                Else
                    Me.ValgroupingDistance2.Enabled = False
                End If

                ' Circle type is shown for cameraColor 1 and hidden for 2. Any other value leaves
                ' the visibility from the block above.
                If unitDataN("cameraColor") = 1 Then
                    Me.grpCircleType.Visible = True
                ElseIf unitDataN("cameraColor") = 2 Then
                    Me.grpCircleType.Visible = False
                End If

                ' setRadius is written by CheckFigureRegister from word 4 of the control's figure,
                ' so the radius box shows the last radius taken from a matching figure.
                Me.ValRadius1.Value = unitDataN("setRadius")


            Case Else
                imgMain.subNo = 0
        End Select

        Me.imgMain.Refresh()
    End Sub
#End Region

#Region "コントロール初期化"
    ''' <summary>
    ''' <para>機能：コントロール初期化処理</para>
    ''' <para>備考：</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()
        ' Prepares the shared image window for unit Me.unitNo and binds the figure and reference
        ' position controls to it, so all of them draw on one image.
        imgMain.magnification = -1
        imgMain.unitNo = Me.unitNo

        figsetSetting.ImageWindow = imgMain
        figsetSetting.CircleMode = 0
        stdsetRefPos.ImageWindow = imgMain

        '常にカラー値をセットする
        Me.unitDataN("cameraColor") = GetImageFormat(0)

        'タグによる色設定タブの表示を初期化
        Me.TabMenu3.Tag = "COLOR"

        'コントロールテキスト対応付
        Me.lblSerchX.Text = GetText("SearchX")
        ' Each label and button text comes from GetText by key, so changing a key changes the text
        ' shown without touching the layout.
        Me.lblSerchY.Text = GetText("SearchY")
        Me.lblAngle.Text = GetText("SearchAngle")
        Me.grpJudgeCondition.TitleText = GetText("JudgeCondition")
        Me.tabMenu4.Text = GetText("MeassurePram")
        Me.GroupPanel3.TitleText = GetText("RefCoordSet")
        Me.btnMeasureRef.Text = GetText("MeasureRef")
        Me.tabMenu2.Text = GetText("RefPos")
        Me.LabelEx2.Text = GetText("MaskSize")
        Me.LabelEx3.Text = GetText("EdgeLevel")
        Me.grpEdgeSetting.TitleText = GetText("EdgeextractionSet")
        Me.TabMenu3.Text = GetText("ColorSetting")
        Me.btnOK.Text = GetText("OK")
        Me.btnCancel.Text = GetText("Cancel")
        Me.btnHelp.Text = GetText("Help")
        Me.figsetSetting.CautionMessage = GetText("Message1")
        Me.lblWarning.ForeColor = Color.Red
        Me.lblWarning.Text = GetText("Message5")
        Me.tabMenu1.Text = GetText("CircleSet")
        Me.lblCorr.Text = GetText("Evaluation1")
        Me.lblAngle.Text = GetText("SearchAngle")
        Me.tabMenu5.Text = GetText("OutPutPram")
        Me.grpTotalJudge.TitleText = GetText("Reflect")
        Me.rdoDo.Text = GetText("Do")
        Me.rdoUndo.Text = GetText("DoNot")
        Me.grpModelMask.TitleText = GetText("ModelMask")
        Me.lblMaskArea.Text = GetText("ModelMaskMes")
        Me.btnModelMaskEdit.Text = GetText("Edit")
        Me.grpModelDel.TitleText = GetText("ModelErase")
        Me.lblModelEraseMes.Text = GetText("ModelEraseMes")
        Me.btnEdgeDelEdit.Text = GetText("Edit")
        Me.rdoTurnOn.Text = GetText("ON")
        Me.rdoChangeOn.Text = GetText("ON")
        Me.rdoChangeOFF.Text = GetText("OFF")
        Me.TabPage1.Text = GetText("AriaSet")
        Me.lblMeassurement.Text = GetText("MeasureMsg")
        Me.btnMeassure.Text = GetText("Measure")
        Me.grpReference.TitleText = GetText("ColorSetting")
        Me.chkColorUmu.Text = GetText("ColorSetting")
        Me.chkForeColor.Text = GetText("CircleColor")
        Me.chkBakColor.Text = GetText("BackgroundColor")

        Me.grpSearchType.TitleText = GetText("SearchType")
        Me.rdoSingleSearch.Text = GetText("SingleSearch")
        Me.rdoMultiSearch.Text = GetText("MultiSearch")
        Me.grpMeasureCondition1.TitleText = GetText("MeasureCond")
        Me.grpMeasureCondition2.TitleText = GetText("MeasureCond")
        Me.lblCandidateLv.Text = GetText("CandidateLv")
        Me.lblSortType.Text = GetText("SortType")
        Me.lblSearchNum.Text = GetText("SearchCount")
        Me.lblGroupingDistance1.Text = GetText("GroupingDistance")
        Me.lblGroupingDistance2.Text = GetText("GroupingDistance")
        Me.grpAdvancedSetting1.TitleText = GetText("AdvancedSetting")
        Me.grpAdvancedSetting2.TitleText = GetText("AdvancedSetting")
        Me.grpCircleType.TitleText = GetText("CircleColor")
        Me.rdoCircleType0.Text = GetText("Both")
        Me.rdoCircleType1.Text = GetText("White")
        Me.rdoCircleType2.Text = GetText("Black")
        Me.grpDisplaySetting.TitleText = GetText("DisplaySetting")
        Me.lblDisplayKind.Text = GetText("DispParam")
        Me.rdoDispNone.Text = GetText("DispNone")
        Me.rdoRadius.Text = GetText("Radius0")
        Me.rdoCorr.Text = GetText("Evaluation")
        Me.lblRadius1.Text = GetText("Radius1")
        Me.lblRadius2.Text = GetText("Radius1")
        Me.lblCircleWidth1.Text = GetText("CircleWidth")
        Me.lblCircleWidth2.Text = GetText("CircleWidth")

        ' Items are cleared before adding so a repeated call does not duplicate them. Index 0 to 7
        ' map in order to X, Y, evaluation and radius, each ascending then descending, for any
        ' code reading SelectedIndex.
        Me.cmbSortCondition.Items.Clear()
        Me.cmbSortCondition.Items.Add(GetText("XAsc"))
        Me.cmbSortCondition.Items.Add(GetText("XDesc"))
        Me.cmbSortCondition.Items.Add(GetText("YAsc"))
        Me.cmbSortCondition.Items.Add(GetText("YDesc"))
        Me.cmbSortCondition.Items.Add(GetText("EvoAsc"))
        Me.cmbSortCondition.Items.Add(GetText("EvoDesc"))
        Me.cmbSortCondition.Items.Add(GetText("RadAsc"))
        Me.cmbSortCondition.Items.Add(GetText("RadDesc"))

        Me.btnEdge.Text = GetText("Edgeextraction")

        lblMeasAngle.Text = ""
        lblMeasSearchX.Text = ""
        lblMeasSearchY.Text = ""


        ' サーチ図形番号を初期化
        Me.iSerchFigNo = FIGURE_NO_MODEL
        ' Search figure numbers start at the model figure and at figure 4, the same values that
        ' btnEdit_Click and btnSmallEdit_Click set again.
        Me.iSmallSerchFigNo = 4

        Dim maxCX As Integer
        Dim maxCY As Integer

        ' コントロール初期化
        With sldEdgeLevel
            ' The edge level slider takes whole values 0 to 255.
            .DecimalDigits = 0
            .MaxValue = 255
            .MinValue = 0
        End With
        With limSerchX
            ' Search X and Y allow four decimals in the range -99999.9999 to 99999.9999, so for
            ' example 12.5 is kept as 12.5000.
            .DecimalDigits = 4
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With
        With limSerchY
            .DecimalDigits = 4
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With
        With limCorr
            ' The evaluation limit is a whole number from 0 to 100.
            .DecimalDigits = 0
            .MaxValue = 100
            .MinValue = 0
        End With
        With limRadius
            ' The radius limit is non-negative with four decimals, while ValRadius1 and ValRadius2
            ' below take whole values 1 to 9999.
            .DecimalDigits = 4
            .MaxValue = 99999.9999
            .MinValue = 0
        End With
        With limNum
            .DecimalDigits = 0
            ' The count limit allows 0 to 256 as whole numbers.
            .MaxValue = 256
            .MinValue = 0
        End With
        With Me.ValgroupingDistance1
            ' Both grouping distances accept integers 1 to 10, so 0 cannot be entered.
            .DecimalDigits = 0
            .MaxValue = 10
            .MinValue = 1
        End With
        With Me.ValgroupingDistance2
            .DecimalDigits = 0
            .MaxValue = 10
            .MinValue = 1
        End With
        With Me.ValRadius1
            .DecimalDigits = 0
            .MaxValue = 9999
            .MinValue = 1
        End With
        With Me.ValRadius2
            .DecimalDigits = 0
            .MaxValue = 9999
            .MinValue = 1
        End With
        With Me.ValCirclewidth1
            .DecimalDigits = 0
            .MaxValue = 9999
            .MinValue = 1
        End With
        With Me.ValCirclewidth2
            .DecimalDigits = 0
            .MaxValue = 9999
            .MinValue = 1
        End With

        ' エッジツール無効
        grpEdge.Visible = False

        ' The coordinate position control is given calibration and scroll support.
        coorsetpos.CalibrationModeSupport = True
        coorsetpos.ScrollModeSupport = True

        ' The figure control starts on kind 3, which the file's own comments call the auto figure.
        ' It allows one figure and is bound to the model figure; the handlers below restore this
        ' same setup.
        figsetSetting.FigureKind = 3
        figsetSetting.FigureMax = 1
        figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
        figsetSetting.NotOnlyFigureEnabled = False 'モデルの時にTrue

        ' 画像サイズを取得
        If 0 = GetImageSize(0, maxCX, maxCY) Then
            ' GetImageSize returning 0 means the real camera size is stored; otherwise 640 by 480
            ' is stored, so cameraWidth and cameraHeight always hold a value.
            Me.unitDataN("cameraWidth") = maxCX
            Me.unitDataN("cameraHeight") = maxCY
        Else
            maxCX = 640
            maxCY = 480
            Me.unitDataN("cameraWidth") = maxCX
            Me.unitDataN("cameraHeight") = maxCY
        End If
        ' The reference position limits are fixed at 0 to 9999 and do not follow the camera size
        ' read above.
        stdsetRefPos.MinX = 0
        stdsetRefPos.MinY = 0
        stdsetRefPos.MaxX = 9999
        stdsetRefPos.MaxY = 9999

        ' Links the toolbar to the tab control so both switch the same pages.
        tsbNormal.TabControl = tcNormal    'ツールバー用


        ' Condition group 1 is the one visible by default; the measure tab switches between the
        ' two groups according to rdoMultiSearch.
        Me.grpMeasureCondition2.Visible = False

    End Sub
#End Region

#Region "データ表示・読込"
    ''' <summary>
    ''' <para>機能：データ表示・読込処理</para>
    ''' <para>備考：</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataLoad()

        'データの各コントロールへの表示を行う
        '計測データ値をセット
        Me.lblMeasSearchX.Text = Format(Me.unitDataN("positionX"), "0.0000")
        ' The "0.0000" format gives four decimals, for example 3.5 shows as 3.5000, and the search
        ' count uses "0", a whole number.
        Me.lblMeasSearchY.Text = Format(Me.unitDataN("positionY"), "0.0000")
        Me.lblMeassureCorr.Text = Format(Me.unitDataN("evoluation"), "0.0000")
        ' lblMeasAngle receives the stored radius value, and btnMeassure_Click fills it the same
        ' way.
        Me.lblMeasAngle.Text = Format(Me.unitDataN("radius"), "0.0000")
        Me.lblMeasureSearchNum.Text = Format(Me.unitDataN("searchCount"), "0")

        Dim figureData(0) As Integer
        Dim figureKind As Integer
        ' figureData is passed with a single element and its first word is read afterwards to
        ' decide whether edit mode is entered.
        GetUnitFigure(FIGURE_NO_MODEL, figureKind, figureData)

        ' SwitchEditMode is called only when the upper 16 bits of the first word are zero. The upper
        ' 16 bits hold the item count (zero means no figure registered); the low 16 bits hold the
        ' record's byte length.
        If (figureData(0) And &HFFFF0000) = 0 Then

            ' The low-16-bit test in CheckFigureRegister reads the same first word, so both places
            ' depend on one layout for it.
            figsetSetting.SwitchEditMode() ' 内部でSetFigEditMode(・・).setFigureDataを呼び出す
        End If

        ' Figure 4 is read with the same variables after the model figure, so figureKind and
        ' figureData now hold figure 4's values.
        GetUnitFigure(4, figureKind, figureData)
    End Sub
#End Region

    ''' <summary>
    ''' After a cancelled edit on the model tab, the search number and the figure control are put
    ''' back on the model figure with one auto figure, and btnEdge is shown again.
    ''' </summary>
    Private Sub figsetSetting_FigureCanceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureCanceled
        Dim tabNo As Integer
        tabNo = tcNormal.SelectedIndex

        If tabNo = MODELREG_TAB Then
            Dim figureDataTmp(0) As Integer
            Dim figureKind As Integer

            ' The model figure is read into a local array that the lines below do not consult.
            GetUnitFigure(FIGURE_NO_MODEL, figureKind, figureDataTmp)

            '常にモデルのサーチをオート図形のみに制限する
            iSerchFigNo = FIGURE_NO_MODEL
            figsetSetting.FigureKind = 3 'オート図形
            figsetSetting.FigureMax = 1
            figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
            figsetSetting.NotOnlyFigureEnabled = False
            Me.imgMain.subNo = 0
            Me.btnEdge.Visible = True
            Me.imgMain.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Applies a figure edit made with the mouse. On the region tab only the stored region is
    ''' checked. On the model and measure tabs the stored reference position is also reloaded and
    ''' the control is reset to the model figure.
    ''' </summary>
    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged
        Dim tabNo As Integer
        Dim figureData() As Integer
        Dim figureKind As Integer

        tabNo = tcNormal.SelectedIndex
        If tabNo = AREASET_TAB Then
            'サーチ範囲をの座標設定
            Call CheckFigureRegister(FIGURE_NO_REGION, figsetSetting, GetText("Message4"))
        ElseIf tabNo = MODELREG_TAB Or tabNo = MEASSURE_TAB Then
            ' The array starts with one element for GetUnitFigure, as in DataLoad.
            ReDim figureData(0)

            unitDataN("autoReference") = False

            ' 基準位置を読み込み
            stdsetRefPos.StopChangeEvent = True
            ' StopChangeEvent brackets the two assignments and is turned off again right after, so
            ' later changes to the reference position behave as before.
            stdsetRefPos.PositionX = unitDataN("referencePosX")
            stdsetRefPos.PositionY = unitDataN("referencePosY")
            stdsetRefPos.StopChangeEvent = False

            ' iSerchFigNo is used here and then set back to the model figure below, so any other
            ' figure number set beforehand only affects this check.
            Call CheckFigureRegister(iSerchFigNo, figsetSetting, GetText("Message2")) 'マウスで変更時

            Call GetUnitFigure(FIGURE_NO_MODEL, figureKind, figureData)

            If (figureData(0) And &HFFFF0000) = 0 Then
                'ここの中で量子化されたデータが全てコピーされてしまう
                figsetSetting.SwitchEditMode() ' 内部でSetFigEditMode(・・).setFigureDataを呼び出す
            Else
                ' ここに来ることは今のところないと思われるが、まず１回目のSetFigEditModeで
                ' データが無い場合は図形が作成されたはず→再び取り出し
                Call GetUnitFigure(FIGURE_NO_MODEL, figureKind, figureData)
            End If
            'サーチインデックスを切り戻す
            iSerchFigNo = FIGURE_NO_MODEL
            'この後モデル図形のコントロールの範囲を初期化して描画
            figsetSetting.FigureKind = 3
            ' These settings match InitControl, so after every change the control again allows one
            ' auto figure on the model.
            figsetSetting.FigureMax = 1
            figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL 'これは必ず必要
            figsetSetting.NotOnlyFigureEnabled = False
            Me.btnEdge.Visible = True
            Me.imgMain.subNo = 0
            Me.imgMain.Refresh()

        End If

    End Sub
    ''' <summary>
    ''' Only the model tab reacts to a mode change. On other tabs btnEdge keeps its state.
    ''' </summary>
    Private Sub figsetSetting_ModeChanged(ByVal sender As Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figsetSetting.ModeChanged
        'モードが変更された時の処理を書く
        Dim intTabNo As Integer
        Dim figureData() As Integer         '図形データ
        Dim figureKind As Integer

        'タブのindexNoをローカルに保存
        intTabNo = tcNormal.SelectedIndex

        If intTabNo = MODELREG_TAB Then      'タブNoが図形設定のタブ
            ' On the figure tab, btnEdge is disabled only while the figure control is editing
            ' (FigEditMode.Editing).
            If e.Mode = FIGEDITMODE.Editing Then
                Me.btnEdge.Enabled = False
            Else
                Me.btnEdge.Enabled = True
            End If
            ' The array is resized to one element before the model figure is read again, the same
            ' pattern as DataLoad.
            ReDim figureData(0)
            GetUnitFigure(FIGURE_NO_MODEL, figureKind, figureData)

        End If


    End Sub
    Private Sub cmbMaskSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' These handlers only redraw the image window, so the image reflects the new mask size or
        ' edge level at once.
        Me.imgMain.Refresh()
    End Sub

    Private Sub sldEdgeLevel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.imgMain.Refresh()
    End Sub

    Private Sub btnEdgeDelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdgeDelEdit.Click
        ' Retargets the figure control to figure 4 without entering edit mode, unlike
        ' btnSmallEdit_Click, which also calls SwitchEditMode.
        Me.figsetSetting.DataIdentNum_Figure = 4
        Me.figsetSetting.NotOnlyFigureEnabled = False
    End Sub


    Private Sub btnSizeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub BtnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Every figure property is set before SwitchEditMode, so edit mode opens on the model
        ' figure with one auto figure.
        iSerchFigNo = FIGURE_NO_MODEL
        figsetSetting.FigureKind = 3 'オート図形
        figsetSetting.FigureMax = 1
        figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
        figsetSetting.NotOnlyFigureEnabled = False  'シリーズデータを見るためあえて解除状態で行う。
        figsetSetting.SwitchEditMode()

    End Sub

    Private Sub btnSmallEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same sequence as btnEdit_Click, but for figure 4 and iSmallSerchFigNo.
        iSmallSerchFigNo = 4
        figsetSetting.FigureKind = 3 'オート図形
        figsetSetting.FigureMax = 1
        figsetSetting.DataIdentNum_Figure = 4
        figsetSetting.NotOnlyFigureEnabled = False
        figsetSetting.SwitchEditMode()
    End Sub

    ''' <summary>
    ''' Checks the figure held by figsetTarget against unit figure figureNo. The control is
    ''' overwritten only when the byte lengths or the compared words differ.
    ''' </summary>
    Private Sub CheckFigureRegister(ByVal figureNo As Integer, ByRef figsetTarget As FigureSetControl, ByVal message As String)
        ' Ends in one of two ways. If the figures differ, the stored figure is written into the
        ' control and a message is shown. If they match and model data exists, setRadius is
        ' updated from the control's figure.
        Dim eq As Boolean
        Dim figureData() As Integer
        Dim figureDataBefore(0) As Integer

        Dim lengthCurrent As Integer
        Dim lengthBefore As Integer
        Dim figureKind As Integer
        Dim i As Integer

        ' The control's figure is read first, so the comparison is between what is on screen and
        ' what is stored for figureNo.
        figsetTarget.GetFigureData(figureDataBefore)

        ReDim figureData(0)
        GetUnitFigure(figureNo, figureKind, figureData)

        eq = True
        ' The first word of figure data packs two fields. Its low 16 bits, the record's byte
        ' length, are compared; if they are equal, Ceiling(length / 4) words are compared.
        lengthBefore = figureDataBefore(0) And &HFFFF
        ' Example: a length of 40 bytes compares words 0 to 9, and 42 bytes gives 42 / 4 = 10.5
        ' and compares 11 words. Division with / gives a Double, so Ceiling rounds up; a length of
        ' 0 compares nothing and the figures count as equal.
        lengthCurrent = figureData(0) And &HFFFF
        If lengthBefore = lengthCurrent Then
            ' 両者の図形の座標が異なっていないか確認する
            For i = 0 To CInt(Ceiling(lengthCurrent / 4)) - 1
                ' The first differing word ends the loop, since one difference is enough to
                ' overwrite.
                If figureDataBefore(i) <> figureData(i) Then
                    eq = False
                    Exit For
                End If
            Next i
        Else
            ' Different lengths are treated as different figures without comparing any words.
            eq = False
        End If

        If eq = False Then
            ' Figure Kindを上書きされないよう、再設定する
            figsetTarget.FigureKind = figureKind
            ' イベントは起こるが、そうしたイベント発生も、設定値で上書きするための動作
            figsetTarget.SetFigureData(figureData)
            ' メッセージを出力する
            MessageDialog.Show(message, GetText("MsgboxTitle"), System.Windows.Forms.MessageBoxButtons.OK)
        Else
            ' Only when the figures match and CheckExistModelData reports data is word 4 of the
            ' control's figure copied into setRadius, which the measure tab shows in ValRadius1.
            If CheckExistModelData() = True Then
                '再設定処理
                unitDataN("setRadius") = figureDataBefore(4)
            End If
        End If
    End Sub

    Private Sub btnMeassure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassure.Click
        '手動測定処理
        '再設定フラグをOFFにする
        unitDataN("remodel") = 0
        ' Both flags are set to 0 before the labels are redrawn from unitDataN, using the same
        ' formats as DataLoad.
        unitDataN("autoMeasure") = 0
        Me.lblMeasSearchX.Text = Format(Me.unitDataN("positionX"), "0.0000")
        Me.lblMeasSearchY.Text = Format(Me.unitDataN("positionY"), "0.0000")
        Me.lblMeassureCorr.Text = Format(Me.unitDataN("evoluation"), "0.0000")
        Me.lblMeasAngle.Text = Format(Me.unitDataN("radius"), "0.0000")
        Me.lblMeasureSearchNum.Text = Format(Me.unitDataN("searchCount"), "0")
        ' The image window is redrawn after the labels are updated.
        Me.imgMain.Refresh()
    End Sub


End Class
