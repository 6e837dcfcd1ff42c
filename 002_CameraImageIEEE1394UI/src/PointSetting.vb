''' <summary>
''' キャリブレーション点の指定ダイアログ。画像上の点 (stdPoint) と実寸値を入力し、OK で
''' NormalForm の gpointX/gpointY と gActualX/gActualY に書き戻します。
''' </summary>
Public Class PointSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor stores the parent form here, and btnOK_Click writes the edited values back
    ''' to it.
    ''' </summary>
    Private frmParent As NormalForm

    Friend WithEvents stdPoint As New PointSetControl With {.Name = "stdPoint"}
    Friend WithEvents numActualX As New NumericUpDown With {.Name = "numActualX"}
    Friend WithEvents numActualY As New NumericUpDown With {.Name = "numActualY"}
    Friend WithEvents lblPoint As New Label With {.Name = "lblPoint"}
    Friend WithEvents lblActual As New Label With {.Name = "lblActual"}
    Friend WithEvents btnOK As New Button With {.Name = "btnOK"}
    Friend WithEvents btnCancel As New Button With {.Name = "btnCancel"}

    ''' <summary>
    ''' pointX/pointY: 画像上の座標、actualX/actualY: 実寸値、maxX/maxY: 実寸値の上限 (絶対値)
    ''' </summary>
    Public Sub New(ByVal parent As NormalForm, ByVal pointX As Double, ByVal pointY As Double, _
                   ByVal actualX As Double, ByVal actualY As Double, ByVal maxX As Double, ByVal maxY As Double)
        frmParent = parent
        ' Setting Owner gives CenterParent a form to centre this dialog on.
        Me.Owner = parent
        Me.Text = parent.GetText("PointAppointment")
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(300, 150)

        lblPoint.Text = parent.GetText("Point")
        lblPoint.SetBounds(10, 10, 280, 18)
        stdPoint.Location = New Point(10, 30)
        ' The PointSetControl setters clamp the point to ±99999, so a larger point is shown
        ' clamped.
        stdPoint.PositionX = pointX
        stdPoint.PositionY = pointY

        lblActual.Text = parent.GetText("Actual")
        lblActual.SetBounds(10, 62, 280, 18)
        numActualX.DecimalPlaces = 4
        ' Maximum is set before Minimum and Value. There is no clamp here, so actualX must lie
        ' within -maxX..maxX or the Value assignment throws.
        numActualX.Maximum = CDec(maxX)
        numActualX.Minimum = -CDec(maxX)
        numActualX.Value = CDec(actualX)
        numActualX.SetBounds(35, 82, 110, 20)
        numActualY.DecimalPlaces = 4
        ' This uses the same order and range rule as X, with maxY and actualY.
        numActualY.Maximum = CDec(maxY)
        numActualY.Minimum = -CDec(maxY)
        numActualY.Value = CDec(actualY)
        numActualY.SetBounds(175, 82, 110, 20)

        btnOK.Text = parent.GetText("OK")
        btnOK.SetBounds(130, 115, 75, 25)
        btnCancel.Text = parent.GetText("Cancel")
        btnCancel.SetBounds(215, 115, 75, 25)
        ' Cancel closes the dialog through its DialogResult alone, so the parent's four fields are
        ' left unchanged.
        btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel

        Me.Controls.AddRange(New Control() {lblPoint, stdPoint, lblActual, numActualX, numActualY, btnOK, btnCancel})
    End Sub

    ''' <summary>
    ''' All four parent fields are written before DialogResult is set. Setting DialogResult then
    ''' closes the modal dialog with OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        frmParent.gpointX = stdPoint.PositionX
        frmParent.gpointY = stdPoint.PositionY
        frmParent.gActualX = CDbl(numActualX.Value)
        frmParent.gActualY = CDbl(numActualY.Value)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
