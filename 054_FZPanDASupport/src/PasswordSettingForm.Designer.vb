<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordSettingForm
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
        Me.chkPasswordUsed = New System.Windows.Forms.CheckBox
        Me.pnlProtect = New FZ_CustomControl.GroupPanel
        Me.chkSwitchAdjust = New System.Windows.Forms.CheckBox
        Me.chkNonStopAdjust = New System.Windows.Forms.CheckBox
        Me.chkChangeLayout = New System.Windows.Forms.CheckBox
        Me.chkToolBox = New System.Windows.Forms.CheckBox
        Me.lblPassword = New FZ_CustomControl.LabelEx
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.pnlProtect.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkPasswordUsed
        '
        Me.chkPasswordUsed.Location = New System.Drawing.Point(20, 15)
        Me.chkPasswordUsed.Name = "chkPasswordUsed"
        Me.chkPasswordUsed.Size = New System.Drawing.Size(360, 24)
        Me.chkPasswordUsed.TabIndex = 0
        Me.chkPasswordUsed.Text = "Use password"
        '
        'pnlProtect
        '
        Me.pnlProtect.Controls.Add(Me.chkSwitchAdjust)
        Me.pnlProtect.Controls.Add(Me.chkNonStopAdjust)
        Me.pnlProtect.Controls.Add(Me.chkChangeLayout)
        Me.pnlProtect.Controls.Add(Me.chkToolBox)
        Me.pnlProtect.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlProtect.FrameWidth = 2
        Me.pnlProtect.Location = New System.Drawing.Point(20, 45)
        Me.pnlProtect.Name = "pnlProtect"
        Me.pnlProtect.Size = New System.Drawing.Size(360, 145)
        Me.pnlProtect.TitleText = "Protected functions"
        '
        'chkSwitchAdjust
        '
        Me.chkSwitchAdjust.Location = New System.Drawing.Point(14, 28)
        Me.chkSwitchAdjust.Name = "chkSwitchAdjust"
        Me.chkSwitchAdjust.Size = New System.Drawing.Size(330, 24)
        Me.chkSwitchAdjust.TabIndex = 0
        Me.chkSwitchAdjust.Text = "Switch adjustment"
        '
        'chkNonStopAdjust
        '
        Me.chkNonStopAdjust.Location = New System.Drawing.Point(14, 56)
        Me.chkNonStopAdjust.Name = "chkNonStopAdjust"
        Me.chkNonStopAdjust.Size = New System.Drawing.Size(330, 24)
        Me.chkNonStopAdjust.TabIndex = 1
        Me.chkNonStopAdjust.Text = "Nonstop adjustment"
        '
        'chkChangeLayout
        '
        Me.chkChangeLayout.Location = New System.Drawing.Point(14, 84)
        Me.chkChangeLayout.Name = "chkChangeLayout"
        Me.chkChangeLayout.Size = New System.Drawing.Size(330, 24)
        Me.chkChangeLayout.TabIndex = 2
        Me.chkChangeLayout.Text = "Change layout"
        '
        'chkToolBox
        '
        Me.chkToolBox.Location = New System.Drawing.Point(14, 112)
        Me.chkToolBox.Name = "chkToolBox"
        Me.chkToolBox.Size = New System.Drawing.Size(330, 24)
        Me.chkToolBox.TabIndex = 3
        Me.chkToolBox.Text = "ToolBox"
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(20, 202)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(130, 20)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(160, 200)
        Me.txtPassword.MaxLength = 16
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(220, 22)
        Me.txtPassword.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 240)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 240)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'PasswordSettingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 295)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkPasswordUsed)
        Me.Controls.Add(Me.pnlProtect)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PasswordSettingForm"
        Me.Text = "PasswordSettingForm"
        Me.pnlProtect.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkPasswordUsed As System.Windows.Forms.CheckBox
    Friend WithEvents pnlProtect As FZ_CustomControl.GroupPanel
    Friend WithEvents chkSwitchAdjust As System.Windows.Forms.CheckBox
    Friend WithEvents chkNonStopAdjust As System.Windows.Forms.CheckBox
    Friend WithEvents chkChangeLayout As System.Windows.Forms.CheckBox
    Friend WithEvents chkToolBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblPassword As FZ_CustomControl.LabelEx
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
