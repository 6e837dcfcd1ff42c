' Runs the settings dialog for colour labeling: it prepares the controls, then shows the stored
' measurement results and image view, and only after both steps does it set bInit. Most of the
' value-change handlers check bInit and return until then. Settings live in the unit data behind
' UnitDataN, and the handlers write keys there and read results back. All tab pages share one
' image window (imgMain) and one zoom control, so a tab change moves them onto the new page. That
' handler also picks the displayed image (subNo) and binds at most one editing tool to the window,
' depending on the tab.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " ローカル変数 "

#End Region

#Region " フォームイベント "

#Region " フォームロード "

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
              Handles MyBase.Load

        '初期化 
        Me.InitControl()

        '編集データのロード

        Me.DataLoad()

        ' Set last so that handlers checking bInit ignore the control changes made while
        ' InitControl and DataLoad fill in values.
        Me.bInit = True

    End Sub

    '初期化 
    Private Sub InitControl()

        'MainWindowのスケール設定(画面に表示できるサイズに自動でスケーリングする)


        Me.imgMain.magnification = -1


        ' The zoom control and the colour extraction tool share imgMain from the start, which
        ' matches tab 0, the tab whose handler keeps colextColorArea bound.
        Me.imgMain.unitNo = Me.unitNo
        Me.zoomMain.ImageWindow = Me.imgMain
        Me.colextColorArea.ImageWindow = Me.imgMain

        ' The format of image 0 is stored as cameraColor; the value 1 takes the monochrome path
        ' below, and btnMonoColor_Click later overwrites the key with 1 or 2.
        Me.UnitDataN("cameraColor") = Me.GetImageFormat(0)

        'モノクロカメラのとき、 
        If CInt(Me.UnitDataN("cameraColor")) = 1 Then
            '表示タブをタブ２にする
            Me.tcNormal.SelectedIndex = 1

            ' MonoColor mirrors cameraColor as a 0/1 flag; the button caption names the mode a
            ' click switches to.
            MonoColor = 1
            btnMonoColor.Text = "カラーに変更"
            'ボタンをタブ２上に配置
            tcNormal.TabPages.Item(1).Controls.Add(btnCancel)
            ' Adding a control to another page's Controls re-parents it, so these shared controls
            ' appear on tab 2, which is shown first for a monochrome image.
            tcNormal.TabPages.Item(1).Controls.Add(btnHelp)
            tcNormal.TabPages.Item(1).Controls.Add(btnOK)

            tcNormal.TabPages.Item(1).Controls.Add(Me.imgMain)
            tcNormal.TabPages.Item(1).Controls.Add(Me.zoomMain)

            tcNormal.TabPages.Item(1).Controls.Add(btnMonoColor)
            tcNormal.TabPages.Item(1).Controls.Add(btnMonoColor)

            tcNormal.TabPages.Item(1).Controls.Add(btnDispAllTab)
        Else
            MonoColor = 0
            btnMonoColor.Text = "モノクロに変更"
        End If

        ' The checkbox's DataIdent chooses which unit data key it edits; it is decided only here,
        ' so a later btnMonoColor click leaves it unchanged.
        If MonoColor = 1 Then
            chkExtractImage.Text = Me.GetText("BinaryImg")
            chkExtractImage.DataIdent = "binaryImage"
        Else
            chkExtractImage.Text = Me.GetText("ExtractImg")
            chkExtractImage.DataIdent = "extractImage"
        End If

        '' 'ボタンコントロールのテキストを、言語別にセットする 
        btnOK.Text = Me.GetText("OK")
        btnCancel.Text = Me.GetText("Cancel")
        btnHelp.Text = Me.GetText("Help")

        '各タブのグループパネルのテキストを、言語別にセットする 
        GroupPanel1.TitleText = "    " & GetText("ColorSelect")
        Me.grpDispSet.TitleText = Me.GetText("DispSet")
        Me.tabMenu1.Text = Me.GetText("colorSp")
        chkTwoReverse.Text = Me.GetText("twoturnover")
        grpTwovalue.TitleText = Me.GetText("twovalSet")
        btnAutoSetting.Text = Me.GetText("AutoSet")

        Me.tabMenu2.Text = Me.GetText("twoval")
        figsetColorArea.CautionMessage = Me.GetText("Message1")

        Me.tabMenu3.Text = Me.GetText("RegionSet")
        Me.lblReferencePos.Text = Me.GetText("RefPos2")
        Me.lblReferenceArea.Text = Me.GetText("RefAria")
        Me.GroupPanel2.TitleText = Me.GetText("RefCoordSet")

        Me.tabMenu4.Text = Me.GetText("RefPos")
        chkFillingUpHoles.Text = Me.GetText("FillingHoles")
        lblNumber.Text = Me.GetText("LabelNum")
        lblSort.Text = Me.GetText("Sort")
        lblAreaCond.Text = Me.GetText("objarearange")
        ' Cleared first so the combo holds exactly these six sort entries, and an item's index is
        ' its position in this list.
        cmbSortCondition.Items.Clear()
        cmbSortCondition.Items.Add(Me.GetText("AreaAsc"))
        cmbSortCondition.Items.Add(Me.GetText("AreaDesc"))
        cmbSortCondition.Items.Add(Me.GetText("XAsc"))
        cmbSortCondition.Items.Add(Me.GetText("XDesc"))
        cmbSortCondition.Items.Add(Me.GetText("YAsc"))
        cmbSortCondition.Items.Add(Me.GetText("YDesc"))
        grpMessurePara.TitleText = Me.GetText("labCond")
        LabelEx1.Text = Me.GetText("Area")
        LabelEx4.Text = Me.GetText("GravityX")
        LabelEx6.Text = Me.GetText("GravityY")
        LabelEx8.Text = Me.GetText("LabelCount")
        grpJudgeCond.TitleText = Me.GetText("JudgeCond")
        Me.tabMenu5.Text = Me.GetText("MessureParam")
        rdoDo.Text = GetText("Do")
        rdoUndo.Text = GetText("DoNot")
        grpTotalJudge.TitleText = GetText("Reflect")
        Me.tabMenu7.Text = Me.GetText("OutputParam")
        Me.chkTrimming.Text = Me.GetText("OutsideTrim")
        Me.lblMeassurement.Text = Me.GetText("MeasureMsg")
        Me.btnMeassure.Text = Me.GetText("Measure")
        ' The region tool accepts up to eight figures.
        Me.figsetColorArea.FigureMax = 8

        Me.coorsetColorArea.CalibrationModeSupport = True
        Me.coorsetColorArea.ScrollModeSupport = True


        '画像チェックして、ダメだったら強制的に640x480にする
        Dim w As Int32
        Dim h As Int32

        ' GetImageSize returns 0 on success; on any other result the stored camera size falls back
        ' to 640x480, so cameraWidth and cameraHeight are always set.
        If Me.GetImageSize(0, w, h) = 0 Then
            Me.UnitDataN("cameraWidth") = w
            Me.UnitDataN("cameraHeight") = h
        Else
            w = 640
            h = 480
            Me.UnitDataN("cameraWidth") = w
            Me.UnitDataN("cameraHeight") = h
        End If

        ' The reference position tool accepts coordinates from 0 to 9999 on both axes.
        Me.stdsetColorArea.MinX = 0
        Me.stdsetColorArea.MinY = 0
        Me.stdsetColorArea.MaxX = 9999
        Me.stdsetColorArea.MaxY = 9999
        Me.chkAutomatic.Checked = False

        ' Links the tab strip to the tab control; btnDispAllTab_Click reassigns this link after
        ' changing tab tags.
        Me.tsbNormal.TabControl = Me.tcNormal

        '表示タイプをアイテムに追加する 
        Me.cmbImageKind.Items.Clear()
        Me.cmbImageKind.Items.Add(Me.GetText("MeasureImage"))
        Me.cmbImageKind.Items.Add(Me.GetText("ExtractImage"))
        Me.cmbImageKind.Items.Add(Me.GetText("ExtractImage_Select"))
        Me.cmbImageKind.Items.Add(Me.GetText("ExtractImage_Bin"))
        ' The index must be 0..3 to match the four items just added and the subNoByKind table in
        ' ImageKindUpdate. A stored imageKind outside that range makes this assignment throw.
        Me.cmbImageKind.SelectedIndex = Me.UnitDataN("imageKind")


        '設定領域の初期化。

        Me.SetUnitData("colorSetArea", 0)
        ' colorSetArea is reset to 0 first, so the dialog always opens on colour area 0, and the
        ' selected-colour view in ImageKindUpdate starts at subNo 10.
        Me.ColorUpdate()

        Me.ColorSelectSetting()

    End Sub

    ''' <summary>
    ''' Fills the result labels with four decimals, detaches the region and reference tools, and
    ''' picks the first image: format 1 gives subNo 1, format 2 uses the image-kind combo, and any
    ''' other format gives 0.
    ''' </summary>
    Private Sub DataLoad()

        '計測結果の表示
        Me.lblMeasLabelNum.Text = Me.UnitDataN("numOfLabels").ToString
        Me.lblMeasArea.Text = Me.UnitDataN("area").ToString("f4")
        Me.lblMeasX.Text = Me.UnitDataN("gravityX").ToString("f4")
        Me.lblMeasY.Text = Me.UnitDataN("gravityY").ToString("f4")

        '全てクリア 
        Me.stdsetColorArea.ImageWindow = Nothing
        Me.figsetColorArea.ImageWindow = Nothing

        Select Case Me.GetImageFormat(0)
            Case 1
                Me.imgMain.subNo = 1
            Case 2
                'カラーの場合 
                Me.ImageKindUpdate()
            Case Else
                Me.imgMain.subNo = 0
        End Select

    End Sub

#End Region

#Region " OKボタン "

    '[OK]ボタンクリック
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
             Handles btnOK.Click

        ' DialogResult is set before Close so the caller of the dialog receives OK; the Cancel
        ' button follows the same order with Cancel.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

#End Region

#Region " NGボタン "

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                   Handles btnCancel.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

#End Region

#Region " ヘルプボタン "

    ''' <summary>
    ''' ⑥[ヘルプ]ボタンクリック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        ' Opens the help file named by HELPFILE.
        ShowHelp(Me.HELPFILE)

    End Sub

#End Region

#End Region

#Region " タブ切替時イベント "


    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        Dim idx As Integer

        ' SelectedIndex is -1 when no tab is selected; in that case no control is moved and subNo
        ' falls to 0 below.
        idx = Me.tcNormal.SelectedIndex

        '表示するタブにコントロールを登録する
        If idx >= 0 Then
            ' The shared buttons, image window and zoom are moved onto the page being shown. The
            ' display-settings group goes only to tabs 0 to 4, each with its own vertical
            ' position, for example y = 191 on the reference tab.
            Me.tcNormal.TabPages.Item(idx).Controls.Add(btnOK)
            Me.tcNormal.TabPages.Item(idx).Controls.Add(btnCancel)
            Me.tcNormal.TabPages.Item(idx).Controls.Add(btnHelp)
            Me.tcNormal.TabPages.Item(idx).Controls.Add(Me.imgMain)
            Me.tcNormal.TabPages.Item(idx).Controls.Add(Me.zoomMain)

            Select Case idx
                Case 0   ''' 色選
                    Me.tcNormal.TabPages.Item(idx).Controls.Add(Me.grpDispSet)
                    Me.grpDispSet.Location = New Point(13, 394)
                Case 1   ''' 二値化
                    Me.tcNormal.TabPages.Item(idx).Controls.Add(Me.grpDispSet)
                    Me.grpDispSet.Location = New Point(13, 381)
                Case 2   ''' 領域設定
                    Me.tcNormal.TabPages.Item(idx).Controls.Add(Me.grpDispSet)
                    Me.grpDispSet.Location = New Point(13, 441)
                Case 3   ''' 基準座標
                    Me.tcNormal.TabPages.Item(idx).Controls.Add(Me.grpDispSet)
                    Me.grpDispSet.Location = New Point(13, 191)
                Case 4   ''' 計測パラメータ
                    Me.tcNormal.TabPages.Item(idx).Controls.Add(Me.grpDispSet)
                    Me.grpDispSet.Location = New Point(13, 237)
                Case Else
            End Select
        End If

        ' Tab 0 follows the image-kind combo, tabs 1 to 3 show subNo 1, tab 4 shows subNo 4, and
        ' anything else shows 0. An exception here is swallowed so the tool bindings below still
        ' run.
        Try
            Select Case idx
                Case 0
                    '表示画像をセレクトボックスに合わせる 
                    Me.ImageKindUpdate()
                Case 1, 2, 3
                    Me.imgMain.subNo = 1

                Case 4

                    Me.imgMain.subNo = 4
                Case Else
                    Me.imgMain.subNo = 0
            End Select
        Catch ex As Exception
        End Try

        'イメージウィンドウの設定を切り替える 

        If idx = 0 Then
            'color
            Me.colextColorArea.ImageWindow = Me.imgMain
        Else
            ' At most one editing tool is bound to imgMain at a time: colour extraction on tab 0,
            ' figures on tab 2, and the reference position on tab 3.
            Me.colextColorArea.ImageWindow = Nothing
        End If

        If idx = 2 Then

            'Area
            Dim dat(0) As Int32
            Me.figsetColorArea.ImageWindow = Me.imgMain

            Me.figsetColorArea.GetFigureData(dat)

            ' Only the upper 16 bits of the first figure word are tested. For example, &H00000003
            ' leaves them zero and switches the edit mode, while &H00010003 does not.
            If (dat(0) And &HFFFF0000) = 0 Then Me.figsetColorArea.SwitchEditMode()
        Else
            Me.figsetColorArea.ImageWindow = Nothing
        End If


        If idx = 3 Then
            'base pos

            'BasePosイメージウィンドウ設定
            Me.stdsetColorArea.ImageWindow = Me.imgMain
        Else
            'ウィンドウのカーソル表示を消す
            Me.stdsetColorArea.ImageWindow = Nothing
        End If

    End Sub

