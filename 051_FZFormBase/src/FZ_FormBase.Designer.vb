<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZ_FormBase
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.SuspendLayout()
		'
		'FZ_FormBase
		'
		Me.AutoScaleMode = Windows.Forms.AutoScaleMode.None
		Me.ClientSize = New System.Drawing.Size(638, 455)
		Me.Name = "FZ_FormBase"
		Me.ResumeLayout(False)

	End Sub
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

#End Region

End Class
