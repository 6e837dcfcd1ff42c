Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm
    

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.picBtnBG2 = New System.Windows.Forms.PictureBox
        Me.picBtnBG1 = New System.Windows.Forms.PictureBox
        Me.btnDispAllTab = New FZ_CustomControl.ImageButton
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.figsetModel = New FZ_CustomControl.FigureSetControl
        Me.btnMonoColor = New FZ_CustomControl.ImageButton
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.grpEdgeColorSelect = New FZ_CustomControl.GroupPanel
        Me.chkEdgeSelectImg = New FZ_CustomControl.CheckBoxEx
        Me.colsetEdge = New FZ_CustomControl.ColorSetControl
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.valNoiseWidth = New FZ_CustomControl.ValueSetControl
        Me.picNoiseMono = New System.Windows.Forms.PictureBox
        Me.lblNoiseWidth = New FZ_CustomControl.LabelEx
        Me.LabelEx12 = New FZ_CustomControl.LabelEx
        Me.sldNoiseLevel = New FZ_CustomControl.SliderSet
        Me.grpProfile = New FZ_CustomControl.GroupPanel
        Me.chkGraphExpand = New FZ_CustomControl.CheckBoxEx
        Me.btnRR = New FZ_CustomControl.ImageButton
        Me.btnR = New FZ_CustomControl.ImageButton
        Me.btnL = New FZ_CustomControl.ImageButton
        Me.btnLL = New FZ_CustomControl.ImageButton
        Me.grpJudge = New FZ_CustomControl.GroupPanel
        Me.lblWidthVal2 = New FZ_CustomControl.LabelEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.lblPitchVal2 = New FZ_CustomControl.LabelEx
        Me.lbl1 = New FZ_CustomControl.LabelEx
        Me.lblAvePitchVal = New FZ_CustomControl.LabelEx
        Me.lblAvePitch = New FZ_CustomControl.LabelEx
        Me.limAvePitch = New FZ_CustomControl.LimitBox
        Me.lblWidthVal1 = New FZ_CustomControl.LabelEx
        Me.limWidth = New FZ_CustomControl.LimitBox
        Me.lblWidth = New FZ_CustomControl.LabelEx
        Me.lblAveWidthVal = New FZ_CustomControl.LabelEx
        Me.limAveWidth = New FZ_CustomControl.LimitBox
        Me.lblAveWidth = New FZ_CustomControl.LabelEx
        Me.lblPitchVal1 = New FZ_CustomControl.LabelEx
        Me.lblNumVal = New FZ_CustomControl.LabelEx
        Me.lblPitch = New FZ_CustomControl.LabelEx
        Me.lblNum = New FZ_CustomControl.LabelEx
        Me.limPitch = New FZ_CustomControl.LimitBox
        Me.limNum = New FZ_CustomControl.LimitBox
        Me.grpParameter = New FZ_CustomControl.GroupPanel
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.picEdgeMono = New System.Windows.Forms.PictureBox
        Me.LabelEx9 = New FZ_CustomControl.LabelEx
        Me.sldColorLevel = New FZ_CustomControl.SliderSet
        Me.sldEdgeLevel = New FZ_CustomControl.SliderSet
        Me.tabMenu4 = New System.Windows.Forms.TabPage
        Me.btnMeassureMono = New FZ_CustomControl.ImageButton
        Me.lblMeassurementMono = New FZ_CustomControl.LabelEx
        Me.GroupPanel5 = New FZ_CustomControl.GroupPanel
        Me.lblAvePitchMono = New FZ_CustomControl.LabelEx
        Me.lblWidthVal2Mono = New FZ_CustomControl.LabelEx
        Me.LabelEx11 = New FZ_CustomControl.LabelEx
        Me.lblPitchVal2Mono = New FZ_CustomControl.LabelEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.lblAvePitchValMono = New FZ_CustomControl.LabelEx
        Me.limAvePitchMono = New FZ_CustomControl.LimitBox
        Me.lblWidthVal1Mono = New FZ_CustomControl.LabelEx
        Me.limWidthMono = New FZ_CustomControl.LimitBox
        Me.lblWidthMono = New FZ_CustomControl.LabelEx
        Me.lblAveWidthValMono = New FZ_CustomControl.LabelEx
        Me.limAveWidthMono = New FZ_CustomControl.LimitBox
        Me.lblAveWidthMono = New FZ_CustomControl.LabelEx
        Me.lblPitchVal1Mono = New FZ_CustomControl.LabelEx
        Me.lblNumValMono = New FZ_CustomControl.LabelEx
        Me.lblPitchMono = New FZ_CustomControl.LabelEx
        Me.lblNumMono = New FZ_CustomControl.LabelEx
        Me.limPitchMono = New FZ_CustomControl.LimitBox
        Me.limNumMono = New FZ_CustomControl.LimitBox
        Me.grpParameter2 = New FZ_CustomControl.GroupPanel
        Me.rdoFine = New FZ_CustomControl.RadioButtonEx
        Me.rdoNormal = New FZ_CustomControl.RadioButtonEx
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.grpCountColor = New FZ_CustomControl.GroupPanel
        Me.rdoBlack = New FZ_CustomControl.RadioButtonEx
        Me.rdoWhite = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
        Me.sldEdgeLevelMono = New FZ_CustomControl.SliderSet
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.valNoiseWidthMono = New FZ_CustomControl.ValueSetControl
        Me.lblNoiseWidthMono = New FZ_CustomControl.LabelEx
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.sldNoiseLevelMono = New FZ_CustomControl.SliderSet
        Me.tabMenu5 = New System.Windows.Forms.TabPage
        Me.coorsetCalibration = New FZ_CustomControl.CoordinateSetControl
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.grpEdgeColorSelect.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.grpProfile.SuspendLayout()
        Me.grpJudge.SuspendLayout()
        Me.grpParameter.SuspendLayout()
        Me.tabMenu4.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.grpParameter2.SuspendLayout()
        Me.grpCountColor.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.tabMenu5.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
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
        Me.tcNormal.Controls.Add(Me.tabMenu1)
        Me.tcNormal.Controls.Add(Me.tabMenu2)
        Me.tcNormal.Controls.Add(Me.tabMenu3)
        Me.tcNormal.Controls.Add(Me.tabMenu4)
        Me.tcNormal.Controls.Add(Me.tabMenu5)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.picBtnBG2)
        Me.tabMenu1.Controls.Add(Me.picBtnBG1)
        Me.tabMenu1.Controls.Add(Me.btnDispAllTab)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.figsetModel)
        Me.tabMenu1.Controls.Add(Me.btnMonoColor)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Tag = ""
        Me.tabMenu1.Text = "領域設定"
        '
        'picBtnBG2
        '
        Me.picBtnBG2.Location = New System.Drawing.Point(982, 659)
        Me.picBtnBG2.Name = "picBtnBG2"
        Me.picBtnBG2.Size = New System.Drawing.Size(31, 40)
        '
        'picBtnBG1
        '
        Me.picBtnBG1.Location = New System.Drawing.Point(374, 659)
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
        Me.btnDispAllTab.Location = New System.Drawing.Point(590, 659)
        Me.btnDispAllTab.Name = "btnDispAllTab"
        Me.btnDispAllTab.RefreshWindow = Nothing
        Me.btnDispAllTab.Size = New System.Drawing.Size(120, 40)
        Me.btnDispAllTab.StopChangeEvent = True
        Me.btnDispAllTab.TabIndex = 12
        Me.btnDispAllTab.Text = "全タブ表示"
        Me.btnDispAllTab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDispAllTab.TextIdent = ""
        Me.btnDispAllTab.TransparentBackground = False
        Me.btnDispAllTab.UnitNo = -1
        Me.btnDispAllTab.Visible = False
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
        Me.imgMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = 1.0R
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
        Me.imgMain.ZoomRate = 100.0R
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
        Me.figsetModel.TabIndex = 6
        Me.figsetModel.TextIdent = ""
        Me.figsetModel.TransparentBackground = True
        Me.figsetModel.UnitNo = -1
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
        Me.btnMonoColor.Location = New System.Drawing.Point(464, 659)
        Me.btnMonoColor.Name = "btnMonoColor"
        Me.btnMonoColor.RefreshWindow = Nothing
        Me.btnMonoColor.Size = New System.Drawing.Size(120, 40)
        Me.btnMonoColor.StopChangeEvent = True
        Me.btnMonoColor.TabIndex = 9
        Me.btnMonoColor.Text = "モノクロに変更"
        Me.btnMonoColor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMonoColor.TextIdent = ""
        Me.btnMonoColor.TransparentBackground = False
        Me.btnMonoColor.UnitNo = -1
        Me.btnMonoColor.Visible = False
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.grpEdgeColorSelect)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Tag = "COLOR"
        Me.tabMenu2.Text = "エッジ色指定"
        '
        'grpEdgeColorSelect
        '
        Me.grpEdgeColorSelect.Controls.Add(Me.chkEdgeSelectImg)
        Me.grpEdgeColorSelect.Controls.Add(Me.colsetEdge)
        Me.grpEdgeColorSelect.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpEdgeColorSelect.FrameWidth = 2
        Me.grpEdgeColorSelect.Location = New System.Drawing.Point(13, 15)
        Me.grpEdgeColorSelect.Name = "grpEdgeColorSelect"
        Me.grpEdgeColorSelect.Size = New System.Drawing.Size(341, 440)
        Me.grpEdgeColorSelect.TextIdent = ""
        Me.grpEdgeColorSelect.TitleColor = System.Drawing.Color.Black
        Me.grpEdgeColorSelect.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpEdgeColorSelect.TitleText = "色指定設定"
        Me.grpEdgeColorSelect.TransparentBackground = False
        '
        'chkEdgeSelectImg
        '
        Me.chkEdgeSelectImg.DataIdent = "colEmphasisDisp"
        Me.chkEdgeSelectImg.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkEdgeSelectImg.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkEdgeSelectImg.Location = New System.Drawing.Point(9, 436)
        Me.chkEdgeSelectImg.Name = "chkEdgeSelectImg"
        Me.chkEdgeSelectImg.RefreshWindow = Nothing
        Me.chkEdgeSelectImg.Size = New System.Drawing.Size(216, 18)
        Me.chkEdgeSelectImg.TabIndex = 9
        Me.chkEdgeSelectImg.Text = "Edge color designated image"
        Me.chkEdgeSelectImg.TextIdent = ""
        Me.chkEdgeSelectImg.UnitNo = -1
        Me.chkEdgeSelectImg.ValueOff = 0
        Me.chkEdgeSelectImg.ValueOn = 1
        Me.chkEdgeSelectImg.Visible = False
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
        Me.tabMenu3.Controls.Add(Me.btnMeassure)
        Me.tabMenu3.Controls.Add(Me.lblMeassurement)
        Me.tabMenu3.Controls.Add(Me.GroupPanel1)
        Me.tabMenu3.Controls.Add(Me.grpProfile)
        Me.tabMenu3.Controls.Add(Me.grpJudge)
        Me.tabMenu3.Controls.Add(Me.grpParameter)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu3.Tag = "COLOR"
        Me.tabMenu3.Text = "計測パラメータ"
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
        Me.btnMeassure.Location = New System.Drawing.Point(248, 339)
        Me.btnMeassure.Name = "btnMeassure"
        Me.btnMeassure.RefreshWindow = Nothing
        Me.btnMeassure.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassure.StopChangeEvent = True
        Me.btnMeassure.TabIndex = 52
        Me.btnMeassure.Text = "計測"
        Me.btnMeassure.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeassure.TextIdent = ""
        Me.btnMeassure.TransparentBackground = False
        Me.btnMeassure.UnitNo = -1
        '
        'lblMeassurement
        '
        Me.lblMeassurement.DataIdent = ""
        Me.lblMeassurement.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurement.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 346)
        Me.lblMeassurement.Name = "lblMeassurement"
        Me.lblMeassurement.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurement.RefreshWindow = Nothing
        Me.lblMeassurement.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurement.StopChangeEvent = True
        Me.lblMeassurement.TabIndex = 51
        Me.lblMeassurement.Text = "この処理項目をテスト計測する"
        Me.lblMeassurement.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement.TextIdent = ""
        Me.lblMeassurement.TransparentBackground = True
        Me.lblMeassurement.UnitNo = -1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.valNoiseWidth)
        Me.GroupPanel1.Controls.Add(Me.picNoiseMono)
        Me.GroupPanel1.Controls.Add(Me.lblNoiseWidth)
        Me.GroupPanel1.Controls.Add(Me.LabelEx12)
        Me.GroupPanel1.Controls.Add(Me.sldNoiseLevel)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(13, 189)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(341, 130)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = "ノイズ除去"
        Me.GroupPanel1.TransparentBackground = False
        '
        'valNoiseWidth
        '
        Me.valNoiseWidth.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valNoiseWidth.DataIdent = "noiseWidth"
        Me.valNoiseWidth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valNoiseWidth.DecimalDigits = 0
        Me.valNoiseWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valNoiseWidth.Interval = 100
        Me.valNoiseWidth.Location = New System.Drawing.Point(178, 90)
        Me.valNoiseWidth.MaxValue = 640.0R
        Me.valNoiseWidth.MinValue = 0.0R
        Me.valNoiseWidth.Name = "valNoiseWidth"
        Me.valNoiseWidth.PushChange = 1.0R
        Me.valNoiseWidth.PushMargin = 500
        Me.valNoiseWidth.RefreshWindow = Nothing
        Me.valNoiseWidth.Size = New System.Drawing.Size(148, 25)
        Me.valNoiseWidth.StopChangeEvent = True
        Me.valNoiseWidth.TabIndex = 37
        Me.valNoiseWidth.Text = "ValueSetControl1"
        Me.valNoiseWidth.TextIdent = ""
        Me.valNoiseWidth.TransparentBackground = True
        Me.valNoiseWidth.UnitNo = -1
        Me.valNoiseWidth.Value = 8.0R
        '
        'picNoiseMono
        '
        Me.picNoiseMono.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picNoiseMono.Location = New System.Drawing.Point(108, 29)
        Me.picNoiseMono.Name = "picNoiseMono"
        Me.picNoiseMono.Size = New System.Drawing.Size(57, 4)
        '
        'lblNoiseWidth
        '
        Me.lblNoiseWidth.DataIdent = ""
        Me.lblNoiseWidth.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNoiseWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNoiseWidth.Location = New System.Drawing.Point(9, 95)
        Me.lblNoiseWidth.Name = "lblNoiseWidth"
        Me.lblNoiseWidth.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNoiseWidth.RefreshWindow = Nothing
        Me.lblNoiseWidth.Size = New System.Drawing.Size(165, 16)
        Me.lblNoiseWidth.StopChangeEvent = True
        Me.lblNoiseWidth.TabIndex = 40
        Me.lblNoiseWidth.Text = "ノイズ幅 : "
        Me.lblNoiseWidth.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNoiseWidth.TextIdent = ""
        Me.lblNoiseWidth.TransparentBackground = True
        Me.lblNoiseWidth.UnitNo = -1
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
        Me.LabelEx12.Size = New System.Drawing.Size(95, 16)
        Me.LabelEx12.StopChangeEvent = True
        Me.LabelEx12.TabIndex = 40
        Me.LabelEx12.Text = "Noise level : "
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx12.TextIdent = ""
        Me.LabelEx12.TransparentBackground = True
        Me.LabelEx12.UnitNo = -1
        '
        'sldNoiseLevel
        '
        Me.sldNoiseLevel.DataIdent = "noiseLevel"
        Me.sldNoiseLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldNoiseLevel.DecimalDigits = 0
        Me.sldNoiseLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldNoiseLevel.Interval = 100
        Me.sldNoiseLevel.LargeChange = 10
        Me.sldNoiseLevel.Location = New System.Drawing.Point(15, 44)
        Me.sldNoiseLevel.MaxValue = 442
        Me.sldNoiseLevel.Measurement = 0
        Me.sldNoiseLevel.MinValue = 0
        Me.sldNoiseLevel.Name = "sldNoiseLevel"
        Me.sldNoiseLevel.PushMargin = 500
        Me.sldNoiseLevel.RefreshWindow = Nothing
        Me.sldNoiseLevel.Size = New System.Drawing.Size(313, 45)
        Me.sldNoiseLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldNoiseLevel.SmallChange = 1
        Me.sldNoiseLevel.StopChangeEvent = True
        Me.sldNoiseLevel.TabIndex = 2
        Me.sldNoiseLevel.TabStop = False
        Me.sldNoiseLevel.Text = "SliderSet2"
        Me.sldNoiseLevel.TextIdent = ""
        Me.sldNoiseLevel.TickFrequency = 50
        Me.sldNoiseLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldNoiseLevel.Title = ""
        Me.sldNoiseLevel.TrackBarOnly = False
        Me.sldNoiseLevel.TransparentBackground = True
        Me.sldNoiseLevel.UnitNo = -1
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
        'grpJudge
        '
        Me.grpJudge.Controls.Add(Me.lblWidthVal2)
        Me.grpJudge.Controls.Add(Me.LabelEx2)
        Me.grpJudge.Controls.Add(Me.lblPitchVal2)
        Me.grpJudge.Controls.Add(Me.lbl1)
        Me.grpJudge.Controls.Add(Me.lblAvePitchVal)
        Me.grpJudge.Controls.Add(Me.lblAvePitch)
        Me.grpJudge.Controls.Add(Me.limAvePitch)
        Me.grpJudge.Controls.Add(Me.lblWidthVal1)
        Me.grpJudge.Controls.Add(Me.limWidth)
        Me.grpJudge.Controls.Add(Me.lblWidth)
        Me.grpJudge.Controls.Add(Me.lblAveWidthVal)
        Me.grpJudge.Controls.Add(Me.limAveWidth)
        Me.grpJudge.Controls.Add(Me.lblAveWidth)
        Me.grpJudge.Controls.Add(Me.lblPitchVal1)
        Me.grpJudge.Controls.Add(Me.lblNumVal)
        Me.grpJudge.Controls.Add(Me.lblPitch)
        Me.grpJudge.Controls.Add(Me.lblNum)
        Me.grpJudge.Controls.Add(Me.limPitch)
        Me.grpJudge.Controls.Add(Me.limNum)
        Me.grpJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudge.FrameWidth = 2
        Me.grpJudge.Location = New System.Drawing.Point(13, 370)
        Me.grpJudge.Name = "grpJudge"
        Me.grpJudge.Size = New System.Drawing.Size(341, 266)
        Me.grpJudge.TextIdent = ""
        Me.grpJudge.TitleColor = System.Drawing.Color.Black
        Me.grpJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudge.TitleText = "判定条件"
        Me.grpJudge.TransparentBackground = False
        '
        'lblWidthVal2
        '
        Me.lblWidthVal2.DataIdent = "maxWidth"
        Me.lblWidthVal2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWidthVal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWidthVal2.Location = New System.Drawing.Point(197, 164)
        Me.lblWidthVal2.Name = "lblWidthVal2"
        Me.lblWidthVal2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWidthVal2.RefreshWindow = Nothing
        Me.lblWidthVal2.Size = New System.Drawing.Size(100, 11)
        Me.lblWidthVal2.StopChangeEvent = True
        Me.lblWidthVal2.TabIndex = 22
        Me.lblWidthVal2.Text = "99999.9999"
        Me.lblWidthVal2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWidthVal2.TextIdent = ""
        Me.lblWidthVal2.TransparentBackground = True
        Me.lblWidthVal2.UnitNo = -1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(171, 164)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(13, 15)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 21
        Me.LabelEx2.Text = "－"
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = ""
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'lblPitchVal2
        '
        Me.lblPitchVal2.DataIdent = "maxPitch"
        Me.lblPitchVal2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPitchVal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPitchVal2.Location = New System.Drawing.Point(197, 68)
        Me.lblPitchVal2.Name = "lblPitchVal2"
        Me.lblPitchVal2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPitchVal2.RefreshWindow = Nothing
        Me.lblPitchVal2.Size = New System.Drawing.Size(100, 13)
        Me.lblPitchVal2.StopChangeEvent = True
        Me.lblPitchVal2.TabIndex = 20
        Me.lblPitchVal2.Text = "99999.9999"
        Me.lblPitchVal2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPitchVal2.TextIdent = ""
        Me.lblPitchVal2.TransparentBackground = True
        Me.lblPitchVal2.UnitNo = -1
        '
        'lbl1
        '
        Me.lbl1.DataIdent = ""
        Me.lbl1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lbl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lbl1.Location = New System.Drawing.Point(171, 68)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbl1.RefreshWindow = Nothing
        Me.lbl1.Size = New System.Drawing.Size(13, 16)
        Me.lbl1.StopChangeEvent = True
        Me.lbl1.TabIndex = 19
        Me.lbl1.Text = "－"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbl1.TextIdent = ""
        Me.lbl1.TransparentBackground = True
        Me.lbl1.UnitNo = -1
        '
        'lblAvePitchVal
        '
        Me.lblAvePitchVal.DataIdent = "averagePitch"
        Me.lblAvePitchVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAvePitchVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAvePitchVal.Location = New System.Drawing.Point(94, 117)
        Me.lblAvePitchVal.Name = "lblAvePitchVal"
        Me.lblAvePitchVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAvePitchVal.RefreshWindow = Nothing
        Me.lblAvePitchVal.Size = New System.Drawing.Size(100, 11)
        Me.lblAvePitchVal.StopChangeEvent = True
        Me.lblAvePitchVal.TabIndex = 18
        Me.lblAvePitchVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAvePitchVal.TextIdent = ""
        Me.lblAvePitchVal.TransparentBackground = True
        Me.lblAvePitchVal.UnitNo = -1
        '
        'lblAvePitch
        '
        Me.lblAvePitch.DataIdent = ""
        Me.lblAvePitch.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAvePitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAvePitch.Location = New System.Drawing.Point(9, 117)
        Me.lblAvePitch.Name = "lblAvePitch"
        Me.lblAvePitch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAvePitch.RefreshWindow = Nothing
        Me.lblAvePitch.Size = New System.Drawing.Size(88, 16)
        Me.lblAvePitch.StopChangeEvent = True
        Me.lblAvePitch.TabIndex = 17
        Me.lblAvePitch.Text = "平均ピッチ :"
        Me.lblAvePitch.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAvePitch.TextIdent = ""
        Me.lblAvePitch.TransparentBackground = True
        Me.lblAvePitch.UnitNo = -1
        '
        'limAvePitch
        '
        Me.limAvePitch.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAvePitch.BackColor = System.Drawing.SystemColors.Window
        Me.limAvePitch.DataIdent = ""
        Me.limAvePitch.DataIdentLow = "lowerAveragePitch"
        Me.limAvePitch.DataIdentUpp = "upperAveragePitch"
        Me.limAvePitch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limAvePitch.DecimalDigits = 4
        Me.limAvePitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAvePitch.Location = New System.Drawing.Point(58, 134)
        Me.limAvePitch.LowValue = 0.0R
        Me.limAvePitch.MaxValue = 99999.9999R
        Me.limAvePitch.MinValue = 0.0R
        Me.limAvePitch.Name = "limAvePitch"
        Me.limAvePitch.RefreshWindow = Nothing
        Me.limAvePitch.Size = New System.Drawing.Size(268, 20)
        Me.limAvePitch.StopChangeEvent = True
        Me.limAvePitch.TabIndex = 16
        Me.limAvePitch.Text = "LimitBox1"
        Me.limAvePitch.TextIdent = ""
        Me.limAvePitch.TransparentBackground = True
        Me.limAvePitch.UnitNo = -1
        Me.limAvePitch.UppValue = 99999.9999R
        '
        'lblWidthVal1
        '
        Me.lblWidthVal1.DataIdent = "minWidth"
        Me.lblWidthVal1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWidthVal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWidthVal1.Location = New System.Drawing.Point(94, 164)
        Me.lblWidthVal1.Name = "lblWidthVal1"
        Me.lblWidthVal1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWidthVal1.RefreshWindow = Nothing
        Me.lblWidthVal1.Size = New System.Drawing.Size(80, 11)
        Me.lblWidthVal1.StopChangeEvent = True
        Me.lblWidthVal1.TabIndex = 15
        Me.lblWidthVal1.Text = "99999.9999"
        Me.lblWidthVal1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWidthVal1.TextIdent = ""
        Me.lblWidthVal1.TransparentBackground = True
        Me.lblWidthVal1.UnitNo = -1
        '
        'limWidth
        '
        Me.limWidth.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limWidth.BackColor = System.Drawing.SystemColors.Window
        Me.limWidth.DataIdent = ""
        Me.limWidth.DataIdentLow = "lowerWidth"
        Me.limWidth.DataIdentUpp = "upperWidth"
        Me.limWidth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limWidth.DecimalDigits = 4
        Me.limWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limWidth.Location = New System.Drawing.Point(58, 181)
        Me.limWidth.LowValue = 0.0R
        Me.limWidth.MaxValue = 99999.9999R
        Me.limWidth.MinValue = 0.0R
        Me.limWidth.Name = "limWidth"
        Me.limWidth.RefreshWindow = Nothing
        Me.limWidth.Size = New System.Drawing.Size(268, 20)
        Me.limWidth.StopChangeEvent = True
        Me.limWidth.TabIndex = 14
        Me.limWidth.Text = "LimitBox1"
        Me.limWidth.TextIdent = ""
        Me.limWidth.TransparentBackground = True
        Me.limWidth.UnitNo = -1
        Me.limWidth.UppValue = 99999.9999R
        '
        'lblWidth
        '
        Me.lblWidth.DataIdent = ""
        Me.lblWidth.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWidth.Location = New System.Drawing.Point(9, 160)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWidth.RefreshWindow = Nothing
        Me.lblWidth.Size = New System.Drawing.Size(88, 15)
        Me.lblWidth.StopChangeEvent = True
        Me.lblWidth.TabIndex = 13
        Me.lblWidth.Text = "幅 :  "
        Me.lblWidth.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWidth.TextIdent = ""
        Me.lblWidth.TransparentBackground = True
        Me.lblWidth.UnitNo = -1
        '
        'lblAveWidthVal
        '
        Me.lblAveWidthVal.DataIdent = "averageWidth"
        Me.lblAveWidthVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAveWidthVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAveWidthVal.Location = New System.Drawing.Point(94, 209)
        Me.lblAveWidthVal.Name = "lblAveWidthVal"
        Me.lblAveWidthVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAveWidthVal.RefreshWindow = Nothing
        Me.lblAveWidthVal.Size = New System.Drawing.Size(100, 11)
        Me.lblAveWidthVal.StopChangeEvent = True
        Me.lblAveWidthVal.TabIndex = 12
        Me.lblAveWidthVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAveWidthVal.TextIdent = ""
        Me.lblAveWidthVal.TransparentBackground = True
        Me.lblAveWidthVal.UnitNo = -1
        '
        'limAveWidth
        '
        Me.limAveWidth.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAveWidth.BackColor = System.Drawing.SystemColors.Window
        Me.limAveWidth.DataIdent = ""
        Me.limAveWidth.DataIdentLow = "lowerAverageWidth"
        Me.limAveWidth.DataIdentUpp = "upperAverageWidth"
        Me.limAveWidth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limAveWidth.DecimalDigits = 4
        Me.limAveWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAveWidth.Location = New System.Drawing.Point(58, 228)
        Me.limAveWidth.LowValue = 0.0R
        Me.limAveWidth.MaxValue = 99999.9999R
        Me.limAveWidth.MinValue = 0.0R
        Me.limAveWidth.Name = "limAveWidth"
        Me.limAveWidth.RefreshWindow = Nothing
        Me.limAveWidth.Size = New System.Drawing.Size(268, 20)
        Me.limAveWidth.StopChangeEvent = True
        Me.limAveWidth.TabIndex = 11
        Me.limAveWidth.Text = "LimitBox1"
        Me.limAveWidth.TextIdent = ""
        Me.limAveWidth.TransparentBackground = True
        Me.limAveWidth.UnitNo = -1
        Me.limAveWidth.UppValue = 99999.9999R
        '
        'lblAveWidth
        '
        Me.lblAveWidth.DataIdent = ""
        Me.lblAveWidth.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAveWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAveWidth.Location = New System.Drawing.Point(9, 209)
        Me.lblAveWidth.Name = "lblAveWidth"
        Me.lblAveWidth.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAveWidth.RefreshWindow = Nothing
        Me.lblAveWidth.Size = New System.Drawing.Size(88, 16)
        Me.lblAveWidth.StopChangeEvent = True
        Me.lblAveWidth.TabIndex = 10
        Me.lblAveWidth.Text = "平均幅 :"
        Me.lblAveWidth.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAveWidth.TextIdent = ""
        Me.lblAveWidth.TransparentBackground = True
        Me.lblAveWidth.UnitNo = -1
        '
        'lblPitchVal1
        '
        Me.lblPitchVal1.DataIdent = "minPitch"
        Me.lblPitchVal1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPitchVal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPitchVal1.Location = New System.Drawing.Point(94, 68)
        Me.lblPitchVal1.Name = "lblPitchVal1"
        Me.lblPitchVal1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPitchVal1.RefreshWindow = Nothing
        Me.lblPitchVal1.Size = New System.Drawing.Size(80, 13)
        Me.lblPitchVal1.StopChangeEvent = True
        Me.lblPitchVal1.TabIndex = 9
        Me.lblPitchVal1.Text = "99999.9999"
        Me.lblPitchVal1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPitchVal1.TextIdent = ""
        Me.lblPitchVal1.TransparentBackground = True
        Me.lblPitchVal1.UnitNo = -1
        '
        'lblNumVal
        '
        Me.lblNumVal.DataIdent = "edgePitch"
        Me.lblNumVal.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblNumVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNumVal.Location = New System.Drawing.Point(94, 22)
        Me.lblNumVal.Name = "lblNumVal"
        Me.lblNumVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNumVal.RefreshWindow = Nothing
        Me.lblNumVal.Size = New System.Drawing.Size(68, 11)
        Me.lblNumVal.StopChangeEvent = True
        Me.lblNumVal.TabIndex = 8
        Me.lblNumVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNumVal.TextIdent = ""
        Me.lblNumVal.TransparentBackground = True
        Me.lblNumVal.UnitNo = -1
        '
        'lblPitch
        '
        Me.lblPitch.DataIdent = ""
        Me.lblPitch.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPitch.Location = New System.Drawing.Point(9, 68)
        Me.lblPitch.Name = "lblPitch"
        Me.lblPitch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPitch.RefreshWindow = Nothing
        Me.lblPitch.Size = New System.Drawing.Size(88, 16)
        Me.lblPitch.StopChangeEvent = True
        Me.lblPitch.TabIndex = 7
        Me.lblPitch.Text = "ピッチ :"
        Me.lblPitch.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPitch.TextIdent = ""
        Me.lblPitch.TransparentBackground = True
        Me.lblPitch.UnitNo = -1
        '
        'lblNum
        '
        Me.lblNum.DataIdent = ""
        Me.lblNum.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNum.Location = New System.Drawing.Point(9, 22)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNum.RefreshWindow = Nothing
        Me.lblNum.Size = New System.Drawing.Size(88, 16)
        Me.lblNum.StopChangeEvent = True
        Me.lblNum.TabIndex = 6
        Me.lblNum.Text = "エッジ本数 :"
        Me.lblNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNum.TextIdent = ""
        Me.lblNum.TransparentBackground = True
        Me.lblNum.UnitNo = -1
        '
        'limPitch
        '
        Me.limPitch.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limPitch.BackColor = System.Drawing.SystemColors.Window
        Me.limPitch.DataIdent = ""
        Me.limPitch.DataIdentLow = "lowerPitch"
        Me.limPitch.DataIdentUpp = "upperPitch"
        Me.limPitch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limPitch.DecimalDigits = 4
        Me.limPitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limPitch.Location = New System.Drawing.Point(58, 87)
        Me.limPitch.LowValue = 0.0R
        Me.limPitch.MaxValue = 99999.9999R
        Me.limPitch.MinValue = 0.0R
        Me.limPitch.Name = "limPitch"
        Me.limPitch.RefreshWindow = Nothing
        Me.limPitch.Size = New System.Drawing.Size(268, 20)
        Me.limPitch.StopChangeEvent = True
        Me.limPitch.TabIndex = 1
        Me.limPitch.Text = "LimitBox1"
        Me.limPitch.TextIdent = ""
        Me.limPitch.TransparentBackground = True
        Me.limPitch.UnitNo = -1
        Me.limPitch.UppValue = 99999.9999R
        '
        'limNum
        '
        Me.limNum.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limNum.BackColor = System.Drawing.SystemColors.Window
        Me.limNum.DataIdent = ""
        Me.limNum.DataIdentLow = "lowerNumOfPitch"
        Me.limNum.DataIdentUpp = "upperNumOfPitch"
        Me.limNum.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limNum.DecimalDigits = 0
        Me.limNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limNum.Location = New System.Drawing.Point(58, 40)
        Me.limNum.LowValue = 0.0R
        Me.limNum.MaxValue = 1000.0R
        Me.limNum.MinValue = 0.0R
        Me.limNum.Name = "limNum"
        Me.limNum.RefreshWindow = Nothing
        Me.limNum.Size = New System.Drawing.Size(268, 20)
        Me.limNum.StopChangeEvent = True
        Me.limNum.TabIndex = 0
        Me.limNum.Text = "LimitBox1"
        Me.limNum.TextIdent = ""
        Me.limNum.TransparentBackground = True
        Me.limNum.UnitNo = -1
        Me.limNum.UppValue = 1000.0R
        '
        'grpParameter
        '
        Me.grpParameter.Controls.Add(Me.LabelEx1)
        Me.grpParameter.Controls.Add(Me.picEdgeMono)
        Me.grpParameter.Controls.Add(Me.LabelEx9)
        Me.grpParameter.Controls.Add(Me.sldColorLevel)
        Me.grpParameter.Controls.Add(Me.sldEdgeLevel)
        Me.grpParameter.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParameter.FrameWidth = 2
        Me.grpParameter.Location = New System.Drawing.Point(13, 15)
        Me.grpParameter.Name = "grpParameter"
        Me.grpParameter.Size = New System.Drawing.Size(341, 168)
        Me.grpParameter.TextIdent = ""
        Me.grpParameter.TitleColor = System.Drawing.Color.Black
        Me.grpParameter.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParameter.TitleText = "計測パラメータ"
        Me.grpParameter.TransparentBackground = False
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(9, 88)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(145, 20)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 12
        Me.LabelEx1.Text = "エッジ色強調レベル :"
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'picEdgeMono
        '
        Me.picEdgeMono.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picEdgeMono.Location = New System.Drawing.Point(110, 31)
        Me.picEdgeMono.Name = "picEdgeMono"
        Me.picEdgeMono.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx9
        '
        Me.LabelEx9.DataIdent = ""
        Me.LabelEx9.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx9.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx9.RefreshWindow = Nothing
        Me.LabelEx9.Size = New System.Drawing.Size(87, 16)
        Me.LabelEx9.StopChangeEvent = True
        Me.LabelEx9.TabIndex = 11
        Me.LabelEx9.Text = "エッジ閾値 : "
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx9.TextIdent = ""
        Me.LabelEx9.TransparentBackground = True
        Me.LabelEx9.UnitNo = -1
        '
        'sldColorLevel
        '
        Me.sldColorLevel.DataIdent = "colorLevel"
        Me.sldColorLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldColorLevel.DecimalDigits = 0
        Me.sldColorLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldColorLevel.Interval = 100
        Me.sldColorLevel.LargeChange = 10
        Me.sldColorLevel.Location = New System.Drawing.Point(17, 114)
        Me.sldColorLevel.MaxValue = 442
        Me.sldColorLevel.Measurement = 0
        Me.sldColorLevel.MinValue = 0
        Me.sldColorLevel.Name = "sldColorLevel"
        Me.sldColorLevel.PushMargin = 500
        Me.sldColorLevel.RefreshWindow = Nothing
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
        Me.sldEdgeLevel.Location = New System.Drawing.Point(17, 44)
        Me.sldEdgeLevel.MaxValue = 100
        Me.sldEdgeLevel.Measurement = 0
        Me.sldEdgeLevel.MinValue = 0
        Me.sldEdgeLevel.Name = "sldEdgeLevel"
        Me.sldEdgeLevel.PushMargin = 500
        Me.sldEdgeLevel.RefreshWindow = Nothing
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
        'tabMenu4
        '
        Me.tabMenu4.Controls.Add(Me.btnMeassureMono)
        Me.tabMenu4.Controls.Add(Me.lblMeassurementMono)
        Me.tabMenu4.Controls.Add(Me.GroupPanel5)
        Me.tabMenu4.Controls.Add(Me.grpParameter2)
        Me.tabMenu4.Controls.Add(Me.GroupPanel2)
        Me.tabMenu4.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu4.Name = "tabMenu4"
        Me.tabMenu4.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu4.Tag = "MONO"
        Me.tabMenu4.Text = "計測パラメータ "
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
        Me.btnMeassureMono.Location = New System.Drawing.Point(248, 339)
        Me.btnMeassureMono.Name = "btnMeassureMono"
        Me.btnMeassureMono.RefreshWindow = Nothing
        Me.btnMeassureMono.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassureMono.StopChangeEvent = True
        Me.btnMeassureMono.TabIndex = 54
        Me.btnMeassureMono.Text = "計測"
        Me.btnMeassureMono.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeassureMono.TextIdent = ""
        Me.btnMeassureMono.TransparentBackground = False
        Me.btnMeassureMono.UnitNo = -1
        '
        'lblMeassurementMono
        '
        Me.lblMeassurementMono.DataIdent = ""
        Me.lblMeassurementMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurementMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassurementMono.Location = New System.Drawing.Point(22, 346)
        Me.lblMeassurementMono.Name = "lblMeassurementMono"
        Me.lblMeassurementMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurementMono.RefreshWindow = Nothing
        Me.lblMeassurementMono.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurementMono.StopChangeEvent = True
        Me.lblMeassurementMono.TabIndex = 53
        Me.lblMeassurementMono.Text = "この処理項目をテスト計測する"
        Me.lblMeassurementMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurementMono.TextIdent = ""
        Me.lblMeassurementMono.TransparentBackground = True
        Me.lblMeassurementMono.UnitNo = -1
        '
        'GroupPanel5
        '
        Me.GroupPanel5.Controls.Add(Me.lblAvePitchValMono)
        Me.GroupPanel5.Controls.Add(Me.lblAvePitchMono)
        Me.GroupPanel5.Controls.Add(Me.lblWidthVal2Mono)
        Me.GroupPanel5.Controls.Add(Me.LabelEx11)
        Me.GroupPanel5.Controls.Add(Me.lblPitchVal2Mono)
        Me.GroupPanel5.Controls.Add(Me.LabelEx6)
        Me.GroupPanel5.Controls.Add(Me.limAvePitchMono)
        Me.GroupPanel5.Controls.Add(Me.lblWidthVal1Mono)
        Me.GroupPanel5.Controls.Add(Me.limWidthMono)
        Me.GroupPanel5.Controls.Add(Me.lblWidthMono)
        Me.GroupPanel5.Controls.Add(Me.lblAveWidthValMono)
        Me.GroupPanel5.Controls.Add(Me.limAveWidthMono)
        Me.GroupPanel5.Controls.Add(Me.lblAveWidthMono)
        Me.GroupPanel5.Controls.Add(Me.lblPitchVal1Mono)
        Me.GroupPanel5.Controls.Add(Me.lblNumValMono)
        Me.GroupPanel5.Controls.Add(Me.lblPitchMono)
        Me.GroupPanel5.Controls.Add(Me.lblNumMono)
        Me.GroupPanel5.Controls.Add(Me.limPitchMono)
        Me.GroupPanel5.Controls.Add(Me.limNumMono)
        Me.GroupPanel5.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel5.FrameWidth = 2
        Me.GroupPanel5.Location = New System.Drawing.Point(13, 370)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(341, 266)
        Me.GroupPanel5.TextIdent = ""
        Me.GroupPanel5.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel5.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel5.TitleText = "判定条件"
        Me.GroupPanel5.TransparentBackground = False
        '
        'lblAvePitchMono
        '
        Me.lblAvePitchMono.DataIdent = ""
        Me.lblAvePitchMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAvePitchMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAvePitchMono.Location = New System.Drawing.Point(9, 117)
        Me.lblAvePitchMono.Name = "lblAvePitchMono"
        Me.lblAvePitchMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAvePitchMono.RefreshWindow = Nothing
        Me.lblAvePitchMono.Size = New System.Drawing.Size(88, 16)
        Me.lblAvePitchMono.StopChangeEvent = True
        Me.lblAvePitchMono.TabIndex = 17
        Me.lblAvePitchMono.Text = "平均ピッチ :"
        Me.lblAvePitchMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAvePitchMono.TextIdent = ""
        Me.lblAvePitchMono.TransparentBackground = True
        Me.lblAvePitchMono.UnitNo = -1
        '
        'lblWidthVal2Mono
        '
        Me.lblWidthVal2Mono.DataIdent = "maxWidth"
        Me.lblWidthVal2Mono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWidthVal2Mono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWidthVal2Mono.Location = New System.Drawing.Point(197, 164)
        Me.lblWidthVal2Mono.Name = "lblWidthVal2Mono"
        Me.lblWidthVal2Mono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWidthVal2Mono.RefreshWindow = Nothing
        Me.lblWidthVal2Mono.Size = New System.Drawing.Size(100, 11)
        Me.lblWidthVal2Mono.StopChangeEvent = True
        Me.lblWidthVal2Mono.TabIndex = 24
        Me.lblWidthVal2Mono.Text = "99999.9999"
        Me.lblWidthVal2Mono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWidthVal2Mono.TextIdent = ""
        Me.lblWidthVal2Mono.TransparentBackground = True
        Me.lblWidthVal2Mono.UnitNo = -1
        '
        'LabelEx11
        '
        Me.LabelEx11.DataIdent = ""
        Me.LabelEx11.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx11.Location = New System.Drawing.Point(171, 164)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx11.RefreshWindow = Nothing
        Me.LabelEx11.Size = New System.Drawing.Size(13, 15)
        Me.LabelEx11.StopChangeEvent = True
        Me.LabelEx11.TabIndex = 23
        Me.LabelEx11.Text = "－"
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx11.TextIdent = ""
        Me.LabelEx11.TransparentBackground = True
        Me.LabelEx11.UnitNo = -1
        '
        'lblPitchVal2Mono
        '
        Me.lblPitchVal2Mono.DataIdent = "maxPitch"
        Me.lblPitchVal2Mono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPitchVal2Mono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPitchVal2Mono.Location = New System.Drawing.Point(197, 68)
        Me.lblPitchVal2Mono.Name = "lblPitchVal2Mono"
        Me.lblPitchVal2Mono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPitchVal2Mono.RefreshWindow = Nothing
        Me.lblPitchVal2Mono.Size = New System.Drawing.Size(100, 15)
        Me.lblPitchVal2Mono.StopChangeEvent = True
        Me.lblPitchVal2Mono.TabIndex = 22
        Me.lblPitchVal2Mono.Text = "99999.9999"
        Me.lblPitchVal2Mono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPitchVal2Mono.TextIdent = ""
        Me.lblPitchVal2Mono.TransparentBackground = True
        Me.lblPitchVal2Mono.UnitNo = -1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(171, 68)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(13, 16)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 21
        Me.LabelEx6.Text = "－"
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx6.TextIdent = ""
        Me.LabelEx6.TransparentBackground = True
        Me.LabelEx6.UnitNo = -1
        '
        'lblAvePitchValMono
        '
        Me.lblAvePitchValMono.DataIdent = "averagePitch"
        Me.lblAvePitchValMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAvePitchValMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAvePitchValMono.Location = New System.Drawing.Point(94, 117)
        Me.lblAvePitchValMono.Name = "lblAvePitchValMono"
        Me.lblAvePitchValMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAvePitchValMono.RefreshWindow = Nothing
        Me.lblAvePitchValMono.Size = New System.Drawing.Size(100, 11)
        Me.lblAvePitchValMono.StopChangeEvent = True
        Me.lblAvePitchValMono.TabIndex = 18
        Me.lblAvePitchValMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAvePitchValMono.TextIdent = ""
        Me.lblAvePitchValMono.TransparentBackground = True
        Me.lblAvePitchValMono.UnitNo = -1
        '
        'limAvePitchMono
        '
        Me.limAvePitchMono.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAvePitchMono.BackColor = System.Drawing.SystemColors.Window
        Me.limAvePitchMono.DataIdent = ""
        Me.limAvePitchMono.DataIdentLow = "lowerAveragePitch"
        Me.limAvePitchMono.DataIdentUpp = "upperAveragePitch"
        Me.limAvePitchMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limAvePitchMono.DecimalDigits = 4
        Me.limAvePitchMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAvePitchMono.Location = New System.Drawing.Point(58, 134)
        Me.limAvePitchMono.LowValue = 0.0R
        Me.limAvePitchMono.MaxValue = 99999.9999R
        Me.limAvePitchMono.MinValue = 0.0R
        Me.limAvePitchMono.Name = "limAvePitchMono"
        Me.limAvePitchMono.RefreshWindow = Nothing
        Me.limAvePitchMono.Size = New System.Drawing.Size(268, 20)
        Me.limAvePitchMono.StopChangeEvent = True
        Me.limAvePitchMono.TabIndex = 16
        Me.limAvePitchMono.Text = "LimitBox1"
        Me.limAvePitchMono.TextIdent = ""
        Me.limAvePitchMono.TransparentBackground = True
        Me.limAvePitchMono.UnitNo = -1
        Me.limAvePitchMono.UppValue = 99999.9999R
        '
        'lblWidthVal1Mono
        '
        Me.lblWidthVal1Mono.DataIdent = "minWidth"
        Me.lblWidthVal1Mono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWidthVal1Mono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWidthVal1Mono.Location = New System.Drawing.Point(94, 164)
        Me.lblWidthVal1Mono.Name = "lblWidthVal1Mono"
        Me.lblWidthVal1Mono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWidthVal1Mono.RefreshWindow = Nothing
        Me.lblWidthVal1Mono.Size = New System.Drawing.Size(80, 11)
        Me.lblWidthVal1Mono.StopChangeEvent = True
        Me.lblWidthVal1Mono.TabIndex = 15
        Me.lblWidthVal1Mono.Text = "99999.9999"
        Me.lblWidthVal1Mono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWidthVal1Mono.TextIdent = ""
        Me.lblWidthVal1Mono.TransparentBackground = True
        Me.lblWidthVal1Mono.UnitNo = -1
        '
        'limWidthMono
        '
        Me.limWidthMono.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limWidthMono.BackColor = System.Drawing.SystemColors.Window
        Me.limWidthMono.DataIdent = ""
        Me.limWidthMono.DataIdentLow = "lowerWidth"
        Me.limWidthMono.DataIdentUpp = "upperWidth"
        Me.limWidthMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limWidthMono.DecimalDigits = 4
        Me.limWidthMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limWidthMono.Location = New System.Drawing.Point(58, 181)
        Me.limWidthMono.LowValue = 0.0R
        Me.limWidthMono.MaxValue = 99999.9999R
        Me.limWidthMono.MinValue = 0.0R
        Me.limWidthMono.Name = "limWidthMono"
        Me.limWidthMono.RefreshWindow = Nothing
        Me.limWidthMono.Size = New System.Drawing.Size(268, 20)
        Me.limWidthMono.StopChangeEvent = True
        Me.limWidthMono.TabIndex = 14
        Me.limWidthMono.Text = "LimitBox1"
        Me.limWidthMono.TextIdent = ""
        Me.limWidthMono.TransparentBackground = True
        Me.limWidthMono.UnitNo = -1
        Me.limWidthMono.UppValue = 99999.9999R
        '
        'lblWidthMono
        '
        Me.lblWidthMono.DataIdent = ""
        Me.lblWidthMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWidthMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWidthMono.Location = New System.Drawing.Point(9, 160)
        Me.lblWidthMono.Name = "lblWidthMono"
        Me.lblWidthMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWidthMono.RefreshWindow = Nothing
        Me.lblWidthMono.Size = New System.Drawing.Size(88, 15)
        Me.lblWidthMono.StopChangeEvent = True
        Me.lblWidthMono.TabIndex = 13
        Me.lblWidthMono.Text = "幅 : "
        Me.lblWidthMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWidthMono.TextIdent = ""
        Me.lblWidthMono.TransparentBackground = True
        Me.lblWidthMono.UnitNo = -1
        '
        'lblAveWidthValMono
        '
        Me.lblAveWidthValMono.DataIdent = "averageWidth"
        Me.lblAveWidthValMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAveWidthValMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAveWidthValMono.Location = New System.Drawing.Point(94, 211)
        Me.lblAveWidthValMono.Name = "lblAveWidthValMono"
        Me.lblAveWidthValMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAveWidthValMono.RefreshWindow = Nothing
        Me.lblAveWidthValMono.Size = New System.Drawing.Size(100, 11)
        Me.lblAveWidthValMono.StopChangeEvent = True
        Me.lblAveWidthValMono.TabIndex = 12
        Me.lblAveWidthValMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAveWidthValMono.TextIdent = ""
        Me.lblAveWidthValMono.TransparentBackground = True
        Me.lblAveWidthValMono.UnitNo = -1
        '
        'limAveWidthMono
        '
        Me.limAveWidthMono.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAveWidthMono.BackColor = System.Drawing.SystemColors.Window
        Me.limAveWidthMono.DataIdent = ""
        Me.limAveWidthMono.DataIdentLow = "lowerAverageWidth"
        Me.limAveWidthMono.DataIdentUpp = "upperAverageWidth"
        Me.limAveWidthMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limAveWidthMono.DecimalDigits = 4
        Me.limAveWidthMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAveWidthMono.Location = New System.Drawing.Point(58, 228)
        Me.limAveWidthMono.LowValue = 0.0R
        Me.limAveWidthMono.MaxValue = 99999.9999R
        Me.limAveWidthMono.MinValue = 0.0R
        Me.limAveWidthMono.Name = "limAveWidthMono"
        Me.limAveWidthMono.RefreshWindow = Nothing
        Me.limAveWidthMono.Size = New System.Drawing.Size(268, 20)
        Me.limAveWidthMono.StopChangeEvent = True
        Me.limAveWidthMono.TabIndex = 11
        Me.limAveWidthMono.Text = "LimitBox1"
        Me.limAveWidthMono.TextIdent = ""
        Me.limAveWidthMono.TransparentBackground = True
        Me.limAveWidthMono.UnitNo = -1
        Me.limAveWidthMono.UppValue = 99999.9999R
        '
        'lblAveWidthMono
        '
        Me.lblAveWidthMono.DataIdent = ""
        Me.lblAveWidthMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAveWidthMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAveWidthMono.Location = New System.Drawing.Point(9, 209)
        Me.lblAveWidthMono.Name = "lblAveWidthMono"
        Me.lblAveWidthMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAveWidthMono.RefreshWindow = Nothing
        Me.lblAveWidthMono.Size = New System.Drawing.Size(88, 16)
        Me.lblAveWidthMono.StopChangeEvent = True
        Me.lblAveWidthMono.TabIndex = 10
        Me.lblAveWidthMono.Text = "平均幅 :"
        Me.lblAveWidthMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAveWidthMono.TextIdent = ""
        Me.lblAveWidthMono.TransparentBackground = True
        Me.lblAveWidthMono.UnitNo = -1
        '
        'lblPitchVal1Mono
        '
        Me.lblPitchVal1Mono.DataIdent = "minPitch"
        Me.lblPitchVal1Mono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPitchVal1Mono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPitchVal1Mono.Location = New System.Drawing.Point(94, 68)
        Me.lblPitchVal1Mono.Name = "lblPitchVal1Mono"
        Me.lblPitchVal1Mono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPitchVal1Mono.RefreshWindow = Nothing
        Me.lblPitchVal1Mono.Size = New System.Drawing.Size(80, 12)
        Me.lblPitchVal1Mono.StopChangeEvent = True
        Me.lblPitchVal1Mono.TabIndex = 9
        Me.lblPitchVal1Mono.Text = "99999.9999"
        Me.lblPitchVal1Mono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPitchVal1Mono.TextIdent = ""
        Me.lblPitchVal1Mono.TransparentBackground = True
        Me.lblPitchVal1Mono.UnitNo = -1
        '
        'lblNumValMono
        '
        Me.lblNumValMono.DataIdent = "edgePitch"
        Me.lblNumValMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblNumValMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNumValMono.Location = New System.Drawing.Point(94, 22)
        Me.lblNumValMono.Name = "lblNumValMono"
        Me.lblNumValMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNumValMono.RefreshWindow = Nothing
        Me.lblNumValMono.Size = New System.Drawing.Size(68, 11)
        Me.lblNumValMono.StopChangeEvent = True
        Me.lblNumValMono.TabIndex = 8
        Me.lblNumValMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNumValMono.TextIdent = ""
        Me.lblNumValMono.TransparentBackground = True
        Me.lblNumValMono.UnitNo = -1
        '
        'lblPitchMono
        '
        Me.lblPitchMono.DataIdent = ""
        Me.lblPitchMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPitchMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPitchMono.Location = New System.Drawing.Point(9, 68)
        Me.lblPitchMono.Name = "lblPitchMono"
        Me.lblPitchMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPitchMono.RefreshWindow = Nothing
        Me.lblPitchMono.Size = New System.Drawing.Size(88, 16)
        Me.lblPitchMono.StopChangeEvent = True
        Me.lblPitchMono.TabIndex = 7
        Me.lblPitchMono.Text = "ピッチ :"
        Me.lblPitchMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPitchMono.TextIdent = ""
        Me.lblPitchMono.TransparentBackground = True
        Me.lblPitchMono.UnitNo = -1
        '
        'lblNumMono
        '
        Me.lblNumMono.DataIdent = ""
        Me.lblNumMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNumMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNumMono.Location = New System.Drawing.Point(9, 22)
        Me.lblNumMono.Name = "lblNumMono"
        Me.lblNumMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNumMono.RefreshWindow = Nothing
        Me.lblNumMono.Size = New System.Drawing.Size(88, 16)
        Me.lblNumMono.StopChangeEvent = True
        Me.lblNumMono.TabIndex = 6
        Me.lblNumMono.Text = "エッジ本数 :"
        Me.lblNumMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNumMono.TextIdent = ""
        Me.lblNumMono.TransparentBackground = True
        Me.lblNumMono.UnitNo = -1
        '
        'limPitchMono
        '
        Me.limPitchMono.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limPitchMono.BackColor = System.Drawing.SystemColors.Window
        Me.limPitchMono.DataIdent = ""
        Me.limPitchMono.DataIdentLow = "lowerPitch"
        Me.limPitchMono.DataIdentUpp = "upperPitch"
        Me.limPitchMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limPitchMono.DecimalDigits = 4
        Me.limPitchMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limPitchMono.Location = New System.Drawing.Point(58, 87)
        Me.limPitchMono.LowValue = 0.0R
        Me.limPitchMono.MaxValue = 99999.9999R
        Me.limPitchMono.MinValue = 0.0R
        Me.limPitchMono.Name = "limPitchMono"
        Me.limPitchMono.RefreshWindow = Nothing
        Me.limPitchMono.Size = New System.Drawing.Size(268, 20)
        Me.limPitchMono.StopChangeEvent = True
        Me.limPitchMono.TabIndex = 1
        Me.limPitchMono.Text = "LimitBox1"
        Me.limPitchMono.TextIdent = ""
        Me.limPitchMono.TransparentBackground = True
        Me.limPitchMono.UnitNo = -1
        Me.limPitchMono.UppValue = 99999.9999R
        '
        'limNumMono
        '
        Me.limNumMono.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limNumMono.BackColor = System.Drawing.SystemColors.Window
        Me.limNumMono.DataIdent = ""
        Me.limNumMono.DataIdentLow = "lowerNumOfPitch"
        Me.limNumMono.DataIdentUpp = "upperNumOfPitch"
        Me.limNumMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limNumMono.DecimalDigits = 0
        Me.limNumMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limNumMono.Location = New System.Drawing.Point(58, 40)
        Me.limNumMono.LowValue = 0.0R
        Me.limNumMono.MaxValue = 1000.0R
        Me.limNumMono.MinValue = 0.0R
        Me.limNumMono.Name = "limNumMono"
        Me.limNumMono.RefreshWindow = Nothing
        Me.limNumMono.Size = New System.Drawing.Size(268, 20)
        Me.limNumMono.StopChangeEvent = True
        Me.limNumMono.TabIndex = 0
        Me.limNumMono.Text = "LimitBox1"
        Me.limNumMono.TextIdent = ""
        Me.limNumMono.TransparentBackground = True
        Me.limNumMono.UnitNo = -1
        Me.limNumMono.UppValue = 1000.0R
        '
        'grpParameter2
        '
        Me.grpParameter2.Controls.Add(Me.rdoFine)
        Me.grpParameter2.Controls.Add(Me.rdoNormal)
        Me.grpParameter2.Controls.Add(Me.PictureBox1)
        Me.grpParameter2.Controls.Add(Me.LabelEx3)
        Me.grpParameter2.Controls.Add(Me.grpCountColor)
        Me.grpParameter2.Controls.Add(Me.LabelEx7)
        Me.grpParameter2.Controls.Add(Me.LabelEx8)
        Me.grpParameter2.Controls.Add(Me.sldEdgeLevelMono)
        Me.grpParameter2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParameter2.FrameWidth = 2
        Me.grpParameter2.Location = New System.Drawing.Point(13, 15)
        Me.grpParameter2.Name = "grpParameter2"
        Me.grpParameter2.Size = New System.Drawing.Size(341, 146)
        Me.grpParameter2.TextIdent = ""
        Me.grpParameter2.TitleColor = System.Drawing.Color.Black
        Me.grpParameter2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParameter2.TitleText = "計測パラメータ"
        Me.grpParameter2.TransparentBackground = False
        '
        'rdoFine
        '
        Me.rdoFine.Checked = True
        Me.rdoFine.DataIdent = "mode"
        Me.rdoFine.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoFine.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoFine.Location = New System.Drawing.Point(227, 53)
        Me.rdoFine.Name = "rdoFine"
        Me.rdoFine.RefreshWindow = Me.imgMain
        Me.rdoFine.Size = New System.Drawing.Size(88, 18)
        Me.rdoFine.TabIndex = 16
        Me.rdoFine.TabStop = False
        Me.rdoFine.Text = "ファイン"
        Me.rdoFine.TextIdent = ""
        Me.rdoFine.TransparentBackground = True
        Me.rdoFine.UnitNo = -1
        Me.rdoFine.Value = 1
        '
        'rdoNormal
        '
        Me.rdoNormal.Checked = True
        Me.rdoNormal.DataIdent = "mode"
        Me.rdoNormal.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoNormal.Location = New System.Drawing.Point(143, 53)
        Me.rdoNormal.Name = "rdoNormal"
        Me.rdoNormal.RefreshWindow = Me.imgMain
        Me.rdoNormal.Size = New System.Drawing.Size(82, 18)
        Me.rdoNormal.TabIndex = 15
        Me.rdoNormal.TabStop = False
        Me.rdoNormal.Text = "標準"
        Me.rdoNormal.TextIdent = ""
        Me.rdoNormal.TransparentBackground = True
        Me.rdoNormal.UnitNo = -1
        Me.rdoNormal.Value = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(109, 84)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(9, 78)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(87, 16)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 12
        Me.LabelEx3.Text = "エッジ閾値 : "
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = ""
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'grpCountColor
        '
        Me.grpCountColor.Controls.Add(Me.rdoBlack)
        Me.grpCountColor.Controls.Add(Me.rdoWhite)
        Me.grpCountColor.FrameColor = System.Drawing.SystemColors.Control
        Me.grpCountColor.FrameWidth = 0
        Me.grpCountColor.Location = New System.Drawing.Point(139, 21)
        Me.grpCountColor.Name = "grpCountColor"
        Me.grpCountColor.Size = New System.Drawing.Size(176, 22)
        Me.grpCountColor.TextIdent = ""
        Me.grpCountColor.TitleColor = System.Drawing.Color.Black
        Me.grpCountColor.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 1.0!, System.Drawing.FontStyle.Regular)
        Me.grpCountColor.TitleText = ""
        Me.grpCountColor.TransparentBackground = True
        '
        'rdoBlack
        '
        Me.rdoBlack.Checked = True
        Me.rdoBlack.DataIdent = "countColor"
        Me.rdoBlack.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoBlack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoBlack.Location = New System.Drawing.Point(88, 3)
        Me.rdoBlack.Name = "rdoBlack"
        Me.rdoBlack.RefreshWindow = Me.imgMain
        Me.rdoBlack.Size = New System.Drawing.Size(70, 18)
        Me.rdoBlack.TabIndex = 15
        Me.rdoBlack.TabStop = False
        Me.rdoBlack.Text = "黒"
        Me.rdoBlack.TextIdent = ""
        Me.rdoBlack.TransparentBackground = True
        Me.rdoBlack.UnitNo = -1
        Me.rdoBlack.Value = 1
        '
        'rdoWhite
        '
        Me.rdoWhite.Checked = True
        Me.rdoWhite.DataIdent = "countColor"
        Me.rdoWhite.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoWhite.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoWhite.Location = New System.Drawing.Point(4, 3)
        Me.rdoWhite.Name = "rdoWhite"
        Me.rdoWhite.RefreshWindow = Me.imgMain
        Me.rdoWhite.Size = New System.Drawing.Size(78, 18)
        Me.rdoWhite.TabIndex = 14
        Me.rdoWhite.TabStop = False
        Me.rdoWhite.Text = "白"
        Me.rdoWhite.TextIdent = ""
        Me.rdoWhite.TransparentBackground = True
        Me.rdoWhite.UnitNo = -1
        Me.rdoWhite.Value = 0
        '
        'LabelEx7
        '
        Me.LabelEx7.DataIdent = ""
        Me.LabelEx7.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx7.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(122, 16)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 10
        Me.LabelEx7.Text = "カウント対象色 : "
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx7.TextIdent = ""
        Me.LabelEx7.TransparentBackground = True
        Me.LabelEx7.UnitNo = -1
        '
        'LabelEx8
        '
        Me.LabelEx8.DataIdent = ""
        Me.LabelEx8.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx8.Location = New System.Drawing.Point(9, 53)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(88, 16)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 7
        Me.LabelEx8.Text = "モード : "
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = ""
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
        '
        'sldEdgeLevelMono
        '
        Me.sldEdgeLevelMono.DataIdent = "edgeLevel"
        Me.sldEdgeLevelMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldEdgeLevelMono.DecimalDigits = 0
        Me.sldEdgeLevelMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldEdgeLevelMono.Interval = 100
        Me.sldEdgeLevelMono.LargeChange = 10
        Me.sldEdgeLevelMono.Location = New System.Drawing.Point(17, 95)
        Me.sldEdgeLevelMono.MaxValue = 100
        Me.sldEdgeLevelMono.Measurement = 0
        Me.sldEdgeLevelMono.MinValue = 0
        Me.sldEdgeLevelMono.Name = "sldEdgeLevelMono"
        Me.sldEdgeLevelMono.PushMargin = 500
        Me.sldEdgeLevelMono.RefreshWindow = Nothing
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
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.valNoiseWidthMono)
        Me.GroupPanel2.Controls.Add(Me.lblNoiseWidthMono)
        Me.GroupPanel2.Controls.Add(Me.PictureBox2)
        Me.GroupPanel2.Controls.Add(Me.LabelEx4)
        Me.GroupPanel2.Controls.Add(Me.sldNoiseLevelMono)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 2
        Me.GroupPanel2.Location = New System.Drawing.Point(13, 167)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(341, 129)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = "ノイズ除去"
        Me.GroupPanel2.TransparentBackground = False
        '
        'valNoiseWidthMono
        '
        Me.valNoiseWidthMono.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valNoiseWidthMono.DataIdent = "noiseWidth"
        Me.valNoiseWidthMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valNoiseWidthMono.DecimalDigits = 0
        Me.valNoiseWidthMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valNoiseWidthMono.Interval = 100
        Me.valNoiseWidthMono.Location = New System.Drawing.Point(178, 90)
        Me.valNoiseWidthMono.MaxValue = 640.0R
        Me.valNoiseWidthMono.MinValue = 0.0R
        Me.valNoiseWidthMono.Name = "valNoiseWidthMono"
        Me.valNoiseWidthMono.PushChange = 1.0R
        Me.valNoiseWidthMono.PushMargin = 500
        Me.valNoiseWidthMono.RefreshWindow = Nothing
        Me.valNoiseWidthMono.Size = New System.Drawing.Size(148, 25)
        Me.valNoiseWidthMono.StopChangeEvent = True
        Me.valNoiseWidthMono.TabIndex = 45
        Me.valNoiseWidthMono.Text = "ValueSetControl1"
        Me.valNoiseWidthMono.TextIdent = ""
        Me.valNoiseWidthMono.TransparentBackground = True
        Me.valNoiseWidthMono.UnitNo = -1
        Me.valNoiseWidthMono.Value = 8.0R
        '
        'lblNoiseWidthMono
        '
        Me.lblNoiseWidthMono.DataIdent = ""
        Me.lblNoiseWidthMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNoiseWidthMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNoiseWidthMono.Location = New System.Drawing.Point(9, 96)
        Me.lblNoiseWidthMono.Name = "lblNoiseWidthMono"
        Me.lblNoiseWidthMono.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNoiseWidthMono.RefreshWindow = Nothing
        Me.lblNoiseWidthMono.Size = New System.Drawing.Size(122, 16)
        Me.lblNoiseWidthMono.StopChangeEvent = True
        Me.lblNoiseWidthMono.TabIndex = 43
        Me.lblNoiseWidthMono.Text = "ノイズ幅 : "
        Me.lblNoiseWidthMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNoiseWidthMono.TextIdent = ""
        Me.lblNoiseWidthMono.TransparentBackground = True
        Me.lblNoiseWidthMono.UnitNo = -1
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(107, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(92, 16)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 42
        Me.LabelEx4.Text = "ノイズ閾値 : "
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'sldNoiseLevelMono
        '
        Me.sldNoiseLevelMono.DataIdent = "noiseLevel"
        Me.sldNoiseLevelMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldNoiseLevelMono.DecimalDigits = 0
        Me.sldNoiseLevelMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldNoiseLevelMono.Interval = 100
        Me.sldNoiseLevelMono.LargeChange = 10
        Me.sldNoiseLevelMono.Location = New System.Drawing.Point(15, 44)
        Me.sldNoiseLevelMono.MaxValue = 255
        Me.sldNoiseLevelMono.Measurement = 0
        Me.sldNoiseLevelMono.MinValue = 0
        Me.sldNoiseLevelMono.Name = "sldNoiseLevelMono"
        Me.sldNoiseLevelMono.PushMargin = 500
        Me.sldNoiseLevelMono.RefreshWindow = Nothing
        Me.sldNoiseLevelMono.Size = New System.Drawing.Size(311, 45)
        Me.sldNoiseLevelMono.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldNoiseLevelMono.SmallChange = 1
        Me.sldNoiseLevelMono.StopChangeEvent = True
        Me.sldNoiseLevelMono.TabIndex = 2
        Me.sldNoiseLevelMono.TabStop = False
        Me.sldNoiseLevelMono.Text = "SliderSet2"
        Me.sldNoiseLevelMono.TextIdent = ""
        Me.sldNoiseLevelMono.TickFrequency = 55
        Me.sldNoiseLevelMono.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldNoiseLevelMono.Title = ""
        Me.sldNoiseLevelMono.TrackBarOnly = False
        Me.sldNoiseLevelMono.TransparentBackground = True
        Me.sldNoiseLevelMono.UnitNo = -1
        '
        'tabMenu5
        '
        Me.tabMenu5.Controls.Add(Me.coorsetCalibration)
        Me.tabMenu5.Controls.Add(Me.grpTotalJudge)
        Me.tabMenu5.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu5.Name = "tabMenu5"
        Me.tabMenu5.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu5.Tag = ""
        Me.tabMenu5.Text = "出力パラメータ"
        '
        'coorsetCalibration
        '
        Me.coorsetCalibration.CalibrationMode = 0
        Me.coorsetCalibration.CalibrationModeSupport = False
        Me.coorsetCalibration.CoordinateData = 0
        Me.coorsetCalibration.DataIdent = ""
        Me.coorsetCalibration.DataIdentCalibrationMode = "calibration"
        Me.coorsetCalibration.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetCalibration.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetCalibration.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetCalibration.Location = New System.Drawing.Point(13, 15)
        Me.coorsetCalibration.Name = "coorsetCalibration"
        Me.coorsetCalibration.RefreshWindow = Nothing
        Me.coorsetCalibration.ScrollMode = 0
        Me.coorsetCalibration.ScrollModeSupport = False
        Me.coorsetCalibration.Size = New System.Drawing.Size(341, 145)
        Me.coorsetCalibration.StopChangeEvent = True
        Me.coorsetCalibration.TabIndex = 9
        Me.coorsetCalibration.TextIdent = ""
        Me.coorsetCalibration.TransparentBackground = True
        Me.coorsetCalibration.UnitNo = -1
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
        Me.rdoUndo.Location = New System.Drawing.Point(198, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(64, 18)
        Me.rdoUndo.TabIndex = 16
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
        Me.rdoDo.Size = New System.Drawing.Size(58, 18)
        Me.rdoDo.TabIndex = 15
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
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Name = "NormalForm"
        Me.tcNormal.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.grpEdgeColorSelect.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.grpProfile.ResumeLayout(False)
        Me.grpJudge.ResumeLayout(False)
        Me.grpParameter.ResumeLayout(False)
        Me.tabMenu4.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.grpParameter2.ResumeLayout(False)
        Me.grpCountColor.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.tabMenu5.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
