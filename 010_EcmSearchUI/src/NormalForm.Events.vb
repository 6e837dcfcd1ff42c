' Event handlers for a settings dialog that edits one unit's search model, masks and positions.
' Settings are kept in the shared UnitDataN store, and figure data is read through GetUnitFigure.
' Load runs InitControl first, which sets captions, ranges, camera size and the editor wiring to
' imgMain. It then runs DataLoad, which pushes stored values into the controls, and only after
' both does it set bInit so the tab handler starts working. A single figure editor, figsetSetting,
' serves every tab: buttons, tab changes and editor events each reset its figure ident, figure
' limit and mode, while iSerchFigNo and iSmallSerchFigNo record which ident the next FigureChanged
' registers. A bit test on the first element of a figure's data decides whether mask buttons are
' enabled or editing is forced, and OK writes the size-change choice back to UnitDataN before
' closing.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "グローバル定数"

#End Region

#Region "グローバル変数"

#End Region

#Region "フォームロード時、クローズ時処理"

    '========================================================================================
    '   機能：フォームが表示される前に発生するイベントの処理
    '   引数：sender　：イベントを発生させたオブジェクト
    '         e　　　 ：イベント発生時の状況を格納しているオブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                Handles MyBase.Load

        ' InitControl must run first: it points the figure editor and both position setters at
        ' imgMain and fills cmbUmu, which DataLoad then selects into by index.
        InitControl()                     '各コントロールの初期化
        DataLoad()                        '登録データの表示
        ' bInit is set only after both steps, so tcNormal_SelectedIndexChanged does nothing while
        ' controls are still being built or filled.
        bInit = True


    End Sub


#End Region

#Region "ボタンクリック"

    '========================================================================================
    '   機能：ＯＫボタン押下
    '   引数：sener   　　　　　：イベントを発生させたオブジェクト
    '         e         　　　　：イベント発生時の状況を格納しているオブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click

        '-----------------------------------------------------------------------
        '  設定
        '-----------------------------------------------------------------------
        'サイズ変更

        If chkSizechange.Checked = True Then

            ' Index plus one stores the axis choice and keeps 0 free for "off": XY (index 0) is
            ' stored as 1, X as 2 and Y as 3. DataLoad reverses this by subtracting one.
            UnitDataN("chgsize") = cmbUmu.SelectedIndex + 1
        Else
            ' Zero means size change is off, whatever axis the combo still shows.
            UnitDataN("chgsize") = 0
        End If

        '-----------------------------------------------------------------------
        ' OKボタンをクリックされた状態で終了
        '-----------------------------------------------------------------------
        Me.DialogResult = Windows.Forms.DialogResult.OK

        ' DialogResult is set before closing so the caller sees OK; chgsize is the only value this
        ' handler writes.
        Me.Close()


    End Sub


    '========================================================================================
    '   機能：キャンセルボタン押下
    '   引数：sener   　　　　　：イベントを発生させたオブジェクト
    '         e         　　　　：イベント発生時の状況を格納しているオブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click

        '-----------------------------------------------------------------------
        '  キャンセルボタンをクリックされた状態で終了
        '-----------------------------------------------------------------------
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Closing with Cancel skips the chgsize write that the OK handler performs.
        Me.Close()

    End Sub

    '========================================================================================
    '   機能：ヘルプボタン押下
    '   引数：sener   　　　　　：イベントを発生させたオブジェクト
    '         e         　　　　：イベント発生時の状況を格納しているオブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        ShowHelp(HELPFILE)

    End Sub

#End Region