#End Region

#Region " ２値化 "

    Private Sub chkExtractImage_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Ignored until loading has finished.
        If Not Me.bInit Then Exit Sub

        Me.imgMain.Refresh()

    End Sub

#End Region

#Region " 色別２値化 "

    Private Sub colextColorArea_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Not Me.bInit Then Exit Sub
        ' Repaints so the preview reflects the changed colour range.
        Me.imgMain.Refresh()

    End Sub

#End Region

#Region " 領域設定 "

    Private Sub figsetColorArea_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetColorArea.FigureChanged

        ' Figure edits made while the form loads are not checked against the model.
        If Not Me.bInit Then Exit Sub

        '対象画面チェックのチェック

        Me.CheckModelRegister()

        'モードをスイッチ 
        Dim dat(0) As Int32
        ' Tested again after CheckModelRegister, because that call may have replaced the figures
        ' with the unit's figures.
        Me.figsetColorArea.GetFigureData(dat)
        If (dat(0) And &HFFFF0000) = 0 Then Me.figsetColorArea.SwitchEditMode()

        ' check coord autoreference
        ' when model change, change autoreference
        ' autoreference UnitData
        Me.UnitDataN("autoReference") = 0
        ' Change events are suppressed while the stored reference position is written into the
        ' tool, so these programmatic values are not reported as user edits. The position and area
        ' are read after autoReference is written.
        Me.stdsetColorArea.StopChangeEvent = True
        Me.stdsetColorArea.PositionX = Me.UnitDataN("referencePosX")
        Me.stdsetColorArea.PositionY = Me.UnitDataN("referencePosY")
        Me.stdsetColorArea.StopChangeEvent = False
        numRefArea.Measurement = Me.UnitDataN("referenceArea")

    End Sub

