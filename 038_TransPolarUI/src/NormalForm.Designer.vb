<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons()
        Me.tcNormal = New System.Windows.Forms.TabControl()
        Me.tabAreaSetting = New System.Windows.Forms.TabPage()
        Me.grpDisplay = New FZ_CustomControl.GroupPanel()
        Me.chkTransImage = New FZ_CustomControl.CheckBoxEx()
        Me.grpCircle = New FZ_CustomControl.GroupPanel()
        Me.lblOverlapEnd = New FZ_CustomControl.LabelEx()
        Me.LabelEx1 = New FZ_CustomControl.LabelEx()
        Me.vsetOverlapEnd = New FZ_CustomControl.ValueSetControl()
        Me.vsetOverlapStart = New FZ_CustomControl.ValueSetControl()
        Me.sldCutOut = New FZ_CustomControl.SliderSet()
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl()
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser()
        Me.imgMain = New FZ_CustomControl.SetupImageWindow()
        Me.btnHelp = New FZ_CustomControl.ImageButton()
        Me.btnCancel = New FZ_CustomControl.ImageButton()
        Me.btnOK = New FZ_CustomControl.ImageButton()
        Me.tcNormal.SuspendLayout()
        Me.tabAreaSetting.SuspendLayout()
        Me.grpDisplay.SuspendLayout()
        Me.grpCircle.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 40)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 0
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabAreaSetting)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabAreaSetting
        '
        Me.tabAreaSetting.Controls.Add(Me.grpDisplay)
        Me.tabAreaSetting.Controls.Add(Me.grpCircle)
        Me.tabAreaSetting.Controls.Add(Me.figsetSetting)
        Me.tabAreaSetting.Controls.Add(Me.zoomMain)
        Me.tabAreaSetting.Controls.Add(Me.imgMain)
        Me.tabAreaSetting.Controls.Add(Me.btnHelp)
        Me.tabAreaSetting.Controls.Add(Me.btnCancel)
        Me.tabAreaSetting.Controls.Add(Me.btnOK)
        Me.tabAreaSetting.Location = New System.Drawing.Point(4, 22)
        Me.tabAreaSetting.Name = "tabAreaSetting"
        Me.tabAreaSetting.Size = New System.Drawing.Size(1016, 702)
        Me.tabAreaSetting.Text = "領域設定"
        '
        'grpDisplay
        '
        Me.grpDisplay.Controls.Add(Me.chkTransImage)
        Me.grpDisplay.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDisplay.FrameWidth = 2
        Me.grpDisplay.Location = New System.Drawing.Point(760, 505)
        Me.grpDisplay.Name = "grpDisplay"
        Me.grpDisplay.Size = New System.Drawing.Size(224, 62)
        Me.grpDisplay.TextIdent = "DisplaySetting"
        Me.grpDisplay.TitleColor = System.Drawing.Color.Black
        Me.grpDisplay.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDisplay.TitleText = "表示設定"
        Me.grpDisplay.TransparentBackground = True
        '
        'chkTransImage
        '
        Me.chkTransImage.DataIdent = "dispTransImage"
        Me.chkTransImage.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkTransImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkTransImage.Location = New System.Drawing.Point(8, 28)
        Me.chkTransImage.Name = "chkTransImage"
        Me.chkTransImage.RefreshWindow = Nothing
        Me.chkTransImage.Size = New System.Drawing.Size(198, 18)
        Me.chkTransImage.TabIndex = 14
        Me.chkTransImage.Text = "変換後画像表示"
        Me.chkTransImage.TextIdent = "DispTransImage"
        Me.chkTransImage.UnitNo = -1
        Me.chkTransImage.ValueOff = 0
        Me.chkTransImage.ValueOn = 1
        '
        'grpCircle
        '
        Me.grpCircle.Controls.Add(Me.lblOverlapEnd)
        Me.grpCircle.Controls.Add(Me.LabelEx1)
        Me.grpCircle.Controls.Add(Me.vsetOverlapEnd)
        Me.grpCircle.Controls.Add(Me.vsetOverlapStart)
        Me.grpCircle.Controls.Add(Me.sldCutOut)
        Me.grpCircle.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCircle.FrameWidth = 2
        Me.grpCircle.Location = New System.Drawing.Point(14, 441)
        Me.grpCircle.Name = "grpCircle"
        Me.grpCircle.Size = New System.Drawing.Size(319, 158)
        Me.grpCircle.TextIdent = "CircleSetting"
        Me.grpCircle.TitleColor = System.Drawing.Color.Black
        Me.grpCircle.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpCircle.TitleText = "円周詳細設定"
        Me.grpCircle.TransparentBackground = False
        '
        'lblOverlapEnd
        '
        Me.lblOverlapEnd.DataIdent = ""
        Me.lblOverlapEnd.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOverlapEnd.Location = New System.Drawing.Point(17, 118)
        Me.lblOverlapEnd.Name = "lblOverlapEnd"
        Me.lblOverlapEnd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblOverlapEnd.RefreshWindow = Nothing
        Me.lblOverlapEnd.Size = New System.Drawing.Size(120, 25)
        Me.lblOverlapEnd.StopChangeEvent = True
        Me.lblOverlapEnd.TabIndex = 4
        Me.lblOverlapEnd.Text = "終端重畳："
        Me.lblOverlapEnd.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOverlapEnd.TextIdent = "CircleOverlapEnd:"
        Me.lblOverlapEnd.TransparentBackground = True
        Me.lblOverlapEnd.UnitNo = -1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Location = New System.Drawing.Point(17, 161)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(120, 25)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 3
        Me.LabelEx1.Text = "始端重畳："
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = "CircleOverlapStart:"
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        Me.LabelEx1.Visible = False
        '
        'vsetOverlapEnd
        '
        Me.vsetOverlapEnd.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsetOverlapEnd.DataIdent = "overlapEnd"
        Me.vsetOverlapEnd.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsetOverlapEnd.DecimalDigits = 0
        Me.vsetOverlapEnd.Interval = 100
        Me.vsetOverlapEnd.Location = New System.Drawing.Point(152, 118)
        Me.vsetOverlapEnd.MaxValue = 360.0R
        Me.vsetOverlapEnd.MinValue = 0.0R
        Me.vsetOverlapEnd.Name = "vsetOverlapEnd"
        Me.vsetOverlapEnd.PushChange = 1.0R
        Me.vsetOverlapEnd.PushMargin = 500
        Me.vsetOverlapEnd.RefreshWindow = Nothing
        Me.vsetOverlapEnd.Size = New System.Drawing.Size(150, 25)
        Me.vsetOverlapEnd.StopChangeEvent = True
        Me.vsetOverlapEnd.TabIndex = 2
        Me.vsetOverlapEnd.Text = "vsetOverlapEnd"
        Me.vsetOverlapEnd.TextIdent = ""
        Me.vsetOverlapEnd.TransparentBackground = True
        Me.vsetOverlapEnd.UnitNo = -1
        Me.vsetOverlapEnd.Value = 0.0R
        '
        'vsetOverlapStart
        '
        Me.vsetOverlapStart.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsetOverlapStart.DataIdent = "overlapStart"
        Me.vsetOverlapStart.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsetOverlapStart.DecimalDigits = 0
        Me.vsetOverlapStart.Interval = 100
        Me.vsetOverlapStart.Location = New System.Drawing.Point(152, 161)
        Me.vsetOverlapStart.MaxValue = 360.0R
        Me.vsetOverlapStart.MinValue = 0.0R
        Me.vsetOverlapStart.Name = "vsetOverlapStart"
        Me.vsetOverlapStart.PushChange = 1.0R
        Me.vsetOverlapStart.PushMargin = 500
        Me.vsetOverlapStart.RefreshWindow = Nothing
        Me.vsetOverlapStart.Size = New System.Drawing.Size(150, 25)
        Me.vsetOverlapStart.StopChangeEvent = True
        Me.vsetOverlapStart.TabIndex = 1
        Me.vsetOverlapStart.TextIdent = ""
        Me.vsetOverlapStart.TransparentBackground = False
        Me.vsetOverlapStart.UnitNo = -1
        Me.vsetOverlapStart.Value = 0.0R
        Me.vsetOverlapStart.Visible = False
        '
        'sldCutOut
        '
        Me.sldCutOut.DataIdent = "cutOutAngle"
        Me.sldCutOut.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldCutOut.DecimalDigits = 0
        Me.sldCutOut.Interval = 100
        Me.sldCutOut.LargeChange = 10.0R
        Me.sldCutOut.Location = New System.Drawing.Point(17, 32)
        Me.sldCutOut.MaxValue = 359.0R
        Me.sldCutOut.Measurement = 0.0R
        Me.sldCutOut.MinValue = 0.0R
        Me.sldCutOut.Name = "sldCutOut"
        Me.sldCutOut.PushMargin = 500
        Me.sldCutOut.RefreshWindow = Nothing
        Me.sldCutOut.Size = New System.Drawing.Size(285, 81)
        Me.sldCutOut.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldCutOut.SmallChange = 1.0R
        Me.sldCutOut.StopChangeEvent = True
        Me.sldCutOut.TabIndex = 0
        Me.sldCutOut.TabStop = False
        Me.sldCutOut.TextIdent = "CircleCutOut:"
        Me.sldCutOut.TickFrequency = 10.0R
        Me.sldCutOut.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldCutOut.Title = "切り出し角度："
        Me.sldCutOut.TrackBarOnly = False
        Me.sldCutOut.TransparentBackground = True
        Me.sldCutOut.UnitNo = -1
        '
        'figsetSetting
        '
        Me.figsetSetting.CautionMessage = ""
        Me.figsetSetting.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetSetting.CircleMode = 0
        Me.figsetSetting.DataIdent = ""
        Me.figsetSetting.DataIdentNum_Figure = 0
        Me.figsetSetting.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetSetting.DeleteDisable = True
        Me.figsetSetting.FigureKind = 0
        Me.figsetSetting.FigureMax = CType(1, Short)
        Me.figsetSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetSetting.ImageWindow = Nothing
        Me.figsetSetting.LineArrowMode = False
        Me.figsetSetting.Location = New System.Drawing.Point(13, 15)
        Me.figsetSetting.Name = "figsetSetting"
        Me.figsetSetting.NotOnlyFigureEnabled = False
        Me.figsetSetting.OrNotEnabled = False
        Me.figsetSetting.RefreshWindow = Nothing
        Me.figsetSetting.SelectedIndex = 0
        Me.figsetSetting.Size = New System.Drawing.Size(320, 420)
        Me.figsetSetting.StopChangeEvent = True
        Me.figsetSetting.TabIndex = 16
        Me.figsetSetting.TextIdent = ""
        Me.figsetSetting.TransparentBackground = True
        Me.figsetSetting.UnitNo = -1
        '
        'zoomMain
        '
        Me.zoomMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.zoomMain.DataIdent = ""
        Me.zoomMain.DataType = FZ_CustomControl.DATATYPE.None
        Me.zoomMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.zoomMain.ImageWindow = Me.imgMain
        Me.zoomMain.Location = New System.Drawing.Point(373, 505)
        Me.zoomMain.Name = "zoomMain"
        Me.zoomMain.RefreshWindow = Nothing
        Me.zoomMain.Size = New System.Drawing.Size(290, 130)
        Me.zoomMain.StopChangeEvent = True
        Me.zoomMain.TabIndex = 15
        Me.zoomMain.TextIdent = ""
        Me.zoomMain.TransparentBackground = True
        Me.zoomMain.UnitNo = -1
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = -1
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.Size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 3
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100
        '
        'btnHelp
        '
        Me.btnHelp.BorderColor = System.Drawing.Color.Empty
        Me.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnHelp.DataIdent = ""
        Me.btnHelp.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnHelp.DropDownMenu = Nothing
        Me.btnHelp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnHelp.Icon = Nothing
        Me.btnHelp.IconDisabled = Nothing
        Me.btnHelp.ImageDisabled = Nothing
        Me.btnHelp.ImageEnabledOFF = Nothing
        Me.btnHelp.ImageEnabledON = Nothing
        Me.btnHelp.Location = New System.Drawing.Point(3, 659)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RefreshWindow = Nothing
        Me.btnHelp.Size = New System.Drawing.Size(80, 40)
        Me.btnHelp.StopChangeEvent = True
        Me.btnHelp.TabIndex = 4
        Me.btnHelp.Text = "ヘルプ"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHelp.TextIdent = ""
        Me.btnHelp.TransparentBackground = False
        Me.btnHelp.UnitNo = -1
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnCancel.DataIdent = ""
        Me.btnCancel.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnCancel.DropDownMenu = Nothing
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnCancel.Icon = Nothing
        Me.btnCancel.IconDisabled = Nothing
        Me.btnCancel.ImageDisabled = Nothing
        Me.btnCancel.ImageEnabledOFF = Nothing
        Me.btnCancel.ImageEnabledON = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(287, 659)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = ""
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.Empty
        Me.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnOK.DataIdent = ""
        Me.btnOK.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnOK.DropDownMenu = Nothing
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnOK.Icon = Nothing
        Me.btnOK.IconDisabled = Nothing
        Me.btnOK.ImageDisabled = Nothing
        Me.btnOK.ImageEnabledOFF = Nothing
        Me.btnOK.ImageEnabledON = Nothing
        Me.btnOK.Location = New System.Drawing.Point(201, 659)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = ""
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'NormalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1022, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNormal)
        Me.Controls.Add(Me.tsbNormal)
        Me.Name = "NormalForm"
        Me.tcNormal.ResumeLayout(False)
        Me.tabAreaSetting.ResumeLayout(False)
        Me.grpDisplay.ResumeLayout(False)
        Me.grpCircle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabAreaSetting As System.Windows.Forms.TabPage
    Friend WithEvents figsetSetting As FZ_CustomControl.FigureSetControl
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents grpCircle As FZ_CustomControl.GroupPanel
    Friend WithEvents sldCutOut As FZ_CustomControl.SliderSet
    Friend WithEvents vsetOverlapEnd As FZ_CustomControl.ValueSetControl
    Friend WithEvents vsetOverlapStart As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblOverlapEnd As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents grpDisplay As FZ_CustomControl.GroupPanel
    Friend WithEvents chkTransImage As FZ_CustomControl.CheckBoxEx

End Class
