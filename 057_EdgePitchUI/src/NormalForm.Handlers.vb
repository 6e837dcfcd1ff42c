' Handles events for an edge-pitch measurement settings dialog. Load links the image window to the
' zoom and figure controls, then InitControl fills in localized texts and camera facts in
' UnitDataN, and DataLoad shows stored results. Afterwards it sets bInit, which lets the tab
' handler run. Switching tabs moves one shared set of buttons, the image window and the zoom
' control onto the selected page. It attaches the figure-setting and edge-color controls to the
' image only on their own tabs. Value changes mostly redraw imgMain, and graph-scroll clicks pass
' their choice through UnitDataN("graphMove").
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub NormalForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '・画面の縮尺の設定
        imgMain.magnification = -1
        imgMain.unitNo = unitNo

        '・画像操作にイメージウィンドウを使用する場合に、対象のコントロールをここでSetupImageWindowに
        '　登録する
        zoomMain.ImageWindow = imgMain
        ' The tab handler later clears this link on every tab but index 0, so the figure setter is
        ' active only on the region tab.
        figsetModel.ImageWindow = imgMain

        'コントロールの設定
        Call InitControl()

        ' This assignment comes after InitControl so that the strip picks up the already-set tab
        ' texts; btnDispAllTab_Click reassigns the same property to rebuild it.
        tsbNormal.TabControl = tcNormal

        'データの読込
        Call DataLoad()

        ' Set last, so SelectedIndexChanged events raised while loading return at once instead of
        ' moving controls or reading figure data.
        bInit = True
    End Sub

    Private Sub InitControl()
        '図形設定の最大数を設定
        figsetModel.FigureMax = 1

        '校正指定機能の有効化
        coorsetCalibration.CalibrationModeSupport = True

        '拡大率、イメージ移動指定機能の有効化
        coorsetCalibration.ScrollModeSupport = True

        'モノクロ、カラーの情報取得
        UnitDataN("cameraColor") = GetImageFormat(0)
        ' GetImageFormat(0) = 1 gives MonoColor 1 and a button offering "change to color"; any
        ' other value gives MonoColor 0 and the offer to change to mono.
        If CInt(UnitDataN("cameraColor")) = 1 Then
            MonoColor = 1
            btnMonoColor.Text = "カラーに変更"
        Else
            MonoColor = 0
            btnMonoColor.Text = "モノクロに変更"
        End If

        ' Each text comes from GetText by key; the trailing comments give the expected display
        ' text.
        rdoDo.Text = GetText("Do")          '?Do="あり"
        rdoUndo.Text = GetText("DoNot")     '?Undo="なし"
        grpTotalJudge.TitleText = GetText("Reflect")        '?Reflect="結果に反映する"
        tabMenu5.Text = GetText("OutputParam")      '?OutputParam="出力パラメータ"
        lblNoiseWidth.Text = GetText("NoiseWidth")      '?NoiseWidth="ノイズ幅"
        LabelEx4.Text = GetText("NoiseLevel")     '"ノイズレベル"
        GroupPanel2.TitleText = GetText("Noiseremoval")  '?Noiseremoval="ノイズ除去"
        rdoNormal.Text = GetText("Normal")    '?Normal="標準"
        rdoFine.Text = GetText("Fine")      '?Fine="微細"
        LabelEx8.Text = GetText("Mode")     '?Mode="モード"
        LabelEx7.Text = GetText("CntObjColor")      '?CntObjColor="計測対象色"
        rdoWhite.Text = GetText("White")        '?White="白"
        rdoBlack.Text = GetText("Black")        '?Black="黒"
        LabelEx3.Text = GetText("EdgeLevel")    '?EdgeLevel="エッジレベル"
        grpParameter2.TitleText = GetText("MessureCond")        '?MessureCond="計測条件"
        lblNumMono.Text = GetText("NumEdges")   '?NumEdges="エッジ数"
        lblPitchMono.Text = GetText("Pitch")        '?Pitch="ピッチ"
        lblAveWidthMono.Text = GetText("AveWidth")  '?AveWidth="平均幅"
        lblWidthMono.Text = GetText("Width")          '?Width="幅"
        lblAvePitchMono.Text = GetText("AvePitch")    '?AvePitch="平均ピッチ"
        GroupPanel5.TitleText = GetText("JudgeCond")    '?JudgeCond="判定条件"
        ' tabMenu3 uses the same key without the appended space, so the two tab texts differ.
        tabMenu4.Text = GetText("MessureParam") & " "   '?MessureParam="計測パラメータ"
        LabelEx9.Text = GetText("EdgeLevel")        '?EdgeLevel="エッジレベル"
        LabelEx1.Text = GetText("EdgeColorLevel")   '?EdgeColorLevel="エッジ色レベル"
        grpParameter.TitleText = GetText("MessureCond")     '?MessureCond="計測条件"
        lblNum.Text = GetText("NumEdges")       '?NumEdges="エッジ数"
        lblPitch.Text = GetText("Pitch")            '?Pitch="ピッチ"
        lblAveWidth.Text = GetText("AveWidth")      '?AveWidth="平均幅"
        lblWidth.Text = GetText("Width")            '?Width="幅"
        lblAvePitch.Text = GetText("AvePitch")      '?AvePitch="平均ピッチ"
        grpJudge.TitleText = GetText("JudgeCond")       '?JudgeCond="判定条件"
        chkGraphExpand.Text = GetText("Enlargeind")     '?Enlargeind="グラフ拡大"
        grpProfile.TitleText = GetText("ProfileInd")    '?ProfileInd="プロファイル"
        lblNoiseWidthMono.Text = GetText("NoiseWidth")  '?NoiseWidth="ノイズ幅"
        LabelEx12.Text = GetText("NoiseLevel")     '"ノイズレベル"
        GroupPanel1.TitleText = GetText("Noiseremoval")  '?Noiseremoval="ノイズ除去"
        tabMenu3.Text = GetText("MessureParam")         '?MessureParam="計測パラメータ"
        figsetModel.CautionMessage = GetText("Message1")     '?Message1="登録できる図形は1個だけです。"
        tabMenu1.Text = GetText("RegionSet")            '?RegionSet="領域設定"
        btnOK.Text = GetText("OK")            '?OK="決定"
        btnCancel.Text = GetText("Cancel")        '?Cancel="キャンセル"
        btnHelp.Text = GetText("Help")            '?Help="ヘルプ"

        grpEdgeColorSelect.TitleText = GetText("ColordesignSet")    '?ColordesignSet="色設定"
        tabMenu2.Text = GetText("EdgeColorappoint")         '?EdgeColorappoint="エッジ色指定"
        chkEdgeSelectImg.Text = GetText("EdgeColorImage")   '?EdgeColorImage="エッジ画素色を画像上表示する"
        lblMeassurement.Text = GetText("MeasureMsg")        '?MeasureMsg="画面表示中にクリックで計測します"
        btnMeassure.Text = GetText("Measure")               '?Measure="　　計　　測　　"
        lblMeassurementMono.Text = GetText("MeasureMsg")        '?MeasureMsg="画面表示中にクリックで計測します"
        btnMeassureMono.Text = GetText("Measure")               '?Measure="　　計　　測　　"


        '画像の幅、高さの取得
        Dim imgWidth, imgHeight As Integer
        ' A nonzero return from GetImageSize falls back to 640 x 480, so cameraWidth and
        ' cameraHeight below are always written.
        If GetImageSize(0, imgWidth, imgHeight) <> 0 Then
            imgWidth = 640
            imgHeight = 480
        End If
        ' Both noise-width inputs, color and mono, share the same 0 to 9999 range.
        valNoiseWidth.MinValue = 0
        valNoiseWidthMono.MinValue = 0
        valNoiseWidth.MaxValue = 9999
        valNoiseWidthMono.MaxValue = 9999
        UnitDataN("cameraWidth") = imgWidth
        UnitDataN("cameraHeight") = imgHeight
    End Sub

    ''' <summary>
    ''' Fills both the color and mono result panels from the same UnitDataN values, and switches the
    ''' figure setter to creation mode when no region is stored.
    ''' </summary>
    Private Sub DataLoad()
        'データの読込
        lblNumVal.Text = UnitDataN("edgePitch")
        ' "f4" gives four decimals, for example 12.5 shows as "12.5000"; the edge count above is
        ' shown unformatted.
        lblPitchVal1.Text = UnitDataN("minPitch").ToString("f4")
        lblPitchVal2.Text = UnitDataN("maxPitch").ToString("f4")
        lblAvePitchVal.Text = UnitDataN("averagePitch").ToString("f4")
        lblWidthVal1.Text = UnitDataN("minWidth").ToString("f4")
        lblWidthVal2.Text = UnitDataN("maxWidth").ToString("f4")
        lblAveWidthVal.Text = UnitDataN("averageWidth").ToString("f4")

        lblNumValMono.Text = UnitDataN("edgePitch")
        lblPitchVal1Mono.Text = UnitDataN("minPitch").ToString("f4")
        lblPitchVal2Mono.Text = UnitDataN("maxPitch").ToString("f4")
        lblAvePitchValMono.Text = UnitDataN("averagePitch").ToString("f4")
        lblWidthVal1Mono.Text = UnitDataN("minWidth").ToString("f4")
        lblWidthVal2Mono.Text = UnitDataN("maxWidth").ToString("f4")
        lblAveWidthValMono.Text = UnitDataN("averageWidth").ToString("f4")

        '図形設定を図形作成モードに(図形がない場合)
        Dim figData(0) As Integer
        Dim figureType As Integer
        Call GetUnitFigure(0, figureType, figData)
        ' Only the upper 16 bits of the first word are tested; if they are zero, the code treats
        ' the unit as having no region.
        If (figData(0) And &HFFFF0000) = 0 Then
            figsetModel.SwitchEditMode()
        End If
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close so that the caller sees OK rather than the default
        ' result.
        DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()
    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(HELPFILE)
    End Sub

    Private Sub tcNormal_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        ' bInit is False until load finishes, so tab changes raised during setup are ignored.
        If bInit = False Then Exit Sub

        Dim index As Integer
        Dim figData(0) As Integer
        Dim figureType As Integer

        index = tcNormal.SelectedIndex
        If index >= 0 Then
            ' Adding a WinForms control to another page's Controls removes it from its old parent,
            ' so these single instances follow the selected tab.
            tcNormal.TabPages(index).Controls.Add(btnOK)
            tcNormal.TabPages(index).Controls.Add(btnCancel)
            tcNormal.TabPages(index).Controls.Add(btnHelp)

            tcNormal.TabPages(index).Controls.Add(imgMain)
            tcNormal.TabPages(index).Controls.Add(zoomMain)
            tcNormal.TabPages(index).Controls.Add(picBtnBG1)
            tcNormal.TabPages(index).Controls.Add(picBtnBG2)
        End If

        '領域指定タブ
        If index = 0 Then
            figsetModel.ImageWindow = imgMain
            '領域がない場合、新規に登録状態に
            If figsetModel.FigCount = 0 Then
                figsetModel.SwitchEditMode()
            End If
        Else
            figsetModel.ImageWindow = Nothing
        End If

        'エッジ色指定タブ
        If index = 1 Then
            ' The color picker is attached to imgMain only on tab 1, so clicks on the image pick
            ' colors only there.
            colsetEdge.ImageWindow = imgMain
        Else
            colsetEdge.ImageWindow = Nothing
        End If

        ' Tabs 2 and 3 both show the profile group. Graph enlargement is allowed only if a region
        ' exists and word 1 of the figure has either bit of &H140 set.
        If index = 2 Or index = 3 Then
            'プロファイル表示
            tcNormal.TabPages(index).Controls.Add(grpProfile)
            chkGraphExpand.Enabled = False
            '画像内に計測領域あり、かつ計測結果あり
            Call GetUnitFigure(0, figureType, figData)
            If (figData(0) And &HFFFF0000) <> 0 Then
                If (figData(1) And &H140) <> 0 Then
                    chkGraphExpand.Enabled = True
                End If
            End If
            ' Runs after chkGraphExpand.Enabled is decided, because the scroll buttons depend on
            ' it.
            Call ChangeButtonState()
            imgMain.subNo = 1
        Else
            imgMain.subNo = 0
        End If
    End Sub

    ''' <summary>
    ''' Each parameter change only redraws imgMain, so the preview reflects the new value at once.
    ''' </summary>
    Private Sub sldEdgeLevel_ValueChanged(sender As System.Object, e As System.EventArgs) Handles sldEdgeLevel.ValueChanged
        imgMain.Refresh()
    End Sub

    Private Sub sldNoiseLevel_ValueChanged(sender As System.Object, e As System.EventArgs) Handles sldNoiseLevel.ValueChanged
        imgMain.Refresh()
    End Sub

    Private Sub valNoiseWidth_ValueChanged(sender As System.Object, e As System.EventArgs) Handles valNoiseWidth.ValueChanged
        imgMain.Refresh()
    End Sub

    Private Sub sldColorLevel_ValueChanged(sender As System.Object, e As System.EventArgs) Handles sldColorLevel.ValueChanged
        imgMain.Refresh()
    End Sub

    Private Sub colsetEdge_ColorExtracted(sender As System.Object, e As System.EventArgs) Handles colsetEdge.ColorExtracted
        Dim color As Integer
        Dim color2 As Integer
        Dim sts As Integer

        Dim figColor(0) As Integer
        ' The picked color is written as unit figure 1. On status 0 the stored base and deviation
        ' colors are read back and unpacked.
        colsetEdge.GetFigureColor(figColor)

        sts = SetUnitFigure(1, figColor)
        If sts = 0 Then
            color = UnitDataN("colorArea")
            color2 = UnitDataN("colorDevArea")
            ' For packed &HRRGGBB, for example &H12AB34: (&H120000)/&H10000 = 18 red,
            ' (&HAB00)/&H100 = 171 green, &H34 = 52 blue.
            colsetEdge.R = ((color And &HFF0000) / &H10000)
            colsetEdge.G = ((color And &HFF00) / &H100)
            colsetEdge.B = (color And &HFF)
            colsetEdge.GR = ((color2 And &HFF0000) / &H10000)
            colsetEdge.GG = ((color2 And &HFF00) / &H100)
            colsetEdge.GB = (color2 And &HFF)
        ElseIf sts = -120 Then
            '指定した色は抽出できませんでした。
            FZ_CustomControl.MessageDialog.Show(GetText("Message3"), GetText("MsgboxTitle"), MessageBoxButtons.OK) '?Message3="指定した色は抽出できませんでした。",?MsgboxTitle="設定"
        End If
    End Sub

    Private Sub colsetEdge_TextChanged(sender As System.Object, e As System.EventArgs) Handles colsetEdge.TextChanged
        imgMain.Refresh()
    End Sub

    Private Sub colsetEdge_ValueChanged(sender As System.Object, e As System.EventArgs) Handles colsetEdge.ValueChanged
        imgMain.Refresh()
    End Sub


    Private Sub figsetModel_FigureChanged(sender As System.Object, e As System.EventArgs) Handles figsetModel.FigureChanged
        '図形が1つだけかをチェック
        CheckModelRegister()
        '図形がない場合、作成モードにする
        Dim figDataBase(0) As Integer
        figsetModel.GetFigureData(figDataBase)
        If (figDataBase(0) And &HFFFF0000) = 0 Then
            figsetModel.SwitchEditMode()
        End If

        ' Resets the graph move request whenever the region changes.
        UnitDataN("graphMove") = 0
    End Sub

    '　機能：カラーかモノクロの変更をする
    Private Sub btnMonoColor_Click(sender As System.Object, e As System.EventArgs) Handles btnMonoColor.Click
        ' Switching to mono writes 1, and switching back writes 2, not 0; InitControl treats any
        ' value other than 1 as color.
        If MonoColor = 0 Then
            btnMonoColor.Text = "カラーに変更"
            MonoColor = 1
            UnitDataN("cameraColor") = 1
        Else
            btnMonoColor.Text = "モノクロに変更"
            MonoColor = 0
            UnitDataN("cameraColor") = 2
        End If
    End Sub

    Private Sub sldEdgeLevelMono_ValueChanged(sender As System.Object, e As System.EventArgs) Handles sldEdgeLevelMono.ValueChanged
        imgMain.Refresh()
    End Sub

    Private Sub sldNoiseLevelMono_ValueChanged(sender As System.Object, e As System.EventArgs) Handles sldNoiseLevelMono.ValueChanged
        imgMain.Refresh()
    End Sub

    Private Sub valNoiseWidthMono_ValueChanged(sender As System.Object, e As System.EventArgs) Handles valNoiseWidthMono.ValueChanged
        imgMain.Refresh()
    End Sub

    Private Sub chkGraphExpand_CheckStateChanged(sender As Object, e As System.EventArgs) Handles chkGraphExpand.CheckStateChanged
        ' Like the figure handler, a change in enlargement resets graphMove to 0 before the
        ' buttons are updated and the image redrawn.
        UnitDataN("graphMove") = 0

        Call ChangeButtonState()

        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' The four scroll buttons are usable only when the enlargement box is both enabled and
    ''' checked. Left ones turn off at graphOffset 0, right ones at graphOffsetMax. Example: offset
    ''' 0 and max 0 disables all four; offset 3 and max 10 enables all four.
    ''' </summary>
    Private Sub ChangeButtonState()
        If chkGraphExpand.Enabled And chkGraphExpand.Checked Then
            Dim offset As Integer
            Dim maxOffset As Integer
            Dim btnLLEnabled As Boolean
            Dim btnLEnabled As Boolean
            Dim btnREnabled As Boolean
            Dim btnRREnabled As Boolean

            offset = UnitDataN("graphOffset")
            maxOffset = UnitDataN("graphOffsetMax")
            btnLLEnabled = True
            btnLEnabled = True
            btnREnabled = True
            btnRREnabled = True
            If offset = 0 Then
                btnLLEnabled = False
                btnLEnabled = False
            End If
            If offset = maxOffset Then
                btnRREnabled = False
                btnREnabled = False
            End If
            btnL.Enabled = btnLEnabled
            btnLL.Enabled = btnLLEnabled
            btnR.Enabled = btnREnabled
            btnRR.Enabled = btnRREnabled
        Else
            btnL.Enabled = False
            btnLL.Enabled = False
            btnR.Enabled = False
            btnRR.Enabled = False
        End If
    End Sub

    Private Sub btnLL_Click(sender As System.Object, e As System.EventArgs) Handles btnLL.Click
        ' Each scroll button writes its own code (LL 0, L 1, R 2, RR 3), refreshes button states
        ' from graphOffset, and then redraws.
        UnitDataN("graphMove") = 0
        Call ChangeButtonState()
        imgMain.Refresh()
    End Sub

    Private Sub btnL_Click(sender As System.Object, e As System.EventArgs) Handles btnL.Click
        UnitDataN("graphMove") = 1
        Call ChangeButtonState()
        imgMain.Refresh()
    End Sub

    Private Sub btnR_Click(sender As System.Object, e As System.EventArgs) Handles btnR.Click
        UnitDataN("graphMove") = 2
        Call ChangeButtonState()
        imgMain.Refresh()
    End Sub

    Private Sub btnRR_Click(sender As System.Object, e As System.EventArgs) Handles btnRR.Click
        UnitDataN("graphMove") = 3
        Call ChangeButtonState()
        imgMain.Refresh()
    End Sub

    Private Sub btnDispAllTab_Click(sender As Object, e As System.EventArgs) Handles btnDispAllTab.Click
        ' Showing all tabs clears the page Tags; hiding them restores "COLOR" and "MONO".
        ' Detaching and reattaching the strip makes it take in the new Tags.
        dispAllTab = Not dispAllTab

        If dispAllTab Then
            btnDispAllTab.Text = "全タブ表示解除"
            tabMenu2.Tag = ""
            tabMenu3.Tag = ""
            tabMenu4.Tag = ""
        Else
            btnDispAllTab.Text = "全タブ表示"
            tabMenu2.Tag = "COLOR"
            tabMenu3.Tag = "COLOR"
            tabMenu4.Tag = "MONO"
        End If

        tsbNormal.TabControl = Nothing
        tsbNormal.TabControl = tcNormal
    End Sub

    ''' <summary>
    ''' Compares the figure being edited with the stored unit figure 0. If the two differ, the
    ''' stored one is put back and a single-figure warning is shown.
    ''' </summary>
    Private Sub CheckModelRegister()
        Dim isSame As Boolean
        Dim figDataBase() As Integer
        Dim figData(0) As Integer
        Dim figureType As Integer

        Call figsetModel.GetFigureData(figData)
        ReDim figDataBase(0)
        Call GetUnitFigure(0, figureType, figDataBase)

        isSame = True
        Dim editSize As Integer
        Dim storedSize As Integer
        ' The low 16 bits of word 0 hold the size. Words are compared up to ceil(size/4), for
        ' example size 20 checks words 0 to 4. Size 0 compares nothing and counts as the same.
        editSize = figData(0) And &HFFFF
        storedSize = figDataBase(0) And &HFFFF
        If editSize = storedSize Then
            Dim i As Integer
            For i = 0 To Math.Ceiling(storedSize / 4) - 1
                If figData(i) <> figDataBase(i) Then
                    isSame = False
                    Exit For
                End If
            Next i
        Else
            isSame = False
        End If
        If isSame = False Then
            figsetModel.SetFigureData(figDataBase)
            FZ_CustomControl.MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK) '?Message2="登録できる図形は1個だけです。",?MsgboxTitle="設定"
        End If
    End Sub

    Private Sub picBtnBG1_Click(sender As Object, e As System.EventArgs) Handles picBtnBG1.Click
        Dim index As Integer

        index = tcNormal.SelectedIndex
        ' Arms the background toggle, but only on tabs 2 and 3.
        If index = 2 Or index = 3 Then
            bBackGFlg = True
        End If
    End Sub

    Private Sub picBtnBG2_Click(sender As Object, e As System.EventArgs) Handles picBtnBG2.Click
        Dim index As Integer

        index = tcNormal.SelectedIndex
        ' The toggle works only on tabs 2 or 3 after picBtnBG1 has armed it; it flips
        ' graphBackground between 1 and 0 and redraws.
        If (index = 2 Or index = 3) And bBackGFlg = True Then
            bBackGFlgOnOff = Not bBackGFlgOnOff

            If bBackGFlgOnOff Then
                UnitDataN("graphBackground") = 1
            Else
                UnitDataN("graphBackground") = 0
            End If
            imgMain.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Serves both measure buttons: it writes 0 to autoMeasure, then copies the same results into
    ''' the color and mono panels with the formats used in DataLoad.
    ''' </summary>
    Private Sub btnMeassure_Click(sender As System.Object, e As System.EventArgs) Handles btnMeassure.Click, btnMeassureMono.Click
        UnitDataN("autoMeasure") = 0

        '測定結果の取得
        lblPitchVal1.Text = UnitDataN("minPitch").ToString("f4")
        lblPitchVal2.Text = UnitDataN("maxPitch").ToString("f4")
        lblAvePitchVal.Text = UnitDataN("averagePitch").ToString("f4")
        lblWidthVal1.Text = UnitDataN("minWidth").ToString("f4")
        lblWidthVal2.Text = UnitDataN("maxWidth").ToString("f4")
        lblAveWidthVal.Text = UnitDataN("averageWidth").ToString("f4")
        lblNumVal.Text = UnitDataN("edgePitch")

        lblPitchVal1Mono.Text = UnitDataN("minPitch").ToString("f4")
        lblPitchVal2Mono.Text = UnitDataN("maxPitch").ToString("f4")
        lblAvePitchValMono.Text = UnitDataN("averagePitch").ToString("f4")
        lblWidthVal1Mono.Text = UnitDataN("minWidth").ToString("f4")
        lblWidthVal2Mono.Text = UnitDataN("maxWidth").ToString("f4")
        lblAveWidthValMono.Text = UnitDataN("averageWidth").ToString("f4")
        lblNumValMono.Text = UnitDataN("edgePitch")
    End Sub

End Class