#End Region

#Region " モノクロ、カラー変換 "

    Private Sub btnMonoColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                  Handles btnMonoColor.Click

        If Not Me.bInit Then Exit Sub

        ' The toggle pairs MonoColor 1 with cameraColor 1 and MonoColor 0 with cameraColor 2. The
        ' tab layout and the extract checkbox are left as they are.
        If MonoColor = 0 Then
            btnMonoColor.Text = "カラーに変更"
            MonoColor = 1
            Me.UnitDataN("cameraColor") = 1
        Else
            btnMonoColor.Text = "モノクロに変更"
            MonoColor = 0
            Me.UnitDataN("cameraColor") = 2
        End If


    End Sub

#End Region

#Region " ２値化 "

    Private Sub limTwoValLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Repaints so the preview shows the new binary limits.
        If Not Me.bInit Then Exit Sub
        Me.imgMain.Refresh()

    End Sub

    Private Sub chkTwoReverse_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTwoReverse.CheckStateChanged

        If Not Me.bInit Then Exit Sub
        Me.imgMain.Refresh()

    End Sub

    Private Sub btnAutoSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoSetting.Click


        If Not Me.bInit Then Exit Sub
        ' autoLevel is written first, then upperBinary and lowerBinary are read back, so the limit
        ' control shows the values present after that write.
        Me.UnitDataN("autoLevel") = 0
        Me.limTwoValLevel.UppValue = CInt(Me.UnitDataN("upperBinary"))
        Me.limTwoValLevel.LowValue = CInt(Me.UnitDataN("lowerBinary"))

        Me.imgMain.Refresh()


    End Sub

