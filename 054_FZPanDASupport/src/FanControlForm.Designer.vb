<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FanControlForm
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
        Me.pnlFanControl = New FZ_CustomControl.GroupPanel
        Me.rdoFanAuto = New System.Windows.Forms.RadioButton
        Me.rdoFanOn = New System.Windows.Forms.RadioButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.pnlFanControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlFanControl
        '
        Me.pnlFanControl.Controls.Add(Me.rdoFanAuto)
        Me.pnlFanControl.Controls.Add(Me.rdoFanOn)
        Me.pnlFanControl.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlFanControl.FrameWidth = 2
        Me.pnlFanControl.Location = New System.Drawing.Point(20, 12)
        Me.pnlFanControl.Name = "pnlFanControl"
        Me.pnlFanControl.Size = New System.Drawing.Size(360, 90)
        Me.pnlFanControl.TitleText = "Fan control"
        '
        'rdoFanAuto
        '
        Me.rdoFanAuto.Location = New System.Drawing.Point(14, 28)
        Me.rdoFanAuto.Name = "rdoFanAuto"
        Me.rdoFanAuto.Size = New System.Drawing.Size(330, 24)
        Me.rdoFanAuto.TabIndex = 0
        Me.rdoFanAuto.Text = "Auto"
        '
        'rdoFanOn
        '
        Me.rdoFanOn.Location = New System.Drawing.Point(14, 56)
        Me.rdoFanOn.Name = "rdoFanOn"
        Me.rdoFanOn.Size = New System.Drawing.Size(330, 24)
        Me.rdoFanOn.TabIndex = 1
        Me.rdoFanOn.Text = "Always on"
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
        'FanControlForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 170)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlFanControl)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FanControlForm"
        Me.Text = "FanControlForm"
        Me.pnlFanControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlFanControl As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoFanAuto As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFanOn As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
