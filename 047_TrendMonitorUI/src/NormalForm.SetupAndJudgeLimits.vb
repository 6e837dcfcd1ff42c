' Drives the trend monitor settings dialog. On load it sets up the tab pages, ranges and captions,
' then copies the unit's stored values from UnitDataN into the labels, numeric inputs and track
' bars. Changing tabs moves one shared set of buttons, the image and the groups onto the selected
' page, then refreshes that page's step buttons or step units. The upper judge value is held at or
' above the upper warning value, and the lower judge value at or below the lower warning value,
' whether it is typed or stepped by JudgeMoveUnit. OK and Cancel both reset the stored current
' page to 1 before closing.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " フォームイベント処理 "
    ''' <summary>ロード時処理</summary>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        imgMain.magnification = -1

        imgMain.unitNo = unitNo

        '部品の初期化
        InitControl()

        '項目値のロード
        DataLoad()

        '「トレンドモニター切替タブ」タブコントロール設定
        tsbNormal.TabControl = tcNormal

        ' Set last, so the handlers that return while this is False ignore events raised during
        ' loading: the judge, warning and graph range step buttons (not btnWarningUpR), the hold
        ' timer and numButton_ValueChanged. The other ValueChanged handlers do not check it.
        bInit = True
    End Sub
#End Region

#Region " OKボタン "
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The stored page goes back to the first page whether the dialog is confirmed or
        ' cancelled; btnCancel_Click does the same.
        UnitDataN("currentPage") = 1

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
#End Region

#Region " キャンセルボタン "
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        UnitDataN("currentPage") = 1

        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region " ヘルプボタン "
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)
    End Sub
#End Region

#Region " タブ選択処理 "
    ''' <summary>タブが選択されました</summary>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' SelectedIndex is -1 when no tab is selected, so the guard below skips moving controls in
        ' that case.
        Dim nPage As Integer = tcNormal.SelectedIndex
        If (nPage >= 0) Then
            ' A control has only one parent, so adding these shared controls to the selected page
            ' takes them off the page that held them before; one set of buttons, image and groups
            ' thus follows the user from tab to tab.
            tcNormal.TabPages(nPage).Controls.Add(btnOK)
            tcNormal.TabPages(nPage).Controls.Add(btnCancel)
            tcNormal.TabPages(nPage).Controls.Add(btnHelp)
            tcNormal.TabPages(nPage).Controls.Add(imgMain)
            tcNormal.TabPages(nPage).Controls.Add(grpSelectGraph)
            tcNormal.TabPages(nPage).Controls.Add(grpMeasureData)
            tcNormal.TabPages(nPage).Controls.Add(grpPage)
        End If

        ' Page 1 is the display range tab: each step button is disabled when its input already
        ' sits at the bound that button moves towards, e.g. btnAreaUpR turns off once numAreaMax
        ' equals the MaxValue of 999999999.9999 set in InitControl.
        If nPage = 1 Then
            '表示範囲→判定値選択タブ部品の動作
            '上項目(最大)
            If numAreaMax.MaxValue = numAreaMax.Value Then
                btnAreaUpR.Enabled = False
            Else
                btnAreaUpR.Enabled = True
            End If
            If numAreaMax.MinValue = numAreaMax.Value Then
                btnAreaUpL.Enabled = False
            Else
                btnAreaUpL.Enabled = True
            End If
            '下項目(最小)
            If numAreaMin.MaxValue = numAreaMin.Value Then
                btnAreaDwnR.Enabled = False
            Else
                btnAreaDwnR.Enabled = True
            End If
            If numAreaMin.MinValue = numAreaMin.Value Then
                btnAreaDwnL.Enabled = False
            Else
                btnAreaDwnL.Enabled = True
            End If
        ElseIf nPage = 2 Then
            '判定条件選択タブ
            If chkDispMaxMin2.Checked Then
                JudgeMoveUnit = GetMoveValue()
            Else
                JudgeMoveUnit = 1
            End If
            If chkDispMaxMin1.Checked Then
                MoveUnit = GetMoveValue()
            Else
                MoveUnit = 1
            End If
            DispMaxMin2()
            DispMaxMin1()
        End If
    End Sub
#End Region