#End Region


    Private Sub btnDispAllTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDispAllTab.Click

        ' Turning on show-all clears the COLOR/MONO tags of the first two tabs, and turning it off
        ' restores them.
        dispAllTab = Not dispAllTab

        If dispAllTab Then

            Me.btnDispAllTab.Text = "全タブ表示解除"
            Me.tabMenu1.Tag = ""
            Me.tabMenu2.Tag = ""

        Else

            Me.btnDispAllTab.Text = "全タブ表示"
            Me.tabMenu1.Tag = "COLOR"
            Me.tabMenu2.Tag = "MONO"

        End If

        ' Setting Nothing first makes the second assignment a real change, so tsbNormal is linked
        ' to tcNormal again after the Tag update.
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabControl = Me.tcNormal


    End Sub

    ''' <summary>
    ''' Compares the figures in figsetColorArea with the unit's figure 0. If they differ, the unit's
    ''' figures are written back into the control and a warning is shown.
    ''' </summary>
    Private Sub CheckModelRegister()

        Dim dat(0) As Int32
        Me.figsetColorArea.GetFigureData(dat)

        '登録チェック()    
        Dim registerOK As Boolean
        Dim set_cnt As Integer
        Dim fig_cnt As Integer
        Dim GOT_dat(0) As Int32
        Dim figureKind As Integer

        Me.GetUnitFigure(0, figureKind, GOT_dat)

        'チェック開始
        registerOK = True
        Dim i As Integer

        '対象面数
        set_cnt = dat(0) And &HFFFF
        ' The figure count sits in the low 16 bits of the first word of each array; different
        ' counts fail the check at once.
        fig_cnt = GOT_dat(0) And &HFFFF

        If set_cnt = fig_cnt Then
            ' The words compared are those from index 0 to Ceiling(count / 4) - 1. For example, 5
            ' figures give Ceiling(1.25) = 2, so words 0 and 1 are compared, and a count of 0 runs
            ' no loop and passes.
            For i = 0 To CInt(System.Math.Ceiling(fig_cnt / 4)) - 1
                If dat(i) <> GOT_dat(i) Then
                    registerOK = False
                    Exit For
                End If
            Next
        Else
            registerOK = False
        End If

        '登録チェックNG
        If registerOK = False Then

            '対象モデルにならす
            Me.figsetColorArea.SetFigureData(GOT_dat)
            '警告メッセージ表示
            FZ_CustomControl.MessageDialog.Show(Me.GetText("Message2"), Me.GetText("MsgboxTitle"), MessageBoxButtons.OK)

        End If

    End Sub

