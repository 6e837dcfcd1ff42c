<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OperationSwitchForm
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
        Me.pnlScreen = New FZ_CustomControl.GroupPanel
        Me.rdoOperation = New System.Windows.Forms.RadioButton
        Me.rdoSimpleOperation = New System.Windows.Forms.RadioButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.pnlScreen.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlScreen
        '
        Me.pnlScreen.Controls.Add(Me.rdoOperation)
        Me.pnlScreen.Controls.Add(Me.rdoSimpleOperation)
        Me.pnlScreen.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlScreen.FrameWidth = 2
        Me.pnlScreen.Location = New System.Drawing.Point(20, 12)
        Me.pnlScreen.Name = "pnlScreen"
        Me.pnlScreen.Size = New System.Drawing.Size(360, 90)
        Me.pnlScreen.TitleText = "Operation screen"
        '
        'rdoOperation
        '
        Me.rdoOperation.Location = New System.Drawing.Point(14, 28)
        Me.rdoOperation.Name = "rdoOperation"
        Me.rdoOperation.Size = New System.Drawing.Size(330, 24)
        Me.rdoOperation.TabIndex = 0
        Me.rdoOperation.Text = "Operation"
        '
        'rdoSimpleOperation
        '
        Me.rdoSimpleOperation.Location = New System.Drawing.Point(14, 56)
        Me.rdoSimpleOperation.Name = "rdoSimpleOperation"
        Me.rdoSimpleOperation.Size = New System.Drawing.Size(330, 24)
        Me.rdoSimpleOperation.TabIndex = 1
        Me.rdoSimpleOperation.Text = "Simple operation"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 115)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 115)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'OperationSwitchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 170)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlScreen)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OperationSwitchForm"
        Me.Text = "OperationSwitchForm"
        Me.pnlScreen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlScreen As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoOperation As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSimpleOperation As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