#Region "タブページ変更イベント"

    '========================================================================================
    '   機能：モードタブ変更
    '   引数：sener   　　　　　：イベントを発生させたオブジェクト
    '         e         　　　　：イベント発生時の状況を格納しているオブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' 初期化前に処理を行うとエラーになる為
        If bInit = False Then Exit Sub

        Dim tabNo As Integer
        tabNo = tcNormal.SelectedIndex

        ' SelectedIndex is -1 when no page is selected, so shared controls move only when a real
        ' page exists. Adding a control to another page's collection re-parents it, so the OK,
        ' Cancel and Help buttons, the image window and the zoom control follow the user from page
        ' to page.
        If tabNo >= 0 Then
            tcNormal.TabPages(tabNo).Controls.Add(Me.btnOK)
            tcNormal.TabPages(tabNo).Controls.Add(Me.btnCancel)
            tcNormal.TabPages(tabNo).Controls.Add(Me.btnHelp)
            tcNormal.TabPages(tabNo).Controls.Add(Me.imgMain)

            tcNormal.TabPages(tabNo).Controls.Add(Me.zoomMain)
        End If

        Select Case tabNo
            'モデル登録,モデル表示
            Case MODELREG_TAB
                ' The editor moves into the model-registration group at y 194, lower than the y 15
                ' used on other tabs. Deletion is re-allowed after the area tab turned it off.
                grpModelRegist.Controls.Add(Me.figsetSetting)
                figsetSetting.Location = New Point(13, 194)
                figsetSetting.DeleteDisable = False

                ' Redraws whichever view the model tab was in, edge or model, as iRegistMode
                ' records it.
                Select Case iRegistMode
                    Case EDGE_MODE
                        EdgeDisp()
                    Case MODELREG_MODE
                        ModelDisp()
                End Select


                '異物修正
            Case ERRMODELREG_TAB
                ' On ERRMODELREG_TAB the editor sits inside grpDeMask; DemodelDisp then redraws
                ' that tab's figures.
                grpDeMask.Controls.Add(Me.figsetSetting)
                figsetSetting.Location = New Point(13, 15)
                figsetSetting.DeleteDisable = False
                DemodelDisp()

                '参照票再登録
            Case AREASET_TAB
                ' The area tab hosts the editor directly on the page rather than inside a group.
                tcNormal.TabPages(tabNo).Controls.Add(Me.figsetSetting)
                figsetSetting.Location = New Point(13, 15)
                ' Only the area-setting tab turns deletion off. Cases 0 and 1 set it back to False
                ' when the user returns.
                figsetSetting.DeleteDisable = True
                figsetSetting.FigureMax = 1
                ' The region figure (FIGURE_NO_REGION) is ident 1 with at most one figure.
                ' CheckFigureRegister in FigureChanged uses the same ident for this tab.
                figsetSetting.DataIdentNum_Figure = FIGURE_NO_REGION
                ' The editor is re-enabled because btnModelDisp_Click disables it during model
                ' display, and the Enabled state would otherwise carry over to this page.
                figsetSetting.Enabled = True
                figsetSetting.NotOnlyFigureEnabled = False
                ' The area tab always draws with subNo 0.
                imgMain.subNo = 0

                '角度シート
            Case DETECTPOINT_TAB
                ' The detection-point tab uses image layer 6 and leaves the figure editor where the
                ' previous tab put it.
                imgMain.subNo = 6


            Case Else
                imgMain.subNo = 0

        End Select

        ' A single redraw after the switch, so imgMain paints with whatever subNo the chosen case
        ' left.
        imgMain.Refresh()

    End Sub
#End Region