#Region " 基準座標 "
#End Region

    'AREA,LABEL NUM CHECK UPDATE,    2010 09 11
#Region " 計測パラメータ "

    Private Sub btnMeassure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassure.Click

        ' autoMeasure is written first, then the label count, area and centre of gravity are read
        ' back and shown with four decimals, as in DataLoad; for example, 12.5 becomes "12.5000".
        Me.UnitDataN("autoMeasure") = 0

        Me.lblMeasLabelNum.Text = Me.UnitDataN("numOfLabels").ToString
        Me.lblMeasArea.Text = Me.UnitDataN("area").ToString("f4")
        Me.lblMeasX.Text = Me.UnitDataN("gravityX").ToString("f4")
        Me.lblMeasY.Text = Me.UnitDataN("gravityY").ToString("f4")

        Me.imgMain.Refresh()

    End Sub


#End Region


#Region " 出力パラメータ "

    Private Sub chkFillingUpHoles_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFillingUpHoles.CheckStateChanged
        ' Unlike the other preview handlers, this one has no bInit guard, so it also repaints
        ' during loading.
        Me.imgMain.Refresh()
    End Sub

    Private Sub chkTrimming_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTrimming.CheckStateChanged

    End Sub

#End Region

#Region " components "
    ''' <summary> 
    ''' hParent以下のコントロールからstNameのコントロールを検索する（再帰関数）
    ''' </summary> 
    ''' <param name="hParent">検索のルートにするコントロール（Form、GroupBox、TabPageなど）</param> 
    ''' <param name="stName">見付けるコントロールのNameプロパティ値</param> 
    ''' <returns>Controlオブジェクト。それでも見付からない時はNothing</returns> 
    Public Shared Function FindControl(ByVal hParent As System.Windows.Forms.Control, ByVal stName As String) As System.Windows.Forms.Control
        ' Searches depth first: for each child it searches the child's descendants before testing
        ' the child's own name. It returns the first match in that order, or Nothing when no
        ' control matches.
        Dim ctl As System.Windows.Forms.Control
        Dim o As System.Collections.IEnumerator = Nothing
        Try
            o = hParent.Controls.GetEnumerator
            While o.MoveNext
                '子コントロールを取得
                ctl = CType(o.Current, System.Windows.Forms.Control)
                If ctl.Controls.Count > 0 Then
                    Dim found As System.Windows.Forms.Control = FindControl(ctl, stName)
                    If found IsNot Nothing Then Return found
                End If

                '名前が一致していれば，このコントロールを返す
                If ctl.Name = stName Then Return ctl

            End While
        Finally
            ' The enumerator is disposed in Finally, including when a match causes an early
            ' Return.
            If TypeOf o Is IDisposable Then CType(o, IDisposable).Dispose()
        End Try
        '見付からなかった
        Return Nothing
    End Function
