<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialForm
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
        Me.lblBaudRate = New FZ_CustomControl.LabelEx
        Me.cmbBaudRate = New FZ_CustomControl.ComboBoxEx
        Me.lblDataLength = New FZ_CustomControl.LabelEx
        Me.cmbDataLength = New FZ_CustomControl.ComboBoxEx
        Me.lblParity = New FZ_CustomControl.LabelEx
        Me.cmbParity = New FZ_CustomControl.ComboBoxEx
        Me.lblStopBits = New FZ_CustomControl.LabelEx
        Me.cmbStopBits = New FZ_CustomControl.ComboBoxEx
        Me.lblFlowControl = New FZ_CustomControl.LabelEx
        Me.cmbFlowControl = New FZ_CustomControl.ComboBoxEx
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lblBaudRate
        '
        Me.lblBaudRate.Location = New System.Drawing.Point(20, 22)
        Me.lblBaudRate.Name = "lblBaudRate"
        Me.lblBaudRate.Size = New System.Drawing.Size(170, 20)
        Me.lblBaudRate.TabIndex = 0
        Me.lblBaudRate.Text = "Baud rate"
        '
        'cmbBaudRate
        '
        Me.cmbBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaudRate.Location = New System.Drawing.Point(200, 20)
        Me.cmbBaudRate.Name = "cmbBaudRate"
        Me.cmbBaudRate.Size = New System.Drawing.Size(180, 22)
        Me.cmbBaudRate.TabIndex = 1
        '
        'lblDataLength
        '
        Me.lblDataLength.Location = New System.Drawing.Point(20, 57)
        Me.lblDataLength.Name = "lblDataLength"
        Me.lblDataLength.Size = New System.Drawing.Size(170, 20)
        Me.lblDataLength.TabIndex = 2
        Me.lblDataLength.Text = "Data length"
        '
        'cmbDataLength
        '
        Me.cmbDataLength.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDataLength.Location = New System.Drawing.Point(200, 55)
        Me.cmbDataLength.Name = "cmbDataLength"
        Me.cmbDataLength.Size = New System.Drawing.Size(180, 22)
        Me.cmbDataLength.TabIndex = 3
        '
        'lblParity
        '
        Me.lblParity.Location = New System.Drawing.Point(20, 92)
        Me.lblParity.Name = "lblParity"
        Me.lblParity.Size = New System.Drawing.Size(170, 20)
        Me.lblParity.TabIndex = 4
        Me.lblParity.Text = "Parity"
        '
        'cmbParity
        '
        Me.cmbParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParity.Location = New System.Drawing.Point(200, 90)
        Me.cmbParity.Name = "cmbParity"
        Me.cmbParity.Size = New System.Drawing.Size(180, 22)
        Me.cmbParity.TabIndex = 5
        '
        'lblStopBits
        '
        Me.lblStopBits.Location = New System.Drawing.Point(20, 127)
        Me.lblStopBits.Name = "lblStopBits"
        Me.lblStopBits.Size = New System.Drawing.Size(170, 20)
        Me.lblStopBits.TabIndex = 6
        Me.lblStopBits.Text = "Stop bits"
        '
        'cmbStopBits
        '
        Me.cmbStopBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStopBits.Location = New System.Drawing.Point(200, 125)
        Me.cmbStopBits.Name = "cmbStopBits"
        Me.cmbStopBits.Size = New System.Drawing.Size(180, 22)
        Me.cmbStopBits.TabIndex = 7
        '
        'lblFlowControl
        '
        Me.lblFlowControl.Location = New System.Drawing.Point(20, 162)
        Me.lblFlowControl.Name = "lblFlowControl"
        Me.lblFlowControl.Size = New System.Drawing.Size(170, 20)
        Me.lblFlowControl.TabIndex = 8
        Me.lblFlowControl.Text = "Flow control"
        '
        'cmbFlowControl
        '
        Me.cmbFlowControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFlowControl.Location = New System.Drawing.Point(200, 160)
        Me.cmbFlowControl.Name = "cmbFlowControl"
        Me.cmbFlowControl.Size = New System.Drawing.Size(180, 22)
        Me.cmbFlowControl.TabIndex = 9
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
        'SerialForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(400, 255)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblBaudRate)
        Me.Controls.Add(Me.cmbBaudRate)
        Me.Controls.Add(Me.lblDataLength)
        Me.Controls.Add(Me.cmbDataLength)
        Me.Controls.Add(Me.lblParity)
        Me.Controls.Add(Me.cmbParity)
        Me.Controls.Add(Me.lblStopBits)
        Me.Controls.Add(Me.cmbStopBits)
        Me.Controls.Add(Me.lblFlowControl)
        Me.Controls.Add(Me.cmbFlowControl)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SerialForm"
        Me.Text = "SerialForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBaudRate As FZ_CustomControl.LabelEx
    Friend WithEvents cmbBaudRate As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblDataLength As FZ_CustomControl.LabelEx
    Friend WithEvents cmbDataLength As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblParity As FZ_CustomControl.LabelEx
    Friend WithEvents cmbParity As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblStopBits As FZ_CustomControl.LabelEx
    Friend WithEvents cmbStopBits As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblFlowControl As FZ_CustomControl.LabelEx
    Friend WithEvents cmbFlowControl As FZ_CustomControl.ComboBoxEx
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
