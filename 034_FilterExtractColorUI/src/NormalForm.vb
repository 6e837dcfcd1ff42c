' Edits an HSV color-extraction setup for up to eight color areas, keeping every setting in the
' unit data store through UnitDataN under keys made of a prefix plus an area index, such as
' "lowerH3". Load sets the captions, resets the area index to 0, links the figure settings to the
' image window, fills the image-kind list, then runs ImageKindUpdate, ColorUpdate and
' ColorSelectSetting. The area radio buttons point colorExtract and the per-area controls at the
' current area's keys. ColorUpdate redraws the eight swatch frames from the stored ranges, and
' PaintColorPad draws each enabled area's range on the color pad. The value of imgMain.subNo picks
' the image that is shown.
Imports FZ_FormBase.FZ_FormBase
Imports FZ_CustomControl
Imports ProcItemForm.ProcItemForm

Public Class NormalForm

    Private Sub NormalForm_Load(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load

        tabColor.Text = Me.GetText("HSVColor")
        tabArea.Text = Me.GetText("AreaSettig")
        tabOutputImage.Text = Me.GetText("OutputImage")
        grpColorSelect.TitleText = "    " + Me.GetText("ColorSelect")
        '----------------------------------------------------------------------
        '  初期設定
        Me.SetUnitData("colorSetArea", 0)
        ' The area index has already been reset to 0 at this point, so ImageKindUpdate below maps
        ' the selected-area image kind to subNo 10.
        imgMain.magnification = -1
        imgMain.unitNo = unitNo
        '   スルー/フリーズボタン設定
        tsbNormal.TabControl = tcNormal

        '   図形表示数設定
        figureset.FigureMax = 8

        '   イメージウィンドウの関連付け
        figureset.ImageWindow = imgMain

        ' The order of these items is the index into subNoByKind in ImageKindUpdate, so adding or
        ' reordering items means changing that array too.
        cmbImageKind.Items.Clear()
        cmbImageKind.Items.Add(Me.GetText("MeasureImage"))
        cmbImageKind.Items.Add(Me.GetText("ExtractImage"))
        cmbImageKind.Items.Add(Me.GetText("ExtractImage_Select"))
        cmbImageKind.Items.Add(Me.GetText("ExtractImage_Bin"))
        ' The stored value must be 0 to 3 to match the four items added above.
        cmbImageKind.SelectedIndex = Me.UnitDataN("imageKind")

        Call ImageKindUpdate()

        'データセット
        Dim figureData(0) As Integer
        Dim figureKind As Integer
        ' figureData only gives GetUnitFigure a one-element buffer; only the returned kind is used
        ' here.
        Call Me.GetUnitFigure(0, figureKind, figureData)
        figureset.FigureKind = figureKind


        Call ColorUpdate()
        ' ColorSelectSetting may change the area checkboxes, which raises their CheckStateChanged
        ' handler and runs ColorUpdate again.
        Call ColorSelectSetting()

        ' A stored 0 selects the binary output, and any other value selects the all-color output.
        If Me.UnitDataN("outputImage") = 0 Then
            rdoBinaryImage.Checked = True
        Else
            rdoAllColorImage.Checked = True
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' updateImage is cleared only on OK; Cancel leaves the stored value as it is.
        Me.UnitDataN("updateImage") = 0
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Me.ShowHelp(GetText("HelpFile"))
    End Sub

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim nIdxTabCtrl As Integer

        nIdxTabCtrl = tcNormal.SelectedIndex

        ' A control can have only one parent, so each Add moves the shared buttons, image window
        ' and zoom control onto the newly selected page. The index is -1 when no page is selected.
        If nIdxTabCtrl >= 0 Then
            tcNormal.TabPages(nIdxTabCtrl).Controls.Add(btnOK)
            tcNormal.TabPages(nIdxTabCtrl).Controls.Add(btnCancel)
            tcNormal.TabPages(nIdxTabCtrl).Controls.Add(btnHelp)
            tcNormal.TabPages(nIdxTabCtrl).Controls.Add(imgMain)
            tcNormal.TabPages(nIdxTabCtrl).Controls.Add(ZoomMain)
        End If
    End Sub

    ''' <summary>
    ''' Runs both for the button being unchecked and for the one being checked, and only the checked
    ''' one rebinds. The area index comes from the stored colorSetArea, not from the sender, and is
    ''' appended to each key prefix, so area 3 gives "upperH3" and "ornot3".
    ''' </summary>
    Private Sub rdArea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdArea0.CheckedChanged, rdArea1.CheckedChanged, rdArea2.CheckedChanged, rdArea3.CheckedChanged, rdArea4.CheckedChanged, rdArea5.CheckedChanged, rdArea6.CheckedChanged, rdArea7.CheckedChanged
        Dim colorno As Integer
        Dim rd As RadioButtonEx

        colorno = Me.UnitDataN("colorSetArea")

        rd = CType(sender, RadioButtonEx)

        If rd.Checked Then
            colorExtract.DataIdent_HUpp = "upperH" + colorno.ToString
            colorExtract.DataIdent_HLow = "lowerH" + colorno.ToString
            colorExtract.DataIdent_SUpp = "upperS" + colorno.ToString
            colorExtract.DataIdent_SLow = "lowerS" + colorno.ToString
            colorExtract.DataIdent_VUpp = "upperV" + colorno.ToString
            colorExtract.DataIdent_VLow = "lowerV" + colorno.ToString
            chkOrNot.DataIdent = "ornot" + colorno.ToString
            cmbBackGround.DataIdent = "backGround" + colorno.ToString
            cmbBackGround.SelectedIndex = Me.UnitDataN(cmbBackGround.DataIdent)
            ' The image is retargeted only while it shows a per-area image (subNo 10 to 19), so
            ' area 5 gives 15. Other image kinds keep their subNo.
            If imgMain.subNo >= 10 And imgMain.subNo < 20 Then
                imgMain.subNo = 10 + colorno
            End If
            imgMain.Refresh()
        End If

        ' Runs on both the unchecking call and the checking call.
        Call ColorUpdate()
    End Sub

    ''' <summary>
    ''' Maps a background index to a swatch color: 0 black, 1 white, 2 red, 3 pure green (0,255,0),
    ''' 4 blue, and any other value gray.
    ''' </summary>
    Private Function GetBackColorFromIndex(ByVal index As Integer) As Color
        Select Case index
            Case 0
                GetBackColorFromIndex = Color.Black
            Case 1
                GetBackColorFromIndex = Color.White
            Case 2
                GetBackColorFromIndex = Color.Red
            Case 3
                GetBackColorFromIndex = Color.FromArgb(0, 255, 0)
            Case 4
                GetBackColorFromIndex = Color.Blue
            Case Else
                GetBackColorFromIndex = Color.Gray
        End Select
    End Function

    Private Sub chkAutomatic_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutomatic.CheckStateChanged
        colorExtract.AutoSetting = chkAutomatic.Checked
    End Sub

    Private Sub cmbImageKind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbImageKind.SelectedIndexChanged

        Call ImageKindUpdate()

        imgMain.Refresh()

    End Sub

    Private Sub grpColorSelectHSV_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpColorSelectHSV.GotFocus

    End Sub

    ''' <summary>
    ''' Any change to the extraction ranges updates the swatch frames and redraws the image.
    ''' </summary>
    Private Sub colorExtract_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles colorExtract.ValueChanged
        Call ColorUpdate()

        imgMain.Refresh()
    End Sub

    Private Sub rdDispThrough_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdDispThrough.CheckedChanged

        Call ColorUpdate()

        ' When true, the image window shows the live image; the freeze handler below sets it to
        ' false and redraws.
        imgMain.throughDisp = True

    End Sub

    Private Sub rdDsipFreeze_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdDsipFreeze.CheckedChanged

        Call ColorUpdate()

        imgMain.throughDisp = False

        imgMain.Refresh()

    End Sub

    ''' <summary>
    ''' Resets the ranges to the widest values the form uses: H 0 to 359, S and V 0 to 255.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        colorExtract.H_Low = 0
        colorExtract.H_Upp = 359
        colorExtract.S_Low = 0
        colorExtract.S_Upp = 255
        colorExtract.V_Low = 0
        colorExtract.V_Upp = 255

        colorExtract.ClearProtPoint()

        Call ColorUpdate()
    End Sub

    '----------------------------------------------------------------
    '概要    : 根っこのコントロールから指定した名前に一致するコントロールを
    '　　　    取得する汎用サブルーチン
    '戻り値  : 見つかったコントロール(見つからなかった場合はNothing)
    '----------------------------------------------------------------
    Shared Function FindControl(ByVal hParent As Control, _
                                  ByVal stName As String) As Control

        ' Searches depth first and looks inside each child's subtree before checking the child's
        ' own name, so the first match in that order is returned. Nothing comes back only after
        ' the whole tree has been searched.
        For Each hControl As Control In hParent.Controls

            If hControl.Controls.Count > 0 Then
                Dim hControl2 As Control

                hControl2 = FindControl(hControl, stName)

                If hControl2 IsNot Nothing Then
                    Return hControl2
                End If

            End If

            If hControl.Name = stName Then
                Return hControl
            End If

        Next

        Return Nothing

    End Function

    Private Sub ColorUpdate()

        Dim colorPanel As GroupPanel

        Dim i As Integer

        ' Looks up panels named color0 to color7 anywhere on the form and skips any index that has
        ' no matching panel.
        For i = 0 To 7

            colorPanel = CType(FindControl(Me, "color" + i.ToString), GroupPanel)

            If colorPanel Is Nothing Then
                Continue For
            End If

            ' The stored flag is used as a Boolean, so any nonzero value marks the area as
            ' enabled. An enabled area gets a 20-pixel frame in the average color of its stored
            ' H/S/V range, and width 0 hides the frame.
            If Me.UnitDataN("flag" + i.ToString) Then
                colorPanel.FrameWidth = 20
                colorPanel.FrameColor = colorExtract.GetAverageColor( _
                Me.UnitDataN("lowerH" + i.ToString), Me.UnitDataN("upperH" + i.ToString), _
                Me.UnitDataN("lowerS" + i.ToString), Me.UnitDataN("upperS" + i.ToString), _
                Me.UnitDataN("lowerV" + i.ToString), Me.UnitDataN("upperV" + i.ToString))
            Else
                colorPanel.FrameWidth = 0
            End If

        Next


    End Sub

    Private Sub ImageKindUpdate()

        ' Built on each call so that it uses the current area: combo index 0 gives subNo 0, 1
        ' gives 1, 2 gives 10 plus the area (area 2 gives 12), and 3 gives 20.
        Dim subNoByKind As Integer() = {0, 1, 10 + Me.UnitDataN("colorSetArea"), 20}


        ' With nothing selected (-1), subNo is left unchanged.
        If cmbImageKind.SelectedIndex <> -1 Then

            imgMain.subNo = subNoByKind(cmbImageKind.SelectedIndex)

        End If

    End Sub
    Private Sub colorExtract_PaintColorPad(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles colorExtract.PaintColorPad

        Dim col As Color
        Dim lh As Integer
        Dim uh As Integer
        Dim ls As Integer
        Dim us As Integer

        ' Draws every enabled area's H and S bounds on the pad, red when its ornot flag is set and
        ' black otherwise. V bounds are not drawn.
        For i As Integer = 0 To 7
            If Me.UnitDataN("flag" + i.ToString) Then

                If Me.UnitDataN("ornot" + i.ToString) Then
                    col = Color.Red
                Else
                    col = Color.Black
                End If

                lh = Me.UnitDataN("lowerH" + i.ToString)
                uh = Me.UnitDataN("upperH" + i.ToString)
                ls = Me.UnitDataN("lowerS" + i.ToString)
                us = Me.UnitDataN("upperS" + i.ToString)

                Call colorExtract.DrawOtherColorArea(lh, uh, ls, us, col, e.Graphics)
            End If
        Next
    End Sub

    Private Sub CheckBoxEx1_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEx1.CheckStateChanged, CheckBoxEx2.CheckStateChanged, CheckBoxEx3.CheckStateChanged, CheckBoxEx4.CheckStateChanged, CheckBoxEx5.CheckStateChanged, CheckBoxEx6.CheckStateChanged, CheckBoxEx7.CheckStateChanged, CheckBoxEx8.CheckStateChanged
        Call ColorUpdate()

        ' The pad is refreshed so that PaintColorPad redraws with the changed set of enabled
        ' areas.
        Me.colorExtract.Refresh()

    End Sub

    Private Sub cmbBackGround_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBackGround.SelectedIndexChanged

        Call ColorUpdate()

    End Sub

    Private Sub chkOrNot_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOrNot.CheckStateChanged
        ' The ornot flag sets the outline color in PaintColorPad, so the pad must be repainted.
        Me.colorExtract.Refresh()
    End Sub

    Private Sub figureset_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figureset.FigureChanged
        imgMain.Refresh()
    End Sub

    Private Sub chkColorSelect_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkColorSelect.CheckStateChanged
        Call ColorSelectSetting()
    End Sub

    Private Sub ColorSelectSetting()
        ' A stored 0 means single-area mode: only area 0 is enabled and selected, and all area
        ' checkboxes and radios are locked. Any other value unlocks them and leaves their checked
        ' state unchanged.
        If Me.UnitDataN("multiSelect") = 0 Then
            CheckBoxEx1.Checked = True
            CheckBoxEx2.Checked = False
            CheckBoxEx3.Checked = False
            CheckBoxEx4.Checked = False
            CheckBoxEx5.Checked = False
            CheckBoxEx6.Checked = False
            CheckBoxEx7.Checked = False
            CheckBoxEx8.Checked = False
            CheckBoxEx1.Enabled = False
            CheckBoxEx2.Enabled = False
            CheckBoxEx3.Enabled = False
            CheckBoxEx4.Enabled = False
            CheckBoxEx5.Enabled = False
            CheckBoxEx6.Enabled = False
            CheckBoxEx7.Enabled = False
            CheckBoxEx8.Enabled = False
            rdArea0.Enabled = False
            rdArea1.Enabled = False
            rdArea2.Enabled = False
            rdArea3.Enabled = False
            rdArea4.Enabled = False
            rdArea5.Enabled = False
            rdArea6.Enabled = False
            rdArea7.Enabled = False
            ' If rdArea0 was not already checked, this raises rdArea_CheckedChanged, which rebinds
            ' the controls to the stored area index.
            rdArea0.Checked = True
        Else
            CheckBoxEx1.Enabled = True
            CheckBoxEx2.Enabled = True
            CheckBoxEx3.Enabled = True
            CheckBoxEx4.Enabled = True
            CheckBoxEx5.Enabled = True
            CheckBoxEx6.Enabled = True
            CheckBoxEx7.Enabled = True
            CheckBoxEx8.Enabled = True
            rdArea0.Enabled = True
            rdArea1.Enabled = True
            rdArea2.Enabled = True
            rdArea3.Enabled = True
            rdArea4.Enabled = True
            rdArea5.Enabled = True
            rdArea6.Enabled = True
            rdArea7.Enabled = True
        End If
    End Sub

    Private Sub rdoOutputImage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoBinaryImage.CheckedChanged, rdoAllColorImage.CheckedChanged
        With CType(sender, RadioButtonEx)
            ' Only the newly checked button writes its Value, so each switch stores outputImage
            ' once.
            If .Checked Then
                Me.UnitDataN("outputImage") = .Value
            End If
        End With
    End Sub
End Class
