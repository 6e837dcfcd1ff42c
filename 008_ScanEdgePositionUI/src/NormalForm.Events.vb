' Event handlers for the edge-scan settings form write user choices into the unit data store and
' then redraw the preview image or update the result labels. The on/off state of an area travels
' as one packed integer, with the area number times &H10000 plus a low flag of 1 (on) or 0 (off),
' sent with "SetAreaEnabled". "GetAreaEnabled" reads that state back into the checkboxes. The
' shared now_edit flag stops each area checkbox and its area-number handler from re-entering each
' other when one sets the other's control.
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' The menu title must have the form "text:number"; the part after the first colon is the area
    ''' number, so "Area:3" sends 3 * &amp;H10000 + 0 = 196608, turning area 3 off. The Split index
    ''' throws if there is no colon, and Integer.Parse throws if the text is not numeric.
    ''' </summary>
    Private Sub MenuItemOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemOff.Click
        Dim t As String = MenuItemTitle.Text
        Dim n As Integer = Integer.Parse(t.Split(":"c)(1))
        SetUnitData("SetAreaEnabled", n * &H10000 + 0)
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Same packing as the Off item, with low flag 1, so "Area:3" sends 196609; the refresh redraws
    ''' the image with the new area state.
    ''' </summary>
    Private Sub MenuItemOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemOn.Click
        Dim t As String = MenuItemTitle.Text
        Dim n As Integer = Integer.Parse(t.Split(":"c)(1))
        SetUnitData("SetAreaEnabled", n * &H10000 + 1)
        imgMain.Refresh()
    End Sub

    Private Sub colsetEdge_ColorExtracted(ByVal sender As Object, ByVal e As System.EventArgs) Handles colsetEdge.ColorExtracted
        ' The extracted color is applied only while specific-color mode is checked.
        If chkSpec.Checked = True Then
            Dim r As Integer
            Dim figcolor() As Integer
            ReDim figcolor(0)
            colsetEdge.GetFigureColor(figcolor)
            r = SetUnitFigure(1, figcolor)
            ' Only return codes -120 and 0 are handled; any other result leaves the color setter
            ' unchanged.
            If r = -120 Then
                MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
            ElseIf r = 0 Then
                ' Color and colorDev hold packed 0xRRGGBB values. Each channel is masked and
                ' divided down; for example &H12AB34 gives R=18, G=171 and B=52. The divisions are
                ' exact, so CInt only converts the Double result back to Integer.
                Dim c1 As Integer = CInt(UnitDataN("Color"))
                Dim c2 As Integer = CInt(UnitDataN("colorDev"))

                colsetEdge.R = CInt((c1 And &HFF0000) / &H10000)
                colsetEdge.G = CInt((c1 And &HFF00) / &H100)
                colsetEdge.B = (c1 And &HFF)

                colsetEdge.GR = CInt((c2 And &HFF0000) / &H10000)
                colsetEdge.GG = CInt((c2 And &HFF00) / &H100)
                colsetEdge.GB = (c2 And &HFF)
            End If
        End If
    End Sub

    Private Sub btnSetStdPos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetStdPos.Click
        ' The reference position is read back only after AutoReference is set, so the position
        ' fields show the values the unit holds after that flag change.
        UnitDataN("AutoReference") = 1
        StandardSet1.PositionX = UnitDataN("referencePosX")
        StandardSet1.PositionY = UnitDataN("referencePosY")
    End Sub

    ''' <summary>
    ''' One handler serves both radio buttons, so it runs for the button being unchecked as well as
    ''' the one being checked. The result depends only on rdoSou's current state.
    ''' </summary>
    Private Sub rdoSou_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSou.CheckedChanged, rdoZet.CheckedChanged
        If rdoSou.Checked = True Then
            sldEdgeLevel.MaxValue = 100
            sldEdgeLevel.DataIdent = "edgeLevel"
        Else
            sldEdgeLevel.MaxValue = 442
            sldEdgeLevel.DataIdent = "edgeLevelAbs"
        End If
    End Sub

    Private Sub btnMeasure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeasure.Click
        ' autoMeasure is set before the labels are filled, so the labels show the values stored
        ' after that flag change.
        UnitDataN("autoMeasure") = 1
        SetMeasureData()
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Coordinates, distances, deviation and angle use four decimals; LOST is shown as a whole
    ''' count.
    ''' </summary>
    Private Sub SetMeasureData()
        lblMaxX.Text = String.Format("{0:0.0000}", UnitDataN("PEAKX"))
        lblMaxY.Text = String.Format("{0:0.0000}", UnitDataN("PEAKY"))
        lblMinX.Text = String.Format("{0:0.0000}", UnitDataN("BOTTOMX"))
        lblMinY.Text = String.Format("{0:0.0000}", UnitDataN("BOTTOMY"))
        lblAveX.Text = String.Format("{0:0.0000}", UnitDataN("X"))
        lblAveY.Text = String.Format("{0:0.0000}", UnitDataN("Y"))
        lblLongD.Text = String.Format("{0:0.0000}", UnitDataN("PMAXD"))
        lblShortD.Text = String.Format("{0:0.0000}", UnitDataN("BMAXD"))
        lblDev.Text = String.Format("{0:0.0000}", UnitDataN("DEV"))
        lblAngle.Text = String.Format("{0:0.0000}", UnitDataN("TH"))
        lblLostPoint.Text = String.Format("{0:0}", UnitDataN("LOST"))
    End Sub

    Private Sub rdoEdgeModeM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoEdgeModeM0.CheckedChanged, rdoEdgeModeM1.CheckedChanged
        If rdoEdgeModeM0.Checked = True Then
            sldEdgeLevelM.MaxValue = 100
            sldEdgeLevelM.DataIdent = "edgeLevel"
        Else
            sldEdgeLevelM.MaxValue = 255
            sldEdgeLevelM.DataIdent = "edgeLevelAbs"
        End If
    End Sub

    Private Sub chkSpec_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSpec.CheckStateChanged
        CheckSpecColor()
    End Sub

    ''' <summary>
    ''' One checkbox controls the enabled state of three controls, so they can never differ from
    ''' each other.
    ''' </summary>
    Private Sub CheckSpecColor()
        colsetEdge.Enabled = chkSpec.Checked
        grpDetection.Enabled = chkSpec.Checked
        sldColorLevel.Enabled = chkSpec.Checked
    End Sub

    ''' <summary>
    ''' Handlers are called directly here to bring the controls back in line with the stored data
    ''' each time the form is activated.
    ''' </summary>
    Private Sub NormalForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        CheckSpecColor()
        rdoSou_CheckedChanged(sender, e)
        valAreaNoC_ValueChanged(sender, e)
        valAreaNoM_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' A change to either the scan line count or the scan width rebuilds the scan area before the
    ''' image is redrawn.
    ''' </summary>
    Private Sub valsetScanLine_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valsetScanLine.ValueChanged, valsetScanWidth.ValueChanged
        SetUnitData("MakeScanArea", 1)
        imgMain.Refresh()
    End Sub

    Private Sub chkAreaEnabledC_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAreaEnabledC.CheckStateChanged
        ' Without this guard, setting chkAreaEnabledC from valAreaNoC_ValueChanged would write the
        ' state that was just read back to the unit.
        If now_edit Then
            Exit Sub
        End If
        now_edit = True

        Dim n As Integer
        If chkAreaEnabledC.Checked = True Then
            n = 1
        Else
            n = 0
        End If

        ' With area 2 checked, n = 1 + 2 * 65536 = 131073.
        n = CInt(n + valAreaNoC.Value * &H10000)
        SetUnitData("SetAreaEnabled", n)

        now_edit = False
    End Sub

    Private Sub chkAreaEnabledM_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAreaEnabledM.CheckStateChanged
        If now_edit Then
            Exit Sub
        End If
        now_edit = True

        Dim n As Integer
        If chkAreaEnabledM.Checked = True Then
            n = 1
        Else
            n = 0
        End If

        n = CInt(n + valAreaNoM.Value * &H10000)
        SetUnitData("SetAreaEnabled", n)
        now_edit = False
    End Sub

    Private Sub valAreaNoM_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valAreaNoM.ValueChanged
        If now_edit Then
            Exit Sub
        End If
        now_edit = True

        ' GetAreaEnabled is sent through SetUnitData with the area number; only a return of 1
        ' ticks the box, and any other value clears it.
        Dim r As Integer = SetUnitData("GetAreaEnabled", valAreaNoM.Value)
        If r = 1 Then
            chkAreaEnabledM.Checked = True
        Else
            chkAreaEnabledM.Checked = False
        End If

        now_edit = False
    End Sub

    Private Sub valAreaNoC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valAreaNoC.ValueChanged
        If now_edit Then
            Exit Sub
        End If
        now_edit = True

        Dim r As Integer = SetUnitData("GetAreaEnabled", valAreaNoC.Value)

        If r = 1 Then
            chkAreaEnabledC.Checked = True
        Else
            chkAreaEnabledC.Checked = False
        End If

        now_edit = False
    End Sub

    Private Sub figsetArea_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetArea.FigureChanged
        valsetScanLine.Value = UnitDataN("scanLines")
        ' The reference position is reloaded with StopChangeEvent set around the two writes. If
        ' editing leaves no figure, a message is shown and edit mode is switched.
        UnitDataN("autoReference") = 0
        StandardSet1.StopChangeEvent = True
        StandardSet1.PositionX = UnitDataN("referencePosX")
        StandardSet1.PositionY = UnitDataN("referencePosY")
        StandardSet1.StopChangeEvent = False
        figsetArea.DataIdentNum_Figure = 0
        If figsetArea.FigCount = 0 Then
            MessageDialog.Show(GetText("Message1"), GetText("MsgboxTitle"))
            figsetArea.SwitchEditMode()
        End If
    End Sub

    Private Sub rdoProj_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoProj.CheckedChanged
        ' Projection mode enables the two extra options and difference mode disables them. Both
        ' then re-run the same measure-and-display steps as btnMeasure.
        RadioButtonEx1.Enabled = True
        RadioButtonEx2.Enabled = True
        UnitDataN("autoMeasure") = 1
        SetMeasureData()
        imgMain.Refresh()
    End Sub

    Private Sub rdoDiff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoDiff.CheckedChanged
        RadioButtonEx1.Enabled = False
        RadioButtonEx2.Enabled = False
        UnitDataN("autoMeasure") = 1
        SetMeasureData()
        imgMain.Refresh()
    End Sub

End Class
