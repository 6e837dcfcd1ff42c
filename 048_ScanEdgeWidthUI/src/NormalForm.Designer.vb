Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenuArea = New System.Windows.Forms.TabPage
        Me.chkFixScanWidth = New FZ_CustomControl.CheckBoxEx
        Me.figsetArea = New FZ_CustomControl.FigureSetControl
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.grpAreaSet = New FZ_CustomControl.GroupPanel
        Me.btnMakeArea = New FZ_CustomControl.ImageButton
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.valsetScanWidth = New FZ_CustomControl.ValueSetControl
        Me.valsetScanLine = New FZ_CustomControl.ValueSetControl
        Me.tabMenuColor = New System.Windows.Forms.TabPage
        Me.grpEdgeColor = New FZ_CustomControl.GroupPanel
        Me.chkSpec = New FZ_CustomControl.CheckBoxEx
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.grpDetection = New FZ_CustomControl.GroupPanel
        Me.rdoOut = New FZ_CustomControl.RadioButtonEx
        Me.rdoIN = New FZ_CustomControl.RadioButtonEx
        Me.colsetEdge = New FZ_CustomControl.ColorSetControl
        Me.TabPageParaC = New System.Windows.Forms.TabPage
        Me.grpDispArea = New FZ_CustomControl.GroupPanel
        Me.chkAreaEnabledC = New FZ_CustomControl.CheckBoxEx
        Me.rdoDispNoDir0 = New FZ_CustomControl.RadioButtonEx
        Me.rdoDispDir1 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx18 = New FZ_CustomControl.LabelEx
        Me.valRegionCol = New FZ_CustomControl.ValueSetControl
        Me.grpNoise = New FZ_CustomControl.GroupPanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelEx11 = New FZ_CustomControl.LabelEx
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.sldNoiseLevel = New FZ_CustomControl.SliderSet
        Me.valNoiseWidth = New FZ_CustomControl.ValueSetControl
        Me.grpParameter = New FZ_CustomControl.GroupPanel
        Me.picEdge = New System.Windows.Forms.PictureBox
        Me.LabelEx10 = New FZ_CustomControl.LabelEx
        Me.LabelEx5 = New FZ_CustomControl.LabelEx
        Me.grpColorDif = New FZ_CustomControl.GroupPanel
        Me.rdoZet = New FZ_CustomControl.RadioButtonEx
        Me.rdoSou = New FZ_CustomControl.RadioButtonEx
        Me.sldColorLevel = New FZ_CustomControl.SliderSet
        Me.sldEdgeLevel = New FZ_CustomControl.SliderSet
        Me.TabPageParaM = New System.Windows.Forms.TabPage
        Me.grpDispAreaM = New FZ_CustomControl.GroupPanel
        Me.chkAreaEnabledM = New FZ_CustomControl.CheckBoxEx
        Me.rdoRegionDirMono0 = New FZ_CustomControl.RadioButtonEx
        Me.rdoRegionDirMono1 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx30 = New FZ_CustomControl.LabelEx
        Me.valRegionMono = New FZ_CustomControl.ValueSetControl
        Me.grpParameterM = New FZ_CustomControl.GroupPanel
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.rdoDiff = New FZ_CustomControl.RadioButtonEx
        Me.rdoProj = New FZ_CustomControl.RadioButtonEx
        Me.lblMeasureMode = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx3 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx4 = New FZ_CustomControl.RadioButtonEx
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.LabelEx15 = New FZ_CustomControl.LabelEx
        Me.GroupPanel8 = New FZ_CustomControl.GroupPanel
        Me.rdoZetMono = New FZ_CustomControl.RadioButtonEx
        Me.rdoSouMono = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx24 = New FZ_CustomControl.LabelEx
        Me.sldEdgeLevelMono = New FZ_CustomControl.SliderSet
        Me.grpNoiseM = New FZ_CustomControl.GroupPanel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.LabelEx28 = New FZ_CustomControl.LabelEx
        Me.LabelEx29 = New FZ_CustomControl.LabelEx
        Me.sldNoiseLevelMono = New FZ_CustomControl.SliderSet
        Me.valNoiseWidthMono = New FZ_CustomControl.ValueSetControl
        Me.TabPageJudge = New System.Windows.Forms.TabPage
        Me.btnMeasure = New FZ_CustomControl.ImageButton
        Me.LabelEx25 = New FZ_CustomControl.LabelEx
        Me.grpJudge = New FZ_CustomControl.GroupPanel
        Me.lblLostPoint = New FZ_CustomControl.LabelEx
        Me.LabelEx41 = New FZ_CustomControl.LabelEx
        Me.LimitBox11 = New FZ_CustomControl.LimitBox
        Me.lblEdgeWithAve = New FZ_CustomControl.LabelEx
        Me.LabelEx27 = New FZ_CustomControl.LabelEx
        Me.LimitBox4 = New FZ_CustomControl.LimitBox
        Me.lblEdgeWithMin = New FZ_CustomControl.LabelEx
        Me.LabelEx23 = New FZ_CustomControl.LabelEx
        Me.LimitBox2 = New FZ_CustomControl.LimitBox
        Me.lblEdgeWithMax = New FZ_CustomControl.LabelEx
        Me.LabelEx20 = New FZ_CustomControl.LabelEx
        Me.LimitBox1 = New FZ_CustomControl.LimitBox
        Me.TabPageOutput = New System.Windows.Forms.TabPage
        Me.coorsetOutput = New FZ_CustomControl.CoordinateSetControl
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.RadioButtonEx5 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx6 = New FZ_CustomControl.RadioButtonEx
        Me.ContextAreaEnabled = New System.Windows.Forms.ContextMenu
        Me.MenuItemTitle = New System.Windows.Forms.MenuItem
        Me.MenuItemOff = New System.Windows.Forms.MenuItem
        Me.MenuItemOn = New System.Windows.Forms.MenuItem
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.LabelEx9 = New FZ_CustomControl.LabelEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.LabelEx12 = New FZ_CustomControl.LabelEx
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx19 = New FZ_CustomControl.LabelEx
        Me.ValueSetControl4 = New FZ_CustomControl.ValueSetControl
        Me.LabelEx17 = New FZ_CustomControl.LabelEx
        Me.LabelEx16 = New FZ_CustomControl.LabelEx
        Me.LabelEx14 = New FZ_CustomControl.LabelEx
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.LabelEx13 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx2 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx1 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx42 = New FZ_CustomControl.LabelEx
        Me.tcNormal.SuspendLayout()
        Me.tabMenuArea.SuspendLayout()
        Me.grpAreaSet.SuspendLayout()
        Me.tabMenuColor.SuspendLayout()
        Me.grpEdgeColor.SuspendLayout()
        Me.grpDetection.SuspendLayout()
        Me.TabPageParaC.SuspendLayout()
        Me.grpDispArea.SuspendLayout()
        Me.grpNoise.SuspendLayout()
        Me.grpParameter.SuspendLayout()
        Me.grpColorDif.SuspendLayout()
        Me.TabPageParaM.SuspendLayout()
        Me.grpDispAreaM.SuspendLayout()
        Me.grpParameterM.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.grpNoiseM.SuspendLayout()
        Me.TabPageJudge.SuspendLayout()
        Me.grpJudge.SuspendLayout()
        Me.TabPageOutput.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabMenuArea)
        Me.tcNormal.Controls.Add(Me.tabMenuColor)
        Me.tcNormal.Controls.Add(Me.TabPageParaC)
        Me.tcNormal.Controls.Add(Me.TabPageParaM)
        Me.tcNormal.Controls.Add(Me.TabPageJudge)
        Me.tcNormal.Controls.Add(Me.TabPageOutput)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        Me.tcNormal.Tag = ""
        '
        'tabMenuArea
        '
        Me.tabMenuArea.Controls.Add(Me.chkFixScanWidth)
        Me.tabMenuArea.Controls.Add(Me.figsetArea)
        Me.tabMenuArea.Controls.Add(Me.btnHelp)
        Me.tabMenuArea.Controls.Add(Me.btnCancel)
        Me.tabMenuArea.Controls.Add(Me.btnOK)
        Me.tabMenuArea.Controls.Add(Me.zoomMain)
        Me.tabMenuArea.Controls.Add(Me.imgMain)
        Me.tabMenuArea.Controls.Add(Me.grpAreaSet)
        Me.tabMenuArea.Location = New System.Drawing.Point(4, 22)
        Me.tabMenuArea.Name = "tabMenuArea"
        Me.tabMenuArea.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenuArea.Text = "計測領域"
        '
        'chkFixScanWidth
        '
        Me.chkFixScanWidth.DataIdent = "separateType"
        Me.chkFixScanWidth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkFixScanWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkFixScanWidth.Location = New System.Drawing.Point(14, 403)
        Me.chkFixScanWidth.Name = "chkFixScanWidth"
        Me.chkFixScanWidth.RefreshWindow = Nothing
        Me.chkFixScanWidth.Size = New System.Drawing.Size(124, 18)
        Me.chkFixScanWidth.TabIndex = 7
        Me.chkFixScanWidth.Text = "領域分割数固定"
        Me.chkFixScanWidth.TextIdent = "FixScanLines"
        Me.chkFixScanWidth.UnitNo = -1
        Me.chkFixScanWidth.ValueOff = 0
        Me.chkFixScanWidth.ValueOn = 1
        Me.chkFixScanWidth.Visible = False
        '
        'figsetArea
        '
        Me.figsetArea.CautionMessage = "図形登録してください。"
        Me.figsetArea.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetArea.CircleMode = FZ_CustomControl.DISPCIRCLE.NO
        Me.figsetArea.DataIdent = ""
        Me.figsetArea.DataIdentNum_Figure = 0
        Me.figsetArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetArea.DeleteDisable = True
        Me.figsetArea.FigureKind = FZ_CustomControl.FIGURE.RECTANGLE
        Me.figsetArea.FigureMax = 1
        Me.figsetArea.ImageWindow = Me.imgMain
        Me.figsetArea.LineArrowMode = True
        Me.figsetArea.Location = New System.Drawing.Point(13, 15)
        Me.figsetArea.Name = "figsetArea"
        Me.figsetArea.NotOnlyFigureEnabled = False
        Me.figsetArea.OrNotEnabled = False
        Me.figsetArea.RefreshWindow = Me.imgMain
        Me.figsetArea.SelectedIndex = -1
        Me.figsetArea.Size = New System.Drawing.Size(320, 420)
        Me.figsetArea.StopChangeEvent = True
        Me.figsetArea.TabIndex = 5
        Me.figsetArea.Text = "FigureSetControl1"
        Me.figsetArea.TextIdent = ""
        Me.figsetArea.TransparentBackground = True
        Me.figsetArea.UnitNo = -1
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = 1
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.Size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 1
        Me.imgMain.TabIndex = 0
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
        Me.btnHelp.TextIdent = "HELP"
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
        Me.btnCancel.TextIdent = "CANCEL"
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
        'grpAreaSet
        '
        Me.grpAreaSet.Controls.Add(Me.btnMakeArea)
        Me.grpAreaSet.Controls.Add(Me.LabelEx2)
        Me.grpAreaSet.Controls.Add(Me.LabelEx1)
        Me.grpAreaSet.Controls.Add(Me.valsetScanWidth)
        Me.grpAreaSet.Controls.Add(Me.valsetScanLine)
        Me.grpAreaSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpAreaSet.FrameWidth = 2
        Me.grpAreaSet.Location = New System.Drawing.Point(14, 455)
        Me.grpAreaSet.Name = "grpAreaSet"
        Me.grpAreaSet.Size = New System.Drawing.Size(319, 109)
        Me.grpAreaSet.TextIdent = "AREADEVIDE"
        Me.grpAreaSet.TitleColor = System.Drawing.Color.Black
        Me.grpAreaSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpAreaSet.TitleText = "領域分割"
        Me.grpAreaSet.TransparentBackground = False
        '
        'btnMakeArea
        '
        Me.btnMakeArea.BorderColor = System.Drawing.Color.Empty
        Me.btnMakeArea.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMakeArea.DataIdent = ""
        Me.btnMakeArea.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMakeArea.DropDownMenu = Nothing
        Me.btnMakeArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMakeArea.Icon = Nothing
        Me.btnMakeArea.IconDisabled = Nothing
        Me.btnMakeArea.ImageDisabled = Nothing
        Me.btnMakeArea.ImageEnabledOFF = Nothing
        Me.btnMakeArea.ImageEnabledON = Nothing
        Me.btnMakeArea.Location = New System.Drawing.Point(218, 113)
        Me.btnMakeArea.Name = "btnMakeArea"
        Me.btnMakeArea.RefreshWindow = Nothing
        Me.btnMakeArea.Size = New System.Drawing.Size(80, 40)
        Me.btnMakeArea.StopChangeEvent = True
        Me.btnMakeArea.TabIndex = 9
        Me.btnMakeArea.Text = "領域作成"
        Me.btnMakeArea.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMakeArea.TextIdent = "MAKEAREA"
        Me.btnMakeArea.TransparentBackground = False
        Me.btnMakeArea.UnitNo = -1
        Me.btnMakeArea.Visible = False
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(15, 73)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(123, 19)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 9
        Me.LabelEx2.Text = "領域幅 : "
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = "SCANWIDTH"
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(15, 42)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(123, 19)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 8
        Me.LabelEx1.Text = "領域分割数 : "
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = "SCANLINES"
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'valsetScanWidth
        '
        Me.valsetScanWidth.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valsetScanWidth.DataIdent = "scanWidth"
        Me.valsetScanWidth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valsetScanWidth.DecimalDigits = 0
        Me.valsetScanWidth.Interval = 100
        Me.valsetScanWidth.Location = New System.Drawing.Point(144, 67)
        Me.valsetScanWidth.MaxValue = 200
        Me.valsetScanWidth.MinValue = 1
        Me.valsetScanWidth.Name = "valsetScanWidth"
        Me.valsetScanWidth.PushChange = 1
        Me.valsetScanWidth.PushMargin = 500
        Me.valsetScanWidth.RefreshWindow = Me.imgMain
        Me.valsetScanWidth.Size = New System.Drawing.Size(158, 25)
        Me.valsetScanWidth.StopChangeEvent = True
        Me.valsetScanWidth.TabIndex = 7
        Me.valsetScanWidth.Text = "ValueSetControl2"
        Me.valsetScanWidth.TextIdent = ""
        Me.valsetScanWidth.TransparentBackground = True
        Me.valsetScanWidth.UnitNo = -1
        Me.valsetScanWidth.Value = 5
        '
        'valsetScanLine
        '
        Me.valsetScanLine.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valsetScanLine.DataIdent = "scanLines"
        Me.valsetScanLine.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valsetScanLine.DecimalDigits = 0
        Me.valsetScanLine.Interval = 100
        Me.valsetScanLine.Location = New System.Drawing.Point(144, 36)
        Me.valsetScanLine.MaxValue = 100
        Me.valsetScanLine.MinValue = 1
        Me.valsetScanLine.Name = "valsetScanLine"
        Me.valsetScanLine.PushChange = 1
        Me.valsetScanLine.PushMargin = 500
        Me.valsetScanLine.RefreshWindow = Me.imgMain
        Me.valsetScanLine.Size = New System.Drawing.Size(158, 25)
        Me.valsetScanLine.StopChangeEvent = True
        Me.valsetScanLine.TabIndex = 6
        Me.valsetScanLine.Text = "ValueSetControl1"
        Me.valsetScanLine.TextIdent = ""
        Me.valsetScanLine.TransparentBackground = True
        Me.valsetScanLine.UnitNo = -1
        Me.valsetScanLine.Value = 5
        '
        'tabMenuColor
        '
        Me.tabMenuColor.Controls.Add(Me.grpEdgeColor)
        Me.tabMenuColor.Location = New System.Drawing.Point(4, 22)
        Me.tabMenuColor.Name = "tabMenuColor"
        Me.tabMenuColor.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenuColor.Tag = "COLOR"
        Me.tabMenuColor.Text = "エッジ色指定"
        '
        'grpEdgeColor
        '
        Me.grpEdgeColor.Controls.Add(Me.chkSpec)
        Me.grpEdgeColor.Controls.Add(Me.LabelEx3)
        Me.grpEdgeColor.Controls.Add(Me.grpDetection)
        Me.grpEdgeColor.Controls.Add(Me.colsetEdge)
        Me.grpEdgeColor.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpEdgeColor.FrameWidth = 2
        Me.grpEdgeColor.Location = New System.Drawing.Point(13, 15)
        Me.grpEdgeColor.Name = "grpEdgeColor"
        Me.grpEdgeColor.Size = New System.Drawing.Size(341, 493)
        Me.grpEdgeColor.TextIdent = "COLORSETTING"
        Me.grpEdgeColor.TitleColor = System.Drawing.Color.Black
        Me.grpEdgeColor.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpEdgeColor.TitleText = "色指定設定"
        Me.grpEdgeColor.TransparentBackground = False
        '
        'chkSpec
        '
        Me.chkSpec.DataIdent = "colorSpecification"
        Me.chkSpec.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSpec.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSpec.Location = New System.Drawing.Point(9, 31)
        Me.chkSpec.Name = "chkSpec"
        Me.chkSpec.RefreshWindow = Nothing
        Me.chkSpec.Size = New System.Drawing.Size(300, 18)
        Me.chkSpec.TabIndex = 14
        Me.chkSpec.Text = "エッジ色指定"
        Me.chkSpec.TextIdent = "ColorSpec"
        Me.chkSpec.UnitNo = -1
        Me.chkSpec.ValueOff = 0
        Me.chkSpec.ValueOn = 1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(9, 431)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(171, 14)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 12
        Me.LabelEx3.Text = "エッジ検出モード : "
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = "DetectMode"
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'grpDetection
        '
        Me.grpDetection.Controls.Add(Me.rdoOut)
        Me.grpDetection.Controls.Add(Me.rdoIN)
        Me.grpDetection.FrameColor = System.Drawing.SystemColors.Control
        Me.grpDetection.FrameWidth = 0
        Me.grpDetection.Location = New System.Drawing.Point(16, 448)
        Me.grpDetection.Name = "grpDetection"
        Me.grpDetection.Size = New System.Drawing.Size(293, 39)
        Me.grpDetection.TextIdent = ""
        Me.grpDetection.TitleColor = System.Drawing.SystemColors.Control
        Me.grpDetection.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDetection.TitleText = ""
        Me.grpDetection.TransparentBackground = True
        '
        'rdoOut
        '
        Me.rdoOut.DataIdent = "detectionMode"
        Me.rdoOut.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoOut.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoOut.Location = New System.Drawing.Point(147, 6)
        Me.rdoOut.Name = "rdoOut"
        Me.rdoOut.RefreshWindow = Nothing
        Me.rdoOut.Size = New System.Drawing.Size(120, 18)
        Me.rdoOut.TabIndex = 16
        Me.rdoOut.TabStop = False
        Me.rdoOut.Text = "指定色ＯＵＴ"
        Me.rdoOut.TextIdent = "ColorOUT"
        Me.rdoOut.TransparentBackground = True
        Me.rdoOut.UnitNo = -1
        Me.rdoOut.Value = 1
        '
        'rdoIN
        '
        Me.rdoIN.Checked = True
        Me.rdoIN.DataIdent = "detectionMode"
        Me.rdoIN.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoIN.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoIN.Location = New System.Drawing.Point(19, 6)
        Me.rdoIN.Name = "rdoIN"
        Me.rdoIN.RefreshWindow = Nothing
        Me.rdoIN.Size = New System.Drawing.Size(122, 18)
        Me.rdoIN.TabIndex = 15
        Me.rdoIN.TabStop = False
        Me.rdoIN.Text = "指定色ＩＮ"
        Me.rdoIN.TextIdent = "ColorIN"
        Me.rdoIN.TransparentBackground = True
        Me.rdoIN.UnitNo = -1
        Me.rdoIN.Value = 0
        '
        'colsetEdge
        '
        Me.colsetEdge.B = 0
        Me.colsetEdge.ColorRangeSupport = True
        Me.colsetEdge.CompactMode = False
        Me.colsetEdge.DataIdent = ""
        Me.colsetEdge.DataIdent_B = "colorB"
        Me.colsetEdge.DataIdent_G = "colorG"
        Me.colsetEdge.DataIdent_GB = "colorDevB"
        Me.colsetEdge.DataIdent_GG = "colorDevG"
        Me.colsetEdge.DataIdent_GR = "colorDevR"
        Me.colsetEdge.DataIdent_R = "colorR"
        Me.colsetEdge.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.colsetEdge.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.colsetEdge.G = 0
        Me.colsetEdge.GB = 0
        Me.colsetEdge.GG = 0
        Me.colsetEdge.GR = 0
        Me.colsetEdge.ImageWindow = Nothing
        Me.colsetEdge.Location = New System.Drawing.Point(58, 55)
        Me.colsetEdge.Name = "colsetEdge"
        Me.colsetEdge.R = 0
        Me.colsetEdge.RefreshWindow = Nothing
        Me.colsetEdge.Size = New System.Drawing.Size(225, 360)
        Me.colsetEdge.StopChangeEvent = True
        Me.colsetEdge.TabIndex = 7
        Me.colsetEdge.TextIdent = ""
        Me.colsetEdge.TransparentBackground = True
        Me.colsetEdge.UnitNo = -1
        '
        'TabPageParaC
        '
        Me.TabPageParaC.Controls.Add(Me.grpDispArea)
        Me.TabPageParaC.Controls.Add(Me.grpNoise)
        Me.TabPageParaC.Controls.Add(Me.grpParameter)
        Me.TabPageParaC.Location = New System.Drawing.Point(4, 22)
        Me.TabPageParaC.Name = "TabPageParaC"
        Me.TabPageParaC.Size = New System.Drawing.Size(1016, 702)
        Me.TabPageParaC.Tag = "COLOR"
        Me.TabPageParaC.Text = "計測パラメータ(カラー）"
        '
        'grpDispArea
        '
        Me.grpDispArea.Controls.Add(Me.chkAreaEnabledC)
        Me.grpDispArea.Controls.Add(Me.rdoDispNoDir0)
        Me.grpDispArea.Controls.Add(Me.rdoDispDir1)
        Me.grpDispArea.Controls.Add(Me.LabelEx18)
        Me.grpDispArea.Controls.Add(Me.valRegionCol)
        Me.grpDispArea.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispArea.FrameWidth = 2
        Me.grpDispArea.Location = New System.Drawing.Point(13, 15)
        Me.grpDispArea.Name = "grpDispArea"
        Me.grpDispArea.Size = New System.Drawing.Size(341, 119)
        Me.grpDispArea.TextIdent = "DisplayArea"
        Me.grpDispArea.TitleColor = System.Drawing.Color.Black
        Me.grpDispArea.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispArea.TitleText = "表示領域"
        Me.grpDispArea.TransparentBackground = False
        '
        'chkAreaEnabledC
        '
        Me.chkAreaEnabledC.DataIdent = ""
        Me.chkAreaEnabledC.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkAreaEnabledC.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAreaEnabledC.Location = New System.Drawing.Point(184, 52)
        Me.chkAreaEnabledC.Name = "chkAreaEnabledC"
        Me.chkAreaEnabledC.RefreshWindow = Nothing
        Me.chkAreaEnabledC.Size = New System.Drawing.Size(132, 21)
        Me.chkAreaEnabledC.TabIndex = 54
        Me.chkAreaEnabledC.Text = "領域有効"
        Me.chkAreaEnabledC.TextIdent = "ENABLED"
        Me.chkAreaEnabledC.UnitNo = -1
        Me.chkAreaEnabledC.ValueOff = 0
        Me.chkAreaEnabledC.ValueOn = 1
        '
        'rdoDispNoDir0
        '
        Me.rdoDispNoDir0.DataIdent = "displayRegionDir"
        Me.rdoDispNoDir0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDispNoDir0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDispNoDir0.Location = New System.Drawing.Point(55, 84)
        Me.rdoDispNoDir0.Name = "rdoDispNoDir0"
        Me.rdoDispNoDir0.RefreshWindow = Me.imgMain
        Me.rdoDispNoDir0.Size = New System.Drawing.Size(124, 21)
        Me.rdoDispNoDir0.TabIndex = 52
        Me.rdoDispNoDir0.Text = "正方向"
        Me.rdoDispNoDir0.TextIdent = "DisplayDirFw"
        Me.rdoDispNoDir0.TransparentBackground = True
        Me.rdoDispNoDir0.UnitNo = -1
        Me.rdoDispNoDir0.Value = 0
        '
        'rdoDispDir1
        '
        Me.rdoDispDir1.DataIdent = "displayRegionDir"
        Me.rdoDispDir1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDispDir1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDispDir1.Location = New System.Drawing.Point(185, 84)
        Me.rdoDispDir1.Name = "rdoDispDir1"
        Me.rdoDispDir1.RefreshWindow = Me.imgMain
        Me.rdoDispDir1.Size = New System.Drawing.Size(144, 21)
        Me.rdoDispDir1.TabIndex = 51
        Me.rdoDispDir1.Text = "逆方向"
        Me.rdoDispDir1.TextIdent = "DisplayDirRev"
        Me.rdoDispDir1.TransparentBackground = True
        Me.rdoDispDir1.UnitNo = -1
        Me.rdoDispDir1.Value = 1
        '
        'LabelEx18
        '
        Me.LabelEx18.DataIdent = ""
        Me.LabelEx18.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx18.Location = New System.Drawing.Point(11, 27)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx18.RefreshWindow = Nothing
        Me.LabelEx18.Size = New System.Drawing.Size(167, 20)
        Me.LabelEx18.StopChangeEvent = True
        Me.LabelEx18.TabIndex = 49
        Me.LabelEx18.Text = "領域番号 : "
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx18.TextIdent = "DisplayAreaNo"
        Me.LabelEx18.TransparentBackground = True
        Me.LabelEx18.UnitNo = -1
        '
        'valRegionCol
        '
        Me.valRegionCol.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valRegionCol.DataIdent = "displayRegion"
        Me.valRegionCol.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valRegionCol.DecimalDigits = 0
        Me.valRegionCol.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valRegionCol.Interval = 100
        Me.valRegionCol.Location = New System.Drawing.Point(184, 22)
        Me.valRegionCol.MaxValue = 99
        Me.valRegionCol.MinValue = 0
        Me.valRegionCol.Name = "valRegionCol"
        Me.valRegionCol.PushChange = 1
        Me.valRegionCol.PushMargin = 500
        Me.valRegionCol.RefreshWindow = Me.imgMain
        Me.valRegionCol.Size = New System.Drawing.Size(144, 25)
        Me.valRegionCol.StopChangeEvent = True
        Me.valRegionCol.TabIndex = 49
        Me.valRegionCol.Text = "ValueSetControl1"
        Me.valRegionCol.TextIdent = ""
        Me.valRegionCol.TransparentBackground = True
        Me.valRegionCol.UnitNo = -1
        Me.valRegionCol.Value = 0
        '
        'grpNoise
        '
        Me.grpNoise.Controls.Add(Me.PictureBox2)
        Me.grpNoise.Controls.Add(Me.LabelEx11)
        Me.grpNoise.Controls.Add(Me.LabelEx4)
        Me.grpNoise.Controls.Add(Me.sldNoiseLevel)
        Me.grpNoise.Controls.Add(Me.valNoiseWidth)
        Me.grpNoise.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpNoise.FrameWidth = 2
        Me.grpNoise.Location = New System.Drawing.Point(13, 364)
        Me.grpNoise.Name = "grpNoise"
        Me.grpNoise.Size = New System.Drawing.Size(341, 139)
        Me.grpNoise.TextIdent = "Noiseremoval"
        Me.grpNoise.TitleColor = System.Drawing.Color.Black
        Me.grpNoise.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoise.TitleText = "ノイズ除去"
        Me.grpNoise.TransparentBackground = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(111, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx11
        '
        Me.LabelEx11.DataIdent = ""
        Me.LabelEx11.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx11.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx11.RefreshWindow = Nothing
        Me.LabelEx11.Size = New System.Drawing.Size(98, 16)
        Me.LabelEx11.StopChangeEvent = True
        Me.LabelEx11.TabIndex = 38
        Me.LabelEx11.Text = "ノイズ閾値 : "
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx11.TextIdent = "NoiseLevel"
        Me.LabelEx11.TransparentBackground = True
        Me.LabelEx11.UnitNo = -1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 99)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(166, 16)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 37
        Me.LabelEx4.Text = "ノイズ幅 : "
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = "NoiseWidth"
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'sldNoiseLevel
        '
        Me.sldNoiseLevel.DataIdent = "noiseLevel"
        Me.sldNoiseLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldNoiseLevel.DecimalDigits = 0
        Me.sldNoiseLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldNoiseLevel.Interval = 100
        Me.sldNoiseLevel.LargeChange = 10
        Me.sldNoiseLevel.Location = New System.Drawing.Point(16, 48)
        Me.sldNoiseLevel.MaxValue = 442
        Me.sldNoiseLevel.Measurement = 0
        Me.sldNoiseLevel.MinValue = 0
        Me.sldNoiseLevel.Name = "sldNoiseLevel"
        Me.sldNoiseLevel.PushMargin = 500
        Me.sldNoiseLevel.RefreshWindow = Me.imgMain
        Me.sldNoiseLevel.Size = New System.Drawing.Size(312, 45)
        Me.sldNoiseLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldNoiseLevel.SmallChange = 1
        Me.sldNoiseLevel.StopChangeEvent = True
        Me.sldNoiseLevel.TabIndex = 3
        Me.sldNoiseLevel.TabStop = False
        Me.sldNoiseLevel.Text = "SliderSet3"
        Me.sldNoiseLevel.TextIdent = ""
        Me.sldNoiseLevel.TickFrequency = 50
        Me.sldNoiseLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldNoiseLevel.Title = ""
        Me.sldNoiseLevel.TrackBarOnly = False
        Me.sldNoiseLevel.TransparentBackground = True
        Me.sldNoiseLevel.UnitNo = -1
        '
        'valNoiseWidth
        '
        Me.valNoiseWidth.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valNoiseWidth.DataIdent = "noiseWidth"
        Me.valNoiseWidth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valNoiseWidth.DecimalDigits = 0
        Me.valNoiseWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valNoiseWidth.Interval = 100
        Me.valNoiseWidth.Location = New System.Drawing.Point(180, 90)
        Me.valNoiseWidth.MaxValue = 9999
        Me.valNoiseWidth.MinValue = 0
        Me.valNoiseWidth.Name = "valNoiseWidth"
        Me.valNoiseWidth.PushChange = 1
        Me.valNoiseWidth.PushMargin = 500
        Me.valNoiseWidth.RefreshWindow = Me.imgMain
        Me.valNoiseWidth.Size = New System.Drawing.Size(148, 25)
        Me.valNoiseWidth.StopChangeEvent = True
        Me.valNoiseWidth.TabIndex = 36
        Me.valNoiseWidth.Text = "ValueSetControl1"
        Me.valNoiseWidth.TextIdent = ""
        Me.valNoiseWidth.TransparentBackground = True
        Me.valNoiseWidth.UnitNo = -1
        Me.valNoiseWidth.Value = 0
        '
        'grpParameter
        '
        Me.grpParameter.Controls.Add(Me.picEdge)
        Me.grpParameter.Controls.Add(Me.LabelEx10)
        Me.grpParameter.Controls.Add(Me.LabelEx5)
        Me.grpParameter.Controls.Add(Me.grpColorDif)
        Me.grpParameter.Controls.Add(Me.sldColorLevel)
        Me.grpParameter.Controls.Add(Me.sldEdgeLevel)
        Me.grpParameter.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParameter.FrameWidth = 2
        Me.grpParameter.Location = New System.Drawing.Point(13, 140)
        Me.grpParameter.Name = "grpParameter"
        Me.grpParameter.Size = New System.Drawing.Size(341, 218)
        Me.grpParameter.TextIdent = "MeasParameter"
        Me.grpParameter.TitleColor = System.Drawing.Color.Black
        Me.grpParameter.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParameter.TitleText = "計測パラメータ"
        Me.grpParameter.TransparentBackground = False
        '
        'picEdge
        '
        Me.picEdge.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picEdge.Location = New System.Drawing.Point(106, 38)
        Me.picEdge.Name = "picEdge"
        Me.picEdge.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx10
        '
        Me.LabelEx10.DataIdent = ""
        Me.LabelEx10.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx10.Location = New System.Drawing.Point(9, 150)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx10.RefreshWindow = Nothing
        Me.LabelEx10.Size = New System.Drawing.Size(148, 16)
        Me.LabelEx10.StopChangeEvent = True
        Me.LabelEx10.TabIndex = 12
        Me.LabelEx10.Text = "エッジ色強調レベル : "
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx10.TextIdent = "EdgeColorLevel"
        Me.LabelEx10.TransparentBackground = True
        Me.LabelEx10.UnitNo = -1
        '
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(9, 33)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(100, 16)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 10
        Me.LabelEx5.Text = "エッジ閾値 : "
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = "EdgeLevel"
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'grpColorDif
        '
        Me.grpColorDif.Controls.Add(Me.rdoZet)
        Me.grpColorDif.Controls.Add(Me.rdoSou)
        Me.grpColorDif.FrameColor = System.Drawing.SystemColors.Control
        Me.grpColorDif.FrameWidth = 0
        Me.grpColorDif.Location = New System.Drawing.Point(17, 51)
        Me.grpColorDif.Name = "grpColorDif"
        Me.grpColorDif.Size = New System.Drawing.Size(311, 53)
        Me.grpColorDif.TextIdent = ""
        Me.grpColorDif.TitleColor = System.Drawing.Color.Black
        Me.grpColorDif.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular)
        Me.grpColorDif.TitleText = ""
        Me.grpColorDif.TransparentBackground = True
        '
        'rdoZet
        '
        Me.rdoZet.Checked = True
        Me.rdoZet.DataIdent = "edgeLevelKind"
        Me.rdoZet.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoZet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoZet.Location = New System.Drawing.Point(21, 30)
        Me.rdoZet.Name = "rdoZet"
        Me.rdoZet.RefreshWindow = Me.imgMain
        Me.rdoZet.Size = New System.Drawing.Size(274, 18)
        Me.rdoZet.TabIndex = 17
        Me.rdoZet.TabStop = False
        Me.rdoZet.Text = "色差の値(最大442)で計測"
        Me.rdoZet.TextIdent = "Max442Meassure"
        Me.rdoZet.TransparentBackground = True
        Me.rdoZet.UnitNo = -1
        Me.rdoZet.Value = 1
        '
        'rdoSou
        '
        Me.rdoSou.Checked = True
        Me.rdoSou.DataIdent = "edgeLevelKind"
        Me.rdoSou.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSou.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSou.Location = New System.Drawing.Point(21, 6)
        Me.rdoSou.Name = "rdoSou"
        Me.rdoSou.RefreshWindow = Me.imgMain
        Me.rdoSou.Size = New System.Drawing.Size(287, 18)
        Me.rdoSou.TabIndex = 16
        Me.rdoSou.Text = "色差の幅に対する相対位置(%)で計測"
        Me.rdoSou.TextIdent = "PosMeassure"
        Me.rdoSou.TransparentBackground = True
        Me.rdoSou.UnitNo = -1
        Me.rdoSou.Value = 0
        '
        'sldColorLevel
        '
        Me.sldColorLevel.DataIdent = "colorLevel"
        Me.sldColorLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldColorLevel.DecimalDigits = 0
        Me.sldColorLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldColorLevel.Interval = 100
        Me.sldColorLevel.LargeChange = 10
        Me.sldColorLevel.Location = New System.Drawing.Point(16, 165)
        Me.sldColorLevel.MaxValue = 442
        Me.sldColorLevel.Measurement = 0
        Me.sldColorLevel.MinValue = 0
        Me.sldColorLevel.Name = "sldColorLevel"
        Me.sldColorLevel.PushMargin = 500
        Me.sldColorLevel.RefreshWindow = Me.imgMain
        Me.sldColorLevel.Size = New System.Drawing.Size(312, 45)
        Me.sldColorLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldColorLevel.SmallChange = 1
        Me.sldColorLevel.StopChangeEvent = True
        Me.sldColorLevel.TabIndex = 4
        Me.sldColorLevel.TabStop = False
        Me.sldColorLevel.Text = "SliderSet4"
        Me.sldColorLevel.TextIdent = ""
        Me.sldColorLevel.TickFrequency = 50
        Me.sldColorLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldColorLevel.Title = ""
        Me.sldColorLevel.TrackBarOnly = False
        Me.sldColorLevel.TransparentBackground = True
        Me.sldColorLevel.UnitNo = -1
        '
        'sldEdgeLevel
        '
        Me.sldEdgeLevel.DataIdent = "edgeLevel"
        Me.sldEdgeLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldEdgeLevel.DecimalDigits = 0
        Me.sldEdgeLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldEdgeLevel.Interval = 100
        Me.sldEdgeLevel.LargeChange = 10
        Me.sldEdgeLevel.Location = New System.Drawing.Point(16, 106)
        Me.sldEdgeLevel.MaxValue = 100
        Me.sldEdgeLevel.Measurement = 0
        Me.sldEdgeLevel.MinValue = 0
        Me.sldEdgeLevel.Name = "sldEdgeLevel"
        Me.sldEdgeLevel.PushMargin = 500
        Me.sldEdgeLevel.RefreshWindow = Me.imgMain
        Me.sldEdgeLevel.Size = New System.Drawing.Size(312, 45)
        Me.sldEdgeLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldEdgeLevel.SmallChange = 1
        Me.sldEdgeLevel.StopChangeEvent = True
        Me.sldEdgeLevel.TabIndex = 1
        Me.sldEdgeLevel.TabStop = False
        Me.sldEdgeLevel.Text = "SliderSet1"
        Me.sldEdgeLevel.TextIdent = ""
        Me.sldEdgeLevel.TickFrequency = 20
        Me.sldEdgeLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEdgeLevel.Title = ""
        Me.sldEdgeLevel.TrackBarOnly = False
        Me.sldEdgeLevel.TransparentBackground = True
        Me.sldEdgeLevel.UnitNo = -1
        '
        'TabPageParaM
        '
        Me.TabPageParaM.Controls.Add(Me.grpDispAreaM)
        Me.TabPageParaM.Controls.Add(Me.grpParameterM)
        Me.TabPageParaM.Controls.Add(Me.grpNoiseM)
        Me.TabPageParaM.Location = New System.Drawing.Point(4, 22)
        Me.TabPageParaM.Name = "TabPageParaM"
        Me.TabPageParaM.Size = New System.Drawing.Size(1016, 702)
        Me.TabPageParaM.Tag = "MONO"
        Me.TabPageParaM.Text = "計測パラメータ(モノクロ)"
        '
        'grpDispAreaM
        '
        Me.grpDispAreaM.Controls.Add(Me.chkAreaEnabledM)
        Me.grpDispAreaM.Controls.Add(Me.rdoRegionDirMono0)
        Me.grpDispAreaM.Controls.Add(Me.rdoRegionDirMono1)
        Me.grpDispAreaM.Controls.Add(Me.LabelEx30)
        Me.grpDispAreaM.Controls.Add(Me.valRegionMono)
        Me.grpDispAreaM.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispAreaM.FrameWidth = 2
        Me.grpDispAreaM.Location = New System.Drawing.Point(13, 15)
        Me.grpDispAreaM.Name = "grpDispAreaM"
        Me.grpDispAreaM.Size = New System.Drawing.Size(341, 119)
        Me.grpDispAreaM.TextIdent = "DisplayArea"
        Me.grpDispAreaM.TitleColor = System.Drawing.Color.Black
        Me.grpDispAreaM.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispAreaM.TitleText = "表示領域"
        Me.grpDispAreaM.TransparentBackground = False
        '
        'chkAreaEnabledM
        '
        Me.chkAreaEnabledM.DataIdent = ""
        Me.chkAreaEnabledM.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkAreaEnabledM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAreaEnabledM.Location = New System.Drawing.Point(184, 53)
        Me.chkAreaEnabledM.Name = "chkAreaEnabledM"
        Me.chkAreaEnabledM.RefreshWindow = Nothing
        Me.chkAreaEnabledM.Size = New System.Drawing.Size(136, 19)
        Me.chkAreaEnabledM.TabIndex = 54
        Me.chkAreaEnabledM.Text = "領域有効"
        Me.chkAreaEnabledM.TextIdent = "ENABLED"
        Me.chkAreaEnabledM.UnitNo = -1
        Me.chkAreaEnabledM.ValueOff = 0
        Me.chkAreaEnabledM.ValueOn = 1
        '
        'rdoRegionDirMono0
        '
        Me.rdoRegionDirMono0.DataIdent = "displayRegionDir"
        Me.rdoRegionDirMono0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoRegionDirMono0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoRegionDirMono0.Location = New System.Drawing.Point(55, 84)
        Me.rdoRegionDirMono0.Name = "rdoRegionDirMono0"
        Me.rdoRegionDirMono0.RefreshWindow = Me.imgMain
        Me.rdoRegionDirMono0.Size = New System.Drawing.Size(119, 21)
        Me.rdoRegionDirMono0.TabIndex = 52
        Me.rdoRegionDirMono0.Text = "正方向"
        Me.rdoRegionDirMono0.TextIdent = "DisplayDirFw"
        Me.rdoRegionDirMono0.TransparentBackground = True
        Me.rdoRegionDirMono0.UnitNo = -1
        Me.rdoRegionDirMono0.Value = 0
        '
        'rdoRegionDirMono1
        '
        Me.rdoRegionDirMono1.DataIdent = "displayRegionDir"
        Me.rdoRegionDirMono1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoRegionDirMono1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoRegionDirMono1.Location = New System.Drawing.Point(185, 84)
        Me.rdoRegionDirMono1.Name = "rdoRegionDirMono1"
        Me.rdoRegionDirMono1.RefreshWindow = Me.imgMain
        Me.rdoRegionDirMono1.Size = New System.Drawing.Size(144, 21)
        Me.rdoRegionDirMono1.TabIndex = 51
        Me.rdoRegionDirMono1.Text = "逆方向"
        Me.rdoRegionDirMono1.TextIdent = "DisplayDirRev"
        Me.rdoRegionDirMono1.TransparentBackground = True
        Me.rdoRegionDirMono1.UnitNo = -1
        Me.rdoRegionDirMono1.Value = 1
        '
        'LabelEx30
        '
        Me.LabelEx30.DataIdent = ""
        Me.LabelEx30.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx30.Location = New System.Drawing.Point(11, 27)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx30.RefreshWindow = Nothing
        Me.LabelEx30.Size = New System.Drawing.Size(163, 19)
        Me.LabelEx30.StopChangeEvent = True
        Me.LabelEx30.TabIndex = 49
        Me.LabelEx30.Text = "領域番号 : "
        Me.LabelEx30.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx30.TextIdent = "DisplayAreaNo"
        Me.LabelEx30.TransparentBackground = True
        Me.LabelEx30.UnitNo = -1
        '
        'valRegionMono
        '
        Me.valRegionMono.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valRegionMono.DataIdent = "displayRegion"
        Me.valRegionMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valRegionMono.DecimalDigits = 0
        Me.valRegionMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valRegionMono.Interval = 100
        Me.valRegionMono.Location = New System.Drawing.Point(184, 22)
        Me.valRegionMono.MaxValue = 99
        Me.valRegionMono.MinValue = 0
        Me.valRegionMono.Name = "valRegionMono"
        Me.valRegionMono.PushChange = 1
        Me.valRegionMono.PushMargin = 500
        Me.valRegionMono.RefreshWindow = Me.imgMain
        Me.valRegionMono.Size = New System.Drawing.Size(144, 25)
        Me.valRegionMono.StopChangeEvent = True
        Me.valRegionMono.TabIndex = 49
        Me.valRegionMono.Text = "ValueSetControl1"
        Me.valRegionMono.TextIdent = ""
        Me.valRegionMono.TransparentBackground = True
        Me.valRegionMono.UnitNo = -1
        Me.valRegionMono.Value = 0
        '
        'grpParameterM
        '
        Me.grpParameterM.Controls.Add(Me.GroupPanel1)
        Me.grpParameterM.Controls.Add(Me.RadioButtonEx3)
        Me.grpParameterM.Controls.Add(Me.RadioButtonEx4)
        Me.grpParameterM.Controls.Add(Me.PictureBox4)
        Me.grpParameterM.Controls.Add(Me.LabelEx15)
        Me.grpParameterM.Controls.Add(Me.GroupPanel8)
        Me.grpParameterM.Controls.Add(Me.LabelEx24)
        Me.grpParameterM.Controls.Add(Me.sldEdgeLevelMono)
        Me.grpParameterM.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParameterM.FrameWidth = 2
        Me.grpParameterM.Location = New System.Drawing.Point(13, 140)
        Me.grpParameterM.Name = "grpParameterM"
        Me.grpParameterM.Size = New System.Drawing.Size(341, 285)
        Me.grpParameterM.TextIdent = "MeasParameter"
        Me.grpParameterM.TitleColor = System.Drawing.Color.Black
        Me.grpParameterM.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParameterM.TitleText = "計測パラメータ"
        Me.grpParameterM.TransparentBackground = False
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.rdoDiff)
        Me.GroupPanel1.Controls.Add(Me.rdoProj)
        Me.GroupPanel1.Controls.Add(Me.lblMeasureMode)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 0
        Me.GroupPanel1.Location = New System.Drawing.Point(5, 22)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(317, 67)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'rdoDiff
        '
        Me.rdoDiff.Checked = True
        Me.rdoDiff.DataIdent = "measureType"
        Me.rdoDiff.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDiff.Location = New System.Drawing.Point(197, 28)
        Me.rdoDiff.Name = "rdoDiff"
        Me.rdoDiff.RefreshWindow = Me.imgMain
        Me.rdoDiff.Size = New System.Drawing.Size(101, 25)
        Me.rdoDiff.TabIndex = 57
        Me.rdoDiff.TabStop = False
        Me.rdoDiff.Text = "微分方式"
        Me.rdoDiff.TextIdent = ""
        Me.rdoDiff.TransparentBackground = True
        Me.rdoDiff.UnitNo = -1
        Me.rdoDiff.Value = 1
        '
        'rdoProj
        '
        Me.rdoProj.Checked = True
        Me.rdoProj.DataIdent = "measureType"
        Me.rdoProj.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoProj.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoProj.Location = New System.Drawing.Point(24, 28)
        Me.rdoProj.Name = "rdoProj"
        Me.rdoProj.RefreshWindow = Me.imgMain
        Me.rdoProj.Size = New System.Drawing.Size(104, 25)
        Me.rdoProj.TabIndex = 56
        Me.rdoProj.TabStop = False
        Me.rdoProj.Text = "投影方式"
        Me.rdoProj.TextIdent = ""
        Me.rdoProj.TransparentBackground = True
        Me.rdoProj.UnitNo = -1
        Me.rdoProj.Value = 0
        '
        'lblMeasureMode
        '
        Me.lblMeasureMode.DataIdent = ""
        Me.lblMeasureMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasureMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasureMode.Location = New System.Drawing.Point(4, 8)
        Me.lblMeasureMode.Name = "lblMeasureMode"
        Me.lblMeasureMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasureMode.RefreshWindow = Nothing
        Me.lblMeasureMode.Size = New System.Drawing.Size(256, 14)
        Me.lblMeasureMode.StopChangeEvent = True
        Me.lblMeasureMode.TabIndex = 55
        Me.lblMeasureMode.Text = "計測方式 :"
        Me.lblMeasureMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasureMode.TextIdent = ""
        Me.lblMeasureMode.TransparentBackground = True
        Me.lblMeasureMode.UnitNo = -1
        '
        'RadioButtonEx3
        '
        Me.RadioButtonEx3.Checked = True
        Me.RadioButtonEx3.DataIdent = "monoDetectMode"
        Me.RadioButtonEx3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx3.Location = New System.Drawing.Point(202, 115)
        Me.RadioButtonEx3.Name = "RadioButtonEx3"
        Me.RadioButtonEx3.RefreshWindow = Me.imgMain
        Me.RadioButtonEx3.Size = New System.Drawing.Size(101, 25)
        Me.RadioButtonEx3.TabIndex = 20
        Me.RadioButtonEx3.TabStop = False
        Me.RadioButtonEx3.Text = "暗→明"
        Me.RadioButtonEx3.TextIdent = "darklight"
        Me.RadioButtonEx3.TransparentBackground = True
        Me.RadioButtonEx3.UnitNo = -1
        Me.RadioButtonEx3.Value = 1
        '
        'RadioButtonEx4
        '
        Me.RadioButtonEx4.Checked = True
        Me.RadioButtonEx4.DataIdent = "monoDetectMode"
        Me.RadioButtonEx4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx4.Location = New System.Drawing.Point(29, 115)
        Me.RadioButtonEx4.Name = "RadioButtonEx4"
        Me.RadioButtonEx4.RefreshWindow = Me.imgMain
        Me.RadioButtonEx4.Size = New System.Drawing.Size(104, 25)
        Me.RadioButtonEx4.TabIndex = 19
        Me.RadioButtonEx4.TabStop = False
        Me.RadioButtonEx4.Text = "明→暗"
        Me.RadioButtonEx4.TextIdent = "lightdark"
        Me.RadioButtonEx4.TransparentBackground = True
        Me.RadioButtonEx4.UnitNo = -1
        Me.RadioButtonEx4.Value = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox4.Location = New System.Drawing.Point(128, 162)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx15
        '
        Me.LabelEx15.DataIdent = ""
        Me.LabelEx15.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx15.Location = New System.Drawing.Point(9, 155)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx15.RefreshWindow = Nothing
        Me.LabelEx15.Size = New System.Drawing.Size(113, 16)
        Me.LabelEx15.StopChangeEvent = True
        Me.LabelEx15.TabIndex = 9
        Me.LabelEx15.Text = "エッジ閾値 : "
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx15.TextIdent = "EdgeLevel"
        Me.LabelEx15.TransparentBackground = True
        Me.LabelEx15.UnitNo = -1
        '
        'GroupPanel8
        '
        Me.GroupPanel8.Controls.Add(Me.rdoZetMono)
        Me.GroupPanel8.Controls.Add(Me.rdoSouMono)
        Me.GroupPanel8.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.FrameWidth = 0
        Me.GroupPanel8.Location = New System.Drawing.Point(17, 173)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(311, 57)
        Me.GroupPanel8.TextIdent = ""
        Me.GroupPanel8.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel8.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel8.TitleText = ""
        Me.GroupPanel8.TransparentBackground = True
        '
        'rdoZetMono
        '
        Me.rdoZetMono.Checked = True
        Me.rdoZetMono.DataIdent = "edgeLevelKind"
        Me.rdoZetMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoZetMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoZetMono.Location = New System.Drawing.Point(25, 32)
        Me.rdoZetMono.Name = "rdoZetMono"
        Me.rdoZetMono.RefreshWindow = Me.imgMain
        Me.rdoZetMono.Size = New System.Drawing.Size(283, 18)
        Me.rdoZetMono.TabIndex = 19
        Me.rdoZetMono.TabStop = False
        Me.rdoZetMono.Text = "色差の値(最大442)で計測"
        Me.rdoZetMono.TextIdent = "Max255Meassure"
        Me.rdoZetMono.TransparentBackground = True
        Me.rdoZetMono.UnitNo = -1
        Me.rdoZetMono.Value = 1
        '
        'rdoSouMono
        '
        Me.rdoSouMono.Checked = True
        Me.rdoSouMono.DataIdent = "edgeLevelKind"
        Me.rdoSouMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSouMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSouMono.Location = New System.Drawing.Point(25, 8)
        Me.rdoSouMono.Name = "rdoSouMono"
        Me.rdoSouMono.RefreshWindow = Me.imgMain
        Me.rdoSouMono.Size = New System.Drawing.Size(283, 18)
        Me.rdoSouMono.TabIndex = 18
        Me.rdoSouMono.Text = "色差の幅に対する相対位置(%)で計測"
        Me.rdoSouMono.TextIdent = "PosMeassure2"
        Me.rdoSouMono.TransparentBackground = True
        Me.rdoSouMono.UnitNo = -1
        Me.rdoSouMono.Value = 0
        '
        'LabelEx24
        '
        Me.LabelEx24.DataIdent = ""
        Me.LabelEx24.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx24.Location = New System.Drawing.Point(9, 93)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx24.RefreshWindow = Nothing
        Me.LabelEx24.Size = New System.Drawing.Size(256, 14)
        Me.LabelEx24.StopChangeEvent = True
        Me.LabelEx24.TabIndex = 8
        Me.LabelEx24.Text = "濃度変化 :"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx24.TextIdent = "DensityChg"
        Me.LabelEx24.TransparentBackground = True
        Me.LabelEx24.UnitNo = -1
        '
        'sldEdgeLevelMono
        '
        Me.sldEdgeLevelMono.DataIdent = "edgeLevel"
        Me.sldEdgeLevelMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldEdgeLevelMono.DecimalDigits = 0
        Me.sldEdgeLevelMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldEdgeLevelMono.Interval = 100
        Me.sldEdgeLevelMono.LargeChange = 10
        Me.sldEdgeLevelMono.Location = New System.Drawing.Point(17, 236)
        Me.sldEdgeLevelMono.MaxValue = 100
        Me.sldEdgeLevelMono.Measurement = 0
        Me.sldEdgeLevelMono.MinValue = 0
        Me.sldEdgeLevelMono.Name = "sldEdgeLevelMono"
        Me.sldEdgeLevelMono.PushMargin = 500
        Me.sldEdgeLevelMono.RefreshWindow = Me.imgMain
        Me.sldEdgeLevelMono.Size = New System.Drawing.Size(311, 45)
        Me.sldEdgeLevelMono.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldEdgeLevelMono.SmallChange = 1
        Me.sldEdgeLevelMono.StopChangeEvent = True
        Me.sldEdgeLevelMono.TabIndex = 1
        Me.sldEdgeLevelMono.TabStop = False
        Me.sldEdgeLevelMono.Text = "SliderSet1"
        Me.sldEdgeLevelMono.TextIdent = ""
        Me.sldEdgeLevelMono.TickFrequency = 20
        Me.sldEdgeLevelMono.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEdgeLevelMono.Title = ""
        Me.sldEdgeLevelMono.TrackBarOnly = False
        Me.sldEdgeLevelMono.TransparentBackground = True
        Me.sldEdgeLevelMono.UnitNo = -1
        '
        'grpNoiseM
        '
        Me.grpNoiseM.Controls.Add(Me.PictureBox5)
        Me.grpNoiseM.Controls.Add(Me.LabelEx28)
        Me.grpNoiseM.Controls.Add(Me.LabelEx29)
        Me.grpNoiseM.Controls.Add(Me.sldNoiseLevelMono)
        Me.grpNoiseM.Controls.Add(Me.valNoiseWidthMono)
        Me.grpNoiseM.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpNoiseM.FrameWidth = 2
        Me.grpNoiseM.Location = New System.Drawing.Point(13, 431)
        Me.grpNoiseM.Name = "grpNoiseM"
        Me.grpNoiseM.Size = New System.Drawing.Size(341, 142)
        Me.grpNoiseM.TextIdent = "Noiseremoval"
        Me.grpNoiseM.TitleColor = System.Drawing.Color.Black
        Me.grpNoiseM.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoiseM.TitleText = "ノイズ除去"
        Me.grpNoiseM.TransparentBackground = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox5.Location = New System.Drawing.Point(126, 32)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx28
        '
        Me.LabelEx28.DataIdent = ""
        Me.LabelEx28.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx28.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx28.RefreshWindow = Nothing
        Me.LabelEx28.Size = New System.Drawing.Size(111, 16)
        Me.LabelEx28.StopChangeEvent = True
        Me.LabelEx28.TabIndex = 38
        Me.LabelEx28.Text = "ノイズ閾値 : "
        Me.LabelEx28.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx28.TextIdent = "NoiseLevel"
        Me.LabelEx28.TransparentBackground = True
        Me.LabelEx28.UnitNo = -1
        '
        'LabelEx29
        '
        Me.LabelEx29.DataIdent = ""
        Me.LabelEx29.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx29.Location = New System.Drawing.Point(9, 114)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx29.RefreshWindow = Nothing
        Me.LabelEx29.Size = New System.Drawing.Size(165, 16)
        Me.LabelEx29.StopChangeEvent = True
        Me.LabelEx29.TabIndex = 37
        Me.LabelEx29.Text = "ノイズ幅 : "
        Me.LabelEx29.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx29.TextIdent = "NoiseWidth"
        Me.LabelEx29.TransparentBackground = True
        Me.LabelEx29.UnitNo = -1
        '
        'sldNoiseLevelMono
        '
        Me.sldNoiseLevelMono.DataIdent = "noiseLevel"
        Me.sldNoiseLevelMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldNoiseLevelMono.DecimalDigits = 0
        Me.sldNoiseLevelMono.Interval = 100
        Me.sldNoiseLevelMono.LargeChange = 10
        Me.sldNoiseLevelMono.Location = New System.Drawing.Point(17, 48)
        Me.sldNoiseLevelMono.MaxValue = 255
        Me.sldNoiseLevelMono.Measurement = 0
        Me.sldNoiseLevelMono.MinValue = 0
        Me.sldNoiseLevelMono.Name = "sldNoiseLevelMono"
        Me.sldNoiseLevelMono.PushMargin = 500
        Me.sldNoiseLevelMono.RefreshWindow = Me.imgMain
        Me.sldNoiseLevelMono.Size = New System.Drawing.Size(311, 45)
        Me.sldNoiseLevelMono.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldNoiseLevelMono.SmallChange = 1
        Me.sldNoiseLevelMono.StopChangeEvent = True
        Me.sldNoiseLevelMono.TabIndex = 9
        Me.sldNoiseLevelMono.TabStop = False
        Me.sldNoiseLevelMono.Text = "SliderSet2"
        Me.sldNoiseLevelMono.TextIdent = ""
        Me.sldNoiseLevelMono.TickFrequency = 50
        Me.sldNoiseLevelMono.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldNoiseLevelMono.Title = ""
        Me.sldNoiseLevelMono.TrackBarOnly = False
        Me.sldNoiseLevelMono.TransparentBackground = True
        Me.sldNoiseLevelMono.UnitNo = -1
        '
        'valNoiseWidthMono
        '
        Me.valNoiseWidthMono.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valNoiseWidthMono.DataIdent = "noiseWidth"
        Me.valNoiseWidthMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valNoiseWidthMono.DecimalDigits = 0
        Me.valNoiseWidthMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valNoiseWidthMono.Interval = 100
        Me.valNoiseWidthMono.Location = New System.Drawing.Point(180, 105)
        Me.valNoiseWidthMono.MaxValue = 9999
        Me.valNoiseWidthMono.MinValue = 0
        Me.valNoiseWidthMono.Name = "valNoiseWidthMono"
        Me.valNoiseWidthMono.PushChange = 1
        Me.valNoiseWidthMono.PushMargin = 500
        Me.valNoiseWidthMono.RefreshWindow = Me.imgMain
        Me.valNoiseWidthMono.Size = New System.Drawing.Size(148, 25)
        Me.valNoiseWidthMono.StopChangeEvent = True
        Me.valNoiseWidthMono.TabIndex = 36
        Me.valNoiseWidthMono.Text = "ValueSetControl1"
        Me.valNoiseWidthMono.TextIdent = ""
        Me.valNoiseWidthMono.TransparentBackground = True
        Me.valNoiseWidthMono.UnitNo = -1
        Me.valNoiseWidthMono.Value = 0
        '
        'TabPageJudge
        '
        Me.TabPageJudge.Controls.Add(Me.btnMeasure)
        Me.TabPageJudge.Controls.Add(Me.LabelEx25)
        Me.TabPageJudge.Controls.Add(Me.grpJudge)
        Me.TabPageJudge.Location = New System.Drawing.Point(4, 22)
        Me.TabPageJudge.Name = "TabPageJudge"
        Me.TabPageJudge.Size = New System.Drawing.Size(1016, 702)
        Me.TabPageJudge.Text = "判定条件"
        '
        'btnMeasure
        '
        Me.btnMeasure.BorderColor = System.Drawing.Color.Empty
        Me.btnMeasure.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeasure.DataIdent = ""
        Me.btnMeasure.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeasure.DropDownMenu = Nothing
        Me.btnMeasure.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeasure.Icon = Nothing
        Me.btnMeasure.IconDisabled = Nothing
        Me.btnMeasure.ImageDisabled = Nothing
        Me.btnMeasure.ImageEnabledOFF = Nothing
        Me.btnMeasure.ImageEnabledON = Nothing
        Me.btnMeasure.Location = New System.Drawing.Point(270, 339)
        Me.btnMeasure.Name = "btnMeasure"
        Me.btnMeasure.RefreshWindow = Nothing
        Me.btnMeasure.Size = New System.Drawing.Size(78, 21)
        Me.btnMeasure.StopChangeEvent = True
        Me.btnMeasure.TabIndex = 2
        Me.btnMeasure.Text = "計測"
        Me.btnMeasure.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeasure.TextIdent = "Measure"
        Me.btnMeasure.TransparentBackground = False
        Me.btnMeasure.UnitNo = -1
        '
        'LabelEx25
        '
        Me.LabelEx25.DataIdent = ""
        Me.LabelEx25.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx25.Location = New System.Drawing.Point(19, 342)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx25.RefreshWindow = Nothing
        Me.LabelEx25.Size = New System.Drawing.Size(245, 22)
        Me.LabelEx25.StopChangeEvent = True
        Me.LabelEx25.TabIndex = 1
        Me.LabelEx25.Text = "この処理項目をテスト計測する"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx25.TextIdent = "MeasureMsg"
        Me.LabelEx25.TransparentBackground = True
        Me.LabelEx25.UnitNo = -1
        '
        'grpJudge
        '
        Me.grpJudge.Controls.Add(Me.lblLostPoint)
        Me.grpJudge.Controls.Add(Me.LabelEx41)
        Me.grpJudge.Controls.Add(Me.LimitBox11)
        Me.grpJudge.Controls.Add(Me.lblEdgeWithAve)
        Me.grpJudge.Controls.Add(Me.LabelEx27)
        Me.grpJudge.Controls.Add(Me.LimitBox4)
        Me.grpJudge.Controls.Add(Me.lblEdgeWithMin)
        Me.grpJudge.Controls.Add(Me.LabelEx23)
        Me.grpJudge.Controls.Add(Me.LimitBox2)
        Me.grpJudge.Controls.Add(Me.lblEdgeWithMax)
        Me.grpJudge.Controls.Add(Me.LabelEx20)
        Me.grpJudge.Controls.Add(Me.LimitBox1)
        Me.grpJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudge.FrameWidth = 2
        Me.grpJudge.Location = New System.Drawing.Point(19, 370)
        Me.grpJudge.Name = "grpJudge"
        Me.grpJudge.Size = New System.Drawing.Size(341, 250)
        Me.grpJudge.TextIdent = ""
        Me.grpJudge.TitleColor = System.Drawing.Color.Black
        Me.grpJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudge.TitleText = "判定条件"
        Me.grpJudge.TransparentBackground = False
        '
        'lblLostPoint
        '
        Me.lblLostPoint.DataIdent = ""
        Me.lblLostPoint.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblLostPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblLostPoint.Location = New System.Drawing.Point(169, 177)
        Me.lblLostPoint.Name = "lblLostPoint"
        Me.lblLostPoint.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblLostPoint.RefreshWindow = Nothing
        Me.lblLostPoint.Size = New System.Drawing.Size(120, 17)
        Me.lblLostPoint.StopChangeEvent = True
        Me.lblLostPoint.TabIndex = 32
        Me.lblLostPoint.Text = "0"
        Me.lblLostPoint.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblLostPoint.TextIdent = ""
        Me.lblLostPoint.TransparentBackground = True
        Me.lblLostPoint.UnitNo = -1
        '
        'LabelEx41
        '
        Me.LabelEx41.DataIdent = ""
        Me.LabelEx41.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx41.Location = New System.Drawing.Point(17, 177)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx41.RefreshWindow = Nothing
        Me.LabelEx41.Size = New System.Drawing.Size(140, 17)
        Me.LabelEx41.StopChangeEvent = True
        Me.LabelEx41.TabIndex = 31
        Me.LabelEx41.Text = "非検出点数 : "
        Me.LabelEx41.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx41.TextIdent = "LostPoint"
        Me.LabelEx41.TransparentBackground = True
        Me.LabelEx41.UnitNo = -1
        '
        'LimitBox11
        '
        Me.LimitBox11.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.LimitBox11.DataIdent = ""
        Me.LimitBox11.DataIdentLow = "lowerLostPoint"
        Me.LimitBox11.DataIdentUpp = "upperLostPoint"
        Me.LimitBox11.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.LimitBox11.DecimalDigits = 0
        Me.LimitBox11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LimitBox11.Location = New System.Drawing.Point(48, 200)
        Me.LimitBox11.LowValue = 0
        Me.LimitBox11.MaxValue = 100
        Me.LimitBox11.MinValue = 0
        Me.LimitBox11.Name = "LimitBox11"
        Me.LimitBox11.RefreshWindow = Nothing
        Me.LimitBox11.Size = New System.Drawing.Size(275, 20)
        Me.LimitBox11.StopChangeEvent = True
        Me.LimitBox11.TabIndex = 30
        Me.LimitBox11.Text = "LimitBox11"
        Me.LimitBox11.TextIdent = ""
        Me.LimitBox11.TransparentBackground = True
        Me.LimitBox11.UnitNo = -1
        Me.LimitBox11.UppValue = 100
        '
        'lblEdgeWithAve
        '
        Me.lblEdgeWithAve.DataIdent = ""
        Me.lblEdgeWithAve.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeWithAve.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeWithAve.Location = New System.Drawing.Point(169, 128)
        Me.lblEdgeWithAve.Name = "lblEdgeWithAve"
        Me.lblEdgeWithAve.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeWithAve.RefreshWindow = Nothing
        Me.lblEdgeWithAve.Size = New System.Drawing.Size(120, 17)
        Me.lblEdgeWithAve.StopChangeEvent = True
        Me.lblEdgeWithAve.TabIndex = 8
        Me.lblEdgeWithAve.Text = "0"
        Me.lblEdgeWithAve.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeWithAve.TextIdent = ""
        Me.lblEdgeWithAve.TransparentBackground = True
        Me.lblEdgeWithAve.UnitNo = -1
        '
        'LabelEx27
        '
        Me.LabelEx27.DataIdent = ""
        Me.LabelEx27.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx27.Location = New System.Drawing.Point(17, 128)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx27.RefreshWindow = Nothing
        Me.LabelEx27.Size = New System.Drawing.Size(140, 17)
        Me.LabelEx27.StopChangeEvent = True
        Me.LabelEx27.TabIndex = 7
        Me.LabelEx27.Text = "平均エッジ幅 : "
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx27.TextIdent = "AveEdgeWidth"
        Me.LabelEx27.TransparentBackground = True
        Me.LabelEx27.UnitNo = -1
        '
        'LimitBox4
        '
        Me.LimitBox4.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.LimitBox4.DataIdent = ""
        Me.LimitBox4.DataIdentLow = "lowerAveWidth"
        Me.LimitBox4.DataIdentUpp = "upperAveWidth"
        Me.LimitBox4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.LimitBox4.DecimalDigits = 4
        Me.LimitBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LimitBox4.Location = New System.Drawing.Point(48, 151)
        Me.LimitBox4.LowValue = 0
        Me.LimitBox4.MaxValue = 99999.9999
        Me.LimitBox4.MinValue = 0
        Me.LimitBox4.Name = "LimitBox4"
        Me.LimitBox4.RefreshWindow = Nothing
        Me.LimitBox4.Size = New System.Drawing.Size(275, 20)
        Me.LimitBox4.StopChangeEvent = True
        Me.LimitBox4.TabIndex = 6
        Me.LimitBox4.Text = "LimitBox4"
        Me.LimitBox4.TextIdent = ""
        Me.LimitBox4.TransparentBackground = True
        Me.LimitBox4.UnitNo = -1
        Me.LimitBox4.UppValue = 99999.9999
        '
        'lblEdgeWithMin
        '
        Me.lblEdgeWithMin.DataIdent = ""
        Me.lblEdgeWithMin.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeWithMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeWithMin.Location = New System.Drawing.Point(169, 79)
        Me.lblEdgeWithMin.Name = "lblEdgeWithMin"
        Me.lblEdgeWithMin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeWithMin.RefreshWindow = Nothing
        Me.lblEdgeWithMin.Size = New System.Drawing.Size(120, 17)
        Me.lblEdgeWithMin.StopChangeEvent = True
        Me.lblEdgeWithMin.TabIndex = 5
        Me.lblEdgeWithMin.Text = "0"
        Me.lblEdgeWithMin.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeWithMin.TextIdent = ""
        Me.lblEdgeWithMin.TransparentBackground = True
        Me.lblEdgeWithMin.UnitNo = -1
        '
        'LabelEx23
        '
        Me.LabelEx23.DataIdent = ""
        Me.LabelEx23.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx23.Location = New System.Drawing.Point(17, 79)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx23.RefreshWindow = Nothing
        Me.LabelEx23.Size = New System.Drawing.Size(140, 17)
        Me.LabelEx23.StopChangeEvent = True
        Me.LabelEx23.TabIndex = 4
        Me.LabelEx23.Text = "最小エッジ幅 : "
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx23.TextIdent = "MinEdgeWidth"
        Me.LabelEx23.TransparentBackground = True
        Me.LabelEx23.UnitNo = -1
        '
        'LimitBox2
        '
        Me.LimitBox2.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.LimitBox2.DataIdent = ""
        Me.LimitBox2.DataIdentLow = "lowerMinWidth"
        Me.LimitBox2.DataIdentUpp = "upperMinWidth"
        Me.LimitBox2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.LimitBox2.DecimalDigits = 4
        Me.LimitBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LimitBox2.Location = New System.Drawing.Point(48, 102)
        Me.LimitBox2.LowValue = 0
        Me.LimitBox2.MaxValue = 99999.9999
        Me.LimitBox2.MinValue = 0
        Me.LimitBox2.Name = "LimitBox2"
        Me.LimitBox2.RefreshWindow = Nothing
        Me.LimitBox2.Size = New System.Drawing.Size(275, 20)
        Me.LimitBox2.StopChangeEvent = True
        Me.LimitBox2.TabIndex = 3
        Me.LimitBox2.Text = "LimitBox2"
        Me.LimitBox2.TextIdent = ""
        Me.LimitBox2.TransparentBackground = True
        Me.LimitBox2.UnitNo = -1
        Me.LimitBox2.UppValue = 99999.9999
        '
        'lblEdgeWithMax
        '
        Me.lblEdgeWithMax.DataIdent = ""
        Me.lblEdgeWithMax.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeWithMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeWithMax.Location = New System.Drawing.Point(169, 30)
        Me.lblEdgeWithMax.Name = "lblEdgeWithMax"
        Me.lblEdgeWithMax.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeWithMax.RefreshWindow = Nothing
        Me.lblEdgeWithMax.Size = New System.Drawing.Size(120, 17)
        Me.lblEdgeWithMax.StopChangeEvent = True
        Me.lblEdgeWithMax.TabIndex = 2
        Me.lblEdgeWithMax.Text = "0"
        Me.lblEdgeWithMax.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeWithMax.TextIdent = ""
        Me.lblEdgeWithMax.TransparentBackground = True
        Me.lblEdgeWithMax.UnitNo = -1
        '
        'LabelEx20
        '
        Me.LabelEx20.DataIdent = ""
        Me.LabelEx20.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx20.Location = New System.Drawing.Point(17, 30)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx20.RefreshWindow = Nothing
        Me.LabelEx20.Size = New System.Drawing.Size(140, 17)
        Me.LabelEx20.StopChangeEvent = True
        Me.LabelEx20.TabIndex = 1
        Me.LabelEx20.Text = "最大エッジ幅 : "
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx20.TextIdent = "MaxEdgeWidth"
        Me.LabelEx20.TransparentBackground = True
        Me.LabelEx20.UnitNo = -1
        '
        'LimitBox1
        '
        Me.LimitBox1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.LimitBox1.DataIdent = ""
        Me.LimitBox1.DataIdentLow = "lowerMaxWidth"
        Me.LimitBox1.DataIdentUpp = "upperMaxWidth"
        Me.LimitBox1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.LimitBox1.DecimalDigits = 4
        Me.LimitBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LimitBox1.Location = New System.Drawing.Point(48, 53)
        Me.LimitBox1.LowValue = 0
        Me.LimitBox1.MaxValue = 99999.9999
        Me.LimitBox1.MinValue = 0
        Me.LimitBox1.Name = "LimitBox1"
        Me.LimitBox1.RefreshWindow = Nothing
        Me.LimitBox1.Size = New System.Drawing.Size(275, 20)
        Me.LimitBox1.StopChangeEvent = True
        Me.LimitBox1.TabIndex = 0
        Me.LimitBox1.Text = "LimitBox1"
        Me.LimitBox1.TextIdent = ""
        Me.LimitBox1.TransparentBackground = True
        Me.LimitBox1.UnitNo = -1
        Me.LimitBox1.UppValue = 99999.9999
        '
        'TabPageOutput
        '
        Me.TabPageOutput.Controls.Add(Me.coorsetOutput)
        Me.TabPageOutput.Controls.Add(Me.grpTotalJudge)
        Me.TabPageOutput.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOutput.Name = "TabPageOutput"
        Me.TabPageOutput.Size = New System.Drawing.Size(1016, 702)
        Me.TabPageOutput.Text = "出力パラメータ"
        '
        'coorsetOutput
        '
        Me.coorsetOutput.CalibrationMode = FZ_CustomControl.CalibrationMode.Pixel
        Me.coorsetOutput.CalibrationModeSupport = False
        Me.coorsetOutput.CoordinateData = FZ_CustomControl.CoordinateData.Image
        Me.coorsetOutput.DataIdent = ""
        Me.coorsetOutput.DataIdentCalibrationMode = "calibration"
        Me.coorsetOutput.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetOutput.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetOutput.ForeColor = System.Drawing.Color.Black
        Me.coorsetOutput.Location = New System.Drawing.Point(13, 15)
        Me.coorsetOutput.Name = "coorsetOutput"
        Me.coorsetOutput.RefreshWindow = Nothing
        Me.coorsetOutput.ScrollMode = FZ_CustomControl.ScrollMode.ScorllOff
        Me.coorsetOutput.ScrollModeSupport = False
        Me.coorsetOutput.Size = New System.Drawing.Size(341, 145)
        Me.coorsetOutput.StopChangeEvent = True
        Me.coorsetOutput.TabIndex = 11
        Me.coorsetOutput.TextIdent = ""
        Me.coorsetOutput.TransparentBackground = True
        Me.coorsetOutput.UnitNo = -1
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.RadioButtonEx5)
        Me.grpTotalJudge.Controls.Add(Me.RadioButtonEx6)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 166)
        Me.grpTotalJudge.Name = "grpTotalJudge"
        Me.grpTotalJudge.Size = New System.Drawing.Size(341, 78)
        Me.grpTotalJudge.TextIdent = "Reflect"
        Me.grpTotalJudge.TitleColor = System.Drawing.Color.Black
        Me.grpTotalJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTotalJudge.TitleText = "総合判定反映"
        Me.grpTotalJudge.TransparentBackground = False
        '
        'RadioButtonEx5
        '
        Me.RadioButtonEx5.Checked = True
        Me.RadioButtonEx5.DataIdent = "overallJudge"
        Me.RadioButtonEx5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx5.Location = New System.Drawing.Point(199, 34)
        Me.RadioButtonEx5.Name = "RadioButtonEx5"
        Me.RadioButtonEx5.RefreshWindow = Nothing
        Me.RadioButtonEx5.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx5.TabIndex = 21
        Me.RadioButtonEx5.TabStop = False
        Me.RadioButtonEx5.Text = "しない"
        Me.RadioButtonEx5.TextIdent = "DoNot"
        Me.RadioButtonEx5.TransparentBackground = True
        Me.RadioButtonEx5.UnitNo = -1
        Me.RadioButtonEx5.Value = 1
        '
        'RadioButtonEx6
        '
        Me.RadioButtonEx6.Checked = True
        Me.RadioButtonEx6.DataIdent = "overallJudge"
        Me.RadioButtonEx6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx6.Location = New System.Drawing.Point(15, 34)
        Me.RadioButtonEx6.Name = "RadioButtonEx6"
        Me.RadioButtonEx6.RefreshWindow = Nothing
        Me.RadioButtonEx6.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx6.TabIndex = 20
        Me.RadioButtonEx6.TabStop = False
        Me.RadioButtonEx6.Text = "する"
        Me.RadioButtonEx6.TextIdent = "Do"
        Me.RadioButtonEx6.TransparentBackground = True
        Me.RadioButtonEx6.UnitNo = -1
        Me.RadioButtonEx6.Value = 0
        '
        'ContextAreaEnabled
        '
        Me.ContextAreaEnabled.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemTitle, Me.MenuItemOff, Me.MenuItemOn})
        '
        'MenuItemTitle
        '
        Me.MenuItemTitle.Enabled = False
        Me.MenuItemTitle.Text = "領域"
        '
        'MenuItemOff
        '
        Me.MenuItemOff.Text = "領域無効"
        '
        'MenuItemOn
        '
        Me.MenuItemOn.Text = "領域有効"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox3.Location = New System.Drawing.Point(126, 32)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(57, 4)
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(128, 93)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(57, 4)
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 40)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 0
        '
        'LabelEx9
        '
        Me.LabelEx9.DataIdent = ""
        Me.LabelEx9.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx9.Location = New System.Drawing.Point(9, 112)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx9.RefreshWindow = Nothing
        Me.LabelEx9.Size = New System.Drawing.Size(113, 16)
        Me.LabelEx9.StopChangeEvent = True
        Me.LabelEx9.TabIndex = 9
        Me.LabelEx9.Text = "エッジ閾値 : "
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx9.TextIdent = ""
        Me.LabelEx9.TransparentBackground = True
        Me.LabelEx9.UnitNo = -1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(256, 14)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 8
        Me.LabelEx6.Text = "濃度変化 :"
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx6.TextIdent = ""
        Me.LabelEx6.TransparentBackground = True
        Me.LabelEx6.UnitNo = -1
        '
        'LabelEx7
        '
        Me.LabelEx7.DataIdent = ""
        Me.LabelEx7.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx7.Location = New System.Drawing.Point(9, 82)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(231, 16)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 5
        Me.LabelEx7.Text = "エッジ番号 :"
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx7.TextIdent = ""
        Me.LabelEx7.TransparentBackground = True
        Me.LabelEx7.UnitNo = -1
        '
        'LabelEx12
        '
        Me.LabelEx12.DataIdent = ""
        Me.LabelEx12.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx12.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx12.RefreshWindow = Nothing
        Me.LabelEx12.Size = New System.Drawing.Size(111, 16)
        Me.LabelEx12.StopChangeEvent = True
        Me.LabelEx12.TabIndex = 38
        Me.LabelEx12.Text = "ノイズ閾値 : "
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx12.TextIdent = ""
        Me.LabelEx12.TransparentBackground = True
        Me.LabelEx12.UnitNo = -1
        '
        'LabelEx8
        '
        Me.LabelEx8.DataIdent = ""
        Me.LabelEx8.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx8.Location = New System.Drawing.Point(9, 114)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(165, 16)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 37
        Me.LabelEx8.Text = "ノイズ幅 : "
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = ""
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
        '
        'rdoUndo
        '
        Me.rdoUndo.Checked = True
        Me.rdoUndo.DataIdent = "overallJudge"
        Me.rdoUndo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUndo.Location = New System.Drawing.Point(199, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(80, 25)
        Me.rdoUndo.TabIndex = 21
        Me.rdoUndo.TabStop = False
        Me.rdoUndo.Text = "しない"
        Me.rdoUndo.TextIdent = ""
        Me.rdoUndo.TransparentBackground = True
        Me.rdoUndo.UnitNo = -1
        Me.rdoUndo.Value = 1
        '
        'rdoDo
        '
        Me.rdoDo.Checked = True
        Me.rdoDo.DataIdent = "overallJudge"
        Me.rdoDo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDo.Location = New System.Drawing.Point(15, 34)
        Me.rdoDo.Name = "rdoDo"
        Me.rdoDo.RefreshWindow = Nothing
        Me.rdoDo.Size = New System.Drawing.Size(80, 25)
        Me.rdoDo.TabIndex = 20
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'LabelEx19
        '
        Me.LabelEx19.DataIdent = ""
        Me.LabelEx19.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx19.Location = New System.Drawing.Point(11, 40)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx19.RefreshWindow = Nothing
        Me.LabelEx19.Size = New System.Drawing.Size(98, 16)
        Me.LabelEx19.StopChangeEvent = True
        Me.LabelEx19.TabIndex = 49
        Me.LabelEx19.Text = "領域番号 : "
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx19.TextIdent = ""
        Me.LabelEx19.TransparentBackground = True
        Me.LabelEx19.UnitNo = -1
        '
        'ValueSetControl4
        '
        Me.ValueSetControl4.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl4.DataIdent = "displayRegion"
        Me.ValueSetControl4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl4.DecimalDigits = 0
        Me.ValueSetControl4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValueSetControl4.Interval = 100
        Me.ValueSetControl4.Location = New System.Drawing.Point(184, 36)
        Me.ValueSetControl4.MaxValue = 99
        Me.ValueSetControl4.MinValue = 0
        Me.ValueSetControl4.Name = "ValueSetControl4"
        Me.ValueSetControl4.PushChange = 1
        Me.ValueSetControl4.PushMargin = 500
        Me.ValueSetControl4.RefreshWindow = Me.imgMain
        Me.ValueSetControl4.Size = New System.Drawing.Size(144, 25)
        Me.ValueSetControl4.StopChangeEvent = True
        Me.ValueSetControl4.TabIndex = 49
        Me.ValueSetControl4.Text = "ValueSetControl1"
        Me.ValueSetControl4.TextIdent = ""
        Me.ValueSetControl4.TransparentBackground = True
        Me.ValueSetControl4.UnitNo = -1
        Me.ValueSetControl4.Value = 0
        '
        'LabelEx17
        '
        Me.LabelEx17.DataIdent = ""
        Me.LabelEx17.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx17.Location = New System.Drawing.Point(9, 114)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx17.RefreshWindow = Nothing
        Me.LabelEx17.Size = New System.Drawing.Size(165, 16)
        Me.LabelEx17.StopChangeEvent = True
        Me.LabelEx17.TabIndex = 37
        Me.LabelEx17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx17.TextIdent = ""
        Me.LabelEx17.TransparentBackground = True
        Me.LabelEx17.UnitNo = -1
        '
        'LabelEx16
        '
        Me.LabelEx16.DataIdent = ""
        Me.LabelEx16.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx16.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx16.RefreshWindow = Nothing
        Me.LabelEx16.Size = New System.Drawing.Size(111, 16)
        Me.LabelEx16.StopChangeEvent = True
        Me.LabelEx16.TabIndex = 38
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx16.TextIdent = ""
        Me.LabelEx16.TransparentBackground = True
        Me.LabelEx16.UnitNo = -1
        '
        'LabelEx14
        '
        Me.LabelEx14.DataIdent = ""
        Me.LabelEx14.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx14.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx14.RefreshWindow = Nothing
        Me.LabelEx14.Size = New System.Drawing.Size(256, 14)
        Me.LabelEx14.StopChangeEvent = True
        Me.LabelEx14.TabIndex = 8
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx14.TextIdent = ""
        Me.LabelEx14.TransparentBackground = True
        Me.LabelEx14.UnitNo = -1
        '
        'GroupPanel3
        '
        Me.GroupPanel3.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.FrameWidth = 0
        Me.GroupPanel3.Location = New System.Drawing.Point(17, 104)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(311, 57)
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = ""
        Me.GroupPanel3.TransparentBackground = True
        '
        'LabelEx13
        '
        Me.LabelEx13.DataIdent = ""
        Me.LabelEx13.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx13.Location = New System.Drawing.Point(9, 86)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx13.RefreshWindow = Nothing
        Me.LabelEx13.Size = New System.Drawing.Size(113, 16)
        Me.LabelEx13.StopChangeEvent = True
        Me.LabelEx13.TabIndex = 9
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx13.TextIdent = ""
        Me.LabelEx13.TransparentBackground = True
        Me.LabelEx13.UnitNo = -1
        '
        'RadioButtonEx2
        '
        Me.RadioButtonEx2.Checked = True
        Me.RadioButtonEx2.DataIdent = "monoDetectMode"
        Me.RadioButtonEx2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx2.Location = New System.Drawing.Point(39, 48)
        Me.RadioButtonEx2.Name = "RadioButtonEx2"
        Me.RadioButtonEx2.RefreshWindow = Me.imgMain
        Me.RadioButtonEx2.Size = New System.Drawing.Size(104, 25)
        Me.RadioButtonEx2.TabIndex = 19
        Me.RadioButtonEx2.TabStop = False
        Me.RadioButtonEx2.Text = "明→暗"
        Me.RadioButtonEx2.TextIdent = ""
        Me.RadioButtonEx2.TransparentBackground = True
        Me.RadioButtonEx2.UnitNo = -1
        Me.RadioButtonEx2.Value = 0
        '
        'RadioButtonEx1
        '
        Me.RadioButtonEx1.Checked = True
        Me.RadioButtonEx1.DataIdent = "monoDetectMode"
        Me.RadioButtonEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx1.Location = New System.Drawing.Point(202, 48)
        Me.RadioButtonEx1.Name = "RadioButtonEx1"
        Me.RadioButtonEx1.RefreshWindow = Me.imgMain
        Me.RadioButtonEx1.Size = New System.Drawing.Size(101, 25)
        Me.RadioButtonEx1.TabIndex = 20
        Me.RadioButtonEx1.TabStop = False
        Me.RadioButtonEx1.Text = "暗→明"
        Me.RadioButtonEx1.TextIdent = ""
        Me.RadioButtonEx1.TransparentBackground = True
        Me.RadioButtonEx1.UnitNo = -1
        Me.RadioButtonEx1.Value = 1
        '
        'LabelEx42
        '
        Me.LabelEx42.DataIdent = ""
        Me.LabelEx42.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx42.Location = New System.Drawing.Point(11, 27)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx42.RefreshWindow = Nothing
        Me.LabelEx42.Size = New System.Drawing.Size(98, 16)
        Me.LabelEx42.StopChangeEvent = True
        Me.LabelEx42.TabIndex = 49
        Me.LabelEx42.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx42.TextIdent = ""
        Me.LabelEx42.TransparentBackground = True
        Me.LabelEx42.UnitNo = -1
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
        Me.tabMenuArea.ResumeLayout(False)
        Me.grpAreaSet.ResumeLayout(False)
        Me.tabMenuColor.ResumeLayout(False)
        Me.grpEdgeColor.ResumeLayout(False)
        Me.grpDetection.ResumeLayout(False)
        Me.TabPageParaC.ResumeLayout(False)
        Me.grpDispArea.ResumeLayout(False)
        Me.grpNoise.ResumeLayout(False)
        Me.grpParameter.ResumeLayout(False)
        Me.grpColorDif.ResumeLayout(False)
        Me.TabPageParaM.ResumeLayout(False)
        Me.grpDispAreaM.ResumeLayout(False)
        Me.grpParameterM.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel8.ResumeLayout(False)
        Me.grpNoiseM.ResumeLayout(False)
        Me.TabPageJudge.ResumeLayout(False)
        Me.grpJudge.ResumeLayout(False)
        Me.TabPageOutput.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
