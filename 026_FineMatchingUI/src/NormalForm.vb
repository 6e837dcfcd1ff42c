' Dialog for editing one processing unit's settings. It shows a single shared image window and
' zoom control on whichever tab is selected, lets the user register up to eight model figures, and
' sets labeling, judgement-limit and difference parameters. Load binds the image window to the
' figure editor, then InitControl fills captions and value ranges, and DataLoad shows stored
' results and figure state. Only after that is bInit set, so change handlers start reacting.
' Stored values go through UnitDataN, and CheckModelRegister puts the unit's stored figures back
' into the editor whenever the edited figures no longer match them.
Imports FZ_FormBase
Imports FZ_CustomControl
Imports ProcItemForm
Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "パブリック変数"

#End Region

#Region "プライベート変数"

    '****ヘルプ****

    Private Const HELPFILE As String = "msr_fine.html"

    ''' <summary>
    ''' Stays False until NormalForm_Load has finished; the handlers that test it ignore the change
    ''' events raised while InitControl and DataLoad assign values to controls.
    ''' </summary>
    Private bInit As Boolean = False

#End Region

#Region "フォームコンストラクタ"

    Public Sub New()
        '
        ' Windows フォーム デザイナ サポートに必要です
        '
        InitializeComponent()

    End Sub

#End Region

#Region "フォームイベント"
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '2値化ウィンドウメインと２値化ウィンドウバックの倍率を設定
        imgMain.magnification = -1

        imgMain.unitNo = unitNo

        '図形編集の画像ウィンドウを設定
        figsetModel.ImageWindow = imgMain


        'モジュールを初期化
        InitControl()

        'タブコントローラの設定
        tsbNormal.TabControl = tcNormal
        'データをコントロールにセット
        DataLoad()

        ' Set last, so the tab, radio, slider and other guarded handlers respond only to user
        ' changes, not to the values assigned during loading.
        bInit = True

    End Sub
#End Region

#Region "ボタン用イベント関数"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(HELPFILE)
    End Sub

#End Region

#Region "タブコントローラーの選択インデックスの変更イベント関数"

    ''' <summary>
    ''' タブコントローラの選択インデックスの変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        ' Tab switches before load completes are ignored, so the shared controls stay on their
        ' designer page until then.
        If bInit = False Then Exit Sub

        Dim idx As Integer = tcNormal.SelectedIndex
        If idx >= 0 Then
            ' A control has only one parent, so adding the buttons, image window and zoom control
            ' to the selected page moves them off the page they were on; this way one set of them
            ' appears on every tab.
            tcNormal.TabPages(idx).Controls.Add(Me.btnOK)
            tcNormal.TabPages(idx).Controls.Add(Me.btnCancel)
            tcNormal.TabPages(idx).Controls.Add(Me.btnHelp)
            tcNormal.TabPages(idx).Controls.Add(Me.imgMain)
            tcNormal.TabPages(idx).Controls.Add(Me.zoomMain)
        End If
        ' Figure editing is attached to the image window only on the first tab, where the editor
        ' enters edit mode if no figure exists yet; every other tab detaches it by setting the
        ' window to Nothing.
        If idx = 0 Then
            figsetModel.ImageWindow = imgMain
            If figsetModel.FigCount = 0 Then
                figsetModel.SwitchEditMode()
            End If
        Else
            figsetModel.ImageWindow = Nothing
        End If
        ' Tabs 1 and 2 set subNo to 1; every other index, including -1 when no page is selected,
        ' sets it to 0.
        If idx = 1 Or idx = 2 Then
            imgMain.subNo = 1
        Else
            imgMain.subNo = 0
        End If

    End Sub

#End Region


