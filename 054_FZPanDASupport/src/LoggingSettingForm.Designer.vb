<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoggingSettingForm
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
        Me.pnlImageLogging = New FZ_CustomControl.GroupPanel
        Me.rdoLoggingNone = New FZ_CustomControl.RadioButtonEx
        Me.rdoLoggingNG = New FZ_CustomControl.RadioButtonEx
        Me.rdoLoggingAll = New FZ_CustomControl.RadioButtonEx
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.pnlImageLogging.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlImageLogging
        '
        Me.pnlImageLogging.Controls.Add(Me.rdoLoggingNone)
        Me.pnlImageLogging.Controls.Add(Me.rdoLoggingNG)
        Me.pnlImageLogging.Controls.Add(Me.rdoLoggingAll)
        Me.pnlImageLogging.Location = New System.Drawing.Point(10, 10)
        Me.pnlImageLogging.Name = "pnlImageLogging"
        Me.pnlImageLogging.Size = New System.Drawing.Size(380, 110)
        Me.pnlImageLogging.TabIndex = 0
        Me.pnlImageLogging.TitleText = "Image logging"
        '
        'rdoLoggingNone
        '
        Me.rdoLoggingNone.Location = New System.Drawing.Point(14, 27)
        Me.rdoLoggingNone.Name = "rdoLoggingNone"
        Me.rdoLoggingNone.Size = New System.Drawing.Size(350, 22)
        Me.rdoLoggingNone.TabIndex = 0
        Me.rdoLoggingNone.Text = "None"
        '
        'rdoLoggingNG
        '
        Me.rdoLoggingNG.Location = New System.Drawing.Point(14, 53)
        Me.rdoLoggingNG.Name = "rdoLoggingNG"
        Me.rdoLoggingNG.Size = New System.Drawing.Size(350, 22)
        Me.rdoLoggingNG.TabIndex = 1
        Me.rdoLoggingNG.Text = "Only NG"
        '
        'rdoLoggingAll
        '
        Me.rdoLoggingAll.Location = New System.Drawing.Point(14, 79)
        Me.rdoLoggingAll.Name = "rdoLoggingAll"
        Me.rdoLoggingAll.Size = New System.Drawing.Size(350, 22)
        Me.rdoLoggingAll.TabIndex = 2
        Me.rdoLoggingAll.Text = "All"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 130)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 130)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'LoggingSettingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 185)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlImageLogging)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoggingSettingForm"
        Me.Text = "LoggingSettingForm"
        Me.pnlImageLogging.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlImageLogging As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoLoggingNone As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoLoggingNG As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoLoggingAll As FZ_CustomControl.RadioButtonEx
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
