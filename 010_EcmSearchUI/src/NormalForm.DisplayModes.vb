' Keeps a registration form's display modes in step with the unit's stored data. The
' edge-extraction and model-registration views swap visible groups and set iRegistMode, which
' btnEdge_Click reads to decide which way to toggle. The model and detect-mask displays are chosen
' by comparing a button's caption with localized texts, and each choice sets imgMain.subNo, a
' figure number and the figsetSetting limits together. Measurement buttons write a zero to a
' UnitDataN key and then read values back into labels or position controls.
Imports FZ_CustomControl
Imports ProcItemForm
Partial Public Class NormalForm
	Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Compares the figure held by pFigure with the unit's stored figure for piFigNo. If they
    ''' differ, it copies the unit's figure and kind into the control and shows a message chosen by
    ''' figure number. A Nothing control does nothing.
    ''' </summary>
    Private Sub CheckFigureRegister(ByRef pFigure As FigureSetControl, piFigNo As Integer)
        If pFigure Is Nothing Then Exit Sub

        Dim ctrlFigure(0) As Integer
        pFigure.GetFigureData(ctrlFigure)
        Dim unitFigure(0) As Integer
        Dim iCheckFigKind As Integer
        GetUnitFigure(piFigNo, iCheckFigKind, unitFigure)
        Dim bSame As Boolean = True

        Dim iTotalSize2 As Integer
        Dim iTotalSize As Integer

        ' The low 16 bits of element 0 hold a size. The loop compares ceiling(size/4) integers, so
        ' the size counts bytes at four per element. For example, a size of 10 compares elements 0
        ' to 2.
        iTotalSize = ctrlFigure(0) And &HFFFF
        iTotalSize2 = unitFigure(0) And &HFFFF

        If iTotalSize = iTotalSize2 Then
            Dim iRoopC As Integer
            For iRoopC = 0 To CInt(Math.Ceiling(iTotalSize2 / 4)) - 1
                If ctrlFigure(iRoopC) <> unitFigure(iRoopC) Then
                    bSame = False
                    Exit For
                End If
            Next
        Else
            bSame = False
        End If

        ' Mismatched sizes skip the element loop and go straight to overwriting.
        If bSame = False Then
            pFigure.FigureKind = iCheckFigKind
            pFigure.SetFigureData(unitFigure)
            If piFigNo = FIGURE_NO_MODEL Or piFigNo = 3 Then
                MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)

            ElseIf piFigNo = FIGURE_NO_REGION Then
                MessageDialog.Show(GetText("Message4"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
            Else
                MessageDialog.Show(GetText("Message3"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
            End If

        End If
    End Sub
    Private Sub btnMeassure_Click(sender As Object, e As EventArgs) Handles btnMeassure.Click
        ' Zero is written before the reads, so the labels show the correlation, position and angle
        ' held after that write, each to four decimals.
        UnitDataN("autoMeasure") = 0

        lblMeasCorr.Text = Format(UnitDataN("correlation"), "0.0000")
        lblMeasSearchX.Text = Format(UnitDataN("positionX"), "0.0000")
        lblMeasSearchY.Text = Format(UnitDataN("positionY"), "0.0000")
        lblMeassureAngle.Text = Format(UnitDataN("angle"), "0.0000")
    End Sub
    Private Sub btnEdge_Click(sender As Object, e As EventArgs) Handles btnEdge.Click
        ' iRegistMode is set only by EdgeDisp and ModelDisp, so each click flips between them. The
        ' caption names the view the next click will open.
        If iRegistMode = EDGE_MODE Then '型紙モード
            ModelDisp()
            btnEdge.Text = GetText("Edgeextraction")
        Else '型紙モード以外
            EdgeDisp()
            btnEdge.Text = GetText("Return")
        End If

        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Re-applies the detect-mask display settings that btnDetMaskMOdelDisp_Click last chose, going
    ''' by the button's current caption.
    ''' </summary>
    Private Sub DemodelDisp()
        Dim lpFig(0) As Integer

        If btnDetMaskMOdelDisp.Text = GetText("ModelDispEnd") Then
            imgMain.subNo = 5
            iSmallSerchFigNo = 4
            figsetSetting.FigureMax = 8
            figsetSetting.DataIdentNum_Figure = 4
            figsetSetting.NotOnlyFigureEnabled = True
            figsetSetting.Enabled = False
        Else
            imgMain.subNo = 0
            iSmallSerchFigNo = 3
            figsetSetting.FigureMax = 1
            figsetSetting.DataIdentNum_Figure = 3
            figsetSetting.NotOnlyFigureEnabled = False
            figsetSetting.Enabled = True
        End If

        Dim iPattKind As Integer
        GetUnitFigure(3, iPattKind, lpFig)

        ' Small-mask editing is offered only when unit figure 3 has any of the upper 16 bits of
        ' its first element set. It is enabled only when the small-edit button is also visible and
        ' enabled. Otherwise it is disabled.
        If (lpFig(0) And &HFFFF0000) <> 0 Then
            If btnSmallEdit.Visible = True Then
                btnSmallMask.Visible = True

                If btnSmallEdit.Enabled = True Then
                    btnSmallMask.Enabled = True
                End If
            End If
        Else
            btnSmallMask.Enabled = False
        End If
    End Sub

    Private Sub EdgeDisp()
        grpModelRegist.Visible = False
        grpEdge.Visible = True
        btnModelDisp.Visible = False
        imgMain.subNo = 1
        iRegistMode = EDGE_MODE
    End Sub

    Private Sub ModelDisp()
        ' The caption decides the mode. The "ModelDispEnd" case shows up to eight figures with
        ' figure number 2 and locks figsetSetting. Otherwise a single model figure is edited.
        If btnModelDisp.Text = GetText("ModelDispEnd") Then
            imgMain.subNo = 3
            iSerchFigNo = 2
            figsetSetting.FigureMax = 8
            figsetSetting.DataIdentNum_Figure = 2
            figsetSetting.NotOnlyFigureEnabled = True
            figsetSetting.Enabled = False
        Else
            imgMain.subNo = 0
            iSerchFigNo = FIGURE_NO_MODEL
            figsetSetting.FigureMax = 1
            figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
            figsetSetting.NotOnlyFigureEnabled = False
            figsetSetting.Enabled = True
        End If

        grpModelRegist.Visible = True
        grpEdge.Visible = False
        btnModelDisp.Visible = True
        iRegistMode = MODELREG_MODE
    End Sub
    Private Sub chkRotation_CheckStateChanged(sender As Object, e As EventArgs) Handles chkRotation.CheckStateChanged
        If chkRotation.Checked Then
            limTurnAlngle.Enabled = True
            valRotdeg.Enabled = True
        Else
            limTurnAlngle.Enabled = False
            valRotdeg.Enabled = False
        End If
    End Sub

    Private Sub cmbUmu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUmu.SelectedIndexChanged
        If chkSizechange.Checked Then
            ' A selected index of 0 is stored as 1, so 0 stays reserved for "size change off", the
            ' value chkSizechange writes when cleared.
            UnitDataN("chgsize") = cmbUmu.SelectedIndex + 1
        Else
            UnitDataN("chgsize") = 0
        End If
    End Sub

    Private Sub chkSizechange_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSizechange.CheckStateChanged
        If chkSizechange.Checked Then
            btnSizeChange.Enabled = True

        Else
            btnSizeChange.Enabled = False
            UnitDataN("chgsize") = 0

        End If
    End Sub

    Private Sub btnDetMaskMOdelDisp_Click(sender As Object, e As EventArgs) Handles btnDetMaskMOdelDisp.Click
        ' While the caption reads "ModelDisp", a click enters the detect-mask view and disables
        ' editing. Any other caption restores the single figure-3 editing state.
        If btnDetMaskMOdelDisp.Text = GetText("ModelDisp") Then
            'デテクトマスク登録選択時
            figsetSetting.Enabled = False
            btnSmallEdit.Enabled = False
            btnSmallMask.Enabled = False
            btnDetMaskMOdelDisp.Text = GetText("ModelDispEnd")
            imgMain.subNo = 5
            iSmallSerchFigNo = 4
            figsetSetting.FigureMax = 8
            figsetSetting.DataIdentNum_Figure = 4
            figsetSetting.NotOnlyFigureEnabled = True
        Else
            figsetSetting.Enabled = True
            btnSmallEdit.Enabled = True

            If btnSmallEdit.Visible = True Then
                btnSmallMask.Visible = True

                Dim figKind As Integer
                Dim lpFig(0) As Integer
                GetUnitFigure(3, figKind, lpFig)
                ' Uses the same figure-3 upper-bits test as DemodelDisp to decide whether
                ' small-mask editing is allowed.
                If (lpFig(0) And &HFFFF0000) <> 0 Then
                    btnSmallMask.Enabled = True
                End If
            End If
            btnDetMaskMOdelDisp.Text = GetText("ModelDisp")
            imgMain.subNo = 0
            iSmallSerchFigNo = 3
            figsetSetting.FigureMax = 1
            figsetSetting.DataIdentNum_Figure = 3
            figsetSetting.NotOnlyFigureEnabled = False
        End If
        imgMain.Refresh()
    End Sub
    Private Sub btnMeasureRef_Click(sender As Object, e As EventArgs) Handles btnMeasureRef.Click
        UnitDataN("measureReference") = 0

        ' StopChangeEvent is set only while both coordinates are copied from the unit data and is
        ' cleared at once, so the flag is not left set.
        stdsetRefPos.StopChangeEvent = True

        stdsetRefPos.PositionX = UnitDataN("referencePosX")
        stdsetRefPos.PositionY = UnitDataN("referencePosY")
        stdsetRefPos.StopChangeEvent = False

        imgMain.Refresh()
    End Sub

End Class
