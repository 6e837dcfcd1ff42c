Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons()
        Me.tcNormal = New System.Windows.Forms.TabControl()
        Me.tabMenu1 = New System.Windows.Forms.TabPage()
        Me.grpAreaPara = New FZ_CustomControl.GroupPanel()
        Me.chkCounterclockwise = New FZ_CustomControl.CheckBoxEx()
        Me.picBtnBG2 = New System.Windows.Forms.PictureBox()
        Me.picBtnBG1 = New System.Windows.Forms.PictureBox()
        Me.btnDispAllTab = New FZ_CustomControl.ImageButton()
        Me.btnMonoColor = New FZ_CustomControl.ImageButton()
        Me.btnHelp = New FZ_CustomControl.ImageButton()
        Me.btnCancel = New FZ_CustomControl.ImageButton()
        Me.btnOK = New FZ_CustomControl.ImageButton()
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser()
        Me.imgMain = New FZ_CustomControl.SetupImageWindow()
        Me.figsetModel = New FZ_CustomControl.FigureSetControl()
        Me.tabMenu2 = New System.Windows.Forms.TabPage()
        Me.grpDispSet = New FZ_CustomControl.GroupPanel()
        Me.chkEdgeColorSel = New FZ_CustomControl.CheckBoxEx()
        Me.grpEdgeColor = New FZ_CustomControl.GroupPanel()
        Me.chkSpec = New FZ_CustomControl.CheckBoxEx()
        Me.LabelEx1 = New FZ_CustomControl.LabelEx()
        Me.grpDetection = New FZ_CustomControl.GroupPanel()
        Me.rdoOut = New FZ_CustomControl.RadioButtonEx()
        Me.rdoIN = New FZ_CustomControl.RadioButtonEx()
        Me.colsetEdge = New FZ_CustomControl.ColorSetControl()
        Me.tabMenu3 = New System.Windows.Forms.TabPage()
        Me.btnMeasureRef = New FZ_CustomControl.ImageButton()
        Me.grpReference = New FZ_CustomControl.GroupPanel()
        Me.stdsetReference = New FZ_CustomControl.StandardSet()
        Me.tabMenu4 = New System.Windows.Forms.TabPage()
        Me.btnMeassure = New FZ_CustomControl.ImageButton()
        Me.lblMeassurement = New FZ_CustomControl.LabelEx()
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LabelEx11 = New FZ_CustomControl.LabelEx()
        Me.LabelEx2 = New FZ_CustomControl.LabelEx()
        Me.sldNoiseLevel = New FZ_CustomControl.SliderSet()
        Me.valNoiseWidth = New FZ_CustomControl.ValueSetControl()
        Me.grpJudge = New FZ_CustomControl.GroupPanel()
        Me.lblYVal = New FZ_CustomControl.LabelEx()
        Me.lblXVal = New FZ_CustomControl.LabelEx()
        Me.lblEdgeY = New FZ_CustomControl.LabelEx()
        Me.lblEdgeX = New FZ_CustomControl.LabelEx()
        Me.limY = New FZ_CustomControl.LimitBox()
        Me.limX = New FZ_CustomControl.LimitBox()
        Me.grpParameter = New FZ_CustomControl.GroupPanel()
        Me.numEdgeNo = New FZ_CustomControl.ValueSetControl()
        Me.picEdge = New System.Windows.Forms.PictureBox()
        Me.LabelEx10 = New FZ_CustomControl.LabelEx()
        Me.LabelEx3 = New FZ_CustomControl.LabelEx()
        Me.grpColorDif = New FZ_CustomControl.GroupPanel()
        Me.rdoZet = New FZ_CustomControl.RadioButtonEx()
        Me.rdoSou = New FZ_CustomControl.RadioButtonEx()
        Me.lblEdgeNo = New FZ_CustomControl.LabelEx()
        Me.sldColorLevel = New FZ_CustomControl.SliderSet()
        Me.sldEdgeLevel = New FZ_CustomControl.SliderSet()
        Me.tabMenu5 = New System.Windows.Forms.TabPage()
        Me.btnMeassureMono = New FZ_CustomControl.ImageButton()
        Me.lblMeassurementMono = New FZ_CustomControl.LabelEx()
        Me.grpProfile = New FZ_CustomControl.GroupPanel()
        Me.chkGraphExpand = New FZ_CustomControl.CheckBoxEx()
        Me.btnRR = New FZ_CustomControl.ImageButton()
        Me.btnR = New FZ_CustomControl.ImageButton()
        Me.btnL = New FZ_CustomControl.ImageButton()
        Me.btnLL = New FZ_CustomControl.ImageButton()
        Me.grpParameter2 = New FZ_CustomControl.GroupPanel()
        Me.lblMeasureMode = New FZ_CustomControl.LabelEx()
        Me.grpMeasureType = New FZ_CustomControl.GroupPanel()
        Me.rdoDiff = New FZ_CustomControl.RadioButtonEx()
        Me.rdoProj = New FZ_CustomControl.RadioButtonEx()
        Me.numEdgeNoMono = New FZ_CustomControl.ValueSetControl()
        Me.rdoMonoDetectMode2 = New FZ_CustomControl.RadioButtonEx()
        Me.rdoMonoDetectMode1 = New FZ_CustomControl.RadioButtonEx()
        Me.picEdgeMono = New System.Windows.Forms.PictureBox()
        Me.LabelEx9 = New FZ_CustomControl.LabelEx()
        Me.grpNoizeLevel = New FZ_CustomControl.GroupPanel()
        Me.rdoZetMono = New FZ_CustomControl.RadioButtonEx()
        Me.rdoSouMono = New FZ_CustomControl.RadioButtonEx()
        Me.LabelEx6 = New FZ_CustomControl.LabelEx()
        Me.LabelEx7 = New FZ_CustomControl.LabelEx()
        Me.sldEdgeLevelMono = New FZ_CustomControl.SliderSet()
        Me.GroupPanel5 = New FZ_CustomControl.GroupPanel()
        Me.picNoiseMono = New System.Windows.Forms.PictureBox()
        Me.LabelEx12 = New FZ_CustomControl.LabelEx()
        Me.LabelEx8 = New FZ_CustomControl.LabelEx()
        Me.sldNoiseLevelMono = New FZ_CustomControl.SliderSet()
        Me.valNoiseWidthMono = New FZ_CustomControl.ValueSetControl()
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel()
        Me.lblYValMono = New FZ_CustomControl.LabelEx()
        Me.lblXValMono = New FZ_CustomControl.LabelEx()
        Me.LabelEx4 = New FZ_CustomControl.LabelEx()
        Me.LabelEx5 = New FZ_CustomControl.LabelEx()
        Me.limYMono = New FZ_CustomControl.LimitBox()
        Me.limXMono = New FZ_CustomControl.LimitBox()
        Me.tabMenu6 = New System.Windows.Forms.TabPage()
        Me.coorsetOutput = New FZ_CustomControl.CoordinateSetControl()
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel()
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx()
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx()
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpAreaPara.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.grpDispSet.SuspendLayout()
        Me.grpEdgeColor.SuspendLayout()
        Me.grpDetection.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.grpReference.SuspendLayout()
        Me.tabMenu4.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.grpJudge.SuspendLayout()
        Me.grpParameter.SuspendLayout()
        Me.grpColorDif.SuspendLayout()
        Me.tabMenu5.SuspendLayout()
        Me.grpProfile.SuspendLayout()
        Me.grpParameter2.SuspendLayout()
        Me.grpMeasureType.SuspendLayout()
        Me.grpNoizeLevel.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.tabMenu6.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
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
        Me.tcNormal.Controls.Add(Me.tabMenu3)
        Me.tcNormal.Controls.Add(Me.tabMenu4)
        Me.tcNormal.Controls.Add(Me.tabMenu5)
        Me.tcNormal.Controls.Add(Me.tabMenu6)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.grpAreaPara)
        Me.tabMenu1.Controls.Add(Me.picBtnBG2)
        Me.tabMenu1.Controls.Add(Me.picBtnBG1)
        Me.tabMenu1.Controls.Add(Me.btnDispAllTab)
        Me.tabMenu1.Controls.Add(Me.btnMonoColor)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.figsetModel)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "領域設定"
        '
        'grpAreaPara
        '
        Me.grpAreaPara.Controls.Add(Me.chkCounterclockwise)
        Me.grpAreaPara.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpAreaPara.FrameWidth = 2
        Me.grpAreaPara.Location = New System.Drawing.Point(13, 441)
        Me.grpAreaPara.Name = "grpAreaPara"
        Me.grpAreaPara.Size = New System.Drawing.Size(320, 59)
        Me.grpAreaPara.TextIdent = ""
        Me.grpAreaPara.TitleColor = System.Drawing.Color.Black
        Me.grpAreaPara.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpAreaPara.TitleText = "領域パラメータ"
        Me.grpAreaPara.TransparentBackground = False
        '
        'chkCounterclockwise
        '
        Me.chkCounterclockwise.DataIdent = "counterclockwise"
        Me.chkCounterclockwise.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkCounterclockwise.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkCounterclockwise.Location = New System.Drawing.Point(6, 27)
        Me.chkCounterclockwise.Name = "chkCounterclockwise"
        Me.chkCounterclockwise.RefreshWindow = Nothing
        Me.chkCounterclockwise.Size = New System.Drawing.Size(303, 18)
        Me.chkCounterclockwise.TabIndex = 44
        Me.chkCounterclockwise.Text = "幅付き円周/円弧の計測を反時計回りにする"
        Me.chkCounterclockwise.TextIdent = ""
        Me.chkCounterclockwise.UnitNo = -1
        Me.chkCounterclockwise.ValueOff = 0
        Me.chkCounterclockwise.ValueOn = 1
        '
        'picBtnBG2
        '
        Me.picBtnBG2.Location = New System.Drawing.Point(982, 659)
        Me.picBtnBG2.Name = "picBtnBG2"
        Me.picBtnBG2.Size = New System.Drawing.Size(31, 40)
        '
        'picBtnBG1
        '
        Me.picBtnBG1.Location = New System.Drawing.Point(373, 659)
        Me.picBtnBG1.Name = "picBtnBG1"
        Me.picBtnBG1.Size = New System.Drawing.Size(27, 40)
        '
        'btnDispAllTab
        '
        Me.btnDispAllTab.BorderColor = System.Drawing.Color.Empty
        Me.btnDispAllTab.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDispAllTab.DataIdent = ""
        Me.btnDispAllTab.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDispAllTab.DropDownMenu = Nothing
        Me.btnDispAllTab.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDispAllTab.Icon = Nothing
        Me.btnDispAllTab.IconDisabled = Nothing
        Me.btnDispAllTab.ImageDisabled = Nothing
        Me.btnDispAllTab.ImageEnabledOFF = Nothing
        Me.btnDispAllTab.ImageEnabledON = Nothing
        Me.btnDispAllTab.Location = New System.Drawing.Point(589, 659)
        Me.btnDispAllTab.Name = "btnDispAllTab"
        Me.btnDispAllTab.RefreshWindow = Nothing
        Me.btnDispAllTab.Size = New System.Drawing.Size(120, 40)
        Me.btnDispAllTab.StopChangeEvent = True
        Me.btnDispAllTab.TabIndex = 10
        Me.btnDispAllTab.Text = "全タブ表示"
        Me.btnDispAllTab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDispAllTab.TextIdent = ""
        Me.btnDispAllTab.TransparentBackground = False
        Me.btnDispAllTab.UnitNo = -1
        Me.btnDispAllTab.Visible = False
        '
        'btnMonoColor
        '
        Me.btnMonoColor.BorderColor = System.Drawing.Color.Empty
        Me.btnMonoColor.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMonoColor.DataIdent = ""
        Me.btnMonoColor.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMonoColor.DropDownMenu = Nothing
        Me.btnMonoColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMonoColor.Icon = Nothing
        Me.btnMonoColor.IconDisabled = Nothing
        Me.btnMonoColor.ImageDisabled = Nothing
        Me.btnMonoColor.ImageEnabledOFF = Nothing
        Me.btnMonoColor.ImageEnabledON = Nothing
        Me.btnMonoColor.Location = New System.Drawing.Point(463, 659)
        Me.btnMonoColor.Name = "btnMonoColor"
        Me.btnMonoColor.RefreshWindow = Nothing
        Me.btnMonoColor.Size = New System.Drawing.Size(120, 40)
        Me.btnMonoColor.StopChangeEvent = True
        Me.btnMonoColor.TabIndex = 8
        Me.btnMonoColor.Text = "モノクロに変更"
        Me.btnMonoColor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMonoColor.TextIdent = ""
        Me.btnMonoColor.TransparentBackground = False
        Me.btnMonoColor.UnitNo = -1
        Me.btnMonoColor.Visible = False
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
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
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
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 0
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100
        '
        'figsetModel
        '
        Me.figsetModel.CautionMessage = "図形登録してください"
        Me.figsetModel.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetModel.CircleMode = 0
        Me.figsetModel.DataIdent = ""
        Me.figsetModel.DataIdentNum_Figure = 0
        Me.figsetModel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetModel.DeleteDisable = False
        Me.figsetModel.FigureKind = 0
        Me.figsetModel.FigureMax = 1
        Me.figsetModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetModel.ImageWindow = Nothing
        Me.figsetModel.LineArrowMode = True
        Me.figsetModel.Location = New System.Drawing.Point(13, 15)
        Me.figsetModel.Name = "figsetModel"
        Me.figsetModel.NotOnlyFigureEnabled = False
        Me.figsetModel.OrNotEnabled = False
        Me.figsetModel.RefreshWindow = Nothing
        Me.figsetModel.SelectedIndex = 0
        Me.figsetModel.Size = New System.Drawing.Size(320, 420)
        Me.figsetModel.StopChangeEvent = True
        Me.figsetModel.TabIndex = 9
        Me.figsetModel.TextIdent = ""
        Me.figsetModel.TransparentBackground = True
        Me.figsetModel.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.grpDispSet)
        Me.tabMenu2.Controls.Add(Me.grpEdgeColor)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Tag = "COLOR"
        Me.tabMenu2.Text = "エッジ色指定"
        '
        'grpDispSet
        '
        Me.grpDispSet.Controls.Add(Me.chkEdgeColorSel)
        Me.grpDispSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispSet.FrameWidth = 2
        Me.grpDispSet.Location = New System.Drawing.Point(13, 514)
        Me.grpDispSet.Name = "grpDispSet"
        Me.grpDispSet.Size = New System.Drawing.Size(341, 74)
        Me.grpDispSet.TextIdent = ""
        Me.grpDispSet.TitleColor = System.Drawing.Color.Black
        Me.grpDispSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispSet.TitleText = "表示設定"
        Me.grpDispSet.TransparentBackground = False
        Me.grpDispSet.Visible = False
        '
        'chkEdgeColorSel
        '
        Me.chkEdgeColorSel.DataIdent = "colEmphasisDisp"
        Me.chkEdgeColorSel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkEdgeColorSel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkEdgeColorSel.Location = New System.Drawing.Point(15, 34)
        Me.chkEdgeColorSel.Name = "chkEdgeColorSel"
        Me.chkEdgeColorSel.RefreshWindow = Nothing
        Me.chkEdgeColorSel.Size = New System.Drawing.Size(142, 18)
        Me.chkEdgeColorSel.TabIndex = 15
        Me.chkEdgeColorSel.Text = "Edge color image"
        Me.chkEdgeColorSel.TextIdent = ""
        Me.chkEdgeColorSel.UnitNo = -1
        Me.chkEdgeColorSel.ValueOff = 0
        Me.chkEdgeColorSel.ValueOn = 1
        '
        'grpEdgeColor
        '
        Me.grpEdgeColor.Controls.Add(Me.chkSpec)
        Me.grpEdgeColor.Controls.Add(Me.LabelEx1)
        Me.grpEdgeColor.Controls.Add(Me.grpDetection)
        Me.grpEdgeColor.Controls.Add(Me.colsetEdge)
        Me.grpEdgeColor.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpEdgeColor.FrameWidth = 2
        Me.grpEdgeColor.Location = New System.Drawing.Point(13, 15)
        Me.grpEdgeColor.Name = "grpEdgeColor"
        Me.grpEdgeColor.Size = New System.Drawing.Size(341, 493)
        Me.grpEdgeColor.TextIdent = ""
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
        Me.chkSpec.Size = New System.Drawing.Size(200, 18)
        Me.chkSpec.TabIndex = 14
        Me.chkSpec.Text = "エッジ色指定"
        Me.chkSpec.TextIdent = ""
        Me.chkSpec.UnitNo = -1
        Me.chkSpec.ValueOff = 0
        Me.chkSpec.ValueOn = 1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(9, 431)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(171, 14)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 12
        Me.LabelEx1.Text = "エッジ検出モード : "
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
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
        Me.rdoOut.Checked = True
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
        Me.rdoOut.TextIdent = ""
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
        Me.rdoIN.Text = "指定色ＩＮ"
        Me.rdoIN.TextIdent = ""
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
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.btnMeasureRef)
        Me.tabMenu3.Controls.Add(Me.grpReference)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu3.Text = "基準位置"
        '
        'btnMeasureRef
        '
        Me.btnMeasureRef.BorderColor = System.Drawing.Color.Empty
        Me.btnMeasureRef.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeasureRef.DataIdent = ""
        Me.btnMeasureRef.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeasureRef.DropDownMenu = Nothing
        Me.btnMeasureRef.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeasureRef.Icon = Nothing
        Me.btnMeasureRef.IconDisabled = Nothing
        Me.btnMeasureRef.ImageDisabled = Nothing
        Me.btnMeasureRef.ImageEnabledOFF = Nothing
        Me.btnMeasureRef.ImageEnabledON = Nothing
        Me.btnMeasureRef.Location = New System.Drawing.Point(241, 170)
        Me.btnMeasureRef.Name = "btnMeasureRef"
        Me.btnMeasureRef.RefreshWindow = Nothing
        Me.btnMeasureRef.Size = New System.Drawing.Size(94, 24)
        Me.btnMeasureRef.StopChangeEvent = True
        Me.btnMeasureRef.TabIndex = 41
        Me.btnMeasureRef.Text = "基準計測"
        Me.btnMeasureRef.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeasureRef.TextIdent = ""
        Me.btnMeasureRef.TransparentBackground = False
        Me.btnMeasureRef.UnitNo = -1
        '
        'grpReference
        '
        Me.grpReference.Controls.Add(Me.stdsetReference)
        Me.grpReference.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpReference.FrameWidth = 2
        Me.grpReference.Location = New System.Drawing.Point(13, 15)
        Me.grpReference.Name = "grpReference"
        Me.grpReference.Size = New System.Drawing.Size(341, 138)
        Me.grpReference.TextIdent = ""
        Me.grpReference.TitleColor = System.Drawing.Color.Black
        Me.grpReference.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpReference.TitleText = "基準座標"
        Me.grpReference.TransparentBackground = False
        '
        'stdsetReference
        '
        Me.stdsetReference.DataIdent = ""
        Me.stdsetReference.DataIdentPosX = "referencePosX"
        Me.stdsetReference.DataIdentPosY = "referencePosY"
        Me.stdsetReference.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.stdsetReference.DecimalDigits = 0
        Me.stdsetReference.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.stdsetReference.ImageWindow = Nothing
        Me.stdsetReference.Interval = 100
        Me.stdsetReference.Location = New System.Drawing.Point(15, 30)
        Me.stdsetReference.MaxX = 639.0R
        Me.stdsetReference.MaxY = 479.0R
        Me.stdsetReference.MinX = 0.0R
        Me.stdsetReference.MinY = 0.0R
        Me.stdsetReference.Name = "stdsetReference"
        Me.stdsetReference.Position = New System.Drawing.Point(320, 240)
        Me.stdsetReference.PositionX = 320.0R
        Me.stdsetReference.PositionY = 240.0R
        Me.stdsetReference.PushChange = 1.0R
        Me.stdsetReference.PushMargin = 500
        Me.stdsetReference.RefreshWindow = Nothing
        Me.stdsetReference.Size = New System.Drawing.Size(307, 90)
        Me.stdsetReference.StopChangeEvent = False
        Me.stdsetReference.TabIndex = 0
        Me.stdsetReference.Text = "StandardSet1"
        Me.stdsetReference.TextIdent = ""
        Me.stdsetReference.TransparentBackground = True
        Me.stdsetReference.UnitNo = -1
        '
        'tabMenu4
        '
        Me.tabMenu4.Controls.Add(Me.btnMeassure)
        Me.tabMenu4.Controls.Add(Me.lblMeassurement)
        Me.tabMenu4.Controls.Add(Me.GroupPanel2)
        Me.tabMenu4.Controls.Add(Me.grpJudge)
        Me.tabMenu4.Controls.Add(Me.grpParameter)
        Me.tabMenu4.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu4.Name = "tabMenu4"
        Me.tabMenu4.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu4.Tag = "COLOR"
        Me.tabMenu4.Text = "計測パラメータ"
        '
        'btnMeassure
        '
        Me.btnMeassure.BorderColor = System.Drawing.Color.Empty
        Me.btnMeassure.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeassure.DataIdent = ""
        Me.btnMeassure.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeassure.DropDownMenu = Nothing
        Me.btnMeassure.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeassure.Icon = Nothing
        Me.btnMeassure.IconDisabled = Nothing
        Me.btnMeassure.ImageDisabled = Nothing
        Me.btnMeassure.ImageEnabledOFF = Nothing
        Me.btnMeassure.ImageEnabledON = Nothing
        Me.btnMeassure.Location = New System.Drawing.Point(248, 478)
        Me.btnMeassure.Name = "btnMeassure"
        Me.btnMeassure.RefreshWindow = Nothing
        Me.btnMeassure.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassure.StopChangeEvent = True
        Me.btnMeassure.TabIndex = 54
        Me.btnMeassure.Text = "計測"
        Me.btnMeassure.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeassure.TextIdent = "Measure"
        Me.btnMeassure.TransparentBackground = False
        Me.btnMeassure.UnitNo = -1
        '
        'lblMeassurement
        '
        Me.lblMeassurement.DataIdent = ""
        Me.lblMeassurement.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurement.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 483)
        Me.lblMeassurement.Name = "lblMeassurement"
        Me.lblMeassurement.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurement.RefreshWindow = Nothing
        Me.lblMeassurement.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurement.StopChangeEvent = True
        Me.lblMeassurement.TabIndex = 53
        Me.lblMeassurement.Text = "この処理項目をテスト計測する"
        Me.lblMeassurement.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement.TextIdent = "MeasureMsg"
        Me.lblMeassurement.TransparentBackground = True
        Me.lblMeassurement.UnitNo = -1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.PictureBox2)
        Me.GroupPanel2.Controls.Add(Me.LabelEx11)
        Me.GroupPanel2.Controls.Add(Me.LabelEx2)
        Me.GroupPanel2.Controls.Add(Me.sldNoiseLevel)
        Me.GroupPanel2.Controls.Add(Me.valNoiseWidth)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 2
        Me.GroupPanel2.Location = New System.Drawing.Point(13, 261)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(341, 139)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = "ノイズ除去"
        Me.GroupPanel2.TransparentBackground = False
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
        Me.LabelEx11.TextIdent = ""
        Me.LabelEx11.TransparentBackground = True
        Me.LabelEx11.UnitNo = -1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(9, 99)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(166, 16)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 37
        Me.LabelEx2.Text = "ノイズ幅 : "
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = ""
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'sldNoiseLevel
        '
        Me.sldNoiseLevel.DataIdent = "noiseLevel"
        Me.sldNoiseLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldNoiseLevel.DecimalDigits = 0
        Me.sldNoiseLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldNoiseLevel.Interval = 100
        Me.sldNoiseLevel.LargeChange = 10.0R
        Me.sldNoiseLevel.Location = New System.Drawing.Point(17, 48)
        Me.sldNoiseLevel.MaxValue = 442.0R
        Me.sldNoiseLevel.Measurement = 0.0R
        Me.sldNoiseLevel.MinValue = 0.0R
        Me.sldNoiseLevel.Name = "sldNoiseLevel"
        Me.sldNoiseLevel.PushMargin = 500
        Me.sldNoiseLevel.RefreshWindow = Nothing
        Me.sldNoiseLevel.Size = New System.Drawing.Size(312, 45)
        Me.sldNoiseLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldNoiseLevel.SmallChange = 1.0R
        Me.sldNoiseLevel.StopChangeEvent = True
        Me.sldNoiseLevel.TabIndex = 3
        Me.sldNoiseLevel.TabStop = False
        Me.sldNoiseLevel.Text = "SliderSet3"
        Me.sldNoiseLevel.TextIdent = ""
        Me.sldNoiseLevel.TickFrequency = 50.0R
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
        Me.valNoiseWidth.Location = New System.Drawing.Point(181, 94)
        Me.valNoiseWidth.MaxValue = 640.0R
        Me.valNoiseWidth.MinValue = 0.0R
        Me.valNoiseWidth.Name = "valNoiseWidth"
        Me.valNoiseWidth.PushChange = 1.0R
        Me.valNoiseWidth.PushMargin = 500
        Me.valNoiseWidth.RefreshWindow = Nothing
        Me.valNoiseWidth.Size = New System.Drawing.Size(148, 25)
        Me.valNoiseWidth.StopChangeEvent = True
        Me.valNoiseWidth.TabIndex = 36
        Me.valNoiseWidth.Text = "ValueSetControl1"
        Me.valNoiseWidth.TextIdent = ""
        Me.valNoiseWidth.TransparentBackground = True
        Me.valNoiseWidth.UnitNo = -1
        Me.valNoiseWidth.Value = 0.0R
        '
        'grpJudge
        '
        Me.grpJudge.Controls.Add(Me.lblYVal)
        Me.grpJudge.Controls.Add(Me.lblXVal)
        Me.grpJudge.Controls.Add(Me.lblEdgeY)
        Me.grpJudge.Controls.Add(Me.lblEdgeX)
        Me.grpJudge.Controls.Add(Me.limY)
        Me.grpJudge.Controls.Add(Me.limX)
        Me.grpJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudge.FrameWidth = 2
        Me.grpJudge.Location = New System.Drawing.Point(13, 509)
        Me.grpJudge.Name = "grpJudge"
        Me.grpJudge.Size = New System.Drawing.Size(341, 127)
        Me.grpJudge.TextIdent = ""
        Me.grpJudge.TitleColor = System.Drawing.Color.Black
        Me.grpJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudge.TitleText = "判定条件"
        Me.grpJudge.TransparentBackground = False
        '
        'lblYVal
        '
        Me.lblYVal.DataIdent = "positionY"
        Me.lblYVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblYVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblYVal.Location = New System.Drawing.Point(129, 70)
        Me.lblYVal.Name = "lblYVal"
        Me.lblYVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblYVal.RefreshWindow = Nothing
        Me.lblYVal.Size = New System.Drawing.Size(120, 15)
        Me.lblYVal.StopChangeEvent = True
        Me.lblYVal.TabIndex = 9
        Me.lblYVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblYVal.TextIdent = ""
        Me.lblYVal.TransparentBackground = True
        Me.lblYVal.UnitNo = -1
        '
        'lblXVal
        '
        Me.lblXVal.DataIdent = "positionX"
        Me.lblXVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblXVal.Location = New System.Drawing.Point(129, 23)
        Me.lblXVal.Name = "lblXVal"
        Me.lblXVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXVal.RefreshWindow = Nothing
        Me.lblXVal.Size = New System.Drawing.Size(120, 15)
        Me.lblXVal.StopChangeEvent = True
        Me.lblXVal.TabIndex = 8
        Me.lblXVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXVal.TextIdent = ""
        Me.lblXVal.TransparentBackground = True
        Me.lblXVal.UnitNo = -1
        '
        'lblEdgeY
        '
        Me.lblEdgeY.DataIdent = ""
        Me.lblEdgeY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeY.Location = New System.Drawing.Point(9, 69)
        Me.lblEdgeY.Name = "lblEdgeY"
        Me.lblEdgeY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeY.RefreshWindow = Nothing
        Me.lblEdgeY.Size = New System.Drawing.Size(119, 15)
        Me.lblEdgeY.StopChangeEvent = True
        Me.lblEdgeY.TabIndex = 7
        Me.lblEdgeY.Text = "エッジ位置Y :"
        Me.lblEdgeY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeY.TextIdent = ""
        Me.lblEdgeY.TransparentBackground = True
        Me.lblEdgeY.UnitNo = -1
        '
        'lblEdgeX
        '
        Me.lblEdgeX.DataIdent = ""
        Me.lblEdgeX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeX.Location = New System.Drawing.Point(9, 22)
        Me.lblEdgeX.Name = "lblEdgeX"
        Me.lblEdgeX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeX.RefreshWindow = Nothing
        Me.lblEdgeX.Size = New System.Drawing.Size(119, 15)
        Me.lblEdgeX.StopChangeEvent = True
        Me.lblEdgeX.TabIndex = 6
        Me.lblEdgeX.Text = "エッジ位置X : "
        Me.lblEdgeX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeX.TextIdent = ""
        Me.lblEdgeX.TransparentBackground = True
        Me.lblEdgeX.UnitNo = -1
        '
        'limY
        '
        Me.limY.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limY.BackColor = System.Drawing.SystemColors.Window
        Me.limY.DataIdent = ""
        Me.limY.DataIdentLow = "lowerY"
        Me.limY.DataIdentUpp = "upperY"
        Me.limY.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limY.DecimalDigits = 4
        Me.limY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limY.Location = New System.Drawing.Point(93, 88)
        Me.limY.LowValue = -99999.9999R
        Me.limY.MaxValue = 99999.9999R
        Me.limY.MinValue = -99999.9999R
        Me.limY.Name = "limY"
        Me.limY.RefreshWindow = Nothing
        Me.limY.Size = New System.Drawing.Size(236, 20)
        Me.limY.StopChangeEvent = True
        Me.limY.TabIndex = 1
        Me.limY.Text = "LimitBox1"
        Me.limY.TextIdent = ""
        Me.limY.TransparentBackground = True
        Me.limY.UnitNo = -1
        Me.limY.UppValue = 99999.9999R
        '
        'limX
        '
        Me.limX.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limX.BackColor = System.Drawing.SystemColors.Window
        Me.limX.DataIdent = ""
        Me.limX.DataIdentLow = "lowerX"
        Me.limX.DataIdentUpp = "upperX"
        Me.limX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limX.DecimalDigits = 4
        Me.limX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limX.Location = New System.Drawing.Point(93, 40)
        Me.limX.LowValue = -99999.9999R
        Me.limX.MaxValue = 99999.9999R
        Me.limX.MinValue = -99999.9999R
        Me.limX.Name = "limX"
        Me.limX.RefreshWindow = Nothing
        Me.limX.Size = New System.Drawing.Size(236, 20)
        Me.limX.StopChangeEvent = True
        Me.limX.TabIndex = 0
        Me.limX.Text = "LimitBox1"
        Me.limX.TextIdent = ""
        Me.limX.TransparentBackground = True
        Me.limX.UnitNo = -1
        Me.limX.UppValue = 99999.9999R
        '
        'grpParameter
        '
        Me.grpParameter.Controls.Add(Me.numEdgeNo)
        Me.grpParameter.Controls.Add(Me.picEdge)
        Me.grpParameter.Controls.Add(Me.LabelEx10)
        Me.grpParameter.Controls.Add(Me.LabelEx3)
        Me.grpParameter.Controls.Add(Me.grpColorDif)
        Me.grpParameter.Controls.Add(Me.lblEdgeNo)
        Me.grpParameter.Controls.Add(Me.sldColorLevel)
        Me.grpParameter.Controls.Add(Me.sldEdgeLevel)
        Me.grpParameter.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParameter.FrameWidth = 2
        Me.grpParameter.Location = New System.Drawing.Point(13, 15)
        Me.grpParameter.Name = "grpParameter"
        Me.grpParameter.Size = New System.Drawing.Size(341, 240)
        Me.grpParameter.TextIdent = ""
        Me.grpParameter.TitleColor = System.Drawing.Color.Black
        Me.grpParameter.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParameter.TitleText = "計測パラメータ"
        Me.grpParameter.TransparentBackground = False
        '
        'numEdgeNo
        '
        Me.numEdgeNo.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.numEdgeNo.DataIdent = "edgeNo"
        Me.numEdgeNo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numEdgeNo.DecimalDigits = 0
        Me.numEdgeNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numEdgeNo.Interval = 100
        Me.numEdgeNo.Location = New System.Drawing.Point(181, 21)
        Me.numEdgeNo.MaxValue = 99.0R
        Me.numEdgeNo.MinValue = 0.0R
        Me.numEdgeNo.Name = "numEdgeNo"
        Me.numEdgeNo.PushChange = 1.0R
        Me.numEdgeNo.PushMargin = 500
        Me.numEdgeNo.RefreshWindow = Nothing
        Me.numEdgeNo.Size = New System.Drawing.Size(148, 25)
        Me.numEdgeNo.StopChangeEvent = True
        Me.numEdgeNo.TabIndex = 46
        Me.numEdgeNo.Text = "ValueSetControl1"
        Me.numEdgeNo.TextIdent = ""
        Me.numEdgeNo.TransparentBackground = True
        Me.numEdgeNo.UnitNo = -1
        Me.numEdgeNo.Value = 0.0R
        '
        'picEdge
        '
        Me.picEdge.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picEdge.Location = New System.Drawing.Point(106, 55)
        Me.picEdge.Name = "picEdge"
        Me.picEdge.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx10
        '
        Me.LabelEx10.DataIdent = ""
        Me.LabelEx10.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx10.Location = New System.Drawing.Point(9, 167)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx10.RefreshWindow = Nothing
        Me.LabelEx10.Size = New System.Drawing.Size(148, 16)
        Me.LabelEx10.StopChangeEvent = True
        Me.LabelEx10.TabIndex = 12
        Me.LabelEx10.Text = "エッジ色強調レベル : "
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx10.TextIdent = ""
        Me.LabelEx10.TransparentBackground = True
        Me.LabelEx10.UnitNo = -1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(9, 50)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(100, 16)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 10
        Me.LabelEx3.Text = "エッジ閾値 : "
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = ""
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'grpColorDif
        '
        Me.grpColorDif.Controls.Add(Me.rdoZet)
        Me.grpColorDif.Controls.Add(Me.rdoSou)
        Me.grpColorDif.FrameColor = System.Drawing.SystemColors.Control
        Me.grpColorDif.FrameWidth = 0
        Me.grpColorDif.Location = New System.Drawing.Point(17, 68)
        Me.grpColorDif.Name = "grpColorDif"
        Me.grpColorDif.Size = New System.Drawing.Size(311, 57)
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
        Me.rdoZet.RefreshWindow = Nothing
        Me.rdoZet.Size = New System.Drawing.Size(274, 18)
        Me.rdoZet.TabIndex = 17
        Me.rdoZet.TabStop = False
        Me.rdoZet.Text = "色差の値(最大442)で計測"
        Me.rdoZet.TextIdent = ""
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
        Me.rdoSou.RefreshWindow = Nothing
        Me.rdoSou.Size = New System.Drawing.Size(287, 18)
        Me.rdoSou.TabIndex = 16
        Me.rdoSou.Text = "色差の幅に対する相対位置(%)で計測"
        Me.rdoSou.TextIdent = ""
        Me.rdoSou.TransparentBackground = True
        Me.rdoSou.UnitNo = -1
        Me.rdoSou.Value = 0
        '
        'lblEdgeNo
        '
        Me.lblEdgeNo.DataIdent = ""
        Me.lblEdgeNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeNo.Location = New System.Drawing.Point(9, 26)
        Me.lblEdgeNo.Name = "lblEdgeNo"
        Me.lblEdgeNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeNo.RefreshWindow = Nothing
        Me.lblEdgeNo.Size = New System.Drawing.Size(98, 16)
        Me.lblEdgeNo.StopChangeEvent = True
        Me.lblEdgeNo.TabIndex = 5
        Me.lblEdgeNo.Text = "エッジ番号 : "
        Me.lblEdgeNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeNo.TextIdent = ""
        Me.lblEdgeNo.TransparentBackground = True
        Me.lblEdgeNo.UnitNo = -1
        '
        'sldColorLevel
        '
        Me.sldColorLevel.DataIdent = "colorLevel"
        Me.sldColorLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldColorLevel.DecimalDigits = 0
        Me.sldColorLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldColorLevel.Interval = 100
        Me.sldColorLevel.LargeChange = 10.0R
        Me.sldColorLevel.Location = New System.Drawing.Point(17, 186)
        Me.sldColorLevel.MaxValue = 442.0R
        Me.sldColorLevel.Measurement = 0.0R
        Me.sldColorLevel.MinValue = 0.0R
        Me.sldColorLevel.Name = "sldColorLevel"
        Me.sldColorLevel.PushMargin = 500
        Me.sldColorLevel.RefreshWindow = Nothing
        Me.sldColorLevel.Size = New System.Drawing.Size(312, 45)
        Me.sldColorLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldColorLevel.SmallChange = 1.0R
        Me.sldColorLevel.StopChangeEvent = True
        Me.sldColorLevel.TabIndex = 4
        Me.sldColorLevel.TabStop = False
        Me.sldColorLevel.Text = "SliderSet4"
        Me.sldColorLevel.TextIdent = ""
        Me.sldColorLevel.TickFrequency = 50.0R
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
        Me.sldEdgeLevel.LargeChange = 10.0R
        Me.sldEdgeLevel.Location = New System.Drawing.Point(17, 126)
        Me.sldEdgeLevel.MaxValue = 100.0R
        Me.sldEdgeLevel.Measurement = 0.0R
        Me.sldEdgeLevel.MinValue = 0.0R
        Me.sldEdgeLevel.Name = "sldEdgeLevel"
        Me.sldEdgeLevel.PushMargin = 500
        Me.sldEdgeLevel.RefreshWindow = Nothing
        Me.sldEdgeLevel.Size = New System.Drawing.Size(312, 45)
        Me.sldEdgeLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldEdgeLevel.SmallChange = 1.0R
        Me.sldEdgeLevel.StopChangeEvent = True
        Me.sldEdgeLevel.TabIndex = 1
        Me.sldEdgeLevel.TabStop = False
        Me.sldEdgeLevel.Text = "SliderSet1"
        Me.sldEdgeLevel.TextIdent = ""
        Me.sldEdgeLevel.TickFrequency = 20.0R
        Me.sldEdgeLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEdgeLevel.Title = ""
        Me.sldEdgeLevel.TrackBarOnly = False
        Me.sldEdgeLevel.TransparentBackground = True
        Me.sldEdgeLevel.UnitNo = -1
        '
        'tabMenu5
        '
        Me.tabMenu5.Controls.Add(Me.btnMeassureMono)
        Me.tabMenu5.Controls.Add(Me.lblMeassurementMono)
        Me.tabMenu5.Controls.Add(Me.grpProfile)
        Me.tabMenu5.Controls.Add(Me.grpParameter2)
        Me.tabMenu5.Controls.Add(Me.GroupPanel5)
        Me.tabMenu5.Controls.Add(Me.GroupPanel3)
        Me.tabMenu5.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu5.Name = "tabMenu5"
        Me.tabMenu5.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu5.Tag = "MONO"
        Me.tabMenu5.Text = " 計測パラメータ "
        '
        'btnMeassureMono
        '
        Me.btnMeassureMono.BorderColor = System.Drawing.Color.Empty
        Me.btnMeassureMono.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeassureMono.DataIdent = ""
        Me.btnMeassureMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeassureMono.DropDownMenu = Nothing
        Me.btnMeassureMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeassureMono.Icon = Nothing
        Me.btnMeassureMono.IconDisabled = Nothing
        Me.btnMeassureMono.ImageDisabled = Nothing
        Me.btnMeassureMono.ImageEnabledOFF = Nothing
        Me.btnMeassureMono.ImageEnabledON = Nothing
        Me.btnMeassureMono.Location = New System.Drawing.Point(248, 478)
        Me.btnMeassureMono.Name = "btnMeassureMono"
        Me.btnMeassureMono.RefreshWindow = Nothing
        Me.btnMeassureMono.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassureMono.StopChangeEvent = True
        Me.btnMeassureMono.TabIndex = 54
        Me.btnMeassureMono.Text = "計測"
        Me.btnMeassureMono.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeassureMono.TextIdent = "Measure"
        Me.btnMeassureMono.TransparentBackground = False
        Me.btnMeassureMono.UnitNo = -1
        '
        'lblMeassurementMono
        '
        Me.lblMeassurementMono.DataIdent = ""
        Me.lblMeassurementMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurementMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassurementMono.Location = New System.Drawing.Point(22, 483)
        Me.lblMeassurementMono.Name = "lblMeassurementMono"
        Me.lblMeassurementMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurementMono.RefreshWindow = Nothing
        Me.lblMeassurementMono.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurementMono.StopChangeEvent = True
        Me.lblMeassurementMono.TabIndex = 53
        Me.lblMeassurementMono.Text = "この処理項目をテスト計測する"
        Me.lblMeassurementMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurementMono.TextIdent = "MeasureMsg"
        Me.lblMeassurementMono.TransparentBackground = True
        Me.lblMeassurementMono.UnitNo = -1
        '
        'grpProfile
        '
        Me.grpProfile.Controls.Add(Me.chkGraphExpand)
        Me.grpProfile.Controls.Add(Me.btnRR)
        Me.grpProfile.Controls.Add(Me.btnR)
        Me.grpProfile.Controls.Add(Me.btnL)
        Me.grpProfile.Controls.Add(Me.btnLL)
        Me.grpProfile.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpProfile.FrameWidth = 2
        Me.grpProfile.Location = New System.Drawing.Point(719, 506)
        Me.grpProfile.Name = "grpProfile"
        Me.grpProfile.Size = New System.Drawing.Size(227, 97)
        Me.grpProfile.TextIdent = ""
        Me.grpProfile.TitleColor = System.Drawing.Color.Black
        Me.grpProfile.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpProfile.TitleText = "プロファイル表示設定"
        Me.grpProfile.TransparentBackground = False
        '
        'chkGraphExpand
        '
        Me.chkGraphExpand.DataIdent = "graphExpand"
        Me.chkGraphExpand.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkGraphExpand.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkGraphExpand.Location = New System.Drawing.Point(15, 24)
        Me.chkGraphExpand.Name = "chkGraphExpand"
        Me.chkGraphExpand.RefreshWindow = Nothing
        Me.chkGraphExpand.Size = New System.Drawing.Size(181, 18)
        Me.chkGraphExpand.TabIndex = 9
        Me.chkGraphExpand.Text = "拡大表示"
        Me.chkGraphExpand.TextIdent = ""
        Me.chkGraphExpand.UnitNo = -1
        Me.chkGraphExpand.ValueOff = 0
        Me.chkGraphExpand.ValueOn = 1
        '
        'btnRR
        '
        Me.btnRR.BorderColor = System.Drawing.Color.Empty
        Me.btnRR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnRR.DataIdent = ""
        Me.btnRR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnRR.DropDownMenu = Nothing
        Me.btnRR.Icon = Nothing
        Me.btnRR.IconDisabled = Nothing
        Me.btnRR.ImageDisabled = Nothing
        Me.btnRR.ImageEnabledOFF = Nothing
        Me.btnRR.ImageEnabledON = Nothing
        Me.btnRR.Location = New System.Drawing.Point(169, 50)
        Me.btnRR.Name = "btnRR"
        Me.btnRR.RefreshWindow = Nothing
        Me.btnRR.Size = New System.Drawing.Size(27, 20)
        Me.btnRR.StopChangeEvent = True
        Me.btnRR.TabIndex = 7
        Me.btnRR.Text = ">|"
        Me.btnRR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRR.TextIdent = ""
        Me.btnRR.TransparentBackground = False
        Me.btnRR.UnitNo = -1
        '
        'btnR
        '
        Me.btnR.BorderColor = System.Drawing.Color.Empty
        Me.btnR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnR.DataIdent = ""
        Me.btnR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnR.DropDownMenu = Nothing
        Me.btnR.Icon = Nothing
        Me.btnR.IconDisabled = Nothing
        Me.btnR.ImageDisabled = Nothing
        Me.btnR.ImageEnabledOFF = Nothing
        Me.btnR.ImageEnabledON = Nothing
        Me.btnR.Location = New System.Drawing.Point(123, 50)
        Me.btnR.Name = "btnR"
        Me.btnR.RefreshWindow = Nothing
        Me.btnR.Size = New System.Drawing.Size(27, 20)
        Me.btnR.StopChangeEvent = True
        Me.btnR.TabIndex = 6
        Me.btnR.Text = ">"
        Me.btnR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnR.TextIdent = ""
        Me.btnR.TransparentBackground = False
        Me.btnR.UnitNo = -1
        '
        'btnL
        '
        Me.btnL.BorderColor = System.Drawing.Color.Empty
        Me.btnL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnL.DataIdent = ""
        Me.btnL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnL.DropDownMenu = Nothing
        Me.btnL.Icon = Nothing
        Me.btnL.IconDisabled = Nothing
        Me.btnL.ImageDisabled = Nothing
        Me.btnL.ImageEnabledOFF = Nothing
        Me.btnL.ImageEnabledON = Nothing
        Me.btnL.Location = New System.Drawing.Point(90, 50)
        Me.btnL.Name = "btnL"
        Me.btnL.RefreshWindow = Nothing
        Me.btnL.Size = New System.Drawing.Size(27, 20)
        Me.btnL.StopChangeEvent = True
        Me.btnL.TabIndex = 5
        Me.btnL.Text = "<"
        Me.btnL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnL.TextIdent = ""
        Me.btnL.TransparentBackground = False
        Me.btnL.UnitNo = -1
        '
        'btnLL
        '
        Me.btnLL.BorderColor = System.Drawing.Color.Empty
        Me.btnLL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnLL.DataIdent = ""
        Me.btnLL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnLL.DropDownMenu = Nothing
        Me.btnLL.Icon = Nothing
        Me.btnLL.IconDisabled = Nothing
        Me.btnLL.ImageDisabled = Nothing
        Me.btnLL.ImageEnabledOFF = Nothing
        Me.btnLL.ImageEnabledON = Nothing
        Me.btnLL.Location = New System.Drawing.Point(44, 50)
        Me.btnLL.Name = "btnLL"
        Me.btnLL.RefreshWindow = Nothing
        Me.btnLL.Size = New System.Drawing.Size(27, 20)
        Me.btnLL.StopChangeEvent = True
        Me.btnLL.TabIndex = 4
        Me.btnLL.Text = "|<"
        Me.btnLL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLL.TextIdent = ""
        Me.btnLL.TransparentBackground = False
        Me.btnLL.UnitNo = -1
        '
        'grpParameter2
        '
        Me.grpParameter2.Controls.Add(Me.lblMeasureMode)
        Me.grpParameter2.Controls.Add(Me.grpMeasureType)
        Me.grpParameter2.Controls.Add(Me.numEdgeNoMono)
        Me.grpParameter2.Controls.Add(Me.rdoMonoDetectMode2)
        Me.grpParameter2.Controls.Add(Me.rdoMonoDetectMode1)
        Me.grpParameter2.Controls.Add(Me.picEdgeMono)
        Me.grpParameter2.Controls.Add(Me.LabelEx9)
        Me.grpParameter2.Controls.Add(Me.grpNoizeLevel)
        Me.grpParameter2.Controls.Add(Me.LabelEx6)
        Me.grpParameter2.Controls.Add(Me.LabelEx7)
        Me.grpParameter2.Controls.Add(Me.sldEdgeLevelMono)
        Me.grpParameter2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParameter2.FrameWidth = 2
        Me.grpParameter2.Location = New System.Drawing.Point(13, 15)
        Me.grpParameter2.Name = "grpParameter2"
        Me.grpParameter2.Size = New System.Drawing.Size(341, 288)
        Me.grpParameter2.TextIdent = ""
        Me.grpParameter2.TitleColor = System.Drawing.Color.Black
        Me.grpParameter2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParameter2.TitleText = "計測パラメータ"
        Me.grpParameter2.TransparentBackground = False
        '
        'lblMeasureMode
        '
        Me.lblMeasureMode.DataIdent = ""
        Me.lblMeasureMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasureMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasureMode.Location = New System.Drawing.Point(9, 23)
        Me.lblMeasureMode.Name = "lblMeasureMode"
        Me.lblMeasureMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasureMode.RefreshWindow = Nothing
        Me.lblMeasureMode.Size = New System.Drawing.Size(256, 14)
        Me.lblMeasureMode.StopChangeEvent = True
        Me.lblMeasureMode.TabIndex = 52
        Me.lblMeasureMode.Text = "計測方式 :"
        Me.lblMeasureMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasureMode.TextIdent = ""
        Me.lblMeasureMode.TransparentBackground = True
        Me.lblMeasureMode.UnitNo = -1
        '
        'grpMeasureType
        '
        Me.grpMeasureType.Controls.Add(Me.rdoDiff)
        Me.grpMeasureType.Controls.Add(Me.rdoProj)
        Me.grpMeasureType.FrameColor = System.Drawing.SystemColors.Control
        Me.grpMeasureType.FrameWidth = 0
        Me.grpMeasureType.Location = New System.Drawing.Point(10, 34)
        Me.grpMeasureType.Name = "grpMeasureType"
        Me.grpMeasureType.Size = New System.Drawing.Size(311, 36)
        Me.grpMeasureType.TextIdent = ""
        Me.grpMeasureType.TitleColor = System.Drawing.Color.Black
        Me.grpMeasureType.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular)
        Me.grpMeasureType.TitleText = ""
        Me.grpMeasureType.TransparentBackground = True
        '
        'rdoDiff
        '
        Me.rdoDiff.Checked = True
        Me.rdoDiff.DataIdent = "measureType"
        Me.rdoDiff.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDiff.Location = New System.Drawing.Point(192, 6)
        Me.rdoDiff.Name = "rdoDiff"
        Me.rdoDiff.RefreshWindow = Me.imgMain
        Me.rdoDiff.Size = New System.Drawing.Size(101, 25)
        Me.rdoDiff.TabIndex = 56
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
        Me.rdoProj.Location = New System.Drawing.Point(19, 6)
        Me.rdoProj.Name = "rdoProj"
        Me.rdoProj.RefreshWindow = Me.imgMain
        Me.rdoProj.Size = New System.Drawing.Size(104, 25)
        Me.rdoProj.TabIndex = 55
        Me.rdoProj.TabStop = False
        Me.rdoProj.Text = "投影方式"
        Me.rdoProj.TextIdent = ""
        Me.rdoProj.TransparentBackground = True
        Me.rdoProj.UnitNo = -1
        Me.rdoProj.Value = 0
        '
        'numEdgeNoMono
        '
        Me.numEdgeNoMono.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.numEdgeNoMono.DataIdent = "edgeNo"
        Me.numEdgeNoMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numEdgeNoMono.DecimalDigits = 0
        Me.numEdgeNoMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numEdgeNoMono.Interval = 100
        Me.numEdgeNoMono.Location = New System.Drawing.Point(180, 119)
        Me.numEdgeNoMono.MaxValue = 99.0R
        Me.numEdgeNoMono.MinValue = 0.0R
        Me.numEdgeNoMono.Name = "numEdgeNoMono"
        Me.numEdgeNoMono.PushChange = 1.0R
        Me.numEdgeNoMono.PushMargin = 500
        Me.numEdgeNoMono.RefreshWindow = Nothing
        Me.numEdgeNoMono.Size = New System.Drawing.Size(148, 25)
        Me.numEdgeNoMono.StopChangeEvent = True
        Me.numEdgeNoMono.TabIndex = 49
        Me.numEdgeNoMono.Text = "ValueSetControl1"
        Me.numEdgeNoMono.TextIdent = ""
        Me.numEdgeNoMono.TransparentBackground = True
        Me.numEdgeNoMono.UnitNo = -1
        Me.numEdgeNoMono.Value = 0.0R
        '
        'rdoMonoDetectMode2
        '
        Me.rdoMonoDetectMode2.Checked = True
        Me.rdoMonoDetectMode2.DataIdent = "monoDetectMode"
        Me.rdoMonoDetectMode2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoMonoDetectMode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMonoDetectMode2.Location = New System.Drawing.Point(202, 92)
        Me.rdoMonoDetectMode2.Name = "rdoMonoDetectMode2"
        Me.rdoMonoDetectMode2.RefreshWindow = Me.imgMain
        Me.rdoMonoDetectMode2.Size = New System.Drawing.Size(101, 25)
        Me.rdoMonoDetectMode2.TabIndex = 20
        Me.rdoMonoDetectMode2.TabStop = False
        Me.rdoMonoDetectMode2.Text = "暗→明"
        Me.rdoMonoDetectMode2.TextIdent = ""
        Me.rdoMonoDetectMode2.TransparentBackground = True
        Me.rdoMonoDetectMode2.UnitNo = -1
        Me.rdoMonoDetectMode2.Value = 1
        '
        'rdoMonoDetectMode1
        '
        Me.rdoMonoDetectMode1.Checked = True
        Me.rdoMonoDetectMode1.DataIdent = "monoDetectMode"
        Me.rdoMonoDetectMode1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoMonoDetectMode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMonoDetectMode1.Location = New System.Drawing.Point(29, 92)
        Me.rdoMonoDetectMode1.Name = "rdoMonoDetectMode1"
        Me.rdoMonoDetectMode1.RefreshWindow = Me.imgMain
        Me.rdoMonoDetectMode1.Size = New System.Drawing.Size(104, 25)
        Me.rdoMonoDetectMode1.TabIndex = 19
        Me.rdoMonoDetectMode1.TabStop = False
        Me.rdoMonoDetectMode1.Text = "明→暗"
        Me.rdoMonoDetectMode1.TextIdent = ""
        Me.rdoMonoDetectMode1.TransparentBackground = True
        Me.rdoMonoDetectMode1.UnitNo = -1
        Me.rdoMonoDetectMode1.Value = 0
        '
        'picEdgeMono
        '
        Me.picEdgeMono.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picEdgeMono.Location = New System.Drawing.Point(128, 163)
        Me.picEdgeMono.Name = "picEdgeMono"
        Me.picEdgeMono.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx9
        '
        Me.LabelEx9.DataIdent = ""
        Me.LabelEx9.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx9.Location = New System.Drawing.Point(9, 156)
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
        'grpNoizeLevel
        '
        Me.grpNoizeLevel.Controls.Add(Me.rdoZetMono)
        Me.grpNoizeLevel.Controls.Add(Me.rdoSouMono)
        Me.grpNoizeLevel.FrameColor = System.Drawing.SystemColors.Control
        Me.grpNoizeLevel.FrameWidth = 0
        Me.grpNoizeLevel.Location = New System.Drawing.Point(17, 174)
        Me.grpNoizeLevel.Name = "grpNoizeLevel"
        Me.grpNoizeLevel.Size = New System.Drawing.Size(311, 57)
        Me.grpNoizeLevel.TextIdent = ""
        Me.grpNoizeLevel.TitleColor = System.Drawing.Color.Black
        Me.grpNoizeLevel.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoizeLevel.TitleText = ""
        Me.grpNoizeLevel.TransparentBackground = True
        '
        'rdoZetMono
        '
        Me.rdoZetMono.Checked = True
        Me.rdoZetMono.DataIdent = "edgeLevelKind"
        Me.rdoZetMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoZetMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoZetMono.Location = New System.Drawing.Point(25, 32)
        Me.rdoZetMono.Name = "rdoZetMono"
        Me.rdoZetMono.RefreshWindow = Nothing
        Me.rdoZetMono.Size = New System.Drawing.Size(283, 18)
        Me.rdoZetMono.TabIndex = 19
        Me.rdoZetMono.TabStop = False
        Me.rdoZetMono.Text = "色差の値(最大442)で計測"
        Me.rdoZetMono.TextIdent = ""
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
        Me.rdoSouMono.RefreshWindow = Nothing
        Me.rdoSouMono.Size = New System.Drawing.Size(283, 18)
        Me.rdoSouMono.TabIndex = 18
        Me.rdoSouMono.Text = "色差の幅に対する相対位置(%)で計測"
        Me.rdoSouMono.TextIdent = ""
        Me.rdoSouMono.TransparentBackground = True
        Me.rdoSouMono.UnitNo = -1
        Me.rdoSouMono.Value = 0
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(9, 73)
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
        Me.LabelEx7.Location = New System.Drawing.Point(9, 126)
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
        'sldEdgeLevelMono
        '
        Me.sldEdgeLevelMono.DataIdent = "edgeLevel"
        Me.sldEdgeLevelMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldEdgeLevelMono.DecimalDigits = 0
        Me.sldEdgeLevelMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldEdgeLevelMono.Interval = 100
        Me.sldEdgeLevelMono.LargeChange = 10.0R
        Me.sldEdgeLevelMono.Location = New System.Drawing.Point(17, 237)
        Me.sldEdgeLevelMono.MaxValue = 100.0R
        Me.sldEdgeLevelMono.Measurement = 0.0R
        Me.sldEdgeLevelMono.MinValue = 0.0R
        Me.sldEdgeLevelMono.Name = "sldEdgeLevelMono"
        Me.sldEdgeLevelMono.PushMargin = 500
        Me.sldEdgeLevelMono.RefreshWindow = Nothing
        Me.sldEdgeLevelMono.Size = New System.Drawing.Size(311, 45)
        Me.sldEdgeLevelMono.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldEdgeLevelMono.SmallChange = 1.0R
        Me.sldEdgeLevelMono.StopChangeEvent = True
        Me.sldEdgeLevelMono.TabIndex = 1
        Me.sldEdgeLevelMono.TabStop = False
        Me.sldEdgeLevelMono.Text = "SliderSet1"
        Me.sldEdgeLevelMono.TextIdent = ""
        Me.sldEdgeLevelMono.TickFrequency = 20.0R
        Me.sldEdgeLevelMono.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEdgeLevelMono.Title = ""
        Me.sldEdgeLevelMono.TrackBarOnly = False
        Me.sldEdgeLevelMono.TransparentBackground = True
        Me.sldEdgeLevelMono.UnitNo = -1
        '
        'GroupPanel5
        '
        Me.GroupPanel5.Controls.Add(Me.picNoiseMono)
        Me.GroupPanel5.Controls.Add(Me.LabelEx12)
        Me.GroupPanel5.Controls.Add(Me.LabelEx8)
        Me.GroupPanel5.Controls.Add(Me.sldNoiseLevelMono)
        Me.GroupPanel5.Controls.Add(Me.valNoiseWidthMono)
        Me.GroupPanel5.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel5.FrameWidth = 2
        Me.GroupPanel5.Location = New System.Drawing.Point(13, 309)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(341, 142)
        Me.GroupPanel5.TextIdent = ""
        Me.GroupPanel5.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel5.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel5.TitleText = "ノイズ除去"
        Me.GroupPanel5.TransparentBackground = False
        '
        'picNoiseMono
        '
        Me.picNoiseMono.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picNoiseMono.Location = New System.Drawing.Point(126, 32)
        Me.picNoiseMono.Name = "picNoiseMono"
        Me.picNoiseMono.Size = New System.Drawing.Size(57, 4)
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
        'sldNoiseLevelMono
        '
        Me.sldNoiseLevelMono.DataIdent = "noiseLevel"
        Me.sldNoiseLevelMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldNoiseLevelMono.DecimalDigits = 0
        Me.sldNoiseLevelMono.Interval = 100
        Me.sldNoiseLevelMono.LargeChange = 10.0R
        Me.sldNoiseLevelMono.Location = New System.Drawing.Point(17, 48)
        Me.sldNoiseLevelMono.MaxValue = 255.0R
        Me.sldNoiseLevelMono.Measurement = 0.0R
        Me.sldNoiseLevelMono.MinValue = 0.0R
        Me.sldNoiseLevelMono.Name = "sldNoiseLevelMono"
        Me.sldNoiseLevelMono.PushMargin = 500
        Me.sldNoiseLevelMono.RefreshWindow = Nothing
        Me.sldNoiseLevelMono.Size = New System.Drawing.Size(311, 45)
        Me.sldNoiseLevelMono.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldNoiseLevelMono.SmallChange = 1.0R
        Me.sldNoiseLevelMono.StopChangeEvent = True
        Me.sldNoiseLevelMono.TabIndex = 9
        Me.sldNoiseLevelMono.TabStop = False
        Me.sldNoiseLevelMono.Text = "SliderSet2"
        Me.sldNoiseLevelMono.TextIdent = ""
        Me.sldNoiseLevelMono.TickFrequency = 50.0R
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
        Me.valNoiseWidthMono.MaxValue = 640.0R
        Me.valNoiseWidthMono.MinValue = 0.0R
        Me.valNoiseWidthMono.Name = "valNoiseWidthMono"
        Me.valNoiseWidthMono.PushChange = 1.0R
        Me.valNoiseWidthMono.PushMargin = 500
        Me.valNoiseWidthMono.RefreshWindow = Nothing
        Me.valNoiseWidthMono.Size = New System.Drawing.Size(148, 25)
        Me.valNoiseWidthMono.StopChangeEvent = True
        Me.valNoiseWidthMono.TabIndex = 36
        Me.valNoiseWidthMono.Text = "ValueSetControl1"
        Me.valNoiseWidthMono.TextIdent = ""
        Me.valNoiseWidthMono.TransparentBackground = True
        Me.valNoiseWidthMono.UnitNo = -1
        Me.valNoiseWidthMono.Value = 0.0R
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.lblYValMono)
        Me.GroupPanel3.Controls.Add(Me.lblXValMono)
        Me.GroupPanel3.Controls.Add(Me.LabelEx4)
        Me.GroupPanel3.Controls.Add(Me.LabelEx5)
        Me.GroupPanel3.Controls.Add(Me.limYMono)
        Me.GroupPanel3.Controls.Add(Me.limXMono)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 2
        Me.GroupPanel3.Location = New System.Drawing.Point(13, 509)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(341, 127)
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = "判定条件"
        Me.GroupPanel3.TransparentBackground = False
        '
        'lblYValMono
        '
        Me.lblYValMono.DataIdent = "positionY"
        Me.lblYValMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblYValMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblYValMono.Location = New System.Drawing.Point(132, 71)
        Me.lblYValMono.Name = "lblYValMono"
        Me.lblYValMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblYValMono.RefreshWindow = Nothing
        Me.lblYValMono.Size = New System.Drawing.Size(120, 15)
        Me.lblYValMono.StopChangeEvent = True
        Me.lblYValMono.TabIndex = 9
        Me.lblYValMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblYValMono.TextIdent = ""
        Me.lblYValMono.TransparentBackground = True
        Me.lblYValMono.UnitNo = -1
        '
        'lblXValMono
        '
        Me.lblXValMono.DataIdent = "positionX"
        Me.lblXValMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblXValMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblXValMono.Location = New System.Drawing.Point(132, 23)
        Me.lblXValMono.Name = "lblXValMono"
        Me.lblXValMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblXValMono.RefreshWindow = Nothing
        Me.lblXValMono.Size = New System.Drawing.Size(120, 15)
        Me.lblXValMono.StopChangeEvent = True
        Me.lblXValMono.TabIndex = 8
        Me.lblXValMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblXValMono.TextIdent = ""
        Me.lblXValMono.TransparentBackground = True
        Me.lblXValMono.UnitNo = -1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 69)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(124, 15)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 7
        Me.LabelEx4.Text = "エッジ位置Y :"
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(9, 22)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(124, 15)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 6
        Me.LabelEx5.Text = "エッジ位置X :"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = ""
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'limYMono
        '
        Me.limYMono.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limYMono.BackColor = System.Drawing.SystemColors.Window
        Me.limYMono.DataIdent = ""
        Me.limYMono.DataIdentLow = "lowerY"
        Me.limYMono.DataIdentUpp = "upperY"
        Me.limYMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limYMono.DecimalDigits = 4
        Me.limYMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limYMono.Location = New System.Drawing.Point(93, 88)
        Me.limYMono.LowValue = -99999.9999R
        Me.limYMono.MaxValue = 99999.9999R
        Me.limYMono.MinValue = -99999.9999R
        Me.limYMono.Name = "limYMono"
        Me.limYMono.RefreshWindow = Nothing
        Me.limYMono.Size = New System.Drawing.Size(236, 20)
        Me.limYMono.StopChangeEvent = True
        Me.limYMono.TabIndex = 1
        Me.limYMono.Text = "LimitBox1"
        Me.limYMono.TextIdent = ""
        Me.limYMono.TransparentBackground = True
        Me.limYMono.UnitNo = -1
        Me.limYMono.UppValue = 99999.9999R
        '
        'limXMono
        '
        Me.limXMono.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limXMono.BackColor = System.Drawing.SystemColors.Window
        Me.limXMono.DataIdent = ""
        Me.limXMono.DataIdentLow = "lowerX"
        Me.limXMono.DataIdentUpp = "upperX"
        Me.limXMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limXMono.DecimalDigits = 4
        Me.limXMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limXMono.Location = New System.Drawing.Point(93, 40)
        Me.limXMono.LowValue = -99999.9999R
        Me.limXMono.MaxValue = 99999.9999R
        Me.limXMono.MinValue = -99999.9999R
        Me.limXMono.Name = "limXMono"
        Me.limXMono.RefreshWindow = Nothing
        Me.limXMono.Size = New System.Drawing.Size(236, 20)
        Me.limXMono.StopChangeEvent = True
        Me.limXMono.TabIndex = 0
        Me.limXMono.Text = "LimitBox1"
        Me.limXMono.TextIdent = ""
        Me.limXMono.TransparentBackground = True
        Me.limXMono.UnitNo = -1
        Me.limXMono.UppValue = 99999.9999R
        '
        'tabMenu6
        '
        Me.tabMenu6.Controls.Add(Me.coorsetOutput)
        Me.tabMenu6.Controls.Add(Me.grpTotalJudge)
        Me.tabMenu6.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu6.Name = "tabMenu6"
        Me.tabMenu6.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu6.Text = "出力パラメータ"
        '
        'coorsetOutput
        '
        Me.coorsetOutput.CalibrationMode = 0
        Me.coorsetOutput.CalibrationModeSupport = False
        Me.coorsetOutput.CoordinateData = 0
        Me.coorsetOutput.DataIdent = ""
        Me.coorsetOutput.DataIdentCalibrationMode = "calibration"
        Me.coorsetOutput.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetOutput.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetOutput.ForeColor = System.Drawing.Color.Black
        Me.coorsetOutput.Location = New System.Drawing.Point(13, 15)
        Me.coorsetOutput.Name = "coorsetOutput"
        Me.coorsetOutput.RefreshWindow = Nothing
        Me.coorsetOutput.ScrollMode = 0
        Me.coorsetOutput.ScrollModeSupport = False
        Me.coorsetOutput.Size = New System.Drawing.Size(341, 145)
        Me.coorsetOutput.StopChangeEvent = True
        Me.coorsetOutput.TabIndex = 9
        Me.coorsetOutput.TextIdent = ""
        Me.coorsetOutput.TransparentBackground = True
        Me.coorsetOutput.UnitNo = -1
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.rdoUndo)
        Me.grpTotalJudge.Controls.Add(Me.rdoDo)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 166)
        Me.grpTotalJudge.Name = "grpTotalJudge"
        Me.grpTotalJudge.Size = New System.Drawing.Size(341, 74)
        Me.grpTotalJudge.TextIdent = ""
        Me.grpTotalJudge.TitleColor = System.Drawing.Color.Black
        Me.grpTotalJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTotalJudge.TitleText = "総合判定反映"
        Me.grpTotalJudge.TransparentBackground = False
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
        Me.tabMenu1.ResumeLayout(False)
        Me.grpAreaPara.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.grpDispSet.ResumeLayout(False)
        Me.grpEdgeColor.ResumeLayout(False)
        Me.grpDetection.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
        Me.grpReference.ResumeLayout(False)
        Me.tabMenu4.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.grpJudge.ResumeLayout(False)
        Me.grpParameter.ResumeLayout(False)
        Me.grpColorDif.ResumeLayout(False)
        Me.tabMenu5.ResumeLayout(False)
        Me.grpProfile.ResumeLayout(False)
        Me.grpParameter2.ResumeLayout(False)
        Me.grpMeasureType.ResumeLayout(False)
        Me.grpNoizeLevel.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.tabMenu6.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