#Region "関数宣言"


    '========================================================================================
    '   機能：コントロールの初期化
    '   引数：なし
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub InitControl()

        Dim iwidth As Integer
        Dim iheight As Integer


        imgMain.magnification = -1
        imgMain.unitNo = unitNo

        ' The figure editor and both position setters draw on and take input from the same
        ' imgMain, so all of them share one view.
        figsetSetting.ImageWindow = imgMain
        stdsetSearchPos.ImageWindow = imgMain
        stdsetRefPos.ImageWindow = imgMain

        ' The colour format of image 0 is read and stored on every load, replacing any value saved
        ' in UnitDataN.
        UnitDataN("cameraColor") = GetImageFormat(0)

        '***表示オブジェクトの間隔構造が変わった為下記に変更
        lblSerchX.Text = GetText("SearchX")
        lblSerchY.Text = GetText("SearchY")

        lblCorr.Text = GetText("EcmCorrelation")


        ' Every caption comes from GetText by key. Keys shared by several controls, such as
        ' ModelDisp, Edit, ON and OFF, give those controls identical text.
        grpJudgeCondition.TitleText = GetText("JudgeCondition")
        LabelEx1.Text = GetText("CandidatepointLevel")
        LabelEx4.Text = GetText("ModelCull")
        LabelEx5.Text = GetText("SearchCull")


        GroupPanel2.TitleText = GetText("MeassureCondition")
        tabMenu6.Text = GetText("MeassurePram")


        ''モーター座標値、モデル登録 で使用
        GroupPanel3.TitleText = GetText("RefCoordSet")
        btnMeasureRef.Text = GetText("MeasureRef")

        tabMenu5.Text = GetText("RefPos")

        grpPos.TitleText = GetText("DetectionCood")
        tabMenu4.Text = GetText("DetectionPoint")


        LabelEx2.Text = GetText("MaskSize")
        LabelEx3.Text = GetText("EdgeLevel")

        GroupPanel1.TitleText = GetText("EdgeextractionSet")

        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        figsetSetting.CautionMessage = GetText("Message1")
        ' btnModelDisp's caption doubles as its state: btnModelDisp_Click compares it with
        ' GetText("ModelDisp"), so this caption starts the button in its not-displaying state.
        btnModelDisp.Text = GetText("ModelDisp")
        tabMenu1.Text = GetText("ModelRegist")

        lblMessureAngleTitle.Text = GetText("SearchAngle")
        tabMenu7.Text = GetText("OutPutPram")

        grpTotalJudge.TitleText = GetText("Reflect")
        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")
        lblReduction.Text = GetText("Reduction")

        grpModelMask.TitleText = GetText("ModelMask")
        lblMaskArea.Text = GetText("ModelMaskMes")
        btnModelMaskEdit.Text = GetText("Edit")

        grpModelDel.TitleText = GetText("ModelErase")
        lblModelEraseMes.Text = GetText("ModelEraseMes")
        btnEdgeDelEdit.Text = GetText("Edit")

        grpMeassure.TitleText = GetText("ModelParam")
        rdoTurnOn.Text = GetText("ON")
        rdoTurnOFF.Text = GetText("OFF")
        lblTurnAngle.Text = GetText("RotationAngle")
        lblChopAngle.Text = GetText("ChoppingAngle")
        chkWhiteBlackRev.Text = GetText("Reverse")
        chkSizechange.Text = GetText("Sizechange")
        btnSizeChange.Text = GetText("DetailSet")
        lblOnOff.Text = GetText("ONOFF")

        rdoChangeOn.Text = GetText("ON")
        rdoChangeOFF.Text = GetText("OFF")
        lblWidth.Text = GetText("Width")
        lblChop.Text = GetText("Chopping")
        BtnReturn.Text = GetText("Return")

        ' The title joins two lookups, the ModelParam text, a colon, then the Sizechange text.
        grpSizeChange.TitleText = GetText("ModelParam") & ":" & GetText("Sizechange")
        TabPage1.Text = GetText("AriaSet")
        btnMask.Text = GetText("MaskRegist")
        btnSmallMask.Text = GetText("SmallMaskRegist")
        btnEdit.Text = GetText("ModelRegist")
        btnSmallEdit.Text = GetText("SmallEdit")
        lblMeassurement.Text = GetText("MeasureMsg")
        btnMeassure.Text = GetText("Measure")
        TabPage2.Text = GetText("ErrModelRegist")
        btnDetMaskMOdelDisp.Text = GetText("ModelDisp")

        ' Item order is part of the stored format. chgsize holds the index plus one, so reordering
        ' these items would change what saved values mean.
        cmbUmu.Items.Clear()
        cmbUmu.Items.Add("XY")
        cmbUmu.Items.Add("X")
        cmbUmu.Items.Add("Y")

        ' The default is XY; DataLoad replaces it when chgsize selects another axis.
        cmbUmu.SelectedIndex = 0


        btnEdge.Text = GetText("Edgeextraction")

        coorsetpos.CalibrationModeSupport = True
        coorsetpos.ScrollModeSupport = True

        ' The measurement labels start blank until DataLoad fills them from UnitDataN.
        lblMeasCorr.Text = ""
        lblMeasSearchX.Text = ""
        lblMeasSearchY.Text = ""


        '登録図形
        iSerchFigNo = FIGURE_NO_MODEL
        '小円登録図形
        iSmallSerchFigNo = 3
        ' Edge level is a whole number from 0 to 255.
        With sldEdgeLevel
            .DecimalDigits = 0
            .MaxValue = 255
            .MinValue = 0
        End With
        ' Search X and Y accept ±99999.9999 with four decimals, the same precision DataLoad uses
        ' to show measured positions.
        With limSerchX
            .DecimalDigits = 4
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With
        With limSerchY
            .DecimalDigits = 4
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With
        ' Only the digit count of the angle limit is set; its range stays as configured on the
        ' control.
        With limAngle
            .DecimalDigits = 0
        End With
        ' The correlation threshold is a whole number from 0 to 100.
        With limCorr
            .DecimalDigits = 0
            .MaxValue = 100
            .MinValue = 0
        End With

        ' The parameter panel shows first. The size-change panel is placed at (13, 8) and takes
        ' the panel's place only through btnSizeChange and BtnReturn.
        grpSizeChange.Visible = False
        grpMeassure.Visible = True
        grpModelRegist.Visible = True
        grpEdge.Visible = False
        grpSizeChange.Location = New Point(13, 8)
        ' The editor starts on the single model figure with one figure allowed. FigureCanceled,
        ' btnEdit_Click and the end of model display restore this same state, matching iSerchFigNo
        ' set above.
        figsetSetting.FigureMax = 1
        figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
        figsetSetting.NotOnlyFigureEnabled = False
        'AOI設定とエッジ抽出設定処理まとめ

        If GetImageSize(0, iwidth, iheight) = 0 Then
            UnitDataN("cameraWidth") = iwidth
            UnitDataN("cameraHeight") = iheight
        Else
            iwidth = 640
            iheight = 480
            UnitDataN("cameraWidth") = iwidth
            UnitDataN("cameraHeight") = iheight
        End If

        ' Both position setters accept 0 to 9999 on each axis, independent of the camera size
        ' stored above.
        stdsetSearchPos.MinX = 0
        stdsetSearchPos.MinY = 0
        stdsetRefPos.MinX = 0
        stdsetRefPos.MinY = 0
        stdsetSearchPos.MaxX = 9999
        stdsetSearchPos.MaxY = 9999
        stdsetRefPos.MaxX = 9999
        stdsetRefPos.MaxY = 9999


        chkRotation.Text = GetText("Rotation")

        tsbNormal.TabControl = tcNormal


    End Sub

    '========================================================================================
    '   機能：データのロード
    '   引数：なし
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub DataLoad()

        Dim iFigData() As Integer
        Dim ifig As Integer

        ' Stored results are shown with four decimals, so 12.5 appears as 12.5000.
        lblMeasCorr.Text = Format(UnitDataN("correlation"), "0.0000")

        lblMeasSearchX.Text = Format(UnitDataN("positionX"), "0.0000")
        lblMeasSearchY.Text = Format(UnitDataN("positionY"), "0.0000")
        lblMeassureAngle.Text = Format(UnitDataN("angle"), "0.0000")

        ' Only a rotation value of exactly 1 enables the turn-angle controls; 0 or any other value
        ' disables both.
        If UnitDataN("rotation") = 1 Then
            limTurnAlngle.Enabled = True
            valRotdeg.Enabled = True
        Else
            limTurnAlngle.Enabled = False
            valRotdeg.Enabled = False
        End If

        ' Any non-zero chgsize counts as on.
        If UnitDataN("chgsize") = 0 Then
            chkSizechange.Checked = False
        Else
            chkSizechange.Checked = True
        End If


        If chkSizechange.Checked = True Then

            btnSizeChange.Enabled = True

            ' This maps the stored value back to an index: chgsize 3 gives index 2 (Y), 2 gives
            ' index 1 (X). A value of 1, or a negative one such as -1 (giving -2), lands on index
            ' 0 (XY).
            If CInt(UnitDataN("chgsize")) - 1 > 0 Then
                cmbUmu.SelectedIndex = CInt(UnitDataN("chgsize")) - 1
            Else
                cmbUmu.SelectedIndex = 0
            End If

        Else
            btnSizeChange.Enabled = False
            cmbUmu.SelectedIndex = 0
        End If

        ' The array gets one element before it is passed in, and element 0 is read straight after
        ' the call.
        ReDim iFigData(0)
        GetUnitFigure(FIGURE_NO_MODEL, ifig, iFigData)

        ' If none of the upper 16 bits of element 0 are set, the editor switches straight into
        ' edit mode. Otherwise the mask button is shown and enabled.
        If (iFigData(0) And &HFFFF0000) = 0 Then
            figsetSetting.SwitchEditMode()
        Else
            btnMask.Visible = True
            btnMask.Enabled = True
        End If

        ' Ident 3 reuses the same array. The small mask button is only ever turned on here; when
        ' the test fails it keeps its designer state.
        GetUnitFigure(3, ifig, iFigData)

        If (iFigData(0) And &HFFFF0000) <> 0 Then

            btnSmallMask.Visible = True
            btnSmallMask.Enabled = True
        End If

    End Sub

    '========================================================================================
    '   機能：シェイプ追加前イベント処理
    '        登録処理
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub figsetSetting_FigureCanceled(ByVal sender As Object, ByVal e As EventArgs) _
                                                                       Handles figsetSetting.FigureCanceled

        Dim ilist() As Integer
        Dim ifig As Integer


        ' A cancelled edit returns the editor to the tab's single base figure: ident 3 on
        ' ERRMODELREG_TAB, FIGURE_NO_MODEL on the model tab. This undoes the 8-figure mask setup
        ' from btnSmallMask_Click or btnMask_Click and re-shows the buttons those handlers hid;
        ' other tabs are left unchanged.
        Select Case tcNormal.SelectedIndex
            '異物修正
            Case ERRMODELREG_TAB

                ' The small mask button is always shown, but enabled only when element 0 of ident
                ' 3's data has an upper 16-bit bit set.
                btnSmallMask.Visible = True

                ReDim ilist(0)

                GetUnitFigure(3, ifig, ilist)

                If (ilist(0) And &HFFFF0000) <> 0 Then
                    btnSmallMask.Enabled = True
                Else
                    btnSmallMask.Enabled = False
                End If

                ' Reset so the next FigureChanged on this tab registers ident 3 rather than mask
                ' ident 4.
                iSmallSerchFigNo = 3
                figsetSetting.FigureMax = 1
                figsetSetting.DataIdentNum_Figure = 3
                figsetSetting.NotOnlyFigureEnabled = False
                imgMain.subNo = 0
                ' Brought back after btnSmallMask_Click hid it.
                btnDetMaskMOdelDisp.Visible = True
                imgMain.Refresh()

                'モデル登録
            Case MODELREG_TAB


                ReDim ilist(0)
                GetUnitFigure(FIGURE_NO_MODEL, ifig, ilist)

                ' Same rule for the model tab: shown always, enabled only when the model figure's
                ' element 0 passes the upper-bit test.
                btnMask.Visible = True
                If (ilist(0) And &HFFFF0000) <> 0 Then
                    btnMask.Enabled = True
                Else
                    btnMask.Enabled = False
                End If

                ' The next registration on the model tab goes to the model figure again, not to
                ' mask ident 2.
                iSerchFigNo = FIGURE_NO_MODEL
                figsetSetting.FigureMax = 1
                figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
                figsetSetting.NotOnlyFigureEnabled = False

                imgMain.subNo = 0

                ' btnModelDisp and btnEdge were hidden by btnMask_Click and return here.
                btnModelDisp.Visible = True
                btnEdge.Visible = True
                imgMain.Refresh()

        End Select


    End Sub

    '========================================================================================
    '   機能：シェイプ登録後イベント処理
    '        登録処理
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                                                      Handles figsetSetting.FigureChanged

        Dim ilist() As Integer
        Dim ifig As Integer


        ' Each tab registers the edited figure under the ident it is working on. Any other tab,
        ' DETECTPOINT_TAB included, ignores the event.
        Select Case tcNormal.SelectedIndex
            '参照票再登録
            Case AREASET_TAB

                Me.CheckFigureRegister(figsetSetting, FIGURE_NO_REGION)

            Case ERRMODELREG_TAB
                ' iSmallSerchFigNo is 3 after btnSmallEdit_Click and 4 after btnSmallMask_Click,
                ' so the matching figure is registered. The state is then reset to ident 3, as
                ' FigureCanceled does.
                Me.CheckFigureRegister(figsetSetting, iSmallSerchFigNo)

                btnSmallMask.Visible = True

                ReDim ilist(0)
                GetUnitFigure(3, ifig, ilist)

                If (ilist(0) And &HFFFF0000) <> 0 Then
                    btnSmallMask.Enabled = True
                Else
                    btnSmallMask.Enabled = False
                End If

                iSmallSerchFigNo = 3
                figsetSetting.FigureMax = 1
                figsetSetting.DataIdentNum_Figure = 3
                figsetSetting.NotOnlyFigureEnabled = False

                imgMain.subNo = 0
                btnDetMaskMOdelDisp.Visible = True
                imgMain.Refresh()

                'モデル登録
            Case MODELREG_TAB

                ReDim ilist(0)

                ' A changed model clears autoReference to 0 before the positions are reloaded.
                UnitDataN("autoReference") = 0

                '自動参照で自動設定
                stdsetSearchPos.StopChangeEvent = True
                ' StopChangeEvent stays on around these two assignments, so loading PositionX and
                ' PositionY from UnitDataN does not raise the setter's change event. It is
                ' switched off again right after.
                stdsetSearchPos.PositionX = UnitDataN("searchPosX")
                stdsetSearchPos.PositionY = UnitDataN("searchPosY")
                stdsetSearchPos.StopChangeEvent = False

                stdsetRefPos.StopChangeEvent = True
                ' The reference position setter gets the same guard.
                stdsetRefPos.PositionX = UnitDataN("referencePosX")
                stdsetRefPos.PositionY = UnitDataN("referencePosY")
                stdsetRefPos.StopChangeEvent = False
                ' Registration happens only after both setters show the stored search and
                ' reference positions. iSerchFigNo selects the model figure, or mask ident 2 after
                ' btnMask_Click.
                Me.CheckFigureRegister(figsetSetting, iSerchFigNo)


                GetUnitFigure(FIGURE_NO_MODEL, ifig, ilist)

                ' This is the same upper-bit test as DataLoad. With no bit set the editor
                ' re-enters edit mode; otherwise the mask button appears enabled.
                If (ilist(0) And &HFFFF0000) = 0 Then
                    figsetSetting.SwitchEditMode()
                Else

                    btnMask.Visible = True
                    GetUnitFigure(FIGURE_NO_MODEL, ifig, ilist)
                    btnMask.Enabled = True
                End If

                ' The handler always ends in the single-model-figure state, whichever ident was
                ' just registered.
                iSerchFigNo = FIGURE_NO_MODEL
                figsetSetting.FigureMax = 1
                figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
                figsetSetting.NotOnlyFigureEnabled = False
                btnModelDisp.Visible = True
                btnEdge.Visible = True

                imgMain.subNo = 0
                imgMain.Refresh()

        End Select

    End Sub

    '========================================================================================
    '   機能：モードタブ変更
    '   引数：sener   　　　　　：イベントを発生させたオブジェクト
    '         e         　　　　：イベント発生時の状況を格納しているオブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub figsetSetting_ModeChanged(ByVal sender As System.Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figsetSetting.ModeChanged
        Dim ilist() As Integer
        Dim ifig As Integer

        ' While the editor is in Editing mode, each tab's mask and edit buttons are hidden. When
        ' editing ends both return, and the mask button is enabled only when the figure data
        ' passes the upper-bit test.
        Select Case tcNormal.SelectedIndex

            '異物修正
            Case ERRMODELREG_TAB
                If e.Mode = FZ_CustomControl.FigEditMode.Editing Then
                    btnSmallMask.Visible = False
                    btnSmallEdit.Visible = False
                Else
                    ReDim ilist(0)

                    GetUnitFigure(3, ifig, ilist)

                    btnSmallMask.Visible = True
                    If (ilist(0) And &HFFFF0000) <> 0 Then
                        btnSmallMask.Enabled = True
                    Else
                        btnSmallMask.Enabled = False
                    End If
                    btnSmallEdit.Visible = True
                End If
            Case MODELREG_TAB
                ' btnEdit.Visible set here is what btnModelDisp_Click checks to tell whether
                ' editing is in progress.
                If e.Mode = FZ_CustomControl.FigEditMode.Editing Then
                    btnMask.Visible = False
                    btnEdit.Visible = False
                Else
                    ReDim ilist(0)

                    GetUnitFigure(FIGURE_NO_MODEL, ifig, ilist)

                    btnMask.Visible = True
                    If (ilist(0) And &HFFFF0000) <> 0 Then
                        btnMask.Enabled = True
                    Else
                        btnMask.Enabled = False
                    End If
                    btnEdit.Visible = True
                End If
        End Select

    End Sub
    '========================================================================================
    '   機能：モデル表示時処理
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnModelDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModelDisp.Click

        Dim ilist() As Integer
        Dim ifig As Integer

        ' The caption is the toggle state: if it reads the ModelDisp text, display starts;
        ' otherwise it ends. If the ModelDisp and ModelDispEnd lookups returned the same text, the
        ' button would never leave display.
        If btnModelDisp.Text = GetText("ModelDisp") Then
            ' During display the editor and the edit and mask buttons are disabled. The view
            ' switches to subNo 3, and the editor moves to mask ident 2 with up to 8 figures.
            figsetSetting.Enabled = False
            btnEdit.Enabled = False
            btnMask.Enabled = False
            btnModelDisp.Text = GetText("ModelDispEnd")
            imgMain.subNo = 3
            iSerchFigNo = 2
            figsetSetting.FigureMax = 8
            figsetSetting.DataIdentNum_Figure = 2
            figsetSetting.NotOnlyFigureEnabled = True

        Else
            figsetSetting.Enabled = True
            btnEdit.Enabled = True

            ' btnEdit is hidden only while editing, so the mask button comes back only outside
            ' edit mode. This branch can enable it but never disables it.
            If btnEdit.Visible = True Then

                btnMask.Visible = True

                ReDim ilist(0)

                GetUnitFigure(FIGURE_NO_MODEL, ifig, ilist)

                If (ilist(0) And &HFFFF0000) <> 0 Then
                    btnMask.Enabled = True
                End If

            End If

            ' Restores the model-figure state that btnEdit_Click also uses, and clears
            ' OrNotEnabled.
            btnModelDisp.Text = GetText("ModelDisp")
            imgMain.subNo = 0
            iSerchFigNo = FIGURE_NO_MODEL
            figsetSetting.FigureMax = 1
            figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
            figsetSetting.OrNotEnabled = False
            figsetSetting.NotOnlyFigureEnabled = False
        End If
        imgMain.Refresh()

    End Sub