#Region " コントロールの初期化 "
    ''' <summary>コントロールを初期化します</summary>
    Private Sub InitControl()
        '履歴表示タブリスト設定
        With lstvHistory
            ' Clear removes the columns as well as the items, so all four columns are rebuilt
            ' here; the widths are in pixels.
            .Clear()
            .View = View.Details
            .Columns.Add(GetText("HistoryJudge"), 48, HorizontalAlignment.Center)
            .Columns.Add(GetText("HistoryCount"), 68, HorizontalAlignment.Center)
            .Columns.Add(GetText("HistoryData"), 110, HorizontalAlignment.Center)
            .Columns.Add(GetText("HistoryTime"), 68, HorizontalAlignment.Center)
            .FullRowSelect = True
        End With

        '表示範囲→判定値選択タブ
        '上項目
        numAreaMax.MaxValue = 999999999.9999
        ' All four value inputs share the range ±999999999.9999, while their track bars run from 0
        ' to 100; DataLoad later calls TrackBarValueSet to set each track bar from its input.
        numAreaMax.MinValue = -999999999.9999
        trkAreaMax.Maximum = 100
        trkAreaMax.Minimum = 0
        '下項目
        numAreaMin.MaxValue = 999999999.9999
        numAreaMin.MinValue = -999999999.9999
        trkAreaMin.Maximum = 100
        trkAreaMin.Minimum = 0

        '判定条件選択タブ
        '上下限判定
        '上項目
        numJudgeMax.MaxValue = 999999999.9999
        numJudgeMax.MinValue = -999999999.9999
        trkJudgeMax.Maximum = 100
        trkJudgeMax.Minimum = 0
        '下項目
        numJudgeMin.MaxValue = 999999999.9999
        numJudgeMin.MinValue = -999999999.9999
        trkJudgeMin.Maximum = 100
        trkJudgeMin.Minimum = 0
        '注意警告判定
        '上項目
        numWarningMax.MaxValue = 999999999.9999
        numWarningMax.MinValue = -999999999.9999
        trkWarningMax.Maximum = 100
        trkWarningMax.Minimum = 0
        '下項目
        numWarningMin.MaxValue = 999999999.9999
        numWarningMin.MinValue = -999999999.9999
        trkWarningMin.Maximum = 100
        trkWarningMin.Minimum = 0

        'グラフタイマーOFF
        timGlaphMax.Enabled = False

        'デビエーションボタン(1～1000000)
        numButton.MaxValue = 1000000
        numButton.MinValue = 1

        'NGのみ
        rdoJudgeNgOnly.Checked = True

        'OKボタン
        btnOK.Text = GetText("OK")
        'キャンセルボタン
        btnCancel.Text = GetText("Cancel")
        'ヘルプボタン
        btnHelp.Text = GetText("Help")
        '測定
        tabPage0.Text = GetText("Measure")
        calclistMessure.Caption = GetText("Measure")
        '表示範囲
        tabPage1.Text = GetText("DispRange")
        '判定条件
        tabPage2.Text = GetText("JudgeMentCond")
        '履歴表示
        tabPage3.Text = GetText("HistoryDisplay")
        'データの保存
        tabPage4.Text = GetText("DataSave")
        '出力パラメータ
        tabPage5.Text = GetText("OutPutParam")


        'データの保存：保存件数選択コンボ
        'クリア
        cmbSaveCount.Items.Clear()
        '件数
        cmbSaveCount.Items.Add(GetText("Save1000"))         '1000件
        ' With the entry above, these five entries sit at indexes 0 to 4, and DataLoad uses the
        ' stored maxSaveCount directly as the selected index, so InitControl has to run before
        ' DataLoad and the stored value has to lie in that range.
        cmbSaveCount.Items.Add(GetText("Save5000"))         '5000件
        cmbSaveCount.Items.Add(GetText("Save10000"))        '10000件
        cmbSaveCount.Items.Add(GetText("Save50000"))        '50000件
        cmbSaveCount.Items.Add(GetText("Save100000"))       '100000件

        '履歴表示：ソートコンボボックス
        'クリア
        cmbSort.Items.Clear()
        '大きい順
        cmbSort.Items.Add(GetText("CountAsc"))
        '小さい順
        cmbSort.Items.Add(GetText("CountDesc"))
        '昇順
        cmbSort.Items.Add(GetText("DataAsc"))
        '降順
        cmbSort.Items.Add(GetText("DataDesc"))
        '降順をデフォルト設定とする
        cmbSort.SelectedIndex = 1

        'ページ初期値
        vscPage.Value = 1
    End Sub
#End Region

#Region " プロパティ値の設定 "
    ''' <summary>プロパティの値を部品にロードする</summary>
    Private Sub DataLoad()
        '測定データの保存：測定値
        lblValue.Text = Format(UnitDataN("measurement"), "0.0000")
        '測定データの保存：保存件数選択コンボボックス
        cmbSaveCount.SelectedIndex = CInt(UnitDataN("maxSaveCount"))

        '測定データの保存：データリストボックス
        '最大
        lblMax.Text = Format(UnitDataN("max"), "0.0000")
        '最小
        lblMin.Text = Format(UnitDataN("min"), "0.0000")
        'デビエーション
        lblDeviation.Text = Format(UnitDataN("deviation"), "0.0000")
        '＋3シグマ
        lblAvePlus3Sigma.Text = Format(UnitDataN("avePlus3Sigma"), "0.0000")
        '＋1シグマ
        lblAvePlusSigma.Text = Format(UnitDataN("avePlusSigma"), "0.0000")
        '平均値
        lblAverage.Text = Format(UnitDataN("average"), "0.0000")
        '-1シグマ
        lblAveMinusSigma.Text = Format(UnitDataN("aveMinusSigma"), "0.0000")
        '-3シグマ
        lblAveMinus3Sigma.Text = Format(UnitDataN("aveMinus3Sigma"), "0.0000")
        '測定データの保存：カウントデータリスト
        '測定回数
        lblMeasureCount.Text = Format(UnitDataN("measureCount"), "0")
        'OK数
        lblOkCount.Text = Format(UnitDataN("okCount"), "0")
        'NG数
        lblNgCount.Text = Format(UnitDataN("ngCount"), "0")
        '警告数
        lblWarnCount.Text = Format(UnitDataN("warnCount"), "0")
        '収率
        lblYield.Text = Format(UnitDataN("yield"), "0.0000")

        '最小グルーピング数2に設定
        sldGroupingCount.MinValue = 2

        '現在のページを先頭にする
        numCurrentPage.Value = 1
        ' Both the page input and the stored currentPage start at 1 each time the dialog loads.
        UnitDataN("currentPage") = 1
        'ページ
        Dim nScaleNo As Double = UnitDataN("horizontal")
        ' The horizontal setting fixes the page count: 0 to 2 give one page, 3 gives 2, 4 gives 10
        ' and 5 gives 20, while any other value leaves MaxValue as it was. For example, horizontal
        ' 4 makes the label read "/ 10".
        Select Case nScaleNo
            Case 0
                numCurrentPage.MaxValue = 1
            Case 1
                numCurrentPage.MaxValue = 1
            Case 2
                numCurrentPage.MaxValue = 1
            Case 3
                numCurrentPage.MaxValue = 2
            Case 4
                numCurrentPage.MaxValue = 10
            Case 5
                numCurrentPage.MaxValue = 20
        End Select
        lblMaxPageCount.Text = "/ " & Format(numCurrentPage.MaxValue, "0")

        '表示範囲
        '表示範囲選択タブ
        '上項目
        numAreaMax.Measurement = UnitDataN("maxVertical")
        '下項目
        numAreaMin.Measurement = UnitDataN("minVertical")
        ' The track bars are positioned from the inputs only after the stored values have been
        ' loaded into both inputs.
        TrackBarValueSet(trkAreaMax, numAreaMax)
        TrackBarValueSet(trkAreaMin, numAreaMin)

        '判定条件選択タブ
        '上下限判定
        '上項目
        numJudgeMax.Measurement = UnitDataN("upperJudge")
        '下項目
        numJudgeMin.Measurement = UnitDataN("lowerJudge")
        '上項目トラックバー値設定
        TrackBarValueSet(trkJudgeMax, numJudgeMax)
        '下項目トラックバー値設定
        TrackBarValueSet(trkJudgeMin, numJudgeMin)
        '注意警告判定
        '上項目
        numWarningMax.Measurement = UnitDataN("upperWarn")
        '下項目
        numWarningMin.Measurement = UnitDataN("lowerWarn")
        '上項目トラックバー値設定
        TrackBarValueSet(trkWarningMax, numWarningMax)
        '下項目トラックバー値設定
        TrackBarValueSet(trkWarningMin, numWarningMin)

        'グルーピングの設定により
        'グルーピング数の使用可否を設定
        If UnitDataN("grouping") = 0 Then
            ' Grouping 0 turns grouping off, so the count slider is disabled; any other value
            ' enables it with its minimum of 2.
            sldGroupingCount.Enabled = False
        Else
            sldGroupingCount.Enabled = True
        End If

        '履歴表示
        UnitDataN("listFilter") = 2               'OK/NG両方
        ' The filter and sort are written to UnitDataN before ListCreate(True) builds the history
        ' list; sort 1 matches the default cmbSort index chosen in InitControl.
        UnitDataN("listSort") = 1                 'ソート：降順

        '履歴表示リストの設定
        ListCreate(True)

        '開くデータフォーマット
        Dim nFormat As Double = UnitDataN("saveFormat")
        ' A value of 0 selects rdoFZ2Format and 1 selects rdoFZ3Format; any other value changes
        ' neither button.
        If nFormat = 0 Then
            rdoFZ2Format.Checked = True
        ElseIf nFormat = 1 Then
            rdoFZ3Format.Checked = True
        End If

        ' Each first/last button is disabled when its position already sits at that end.
        btnMinPage.Enabled = Not (vscPage.Value = vscPage.MinValue)
        btnMaxPage.Enabled = Not (vscPage.Value = vscPage.MaxValue)

        ' numCurrentPage was just set to 1, so btnLL and btnL are off when its MinValue is 1, and
        ' btnR and btnRR are also off when the horizontal setting gives a single page.
        btnLL.Enabled = Not (numCurrentPage.Value = numCurrentPage.MinValue)
        btnL.Enabled = Not (numCurrentPage.Value = numCurrentPage.MinValue)
        btnR.Enabled = Not (numCurrentPage.Value = numCurrentPage.MaxValue)
        btnRR.Enabled = Not (numCurrentPage.Value = numCurrentPage.MaxValue)
    End Sub
