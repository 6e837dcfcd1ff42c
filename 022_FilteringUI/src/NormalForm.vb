''' <summary>
''' Dialog form for a filtering step: it fills captions and a ten-entry processing list from
''' GetText, links the figure-setting control to the image control, and shares the OK, Cancel and
''' Help buttons, the image and the zoom control across both tabs. Most setting changes only refresh
''' the image. A figure edit is compared with the figure registered for the unit, and on mismatch
''' the control is reset to the unit's figure and a message is shown. Load order matters: the figure
''' control gets its image window and the image gets the unit number before InitControl and DataLoad
''' run.
''' </summary>
Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm
    ' ヘルプファイル名
    Const HELPFILE As String = "cmp_filter.html"
    ' 半自動設定機能追加の為　サーバーへ送るデータをスルーする為
    Dim isThroughDisplay As Boolean = False

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        imgMain.magnification = -1

        '図形描画コントロールにイメージコントロールを接続
        figsetSetting.ImageWindow = imgMain
        imgMain.unitNo = Me.unitNo

        'コントロール初期処理
        InitControl()

        'データロード
        DataLoad()

        ' タブ切り替えボタン初期化
        tsbNormal.TabControl = tcNormal

    End Sub

    ''' <summary>
    ''' OKボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'データアップデート
        DataSave()

        ' ダイアログコードをOKにし、Close
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' DialogResult is set before Close so that a caller using ShowDialog receives OK; DataSave
        ' runs first, so saving happens before the form closes.
        Me.Close()

    End Sub

    ''' <summary>
    ''' キャンセルボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' ダイアログコードをCancelにし、Close
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Setting Cancel without calling DataSave closes the form with nothing saved.
        Me.Close()

    End Sub

    ''' <summary>
    ''' ヘルプボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        'ヘルプを表示する
        ShowHelp(HELPFILE)
    End Sub

    ''' <summary>
    ''' タブ変更後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        'ロード後工程の時のみ
        Dim nTabindex As Integer = tcNormal.SelectedIndex
        ' SelectedIndex is -1 when no tab is selected, and this guard keeps TabPages(-1) from
        ' throwing.
        If (nTabindex >= 0) Then
            'コントロール移動
            tcNormal.TabPages(nTabindex).Controls.Add(btnOK)
            ' A control has only one parent, so Controls.Add moves each shared control off the
            ' page it was on and onto the selected page; the buttons, image and zoom therefore
            ' always appear on the visible tab.
            tcNormal.TabPages(nTabindex).Controls.Add(btnCancel)
            tcNormal.TabPages(nTabindex).Controls.Add(btnHelp)

            tcNormal.TabPages(nTabindex).Controls.Add(imgMain)
            tcNormal.TabPages(nTabindex).Controls.Add(zoomMain)


        End If

        '領域設定の時、
        If (nTabindex = 1 AndAlso figsetSetting.FigCount = 0) Then
            ' Index 1 is the second tab. When it is opened and no figure exists yet,
            ' SwitchEditMode is called so a region can be drawn at once; this repeats on every
            ' visit while FigCount stays 0.
            figsetSetting.SwitchEditMode()
        End If

    End Sub

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()

        ' 実行/キャンセル/ヘルプボタン
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        LabelEx1.Text = GetText("Filtering")
        LabelEx2.Text = GetText("MaskSize")
        LabelEx3.Text = GetText("BGSLevels") + " : "
        LabelEx4.Text = GetText("BGSLevelsMIN")
        LabelEx5.Text = GetText("BGSLevelsMAX")
        grpOutPutFormat.TitleText = GetText("FilteringSet")

        rdoCamera.Text = GetText("CameraImage")
        rdoImage.Text = GetText("JustTranImage")
        GroupPanel2.TitleText = GetText("FiltRegion")

        rdoBefore.Text = GetText("FrontTrn") + "→" + GetText("BGS")
        rdoAfter.Text = GetText("BGS") + "→" + GetText("FrontTrn")
        GroupPanel1.TitleText = GetText("FrontTrnOrder")

        tabMenu1.Text = GetText("FrontTrnParam")
        figsetSetting.CautionMessage = GetText("Message1")
        tabMenu2.Text = GetText("AriaSet")

        grpDispImage.TitleText = GetText("Disp")
        lblthrFreese.Text = GetText("Freeze")
        btnDispChange.Text = GetText("DispChange")
        grpCutLevel.TitleText = GetText("BGSLevels")


        '計測処理 コンボボックス
        With cmbProcess
            ' Clearing first keeps a repeated InitControl from adding the list twice.
            .Items.Clear()

            'コンボボックスに用意した仕事をセットする
            .BeginUpdate()

            ' The order of these adds fixes SelectedIndex: 0 is "Nothing", 3 is "Dilate" and 9 is
            ' "EdgeEmphasis", so any code that reads the index depends on this order.
            .Items.Add(GetText("Nothing"))
            .Items.Add(GetText("WeekSmooth"))
            .Items.Add(GetText("StrongSmooth"))
            .Items.Add(GetText("Dilate"))
            .Items.Add(GetText("Erosion"))
            .Items.Add(GetText("Median"))
            .Items.Add(GetText("ExtractEdges"))
            .Items.Add(GetText("ExtractHorizonEdges"))
            .Items.Add(GetText("ExtractVerticalEdges"))
            .Items.Add(GetText("EdgeEmphasis"))

            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' データロード処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataLoad()
    End Sub

    ''' <summary>
    ''' データセーブ処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataSave()
    End Sub

    ''' <summary>
    ''' 検査方法選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbProcess_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProcess.SelectedIndexChanged
        ' Each parameter handler below only calls imgMain.Refresh, so the image is redrawn after
        ' every change of combo, mask, slider, source or order.
        imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' A single handler covers both mask radio buttons, and CheckedChanged fires for both the one
    ''' cleared and the one set, so a switch triggers two refreshes.
    ''' </summary>
    Private Sub rdoMask33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMask33.CheckedChanged, rdoMask55.CheckedChanged
        imgMain.Refresh()
    End Sub

    'スライダー移動 サンプルより
    Private Sub limSliderLebel_ValueChangedLow(ByVal sender As Object, ByVal e As System.EventArgs) Handles limSliderLebel.ValueChangedLow
        imgMain.Refresh()
    End Sub
    Private Sub limSliderLebel_ValueChangedUpp(ByVal sender As Object, ByVal e As System.EventArgs) Handles limSliderLebel.ValueChangedUpp
        imgMain.Refresh()
    End Sub
    Private Sub rdoCamera_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCamera.CheckedChanged, rdoImage.CheckedChanged
        imgMain.Refresh()
    End Sub
    Private Sub rdoBefore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBefore.CheckedChanged, rdoAfter.CheckedChanged
        imgMain.Refresh()
    End Sub
    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged
        ' Figure number 0 is checked against the unit's registered figure before the redraw, so a
        ' figure the check resets is shown as reset.
        CheckFigureRegister(0, figsetSetting, GetText("Message2"))
        imgMain.Refresh()
    End Sub

    Private Sub btnDispChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDispChange.Click
        ' Each click flips the mode. Starting from False, the first click enters through display
        ' and the second returns to freeze.
        isThroughDisplay = Not isThroughDisplay

        ' Refresh is called only when leaving through mode, so the frozen image is redrawn at that
        ' point; entering through mode only sets throughDisp and the label.
        If isThroughDisplay Then
            ' 半自動設定機能追加の為　サーバーへ送るデータをスルーする為
            imgMain.throughDisp = True
            lblthrFreese.Text = GetText("Through")
        Else
            imgMain.throughDisp = False
            imgMain.Refresh()
            lblthrFreese.Text = GetText("Freeze")
        End If
    End Sub

    '????????????????????????????????????????????????????????????????????????
    ' Name            :  CheckFigureRegister
    ' Description     :  図形が無効の場合にメッセージを表示する
    '                    決定ボタン処理を中止する
    ' Parameter       :  [in]図形登録コントロール
    '                    [in]メッセージ
    ' Returns         :  なし
    '????????????????????????????????????????????????????????????????????????
    Private Sub CheckFigureRegister(ByVal figureNo As Integer, ByRef figsetTarget As FZ_CustomControl.FigureSetControl, ByVal message As String)
        ' Starts with one element; after GetFigureData it is read as the control's figure data,
        ' with word 0 as the header.
        Dim iPtDataMemory(0) As Integer     '登録されている図形データ
        Dim iPtDataUnit() As Integer        '現在のカメラの図形データ
        Dim figKind As Integer              '現在のカメラの図形種類
        Dim flag As Boolean                 '登録図形とカメラの図形が同じならTrue

        '登録されアクティブになっている図形数を取得する
        figsetTarget.GetFigureData(iPtDataMemory)

        '図形登録コントロールの内部データにカメラの登録図形データを反映させる
        ReDim iPtDataUnit(0)
        ' After this call, figKind and iPtDataUnit are used as the unit's figure kind and data,
        ' which the control is reset to on mismatch.
        GetUnitFigure(figureNo, figKind, iPtDataUnit)

        ' Stays True only when the headers match and every compared word is equal.
        flag = True


        '図形数を比較する
        Dim formFigureBytes As Integer
        Dim unitFigureBytes As Integer

        ' The byte lengths (low 16 bits) are compared first; when equal, Ceiling(length/4) whole
        ' words are compared, so word 0's upper 16 bits (the item count) count too.
        formFigureBytes = iPtDataMemory(0) And 65535
        unitFigureBytes = iPtDataUnit(0) And 65535

        If formFigureBytes = unitFigureBytes Then

            '座標値を比較する   
            For pos As Integer = 0 To CInt(Math.Ceiling(unitFigureBytes / 4)) - 1
                If iPtDataMemory(pos) <> iPtDataUnit(pos) Then
                    flag = False
                    Exit For
                End If
            Next
        Else
            flag = False
        End If

        ' On mismatch, the kind is set before the data so the control reads the unit's data as the
        ' correct figure type. The message box is shown only after the control has been reset.
        If flag = False Then
            figsetTarget.FigureKind = figKind
            figsetTarget.SetFigureData(iPtDataUnit)
            MsgBox(message, MsgBoxStyle.OkOnly, GetText("MsgboxTitle"))
        End If
    End Sub

End Class