#End Region


#Region "モデル登録タブイベント"
    '========================================================================================
    '   機能：マスククリック
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub cmbMaskSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMaskSize.SelectedIndexChanged
        ' Only a redraw of imgMain is requested; nothing is stored here.
        imgMain.Refresh()
    End Sub
    '========================================================================================
    '   機能：エッジレベル変更
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub sldEdgeLevel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sldEdgeLevel.ValueChanged
        ' Only a redraw of imgMain is requested; nothing is stored here.
        imgMain.Refresh()
    End Sub
    '========================================================================================
    '   機能：候補点レベルクリック
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub numCandidateLevel_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles numCandidateLevel.Click


    End Sub

    '========================================================================================
    '   機能：モデルマスク範囲スキップ
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub numModelSkipping_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                               Handles numModelSkipping.Click

    End Sub

    '========================================================================================
    '   機能：マスククリック
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub numSearchSkipping_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                               Handles numSearchSkipping.Click

    End Sub


    '========================================================================================
    '   機能：モデルマスク項目　編集ボタン
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnModelMaskEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModelMaskEdit.Click
        ' The editor is pointed at mask ident 2 with up to 8 figures. Edit mode is not entered and
        ' iSerchFigNo is unchanged, so a later FigureChanged still registers whatever iSerchFigNo
        ' names.
        figsetSetting.FigureMax = 8
        figsetSetting.DataIdentNum_Figure = 2
        figsetSetting.NotOnlyFigureEnabled = True
    End Sub
    '========================================================================================
    '   機能：エッジ消去マスク　編集
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnEdgeDelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdgeDelEdit.Click

        ' Switches the editor to ident 3 and leaves FigureMax as the previous handler set it.
        figsetSetting.DataIdentNum_Figure = 3
        figsetSetting.NotOnlyFigureEnabled = False

    End Sub

    '========================================================================================
    '   機能：詳細設定
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnSizeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSizeChange.Click

        ' The size-change panel takes the parameter panel's place; BtnReturn_Click swaps them
        ' back.
        grpSizeChange.Visible = True
        grpMeassure.Visible = False

    End Sub

    '========================================================================================
    '   機能：戻るボタンの処理
    '   引数：
    '   戻値：
    '   備考：
    '========================================================================================
    Private Sub BtnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReturn.Click

        grpSizeChange.Visible = False
        grpMeassure.Visible = True

    End Sub
    '========================================================================================
    '   機能：モデルマスクボタンクリック処理
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnMask_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMask.Click

        ' iSerchFigNo 2 makes the next FigureChanged on the model tab register the mask. The
        ' editor limits are set before SwitchEditMode, so editing opens on ident 2 with the
        ' 8-figure limit.
        iSerchFigNo = 2
        figsetSetting.FigureMax = 8
        figsetSetting.DataIdentNum_Figure = 2
        figsetSetting.NotOnlyFigureEnabled = True
        figsetSetting.SwitchEditMode()

        ' Both buttons stay hidden until FigureCanceled or FigureChanged shows them again.
        btnModelDisp.Visible = False
        btnEdge.Visible = False

        'マスク表示
        imgMain.subNo = 2

        imgMain.Refresh()

    End Sub

    '========================================================================================
    '   機能：小円マスククリック
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnSmallMask_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSmallMask.Click
        ' This mirrors btnMask_Click for ERRMODELREG_TAB: ident 4 with up to 8 figures, drawn with
        ' subNo 4. FigureChanged registers ident 4 through iSmallSerchFigNo.
        iSmallSerchFigNo = 4
        figsetSetting.FigureMax = 8
        figsetSetting.DataIdentNum_Figure = 4
        figsetSetting.NotOnlyFigureEnabled = True
        figsetSetting.SwitchEditMode()

        ' Stays hidden until FigureCanceled or FigureChanged shows it again.
        btnDetMaskMOdelDisp.Visible = False

        'マスク表示
        imgMain.subNo = 4

        imgMain.Refresh()
    End Sub

    '========================================================================================
    '   機能：エディットボタンクリック処理
    '   引数：sender	   ：イベント発生時の状況を格納している
    '                       オブジェクト
    ' 　　　　　e         ：イベント発生時の状況を格納している
    '                       オブジェクト
    '   戻値：なし
    '   備考：
    '========================================================================================
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click

        ' Returns to the single model figure before entering edit mode, so the edit cannot start
        ' on a mask ident left by btnMask_Click or model display.
        iSerchFigNo = FIGURE_NO_MODEL
        figsetSetting.FigureMax = 1
        figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
        figsetSetting.NotOnlyFigureEnabled = False
        figsetSetting.SwitchEditMode()

    End Sub

    ''' <summary>
    ''' Starts editing the single figure with ident 3, the same state that FigureCanceled and
    ''' FigureChanged leave on ERRMODELREG_TAB.
    ''' </summary>
    Private Sub btnSmallEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSmallEdit.Click

        iSmallSerchFigNo = 3
        figsetSetting.FigureMax = 1
        figsetSetting.DataIdentNum_Figure = 3
        figsetSetting.NotOnlyFigureEnabled = False
        figsetSetting.SwitchEditMode()

    End Sub
#End Region

End Class