#Region "ラジオボタンの変更イベント関数"
    ''' <summary>
    ''' ラジオボタンチェック状態変更処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoInspection_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoLaleling.CheckedChanged, rdoMenseki.CheckedChanged
        If bInit = False Then Exit Sub

        ' Only the labeling choice enables label number, sort order and label area. DataLoad
        ' applies the same rule from stored data, because this handler is skipped during load.
        If rdoLaleling.Checked = True Then
            'ラベリング
            numLabelNo.Enabled = True
            cmbSort.Enabled = True
            limLabelMenseki.Enabled = True
        Else
            '二値面積
            numLabelNo.Enabled = False
            cmbSort.Enabled = False
            limLabelMenseki.Enabled = False
        End If
        imgMain.Refresh()
    End Sub
#End Region

#Region "ユーザー定義関数"

    Private Overloads Sub InitControl()

        ' Stores the format reported by GetImageFormat(0) under cameraColor each time the form
        ' initialises.
        UnitDataN("cameraColor") = Me.GetImageFormat(0)

        ' Captions are looked up by key through GetText instead of being fixed in the designer.
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")
        grpTotalJudge.TitleText = GetText("Reflect")
        TabPage1.Text = GetText("OutputParam")
        tabParameter.Text = GetText("MessureParam")
        grpModel.TitleText = GetText("ModelParam")
        figsetModel.CautionMessage = GetText("Message1")
        tabModel.Text = GetText("ModelRegist")
        grpParam2.TitleText = GetText("JudgeCond")
        tabDiffImage.Text = GetText("DiffImageDisp")
        lblNo.Text = GetText("LabelNo")
        rdoLaleling.Text = GetText("Labeling")
        lblKensa.Text = GetText("Inspection")
        lblSortCondition.Text = GetText("SortCondition")
        chkAriaKensa.Text = GetText("BoundaryInspec")
        chkSeikika.Text = GetText("Normalization")
        LabelEx2.Text = GetText("Boundarylevel")
        chkperturbation.Text = GetText("Perturbation")

        lblKPosXTitle.Text = GetText("DefectCoordX")
        lblKPosYTitle.Text = GetText("DefectCoordY")
        lblMensekiTitle.Text = GetText("Area")
        lblCountTitle.Text = GetText("Quantity")

        sldDiff.Title = GetText("Difference")

        grpParameter.TitleText = GetText("MesCond")
        grpHosei.TitleText = GetText("RevisionProcess")
        grpDiffParameter.TitleText = GetText("DiffParam")


        LabelEx1.Text = GetText("LabelArea")
        rdoMenseki.Text = GetText("TwoValueArea")

        lblMeassurement.Text = GetText("MeasureMsg")
        btnMeassure.Text = GetText("Measure")

        'モデル登録図形個数上限値を設定
        figsetModel.FigureMax = 8

        ' Filled by GetImageSize below, or set to the fallback size when that call fails.
        Dim xsize As Integer
        Dim ysize As Integer

        '境界条件数値 
        With valLevel
            ' Boundary level accepts whole numbers 0 to 9 in steps of 1.
            .MinValue = 0
            .MaxValue = 9
            .DecimalDigits = 0
            .Interval = 1
        End With

        With sldDiff
            .MinValue = 0
            .MaxValue = 255
        End With

        With numLabelNo
            .DecimalDigits = 0
            .MinValue = 0
            ' Starts disabled; DataLoad enables it only when the stored inspection mode is
            ' labeling.
            .MaxValue = 2499
            .Enabled = False
        End With

        'ソート条件
        With cmbSort
            ' Entry order fixes which index each sort choice gets: 0 and 1 area, 2 and 3 X, 4 and
            ' 5 Y, ascending before descending. BeginUpdate and EndUpdate keep the list from
            ' redrawing for each item.
            .Items.Clear()
            .BeginUpdate()
            .Items.Add(GetText("AreaAsc"))
            .Items.Add(GetText("AreaDesc"))
            .Items.Add(GetText("XAsc"))
            .Items.Add(GetText("XDesc"))
            .Items.Add(GetText("YAsc"))
            .Items.Add(GetText("YDesc"))
            .EndUpdate()
            .Enabled = False
        End With

        'ラベリング面積
        With limLabelMenseki
            .MinValue = 0
            .MaxValue = 999999999
            .DecimalDigits = 0
            .Enabled = False
        End With


        '個数
        lblCount.Text = ""
        '面積
        lblMenseki.Text = ""
        '欠陥座標X
        lblKPosX.Text = ""
        '欠陥座標Y
        lblKPosY.Text = ""

        With limCount
            .MinValue = 0
            .MaxValue = 9999
            .DecimalDigits = 0
        End With

        With limMenseki
            .MinValue = 0
            ' Four decimal places match the "f4" format used when area and coordinates are shown
            ' in DataLoad and btnMeassure_Click.
            .MaxValue = 999999999.9999
            .DecimalDigits = 4
        End With

        With limKPosX
            ' Coordinate limits are signed and symmetric, from -99999.9999 to 99999.9999.
            .MinValue = -99999.9999
            .MaxValue = 99999.9999
            .DecimalDigits = 4
        End With

        With limKPosY
            .MinValue = -99999.9999
            .MaxValue = 99999.9999
            .DecimalDigits = 4
        End With

        'キャリブレーションモードの有無
        coorsetParam.CalibrationModeSupport = True

        'スクロールモードの有無
        coorsetParam.ScrollModeSupport = True


        ' A return of 0 takes the reported size; any other return falls back to 640 by 480. Either
        ' way cameraWidth and cameraHeight are written.
        If Me.GetImageSize(0, xsize, ysize) = 0 Then
            Me.UnitDataN("cameraWidth") = xsize
            Me.UnitDataN("cameraHeight") = ysize
        Else
            xsize = 640
            ysize = 480
            Me.UnitDataN("cameraWidth") = xsize
            Me.UnitDataN("cameraHeight") = ysize
        End If

    End Sub


    Private Sub DataLoad()

        ' A value of 1 selects labeling; any other value, including 0, disables the labeling-only
        ' controls.
        If Me.UnitDataN("inspection") = 1 Then
            'ラベリング
            numLabelNo.Enabled = True
            cmbSort.Enabled = True
            limLabelMenseki.Enabled = True
        Else
            '二値面積
            numLabelNo.Enabled = False
            cmbSort.Enabled = False
            limLabelMenseki.Enabled = False
        End If

        '個数
        lblCount.Text = CType(Me.UnitDataN("numOfLabels"), Integer)
        '面積
        lblMenseki.Text = Me.UnitDataN("areaValue").ToString("f4")
        '欠陥座標X
        lblKPosX.Text = Me.UnitDataN("defectX").ToString("f4")
        '欠陥座標Y
        lblKPosY.Text = Me.UnitDataN("defectY").ToString("f4")

        ' Only element 0 of the stored figure data is examined. If its upper 16 bits are zero, the
        ' editor enters edit mode, the same test figsetModel_FigureChanged applies after each
        ' edit.
        Dim figureList(0) As Integer
        Dim figkind As Integer
        Call Me.GetUnitFigure(0, figkind, figureList)
        figsetModel.FigureKind = figkind
        If (figureList(0) And &HFFFF0000) = 0 Then
            figsetModel.SwitchEditMode()
        End If

    End Sub

