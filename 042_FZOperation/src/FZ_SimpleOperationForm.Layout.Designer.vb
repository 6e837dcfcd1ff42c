Partial Class FZ_SimpleOperationForm
    Inherits FZ_Main.FZ_MainForm

#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FZ_SimpleOperationForm))
        Me.gplPanel0 = New FZ_CustomControl.GroupPanel
        Me.btnPanel0 = New FZ_CustomControl.ImageButton
        Me.gplPanel1 = New FZ_CustomControl.GroupPanel
        Me.pnlFlow = New System.Windows.Forms.Panel
        Me.btnPanel1 = New FZ_CustomControl.ImageButton
        Me.gplPanel2 = New FZ_CustomControl.GroupPanel
        Me.pnlDetailResult = New System.Windows.Forms.Panel
        Me.btnPanel2 = New FZ_CustomControl.ImageButton
        Me.gplPanel3 = New FZ_CustomControl.GroupPanel
        Me.ipnlStep = New FZ_CustomControl.ImagePanel
        Me.lblImgMode = New FZ_CustomControl.LabelEx
        Me.lblImageModeMsg = New FZ_CustomControl.LabelEx
        Me.lblImgLayout = New FZ_CustomControl.LabelEx
        Me.btnPanel3 = New FZ_CustomControl.ImageButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.lblActiveViewNo = New FZ_CustomControl.LabelEx
        Me.rdoPositionOff = New System.Windows.Forms.RadioButton
        Me.rdoPositionOn = New System.Windows.Forms.RadioButton
        Me.lblActiveView = New FZ_CustomControl.LabelEx
        Me.lblPosition = New FZ_CustomControl.LabelEx
        Me.lblSubImageMsg = New FZ_CustomControl.LabelEx
        Me.cmbSubImage = New FZ_Main.FZ_ComboBox
        Me.chkApplyAll = New System.Windows.Forms.CheckBox
        Me.cmbDispNum = New FZ_Main.FZ_ComboBox
        Me.gplPanel4 = New FZ_CustomControl.GroupPanel
        Me.btnCallExt_base = New FZ_CustomControl.ImageButton
        Me.btnPanel4 = New FZ_CustomControl.ImageButton
        Me.btnPanelCtrl = New FZ_CustomControl.ImageButton
        Me.pnlImageWindow = New FZ_CustomControl.ImagePanel
        Me.pnlStatus = New FZ_CustomControl.ImagePanel
        Me.lblPLCError = New FZ_CustomControl.LabelEx
        Me.lblLogError = New FZ_CustomControl.LabelEx
        Me.lblImageMode2 = New FZ_CustomControl.LabelEx
        Me.lblImageMode1 = New FZ_CustomControl.LabelEx
        Me.lblImageMode3 = New FZ_CustomControl.LabelEx
        Me.lblImageMode = New FZ_CustomControl.LabelEx
        Me.lblScene = New FZ_CustomControl.LabelEx
        Me.lblSceneGroup = New FZ_CustomControl.LabelEx
        Me.lblOperatingMsg = New FZ_CustomControl.LabelEx
        Me.ImageList1 = New System.Windows.Forms.ImageList
        Me.ImageList2 = New System.Windows.Forms.ImageList
        Me.pnlForm = New System.Windows.Forms.Panel
        Me.ImagePanel1 = New FZ_CustomControl.ImagePanel
        Me.iplPanel = New FZ_CustomControl.ImagePanel
        Me.MeasureInit1 = New FZ_PanDAForm.MeasureInit
        Me.ButtonImageList = New System.Windows.Forms.ImageList
        Me.ErrorProc1 = New FZ_PanDAForm.ErrorProc
        Me.scdSYSSAVE = New FZ_PanDAForm.SerialCommand
        Me.scdSYSLOAD = New FZ_PanDAForm.SerialCommand
        Me.scdDATASAVE = New FZ_PanDAForm.SerialCommand
        Me.scdBKDSAVE = New FZ_PanDAForm.SerialCommand
        Me.scdBKDLOAD = New FZ_PanDAForm.SerialCommand
        Me.scdDISPCOND = New FZ_PanDAForm.SerialCommand
        Me.scdSCRSWITCH = New FZ_PanDAForm.SerialCommand
        Me.timLogging = New System.Windows.Forms.Timer
        Me.timPolling = New System.Windows.Forms.Timer
        Me.MeasureDisp1 = New FZ_PanDAForm.MeasureDisp
        Me.timPLCLinkError = New System.Windows.Forms.Timer
        Me.gplPanel0.SuspendLayout()
        Me.gplPanel1.SuspendLayout()
        Me.gplPanel2.SuspendLayout()
        Me.gplPanel3.SuspendLayout()
        Me.ipnlStep.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.gplPanel4.SuspendLayout()
        Me.pnlStatus.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'gplPanel0
        '
        Me.gplPanel0.Controls.Add(Me.btnPanel0)
        Me.gplPanel0.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel0.FrameWidth = 0
        Me.gplPanel0.Location = New System.Drawing.Point(747, 0)
        Me.gplPanel0.Name = "gplPanel0"
        Me.gplPanel0.Size = New System.Drawing.Size(275, 50)
        Me.gplPanel0.TextIdent = ""
        Me.gplPanel0.TitleColor = System.Drawing.Color.Black
        Me.gplPanel0.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel0.TitleText = ""
        Me.gplPanel0.TransparentBackground = False
        '
        'btnPanel0
        '
        Me.btnPanel0.BorderColor = System.Drawing.Color.Empty
        Me.btnPanel0.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPanel0.DataIdent = ""
        Me.btnPanel0.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPanel0.DropDownMenu = Nothing
        Me.btnPanel0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPanel0.ForeColor = System.Drawing.Color.LightGray
        Me.btnPanel0.Icon = Nothing
        Me.btnPanel0.IconDisabled = Nothing
        Me.btnPanel0.ImageDisabled = Nothing
        Me.btnPanel0.ImageEnabledOFF = CType(resources.GetObject("btnPanel0.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPanel0.ImageEnabledON = CType(resources.GetObject("btnPanel0.ImageEnabledON"), System.Drawing.Image)
        Me.btnPanel0.Location = New System.Drawing.Point(0, 0)
        Me.btnPanel0.Name = "btnPanel0"
        Me.btnPanel0.RefreshWindow = Nothing
        Me.btnPanel0.Size = New System.Drawing.Size(250, 20)
        Me.btnPanel0.StopChangeEvent = True
        Me.btnPanel0.TabIndex = 11
        Me.btnPanel0.Text = "Preview"
        Me.btnPanel0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel0.TextIdent = ""
        Me.btnPanel0.TransparentBackground = False
        Me.btnPanel0.UnitNo = -1
        '
        'gplPanel1
        '
        Me.gplPanel1.Controls.Add(Me.pnlFlow)
        Me.gplPanel1.Controls.Add(Me.btnPanel1)
        Me.gplPanel1.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel1.FrameWidth = 0
        Me.gplPanel1.Location = New System.Drawing.Point(747, 59)
        Me.gplPanel1.Name = "gplPanel1"
        Me.gplPanel1.Size = New System.Drawing.Size(275, 94)
        Me.gplPanel1.TextIdent = ""
        Me.gplPanel1.TitleColor = System.Drawing.Color.Black
        Me.gplPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel1.TitleText = ""
        Me.gplPanel1.TransparentBackground = False
        '
        'pnlFlow
        '
        Me.pnlFlow.Location = New System.Drawing.Point(0, 20)
        Me.pnlFlow.Name = "pnlFlow"
        Me.pnlFlow.Size = New System.Drawing.Size(275, 60)
        '
        'btnPanel1
        '
        Me.btnPanel1.BorderColor = System.Drawing.Color.Empty
        Me.btnPanel1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPanel1.DataIdent = ""
        Me.btnPanel1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPanel1.DropDownMenu = Nothing
        Me.btnPanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPanel1.ForeColor = System.Drawing.Color.LightGray
        Me.btnPanel1.Icon = Nothing
        Me.btnPanel1.IconDisabled = Nothing
        Me.btnPanel1.ImageDisabled = Nothing
        Me.btnPanel1.ImageEnabledOFF = CType(resources.GetObject("btnPanel1.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPanel1.ImageEnabledON = CType(resources.GetObject("btnPanel1.ImageEnabledON"), System.Drawing.Image)
        Me.btnPanel1.Location = New System.Drawing.Point(0, 0)
        Me.btnPanel1.Name = "btnPanel1"
        Me.btnPanel1.RefreshWindow = Nothing
        Me.btnPanel1.Size = New System.Drawing.Size(250, 20)
        Me.btnPanel1.StopChangeEvent = True
        Me.btnPanel1.TabIndex = 12
        Me.btnPanel1.Text = "Flow"
        Me.btnPanel1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel1.TextIdent = ""
        Me.btnPanel1.TransparentBackground = False
        Me.btnPanel1.UnitNo = -1
        '
        'gplPanel2
        '
        Me.gplPanel2.Controls.Add(Me.pnlDetailResult)
        Me.gplPanel2.Controls.Add(Me.btnPanel2)
        Me.gplPanel2.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel2.FrameWidth = 0
        Me.gplPanel2.Location = New System.Drawing.Point(747, 159)
        Me.gplPanel2.Name = "gplPanel2"
        Me.gplPanel2.Size = New System.Drawing.Size(275, 100)
        Me.gplPanel2.TextIdent = ""
        Me.gplPanel2.TitleColor = System.Drawing.Color.Black
        Me.gplPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel2.TitleText = ""
        Me.gplPanel2.TransparentBackground = False
        '
        'pnlDetailResult
        '
        Me.pnlDetailResult.AutoScroll = True
        Me.pnlDetailResult.BackColor = System.Drawing.Color.White
        Me.pnlDetailResult.Location = New System.Drawing.Point(0, 20)
        Me.pnlDetailResult.Name = "pnlDetailResult"
        Me.pnlDetailResult.Size = New System.Drawing.Size(250, 50)
        '
        'btnPanel2
        '
        Me.btnPanel2.BorderColor = System.Drawing.Color.Empty
        Me.btnPanel2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPanel2.DataIdent = ""
        Me.btnPanel2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPanel2.DropDownMenu = Nothing
        Me.btnPanel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPanel2.ForeColor = System.Drawing.Color.LightGray
        Me.btnPanel2.Icon = Nothing
        Me.btnPanel2.IconDisabled = Nothing
        Me.btnPanel2.ImageDisabled = Nothing
        Me.btnPanel2.ImageEnabledOFF = CType(resources.GetObject("btnPanel2.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPanel2.ImageEnabledON = CType(resources.GetObject("btnPanel2.ImageEnabledON"), System.Drawing.Image)
        Me.btnPanel2.Location = New System.Drawing.Point(0, 0)
        Me.btnPanel2.Name = "btnPanel2"
        Me.btnPanel2.RefreshWindow = Nothing
        Me.btnPanel2.Size = New System.Drawing.Size(250, 20)
        Me.btnPanel2.StopChangeEvent = True
        Me.btnPanel2.TabIndex = 12
        Me.btnPanel2.Text = "Detail result"
        Me.btnPanel2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel2.TextIdent = ""
        Me.btnPanel2.TransparentBackground = False
        Me.btnPanel2.UnitNo = -1
        '
        'gplPanel3
        '
        Me.gplPanel3.BackColor = System.Drawing.Color.White
        Me.gplPanel3.Controls.Add(Me.ipnlStep)
        Me.gplPanel3.Controls.Add(Me.lblImageModeMsg)
        Me.gplPanel3.Controls.Add(Me.lblImgLayout)
        Me.gplPanel3.Controls.Add(Me.btnPanel3)
        Me.gplPanel3.Controls.Add(Me.Panel2)
        Me.gplPanel3.Controls.Add(Me.cmbDispNum)
        Me.gplPanel3.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel3.FrameWidth = 0
        Me.gplPanel3.Location = New System.Drawing.Point(747, 265)
        Me.gplPanel3.Name = "gplPanel3"
        Me.gplPanel3.Size = New System.Drawing.Size(275, 200)
        Me.gplPanel3.TextIdent = ""
        Me.gplPanel3.TitleColor = System.Drawing.Color.Black
        Me.gplPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel3.TitleText = ""
        Me.gplPanel3.TransparentBackground = False
        '
        'ipnlStep
        '
        Me.ipnlStep.BackColor = System.Drawing.Color.White
        Me.ipnlStep.BorderColor = System.Drawing.Color.Black
        Me.ipnlStep.Controls.Add(Me.lblImgMode)
        Me.ipnlStep.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.ipnlStep.Location = New System.Drawing.Point(120, 50)
        Me.ipnlStep.Name = "ipnlStep"
        Me.ipnlStep.PanelImage = Nothing
        Me.ipnlStep.Size = New System.Drawing.Size(140, 22)
        Me.ipnlStep.TransparentBackground = False
        '
        'lblImgMode
        '
        Me.lblImgMode.DataIdent = ""
        Me.lblImgMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImgMode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblImgMode.Location = New System.Drawing.Point(0, 2)
        Me.lblImgMode.Name = "lblImgMode"
        Me.lblImgMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImgMode.RefreshWindow = Nothing
        Me.lblImgMode.Size = New System.Drawing.Size(140, 20)
        Me.lblImgMode.StopChangeEvent = True
        Me.lblImgMode.TabIndex = 0
        Me.lblImgMode.Text = "ImageMode"
        Me.lblImgMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImgMode.TextIdent = ""
        Me.lblImgMode.TransparentBackground = True
        Me.lblImgMode.UnitNo = -1
        '
        'lblImageModeMsg
        '
        Me.lblImageModeMsg.DataIdent = ""
        Me.lblImageModeMsg.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageModeMsg.Location = New System.Drawing.Point(10, 50)
        Me.lblImageModeMsg.Name = "lblImageModeMsg"
        Me.lblImageModeMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageModeMsg.RefreshWindow = Nothing
        Me.lblImageModeMsg.Size = New System.Drawing.Size(100, 22)
        Me.lblImageModeMsg.StopChangeEvent = True
        Me.lblImageModeMsg.TabIndex = 30
        Me.lblImageModeMsg.Text = "Image mode:"
        Me.lblImageModeMsg.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageModeMsg.TextIdent = ""
        Me.lblImageModeMsg.TransparentBackground = True
        Me.lblImageModeMsg.UnitNo = -1
        '
        'lblImgLayout
        '
        Me.lblImgLayout.DataIdent = ""
        Me.lblImgLayout.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImgLayout.Location = New System.Drawing.Point(10, PNL_LOCKBTN_WIDTH)
        Me.lblImgLayout.Name = "lblImgLayout"
        Me.lblImgLayout.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImgLayout.RefreshWindow = Nothing
        Me.lblImgLayout.Size = New System.Drawing.Size(100, 22)
        Me.lblImgLayout.StopChangeEvent = True
        Me.lblImgLayout.TabIndex = 33
        Me.lblImgLayout.Text = "Image layout:"
        Me.lblImgLayout.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImgLayout.TextIdent = ""
        Me.lblImgLayout.TransparentBackground = True
        Me.lblImgLayout.UnitNo = -1
        '
        'btnPanel3
        '
        Me.btnPanel3.BorderColor = System.Drawing.Color.Empty
        Me.btnPanel3.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPanel3.DataIdent = ""
        Me.btnPanel3.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPanel3.DropDownMenu = Nothing
        Me.btnPanel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPanel3.ForeColor = System.Drawing.Color.LightGray
        Me.btnPanel3.Icon = Nothing
        Me.btnPanel3.IconDisabled = Nothing
        Me.btnPanel3.ImageDisabled = Nothing
        Me.btnPanel3.ImageEnabledOFF = CType(resources.GetObject("btnPanel3.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPanel3.ImageEnabledON = CType(resources.GetObject("btnPanel3.ImageEnabledON"), System.Drawing.Image)
        Me.btnPanel3.Location = New System.Drawing.Point(0, 0)
        Me.btnPanel3.Name = "btnPanel3"
        Me.btnPanel3.RefreshWindow = Nothing
        Me.btnPanel3.Size = New System.Drawing.Size(250, 20)
        Me.btnPanel3.StopChangeEvent = True
        Me.btnPanel3.TabIndex = 31
        Me.btnPanel3.Text = "Image view setting"
        Me.btnPanel3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel3.TextIdent = ""
        Me.btnPanel3.TransparentBackground = False
        Me.btnPanel3.UnitNo = -1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.GroupPanel1)
        Me.Panel2.Controls.Add(Me.chkApplyAll)
        Me.Panel2.Location = New System.Drawing.Point(0, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(275, 120)
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.lblActiveViewNo)
        Me.GroupPanel1.Controls.Add(Me.rdoPositionOff)
        Me.GroupPanel1.Controls.Add(Me.rdoPositionOn)
        Me.GroupPanel1.Controls.Add(Me.lblActiveView)
        Me.GroupPanel1.Controls.Add(Me.lblPosition)
        Me.GroupPanel1.Controls.Add(Me.lblSubImageMsg)
        Me.GroupPanel1.Controls.Add(Me.cmbSubImage)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(5, 10)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(265, 100)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'lblActiveViewNo
        '
        Me.lblActiveViewNo.DataIdent = ""
        Me.lblActiveViewNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblActiveViewNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblActiveViewNo.Location = New System.Drawing.Point(115, 10)
        Me.lblActiveViewNo.Name = "lblActiveViewNo"
        Me.lblActiveViewNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblActiveViewNo.RefreshWindow = Nothing
        Me.lblActiveViewNo.Size = New System.Drawing.Size(140, 20)
        Me.lblActiveViewNo.StopChangeEvent = True
        Me.lblActiveViewNo.TabIndex = 28
        Me.lblActiveViewNo.Text = "View No. 1"
        Me.lblActiveViewNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblActiveViewNo.TextIdent = ""
        Me.lblActiveViewNo.TransparentBackground = True
        Me.lblActiveViewNo.UnitNo = -1
        '
        'rdoPositionOff
        '
        Me.rdoPositionOff.Checked = True
        Me.rdoPositionOff.Location = New System.Drawing.Point(190, 35)
        Me.rdoPositionOff.Name = "rdoPositionOff"
        Me.rdoPositionOff.Size = New System.Drawing.Size(60, 20)
        Me.rdoPositionOff.TabIndex = 17
        Me.rdoPositionOff.Text = "OFF"
        '
        'rdoPositionOn
        '
        Me.rdoPositionOn.Location = New System.Drawing.Point(120, 35)
        Me.rdoPositionOn.Name = "rdoPositionOn"
        Me.rdoPositionOn.Size = New System.Drawing.Size(60, 20)
        Me.rdoPositionOn.TabIndex = 16
        Me.rdoPositionOn.TabStop = False
        Me.rdoPositionOn.Text = "ON"
        '
        'lblActiveView
        '
        Me.lblActiveView.DataIdent = ""
        Me.lblActiveView.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblActiveView.Location = New System.Drawing.Point(5, 10)
        Me.lblActiveView.Name = "lblActiveView"
        Me.lblActiveView.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblActiveView.RefreshWindow = Nothing
        Me.lblActiveView.Size = New System.Drawing.Size(100, 22)
        Me.lblActiveView.StopChangeEvent = True
        Me.lblActiveView.TabIndex = 27
        Me.lblActiveView.Text = "Active view"
        Me.lblActiveView.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblActiveView.TextIdent = ""
        Me.lblActiveView.TransparentBackground = True
        Me.lblActiveView.UnitNo = -1
        '
        'lblPosition
        '
        Me.lblPosition.DataIdent = ""
        Me.lblPosition.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPosition.Location = New System.Drawing.Point(5, 35)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPosition.RefreshWindow = Nothing
        Me.lblPosition.Size = New System.Drawing.Size(100, 22)
        Me.lblPosition.StopChangeEvent = True
        Me.lblPosition.TabIndex = 15
        Me.lblPosition.Text = "Position:"
        Me.lblPosition.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPosition.TextIdent = ""
        Me.lblPosition.TransparentBackground = True
        Me.lblPosition.UnitNo = -1
        '
        'lblSubImageMsg
        '
        Me.lblSubImageMsg.DataIdent = ""
        Me.lblSubImageMsg.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSubImageMsg.Location = New System.Drawing.Point(5, 60)
        Me.lblSubImageMsg.Name = "lblSubImageMsg"
        Me.lblSubImageMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSubImageMsg.RefreshWindow = Nothing
        Me.lblSubImageMsg.Size = New System.Drawing.Size(100, 22)
        Me.lblSubImageMsg.StopChangeEvent = True
        Me.lblSubImageMsg.TabIndex = 14
        Me.lblSubImageMsg.Text = "Sub image No:"
        Me.lblSubImageMsg.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSubImageMsg.TextIdent = ""
        Me.lblSubImageMsg.TransparentBackground = True
        Me.lblSubImageMsg.UnitNo = -1
        '
        'cmbSubImage
        '
        Me.cmbSubImage.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbSubImage.Location = New System.Drawing.Point(115, 60)
        Me.cmbSubImage.Name = "cmbSubImage"
        Me.cmbSubImage.Size = New System.Drawing.Size(140, 22)
        Me.cmbSubImage.TabIndex = 13
        '
        'chkApplyAll
        '
        Me.chkApplyAll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkApplyAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkApplyAll.Location = New System.Drawing.Point(117, 31)
        Me.chkApplyAll.Name = "chkApplyAll"
        Me.chkApplyAll.Size = New System.Drawing.Size(137, 20)
        Me.chkApplyAll.TabIndex = 1
        Me.chkApplyAll.Text = "全画面に適用する"
        Me.chkApplyAll.Visible = False
        '
        'cmbDispNum
        '
        Me.cmbDispNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDispNum.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbDispNum.Location = New System.Drawing.Point(120, PNL_LOCKBTN_WIDTH)
        Me.cmbDispNum.Name = "cmbDispNum"
        Me.cmbDispNum.Size = New System.Drawing.Size(140, 22)
        Me.cmbDispNum.TabIndex = 28
        '
        'gplPanel4
        '
        Me.gplPanel4.BackColor = System.Drawing.Color.White
        Me.gplPanel4.Controls.Add(Me.btnCallExt_base)
        Me.gplPanel4.Controls.Add(Me.btnPanel4)
        Me.gplPanel4.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel4.FrameWidth = 0
        Me.gplPanel4.Location = New System.Drawing.Point(747, 535)
        Me.gplPanel4.Name = "gplPanel4"
        Me.gplPanel4.Size = New System.Drawing.Size(275, 163)
        Me.gplPanel4.TextIdent = ""
        Me.gplPanel4.TitleColor = System.Drawing.Color.Black
        Me.gplPanel4.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel4.TitleText = ""
        Me.gplPanel4.TransparentBackground = False
        '
        'btnCallExt_base
        '
        Me.btnCallExt_base.BorderColor = System.Drawing.Color.Empty
        Me.btnCallExt_base.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnCallExt_base.DataIdent = ""
        Me.btnCallExt_base.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnCallExt_base.DropDownMenu = Nothing
        Me.btnCallExt_base.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCallExt_base.Icon = Nothing
        Me.btnCallExt_base.IconDisabled = Nothing
        Me.btnCallExt_base.ImageDisabled = Nothing
        Me.btnCallExt_base.ImageEnabledOFF = CType(resources.GetObject("btnCallExt_base.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCallExt_base.ImageEnabledON = CType(resources.GetObject("btnCallExt_base.ImageEnabledON"), System.Drawing.Image)
        Me.btnCallExt_base.Location = New System.Drawing.Point(19, PNL_LOCKBTN_WIDTH)
        Me.btnCallExt_base.Name = "btnCallExt_base"
        Me.btnCallExt_base.RefreshWindow = Nothing
        Me.btnCallExt_base.Size = New System.Drawing.Size(240, 20)
        Me.btnCallExt_base.StopChangeEvent = True
        Me.btnCallExt_base.TabIndex = 14
        Me.btnCallExt_base.Text = "Switch to adjustment mode"
        Me.btnCallExt_base.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCallExt_base.TextIdent = ""
        Me.btnCallExt_base.TransparentBackground = False
        Me.btnCallExt_base.UnitNo = -1
        Me.btnCallExt_base.Visible = False
        '
        'btnPanel4
        '
        Me.btnPanel4.BorderColor = System.Drawing.Color.Empty
        Me.btnPanel4.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPanel4.DataIdent = ""
        Me.btnPanel4.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPanel4.DropDownMenu = Nothing
        Me.btnPanel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPanel4.ForeColor = System.Drawing.Color.LightGray
        Me.btnPanel4.Icon = Nothing
        Me.btnPanel4.IconDisabled = Nothing
        Me.btnPanel4.ImageDisabled = Nothing
        Me.btnPanel4.ImageEnabledOFF = CType(resources.GetObject("btnPanel4.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPanel4.ImageEnabledON = CType(resources.GetObject("btnPanel4.ImageEnabledON"), System.Drawing.Image)
        Me.btnPanel4.Location = New System.Drawing.Point(0, 0)
        Me.btnPanel4.Name = "btnPanel4"
        Me.btnPanel4.RefreshWindow = Nothing
        Me.btnPanel4.Size = New System.Drawing.Size(250, 20)
        Me.btnPanel4.StopChangeEvent = True
        Me.btnPanel4.TabIndex = 12
        Me.btnPanel4.Text = "Adjustment"
        Me.btnPanel4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel4.TextIdent = ""
        Me.btnPanel4.TransparentBackground = False
        Me.btnPanel4.UnitNo = -1
        '
        'btnPanelCtrl
        '
        Me.btnPanelCtrl.BorderColor = System.Drawing.Color.Empty
        Me.btnPanelCtrl.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPanelCtrl.DataIdent = ""
        Me.btnPanelCtrl.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPanelCtrl.DropDownMenu = Nothing
        Me.btnPanelCtrl.Icon = Nothing
        Me.btnPanelCtrl.IconDisabled = Nothing
        Me.btnPanelCtrl.ImageDisabled = Nothing
        Me.btnPanelCtrl.ImageEnabledOFF = CType(resources.GetObject("btnPanelCtrl.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPanelCtrl.ImageEnabledON = CType(resources.GetObject("btnPanelCtrl.ImageEnabledON"), System.Drawing.Image)
        Me.btnPanelCtrl.Location = New System.Drawing.Point(732, 0)
        Me.btnPanelCtrl.Name = "btnPanelCtrl"
        Me.btnPanelCtrl.RefreshWindow = Nothing
        Me.btnPanelCtrl.Size = New System.Drawing.Size(20, 700)
        Me.btnPanelCtrl.StopChangeEvent = True
        Me.btnPanelCtrl.TabIndex = 5
        Me.btnPanelCtrl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPanelCtrl.TextIdent = ""
        Me.btnPanelCtrl.TransparentBackground = False
        Me.btnPanelCtrl.UnitNo = -1
        '
        'pnlImageWindow
        '
        Me.pnlImageWindow.BackColor = System.Drawing.Color.White
        Me.pnlImageWindow.BorderColor = System.Drawing.Color.Empty
        Me.pnlImageWindow.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.pnlImageWindow.Location = New System.Drawing.Point(13, 80)
        Me.pnlImageWindow.Name = "pnlImageWindow"
        Me.pnlImageWindow.PanelImage = Nothing
        Me.pnlImageWindow.Size = New System.Drawing.Size(PNL_OFFSET_X, 663)
        Me.pnlImageWindow.TransparentBackground = False
        '
        'pnlStatus
        '
        Me.pnlStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlStatus.BorderColor = System.Drawing.Color.Empty
        Me.pnlStatus.Controls.Add(Me.lblPLCError)
        Me.pnlStatus.Controls.Add(Me.lblLogError)
        Me.pnlStatus.Controls.Add(Me.lblImageMode2)
        Me.pnlStatus.Controls.Add(Me.lblImageMode1)
        Me.pnlStatus.Controls.Add(Me.lblImageMode3)
        Me.pnlStatus.Controls.Add(Me.lblImageMode)
        Me.pnlStatus.Controls.Add(Me.lblScene)
        Me.pnlStatus.Controls.Add(Me.lblSceneGroup)
        Me.pnlStatus.Controls.Add(Me.lblOperatingMsg)
        Me.pnlStatus.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.pnlStatus.Location = New System.Drawing.Point(0, 0)
        Me.pnlStatus.Name = "pnlStatus"
        Me.pnlStatus.PanelImage = Nothing
        Me.pnlStatus.Size = New System.Drawing.Size(1024, 80)
        Me.pnlStatus.TransparentBackground = False
        '
        'lblPLCError
        '
        Me.lblPLCError.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPLCError.DataIdent = ""
        Me.lblPLCError.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPLCError.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular)
        Me.lblPLCError.ForeColor = System.Drawing.Color.Red
        Me.lblPLCError.Location = New System.Drawing.Point(370, 41)
        Me.lblPLCError.Name = "lblPLCError"
        Me.lblPLCError.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPLCError.RefreshWindow = Nothing
        Me.lblPLCError.Size = New System.Drawing.Size(170, 32)
        Me.lblPLCError.StopChangeEvent = True
        Me.lblPLCError.TabIndex = 5
        Me.lblPLCError.Text = "PLCリンクエラー"
        Me.lblPLCError.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPLCError.TextIdent = ""
        Me.lblPLCError.TransparentBackground = False
        Me.lblPLCError.UnitNo = -1
        Me.lblPLCError.Visible = False
        '
        'lblLogError
        '
        Me.lblLogError.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLogError.DataIdent = ""
        Me.lblLogError.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblLogError.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular)
        Me.lblLogError.ForeColor = System.Drawing.Color.Red
        Me.lblLogError.Location = New System.Drawing.Point(34, 41)
        Me.lblLogError.Name = "lblLogError"
        Me.lblLogError.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblLogError.RefreshWindow = Nothing
        Me.lblLogError.Size = New System.Drawing.Size(153, 32)
        Me.lblLogError.StopChangeEvent = True
        Me.lblLogError.TabIndex = 38
        Me.lblLogError.Text = "Logging error"
        Me.lblLogError.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblLogError.TextIdent = ""
        Me.lblLogError.TransparentBackground = False
        Me.lblLogError.UnitNo = -1
        Me.lblLogError.Visible = False
        '
        'lblImageMode2
        '
        Me.lblImageMode2.DataIdent = ""
        Me.lblImageMode2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageMode2.ForeColor = System.Drawing.Color.White
        Me.lblImageMode2.Location = New System.Drawing.Point(193, 43)
        Me.lblImageMode2.Name = "lblImageMode2"
        Me.lblImageMode2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageMode2.RefreshWindow = Nothing
        Me.lblImageMode2.Size = New System.Drawing.Size(172, 15)
        Me.lblImageMode2.StopChangeEvent = True
        Me.lblImageMode2.TabIndex = 36
        Me.lblImageMode2.Text = "Image mode:"
        Me.lblImageMode2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageMode2.TextIdent = ""
        Me.lblImageMode2.TransparentBackground = True
        Me.lblImageMode2.UnitNo = -1
        '
        'lblImageMode1
        '
        Me.lblImageMode1.DataIdent = ""
        Me.lblImageMode1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageMode1.ForeColor = System.Drawing.Color.White
        Me.lblImageMode1.Location = New System.Drawing.Point(193, 23)
        Me.lblImageMode1.Name = "lblImageMode1"
        Me.lblImageMode1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageMode1.RefreshWindow = Nothing
        Me.lblImageMode1.Size = New System.Drawing.Size(172, 15)
        Me.lblImageMode1.StopChangeEvent = True
        Me.lblImageMode1.TabIndex = 35
        Me.lblImageMode1.Text = "Image mode:"
        Me.lblImageMode1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageMode1.TextIdent = ""
        Me.lblImageMode1.TransparentBackground = True
        Me.lblImageMode1.UnitNo = -1
        '
        'lblImageMode3
        '
        Me.lblImageMode3.DataIdent = ""
        Me.lblImageMode3.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageMode3.ForeColor = System.Drawing.Color.White
        Me.lblImageMode3.Location = New System.Drawing.Point(193, 62)
        Me.lblImageMode3.Name = "lblImageMode3"
        Me.lblImageMode3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageMode3.RefreshWindow = Nothing
        Me.lblImageMode3.Size = New System.Drawing.Size(172, 15)
        Me.lblImageMode3.StopChangeEvent = True
        Me.lblImageMode3.TabIndex = 37
        Me.lblImageMode3.Text = "Image mode:"
        Me.lblImageMode3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageMode3.TextIdent = ""
        Me.lblImageMode3.TransparentBackground = True
        Me.lblImageMode3.UnitNo = -1
        '
        'lblImageMode
        '
        Me.lblImageMode.DataIdent = ""
        Me.lblImageMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageMode.ForeColor = System.Drawing.Color.White
        Me.lblImageMode.Location = New System.Drawing.Point(193, 3)
        Me.lblImageMode.Name = "lblImageMode"
        Me.lblImageMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageMode.RefreshWindow = Nothing
        Me.lblImageMode.Size = New System.Drawing.Size(172, 17)
        Me.lblImageMode.StopChangeEvent = True
        Me.lblImageMode.TabIndex = 34
        Me.lblImageMode.Text = "Image mode:"
        Me.lblImageMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageMode.TextIdent = ""
        Me.lblImageMode.TransparentBackground = True
        Me.lblImageMode.UnitNo = -1
        '
        'lblScene
        '
        Me.lblScene.DataIdent = ""
        Me.lblScene.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblScene.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular)
        Me.lblScene.ForeColor = System.Drawing.Color.White
        Me.lblScene.Location = New System.Drawing.Point(371, 41)
        Me.lblScene.Name = "lblScene"
        Me.lblScene.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScene.RefreshWindow = Nothing
        Me.lblScene.Size = New System.Drawing.Size(358, 32)
        Me.lblScene.StopChangeEvent = True
        Me.lblScene.TabIndex = 4
        Me.lblScene.Text = "0.Scene0"
        Me.lblScene.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblScene.TextIdent = ""
        Me.lblScene.TransparentBackground = True
        Me.lblScene.UnitNo = -1
        '
        'lblSceneGroup
        '
        Me.lblSceneGroup.DataIdent = ""
        Me.lblSceneGroup.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSceneGroup.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular)
        Me.lblSceneGroup.ForeColor = System.Drawing.Color.White
        Me.lblSceneGroup.Location = New System.Drawing.Point(371, 8)
        Me.lblSceneGroup.Name = "lblSceneGroup"
        Me.lblSceneGroup.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSceneGroup.RefreshWindow = Nothing
        Me.lblSceneGroup.Size = New System.Drawing.Size(358, 32)
        Me.lblSceneGroup.StopChangeEvent = True
        Me.lblSceneGroup.TabIndex = 3
        Me.lblSceneGroup.Text = "0.SceneGroup0"
        Me.lblSceneGroup.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSceneGroup.TextIdent = ""
        Me.lblSceneGroup.TransparentBackground = True
        Me.lblSceneGroup.UnitNo = -1
        '
        'lblOperatingMsg
        '
        Me.lblOperatingMsg.DataIdent = ""
        Me.lblOperatingMsg.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOperatingMsg.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular)
        Me.lblOperatingMsg.ForeColor = System.Drawing.Color.White
        Me.lblOperatingMsg.Location = New System.Drawing.Point(60, 8)
        Me.lblOperatingMsg.Name = "lblOperatingMsg"
        Me.lblOperatingMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblOperatingMsg.RefreshWindow = Nothing
        Me.lblOperatingMsg.Size = New System.Drawing.Size(127, 32)
        Me.lblOperatingMsg.StopChangeEvent = True
        Me.lblOperatingMsg.TabIndex = 1
        Me.lblOperatingMsg.Text = "Online"
        Me.lblOperatingMsg.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOperatingMsg.TextIdent = ""
        Me.lblOperatingMsg.TransparentBackground = True
        Me.lblOperatingMsg.UnitNo = -1
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(18, 10)
        Me.ImageList1.Images.Clear()
        Me.ImageList1.Images.Add(CType(resources.GetObject("resource"), System.Drawing.Image))
        Me.ImageList1.Images.Add(CType(resources.GetObject("resource1"), System.Drawing.Image))
        '
        'ImageList2
        '
        Me.ImageList2.ImageSize = New System.Drawing.Size(8, 10)
        Me.ImageList2.Images.Clear()
        Me.ImageList2.Images.Add(CType(resources.GetObject("resource2"), System.Drawing.Image))
        Me.ImageList2.Images.Add(CType(resources.GetObject("resource3"), System.Drawing.Image))
        '
        'pnlForm
        '
        Me.pnlForm.BackColor = System.Drawing.Color.White
        Me.pnlForm.Controls.Add(Me.ImagePanel1)
        Me.pnlForm.Controls.Add(Me.iplPanel)
        Me.pnlForm.Controls.Add(Me.btnPanelCtrl)
        Me.pnlForm.Controls.Add(Me.pnlImageWindow)
        Me.pnlForm.Controls.Add(Me.gplPanel0)
        Me.pnlForm.Controls.Add(Me.gplPanel1)
        Me.pnlForm.Controls.Add(Me.gplPanel4)
        Me.pnlForm.Controls.Add(Me.gplPanel2)
        Me.pnlForm.Controls.Add(Me.gplPanel3)
        Me.pnlForm.Controls.Add(Me.pnlStatus)
        Me.pnlForm.Location = New System.Drawing.Point(0, 0)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(1024, 768)
        '
        'ImagePanel1
        '
        Me.ImagePanel1.BackColor = System.Drawing.Color.White
        Me.ImagePanel1.BorderColor = System.Drawing.Color.Empty
        Me.ImagePanel1.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.ImagePanel1.Location = New System.Drawing.Point(0, 80)
        Me.ImagePanel1.Name = "ImagePanel1"
        Me.ImagePanel1.PanelImage = Nothing
        Me.ImagePanel1.Size = New System.Drawing.Size(15, 663)
        Me.ImagePanel1.TransparentBackground = False
        Me.ImagePanel1.Visible = False
        '
        'iplPanel
        '
        Me.iplPanel.BorderColor = System.Drawing.Color.Empty
        Me.iplPanel.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.iplPanel.Location = New System.Drawing.Point(757, 713)
        Me.iplPanel.Name = "iplPanel"
        Me.iplPanel.PanelImage = CType(resources.GetObject("iplPanel.PanelImage"), System.Drawing.Image)
        Me.iplPanel.Size = New System.Drawing.Size(224, 30)
        Me.iplPanel.TransparentBackground = False
        '
        'MeasureInit1
        '
        Me.MeasureInit1.userForm = Me
        '
        'ButtonImageList
        '
        Me.ButtonImageList.ImageSize = New System.Drawing.Size(256, 20)
        Me.ButtonImageList.Images.Clear()
        Me.ButtonImageList.Images.Add(CType(resources.GetObject("resource4"), System.Drawing.Image))
        Me.ButtonImageList.Images.Add(CType(resources.GetObject("resource5"), System.Drawing.Image))
        Me.ButtonImageList.Images.Add(CType(resources.GetObject("resource6"), System.Drawing.Image))
        '
        'ErrorProc1
        '
        Me.ErrorProc1.userForm = Me
        '
        'scdSYSSAVE
        '
        Me.scdSYSSAVE.command = "SYSSAVE"
        Me.scdSYSSAVE.userForm = Me
        '
        'scdSYSLOAD
        '
        Me.scdSYSLOAD.command = "SYSLOAD"
        Me.scdSYSLOAD.userForm = Me
        '
        'scdDATASAVE
        '
        Me.scdDATASAVE.command = "DATASAVE"
        Me.scdDATASAVE.userForm = Me
        '
        'scdBKDSAVE
        '
        Me.scdBKDSAVE.command = "BKDSAVE"
        Me.scdBKDSAVE.userForm = Me
        '
        'scdBKDLOAD
        '
        Me.scdBKDLOAD.command = "BKDLOAD"
        Me.scdBKDLOAD.userForm = Me
        '
        'scdDISPCOND
        '
        Me.scdDISPCOND.command = "DISPCOND"
        Me.scdDISPCOND.userForm = Me
        '
        'scdSCRSWITCH
        '
        Me.scdSCRSWITCH.command = "SCRSWITCH"
        Me.scdSCRSWITCH.userForm = Me
        '
        'timLogging
        '
        Me.timLogging.Interval = 1000
        '
        'timPolling
        '
        Me.timPolling.Interval = 50
        '
        'MeasureDisp1
        '
        Me.MeasureDisp1.userForm = Me
        '
        'timPLCLinkError
        '
        Me.timPLCLinkError.Interval = 10000
        '
        'FZ_SimpleOperationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FZ_SimpleOperationForm"
        Me.Text = "FZ-Main"
        Me.gplPanel0.ResumeLayout(False)
        Me.gplPanel1.ResumeLayout(False)
        Me.gplPanel2.ResumeLayout(False)
        Me.gplPanel3.ResumeLayout(False)
        Me.ipnlStep.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.gplPanel4.ResumeLayout(False)
        Me.pnlStatus.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