#End Region

#Region " 上項目(最大)入力値変更処理 "
    ''' <summary>入力値が変更されました</summary>
    Private Sub numJudgeMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numJudgeMax.ValueChanged
        'データチェック
        lblWarningMes3.Visible = False  '警告3
        lblWarningMes4.Visible = False  '警告4
        ' The upper judge value may not drop below the upper warning value. For example, typing 8
        ' with an upper warning of 9.5 puts it back to 9.5, shows both warning labels and returns
        ' before the track bar, step buttons and image are updated.
        If (numJudgeMax.Measurement < numWarningMax.Measurement) Then
            numJudgeMax.Measurement = numWarningMax.Measurement
            lblWarningMes3.Visible = True   '警告3
            lblWarningMes4.Visible = True   '警告4
            Exit Sub
        End If

        'トラックバー値設定
        TrackBarValueSet(trkJudgeMax, numJudgeMax)
        '上項目(最大)
        If numJudgeMax.MaxValue = numJudgeMax.Value Then
            btnJudgeUpR.Enabled = False
        Else
            btnJudgeUpR.Enabled = True
        End If
        If numJudgeMax.MinValue = numJudgeMax.Value Then
            btnJudgeUpL.Enabled = False
        Else
            btnJudgeUpL.Enabled = True
        End If

        '再描画
        imgMain.Refresh()
    End Sub
#End Region

#Region " 下項目(最小)入力値変更処理 "
    Private Sub numJudgeMin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numJudgeMin.ValueChanged
        'データチェック
        lblWarningMes3.Visible = False  '警告3
        lblWarningMes4.Visible = False  '警告4
        ' Mirrors the upper check: the lower judge value may not rise above the lower warning
        ' value. For example, typing 3 with a lower warning of 2 resets it to 2 and shows both
        ' labels.
        If (numJudgeMin.Measurement > numWarningMin.Measurement) Then
            numJudgeMin.Measurement = numWarningMin.Measurement
            lblWarningMes3.Visible = True
            lblWarningMes4.Visible = True
            Exit Sub
        End If

        'トラックバー値設定
        TrackBarValueSet(trkJudgeMin, numJudgeMin)

        '下項目(最小)
        If numJudgeMin.MaxValue = numJudgeMin.Value Then
            btnJudgeDwnR.Enabled = False
        Else
            btnJudgeDwnR.Enabled = True
        End If
        If numJudgeMin.MinValue = numJudgeMin.Value Then
            btnJudgeDwnL.Enabled = False
        Else
            btnJudgeDwnL.Enabled = True
        End If

        '再描画
        imgMain.Refresh()
    End Sub
#End Region

#Region " 上項目ボタンクリック処理(右) "
    ''' <summary>ボタンがクリックされました</summary>
    Private Sub btnJudgeUpR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJudgeUpR.Click
        If Not (bInit) Then Exit Sub

        ' Steps the upper judge value up by JudgeMoveUnit, but if even the stepped value would
        ' stay under the upper warning value, it jumps straight to that value. Judge 8, warning
        ' 9.5, unit 1: 9 < 9.5, so it becomes 9.5; judge 10 gives 11 instead. No warning labels
        ' are shown on this path.
        If (numJudgeMax.Measurement + (JudgeMoveUnit) < numWarningMax.Measurement) Then
            numJudgeMax.Measurement = numWarningMax.Measurement
        Else
            numJudgeMax.Measurement += JudgeMoveUnit
        End If

        'トラックバー値設定
        TrackBarValueSet(trkJudgeMax, numJudgeMax)

        '再描画
        imgMain.Refresh()
    End Sub
