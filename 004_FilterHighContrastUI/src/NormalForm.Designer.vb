<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.grpDispImage = New FZ_CustomControl.GroupPanel
        Me.lblthrFreese = New FZ_CustomControl.LabelEx
        Me.btnDispChange = New FZ_CustomControl.ImageButton
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.colSet = New FZ_CustomControl.ColorSetControl
        Me.grpColor = New FZ_CustomControl.GroupPanel
        Me.chkResultImage = New FZ_CustomControl.CheckBoxEx
        Me.radRGBCommon = New FZ_CustomControl.RadioButtonEx
        Me.radRGBIndividual = New FZ_CustomControl.RadioButtonEx
        Me.lmtCommon = New FZ_CustomControl.LimitSlider
        Me.lblBlue = New FZ_CustomControl.LabelEx
        Me.lmtBlue = New FZ_CustomControl.LimitSlider
        Me.lblGreen = New FZ_CustomControl.LabelEx
        Me.lmtGreen = New FZ_CustomControl.LimitSlider
        Me.lblRed = New FZ_CustomControl.LabelEx
        Me.lmtRed = New FZ_CustomControl.LimitSlider
        Me.grpGray = New FZ_CustomControl.GroupPanel
        Me.CheckBoxEx1 = New FZ_CustomControl.CheckBoxEx
        Me.lmtGray = New FZ_CustomControl.LimitSlider
        Me.lblGray = New FZ_CustomControl.LabelEx
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpDispImage.SuspendLayout()
        Me.grpColor.SuspendLayout()
        Me.grpGray.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 40)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 0
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabMenu1)
        Me.tcNormal.Controls.Add(Me.tabMenu2)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.colSet)
        Me.tabMenu1.Controls.Add(Me.GroupPanel1)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grpDispImage)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.grpColor)
        Me.tabMenu1.Controls.Add(Me.grpGray)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "フィルタ設定"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 0
        Me.GroupPanel1.Location = New System.Drawing.Point(701, 505)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(225, 175)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = 1
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 0
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100
        '
        'grpDispImage
        '
        Me.grpDispImage.Controls.Add(Me.lblthrFreese)
        Me.grpDispImage.Controls.Add(Me.btnDispChange)
        Me.grpDispImage.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispImage.FrameWidth = 2
        Me.grpDispImage.Location = New System.Drawing.Point(13, 15)
        Me.grpDispImage.Name = "grpDispImage"
        Me.grpDispImage.Size = New System.Drawing.Size(341, 74)
        Me.grpDispImage.TextIdent = "Display"
        Me.grpDispImage.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDispImage.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispImage.TitleText = "表示"
        Me.grpDispImage.TransparentBackground = True
        '
        'lblthrFreese
        '
        Me.lblthrFreese.DataIdent = ""
        Me.lblthrFreese.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblthrFreese.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblthrFreese.Location = New System.Drawing.Point(13, 32)
        Me.lblthrFreese.Name = "lblthrFreese"
        Me.lblthrFreese.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblthrFreese.RefreshWindow = Nothing
        Me.lblthrFreese.Size = New System.Drawing.Size(194, 15)
        Me.lblthrFreese.StopChangeEvent = True
        Me.lblthrFreese.TabIndex = 11
        Me.lblthrFreese.Text = "フリーズ画像を表示中"
        Me.lblthrFreese.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblthrFreese.TextIdent = ""
        Me.lblthrFreese.TransparentBackground = True
        Me.lblthrFreese.UnitNo = -1
        '
        'btnDispChange
        '
        Me.btnDispChange.BorderColor = System.Drawing.Color.Empty
        Me.btnDispChange.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDispChange.DataIdent = ""
        Me.btnDispChange.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDispChange.DropDownMenu = Nothing
        Me.btnDispChange.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDispChange.Icon = Nothing
        Me.btnDispChange.IconDisabled = Nothing
        Me.btnDispChange.ImageDisabled = CType(resources.GetObject("btnDispChange.ImageDisabled"), System.Drawing.Image)
        Me.btnDispChange.ImageEnabledOFF = CType(resources.GetObject("btnDispChange.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnDispChange.ImageEnabledON = CType(resources.GetObject("btnDispChange.ImageEnabledON"), System.Drawing.Image)
        Me.btnDispChange.Location = New System.Drawing.Point(215, 20)
        Me.btnDispChange.Name = "btnDispChange"
        Me.btnDispChange.RefreshWindow = Me.imgMain
        Me.btnDispChange.Size = New System.Drawing.Size(111, 40)
        Me.btnDispChange.StopChangeEvent = True
        Me.btnDispChange.TabIndex = 10
        Me.btnDispChange.Text = "Change display"
        Me.btnDispChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDispChange.TextIdent = "DispChange"
        Me.btnDispChange.TransparentBackground = False
        Me.btnDispChange.UnitNo = -1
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
        Me.btnHelp.ImageDisabled = CType(resources.GetObject("btnHelp.ImageDisabled"), System.Drawing.Image)
        Me.btnHelp.ImageEnabledOFF = CType(resources.GetObject("btnHelp.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnHelp.ImageEnabledON = CType(resources.GetObject("btnHelp.ImageEnabledON"), System.Drawing.Image)
        Me.btnHelp.Location = New System.Drawing.Point(3, 659)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RefreshWindow = Nothing
        Me.btnHelp.Size = New System.Drawing.Size(80, 40)
        Me.btnHelp.StopChangeEvent = True
        Me.btnHelp.TabIndex = 4
        Me.btnHelp.Text = "ヘルプ"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHelp.TextIdent = "Help"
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
        Me.btnCancel.ImageDisabled = CType(resources.GetObject("btnCancel.ImageDisabled"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledOFF = CType(resources.GetObject("btnCancel.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledON = CType(resources.GetObject("btnCancel.ImageEnabledON"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(287, 659)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = "Cancel"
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
        Me.btnOK.ImageDisabled = CType(resources.GetObject("btnOK.ImageDisabled"), System.Drawing.Image)
        Me.btnOK.ImageEnabledOFF = CType(resources.GetObject("btnOK.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnOK.ImageEnabledON = CType(resources.GetObject("btnOK.ImageEnabledON"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(201, 659)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = "OK"
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'zoomMain
        '
        Me.zoomMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.zoomMain.DataIdent = ""
        Me.zoomMain.DataType = FZ_CustomControl.DATATYPE.None
        Me.zoomMain.ImageWindow = Me.imgMain
        Me.zoomMain.Location = New System.Drawing.Point(373, 505)
        Me.zoomMain.Name = "zoomMain"
        Me.zoomMain.RefreshWindow = Nothing
        Me.zoomMain.Size = New System.Drawing.Size(290, 130)
        Me.zoomMain.StopChangeEvent = True
        Me.zoomMain.TabIndex = 1
        Me.zoomMain.TextIdent = ""
        Me.zoomMain.TransparentBackground = True
        Me.zoomMain.UnitNo = -1
        '
        'colSet
        '
        Me.colSet.B = 0
        Me.colSet.ColorRangeSupport = False
        Me.colSet.CompactMode = True
        Me.colSet.DataIdent = ""
        Me.colSet.DataIdent_B = "colorB1"
        Me.colSet.DataIdent_G = "colorG1"
        Me.colSet.DataIdent_GB = ""
        Me.colSet.DataIdent_GG = ""
        Me.colSet.DataIdent_GR = ""
        Me.colSet.DataIdent_R = "colorR1"
        Me.colSet.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.colSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.colSet.G = 0
        Me.colSet.GB = 0
        Me.colSet.GG = 0
        Me.colSet.GR = 0
        Me.colSet.ImageWindow = Me.imgMain
        Me.colSet.Location = New System.Drawing.Point(701, 505)
        Me.colSet.Name = "colSet"
        Me.colSet.R = 0
        Me.colSet.RefreshWindow = Me.imgMain
        Me.colSet.Size = New System.Drawing.Size(225, 175)
        Me.colSet.StopChangeEvent = True
        Me.colSet.TabIndex = 9
        Me.colSet.TextIdent = ""
        Me.colSet.TransparentBackground = True
        Me.colSet.UnitNo = -1
        '
        'grpColor
        '
        Me.grpColor.Controls.Add(Me.chkResultImage)
        Me.grpColor.Controls.Add(Me.radRGBCommon)
        Me.grpColor.Controls.Add(Me.radRGBIndividual)
        Me.grpColor.Controls.Add(Me.lmtCommon)
        Me.grpColor.Controls.Add(Me.lblBlue)
        Me.grpColor.Controls.Add(Me.lmtBlue)
        Me.grpColor.Controls.Add(Me.lblGreen)
        Me.grpColor.Controls.Add(Me.lmtGreen)
        Me.grpColor.Controls.Add(Me.lblRed)
        Me.grpColor.Controls.Add(Me.lmtRed)
        Me.grpColor.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpColor.FrameWidth = 2
        Me.grpColor.Location = New System.Drawing.Point(13, 95)
        Me.grpColor.Name = "grpColor"
        Me.grpColor.Size = New System.Drawing.Size(341, 551)
        Me.grpColor.TextIdent = "ContrastLevel"
        Me.grpColor.TitleColor = System.Drawing.Color.Black
        Me.grpColor.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpColor.TitleText = "コントラスト強調レベル"
        Me.grpColor.TransparentBackground = False
        '
        'chkResultImage
        '
        Me.chkResultImage.DataIdent = "highContrastImage"
        Me.chkResultImage.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkResultImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkResultImage.Location = New System.Drawing.Point(178, 516)
        Me.chkResultImage.Name = "chkResultImage"
        Me.chkResultImage.RefreshWindow = Me.imgMain
        Me.chkResultImage.Size = New System.Drawing.Size(152, 21)
        Me.chkResultImage.TabIndex = 10
        Me.chkResultImage.Text = "Disp Result Image   "
        Me.chkResultImage.TextIdent = "highContrastImage"
        Me.chkResultImage.UnitNo = -1
        Me.chkResultImage.ValueOff = CType(0, Short)
        Me.chkResultImage.ValueOn = CType(1, Short)
        '
        'radRGBCommon
        '
        Me.radRGBCommon.DataIdent = "colorMode"
        Me.radRGBCommon.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.radRGBCommon.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.radRGBCommon.Location = New System.Drawing.Point(13, 25)
        Me.radRGBCommon.Name = "radRGBCommon"
        Me.radRGBCommon.RefreshWindow = Me.imgMain
        Me.radRGBCommon.Size = New System.Drawing.Size(171, 21)
        Me.radRGBCommon.TabIndex = 10
        Me.radRGBCommon.Text = "RGB共通設定"
        Me.radRGBCommon.TextIdent = "RGBCommon"
        Me.radRGBCommon.TransparentBackground = True
        Me.radRGBCommon.UnitNo = -1
        Me.radRGBCommon.Value = 0
        '
        'radRGBIndividual
        '
        Me.radRGBIndividual.DataIdent = "colorMode"
        Me.radRGBIndividual.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.radRGBIndividual.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.radRGBIndividual.Location = New System.Drawing.Point(13, 145)
        Me.radRGBIndividual.Name = "radRGBIndividual"
        Me.radRGBIndividual.RefreshWindow = Me.imgMain
        Me.radRGBIndividual.Size = New System.Drawing.Size(171, 21)
        Me.radRGBIndividual.TabIndex = 9
        Me.radRGBIndividual.Text = "RGB個別設定"
        Me.radRGBIndividual.TextIdent = "RGBIndividual"
        Me.radRGBIndividual.TransparentBackground = True
        Me.radRGBIndividual.UnitNo = -1
        Me.radRGBIndividual.Value = 1
        '
        'lmtCommon
        '
        Me.lmtCommon.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtCommon.DataIdent = ""
        Me.lmtCommon.DataIdentLow = "lowCommon"
        Me.lmtCommon.DataIdentUpp = "uppCommon"
        Me.lmtCommon.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtCommon.DecimalDigits = 0
        Me.lmtCommon.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lmtCommon.Interval = 100
        Me.lmtCommon.LargeChange = 10
        Me.lmtCommon.Location = New System.Drawing.Point(55, 52)
        Me.lmtCommon.LowValue = 0
        Me.lmtCommon.MaxValue = 255
        Me.lmtCommon.MinValue = 0
        Me.lmtCommon.Name = "lmtCommon"
        Me.lmtCommon.PushMargin = 500
        Me.lmtCommon.RefreshWindow = Me.imgMain
        Me.lmtCommon.Size = New System.Drawing.Size(271, 80)
        Me.lmtCommon.SliderPosReverse = True
        Me.lmtCommon.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtCommon.SmallChange = 1
        Me.lmtCommon.StopChangeEvent = True
        Me.lmtCommon.TabIndex = 7
        Me.lmtCommon.Text = "LimitSlider1"
        Me.lmtCommon.TextIdent = ""
        Me.lmtCommon.TickFrequency = 10
        Me.lmtCommon.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.lmtCommon.TransparentBackground = True
        Me.lmtCommon.UnitNo = -1
        Me.lmtCommon.UppValue = 255
        '
        'lblBlue
        '
        Me.lblBlue.DataIdent = ""
        Me.lblBlue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblBlue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBlue.Location = New System.Drawing.Point(39, 409)
        Me.lblBlue.Name = "lblBlue"
        Me.lblBlue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblBlue.RefreshWindow = Nothing
        Me.lblBlue.Size = New System.Drawing.Size(108, 15)
        Me.lblBlue.StopChangeEvent = True
        Me.lblBlue.TabIndex = 6
        Me.lblBlue.Text = "B : "
        Me.lblBlue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblBlue.TextIdent = "BCutLevel:"
        Me.lblBlue.TransparentBackground = True
        Me.lblBlue.UnitNo = -1
        '
        'lmtBlue
        '
        Me.lmtBlue.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtBlue.DataIdent = ""
        Me.lmtBlue.DataIdentLow = "lowBlue"
        Me.lmtBlue.DataIdentUpp = "uppBlue"
        Me.lmtBlue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtBlue.DecimalDigits = 0
        Me.lmtBlue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lmtBlue.Interval = 100
        Me.lmtBlue.LargeChange = 10
        Me.lmtBlue.Location = New System.Drawing.Point(55, 430)
        Me.lmtBlue.LowValue = 0
        Me.lmtBlue.MaxValue = 255
        Me.lmtBlue.MinValue = 0
        Me.lmtBlue.Name = "lmtBlue"
        Me.lmtBlue.PushMargin = 500
        Me.lmtBlue.RefreshWindow = Me.imgMain
        Me.lmtBlue.Size = New System.Drawing.Size(271, 80)
        Me.lmtBlue.SliderPosReverse = True
        Me.lmtBlue.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtBlue.SmallChange = 1
        Me.lmtBlue.StopChangeEvent = True
        Me.lmtBlue.TabIndex = 5
        Me.lmtBlue.Text = "LimitSlider1"
        Me.lmtBlue.TextIdent = ""
        Me.lmtBlue.TickFrequency = 10
        Me.lmtBlue.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.lmtBlue.TransparentBackground = True
        Me.lmtBlue.UnitNo = -1
        Me.lmtBlue.UppValue = 255
        '
        'lblGreen
        '
        Me.lblGreen.DataIdent = ""
        Me.lblGreen.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblGreen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblGreen.Location = New System.Drawing.Point(39, 288)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblGreen.RefreshWindow = Nothing
        Me.lblGreen.Size = New System.Drawing.Size(108, 15)
        Me.lblGreen.StopChangeEvent = True
        Me.lblGreen.TabIndex = 6
        Me.lblGreen.Text = "G :"
        Me.lblGreen.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblGreen.TextIdent = "GCutLevel:"
        Me.lblGreen.TransparentBackground = True
        Me.lblGreen.UnitNo = -1
        '
        'lmtGreen
        '
        Me.lmtGreen.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtGreen.DataIdent = ""
        Me.lmtGreen.DataIdentLow = "lowGreen"
        Me.lmtGreen.DataIdentUpp = "uppGreen"
        Me.lmtGreen.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtGreen.DecimalDigits = 0
        Me.lmtGreen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lmtGreen.Interval = 100
        Me.lmtGreen.LargeChange = 10
        Me.lmtGreen.Location = New System.Drawing.Point(55, 309)
        Me.lmtGreen.LowValue = 0
        Me.lmtGreen.MaxValue = 255
        Me.lmtGreen.MinValue = 0
        Me.lmtGreen.Name = "lmtGreen"
        Me.lmtGreen.PushMargin = 500
        Me.lmtGreen.RefreshWindow = Me.imgMain
        Me.lmtGreen.Size = New System.Drawing.Size(271, 80)
        Me.lmtGreen.SliderPosReverse = True
        Me.lmtGreen.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtGreen.SmallChange = 1
        Me.lmtGreen.StopChangeEvent = True
        Me.lmtGreen.TabIndex = 5
        Me.lmtGreen.Text = "LimitSlider1"
        Me.lmtGreen.TextIdent = ""
        Me.lmtGreen.TickFrequency = 10
        Me.lmtGreen.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.lmtGreen.TransparentBackground = True
        Me.lmtGreen.UnitNo = -1
        Me.lmtGreen.UppValue = 255
        '
        'lblRed
        '
        Me.lblRed.DataIdent = ""
        Me.lblRed.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRed.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRed.Location = New System.Drawing.Point(39, 172)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRed.RefreshWindow = Nothing
        Me.lblRed.Size = New System.Drawing.Size(108, 15)
        Me.lblRed.StopChangeEvent = True
        Me.lblRed.TabIndex = 6
        Me.lblRed.Text = "R : "
        Me.lblRed.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRed.TextIdent = "RCutLevel:"
        Me.lblRed.TransparentBackground = True
        Me.lblRed.UnitNo = -1
        '
        'lmtRed
        '
        Me.lmtRed.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtRed.DataIdent = ""
        Me.lmtRed.DataIdentLow = "lowRed"
        Me.lmtRed.DataIdentUpp = "uppRed"
        Me.lmtRed.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtRed.DecimalDigits = 0
        Me.lmtRed.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lmtRed.Interval = 100
        Me.lmtRed.LargeChange = 10
        Me.lmtRed.Location = New System.Drawing.Point(55, 193)
        Me.lmtRed.LowValue = 0
        Me.lmtRed.MaxValue = 255
        Me.lmtRed.MinValue = 0
        Me.lmtRed.Name = "lmtRed"
        Me.lmtRed.PushMargin = 500
        Me.lmtRed.RefreshWindow = Me.imgMain
        Me.lmtRed.Size = New System.Drawing.Size(271, 80)
        Me.lmtRed.SliderPosReverse = True
        Me.lmtRed.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtRed.SmallChange = 1
        Me.lmtRed.StopChangeEvent = True
        Me.lmtRed.TabIndex = 5
        Me.lmtRed.Text = "LimitSlider1"
        Me.lmtRed.TextIdent = ""
        Me.lmtRed.TickFrequency = 10
        Me.lmtRed.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.lmtRed.TransparentBackground = True
        Me.lmtRed.UnitNo = -1
        Me.lmtRed.UppValue = 255
        '
        'grpGray
        '
        Me.grpGray.Controls.Add(Me.CheckBoxEx1)
        Me.grpGray.Controls.Add(Me.lmtGray)
        Me.grpGray.Controls.Add(Me.lblGray)
        Me.grpGray.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpGray.FrameWidth = 2
        Me.grpGray.Location = New System.Drawing.Point(13, 95)
        Me.grpGray.Name = "grpGray"
        Me.grpGray.Size = New System.Drawing.Size(341, 183)
        Me.grpGray.TextIdent = "ContrastLevel"
        Me.grpGray.TitleColor = System.Drawing.Color.Black
        Me.grpGray.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpGray.TitleText = "コントラスト強調レベル"
        Me.grpGray.TransparentBackground = False
        Me.grpGray.Visible = False
        '
        'CheckBoxEx1
        '
        Me.CheckBoxEx1.DataIdent = "highContrastImage"
        Me.CheckBoxEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx1.Location = New System.Drawing.Point(178, 148)
        Me.CheckBoxEx1.Name = "CheckBoxEx1"
        Me.CheckBoxEx1.RefreshWindow = Me.imgMain
        Me.CheckBoxEx1.Size = New System.Drawing.Size(148, 21)
        Me.CheckBoxEx1.TabIndex = 11
        Me.CheckBoxEx1.Text = "Disp Result Image   "
        Me.CheckBoxEx1.TextIdent = "highContrastImage"
        Me.CheckBoxEx1.UnitNo = -1
        Me.CheckBoxEx1.ValueOff = CType(0, Short)
        Me.CheckBoxEx1.ValueOn = CType(1, Short)
        '
        'lmtGray
        '
        Me.lmtGray.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtGray.DataIdent = ""
        Me.lmtGray.DataIdentLow = "lowGray"
        Me.lmtGray.DataIdentUpp = "uppGray"
        Me.lmtGray.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtGray.DecimalDigits = 0
        Me.lmtGray.Interval = 100
        Me.lmtGray.LargeChange = 10
        Me.lmtGray.Location = New System.Drawing.Point(55, 52)
        Me.lmtGray.LowValue = 0
        Me.lmtGray.MaxValue = 255
        Me.lmtGray.MinValue = 0
        Me.lmtGray.Name = "lmtGray"
        Me.lmtGray.PushMargin = 500
        Me.lmtGray.RefreshWindow = Me.imgMain
        Me.lmtGray.Size = New System.Drawing.Size(271, 80)
        Me.lmtGray.SliderPosReverse = True
        Me.lmtGray.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtGray.SmallChange = 1
        Me.lmtGray.StopChangeEvent = True
        Me.lmtGray.TabIndex = 7
        Me.lmtGray.Text = "LimitSlider1"
        Me.lmtGray.TextIdent = ""
        Me.lmtGray.TickFrequency = 10
        Me.lmtGray.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.lmtGray.TransparentBackground = True
        Me.lmtGray.UnitNo = -1
        Me.lmtGray.UppValue = 255
        '
        'lblGray
        '
        Me.lblGray.DataIdent = ""
        Me.lblGray.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblGray.Location = New System.Drawing.Point(13, 23)
        Me.lblGray.Name = "lblGray"
        Me.lblGray.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblGray.RefreshWindow = Nothing
        Me.lblGray.Size = New System.Drawing.Size(108, 23)
        Me.lblGray.StopChangeEvent = True
        Me.lblGray.TabIndex = 6
        Me.lblGray.Text = "濃度："
        Me.lblGray.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblGray.TextIdent = "GrayCutLevel:"
        Me.lblGray.TransparentBackground = True
        Me.lblGray.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.figsetSetting)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Text = "領域設定"
        '
        'figsetSetting
        '
        Me.figsetSetting.CautionMessage = "図形登録してください。"
        Me.figsetSetting.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetSetting.CircleMode = FZ_FormBase.ImageCircleMode.LineCircle
        Me.figsetSetting.DataIdent = ""
        Me.figsetSetting.DataIdentNum_Figure = 0
        Me.figsetSetting.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetSetting.DeleteDisable = True
        Me.figsetSetting.FigureKind = FZ_CustomControl.FigureEditMode.Figure
        Me.figsetSetting.FigureMax = 1
        Me.figsetSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetSetting.ImageWindow = Me.imgMain
        Me.figsetSetting.LineArrowMode = False
        Me.figsetSetting.Location = New System.Drawing.Point(13, 15)
        Me.figsetSetting.Name = "figsetSetting"
        Me.figsetSetting.NotOnlyFigureEnabled = False
        Me.figsetSetting.OrNotEnabled = False
        Me.figsetSetting.RefreshWindow = Nothing
        Me.figsetSetting.SelectedIndex = 0
        Me.figsetSetting.Size = New System.Drawing.Size(320, 420)
        Me.figsetSetting.StopChangeEvent = True
        Me.figsetSetting.TabIndex = 7
        Me.figsetSetting.TextIdent = ""
        Me.figsetSetting.TransparentBackground = True
        Me.figsetSetting.UnitNo = -1
        '
        'NormalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1022, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNormal)
        Me.Controls.Add(Me.tsbNormal)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Name = "NormalForm"
        Me.tcNormal.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.grpDispImage.ResumeLayout(False)
        Me.grpColor.ResumeLayout(False)
        Me.grpGray.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents lmtRed As FZ_CustomControl.LimitSlider
    Friend WithEvents grpColor As FZ_CustomControl.GroupPanel
    Friend WithEvents lblRed As FZ_CustomControl.LabelEx
    Friend WithEvents lblGreen As FZ_CustomControl.LabelEx
    Friend WithEvents lmtGreen As FZ_CustomControl.LimitSlider
    Friend WithEvents lblBlue As FZ_CustomControl.LabelEx
    Friend WithEvents lmtBlue As FZ_CustomControl.LimitSlider
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents grpDispImage As FZ_CustomControl.GroupPanel
    Friend WithEvents lblthrFreese As FZ_CustomControl.LabelEx
    Friend WithEvents btnDispChange As FZ_CustomControl.ImageButton
    Friend WithEvents tabMenu2 As System.Windows.Forms.TabPage
    Friend WithEvents figsetSetting As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpGray As FZ_CustomControl.GroupPanel
    Friend WithEvents lmtGray As FZ_CustomControl.LimitSlider
    Friend WithEvents lblGray As FZ_CustomControl.LabelEx
    Friend WithEvents colSet As FZ_CustomControl.ColorSetControl
    Friend WithEvents lmtCommon As FZ_CustomControl.LimitSlider
    Friend WithEvents radRGBCommon As FZ_CustomControl.RadioButtonEx
    Friend WithEvents radRGBIndividual As FZ_CustomControl.RadioButtonEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents chkResultImage As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx1 As FZ_CustomControl.CheckBoxEx
End Class
