''' <summary>
''' Shows a BackLightSubForm when it loads; any click closes that sub-form, calls
''' SetLcdBacklight(1), closes this form and then disposes the sub-form.
''' </summary>
Public Class BackLightForm
    Inherits FZ_PanDAForm.FZ_PanDAForm
    Dim frm As New BackLightSubForm


    Private Sub BackLightForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts at y 728, the sub-form's height, so the two forms stack with no gap or overlap.
        Location = New Point(0, 728)
        frm.Show()
    End Sub

    Private Sub BackLightForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        frm.Close()
        SetLcdBacklight(1)
        Me.Close()
        frm.Dispose()
    End Sub
End Class
