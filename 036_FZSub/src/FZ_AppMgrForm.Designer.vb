<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZ_AppMgrForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FZ_AppMgrForm))
        Me.pnlForm = New FZ_CustomControl.ImagePanel
        Me.btnLcdOff = New FZ_CustomControl.ImageButton
        Me.btnPnlSizeChange = New FZ_CustomControl.ImageButton
        Me.btnCapture = New FZ_CustomControl.ImageButton
        Me.ErrorProc1 = New FZ_PanDAForm.ErrorProc
        Me.btnLine = New FZ_CustomControl.ImageButton
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlForm
        '
        Me.pnlForm.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlForm.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlForm.Controls.Add(Me.btnLine)
        Me.pnlForm.Controls.Add(Me.btnLcdOff)
        Me.pnlForm.Controls.Add(Me.btnPnlSizeChange)
        Me.pnlForm.Controls.Add(Me.btnCapture)
        Me.pnlForm.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.pnlForm.Location = New System.Drawing.Point(0, 0)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.PanelImage = Nothing
        Me.pnlForm.Size = New System.Drawing.Size(1024, 40)
        Me.pnlForm.TransparentBackground = False
        '
        'btnLcdOff
        '
        Me.btnLcdOff.BorderColor = System.Drawing.Color.Empty
        Me.btnLcdOff.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnLcdOff.DataIdent = ""
        Me.btnLcdOff.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnLcdOff.DropDownMenu = Nothing
        Me.btnLcdOff.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnLcdOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLcdOff.Icon = Nothing
        Me.btnLcdOff.IconDisabled = Nothing
        Me.btnLcdOff.ImageDisabled = CType(resources.GetObject("btnLcdOff.ImageDisabled"), System.Drawing.Image)
        Me.btnLcdOff.ImageEnabledOFF = CType(resources.GetObject("btnLcdOff.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnLcdOff.ImageEnabledON = CType(resources.GetObject("btnLcdOff.ImageEnabledON"), System.Drawing.Image)
        Me.btnLcdOff.Location = New System.Drawing.Point(889, 5)
        Me.btnLcdOff.Name = "btnLcdOff"
        Me.btnLcdOff.RefreshWindow = Nothing
        Me.btnLcdOff.Size = New System.Drawing.Size(100, 30)
        Me.btnLcdOff.StopChangeEvent = True
        Me.btnLcdOff.TabIndex = 4
        Me.btnLcdOff.Text = "LCD off"
        Me.btnLcdOff.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLcdOff.TextIdent = ""
        Me.btnLcdOff.TransparentBackground = False
        Me.btnLcdOff.UnitNo = -1
        '
        'btnPnlSizeChange
        '
        Me.btnPnlSizeChange.BorderColor = System.Drawing.Color.Gray
        Me.btnPnlSizeChange.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPnlSizeChange.DataIdent = ""
        Me.btnPnlSizeChange.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPnlSizeChange.DropDownMenu = Nothing
        Me.btnPnlSizeChange.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnPnlSizeChange.Icon = Nothing
        Me.btnPnlSizeChange.IconDisabled = Nothing
        Me.btnPnlSizeChange.ImageDisabled = CType(resources.GetObject("btnPnlSizeChange.ImageDisabled"), System.Drawing.Image)
        Me.btnPnlSizeChange.ImageEnabledOFF = CType(resources.GetObject("btnPnlSizeChange.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPnlSizeChange.ImageEnabledON = CType(resources.GetObject("btnPnlSizeChange.ImageEnabledON"), System.Drawing.Image)
        Me.btnPnlSizeChange.Location = New System.Drawing.Point(1004, 0)
        Me.btnPnlSizeChange.Name = "btnPnlSizeChange"
        Me.btnPnlSizeChange.RefreshWindow = Nothing
        Me.btnPnlSizeChange.Size = New System.Drawing.Size(20, 40)
        Me.btnPnlSizeChange.StopChangeEvent = True
        Me.btnPnlSizeChange.TabIndex = 3
        Me.btnPnlSizeChange.Text = "<"
        Me.btnPnlSizeChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPnlSizeChange.TextIdent = ""
        Me.btnPnlSizeChange.TransparentBackground = False
        Me.btnPnlSizeChange.UnitNo = -1
        '
        'btnCapture
        '
        Me.btnCapture.BorderColor = System.Drawing.Color.Empty
        Me.btnCapture.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnCapture.DataIdent = ""
        Me.btnCapture.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnCapture.DropDownMenu = Nothing
        Me.btnCapture.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnCapture.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCapture.Icon = Nothing
        Me.btnCapture.IconDisabled = Nothing
        Me.btnCapture.ImageDisabled = CType(resources.GetObject("btnCapture.ImageDisabled"), System.Drawing.Image)
        Me.btnCapture.ImageEnabledOFF = CType(resources.GetObject("btnCapture.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCapture.ImageEnabledON = CType(resources.GetObject("btnCapture.ImageEnabledON"), System.Drawing.Image)
        Me.btnCapture.Location = New System.Drawing.Point(766, 5)
        Me.btnCapture.Name = "btnCapture"
        Me.btnCapture.RefreshWindow = Nothing
        Me.btnCapture.Size = New System.Drawing.Size(100, 30)
        Me.btnCapture.StopChangeEvent = True
        Me.btnCapture.TabIndex = 0
        Me.btnCapture.Text = "Capture"
        Me.btnCapture.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCapture.TextIdent = ""
        Me.btnCapture.TransparentBackground = False
        Me.btnCapture.UnitNo = -1
        '
        'ErrorProc1
        '
        Me.ErrorProc1.userForm = Me
        '
        'btnLine
        '
        Me.btnLine.BorderColor = System.Drawing.Color.Empty
        Me.btnLine.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnLine.DataIdent = ""
        Me.btnLine.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnLine.DropDownMenu = Nothing
        Me.btnLine.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLine.Icon = Nothing
        Me.btnLine.IconDisabled = Nothing
        Me.btnLine.ImageDisabled = CType(resources.GetObject("btnLine.ImageDisabled"), System.Drawing.Image)
        Me.btnLine.ImageEnabledOFF = CType(resources.GetObject("btnLine.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnLine.ImageEnabledON = CType(resources.GetObject("btnLine.ImageEnabledON"), System.Drawing.Image)
        Me.btnLine.Location = New System.Drawing.Point(643, 5)
        Me.btnLine.Name = "btnLine"
        Me.btnLine.RefreshWindow = Nothing
        Me.btnLine.Size = New System.Drawing.Size(100, 30)
        Me.btnLine.StopChangeEvent = True
        Me.btnLine.TabIndex = 5
        Me.btnLine.Text = "Line"
        Me.btnLine.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLine.TextIdent = ""
        Me.btnLine.TransparentBackground = False
        Me.btnLine.UnitNo = -1
        '
        'FZ_AppMgrForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1024, 40)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 728)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FZ_AppMgrForm"
        Me.TopMost = True
        Me.pnlForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlForm As FZ_CustomControl.ImagePanel
    Friend WithEvents btnCapture As FZ_CustomControl.ImageButton
    Friend WithEvents btnPnlSizeChange As FZ_CustomControl.ImageButton
    Friend WithEvents btnLcdOff As FZ_CustomControl.ImageButton
    Friend WithEvents ErrorProc1 As FZ_PanDAForm.ErrorProc
    Friend WithEvents btnLine As FZ_CustomControl.ImageButton

End Class
