<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectImageForm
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
        Me.rdoFile = New System.Windows.Forms.RadioButton
        Me.fdlImage = New FZ_CustomControl.FileDialog
        Me.rdoLogging = New System.Windows.Forms.RadioButton
        Me.cmbLogging = New FZ_CustomControl.ComboBoxEx
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'rdoFile
        '
        Me.rdoFile.Location = New System.Drawing.Point(20, 20)
        Me.rdoFile.Name = "rdoFile"
        Me.rdoFile.Size = New System.Drawing.Size(400, 21)
        Me.rdoFile.TabIndex = 0
        Me.rdoFile.Text = "Image file"
        '
        'fdlImage
        '
        Me.fdlImage.Location = New System.Drawing.Point(40, 47)
        Me.fdlImage.Name = "fdlImage"
        Me.fdlImage.Size = New System.Drawing.Size(400, 24)
        Me.fdlImage.TabIndex = 1
        '
        'rdoLogging
        '
        Me.rdoLogging.Location = New System.Drawing.Point(20, 85)
        Me.rdoLogging.Name = "rdoLogging"
        Me.rdoLogging.Size = New System.Drawing.Size(400, 21)
        Me.rdoLogging.TabIndex = 2
        Me.rdoLogging.Text = "Logging image"
        '
        'cmbLogging
        '
        Me.cmbLogging.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLogging.Location = New System.Drawing.Point(40, 112)
        Me.cmbLogging.Name = "cmbLogging"
        Me.cmbLogging.Size = New System.Drawing.Size(400, 20)
        Me.cmbLogging.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(270, 155)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(360, 155)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'SelectImageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(460, 210)
        Me.ControlBox = False
        Me.Controls.Add(Me.rdoFile)
        Me.Controls.Add(Me.fdlImage)
        Me.Controls.Add(Me.rdoLogging)
        Me.Controls.Add(Me.cmbLogging)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectImageForm"
        Me.Text = "SelectImageForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rdoFile As System.Windows.Forms.RadioButton
    Friend WithEvents fdlImage As FZ_CustomControl.FileDialog
    Friend WithEvents rdoLogging As System.Windows.Forms.RadioButton
    Friend WithEvents cmbLogging As FZ_CustomControl.ComboBoxEx
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
