' Drives a model registration screen in which each of NumIndex indexes holds NumModel model slots,
' each stored as a unit figure whose id is index * NumModel + model. On load, the form sets up the
' image window, writes localized captions and input ranges through InitControl, and reads stored
' settings through DataLoad. It then fills the index list and the model list and selects index 0,
' model 0. The current selection lives in indexNo and modelNo, which the list handlers, thumbnail
' clicks and the Entry/Edit/Delete buttons all share. Each button's state follows whether the
' selected slot is registered. Switching tabs moves the shared buttons, image windows and
' figure-setting control onto the visible page.
Imports FZ_FormBase
Imports FZ_FormBase.FZ_FormBase
Imports ProcItemForm

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm


    ''' <summary>
    ''' Order matters here: imgMain is configured before zoomMain and figsetSetting receive it, and
    ''' InitControl runs before DataLoad because DataLoad reads bColorVGA, which InitControl sets.
    ''' Both lists are filled before their item 0 is selected further down.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '画像の設定
        imgMain.magnification = -1
        ' SetImageWindow configures the image frame before the unit number is copied in and before
        ' the zoom and figure controls take it.
        Call SetImageWindow()           '画像フレームの設定
        imgMain.unitNo = unitNo         'ユニットNo
        zoomMain.ImageWindow = imgMain  'ズームフレームにイメージフレームをセット
        figsetSetting.ImageWindow = imgMain 'ﾌｨｷﾞｭｱにｲﾒｰｼﾞﾌﾚｰﾑをｾｯﾄ

        '各ｺﾝﾄﾛｰﾙの値を設定
        Call InitControl()

        'ﾀﾌﾞｺﾝﾄﾛｰﾙに値のﾃﾞｰﾀを渡す
        tsbNormal.TabControl = tcNormal

        '登録データの読み込み
        Call DataLoad()

        'リストビューの更新
        Call RefreshList()

        'モデルリストの更新
        Call RefreshModelList(0)

        'タブの有効･無効
        grppnlRegister.Visible = False '無効(画像以外)
        ' The form opens on the index overview; the register panel only appears after Entry or
        ' Edit is pressed.
        grppnlIndex.Visible = True '有効(画像以外)

        '画像の有効･無効
        imgMain.Visible = False '無効
        zoomMain.Visible = False '無効

        '各ボタンの有効･無効
        btnEntry.Enabled = False  '登録ボタンは無効
        ' All three buttons start disabled and are then set from model 0's registration state
        ' below.
        btnEdit.Enabled = False
        btnDelete.Enabled = False

        'デフォルトのフォーカスの設定
        listIndex.Items.Item(0).Focused = True
        ' Selecting item 0 requires both lists to contain at least one row. indexNo and modelNo
        ' are set by hand to match this selection.
        listIndex.Items.Item(0).Selected = True
        listModel.Items.Item(0).Focused = True
        listModel.Items.Item(0).Selected = True
        indexNo = 0
        modelNo = 0

        'ボタンの状態設定
        If listModel.Items.Item(0).SubItems.Item(1).Text = "" Then
            ' Empty center text is what RefreshModelList writes for an unregistered slot, so only
            ' Entry is offered; a registered slot offers Edit and Delete instead.
            btnEntry.Enabled = True   '登録ボタンは有効
            btnEdit.Enabled = False  '調整ボタンは無効
            btnDelete.Enabled = False  '削除ボタンは無効
        Else
            btnEntry.Enabled = False  '登録ボタンは無効
            btnEdit.Enabled = True  '調整ボタンは有効
            btnDelete.Enabled = True  '削除ボタンは有効
        End If


        'FormloadフラグＯｎ
        bInit = True

    End Sub

    '***************************************************.
    '機能：リストの更新
    '引数：無し
    '戻値：無し
    '***************************************************
    Private Sub RefreshList()

        '型宣言
        Dim extra(0) As Integer
        Dim indexCnt As Integer
        Dim modelCnt As Integer
        Dim listItem As ListViewItem
        Dim setCount As Integer
        Dim figureKind, Y As Integer


        '初期化
        listIndex.Items.Clear()
        ' bRegist is cleared once and becomes True if any slot of any index is registered.
        bRegist = False

        '総Index数だけ繰り返し
        For indexCnt = 0 To NumIndex - 1

            ' Each index gets one row: its caption plus a count column added after the inner loop.
            listItem = New ListViewItem(GetText("Index") + indexCnt.ToString())
            setCount = 0

            'モデル数だけ繰り返し
            For modelCnt = 0 To NumModel - 1

                ' Figure ids are laid out index by index: id = index * NumModel + model. With
                ' NumModel = 5, index 2, model 3 gives id 13. A model counts as registered when
                ' the upper 16 bits of extra(0) are nonzero. figureKind is not used here.
                Call GetUnitFigure(indexCnt * NumModel + modelCnt, figureKind, extra)

                'もしも登録されていれば
                If (extra(0) And &HFFFF0000) <> 0 Then

                    'モデルリストに「(100,100)」を登録
                    listModel.Items(modelCnt).SubItems(1).Text = "(100,100)"

                    ' setCount counts registered models of this index and ends up in the row's
                    ' second column.
                    setCount = setCount + 1
                    bRegist = True

                Else

                    '各Modelに「登録」を表示
                    listModel.Items(modelCnt).SubItems(1).Text = ""

                End If

            Next modelCnt

            ' The listModel rows are rewritten on every index pass, so after the loop they show
            ' the last index's state with the fixed text "(100,100)". RefreshModelList later
            ' replaces them with real positions for a single index.
            listItem.SubItems.Add(setCount.ToString())

            listIndex.Items.Add(listItem)

        Next indexCnt

    End Sub

    '***************************************************.
    '機能：OKボタン押下処理
    '***************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        'メモリ不足の場合はメッセージを表示して終了しない
        If UnitDataN("checkMemory") <> 0 Then
            ' A nonzero checkMemory value keeps the dialog open and leaves DialogResult unset, so
            ' the form cannot be confirmed until it reads 0.
            Dim msgText, msgTitle As String
            msgText = GetText("MessageMemoryNG1") & vbCrLf & _
                      GetText("MessageMemoryNG2") & vbCrLf & _
                      GetText("MessageMemoryNG3") & vbCrLf & _
                      GetText("MessageMemoryNG4")
            msgTitle = GetText("MsgboxTitle")
            FZ_CustomControl.MessageDialog.Show(msgText, msgTitle, MessageBoxButtons.OK)
            Exit Sub
        End If

        ' Setting DialogResult to OK before Close makes ShowDialog return OK to the code that
        ' opened the form.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    '***************************************************.
    '機能：キャンセルボタン押下処理
    '***************************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Cancel returns DialogResult.Cancel to the caller of ShowDialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    '***************************************************.
    '機能：ヘルプボタン押下処理
    '***************************************************
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        ' Opens the help file named by HELPFILE through the shared base class.
        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)

    End Sub

    '***************************************************.
    '機能：タブ切り替え処理
    '***************************************************
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        ' SelectedIndex is 0 for the model registration tab, 1 for the region tab and 2 for the
        ' tab that uses the extra sub number below.
        Dim tabIndex As Integer = tcNormal.SelectedIndex

        'ボタンを選択中のタブへ移動
        If tabIndex >= 0 Then
            ' OK, Cancel and Help are single control instances. A WinForms control has only one
            ' parent, so adding them to the selected page moves them off the previous page.
            tcNormal.TabPages(tabIndex).Controls.Add(btnOK)
            tcNormal.TabPages(tabIndex).Controls.Add(btnCancel)
            tcNormal.TabPages(tabIndex).Controls.Add(btnHelp)
        End If

        '画像を選択中のタブへ移動
        tcNormal.TabPages(tabIndex).Controls.Add(imgMain)
        ' The large image and zoom windows follow the same move so that every tab shares one pair.
        tcNormal.TabPages(tabIndex).Controls.Add(zoomMain)

        '画像の有効･無効
        If tabIndex = 0 Then
            ' Tab 0 shows the thumbnail panel pnlView in place of the large image; the other tabs
            ' show the large image and hide the thumbnails.
            imgMain.Visible = False
            zoomMain.Visible = False
            pnlView.Visible = True
        Else
            imgMain.Visible = True
            zoomMain.Visible = True
            pnlView.Visible = False
        End If

        'フィギュア設定の移動
        If tabIndex = 0 Then
            ' On tab 0 the figure-setting control returns to the register panel, where Entry and
            ' Edit configure it per slot.
            grppnlRegister.Controls.Add(figsetSetting)
        ElseIf tabIndex = 1 Then
            ' On tab 1 the control allows a single figure with delete and OR-not disabled. It is
            ' bound to id NumIndex * NumModel, the first id past all model slots; with 4 indexes
            ' of 5 models, slots use ids 0 to 19 and this region uses 20.
            tcNormal.TabPages(tabIndex).Controls.Add(figsetSetting)
            figsetSetting.DeleteDisable = True
            figsetSetting.FigureMax = 1
            figsetSetting.DataIdentNum_Figure = NumIndex * NumModel
            figsetSetting.OrNotEnabled = False
        End If

        ' Tab 2 points imgMain at sub number NumIndex * NumModel + 1 (21 in the 4 by 5 example);
        ' every other tab uses 0.
        If tabIndex = 2 Then
            imgMain.subNo = NumIndex * NumModel + 1
        Else
            imgMain.subNo = 0
        End If

        ' Refresh redraws imgMain so the new sub number and visibility take effect at once.
        imgMain.Refresh()

    End Sub

    '***************************************************.
    '機能：各ｺﾝﾄﾛｰﾙの値を設定する
    '***************************************************
    Private Sub InitControl()

        '画像の設定
        Dim bColor As Boolean = False

        'モノクロVGA仕様に変更
        UnitDataN("cameraColor") = GetImageFormat(0)
        ' Format code 2 is treated as color; bColor is combined with the capture size further down
        ' to decide bColorVGA.
        If GetImageFormat(0) = 2 Then
            bColor = True
        End If

        ' Lets the coordinate input follow calibration and scroll mode conversions.
        coorsetPoint.CalibrationModeSupport = True  'キャリブレーションにより座標変換に対応する
        coorsetPoint.ScrollModeSupport = True   'スクロールモードに対応する

        ' Every caption is looked up by key through GetText, so the text follows the loaded
        ' language resources.
        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")
        grpTotalJudge.TitleText = GetText("Reflect")
        tabMenu4.Text = GetText("OutputParam")
        lblSerchX.Text = GetText("SearchX")
        lblSerchY.Text = GetText("SearchY")
        lblSerchAngle.Text = GetText("SearchAngle")
        lblSoukanTitle.Text = GetText("Correlation")
        grpJudgeCondition.TitleText = GetText("JudgeCond")
        tabMenu3.Text = GetText("MessureParam")
        tabMenu2.Text = GetText("RegionSet")
        btnEntry.Text = GetText("Regist")
        btnEdit.Text = GetText("Edit")
        btnDelete.Text = GetText("Delete")
        pnlModel.TitleText = GetText("SetModel")
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        figsetSetting.CautionMessage = GetText("Message1")
        tabMenu1.Text = GetText("ModelRegist")
        lblRegInfo.Text = GetText("RegistInfo")
        ' The No label gets a separator appended after the localized word.
        lblNo.Text = GetText("No") + " ： "
        lblSearchMode1.Text = GetText("CullNum")
        lblSearchMode2.Text = GetText("CullNum")
        rdoSou1.Text = GetText("CR")
        rdoSou2.Text = GetText("CR")
        rdoKei1.Text = GetText("PT")
        rdoKei2.Text = GetText("PT")
        ' Leading spaces keep the rotation titles clear of the check boxes placed on the group
        ' frame.
        grpTurn1.TitleText = "   " + GetText("Rotation")
        grpTurn2.TitleText = "   " + GetText("Rotation")

        lblTurnRange1.Text = GetText("RotationAngle")
        lblTurnRange2.Text = GetText("RotationAngle")
        chkSerch1.Text = GetText("Robust")
        chkSubPix.Text = GetText("SubPix")

        lblSeido1.Text = GetText("Precision")
        lblSeido2.Text = GetText("Stability")
        lblHighSpeed1.Text = GetText("HighSp")
        lblHighSpeed1A.Text = GetText("HighSp")
        lblHighSpeed2.Text = GetText("HighSp")
        lblHighSeido1.Text = GetText("HighPrecision")
        lblHighSeido2.Text = GetText("Stab")
        lblAntei1.Text = GetText("Stability")
        lblStab.Text = GetText("Stab")

        lblCandidateLv.Text = GetText("CandidateLv")


        lblMeassurement.Text = GetText("MeasureMsg")
        btnMeassure.Text = GetText("Measure")
        lblChopAngle.Text = GetText("ChoppingAngle")

        grpPanelPage1.TitleText = GetText("ModelParam")
        grpPanelPage2.TitleText = GetText("ModelParam")

        GroupPanel3.TitleText = GetText("MeasureCond")

        ' Both parameter pages share one location, so DataLoad shows one and hides the other to
        ' swap them in place.
        grpPanelPage1.Location = New Point(13, 15)
        grpPanelPage2.Location = New Point(13, 15)


        'コメント
        lblMessage.Text = GetText("Message3")
        lblMessage2.Text = GetText("Message4")

        'リストビューのタイトル設定
        Dim modelCnt As Integer
        ' The listModel rows must already exist (NumModel of them); only their first-column
        ' captions are set here, e.g. model 3 gets the Model text followed by "3".
        For modelCnt = 0 To NumModel - 1
            listModel.Items(modelCnt).SubItems(0).Text = GetText("Model") & CStr(modelCnt)
        Next modelCnt

        clmModel.Text = GetText("Model")
        clmCenter.Text = GetText("Center")

        'リストビューの設定
        With listIndex
            ' ListView.Clear removes columns as well as items, so both columns are re-added.
            ' RefreshList later adds one row per index, and the count goes in the second column.
            .Clear()
            .View = View.Details
            .Columns.Add(GetText("No") & ".", 105, HorizontalAlignment.Center)
            .Columns.Add(GetText("Count"), 48, HorizontalAlignment.Center)
            .FullRowSelect = True
        End With

        '各入力値の範囲*********************************************

        '矩形座標X,Y : -99999.9999 < NO < 99999.9999
        '回転角度 : -180 < NO < 180
        '検出重大度 : 0 < NO < 100
        '角度範囲 : -180 < NO < 180

        With limTurnRange
            'single limitBox
            .MinValue = -180
            ' Rotation range in whole degrees from -180 to 180.
            .MaxValue = 180
            .DecimalDigits = 0
        End With

        ' Correlation threshold in whole numbers from 0 to 100.
        With limCorr
            .MinValue = 0
            .MaxValue = 100
            .DecimalDigits = 0
        End With


        ' Search X accepts four decimals within plus or minus 99999.9999, and search Y below uses
        ' the same range.
        With limSerchX

            .MinValue = -99999.9999
            .MaxValue = 99999.9999
            .DecimalDigits = 4

        End With

        With limSerchY

            .MinValue = -99999.9999
            .MaxValue = 99999.9999
            .DecimalDigits = 4

        End With

        ' Search angle in whole degrees from -180 to 180.
        With limSerchAngle
            .MinValue = -180
            .MaxValue = 180
            .DecimalDigits = 0
        End With


        Dim CaptureWidth As Integer
        Dim CaptureHeight As Integer

        ' A return of 0 is treated as success: the real size is stored, and bColorVGA is set only
        ' for a color camera of exactly 640 by 480. Nothing here sets it back to False.
        If GetImageSize(0, CaptureWidth, CaptureHeight) = 0 Then
            UnitDataN("cameraWidth") = CaptureWidth
            UnitDataN("cameraHeight") = CaptureHeight

            If bColor = True And CaptureWidth = 640 And CaptureHeight = 480 Then
                bColorVGA = True
            End If ''VGA判定 2009.3.27
        Else
            ' When the size cannot be read, 640 by 480 is stored instead and bColorVGA keeps its
            ' previous value.
            CaptureWidth = 640
            CaptureHeight = 480
            UnitDataN("cameraWidth") = CaptureWidth
            UnitDataN("cameraHeight") = CaptureHeight

        End If ''GetImageSize

    End Sub

    '***************************************************.
    '機能：登録データの読み込み
    '***************************************************
    Private Sub DataLoad()

        ' Without color VGA, only the first search type stays selectable and searchMode is forced
        ' to 0, so the branch below always shows page 1.
        If bColorVGA = True Then
            rdoSou1.Enabled = True
            rdoKei1.Enabled = True
        Else
            rdoSou1.Enabled = True
            rdoKei1.Enabled = False
            UnitDataN("searchMode") = 0
        End If

        '合焦データ
        If UnitDataN("searchMode") = 0 Then
            ' Mode 0 shows parameter page 1.
            rdoSou1.Checked = True
            grpPanelPage1.Visible = True
            grpPanelPage2.Visible = False
        Else
            ' Any other mode loads the angle range into page 2. Rotation is then forced on and
            ' locked, whatever the stored flag said.
            limTurnRange2.LowValue = UnitDataN("startAngle")
            limTurnRange2.UppValue = UnitDataN("endAngle")
            If UnitDataN("rotation") = 1 Then
                chkTurn2.Checked = True
            Else
                chkTurn2.Checked = False
            End If
            rdoKei2.Checked = True

            grpPanelPage1.Visible = False
            grpPanelPage2.Visible = True
            chkTurn2.Checked = True
            chkTurn2.Enabled = False
        End If

        ' chkTurn1 and the enabled state of its group follow the stored rotation flag in both
        ' modes.
        If CInt(UnitDataN("rotation")) = 1 Then
            chkTurn1.Checked = True
            grpTurn1.Enabled = True
        Else
            chkTurn1.Checked = False
            grpTurn1.Enabled = False
        End If

        '登録状況確認
        Call RefreshList()

        '計測値の表示
        lblMeasCorr.Text = Format(UnitDataN("correlation"), "0.0000")
        ' Measured values are shown with four decimals, e.g. 12.5 becomes "12.5000".
        lblMeasX.Text = Format(UnitDataN("x"), "0.0000")
        lblMeasY.Text = Format(UnitDataN("y"), "0.0000")
        lblMeasAngle.Text = Format(UnitDataN("angle"), "0.0000")

    End Sub

    '***************************************************.
    '機能：登録ボタン押下処理
    '***************************************************
    Private Sub btnEntryEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, btnEntry.Click

        ' Entry and Edit share this handler. The figure-setting control switches to edit mode with
        ' up to 8 figures, deletion and OR-not allowed, bound to slot indexNo * NumModel +
        ' modelNo; index 1, model 2 with 5 models gives id 7.
        figsetSetting.SwitchEditMode()
        figsetSetting.DeleteDisable = False
        figsetSetting.FigureMax = 8
        figsetSetting.OrNotEnabled = True
        figsetSetting.DataIdentNum_Figure = indexNo * NumModel + modelNo


        ' Swaps the index overview for the register panel and shows the large image in place of
        ' the thumbnails.
        grppnlRegister.Visible = True '有効(画像以外)
        grppnlIndex.Visible = False

        imgMain.Visible = True
        zoomMain.Visible = True
        pnlView.Visible = False


    End Sub

    '***************************************************.
    '機能：削除ボタン押下処理
    '***************************************************
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        '型宣言
        Dim emptyFigure(4) As Integer

        '削除する
        SetUnitFigure((indexNo * 5) + modelNo, emptyFigure)

        'isRegisterを削除
        bRegistCheck(indexNo * 5 + modelNo) = False
        ' RegistCheck runs after this slot's flag has been cleared, so it sees the slot as
        ' unregistered.
        Call RegistCheck()

        ' RefreshModelList rereads the stored figures, so the cleared slot shows empty center text
        ' and the index's count drops by one.
        Call RefreshModelList(indexNo)

        Call RefreshModelImage()

        ' The slot is now empty, so only Entry stays available.
        btnEntry.Enabled = True
        btnEdit.Enabled = False
        btnDelete.Enabled = False
    End Sub

    '***************************************************.
    '機能：インデックス選択リスト選択値変更処理
    '***************************************************
    Private Sub listIndex_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listIndex.SelectedIndexChanged

        ' The event also fires when the selection is cleared or set from code. The change is
        ' applied only while listIndex has focus, and then modelNo restarts at 0 for the new
        ' index.
        Try
            '選択されていない(要「Focused」)とき、SelectedIndexは-1に変わる
            'リストの切り替わり
            If listIndex.Focused Then

                If listIndex.SelectedIndices.Count <> 0 Then
                    indexNo = listIndex.FocusedItem.Index  'SelectedIndex
                End If
                modelNo = 0

                'すべての画像を更新
                Call RefreshView()
                Call RefreshModelList(indexNo)
            End If

            'モデルのフォーカスとプレビュー画像を更新
            listModel.Items(modelNo).Focused = True
            ' Re-selects the current model row each time. Any exception in this block is caught
            ' and ignored, leaving indexNo and modelNo as they were.
            listModel.Items(modelNo).Selected = True

        Catch ex As Exception

            'ワーニング逃げ
            Dim setErr As Exception = ex
        End Try

        ' Button state follows the center text of the selected model row: empty means
        ' unregistered.
        Try
            'modelNoを更新する
            If listModel.Items(modelNo).SubItems(1).Text = "" Then
                btnEntry.Enabled = True
                btnEdit.Enabled = False
                btnDelete.Enabled = False
            Else
                btnEntry.Enabled = False
                btnEdit.Enabled = True
                btnDelete.Enabled = True
            End If
        Catch ex As Exception

            'ワーニング逃げ
            Dim setErr As Exception = ex
        End Try

    End Sub

    '***************************************************.
    '機能：モデル選択リスト選択値変更処理
    '***************************************************
    Private Sub listModel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listModel.SelectedIndexChanged


        '選択されていない(要「Focused」)とき、SelectedIndexは-1に変わる
        If listModel.Focused Then

            ' Runs only for user changes, while listModel has focus; FocusedItem supplies the new
            ' modelNo.
            Try

                ' With no selected rows, modelNo keeps its previous value.
                If listModel.SelectedIndices.Count <> 0 Then
                    modelNo = listModel.FocusedItem.Index
                End If

                '該当する画像の状態以外の画像を更新する
                Call RefreshView()

            Catch ex As Exception

                'ワーニング逃げ
                Dim setErr As Exception = ex

            End Try

            Try

                ' Same rule as the index handler: empty center text enables only Entry.
                If listModel.Items.Count <> 0 Then
                    'modelNoを更新する
                    If listModel.Items(modelNo).SubItems(1).Text = "" Then
                        btnEntry.Enabled = True
                        btnEdit.Enabled = False
                        btnDelete.Enabled = False
                    Else
                        btnEntry.Enabled = False
                        btnEdit.Enabled = True
                        btnDelete.Enabled = True
                    End If
                End If

            Catch ex As Exception

                'ワーニング逃げ
                Dim setErr As Exception = ex

            End Try


        End If


    End Sub

    '***************************************************.
    '機能：目的の画像を更新する
    '***************************************************
    Private Sub RefreshModelImage()

        '型宣言
        Dim imgHead As String
        ' Thumbnails are found in pnlView by name rather than kept in an array.
        Dim ctrl As Control
        Dim imgView As ImageWindowS

        'インデックスナンバーが1桁(20,21…)と2桁(1,2…)を分けているため
        If indexNo < 10 Then

            ' Thumbnail names are "img", then a two-digit index, then a one-digit model: index 3,
            ' model 2 is "img032", and index 12, model 4 is "img124". imgView_Click parses the
            ' same layout.
            imgHead = "img0"
        Else

            imgHead = "img"
        End If

        '全ての画像コントロールから該当する画像を取得
        For Each ctrl In pnlView.Controls
            ' Only controls whose names begin with img are treated as thumbnails.
            If ctrl.Name.Substring(0, 3) = "img" Then
                'もしもこの条件を満すと画像コントロールと確定する
                imgView = ctrl
                ' Converting the control to ImageWindowS here relies on every img-named control in
                ' pnlView being of that type.
                If imgView IsNot Nothing Then

                    '名前の末尾からモデル番号を抽出する
                    If imgView.Name = imgHead + indexNo.ToString + modelNo.ToString Then
                        ' Only the matching thumbnail is redrawn, and the loop stops at the first
                        ' match.
                        imgView.Refresh()
                        Exit For
                    End If
                End If
            End If
        Next

    End Sub

    '***************************************************.
    '機能：目的以外の画像を更新する
    '***************************************************
    Private Sub RefreshView()

        '型宣言
        Dim extra(0) As Integer 'ダミー宣言(押さえ込み用)

        ' The whole pass sits in a Try, so an error on one thumbnail ends the pass silently.
        Try

            Dim imgHead As String
            Dim ctrl As Control
            Dim imgView As ImageWindowS
            Dim tempgra As Graphics
            Dim temppen As Pen
            Dim figureKind As Integer


            'インデックスナンバーが1桁(20,21…)と2桁(1,2…)を分けているため
            If indexNo < 10 Then

                ' Same name prefix rule as RefreshModelImage.
                imgHead = "img0"
            Else

                imgHead = "img"
            End If

            '全ての画像コントロールから該当以外の画像を更新
            For Each ctrl In pnlView.Controls
                If ctrl.Name.Substring(0, 3) = "img" Then
                    'もしもこの条件を満すと画像コントロールと確定する
                    imgView = ctrl
                    If imgView IsNot Nothing Then
                        '名前の末尾からモデル番号を抽出する

                        If imgView.Name = imgHead + indexNo.ToString + modelNo.ToString Then
                            ' The selected thumbnail is checked against its stored figure. A
                            ' registered slot gets a light green 2-pixel square at (1,1), 30 by
                            ' 30, drawn through CreateGraphics, which lasts only until that
                            ' control next repaints.
                            Call GetUnitFigure(indexNo * NumModel + modelNo, figureKind, extra)
                            '先頭16ビットがFの場合（登録されている場合）
                            If (extra(0) And &HFFFF0000) <> 0 Then
                                '登録されているモデルには黄緑の縁をつける
                                temppen = New Pen(Color.LightGreen, 2)
                                tempgra = imgView.CreateGraphics
                                tempgra.DrawRectangle(temppen, 1, 1, 30, 30)
                                temppen.Dispose()
                                tempgra.Dispose()
                            Else
                                imgView.Refresh()
                            End If
                        Else
                            ' Every other thumbnail is refreshed, which wipes the outline left
                            ' from an earlier selection.
                            imgView.Refresh()
                        End If
                    End If

                End If
            Next

        Catch ex As Exception

            'ワーニング逃げ
            Dim setErr As Exception = ex

        End Try

    End Sub

    '***************************************************.
    '機能：モデルリストの更新
    '***************************************************
    Private Sub RefreshModelList(ByVal index As Integer)

        '型宣言
        Dim extra(0) As Integer
        Dim iCnt As Integer
        Dim setCount As Integer
        Dim figureKind, Y As Integer

        ' setCount counts the registered models of this one index only.
        setCount = 0


        ' Each model slot of the given index is read in turn.
        For iCnt = 0 To NumModel - 1

            '登録状況を読込
            Call GetUnitFigure(index * NumModel + iCnt, figureKind, extra)

            ' Writing targetDetNo before reading detectionPosX and detectionPosY selects which
            ' slot those values describe. CInt rounds to the nearest integer with ties to even, so
            ' 120.6 and 45.5 show as "(121,46)" and 120.5 shows as 120.
            If (extra(0) And &HFFFF0000) <> 0 Then
                '"targetDetNo"に現在のcamerNoの他に"index"番目の
                'カメラ画像を表示する為のNoを入れてaliveEventを呼ぶ
                UnitDataN("targetDetNo") = index * NumModel + iCnt

                '登録されていれば
                listModel.Items(iCnt).SubItems(1).Text = _
                "(" & CInt(UnitDataN("detectionPosX")).ToString() & _
                "," & CInt(UnitDataN("detectionPosY")).ToString() & ")"

                ' bRegist is only ever set here, never cleared, so it reflects the last
                ' RefreshList plus any registrations seen since.
                setCount = setCount + 1
                bRegist = True
            Else
                '各Modelに「登録」を表示
                listModel.Items(iCnt).SubItems(1).Text = ""
            End If

        Next iCnt

        ' Writes the fresh count into this index's row, which requires listIndex to already hold a
        ' row for that index.
        listIndex.Items(index).SubItems(1).Text = setCount.ToString()

    End Sub

    '***************************************************.
    '機能：登録ボタン押下処理
    '***************************************************
    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    '***************************************************.
    '機能：画像コントロールクリック処理
    '***************************************************
    Private Sub imgView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '型宣言
        Dim extra(0) As Integer 'ダミー宣言(押さえ込み用)
        ' sender is the clicked thumbnail; figureKind and extra only receive values from
        ' GetUnitFigure.
        Dim imgView As ImageWindowS
        imgView = sender
        Dim figureKind As Integer 'ダミー宣言(押さえ込み用)

        ' The old selection in both lists is cleared first so that only the new index and model
        ' end up highlighted.
        If imgView IsNot Nothing Then

            'フォーカスと選択を一度全て解除
            listIndex.Items(indexNo).Focused = False
            listIndex.Items(indexNo).Selected = False
            listModel.Items(modelNo).Focused = False
            listModel.Items(modelNo).Selected = False

            ' Index and model are parsed from the name layout, e.g. "img124" gives index 12 and
            ' model 4.
            indexNo = CInt(imgView.Name.Substring(3, 2))
            modelNo = CInt(imgView.Name.Substring(5, 1))

            'すべての画像を更新
            Call RefreshView()
            ' RefreshView outlines the new slot, and RefreshModelList reloads that index's
            ' positions before the rows are selected.
            Call RefreshModelList(indexNo)

            Try

                'モデルリストのフォーカスとプレビュー画像を更新
                listModel.Items(modelNo).Focused = True
                ' Both lists are re-selected to match the clicked thumbnail.
                listModel.Items(modelNo).Selected = True

                listIndex.Items(indexNo).Focused = True
                listIndex.Items(indexNo).Selected = True

                'ボタンの状態設定
                Call GetUnitFigure(indexNo * NumModel + modelNo, figureKind, extra)

                ' Here the button state is taken straight from the stored figure rather than from
                ' the list text.
                If (extra(0) And &HFFFF0000) <> 0 Then
                    btnEntry.Enabled = False
                    btnEdit.Enabled = True
                    btnDelete.Enabled = True
                Else
                    btnEntry.Enabled = True
                    btnEdit.Enabled = False
                    btnDelete.Enabled = False
                End If

                ' Focus moves to listModel so that later selection changes there pass its Focused
                ' check.
                listModel.Focus()

            Catch ex As Exception

                'ワーニング逃げ
                Dim setErr As Exception = ex

            End Try
        End If

    End Sub

End Class
