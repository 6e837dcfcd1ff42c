' Implements a settings dialog for one processing unit, reading and writing its values through
' UnitDataN. On load, it binds the image window to the unit, localizes the tab and label texts,
' stores the camera format and size in unit data, and sets which limit sliders are usable.
' Switching tabs moves the shared buttons and image windows onto the visible page. Extracting a
' color stores a figure in the unit and reloads every limit slider from unit data.
Imports FZ_CustomControl
Imports FZ_FormBase
Imports ProcItemForm

Public Class NormalForm

#Region "定数宣言"

    Private Const HELPFILE = "cmp_cut_background.html"
#End Region

#Region "フォームのロードイベント"
    ''' <summary>
    ''' The image window gets this form's unitNo before InitControl runs, so it is tied to the same
    ''' unit whose data is then read.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '画像ウィンドウの紐付け
        imgMain.unitNo = Me.unitNo

        tabMenu1.Text = GetText("FilterSetting")
        tabMenu2.Text = GetText("AreaSetting")
        lblthrFreese.Text = GetText("lblthrFreese")

        '全てのコントロールを初期化
        InitControl()

        '設定タブの登録
        tsbNormal.TabControl = tcNormal
    End Sub
#End Region

#Region "コントロール初期化"
    ''' <summary>
    ''' When cameraColor is 1, the gray group is shown in place of the color group. Camera width and
    ''' height are then stored for later use.
    ''' </summary>
    Private Sub InitControl()
        'カメラカラーを取得する。
        UnitDataN("cameraColor") = GetImageFormat(0)
        If CInt(UnitDataN("cameraColor")) = 1 Then
            grpColor.Visible = False
            grpGray.Visible = True
        End If
        Dim iWidth As Integer
        Dim iHight As Integer
        'カメラ画像のサイズを取得する
        Dim sts As Integer = GetImageSize(0, iWidth, iHight)
        ' Only a status of 0 keeps the measured size. Any other status stores 640 by 480, so
        ' cameraWidth and cameraHeight are always set.
        If sts = 0 Then
            UnitDataN("cameraWidth") = iWidth
            UnitDataN("cameraHeight") = iHight
        Else
            iWidth = 640
            iHight = 480
            UnitDataN("cameraWidth") = iWidth
            UnitDataN("cameraHeight") = iHight
        End If

        'スライダー使用制御
        setSliderEnable()
    End Sub
#End Region

#Region "OK/Cancelボタンクリック処理"
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "ヘルプボタン押下時の処理"
    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Call FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)
    End Sub
#End Region

#Region "メニュー選択時の処理"
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim iIndex As Integer = tcNormal.SelectedIndex
        ' SelectedIndex is -1 when no tab is selected. Adding a control to a new page removes it
        ' from its old parent, so the buttons and image windows follow the visible tab.
        If iIndex >= 0 Then
            ''ボタンの設定
            ''okボタンの設定
            tcNormal.TabPages(iIndex).Controls.Add(btnOK)
            ''cancelボタンの設定
            tcNormal.TabPages(iIndex).Controls.Add(btnCancel)
            ''helpボタンの設定
            tcNormal.TabPages(iIndex).Controls.Add(btnHelp)
            ''画像ウィンドウの設定
            tcNormal.TabPages(iIndex).Controls.Add(imgMain)
            tcNormal.TabPages(iIndex).Controls.Add(zoomMain)

        End If
        ' Opening index 1 with no registered figures switches the figure control straight into
        ' edit mode.
        If iIndex = 1 AndAlso figsetSetting.FigCount = 0 Then
            '図形登録してください。
            figsetSetting.SwitchEditMode()
        End If
    End Sub
#End Region

#Region "リミットスライダー値変更時の処理"
    ''' <summary>
    ''' One handler serves all five limit sliders and repaints the image window after any change.
    ''' </summary>
    Private Sub LimitSlider_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lmtRed.ValueChanged, lmtGreen.ValueChanged, lmtBlue.ValueChanged, lmtGray.ValueChanged, lmtCommon.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "表示切替ボタンイベント"
    ''' <summary>
    ''' Each click flips the display mode, and the label text follows the new state.
    ''' </summary>
    Private Sub btnDispChange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDispChange.Click
        '画像ウィンドウのthroughDispプロパティを更新
        imgMain.throughDisp = Not imgMain.throughDisp

        If imgMain.throughDisp Then
            'スルー表示なら
            lblthrFreese.Text = GetText("lblthrThrough")
        Else
            'フリーズ表示なら
            lblthrFreese.Text = GetText("lblthrFreese")
        End If
    End Sub
#End Region

#Region "色抽出処理"
    ''' <summary>
    ''' The cast holds because this handler is wired only to colSet. The figure color is collected
    ''' into a one-element array and passed to SetUnitFigure as figure 1.
    ''' </summary>
    Private Sub colSet_ColorExtracted(ByVal sender As Object, ByVal e As System.EventArgs) Handles colSet.ColorExtracted
        Dim colorCtrl As ColorSetControl = CType(sender, ColorSetControl)
        '色抽出

        Dim iPoint(0) As Integer
        colorCtrl.GetFigureColor(iPoint)
        SetUnitFigure(1, iPoint)
        'オートだと数字が帰ってくる
        Dim d As Object
        d = UnitDataN("AutoColor")
        ' Each slider's low and upper values are reloaded from unit data, so the sliders show what
        ' SetUnitFigure left there.
        lmtCommon.LowValue = UnitDataN("lowCommon")
        lmtCommon.UppValue = UnitDataN("uppCommon")
        lmtRed.LowValue = UnitDataN("lowRed")
        lmtRed.UppValue = UnitDataN("uppRed")
        lmtGreen.LowValue = UnitDataN("lowGreen")
        lmtGreen.UppValue = UnitDataN("uppGreen")
        lmtBlue.LowValue = UnitDataN("lowBlue")
        lmtBlue.UppValue = UnitDataN("uppBlue")

        lmtGray.LowValue = UnitDataN("lowGray")
        lmtGray.UppValue = UnitDataN("uppGray")
    End Sub
#End Region

#Region "スライダー使用制御"
    Private Sub setSliderEnable()
        ' A colorMode of 0 enables only the common slider. Any other value enables the red, green
        ' and blue sliders instead. The gray slider is left unchanged.
        Select Case UnitDataN("colorMode")
            Case 0
                lmtCommon.Enabled = True
                lmtRed.Enabled = False
                lmtGreen.Enabled = False
                lmtBlue.Enabled = False
            Case Else
                lmtCommon.Enabled = False
                lmtRed.Enabled = True
                lmtGreen.Enabled = True
                lmtBlue.Enabled = True
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' This reads colorMode from unit data, not from the radio buttons, and it runs for both the
    ''' button being cleared and the one being set.
    ''' </summary>
    Private Sub radCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radRGBCommon.CheckedChanged, radRGBIndividual.CheckedChanged
        'スライダー使用制御
        setSliderEnable()
    End Sub

End Class
