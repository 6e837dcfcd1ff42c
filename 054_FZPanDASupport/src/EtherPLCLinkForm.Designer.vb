<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EtherPLCLinkForm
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
        Me.lblIpAddress = New FZ_CustomControl.LabelEx
        Me.txtIpAddress = New System.Windows.Forms.TextBox
        Me.lblSubnetMask = New FZ_CustomControl.LabelEx
        Me.txtSubnetMask = New System.Windows.Forms.TextBox
        Me.lblDefaultGateway = New FZ_CustomControl.LabelEx
        Me.txtDefaultGateway = New System.Windows.Forms.TextBox
        Me.lblPlcAddress = New FZ_CustomControl.LabelEx
        Me.txtPlcAddress = New System.Windows.Forms.TextBox
        Me.lblPlcPort = New FZ_CustomControl.LabelEx
        Me.numPlcPort = New System.Windows.Forms.NumericUpDown
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        CType(Me.numPlcPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblIpAddress
        '
        Me.lblIpAddress.Location = New System.Drawing.Point(20, 22)
        Me.lblIpAddress.Name = "lblIpAddress"
        Me.lblIpAddress.Size = New System.Drawing.Size(170, 20)
        Me.lblIpAddress.TabIndex = 0
        Me.lblIpAddress.Text = "IP address"
        '
        'txtIpAddress
        '
        Me.txtIpAddress.Location = New System.Drawing.Point(200, 20)
        Me.txtIpAddress.Name = "txtIpAddress"
        Me.txtIpAddress.Size = New System.Drawing.Size(180, 22)
        Me.txtIpAddress.TabIndex = 1
        '
        'lblSubnetMask
        '
        Me.lblSubnetMask.Location = New System.Drawing.Point(20, 57)
        Me.lblSubnetMask.Name = "lblSubnetMask"
        Me.lblSubnetMask.Size = New System.Drawing.Size(170, 20)
        Me.lblSubnetMask.TabIndex = 2
        Me.lblSubnetMask.Text = "Subnet mask"
        '
        'txtSubnetMask
        '
        Me.txtSubnetMask.Location = New System.Drawing.Point(200, 55)
        Me.txtSubnetMask.Name = "txtSubnetMask"
        Me.txtSubnetMask.Size = New System.Drawing.Size(180, 22)
        Me.txtSubnetMask.TabIndex = 3
        '
        'lblDefaultGateway
        '
        Me.lblDefaultGateway.Location = New System.Drawing.Point(20, 92)
        Me.lblDefaultGateway.Name = "lblDefaultGateway"
        Me.lblDefaultGateway.Size = New System.Drawing.Size(170, 20)
        Me.lblDefaultGateway.TabIndex = 4
        Me.lblDefaultGateway.Text = "Default gateway"
        '
        'txtDefaultGateway
        '
        Me.txtDefaultGateway.Location = New System.Drawing.Point(200, 90)
        Me.txtDefaultGateway.Name = "txtDefaultGateway"
        Me.txtDefaultGateway.Size = New System.Drawing.Size(180, 22)
        Me.txtDefaultGateway.TabIndex = 5
        '
        'lblPlcAddress
        '
        Me.lblPlcAddress.Location = New System.Drawing.Point(20, 127)
        Me.lblPlcAddress.Name = "lblPlcAddress"
        Me.lblPlcAddress.Size = New System.Drawing.Size(170, 20)
        Me.lblPlcAddress.TabIndex = 6
        Me.lblPlcAddress.Text = "PLC IP address"
        '
        'txtPlcAddress
        '
        Me.txtPlcAddress.Location = New System.Drawing.Point(200, 125)
        Me.txtPlcAddress.Name = "txtPlcAddress"
        Me.txtPlcAddress.Size = New System.Drawing.Size(180, 22)
        Me.txtPlcAddress.TabIndex = 7
        '
        'lblPlcPort
        '
        Me.lblPlcPort.Location = New System.Drawing.Point(20, 162)
        Me.lblPlcPort.Name = "lblPlcPort"
        Me.lblPlcPort.Size = New System.Drawing.Size(170, 20)
        Me.lblPlcPort.TabIndex = 8
        Me.lblPlcPort.Text = "PLC port"
        '
        'numPlcPort
        '
        Me.numPlcPort.Location = New System.Drawing.Point(200, 160)
        Me.numPlcPort.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numPlcPort.Name = "numPlcPort"
        Me.numPlcPort.Size = New System.Drawing.Size(180, 22)
        Me.numPlcPort.TabIndex = 9
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 200)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 200)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        '
        'EtherPLCLinkForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 255)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblIpAddress)
        Me.Controls.Add(Me.txtIpAddress)
        Me.Controls.Add(Me.lblSubnetMask)
        Me.Controls.Add(Me.txtSubnetMask)
        Me.Controls.Add(Me.lblDefaultGateway)
        Me.Controls.Add(Me.txtDefaultGateway)
        Me.Controls.Add(Me.lblPlcAddress)
        Me.Controls.Add(Me.txtPlcAddress)
        Me.Controls.Add(Me.lblPlcPort)
        Me.Controls.Add(Me.numPlcPort)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EtherPLCLinkForm"
        Me.Text = "EtherPLCLinkForm"
        CType(Me.numPlcPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblIpAddress As FZ_CustomControl.LabelEx
    Friend WithEvents txtIpAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblSubnetMask As FZ_CustomControl.LabelEx
    Friend WithEvents txtSubnetMask As System.Windows.Forms.TextBox
    Friend WithEvents lblDefaultGateway As FZ_CustomControl.LabelEx
    Friend WithEvents txtDefaultGateway As System.Windows.Forms.TextBox
    Friend WithEvents lblPlcAddress As FZ_CustomControl.LabelEx
    Friend WithEvents txtPlcAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblPlcPort As FZ_CustomControl.LabelEx
    Friend WithEvents numPlcPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
