<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JudgeMonitorForm
    Inherits FZ_FormBase.FZ_FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.ｌblResultMsg = New FZ_CustomControl.LabelEx()
        Me.btnAdjust = New FZ_CustomControl.ImageButton()
        Me.btnMoveImage = New FZ_CustomControl.ImageButton()
        Me.LabelEx3 = New FZ_CustomControl.LabelEx()
        Me.FolderBrowser1 = New FZ_CustomControl.FolderBrowser()
        Me.lblFileName = New FZ_CustomControl.LabelEx()
        Me.btnVoid = New FZ_CustomControl.ImageButton()
        Me.SuspendLayout()
        '
        'ｌblResultMsg
        '
        Me.ｌblResultMsg.DataIdent = ""
        Me.ｌblResultMsg.DataType = FZ_CustomControl.DATATYPE.None
        Me.ｌblResultMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ｌblResultMsg.Location = New System.Drawing.Point(3, 31)
        Me.ｌblResultMsg.Name = "ｌblResultMsg"
        Me.ｌblResultMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ｌblResultMsg.RefreshWindow = Nothing
        Me.ｌblResultMsg.Size = New System.Drawing.Size(387, 21)
        Me.ｌblResultMsg.StopChangeEvent = True
        Me.ｌblResultMsg.TabIndex = 0
        Me.ｌblResultMsg.Text = "判定結果が[      ]となりました"
        Me.ｌblResultMsg.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ｌblResultMsg.TextIdent = ""
        Me.ｌblResultMsg.TransparentBackground = True
        Me.ｌblResultMsg.UnitNo = -1
        '
        'btnAdjust
        '
        Me.btnAdjust.BorderColor = System.Drawing.Color.Empty
        Me.btnAdjust.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAdjust.DataIdent = ""
        Me.btnAdjust.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAdjust.DropDownMenu = Nothing
        Me.btnAdjust.Icon = Nothing
        Me.btnAdjust.IconDisabled = Nothing
        Me.btnAdjust.ImageDisabled = Nothing
        Me.btnAdjust.ImageEnabledOFF = Nothing
        Me.btnAdjust.ImageEnabledON = Nothing
        Me.btnAdjust.Location = New System.Drawing.Point(18, 58)
        Me.btnAdjust.Name = "btnAdjust"
        Me.btnAdjust.RefreshWindow = Nothing
        Me.btnAdjust.Size = New System.Drawing.Size(120, 40)
        Me.btnAdjust.StopChangeEvent = True
        Me.btnAdjust.TabIndex = 2
        Me.btnAdjust.Text = "設定を調整"
        Me.btnAdjust.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAdjust.TextIdent = ""
        Me.btnAdjust.TransparentBackground = True
        Me.btnAdjust.UnitNo = -1
        '
        'btnMoveImage
        '
        Me.btnMoveImage.BorderColor = System.Drawing.Color.Empty
        Me.btnMoveImage.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMoveImage.DataIdent = ""
        Me.btnMoveImage.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMoveImage.DropDownMenu = Nothing
        Me.btnMoveImage.Icon = Nothing
        Me.btnMoveImage.IconDisabled = Nothing
        Me.btnMoveImage.ImageDisabled = Nothing
        Me.btnMoveImage.ImageEnabledOFF = Nothing
        Me.btnMoveImage.ImageEnabledON = Nothing
        Me.btnMoveImage.Location = New System.Drawing.Point(144, 58)
        Me.btnMoveImage.Name = "btnMoveImage"
        Me.btnMoveImage.RefreshWindow = Nothing
        Me.btnMoveImage.Size = New System.Drawing.Size(120, 40)
        Me.btnMoveImage.StopChangeEvent = True
        Me.btnMoveImage.TabIndex = 3
        Me.btnMoveImage.Text = "画像を移動"
        Me.btnMoveImage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMoveImage.TextIdent = ""
        Me.btnMoveImage.TransparentBackground = True
        Me.btnMoveImage.UnitNo = -1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(18, 104)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(283, 23)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 4
        Me.LabelEx3.Text = "画像ファイル移動先："
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = ""
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'FolderBrowser1
        '
        Me.FolderBrowser1.ConnectionSelectEnable = False
        Me.FolderBrowser1.DataIdent = ""
        Me.FolderBrowser1.DataType = FZ_CustomControl.DATATYPE.None
        Me.FolderBrowser1.ExSupportFolder = New String() {"RAMDISK", "USBDISK"}
        Me.FolderBrowser1.FolderName = "FolderBrowser"
        Me.FolderBrowser1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.FolderBrowser1.IsImageFolder = False
        Me.FolderBrowser1.IsLocalPC = False
        Me.FolderBrowser1.IsMemFolder = False
        Me.FolderBrowser1.IsUSBMemory = False
        Me.FolderBrowser1.Location = New System.Drawing.Point(18, 123)
        Me.FolderBrowser1.Name = "FolderBrowser1"
        Me.FolderBrowser1.RefreshWindow = Nothing
        Me.FolderBrowser1.RootFolder = ".\"
        Me.FolderBrowser1.Size = New System.Drawing.Size(372, 20)
        Me.FolderBrowser1.StopChangeEvent = True
        Me.FolderBrowser1.TabIndex = 5
        Me.FolderBrowser1.TextIdent = ""
        Me.FolderBrowser1.TransparentBackground = True
        Me.FolderBrowser1.UnitNo = -1
        Me.FolderBrowser1.VisibleNewFolder = True
        '
        'lblFileName
        '
        Me.lblFileName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFileName.DataIdent = ""
        Me.lblFileName.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblFileName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFileName.Location = New System.Drawing.Point(3, 4)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFileName.RefreshWindow = Nothing
        Me.lblFileName.Size = New System.Drawing.Size(404, 21)
        Me.lblFileName.StopChangeEvent = True
        Me.lblFileName.TabIndex = 6
        Me.lblFileName.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFileName.TextIdent = ""
        Me.lblFileName.TransparentBackground = True
        Me.lblFileName.UnitNo = -1
        '
        'btnVoid
        '
        Me.btnVoid.BorderColor = System.Drawing.Color.Empty
        Me.btnVoid.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnVoid.DataIdent = ""
        Me.btnVoid.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnVoid.DropDownMenu = Nothing
        Me.btnVoid.Icon = Nothing
        Me.btnVoid.IconDisabled = Nothing
        Me.btnVoid.ImageDisabled = Nothing
        Me.btnVoid.ImageEnabledOFF = Nothing
        Me.btnVoid.ImageEnabledON = Nothing
        Me.btnVoid.Location = New System.Drawing.Point(270, 58)
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.RefreshWindow = Nothing
        Me.btnVoid.Size = New System.Drawing.Size(120, 40)
        Me.btnVoid.StopChangeEvent = True
        Me.btnVoid.TabIndex = 7
        Me.btnVoid.Text = "無視"
        Me.btnVoid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnVoid.TextIdent = ""
        Me.btnVoid.TransparentBackground = True
        Me.btnVoid.UnitNo = -1
        '
        'JudgeMonitorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(410, 156)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnVoid)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.FolderBrowser1)
        Me.Controls.Add(Me.LabelEx3)
        Me.Controls.Add(Me.btnMoveImage)
        Me.Controls.Add(Me.btnAdjust)
        Me.Controls.Add(Me.ｌblResultMsg)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "JudgeMonitorForm"
        Me.Text = "JudgeMonitorForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ｌblResultMsg As FZ_CustomControl.LabelEx
    Friend WithEvents btnAdjust As FZ_CustomControl.ImageButton
    Friend WithEvents btnMoveImage As FZ_CustomControl.ImageButton
    Friend WithEvents LabelEx3 As FZ_CustomControl.LabelEx
    Friend WithEvents FolderBrowser1 As FZ_CustomControl.FolderBrowser
    Friend WithEvents lblFileName As FZ_CustomControl.LabelEx
    Friend WithEvents btnVoid As FZ_CustomControl.ImageButton
End Class