#End Region


    Private Sub ColorUpdate()

        ' Covers colour areas 0 to 7. A missing colorN panel is skipped; a set flagN gives the
        ' panel a 20-pixel frame in the average colour of that area's HSV range, and a clear flag
        ' removes the frame.
        For idx As Integer = 0 To 7
            Dim group As FZ_CustomControl.GroupPanel = CType(FindControl(Me, "color" + idx.ToString()), FZ_CustomControl.GroupPanel)
            If group Is Nothing Then
                Continue For
            End If

            If UnitDataN("flag" + idx.ToString()) <> 0 Then
                group.FrameWidth = 20
                group.FrameColor = colextColorArea.GetAverageColor(UnitDataN("lowerH" + idx.ToString()), UnitDataN("upperH" + idx.ToString()), UnitDataN("lowerS" + idx.ToString()), UnitDataN("upperS" + idx.ToString()), UnitDataN("lowerV" + idx.ToString()), UnitDataN("upperV" + idx.ToString()))
            Else
                group.FrameWidth = 0
            End If
        Next

    End Sub

#Region "ImageSelect"

    '各タブの表示画像の設定をする 
    Private Sub ImageKindUpdate()

        Dim subNoByKind(3) As Int32

        subNoByKind(0) = 0
        subNoByKind(1) = 5
        ' subNoByKind has one entry per cmbImageKind item, in the same order: measure 0, extract
        ' 5, selected colour 10 + area (area 3 gives 13), binary 20.
        subNoByKind(2) = 10 + UnitDataN("colorSetArea")
        subNoByKind(3) = 20

        ' With no item selected, subNo is left unchanged.
        If Me.cmbImageKind.SelectedIndex <> -1 Then imgMain.subNo = subNoByKind(Me.cmbImageKind.SelectedIndex)

    End Sub

