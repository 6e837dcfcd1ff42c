' A settings dialog for a scroll unit. On load it binds imgMain to the figure-setting control,
' sets localized texts and the mode list, and loads setupMode from unit data. The initialize flag
' stays 1 until loading ends, so the cmbMode and chkRotate handlers cannot write back to unit data
' while their values are being set. After loading, a mode or rotation change writes UnitDataN,
' reloads the six expression boxes from UnitDataS, and calls SelectedChanged to reapply which
' controls are enabled. When the figure is edited, it is compared word by word with the unit's
' stored figure 0, and on a mismatch the stored figure is put back.
Imports FZ_CustomControl
Imports FZ_FormBase

Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Const HELPFILE As String = "cmp_scroll.html"

    ' フォームロード中、設定中は1
    Private initialize As Integer = 1

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' 画像ウィンドウ、版画表示ウィンドウ、データ参照の設定
        imgMain.magnification = -1
        ' The figure control draws on imgMain, and imgMain is tied to this form's unitNo with sub
        ' number 1, so figures are shown over this unit's image.
        figsetSetting.ImageWindow = imgMain
        imgMain.unitNo = unitNo
        imgMain.subNo = 1

        ' コントロール初期化
        InitControl()

        ' データのロード
        DataLoad()

        ' This is cleared only after DataLoad, so setting cmbMode.SelectedIndex there reaches
        ' cmbMode_SelectedIndexChanged while the flag is still 1 and does not write setupMode back
        ' or reload the expression boxes.
        initialize = 0

        ' タブコントロールの連動を設定
        tsbNormal.TabControl = tcNormal

    End Sub

    ''' <summary>
    ''' OK
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' データの保存
        DataSave()

        ' 正常終了
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' キャンセルボタン
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' 異常終了
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' ヘルプボタン
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' ヘルプ画面を開く
        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)

    End Sub

    ''' <summary>
    ''' タブコントロール切り替え
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        ' SelectedIndex is -1 when no page is selected, so the shared controls are only moved when
        ' there is a page to move them to.
        Dim tabIndex As Integer = tcNormal.SelectedIndex

        If (tabIndex >= 0) Then

            ' A control can have only one parent, so adding these controls to the selected page
            ' takes them off the page they were on. The buttons, image and zoom control therefore
            ' follow whichever tab is shown.
            tcNormal.TabPages.Item(tabIndex).Controls.Add(Me.btnOK)
            tcNormal.TabPages.Item(tabIndex).Controls.Add(Me.btnCancel)
            tcNormal.TabPages.Item(tabIndex).Controls.Add(Me.btnHelp)
            tcNormal.TabPages.Item(tabIndex).Controls.Add(Me.imgMain)
            tcNormal.TabPages.Item(tabIndex).Controls.Add(Me.zoomMain)

        End If

        ' On the second page the figure is read from the control. If the high 16 bits of word 0
        ' are zero, the control switches to edit mode. For example, &H00000008 gives 0 and
        ' switches, while &H00020018 gives a nonzero value and leaves the mode as it is.
        If (tabIndex = 1) Then
            Dim destFigureNo(0) As Integer
            figsetSetting.GetFigureData(destFigureNo)

            ' データ参照
            Dim maxFigureCounter As Integer = destFigureNo(0) And &HFFFF0000
            If (maxFigureCounter = 0) Then
                figsetSetting.SwitchEditMode()
            End If
        End If

    End Sub

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    Private Sub InitControl()

        ' 複数言語化対応
        LabelEx1.Text = GetText("SetMethod")
        chkRotate.Text = GetText("Rotation")
        LabelEx2.Text = GetText("ScrollTarget")
        rdoCamera.Text = GetText("CameraImage")
        rdoImage.Text = GetText("JustTranImage")
        LabelEx3.Text = GetText("Scrollaccuracy")
        rdoOff.Text = GetText("NoInterpol")
        rdoOn.Text = GetText("LineInterpol")
        grpOutPutFormat.TitleText = GetText("SetParam")
        GroupPanel3.TitleText = GetText("Position")
        GroupPanel4.TitleText = GetText("MessurePos")
        tabMenu1.Text = GetText("ModifyMethod")
        figsetSetting.CautionMessage = GetText("Message1")
        tabMenu2.Text = GetText("AriaModify")
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")

        ' 求めたい画面、定義付け
        calcboxPosX.Caption = GetText("MessurePos") + " " + LabelEx4.Text
        calcboxPosY.Caption = GetText("MessurePos") + " " + LabelEx5.Text
        calcboxPosAngl.Caption = GetText("MessurePos") + " " + LabelEx6.Text

        calcboxRefX.Caption = GetText("Position") + " " + LabelEx4.Text
        calcboxRefY.Caption = GetText("Position") + " " + LabelEx5.Text
        calcboxRefAngl.Caption = GetText("Position") + " " + LabelEx6.Text


        ' 初期リスト設定
        With cmbMode
            ' The order in which items are added fixes the indexes that setupMode stores.
            ' SelectedChanged relies on 0 and 1 for rotation and on 2 for the expression boxes, so
            ' inserting or reordering items changes what those stored values mean.
            .Items.Clear()
            .BeginUpdate()
            ' 1設定対象ユニット
            .Items.Add(GetText("1UnitScroll"))
            ' ２設定対象ユニット
            .Items.Add(GetText("2UnitScroll"))
            ' 関数による設定
            .Items.Add(GetText("Express"))
            ' スクロールズレなし
            .Items.Add(GetText("ResetScroll"))
            .EndUpdate()
        End With

    End Sub

    ''' <summary>
    ''' データのロード
    ''' </summary>
    Private Sub DataLoad()

        ' 設定方法
        cmbMode.SelectedIndex = UnitDataN("setupMode")

        ' 図形表示するために指示
        Dim destFigureNo(0) As Integer
        Dim figureKind As Integer
        ' Unlike the tab handler, which reads the control, this checks the unit's stored figure 0,
        ' using the same high-16-bit test on word 0.
        GetUnitFigure(0, figureKind, destFigureNo)
        Dim maxFigureCounter As Integer = destFigureNo(0) And &HFFFF0000
        If (maxFigureCounter = 0) Then
            figsetSetting.SwitchEditMode()
        End If

        ' 無効パラメータの処理
        SelectedChanged()


    End Sub

    ''' <summary>
    ''' データのセーブ
    ''' </summary>
    Private Sub DataSave()


    End Sub

    ''' <summary>
    ''' 計測データコンボボックスの選択が変更されます
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub cmbMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMode.SelectedIndexChanged

        ' ロード、初期処理中は無視
        If (initialize <> 0) Then
            Exit Sub
        End If

        ' メニューの選択項目をパラメータへ書き込み
        UnitDataN("setupMode") = cmbMode.SelectedIndex

        ' After setupMode is written, all six expression strings are read again from unit data, so
        ' the boxes show what the unit now holds for these keys instead of what was typed before.
        calcboxRefX.CalculateStr = UnitDataS("setDataRefX")
        calcboxRefY.CalculateStr = UnitDataS("setDataRefY")
        calcboxRefAngl.CalculateStr = UnitDataS("setDataRefAngl")
        calcboxPosX.CalculateStr = UnitDataS("setDataPosX")
        calcboxPosY.CalculateStr = UnitDataS("setDataPosY")
        calcboxPosAngl.CalculateStr = UnitDataS("setDataAngl")

        ' 選択項目が無効なら設定できなくする
        SelectedChanged()

    End Sub

    ''' <summary>
    ''' 回転のあり・なし選択
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub chkRotate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRotate.Click

        ' ロード、初期処理中は無視
        If (initialize <> 0) Then
            Exit Sub
        End If

        ' メニューの選択項目をパラメータへ書き込み
        If (chkRotate.Checked) Then
            ' Rotation is stored as 1 when checked and 0 when unchecked.
            UnitDataN("rotation") = 1
        Else
            UnitDataN("rotation") = 0
        End If

        calcboxRefX.CalculateStr = UnitDataS("setDataRefX")
        calcboxRefY.CalculateStr = UnitDataS("setDataRefY")
        calcboxRefAngl.CalculateStr = UnitDataS("setDataRefAngl")
        calcboxPosX.CalculateStr = UnitDataS("setDataPosX")
        calcboxPosY.CalculateStr = UnitDataS("setDataPosY")
        calcboxPosAngl.CalculateStr = UnitDataS("setDataAngl")

        ' 選択項目が無効なら設定できなくする
        SelectedChanged()

    End Sub

    ''' <summary>
    ''' 計測データの選択が変更されたら各コントロールの使用可否を設定する
    ''' </summary>
    Private Sub SelectedChanged()

        ' 基準位置、計測位置の設定
        If (cmbMode.SelectedIndex = 2) Then
            ' The reference and measure expression boxes can be edited only for index 2, the
            ' expression-based mode. Every other mode disables all six.
            calcboxRefX.Enabled = True
            calcboxRefY.Enabled = True
            calcboxRefAngl.Enabled = True

            calcboxPosX.Enabled = True
            calcboxPosY.Enabled = True
            calcboxPosAngl.Enabled = True
        Else
            calcboxRefX.Enabled = False
            calcboxRefY.Enabled = False
            calcboxRefAngl.Enabled = False

            calcboxPosX.Enabled = False
            calcboxPosY.Enabled = False
            calcboxPosAngl.Enabled = False
        End If

        ' 回転のあり・なし設定
        If (cmbMode.SelectedIndex = 0) And unitNo >= 1 Then
            chkRotate.Enabled = True
        ElseIf (cmbMode.SelectedIndex = 1) And unitNo >= 2 Then
            chkRotate.Enabled = True
        Else
            ' The box is unchecked before it is disabled, so a disabled rotation box never shows
            ' as checked.
            chkRotate.Checked = False
            chkRotate.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 図形編集内容が変わった
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged
        ' Each figure edit is checked against the unit's figure 0. If they differ, Message2 is
        ' shown.
        CheckFigureRegister(0, figsetSetting, GetText("Message2"))
    End Sub

    ''' <summary>
    ''' 図形が最新化どうかチェック
    ''' </summary>
    ''' <param name="figureNo">図形NO</param>
    ''' <param name="figsetTarget">図形制御コントロール</param>
    ''' <param name="message">メッセージ</param>
    Private Sub CheckFigureRegister(ByVal figureNo As Integer, ByRef figsetTarget As FigureSetControl, ByVal message As String)

        ' 図形登録データをアップデート
        Dim formFigure(0) As Integer
        ' formFigure holds what the control currently shows, and unitFigure holds what the unit
        ' has stored for the same figure number.
        figsetTarget.GetFigureData(formFigure)

        ' データ参照
        Dim unitFigure(0) As Integer
        Dim figureKind As Integer
        GetUnitFigure(figureNo, figureKind, unitFigure)

        ' 比較
        Dim isSameFigure As Boolean = True
        ' The low 16 bits hold the record's byte length; when both lengths match, Ceiling(length/4)
        ' whole words are compared, word 0 (item count in its high 16 bits) included.
        Dim formFigureBytes As Integer = formFigure(0) And &HFFFF
        Dim unitFigureBytes As Integer = unitFigure(0) And &HFFFF
        If (formFigureBytes = unitFigureBytes) Then
            ' xy座標データ個数
            Dim destNo As Integer = Math.Ceiling(unitFigureBytes / 4)

            ' For example, a byte length of 10 gives Ceiling(2.5) = 3, so words 0 to 2 are
            ' compared and the loop stops at the first word that differs.
            For i As Integer = 0 To destNo - 1
                ' xy座標を比較
                If (formFigure(i) <> unitFigure(i)) Then
                    isSameFigure = False
                    Exit For
                End If
            Next i
        Else
            ' Different byte lengths mean the figures differ, so no words are compared.
            isSameFigure = False
        End If

        ' 図形・i/f機種最新化
        If (Not isSameFigure) Then
            ' On a mismatch the unit data wins: its figure kind and figure data replace the
            ' control's contents, and the user is told with the given message.
            figsetTarget.FigureKind = figureKind
            figsetTarget.SetFigureData(unitFigure)
            MessageDialog.Show(message, GetText("MsgboxTitle"), System.Windows.Forms.MessageBoxButtons.OK)
        End If

    End Sub

End Class