#End Region

#Region " 上項目ボタンクリック処理(左) "
    Private Sub btnJudgeUpL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJudgeUpL.Click
        If Not (bInit) Then Exit Sub

        ' Stepping down stops at the upper warning value. Judge 10, warning 9.5, unit 1 gives 9 <
        ' 9.5, so it is set to 9.5 and both warning labels appear; judge 12 becomes 11.
        If (numJudgeMax.Measurement - JudgeMoveUnit < numWarningMax.Measurement) Then
            numJudgeMax.Measurement = numWarningMax.Measurement
            lblWarningMes3.Visible = True
            lblWarningMes4.Visible = True
        Else
            numJudgeMax.Measurement -= JudgeMoveUnit
        End If

        'トラックバー値設定
        TrackBarValueSet(trkJudgeMax, numJudgeMax)

        '再描画
        imgMain.Refresh()
    End Sub
#End Region

#Region " 下項目ボタンクリック処理(右) "
    Private Sub btnJudgeDwnR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJudgeDwnR.Click
        If Not (bInit) Then Exit Sub

        ' Stepping the lower judge value up is capped at the lower warning value. Judge 1, warning
        ' 2.5, unit 2 gives 3 > 2.5, so it is set to 2.5 with both labels shown; judge 0 becomes
        ' 2.
        If (numJudgeMin.Measurement + JudgeMoveUnit > numWarningMin.Measurement) Then
            numJudgeMin.Measurement = numWarningMin.Measurement
            lblWarningMes3.Visible = True
            lblWarningMes4.Visible = True
        Else
            numJudgeMin.Measurement += JudgeMoveUnit
        End If

        'トラックバー値設定
        TrackBarValueSet(trkJudgeMin, numJudgeMin)

        '再描画
        imgMain.Refresh()
    End Sub
#End Region

#Region " 下項目ボタンクリック処理(左) "
    Private Sub btnJudgeDwnL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJudgeDwnL.Click
        If Not (bInit) Then Exit Sub

        ' Steps the lower judge value down, but if the stepped value would still be above the
        ' lower warning value, it drops straight to that value. Judge 5, warning 2, unit 1 gives 4
        ' > 2, so it becomes 2, while judge 2 becomes 1. No labels are shown here.
        If (numJudgeMin.Measurement - JudgeMoveUnit > numWarningMin.Measurement) Then
            numJudgeMin.Measurement = numWarningMin.Measurement
        Else
            numJudgeMin.Measurement -= JudgeMoveUnit
        End If

        'トラックバー値設定
        TrackBarValueSet(trkJudgeMin, numJudgeMin)

        '再描画
        imgMain.Refresh()
    End Sub
#End Region

End Class
