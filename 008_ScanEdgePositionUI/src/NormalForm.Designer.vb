Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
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
        Me.TabPageStdPos = New System.Windows.Forms.TabPage
        Me.btnSetStdPos = New FZ_CustomControl.ImageButton
        Me.grpStandard = New FZ_CustomControl.GroupPanel
        Me.StandardSet1 = New FZ_CustomControl.StandardSet
        Me.TabPageParaC = New System.Windows.Forms.TabPage
        Me.grpNoiseCanselC = New FZ_CustomControl.GroupPanel
        Me.RadioButtonEx8 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx21 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx7 = New FZ_CustomControl.RadioButtonEx
        Me.grpDispArea = New FZ_CustomControl.GroupPanel
        Me.chkAreaEnabledC = New FZ_CustomControl.CheckBoxEx
        Me.LabelEx18 = New FZ_CustomControl.LabelEx
        Me.valAreaNoC = New FZ_CustomControl.ValueSetControl
        Me.grpNoise = New FZ_CustomControl.GroupPanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelEx11 = New FZ_CustomControl.LabelEx
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.sldNoiseLevel = New FZ_CustomControl.SliderSet
        Me.valNoiseWidth = New FZ_CustomControl.ValueSetControl
        Me.grpParameter = New FZ_CustomControl.GroupPanel
        Me.numEdgeNo = New FZ_CustomControl.ValueSetControl
        Me.picEdge = New System.Windows.Forms.PictureBox
        Me.LabelEx10 = New FZ_CustomControl.LabelEx
        Me.LabelEx5 = New FZ_CustomControl.LabelEx
        Me.grpColorDif = New FZ_CustomControl.GroupPanel
        Me.rdoZet = New FZ_CustomControl.RadioButtonEx
        Me.rdoSou = New FZ_CustomControl.RadioButtonEx
        Me.lblEdgeNo = New FZ_CustomControl.LabelEx
        Me.sldColorLevel = New FZ_CustomControl.SliderSet
        Me.sldEdgeLevel = New FZ_CustomControl.SliderSet
        Me.TabPageParaM = New System.Windows.Forms.TabPage
        Me.grpNoiseCanselM = New FZ_CustomControl.GroupPanel
        Me.LabelEx22 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx9 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx10 = New FZ_CustomControl.RadioButtonEx
        Me.grpDispAreaM = New FZ_CustomControl.GroupPanel
        Me.chkAreaEnabledM = New FZ_CustomControl.CheckBoxEx
        Me.LabelEx42 = New FZ_CustomControl.LabelEx
        Me.valAreaNoM = New FZ_CustomControl.ValueSetControl
        Me.grpParameterM = New FZ_CustomControl.GroupPanel
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.rdoDiff = New FZ_CustomControl.RadioButtonEx
        Me.rdoProj = New FZ_CustomControl.RadioButtonEx
        Me.lblMeasureMode = New FZ_CustomControl.LabelEx
        Me.ValueSetControl1 = New FZ_CustomControl.ValueSetControl
        Me.RadioButtonEx1 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx2 = New FZ_CustomControl.RadioButtonEx
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelEx13 = New FZ_CustomControl.LabelEx
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.rdoEdgeModeM1 = New FZ_CustomControl.RadioButtonEx
        Me.rdoEdgeModeM0 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx14 = New FZ_CustomControl.LabelEx
        Me.LabelEx15 = New FZ_CustomControl.LabelEx
        Me.sldEdgeLevelM = New FZ_CustomControl.SliderSet
        Me.grpNoiseM = New FZ_CustomControl.GroupPanel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.LabelEx16 = New FZ_CustomControl.LabelEx
        Me.LabelEx17 = New FZ_CustomControl.LabelEx
        Me.SliderSet2 = New FZ_CustomControl.SliderSet
        Me.ValueSetControl2 = New FZ_CustomControl.ValueSetControl
        Me.TabPageJudge = New System.Windows.Forms.TabPage
        Me.btnMeasure = New FZ_CustomControl.ImageButton
        Me.LabelEx43 = New FZ_CustomControl.LabelEx
        Me.grpJudge = New FZ_CustomControl.GroupPanel
        Me.lblLostPoint = New FZ_CustomControl.LabelEx
        Me.LabelEx41 = New FZ_CustomControl.LabelEx
        Me.LimitBox11 = New FZ_CustomControl.LimitBox
        Me.lblAngle = New FZ_CustomControl.LabelEx
        Me.LabelEx37 = New FZ_CustomControl.LabelEx
        Me.LimitBox9 = New FZ_CustomControl.LimitBox
        Me.lblDev = New FZ_CustomControl.LabelEx
        Me.LabelEx39 = New FZ_CustomControl.LabelEx
        Me.LimitBox10 = New FZ_CustomControl.LimitBox
        Me.lblShortD = New FZ_CustomControl.LabelEx
        Me.LabelEx33 = New FZ_CustomControl.LabelEx
        Me.LimitBox7 = New FZ_CustomControl.LimitBox
        Me.lblLongD = New FZ_CustomControl.LabelEx
        Me.LabelEx35 = New FZ_CustomControl.LabelEx
        Me.LimitBox8 = New FZ_CustomControl.LimitBox
        Me.lblAveY = New FZ_CustomControl.LabelEx
        Me.LabelEx29 = New FZ_CustomControl.LabelEx
        Me.LimitBox5 = New FZ_CustomControl.LimitBox
        Me.lblAveX = New FZ_CustomControl.LabelEx
        Me.LabelEx31 = New FZ_CustomControl.LabelEx
        Me.LimitBox6 = New FZ_CustomControl.LimitBox
        Me.lblMinY = New FZ_CustomControl.LabelEx
        Me.LabelEx25 = New FZ_CustomControl.LabelEx
        Me.LimitBox3 = New FZ_CustomControl.LimitBox
        Me.lblMinX = New FZ_CustomControl.LabelEx
        Me.LabelEx27 = New FZ_CustomControl.LabelEx
        Me.LimitBox4 = New FZ_CustomControl.LimitBox
        Me.lblMaxY = New FZ_CustomControl.LabelEx
        Me.LabelEx23 = New FZ_CustomControl.LabelEx
        Me.LimitBox2 = New FZ_CustomControl.LimitBox
        Me.lblMaxX = New FZ_CustomControl.LabelEx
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
        Me.numEdgeNoMono = New FZ_CustomControl.ValueSetControl
        Me.rdoMonoDetectMode2 = New FZ_CustomControl.RadioButtonEx
        Me.rdoMonoDetectMode1 = New FZ_CustomControl.RadioButtonEx
        Me.picEdgeMono = New System.Windows.Forms.PictureBox
        Me.LabelEx9 = New FZ_CustomControl.LabelEx
        Me.grpNoizeLevel = New FZ_CustomControl.GroupPanel
        Me.rdoZetMono = New FZ_CustomControl.RadioButtonEx
        Me.rdoSouMono = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.sldEdgeLevelMono = New FZ_CustomControl.SliderSet
        Me.picNoiseMono = New System.Windows.Forms.PictureBox
        Me.LabelEx12 = New FZ_CustomControl.LabelEx
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
        Me.sldNoiseLevelMono = New FZ_CustomControl.SliderSet
        Me.valNoiseWidthMono = New FZ_CustomControl.ValueSetControl
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx19 = New FZ_CustomControl.LabelEx
        Me.ValueSetControl4 = New FZ_CustomControl.ValueSetControl
        Me.RadioButtonEx3 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx4 = New FZ_CustomControl.RadioButtonEx
        Me.tcNormal.SuspendLayout()
        Me.tabMenuArea.SuspendLayout()
        Me.grpAreaSet.SuspendLayout()
        Me.tabMenuColor.SuspendLayout()
        Me.grpEdgeColor.SuspendLayout()
        Me.grpDetection.SuspendLayout()
        Me.TabPageStdPos.SuspendLayout()
        Me.grpStandard.SuspendLayout()
        Me.TabPageParaC.SuspendLayout()
        Me.grpNoiseCanselC.SuspendLayout()
        Me.grpDispArea.SuspendLayout()
        Me.grpNoise.SuspendLayout()
        Me.grpParameter.SuspendLayout()
        Me.grpColorDif.SuspendLayout()
        Me.TabPageParaM.SuspendLayout()
        Me.grpNoiseCanselM.SuspendLayout()
        Me.grpDispAreaM.SuspendLayout()
        Me.grpParameterM.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.grpNoiseM.SuspendLayout()
        Me.TabPageJudge.SuspendLayout()
        Me.grpJudge.SuspendLayout()
        Me.TabPageOutput.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.grpNoizeLevel.SuspendLayout()
        Me.SuspendLayout()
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
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabMenuArea)
        Me.tcNormal.Controls.Add(Me.tabMenuColor)
        Me.tcNormal.Controls.Add(Me.TabPageStdPos)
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
        Me.figsetArea.CircleMode = 0
        Me.figsetArea.DataIdent = ""
        Me.figsetArea.DataIdentNum_Figure = 0
        Me.figsetArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetArea.DeleteDisable = True
        Me.figsetArea.FigureKind = 0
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
        Me.imgMain.FrameWidth = CType(2, UInt32)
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
        Me.grpAreaSet.Location = New System.Drawing.Point(14, 456)
        Me.grpAreaSet.Name = "grpAreaSet"
        Me.grpAreaSet.Size = New System.Drawing.Size(319, 108)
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
        Me.btnMakeArea.Location = New System.Drawing.Point(222, 107)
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
        Me.valsetScanWidth.Value = 5.0#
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
        Me.valsetScanLine.Value = 5.0#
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
        Me.chkSpec.Size = New System.Drawing.Size(274, 18)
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
        'TabPageStdPos
        '
        Me.TabPageStdPos.Controls.Add(Me.btnSetStdPos)
        Me.TabPageStdPos.Controls.Add(Me.grpStandard)
        Me.TabPageStdPos.Location = New System.Drawing.Point(4, 22)
        Me.TabPageStdPos.Name = "TabPageStdPos"
        Me.TabPageStdPos.Size = New System.Drawing.Size(1016, 702)
        Me.TabPageStdPos.Text = "基準位置"
        '
        'btnSetStdPos
        '
        Me.btnSetStdPos.BorderColor = System.Drawing.Color.Empty
        Me.btnSetStdPos.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSetStdPos.DataIdent = ""
        Me.btnSetStdPos.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSetStdPos.DropDownMenu = Nothing
        Me.btnSetStdPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnSetStdPos.Icon = Nothing
        Me.btnSetStdPos.IconDisabled = Nothing
        Me.btnSetStdPos.ImageDisabled = Nothing
        Me.btnSetStdPos.ImageEnabledOFF = Nothing
        Me.btnSetStdPos.ImageEnabledON = Nothing
        Me.btnSetStdPos.Location = New System.Drawing.Point(241, 170)
        Me.btnSetStdPos.Name = "btnSetStdPos"
        Me.btnSetStdPos.RefreshWindow = Nothing
        Me.btnSetStdPos.Size = New System.Drawing.Size(94, 24)
        Me.btnSetStdPos.StopChangeEvent = True
        Me.btnSetStdPos.TabIndex = 10
        Me.btnSetStdPos.Text = "基準座標計測"
        Me.btnSetStdPos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSetStdPos.TextIdent = "MeasRefPosition"
        Me.btnSetStdPos.TransparentBackground = False
        Me.btnSetStdPos.UnitNo = -1
        '
        'grpStandard
        '
        Me.grpStandard.Controls.Add(Me.StandardSet1)
        Me.grpStandard.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpStandard.FrameWidth = 2
        Me.grpStandard.Location = New System.Drawing.Point(13, 15)
        Me.grpStandard.Name = "grpStandard"
        Me.grpStandard.Size = New System.Drawing.Size(341, 138)
        Me.grpStandard.TextIdent = "ReferensePosision"
        Me.grpStandard.TitleColor = System.Drawing.Color.Black
        Me.grpStandard.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpStandard.TitleText = "基準座標"
        Me.grpStandard.TransparentBackground = False
        '
        'StandardSet1
        '
        Me.StandardSet1.DataIdent = ""
        Me.StandardSet1.DataIdentPosX = "referencePosX"
        Me.StandardSet1.DataIdentPosY = "referencePosY"
        Me.StandardSet1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.StandardSet1.DecimalDigits = 0
        Me.StandardSet1.ImageWindow = Me.imgMain
        Me.StandardSet1.Interval = 100
        Me.StandardSet1.Location = New System.Drawing.Point(17, 24)
        Me.StandardSet1.MaxX = 9999
        Me.StandardSet1.MaxY = 9999
        Me.StandardSet1.MinX = 0
        Me.StandardSet1.MinY = 0
        Me.StandardSet1.Name = "StandardSet1"
        Me.StandardSet1.Position = New System.Drawing.Point(0, 0)
        Me.StandardSet1.PositionX = 0
        Me.StandardSet1.PositionY = 0
        Me.StandardSet1.PushChange = 1
        Me.StandardSet1.PushMargin = 500
        Me.StandardSet1.RefreshWindow = Nothing
        Me.StandardSet1.Size = New System.Drawing.Size(307, 90)
        Me.StandardSet1.StopChangeEvent = True
        Me.StandardSet1.TabIndex = 0
        Me.StandardSet1.Text = "StandardSet1"
        Me.StandardSet1.TextIdent = ""
        Me.StandardSet1.TransparentBackground = True
        Me.StandardSet1.UnitNo = -1
        '
        'TabPageParaC
        '
        Me.TabPageParaC.Controls.Add(Me.grpNoiseCanselC)
        Me.TabPageParaC.Controls.Add(Me.grpDispArea)
        Me.TabPageParaC.Controls.Add(Me.grpNoise)
        Me.TabPageParaC.Controls.Add(Me.grpParameter)
        Me.TabPageParaC.Location = New System.Drawing.Point(4, 22)
        Me.TabPageParaC.Name = "TabPageParaC"
        Me.TabPageParaC.Size = New System.Drawing.Size(1016, 702)
        Me.TabPageParaC.Tag = "COLOR"
        Me.TabPageParaC.Text = "計測パラメータ(カラー）"
        '
        'grpNoiseCanselC
        '
        Me.grpNoiseCanselC.Controls.Add(Me.RadioButtonEx8)
        Me.grpNoiseCanselC.Controls.Add(Me.LabelEx21)
        Me.grpNoiseCanselC.Controls.Add(Me.RadioButtonEx7)
        Me.grpNoiseCanselC.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpNoiseCanselC.FrameWidth = 2
        Me.grpNoiseCanselC.Location = New System.Drawing.Point(13, 509)
        Me.grpNoiseCanselC.Name = "grpNoiseCanselC"
        Me.grpNoiseCanselC.Size = New System.Drawing.Size(341, 74)
        Me.grpNoiseCanselC.TextIdent = "approximateLine"
        Me.grpNoiseCanselC.TitleColor = System.Drawing.Color.Black
        Me.grpNoiseCanselC.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoiseCanselC.TitleText = "近似直線作成時ノイズ除去"
        Me.grpNoiseCanselC.TransparentBackground = False
        '
        'RadioButtonEx8
        '
        Me.RadioButtonEx8.Checked = True
        Me.RadioButtonEx8.DataIdent = "noisePointCut"
        Me.RadioButtonEx8.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx8.Location = New System.Drawing.Point(136, 34)
        Me.RadioButtonEx8.Name = "RadioButtonEx8"
        Me.RadioButtonEx8.RefreshWindow = Nothing
        Me.RadioButtonEx8.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx8.TabIndex = 20
        Me.RadioButtonEx8.TabStop = False
        Me.RadioButtonEx8.Text = "しない"
        Me.RadioButtonEx8.TextIdent = "DoNot"
        Me.RadioButtonEx8.TransparentBackground = True
        Me.RadioButtonEx8.UnitNo = -1
        Me.RadioButtonEx8.Value = 0
        '
        'LabelEx21
        '
        Me.LabelEx21.DataIdent = ""
        Me.LabelEx21.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx21.Location = New System.Drawing.Point(10, 38)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx21.RefreshWindow = Nothing
        Me.LabelEx21.Size = New System.Drawing.Size(120, 21)
        Me.LabelEx21.StopChangeEvent = True
        Me.LabelEx21.TabIndex = 39
        Me.LabelEx21.Text = "ノイズ点除去 :"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx21.TextIdent = "noiseCancel"
        Me.LabelEx21.TransparentBackground = True
        Me.LabelEx21.UnitNo = -1
        '
        'RadioButtonEx7
        '
        Me.RadioButtonEx7.Checked = True
        Me.RadioButtonEx7.DataIdent = "noisePointCut"
        Me.RadioButtonEx7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx7.Location = New System.Drawing.Point(249, 34)
        Me.RadioButtonEx7.Name = "RadioButtonEx7"
        Me.RadioButtonEx7.RefreshWindow = Nothing
        Me.RadioButtonEx7.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx7.TabIndex = 21
        Me.RadioButtonEx7.TabStop = False
        Me.RadioButtonEx7.Text = "する"
        Me.RadioButtonEx7.TextIdent = "Do"
        Me.RadioButtonEx7.TransparentBackground = True
        Me.RadioButtonEx7.UnitNo = -1
        Me.RadioButtonEx7.Value = 1
        '
        'grpDispArea
        '
        Me.grpDispArea.Controls.Add(Me.chkAreaEnabledC)
        Me.grpDispArea.Controls.Add(Me.LabelEx18)
        Me.grpDispArea.Controls.Add(Me.valAreaNoC)
        Me.grpDispArea.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispArea.FrameWidth = 2
        Me.grpDispArea.Location = New System.Drawing.Point(13, 15)
        Me.grpDispArea.Name = "grpDispArea"
        Me.grpDispArea.Size = New System.Drawing.Size(341, 97)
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
        Me.chkAreaEnabledC.Location = New System.Drawing.Point(184, 64)
        Me.chkAreaEnabledC.Name = "chkAreaEnabledC"
        Me.chkAreaEnabledC.RefreshWindow = Nothing
        Me.chkAreaEnabledC.Size = New System.Drawing.Size(145, 18)
        Me.chkAreaEnabledC.TabIndex = 51
        Me.chkAreaEnabledC.Text = "領域有効"
        Me.chkAreaEnabledC.TextIdent = "ENABLED"
        Me.chkAreaEnabledC.UnitNo = -1
        Me.chkAreaEnabledC.ValueOff = 0
        Me.chkAreaEnabledC.ValueOn = 1
        '
        'LabelEx18
        '
        Me.LabelEx18.DataIdent = ""
        Me.LabelEx18.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx18.Location = New System.Drawing.Point(11, 37)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx18.RefreshWindow = Nothing
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
