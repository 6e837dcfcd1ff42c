' Drives the settings dialog of an edge position unit, moving values between the form's controls
' and the keyed unit data in UnitDataN. On load, NormalForm_Load attaches the image and zoom
' windows, InitControl sets the color mode, captions and ranges, and DataLoad applies the stored
' values; after that, only event handlers run. A tab change moves the shared buttons and image
' window onto the selected page and attaches imgMain only to the setup control that page uses.
' Most value-change handlers only repaint imgMain, while OK writes the chosen edge level back
' under edgeLevel or edgeLevelAbs.
Imports FZ_CustomControl
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' The image window gets its magnification and unit number before the zoom and figure controls
    ''' are pointed at it. InitControl runs before DataLoad, so captions, color mode and ranges are
    ''' in place before stored values and slider scales are applied.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '表示倍率（負の値は拡大のみ）
        imgMain.magnification = -1
        imgMain.unitNo = Me.unitNo
        zoomMain.ImageWindow = imgMain
        '描画設定添付．
        figsetModel.ImageWindow = imgMain
        'コントロール初期化.
        InitControl()
        '作業パネルとタブ連動．
        tsbNormal.TabControl = tcNormal

        'データロード.
        DataLoad()
    End Sub
#Region "   初期化      -----------------------------------------------------"
    ''' <summary>
    ''' Reads the image format and size of image 0, sets every caption from a GetText key, and fixes
    ''' the reference and noise-width ranges. It also stores cameraColor, cameraWidth and
    ''' cameraHeight in UnitDataN.
    ''' </summary>
    Private Sub InitControl()
        Dim sizeX As Integer
        Dim sizeY As Integer  '画素数.

        figsetModel.FigureMax = 1
        ' A stored value of 1 puts the form in monochrome mode (MonoColor = 1), and the button
        ' then offers a switch to color. Any other value gives color mode. btnMonoColor_Click
        ' later writes only 1 or 2 here.
        UnitDataN("cameraColor") = GetImageFormat(0)
        If CInt(UnitDataN("cameraColor")) = 1 Then
            MonoColor = 1
            btnMonoColor.Text = "カラーに変更"
        Else
            MonoColor = 0
            btnMonoColor.Text = "モノクロに変更"
        End If

        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")
        grpTotalJudge.TitleText = GetText("Reflect")

        tabMenu6.Text = GetText("OutputParam")

        LabelEx7.Text = GetText("EdgeNo")
        rdoMonoDetectMode1.Text = GetText("lightdark")
        rdoMonoDetectMode2.Text = GetText("darklight")
        LabelEx6.Text = GetText("DensityChg")
        ' The mono and color pages use different absolute-level caption keys, matching the 255 and
        ' 442 slider maxima set in DataLoad and in the radio handlers.
        rdoSouMono.Text = GetText("PosMeassure2")
        rdoZetMono.Text = GetText("Max255Meassure")
        LabelEx9.Text = GetText("EdgeLevel")

        grpParameter.TitleText = GetText("MessureCond")
        grpParameter2.TitleText = GetText("MessureCond")

        LabelEx5.Text = GetText("EdgePosX")
        LabelEx4.Text = GetText("EdgePosY")
        GroupPanel3.TitleText = GetText("JudgeCond")
        LabelEx8.Text = GetText("NoiseWidth")
        LabelEx12.Text = GetText("NoiseLevel")
        GroupPanel5.TitleText = GetText("Noiseremoval")
        chkGraphExpand.Text = GetText("Enlargeind")
        grpProfile.TitleText = GetText("ProfileInd")

        tabMenu5.Text = " " & GetText("MessureParam") & " "

        lblEdgeNo.Text = GetText("EdgeNo")
        rdoSou.Text = GetText("PosMeassure")
        rdoZet.Text = GetText("Max442Meassure")
        LabelEx3.Text = GetText("EdgeLevel")
        LabelEx10.Text = GetText("EdgeColorLevel")
        lblEdgeX.Text = GetText("EdgePosX")
        lblEdgeY.Text = GetText("EdgePosY")
        grpJudge.TitleText = GetText("JudgeCond")
        LabelEx2.Text = GetText("NoiseWidth")
        LabelEx11.Text = GetText("NoiseLevel")
        GroupPanel2.TitleText = GetText("Noiseremoval")

        tabMenu4.Text = GetText("MessureParam")

        grpReference.TitleText = GetText("RefCoord")

        tabMenu3.Text = GetText("RefPos")

        rdoIN.Text = GetText("ColorIN")
        rdoOut.Text = GetText("ColorOUT")
        chkSpec.Text = GetText("EdgeColorSp")
        chkEdgeColorSel.Text = GetText("EdgeColorImage")
        LabelEx1.Text = GetText("DetectMode")
        grpEdgeColor.TitleText = GetText("ColordesignSet")

        tabMenu2.Text = GetText("EdgeColorappoint")

        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")

        figsetModel.CautionMessage = GetText("Message1")

        tabMenu1.Text = GetText("RegionSet")

        grpDispSet.TitleText = GetText("DispSet")

        btnMeasureRef.Text = GetText("Reflection")
        grpAreaPara.TitleText = GetText("RegionParam")
        chkCounterclockwise.Text = GetText("Counterclockwise")
        lblMeassurement.Text = GetText("MeasureMsg")
        btnMeassure.Text = GetText("Measure")

        lblMeasureMode.Text = GetText("MeasureType")
        rdoProj.Text = GetText("projection")
        rdoDiff.Text = GetText("derivation")

        '★画素設定.

        If GetImageSize(0, sizeX, sizeY) <> 0 Then
            ' Used only when GetImageSize returns nonzero. When it returns 0, the sizes it filled
            ' in are kept.
            sizeX = 640
            sizeY = 480
        End If

        '基準座標の設定可能範囲.
        stdsetReference.MinX = 0
        stdsetReference.MinY = 0
        valNoiseWidth.MinValue = 0
        valNoiseWidthMono.MinValue = 0

        ' These bounds are fixed and do not depend on the image size read above. That size is only
        ' recorded under cameraWidth and cameraHeight.
        stdsetReference.MaxX = 9999
        stdsetReference.MaxY = 9999
        valNoiseWidth.MaxValue = 9999
        valNoiseWidthMono.MaxValue = 9999

        UnitDataN("cameraWidth") = sizeX
        UnitDataN("cameraHeight") = sizeY

    End Sub
#End Region

#Region "   データロード      -----------------------------------------------------"
    ''' <summary>
    ''' Enables the edge-color controls from colorSpecification and shows the stored position to
    ''' four decimals, e.g. 12.5 shows as "12.5000". It also picks the edge-level slider scales from
    ''' edgeLevelKind and switches the figure editor's mode when the stored figure has no upper-word
    ''' bits.
    ''' </summary>
    Private Sub DataLoad()
        ' The same four controls are toggled by chkSpec_CheckStateChanged, so the stored flag and
        ' the checkbox give the same enabled state.
        If UnitDataN("colorSpecification") = 1 Then
            colsetEdge.Enabled = True
            chkEdgeColorSel.Enabled = True
            grpDetection.Enabled = True
            sldColorLevel.Enabled = True
        Else
            colsetEdge.Enabled = False
            chkEdgeColorSel.Enabled = False
            grpDetection.Enabled = False
            sldColorLevel.Enabled = False
        End If

        lblXVal.Text = UnitDataN("positionX").ToString("f4")
        lblYVal.Text = UnitDataN("positionY").ToString("f4")

        ' Kind 0 selects the relative scale 0–100 bound to edgeLevel. Any other kind selects the
        ' absolute scale bound to edgeLevelAbs, with a maximum of 442 on the color slider and 255
        ' on the mono slider. rdoSou_CheckedChanged and rdoSouMono_CheckedChanged apply the same
        ' ranges later.
        If UnitDataN("edgeLevelKind") = 0 Then
            sldEdgeLevel.MaxValue = 100
            sldEdgeLevel.MinValue = 0
            sldEdgeLevel.TickFrequency = 20
            sldEdgeLevelMono.MaxValue = 100
            sldEdgeLevelMono.MinValue = 0
            sldEdgeLevelMono.TickFrequency = 20
            sldEdgeLevel.DataIdent = "edgeLevel"
            sldEdgeLevelMono.DataIdent = "edgeLevel"
        Else
            sldEdgeLevel.MaxValue = 442
            sldEdgeLevel.MinValue = 0
            sldEdgeLevelMono.MaxValue = 255
            sldEdgeLevelMono.MinValue = 0
            sldEdgeLevel.TickFrequency = 50
            sldEdgeLevelMono.TickFrequency = 50
            sldEdgeLevel.DataIdent = "edgeLevelAbs"
            sldEdgeLevelMono.DataIdent = "edgeLevelAbs"
        End If

        lblXValMono.Text = UnitDataN("positionX").ToString("f4")
        lblYValMono.Text = UnitDataN("positionY").ToString("f4")

        coorsetOutput.CalibrationModeSupport = True
        coorsetOutput.ScrollModeSupport = True

        Dim figData(0) As Integer
        Dim figType As Integer
        ' Figure 0 is read from unit data here. figsetModel_FigureChanged instead reads the figure
        ' from the editor control.
        GetUnitFigure(0, figType, figData)
        ' Only the upper 16 bits of the first figure word are tested. The same test is made in
        ' figsetModel_FigureChanged and, with the opposite sense, when the measuring tabs are
        ' shown.
        If (figData(0) And &HFFFF0000) = 0 Then
            'カラーが全く無いとき．
            figsetModel.SwitchEditMode()
        End If
    End Sub
#End Region

#Region "   OK ボタンイベント   -----------------------------------------------"
    ''' <summary>
    ''' DialogResult is set before Close so the caller sees OK. Only one key is written, chosen by
    ''' mode and method. For example, in mono mode with rdoZetMono checked and the slider at 200,
    ''' UnitDataN("edgeLevelAbs") becomes 200 and edgeLevel keeps its old value.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK

        If Me.MonoColor = 0 Then
            'ここ追加.
            If rdoSou.Checked = True Then
                UnitDataN("edgeLevel") = sldEdgeLevel.Measurement
            Else
                UnitDataN("edgeLevelAbs") = sldEdgeLevel.Measurement
            End If
        Else
            If rdoSouMono.Checked = True Then
                UnitDataN("edgeLevel") = sldEdgeLevelMono.Measurement
            Else
                UnitDataN("edgeLevelAbs") = sldEdgeLevelMono.Measurement
            End If
        End If

        Me.Close()
    End Sub
#End Region

#Region "   キャンセル イベント -----------------------------------------------"
    ''' <summary>
    ''' Nothing is written here. Values other handlers already wrote remain in place, such as
    ''' cameraColor, autoReference, graphMove and a figure stored by SetUnitFigure.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "   ヘルプボタン        -----------------------------------------------"
    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(HELPFILE)
    End Sub
