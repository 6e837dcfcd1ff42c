' Backs the settings dialog for a colour-area inspection item. Load runs InitControl and then
' DataLoad, and only after that sets bInit; most change handlers return at once while bInit is
' False, so events raised during setup do not redraw or check figures. Settings are held in the
' keyed UnitDataN store, and handlers either write to it or read it back into controls, then call
' imgMain.Refresh. Each tab change moves the shared buttons, image window and zoom control onto
' the selected page, binds one setting control to imgMain and picks imgMain.subNo. Eight colour
' slots, 0 to 7, use keys with the slot number appended, such as "flag3" or "upperH3".
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Its Text and DataIdent are chosen in InitControl from MonoColor: bound to "binaryImage" in
    ''' mono mode and "extractImage" otherwise.
    ''' </summary>
    Private WithEvents chkExtractImage As FZ_CustomControl.CheckBoxEx

    ''' <summary>
    ''' The order matters: InitControl fills the controls and default keys, DataLoad shows the
    ''' stored results and picks the image, and bInit is set last so that guarded handlers ignore
    ''' the events raised by those two steps.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '初期化(Set Value to Control from Data file)
        Call InitControl()

        '画面表示(Show Screen)
        Call DataLoad()

        bInit = True

    End Sub
    ''' <summary>
    ''' Binds the image and zoom controls, decides mono or colour from the camera format, sets the
    ''' localized texts, stores the camera size and fills the image-kind list. It then resets the
    ''' edited colour slot and refreshes the slot frames.
    ''' </summary>
    Private Sub InitControl()

        '画像イメージ
        imgMain.magnification = -1    ' self zoom
        imgMain.unitNo = unitNo
        zoomMain.ImageWindow = imgMain

        '部位グループコントロールセット
        If tcNormal.SelectedIndex = 0 Then
            ' colextColorArea is bound to imgMain only while tab 0 is selected;
            ' tcNormal_SelectedIndexChanged binds or unbinds it again on each tab change.
            colextColorArea.ImageWindow = imgMain
        End If

        '出力タブ設定
        coorsetOutput.CalibrationModeSupport = True    ' multi calibration mode 
        coorsetOutput.ScrollModeSupport = True

        'カメラタイプ取得
        UnitDataN("cameraColor") = GetImageFormat(0)
        ' A stored format of 1 is taken as monochrome. Tab 1 is selected and the shared controls
        ' are placed on that page, including btnMonoColor and btnDispAllTab, which the tab-change
        ' handler does not move.
        If CInt(UnitDataN("cameraColor")) = 1 Then
            tcNormal.SelectedIndex = 1
            ' MonoColor is 1 for mono and 0 for colour; btnMonoColor_Click toggles it later.
            MonoColor = 1
            btnMonoColor.Text = "カラーに変更"
            tcNormal.TabPages(1).Controls.Add(btnCancel)
            tcNormal.TabPages(1).Controls.Add(btnHelp)
            tcNormal.TabPages(1).Controls.Add(btnOK)
            tcNormal.TabPages(1).Controls.Add(imgMain)
            tcNormal.TabPages(1).Controls.Add(zoomMain)
            tcNormal.TabPages(1).Controls.Add(btnMonoColor)
            tcNormal.TabPages(1).Controls.Add(btnMonoColor)
            tcNormal.TabPages(1).Controls.Add(btnDispAllTab)
        Else
            MonoColor = 0
            btnMonoColor.Text = "モノクロに変更"
        End If
        'モノクロの時の処理
        If MonoColor = 1 Then
            '背景処理コンボボックス非表示
            cmbBackground.Visible = False
            '画像種類のラベルテキスト変更
            chkExtractImage.Text = GetText("BinaryImg")
            chkExtractImage.DataIdent = "binaryImage"
        Else
            '背景処理コンボボックス表示
            cmbBackground.Visible = True
            chkExtractImage.Text = GetText("ExtractImg")
            chkExtractImage.DataIdent = "extractImage"
        End If

        '領域設定
        figsetColorArea.FigureMax = 8
        '図形の変わり方
        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")
        '反映方法設定
        GroupPanel1.TitleText = GetText("Reflect")
        '出力パラメータ設定(OutputParam)
        TabPage1.Text = GetText("OutputParam")
        'カラー設定(ColorSelect)
        GroupPanel2.TitleText = "    " & GetText("ColorSelect") '"　　カラー選択"

        '測定パラメータタブ
        grpMessureParam.TitleText = GetText("MessureCond")
        '測定面積
        LabelEx1.Text = GetText("Area")
        '図心
        LabelEx4.Text = GetText("GravityX")
        LabelEx6.Text = GetText("GravityY")

        '判定設定
        grpJudgeCond.TitleText = GetText("JudgeCond")
        '測定パラメータタブ
        tabMenu5.Text = GetText("MessureParam")

        '基準座標設定
        '面積の設定
        lblReferencePos.Text = GetText("RefPos2")   '"基準座標－測定値"
        lblReferenceArea.Text = GetText("RefAria")  '"基準座標－設定値"
        grpPosSet.TitleText = GetText("RefCoordSet")    '"基準座標設定"
        '面積/周長タブ
        tabMenu4.Text = GetText("RefPos")

        'カラー領域設定
        figsetColorArea.CautionMessage = GetText("Message1")   '"端数調整可能"
        tabMenu3.Text = GetText("RegionSet")

        '２値化設定
        chkTwoReverse.Text = GetText("twoturnover")   '"２値化反転"
        btnAutoSetting.Text = GetText("AutoSet") '"自動設定"
        grptwoValSet.TitleText = GetText("twovalSet")
        tabMenu2.Text = GetText("twoval")   '"２値化設定"

        'ボタン
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")

        tabMenu1.Text = GetText("colorSp") '"色空間設定"

        'フィルタ(DilterFilter)
        lblEdgeFill.Text = GetText("FillProfileProc") '"輪郭フィル処理"
        rdoNothing.Text = GetText("None") '"なし"
        rdoEdgefill.Text = GetText("Edgefill") '"輪郭フィル処理"
        rdoStopgap.Text = GetText("Stopgap") '"対訳処理フィル処理"

        '測定/判定
        lblMeassurement.Text = GetText("MeasureMsg") '"測定を行ってください"
        btnMeassure.Text = GetText("Measure") '"測定"

        'カメラ
        Dim iCameraWidth As Integer
        Dim iCameraHeight As Integer
        Dim iRet As Integer
        ' GetImageSize returns 0 on success. On any other code both keys still get a size, so
        ' cameraWidth and cameraHeight are set in UnitDataN on either path.
        iRet = GetImageSize(0, iCameraWidth, iCameraHeight)
        'カメラ幅、高さコントロールセット
        If iRet = 0 Then
            UnitDataN("cameraWidth") = iCameraWidth
            UnitDataN("cameraHeight") = iCameraHeight
        Else    '20110921  データ無し時は640*480で作成
            iCameraWidth = 640
            iCameraHeight = 480
            UnitDataN("cameraWidth") = iCameraWidth
            UnitDataN("cameraHeight") = iCameraHeight
        End If
        ' The reference-position control accepts 0 to 9999 on both axes, whatever the camera size.
        stdsetColorArea.MinX = 0
        stdsetColorArea.MinY = 0
        stdsetColorArea.MaxX = 9999
        stdsetColorArea.MaxY = 9999

        '二値化
        tsbNormal.TabControl = tcNormal

        '画像種類
        With cmbImageKind.Items
            ' The item order is the index order that ImageKindUpdate maps to subNo values 0, 5, 10
            ' plus the slot, and 20. Adding or reordering items must be matched in its iSubNo
            ' array.
            .Clear()
            .Add(GetText("MeasureImage"))
            .Add(GetText("ExtractImage"))
            .Add(GetText("ExtractImage_Select"))
            .Add(GetText("ExtractImage_Bin"))
        End With
        ' When this changes the index, cmbImageKind_SelectedIndexChanged runs even though bInit is
        ' still False, because that handler has no guard.
        cmbImageKind.SelectedIndex = CInt(UnitDataN("imageKind"))


        ' The edited colour slot is reset to 0 each time the form loads, so the slot-suffixed keys
        ' and the per-slot image start at slot 0.
        SetUnitData("colorSetArea", 0)
        'カラー更新
        ColorUpdate()
        'カラー選択設定
        ColorSelectSetting()

    End Sub

    ''' <summary>
    ''' Unbinds the figure and reference controls from imgMain, shows the stored results, and
    ''' chooses the image from the camera format: subNo 1 for mono, the image-kind choice for
    ''' colour, and 0 for any other format.
    ''' </summary>
    Private Sub DataLoad()

        stdsetColorArea.ImageWindow = Nothing

        '測定値
        lblMeasArea.Text = UnitDataN("area").ToString("f4")
        lblMeasX.Text = UnitDataN("gravityX").ToString("f4")
        lblMeasY.Text = UnitDataN("gravityY").ToString("f4")

        figsetColorArea.ImageWindow = Nothing

        Select Case GetImageFormat(0)
            Case ImportedImageType.MONO
                imgMain.subNo = 1
            Case ImportedImageType.COLOR
                Call ImageKindUpdate()
            Case Else
                imgMain.subNo = 0
        End Select

    End Sub

    ''' <summary>
    ''' Only sets the dialog result and closes; nothing is written to UnitDataN here.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        '登録　Approve Save Case
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '(キャンセル停止) No SAVE Case
        Me.Close()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        '詳細画面を表示　Detail show screen case
        ShowHelp(HELPFILE)

    End Sub

    ''' <summary>
    ''' A control can have only one parent, so the shared OK, Cancel, Help, zoom and image controls
    ''' are re-added to each newly selected page. The index then picks the image: tab 0 follows the
    ''' image-kind list, tabs 1 to 3 show subNo 1, tab 4 shows subNo 4, and any other value gives 0.
    ''' </summary>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        Dim index As Integer

        index = tcNormal.SelectedIndex

        ' SelectedIndex is -1 when no tab is selected; the re-parenting is skipped, and the Select
        ' below falls to Case Else.
        If index >= 0 Then
            tcNormal.TabPages(index).Controls.Add(btnOK)
            tcNormal.TabPages(index).Controls.Add(btnCancel)
            tcNormal.TabPages(index).Controls.Add(btnHelp)
            tcNormal.TabPages(index).Controls.Add(zoomMain)
            tcNormal.TabPages(index).Controls.Add(imgMain)
        End If

        Select Case index
            Case 0
                Call ImageKindUpdate()

            Case 1
                imgMain.subNo = 1
            Case 2, 3
                imgMain.subNo = 1
            Case 4
                imgMain.subNo = 4
            Case Else
                imgMain.subNo = 0
        End Select

        If index = 0 Then
            colextColorArea.ImageWindow = imgMain
        Else
            colextColorArea.ImageWindow = Nothing
        End If

        ' grpDispSetting is moved onto tabs 1 to 4 at x 13, with a Y position for each page: 381,
        ' 441, 192 and 127.
        If index = 1 Then
            '測定用、設定表示用ステップごとでコントロール配置設定
            ' Settings Setting Diplay that is each step
            tcNormal.TabPages(index).Controls.Add(grpDispSetting)
            grpDispSetting.Location = New System.Drawing.Point(13, 381)
        End If

        If index = 2 Then
            '測定用、設定表示用ステップごとでコントロール配置設定
            ' Settings Setting Diplay that is each step
            tcNormal.TabPages(index).Controls.Add(grpDispSetting)
            grpDispSetting.Location = New System.Drawing.Point(13, 441)

            ' The figure editor is bound to the image only on tab 2. If no figure exists yet, edit
            ' mode is switched on so that one can be drawn.
            figsetColorArea.ImageWindow = imgMain

            If figsetColorArea.FigCount = 0 Then
                figsetColorArea.SwitchEditMode()
            End If
        Else
            figsetColorArea.ImageWindow = Nothing

        End If

        If index = 3 Then
            '測定用、設定表示用ステップごとでコントロール配置設定
            ' Settings Setting Diplay that is each step
            tcNormal.TabPages(index).Controls.Add(grpDispSetting)
            grpDispSetting.Location = New System.Drawing.Point(13, 192)

            ' The reference-coordinate control is bound to the image only on tab 3 and is unbound
            ' on every other tab.
            stdsetColorArea.ImageWindow = imgMain

        Else
            stdsetColorArea.ImageWindow = Nothing

        End If

        If index = 4 Then
            '測定用、設定表示用ステップごとでコントロール配置設定
            ' Settings Setting Diplay that is each step
            tcNormal.TabPages(index).Controls.Add(grpDispSetting)
            grpDispSetting.Location = New System.Drawing.Point(13, 127)

        End If

    End Sub

    Private Sub chkExtractImage_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExtractImage.CheckStateChanged
        If bInit = False Then
            Exit Sub
        End If

        imgMain.Refresh()

    End Sub

    ''' <summary>
    ''' Runs CheckModelRegister, which restores the stored figure and warns on a mismatch. It then
    ''' leaves edit mode when needed, turns automatic reference off, and copies the stored reference
    ''' position and area back into their controls. An exception at any step ends the handler
    ''' without a message and skips the steps after it.
    ''' </summary>
    Private Sub figsetColorArea_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetColorArea.FigureChanged

        Dim iFigsGet(0) As Integer
        Dim iRet As Integer

        Try
            If bInit = False Then
                Exit Sub
            End If

            Call CheckModelRegister()

            '領域設定に線を描画しない場合の処理
            figsetColorArea.GetFigureData(iFigsGet)
            ' Only the upper 16 bits of the first figure word are tested here; the low 16 bits
            ' hold the byte length that CheckModelRegister compares.
            iRet = iFigsGet(0) And &HFFFF0000
            ' For example, a first word of &H00000014 masks to 0, so SwitchEditMode is called;
            ' &H00010014 masks to a nonzero value and edit mode is left as it is.
            If iRet = 0 Then
                figsetColorArea.SwitchEditMode()
            End If

            '自動設定をOFF
            UnitDataN("autoReference") = 0
            ' StopChangeEvent stays True while X and Y are written, so the control does not report
            ' these programmatic values as changes. It is cleared afterwards so that edits made by
            ' the user are reported again.
            stdsetColorArea.StopChangeEvent = True
            stdsetColorArea.PositionX = UnitDataN("referencePosX")
            stdsetColorArea.PositionY = UnitDataN("referencePosY")
            stdsetColorArea.StopChangeEvent = False
            numRefArea.Measurement = UnitDataN("referenceArea")

            imgMain.Refresh()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Copies the unsuffixed H, S and V bounds from UnitDataN into the colour extractor and redraws
    ''' the image.
    ''' </summary>
    Private Sub figSetColor_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            If bInit = False Then
                Exit Sub
            End If

            '画像に表示に色が反映されないため、コントロールから取得時に反転している
            'SimpleImageWindowで再度反転処理しているため反転処理削除
            colextColorArea.H_Upp = UnitDataN("upperH")
            colextColorArea.H_Low = UnitDataN("lowerH")
            colextColorArea.S_Upp = UnitDataN("upperS")
            colextColorArea.S_Low = UnitDataN("lowerS")
            colextColorArea.V_Upp = UnitDataN("upperV")
            colextColorArea.V_Low = UnitDataN("lowerV")

            imgMain.Refresh()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub limTwoValLevel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If bInit = False Then
            Exit Sub
        End If


        imgMain.Refresh()

    End Sub

    Private Sub chkTwoReverse_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTwoReverse.CheckStateChanged

        If bInit = False Then
            Exit Sub
        End If

        imgMain.Refresh()

    End Sub

    ''' <summary>
    ''' Writes 0 to autoLevel first, then loads upperBinary and lowerBinary into the limit control,
    ''' so the control shows what those keys hold after that write.
    ''' </summary>
    Private Sub btnAutoSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoSetting.Click

        If bInit = False Then
            Exit Sub
        End If

        UnitDataN("autoLevel") = 0
        limTwoValLevel.UppValue = CInt(UnitDataN("upperBinary"))
        limTwoValLevel.LowValue = CInt(UnitDataN("lowerBinary"))
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' The button text names the mode it will switch to, and cameraColor is stored as 1 for mono
    ''' and 2 for colour. Only the flag, the text and that key change here; the control visibility
    ''' and bindings set in InitControl are left as they are.
    ''' </summary>
    Private Sub btnMonoColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMonoColor.Click
        If bInit = False Then
            Exit Sub
        End If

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


    ''' <summary>
    ''' Clearing the Tag of tabs 1 and 2 removes their "COLOR" and "MONO" marks. tsbNormal is then
    ''' given Nothing and tcNormal again, so it is assigned the tab control afresh after the tags
    ''' change.
    ''' </summary>
    Private Sub btnDispAllTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDispAllTab.Click

        dispAllTab = Not dispAllTab
        If dispAllTab = True Then
            btnDispAllTab.Text = "全タブ表示解除"
            tabMenu1.Tag = ""
            tabMenu2.Tag = ""
        Else
            btnDispAllTab.Text = "全タブ表示"
            tabMenu1.Tag = "COLOR"
            tabMenu2.Tag = "MONO"
        End If
        tsbNormal.TabControl = Nothing
        tsbNormal.TabControl = tcNormal

    End Sub

    ''' <summary>
    ''' Compares the edited figure with stored unit figure 0 word by word. On any difference it puts
    ''' the stored figure back into the editor and shows Message2.
    ''' </summary>
    Private Sub CheckModelRegister()

        Dim iFigsGet(0) As Integer
        Dim iFigsData() As Integer
        Dim iCount As Integer
        Dim iStoredSize As Integer
        Dim iEditSize As Integer
        Dim iI As Integer
        Dim blCheck As Boolean
        Dim iFigureType As Integer


        'データ取得
        figsetColorArea.GetFigureData(iFigsGet)
        '一旦全て０にリセット
        ReDim iFigsData(0)
        GetUnitFigure(0, iFigureType, iFigsData)
        blCheck = True
        ' The low 16 bits of the first word are the record's byte length; a differing length fails
        ' the check before any word is compared.
        iEditSize = iFigsGet(0) And &HFFFF
        iStoredSize = iFigsData(0) And &HFFFF
        If iEditSize = iStoredSize Then
            'iFigsGetでiStoredSize回分のデータがあります
            iCount = Math.Ceiling(iStoredSize / 4)
            For iI = 0 To iCount - 1
                '値が一致しない場合は問題がある
                If iFigsGet(iI) <> iFigsData(iI) Then
                    blCheck = False
                    Exit For
                End If
            Next
        Else
            blCheck = False
        End If
        'データに相違がある
        If blCheck = False Then
            '元に戻す
            figsetColorArea.SetFigureData(iFigsData)
            MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If

    End Sub

    ''' <summary>
    ''' DoSensing writes to autoMeasure for this unit through FZ_FormBase. The form then sets the
    ''' same key to 0 in UnitDataN and shows area and centroid from UnitDataN to four decimals.
    ''' </summary>
    Private Sub btnMeassure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassure.Click

        Call DoSensing(unitNo, 0)

        UnitDataN("autoMeasure") = 0
        lblMeasArea.Text = UnitDataN("area").ToString("f4")
        lblMeasX.Text = UnitDataN("gravityX").ToString("f4")
        lblMeasY.Text = UnitDataN("gravityY").ToString("f4")
        imgMain.Refresh()

    End Sub

    ''' <summary>
    ''' 指定ユニットの試し計測 (autoMeasure にデータを書く)
    ''' </summary>
    Private Sub DoSensing(ByVal unit As Integer, ByVal data As Double)
        FZ_FormBase.FZ_FormBase.SetUnitData(unit, "autoMeasure", data)
    End Sub

    Private Sub rdoNothing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNothing.CheckedChanged
        If bInit = False Then
            Exit Sub
        End If

        imgMain.Refresh()
    End Sub

    Private Sub rdoEdgefill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoEdgefill.CheckedChanged
        If bInit = False Then
            Exit Sub
        End If

        imgMain.Refresh()
    End Sub

    Private Sub rdoStopgap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoStopgap.CheckedChanged
        If bInit = False Then
            Exit Sub
        End If

        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Searches depth first and returns the first match, or Nothing if there is none. A child's
    ''' subtree is searched before the child's own name is checked, so if "color0" contains another
    ''' "color0", the inner one is returned.
    ''' </summary>
    Public Shared Function FindControl(ByVal hParent As Control, ByVal stName As String) As Control

        '子コントロールの検索
        Dim child As Control
        For Each child In hParent.Controls
            If child.Controls.Count > 0 Then
                Dim hRet As Control
                hRet = FindControl(child, stName)
                If Not hRet Is Nothing Then
                    Return hRet
                End If
            End If
            If child.Name = stName Then
                Return child
            End If
        Next child

        Return Nothing

    End Function

    ''' <summary>
    ''' The slot number is read from colorSetArea in UnitDataN, not from which radio raised the
    ''' event. Both the radio being cleared and the one being set raise it, but only the checked one
    ''' rebinds the keys; ColorUpdate runs for both.
    ''' </summary>
    Private Sub rdArea_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdArea4.CheckedChanged, _
     rdArea5.CheckedChanged, rdArea6.CheckedChanged, rdArea7.CheckedChanged, _
     rdArea3.CheckedChanged, rdArea2.CheckedChanged, rdArea1.CheckedChanged, rdArea0.CheckedChanged

        Dim radio As RadioButtonEx
        Dim iColorSetArea As Integer


        iColorSetArea = UnitDataN("colorSetArea")

        radio = CType(sender, RadioButtonEx)
        If radio.Checked = True Then
            ' With colorSetArea 3, the extractor binds to "upperH3" through "lowerV3", and the
            ' other controls to "ornot3" and "backGround3".
            colextColorArea.DataIdent_HUpp = "upperH" & iColorSetArea.ToString
            colextColorArea.DataIdent_HLow = "lowerH" & iColorSetArea.ToString
            colextColorArea.DataIdent_SUpp = "upperS" & iColorSetArea.ToString
            colextColorArea.DataIdent_SLow = "lowerS" & iColorSetArea.ToString
            colextColorArea.DataIdent_VUpp = "upperV" & iColorSetArea.ToString
            colextColorArea.DataIdent_VLow = "lowerV" & iColorSetArea.ToString
            chkOrNot.DataIdent = "ornot" & iColorSetArea.ToString
            cmbBackground.DataIdent = "backGround" & iColorSetArea.ToString

            cmbBackground.SelectedIndex = UnitDataN(cmbBackground.DataIdent)

            '処理中の画像表示
            If imgMain.subNo >= 10 And imgMain.subNo < 20 Then
                imgMain.subNo = 10 + iColorSetArea
                imgMain.Refresh()
            End If
        End If

        Call ColorUpdate()

    End Sub

    ''' <summary>
    ''' Any of the eight slot check boxes refreshes the slot frames and repaints the colour pad.
    ''' </summary>
    Private Sub chkColor_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     CheckBoxEx1.CheckStateChanged, CheckBoxEx2.CheckStateChanged, CheckBoxEx3.CheckStateChanged, CheckBoxEx4.CheckStateChanged, _
         CheckBoxEx5.CheckStateChanged, CheckBoxEx6.CheckStateChanged, CheckBoxEx7.CheckStateChanged, CheckBoxEx8.CheckStateChanged

        Call ColorUpdate()
        '保護領域カラー更新
        colextColorArea.Refresh()

    End Sub

    Private Sub grpColorSelectHSV_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Draws the hue and saturation box of each slot whose flag is nonzero, in red when its ornot
    ''' key is nonzero and in black otherwise. Slots with flag 0 are not drawn.
    ''' </summary>
    Private Sub colextColorArea_PaintColorPad(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles colextColorArea.PaintColorPad

        '保護領域カラー更新
        Dim iFlag As Integer
        Dim iOrNot As Integer
        Dim iLowerH As Integer
        Dim iUpperH As Integer
        Dim iLowerS As Integer
        Dim iUpperS As Integer
        Dim i As Integer
        Dim drawColor As Color

        For i = 0 To 7

            iFlag = UnitDataN("flag" & i.ToString)
            If iFlag <> 0 Then
                iOrNot = UnitDataN("ornot" & i.ToString)
                If iOrNot <> 0 Then
                    drawColor = Color.Red
                Else
                    drawColor = Color.Black
                End If

                ' Only hue and saturation bounds are passed; the V bounds of the slot are not used
                ' by this drawing.
                iLowerH = UnitDataN("lowerH" & i.ToString)
                iUpperH = UnitDataN("upperH" & i.ToString)
                iLowerS = UnitDataN("lowerS" & i.ToString)
                iUpperS = UnitDataN("upperS" & i.ToString)

                colextColorArea.DrawOtherColorArea(iLowerH, iUpperH, iLowerS, iUpperS, drawColor, e.Graphics)
            End If

        Next

    End Sub

    ''' <summary>
    ''' A change in the extractor updates the slot frames before the image is redrawn.
    ''' </summary>
    Private Sub colextColorArea_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles colextColorArea.ValueChanged
        Call ColorUpdate()
        imgMain.Refresh()

    End Sub

    Private Sub chkAutomatic_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutomatic.CheckStateChanged

        colextColorArea.AutoSetting = chkAutomatic.Checked

    End Sub

    Private Sub chkOrNot_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOrNot.CheckStateChanged

        '保護領域カラー更新
        colextColorArea.Refresh()

    End Sub

    Private Sub cmbBackGround_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBackground.SelectedIndexChanged

        Call ColorUpdate()

    End Sub

    ''' <summary>
    ''' Restores the full ranges, H 0 to 359 and S and V 0 to 255, and clears the protected points
    ''' before the slot frames are refreshed.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        colextColorArea.H_Low = 0
        colextColorArea.H_Upp = 359
        colextColorArea.S_Low = 0
        colextColorArea.S_Upp = 255
        colextColorArea.V_Low = 0
        colextColorArea.V_Upp = 255
        colextColorArea.ClearProtPoint()
        Call ColorUpdate()

    End Sub

    Private Sub cmbImageKind_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbImageKind.SelectedIndexChanged

        ImageKindUpdate()
        imgMain.Refresh()

    End Sub

    ''' <summary>
    ''' For each slot 0 to 7, finds the panel named "color" plus the slot number and skips the slot
    ''' if there is none. An enabled slot gets a 20-pixel frame in the average colour of its H, S
    ''' and V range; a disabled slot gets width 0.
    ''' </summary>
    Private Sub ColorUpdate()

        Dim i As Integer
        Dim ctl As GroupPanel

        For i = 0 To 7

            ' The found control is converted to GroupPanel, so any control with one of these names
            ' must be a GroupPanel.
            ctl = FindControl(Me, "color" & i.ToString)
            If ctl Is Nothing Then
                Continue For
            End If

            If UnitDataN("flag" & i.ToString) <> 0 Then
                ctl.FrameWidth = 20
                ctl.FrameColor = colextColorArea.GetAverageColor( _
                 UnitDataN("lowerH" & i.ToString), _
                 UnitDataN("upperH" & i.ToString), _
                 UnitDataN("lowerS" & i.ToString), _
                 UnitDataN("upperS" & i.ToString), _
                 UnitDataN("lowerV" & i.ToString), _
                 UnitDataN("upperV" & i.ToString))
            Else
                ctl.FrameWidth = 0
            End If

        Next

    End Sub

    ''' <summary>
    ''' Maps the image-kind index to subNo. For example, index 2 with colorSetArea 3 gives 10 + 3 =
    ''' 13, and index 3 gives 20.
    ''' </summary>
    Private Sub ImageKindUpdate()

        Dim iSubNo(3) As Integer
        iSubNo(0) = 0
        iSubNo(1) = 5
        iSubNo(2) = 10 + UnitDataN("colorSetArea")
        iSubNo(3) = 20

        ' Index -1 means nothing is selected and subNo is left as it is; cmbImageKind holds four
        ' items, so iSubNo is indexed in range only while that list stays at four.
        If cmbImageKind.SelectedIndex <> -1 Then
            imgMain.subNo = iSubNo(cmbImageKind.SelectedIndex)
        End If

    End Sub

    Private Sub chkColorSelect_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkColorSelect.CheckStateChanged

        ColorSelectSetting()

    End Sub

End Class
