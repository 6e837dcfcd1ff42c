''' <summary>
''' On load, places itself at the top-left corner with a 1024 by 728 pixel size, so BackLightForm,
''' which shows it, sits directly beneath.
''' </summary>
Public Class BackLightSubForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    Private Sub BackLightSubForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Location = New Point(0, 0)
        Size = New Size(1024, 728)
    End Sub
End Class
