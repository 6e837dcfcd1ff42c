' Shows the latest scan-edge measurement results and lets the user edit an upper and lower
' judgement limit for each of them. On load, measured values are read from UnitDataN into labels,
' and each limit pair is read into its limit control. OK writes every limit control back to the
' same UnitDataN keys and closes with DialogResult.OK. Cancel closes without writing anything
' back. Switching tabs moves the OK and Cancel buttons onto the selected page so both stay
' reachable from every tab.
Option Strict On
Option Explicit On 

Imports System
Imports ProcItemForm
Imports FZ_CustomControl

Public Class NonstopForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Measured values are shown with four decimals, so a stored 1.23456 appears as "1.2346". The
    ''' lost-point count is the exception and is shown as a whole number.
    ''' </summary>
    Private Sub NonstopForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tabNonstopJudge.Text = Me.GetText("JudgementPara")

        Me.lblMaxX.Text = String.Format("{0:0.0000}", Me.UnitDataN("PEAKX"))
        Me.lblMaxY.Text = String.Format("{0:0.0000}", Me.UnitDataN("PEAKY"))
        Me.lblMinX.Text = String.Format("{0:0.0000}", Me.UnitDataN("BOTTOMX"))
        Me.lblMinY.Text = String.Format("{0:0.0000}", Me.UnitDataN("BOTTOMY"))
        Me.lblAveX.Text = String.Format("{0:0.0000}", Me.UnitDataN("X"))
        Me.lblAveY.Text = String.Format("{0:0.0000}", Me.UnitDataN("Y"))
        Me.lblLongD.Text = String.Format("{0:0.0000}", Me.UnitDataN("PMAXD"))
        Me.lblShortD.Text = String.Format("{0:0.0000}", Me.UnitDataN("BMAXD"))
        Me.lblDev.Text = String.Format("{0:0.0000}", Me.UnitDataN("DEV"))
        Me.lblAngle.Text = String.Format("{0:0.0000}", Me.UnitDataN("TH"))
        ' The "{0:0}" format rounds to the nearest integer, so 3.0 is shown as "3".
        Me.lblLostPoint.Text = String.Format("{0:0}", Me.UnitDataN("LOST"))

        ' Each limit control is loaded from an upper and lower key pair. These keys must match the
        ' ones written in btnOK_Click, or an edited limit would be saved under a different key
        ' than the one it was loaded from.
        Me.limEdgeXMax.UppValue = Me.UnitDataN("upperPeakX")
        Me.limEdgeXMax.LowValue = Me.UnitDataN("lowerPeakX")

        Me.limEdgeYMax.UppValue = Me.UnitDataN("upperPeakY")
        Me.limEdgeYMax.LowValue = Me.UnitDataN("lowerPeakY")

        Me.limEdgeXMin.UppValue = Me.UnitDataN("upperBottomX")
        Me.limEdgeXMin.LowValue = Me.UnitDataN("lowerBottomX")

        Me.limEdgeYMin.UppValue = Me.UnitDataN("upperBottomY")
        Me.limEdgeYMin.LowValue = Me.UnitDataN("lowerBottomY")

        Me.limEdgeXAve.UppValue = Me.UnitDataN("upperAveEdgePosX")
        Me.limEdgeXAve.LowValue = Me.UnitDataN("lowerAveEdgePosX")

        Me.limEdgeYAve.UppValue = Me.UnitDataN("upperAveEdgePosY")
        Me.limEdgeYAve.LowValue = Me.UnitDataN("lowerAveEdgePosY")

        Me.limEdgeLDMax.UppValue = Me.UnitDataN("upperMaxPeakDist")
        Me.limEdgeLDMax.LowValue = Me.UnitDataN("lowerMaxPeakDist")

        Me.limEdgeSDMax.UppValue = Me.UnitDataN("upperMaxBottomDist")
        Me.limEdgeSDMax.LowValue = Me.UnitDataN("lowerMaxBottomDist")

        Me.limEdgeDev.UppValue = Me.UnitDataN("upperDeviation")
        Me.limEdgeDev.LowValue = Me.UnitDataN("lowerDeviation")

        Me.limAngle.UppValue = Me.UnitDataN("upperAngle")
        Me.limAngle.LowValue = Me.UnitDataN("lowerAngle")

        Me.limLost.UppValue = Me.UnitDataN("upperLostPoint")
        Me.limLost.LowValue = Me.UnitDataN("lowerLostPoint")

        'タブスイッチボタンと連動設定
        Me.tsbNonstop.TabControl = tcNonstop

    End Sub

    ''' <summary>
    ''' Copies every limit control back into UnitDataN in the same pairs that NonstopForm_Load read.
    ''' Only this path stores edits, so a form closed any other way keeps the previous limits.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'ノンストップON
        Me.UnitDataN("upperPeakX") = Me.limEdgeXMax.UppValue
        Me.UnitDataN("lowerPeakX") = Me.limEdgeXMax.LowValue

        Me.UnitDataN("upperPeakY") = Me.limEdgeYMax.UppValue
        Me.UnitDataN("lowerPeakY") = Me.limEdgeYMax.LowValue

        Me.UnitDataN("upperBottomX") = Me.limEdgeXMin.UppValue
        Me.UnitDataN("lowerBottomX") = Me.limEdgeXMin.LowValue

        Me.UnitDataN("upperBottomY") = Me.limEdgeYMin.UppValue
        Me.UnitDataN("lowerBottomY") = Me.limEdgeYMin.LowValue

        Me.UnitDataN("upperAveEdgePosX") = Me.limEdgeXAve.UppValue
        Me.UnitDataN("lowerAveEdgePosX") = Me.limEdgeXAve.LowValue

        Me.UnitDataN("upperAveEdgePosY") = Me.limEdgeYAve.UppValue
        Me.UnitDataN("lowerAveEdgePosY") = Me.limEdgeYAve.LowValue

        Me.UnitDataN("upperMaxPeakDist") = Me.limEdgeLDMax.UppValue
        Me.UnitDataN("lowerMaxPeakDist") = Me.limEdgeLDMax.LowValue

        Me.UnitDataN("upperMaxBottomDist") = Me.limEdgeSDMax.UppValue
        Me.UnitDataN("lowerMaxBottomDist") = Me.limEdgeSDMax.LowValue

        Me.UnitDataN("upperDeviation") = Me.limEdgeDev.UppValue
        Me.UnitDataN("lowerDeviation") = Me.limEdgeDev.LowValue

        Me.UnitDataN("upperAngle") = Me.limAngle.UppValue
        Me.UnitDataN("lowerAngle") = Me.limAngle.LowValue

        Me.UnitDataN("upperLostPoint") = Me.limLost.UppValue
        Me.UnitDataN("lowerLostPoint") = Me.limLost.LowValue

        ' Setting DialogResult before Close lets the caller of ShowDialog tell that the limits
        ' were saved.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Nothing is written to UnitDataN here, so any edits made in the limit controls are
        ' discarded.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' A Windows Forms control has only one parent, so adding the buttons to the selected page
    ''' removes them from the page they were on before.
    ''' </summary>
    Private Sub tcNonstop_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNonstop.SelectedIndexChanged
        'OKボタンとキャンセルボタンを各タブ固有のボタンにする
        Dim index As Integer
        index = Me.tcNonstop.SelectedIndex
        ' SelectedIndex is -1 when no tab is selected, and this guard keeps TabPages from being
        ' indexed with -1.
        If index >= 0 Then
            Me.tcNonstop.TabPages(index).Controls.Add(Me.btnOK)
            Me.tcNonstop.TabPages(index).Controls.Add(Me.btnCancel)
        End If
    End Sub

End Class
