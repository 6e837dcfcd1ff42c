<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetEncoderDataForm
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
        Me.chkEncoderTrigger = New FZ_CustomControl.CheckBoxEx
        Me.lblEncoderPitch = New FZ_CustomControl.LabelEx
        Me.numEncoderPitch = New FZ_CustomControl.NumericBox
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'chkEncoderTrigger
        '
        Me.chkEncoderTrigger.Location = New System.Drawing.Point(20, 20)
        Me.chkEncoderTrigger.Name = "chkEncoderTrigger"
        Me.chkEncoderTrigger.Size = New System.Drawing.Size(360, 24)
        Me.chkEncoderTrigger.TabIndex = 0
        Me.chkEncoderTrigger.Text = "Encoder trigger"
        '
        'lblEncoderPitch
        '
        Me.lblEncoderPitch.Location = New System.Drawing.Point(20, 57)
        Me.lblEncoderPitch.Name = "lblEncoderPitch"
        Me.lblEncoderPitch.Size = New System.Drawing.Size(200, 20)
        Me.lblEncoderPitch.TabIndex = 1
        Me.lblEncoderPitch.Text = "Pitch"
        '
        'numEncoderPitch
        '
        Me.numEncoderPitch.DecimalDigits = 0
        Me.numEncoderPitch.Location = New System.Drawing.Point(230, 54)
        Me.numEncoderPitch.MaxValue = 65535
        Me.numEncoderPitch.MinValue = 1
        Me.numEncoderPitch.Name = "numEncoderPitch"
        Me.numEncoderPitch.Size = New System.Drawing.Size(150, 24)
        Me.numEncoderPitch.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 95)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 95)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'SetEncoderDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkEncoderTrigger)
        Me.Controls.Add(Me.lblEncoderPitch)
        Me.Controls.Add(Me.numEncoderPitch)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetEncoderDataForm"
        Me.Text = "SetEncoderDataForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkEncoderTrigger As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblEncoderPitch As FZ_CustomControl.LabelEx
    Friend WithEvents numEncoderPitch As FZ_CustomControl.NumericBox
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
