''' <summary>
''' 処理中表示。NormalForm が Text と Label1.Text を設定し、Show/Refresh で表示し、処理の後に
''' Dispose します。
''' </summary>
Public Class Progress
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Name = "Label1"}

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        ' With no control box, the window cannot be closed by the user and stays up until it is
        ' disposed.
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(300, 60)
        ' The label fills the 300x60 client area and centres whatever text is set on Label1.
        Label1.Dock = DockStyle.Fill
        Label1.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(Label1)
    End Sub

End Class
