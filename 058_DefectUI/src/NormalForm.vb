''' <summary>
''' Lets the user set up defect detection: region figures are drawn through figsetSetting on
''' imgMain, size ranges are picked in upper/lower combo pairs, and an optional area measurement is
''' chosen for colour and mono layouts. On load, the image window is wired to the figure setter,
''' then InitControl fills the controls and DataLoad shows stored values. State is shared with the
''' rest of the program through keyed UnitDataN entries and unit 0's stored figure. Each figure edit
''' is compared with the stored figure; if they differ, the setter is put back to the stored figure.
''' Switching tabs moves one shared set of buttons and image controls onto the selected page and
''' reapplies the area settings.
''' </summary>
Public Class NormalForm

    ''' <summary>
    ''' Help page name passed to ShowHelp by the Help button.
    ''' </summary>
    Private Const HELPFILE As String = "msr_defect.html"

    '<Summary>
    'フォームロード
    '</Summary>
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' カメラ視野の最大限を描画する。
        imgMain.magnification = -1

        ' The setter and imgMain are wired before DataLoad runs, because DataLoad sets FigureKind
        ' and may call SwitchEditMode on the setter.
        figsetSetting.ImageWindow = imgMain
        imgMain.unitNo = unitNo
        Call InitControl()
        tsbNormal.TabControl = tcNormal
        Call DataLoad()
    End Sub

    '<Summary>
    'OKボタン処理
    '</Summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close, so a caller of ShowDialog receives OK; Cancel below
        ' works the same way.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    '<Summary>
    'キャンセルボタン処理
    '</Summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    '<Summary>
    'ヘルプボタン処理
    '</Summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)
    End Sub

    '<Summary>
    'タブ切り替えイベントに対する処理
    '</Summary>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim tabIndex As Integer

        ' SelectedIndex is -1 when no page is selected, and then no controls are moved.
        tabIndex = tcNormal.SelectedIndex
        If tabIndex >= 0 Then
            ' In WinForms, adding a control to a new container removes it from its old one. So a
            ' single set of OK, Cancel and Help buttons, image and zoom control follows whichever
            ' tab is selected.
            tcNormal.TabPages(tabIndex).Controls.Add(btnOK)
            tcNormal.TabPages(tabIndex).Controls.Add(btnCancel)
            tcNormal.TabPages(tabIndex).Controls.Add(btnHelp)
            tcNormal.TabPages(tabIndex).Controls.Add(imgMain)
            tcNormal.TabPages(tabIndex).Controls.Add(zoomMain)
        End If

        '面積計測設定
        Call areaSetting()
    End Sub

    '<Summary>
    'コントロール初期化
    '</Summary>
    Private Sub InitControl()
        Dim width As Integer
        Dim height As Integer

        'カメラのカラー/モノクロのどちらか   1=モノクロ
        UnitDataN("cameraColor") = GetImageFormat(0)

        figsetSetting.FigureMax = 8

        'ラベルの表示を変更
        With cmbUpper
            ' All four size combos get the same seven items in ascending order. The upper/lower
            ' handlers compare SelectedIndex rather than text, which is only meaningful because
            ' the lists are identical and sorted.
            .Items.Clear()
            .BeginUpdate()

            .Items.Add("4")
            .Items.Add("8")
            .Items.Add("12")
            .Items.Add("16")
            .Items.Add("24")
            .Items.Add("32")
            .Items.Add("64")

            .EndUpdate()
        End With

        With cmbUpper2
            .Items.Clear()
            .BeginUpdate()

            .Items.Add("4")
            .Items.Add("8")
            .Items.Add("12")
            .Items.Add("16")
            .Items.Add("24")
            .Items.Add("32")
            .Items.Add("64")

            .EndUpdate()
        End With

        With cmbLower
            .Items.Clear()
            .BeginUpdate()

            .Items.Add("4")
            .Items.Add("8")
            .Items.Add("12")
            .Items.Add("16")
            .Items.Add("24")
            .Items.Add("32")
            .Items.Add("64")

            .EndUpdate()
        End With

        With cmbLower2
            .Items.Clear()
            .BeginUpdate()

            .Items.Add("4")
            .Items.Add("8")
            .Items.Add("12")
            .Items.Add("16")
            .Items.Add("24")
            .Items.Add("32")
            .Items.Add("64")

            .EndUpdate()
        End With

        With cmbColor
            .Items.Clear()
            .BeginUpdate()

            ' The order of the items fixes their indexes: 0 is both, 1 is white, 2 is black.
            .Items.Add(GetText("BothDefect"))
            .Items.Add(GetText("WhiteDefect"))
            .Items.Add(GetText("BlackDefect"))

            .EndUpdate()
        End With

        '条件のデフォルト値設定
        numJudge.MinValue = 0
        ' The judge value accepts whole numbers from 0 to 999.
        numJudge.MaxValue = 999
        numJudge.DecimalDigits = 0

        '総合判定する
        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")
        'タイトル
        grpTotalJudge.TitleText = GetText("Reflect")
        '出力フォーマットタブ
        TabPage1.Text = GetText("OutputParam")
        lblOutputData.Text = GetText("LabelNum")
        rdoUnit.Text = GetText("LabelUnit")
        rdoLabel15.Text = GetText("15ColorLabel")

        '計測パラメータタブ
        LabelEx1.Text = GetText("Upper")
        LabelEx2.Text = GetText("Lower")
        LabelEx7.Text = GetText("Upper")
        LabelEx6.Text = GetText("Lower")
        'タイトル
        grpOutPutFormat.TitleText = GetText("DefectDetSize")
        GroupPanel3.TitleText = GetText("DefectDetSize")
        LabelEx4.Text = GetText("Defectjudge")
        LabelEx5.Text = GetText("Defectjudge")
        'タイトル
        GroupPanel1.TitleText = GetText("JudgeCond")
        GroupPanel2.TitleText = GetText("JudgeCond")
        tabMenu2.Text = GetText("MessureParam")
        TabPage2.Text = GetText("MessureParam")

        'OKボタン文字列
        btnCancel.Text = GetText("Cancel")
        btnOK.Text = GetText("OK")
        btnHelp.Text = GetText("Help")
        figsetSetting.CautionMessage = GetText("Message1")

        '領域設定タブ
        tabMenu1.Text = GetText("RegionSet")

        '計測パラメータ
        chkMeasArea.Text = GetText("MeasureArea")
        chkMeasAreaM.Text = GetText("MeasureArea")
        lblUpperArea.Text = GetText("UpperArea:")
        lblUpperAreaM.Text = GetText("UpperArea:")
        sldAreaJudge.Text = GetText("JudgeArea")
        sldAreaJudgeM.Text = GetText("JudgeArea")
        grpMeasParam.TitleText = GetText("MeasureParamGroup")
        grpMeasParamM.TitleText = GetText("MeasureParamGroup")
        lblDefectColor.Text = GetText("DefectColor")
        lblMeassurement.Text = GetText("MeasureMsg")
        btnMeassure.Text = GetText("Measure")
        lblMeassurementMono.Text = GetText("MeasureMsg")
        btnMeassureMono.Text = GetText("Measure")
        ' Called again from figsetSetting_FigureChanged, so the checkbox state follows
        ' checkMeasurementType after each figure edit.
        Call SetChkMeasAreaEnable()

        ' カメラサイズ取得
        If GetImageSize(0, width, height) = 0 Then
            UnitDataN("cameraWidth") = width
            UnitDataN("cameraHeight") = height
        Else
            width = 640
            height = 480
            UnitDataN("cameraWidth") = width
            UnitDataN("cameraHeight") = height
        End If

    End Sub

    '<Summary>
    'データロード
    '</Summary>
    Private Sub DataLoad()
        Dim figData(0) As Integer
        Dim figkind As Integer

        ' The same stored defect and area values go into both the colour and the mono labels, with
        ' four decimals.
        lblDefect.Text = Format(UnitDataN("defect"), "0.0000")
        lblDefectMono.Text = Format(UnitDataN("defect"), "0.0000")
        lblUpperAreaValue.Text = Format(UnitDataN("area"), "0.0000")
        lblUpperAreaValueM.Text = Format(UnitDataN("area"), "0.0000")

        GetUnitFigure(0, figkind, figData)
        figsetSetting.FigureKind = figkind
        ' Only the high 16 bits are tested; the low 16 bits hold the record length. For example, a
        ' first word of &H00000014 masks to 0, so the setter switches to edit mode.
        If (figData(0) And &HFFFF0000) = 0 Then
            ' 登録モードにする
            figsetSetting.SwitchEditMode()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the lower index at or below the upper one. If upper moves to index 1 ("8") while lower
    ''' is at 3 ("16"), lower is set to 1. That change fires cmbLower's handler, which sees equal
    ''' indexes and stops, so the handlers do not loop.
    ''' </summary>
    Private Sub cmbUpper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUpper.SelectedIndexChanged
        Dim upperIndex, lowerIndex As Integer

        upperIndex = cmbUpper.SelectedIndex
        lowerIndex = cmbLower.SelectedIndex

        If upperIndex < lowerIndex Then
            cmbLower.SelectedIndex = upperIndex
        End If
    End Sub

    ''' <summary>
    ''' Mirror rule: raising lower above upper lifts upper to match. If upper has no selection (-1),
    ''' any lower selection is copied into upper.
    ''' </summary>
    Private Sub cmbLower_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLower.SelectedIndexChanged
        Dim upperIndex, lowerIndex As Integer

        upperIndex = cmbUpper.SelectedIndex
        lowerIndex = cmbLower.SelectedIndex

        If lowerIndex > upperIndex Then
            cmbUpper.SelectedIndex = lowerIndex
        End If
    End Sub

    Private Sub numJudge_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numJudge.ValueChanged
    End Sub

    Private Sub SetChkMeasAreaEnable()
        ' When checkMeasurementType is 0, both area checkboxes are disabled and also unchecked. A
        ' checked state then cannot stay stored while the box is unreachable.
        If UnitDataN("checkMeasurementType") = 0 Then
            chkMeasArea.Enabled = False
            chkMeasArea.Checked = False

            chkMeasAreaM.Enabled = False
            chkMeasAreaM.Checked = False
        Else
            ' Enabling does not change Checked, so a box keeps whatever state it already had.
            chkMeasArea.Enabled = True
            chkMeasAreaM.Enabled = True
        End If
    End Sub

    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged
        Dim figData(0) As Integer

        ' CheckModelRegister may first put the stored figure back into the setter. The edit-mode
        ' test below then reads the data that is actually in the setter.
        Call CheckModelRegister()

        figsetSetting.GetFigureData(figData)
        If (figData(0) And &HFFFF0000) = 0 Then
            ' 登録モードにする
            figsetSetting.SwitchEditMode()
        End If
        Call SetChkMeasAreaEnable()
        ' Redraws the image after every figure change.
        imgMain.Refresh()
    End Sub

    Private Sub CheckModelRegister()
        Dim figEdit(0), figStored(0) As Integer
        Dim i, size, figkind As Integer
        Dim bRet As Boolean

        figsetSetting.GetFigureData(figEdit)
        GetUnitFigure(0, figkind, figStored)

        ' bRet stays True only when the lengths match and every compared word is equal.
        bRet = True
        ' The low 16 bits of the first word hold the record's length in bytes. Both figure sets
        ' are compared only when their lengths match.
        size = figEdit(0) And &HFFFF
        If size = (figStored(0) And &HFFFF) Then  ' 図形の数が一致
            ' This converts the byte length to the number of words compared, rounding up. For
            ' example, a 20-byte record gives Ceiling(20 / 4) = 5 words, so words 0 to 4 are
            ' compared. Word 0 carries the length, so it is included.
            size = Math.Ceiling(size / 4)  'サイズ変換
            For i = 0 To size - 1
                ' Exit For stops at the first word that differs.
                If figEdit(i) <> figStored(i) Then
                    ' 図形データが異なっている
                    bRet = False
                    Exit For
                End If
            Next
        Else
            bRet = False
        End If

        ' On a mismatch, the setter's kind and data are reset to the stored figure and a message
        ' is shown, so an edited figure that differs from the stored one is not kept in the
        ' setter.
        If bRet = False Then
            figsetSetting.FigureKind = figkind
            figsetSetting.SetFigureData(figStored)
            FZ_CustomControl.MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' Same lower-at-or-below-upper rule as cmbUpper, applied to the second combo pair.
    ''' </summary>
    Private Sub cmbUpper2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUpper2.SelectedIndexChanged
        Dim upperIndex, lowerIndex As Integer

        upperIndex = cmbUpper2.SelectedIndex
        lowerIndex = cmbLower2.SelectedIndex

        If upperIndex < lowerIndex Then
            cmbLower2.SelectedIndex = upperIndex
        End If
    End Sub

    Private Sub cmbLower2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLower2.SelectedIndexChanged
        Dim upperIndex, lowerIndex As Integer

        upperIndex = cmbUpper2.SelectedIndex
        lowerIndex = cmbLower2.SelectedIndex

        If lowerIndex > upperIndex Then
            cmbUpper2.SelectedIndex = lowerIndex
        End If
    End Sub

    '<Summary>
    '計測ボタン
    '</Summary>
    Private Sub btnMeassure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassure.Click, btnMeassureMono.Click
        ' 計測ボタンが押された
        UnitDataN("autoMeasure") = 0

        ' Both Measure buttons share this handler. The labels are reread right after autoMeasure
        ' is set to 0, so they show whatever defect and area values UnitDataN holds at that
        ' moment.
        lblDefect.Text = Format(UnitDataN("defect"), "0.0000")
        lblDefectMono.Text = Format(UnitDataN("defect"), "0.0000")
        lblUpperAreaValue.Text = Format(UnitDataN("area"), "0.0000")
        lblUpperAreaValueM.Text = Format(UnitDataN("area"), "0.0000")
    End Sub

    '<Summary>
    '面積計測設定
    '</Summary>
    Private Sub areaSetting()
        ' Tabs 1 and 2 select subNo 1; every other index, including -1, selects 0.
        If tcNormal.SelectedIndex = 1 Or tcNormal.SelectedIndex = 2 Then
            imgMain.subNo = 1
        Else
            imgMain.subNo = 0
        End If

        ' A checked area box disables its upper combo and enables its judge slider; unchecking
        ' reverses both. The lower combos are never affected.
        cmbUpper.Enabled = Not chkMeasArea.Checked
        cmbUpper2.Enabled = Not chkMeasAreaM.Checked

        sldAreaJudge.Enabled = chkMeasArea.Checked
        sldAreaJudgeM.Enabled = chkMeasAreaM.Checked
    End Sub

    Private Sub chkMeasArea_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMeasArea.CheckStateChanged
        ' Checkbox changes rerun the whole areaSetting, so subNo is also reapplied from the
        ' current tab.
        Call areaSetting()
    End Sub

    Private Sub chkMeasAreaM_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMeasAreaM.CheckStateChanged
        Call areaSetting()
    End Sub

    Private Sub sldAreaJudge_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldAreaJudge.TextChanged
        ' Redraws imgMain whenever the slider's text changes.
        imgMain.Refresh()
    End Sub

    Private Sub sldAreaJudgeM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldAreaJudgeM.TextChanged
        imgMain.Refresh()
    End Sub


End Class
