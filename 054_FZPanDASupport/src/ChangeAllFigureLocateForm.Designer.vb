<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeAllFigureLocateForm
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
        Me.lblMoveX = New FZ_CustomControl.LabelEx
        Me.nudMoveX = New System.Windows.Forms.NumericUpDown
        Me.lblMoveY = New FZ_CustomControl.LabelEx
        Me.nudMoveY = New System.Windows.Forms.NumericUpDown
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        CType(Me.nudMoveX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMoveY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMoveX
        '
        Me.lblMoveX.Location = New System.Drawing.Point(20, 23)
        Me.lblMoveX.Name = "lblMoveX"
        Me.lblMoveX.Size = New System.Drawing.Size(160, 20)
        Me.lblMoveX.TabIndex = 0
        Me.lblMoveX.Text = "X"
        '
        'nudMoveX
        '
        Me.nudMoveX.Location = New System.Drawing.Point(190, 20)
        Me.nudMoveX.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudMoveX.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.nudMoveX.Name = "nudMoveX"
        Me.nudMoveX.Size = New System.Drawing.Size(100, 20)
        Me.nudMoveX.TabIndex = 1
        '
        'lblMoveY
        '
        Me.lblMoveY.Location = New System.Drawing.Point(20, 58)
        Me.lblMoveY.Name = "lblMoveY"
        Me.lblMoveY.Size = New System.Drawing.Size(160, 20)
        Me.lblMoveY.TabIndex = 2
        Me.lblMoveY.Text = "Y"
        '
        'nudMoveY
        '
        Me.nudMoveY.Location = New System.Drawing.Point(190, 55)
        Me.nudMoveY.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudMoveY.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.nudMoveY.Name = "nudMoveY"
        Me.nudMoveY.Size = New System.Drawing.Size(100, 20)
        Me.nudMoveY.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(120, 100)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(210, 100)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'ChangeAllFigureLocateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(310, 155)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMoveX)
        Me.Controls.Add(Me.nudMoveX)
        Me.Controls.Add(Me.lblMoveY)
        Me.Controls.Add(Me.nudMoveY)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChangeAllFigureLocateForm"
        Me.Text = "ChangeAllFigureLocateForm"
        CType(Me.nudMoveX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMoveY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMoveX As FZ_CustomControl.LabelEx
    Friend WithEvents nudMoveX As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMoveY As FZ_CustomControl.LabelEx
    Friend WithEvents nudMoveY As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
