' Drives the settings window for a color/monochrome measurement item. On load it picks color or
' mono mode from the image format, sets up labels and limit ranges, shows the stored results and
' loads the region figure, entering figure registration mode if none is stored. Any edit of the
' region figure is compared with the unit's stored figure and rolled back with a message when they
' differ. The shared buttons, image and zoom controls follow whichever tab is selected. bInit
' keeps the tab handler idle until loading ends, and MonoColor is shared by the load, toggle and
' figure-change handlers.
Imports FZ_FormBase
Imports MessageDialog = FZ_CustomControl.MessageDialog

Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "Fields"

    Private Const HELPFILE As String = "msr_color.html"
    ''' <summary>
    ''' Form-side mode flag: 1 for color, 0 for mono, while UnitDataN("cameraColor") uses 1 for
    ''' color and 2 for mono, so the two codings must be converted when either changes.
    ''' </summary>
    Private MonoColor As Integer = 0                    ' モノクロ・カラー表示の切替え
    Private dispAllTab As Boolean = False
    Private bInit As Boolean = False                     ' 初期化完了(フォーム表示)フラグ

#End Region

#Region "Construters"

    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "Methods"

    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 初期化イベント

        ' 表示制御用にユニット番号を設定
        imgMain.magnification = -1
        imgMain.unitNo = unitNo
        figsetAria.ImageWindow = imgMain

        ' モノクロ・カラー判定
        ' UnitData数値は １：カラー  ２：モノクロ
        Me.UnitDataN("cameraColor") = Me.GetImageFormat(0)
        ' Only a format value of 1 selects color; 2 or any other value falls through to the mono
        ' branch.
        If CInt(Me.UnitDataN("cameraColor")) = 1 Then
            ' カラー
            MonoColor = 1
            Me.cbStandard.Visible = False
            Me.btnMonoColor.Text = "モノクロに変更"
        Else
            MonoColor = 0
            Me.cbStandard.Visible = True
            Me.btnMonoColor.Text = "カラーに変更"
        End If

        ' ユーザ情報セット
        InitControl()

        ' 領域設定、計測パラメータの切替えボタンにTabControlをセット
        tsbNormal.TabControl = tcNormal

        ' データセット
        DataLoad()

        ' Set last, so that any tab selection change raised during the setup above is ignored by
        ' tcNormal_SelectedIndexChanged.
        bInit = True    ' 初期化完了

    End Sub

#Region "Buttons"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' データの更新は行わずにフォームを閉じるだけ
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        ' ヘルプを呼び出す
        ShowHelp(HELPFILE)

    End Sub