#End Region

#Region "コントロールイベント関数"
    ''' <summary>
    ''' These handlers only repaint the image window so it shows the new setting; the bInit test
    ''' avoids a repaint for each value set while loading.
    ''' </summary>
    Private Sub sldDiff_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldDiff.ValueChanged
        If bInit = False Then Exit Sub
        imgMain.Refresh()
    End Sub

    Private Sub rdoCorr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If bInit = False Then Exit Sub
        imgMain.Refresh()
    End Sub

    Private Sub rdoSearch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If bInit = False Then Exit Sub
        imgMain.Refresh()
    End Sub

    Private Sub numLabelNo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLabelNo.ValueChanged
        If bInit = False Then Exit Sub
        imgMain.Refresh()
    End Sub

    Private Sub cmbSort_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSort.SelectedValueChanged
        If bInit = False Then Exit Sub
        imgMain.Refresh()
    End Sub


    Private Sub limLabelMenseki_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles limLabelMenseki.ValueChanged
        If bInit = False Then Exit Sub
        imgMain.Refresh()
    End Sub
#End Region

    Private Sub figsetModel_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetModel.FigureChanged
        ' Runs without the bInit guard. CheckModelRegister comes first because it may replace the
        ' edited figures with the stored ones before the edit-mode test below reads them back.
        CheckModelRegister()

        Dim figureList(0) As Integer

        figsetModel.GetFigureData(figureList)
        If (figureList(0) And &HFFFF0000) = 0 Then
            figsetModel.SwitchEditMode()
        End If
    End Sub

    Private Sub valLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valLevel.ValueChanged
        If bInit = False Then Exit Sub

        ' Changing the boundary level shows the Message1 caution through the figure editor rather
        ' than changing the figures.
        figsetModel.CautionMessage = GetText("Message1")
        figsetModel.Caution()
    End Sub

    ''' <summary>
    ''' Compares the figures now in the editor with the figures stored for unit figure 0. If they
    ''' differ, the stored kind and data are loaded back into the editor and Message2 is shown.
    ''' </summary>
    Private Sub CheckModelRegister()
        Dim figureList(0) As Integer
        figsetModel.GetFigureData(figureList)

        Dim modelData(0) As Integer
        Dim figkind As Integer
        Call GetUnitFigure(0, figkind, modelData)

        Dim flag As Boolean = True
        ' The low 16 bits of element 0 hold the length used for the comparison; unequal lengths
        ' count as a mismatch without comparing any elements.
        Dim figureListLen As Integer = figureList(0) And 65535
        Dim modelDataLen As Integer = modelData(0) And 65535
        If figureListLen = modelDataLen Then
            ' Ceiling(length / 4) elements are compared, element 0 included. For example, a length
            ' of 10 on both sides gives 10 / 4 = 2.5, which rounds up to 3, so elements 0 to 2 are
            ' checked.
            Dim length As Integer = CType(Math.Ceiling(modelDataLen / 4), Integer)
            For i As Integer = 0 To length - 1
                If figureList(i) <> modelData(i) Then
                    flag = False
                    Exit For
                End If
            Next
        Else
            flag = False
        End If


        ' On any mismatch the editor's figure kind is set before the stored data, then the message
        ' box tells the user.
        If flag = False Then
            figsetModel.FigureKind = figkind
            figsetModel.SetFigureData(modelData)
            MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' Sets autoMeasure in unit data to 0, then shows count, area and defect coordinates from unit
    ''' data with the same formatting as DataLoad.
    ''' </summary>
    Private Sub btnMeassure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassure.Click
        'テスト計測
        'テスト計測　テスト計測　入出力管理本体　検査処理



        UnitDataN("autoMeasure") = 0

        '個数
        lblCount.Text = CType(Me.UnitDataN("numOfLabels"), Integer)
        '面積
        lblMenseki.Text = Me.UnitDataN("areaValue").ToString("f4")
        '欠陥座標X
        lblKPosX.Text = Me.UnitDataN("defectX").ToString("f4")
        '欠陥座標Y
        lblKPosY.Text = Me.UnitDataN("defectY").ToString("f4")

    End Sub


    Private Sub chkAriaKensa_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAriaKensa.CheckStateChanged
        If bInit = False Then Exit Sub

        ' Toggling boundary inspection shows the same Message1 caution as changing the boundary
        ' level.
        figsetModel.CautionMessage = GetText("Message1")
        figsetModel.Caution()
    End Sub

    Private Sub chkSeikika_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSeikika.CheckStateChanged
        If bInit = False Then Exit Sub
        imgMain.Refresh()
    End Sub
    Private Sub chkperturbation_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkperturbation.CheckStateChanged
        If bInit = False Then Exit Sub
        imgMain.Refresh()
    End Sub
End Class
