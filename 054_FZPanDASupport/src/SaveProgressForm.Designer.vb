<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveProgressForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMessage = New FZ_CustomControl.LabelEx
        Me.prgSave = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(20, 20)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(360, 20)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Text = "Saving..."
        '
        'prgSave
        '
        Me.prgSave.Location = New System.Drawing.Point(20, 55)
        Me.prgSave.Name = "prgSave"
        Me.prgSave.Size = New System.Drawing.Size(360, 24)
        Me.prgSave.TabIndex = 1
        '
        'SaveProgressForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 100)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.prgSave)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SaveProgressForm"
        Me.Text = "SaveProgressForm"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMessage As FZ_CustomControl.LabelEx
    Friend WithEvents prgSave As System.Windows.Forms.ProgressBar
End Class
