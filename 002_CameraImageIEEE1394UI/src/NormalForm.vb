' A setup dialog for a camera image unit: it fills its controls with localized text, loads camera
' settings for the stored camera number, and lets the user switch cameras, build calibration
' parameters and register figures. Most state lives in the unit data, read and written through
' UnitDataN/UnitDataS keys, and several keys are written just before another key is read so the
' unit knows which sample to act on. bInit stays False until Load has run InitControl and then
' DataLoad, and every guarded handler returns early until then. lstPointSet is the working set of
' calibration points: column 1 holds "(x,y)" image coordinates and column 2 the "(x,y)" actual
' values, which the edit, draw and create code all parse back out of the text.
Option Strict Off
Option Explicit On

Imports ProcItemForm
Imports FZ_CustomControl
Imports FZ_FormBase
Imports CameraImageSupport
Imports System.Windows.Forms
''' <summary>
''' Setup dialog with three tabs: camera settings, calibration and camera selection. Unit data is
''' read and written through the UnitDataN/UnitDataS properties and SetUnitData.
''' </summary>
Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "定数定義"
    ''' <summary>
    ''' Help page name passed to ShowHelp by the Help button.
    ''' </summary>
    Private Const HELPFILE As String = "img_image.html"
    ''' <summary>
    ''' Tab indices of tcNormal, compared against SelectedIndex: the camera settings tab shows the
    ''' line brightness display, and the calibration tab enables the cross cursor and point entry.
    ''' </summary>
    Private Const CAMERA_SET_INDEX As Integer = 0
    Private Const CALIBRATION_INDEX As Integer = 1
    ''' <summary>
    ''' Limit for points added by clicking the image in point mode; sampling mode uses its own limit
    ''' of 9 in CheckSamplingFase.
    ''' </summary>
    Private Const MAX_POINT As Integer = 3
    ''' <summary>
    ''' Sizes the per-camera arrays and the camera combo, whose items Camera0 to Camera3 have
    ''' indices equal to the camera number.
    ''' </summary>
    Private Const MAX_CAMERA As Integer = 4
#End Region

    ' サンプリングポイント追加時に使用
    Public gpointX As Double = 0.0
    ''' <summary>
    ''' These values are read after a PointSetting dialog, which receives Me, returns OK; nothing
    ''' else in this form assigns them.
    ''' </summary>
    Public gpointY As Double = 0.0
    Public gActualX As Double = 0.0
    Public gActualY As Double = 0.0

    ' 初期処理中の判定
    Private bInit As Boolean = False

    ' 選択カメラNo
    Dim iSelectCanmeraNo As Integer = 0

    ''' <summary>
    ''' Order matters: imgMain is set up first, then InitControl fills the controls, DataLoad sets
    ''' the starting state, and only then is bInit raised. Until that last step, the guarded
    ''' handlers fired by DataLoad (such as rdoPoint CheckedChanged) do nothing.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 共通部品の初期化
        imgMain.magnification = -1                              ' カメラ選択時にFormと同じ倍率にならないため
        imgMain.unitNo = unitNo
        ' This number later becomes cmbCameraNo.SelectedIndex in DispCameraSelect, so it has to
        ' lie in 0 to MAX_CAMERA - 1; a ComboBox throws ArgumentOutOfRangeException for any other
        ' index.
        iSelectCanmeraNo = CInt(UnitDataN("cameraNo"))      ' カメラNoを更新
        imgMain.throughDisp = True
        ' With prevCameraNo at 0, the first camera switch saves the current view under camera 0.
        prevCameraNo = 0
        ' コントロールの初期化
        Call InitControl()

        tsbNormal.TabControl = tcNormal

        ' データの初期化
        Call DataLoad()

        ' 変数の初期化
        Dim sampling As Double
        sampling = UnitDataN("SetupSampling")
        ' Clearing every flag makes each camera start with a zoom-to-fit view the first time it is
        ' selected in SelectedCameraChanged.
        For i As Integer = 0 To MAX_CAMERA - 1
            bSetMagnification(i) = False
        Next

        ' 初期化完了
        bInit = True
    End Sub

    ' 「OK」ボタンクリック
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Clicks that arrive before Load has finished are ignored.
        If bInit = False Then
            Exit Sub
        End If

        ' ユニットデータを設定する
        Call DataSave()

        ' サンプリングデータ書き込み
        Dim iMode As Double
        iMode = UnitDataN("initialSampling")

        ' The line brightness display is hidden before the dialog closes, the same as when leaving
        ' the camera settings tab.
        lbcLineBright.VisibleChanged(False)
        ' DataSave writes only the camera number. The camera combo handler has already written the
        ' same key on every change.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ' 「CANCEL」ボタンクリック
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without calling DataSave. Values already written to unit data while the dialog
        ' was open are left as they are.
        If bInit = False Then
            Exit Sub
        End If

        ' サンプリングデータ書き込み
        Dim iMode As Double
        iMode = UnitDataN("initialSampling")

        lbcLineBright.VisibleChanged(False)
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ' 「Help」ボタンクリック
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        If bInit = False Then
            Exit Sub
        End If

        Call FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)
    End Sub

    ' タブページが切り替えられた時の処理
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' Every tab switch clears the point list and resets samplingPointNum, so points entered on
        ' the calibration tab are dropped when the user leaves it.
        If bInit = False Then
            Exit Sub
        End If

        ' サンプリング点リストのクリア
        lstPointSet.Items.Clear()
        UnitDataN("samplingPointNum") = 0
        Dim i As Integer = tcNormal.SelectedIndex

        ' A WinForms control has only one parent. Adding these shared controls to the selected
        ' page's collection removes them from the page they were on, so one set of buttons and
        ' image windows follows the user from tab to tab.
        tcNormal.TabPages(i).Controls.Add(btnOK)
        tcNormal.TabPages(i).Controls.Add(btnCancel)
        tcNormal.TabPages(i).Controls.Add(btnHelp)
        tcNormal.TabPages(i).Controls.Add(imgMain)
        tcNormal.TabPages(i).Controls.Add(zoomMain)

        ' The buttons are placed again at fixed positions after each move to a new page.
        btnHelp.Location = New Point(3, 658)
        btnOK.Location = New Point(201, 658)
        btnCancel.Location = New Point(287, 658)


        ' Applies the current camera to the combo and unit data and redraws the image on the new
        ' page.
        Call DispCameraSelect()
        ' キャリブレーションパラメータタブ=1のみ、de十字カーソル表示する
        If i = CALIBRATION_INDEX And rdoPoint.Checked Then
            ' A 100 ms refresh keeps the cross cursor drawn; each Refresh raises DisplayUpdate,
            ' which calls DrawCalibCursor.
            tmrCalibCursor.Interval = 100
            tmrCalibCursor.Enabled = True
        Else
            tmrCalibCursor.Enabled = False
        End If

        ' サンプリング同期用制御変数にキャリブレーション操作中を設定する
        If i = CALIBRATION_INDEX Then
            ' operateSamplingNo is the sampling sync value the unit reads: 0 while sampling points
            ' are being chosen on the calibration tab, and -1 everywhere else.
            If rdoSampling.Checked Then
                ' サンプリング点指定中
                UnitDataN("operateSamplingNo") = 0
            Else
                UnitDataN("operateSamplingNo") = -1
            End If

        Else
            ' サンプリング点指定以外は-1を設定
            UnitDataN("operateSamplingNo") = -1
        End If

        ' 第Ⅰ,Ⅱ，第Ⅳ象限のタブが選択された場合は、第ⅠⅡ象限、第ⅠⅣ象限の画面を表示する
        If i = CAMERA_SET_INDEX Then
            ' The line brightness display is shown only on the camera settings tab.
            lbcLineBright.VisibleChanged(True)
        Else
            lbcLineBright.VisibleChanged(False)
        End If
    End Sub

    ' コントロールの初期化
    Private Sub InitControl()
        ' An exception anywhere in this block ends it silently, so the controls after the failing
        ' line keep their designer settings.
        Try
            ctrlCameraSettingIEEE1394.InitControl(Me)
            lbcLineBright.InitControl(Me, imgMain)
            ' タブテキスト設定
            Me.TabMenu5.Text = GetText("SelectCamera")
            Me.TabPage1.Text = GetText("CameraSet")
            Me.TabPage5.Text = GetText("Calibration")

            ' ボタンテキスト設定
            btnOK.Text = GetText("OK")
            btnCancel.Text = GetText("Cancel")
            btnHelp.Text = GetText("Help")

            ' カメラNo選択コモボックス初期化
            grpSelectSet.TitleText = GetText("SelectSet")               ' 選択設定
            lblCameraNo.Text = GetText("CameraNo")                      ' カメラNo:
            ' Item i reads "Camera" followed by i, so SelectedIndex is the camera number used
            ' throughout the form.
            With cmbCameraNo
                .Items.Clear()
                For i As Integer = 0 To MAX_CAMERA - 1
                    .Items.Add(GetText("Camera") & CStr(i))
                Next
            End With

            ' キャリブレーション作成用コントロール初期化
            GroupPanel6.TitleText = GetText("calibappointMethod")       'キャリブレーション点を指定する方法
            rdoPoint.Text = GetText("PointAppointment")               ' 点指定
            rdoVal.Text = GetText("ValueAppointment")               ' 数値指定

            ' Column 0 holds the row number, and columns 1 and 2 the parenthesized pairs that
            ' btnEdit_Click, DrawCalibCursor and btnMakeCalib_Click parse.
            With lstPointSet
                .View = System.Windows.Forms.View.Details
                .Columns.Add(GetText("No"), 37, System.Windows.Forms.HorizontalAlignment.Center)
                .Columns.Add(GetText("Point"), 125, System.Windows.Forms.HorizontalAlignment.Center)
                .Columns.Add(GetText("Actual"), 125, System.Windows.Forms.HorizontalAlignment.Center)
                .FullRowSelect = True
            End With

            btnDelete.Text = GetText("Delete")                      '削除
            btnEdit.Text = GetText("Edit")                          '編集
            btnMakeCalib.Text = GetText("MakeCalib")                'キャリブレーションパラメータを作成

            '「キャリブレーションパラメータ」テキスト設定
            Me.grpCalib.TitleText = GetText("CalibParam")           'キャリブレーションパラメータ
            Me.LabelEx1.Text = GetText("Sight")                     '視野
            Me.lblPoint.Text = GetText("Coordinate")                '座標系():
            Me.lblOriginPoint.Text = GetText("Origin")              '原点座標:
            Me.lblBai.Text = GetText("Magnification")               '倍率:

            ' Item order gives the first value sent by numeric calibration: index 0 for right hand
            ' and 1 for left hand.
            With cmbPoint
                .Items.Clear()
                .BeginUpdate()
                .Items.Add(GetText("Righthand"))                    '右手系"
                .Items.Add(GetText("Lefthand"))                     '左手系
                .EndUpdate()
                .Text = GetText("Lefthand")                         '左手系
            End With

            ' Item order gives the second value sent by numeric calibration: 0 upper left, 1 lower
            ' left, 2 center.
            With cmbOriginPoint
                .Items.Clear()
                .BeginUpdate()
                .Items.Add(GetText("Upperleft"))                    '左上
                .Items.Add(GetText("Lowerleft"))                    '左下
                .Items.Add(GetText("Center"))                       'センター
                .EndUpdate()
                .Text = GetText("Upperleft")                        '左上
            End With

            With cmbUnitSelect
                .Items.Clear()
                .BeginUpdate()
                .Items.Add("μm")
                .Items.Add("mm")
                .Items.Add("cm")
                .Items.Add("m")
                .EndUpdate()
                .Text = "mm"
            End With

            ' The unit selector is filled but kept hidden.
            cmbUnitSelect.Visible = False
            ' Creation stays disabled until point mode has at least two points or numeric mode is
            ' chosen.
            btnMakeCalib.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ' ユニットデータの保存
    Private Sub DataSave()

        ' Persists the current camera selection to unit data.
        UnitDataN("cameraNo") = iSelectCanmeraNo

    End Sub

    ' ユニットデータの読み込み
    Private Sub DataLoad()

        ' Loads the settings of the current camera into the child controls, then puts the
        ' calibration tab into point mode. Because bInit is still False,
        ' rdoCalibMethod_CheckedChanged returns early, so this method sets the point-mode
        ' visibility itself. Any exception ends the load silently.
        Try
            ' カメラ設定に関連項目を書き込む
            ctrlCameraSettingIEEE1394.DataLoad(iSelectCanmeraNo)
            lbcLineBright.DataLoad(iSelectCanmeraNo)
            ' キャリブレーションパラメータに関連項目を書き込む###############################################################################
            rdoPoint.Checked = True

            grpPointSet.TitleText = GetText("PointAppointment")

            lblPintMemo.Visible = True
            btnDelete.Visible = True
            lstPointSet.Visible = True

            lblPoint.Visible = False
            lblOriginPoint.Visible = False
            lblBai.Visible = False
            cmbPoint.Visible = False
            cmbOriginPoint.Visible = False
            numBai.Visible = False

            ' キャリブレーションパラメータの更新
            Call UpdateCalibPara()

        Catch ex As Exception

        End Try
    End Sub

    ' カメラ選択の更新
    Private Sub DispCameraSelect()
        ' Syncs combo, unit data and image to iSelectCanmeraNo. Called on each tab switch.
        cmbCameraNo.SelectedIndex = iSelectCanmeraNo
        UnitDataN("cameraNo") = iSelectCanmeraNo
        ImageUpdate()
    End Sub

    ' カメラ選択
    Private Sub cmbCameraNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCameraNo.SelectedIndexChanged
        ' No bInit guard here. The camera number is written to unit data at once and the image
        ' updated, and after that the stored zoom and origin are swapped.
        iSelectCanmeraNo = cmbCameraNo.SelectedIndex
        UnitDataN("cameraNo") = iSelectCanmeraNo
        ImageUpdate()

        ' カメラ切り替え
        Call SelectedCameraChanged(cmbCameraNo.SelectedIndex)

    End Sub

    ''' <summary>
    ''' The three arrays are indexed by camera number and remember each camera's zoom and view
    ''' origin across switches; a flag shows that the matching slot holds saved values.
    ''' </summary>
    Dim bSetMagnification(MAX_CAMERA - 1) As Boolean
    Private magnification(MAX_CAMERA - 1) As Double
    Private pointOrigin(MAX_CAMERA - 1) As System.Drawing.Point
    Private prevCameraNo As Integer

    ''' <summary>
    ''' Example: prevCameraNo is 0 and the user picks camera 2 for the first time. Camera 0's
    ''' magnification and origin are saved and its flag raised. Camera 2 has no flag, so the view is
    ''' fit to the image and its flag raised, and prevCameraNo becomes 2. Going back to camera 0
    ''' restores the saved values. A number outside 0 to 3, such as -1 for no selection, skips both
    ''' blocks and leaves prevCameraNo unchanged.
    ''' </summary>
    Private Sub SelectedCameraChanged(ByVal afterCameraNo As Integer)

        ' 切り替え前のカメラ
        Dim iPre As Integer = prevCameraNo
        ' 切り替え後のカメラ
        Dim iAfter As Integer = afterCameraNo

        ' 切り替え前のカメラの倍率画面位置を保持しておき、
        If (iPre >= 0) And (iPre < MAX_CAMERA) Then
            ' Reads the current view before it changes, so it must come ahead of any zoom change
            ' for the new camera.
            magnification(iPre) = imgMain.GetMagnification
            pointOrigin(iPre) = imgMain.origin
            bSetMagnification(iPre) = True
        End If

        ' 切り替え後にその値をSetupWindowのプロパティに戻すなどの操作を行う。
        If (iAfter >= 0) And (iAfter < MAX_CAMERA) Then
            If Not bSetMagnification(iAfter) Then
                ' 以前にカメラが設定されていない場合は画像全体を表示
                imgMain.SetZoomFit()
                ' The zoom control is given the image window again after each change of view.
                zoomMain.ImageWindow = imgMain
                ' 初期値実施済みとしてフラグを上げる
                bSetMagnification(iAfter) = True
            Else
                ' すでにカメラの設定が実施されている場合は、以前の倍率値に合わせる
                imgMain.magnification = magnification(iAfter)
                imgMain.origin = pointOrigin(iAfter)
                zoomMain.ImageWindow = imgMain
            End If
            ' 切り替え後を前回のカメラに設定
            prevCameraNo = iAfter
        End If

    End Sub

    ''' <summary>
    ''' Not connected with Handles. FigureCanceled and FigureChanged call it to end a figure edit.
    ''' It shows the panels that btnModel_Click and btnRegion_Click hid, and in sampling mode it
    ''' rechecks which sampling buttons are available.
    ''' </summary>
    Private Sub figSetArea_EditFinished(ByVal sender As Object, ByVal e As System.EventArgs)

        If bInit = False Then
            '初期化中ならキャンセル
            Exit Sub
        End If

        ' 図形登録終了

        '前のコントロールを表示
        '「キャリブレーションパラメータ」表示
        GroupPanel6.Visible = True

        '「キャリブレーション」タブのメモリ表示
        grpCalib.Visible = True

        '「点指定(サンプリング)」タブのメモリ表示
        grpPointSet.Visible = True

        If rdoSampling.Checked Then
            lstPointSet.Focus()
            Call CheckSamplingFase()                        ' サンプリングの状態確認
        End If

        ' データ計測中でないことを設定する
        UnitDataN("operateSamplingNo") = 0

    End Sub

    ''' <summary>
    ''' A canceled figure edit restores the panels the same way as a finished one.
    ''' </summary>
    Private Sub figSetArea_FigureCanceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles figSetArea.FigureCanceled
        figSetArea_EditFinished(sender, e)
    End Sub

    ' 図形編集変更
    Private Sub figSetArea_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figSetArea.FigureChanged
        ' Identifier 10 is the model figure set by btnModel_Click, and 11 the search region set by
        ' btnRegion_Click; only the model is checked against unit data.
        figSetArea_EditFinished(sender, e)
        ' モデル登録の場合のみチェックする
        If figSetArea.DataIdentNum_Figure = 10 Then
            Call CheckFigureRegister(10, figSetArea, GetText("FailedRegisterModel"))      '失敗：モデル登録
        End If

    End Sub

    ' モード変更
    Private Sub figSetArea_ModeChanged(ByVal sender As Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figSetArea.ModeChanged
        ' While a figure is being edited, live display is turned off and the figure control draws
        ' on imgMain. On leaving edit mode, live display comes back and the figure control is
        ' detached from the image.
        If e.Mode = FZ_CustomControl.FigEditMode.Editing Then
            ' ダイレクト表示ＯＦＦ
            imgMain.throughDisp = False
            ' 図形登録コントロールの画像コントロールを設定
            figSetArea.ImageWindow = imgMain
            ' 図形登録しやすいようにすべてを書き直し
            imgMain.Refresh()
        Else
            UnitDataN("cameraNo") = UnitDataN("cameraNo")
            imgMain.throughDisp = True
            ' 図形登録コントロールの画像コントロールを解除
            figSetArea.ImageWindow = Nothing
        End If
    End Sub

    ' 図形登録状態のチェック
    Private Sub CheckFigureRegister(ByVal figureNo As Integer, ByRef figsetTarget As FZ_CustomControl.FigureSetControl, ByVal message As String)

        ' 以前の図形登録状態を保持する
        Dim oldData(0) As Integer
        ' Compares the figure the control holds with the figure the unit reports for figureNo. If
        ' they differ, the control is reset to the unit's figure and the message is shown, so the
        ' control never keeps a figure the unit did not accept.
        figsetTarget.GetFigureData(oldData)
        ' 際に図形登録状態を取得する
        Dim newData(0) As Integer
        Dim figureKind As Integer
        GetUnitFigure(figureNo, figureKind, newData)

        Dim correctFlag As Boolean
        ' データ数が一致するかチェックする
        correctFlag = True
        Dim oldSize As Integer
        Dim newSize As Integer
        ' The low 16 bits of element 0 hold the data size in bytes, and both figure states must
        ' have the same size before their elements are compared.
        oldSize = oldData(0) And &HFFFF
        newSize = newData(0) And &HFFFF
        If oldSize = newSize Then
            ' 図形登録項目数のデータ数だけチェックする（面積、暫定中心座標、輪郭コード、内接円）
            Dim cnt As Integer = Math.Ceiling(newSize / 4)
            For i As Integer = 0 To cnt - 1
                If oldData(i) <> newData(i) Then
                    correctFlag = False
                    Exit For
                End If
            Next
        Else
            correctFlag = False
        End If

        ' 図形登録状態が一致しない場合
        If correctFlag = False Then
            ' 図形登録状態をもとに戻してメッセージを表示する
            figsetTarget.FigureKind = figureKind
            ' The unit's figure kind and data replace the control's, undoing the edit that was not
            ' accepted.
            figsetTarget.SetFigureData(newData)
            FZ_CustomControl.MessageDialog.Show(message, GetText("MsgboxTitle"), Windows.Forms.MessageBoxButtons.OK)
        End If

    End Sub

    ' 指定法変更
    Private Sub rdoCalibMethod_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoPoint.CheckedChanged, rdoVal.CheckedChanged, rdoSampling.CheckedChanged
        ' Handles all three method radios, so it can run more than once per switch. Each run
        ' clears the point list and shows the controls of whichever radio is checked.
        If bInit = False Then
            Exit Sub
        End If

        ' サンプリング点リストのクリア
        lstPointSet.Items.Clear()
        UnitDataN("samplingPointNum") = 0

        If rdoPoint.Checked Then
            ' --- 点指定の場合 ---
            grpPointSet.TitleText = GetText("PointAppointment")               ' 点指定

            lblPintMemo.Visible = True
            btnDelete.Visible = True
            btnEdit.Visible = True
            lstPointSet.Visible = True

            lblPoint.Visible = False
            lblOriginPoint.Visible = False
            lblBai.Visible = False
            cmbPoint.Visible = False
            cmbOriginPoint.Visible = False
            numBai.Visible = False

            btnModel.Visible = False
            btnRegion.Visible = False
            btnSampling.Visible = False

            ' The list was cleared above, so its count is 0 here. In point mode, creation, edit
            ' and delete all start disabled.
            If lstPointSet.Items.Count < 2 Then
                btnMakeCalib.Enabled = False
            Else
                btnMakeCalib.Enabled = True
            End If

            ' リストに項目が追加されてる場合のみ編集・削除ボタンを可能にする
            If lstPointSet.Items.Count > 0 Then
                btnEdit.Enabled = True
                btnDelete.Enabled = True
            Else
                btnEdit.Enabled = False
                btnDelete.Enabled = False
            End If

            ' 十字カーソル表示
            tmrCalibCursor.Interval = 100
            ' The cross cursor timer runs only in point mode.
            tmrCalibCursor.Enabled = True
            ' サンプリング点同期用変数を設定
            UnitDataN("operateSamplingNo") = -1
        ElseIf rdoVal.Checked Then
            ' --- 数値指定の場合---
            grpPointSet.TitleText = GetText("ValueAppointment")     ' 数値指定

            lblPintMemo.Visible = False
            btnDelete.Visible = False
            btnEdit.Visible = False
            lstPointSet.Visible = False

            lblPoint.Visible = True
            lblOriginPoint.Visible = True
            lblBai.Visible = True
            cmbPoint.Visible = True
            cmbOriginPoint.Visible = True
            numBai.Visible = True

            btnModel.Visible = False
            btnRegion.Visible = False
            btnSampling.Visible = False

            ' Numeric mode needs no points, because its parameters come from cmbPoint,
            ' cmbOriginPoint and numBai.
            btnMakeCalib.Enabled = True

            ' 十字カーソルを表示しない
            tmrCalibCursor.Enabled = False
            ' サンプリング点同期用変数を設定
            UnitDataN("operateSamplingNo") = -1
        Else
            ' --- サンプリングは点指定と同じ動き ---
            grpPointSet.TitleText = GetText("Sampling")      ' サンプリング

            lblPintMemo.Visible = False
            btnDelete.Visible = True
            btnEdit.Visible = True
            lstPointSet.Visible = True

            lblPoint.Visible = False
            lblOriginPoint.Visible = False
            lblBai.Visible = False
            cmbPoint.Visible = False
            cmbOriginPoint.Visible = False
            numBai.Visible = False

            btnModel.Visible = True
            btnRegion.Visible = True
            btnSampling.Visible = True

            ' Enables the sampling button only if a model is registered and fewer than 9 samples
            ' exist.
            Call CheckSamplingFase()    ' サンプリングの状態確認

            ' 十字カーソルを表示しない
            tmrCalibCursor.Enabled = False
            ' サンプリング点同期用変数を設定
            UnitDataN("operateSamplingNo") = 0
        End If
    End Sub

    ' 削除
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The focused row is the one deleted. If no row has focus, FocusedItem is Nothing, the
        ' exception is caught and nothing is removed.
        If lstPointSet.Items.Count = 0 Or bInit = False Then
            Exit Sub
        End If
        Try
            Dim Num As Integer

            Num = lstPointSet.FocusedItem.Index

            ' In sampling mode the unit is first told which sample to drop by writing its index,
            ' and then the delete key is read.
            If rdoSampling.Checked Then
                ' サンプリング点同期用変数を設定
                UnitDataN("operateSamplingNo") = Num
                ' サンプリング処理実行
                Dim rtn As Double = UnitDataN("deleteSampling")
            End If


            lstPointSet.Items.RemoveAt(Num)
            ' Rows after the removed one are numbered again. Example: deleting row 1 of rows 0, 1,
            ' 2 leaves two rows, and the one now at index 1 is labeled "1".
            For inx = Num To lstPointSet.Items.Count - 1
                lstPointSet.Items(inx).Text = CStr(inx)     ' CStr()が無いと選択しない限り値が反映されない
            Next
            If lstPointSet.Items.Count > 0 Then
                ' Selection moves to the row that took the deleted one's place, or to the new last
                ' row if the last row was deleted.
                If Num >= lstPointSet.Items.Count Then
                    lstPointSet.Items(lstPointSet.Items.Count - 1).Selected = True
                    lstPointSet.Items(lstPointSet.Items.Count - 1).Focused = True
                Else
                    lstPointSet.Items(Num).Selected = True
                    lstPointSet.Items(Num).Focused = True
                End If
            End If
        Catch ae As Exception

        End Try

        ' サンプリングの状態確認
        If rdoSampling.Checked Then
            Call CheckSamplingFase()    ' サンプリングの状態確認
        End If

        ' Calibration from points needs at least two rows.
        If lstPointSet.Items.Count < 2 Then
            btnMakeCalib.Enabled = False
        Else
            btnMakeCalib.Enabled = True
        End If

        ' リストに項目がない場合は編集・削除ボタン不可
        If lstPointSet.Items.Count = 0 Then
            btnEdit.Enabled = False
            btnDelete.Enabled = False
        End If

    End Sub

    ' キャリブレーションパラメータ生成
    Private Sub btnMakeCalib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMakeCalib.Click
        ' Point and sampling modes send "count,x,y,ax,ay,..." built from the list. Mid(s, 2, len -
        ' 2) removes the parentheses. Example: rows "(10,20)"/"(1,2)" and "(30,40)"/"(3,4)" give
        ' "2,10,20,1,2,30,40,3,4". Numeric mode sends "coordinate index,origin
        ' index,magnification". A nonzero return shows the failure message, and the labels are
        ' refreshed in either case.
        If bInit = False Then
            Exit Sub
        End If
        Dim ret As Integer
        Dim sParam As String
        If rdoPoint.Checked Or rdoSampling.Checked Then
            Dim strValue As String
            sParam = CStr(lstPointSet.Items.Count)
            For index As Integer = 0 To lstPointSet.Items.Count - 1
                strValue = lstPointSet.Items(index).SubItems(1).Text                    ' 座標系
                sParam = sParam & "," & Mid(strValue, 2, strValue.Length - 2)
                strValue = lstPointSet.Items(index).SubItems(2).Text                    ' 実寸値
                sParam = sParam & "," & Mid(strValue, 2, strValue.Length - 2)
            Next
            ret = SetUnitData("calibSpecifyingPoint", sParam)
            If ret <> 0 Then
                FZ_CustomControl.MessageDialog.Show(GetText("FailedCalib"), GetText("MsgboxTitle"), Windows.Forms.MessageBoxButtons.OK)      '失敗：キャリブレーション作成
            End If
        ElseIf rdoVal.Checked Then
            sParam = cmbPoint.SelectedIndex & "," & cmbOriginPoint.SelectedIndex & "," & numBai.Value
            ret = SetUnitData("calibParameterInput", sParam)
            If ret <> 0 Then
                FZ_CustomControl.MessageDialog.Show(GetText("FailedCalib"), GetText("MsgboxTitle"), Windows.Forms.MessageBoxButtons.OK)      '失敗：キャリブレーション作成
            End If
        End If
        Call UpdateCalibPara()
    End Sub

    ' キャリブレーションパラメータエリアへのキャリブレーション点追加処理
    Dim selectDlg As PointSetting
    ''' <summary>
    ''' A click adds a point only on the calibration tab, in point mode, with fewer than MAX_POINT
    ''' rows. selectDlg stays assigned while the dialog is open, so DrawCalibCursor draws the
    ''' dialog's point rather than the list. It is disposed and cleared afterwards, which makes the
    ''' cursor go back to the list points.
    ''' </summary>
    Private Sub imgMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseDown

        If bInit = False Then
            Exit Sub
        End If

        Dim pageIndex As Integer
        pageIndex = tcNormal.SelectedIndex
        Dim stdPoint As System.Drawing.Point
        If pageIndex < 0 Or pageIndex >= MAX_CAMERA Then
            Exit Sub
        End If
        ' 最大数以上の場合
        With lstPointSet
            If .Items.Count >= MAX_POINT Or tcNormal.SelectedIndex <> CALIBRATION_INDEX Or rdoPoint.Checked = False Then
                Exit Sub
            End If
        End With
        ' 座標系ダイアログを表示する
        stdPoint = imgMain.GetLawPoint(e.X, e.Y)
        ' The converted click position is passed to the dialog with zero actual values and limits
        ' of 9999.9999.
        selectDlg = New PointSetting(Me, stdPoint.X, stdPoint.Y, 0, 0, 9999.9999, 9999.9999)
        Dim lsiItem As System.Windows.Forms.ListViewItem
        If (selectDlg.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
            ' OKボタンが押された場合
            lsiItem = New System.Windows.Forms.ListViewItem
            lsiItem.SubItems.Add("(" & gpointX & "," & gpointY & ")")       ' 座標系
            lsiItem.SubItems.Add("(" & gActualX & "," & gActualY & ")")     ' 実寸値
            btnEdit.Enabled = True                  ' 編集ボタン可能
            btnDelete.Enabled = True                ' 削除ボタン可能
            With lstPointSet
                .Items.Add(lsiItem)
                ' Rows are numbered from 0, so the new row's label is the count minus one.
                .Items(.Items.Count - 1).Text = .Items.Count - 1
                If lstPointSet.Items.Count < 2 Then
                    btnMakeCalib.Enabled = False
                Else
                    btnMakeCalib.Enabled = True
                End If
                .Items(.Items.Count - 1).Selected = True
                .Items(.Items.Count - 1).Focused = True
            End With
        Else
            ' キャンセルボタンが押された場合
            With lstPointSet
                ' On cancel, selection goes back to the focused row, if there is one.
                If Not IsNothing(.FocusedItem) Then
                    .Items(.FocusedItem.Index).Selected = True
                    .Items(.FocusedItem.Index).Focused = True
                End If
            End With
        End If
        selectDlg.Dispose()
        selectDlg = Nothing
    End Sub

    ' 編集処理
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Rereads the focused row's two pairs and reopens the matching dialog. In point mode that
        ' is PointSetting, filled with the current values. In sampling mode that is the Sampling
        ' dialog, which edits only the actual values, after which the row's text is rebuilt from
        ' the unit's sampling and real positions.
        If bInit = False Then
            Exit Sub
        End If

        ' 指定点数以上の場合
        With lstPointSet
            ' This exits unless the calibration tab is showing in point or sampling mode with at
            ' least one row.
            If .Items.Count <= 0 Or tcNormal.SelectedIndex <> CALIBRATION_INDEX Or (rdoPoint.Checked = False And rdoSampling.Checked = False) Then
                Exit Sub
            End If
        End With

        Try
            Dim Num As Integer
            Dim iPositionX As Double
            Dim iPositionY As Double
            Dim iActualX As Double
            Dim iActualY As Double

            iPositionX = 0
            iPositionY = 0
            iActualX = 0
            iActualY = 0

            ' 選択項目のIndexを取得し直す
            Num = lstPointSet.FocusedItem.Index
            Dim strWork1 As String
            Dim strWork2 As String
            ' 座標系の文字列から、X座標とY座標を取得する
            strWork1 = Me.lstPointSet.Items(Num).SubItems(1).Text.Replace("(", "")
            strWork2 = strWork1.Replace(")", "")
            ' InStr is 1-based, so InStr - 1 is the length of the X part; InStr itself is the
            ' 0-based start of the Y part. For "12.5,30", InStr is 5, X is Substring(0, 4) =
            ' "12.5" and Y is Substring(5, 2) = "30".
            iPositionX = Val(strWork2.Substring(0, InStr(strWork2, ",") - 1))
            iPositionY = Val(strWork2.Substring(InStr(strWork2, ","), strWork2.Length - InStr(strWork2, ",")))

            ' 実寸値の文字列から、X座標とY座標を取得する
            strWork1 = lstPointSet.Items(Num).SubItems(2).Text.Replace("(", "")
            strWork2 = strWork1.Replace(")", "")
            iActualX = Val(strWork2.Substring(0, InStr(strWork2, ",") - 1))
            iActualY = Val(strWork2.Substring(InStr(strWork2, ","), strWork2.Length - InStr(strWork2, ",")))

            'サンプリングが、座標値編集
            If rdoPoint.Checked = True Then
                ' On OK, the row's text is rebuilt from the public fields that the dialog filled
                ' in.
                selectDlg = New PointSetting(Me, iPositionX, iPositionY, iActualX, iActualY, 9999.9999, 9999.9999)

                If (selectDlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK) Then
                    ' Do Not Change Coordinate and Actual Value.
                Else
                    ' 座標値を変更している場合
                    Try
                        lstPointSet.Items(Num).SubItems(1).Text = "(" & gpointX & "," & gpointY & ")"
                        lstPointSet.Items(Num).SubItems(2).Text = "(" & gActualX & "," & gActualY & ")"
                        If lstPointSet.Items.Count < 2 Then
                            btnMakeCalib.Enabled = False
                        Else
                            btnMakeCalib.Enabled = True
                        End If
                    Catch dx As Exception

                    End Try
                End If
                selectDlg.Dispose()
                selectDlg = Nothing
            Else
                ' The Sampling dialog's positionX and positionY carry the actual values in and
                ' bring the edited ones back.
                Dim frmSamp As New Sampling
                frmSamp.Owner = Me
                frmSamp.positionX = iActualX
                frmSamp.positionY = iActualY

                Dim rtnSampling As System.Windows.Forms.DialogResult
                rtnSampling = frmSamp.ShowDialog()
                If rtnSampling = System.Windows.Forms.DialogResult.OK Then
                    ' サンプリング点同期用変数を設定
                    UnitDataN("operateSamplingNo") = lstPointSet.FocusedItem.Index
                    UnitDataN("realPositionX") = frmSamp.positionX
                    UnitDataN("realPositionY") = frmSamp.positionY
                    lstPointSet.Items(Num).SubItems(1).Text = "(" & UnitDataN("samplingPositionX").ToString & "," & UnitDataN("samplingPositionY").ToString & ")"
                    lstPointSet.Items(Num).SubItems(2).Text = "(" & CStr(UnitDataN("realPositionX")) & "," & CStr(UnitDataN("realPositionY")) & ")"
                End If
                frmSamp.Dispose()
                ' サンプリングの状態確認
                Call CheckSamplingFase()    ' サンプリングの状態確認
            End If
            With lstPointSet
                .Items(Num).Selected = True
                .Items(Num).Focused = True
            End With
        Catch dx As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Created with the form. tcNormal_SelectedIndexChanged and rdoCalibMethod_CheckedChanged turn
    ''' it on for point mode on the calibration tab and off everywhere else.
    ''' </summary>
    Friend WithEvents tmrCalibCursor As New Timer
    Private Sub tmrCalibCursor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCalibCursor.Tick
        ' 十字カーソル表示
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' The cursor is drawn only while point mode is active on the calibration tab.
    ''' </summary>
    Private Sub imgMain_DisplayUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMain.DisplayUpdate
        If (tcNormal.SelectedIndex = CALIBRATION_INDEX And rdoPoint.Checked = True) Then
            Call DrawCalibCursor()
        End If

    End Sub

    ''' <summary>
    ''' Each cross has arms of 10 units on every side of the point. Example: (100,50) gives a
    ''' horizontal line from 90 to 110 at y 50 and a vertical line from 40 to 60 at x 100.
    ''' </summary>
    Private Sub DrawCalibCursor()
        If rdoPoint.Checked Then
            Dim strValue() As String
            Dim strTemp As String
            Dim x, y As Double
            If Not IsNothing(selectDlg) Then
                x = selectDlg.stdPoint.PositionX
                y = selectDlg.stdPoint.PositionY
                imgMain.DrawLine(x - 10, y, x + 10, y)
                imgMain.DrawLine(x, y - 10, x, y + 10)
            Else
                For index As Integer = 0 To lstPointSet.Items.Count - 1
                    strTemp = lstPointSet.Items(index).SubItems(1).Text                    ' 座標系
                    ' The parentheses are removed and the text split at the comma. Rows that do
                    ' not give exactly two parts are skipped.
                    strValue = Split(Mid(strTemp, 2, strTemp.Length - 2), ",")
                    If strValue.Length = 2 Then
                        x = CDbl(strValue(0))
                        y = CDbl(strValue(1))
                        imgMain.DrawLine(x - 10, y, x + 10, y)
                        imgMain.DrawLine(x, y - 10, x, y + 10)
                    End If
                Next
            End If
        End If
    End Sub

    ' キャリブレーションパラメータの表示
    Private Sub UpdateCalibPara()
        ' Shows the unit's calibration results. calibParameter must split into exactly six values
        ' for the labels A to F, and calibView into exactly two, of which only the first is shown.
        ' Any other shape leaves the labels as they were.
        Dim strParam As String
        Dim strWork As String
        Dim aryWork() As String

        strParam = UnitDataS("calibParameter")
        aryWork = Split(strParam, ",")
        If aryWork.Length = 6 Then
            lblCalibAVal.Text = aryWork(0)
            lblCalibBVal.Text = aryWork(1)
            lblCalibCVal.Text = aryWork(2)
            lblCalibDVal.Text = aryWork(3)
            lblCalibEVal.Text = aryWork(4)
            lblCalibFVal.Text = aryWork(5)
        End If

        strWork = UnitDataS("calibView")
        aryWork = Split(strWork, ",")
        If aryWork.Length = 2 Then
            lblSiya.Text = aryWork(0)
        End If
    End Sub

    ' モデル登録ボタン
    Private Sub btnModel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModel.Click
        ' Places the figure control on the calibration tab and hides the panels that
        ' figSetArea_EditFinished shows again. It sets sampling to inactive and selects figure 10,
        ' the model that CheckFigureRegister and CheckSamplingFase read. SwitchEditMode then
        ' raises ModeChanged.
        TabPage5.Controls.Add(figSetArea)
        figSetArea.Visible = True
        GroupPanel6.Visible = False
        grpCalib.Visible = False
        grpPointSet.Visible = False
        UnitDataN("operateSamplingNo") = -1
        figSetArea.DataIdentNum_Figure = 10
        figSetArea.SwitchEditMode()
    End Sub
    ' サンプリング
    Private Sub btnSampling_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSampling.Click
        ' The sample count is read before sampling runs, so it becomes the index of the new
        ' sample. Example: with 2 samples the new one is index 2. The progress form is shown
        ' modelessly and refreshed so it is painted before the blocking read of executeSampling.
        Dim rtnSampling As System.Windows.Forms.DialogResult
        Dim frmSamp As Sampling
        ' サンプリング点数を取得する
        Dim Num As Double
        Num = UnitDataN("samplingPointNum")
        ' サンプリングの実行中を表示する
        Dim progress As New Progress
        progress.Text = GetText("ProgressTitle")
        progress.Label1.Text = GetText("ExecuteSampling")
        progress.Owner = Me
        progress.Show()
        progress.Refresh()
        ' サンプリング処理実行
        Dim rtn As Double = UnitDataN("executeSampling")

        ' サンプリング点同期用変数を設定
        UnitDataN("operateSamplingNo") = Num

        ' サンプリングの実行中表示のダイアログを閉じる
        progress.Dispose()

        ' サンプリング確認ダイアログを表示する。
        frmSamp = New Sampling
        frmSamp.Owner = Me
        rtnSampling = frmSamp.ShowDialog()

        ' On OK, the confirmed actual values go to the unit and a row is added from the unit's
        ' sampling and real positions. On cancel, the sample just taken is deleted through
        ' deleteSampling.
        If rtnSampling = System.Windows.Forms.DialogResult.OK Then
            UnitDataN("realPositionX") = frmSamp.positionX
            UnitDataN("realPositionY") = frmSamp.positionY
            Dim lsiItem As System.Windows.Forms.ListViewItem
            lsiItem = New System.Windows.Forms.ListViewItem
            lsiItem.SubItems.Add("(" & UnitDataN("samplingPositionX").ToString & "," & UnitDataN("samplingPositionY").ToString & ")")                   ' 座標系
            lsiItem.SubItems.Add("(" & CStr(UnitDataN("realPositionX")) & "," & CStr(UnitDataN("realPositionY")) & ")") '実寸値

            ' 「サンプリング確認ダイアログOK.の場合
            With lstPointSet
                .Items.Add(lsiItem)
                .Items(.Items.Count - 1).Text = .Items.Count - 1
                .Items(.Items.Count - 1).Selected = True
                .Items(.Items.Count - 1).Focused = True
            End With
        Else
            ' サンプリングデータの取消を自動実行
            Dim rtn2 As Double = UnitDataN("deleteSampling")
            'サンプリング点リスト　フォーカス移動
            lstPointSet.Focus()
        End If

        frmSamp.Dispose()

        'サンプリングの状態確認（最大数到達している場合、「サンプリング」無効）
        Call CheckSamplingFase()    ' サンプリングの状態確認


        ' Resets the wait cursor, if any was set while sampling ran.
        Cursor.Current = Cursors.Default

    End Sub
    ' 図形登録（サーチ領域）
    Private Sub btnRegion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRegion.Click
        ' Same as btnModel_Click, but it registers figure 11, the search region.
        TabPage5.Controls.Add(figSetArea)
        figSetArea.Visible = True
        GroupPanel6.Visible = False
        grpCalib.Visible = False
        grpPointSet.Visible = False
        UnitDataN("operateSamplingNo") = -1
        figSetArea.DataIdentNum_Figure = 11
        figSetArea.SwitchEditMode()
    End Sub

    ''' <summary>
    ''' Updates the sampling, create, edit and delete buttons. The model figure (10) counts as
    ''' registered when element 0 of its data is above &amp;H10000; sampling then stays enabled
    ''' until 9 rows exist. Creation needs at least 2 rows, and edit and delete need at least 1.
    ''' </summary>
    Private Sub CheckSamplingFase()
        Dim retVal(6) As Integer                                ' 戻り値(図形データ)
        Dim iKind As Integer                                    ' 図形種別
        Call GetUnitFigure(10, iKind, retVal)
        If retVal(0) > &H10000 Then
            ' 領域登録ずみの時
            If lstPointSet.Items.Count >= 9 Then
                btnSampling.Enabled = False
            Else
                btnSampling.Enabled = True
            End If
        Else
            ' 領域未登録の時
            btnSampling.Enabled = False
        End If

        If lstPointSet.Items.Count > 1 Then
            btnMakeCalib.Enabled = True
        Else
            btnMakeCalib.Enabled = False
        End If

        ' リストに項目が追加されてる場合のみ編集・削除ボタンを可能にする
        If lstPointSet.Items.Count > 0 Then
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        Else
            btnEdit.Enabled = False
            btnDelete.Enabled = False
        End If
    End Sub

End Class
