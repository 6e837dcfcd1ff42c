<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CameraConnectForm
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
        Me.lblCamera0 = New FZ_CustomControl.LabelEx
        Me.cmbCamera0 = New FZ_CustomControl.ComboBoxEx
        Me.lblCamera1 = New FZ_CustomControl.LabelEx
        Me.cmbCamera1 = New FZ_CustomControl.ComboBoxEx
        Me.lblCamera2 = New FZ_CustomControl.LabelEx
        Me.cmbCamera2 = New FZ_CustomControl.ComboBoxEx
        Me.lblCamera3 = New FZ_CustomControl.LabelEx
        Me.cmbCamera3 = New FZ_CustomControl.ComboBoxEx
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lblCamera0
        '
        Me.lblCamera0.Location = New System.Drawing.Point(20, 23)
        Me.lblCamera0.Name = "lblCamera0"
        Me.lblCamera0.Size = New System.Drawing.Size(120, 20)
        Me.lblCamera0.TabIndex = 0
        Me.lblCamera0.Text = "Camera0"
        '
        'cmbCamera0
        '
        Me.cmbCamera0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCamera0.Location = New System.Drawing.Point(140, 20)
        Me.cmbCamera0.Name = "cmbCamera0"
        Me.cmbCamera0.Size = New System.Drawing.Size(330, 20)
        Me.cmbCamera0.TabIndex = 1
        '
        'lblCamera1
        '
        Me.lblCamera1.Location = New System.Drawing.Point(20, 57)
        Me.lblCamera1.Name = "lblCamera1"
        Me.lblCamera1.Size = New System.Drawing.Size(120, 20)
        Me.lblCamera1.TabIndex = 2
        Me.lblCamera1.Text = "Camera1"
        '
        'cmbCamera1
        '
        Me.cmbCamera1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCamera1.Location = New System.Drawing.Point(140, 54)
        Me.cmbCamera1.Name = "cmbCamera1"
        Me.cmbCamera1.Size = New System.Drawing.Size(330, 20)
        Me.cmbCamera1.TabIndex = 3
        '
        'lblCamera2
        '
        Me.lblCamera2.Location = New System.Drawing.Point(20, 91)
        Me.lblCamera2.Name = "lblCamera2"
        Me.lblCamera2.Size = New System.Drawing.Size(120, 20)
        Me.lblCamera2.TabIndex = 4
        Me.lblCamera2.Text = "Camera2"
        '
        'cmbCamera2
        '
        Me.cmbCamera2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCamera2.Location = New System.Drawing.Point(140, 88)
        Me.cmbCamera2.Name = "cmbCamera2"
        Me.cmbCamera2.Size = New System.Drawing.Size(330, 20)
        Me.cmbCamera2.TabIndex = 5
        '
        'lblCamera3
        '
        Me.lblCamera3.Location = New System.Drawing.Point(20, 125)
        Me.lblCamera3.Name = "lblCamera3"
        Me.lblCamera3.Size = New System.Drawing.Size(120, 20)
        Me.lblCamera3.TabIndex = 6
        Me.lblCamera3.Text = "Camera3"
        '
        'cmbCamera3
        '
        Me.cmbCamera3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCamera3.Location = New System.Drawing.Point(140, 122)
        Me.cmbCamera3.Name = "cmbCamera3"
        Me.cmbCamera3.Size = New System.Drawing.Size(330, 20)
        Me.cmbCamera3.TabIndex = 7
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(300, 160)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(390, 160)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        '
        'CameraConnectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(480, 215)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblCamera0)
        Me.Controls.Add(Me.cmbCamera0)
        Me.Controls.Add(Me.lblCamera1)
        Me.Controls.Add(Me.cmbCamera1)
        Me.Controls.Add(Me.lblCamera2)
        Me.Controls.Add(Me.cmbCamera2)
        Me.Controls.Add(Me.lblCamera3)
        Me.Controls.Add(Me.cmbCamera3)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CameraConnectForm"
        Me.Text = "CameraConnectForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCamera0 As FZ_CustomControl.LabelEx
    Friend WithEvents cmbCamera0 As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblCamera1 As FZ_CustomControl.LabelEx
    Friend WithEvents cmbCamera1 As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblCamera2 As FZ_CustomControl.LabelEx
    Friend WithEvents cmbCamera2 As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblCamera3 As FZ_CustomControl.LabelEx
    Friend WithEvents cmbCamera3 As FZ_CustomControl.ComboBoxEx
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
