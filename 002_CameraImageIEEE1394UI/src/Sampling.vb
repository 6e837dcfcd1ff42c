''' <summary>
''' サンプリング確認ダイアログ。サンプリングした点の実寸値を positionX/positionY で受け渡します。
''' 文字列はオーナー (NormalForm) のテキストデータから取ります。
''' </summary>
Public Class Sampling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caller sets these before showing the dialog. Load copies them into the spin boxes, and
    ''' only OK overwrites them, so after Cancel they keep their input values.
    ''' </summary>
    Public positionX As Double = 0.0
    Public positionY As Double = 0.0

    Friend WithEvents lblActual As New Label With {.Name = "lblActual"}
    Friend WithEvents numPositionX As New NumericUpDown With {.Name = "numPositionX"}
    Friend WithEvents numPositionY As New NumericUpDown With {.Name = "numPositionY"}
    Friend WithEvents btnOK As New Button With {.Name = "btnOK"}
    Friend WithEvents btnCancel As New Button With {.Name = "btnCancel"}

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(300, 100)
        ' These fixed captions stay in place unless Load finds a ProcItemForm owner.
        Me.Text = "サンプリング"
        lblActual.Text = "実寸値"
        lblActual.SetBounds(10, 10, 280, 18)
        For Each num As NumericUpDown In New NumericUpDown() {numPositionX, numPositionY}
            num.DecimalPlaces = 4
            ' Both boxes take ±9999.9999 with four decimals, and Load clamps incoming values into
            ' this range.
            num.Maximum = 9999.9999D
            num.Minimum = -9999.9999D
        Next
        numPositionX.SetBounds(35, 32, 110, 20)
        numPositionY.SetBounds(175, 32, 110, 20)
        btnOK.Text = "OK"
        btnOK.SetBounds(130, 65, 75, 25)
        btnCancel.Text = "Cancel"
        btnCancel.SetBounds(215, 65, 75, 25)
        btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.Controls.AddRange(New Control() {lblActual, numPositionX, numPositionY, btnOK, btnCancel})
    End Sub

    Private Sub Sampling_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TryCast yields Nothing when there is no owner or the owner is another form type, so the
        ' fixed captions remain.
        Dim frm As ProcItemForm.ProcItemForm = TryCast(Me.Owner, ProcItemForm.ProcItemForm)
        If Not IsNothing(frm) Then
            Me.Text = frm.GetText("Sampling")
            lblActual.Text = frm.GetText("Actual")
            btnOK.Text = frm.GetText("OK")
            btnCancel.Text = frm.GetText("Cancel")
        End If
        ' The value is clamped so that an input such as 12345.6 shows as 9999.9999 instead of
        ' making Value throw. The clamped value reaches positionX only if OK is pressed.
        numPositionX.Value = Math.Max(numPositionX.Minimum, Math.Min(numPositionX.Maximum, CDec(positionX)))
        numPositionY.Value = Math.Max(numPositionY.Minimum, Math.Min(numPositionY.Maximum, CDec(positionY)))
    End Sub

    ''' <summary>
    ''' The values are read back from the boxes before DialogResult OK closes the dialog.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        positionX = CDbl(numPositionX.Value)
        positionY = CDbl(numPositionY.Value)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