#End Region

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        If bInit = False Then Exit Sub

        Dim iSelectedIndex As Integer

        iSelectedIndex = tcNormal.SelectedIndex
        If iSelectedIndex >= 0 Then

            ' A control has a single parent, so adding these to the selected page moves them off
            ' the page shown before, and they always appear on the current tab.
            tcNormal.TabPages(iSelectedIndex).Controls.Add(btnOK)         ' OK
            tcNormal.TabPages(iSelectedIndex).Controls.Add(btnCancel)     ' Cancel
            tcNormal.TabPages(iSelectedIndex).Controls.Add(btnHelp)       ' Help
            tcNormal.TabPages(iSelectedIndex).Controls.Add(imgMain)       ' 画像表示
            tcNormal.TabPages(iSelectedIndex).Controls.Add(zoomMain)      ' ZOOM
        End If

        If iSelectedIndex = 0 Then
            ' "領域設定"タブ選択時 図形表示が1つもない場合は図形登録モードにする
            If figsetAria.FigCount = 0 Then
                figsetAria.SwitchEditMode()
            End If
        End If

    End Sub

    Private Sub InitControl()

        ' 処理項目ウィンドウの初期化(ユーザインタフェース)をする

        Dim imageWidth As Integer, imageHeight As Integer

        lblAverage.Text = ""
        lblColorVal.Text = ""

        ' Caps the region at eight figures.
        figsetAria.FigureMax = 8                ' 最大８個

        chkSeikiUmu.Checked = False

        ' 範囲設定
        With limAveColor
            .MaxValue = 442
            .MinValue = 0
        End With
        With limColorVal
            .MaxValue = 221
            .MinValue = 0
        End With
        With limAveDiff
            .MaxValue = 255
            .MinValue = 0
        End With
        With limDiffDev
            .MaxValue = 127
            .MinValue = 0
        End With

        ' テキスト情報のロード
        tabMenu1.Text = GetText("RegionSet")                ' 領域設定
        tabMenu2.Text = GetText("MessureParam")             ' 計測パラメータ
        ' Text differs from tabMenu2 only by a trailing space, so the two tab captions look alike
        ' but are not equal strings.
        tabMenu3.Text = GetText("MessureParam") & " "       ' 計測パラメータ
        tabMenu4.Text = GetText("OutputParam")              ' 出力パラメータ
        rdoDo.Text = GetText("Do")                          ' する
        rdoUndo.Text = GetText("DoNot")                     ' しない
        grpTotalJudge.TitleText = GetText("Reflect")                        ' 総合判定反映
        lblDiffAveTitle.Text = GetText("DensityAve")                        ' 濃度平均:
        lblDiffDevTitle.Text = GetText("DensityDeviation")                  ' 濃度偏差:
        grpJudgeCondMono.TitleText = GetText("JudgeCond")                   ' 判定条件
        chkSeikiUmu.Text = GetText("Normalize")                             ' 正規化
        grpParam.TitleText = GetText("RevisionCond")                           ' 補正条件
        lblAverageColor.Text = GetText("ColorDiff")                         ' 色差平均:
        lblColor.Text = GetText("ColorDeviation")                           ' 色偏差:
        grpJudgeCondition.TitleText = GetText("JudgeCond")                  ' 判定条件
        grpReference.TitleText = GetText("ReferenceColor")                  ' 基準色
        btnReference.Text = GetText("AutoSet")                              ' 自動設定
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        figsetAria.CautionMessage = GetText("Message1")                     ' 警告メッセージを定義
        lblMeassurement.Text = GetText("MeasureMsg")                        ' この処理項目をテスト計測する
        btnMeassure.Text = GetText("Measure")                               ' テスト計測する
        lblMeassurementMono.Text = GetText("MeasureMsg")                    ' この処理項目をテスト計測する
        btnMeassureMono.Text = GetText("Measure")                           ' テスト計測する

        ' 画像サイズの取得（変更された場合のエラーチェックのため）
        If GetImageSize(0, imageWidth, imageHeight) = 0 Then
            Me.UnitDataN("cameraWidth") = imageWidth
            Me.UnitDataN("cameraHeight") = imageHeight
        Else
            imageWidth = 640
            imageHeight = 480
            Me.UnitDataN("cameraWidth") = imageWidth
            Me.UnitDataN("cameraHeight") = imageHeight
        End If

    End Sub

    Private Sub DataLoad()

        ' データロード処理
        Dim figureData() As Integer
        Dim figtype As Integer

        ' データの設定
        lblAverage.Text = Format(Me.UnitDataN("difference"), "0.0000")
        lblColorVal.Text = Format(Me.UnitDataN("deviation"), "0.0000")

        lblDiffAve.Text = Format(Me.UnitDataN("monoAverage"), "0.0000")
        lblDiffDev.Text = Format(Me.UnitDataN("monoDeviation"), "0.0000")

        ReDim figureData(0)
        Call GetUnitFigure(0, figtype, figureData)
        figsetAria.FigureKind = figtype

        ' 図形が登録されていない場合は図形登録モードにする
        If (figureData(0) And &HFFFF0000) = 0 Then figsetAria.SwitchEditMode()

    End Sub

    Private Sub figsetAria_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetAria.FigureChanged

        ' 図形が変更されてもとに戻す
        CheckModelRegister()

        Dim figureData(0) As Integer

        figsetAria.GetFigureData(figureData)

        If (figureData(0) And &HFFFF0000) = 0 Then
            '図形が存在していない場合（図形が０の場合）は 図形登録モードに変更する
            figsetAria.SwitchEditMode()
        End If

        '領域設定時に基準色を自動設定するのチェックボックスがオンの場合のみ基準色を取得
        If MonoColor = 0 And Me.cbStandard.Checked = True Then
            Me.UnitDataN("autoReference") = 0
            Me.colsetReference.G = CInt(Me.UnitDataN("referenceG"))
            Me.colsetReference.B = CInt(Me.UnitDataN("referenceB"))
            Me.colsetReference.R = CInt(Me.UnitDataN("referenceR"))
        End If

    End Sub

    Private Sub btnMonoColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMonoColor.Click

        ' Flips both the form flag and the stored camera mode in their own codings. InitControl
        ' then clears the result labels, unchecks normalization and rereads the image size.
        If MonoColor = 0 Then
            MonoColor = 1

            Me.UnitDataN("cameraColor") = 1

        Else
            MonoColor = 0

            Me.UnitDataN("cameraColor") = 2
        End If

        InitControl()

        If MonoColor = 0 Then
            Me.btnMonoColor.Text = "カラーに変更"
        Else
            Me.btnMonoColor.Text = "モノクロに変更"
        End If

    End Sub

    Private Sub btnDispAllTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDispAllTab.Click

        dispAllTab = Not (dispAllTab)

        ' An empty Tag removes the COLOR/MONO markers from both measurement tabs; turning the
        ' option off restores them.
        If dispAllTab = True Then
            Me.btnDispAllTab.Text = "全タブ表示解除"
            tabMenu2.Tag = ""
            tabMenu3.Tag = ""
        Else
            Me.btnDispAllTab.Text = "全タブ表示"
            tabMenu2.Tag = "COLOR"
            tabMenu3.Tag = "MONO"
        End If

        ' The tab control is detached and reattached so tsbNormal is given it again after the tags
        ' change.
        tsbNormal.TabControl = Nothing
        tsbNormal.TabControl = tcNormal

    End Sub

    ''' <summary>
    ''' Compares the form's figure buffer with the unit's stored figure and restores the stored one
    ''' when they differ.
    ''' </summary>
    Private Sub CheckModelRegister()

        Dim figureKind As Integer
        Dim buf() As Integer
        Dim modelBuf() As Integer
        Dim unitFigureBytes, formFigureBytes, figNum As Integer, returnVal As Boolean = True

        ReDim buf(0)

        figsetAria.GetFigureData(buf)

        'データの存在チェック
        ReDim modelBuf(0)

        Call GetUnitFigure(0, figureKind, modelBuf)

        returnVal = True

        ' The low 16 bits of the first element hold the figure size in bytes; unequal sizes count
        ' as a mismatch without comparing contents.
        formFigureBytes = buf(0) And &HFFFF

        unitFigureBytes = modelBuf(0) And &HFFFF

        If formFigureBytes = unitFigureBytes Then
            ' Bytes are rounded up to whole Integers, e.g. 20 bytes gives 5 elements and 22 bytes
            ' gives 6; the loop compares the header element too.
            figNum = CInt(Math.Ceiling(unitFigureBytes / 4))

            For i As Integer = 0 To figNum - 1
                If buf(i) <> modelBuf(i) Then
                    returnVal = False
                    Exit For
                End If
            Next
        Else
            returnVal = False
        End If

        ' On mismatch the figure kind and data are set back from the unit buffer before the
        ' message is shown.
        If returnVal = False Then

            'ノーマルForm上の図形をユニットの図形に戻す
            figsetAria.FigureKind = figureKind
            figsetAria.SetFigureData(modelBuf)

            MessageDialog.Show(Me.GetText("Message2"), Me.GetText("MsgboxTitle"), MessageBoxButtons.OK)

        End If

    End Sub

    ''' <summary>
    ''' Writes autoReference, then reads referenceG, referenceB and referenceR back into the
    ''' reference color control, the same steps as the figure-change handler.
    ''' </summary>
    Private Sub btnReference_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReference.Click

        ' 基準色自動設定

        Me.UnitDataN("autoReference") = 0

        ' データセット処理へ
        With Me.colsetReference
            .G = CInt(Me.UnitDataN("referenceG"))
            .B = CInt(Me.UnitDataN("referenceB"))
            .R = CInt(Me.UnitDataN("referenceR"))
        End With
    End Sub

    ''' <summary>
    ''' Handles both the color and mono measure buttons. It writes autoMeasure, then refreshes all
    ''' four result labels in the same format as DataLoad.
    ''' </summary>
    Private Sub btnMeassure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMeassure.Click, btnMeassureMono.Click

        ' 計測する

        Me.UnitDataN("autoMeasure") = 0

        lblAverage.Text = Format(Me.UnitDataN("difference"), "0.0000")
        lblColorVal.Text = Format(Me.UnitDataN("deviation"), "0.0000")

        lblDiffAve.Text = Format(Me.UnitDataN("monoAverage"), "0.0000")
        lblDiffDev.Text = Format(Me.UnitDataN("monoDeviation"), "0.0000")

    End Sub

#End Region

End Class
