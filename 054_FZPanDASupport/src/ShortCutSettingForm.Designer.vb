<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShortCutSettingForm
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
        Me.lblShortcut = New FZ_CustomControl.LabelEx
        Me.clbShortcut = New System.Windows.Forms.CheckedListBox
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lblShortcut
        '
        Me.lblShortcut.Location = New System.Drawing.Point(20, 15)
        Me.lblShortcut.Name = "lblShortcut"
        Me.lblShortcut.Size = New System.Drawing.Size(360, 20)
        Me.lblShortcut.TabIndex = 0
        Me.lblShortcut.Text = "Shortcuts"
        '
        'clbShortcut
        '
        Me.clbShortcut.CheckOnClick = True
        Me.clbShortcut.Location = New System.Drawing.Point(20, 40)
        Me.clbShortcut.Name = "clbShortcut"
        Me.clbShortcut.Size = New System.Drawing.Size(360, 300)
        Me.clbShortcut.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 355)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 355)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'ShortCutSettingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 410)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblShortcut)
        Me.Controls.Add(Me.clbShortcut)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ShortCutSettingForm"
        Me.Text = "ShortCutSettingForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblShortcut As FZ_CustomControl.LabelEx
    Friend WithEvents clbShortcut As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
