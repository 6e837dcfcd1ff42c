<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LightSettingControl
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LightSettingControl))
        Me.imglstIntel = New System.Windows.Forms.ImageList
        Me.imglstLTC50 = New System.Windows.Forms.ImageList
        Me.imglstLTC20 = New System.Windows.Forms.ImageList
        Me.grpLightSetting = New FZ_CustomControl.GroupPanel
        Me.lblPatternNo = New FZ_CustomControl.LabelEx
        Me.lblPatternTitle = New FZ_CustomControl.LabelEx
        Me.lblPartsNo = New FZ_CustomControl.LabelEx
        Me.lblPartsTitle = New FZ_CustomControl.LabelEx
        Me.lblNotConnected = New FZ_CustomControl.LabelEx
        Me.picImage = New System.Windows.Forms.PictureBox
        Me.btnTurn = New FZ_CustomControl.ImageButton
        Me.btnSelectPattern = New FZ_CustomControl.ImageButton
        Me.lstLightSetting = New System.Windows.Forms.ListView
        Me.sldPartsValue = New FZ_CustomControl.SliderSet
        Me.imglstMG = New System.Windows.Forms.ImageList
        Me.grpLightSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'imglstIntel
        '
        Me.imglstIntel.ImageSize = New System.Drawing.Size(100, 100)
        Me.imglstIntel.Images.Clear()
        Me.imglstIntel.Images.Add(CType(resources.GetObject("resource"), System.Drawing.Image))
        Me.imglstIntel.Images.Add(CType(resources.GetObject("resource1"), System.Drawing.Image))
        Me.imglstIntel.Images.Add(CType(resources.GetObject("resource2"), System.Drawing.Image))
        Me.imglstIntel.Images.Add(CType(resources.GetObject("resource3"), System.Drawing.Image))
        '
        'imglstLTC50
        '
        Me.imglstLTC50.ImageSize = New System.Drawing.Size(100, 100)
        Me.imglstLTC50.Images.Clear()
        Me.imglstLTC50.Images.Add(CType(resources.GetObject("resource4"), System.Drawing.Image))
        Me.imglstLTC50.Images.Add(CType(resources.GetObject("resource5"), System.Drawing.Image))
        Me.imglstLTC50.Images.Add(CType(resources.GetObject("resource6"), System.Drawing.Image))
        Me.imglstLTC50.Images.Add(CType(resources.GetObject("resource7"), System.Drawing.Image))
        '
        'imglstLTC20
        '
        Me.imglstLTC20.ImageSize = New System.Drawing.Size(100, 100)
        Me.imglstLTC20.Images.Clear()
        Me.imglstLTC20.Images.Add(CType(resources.GetObject("resource8"), System.Drawing.Image))
        Me.imglstLTC20.Images.Add(CType(resources.GetObject("resource9"), System.Drawing.Image))
        Me.imglstLTC20.Images.Add(CType(resources.GetObject("resource10"), System.Drawing.Image))
        Me.imglstLTC20.Images.Add(CType(resources.GetObject("resource11"), System.Drawing.Image))
        '
        'grpLightSetting
        '
        Me.grpLightSetting.Controls.Add(Me.lblPatternNo)
        Me.grpLightSetting.Controls.Add(Me.lblPatternTitle)
        Me.grpLightSetting.Controls.Add(Me.lblPartsNo)
        Me.grpLightSetting.Controls.Add(Me.lblPartsTitle)
        Me.grpLightSetting.Controls.Add(Me.lblNotConnected)
        Me.grpLightSetting.Controls.Add(Me.picImage)
        Me.grpLightSetting.Controls.Add(Me.btnTurn)
        Me.grpLightSetting.Controls.Add(Me.btnSelectPattern)
        Me.grpLightSetting.Controls.Add(Me.lstLightSetting)
        Me.grpLightSetting.Controls.Add(Me.sldPartsValue)
        Me.grpLightSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpLightSetting.FrameWidth = 2
        Me.grpLightSetting.Location = New System.Drawing.Point(0, 0)
        Me.grpLightSetting.Name = "grpLightSetting"
        Me.grpLightSetting.Size = New System.Drawing.Size(341, 288)
        Me.grpLightSetting.TextIdent = ""
        Me.grpLightSetting.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpLightSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpLightSetting.TitleText = "照明調整設定"
        Me.grpLightSetting.TransparentBackground = True
        '
        'lblPatternNo
        '
        Me.lblPatternNo.DataIdent = ""
        Me.lblPatternNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPatternNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPatternNo.Location = New System.Drawing.Point(139, 179)
        Me.lblPatternNo.Name = "lblPatternNo"
        Me.lblPatternNo.RefreshWindow = Nothing
        Me.lblPatternNo.Size = New System.Drawing.Size(23, 17)
        Me.lblPatternNo.StopChangeEvent = True
        Me.lblPatternNo.TabIndex = 31
        Me.lblPatternNo.Text = "0"
        Me.lblPatternNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPatternNo.TextIdent = ""
        Me.lblPatternNo.TransparentBackground = True
        Me.lblPatternNo.UnitNo = -1
        '
        'lblPatternTitle
        '
        Me.lblPatternTitle.DataIdent = ""
        Me.lblPatternTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPatternTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPatternTitle.Location = New System.Drawing.Point(48, 177)
        Me.lblPatternTitle.Name = "lblPatternTitle"
        Me.lblPatternTitle.RefreshWindow = Nothing
        Me.lblPatternTitle.Size = New System.Drawing.Size(102, 17)
        Me.lblPatternTitle.StopChangeEvent = True
        Me.lblPatternTitle.TabIndex = 30
        Me.lblPatternTitle.Text = "パターンNo : "
        Me.lblPatternTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPatternTitle.TextIdent = ""
        Me.lblPatternTitle.TransparentBackground = True
        Me.lblPatternTitle.UnitNo = -1
        '
        'lblPartsNo
        '
        Me.lblPartsNo.DataIdent = ""
        Me.lblPartsNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPartsNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPartsNo.Location = New System.Drawing.Point(98, 206)
        Me.lblPartsNo.Name = "lblPartsNo"
        Me.lblPartsNo.RefreshWindow = Nothing
        Me.lblPartsNo.Size = New System.Drawing.Size(16, 16)
        Me.lblPartsNo.StopChangeEvent = True
        Me.lblPartsNo.TabIndex = 25
        Me.lblPartsNo.Text = "0"
        Me.lblPartsNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPartsNo.TextIdent = ""
        Me.lblPartsNo.TransparentBackground = True
        Me.lblPartsNo.UnitNo = -1
        '
        'lblPartsTitle
        '
        Me.lblPartsTitle.DataIdent = ""
        Me.lblPartsTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPartsTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPartsTitle.Location = New System.Drawing.Point(48, 206)
        Me.lblPartsTitle.Name = "lblPartsTitle"
        Me.lblPartsTitle.RefreshWindow = Nothing
        Me.lblPartsTitle.Size = New System.Drawing.Size(52, 16)
        Me.lblPartsTitle.StopChangeEvent = True
        Me.lblPartsTitle.TabIndex = 24
        Me.lblPartsTitle.Text = "部位 : "
        Me.lblPartsTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPartsTitle.TextIdent = ""
        Me.lblPartsTitle.TransparentBackground = True
        Me.lblPartsTitle.UnitNo = -1
        '
        'lblNotConnected
        '
        Me.lblNotConnected.DataIdent = ""
        Me.lblNotConnected.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNotConnected.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNotConnected.Location = New System.Drawing.Point(20, 51)
        Me.lblNotConnected.Name = "lblNotConnected"
        Me.lblNotConnected.RefreshWindow = Nothing
        Me.lblNotConnected.Size = New System.Drawing.Size(301, 16)
        Me.lblNotConnected.StopChangeEvent = True
        Me.lblNotConnected.TabIndex = 22
        Me.lblNotConnected.Text = "調整可能な照明が接続されていません。"
        Me.lblNotConnected.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNotConnected.TextIdent = ""
        Me.lblNotConnected.TransparentBackground = True
        Me.lblNotConnected.UnitNo = -1
        '
        'picImage
        '
        Me.picImage.Location = New System.Drawing.Point(22, 27)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(101, 101)
        '
        'btnTurn
        '
        Me.btnTurn.BorderColor = System.Drawing.Color.Empty
        Me.btnTurn.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnTurn.DataIdent = ""
        Me.btnTurn.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnTurn.DropDownMenu = Nothing
        Me.btnTurn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnTurn.Icon = Nothing
        Me.btnTurn.IconDisabled = Nothing
        Me.btnTurn.ImageDisabled = Nothing
        Me.btnTurn.ImageEnabledOFF = Nothing
        Me.btnTurn.ImageEnabledON = Nothing
        Me.btnTurn.Location = New System.Drawing.Point(34, 134)
        Me.btnTurn.Name = "btnTurn"
        Me.btnTurn.RefreshWindow = Nothing
        Me.btnTurn.Size = New System.Drawing.Size(80, 25)
        Me.btnTurn.StopChangeEvent = True
        Me.btnTurn.TabIndex = 16
        Me.btnTurn.Text = "回転"
        Me.btnTurn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTurn.TextIdent = ""
        Me.btnTurn.TransparentBackground = False
        Me.btnTurn.UnitNo = -1
        '
        'btnSelectPattern
        '
        Me.btnSelectPattern.BorderColor = System.Drawing.Color.Empty
        Me.btnSelectPattern.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSelectPattern.DataIdent = ""
        Me.btnSelectPattern.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSelectPattern.DropDownMenu = Nothing
        Me.btnSelectPattern.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnSelectPattern.Icon = Nothing
        Me.btnSelectPattern.IconDisabled = Nothing
        Me.btnSelectPattern.ImageDisabled = Nothing
        Me.btnSelectPattern.ImageEnabledOFF = Nothing
        Me.btnSelectPattern.ImageEnabledON = Nothing
        Me.btnSelectPattern.Location = New System.Drawing.Point(169, 171)
        Me.btnSelectPattern.Name = "btnSelectPattern"
        Me.btnSelectPattern.RefreshWindow = Nothing
        Me.btnSelectPattern.Size = New System.Drawing.Size(113, 25)
        Me.btnSelectPattern.StopChangeEvent = True
        Me.btnSelectPattern.TabIndex = 19
        Me.btnSelectPattern.Text = "パターン選択"
        Me.btnSelectPattern.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSelectPattern.TextIdent = ""
        Me.btnSelectPattern.TransparentBackground = False
        Me.btnSelectPattern.UnitNo = -1
        '
        'lstLightSetting
        '
        Me.lstLightSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstLightSetting.FullRowSelect = True
        Me.lstLightSetting.Location = New System.Drawing.Point(169, 16)
        Me.lstLightSetting.Name = "lstLightSetting"
        Me.lstLightSetting.Size = New System.Drawing.Size(113, 138)
        Me.lstLightSetting.TabIndex = 17
        Me.lstLightSetting.View = System.Windows.Forms.View.Details
        '
        'sldPartsValue
        '
        Me.sldPartsValue.BackColor = System.Drawing.SystemColors.Window
        Me.sldPartsValue.DataIdent = ""
        Me.sldPartsValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.sldPartsValue.DecimalDigits = 0
        Me.sldPartsValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldPartsValue.Interval = 10
        Me.sldPartsValue.LargeChange = 10
        Me.sldPartsValue.Location = New System.Drawing.Point(99, 206)
        Me.sldPartsValue.MaxValue = 255
        Me.sldPartsValue.Measurement = 0
        Me.sldPartsValue.MinValue = 0
        Me.sldPartsValue.Name = "sldPartsValue"
        Me.sldPartsValue.PushMargin = 500
        Me.sldPartsValue.RefreshWindow = Nothing
        Me.sldPartsValue.Size = New System.Drawing.Size(221, 70)
        Me.sldPartsValue.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldPartsValue.SmallChange = 1
        Me.sldPartsValue.StopChangeEvent = True
        Me.sldPartsValue.TabIndex = 33
        Me.sldPartsValue.TabStop = False
        Me.sldPartsValue.TextIdent = ""
        Me.sldPartsValue.TickFrequency = 10
        Me.sldPartsValue.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldPartsValue.Title = ""
        Me.sldPartsValue.TrackBarOnly = False
        Me.sldPartsValue.TransparentBackground = True
        Me.sldPartsValue.UnitNo = -1
        '
        'imglstMG
        '
        Me.imglstMG.ImageSize = New System.Drawing.Size(100, 100)
        Me.imglstMG.Images.Clear()
        Me.imglstMG.Images.Add(CType(resources.GetObject("resource12"), System.Drawing.Image))
        '
        'LightSettingControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.grpLightSetting)
        Me.Name = "LightSettingControl"
        Me.Size = New System.Drawing.Size(341, 288)
        Me.grpLightSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imglstIntel As System.Windows.Forms.ImageList
    Friend WithEvents imglstLTC50 As System.Windows.Forms.ImageList
    Friend WithEvents imglstLTC20 As System.Windows.Forms.ImageList
    Friend WithEvents grpLightSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents lblPatternNo As FZ_CustomControl.LabelEx
    Friend WithEvents lblPatternTitle As FZ_CustomControl.LabelEx
    Friend WithEvents lblPartsNo As FZ_CustomControl.LabelEx
    Friend WithEvents lblPartsTitle As FZ_CustomControl.LabelEx
    Friend WithEvents lblNotConnected As FZ_CustomControl.LabelEx
    Friend WithEvents picImage As System.Windows.Forms.PictureBox
    Friend WithEvents btnTurn As FZ_CustomControl.ImageButton
    Friend WithEvents btnSelectPattern As FZ_CustomControl.ImageButton
    Friend WithEvents lstLightSetting As System.Windows.Forms.ListView
    Friend WithEvents sldPartsValue As FZ_CustomControl.SliderSet
    Friend WithEvents imglstMG As System.Windows.Forms.ImageList

End Class
