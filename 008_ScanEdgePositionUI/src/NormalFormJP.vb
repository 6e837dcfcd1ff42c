' Provides the settings dialog for a scan-edge processing item, built around a tab control whose
' pages share one set of OK, Cancel and Help buttons and one image and zoom window. On load it
' fills localized captions, fills the SubNo table that maps each tab index to an image sub-screen,
' and may put the figure editor into edit mode. Switching tabs moves the shared controls onto the
' new page, refreshes that page's dependent controls and selects its sub-screen. While the area
' figure is being edited, area division is disabled. Otherwise a mouse-up on the image asks the
' unit which area lies under the cursor and shows a menu with that area's enabled state.
Imports ProcItemForm
Imports FZ_CustomControl
Imports FZ_FormBase

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Context menu shown on mouse-up over the image; its items 1 and 2 get their Disabled and
    ''' Enabled captions at load.
    ''' </summary>
    Private WithEvents ContextAreaEnabled As System.Windows.Forms.ContextMenu

    '-------------------------------------------------------------------- 
    '  フォームロード時の処理
    '-------------------------------------------------------------------- 
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        imgMain.subNo = 1
        imgMain.unitNo = unitNo


        ' Specify text to usercontrols on each tab
        tabMenuArea.Text = GetText("MEASAREA")
        tabMenuColor.Text = GetText("EDGECOLOR")
        TabPageStdPos.Text = GetText("ReferensePosision")
        TabPageParaC.Text = GetText("MeasParameter")
        TabPageParaM.Text = GetText("MeasParameter")
        TabPageJudge.Text = GetText("JudgementPara")
        TabPageOutput.Text = GetText("OutputParam")

        ' Specify text to groups
        grpAreaSet.TitleText = GetText("AREADEVIDE")
        grpDispArea.TitleText = GetText("DisplayArea")
        grpNoise.TitleText = GetText("Noiseremoval")
        grpDispAreaM.TitleText = GetText("DisplayArea")
        grpParameterM.TitleText = GetText("MeasParameter")
        grpParameter.TitleText = GetText("MeasParameter")
        grpNoiseM.TitleText = GetText("Noiseremoval")
        grpJudge.TitleText = GetText("JudgementPara")
        grpTotalJudge.TitleText = GetText("Reflect")
        grpStandard.TitleText = GetText("ReferensePosision")
        ' Enabling Calibration function in setting operation mode in edge output parameter
        Me.coorsetOutput.CalibrationModeSupport = True
        Me.coorsetOutput.ScrollModeSupport = True

        ' Add the buttons to tab control
        Me.tsbNormal.TabControl = Me.tcNormal


        ' Maps tab index to image sub-screen: tabs 3 and 4 both show sub-screen 2, tab 5 shows 3,
        ' and tabs 1, 2 and 6 show 0. Read when tabs change and when figure editing ends.
        SubNo(0) = 1
        SubNo(1) = 0
        SubNo(2) = 0
        SubNo(3) = 2
        SubNo(4) = 2
        SubNo(5) = 3
        SubNo(6) = 0

        ' Specify text to context menu
        ContextAreaEnabled.MenuItems(1).Text = GetText("DISABLED")
        ContextAreaEnabled.MenuItems(2).Text = GetText("ENABLED")

        ' Specify text to measure mode
        Me.lblMeasureMode.Text = GetText("MeasureType")
        Me.rdoProj.Text = GetText("projection")
        Me.rdoDiff.Text = GetText("derivation")
        ' GetUnitFigure fills figPara. When the upper 16 bits of figPara(0) are all zero, the
        ' figure editor starts in edit mode; a value such as &H10000 skips this.
        Dim figureKind As Integer
        Dim figPara(0) As Integer
        GetUnitFigure(0, figureKind, figPara)
        If (figPara(0) And &HFFFF0000) = 0 Then
            figsetArea.SwitchEditMode()
        End If

        ' Runs after all captions are set. The camera's image format is then stored under
        ' "cameraColor" for later use.
        SetMeasureData()
        UnitDataN("cameraColor") = GetImageFormat(0)
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close so the caller can read the outcome.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        FZ_FormBase.FZ_FormBase.ShowHelp("msr_scan_pos.html")
    End Sub

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim TabPageIndex As Integer = tcNormal.SelectedIndex

        ' Controls.Add reparents each control, so the single button set and image window follow
        ' whichever page is selected.
        If TabPageIndex >= 0 Then
            ' Add the buttons to tabPage control
            tcNormal.TabPages(TabPageIndex).Controls.Add(btnOK)
            tcNormal.TabPages(TabPageIndex).Controls.Add(btnCancel)
            tcNormal.TabPages(TabPageIndex).Controls.Add(btnHelp)
            ' Add  the window to tab control
            tcNormal.TabPages(TabPageIndex).Controls.Add(imgMain)
            tcNormal.TabPages(TabPageIndex).Controls.Add(zoomMain)
        End If


        ' Replays the area-number handler so page 3 reflects the current area number.
        If TabPageIndex = 3 Then
            valAreaNoC_ValueChanged(sender, e)
        End If

        If TabPageIndex = 4 Then
            ' RadioButtonEx1 and RadioButtonEx2 only apply in projection mode. The handlers are
            ' then replayed to sync page 4.
            If rdoProj.Checked Then
                RadioButtonEx1.Enabled = True
                RadioButtonEx2.Enabled = True
            Else
                RadioButtonEx1.Enabled = False
                RadioButtonEx2.Enabled = False
            End If

            valAreaNoM_ValueChanged(sender, e)
            rdoEdgeModeM_CheckedChanged(sender, e)
        End If


        ' The color setter gets the image window only on tab 1, so picking colors from the image
        ' works only there.
        If TabPageIndex = 1 Then
            ' 色選択有効
            Me.colsetEdge.ImageWindow = imgMain
        Else
            ' 色選択無効
            Me.colsetEdge.ImageWindow = Nothing
        End If
        imgMain.subNo = SubNo(TabPageIndex)

    End Sub

    Private Sub btnMakeArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMakeArea.Click
        Dim ret As Integer
        ' A nonzero return means the scan area could not be made. The image is refreshed either
        ' way.
        ret = SetUnitData("MakeScanArea", 1)
        If ret <> 0 Then
            MessageDialog.Show(GetText("Message1"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If
        imgMain.Refresh()
    End Sub


    Private Sub figsetArea_FigureCanceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetArea.FigureCanceled
        ' Restores the checkbox to the value saved when editing began, discarding changes made
        ' during the edit.
        chkFixScanWidth.Checked = isFixScanLine
    End Sub

    Private Sub figsetArea_ModeChanged(ByVal sender As Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figsetArea.ModeChanged
        ' During editing, area division is disabled, which also stops the area context menu, and
        ' sub-screen 0 is shown. On leaving edit mode, the load-time sub-screen from SubNo(0) is
        ' restored.
        If e.Mode = FigEditMode.Editing Then
            isFixScanLine = chkFixScanWidth.Checked
            chkFixScanWidth.Visible = True

            ' 角度設定時は領域分割を無効にする
            grpAreaSet.Enabled = False

            ' 現在のサブ画面に切り替える
            imgMain.subNo = 0
        Else
            'スキャン幅固定チェックボックスを非表示にする
            chkFixScanWidth.Visible = False

            ' 領域分割を有効にする
            grpAreaSet.Enabled = True

            ' 現在のサブ画面に切り替える
            imgMain.subNo = SubNo(0)
        End If
        imgMain.Refresh()

    End Sub

    Private Sub imgMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseUp

        If grpAreaSet.Enabled And grpAreaSet.Visible Then
            ' 領域分割が有効であればコンテクストメニューを表示
            Dim pnt As Point = imgMain.GetLawPoint(e.X, e.Y)
            Dim AreaNo As Integer = SetUnitData("Position2AreaNo", pnt.X * 65536 + pnt.Y)

            ' 領域番号のタイトルを変更
            MenuItemTitle.Text = GetText("AREA") & ":" & AreaNo.ToString

            ' A negative area number means no area at that point, so no menu is shown even though
            ' the title was updated.
            If AreaNo >= 0 Then
                Dim AreaEnabled As Integer = SetUnitData("GetAreaEnabled", AreaNo)

                ' Zero means the area is disabled, so only the Off item is checked.
                If AreaEnabled = 0 Then
                    MenuItemOff.Checked = True
                    MenuItemOn.Checked = False
                Else
                    MenuItemOff.Checked = False
                    MenuItemOn.Checked = True
                End If

                ' コンテクストメニューを表示
                ContextAreaEnabled.Show(imgMain, New Point(e.X, e.Y))
            End If
        End If
    End Sub

End Class
