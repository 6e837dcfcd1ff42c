Partial Class NormalForm
Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx2 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx1 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.LabelEx5 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx3 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx4 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx5 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx6 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx7 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx8 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx9 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx10 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx9 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx11 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx12 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx10 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx13 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx14 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx15 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx15 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx16 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx17 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx17 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx18 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx19 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx21 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx22 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx20 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx23 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx24 = New FZ_CustomControl.RadioButtonEx
        Me.ContextAreaEnabled = New System.Windows.Forms.ContextMenu
        Me.MenuItemTitle = New System.Windows.Forms.MenuItem
        Me.MenuItemDeviation = New System.Windows.Forms.MenuItem
        Me.MenuItemSearch = New System.Windows.Forms.MenuItem
        Me.MenuItemColorData = New System.Windows.Forms.MenuItem
        Me.MenuItemOFF = New System.Windows.Forms.MenuItem
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.grpPos = New FZ_CustomControl.GroupPanel
        Me.stdsetPos = New FZ_CustomControl.StandardSet
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.lblSubregionPos = New FZ_CustomControl.LabelEx
        Me.rdoNotDisp2 = New FZ_CustomControl.RadioButtonEx
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.rdoDisp2 = New FZ_CustomControl.RadioButtonEx
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.coorsetpos = New FZ_CustomControl.CoordinateSetControl
        Me.grpOutputPosition = New FZ_CustomControl.GroupPanel
        Me.rdoNotDisp1 = New FZ_CustomControl.RadioButtonEx
        Me.lblMeasurePos = New FZ_CustomControl.LabelEx
        Me.rdoDisp1 = New FZ_CustomControl.RadioButtonEx
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.grpDisplaySetting = New FZ_CustomControl.GroupPanel
        Me.rdoAreaNum = New FZ_CustomControl.RadioButtonEx
        Me.lblDisplayKind = New FZ_CustomControl.LabelEx
        Me.rdoCorrelation = New FZ_CustomControl.RadioButtonEx
        Me.rdoPosition = New FZ_CustomControl.RadioButtonEx
        Me.rdoDeviation = New FZ_CustomControl.RadioButtonEx
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.grpSeparateArea = New FZ_CustomControl.GroupPanel
        Me.ValAreaMargin = New FZ_CustomControl.ValueSetControl
        Me.lblRegionMargin = New FZ_CustomControl.LabelEx
        Me.lblCandidateLv = New FZ_CustomControl.LabelEx
        Me.valCandidateLv = New FZ_CustomControl.ValueSetControl
        Me.chkSubPic = New FZ_CustomControl.CheckBoxEx
        Me.grpJudgeCondition = New FZ_CustomControl.GroupPanel
        Me.limCount = New FZ_CustomControl.LimitBox
        Me.lblCount = New FZ_CustomControl.LabelEx
        Me.lblCountVal = New FZ_CustomControl.LabelEx
        Me.limDeviation = New FZ_CustomControl.LimitBox
        Me.lblDeviation = New FZ_CustomControl.LabelEx
        Me.lblDeviationVal = New FZ_CustomControl.LabelEx
        Me.limValue = New FZ_CustomControl.LimitBox
        Me.lblCorrelation = New FZ_CustomControl.LabelEx
        Me.lblSoukanVal = New FZ_CustomControl.LabelEx
        Me.lblSerchAngleVal = New FZ_CustomControl.LabelEx
        Me.lblSerchYVal = New FZ_CustomControl.LabelEx
        Me.lblSerchXVal = New FZ_CustomControl.LabelEx
        Me.limSerchAngle = New FZ_CustomControl.LimitBox
        Me.limSerchY = New FZ_CustomControl.LimitBox
        Me.limSerchX = New FZ_CustomControl.LimitBox
        Me.lblSerchAngle = New FZ_CustomControl.LabelEx
        Me.lblSerchY = New FZ_CustomControl.LabelEx
        Me.lblSerchX = New FZ_CustomControl.LabelEx
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.btnMeasureRef = New FZ_CustomControl.ImageButton
        Me.grpRefPos = New FZ_CustomControl.GroupPanel
        Me.stdsetRefPos = New FZ_CustomControl.StandardSet
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.lblAreaCautionMes = New FZ_CustomControl.LabelEx
        Me.chkDisableKeep = New FZ_CustomControl.CheckBoxEx
        Me.chkMakeModel = New FZ_CustomControl.CheckBoxEx
        Me.grpImageRegist = New FZ_CustomControl.GroupPanel
        Me.lblModelRegMes = New FZ_CustomControl.LabelEx
        Me.btnDel = New FZ_CustomControl.ImageButton
        Me.btnReRegist = New FZ_CustomControl.ImageButton
        Me.btnModelDisp = New FZ_CustomControl.ImageButton
        Me.grpPanelPage2 = New FZ_CustomControl.GroupPanel
        Me.lblSeidoValue2 = New FZ_CustomControl.LabelEx
        Me.lblStabValue2 = New FZ_CustomControl.LabelEx
        Me.trkStab2 = New FZ_CustomControl.SliderSet
        Me.trkSeido2 = New FZ_CustomControl.SliderSet
        Me.lblStab2 = New FZ_CustomControl.LabelEx
        Me.lblHighSpeed2A = New FZ_CustomControl.LabelEx
        Me.lblHighSeido2 = New FZ_CustomControl.LabelEx
        Me.lblHighSpeed2 = New FZ_CustomControl.LabelEx
        Me.lblAntei2 = New FZ_CustomControl.LabelEx
        Me.lblSeido2 = New FZ_CustomControl.LabelEx
        Me.btnClearNotArea = New FZ_CustomControl.ImageButton
        Me.btnReturn = New FZ_CustomControl.ImageButton
        Me.lblDivisionNumberY = New FZ_CustomControl.LabelEx
        Me.lblDivisionNumberX = New FZ_CustomControl.LabelEx
        Me.chkPlainAreaInspection = New FZ_CustomControl.CheckBoxEx
        Me.ValueSetControl2 = New FZ_CustomControl.ValueSetControl
        Me.ValueSetControl1 = New FZ_CustomControl.ValueSetControl
        Me.grpPanelPage1 = New FZ_CustomControl.GroupPanel
        Me.btnSensitiveModelSetting = New FZ_CustomControl.ImageButton
        Me.lblSeidoValue = New FZ_CustomControl.LabelEx
        Me.lblStabValue = New FZ_CustomControl.LabelEx
        Me.trkStab = New FZ_CustomControl.SliderSet
        Me.trkSeido1 = New FZ_CustomControl.SliderSet
        Me.lblStab = New FZ_CustomControl.LabelEx
        Me.lblHighSpeed1A = New FZ_CustomControl.LabelEx
        Me.lblHighSeido1 = New FZ_CustomControl.LabelEx
        Me.lblHighSpeed1 = New FZ_CustomControl.LabelEx
        Me.lblAntei1 = New FZ_CustomControl.LabelEx
        Me.lblSeido1 = New FZ_CustomControl.LabelEx
        Me.chkTurn1 = New FZ_CustomControl.CheckBoxEx
        Me.grpTurn1 = New FZ_CustomControl.GroupPanel
        Me.lblChopAngle = New FZ_CustomControl.LabelEx
        Me.valRotdeg = New FZ_CustomControl.ValueSetControl
        Me.lblTurnRange1 = New FZ_CustomControl.LabelEx
        Me.limTurnRange1 = New FZ_CustomControl.LimitBox
        Me.chkSerch = New FZ_CustomControl.CheckBoxEx
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.CheckBoxEx4 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx5 = New FZ_CustomControl.CheckBoxEx
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.LabelEx18 = New FZ_CustomControl.LabelEx
        Me.LabelEx21 = New FZ_CustomControl.LabelEx
        Me.GroupPanel4 = New FZ_CustomControl.GroupPanel
        Me.RadioButtonEx25 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx26 = New FZ_CustomControl.RadioButtonEx
        Me.CoordinateSetControl1 = New FZ_CustomControl.CoordinateSetControl
        Me.CheckBoxEx6 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx7 = New FZ_CustomControl.CheckBoxEx
        Me.GroupPanel5 = New FZ_CustomControl.GroupPanel
        Me.LabelEx22 = New FZ_CustomControl.LabelEx
        Me.LabelEx23 = New FZ_CustomControl.LabelEx
        Me.GroupPanel6 = New FZ_CustomControl.GroupPanel
        Me.RadioButtonEx27 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx28 = New FZ_CustomControl.RadioButtonEx
        Me.CoordinateSetControl2 = New FZ_CustomControl.CoordinateSetControl
        Me.tabMenu3.SuspendLayout()
        Me.grpPos.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.grpOutputPosition.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpDisplaySetting.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.grpSeparateArea.SuspendLayout()
        Me.grpJudgeCondition.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.grpRefPos.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpImageRegist.SuspendLayout()
        Me.grpPanelPage2.SuspendLayout()
        Me.grpPanelPage1.SuspendLayout()
        Me.grpTurn1.SuspendLayout()
        Me.tcNormal.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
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
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(3, 7)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(120, 16)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 3
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'RadioButtonEx2
        '
        Me.RadioButtonEx2.Checked = True
        Me.RadioButtonEx2.DataIdent = ""
        Me.RadioButtonEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx2.Location = New System.Drawing.Point(212, 5)
        Me.RadioButtonEx2.Name = "RadioButtonEx2"
        Me.RadioButtonEx2.RefreshWindow = Nothing
        Me.RadioButtonEx2.Size = New System.Drawing.Size(95, 21)
        Me.RadioButtonEx2.TabIndex = 1
        Me.RadioButtonEx2.TabStop = False
        Me.RadioButtonEx2.Text = "なし"
        Me.RadioButtonEx2.TextIdent = ""
        Me.RadioButtonEx2.TransparentBackground = True
        Me.RadioButtonEx2.UnitNo = -1
        Me.RadioButtonEx2.Value = 1
        '
        'RadioButtonEx1
        '
        Me.RadioButtonEx1.Checked = True
        Me.RadioButtonEx1.DataIdent = ""
        Me.RadioButtonEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx1.Location = New System.Drawing.Point(123, 8)
        Me.RadioButtonEx1.Name = "RadioButtonEx1"
        Me.RadioButtonEx1.RefreshWindow = Nothing
        Me.RadioButtonEx1.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx1.TabIndex = 2
        Me.RadioButtonEx1.TabStop = False
        Me.RadioButtonEx1.Text = "あり"
        Me.RadioButtonEx1.TextIdent = ""
        Me.RadioButtonEx1.TransparentBackground = True
        Me.RadioButtonEx1.UnitNo = -1
        Me.RadioButtonEx1.Value = 1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(3, 8)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(100, 16)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 3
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
        Me.LabelEx5.Location = New System.Drawing.Point(3, 11)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(114, 16)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 3
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = ""
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'RadioButtonEx3
        '
        Me.RadioButtonEx3.Checked = True
        Me.RadioButtonEx3.DataIdent = ""
        Me.RadioButtonEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx3.Location = New System.Drawing.Point(123, 11)
        Me.RadioButtonEx3.Name = "RadioButtonEx3"
        Me.RadioButtonEx3.RefreshWindow = Nothing
        Me.RadioButtonEx3.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx3.TabIndex = 2
        Me.RadioButtonEx3.TabStop = False
        Me.RadioButtonEx3.Text = "あり"
        Me.RadioButtonEx3.TextIdent = ""
        Me.RadioButtonEx3.TransparentBackground = True
        Me.RadioButtonEx3.UnitNo = -1
        Me.RadioButtonEx3.Value = 1
        '
        'RadioButtonEx4
        '
        Me.RadioButtonEx4.Checked = True
        Me.RadioButtonEx4.DataIdent = ""
        Me.RadioButtonEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx4.Location = New System.Drawing.Point(212, 6)
        Me.RadioButtonEx4.Name = "RadioButtonEx4"
        Me.RadioButtonEx4.RefreshWindow = Nothing
        Me.RadioButtonEx4.Size = New System.Drawing.Size(84, 21)
        Me.RadioButtonEx4.TabIndex = 1
        Me.RadioButtonEx4.TabStop = False
        Me.RadioButtonEx4.Text = "なし"
        Me.RadioButtonEx4.TextIdent = ""
        Me.RadioButtonEx4.TransparentBackground = True
        Me.RadioButtonEx4.UnitNo = -1
        Me.RadioButtonEx4.Value = 1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(3, 11)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(114, 16)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 3
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx6.TextIdent = ""
        Me.LabelEx6.TransparentBackground = True
        Me.LabelEx6.UnitNo = -1
        '
        'RadioButtonEx5
        '
        Me.RadioButtonEx5.Checked = True
        Me.RadioButtonEx5.DataIdent = ""
        Me.RadioButtonEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx5.Location = New System.Drawing.Point(123, 11)
        Me.RadioButtonEx5.Name = "RadioButtonEx5"
        Me.RadioButtonEx5.RefreshWindow = Nothing
        Me.RadioButtonEx5.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx5.TabIndex = 2
        Me.RadioButtonEx5.TabStop = False
        Me.RadioButtonEx5.Text = "あり"
        Me.RadioButtonEx5.TextIdent = ""
        Me.RadioButtonEx5.TransparentBackground = True
        Me.RadioButtonEx5.UnitNo = -1
        Me.RadioButtonEx5.Value = 1
        '
        'RadioButtonEx6
        '
        Me.RadioButtonEx6.Checked = True
        Me.RadioButtonEx6.DataIdent = ""
        Me.RadioButtonEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx6.Location = New System.Drawing.Point(212, 6)
        Me.RadioButtonEx6.Name = "RadioButtonEx6"
        Me.RadioButtonEx6.RefreshWindow = Nothing
        Me.RadioButtonEx6.Size = New System.Drawing.Size(84, 21)
        Me.RadioButtonEx6.TabIndex = 1
        Me.RadioButtonEx6.TabStop = False
        Me.RadioButtonEx6.Text = "なし"
        Me.RadioButtonEx6.TextIdent = ""
        Me.RadioButtonEx6.TransparentBackground = True
        Me.RadioButtonEx6.UnitNo = -1
        Me.RadioButtonEx6.Value = 1
        '
        'LabelEx7
        '
        Me.LabelEx7.DataIdent = ""
        Me.LabelEx7.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx7.Location = New System.Drawing.Point(3, 8)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(100, 16)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 3
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx7.TextIdent = ""
        Me.LabelEx7.TransparentBackground = True
        Me.LabelEx7.UnitNo = -1
        '
        'RadioButtonEx7
        '
        Me.RadioButtonEx7.Checked = True
        Me.RadioButtonEx7.DataIdent = ""
        Me.RadioButtonEx7.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx7.Location = New System.Drawing.Point(123, 8)
        Me.RadioButtonEx7.Name = "RadioButtonEx7"
        Me.RadioButtonEx7.RefreshWindow = Nothing
        Me.RadioButtonEx7.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx7.TabIndex = 2
        Me.RadioButtonEx7.TabStop = False
        Me.RadioButtonEx7.Text = "相関"
        Me.RadioButtonEx7.TextIdent = ""
        Me.RadioButtonEx7.TransparentBackground = True
        Me.RadioButtonEx7.UnitNo = -1
        Me.RadioButtonEx7.Value = 1
        '
        'RadioButtonEx8
        '
        Me.RadioButtonEx8.Checked = True
        Me.RadioButtonEx8.DataIdent = ""
        Me.RadioButtonEx8.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx8.Location = New System.Drawing.Point(212, 5)
        Me.RadioButtonEx8.Name = "RadioButtonEx8"
        Me.RadioButtonEx8.RefreshWindow = Nothing
        Me.RadioButtonEx8.Size = New System.Drawing.Size(95, 21)
        Me.RadioButtonEx8.TabIndex = 1
        Me.RadioButtonEx8.TabStop = False
        Me.RadioButtonEx8.Text = "形状"
        Me.RadioButtonEx8.TextIdent = ""
        Me.RadioButtonEx8.TransparentBackground = True
        Me.RadioButtonEx8.UnitNo = -1
        Me.RadioButtonEx8.Value = 1
        '
        'LabelEx8
        '
        Me.LabelEx8.DataIdent = ""
        Me.LabelEx8.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx8.Location = New System.Drawing.Point(3, 11)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(114, 16)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 3
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = ""
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
        '
        'RadioButtonEx9
        '
        Me.RadioButtonEx9.Checked = True
        Me.RadioButtonEx9.DataIdent = ""
        Me.RadioButtonEx9.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx9.Location = New System.Drawing.Point(123, 11)
        Me.RadioButtonEx9.Name = "RadioButtonEx9"
        Me.RadioButtonEx9.RefreshWindow = Nothing
        Me.RadioButtonEx9.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx9.TabIndex = 2
        Me.RadioButtonEx9.TabStop = False
        Me.RadioButtonEx9.Text = "あり"
        Me.RadioButtonEx9.TextIdent = ""
        Me.RadioButtonEx9.TransparentBackground = True
        Me.RadioButtonEx9.UnitNo = -1
        Me.RadioButtonEx9.Value = 1
        '
        'RadioButtonEx10
        '
        Me.RadioButtonEx10.Checked = True
        Me.RadioButtonEx10.DataIdent = ""
        Me.RadioButtonEx10.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx10.Location = New System.Drawing.Point(212, 6)
        Me.RadioButtonEx10.Name = "RadioButtonEx10"
        Me.RadioButtonEx10.RefreshWindow = Nothing
        Me.RadioButtonEx10.Size = New System.Drawing.Size(84, 21)
        Me.RadioButtonEx10.TabIndex = 1
        Me.RadioButtonEx10.TabStop = False
        Me.RadioButtonEx10.Text = "なし"
        Me.RadioButtonEx10.TextIdent = ""
        Me.RadioButtonEx10.TransparentBackground = True
        Me.RadioButtonEx10.UnitNo = -1
        Me.RadioButtonEx10.Value = 1
        '
        'LabelEx9
        '
        Me.LabelEx9.DataIdent = ""
        Me.LabelEx9.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx9.Location = New System.Drawing.Point(3, 11)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx9.RefreshWindow = Nothing
        Me.LabelEx9.Size = New System.Drawing.Size(114, 16)
        Me.LabelEx9.StopChangeEvent = True
        Me.LabelEx9.TabIndex = 3
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx9.TextIdent = ""
        Me.LabelEx9.TransparentBackground = True
        Me.LabelEx9.UnitNo = -1
        '
        'RadioButtonEx11
        '
        Me.RadioButtonEx11.Checked = True
        Me.RadioButtonEx11.DataIdent = ""
        Me.RadioButtonEx11.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx11.Location = New System.Drawing.Point(123, 11)
        Me.RadioButtonEx11.Name = "RadioButtonEx11"
        Me.RadioButtonEx11.RefreshWindow = Nothing
        Me.RadioButtonEx11.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx11.TabIndex = 2
        Me.RadioButtonEx11.TabStop = False
        Me.RadioButtonEx11.Text = "あり"
        Me.RadioButtonEx11.TextIdent = ""
        Me.RadioButtonEx11.TransparentBackground = True
        Me.RadioButtonEx11.UnitNo = -1
        Me.RadioButtonEx11.Value = 1
        '
        'RadioButtonEx12
        '
        Me.RadioButtonEx12.Checked = True
        Me.RadioButtonEx12.DataIdent = ""
        Me.RadioButtonEx12.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx12.Location = New System.Drawing.Point(212, 6)
        Me.RadioButtonEx12.Name = "RadioButtonEx12"
        Me.RadioButtonEx12.RefreshWindow = Nothing
        Me.RadioButtonEx12.Size = New System.Drawing.Size(84, 21)
        Me.RadioButtonEx12.TabIndex = 1
        Me.RadioButtonEx12.TabStop = False
        Me.RadioButtonEx12.Text = "なし"
        Me.RadioButtonEx12.TextIdent = ""
        Me.RadioButtonEx12.TransparentBackground = True
        Me.RadioButtonEx12.UnitNo = -1
        Me.RadioButtonEx12.Value = 1
        '
        'LabelEx10
        '
        Me.LabelEx10.DataIdent = ""
        Me.LabelEx10.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx10.Location = New System.Drawing.Point(3, 11)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx10.RefreshWindow = Nothing
        Me.LabelEx10.Size = New System.Drawing.Size(114, 16)
        Me.LabelEx10.StopChangeEvent = True
        Me.LabelEx10.TabIndex = 3
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx10.TextIdent = ""
        Me.LabelEx10.TransparentBackground = True
        Me.LabelEx10.UnitNo = -1
        '
        'RadioButtonEx13
        '
        Me.RadioButtonEx13.Checked = True
        Me.RadioButtonEx13.DataIdent = ""
        Me.RadioButtonEx13.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx13.Location = New System.Drawing.Point(123, 11)
        Me.RadioButtonEx13.Name = "RadioButtonEx13"
        Me.RadioButtonEx13.RefreshWindow = Nothing
        Me.RadioButtonEx13.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx13.TabIndex = 2
        Me.RadioButtonEx13.TabStop = False
        Me.RadioButtonEx13.Text = "簡易"
        Me.RadioButtonEx13.TextIdent = ""
        Me.RadioButtonEx13.TransparentBackground = True
        Me.RadioButtonEx13.UnitNo = -1
        Me.RadioButtonEx13.Value = 1
        '
        'RadioButtonEx14
        '
        Me.RadioButtonEx14.Checked = True
        Me.RadioButtonEx14.DataIdent = ""
        Me.RadioButtonEx14.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx14.Location = New System.Drawing.Point(212, 6)
        Me.RadioButtonEx14.Name = "RadioButtonEx14"
        Me.RadioButtonEx14.RefreshWindow = Nothing
        Me.RadioButtonEx14.Size = New System.Drawing.Size(84, 21)
        Me.RadioButtonEx14.TabIndex = 1
        Me.RadioButtonEx14.TabStop = False
        Me.RadioButtonEx14.Text = "詳細"
        Me.RadioButtonEx14.TextIdent = ""
        Me.RadioButtonEx14.TransparentBackground = True
        Me.RadioButtonEx14.UnitNo = -1
        Me.RadioButtonEx14.Value = 1
        '
        'LabelEx15
        '
        Me.LabelEx15.DataIdent = ""
        Me.LabelEx15.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx15.Location = New System.Drawing.Point(3, 11)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx15.RefreshWindow = Nothing
        Me.LabelEx15.Size = New System.Drawing.Size(114, 16)
        Me.LabelEx15.StopChangeEvent = True
        Me.LabelEx15.TabIndex = 3
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx15.TextIdent = ""
        Me.LabelEx15.TransparentBackground = True
        Me.LabelEx15.UnitNo = -1
        '
        'RadioButtonEx15
        '
        Me.RadioButtonEx15.Checked = True
        Me.RadioButtonEx15.DataIdent = ""
        Me.RadioButtonEx15.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx15.Location = New System.Drawing.Point(123, 11)
        Me.RadioButtonEx15.Name = "RadioButtonEx15"
        Me.RadioButtonEx15.RefreshWindow = Nothing
        Me.RadioButtonEx15.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx15.TabIndex = 2
        Me.RadioButtonEx15.TabStop = False
        Me.RadioButtonEx15.Text = "簡易"
        Me.RadioButtonEx15.TextIdent = ""
        Me.RadioButtonEx15.TransparentBackground = True
        Me.RadioButtonEx15.UnitNo = -1
        Me.RadioButtonEx15.Value = 1
        '
        'RadioButtonEx16
        '
        Me.RadioButtonEx16.Checked = True
        Me.RadioButtonEx16.DataIdent = ""
        Me.RadioButtonEx16.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx16.Location = New System.Drawing.Point(212, 6)
        Me.RadioButtonEx16.Name = "RadioButtonEx16"
        Me.RadioButtonEx16.RefreshWindow = Nothing
        Me.RadioButtonEx16.Size = New System.Drawing.Size(84, 21)
        Me.RadioButtonEx16.TabIndex = 1
        Me.RadioButtonEx16.TabStop = False
        Me.RadioButtonEx16.Text = "詳細"
        Me.RadioButtonEx16.TextIdent = ""
        Me.RadioButtonEx16.TransparentBackground = True
        Me.RadioButtonEx16.UnitNo = -1
        Me.RadioButtonEx16.Value = 1
        '
        'LabelEx17
        '
        Me.LabelEx17.DataIdent = ""
        Me.LabelEx17.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx17.Location = New System.Drawing.Point(3, 8)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx17.RefreshWindow = Nothing
        Me.LabelEx17.Size = New System.Drawing.Size(100, 16)
        Me.LabelEx17.StopChangeEvent = True
        Me.LabelEx17.TabIndex = 3
        Me.LabelEx17.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx17.TextIdent = ""
        Me.LabelEx17.TransparentBackground = True
        Me.LabelEx17.UnitNo = -1
        '
        'RadioButtonEx17
        '
        Me.RadioButtonEx17.Checked = True
        Me.RadioButtonEx17.DataIdent = ""
        Me.RadioButtonEx17.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx17.Location = New System.Drawing.Point(123, 8)
        Me.RadioButtonEx17.Name = "RadioButtonEx17"
        Me.RadioButtonEx17.RefreshWindow = Nothing
        Me.RadioButtonEx17.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx17.TabIndex = 2
        Me.RadioButtonEx17.TabStop = False
        Me.RadioButtonEx17.Text = "相関"
        Me.RadioButtonEx17.TextIdent = ""
        Me.RadioButtonEx17.TransparentBackground = True
        Me.RadioButtonEx17.UnitNo = -1
        Me.RadioButtonEx17.Value = 1
        '
        'RadioButtonEx18
        '
        Me.RadioButtonEx18.Checked = True
        Me.RadioButtonEx18.DataIdent = ""
        Me.RadioButtonEx18.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx18.Location = New System.Drawing.Point(212, 5)
        Me.RadioButtonEx18.Name = "RadioButtonEx18"
        Me.RadioButtonEx18.RefreshWindow = Nothing
        Me.RadioButtonEx18.Size = New System.Drawing.Size(95, 21)
        Me.RadioButtonEx18.TabIndex = 1
        Me.RadioButtonEx18.TabStop = False
        Me.RadioButtonEx18.Text = "形状"
        Me.RadioButtonEx18.TextIdent = ""
        Me.RadioButtonEx18.TransparentBackground = True
        Me.RadioButtonEx18.UnitNo = -1
        Me.RadioButtonEx18.Value = 1
        '
        'LabelEx19
        '
        Me.LabelEx19.DataIdent = ""
        Me.LabelEx19.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx19.Location = New System.Drawing.Point(3, 10)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx19.RefreshWindow = Nothing
        Me.LabelEx19.Size = New System.Drawing.Size(114, 16)
        Me.LabelEx19.StopChangeEvent = True
        Me.LabelEx19.TabIndex = 3
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx19.TextIdent = ""
        Me.LabelEx19.TransparentBackground = True
        Me.LabelEx19.UnitNo = -1
        '
        'RadioButtonEx21
        '
        Me.RadioButtonEx21.Checked = True
        Me.RadioButtonEx21.DataIdent = ""
        Me.RadioButtonEx21.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx21.Location = New System.Drawing.Point(123, 11)
        Me.RadioButtonEx21.Name = "RadioButtonEx21"
        Me.RadioButtonEx21.RefreshWindow = Nothing
        Me.RadioButtonEx21.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx21.TabIndex = 2
        Me.RadioButtonEx21.TabStop = False
        Me.RadioButtonEx21.Text = "あり"
        Me.RadioButtonEx21.TextIdent = ""
        Me.RadioButtonEx21.TransparentBackground = True
        Me.RadioButtonEx21.UnitNo = -1
        Me.RadioButtonEx21.Value = 1
        '
        'RadioButtonEx22
        '
        Me.RadioButtonEx22.Checked = True
        Me.RadioButtonEx22.DataIdent = ""
        Me.RadioButtonEx22.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx22.Location = New System.Drawing.Point(212, 6)
        Me.RadioButtonEx22.Name = "RadioButtonEx22"
        Me.RadioButtonEx22.RefreshWindow = Nothing
        Me.RadioButtonEx22.Size = New System.Drawing.Size(84, 21)
        Me.RadioButtonEx22.TabIndex = 1
        Me.RadioButtonEx22.TabStop = False
        Me.RadioButtonEx22.Text = "なし"
        Me.RadioButtonEx22.TextIdent = ""
        Me.RadioButtonEx22.TransparentBackground = True
        Me.RadioButtonEx22.UnitNo = -1
        Me.RadioButtonEx22.Value = 1
        '
        'LabelEx20
        '
        Me.LabelEx20.DataIdent = ""
        Me.LabelEx20.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx20.Location = New System.Drawing.Point(3, 11)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx20.RefreshWindow = Nothing
        Me.LabelEx20.Size = New System.Drawing.Size(114, 16)
        Me.LabelEx20.StopChangeEvent = True
        Me.LabelEx20.TabIndex = 3
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx20.TextIdent = ""
        Me.LabelEx20.TransparentBackground = True
        Me.LabelEx20.UnitNo = -1
        '
        'RadioButtonEx23
        '
        Me.RadioButtonEx23.Checked = True
        Me.RadioButtonEx23.DataIdent = ""
        Me.RadioButtonEx23.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx23.Location = New System.Drawing.Point(123, 11)
        Me.RadioButtonEx23.Name = "RadioButtonEx23"
        Me.RadioButtonEx23.RefreshWindow = Nothing
        Me.RadioButtonEx23.Size = New System.Drawing.Size(70, 15)
        Me.RadioButtonEx23.TabIndex = 2
        Me.RadioButtonEx23.TabStop = False
        Me.RadioButtonEx23.Text = "あり"
        Me.RadioButtonEx23.TextIdent = ""
        Me.RadioButtonEx23.TransparentBackground = True
        Me.RadioButtonEx23.UnitNo = -1
        Me.RadioButtonEx23.Value = 1
        '
        'RadioButtonEx24
        '
        Me.RadioButtonEx24.Checked = True
        Me.RadioButtonEx24.DataIdent = ""
        Me.RadioButtonEx24.DataType = FZ_CustomControl.DATATYPE.None
        Me.RadioButtonEx24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx24.Location = New System.Drawing.Point(212, 6)
        Me.RadioButtonEx24.Name = "RadioButtonEx24"
        Me.RadioButtonEx24.RefreshWindow = Nothing
        Me.RadioButtonEx24.Size = New System.Drawing.Size(84, 21)
        Me.RadioButtonEx24.TabIndex = 1
        Me.RadioButtonEx24.TabStop = False
        Me.RadioButtonEx24.Text = "なし"
        Me.RadioButtonEx24.TextIdent = ""
        Me.RadioButtonEx24.TransparentBackground = True
        Me.RadioButtonEx24.UnitNo = -1
        Me.RadioButtonEx24.Value = 1
        '
        'ContextAreaEnabled
        '
        Me.ContextAreaEnabled.MenuItems.Add(Me.MenuItemTitle)
        Me.ContextAreaEnabled.MenuItems.Add(Me.MenuItemDeviation)
        Me.ContextAreaEnabled.MenuItems.Add(Me.MenuItemSearch)
        Me.ContextAreaEnabled.MenuItems.Add(Me.MenuItemColorData)
        Me.ContextAreaEnabled.MenuItems.Add(Me.MenuItemOFF)
        '
        'MenuItemTitle
        '
        Me.MenuItemTitle.Enabled = False
        Me.MenuItemTitle.Text = "領域"
        '
        'MenuItemDeviation
        '
        Me.MenuItemDeviation.Enabled = False
        Me.MenuItemDeviation.Text = "濃度偏差"
        '
        'MenuItemSearch
        '
        Me.MenuItemSearch.Text = "サーチ"
        '
        'MenuItemColorData
        '
        Me.MenuItemColorData.Enabled = False
        Me.MenuItemColorData.Text = "色平均・偏差"
        '
        'MenuItemOFF
        '
        Me.MenuItemOFF.Text = "無効"
        '
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.grpPos)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu3.Text = "検出点"
        '
        'grpPos
        '
        Me.grpPos.Controls.Add(Me.stdsetPos)
        Me.grpPos.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPos.FrameWidth = 2
        Me.grpPos.Location = New System.Drawing.Point(13, 5)
        Me.grpPos.Name = "grpPos"
        Me.grpPos.Size = New System.Drawing.Size(341, 129)
        Me.grpPos.TextIdent = ""
        Me.grpPos.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpPos.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPos.TitleText = "検出点座標"
        Me.grpPos.TransparentBackground = False
        '
        'stdsetPos
        '
        Me.stdsetPos.DataIdent = ""
        Me.stdsetPos.DataIdentPosX = "detectionPosX"
        Me.stdsetPos.DataIdentPosY = "detectionPosY"
        Me.stdsetPos.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.stdsetPos.DecimalDigits = 0
        Me.stdsetPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.stdsetPos.ImageWindow = Nothing
        Me.stdsetPos.Interval = 100
        Me.stdsetPos.Location = New System.Drawing.Point(9, 24)
        Me.stdsetPos.MaxX = 9999
        Me.stdsetPos.MaxY = 9999
        Me.stdsetPos.MinX = 0
        Me.stdsetPos.MinY = 0
        Me.stdsetPos.Name = "stdsetPos"
        Me.stdsetPos.Position = New System.Drawing.Point(510, 80)
        Me.stdsetPos.PositionX = CType(510, Double)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
