<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParallelForm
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
        Me.lblHandshake = New FZ_CustomControl.LabelEx
        Me.cmbHandshake = New FZ_CustomControl.ComboBoxEx
        Me.lblGateOnDelay = New FZ_CustomControl.LabelEx
        Me.numGateOnDelay = New System.Windows.Forms.NumericUpDown
        Me.lblOutputTime = New FZ_CustomControl.LabelEx
        Me.numOutputTime = New System.Windows.Forms.NumericUpDown
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        CType(Me.numGateOnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOutputTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHandshake
        '
        Me.lblHandshake.Location = New System.Drawing.Point(20, 22)
        Me.lblHandshake.Name = "lblHandshake"
        Me.lblHandshake.Size = New System.Drawing.Size(170, 20)
        Me.lblHandshake.TabIndex = 0
        Me.lblHandshake.Text = "Handshake"
        '
        'cmbHandshake
        '
        Me.cmbHandshake.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandshake.Location = New System.Drawing.Point(200, 20)
        Me.cmbHandshake.Name = "cmbHandshake"
        Me.cmbHandshake.Size = New System.Drawing.Size(180, 22)
        Me.cmbHandshake.TabIndex = 1
        '
        'lblGateOnDelay
        '
        Me.lblGateOnDelay.Location = New System.Drawing.Point(20, 57)
        Me.lblGateOnDelay.Name = "lblGateOnDelay"
        Me.lblGateOnDelay.Size = New System.Drawing.Size(170, 20)
        Me.lblGateOnDelay.TabIndex = 2
        Me.lblGateOnDelay.Text = "GATE ON delay [ms]"
        '
        'numGateOnDelay
        '
        Me.numGateOnDelay.Location = New System.Drawing.Point(200, 55)
        Me.numGateOnDelay.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numGateOnDelay.Name = "numGateOnDelay"
        Me.numGateOnDelay.Size = New System.Drawing.Size(180, 22)
        Me.numGateOnDelay.TabIndex = 3
        '
        'lblOutputTime
        '
        Me.lblOutputTime.Location = New System.Drawing.Point(20, 92)
        Me.lblOutputTime.Name = "lblOutputTime"
        Me.lblOutputTime.Size = New System.Drawing.Size(170, 20)
        Me.lblOutputTime.TabIndex = 4
        Me.lblOutputTime.Text = "Output time [ms]"
        '
        'numOutputTime
        '
        Me.numOutputTime.Location = New System.Drawing.Point(200, 90)
        Me.numOutputTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numOutputTime.Name = "numOutputTime"
        Me.numOutputTime.Size = New System.Drawing.Size(180, 22)
        Me.numOutputTime.TabIndex = 5
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 130)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 130)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'ParallelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 185)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblHandshake)
        Me.Controls.Add(Me.cmbHandshake)
        Me.Controls.Add(Me.lblGateOnDelay)
        Me.Controls.Add(Me.numGateOnDelay)
        Me.Controls.Add(Me.lblOutputTime)
        Me.Controls.Add(Me.numOutputTime)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ParallelForm"
        Me.Text = "ParallelForm"
        CType(Me.numGateOnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOutputTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHandshake As FZ_CustomControl.LabelEx
    Friend WithEvents cmbHandshake As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblGateOnDelay As FZ_CustomControl.LabelEx
    Friend WithEvents numGateOnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOutputTime As FZ_CustomControl.LabelEx
    Friend WithEvents numOutputTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