#End Region

    '関連設定を色設定エリアに合わせて更新する

    Private Sub rdArea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdArea0.CheckedChanged, rdArea1.CheckedChanged, rdArea2.CheckedChanged, rdArea3.CheckedChanged, rdArea4.CheckedChanged, rdArea5.CheckedChanged, rdArea6.CheckedChanged, rdArea7.CheckedChanged

        ' The area number is the colorSetArea value stored when the event runs, not the index of
        ' the button that raised it.
        Dim colorSetAreaNum As Integer = Me.UnitDataN("colorSetArea")

        ' Each click raises the handler for both the button being unchecked and the one being
        ' checked; only the checked one re-points the HSV, or-not and background keys to the
        ' area's suffix.
        If CType(sender, FZ_CustomControl.RadioButtonEx).Checked Then
            Me.colextColorArea.DataIdent_HUpp = "upperH" + colorSetAreaNum.ToString()
            Me.colextColorArea.DataIdent_HLow = "lowerH" + colorSetAreaNum.ToString()
            Me.colextColorArea.DataIdent_SUpp = "upperS" + colorSetAreaNum.ToString()
            Me.colextColorArea.DataIdent_SLow = "lowerS" + colorSetAreaNum.ToString()
            Me.colextColorArea.DataIdent_VUpp = "upperV" + colorSetAreaNum.ToString()
            Me.colextColorArea.DataIdent_VLow = "lowerV" + colorSetAreaNum.ToString()

            Me.chkOrNot.DataIdent = "ornot" + colorSetAreaNum.ToString()
            Me.cmbBackground.DataIdent = "backGround" + colorSetAreaNum.ToString()
            Me.cmbBackground.SelectedIndex = Me.UnitDataN(cmbBackground.DataIdent)

            ' Only the selected-colour view (subNo 10 to 19) follows the area. For example, with
            ' area 6 the view becomes 16, while other views stay as they are.
            If Me.imgMain.subNo >= 10 And Me.imgMain.subNo < 20 Then Me.imgMain.subNo = 10 + colorSetAreaNum

            Me.imgMain.Refresh()
        End If

        ' Frames are refreshed for both the checked and the unchecked event.
        ColorUpdate()

    End Sub

    Private Sub chkAreaFlag_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles CheckBoxEx1.CheckStateChanged, CheckBoxEx2.CheckStateChanged, CheckBoxEx3.CheckStateChanged, CheckBoxEx4.CheckStateChanged, CheckBoxEx5.CheckStateChanged, CheckBoxEx6.CheckStateChanged, CheckBoxEx7.CheckStateChanged, CheckBoxEx8.CheckStateChanged

        ' Changing an area's enable flag redraws the panel frames and the extraction tool.
        ColorUpdate()
        colextColorArea.Refresh()

    End Sub

    Private Sub grpColorSelectHSV_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

End Class
