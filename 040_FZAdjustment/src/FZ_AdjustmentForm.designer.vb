Imports FZ_CustomControl

Partial Public Class FZ_AdjustmentForm
    Inherits FZ_Main.FZ_MainForm

    '''<summary>
    '''InitializeComponent の概要
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FZ_AdjustmentForm))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.miScn = New System.Windows.Forms.MenuItem
        Me.miScnFlowEdit = New System.Windows.Forms.MenuItem
        Me.miScnChange = New System.Windows.Forms.MenuItem
        Me.miScnMaint = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.miScnProperty = New System.Windows.Forms.MenuItem
        Me.miView = New System.Windows.Forms.MenuItem
        Me.miViewPanelDisp = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.miViewTestMeasDisp = New System.Windows.Forms.MenuItem
        Me.miViewFlowDisp = New System.Windows.Forms.MenuItem
        Me.miViewDetailDisp = New System.Windows.Forms.MenuItem
        Me.miViewZoom = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.miViewFlowSize = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.miViewPosDisp = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.miViewDispNum = New System.Windows.Forms.MenuItem
        Me.miView1Image = New System.Windows.Forms.MenuItem
        Me.miView2Images = New System.Windows.Forms.MenuItem
        Me.miView4Images = New System.Windows.Forms.MenuItem
        Me.miViewThumbnail = New System.Windows.Forms.MenuItem
        Me.miViewImgMode = New System.Windows.Forms.MenuItem
        Me.miViewThrough = New System.Windows.Forms.MenuItem
        Me.miViewFreeze = New System.Windows.Forms.MenuItem
        Me.miViewLastNG = New System.Windows.Forms.MenuItem
        Me.miViewImgSelection = New System.Windows.Forms.MenuItem
        Me.miViewSelect = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.miViewSelectPrev = New System.Windows.Forms.MenuItem
        Me.miViewSelectNext = New System.Windows.Forms.MenuItem
        Me.miViewImgZoom = New System.Windows.Forms.MenuItem
        Me.miMeas = New System.Windows.Forms.MenuItem
        Me.miMeasMeas = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.miMeasSetting = New System.Windows.Forms.MenuItem
        Me.miMeasLogging = New System.Windows.Forms.MenuItem
        Me.MenuItem39 = New System.Windows.Forms.MenuItem
        Me.miMeasClear = New System.Windows.Forms.MenuItem
        Me.miLoggingImageClear = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.miSaveLastLoggingImage = New System.Windows.Forms.MenuItem
        Me.miData = New System.Windows.Forms.MenuItem
        Me.miDataBackup = New System.Windows.Forms.MenuItem
        Me.MenuItem42 = New System.Windows.Forms.MenuItem
        Me.miDataSave = New System.Windows.Forms.MenuItem
        Me.miDataLoad = New System.Windows.Forms.MenuItem
        Me.miSys = New System.Windows.Forms.MenuItem
        Me.miSysCamera = New System.Windows.Forms.MenuItem
        Me.miSysCameraConnect = New System.Windows.Forms.MenuItem
        Me.miSysCameraSetting = New System.Windows.Forms.MenuItem
        Me.miSysCom = New System.Windows.Forms.MenuItem
        Me.miSysSerial = New System.Windows.Forms.MenuItem
        Me.miSysEthernet = New System.Windows.Forms.MenuItem
        Me.miSysRS232C = New System.Windows.Forms.MenuItem
        Me.miSysParallel = New System.Windows.Forms.MenuItem
        Me.miSysCont = New System.Windows.Forms.MenuItem
        Me.miSysDate = New System.Windows.Forms.MenuItem
        Me.miSysLang = New System.Windows.Forms.MenuItem
        Me.miSysFanControl = New System.Windows.Forms.MenuItem
        Me.miSysStartup = New System.Windows.Forms.MenuItem
        Me.miSysOpeSwch = New System.Windows.Forms.MenuItem
        Me.miSysOpeView = New System.Windows.Forms.MenuItem
        Me.miSysCreShrtcut = New System.Windows.Forms.MenuItem
        Me.miSTEPSignalFilterSetting = New System.Windows.Forms.MenuItem
        Me.miEncTriggerSetting = New System.Windows.Forms.MenuItem
        Me.miSysPassword = New System.Windows.Forms.MenuItem
        Me.MenuItem54 = New System.Windows.Forms.MenuItem
        Me.miSysInit = New System.Windows.Forms.MenuItem
        Me.miSysRestart = New System.Windows.Forms.MenuItem
        Me.MenuItem57 = New System.Windows.Forms.MenuItem
        Me.miSysInfo = New System.Windows.Forms.MenuItem
        Me.MenuItem59 = New System.Windows.Forms.MenuItem
        Me.miSysCapt = New System.Windows.Forms.MenuItem
        Me.miSysCaptExe = New System.Windows.Forms.MenuItem
        Me.miSysCaptSet = New System.Windows.Forms.MenuItem
        Me.miHelp = New System.Windows.Forms.MenuItem
        Me.miHelpManual = New System.Windows.Forms.MenuItem
        Me.ImageList1 = New System.Windows.Forms.ImageList
        Me.ImageList2 = New System.Windows.Forms.ImageList
        Me.timPolling = New System.Windows.Forms.Timer
        Me.pnlForm = New System.Windows.Forms.Panel
        Me.iplPanel = New FZ_CustomControl.ImagePanel
        Me.ImagePanel1 = New FZ_CustomControl.ImagePanel
        Me.btnPanelCtrl = New FZ_CustomControl.ImageButton
        Me.gplPanel1 = New FZ_CustomControl.GroupPanel
        Me.btnPanel1 = New FZ_CustomControl.ImageButton
        Me.gplPanel4 = New FZ_CustomControl.GroupPanel
        Me.lblImgLayout = New FZ_CustomControl.LabelEx
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.lblActiveViewNo = New FZ_CustomControl.LabelEx
        Me.cmbImgMode = New FZ_Main.FZ_ComboBox
        Me.rdoPositionOff = New System.Windows.Forms.RadioButton
        Me.lblImageModeMsg = New FZ_CustomControl.LabelEx
        Me.rdoPositionOn = New System.Windows.Forms.RadioButton
        Me.lblActiveView = New FZ_CustomControl.LabelEx
        Me.lblPosition = New FZ_CustomControl.LabelEx
        Me.lblSubImageMsg = New FZ_CustomControl.LabelEx
        Me.cmbSubImage = New FZ_Main.FZ_ComboBox
        Me.chkApplyAll = New System.Windows.Forms.CheckBox
        Me.btnPanel4 = New FZ_CustomControl.ImageButton
        Me.cmbDispNum = New FZ_Main.FZ_ComboBox
        Me.gplPanel3 = New FZ_CustomControl.GroupPanel
        Me.pnlDetailResult = New System.Windows.Forms.Panel
        Me.btnPanel3 = New FZ_CustomControl.ImageButton
        Me.gplPanel2 = New FZ_CustomControl.GroupPanel
        Me.pnlDetailWindow = New System.Windows.Forms.Panel
        Me.btnPanel2 = New FZ_CustomControl.ImageButton
        Me.gplPanel0 = New FZ_CustomControl.GroupPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbMonitorJG_Type = New System.Windows.Forms.ComboBox
        Me.chkMonitorJG = New System.Windows.Forms.CheckBox
        Me.chkAutoReMeasure = New System.Windows.Forms.CheckBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnSelectImgNext = New FZ_CustomControl.ImageButton
        Me.btnSelectImg = New FZ_CustomControl.ImageButton
        Me.lblImgName = New FZ_CustomControl.LabelEx
        Me.btnSelectImgPrev = New FZ_CustomControl.ImageButton
        Me.chkMeasSelectImg = New System.Windows.Forms.CheckBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.chkRepeatMeas = New System.Windows.Forms.CheckBox
        Me.chkOutSignal = New System.Windows.Forms.CheckBox
        Me.btnPanel0 = New FZ_CustomControl.ImageButton
        Me.pnlImageWindow = New FZ_CustomControl.ImagePanel
        Me.pnlButton = New FZ_CustomControl.ImagePanel
        Me.btnEditFlow = New FZ_CustomControl.ImageButton
        Me.btnSave = New FZ_CustomControl.ImageButton
        Me.btnScnChange = New FZ_CustomControl.ImageButton
        Me.btnMeas = New FZ_CustomControl.ImageButton
        Me.btnOperationForm = New FZ_CustomControl.ImageButton
        Me.pnlStatus = New FZ_CustomControl.ImagePanel
        Me.lblPLCError = New FZ_CustomControl.LabelEx
        Me.lblLogError = New FZ_CustomControl.LabelEx
        Me.lblImageMode = New FZ_CustomControl.LabelEx
        Me.lblSignalOutputMsg = New FZ_CustomControl.LabelEx
        Me.lblAdjustingMsg = New FZ_CustomControl.LabelEx
        Me.lblScene = New FZ_CustomControl.LabelEx
        Me.lblSceneGroup = New FZ_CustomControl.LabelEx
        Me.MeasureInit1 = New FZ_PanDAForm.MeasureInit
        Me.MeasureDisp1 = New FZ_PanDAForm.MeasureDisp
        Me.ButtonImageList = New System.Windows.Forms.ImageList
        Me.ErrorProc1 = New FZ_PanDAForm.ErrorProc
        Me.scdSYSSAVE = New FZ_PanDAForm.SerialCommand
        Me.scdSYSLOAD = New FZ_PanDAForm.SerialCommand
        Me.scdBKDSAVE = New FZ_PanDAForm.SerialCommand
        Me.scdBKDLOAD = New FZ_PanDAForm.SerialCommand
        Me.scdDATASAVE = New FZ_PanDAForm.SerialCommand
        Me.scdDISPCOND = New FZ_PanDAForm.SerialCommand
        Me.scdSCRSWITCH = New FZ_PanDAForm.SerialCommand
        Me.timLogging = New System.Windows.Forms.Timer
        Me.timPLCLinkError = New System.Windows.Forms.Timer
        Me.pnlForm.SuspendLayout()
        Me.gplPanel1.SuspendLayout()
        Me.gplPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.gplPanel3.SuspendLayout()
        Me.gplPanel2.SuspendLayout()
        Me.gplPanel0.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pnlButton.SuspendLayout()
        Me.pnlStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.miScn)
        Me.mainMenu1.MenuItems.Add(Me.miView)
        Me.mainMenu1.MenuItems.Add(Me.miMeas)
        Me.mainMenu1.MenuItems.Add(Me.miData)
        Me.mainMenu1.MenuItems.Add(Me.miSys)
        Me.mainMenu1.MenuItems.Add(Me.miHelp)
        '
        'miScn
        '
        Me.miScn.MenuItems.Add(Me.miScnFlowEdit)
        Me.miScn.MenuItems.Add(Me.miScnChange)
        Me.miScn.MenuItems.Add(Me.miScnMaint)
        Me.miScn.MenuItems.Add(Me.MenuItem9)
        Me.miScn.MenuItems.Add(Me.miScnProperty)
        Me.miScn.Text = "Scene"
        '
        'miScnFlowEdit
        '
        Me.miScnFlowEdit.Text = "Edit flow"
        '
        'miScnChange
        '
        Me.miScnChange.Text = "Scene switch"
        '
        'miScnMaint
        '
        Me.miScnMaint.Text = "Scene maintenance"
        '
        'MenuItem9
        '
        Me.MenuItem9.Text = "-"
        '
        'miScnProperty
        '
        Me.miScnProperty.Text = "Procitem setting"
        '
        'miView
        '
        Me.miView.MenuItems.Add(Me.miViewPanelDisp)
        Me.miView.MenuItems.Add(Me.MenuItem3)
        Me.miView.MenuItems.Add(Me.miViewTestMeasDisp)
        Me.miView.MenuItems.Add(Me.miViewFlowDisp)
        Me.miView.MenuItems.Add(Me.miViewDetailDisp)
        Me.miView.MenuItems.Add(Me.miViewZoom)
        Me.miView.MenuItems.Add(Me.MenuItem1)
        Me.miView.MenuItems.Add(Me.miViewFlowSize)
        Me.miView.MenuItems.Add(Me.MenuItem2)
        Me.miView.MenuItems.Add(Me.miViewPosDisp)
        Me.miView.MenuItems.Add(Me.MenuItem4)
        Me.miView.MenuItems.Add(Me.miViewDispNum)
        Me.miView.MenuItems.Add(Me.miViewImgMode)
        Me.miView.MenuItems.Add(Me.miViewImgSelection)
        Me.miView.MenuItems.Add(Me.miViewImgZoom)
        Me.miView.Text = "View"
        '
        'miViewPanelDisp
        '
        Me.miViewPanelDisp.Text = "Operation panel"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "-"
        '
        'miViewTestMeasDisp
        '
        Me.miViewTestMeasDisp.Text = "Test measurement setting"
        '
        'miViewFlowDisp
        '
        Me.miViewFlowDisp.Text = "Flow"
        '
        'miViewDetailDisp
        '
        Me.miViewDetailDisp.Text = "Detail"
        '
        'miViewZoom
        '
        Me.miViewZoom.Text = "Window navigation"
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "-"
        '
        'miViewFlowSize
        '
        Me.miViewFlowSize.Text = "Flow normal size"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "-"
        '
        'miViewPosDisp
        '
        Me.miViewPosDisp.Text = "Positions"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "-"
        '
        'miViewDispNum
        '
        Me.miViewDispNum.MenuItems.Add(Me.miView1Image)
        Me.miViewDispNum.MenuItems.Add(Me.miView2Images)
        Me.miViewDispNum.MenuItems.Add(Me.miView4Images)
        Me.miViewDispNum.MenuItems.Add(Me.miViewThumbnail)
        Me.miViewDispNum.Text = "Image layout"
        '
        'miView1Image
        '
        Me.miView1Image.Text = "1 image"
        '
        'miView2Images
        '
        Me.miView2Images.Text = "2 images"
        '
        'miView4Images
        '
        Me.miView4Images.Text = "4 images"
        '
        'miViewThumbnail
        '
        Me.miViewThumbnail.Text = "Thumbnail"
        '
        'miViewImgMode
        '
        Me.miViewImgMode.MenuItems.Add(Me.miViewThrough)
        Me.miViewImgMode.MenuItems.Add(Me.miViewFreeze)
        Me.miViewImgMode.MenuItems.Add(Me.miViewLastNG)
        Me.miViewImgMode.Text = "Image mode"
        '
        'miViewThrough
        '
        Me.miViewThrough.Text = "Through image"
        '
        'miViewFreeze
        '
        Me.miViewFreeze.Text = "Freeze image"
        '
        'miViewLastNG
        '
        Me.miViewLastNG.Text = "Last NG image"
        '
        'miViewImgSelection
        '
        Me.miViewImgSelection.MenuItems.Add(Me.miViewSelect)
        Me.miViewImgSelection.MenuItems.Add(Me.MenuItem21)
        Me.miViewImgSelection.MenuItems.Add(Me.miViewSelectPrev)
        Me.miViewImgSelection.MenuItems.Add(Me.miViewSelectNext)
        Me.miViewImgSelection.Text = "Image selection"
        '
        'miViewSelect
        '
        Me.miViewSelect.Text = "Select image"
        '
        'MenuItem21
        '
        Me.MenuItem21.Text = "-"
        '
        'miViewSelectPrev
        '
        Me.miViewSelectPrev.Enabled = False
        Me.miViewSelectPrev.Text = "Prev. selected image"
        '
        'miViewSelectNext
        '
        Me.miViewSelectNext.Enabled = False
        Me.miViewSelectNext.Text = "Next selected image"
        '
        'miViewImgZoom
        '
        Me.miViewImgZoom.Text = "Image zoom setting"
        '
        'miMeas
        '
        Me.miMeas.MenuItems.Add(Me.miMeasMeas)
        Me.miMeas.MenuItems.Add(Me.MenuItem35)
        Me.miMeas.MenuItems.Add(Me.miMeasSetting)
        Me.miMeas.MenuItems.Add(Me.miMeasLogging)
        Me.miMeas.MenuItems.Add(Me.MenuItem39)
        Me.miMeas.MenuItems.Add(Me.miMeasClear)
        Me.miMeas.MenuItems.Add(Me.miLoggingImageClear)
        Me.miMeas.MenuItems.Add(Me.MenuItem5)
        Me.miMeas.MenuItems.Add(Me.miSaveLastLoggingImage)
        Me.miMeas.Text = "Measure"
        '
        'miMeasMeas
        '
        Me.miMeasMeas.Text = "Measure"
        '
        'MenuItem35
        '
        Me.MenuItem35.Text = "-"
        '
        'miMeasSetting
        '
        Me.miMeasSetting.Text = "Measure setting"
        '
        'miMeasLogging
        '
        Me.miMeasLogging.Text = "Logging setting"
        '
        'MenuItem39
        '
        Me.MenuItem39.Text = "-"
        '
        'miMeasClear
        '
        Me.miMeasClear.Text = "Clear measurement"
        '
        'miLoggingImageClear
        '
        Me.miLoggingImageClear.Text = "Clear logging image"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "-"
        '
        'miSaveLastLoggingImage
        '
        Me.miSaveLastLoggingImage.Text = "Save last logging image"
        '
        'miData
        '
        Me.miData.MenuItems.Add(Me.miDataBackup)
        Me.miData.MenuItems.Add(Me.MenuItem42)
        Me.miData.MenuItems.Add(Me.miDataSave)
        Me.miData.MenuItems.Add(Me.miDataLoad)
        Me.miData.Text = "Data"
        '
        'miDataBackup
        '
        Me.miDataBackup.Text = "Data save"
        '
        'MenuItem42
        '
        Me.MenuItem42.Text = "-"
        '
        'miDataSave
        '
        Me.miDataSave.Text = "Save to file"
        '
        'miDataLoad
        '
        Me.miDataLoad.Text = "Load from file"
        '
        'miSys
        '
        Me.miSys.MenuItems.Add(Me.miSysCamera)
        Me.miSys.MenuItems.Add(Me.miSysCom)
        Me.miSys.MenuItems.Add(Me.miSysCont)
        Me.miSys.MenuItems.Add(Me.MenuItem59)
        Me.miSys.MenuItems.Add(Me.miSysCapt)
        Me.miSys.Text = "System"
        '
        'miSysCamera
        '
        Me.miSysCamera.MenuItems.Add(Me.miSysCameraConnect)
        Me.miSysCamera.MenuItems.Add(Me.miSysCameraSetting)
        Me.miSysCamera.Text = "Camera"
        '
        'miSysCameraConnect
        '
        Me.miSysCameraConnect.Text = "Camera Connect"
        '
        'miSysCameraSetting
        '
        Me.miSysCameraSetting.Text = "Camera Setting"
        '
        'miSysCom
        '
        Me.miSysCom.MenuItems.Add(Me.miSysSerial)
        Me.miSysCom.MenuItems.Add(Me.miSysParallel)
        Me.miSysCom.Text = "Communication"
        '
        'miSysSerial
        '
        Me.miSysSerial.MenuItems.Add(Me.miSysEthernet)
        Me.miSysSerial.MenuItems.Add(Me.miSysRS232C)
        Me.miSysSerial.Text = "Serial"
        '
        'miSysEthernet
        '
        Me.miSysEthernet.Text = "Ethernet"
        '
        'miSysRS232C
        '
        Me.miSysRS232C.Text = "RS-232C/422"
        '
        'miSysParallel
        '
        Me.miSysParallel.Text = "Parallel"
        '
        'miSysCont
        '
        Me.miSysCont.MenuItems.Add(Me.miSysDate)
        Me.miSysCont.MenuItems.Add(Me.miSysLang)
        Me.miSysCont.MenuItems.Add(Me.miSysFanControl)
        Me.miSysCont.MenuItems.Add(Me.miSysStartup)
        Me.miSysCont.MenuItems.Add(Me.miSysOpeSwch)
        Me.miSysCont.MenuItems.Add(Me.miSysOpeView)
        Me.miSysCont.MenuItems.Add(Me.miSysCreShrtcut)
        Me.miSysCont.MenuItems.Add(Me.miSTEPSignalFilterSetting)
        Me.miSysCont.MenuItems.Add(Me.miEncTriggerSetting)
        Me.miSysCont.MenuItems.Add(Me.miSysPassword)
        Me.miSysCont.MenuItems.Add(Me.MenuItem54)
        Me.miSysCont.MenuItems.Add(Me.miSysInit)
        Me.miSysCont.MenuItems.Add(Me.miSysRestart)
        Me.miSysCont.MenuItems.Add(Me.MenuItem57)
        Me.miSysCont.MenuItems.Add(Me.miSysInfo)
        Me.miSysCont.Text = "Controller"
        '
        'miSysDate
        '
        Me.miSysDate.Text = "Date-time setting"
        '
        'miSysLang
        '
        Me.miSysLang.Text = "Language setting"
        '
        'miSysFanControl
        '
        Me.miSysFanControl.Text = "Fan control setting"
        '
        'miSysStartup
        '
        Me.miSysStartup.Text = "Startup setting"
        '
        'miSysOpeSwch
        '
        Me.miSysOpeSwch.Text = "Operation screen"
        '
        'miSysOpeView
        '
        Me.miSysOpeView.Text = "Operation view setting"
        '
        'miSysCreShrtcut
        '
        Me.miSysCreShrtcut.Text = "Create Shortcut"
        '
        'miSTEPSignalFilterSetting
        '
        Me.miSTEPSignalFilterSetting.Text = "STEPSignalFilter Setting"
        '
        'miEncTriggerSetting
        '
        Me.miEncTriggerSetting.Text = "Encoder trigger setting"
        '
        'miSysPassword
        '
        Me.miSysPassword.Text = "Password setting"
        '
        'MenuItem54
        '
        Me.MenuItem54.Text = "-"
        '
        'miSysInit
        '
        Me.miSysInit.Text = "System initialization"
        '
        'miSysRestart
        '
        Me.miSysRestart.Text = "System restart"
        '
        'MenuItem57
        '
        Me.MenuItem57.Text = "-"
        '
        'miSysInfo
        '
        Me.miSysInfo.Text = "System information"
        '
        'MenuItem59
        '
        Me.MenuItem59.Text = "-"
        '
        'miSysCapt
        '
        Me.miSysCapt.MenuItems.Add(Me.miSysCaptExe)
        Me.miSysCapt.MenuItems.Add(Me.miSysCaptSet)
        Me.miSysCapt.Text = "Screen capture"
        '
        'miSysCaptExe
        '
        Me.miSysCaptExe.Text = "Screen capture"
        '
        'miSysCaptSet
        '
        Me.miSysCaptSet.Text = "Screen capture setting"
        '
        'miHelp
        '
        Me.miHelp.MenuItems.Add(Me.miHelpManual)
        Me.miHelp.Text = "Help"
        '
        'miHelpManual
        '
        Me.miHelpManual.Text = "Manual"
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(18, 10)
        Me.ImageList1.Images.Clear()
        Me.ImageList1.Images.Add(CType(resources.GetObject("resource"), System.Drawing.Image))
        Me.ImageList1.Images.Add(CType(resources.GetObject("resource1"), System.Drawing.Image))
        Me.ImageList1.Images.Add(CType(resources.GetObject("resource2"), System.Drawing.Image))
        '
        'ImageList2
        '
        Me.ImageList2.ImageSize = New System.Drawing.Size(8, 10)
        Me.ImageList2.Images.Clear()
        Me.ImageList2.Images.Add(CType(resources.GetObject("resource3"), System.Drawing.Image))
        Me.ImageList2.Images.Add(CType(resources.GetObject("resource4"), System.Drawing.Image))
        '
        'timPolling
        '
        Me.timPolling.Interval = 50
        '
        'pnlForm
        '
        Me.pnlForm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlForm.Controls.Add(Me.iplPanel)
        Me.pnlForm.Controls.Add(Me.ImagePanel1)
        Me.pnlForm.Controls.Add(Me.btnPanelCtrl)
        Me.pnlForm.Controls.Add(Me.gplPanel1)
        Me.pnlForm.Controls.Add(Me.gplPanel4)
        Me.pnlForm.Controls.Add(Me.gplPanel3)
        Me.pnlForm.Controls.Add(Me.gplPanel2)
        Me.pnlForm.Controls.Add(Me.gplPanel0)
        Me.pnlForm.Controls.Add(Me.pnlImageWindow)
        Me.pnlForm.Controls.Add(Me.pnlButton)
        Me.pnlForm.Controls.Add(Me.pnlStatus)
        Me.pnlForm.Location = New System.Drawing.Point(0, 0)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(1024, 768)
        '
        'iplPanel
        '
        Me.iplPanel.BorderColor = System.Drawing.Color.Empty
        Me.iplPanel.ImageDrawMode = FZ_CustomControl.DrawMode.Center
        Me.iplPanel.Location = New System.Drawing.Point(736, 725)
        Me.iplPanel.Name = "iplPanel"
        Me.iplPanel.PanelImage = CType(resources.GetObject("iplPanel.PanelImage"), System.Drawing.Image)
        Me.iplPanel.Size = New System.Drawing.Size(287, APPMGR_HEIGHT)
        Me.iplPanel.TransparentBackground = False
        '
        'ImagePanel1
        '
        Me.ImagePanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ImagePanel1.BorderColor = System.Drawing.Color.Empty
        Me.ImagePanel1.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.ImagePanel1.Location = New System.Drawing.Point(0, PNL_OFFSET_Y)
        Me.ImagePanel1.Name = "ImagePanel1"
        Me.ImagePanel1.PanelImage = Nothing
        Me.ImagePanel1.Size = New System.Drawing.Size(10, 663)
        Me.ImagePanel1.TransparentBackground = True
        Me.ImagePanel1.Visible = False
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
        Me.btnPanelCtrl.ImageDisabled = CType(resources.GetObject("btnPanelCtrl.ImageDisabled"), System.Drawing.Image)
        Me.btnPanelCtrl.ImageEnabledOFF = CType(resources.GetObject("btnPanelCtrl.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPanelCtrl.ImageEnabledON = CType(resources.GetObject("btnPanelCtrl.ImageEnabledON"), System.Drawing.Image)
        Me.btnPanelCtrl.Location = New System.Drawing.Point(732, PNL_OFFSET_Y)
        Me.btnPanelCtrl.Name = "btnPanelCtrl"
        Me.btnPanelCtrl.RefreshWindow = Nothing
        Me.btnPanelCtrl.Size = New System.Drawing.Size(20, 500)
        Me.btnPanelCtrl.StopChangeEvent = True
        Me.btnPanelCtrl.TabIndex = 28
        Me.btnPanelCtrl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPanelCtrl.TextIdent = ""
        Me.btnPanelCtrl.TransparentBackground = False
        Me.btnPanelCtrl.UnitNo = -1
        '
        'gplPanel1
        '
        Me.gplPanel1.Controls.Add(Me.btnPanel1)
        Me.gplPanel1.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel1.FrameWidth = 0
        Me.gplPanel1.Location = New System.Drawing.Point(748, 269)
        Me.gplPanel1.Name = "gplPanel1"
        Me.gplPanel1.Size = New System.Drawing.Size(275, 30)
        Me.gplPanel1.TextIdent = ""
        Me.gplPanel1.TitleColor = System.Drawing.Color.Black
        Me.gplPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel1.TitleText = ""
        Me.gplPanel1.TransparentBackground = False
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
        Me.btnPanel1.TabIndex = 22
        Me.btnPanel1.Text = "Preview"
        Me.btnPanel1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel1.TextIdent = ""
        Me.btnPanel1.TransparentBackground = False
        Me.btnPanel1.UnitNo = -1
        '
        'gplPanel4
        '
        Me.gplPanel4.Controls.Add(Me.lblImgLayout)
        Me.gplPanel4.Controls.Add(Me.Panel2)
        Me.gplPanel4.Controls.Add(Me.btnPanel4)
        Me.gplPanel4.Controls.Add(Me.cmbDispNum)
        Me.gplPanel4.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel4.FrameWidth = 0
        Me.gplPanel4.Location = New System.Drawing.Point(748, 400)
        Me.gplPanel4.Name = "gplPanel4"
        Me.gplPanel4.Size = New System.Drawing.Size(275, 200)
        Me.gplPanel4.TextIdent = ""
        Me.gplPanel4.TitleColor = System.Drawing.Color.Black
        Me.gplPanel4.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel4.TitleText = ""
        Me.gplPanel4.TransparentBackground = False
        '
        'lblImgLayout
        '
        Me.lblImgLayout.DataIdent = ""
        Me.lblImgLayout.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImgLayout.Location = New System.Drawing.Point(10, 29)
        Me.lblImgLayout.Name = "lblImgLayout"
        Me.lblImgLayout.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImgLayout.RefreshWindow = Nothing
        Me.lblImgLayout.Size = New System.Drawing.Size(100, 22)
        Me.lblImgLayout.StopChangeEvent = True
        Me.lblImgLayout.TabIndex = 26
        Me.lblImgLayout.Text = "Image layout:"
        Me.lblImgLayout.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImgLayout.TextIdent = ""
        Me.lblImgLayout.TransparentBackground = True
        Me.lblImgLayout.UnitNo = -1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.GroupPanel1)
        Me.Panel2.Controls.Add(Me.chkApplyAll)
        Me.Panel2.Location = New System.Drawing.Point(0, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(275, 145)
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.lblActiveViewNo)
        Me.GroupPanel1.Controls.Add(Me.cmbImgMode)
        Me.GroupPanel1.Controls.Add(Me.rdoPositionOff)
        Me.GroupPanel1.Controls.Add(Me.lblImageModeMsg)
        Me.GroupPanel1.Controls.Add(Me.rdoPositionOn)
        Me.GroupPanel1.Controls.Add(Me.lblActiveView)
        Me.GroupPanel1.Controls.Add(Me.lblPosition)
        Me.GroupPanel1.Controls.Add(Me.lblSubImageMsg)
        Me.GroupPanel1.Controls.Add(Me.cmbSubImage)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(5, 10)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(265, 125)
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
        'cmbImgMode
        '
        Me.cmbImgMode.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbImgMode.Location = New System.Drawing.Point(115, 35)
        Me.cmbImgMode.Name = "cmbImgMode"
        Me.cmbImgMode.Size = New System.Drawing.Size(140, 22)
        Me.cmbImgMode.TabIndex = 11
        '
        'rdoPositionOff
        '
        Me.rdoPositionOff.Checked = True
        Me.rdoPositionOff.Location = New System.Drawing.Point(190, 60)
        Me.rdoPositionOff.Name = "rdoPositionOff"
        Me.rdoPositionOff.Size = New System.Drawing.Size(60, 20)
        Me.rdoPositionOff.TabIndex = 17
        Me.rdoPositionOff.Text = "OFF"
        '
        'lblImageModeMsg
        '
        Me.lblImageModeMsg.DataIdent = ""
        Me.lblImageModeMsg.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageModeMsg.Location = New System.Drawing.Point(5, 38)
        Me.lblImageModeMsg.Name = "lblImageModeMsg"
        Me.lblImageModeMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageModeMsg.RefreshWindow = Nothing
        Me.lblImageModeMsg.Size = New System.Drawing.Size(100, 22)
        Me.lblImageModeMsg.StopChangeEvent = True
        Me.lblImageModeMsg.TabIndex = 12
        Me.lblImageModeMsg.Text = "Image mode:"
        Me.lblImageModeMsg.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageModeMsg.TextIdent = ""
        Me.lblImageModeMsg.TransparentBackground = True
        Me.lblImageModeMsg.UnitNo = -1
        '
        'rdoPositionOn
        '
        Me.rdoPositionOn.Location = New System.Drawing.Point(120, 60)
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
        Me.lblActiveView.Location = New System.Drawing.Point(5, 11)
        Me.lblActiveView.Name = "lblActiveView"
        Me.lblActiveView.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblActiveView.RefreshWindow = Nothing
        Me.lblActiveView.Size = New System.Drawing.Size(100, 20)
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
        Me.lblPosition.Location = New System.Drawing.Point(5, 63)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPosition.RefreshWindow = Nothing
        Me.lblPosition.Size = New System.Drawing.Size(100, 20)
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
        Me.lblSubImageMsg.Location = New System.Drawing.Point(5, 89)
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
        Me.cmbSubImage.Location = New System.Drawing.Point(115, 85)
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
        Me.btnPanel4.TabIndex = 23
        Me.btnPanel4.Text = "Image view setting"
        Me.btnPanel4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel4.TextIdent = ""
        Me.btnPanel4.TransparentBackground = False
        Me.btnPanel4.UnitNo = -1
        '
        'cmbDispNum
        '
        Me.cmbDispNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDispNum.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbDispNum.Location = New System.Drawing.Point(120, PNL_LOCKBTN_WIDTH)
        Me.cmbDispNum.Name = "cmbDispNum"
        Me.cmbDispNum.Size = New System.Drawing.Size(140, 22)
        Me.cmbDispNum.TabIndex = 8
        '
        'gplPanel3
        '
        Me.gplPanel3.Controls.Add(Me.pnlDetailResult)
        Me.gplPanel3.Controls.Add(Me.btnPanel3)
        Me.gplPanel3.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel3.FrameWidth = 0
        Me.gplPanel3.Location = New System.Drawing.Point(748, 357)
        Me.gplPanel3.Name = "gplPanel3"
        Me.gplPanel3.Size = New System.Drawing.Size(275, APPMGR_HEIGHT)
        Me.gplPanel3.TextIdent = ""
        Me.gplPanel3.TitleColor = System.Drawing.Color.Black
        Me.gplPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel3.TitleText = ""
        Me.gplPanel3.TransparentBackground = False
        '
        'pnlDetailResult
        '
        Me.pnlDetailResult.AutoScroll = True
        Me.pnlDetailResult.BackColor = System.Drawing.Color.White
        Me.pnlDetailResult.Location = New System.Drawing.Point(0, 20)
        Me.pnlDetailResult.Name = "pnlDetailResult"
        Me.pnlDetailResult.Size = New System.Drawing.Size(275, 15)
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
        Me.btnPanel3.TabIndex = 23
        Me.btnPanel3.Text = "Detail result"
        Me.btnPanel3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel3.TextIdent = ""
        Me.btnPanel3.TransparentBackground = False
        Me.btnPanel3.UnitNo = -1
        '
        'gplPanel2
        '
        Me.gplPanel2.Controls.Add(Me.pnlDetailWindow)
        Me.gplPanel2.Controls.Add(Me.btnPanel2)
        Me.gplPanel2.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel2.FrameWidth = 0
        Me.gplPanel2.Location = New System.Drawing.Point(748, 300)
        Me.gplPanel2.Name = "gplPanel2"
        Me.gplPanel2.Size = New System.Drawing.Size(275, 55)
        Me.gplPanel2.TextIdent = ""
        Me.gplPanel2.TitleColor = System.Drawing.Color.Black
        Me.gplPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel2.TitleText = ""
        Me.gplPanel2.TransparentBackground = False
        '
        'pnlDetailWindow
        '
        Me.pnlDetailWindow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDetailWindow.Location = New System.Drawing.Point(0, 20)
        Me.pnlDetailWindow.Name = "pnlDetailWindow"
        Me.pnlDetailWindow.Size = New System.Drawing.Size(275, 30)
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
        Me.btnPanel2.TabIndex = 23
        Me.btnPanel2.Text = "Flow"
        Me.btnPanel2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel2.TextIdent = ""
        Me.btnPanel2.TransparentBackground = False
        Me.btnPanel2.UnitNo = -1
        '
        'gplPanel0
        '
        Me.gplPanel0.Controls.Add(Me.Panel1)
        Me.gplPanel0.Controls.Add(Me.chkRepeatMeas)
        Me.gplPanel0.Controls.Add(Me.chkOutSignal)
        Me.gplPanel0.Controls.Add(Me.btnPanel0)
        Me.gplPanel0.FrameColor = System.Drawing.Color.Transparent
        Me.gplPanel0.FrameWidth = 0
        Me.gplPanel0.Location = New System.Drawing.Point(748, PNL_OFFSET_Y)
        Me.gplPanel0.Name = "gplPanel0"
        Me.gplPanel0.Size = New System.Drawing.Size(275, 173)
        Me.gplPanel0.TextIdent = ""
        Me.gplPanel0.TitleColor = System.Drawing.Color.Black
        Me.gplPanel0.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.gplPanel0.TitleText = ""
        Me.gplPanel0.TransparentBackground = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.Controls.Add(Me.cmbMonitorJG_Type)
        Me.Panel1.Controls.Add(Me.chkMonitorJG)
        Me.Panel1.Controls.Add(Me.chkAutoReMeasure)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.btnSelectImgNext)
        Me.Panel1.Controls.Add(Me.btnSelectImg)
        Me.Panel1.Controls.Add(Me.lblImgName)
        Me.Panel1.Controls.Add(Me.btnSelectImgPrev)
        Me.Panel1.Controls.Add(Me.chkMeasSelectImg)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Location = New System.Drawing.Point(0, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(275, 124)
        '
        'cmbMonitorJG_Type
        '
        Me.cmbMonitorJG_Type.Enabled = False
        Me.cmbMonitorJG_Type.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMonitorJG_Type.Items.Add("OK")
        Me.cmbMonitorJG_Type.Items.Add("NG")
        Me.cmbMonitorJG_Type.Location = New System.Drawing.Point(202, 103)
        Me.cmbMonitorJG_Type.Name = "cmbMonitorJG_Type"
        Me.cmbMonitorJG_Type.Size = New System.Drawing.Size(65, 20)
        Me.cmbMonitorJG_Type.TabIndex = 32
        '
        'chkMonitorJG
        '
        Me.chkMonitorJG.BackColor = System.Drawing.Color.LightGray
        Me.chkMonitorJG.Enabled = False
        Me.chkMonitorJG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkMonitorJG.Location = New System.Drawing.Point(53, 104)
        Me.chkMonitorJG.Name = "chkMonitorJG"
        Me.chkMonitorJG.Size = New System.Drawing.Size(152, 20)
        Me.chkMonitorJG.TabIndex = 31
        Me.chkMonitorJG.Text = "判定を監視する"
        '
        'chkAutoReMeasure
        '
        Me.chkAutoReMeasure.BackColor = System.Drawing.Color.LightGray
        Me.chkAutoReMeasure.Enabled = False
        Me.chkAutoReMeasure.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkAutoReMeasure.Location = New System.Drawing.Point(53, 83)
        Me.chkAutoReMeasure.Name = "chkAutoReMeasure"
        Me.chkAutoReMeasure.Size = New System.Drawing.Size(187, 20)
        Me.chkAutoReMeasure.TabIndex = 29
        Me.chkAutoReMeasure.Text = "Auto Re-meas."
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Location = New System.Drawing.Point(44, 83)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(38, 13)
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Location = New System.Drawing.Point(1, -1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(38, 13)
        '
        'btnSelectImgNext
        '
        Me.btnSelectImgNext.BackColor = System.Drawing.Color.Gray
        Me.btnSelectImgNext.BorderColor = System.Drawing.Color.DarkGray
        Me.btnSelectImgNext.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSelectImgNext.DataIdent = ""
        Me.btnSelectImgNext.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSelectImgNext.DropDownMenu = Nothing
        Me.btnSelectImgNext.Enabled = False
        Me.btnSelectImgNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSelectImgNext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSelectImgNext.Icon = Nothing
        Me.btnSelectImgNext.IconDisabled = Nothing
        Me.btnSelectImgNext.ImageDisabled = Nothing
        Me.btnSelectImgNext.ImageEnabledOFF = CType(resources.GetObject("btnSelectImgNext.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnSelectImgNext.ImageEnabledON = CType(resources.GetObject("btnSelectImgNext.ImageEnabledON"), System.Drawing.Image)
        Me.btnSelectImgNext.Location = New System.Drawing.Point(202, 8)
        Me.btnSelectImgNext.Name = "btnSelectImgNext"
        Me.btnSelectImgNext.RefreshWindow = Nothing
        Me.btnSelectImgNext.Size = New System.Drawing.Size(65, PNL_LOCKBTN_WIDTH)
        Me.btnSelectImgNext.StopChangeEvent = True
        Me.btnSelectImgNext.TabIndex = 27
        Me.btnSelectImgNext.Text = ">"
        Me.btnSelectImgNext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSelectImgNext.TextIdent = ""
        Me.btnSelectImgNext.TransparentBackground = False
        Me.btnSelectImgNext.UnitNo = -1
        '
        'btnSelectImg
        '
        Me.btnSelectImg.BackColor = System.Drawing.Color.Gray
        Me.btnSelectImg.BorderColor = System.Drawing.Color.DarkGray
        Me.btnSelectImg.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSelectImg.DataIdent = ""
        Me.btnSelectImg.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSelectImg.DropDownMenu = Nothing
        Me.btnSelectImg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSelectImg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSelectImg.Icon = Nothing
        Me.btnSelectImg.IconDisabled = Nothing
        Me.btnSelectImg.ImageDisabled = Nothing
        Me.btnSelectImg.ImageEnabledOFF = CType(resources.GetObject("btnSelectImg.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnSelectImg.ImageEnabledON = CType(resources.GetObject("btnSelectImg.ImageEnabledON"), System.Drawing.Image)
        Me.btnSelectImg.Location = New System.Drawing.Point(82, 8)
        Me.btnSelectImg.Name = "btnSelectImg"
        Me.btnSelectImg.RefreshWindow = Nothing
        Me.btnSelectImg.Size = New System.Drawing.Size(110, PNL_LOCKBTN_WIDTH)
        Me.btnSelectImg.StopChangeEvent = True
        Me.btnSelectImg.TabIndex = 26
        Me.btnSelectImg.Text = "Select image"
        Me.btnSelectImg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSelectImg.TextIdent = ""
        Me.btnSelectImg.TransparentBackground = False
        Me.btnSelectImg.UnitNo = -1
        '
        'lblImgName
        '
        Me.lblImgName.BackColor = System.Drawing.Color.Gainsboro
        Me.lblImgName.DataIdent = ""
        Me.lblImgName.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImgName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblImgName.Location = New System.Drawing.Point(7, 38)
        Me.lblImgName.Name = "lblImgName"
        Me.lblImgName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImgName.RefreshWindow = Nothing
        Me.lblImgName.Size = New System.Drawing.Size(260, 20)
        Me.lblImgName.StopChangeEvent = True
        Me.lblImgName.TabIndex = 28
        Me.lblImgName.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblImgName.TextIdent = ""
        Me.lblImgName.TransparentBackground = False
        Me.lblImgName.UnitNo = -1
        '
        'btnSelectImgPrev
        '
        Me.btnSelectImgPrev.BackColor = System.Drawing.Color.Gray
        Me.btnSelectImgPrev.BorderColor = System.Drawing.Color.DarkGray
        Me.btnSelectImgPrev.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSelectImgPrev.DataIdent = ""
        Me.btnSelectImgPrev.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSelectImgPrev.DropDownMenu = Nothing
        Me.btnSelectImgPrev.Enabled = False
        Me.btnSelectImgPrev.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSelectImgPrev.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSelectImgPrev.Icon = Nothing
        Me.btnSelectImgPrev.IconDisabled = Nothing
        Me.btnSelectImgPrev.ImageDisabled = Nothing
        Me.btnSelectImgPrev.ImageEnabledOFF = CType(resources.GetObject("btnSelectImgPrev.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnSelectImgPrev.ImageEnabledON = CType(resources.GetObject("btnSelectImgPrev.ImageEnabledON"), System.Drawing.Image)
        Me.btnSelectImgPrev.Location = New System.Drawing.Point(7, 8)
        Me.btnSelectImgPrev.Name = "btnSelectImgPrev"
        Me.btnSelectImgPrev.RefreshWindow = Nothing
        Me.btnSelectImgPrev.Size = New System.Drawing.Size(65, PNL_LOCKBTN_WIDTH)
        Me.btnSelectImgPrev.StopChangeEvent = True
        Me.btnSelectImgPrev.TabIndex = PNL_LOCKBTN_WIDTH
        Me.btnSelectImgPrev.Text = "<"
        Me.btnSelectImgPrev.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSelectImgPrev.TextIdent = ""
        Me.btnSelectImgPrev.TransparentBackground = False
        Me.btnSelectImgPrev.UnitNo = -1
        '
        'chkMeasSelectImg
        '
        Me.chkMeasSelectImg.Enabled = False
        Me.chkMeasSelectImg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkMeasSelectImg.Location = New System.Drawing.Point(15, 64)
        Me.chkMeasSelectImg.Name = "chkMeasSelectImg"
        Me.chkMeasSelectImg.Size = New System.Drawing.Size(242, 20)
        Me.chkMeasSelectImg.TabIndex = 24
        Me.chkMeasSelectImg.Text = "Measure using selected img(Re-meas)"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(44, 92)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(38, 21)
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Location = New System.Drawing.Point(1, -3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(38, 23)
        '
        'chkRepeatMeas
        '
        Me.chkRepeatMeas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkRepeatMeas.Location = New System.Drawing.Point(143, 23)
        Me.chkRepeatMeas.Name = "chkRepeatMeas"
        Me.chkRepeatMeas.Size = New System.Drawing.Size(130, 20)
        Me.chkRepeatMeas.TabIndex = 23
        Me.chkRepeatMeas.Text = "Continuous meas."
        '
        'chkOutSignal
        '
        Me.chkOutSignal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkOutSignal.Location = New System.Drawing.Point(5, 23)
        Me.chkOutSignal.Name = "chkOutSignal"
        Me.chkOutSignal.Size = New System.Drawing.Size(119, 20)
        Me.chkOutSignal.TabIndex = 22
        Me.chkOutSignal.Text = "Output"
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
        Me.btnPanel0.TabIndex = 21
        Me.btnPanel0.Text = "Test measurement setting"
        Me.btnPanel0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnPanel0.TextIdent = ""
        Me.btnPanel0.TransparentBackground = False
        Me.btnPanel0.UnitNo = -1
        '
        'pnlImageWindow
        '
        Me.pnlImageWindow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlImageWindow.BorderColor = System.Drawing.Color.Empty
        Me.pnlImageWindow.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.pnlImageWindow.Location = New System.Drawing.Point(0, PNL_OFFSET_Y)
        Me.pnlImageWindow.Name = "pnlImageWindow"
        Me.pnlImageWindow.PanelImage = Nothing
        Me.pnlImageWindow.Size = New System.Drawing.Size(PNL_OFFSET_X, 663)
        Me.pnlImageWindow.TransparentBackground = True
        '
        'pnlButton
        '
        Me.pnlButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlButton.BorderColor = System.Drawing.Color.Empty
        Me.pnlButton.Controls.Add(Me.btnEditFlow)
        Me.pnlButton.Controls.Add(Me.btnSave)
        Me.pnlButton.Controls.Add(Me.btnScnChange)
        Me.pnlButton.Controls.Add(Me.btnMeas)
        Me.pnlButton.Controls.Add(Me.btnOperationForm)
        Me.pnlButton.ImageDrawMode = FZ_CustomControl.DrawMode.Center
        Me.pnlButton.Location = New System.Drawing.Point(507, 0)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.PanelImage = Nothing
        Me.pnlButton.Size = New System.Drawing.Size(517, PNL_OFFSET_Y)
        Me.pnlButton.TransparentBackground = False
        '
        'btnEditFlow
        '
        Me.btnEditFlow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnEditFlow.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnEditFlow.DataIdent = ""
        Me.btnEditFlow.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEditFlow.DropDownMenu = Nothing
        Me.btnEditFlow.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnEditFlow.ForeColor = System.Drawing.Color.Teal
        Me.btnEditFlow.Icon = CType(resources.GetObject("btnEditFlow.Icon"), System.Drawing.Image)
        Me.btnEditFlow.IconDisabled = CType(resources.GetObject("btnEditFlow.IconDisabled"), System.Drawing.Image)
        Me.btnEditFlow.ImageDisabled = CType(resources.GetObject("btnEditFlow.ImageDisabled"), System.Drawing.Image)
        Me.btnEditFlow.ImageEnabledOFF = CType(resources.GetObject("btnEditFlow.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnEditFlow.ImageEnabledON = CType(resources.GetObject("btnEditFlow.ImageEnabledON"), System.Drawing.Image)
        Me.btnEditFlow.Location = New System.Drawing.Point(0, 0)
        Me.btnEditFlow.Name = "btnEditFlow"
        Me.btnEditFlow.RefreshWindow = Nothing
        Me.btnEditFlow.Size = New System.Drawing.Size(130, APPMGR_HEIGHT)
        Me.btnEditFlow.StopChangeEvent = True
        Me.btnEditFlow.TabIndex = 5
        Me.btnEditFlow.Text = "Edit flow"
        Me.btnEditFlow.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEditFlow.TextIdent = ""
        Me.btnEditFlow.TransparentBackground = False
        Me.btnEditFlow.UnitNo = -1
        '
        'btnSave
        '
        Me.btnSave.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnSave.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSave.DataIdent = ""
        Me.btnSave.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSave.DropDownMenu = Nothing
        Me.btnSave.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSave.ForeColor = System.Drawing.Color.Teal
        Me.btnSave.Icon = CType(resources.GetObject("btnSave.Icon"), System.Drawing.Image)
        Me.btnSave.IconDisabled = CType(resources.GetObject("btnSave.IconDisabled"), System.Drawing.Image)
        Me.btnSave.ImageDisabled = CType(resources.GetObject("btnSave.ImageDisabled"), System.Drawing.Image)
        Me.btnSave.ImageEnabledOFF = CType(resources.GetObject("btnSave.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnSave.ImageEnabledON = CType(resources.GetObject("btnSave.ImageEnabledON"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(129, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RefreshWindow = Nothing
        Me.btnSave.Size = New System.Drawing.Size(130, APPMGR_HEIGHT)
        Me.btnSave.StopChangeEvent = True
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Data save"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.TextIdent = ""
        Me.btnSave.TransparentBackground = False
        Me.btnSave.UnitNo = -1
        '
        'btnScnChange
        '
        Me.btnScnChange.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnScnChange.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnScnChange.DataIdent = ""
        Me.btnScnChange.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnScnChange.DropDownMenu = Nothing
        Me.btnScnChange.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnScnChange.ForeColor = System.Drawing.Color.Teal
        Me.btnScnChange.Icon = CType(resources.GetObject("btnScnChange.Icon"), System.Drawing.Image)
        Me.btnScnChange.IconDisabled = CType(resources.GetObject("btnScnChange.IconDisabled"), System.Drawing.Image)
        Me.btnScnChange.ImageDisabled = CType(resources.GetObject("btnScnChange.ImageDisabled"), System.Drawing.Image)
        Me.btnScnChange.ImageEnabledOFF = CType(resources.GetObject("btnScnChange.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnScnChange.ImageEnabledON = CType(resources.GetObject("btnScnChange.ImageEnabledON"), System.Drawing.Image)
        Me.btnScnChange.Location = New System.Drawing.Point(258, 0)
        Me.btnScnChange.Name = "btnScnChange"
        Me.btnScnChange.RefreshWindow = Nothing
        Me.btnScnChange.Size = New System.Drawing.Size(130, APPMGR_HEIGHT)
        Me.btnScnChange.StopChangeEvent = True
        Me.btnScnChange.TabIndex = 2
        Me.btnScnChange.Text = "Scene switch"
        Me.btnScnChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnScnChange.TextIdent = ""
        Me.btnScnChange.TransparentBackground = False
        Me.btnScnChange.UnitNo = -1
        '
        'btnMeas
        '
        Me.btnMeas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnMeas.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeas.DataIdent = ""
        Me.btnMeas.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeas.DropDownMenu = Nothing
        Me.btnMeas.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnMeas.ForeColor = System.Drawing.Color.Teal
        Me.btnMeas.Icon = CType(resources.GetObject("btnMeas.Icon"), System.Drawing.Image)
        Me.btnMeas.IconDisabled = CType(resources.GetObject("btnMeas.IconDisabled"), System.Drawing.Image)
        Me.btnMeas.ImageDisabled = CType(resources.GetObject("btnMeas.ImageDisabled"), System.Drawing.Image)
        Me.btnMeas.ImageEnabledOFF = CType(resources.GetObject("btnMeas.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnMeas.ImageEnabledON = CType(resources.GetObject("btnMeas.ImageEnabledON"), System.Drawing.Image)
        Me.btnMeas.Location = New System.Drawing.Point(387, 0)
        Me.btnMeas.Name = "btnMeas"
        Me.btnMeas.RefreshWindow = Nothing
        Me.btnMeas.Size = New System.Drawing.Size(130, PNL_OFFSET_Y)
        Me.btnMeas.StopChangeEvent = True
        Me.btnMeas.TabIndex = 0
        Me.btnMeas.Text = "Measure"
        Me.btnMeas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeas.TextIdent = ""
        Me.btnMeas.TransparentBackground = False
        Me.btnMeas.UnitNo = -1
        '
        'btnOperationForm
        '
        Me.btnOperationForm.BackColor = System.Drawing.Color.Gray
        Me.btnOperationForm.BorderColor = System.Drawing.Color.Empty
        Me.btnOperationForm.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnOperationForm.DataIdent = ""
        Me.btnOperationForm.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnOperationForm.DropDownMenu = Nothing
        Me.btnOperationForm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOperationForm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOperationForm.Icon = Nothing
        Me.btnOperationForm.IconDisabled = Nothing
        Me.btnOperationForm.ImageDisabled = Nothing
        Me.btnOperationForm.ImageEnabledOFF = CType(resources.GetObject("btnOperationForm.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnOperationForm.ImageEnabledON = CType(resources.GetObject("btnOperationForm.ImageEnabledON"), System.Drawing.Image)
        Me.btnOperationForm.Location = New System.Drawing.Point(0, 47)
        Me.btnOperationForm.Name = "btnOperationForm"
        Me.btnOperationForm.RefreshWindow = Nothing
        Me.btnOperationForm.Size = New System.Drawing.Size(180, PNL_LOCKBTN_WIDTH)
        Me.btnOperationForm.StopChangeEvent = True
        Me.btnOperationForm.TabIndex = 6
        Me.btnOperationForm.Text = "Switch to operation mode"
        Me.btnOperationForm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOperationForm.TextIdent = ""
        Me.btnOperationForm.TransparentBackground = False
        Me.btnOperationForm.UnitNo = -1
        '
        'pnlStatus
        '
        Me.pnlStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlStatus.BorderColor = System.Drawing.Color.Empty
        Me.pnlStatus.Controls.Add(Me.lblPLCError)
        Me.pnlStatus.Controls.Add(Me.lblLogError)
        Me.pnlStatus.Controls.Add(Me.lblImageMode)
        Me.pnlStatus.Controls.Add(Me.lblSignalOutputMsg)
        Me.pnlStatus.Controls.Add(Me.lblAdjustingMsg)
        Me.pnlStatus.Controls.Add(Me.lblScene)
        Me.pnlStatus.Controls.Add(Me.lblSceneGroup)
        Me.pnlStatus.ImageDrawMode = FZ_CustomControl.DrawMode.Center
        Me.pnlStatus.Location = New System.Drawing.Point(0, 0)
        Me.pnlStatus.Name = "pnlStatus"
        Me.pnlStatus.PanelImage = Nothing
        Me.pnlStatus.Size = New System.Drawing.Size(507, PNL_OFFSET_Y)
        Me.pnlStatus.TransparentBackground = False
        '
        'lblPLCError
        '
        Me.lblPLCError.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPLCError.DataIdent = ""
        Me.lblPLCError.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPLCError.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblPLCError.ForeColor = System.Drawing.Color.Red
        Me.lblPLCError.Location = New System.Drawing.Point(120, 47)
        Me.lblPLCError.Name = "lblPLCError"
        Me.lblPLCError.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPLCError.RefreshWindow = Nothing
        Me.lblPLCError.Size = New System.Drawing.Size(158, 24)
        Me.lblPLCError.StopChangeEvent = True
        Me.lblPLCError.TabIndex = 24
        Me.lblPLCError.Text = "PLC Link error"
        Me.lblPLCError.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblLogError.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblLogError.ForeColor = System.Drawing.Color.Red
        Me.lblLogError.Location = New System.Drawing.Point(120, 13)
        Me.lblLogError.Name = "lblLogError"
        Me.lblLogError.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblLogError.RefreshWindow = Nothing
        Me.lblLogError.Size = New System.Drawing.Size(150, 32)
        Me.lblLogError.StopChangeEvent = True
        Me.lblLogError.TabIndex = 23
        Me.lblLogError.Text = "Logging error"
        Me.lblLogError.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblLogError.TextIdent = ""
        Me.lblLogError.TransparentBackground = False
        Me.lblLogError.UnitNo = -1
        Me.lblLogError.Visible = False
        '
        'lblImageMode
        '
        Me.lblImageMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblImageMode.DataIdent = ""
        Me.lblImageMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageMode.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblImageMode.ForeColor = System.Drawing.Color.White
        Me.lblImageMode.Location = New System.Drawing.Point(361, 61)
        Me.lblImageMode.Name = "lblImageMode"
        Me.lblImageMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageMode.RefreshWindow = Nothing
        Me.lblImageMode.Size = New System.Drawing.Size(136, 20)
        Me.lblImageMode.StopChangeEvent = True
        Me.lblImageMode.TabIndex = 9
        Me.lblImageMode.Text = "ImageMode"
        Me.lblImageMode.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblImageMode.TextIdent = ""
        Me.lblImageMode.TransparentBackground = True
        Me.lblImageMode.UnitNo = -1
        '
        'lblSignalOutputMsg
        '
        Me.lblSignalOutputMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSignalOutputMsg.DataIdent = ""
        Me.lblSignalOutputMsg.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSignalOutputMsg.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSignalOutputMsg.ForeColor = System.Drawing.Color.White
        Me.lblSignalOutputMsg.Location = New System.Drawing.Point(372, 42)
        Me.lblSignalOutputMsg.Name = "lblSignalOutputMsg"
        Me.lblSignalOutputMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSignalOutputMsg.RefreshWindow = Nothing
        Me.lblSignalOutputMsg.Size = New System.Drawing.Size(127, 20)
        Me.lblSignalOutputMsg.StopChangeEvent = True
        Me.lblSignalOutputMsg.TabIndex = 22
        Me.lblSignalOutputMsg.Text = "Signal output  OFF"
        Me.lblSignalOutputMsg.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSignalOutputMsg.TextIdent = ""
        Me.lblSignalOutputMsg.TransparentBackground = True
        Me.lblSignalOutputMsg.UnitNo = -1
        '
        'lblAdjustingMsg
        '
        Me.lblAdjustingMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAdjustingMsg.DataIdent = ""
        Me.lblAdjustingMsg.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAdjustingMsg.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular)
        Me.lblAdjustingMsg.ForeColor = System.Drawing.Color.White
        Me.lblAdjustingMsg.Location = New System.Drawing.Point(145, 8)
        Me.lblAdjustingMsg.Name = "lblAdjustingMsg"
        Me.lblAdjustingMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAdjustingMsg.RefreshWindow = Nothing
        Me.lblAdjustingMsg.Size = New System.Drawing.Size(150, 32)
        Me.lblAdjustingMsg.StopChangeEvent = True
        Me.lblAdjustingMsg.TabIndex = 21
        Me.lblAdjustingMsg.Text = "Adjusting"
        Me.lblAdjustingMsg.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAdjustingMsg.TextIdent = ""
        Me.lblAdjustingMsg.TransparentBackground = True
        Me.lblAdjustingMsg.UnitNo = -1
        '
        'lblScene
        '
        Me.lblScene.DataIdent = ""
        Me.lblScene.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblScene.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblScene.ForeColor = System.Drawing.Color.White
        Me.lblScene.Location = New System.Drawing.Point(286, 23)
        Me.lblScene.Name = "lblScene"
        Me.lblScene.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScene.RefreshWindow = Nothing
        Me.lblScene.Size = New System.Drawing.Size(215, 16)
        Me.lblScene.StopChangeEvent = True
        Me.lblScene.TabIndex = 6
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
        Me.lblSceneGroup.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSceneGroup.ForeColor = System.Drawing.Color.White
        Me.lblSceneGroup.Location = New System.Drawing.Point(288, 4)
        Me.lblSceneGroup.Name = "lblSceneGroup"
        Me.lblSceneGroup.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSceneGroup.RefreshWindow = Nothing
        Me.lblSceneGroup.Size = New System.Drawing.Size(215, 21)
        Me.lblSceneGroup.StopChangeEvent = True
        Me.lblSceneGroup.TabIndex = 21
        Me.lblSceneGroup.Text = "0.Scene group0"
        Me.lblSceneGroup.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSceneGroup.TextIdent = ""
        Me.lblSceneGroup.TransparentBackground = True
        Me.lblSceneGroup.UnitNo = -1
        '
        'MeasureInit1
        '
        Me.MeasureInit1.userForm = Me
        '
        'MeasureDisp1
        '
        Me.MeasureDisp1.userForm = Me
        '
        'ButtonImageList
        '
        Me.ButtonImageList.ImageSize = New System.Drawing.Size(256, 20)
        Me.ButtonImageList.Images.Clear()
        Me.ButtonImageList.Images.Add(CType(resources.GetObject("resource5"), System.Drawing.Image))
        Me.ButtonImageList.Images.Add(CType(resources.GetObject("resource6"), System.Drawing.Image))
        Me.ButtonImageList.Images.Add(CType(resources.GetObject("resource7"), System.Drawing.Image))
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
        'scdDATASAVE
        '
        Me.scdDATASAVE.command = "DATASAVE"
        Me.scdDATASAVE.userForm = Me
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
        'timPLCLinkError
        '
        Me.timPLCLinkError.Interval = 10000
        '
        'FZ_AdjustmentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Menu = Me.mainMenu1
        Me.Name = "FZ_AdjustmentForm"
        Me.Text = "FZ-Main"
        Me.pnlForm.ResumeLayout(False)
        Me.gplPanel1.ResumeLayout(False)
        Me.gplPanel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.gplPanel3.ResumeLayout(False)
        Me.gplPanel2.ResumeLayout(False)
        Me.gplPanel0.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.pnlButton.ResumeLayout(False)
        Me.pnlStatus.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