#End Region

#Region "   タブコントロールイベント     -----------------------------------------------"
    ''' <summary>
    ''' Adding a control to the selected page's Controls moves it from its previous parent in
    ''' WinForms. This is how one set of buttons, the image window and the zoom appear on every
    ''' page.
    ''' </summary>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim nIndex As Integer = tcNormal.SelectedIndex

        If nIndex >= 0 Then
            tcNormal.TabPages(nIndex).Controls.Add(btnOK)
            tcNormal.TabPages(nIndex).Controls.Add(btnCancel)
            tcNormal.TabPages(nIndex).Controls.Add(btnHelp)
            tcNormal.TabPages(nIndex).Controls.Add(imgMain)
            tcNormal.TabPages(nIndex).Controls.Add(zoomMain)
            tcNormal.TabPages(nIndex).Controls.Add(picBtnBG1)
            tcNormal.TabPages(nIndex).Controls.Add(picBtnBG2)
        End If
        ' Page indices map to setup controls: 0 uses the figure editor, 1 the edge color selector
        ' and 2 the reference setter. Each gets imgMain only on its own page and Nothing
        ' elsewhere, so only one control draws on or edits the image.
        If nIndex = 0 Then
            figsetModel.ImageWindow = imgMain
        Else
            figsetModel.ImageWindow = Nothing
        End If
        If nIndex = 2 Then
            '基準座標.
            stdsetReference.ImageWindow = imgMain
        Else
            stdsetReference.ImageWindow = Nothing
        End If
        If nIndex = 1 Then
            colsetEdge.ImageWindow = imgMain
        Else
            colsetEdge.ImageWindow = Nothing
        End If
        ' Pages 3 and 4 are the measuring pages. They receive the profile group and set
        ' imgMain.subNo to 1, and every other page sets it back to 0.
        If nIndex >= 3 And nIndex <= 4 Then
            'モノクロエッジ測定.

            If nIndex = 4 Then
                ' On page 4, the light/dark detection modes can be chosen only when the projection
                ' method is selected. This is evaluated on each switch to that page.
                If rdoProj.Checked = True Then
                    rdoMonoDetectMode1.Enabled = True
                    rdoMonoDetectMode2.Enabled = True
                Else
                    rdoMonoDetectMode1.Enabled = False
                    rdoMonoDetectMode2.Enabled = False
                End If
            End If

            tcNormal.TabPages(nIndex).Controls.Add(grpProfile)
            ' The expand option is disabled first and enabled again only if both figure data tests
            ' pass, so it never stays enabled from an earlier page.
            chkGraphExpand.Enabled = False '3Dグラフ設定無効.

            Dim figData(0) As Integer
            Dim figType As Integer
            GetUnitFigure(0, figType, figData)
            ' This is the opposite of DataLoad's test: the upper word of figData(0) must be
            ' nonzero, and figData(1) must have bit &H100 or &H40 set. For example, &H40 enables
            ' the option and &H80 leaves it disabled.
            If (figData(0) And &HFFFF0000) <> 0 Then
                If (figData(1) And &H140) <> 0 Then
                    chkGraphExpand.Enabled = True '3Dグラフ設定有効.
                End If
            End If

            ' Called after the expand option's enabled state is settled, so the shift buttons
            ' follow it.
            ChangeButtonState()

            imgMain.subNo = 1
        Else
            imgMain.subNo = 0
        End If
    End Sub
#End Region

#Region "   各種色指定を行った場合，有効化を行う．   -------------------------------------------------"
    ''' <summary>
    ''' Mirrors DataLoad's colorSpecification handling, then repaints so the overlay reflects the
    ''' change.
    ''' </summary>
    Private Sub chkSpec_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSpec.CheckStateChanged
        If chkSpec.Checked = True Then
            'コントロール有効化.
            colsetEdge.Enabled = True
            grpDetection.Enabled = True

            chkEdgeColorSel.Enabled = True
            sldColorLevel.Enabled = True

        Else
            'コントロール無効化.
            colsetEdge.Enabled = False
            grpDetection.Enabled = False

            chkEdgeColorSel.Enabled = False
            sldColorLevel.Enabled = False

        End If
        'イメージウィンドウ再描画.
        imgMain.Refresh()
    End Sub
#End Region

    'カラー.
#Region "   エッジNo 変更   ---------------------------------------------------"
    ''' <summary>
    ''' This and the other value-change handlers below write no unit data. They only make imgMain
    ''' repaint with the current control values.
    ''' </summary>
    Private Sub numEdgeNo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numEdgeNo.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   エッジレベル変更  -------------------------------------------------"
    Private Sub sldEdgeLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldEdgeLevel.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   ノイズレベル変更  -------------------------------------------------"
    Private Sub sldNoiseLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldNoiseLevel.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   ノイズ幅変更  -----------------------------------------------------"
    ''' <summary>
    ''' Also handles sldNoiseLevel.ValueChanged, so a noise level change runs both this handler and
    ''' sldNoiseLevel_ValueChanged, repainting twice.
    ''' </summary>
    Private Sub valNoiseWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldNoiseLevel.ValueChanged, valNoiseWidth.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   色レベル変更    ---------------------------------------------------"
    Private Sub sldColorLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldColorLevel.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   色IN, OUTラジオボタン変更   ---------------------------------------"
    Private Sub rdoOut_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoOut.CheckedChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   エッジ色指定      -------------------------------------------------"
    ''' <summary>
    ''' Acts only while chkSpec is checked. The picked color is stored as figure 1. On result 0,
    ''' colorArea and colorDevArea are read back and split into the selector's color and range
    ''' channels. Result -120 shows Message3, and any other nonzero result is ignored.
    ''' </summary>
    Private Sub colsetEdge_ColorExtracted(ByVal sender As Object, ByVal e As System.EventArgs) Handles colsetEdge.ColorExtracted
        Dim result As Integer
        Dim nColor As Integer
        Dim nColorDev As Integer


        If chkSpec.Checked = True Then
            'コントロール有効化.

            '色設定.
            Dim nFigColor(0) As Integer

            colsetEdge.GetFigureColor(nFigColor)

            'ユニットデータ書き込み.
            result = SetUnitFigure(1, nFigColor)
            If result = 0 Then
                '書き込み完了.
                '抽出された設定を反映.
                nColor = UnitDataN("colorArea")
                nColorDev = UnitDataN("colorDevArea")

                ' Each channel is masked and then divided down. For example, &H12A4F0 gives R =
                ' 18, G = 164 and B = 240.
                colsetEdge.R = CInt((nColor And &HFF0000) / 65536)
                colsetEdge.G = CInt((nColor And &HFF00) / 256)
                colsetEdge.B = (nColor And &HFF)

                colsetEdge.GR = CInt((nColorDev And &HFF0000) / 65536)
                colsetEdge.GG = CInt((nColorDev And &HFF00) / 256)
                colsetEdge.GB = (nColorDev And &HFF)
            Else
                '失敗.
                If result = -120 Then
                    MessageDialog.Show(GetText("Message3"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
                    Return
                End If
            End If
        End If
    End Sub
#End Region

#Region "   エッジ色用カラーセレクタの値変更                  -----------------------------"
    Private Sub colsetEdge_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles colsetEdge.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   図形変更(モデル) -----------------------------------------------------"
    ''' <summary>
    ''' CheckModelRegister runs before the new figure is read from the editor. After a figure
    ''' change, automatic reference is turned off, the reference setter reloads referencePosX and
    ''' referencePosY, and graphMove is reset to 0.
    ''' </summary>
    Private Sub figsetModel_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetModel.FigureChanged
        CheckModelRegister()

        Dim figData(0) As Integer

        figsetModel.GetFigureData(figData)

        If (figData(0) And &HFFFF0000) = 0 Then
            'カラーが全く無いとき．
            figsetModel.SwitchEditMode()
        End If

        '自動反映を無効にする．
        UnitDataN("autoReference") = 0
        ' StopChangeEvent brackets the two assignments so reloading the stored position does not
        ' raise the setter's change events.
        stdsetReference.StopChangeEvent = True
        stdsetReference.PositionX = UnitDataN("referencePosX")
        stdsetReference.PositionY = UnitDataN("referencePosY")
        stdsetReference.StopChangeEvent = False

        UnitDataN("graphMove") = 0

    End Sub
#End Region

#Region "   エッジNo 変更   ---------------------------------------------------"
    Private Sub numEdgeNoMono_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numEdgeNoMono.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   エッジレベル変更  -------------------------------------------------"
    Private Sub sldEdgeLevelMono_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldEdgeLevelMono.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   ノイズレベル変更  -------------------------------------------------"
    Private Sub sldNoiseLevelMono_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldNoiseLevelMono.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

#Region "   ノイズ幅変更  -----------------------------------------------------"
    Private Sub valNoiseWidthMono_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valNoiseWidthMono.ValueChanged
        imgMain.Refresh()
    End Sub
#End Region

    ''' <summary>
    ''' Switching to mono writes 1 to cameraColor and switching to color writes 2. The button text
    ''' names the mode it will switch to next. Neither the tabs nor the image are refreshed here.
    ''' </summary>
    Private Sub btnMonoColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMonoColor.Click
        If Me.MonoColor = 0 Then
            btnMonoColor.Text = "カラーに変更"
            Me.MonoColor = 1
            UnitDataN("cameraColor") = 1
        Else
            btnMonoColor.Text = "モノクロに変更"
            Me.MonoColor = 0
            UnitDataN("cameraColor") = 2
        End If
    End Sub

    ''' <summary>
    ''' Wired to both radios, so one switch runs it twice, and both runs give the same result from
    ''' rdoSou.Checked. On return to the relative scale, a value above 100 is clamped after MaxValue
    ''' changes, e.g. 300 becomes 100. The absolute scale needs no clamp.
    ''' </summary>
    Private Sub rdoSou_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSou.CheckedChanged, rdoZet.CheckedChanged
        If rdoSou.Checked = True Then
            sldEdgeLevel.MaxValue = 100
            sldEdgeLevel.MinValue = 0
            sldEdgeLevel.DataIdent = "edgeLevel"
            If sldEdgeLevel.Measurement > 100 Then sldEdgeLevel.Measurement = 100
            sldEdgeLevel.TickFrequency = 20
        Else
            sldEdgeLevel.MaxValue = 442
            sldEdgeLevel.MinValue = 0
            sldEdgeLevel.TickFrequency = 50
            sldEdgeLevel.DataIdent = "edgeLevelAbs"
        End If
        sldEdgeLevel.Refresh()
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Same as rdoSou_CheckedChanged for the mono slider, with an absolute maximum of 255 instead
    ''' of 442.
    ''' </summary>
    Private Sub rdoSouMono_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoZetMono.CheckedChanged, rdoSouMono.CheckedChanged
        If rdoSouMono.Checked = True Then
            sldEdgeLevelMono.MaxValue = 100
            sldEdgeLevelMono.MinValue = 0
            sldEdgeLevelMono.TickFrequency = 20
            sldEdgeLevelMono.DataIdent = "edgeLevel"
            If sldEdgeLevelMono.Measurement > 100 Then sldEdgeLevelMono.Measurement = 100
        Else
            sldEdgeLevelMono.MaxValue = 255
            sldEdgeLevelMono.MinValue = 0
            sldEdgeLevelMono.TickFrequency = 50
            sldEdgeLevelMono.DataIdent = "edgeLevelAbs"
        End If
        sldEdgeLevelMono.Refresh()
        imgMain.Refresh()
    End Sub

#Region "   3Dグラフの有効化   -----------------------------------------------------"
    ''' <summary>
    ''' Toggling the expanded graph resets graphMove to 0 before the shift buttons and image are
    ''' updated.
    ''' </summary>
    Private Sub chkGraphExpand_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGraphExpand.CheckStateChanged
        UnitDataN("graphMove") = 0
        ChangeButtonState()
        imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' The shift buttons are enabled only while the expand option is both enabled and checked. An
    ''' offset of 0 disables the left pair, and an offset equal to graphOffsetMax disables the right
    ''' pair. For example, offset 0 and max 5 leave only R and RR enabled, and offset 0 with max 0
    ''' disables all four.
    ''' </summary>
    Private Sub ChangeButtonState()
        Dim nOffset As Integer
        Dim nMax As Integer
        Dim bLL As Boolean
        Dim bL As Boolean
        Dim bR As Boolean
        Dim bRR As Boolean

        If chkGraphExpand.Enabled = True And chkGraphExpand.Checked = True Then
            nOffset = UnitDataN("graphOffset")
            nMax = UnitDataN("graphOffsetMax")

            bLL = True
            bL = True
            bR = True
            bRR = True

            If nOffset = 0 Then
                bLL = False
                bL = False
            End If
            If nOffset = nMax Then
                bR = False
                bRR = False
            End If

            btnL.Enabled = bL
            btnLL.Enabled = bLL
            btnR.Enabled = bR
            btnRR.Enabled = bRR
        Else
            btnL.Enabled = False
            btnLL.Enabled = False
            btnR.Enabled = False
            btnRR.Enabled = False
        End If
    End Sub
#End Region
#Region "   水平方向移動ボタン.   -------------------------------------------------"
    ''' <summary>
    ''' graphMove codes set by these buttons: 0 here (also used as the reset value elsewhere), 1 for
    ''' btnL and 2 for btnR. After each click, the buttons are re-evaluated and the image is
    ''' repainted.
    ''' </summary>
    Private Sub btnLL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLL.Click
        '原点移動.
        UnitDataN("graphMove") = 0
        ChangeButtonState()
        imgMain.Refresh()
    End Sub

    Private Sub btnL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnL.Click
        UnitDataN("graphMove") = 1
        ChangeButtonState()
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Code 2 is the rightward step. The button states are then recomputed from graphOffset and
    ''' graphOffsetMax.
    ''' </summary>
    Private Sub btnR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnR.Click
        UnitDataN("graphMove") = 2
        ChangeButtonState()
        imgMain.Refresh()
    End Sub
#End Region

End Class
