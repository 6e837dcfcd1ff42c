<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STEPSettingForm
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
        Me.lblSTEPFilter = New FZ_CustomControl.LabelEx
        Me.numSTEPFilter = New FZ_CustomControl.NumericBox
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lblSTEPFilter
        '
        Me.lblSTEPFilter.Location = New System.Drawing.Point(20, 23)
        Me.lblSTEPFilter.Name = "lblSTEPFilter"
        Me.lblSTEPFilter.Size = New System.Drawing.Size(200, 20)
        Me.lblSTEPFilter.TabIndex = 0
        Me.lblSTEPFilter.Text = "STEP filter"
        '
        'numSTEPFilter
        '
        Me.numSTEPFilter.DecimalDigits = 0
        Me.numSTEPFilter.Location = New System.Drawing.Point(230, 20)
        Me.numSTEPFilter.MaxValue = 9999
        Me.numSTEPFilter.MinValue = 0
        Me.numSTEPFilter.Name = "numSTEPFilter"
        Me.numSTEPFilter.Size = New System.Drawing.Size(150, 24)
        Me.numSTEPFilter.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 60)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 60)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'STEPSettingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 115)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblSTEPFilter)
        Me.Controls.Add(Me.numSTEPFilter)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "STEPSettingForm"
        Me.Text = "STEPSettingForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSTEPFilter As FZ_CustomControl.LabelEx
    Friend WithEvents numSTEPFilter As FZ_CustomControl.NumericBox
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
