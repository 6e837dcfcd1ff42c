' Handles the events of a settings dialog for an edge-width measurement: it sets localized
' captions, switches tabs, edits the scan area, turns single areas on or off, picks the edge color
' and edge level mode, and shows the measured widths. Most handlers pass a keyword and a packed
' integer to SetUnitData, or read and write UnitDataN, then call imgMain.Refresh so the image
' shows the new settings. The SubNo array, filled on Load, maps each tab index to the
' imgMain.subNo value used while that tab is shown, and figure edit mode overrides it for a while.
' The shared flag now_edit keeps the area selectors and their enable checkboxes from firing each
' other's events in a loop.
Imports FZ_CustomControl


Partial Public Class NormalForm

    Inherits ProcItemForm.ProcItemForm

#Region " Windows Form デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Runs once when the form loads: it sets captions from GetText, fills SubNo, picks the area
    ''' editor mode from the stored figure and shows the last measurement results. imgMain gets
    ''' subNo 1 here, the same value SubNo(0) holds, so the first tab opens in the matching image
    ''' mode before any tab change happens.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        imgMain.subNo = 1 ' 設定ボタンを押した時、はじめから、エッジ設定画面を表示する　2008/07/04

        imgMain.unitNo = Me.unitNo
        'タブメニューテキストの設定
        Me.tabMenuArea.Text = GetText("MEASAREA")
        Me.tabMenuColor.Text = GetText("EDGECOLOR")
        Me.TabPageParaC.Text = GetText("MeasParameter")
        Me.TabPageParaM.Text = GetText("MeasParameter")
        Me.TabPageJudge.Text = GetText("JudgementPara")
        Me.TabPageOutput.Text = GetText("OutputParam")

        'スケールダンダとアイコンのキャプションタイトルの設定
        grpAreaSet.TitleText = GetText("AREADEVIDE")
        grpDispArea.TitleText = GetText("DisplayArea")
        grpNoise.TitleText = GetText("Noiseremoval")
        grpDispAreaM.TitleText = GetText("DisplayArea")
        grpParameterM.TitleText = GetText("MeasParameter")
        grpParameter.TitleText = GetText("MeasParameter")
        grpNoiseM.TitleText = GetText("Noiseremoval")
        grpJudge.TitleText = GetText("JudgementPara")
        grpTotalJudge.TitleText = GetText("Reflect")
        ' FROM 2008/05/01 CALIBRATION
        coorsetOutput.CalibrationModeSupport = True
        ' TO
        ' FROM 2008/05/11 SCROLLMODE AGAIN
        coorsetOutput.ScrollModeSupport = True
        ' TO


        'TabControlをタブモードに設定する
        tsbNormal.TabControl = Me.tcNormal
        ' FROM 2008/03/10
        SubNo(0) = 1 ' 対象エリア設定

        ' SubNo is indexed by tcNormal.SelectedIndex in tcNormal_SelectedIndexChanged, so entry n
        ' is the imgMain.subNo for tab n: tabs 0 to 5 get 1, 0, 2, 2, 3 and 0.
        SubNo(1) = 0
        'エッジ色設定

        'エッジレベル -> 計測パラ
        SubNo(2) = 2
        SubNo(3) = 2


        'Max, Min, Ave幅, lost 点 -> 計測パラ

        'ノイズ評価幅 -> 判定パラ

        'ノイズレベル -> 判定パラ

        'ノイズ諮問域 -> 判定パラ

        SubNo(4) = 3

        ' FROM 2008/02/29
        'エッジの変化状態 -> 出力パラ
        SubNo(5) = 0
        ' TO

        'フォーカス値 -> 計測設定ダイアログへ移行後

        'エリア有効/無効切り替え　コンテキストメニュー表示指定のテキストをセット
        ContextAreaEnabled.MenuItems(1).Text = GetText("DISABLED")
        ContextAreaEnabled.MenuItems(2).Text = GetText("ENABLED")

        'projection ,derivation設定

        ' 計測モード
        lblMeasureMode.Text = GetText("MeasureType") ' 計測モード
        rdoProj.Text = GetText("projection")    ' 投影強弱
        rdoDiff.Text = GetText("derivation")    ' 微分強弱

        '描画タイプをチェックし、手動編集モードに切り替える。

        Dim figData() As Integer = {0}
        Dim figType As Integer

        ' GetUnitFigure fills figType and figData for figure 0; figData starts with one element so
        ' that figData(0) exists for the test below.
        GetUnitFigure(0, figType, figData)
        ' Only the high 16 bits of the first figure word are tested. When they are all zero, the
        ' area editor opens in manual edit mode.
        If (figData(0) And &HFFFF0000) = 0 Then
            figsetArea.SwitchEditMode()
        End If

        ' Fills the result labels from the values UnitDataN already holds, without setting
        ' autoMeasure first.
        SetMeasureData()

        ' FROM 2008/05/25 テンプレートマッチングカラー・モノクロ使用
        UnitDataN("cameraColor") = GetImageFormat(0)
        ' TO

    End Sub

    ''' <summary>
    ''' OK and Cancel differ only in the DialogResult they set before closing the form.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()
    End Sub

    ' FROM 2008/06/07 HELP
    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp("msr_scan_width.html")
    End Sub
    ' TO

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        ' The OK, Cancel and Help buttons, the image window and the zoom control each exist once;
        ' adding them to the selected page's Controls moves them there from the page that held
        ' them, so they appear on whichever tab is shown.
        Dim No As Integer = tcNormal.SelectedIndex

        'TabControlの管理しているタブコントロールが選択された時の処理
        If No >= 0 Then ' 最初０以下でイベント発生がありエラーになる　２００８/４/１７
            tcNormal.TabPages.Item(No).Controls.Add(btnOK)
            tcNormal.TabPages.Item(No).Controls.Add(btnCancel)
            ' FROM 2008/06/05 HELP
            tcNormal.TabPages.Item(No).Controls.Add(btnHelp)
            ' TO
            tcNormal.TabPages.Item(No).Controls.Add(imgMain)
            tcNormal.TabPages.Item(No).Controls.Add(zoomMain)
        End If

        ' Tabs 2 and 3 reread the enable state of the area chosen in their selector, because the
        ' context menu on the image can change it; tab 3 also enables the RadioButtonEx3/4 pair
        ' only when rdoProj is checked and reapplies the mono edge level range.
        If No = 2 Then
            Call valRegionCol_ValueChanged(sender, e)
        End If
        If No = 3 Then
            If rdoProj.Checked Then
                RadioButtonEx3.Enabled = True
                RadioButtonEx4.Enabled = True
            Else
                RadioButtonEx3.Enabled = False
                RadioButtonEx4.Enabled = False
            End If
            Call valRegionMono_ValueChanged(sender, e)
            Call EdgeLevelMode_CheckedChanged_Mono(sender, e)
        End If

        ' colsetEdge gets the image window only while tab 1 is shown and is detached on every
        ' other tab.
        If No = 1 Then
            colsetEdge.ImageWindow = imgMain
        Else
            colsetEdge.ImageWindow = Nothing
        End If
        ' For example, selecting tab 4 sets subNo to SubNo(4), which is 3.
        Me.imgMain.subNo = SubNo(No)

    End Sub

    '-------------------------------------------------------------------------------
    '	エリア分割開始ボタン
    '-------------------------------------------------------------------------------
    Private Sub btnMakeArea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMakeArea.Click

        ' A nonzero status from MakeScanArea shows Message1; the image is refreshed in either
        ' case.
        If Me.SetUnitData("MakeScanArea", 1.0) <> 0 Then
            MessageDialog.Show(GetText("Message1"), GetText("MsgboxTitle"), Windows.Forms.MessageBoxButtons.OK)
        End If

        Me.imgMain.Refresh()
    End Sub

    ' FROM 2008/04/25 テンプレートマッチング 線幅
    '-------------------------------------------------------------------------------
    '	スキャンライン数変化時
    '-------------------------------------------------------------------------------
    Private Sub figsetArea_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetArea.FigureChanged
        ' Copies the scan line count stored for the unit into the scan line setter after each
        ' figure change.
        Me.valsetScanLine.Value = UnitDataN("scanLines")

        'モードが手動編集の為に上記の行を追加する
        figsetArea.DataIdentNum_Figure = 0  ' 最初の図形をディフォルトデータキーとする。

        ' When no figure is left, the user is warned and put back into edit mode, so this path
        ' does not finish with an empty area.
        If figsetArea.FigCount = 0 Then
            ' ここにエリア入力

            MessageDialog.Show(GetText("Message1"), GetText("MsgboxTitle"))
            figsetArea.SwitchEditMode()
        End If
    End Sub
    ' TO

    '$A3 2008/06/10
    '---------------------------------------------------------------------------------------------
    '   FigEdit Cancel処理
    '---------------------------------------------------------------------------------------------
    Private Sub figsetArea_FigureCanceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetArea.FigureCanceled
        ' Restores the checkbox to the state that figsetArea_ModeChanged saved in isFixScanLine
        ' when editing began, undoing any change made during the canceled edit.
        chkFixScanWidth.Checked = isFixScanLine
    End Sub
    '$A1 ↑↑↑

    ' FROM 2008/04/25 テンプレートマッチング 線幅
    '-------------------------------------------------------------------------------
    '	手動エリア編集モードに切り替った時にディスプレイエリアのスケールダンが使用できるようにする。
    '-------------------------------------------------------------------------------
    Private Sub figsetArea_ModeChanged(ByVal sender As Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figsetArea.ModeChanged
        ' Entering edit mode saves the checkbox state for FigureCanceled, shows the checkbox,
        ' disables grpAreaSet and sets subNo to 0; leaving it hides the checkbox, enables the
        ' group again and restores SubNo(0). Because imgMain_MouseUp requires grpAreaSet.Enabled,
        ' the area context menu does not open while editing.
        If e.Mode = FigEditMode.Editing Then
            isFixScanLine = chkFixScanWidth.Checked
            chkFixScanWidth.Visible = True
            grpAreaSet.Enabled = False
            imgMain.subNo = 0
        Else
            chkFixScanWidth.Visible = False
            grpAreaSet.Enabled = True
            imgMain.subNo = SubNo(0)
        End If
        imgMain.Refresh()
    End Sub
    ' TO

    'エリア有効/無効切り替え　2008/06/20
    Private Sub imgMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseUp

        ' The raw image point is packed as X * 65536 + Y, so (3, 5) gives 196613. A negative
        ' result shows no menu; otherwise it is halved with integer division, so 6 and 7 both give
        ' area 3.
        If grpAreaSet.Enabled And grpAreaSet.Visible Then
            '有演算窓を取得する
            Dim areano As Integer
            Dim ptLaw As Point = Me.imgMain.GetLawPoint(e.X, e.Y)
            areano = SetUnitData("Position2AreaNo", ptLaw.X * 65536 + ptLaw.Y)

            If areano >= 0 Then

                '演算窓のエリア有効無効を取得する
                areano = areano \ 2
                ' MenuItemOff_Click and MenuItemOn_Click later read the area number back out of
                ' this title text.
                Me.MenuItemTitle.Text = GetText("AREA") & areano.ToString

                ' A return of 0 checks Off; any other value checks On.
                If SetUnitData("GetAreaEnabled", areano) = 0 Then
                    Me.MenuItemOff.Checked = True
                    Me.MenuItemOn.Checked = False
                Else
                    Me.MenuItemOff.Checked = False
                    Me.MenuItemOn.Checked = True
                End If
                Me.ContextAreaEnabled.Show(Me.imgMain, New Point(e.X, e.Y))

            End If
        End If

    End Sub

    Private Sub MenuItemOff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemOff.Click

        Dim areano As Integer
        ' Takes the text after the first colon of the title, so the AREA text must have its only
        ' colon just before the number, or Parse fails. Area and flag are packed as area * 65536 +
        ' flag, so area 3 off gives 196608.
        areano = Integer.Parse(Me.MenuItemTitle.Text.Split(":"c)(1))
        SetUnitData("SetAreaEnabled", areano * 65536 + 0)
        Me.imgMain.Refresh()

    End Sub

    Private Sub MenuItemOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemOn.Click

        Dim areano As Integer
        ' Same packing with flag 1, so area 3 on gives 196609.
        areano = Integer.Parse(Me.MenuItemTitle.Text.Split(":"c)(1))
        SetUnitData("SetAreaEnabled", areano * 65536 + 1)
        Me.imgMain.Refresh()

    End Sub

    ' FROM 2008/04/26 テンプレートマッチング　色設定　スペック色
    '---------------------------------------------------------------------------------------
    ' スペック色設定
    '---------------------------------------------------------------------------------------
    Private Sub colsetEdge_ColorExtracted(ByVal sender As Object, ByVal e As System.EventArgs) Handles colsetEdge.ColorExtracted

        ' The extracted color is stored only while chkSpec is checked. A nonzero result from
        ' SetUnitFigure leaves the color controls unchanged; only -120 shows a message, and any
        ' other failure returns without one.
        If chkSpec.Checked = True Then
            '描画色設定
            Dim edgeColor As Integer
            Dim colorDev As Integer
            Dim pcolors() As Integer = {0}

            colsetEdge.GetFigureColor(pcolors)
            Dim result As Integer = SetUnitFigure(1, pcolors)
            If result <> 0 Then
                'メッセージを表示する
                If result = -120 Then
                    MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), Windows.Forms.MessageBoxButtons.OK)
                End If

                Exit Sub
            End If

            ' コントロールの色設定
            edgeColor = CInt(UnitDataN("Color"))   'エッジ色
            colorDev = CInt(UnitDataN("colorDev"))       'エッジ色
            ' 色彩設定器
            colsetEdge.R = ((edgeColor And &HFF0000) / &H10000)
            colsetEdge.G = ((edgeColor And &HFF00) / &H100)
            colsetEdge.B = ((edgeColor And &HFF))
            colsetEdge.GR = ((colorDev And &HFF0000) / &H10000)
            colsetEdge.GG = ((colorDev And &HFF00) / &H100)
            colsetEdge.GB = ((colorDev And &HFF))
        End If
    End Sub

    ' 2008/06/12
    '---------------------------------------------------------------------------------------
    ' エッジ強弱切りかえイベント(2値化レベルの場合)
    '---------------------------------------------------------------------------------------
    Private Sub rdoSou_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoZet.CheckedChanged, rdoSou.CheckedChanged
        ' Both radio buttons share this handler, and it reads only rdoSou.Checked, so it does not
        ' matter which button raised the event. The slider's limit and its data key change
        ' together, so the range always matches the value it edits.
        If rdoSou.Checked Then
            Me.sldEdgeLevel.MaxValue = 100
            sldEdgeLevel.DataIdent = "edgeLevel"
        Else
            Me.sldEdgeLevel.MaxValue = 442
            sldEdgeLevel.DataIdent = "edgeLevelAbs"
        End If
    End Sub
    ' TO

    '---------------------------------------------------------------------------------------
    ' エッジ強弱切りかえイベント(2値化レベルの場合)Mono
    '---------------------------------------------------------------------------------------
    Private Sub EdgeLevelMode_CheckedChanged_Mono(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoZetMono.CheckedChanged, rdoSouMono.CheckedChanged
        ' Mono version of rdoSou_CheckedChanged with a limit of 255 in the edgeLevelAbs case;
        ' tcNormal_SelectedIndexChanged also calls it whenever tab 3 is shown.
        If rdoSouMono.Checked Then
            sldEdgeLevelMono.MaxValue = 100
            sldEdgeLevelMono.DataIdent = "edgeLevel"
        Else
            sldEdgeLevelMono.MaxValue = 255
            sldEdgeLevelMono.DataIdent = "edgeLevelAbs"
        End If
    End Sub

    'FROM 2008/06/11 setting 自動計測
    Private Sub btnMeasure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeasure.Click
        ' SetMeasureData runs after this write, so the labels are read from whatever UnitDataN
        ' holds once autoMeasure has been set.
        UnitDataN("autoMeasure") = 1.0

        SetMeasureData()
        imgMain.Refresh()
    End Sub
    'To

    Private Sub SetMeasureData()
        'TextBox に値を表示する。
        lblEdgeWithMax.Text = String.Format("{0:0.0000}", UnitDataN("MAXW")) ' 計測結果  Added 2008/08/04
        ' Widths show four decimal places, so 12.3 becomes 12.3000, and LOST is rounded to a whole
        ' number.
        lblEdgeWithMin.Text = String.Format("{0:0.0000}", UnitDataN("MINW")) ' 計測結果  Added 2008/08/04
        lblEdgeWithAve.Text = String.Format("{0:0.0000}", UnitDataN("AVEW")) ' 計測結果  Added 2008/08/04
        lblLostPoint.Text = String.Format("{0:0}", UnitDataN("LOST")) ' 計測結果  Added 2008/08/04
    End Sub

    '---------------------------------------------------------------------------------------
    '	スペック色設定チェックボックス 2008/06/11
    '---------------------------------------------------------------------------------------
    Private Sub chkSpec_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSpec.CheckStateChanged
        CheckSpecColor()
    End Sub

    ''' <summary>
    ''' Enables or disables the color picker, the detection group and the color level slider
    ''' together so that all three follow chkSpec; the checkbox event and Activated both use it.
    ''' </summary>
    Private Sub CheckSpecColor()
        colsetEdge.Enabled = chkSpec.Checked
        grpDetection.Enabled = chkSpec.Checked
        sldColorLevel.Enabled = chkSpec.Checked
    End Sub

    '---------------------------------------------------------------------------------------
    '	NormalFormがアクティブになった時 2008/06/24
    '---------------------------------------------------------------------------------------
    Private Sub NormalForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation reapplies the spec color enabling, the color edge level range and both
        ' area enable checkboxes, so the form matches the unit data when it gets focus again.
        CheckSpecColor()
        rdoSou_CheckedChanged(sender, e)
        valRegionCol_ValueChanged(sender, e)
        valRegionMono_ValueChanged(sender, e)
    End Sub

    ' FROM 2008/04/26 テンプレートマッチング　色設定　スペック色
    '-------------------------------------------------------------------------------
    '	スキャンライン数変更処理
    '-------------------------------------------------------------------------------
    Private Sub valsetScanLine_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valsetScanWidth.ValueChanged, valsetScanLine.ValueChanged
        ' The scan width setter and the scan line setter both rebuild the scan areas here, and the
        ' status of MakeScanArea is not checked.
        SetUnitData("MakeScanArea", 1)
        Me.imgMain.Refresh()
    End Sub
    ' TO
    ''' <summary>
    ''' now_edit is shared by both checkboxes and both area selectors. Setting Checked in
    ''' valRegionCol/Mono_ValueChanged raises this event, and the guard stops that from writing the
    ''' state straight back with SetAreaEnabled.
    ''' </summary>
    Private Sub chkAreaEnabledC_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAreaEnabledC.CheckStateChanged
        If now_edit Then
            Exit Sub
        End If
        now_edit = True

        Dim enabledValue As Integer
        If chkAreaEnabledC.Checked Then
            enabledValue = 1
        Else
            enabledValue = 0
        End If
        ' The selected area number goes in the high part, so area 2 enabled gives 2 * 65536 + 1 =
        ' 131073.
        enabledValue = enabledValue + valRegionCol.Value * 65536
        SetUnitData("SetAreaEnabled", enabledValue) ' エリアの有効、無効設定を行う
        now_edit = False
    End Sub

    Private Sub chkAreaEnabledM_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAreaEnabledM.CheckStateChanged
        If now_edit Then
            Exit Sub
        End If
        now_edit = True

        Dim enabledValue As Integer
        If chkAreaEnabledM.Checked Then
            enabledValue = 1
        Else
            enabledValue = 0
        End If
        ' Same packing, using the area chosen in the mono selector.
        enabledValue = enabledValue + valRegionMono.Value * 65536
        SetUnitData("SetAreaEnabled", enabledValue) ' エリアの有効、無効設定を行う
        now_edit = False
    End Sub

    ''' <summary>
    ''' Reads the enable state of the area chosen in valRegionMono; only a result of exactly 1
    ''' checks the box, and 0 or any other value leaves it unchecked. This differs from
    ''' imgMain_MouseUp, where any nonzero value counts as enabled.
    ''' </summary>
    Private Sub valRegionMono_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valRegionMono.ValueChanged
        If now_edit Then
            Exit Sub
        End If
        now_edit = True

        Dim value As Integer
        value = SetUnitData("GetAreaEnabled", valRegionMono.Value)
        If value = 1 Then
            chkAreaEnabledM.Checked = True
        Else
            chkAreaEnabledM.Checked = False

        End If
        now_edit = False
    End Sub

    ''' <summary>
    ''' Color-tab version working on valRegionCol and chkAreaEnabledC; it is also called when tab 2
    ''' is selected and on each activation, not only when the selector changes.
    ''' </summary>
    Private Sub valRegionCol_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valRegionCol.ValueChanged
        If now_edit Then
            Exit Sub
        End If
        now_edit = True

        Dim value As Integer
        value = SetUnitData("GetAreaEnabled", valRegionCol.Value)
        If value = 1 Then
            chkAreaEnabledC.Checked = True
        Else
            chkAreaEnabledC.Checked = False

        End If
        now_edit = False
    End Sub

    Private Sub rdoProj_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoProj.CheckedChanged
        ' RadioButtonEx3 and RadioButtonEx4 are enabled here and disabled in
        ' rdoDiff_CheckedChanged; both handlers then set autoMeasure and reload the result labels.
        RadioButtonEx3.Enabled = True
        RadioButtonEx4.Enabled = True

        'エッジをクリッピングしてから計測するように変更　2008/07/30
        UnitDataN("autoMeasure") = 1.0

        SetMeasureData()
        imgMain.Refresh()

    End Sub

    Private Sub rdoDiff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoDiff.CheckedChanged
        ' Same measurement and label refresh as rdoProj_CheckedChanged, with the RadioButtonEx3/4
        ' pair disabled instead.
        RadioButtonEx3.Enabled = False
        RadioButtonEx4.Enabled = False

        'エッジをクリッピングしてから計測するように変更　2008/07/30
        UnitDataN("autoMeasure") = 1.0

        SetMeasureData()
        imgMain.Refresh()
    End Sub
End Class
