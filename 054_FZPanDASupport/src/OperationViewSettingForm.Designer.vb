<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OperationViewSettingForm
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
        Me.lblItem = New FZ_CustomControl.LabelEx
        Me.lblLeft = New FZ_CustomControl.LabelEx
        Me.lblTop = New FZ_CustomControl.LabelEx
        Me.lblSize = New FZ_CustomControl.LabelEx
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lblItem
        '
        Me.lblItem.Location = New System.Drawing.Point(20, 15)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(200, 20)
        Me.lblItem.TabIndex = 0
        Me.lblItem.Text = "Display"
        '
        'lblLeft
        '
        Me.lblLeft.Location = New System.Drawing.Point(230, 15)
        Me.lblLeft.Name = "lblLeft"
        Me.lblLeft.Size = New System.Drawing.Size(70, 20)
        Me.lblLeft.TabIndex = 1
        Me.lblLeft.Text = "X"
        '
        'lblTop
        '
        Me.lblTop.Location = New System.Drawing.Point(310, 15)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(70, 20)
        Me.lblTop.TabIndex = 2
        Me.lblTop.Text = "Y"
        '
        'lblSize
        '
        Me.lblSize.Location = New System.Drawing.Point(390, 15)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(100, 20)
        Me.lblSize.TabIndex = 3
        Me.lblSize.Text = "Size"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(320, 350)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(410, 350)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'OperationViewSettingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(510, 405)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblItem)
        Me.Controls.Add(Me.lblLeft)
        Me.Controls.Add(Me.lblTop)
        Me.Controls.Add(Me.lblSize)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OperationViewSettingForm"
        Me.Text = "OperationViewSettingForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblItem As FZ_CustomControl.LabelEx
    Friend WithEvents lblLeft As FZ_CustomControl.LabelEx
    Friend WithEvents lblTop As FZ_CustomControl.LabelEx
    Friend WithEvents lblSize As FZ_CustomControl.LabelEx
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
