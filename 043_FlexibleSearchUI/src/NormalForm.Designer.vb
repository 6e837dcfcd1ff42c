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
        Me.grppnlIndex = New FZ_CustomControl.GroupPanel
        Me.grpPanelPage2 = New FZ_CustomControl.GroupPanel
        Me.lblStabValue2 = New FZ_CustomControl.LabelEx
        Me.trkSeido2 = New FZ_CustomControl.SliderSet
        Me.lblStab2 = New FZ_CustomControl.LabelEx
        Me.lblHighSpeed2 = New FZ_CustomControl.LabelEx
        Me.lblAntei2 = New FZ_CustomControl.LabelEx
        Me.chkTurn2 = New FZ_CustomControl.CheckBoxEx
        Me.grpTurn2 = New FZ_CustomControl.GroupPanel
        Me.lblTurnRange2 = New FZ_CustomControl.LabelEx
        Me.limTurnRange2 = New FZ_CustomControl.LimitBox
        Me.GroupPanel6 = New FZ_CustomControl.GroupPanel
        Me.lblSearchMode2 = New FZ_CustomControl.LabelEx
        Me.rdoSou2 = New FZ_CustomControl.RadioButtonEx
        Me.rdoKei2 = New FZ_CustomControl.RadioButtonEx
        Me.grpPanelPage1 = New FZ_CustomControl.GroupPanel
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
        Me.chkSerch1 = New FZ_CustomControl.CheckBoxEx
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.lblSearchMode1 = New FZ_CustomControl.LabelEx
        Me.rdoSou1 = New FZ_CustomControl.RadioButtonEx
        Me.rdoKei1 = New FZ_CustomControl.RadioButtonEx
        Me.grpModelEntry = New FZ_CustomControl.GroupPanel
        Me.lstModeList = New System.Windows.Forms.ListView
        Me.btnDelete = New FZ_CustomControl.ImageButton
        Me.btnEdit = New FZ_CustomControl.ImageButton
        Me.btnEntry = New FZ_CustomControl.ImageButton
        Me.lblMessage2 = New FZ_CustomControl.LabelEx
        Me.lblMessage = New FZ_CustomControl.LabelEx
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.pnlView = New System.Windows.Forms.Panel
        Me.lblNo35 = New FZ_CustomControl.LabelEx
        Me.lblNo34 = New FZ_CustomControl.LabelEx
        Me.lblNo33 = New FZ_CustomControl.LabelEx
        Me.lblNo32 = New FZ_CustomControl.LabelEx
        Me.lblNo31 = New FZ_CustomControl.LabelEx
        Me.lblNo30 = New FZ_CustomControl.LabelEx
        Me.lblNo29 = New FZ_CustomControl.LabelEx
        Me.lblNo28 = New FZ_CustomControl.LabelEx
        Me.lblNo27 = New FZ_CustomControl.LabelEx
        Me.lblNo26 = New FZ_CustomControl.LabelEx
        Me.lblNo25 = New FZ_CustomControl.LabelEx
        Me.lblNo24 = New FZ_CustomControl.LabelEx
        Me.lblNo23 = New FZ_CustomControl.LabelEx
        Me.lblNo22 = New FZ_CustomControl.LabelEx
        Me.lblNo21 = New FZ_CustomControl.LabelEx
        Me.lblNo20 = New FZ_CustomControl.LabelEx
        Me.lblNo19 = New FZ_CustomControl.LabelEx
        Me.lblNo18 = New FZ_CustomControl.LabelEx
        Me.lblNo17 = New FZ_CustomControl.LabelEx
        Me.lblNo16 = New FZ_CustomControl.LabelEx
        Me.lblNo15 = New FZ_CustomControl.LabelEx
        Me.lblNo14 = New FZ_CustomControl.LabelEx
        Me.lblNo13 = New FZ_CustomControl.LabelEx
        Me.lblNo12 = New FZ_CustomControl.LabelEx
        Me.lblNo11 = New FZ_CustomControl.LabelEx
        Me.lblNo10 = New FZ_CustomControl.LabelEx
        Me.lblNo9 = New FZ_CustomControl.LabelEx
        Me.lblNo8 = New FZ_CustomControl.LabelEx
        Me.lblNo7 = New FZ_CustomControl.LabelEx
        Me.lblNo6 = New FZ_CustomControl.LabelEx
        Me.lblNo5 = New FZ_CustomControl.LabelEx
        Me.lblNo4 = New FZ_CustomControl.LabelEx
        Me.lblNo3 = New FZ_CustomControl.LabelEx
        Me.lblNo2 = New FZ_CustomControl.LabelEx
        Me.lblNo1 = New FZ_CustomControl.LabelEx
        Me.lblNo0 = New FZ_CustomControl.LabelEx
        Me.grppnlRegister = New FZ_CustomControl.GroupPanel
        Me.figsetModel = New FZ_CustomControl.FigureSetControl
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.lblCandidateLv = New FZ_CustomControl.LabelEx
        Me.valCandidateLv = New FZ_CustomControl.ValueSetControl
        Me.chkSubPix = New FZ_CustomControl.CheckBoxEx
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.grpCondition = New FZ_CustomControl.GroupPanel
        Me.limSoukanVal = New FZ_CustomControl.LimitBox
        Me.lblSoukanTitle = New FZ_CustomControl.LabelEx
        Me.lblSoukanVal = New FZ_CustomControl.LabelEx
        Me.limSerchAngle = New FZ_CustomControl.LimitBox
        Me.lblAngle = New FZ_CustomControl.LabelEx
        Me.lblY = New FZ_CustomControl.LabelEx
        Me.lblX = New FZ_CustomControl.LabelEx
        Me.lblSerchAngle = New FZ_CustomControl.LabelEx
        Me.limSerchY = New FZ_CustomControl.LimitBox
        Me.limSerchX = New FZ_CustomControl.LimitBox
        Me.lblSerchY = New FZ_CustomControl.LabelEx
        Me.lblSerchX = New FZ_CustomControl.LabelEx
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.coorsetParam = New FZ_CustomControl.CoordinateSetControl
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.btnPage1_2 = New FZ_CustomControl.ImageButton
        Me.LabelEx11 = New FZ_CustomControl.LabelEx
        Me.LabelEx14 = New FZ_CustomControl.LabelEx
        Me.LabelEx12 = New FZ_CustomControl.LabelEx
        Me.LabelEx13 = New FZ_CustomControl.LabelEx
        Me.btnPage1 = New FZ_CustomControl.ImageButton
        Me.lblSerchSpeed = New FZ_CustomControl.LabelEx
        Me.trbarSerchSpeed = New FZ_CustomControl.SliderSet
        Me.btnPage2 = New FZ_CustomControl.ImageButton
        Me.chkSerch = New FZ_CustomControl.CheckBoxEx
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.rdoSou = New FZ_CustomControl.RadioButtonEx
        Me.rdoKei = New FZ_CustomControl.RadioButtonEx
        Me.chkSubPic = New FZ_CustomControl.CheckBoxEx
        Me.limTurnRange = New FZ_CustomControl.LimitBox
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grppnlIndex.SuspendLayout()
        Me.grpPanelPage2.SuspendLayout()
        Me.grpTurn2.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.grpPanelPage1.SuspendLayout()
        Me.grpTurn1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.grpModelEntry.SuspendLayout()
        Me.pnlView.SuspendLayout()
        Me.grppnlRegister.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.grpCondition.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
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
        Me.tcNormal.Controls.Add(Me.TabPage1)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.grppnlIndex)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.pnlView)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grppnlRegister)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "モデル登録"
        '
        'grppnlIndex
        '
        Me.grppnlIndex.Controls.Add(Me.grpPanelPage2)
        Me.grppnlIndex.Controls.Add(Me.grpPanelPage1)
        Me.grppnlIndex.Controls.Add(Me.grpModelEntry)
        Me.grppnlIndex.Controls.Add(Me.lblMessage2)
        Me.grppnlIndex.Controls.Add(Me.lblMessage)
        Me.grppnlIndex.FrameColor = System.Drawing.SystemColors.Control
        Me.grppnlIndex.FrameWidth = 0
        Me.grppnlIndex.Location = New System.Drawing.Point(0, 0)
        Me.grppnlIndex.Name = "grppnlIndex"
        Me.grppnlIndex.Size = New System.Drawing.Size(364, 645)
        Me.grppnlIndex.TextIdent = ""
        Me.grppnlIndex.TitleColor = System.Drawing.Color.Black
        Me.grppnlIndex.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grppnlIndex.TitleText = ""
        Me.grppnlIndex.TransparentBackground = True
        '
        'grpPanelPage2
        '
        Me.grpPanelPage2.Controls.Add(Me.lblStabValue2)
        Me.grpPanelPage2.Controls.Add(Me.trkSeido2)
        Me.grpPanelPage2.Controls.Add(Me.lblStab2)
        Me.grpPanelPage2.Controls.Add(Me.lblHighSpeed2)
        Me.grpPanelPage2.Controls.Add(Me.lblAntei2)
        Me.grpPanelPage2.Controls.Add(Me.chkTurn2)
        Me.grpPanelPage2.Controls.Add(Me.grpTurn2)
        Me.grpPanelPage2.Controls.Add(Me.GroupPanel6)
        Me.grpPanelPage2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPanelPage2.FrameWidth = 2
        Me.grpPanelPage2.Location = New System.Drawing.Point(10, 419)
        Me.grpPanelPage2.Name = "grpPanelPage2"
        Me.grpPanelPage2.Size = New System.Drawing.Size(341, 223)
        Me.grpPanelPage2.TextIdent = ""
        Me.grpPanelPage2.TitleColor = System.Drawing.Color.Black
        Me.grpPanelPage2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPanelPage2.TitleText = "モデルパラメータ"
        Me.grpPanelPage2.TransparentBackground = True
        '
        'lblStabValue2
        '
        Me.lblStabValue2.DataIdent = "searchSpeed"
        Me.lblStabValue2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblStabValue2.Location = New System.Drawing.Point(70, 138)
        Me.lblStabValue2.Name = "lblStabValue2"
        Me.lblStabValue2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStabValue2.RefreshWindow = Nothing
        Me.lblStabValue2.Size = New System.Drawing.Size(20, 19)
        Me.lblStabValue2.StopChangeEvent = True
        Me.lblStabValue2.TabIndex = 38
        Me.lblStabValue2.Text = "00"
        Me.lblStabValue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblStabValue2.TextIdent = ""
        Me.lblStabValue2.TransparentBackground = True
        Me.lblStabValue2.UnitNo = -1
        '
        'trkSeido2
        '
        Me.trkSeido2.DataIdent = "searchSpeed"
        Me.trkSeido2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trkSeido2.DecimalDigits = 0
        Me.trkSeido2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trkSeido2.Interval = 100
        Me.trkSeido2.LargeChange = CType(1, Long)
        Me.trkSeido2.Location = New System.Drawing.Point(134, 133)
        Me.trkSeido2.MaxValue = 5
        Me.trkSeido2.Measurement = 3
        Me.trkSeido2.MinValue = 1
        Me.trkSeido2.Name = "trkSeido2"
        Me.trkSeido2.PushMargin = 500
        Me.trkSeido2.RefreshWindow = Nothing
        Me.trkSeido2.Size = New System.Drawing.Size(131, 45)
        Me.trkSeido2.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkSeido2.SmallChange = CType(1, Long)
        Me.trkSeido2.StopChangeEvent = True
        Me.trkSeido2.TabIndex = 31
        Me.trkSeido2.TabStop = False
        Me.trkSeido2.Text = "SliderSet1"
        Me.trkSeido2.TextIdent = ""
        Me.trkSeido2.TickFrequency = CType(1, Long)
        Me.trkSeido2.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trkSeido2.Title = "label"
        Me.trkSeido2.TrackBarOnly = True
        Me.trkSeido2.TransparentBackground = True
        Me.trkSeido2.UnitNo = -1
        '
        'lblStab2
        '
        Me.lblStab2.DataIdent = ""
        Me.lblStab2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStab2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStab2.Location = New System.Drawing.Point(286, 140)
        Me.lblStab2.Name = "lblStab2"
        Me.lblStab2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStab2.RefreshWindow = Nothing
        Me.lblStab2.Size = New System.Drawing.Size(49, 18)
        Me.lblStab2.StopChangeEvent = True
        Me.lblStab2.TabIndex = 28
        Me.lblStab2.Text = "安定"
        Me.lblStab2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStab2.TextIdent = ""
        Me.lblStab2.TransparentBackground = True
        Me.lblStab2.UnitNo = -1
        '
        'lblHighSpeed2
        '
        Me.lblHighSpeed2.DataIdent = ""
        Me.lblHighSpeed2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSpeed2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSpeed2.Location = New System.Drawing.Point(96, 139)
        Me.lblHighSpeed2.Name = "lblHighSpeed2"
        Me.lblHighSpeed2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSpeed2.RefreshWindow = Nothing
        Me.lblHighSpeed2.Size = New System.Drawing.Size(39, 18)
        Me.lblHighSpeed2.StopChangeEvent = True
        Me.lblHighSpeed2.TabIndex = 27
        Me.lblHighSpeed2.Text = "高速"
        Me.lblHighSpeed2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSpeed2.TextIdent = ""
        Me.lblHighSpeed2.TransparentBackground = True
        Me.lblHighSpeed2.UnitNo = -1
        '
        'lblAntei2
        '
        Me.lblAntei2.DataIdent = ""
        Me.lblAntei2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAntei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAntei2.Location = New System.Drawing.Point(9, 140)
        Me.lblAntei2.Name = "lblAntei2"
        Me.lblAntei2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAntei2.RefreshWindow = Nothing
        Me.lblAntei2.Size = New System.Drawing.Size(58, 18)
        Me.lblAntei2.StopChangeEvent = True
        Me.lblAntei2.TabIndex = 23
        Me.lblAntei2.Text = "安定度 : "
        Me.lblAntei2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAntei2.TextIdent = ""
        Me.lblAntei2.TransparentBackground = True
        Me.lblAntei2.UnitNo = -1
        '
        'chkTurn2
        '
        Me.chkTurn2.Checked = True
        Me.chkTurn2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTurn2.DataIdent = ""
        Me.chkTurn2.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkTurn2.Enabled = False
        Me.chkTurn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkTurn2.Location = New System.Drawing.Point(25, 42)
        Me.chkTurn2.Name = "chkTurn2"
        Me.chkTurn2.RefreshWindow = Nothing
        Me.chkTurn2.Size = New System.Drawing.Size(18, 18)
        Me.chkTurn2.TabIndex = 22
        Me.chkTurn2.TextIdent = ""
        Me.chkTurn2.UnitNo = -1
        Me.chkTurn2.ValueOff = 0
        Me.chkTurn2.ValueOn = 1
        '
        'grpTurn2
        '
        Me.grpTurn2.Controls.Add(Me.lblTurnRange2)
        Me.grpTurn2.Controls.Add(Me.limTurnRange2)
        Me.grpTurn2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTurn2.FrameWidth = 2
        Me.grpTurn2.Location = New System.Drawing.Point(17, 40)
        Me.grpTurn2.Name = "grpTurn2"
        Me.grpTurn2.Size = New System.Drawing.Size(296, 90)
        Me.grpTurn2.TextIdent = ""
        Me.grpTurn2.TitleColor = System.Drawing.Color.Black
        Me.grpTurn2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTurn2.TitleText = "　　回転"
        Me.grpTurn2.TransparentBackground = True
        '
        'lblTurnRange2
        '
        Me.lblTurnRange2.DataIdent = ""
        Me.lblTurnRange2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTurnRange2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTurnRange2.Location = New System.Drawing.Point(12, 20)
        Me.lblTurnRange2.Name = "lblTurnRange2"
        Me.lblTurnRange2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTurnRange2.RefreshWindow = Nothing
        Me.lblTurnRange2.Size = New System.Drawing.Size(95, 18)
        Me.lblTurnRange2.StopChangeEvent = True
        Me.lblTurnRange2.TabIndex = 24
        Me.lblTurnRange2.Text = "回転範囲 : "
        Me.lblTurnRange2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTurnRange2.TextIdent = ""
        Me.lblTurnRange2.TransparentBackground = True
        Me.lblTurnRange2.UnitNo = -1
        '
        'limTurnRange2
        '
        Me.limTurnRange2.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limTurnRange2.BackColor = System.Drawing.SystemColors.Window
        Me.limTurnRange2.DataIdent = ""
        Me.limTurnRange2.DataIdentLow = ""
        Me.limTurnRange2.DataIdentUpp = ""
        Me.limTurnRange2.DataType = FZ_CustomControl.DATATYPE.None
        Me.limTurnRange2.DecimalDigits = 0
        Me.limTurnRange2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limTurnRange2.Location = New System.Drawing.Point(109, 18)
        Me.limTurnRange2.LowValue = -180
        Me.limTurnRange2.MaxValue = 180
        Me.limTurnRange2.MinValue = -180
        Me.limTurnRange2.Name = "limTurnRange2"
        Me.limTurnRange2.RefreshWindow = Nothing
        Me.limTurnRange2.Size = New System.Drawing.Size(174, 20)
        Me.limTurnRange2.StopChangeEvent = True
        Me.limTurnRange2.TabIndex = 5
        Me.limTurnRange2.TextIdent = ""
        Me.limTurnRange2.TransparentBackground = True
        Me.limTurnRange2.UnitNo = -1
        Me.limTurnRange2.UppValue = 180
        '
        'GroupPanel6
        '
        Me.GroupPanel6.Controls.Add(Me.lblSearchMode2)
        Me.GroupPanel6.Controls.Add(Me.rdoSou2)
        Me.GroupPanel6.Controls.Add(Me.rdoKei2)
        Me.GroupPanel6.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.FrameWidth = 0
        Me.GroupPanel6.Location = New System.Drawing.Point(11, 19)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(281, 25)
        Me.GroupPanel6.TextIdent = ""
        Me.GroupPanel6.TitleColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel6.TitleText = ""
        Me.GroupPanel6.TransparentBackground = True
        '
        'lblSearchMode2
        '
        Me.lblSearchMode2.DataIdent = ""
        Me.lblSearchMode2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSearchMode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSearchMode2.Location = New System.Drawing.Point(3, 3)
        Me.lblSearchMode2.Name = "lblSearchMode2"
        Me.lblSearchMode2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSearchMode2.RefreshWindow = Nothing
        Me.lblSearchMode2.Size = New System.Drawing.Size(120, 16)
        Me.lblSearchMode2.StopChangeEvent = True
        Me.lblSearchMode2.TabIndex = 3
        Me.lblSearchMode2.Text = "サーチモード :  "
        Me.lblSearchMode2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSearchMode2.TextIdent = ""
        Me.lblSearchMode2.TransparentBackground = True
        Me.lblSearchMode2.UnitNo = -1
        '
        'rdoSou2
        '
        Me.rdoSou2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoSou2.Checked = True
        Me.rdoSou2.DataIdent = ""
        Me.rdoSou2.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoSou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSou2.Location = New System.Drawing.Point(123, 2)
        Me.rdoSou2.Name = "rdoSou2"
        Me.rdoSou2.RefreshWindow = Nothing
        Me.rdoSou2.Size = New System.Drawing.Size(70, 18)
        Me.rdoSou2.TabIndex = 2
        Me.rdoSou2.Text = "相関"
        Me.rdoSou2.TextIdent = ""
        Me.rdoSou2.TransparentBackground = True
        Me.rdoSou2.UnitNo = -1
        Me.rdoSou2.Value = 0
        '
        'rdoKei2
        '
        Me.rdoKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoKei2.Checked = True
        Me.rdoKei2.DataIdent = ""
        Me.rdoKei2.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoKei2.Location = New System.Drawing.Point(193, 2)
        Me.rdoKei2.Name = "rdoKei2"
        Me.rdoKei2.RefreshWindow = Nothing
        Me.rdoKei2.Size = New System.Drawing.Size(81, 18)
        Me.rdoKei2.TabIndex = 1
        Me.rdoKei2.TabStop = False
        Me.rdoKei2.Text = "形状"
        Me.rdoKei2.TextIdent = ""
        Me.rdoKei2.TransparentBackground = True
        Me.rdoKei2.UnitNo = -1
        Me.rdoKei2.Value = 1
        '
        'grpPanelPage1
        '
        Me.grpPanelPage1.Controls.Add(Me.lblSeidoValue)
        Me.grpPanelPage1.Controls.Add(Me.lblStabValue)
        Me.grpPanelPage1.Controls.Add(Me.trkStab)
        Me.grpPanelPage1.Controls.Add(Me.trkSeido1)
        Me.grpPanelPage1.Controls.Add(Me.lblStab)
        Me.grpPanelPage1.Controls.Add(Me.lblHighSpeed1A)
        Me.grpPanelPage1.Controls.Add(Me.lblHighSeido1)
        Me.grpPanelPage1.Controls.Add(Me.lblHighSpeed1)
        Me.grpPanelPage1.Controls.Add(Me.lblAntei1)
        Me.grpPanelPage1.Controls.Add(Me.lblSeido1)
        Me.grpPanelPage1.Controls.Add(Me.chkTurn1)
        Me.grpPanelPage1.Controls.Add(Me.grpTurn1)
        Me.grpPanelPage1.Controls.Add(Me.GroupPanel2)
        Me.grpPanelPage1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPanelPage1.FrameWidth = 2
        Me.grpPanelPage1.Location = New System.Drawing.Point(13, 15)
        Me.grpPanelPage1.Name = "grpPanelPage1"
        Me.grpPanelPage1.Size = New System.Drawing.Size(341, 223)
        Me.grpPanelPage1.TextIdent = ""
        Me.grpPanelPage1.TitleColor = System.Drawing.Color.Black
        Me.grpPanelPage1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPanelPage1.TitleText = "モデルパラメータ"
        Me.grpPanelPage1.TransparentBackground = True
        '
        'lblSeidoValue
        '
        Me.lblSeidoValue.DataIdent = "accuracy"
        Me.lblSeidoValue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblSeidoValue.Location = New System.Drawing.Point(70, 179)
        Me.lblSeidoValue.Name = "lblSeidoValue"
        Me.lblSeidoValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSeidoValue.RefreshWindow = Nothing
        Me.lblSeidoValue.Size = New System.Drawing.Size(20, 20)
        Me.lblSeidoValue.StopChangeEvent = True
        Me.lblSeidoValue.TabIndex = 37
        Me.lblSeidoValue.Text = "00"
        Me.lblSeidoValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSeidoValue.TextIdent = ""
        Me.lblSeidoValue.TransparentBackground = True
        Me.lblSeidoValue.UnitNo = -1
        '
        'lblStabValue
        '
        Me.lblStabValue.DataIdent = "stability"
        Me.lblStabValue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblStabValue.Location = New System.Drawing.Point(70, 138)
        Me.lblStabValue.Name = "lblStabValue"
        Me.lblStabValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStabValue.RefreshWindow = Nothing
        Me.lblStabValue.Size = New System.Drawing.Size(20, 18)
        Me.lblStabValue.StopChangeEvent = True
        Me.lblStabValue.TabIndex = 36
        Me.lblStabValue.Text = "00"
        Me.lblStabValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblStabValue.TextIdent = ""
        Me.lblStabValue.TransparentBackground = True
        Me.lblStabValue.UnitNo = -1
        '
        'trkStab
        '
        Me.trkStab.DataIdent = "accuracy"
        Me.trkStab.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trkStab.DecimalDigits = 0
        Me.trkStab.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trkStab.Interval = 100
        Me.trkStab.LargeChange = CType(1, Long)
        Me.trkStab.Location = New System.Drawing.Point(134, 175)
        Me.trkStab.MaxValue = 3
        Me.trkStab.Measurement = 2
        Me.trkStab.MinValue = 1
        Me.trkStab.Name = "trkStab"
        Me.trkStab.PushMargin = 500
        Me.trkStab.RefreshWindow = Nothing
        Me.trkStab.Size = New System.Drawing.Size(131, 45)
        Me.trkStab.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkStab.SmallChange = CType(1, Long)
        Me.trkStab.StopChangeEvent = True
        Me.trkStab.TabIndex = 33
        Me.trkStab.TabStop = False
        Me.trkStab.TextIdent = ""
        Me.trkStab.TickFrequency = CType(1, Long)
        Me.trkStab.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trkStab.Title = "label"
        Me.trkStab.TrackBarOnly = True
        Me.trkStab.TransparentBackground = True
        Me.trkStab.UnitNo = -1
        '
        'trkSeido1
        '
        Me.trkSeido1.DataIdent = "stability"
        Me.trkSeido1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trkSeido1.DecimalDigits = 0
        Me.trkSeido1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trkSeido1.Interval = 100
        Me.trkSeido1.LargeChange = CType(1, Long)
        Me.trkSeido1.Location = New System.Drawing.Point(134, 133)
        Me.trkSeido1.MaxValue = 15
        Me.trkSeido1.Measurement = 13
        Me.trkSeido1.MinValue = 1
        Me.trkSeido1.Name = "trkSeido1"
        Me.trkSeido1.PushMargin = 500
        Me.trkSeido1.RefreshWindow = Nothing
        Me.trkSeido1.Size = New System.Drawing.Size(131, 45)
        Me.trkSeido1.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkSeido1.SmallChange = CType(1, Long)
        Me.trkSeido1.StopChangeEvent = True
        Me.trkSeido1.TabIndex = 10
        Me.trkSeido1.TabStop = False
        Me.trkSeido1.TextIdent = ""
        Me.trkSeido1.TickFrequency = CType(1, Long)
        Me.trkSeido1.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trkSeido1.Title = "label"
        Me.trkSeido1.TrackBarOnly = True
        Me.trkSeido1.TransparentBackground = True
        Me.trkSeido1.UnitNo = -1
        '
        'lblStab
        '
        Me.lblStab.DataIdent = ""
        Me.lblStab.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStab.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStab.Location = New System.Drawing.Point(286, 140)
        Me.lblStab.Name = "lblStab"
        Me.lblStab.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStab.RefreshWindow = Nothing
        Me.lblStab.Size = New System.Drawing.Size(52, 18)
        Me.lblStab.StopChangeEvent = True
        Me.lblStab.TabIndex = 30
        Me.lblStab.Text = "安定"
        Me.lblStab.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStab.TextIdent = ""
        Me.lblStab.TransparentBackground = True
        Me.lblStab.UnitNo = -1
        '
        'lblHighSpeed1A
        '
        Me.lblHighSpeed1A.DataIdent = ""
        Me.lblHighSpeed1A.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSpeed1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSpeed1A.Location = New System.Drawing.Point(96, 138)
        Me.lblHighSpeed1A.Name = "lblHighSpeed1A"
        Me.lblHighSpeed1A.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSpeed1A.RefreshWindow = Nothing
        Me.lblHighSpeed1A.Size = New System.Drawing.Size(39, 18)
        Me.lblHighSpeed1A.StopChangeEvent = True
        Me.lblHighSpeed1A.TabIndex = 29
        Me.lblHighSpeed1A.Text = "高速"
        Me.lblHighSpeed1A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSpeed1A.TextIdent = ""
        Me.lblHighSpeed1A.TransparentBackground = True
        Me.lblHighSpeed1A.UnitNo = -1
        '
        'lblHighSeido1
        '
        Me.lblHighSeido1.DataIdent = ""
        Me.lblHighSeido1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSeido1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSeido1.Location = New System.Drawing.Point(286, 182)
        Me.lblHighSeido1.Name = "lblHighSeido1"
        Me.lblHighSeido1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSeido1.RefreshWindow = Nothing
        Me.lblHighSeido1.Size = New System.Drawing.Size(49, 18)
        Me.lblHighSeido1.StopChangeEvent = True
        Me.lblHighSeido1.TabIndex = 28
        Me.lblHighSeido1.Text = "高精度"
        Me.lblHighSeido1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSeido1.TextIdent = ""
        Me.lblHighSeido1.TransparentBackground = True
        Me.lblHighSeido1.UnitNo = -1
        '
        'lblHighSpeed1
        '
        Me.lblHighSpeed1.DataIdent = ""
        Me.lblHighSpeed1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSpeed1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSpeed1.Location = New System.Drawing.Point(96, 181)
        Me.lblHighSpeed1.Name = "lblHighSpeed1"
        Me.lblHighSpeed1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSpeed1.RefreshWindow = Nothing
        Me.lblHighSpeed1.Size = New System.Drawing.Size(39, 18)
        Me.lblHighSpeed1.StopChangeEvent = True
        Me.lblHighSpeed1.TabIndex = 27
        Me.lblHighSpeed1.Text = "高速"
        Me.lblHighSpeed1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSpeed1.TextIdent = ""
        Me.lblHighSpeed1.TransparentBackground = True
        Me.lblHighSpeed1.UnitNo = -1
        '
        'lblAntei1
        '
        Me.lblAntei1.DataIdent = ""
        Me.lblAntei1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAntei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAntei1.Location = New System.Drawing.Point(9, 140)
        Me.lblAntei1.Name = "lblAntei1"
        Me.lblAntei1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAntei1.RefreshWindow = Nothing
        Me.lblAntei1.Size = New System.Drawing.Size(58, 18)
        Me.lblAntei1.StopChangeEvent = True
        Me.lblAntei1.TabIndex = 24
        Me.lblAntei1.Text = "安定度 : "
        Me.lblAntei1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAntei1.TextIdent = ""
        Me.lblAntei1.TransparentBackground = True
        Me.lblAntei1.UnitNo = -1
        '
        'lblSeido1
        '
        Me.lblSeido1.DataIdent = ""
        Me.lblSeido1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSeido1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSeido1.Location = New System.Drawing.Point(9, 182)
        Me.lblSeido1.Name = "lblSeido1"
        Me.lblSeido1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSeido1.RefreshWindow = Nothing
        Me.lblSeido1.Size = New System.Drawing.Size(58, 18)
        Me.lblSeido1.StopChangeEvent = True
        Me.lblSeido1.TabIndex = 23
        Me.lblSeido1.Text = "精度 : "
        Me.lblSeido1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSeido1.TextIdent = ""
        Me.lblSeido1.TransparentBackground = True
        Me.lblSeido1.UnitNo = -1
        '
        'chkTurn1
        '
        Me.chkTurn1.DataIdent = "rotation"
        Me.chkTurn1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkTurn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkTurn1.Location = New System.Drawing.Point(25, 42)
        Me.chkTurn1.Name = "chkTurn1"
        Me.chkTurn1.RefreshWindow = Nothing
        Me.chkTurn1.Size = New System.Drawing.Size(18, 18)
        Me.chkTurn1.TabIndex = 22
        Me.chkTurn1.TextIdent = ""
        Me.chkTurn1.UnitNo = -1
        Me.chkTurn1.ValueOff = 0
        Me.chkTurn1.ValueOn = 1
        '
        'grpTurn1
        '
        Me.grpTurn1.Controls.Add(Me.lblChopAngle)
        Me.grpTurn1.Controls.Add(Me.valRotdeg)
        Me.grpTurn1.Controls.Add(Me.lblTurnRange1)
        Me.grpTurn1.Controls.Add(Me.limTurnRange1)
        Me.grpTurn1.Controls.Add(Me.chkSerch1)
        Me.grpTurn1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTurn1.FrameWidth = 2
        Me.grpTurn1.Location = New System.Drawing.Point(17, 40)
        Me.grpTurn1.Name = "grpTurn1"
        Me.grpTurn1.Size = New System.Drawing.Size(296, 90)
        Me.grpTurn1.TextIdent = ""
        Me.grpTurn1.TitleColor = System.Drawing.Color.Black
        Me.grpTurn1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTurn1.TitleText = "　　回転"
        Me.grpTurn1.TransparentBackground = True
        '
        'lblChopAngle
        '
        Me.lblChopAngle.DataIdent = ""
        Me.lblChopAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblChopAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblChopAngle.Location = New System.Drawing.Point(12, 44)
        Me.lblChopAngle.Name = "lblChopAngle"
        Me.lblChopAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblChopAngle.RefreshWindow = Nothing
        Me.lblChopAngle.Size = New System.Drawing.Size(143, 16)
        Me.lblChopAngle.StopChangeEvent = True
        Me.lblChopAngle.TabIndex = 28
        Me.lblChopAngle.Text = "刻み角度 : "
        Me.lblChopAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblChopAngle.TextIdent = ""
        Me.lblChopAngle.TransparentBackground = True
        Me.lblChopAngle.UnitNo = -1
        '
        'valRotdeg
        '
        Me.valRotdeg.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valRotdeg.DataIdent = "angleSkip"
        Me.valRotdeg.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valRotdeg.DecimalDigits = 0
        Me.valRotdeg.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valRotdeg.Interval = 100
        Me.valRotdeg.Location = New System.Drawing.Point(162, 39)
        Me.valRotdeg.MaxValue = 30
        Me.valRotdeg.MinValue = 1
        Me.valRotdeg.Name = "valRotdeg"
        Me.valRotdeg.PushChange = 1
        Me.valRotdeg.PushMargin = 500
        Me.valRotdeg.RefreshWindow = Nothing
        Me.valRotdeg.Size = New System.Drawing.Size(122, 25)
        Me.valRotdeg.StopChangeEvent = True
        Me.valRotdeg.TabIndex = 27
        Me.valRotdeg.Text = "ValueSetControl1"
        Me.valRotdeg.TextIdent = ""
        Me.valRotdeg.TransparentBackground = True
        Me.valRotdeg.UnitNo = -1
        Me.valRotdeg.Value = 1
        '
        'lblTurnRange1
        '
        Me.lblTurnRange1.DataIdent = ""
        Me.lblTurnRange1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTurnRange1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTurnRange1.Location = New System.Drawing.Point(12, 20)
        Me.lblTurnRange1.Name = "lblTurnRange1"
        Me.lblTurnRange1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTurnRange1.RefreshWindow = Nothing
        Me.lblTurnRange1.Size = New System.Drawing.Size(95, 18)
        Me.lblTurnRange1.StopChangeEvent = True
        Me.lblTurnRange1.TabIndex = 24
        Me.lblTurnRange1.Text = "回転範囲 : "
        Me.lblTurnRange1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTurnRange1.TextIdent = ""
        Me.lblTurnRange1.TransparentBackground = True
        Me.lblTurnRange1.UnitNo = -1
        '
        'limTurnRange1
        '
        Me.limTurnRange1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limTurnRange1.BackColor = System.Drawing.SystemColors.Window
        Me.limTurnRange1.DataIdent = ""
        Me.limTurnRange1.DataIdentLow = "startAngle"
        Me.limTurnRange1.DataIdentUpp = "endAngle"
        Me.limTurnRange1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limTurnRange1.DecimalDigits = 0
        Me.limTurnRange1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limTurnRange1.Location = New System.Drawing.Point(109, 18)
        Me.limTurnRange1.LowValue = -180
        Me.limTurnRange1.MaxValue = 180
        Me.limTurnRange1.MinValue = -180
        Me.limTurnRange1.Name = "limTurnRange1"
        Me.limTurnRange1.RefreshWindow = Nothing
        Me.limTurnRange1.Size = New System.Drawing.Size(174, 20)
        Me.limTurnRange1.StopChangeEvent = True
        Me.limTurnRange1.TabIndex = 5
        Me.limTurnRange1.TextIdent = ""
        Me.limTurnRange1.TransparentBackground = True
        Me.limTurnRange1.UnitNo = -1
        Me.limTurnRange1.UppValue = 180
        '
        'chkSerch1
        '
        Me.chkSerch1.DataIdent = "smartMode"
        Me.chkSerch1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSerch1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSerch1.Location = New System.Drawing.Point(162, 65)
        Me.chkSerch1.Name = "chkSerch1"
        Me.chkSerch1.RefreshWindow = Nothing
        Me.chkSerch1.Size = New System.Drawing.Size(125, 18)
        Me.chkSerch1.TabIndex = 21
        Me.chkSerch1.Text = "スマートモード"
        Me.chkSerch1.TextIdent = ""
        Me.chkSerch1.UnitNo = -1
        Me.chkSerch1.ValueOff = 0
        Me.chkSerch1.ValueOn = 1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.lblSearchMode1)
        Me.GroupPanel2.Controls.Add(Me.rdoSou1)
        Me.GroupPanel2.Controls.Add(Me.rdoKei1)
        Me.GroupPanel2.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.FrameWidth = 0
        Me.GroupPanel2.Location = New System.Drawing.Point(11, 19)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(281, 25)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = ""
        Me.GroupPanel2.TransparentBackground = True
        '
        'lblSearchMode1
        '
        Me.lblSearchMode1.DataIdent = ""
        Me.lblSearchMode1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSearchMode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSearchMode1.Location = New System.Drawing.Point(3, 3)
        Me.lblSearchMode1.Name = "lblSearchMode1"
        Me.lblSearchMode1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSearchMode1.RefreshWindow = Nothing
        Me.lblSearchMode1.Size = New System.Drawing.Size(120, 16)
        Me.lblSearchMode1.StopChangeEvent = True
        Me.lblSearchMode1.TabIndex = 3
        Me.lblSearchMode1.Text = "サーチモード :  "
        Me.lblSearchMode1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSearchMode1.TextIdent = ""
        Me.lblSearchMode1.TransparentBackground = True
        Me.lblSearchMode1.UnitNo = -1
        '
        'rdoSou1
        '
        Me.rdoSou1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoSou1.Checked = True
        Me.rdoSou1.DataIdent = "searchMode"
        Me.rdoSou1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSou1.Location = New System.Drawing.Point(123, 2)
        Me.rdoSou1.Name = "rdoSou1"
        Me.rdoSou1.RefreshWindow = Nothing
        Me.rdoSou1.Size = New System.Drawing.Size(70, 18)
        Me.rdoSou1.TabIndex = 2
        Me.rdoSou1.Text = "相関"
        Me.rdoSou1.TextIdent = ""
        Me.rdoSou1.TransparentBackground = True
        Me.rdoSou1.UnitNo = -1
        Me.rdoSou1.Value = 0
        '
        'rdoKei1
        '
        Me.rdoKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoKei1.Checked = True
        Me.rdoKei1.DataIdent = "searchMode"
        Me.rdoKei1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoKei1.Location = New System.Drawing.Point(193, 2)
        Me.rdoKei1.Name = "rdoKei1"
        Me.rdoKei1.RefreshWindow = Nothing
        Me.rdoKei1.Size = New System.Drawing.Size(81, 18)
        Me.rdoKei1.TabIndex = 1
        Me.rdoKei1.TabStop = False
        Me.rdoKei1.Text = "形状"
        Me.rdoKei1.TextIdent = ""
        Me.rdoKei1.TransparentBackground = True
        Me.rdoKei1.UnitNo = -1
        Me.rdoKei1.Value = 1
        '
        'grpModelEntry
        '
        Me.grpModelEntry.Controls.Add(Me.lstModeList)
        Me.grpModelEntry.Controls.Add(Me.btnDelete)
        Me.grpModelEntry.Controls.Add(Me.btnEdit)
        Me.grpModelEntry.Controls.Add(Me.btnEntry)
        Me.grpModelEntry.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpModelEntry.FrameWidth = 2
        Me.grpModelEntry.Location = New System.Drawing.Point(13, 244)
        Me.grpModelEntry.Name = "grpModelEntry"
        Me.grpModelEntry.Size = New System.Drawing.Size(341, 192)
        Me.grpModelEntry.TextIdent = ""
        Me.grpModelEntry.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpModelEntry.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpModelEntry.TitleText = "設定モデル"
        Me.grpModelEntry.TransparentBackground = False
        '
        'lstModeList
        '
        Me.lstModeList.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstModeList.Location = New System.Drawing.Point(22, 29)
        Me.lstModeList.Name = "lstModeList"
        Me.lstModeList.Size = New System.Drawing.Size(298, 100)
        Me.lstModeList.TabIndex = 0
        '
        'btnDelete
        '
        Me.btnDelete.BorderColor = System.Drawing.Color.Empty
        Me.btnDelete.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDelete.DataIdent = ""
        Me.btnDelete.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDelete.DropDownMenu = Nothing
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDelete.Icon = Nothing
        Me.btnDelete.IconDisabled = Nothing
        Me.btnDelete.ImageDisabled = Nothing
        Me.btnDelete.ImageEnabledOFF = Nothing
        Me.btnDelete.ImageEnabledON = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(240, 135)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RefreshWindow = Nothing
        Me.btnDelete.Size = New System.Drawing.Size(80, 40)
        Me.btnDelete.StopChangeEvent = True
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "削除"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.TextIdent = ""
        Me.btnDelete.TransparentBackground = False
        Me.btnDelete.UnitNo = -1
        '
        'btnEdit
        '
        Me.btnEdit.BorderColor = System.Drawing.Color.Empty
        Me.btnEdit.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnEdit.DataIdent = ""
        Me.btnEdit.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEdit.DropDownMenu = Nothing
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEdit.Icon = Nothing
        Me.btnEdit.IconDisabled = Nothing
        Me.btnEdit.ImageDisabled = Nothing
        Me.btnEdit.ImageEnabledOFF = Nothing
        Me.btnEdit.ImageEnabledON = Nothing
        Me.btnEdit.Location = New System.Drawing.Point(154, 135)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RefreshWindow = Nothing
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.StopChangeEvent = True
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "編集"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEdit.TextIdent = ""
        Me.btnEdit.TransparentBackground = False
        Me.btnEdit.UnitNo = -1
        '
        'btnEntry
        '
        Me.btnEntry.BorderColor = System.Drawing.Color.Empty
        Me.btnEntry.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnEntry.DataIdent = ""
        Me.btnEntry.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEntry.DropDownMenu = Nothing
        Me.btnEntry.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEntry.Icon = Nothing
        Me.btnEntry.IconDisabled = Nothing
        Me.btnEntry.ImageDisabled = Nothing
        Me.btnEntry.ImageEnabledOFF = Nothing
        Me.btnEntry.ImageEnabledON = Nothing
        Me.btnEntry.Location = New System.Drawing.Point(68, 135)
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.RefreshWindow = Nothing
        Me.btnEntry.Size = New System.Drawing.Size(80, 40)
        Me.btnEntry.StopChangeEvent = True
        Me.btnEntry.TabIndex = 1
        Me.btnEntry.Text = "登録"
        Me.btnEntry.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEntry.TextIdent = ""
        Me.btnEntry.TransparentBackground = False
        Me.btnEntry.UnitNo = -1
        '
        'lblMessage2
        '
        Me.lblMessage2.DataIdent = ""
        Me.lblMessage2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMessage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessage2.Location = New System.Drawing.Point(13, 469)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage2.RefreshWindow = Nothing
        Me.lblMessage2.Size = New System.Drawing.Size(341, 16)
        Me.lblMessage2.StopChangeEvent = True
        Me.lblMessage2.TabIndex = 4
        Me.lblMessage2.Text = "a model parameter is changed."
        Me.lblMessage2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage2.TextIdent = ""
        Me.lblMessage2.TransparentBackground = True
        Me.lblMessage2.UnitNo = -1
        '
        'lblMessage
        '
        Me.lblMessage.DataIdent = ""
        Me.lblMessage.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessage.Location = New System.Drawing.Point(13, 450)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage.RefreshWindow = Nothing
        Me.lblMessage.Size = New System.Drawing.Size(341, 16)
        Me.lblMessage.StopChangeEvent = True
        Me.lblMessage.TabIndex = 3
        Me.lblMessage.Text = "All figures have to be registered again when"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage.TextIdent = ""
        Me.lblMessage.TransparentBackground = True
        Me.lblMessage.UnitNo = -1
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
        Me.imgMain.FrameWidth = CType(2, UInteger)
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
        'pnlView
        '
        Me.pnlView.BackColor = System.Drawing.Color.Black
        Me.pnlView.Controls.Add(Me.lblNo35)
        Me.pnlView.Controls.Add(Me.lblNo34)
        Me.pnlView.Controls.Add(Me.lblNo33)
        Me.pnlView.Controls.Add(Me.lblNo32)
        Me.pnlView.Controls.Add(Me.lblNo31)
        Me.pnlView.Controls.Add(Me.lblNo30)
        Me.pnlView.Controls.Add(Me.lblNo29)
        Me.pnlView.Controls.Add(Me.lblNo28)
        Me.pnlView.Controls.Add(Me.lblNo27)
        Me.pnlView.Controls.Add(Me.lblNo26)
        Me.pnlView.Controls.Add(Me.lblNo25)
        Me.pnlView.Controls.Add(Me.lblNo24)
        Me.pnlView.Controls.Add(Me.lblNo23)
        Me.pnlView.Controls.Add(Me.lblNo22)
        Me.pnlView.Controls.Add(Me.lblNo21)
        Me.pnlView.Controls.Add(Me.lblNo20)
        Me.pnlView.Controls.Add(Me.lblNo19)
        Me.pnlView.Controls.Add(Me.lblNo18)
        Me.pnlView.Controls.Add(Me.lblNo17)
        Me.pnlView.Controls.Add(Me.lblNo16)
        Me.pnlView.Controls.Add(Me.lblNo15)
        Me.pnlView.Controls.Add(Me.lblNo14)
        Me.pnlView.Controls.Add(Me.lblNo13)
        Me.pnlView.Controls.Add(Me.lblNo12)
        Me.pnlView.Controls.Add(Me.lblNo11)
        Me.pnlView.Controls.Add(Me.lblNo10)
        Me.pnlView.Controls.Add(Me.lblNo9)
        Me.pnlView.Controls.Add(Me.lblNo8)
        Me.pnlView.Controls.Add(Me.lblNo7)
        Me.pnlView.Controls.Add(Me.lblNo6)
        Me.pnlView.Controls.Add(Me.lblNo5)
        Me.pnlView.Controls.Add(Me.lblNo4)
        Me.pnlView.Controls.Add(Me.lblNo3)
        Me.pnlView.Controls.Add(Me.lblNo2)
        Me.pnlView.Controls.Add(Me.lblNo1)
        Me.pnlView.Controls.Add(Me.lblNo0)
        Me.pnlView.Location = New System.Drawing.Point(373, 15)
        Me.pnlView.Name = "pnlView"
        Me.pnlView.Size = New System.Drawing.Size(640, 480)
        '
        'lblNo35
        '
        Me.lblNo35.DataIdent = ""
        Me.lblNo35.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo35.ForeColor = System.Drawing.Color.White
        Me.lblNo35.Location = New System.Drawing.Point(425, 433)
        Me.lblNo35.Name = "lblNo35"
        Me.lblNo35.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo35.RefreshWindow = Nothing
        Me.lblNo35.Size = New System.Drawing.Size(20, 20)
        Me.lblNo35.StopChangeEvent = True
        Me.lblNo35.TabIndex = 43
        Me.lblNo35.Text = "35"
        Me.lblNo35.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo35.TextIdent = ""
        Me.lblNo35.TransparentBackground = True
        Me.lblNo35.UnitNo = -1
        Me.lblNo35.Visible = False
        '
        'lblNo34
        '
        Me.lblNo34.DataIdent = ""
        Me.lblNo34.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo34.ForeColor = System.Drawing.Color.White
        Me.lblNo34.Location = New System.Drawing.Point(425, 395)
        Me.lblNo34.Name = "lblNo34"
        Me.lblNo34.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo34.RefreshWindow = Nothing
        Me.lblNo34.Size = New System.Drawing.Size(20, 20)
        Me.lblNo34.StopChangeEvent = True
        Me.lblNo34.TabIndex = 42
        Me.lblNo34.Text = "34"
        Me.lblNo34.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo34.TextIdent = ""
        Me.lblNo34.TransparentBackground = True
        Me.lblNo34.UnitNo = -1
        Me.lblNo34.Visible = False
        '
        'lblNo33
        '
        Me.lblNo33.DataIdent = ""
        Me.lblNo33.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo33.ForeColor = System.Drawing.Color.White
        Me.lblNo33.Location = New System.Drawing.Point(425, 357)
        Me.lblNo33.Name = "lblNo33"
        Me.lblNo33.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo33.RefreshWindow = Nothing
        Me.lblNo33.Size = New System.Drawing.Size(20, 20)
        Me.lblNo33.StopChangeEvent = True
        Me.lblNo33.TabIndex = 41
        Me.lblNo33.Text = "33"
        Me.lblNo33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo33.TextIdent = ""
        Me.lblNo33.TransparentBackground = True
        Me.lblNo33.UnitNo = -1
        Me.lblNo33.Visible = False
        '
        'lblNo32
        '
        Me.lblNo32.DataIdent = ""
        Me.lblNo32.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo32.ForeColor = System.Drawing.Color.White
        Me.lblNo32.Location = New System.Drawing.Point(425, 319)
        Me.lblNo32.Name = "lblNo32"
        Me.lblNo32.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo32.RefreshWindow = Nothing
        Me.lblNo32.Size = New System.Drawing.Size(20, 20)
        Me.lblNo32.StopChangeEvent = True
        Me.lblNo32.TabIndex = 40
        Me.lblNo32.Text = "32"
        Me.lblNo32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo32.TextIdent = ""
        Me.lblNo32.TransparentBackground = True
        Me.lblNo32.UnitNo = -1
        Me.lblNo32.Visible = False
        '
        'lblNo31
        '
        Me.lblNo31.DataIdent = ""
        Me.lblNo31.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo31.ForeColor = System.Drawing.Color.White
        Me.lblNo31.Location = New System.Drawing.Point(425, 281)
        Me.lblNo31.Name = "lblNo31"
        Me.lblNo31.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo31.RefreshWindow = Nothing
        Me.lblNo31.Size = New System.Drawing.Size(20, 20)
        Me.lblNo31.StopChangeEvent = True
        Me.lblNo31.TabIndex = 39
        Me.lblNo31.Text = "31"
        Me.lblNo31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo31.TextIdent = ""
        Me.lblNo31.TransparentBackground = True
        Me.lblNo31.UnitNo = -1
        Me.lblNo31.Visible = False
        '
        'lblNo30
        '
        Me.lblNo30.DataIdent = ""
        Me.lblNo30.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo30.ForeColor = System.Drawing.Color.White
        Me.lblNo30.Location = New System.Drawing.Point(425, 243)
        Me.lblNo30.Name = "lblNo30"
        Me.lblNo30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo30.RefreshWindow = Nothing
        Me.lblNo30.Size = New System.Drawing.Size(20, 20)
        Me.lblNo30.StopChangeEvent = True
        Me.lblNo30.TabIndex = 38
        Me.lblNo30.Text = "30"
        Me.lblNo30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo30.TextIdent = ""
        Me.lblNo30.TransparentBackground = True
        Me.lblNo30.UnitNo = -1
        Me.lblNo30.Visible = False
        '
        'lblNo29
        '
        Me.lblNo29.DataIdent = ""
        Me.lblNo29.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo29.ForeColor = System.Drawing.Color.White
        Me.lblNo29.Location = New System.Drawing.Point(425, 205)
        Me.lblNo29.Name = "lblNo29"
        Me.lblNo29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo29.RefreshWindow = Nothing
        Me.lblNo29.Size = New System.Drawing.Size(20, 20)
        Me.lblNo29.StopChangeEvent = True
        Me.lblNo29.TabIndex = 37
        Me.lblNo29.Text = "29"
        Me.lblNo29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo29.TextIdent = ""
        Me.lblNo29.TransparentBackground = True
        Me.lblNo29.UnitNo = -1
        Me.lblNo29.Visible = False
        '
        'lblNo28
        '
        Me.lblNo28.DataIdent = ""
        Me.lblNo28.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo28.ForeColor = System.Drawing.Color.White
        Me.lblNo28.Location = New System.Drawing.Point(425, 167)
        Me.lblNo28.Name = "lblNo28"
        Me.lblNo28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo28.RefreshWindow = Nothing
        Me.lblNo28.Size = New System.Drawing.Size(20, 20)
        Me.lblNo28.StopChangeEvent = True
        Me.lblNo28.TabIndex = 36
        Me.lblNo28.Text = "28"
        Me.lblNo28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo28.TextIdent = ""
        Me.lblNo28.TransparentBackground = True
        Me.lblNo28.UnitNo = -1
        Me.lblNo28.Visible = False
        '
        'lblNo27
        '
        Me.lblNo27.DataIdent = ""
        Me.lblNo27.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo27.ForeColor = System.Drawing.Color.White
        Me.lblNo27.Location = New System.Drawing.Point(425, 129)
        Me.lblNo27.Name = "lblNo27"
        Me.lblNo27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo27.RefreshWindow = Nothing
        Me.lblNo27.Size = New System.Drawing.Size(20, 20)
        Me.lblNo27.StopChangeEvent = True
        Me.lblNo27.TabIndex = 35
        Me.lblNo27.Text = "27"
        Me.lblNo27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo27.TextIdent = ""
        Me.lblNo27.TransparentBackground = True
        Me.lblNo27.UnitNo = -1
        Me.lblNo27.Visible = False
        '
        'lblNo26
        '
        Me.lblNo26.DataIdent = ""
        Me.lblNo26.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo26.ForeColor = System.Drawing.Color.White
        Me.lblNo26.Location = New System.Drawing.Point(425, 91)
        Me.lblNo26.Name = "lblNo26"
        Me.lblNo26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo26.RefreshWindow = Nothing
        Me.lblNo26.Size = New System.Drawing.Size(20, 20)
        Me.lblNo26.StopChangeEvent = True
        Me.lblNo26.TabIndex = 34
        Me.lblNo26.Text = "26"
        Me.lblNo26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo26.TextIdent = ""
        Me.lblNo26.TransparentBackground = True
        Me.lblNo26.UnitNo = -1
        Me.lblNo26.Visible = False
        '
        'lblNo25
        '
        Me.lblNo25.DataIdent = ""
        Me.lblNo25.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo25.ForeColor = System.Drawing.Color.White
        Me.lblNo25.Location = New System.Drawing.Point(425, 53)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo25.RefreshWindow = Nothing
        Me.lblNo25.Size = New System.Drawing.Size(20, 20)
        Me.lblNo25.StopChangeEvent = True
        Me.lblNo25.TabIndex = 33
        Me.lblNo25.Text = "25"
        Me.lblNo25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo25.TextIdent = ""
        Me.lblNo25.TransparentBackground = True
        Me.lblNo25.UnitNo = -1
        Me.lblNo25.Visible = False
        '
        'lblNo24
        '
        Me.lblNo24.DataIdent = ""
        Me.lblNo24.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo24.ForeColor = System.Drawing.Color.White
        Me.lblNo24.Location = New System.Drawing.Point(425, 15)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo24.RefreshWindow = Nothing
        Me.lblNo24.Size = New System.Drawing.Size(20, 20)
        Me.lblNo24.StopChangeEvent = True
        Me.lblNo24.TabIndex = 32
        Me.lblNo24.Text = "24"
        Me.lblNo24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo24.TextIdent = ""
        Me.lblNo24.TransparentBackground = True
        Me.lblNo24.UnitNo = -1
        Me.lblNo24.Visible = False
        '
        'lblNo23
        '
        Me.lblNo23.DataIdent = ""
        Me.lblNo23.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo23.ForeColor = System.Drawing.Color.White
        Me.lblNo23.Location = New System.Drawing.Point(215, 433)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo23.RefreshWindow = Nothing
        Me.lblNo23.Size = New System.Drawing.Size(20, 20)
        Me.lblNo23.StopChangeEvent = True
        Me.lblNo23.TabIndex = 31
        Me.lblNo23.Text = "23"
        Me.lblNo23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo23.TextIdent = ""
        Me.lblNo23.TransparentBackground = True
        Me.lblNo23.UnitNo = -1
        Me.lblNo23.Visible = False
        '
        'lblNo22
        '
        Me.lblNo22.BackColor = System.Drawing.Color.Black
        Me.lblNo22.DataIdent = ""
        Me.lblNo22.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo22.ForeColor = System.Drawing.Color.White
        Me.lblNo22.Location = New System.Drawing.Point(215, 395)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo22.RefreshWindow = Nothing
        Me.lblNo22.Size = New System.Drawing.Size(20, 20)
        Me.lblNo22.StopChangeEvent = True
        Me.lblNo22.TabIndex = 30
        Me.lblNo22.Text = "22"
        Me.lblNo22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo22.TextIdent = ""
        Me.lblNo22.TransparentBackground = True
        Me.lblNo22.UnitNo = -1
        Me.lblNo22.Visible = False
        '
        'lblNo21
        '
        Me.lblNo21.DataIdent = ""
        Me.lblNo21.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo21.ForeColor = System.Drawing.Color.White
        Me.lblNo21.Location = New System.Drawing.Point(215, 357)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo21.RefreshWindow = Nothing
        Me.lblNo21.Size = New System.Drawing.Size(20, 20)
        Me.lblNo21.StopChangeEvent = True
        Me.lblNo21.TabIndex = 29
        Me.lblNo21.Text = "21"
        Me.lblNo21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo21.TextIdent = ""
        Me.lblNo21.TransparentBackground = True
        Me.lblNo21.UnitNo = -1
        Me.lblNo21.Visible = False
        '
        'lblNo20
        '
        Me.lblNo20.DataIdent = ""
        Me.lblNo20.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo20.ForeColor = System.Drawing.Color.White
        Me.lblNo20.Location = New System.Drawing.Point(215, 319)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo20.RefreshWindow = Nothing
        Me.lblNo20.Size = New System.Drawing.Size(20, 20)
        Me.lblNo20.StopChangeEvent = True
        Me.lblNo20.TabIndex = 28
        Me.lblNo20.Text = "20"
        Me.lblNo20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo20.TextIdent = ""
        Me.lblNo20.TransparentBackground = True
        Me.lblNo20.UnitNo = -1
        Me.lblNo20.Visible = False
        '
        'lblNo19
        '
        Me.lblNo19.DataIdent = ""
        Me.lblNo19.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo19.ForeColor = System.Drawing.Color.White
        Me.lblNo19.Location = New System.Drawing.Point(215, 281)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo19.RefreshWindow = Nothing
        Me.lblNo19.Size = New System.Drawing.Size(20, 20)
        Me.lblNo19.StopChangeEvent = True
        Me.lblNo19.TabIndex = 27
        Me.lblNo19.Text = "19"
        Me.lblNo19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo19.TextIdent = ""
        Me.lblNo19.TransparentBackground = True
        Me.lblNo19.UnitNo = -1
        Me.lblNo19.Visible = False
        '
        'lblNo18
        '
        Me.lblNo18.DataIdent = ""
        Me.lblNo18.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo18.ForeColor = System.Drawing.Color.White
        Me.lblNo18.Location = New System.Drawing.Point(215, 243)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo18.RefreshWindow = Nothing
        Me.lblNo18.Size = New System.Drawing.Size(20, 20)
        Me.lblNo18.StopChangeEvent = True
        Me.lblNo18.TabIndex = 26
        Me.lblNo18.Text = "18"
        Me.lblNo18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo18.TextIdent = ""
        Me.lblNo18.TransparentBackground = True
        Me.lblNo18.UnitNo = -1
        Me.lblNo18.Visible = False
        '
        'lblNo17
        '
        Me.lblNo17.DataIdent = ""
        Me.lblNo17.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo17.ForeColor = System.Drawing.Color.White
        Me.lblNo17.Location = New System.Drawing.Point(215, 205)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo17.RefreshWindow = Nothing
        Me.lblNo17.Size = New System.Drawing.Size(20, 20)
        Me.lblNo17.StopChangeEvent = True
        Me.lblNo17.TabIndex = 25
        Me.lblNo17.Text = "17"
        Me.lblNo17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo17.TextIdent = ""
        Me.lblNo17.TransparentBackground = True
        Me.lblNo17.UnitNo = -1
        Me.lblNo17.Visible = False
        '
        'lblNo16
        '
        Me.lblNo16.DataIdent = ""
        Me.lblNo16.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo16.ForeColor = System.Drawing.Color.White
        Me.lblNo16.Location = New System.Drawing.Point(215, 167)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo16.RefreshWindow = Nothing
        Me.lblNo16.Size = New System.Drawing.Size(20, 20)
        Me.lblNo16.StopChangeEvent = True
        Me.lblNo16.TabIndex = 24
        Me.lblNo16.Text = "16"
        Me.lblNo16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo16.TextIdent = ""
        Me.lblNo16.TransparentBackground = True
        Me.lblNo16.UnitNo = -1
        Me.lblNo16.Visible = False
        '
        'lblNo15
        '
        Me.lblNo15.DataIdent = ""
        Me.lblNo15.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo15.ForeColor = System.Drawing.Color.White
        Me.lblNo15.Location = New System.Drawing.Point(215, 129)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo15.RefreshWindow = Nothing
        Me.lblNo15.Size = New System.Drawing.Size(20, 20)
        Me.lblNo15.StopChangeEvent = True
        Me.lblNo15.TabIndex = 23
        Me.lblNo15.Text = "15"
        Me.lblNo15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo15.TextIdent = ""
        Me.lblNo15.TransparentBackground = True
        Me.lblNo15.UnitNo = -1
        Me.lblNo15.Visible = False
        '
        'lblNo14
        '
        Me.lblNo14.DataIdent = ""
        Me.lblNo14.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo14.ForeColor = System.Drawing.Color.White
        Me.lblNo14.Location = New System.Drawing.Point(215, 91)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo14.RefreshWindow = Nothing
        Me.lblNo14.Size = New System.Drawing.Size(20, 20)
        Me.lblNo14.StopChangeEvent = True
        Me.lblNo14.TabIndex = 22
        Me.lblNo14.Text = "14"
        Me.lblNo14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo14.TextIdent = ""
        Me.lblNo14.TransparentBackground = True
        Me.lblNo14.UnitNo = -1
        Me.lblNo14.Visible = False
        '
        'lblNo13
        '
        Me.lblNo13.DataIdent = ""
        Me.lblNo13.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo13.ForeColor = System.Drawing.Color.White
        Me.lblNo13.Location = New System.Drawing.Point(215, 53)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo13.RefreshWindow = Nothing
        Me.lblNo13.Size = New System.Drawing.Size(20, 20)
        Me.lblNo13.StopChangeEvent = True
        Me.lblNo13.TabIndex = 21
        Me.lblNo13.Text = "13"
        Me.lblNo13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo13.TextIdent = ""
        Me.lblNo13.TransparentBackground = True
        Me.lblNo13.UnitNo = -1
        Me.lblNo13.Visible = False
        '
        'lblNo12
        '
        Me.lblNo12.DataIdent = ""
        Me.lblNo12.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo12.ForeColor = System.Drawing.Color.White
        Me.lblNo12.Location = New System.Drawing.Point(215, 15)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo12.RefreshWindow = Nothing
        Me.lblNo12.Size = New System.Drawing.Size(20, 20)
        Me.lblNo12.StopChangeEvent = True
        Me.lblNo12.TabIndex = 20
        Me.lblNo12.Text = "12"
        Me.lblNo12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo12.TextIdent = ""
        Me.lblNo12.TransparentBackground = True
        Me.lblNo12.UnitNo = -1
        Me.lblNo12.Visible = False
        '
        'lblNo11
        '
        Me.lblNo11.DataIdent = ""
        Me.lblNo11.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo11.ForeColor = System.Drawing.Color.White
        Me.lblNo11.Location = New System.Drawing.Point(5, 433)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo11.RefreshWindow = Nothing
        Me.lblNo11.Size = New System.Drawing.Size(20, 20)
        Me.lblNo11.StopChangeEvent = True
        Me.lblNo11.TabIndex = 19
        Me.lblNo11.Text = "11"
        Me.lblNo11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo11.TextIdent = ""
        Me.lblNo11.TransparentBackground = True
        Me.lblNo11.UnitNo = -1
        Me.lblNo11.Visible = False
        '
        'lblNo10
        '
        Me.lblNo10.DataIdent = ""
        Me.lblNo10.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo10.ForeColor = System.Drawing.Color.White
        Me.lblNo10.Location = New System.Drawing.Point(5, 395)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo10.RefreshWindow = Nothing
        Me.lblNo10.Size = New System.Drawing.Size(20, 20)
        Me.lblNo10.StopChangeEvent = True
        Me.lblNo10.TabIndex = 18
        Me.lblNo10.Text = "10"
        Me.lblNo10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo10.TextIdent = ""
        Me.lblNo10.TransparentBackground = True
        Me.lblNo10.UnitNo = -1
        Me.lblNo10.Visible = False
        '
        'lblNo9
        '
        Me.lblNo9.DataIdent = ""
        Me.lblNo9.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo9.ForeColor = System.Drawing.Color.White
        Me.lblNo9.Location = New System.Drawing.Point(5, 357)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo9.RefreshWindow = Nothing
        Me.lblNo9.Size = New System.Drawing.Size(20, 20)
        Me.lblNo9.StopChangeEvent = True
        Me.lblNo9.TabIndex = 17
        Me.lblNo9.Text = "9"
        Me.lblNo9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo9.TextIdent = ""
        Me.lblNo9.TransparentBackground = True
        Me.lblNo9.UnitNo = -1
        Me.lblNo9.Visible = False
        '
        'lblNo8
        '
        Me.lblNo8.DataIdent = ""
        Me.lblNo8.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo8.ForeColor = System.Drawing.Color.White
        Me.lblNo8.Location = New System.Drawing.Point(5, 319)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo8.RefreshWindow = Nothing
        Me.lblNo8.Size = New System.Drawing.Size(20, 20)
        Me.lblNo8.StopChangeEvent = True
        Me.lblNo8.TabIndex = 16
        Me.lblNo8.Text = "8"
        Me.lblNo8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo8.TextIdent = ""
        Me.lblNo8.TransparentBackground = True
        Me.lblNo8.UnitNo = -1
        Me.lblNo8.Visible = False
        '
        'lblNo7
        '
        Me.lblNo7.DataIdent = ""
        Me.lblNo7.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo7.ForeColor = System.Drawing.Color.White
        Me.lblNo7.Location = New System.Drawing.Point(5, 281)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo7.RefreshWindow = Nothing
        Me.lblNo7.Size = New System.Drawing.Size(20, 20)
        Me.lblNo7.StopChangeEvent = True
        Me.lblNo7.TabIndex = 15
        Me.lblNo7.Text = "7"
        Me.lblNo7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo7.TextIdent = ""
        Me.lblNo7.TransparentBackground = True
        Me.lblNo7.UnitNo = -1
        Me.lblNo7.Visible = False
        '
        'lblNo6
        '
        Me.lblNo6.DataIdent = ""
        Me.lblNo6.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo6.ForeColor = System.Drawing.Color.White
        Me.lblNo6.Location = New System.Drawing.Point(5, 243)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo6.RefreshWindow = Nothing
        Me.lblNo6.Size = New System.Drawing.Size(20, 20)
        Me.lblNo6.StopChangeEvent = True
        Me.lblNo6.TabIndex = 14
        Me.lblNo6.Text = "6"
        Me.lblNo6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo6.TextIdent = ""
        Me.lblNo6.TransparentBackground = True
        Me.lblNo6.UnitNo = -1
        Me.lblNo6.Visible = False
        '
        'lblNo5
        '
        Me.lblNo5.DataIdent = ""
        Me.lblNo5.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo5.ForeColor = System.Drawing.Color.White
        Me.lblNo5.Location = New System.Drawing.Point(5, 205)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo5.RefreshWindow = Nothing
        Me.lblNo5.Size = New System.Drawing.Size(20, 20)
        Me.lblNo5.StopChangeEvent = True
        Me.lblNo5.TabIndex = 13
        Me.lblNo5.Text = "5"
        Me.lblNo5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo5.TextIdent = ""
        Me.lblNo5.TransparentBackground = True
        Me.lblNo5.UnitNo = -1
        Me.lblNo5.Visible = False
        '
        'lblNo4
        '
        Me.lblNo4.DataIdent = ""
        Me.lblNo4.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo4.ForeColor = System.Drawing.Color.White
        Me.lblNo4.Location = New System.Drawing.Point(5, 167)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo4.RefreshWindow = Nothing
        Me.lblNo4.Size = New System.Drawing.Size(20, 20)
        Me.lblNo4.StopChangeEvent = True
        Me.lblNo4.TabIndex = 12
        Me.lblNo4.Text = "4"
        Me.lblNo4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo4.TextIdent = ""
        Me.lblNo4.TransparentBackground = True
        Me.lblNo4.UnitNo = -1
        Me.lblNo4.Visible = False
        '
        'lblNo3
        '
        Me.lblNo3.DataIdent = ""
        Me.lblNo3.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo3.ForeColor = System.Drawing.Color.White
        Me.lblNo3.Location = New System.Drawing.Point(5, 129)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo3.RefreshWindow = Nothing
        Me.lblNo3.Size = New System.Drawing.Size(20, 20)
        Me.lblNo3.StopChangeEvent = True
        Me.lblNo3.TabIndex = 11
        Me.lblNo3.Text = "3"
        Me.lblNo3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo3.TextIdent = ""
        Me.lblNo3.TransparentBackground = True
        Me.lblNo3.UnitNo = -1
        Me.lblNo3.Visible = False
        '
        'lblNo2
        '
        Me.lblNo2.DataIdent = ""
        Me.lblNo2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo2.ForeColor = System.Drawing.Color.White
        Me.lblNo2.Location = New System.Drawing.Point(5, 91)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo2.RefreshWindow = Nothing
        Me.lblNo2.Size = New System.Drawing.Size(20, 20)
        Me.lblNo2.StopChangeEvent = True
        Me.lblNo2.TabIndex = 10
        Me.lblNo2.Text = "2"
        Me.lblNo2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo2.TextIdent = ""
        Me.lblNo2.TransparentBackground = True
        Me.lblNo2.UnitNo = -1
        Me.lblNo2.Visible = False
        '
        'lblNo1
        '
        Me.lblNo1.DataIdent = ""
        Me.lblNo1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo1.ForeColor = System.Drawing.Color.White
        Me.lblNo1.Location = New System.Drawing.Point(5, 53)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo1.RefreshWindow = Nothing
        Me.lblNo1.Size = New System.Drawing.Size(20, 20)
        Me.lblNo1.StopChangeEvent = True
        Me.lblNo1.TabIndex = 9
        Me.lblNo1.Text = "1"
        Me.lblNo1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo1.TextIdent = ""
        Me.lblNo1.TransparentBackground = True
        Me.lblNo1.UnitNo = -1
        Me.lblNo1.Visible = False
        '
        'lblNo0
        '
        Me.lblNo0.DataIdent = ""
        Me.lblNo0.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo0.ForeColor = System.Drawing.Color.White
        Me.lblNo0.Location = New System.Drawing.Point(5, 15)
        Me.lblNo0.Name = "lblNo0"
        Me.lblNo0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo0.RefreshWindow = Nothing
        Me.lblNo0.Size = New System.Drawing.Size(20, 20)
        Me.lblNo0.StopChangeEvent = True
        Me.lblNo0.TabIndex = 8
        Me.lblNo0.Text = "0"
        Me.lblNo0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNo0.TextIdent = ""
        Me.lblNo0.TransparentBackground = True
        Me.lblNo0.UnitNo = -1
        Me.lblNo0.Visible = False
        '
        'grppnlRegister
        '
        Me.grppnlRegister.Controls.Add(Me.figsetModel)
        Me.grppnlRegister.FrameColor = System.Drawing.SystemColors.Control
        Me.grppnlRegister.FrameWidth = 0
        Me.grppnlRegister.Location = New System.Drawing.Point(0, 0)
        Me.grppnlRegister.Name = "grppnlRegister"
        Me.grppnlRegister.Size = New System.Drawing.Size(364, 645)
        Me.grppnlRegister.TextIdent = ""
        Me.grppnlRegister.TitleColor = System.Drawing.Color.Black
        Me.grppnlRegister.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grppnlRegister.TitleText = ""
        Me.grppnlRegister.TransparentBackground = True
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
        Me.figsetModel.LineArrowMode = False
        Me.figsetModel.Location = New System.Drawing.Point(13, 15)
        Me.figsetModel.Name = "figsetModel"
        Me.figsetModel.NotOnlyFigureEnabled = False
        Me.figsetModel.OrNotEnabled = True
        Me.figsetModel.RefreshWindow = Nothing
        Me.figsetModel.SelectedIndex = 0
        Me.figsetModel.Size = New System.Drawing.Size(320, 420)
        Me.figsetModel.StopChangeEvent = True
        Me.figsetModel.TabIndex = 21
        Me.figsetModel.TextIdent = ""
        Me.figsetModel.TransparentBackground = True
        Me.figsetModel.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Text = "領域設定"
        '
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.GroupPanel3)
        Me.tabMenu3.Controls.Add(Me.btnMeassure)
        Me.tabMenu3.Controls.Add(Me.lblMeassurement)
        Me.tabMenu3.Controls.Add(Me.grpCondition)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu3.Text = "計測パラメータ"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.lblCandidateLv)
        Me.GroupPanel3.Controls.Add(Me.valCandidateLv)
        Me.GroupPanel3.Controls.Add(Me.chkSubPix)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 2
        Me.GroupPanel3.Location = New System.Drawing.Point(13, 15)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(341, 94)
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = "計測条件"
        Me.GroupPanel3.TransparentBackground = True
        '
        'lblCandidateLv
        '
        Me.lblCandidateLv.DataIdent = ""
        Me.lblCandidateLv.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCandidateLv.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCandidateLv.Location = New System.Drawing.Point(9, 55)
        Me.lblCandidateLv.Name = "lblCandidateLv"
        Me.lblCandidateLv.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCandidateLv.RefreshWindow = Nothing
        Me.lblCandidateLv.Size = New System.Drawing.Size(117, 16)
        Me.lblCandidateLv.StopChangeEvent = True
        Me.lblCandidateLv.TabIndex = 58
        Me.lblCandidateLv.Text = "候補点レベル : "
        Me.lblCandidateLv.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCandidateLv.TextIdent = ""
        Me.lblCandidateLv.TransparentBackground = True
        Me.lblCandidateLv.UnitNo = -1
        '
        'valCandidateLv
        '
        Me.valCandidateLv.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valCandidateLv.DataIdent = "candidateLevel"
        Me.valCandidateLv.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valCandidateLv.DecimalDigits = 0
        Me.valCandidateLv.Interval = 100
        Me.valCandidateLv.Location = New System.Drawing.Point(188, 50)
        Me.valCandidateLv.MaxValue = 100
        Me.valCandidateLv.MinValue = 0
        Me.valCandidateLv.Name = "valCandidateLv"
        Me.valCandidateLv.PushChange = 1
        Me.valCandidateLv.PushMargin = 500
        Me.valCandidateLv.RefreshWindow = Nothing
        Me.valCandidateLv.Size = New System.Drawing.Size(141, 25)
        Me.valCandidateLv.StopChangeEvent = True
        Me.valCandidateLv.TabIndex = 57
        Me.valCandidateLv.Text = "ValueSetControl1"
        Me.valCandidateLv.TextIdent = ""
        Me.valCandidateLv.TransparentBackground = True
        Me.valCandidateLv.UnitNo = -1
        Me.valCandidateLv.Value = 60
        '
        'chkSubPix
        '
        Me.chkSubPix.DataIdent = "subPixel"
        Me.chkSubPix.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSubPix.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSubPix.Location = New System.Drawing.Point(9, 27)
        Me.chkSubPix.Name = "chkSubPix"
        Me.chkSubPix.RefreshWindow = Nothing
        Me.chkSubPix.Size = New System.Drawing.Size(145, 18)
        Me.chkSubPix.TabIndex = 56
        Me.chkSubPix.Text = "サブピクセル処理　　　　　"
        Me.chkSubPix.TextIdent = ""
        Me.chkSubPix.UnitNo = -1
        Me.chkSubPix.ValueOff = 0
        Me.chkSubPix.ValueOn = 1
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
        Me.btnMeassure.Location = New System.Drawing.Point(248, 353)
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
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 360)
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
        'grpCondition
        '
        Me.grpCondition.Controls.Add(Me.limSoukanVal)
        Me.grpCondition.Controls.Add(Me.lblSoukanTitle)
        Me.grpCondition.Controls.Add(Me.lblSoukanVal)
        Me.grpCondition.Controls.Add(Me.limSerchAngle)
        Me.grpCondition.Controls.Add(Me.lblAngle)
        Me.grpCondition.Controls.Add(Me.lblY)
        Me.grpCondition.Controls.Add(Me.lblX)
        Me.grpCondition.Controls.Add(Me.lblSerchAngle)
        Me.grpCondition.Controls.Add(Me.limSerchY)
        Me.grpCondition.Controls.Add(Me.limSerchX)
        Me.grpCondition.Controls.Add(Me.lblSerchY)
        Me.grpCondition.Controls.Add(Me.lblSerchX)
        Me.grpCondition.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCondition.FrameWidth = 2
        Me.grpCondition.Location = New System.Drawing.Point(13, 384)
        Me.grpCondition.Name = "grpCondition"
        Me.grpCondition.Size = New System.Drawing.Size(341, 239)
        Me.grpCondition.TextIdent = ""
        Me.grpCondition.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCondition.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpCondition.TitleText = "判定条件"
        Me.grpCondition.TransparentBackground = False
        '
        'limSoukanVal
        '
        Me.limSoukanVal.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSoukanVal.BackColor = System.Drawing.SystemColors.Window
        Me.limSoukanVal.DataIdent = ""
        Me.limSoukanVal.DataIdentLow = "lowerCorrelation"
        Me.limSoukanVal.DataIdentUpp = "upperCorrelation"
        Me.limSoukanVal.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSoukanVal.DecimalDigits = 0
        Me.limSoukanVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSoukanVal.Location = New System.Drawing.Point(58, 198)
        Me.limSoukanVal.LowValue = 0
        Me.limSoukanVal.MaxValue = 100
        Me.limSoukanVal.MinValue = 0
        Me.limSoukanVal.Name = "limSoukanVal"
        Me.limSoukanVal.RefreshWindow = Nothing
        Me.limSoukanVal.Size = New System.Drawing.Size(270, 20)
        Me.limSoukanVal.StopChangeEvent = True
        Me.limSoukanVal.TabIndex = 21
        Me.limSoukanVal.Text = "LimitBox3"
        Me.limSoukanVal.TextIdent = ""
        Me.limSoukanVal.TransparentBackground = True
        Me.limSoukanVal.UnitNo = -1
        Me.limSoukanVal.UppValue = 100
        '
        'lblSoukanTitle
        '
        Me.lblSoukanTitle.DataIdent = ""
        Me.lblSoukanTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSoukanTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSoukanTitle.Location = New System.Drawing.Point(9, 176)
        Me.lblSoukanTitle.Name = "lblSoukanTitle"
        Me.lblSoukanTitle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSoukanTitle.RefreshWindow = Nothing
        Me.lblSoukanTitle.Size = New System.Drawing.Size(103, 16)
        Me.lblSoukanTitle.StopChangeEvent = True
        Me.lblSoukanTitle.TabIndex = 19
        Me.lblSoukanTitle.Text = "相関値 : "
        Me.lblSoukanTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSoukanTitle.TextIdent = ""
        Me.lblSoukanTitle.TransparentBackground = True
        Me.lblSoukanTitle.UnitNo = -1
        '
        'lblSoukanVal
        '
        Me.lblSoukanVal.DataIdent = "correlation"
        Me.lblSoukanVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSoukanVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSoukanVal.Location = New System.Drawing.Point(129, 176)
        Me.lblSoukanVal.Name = "lblSoukanVal"
        Me.lblSoukanVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSoukanVal.RefreshWindow = Nothing
        Me.lblSoukanVal.Size = New System.Drawing.Size(142, 16)
        Me.lblSoukanVal.StopChangeEvent = True
        Me.lblSoukanVal.TabIndex = 18
        Me.lblSoukanVal.Text = "-0.000"
        Me.lblSoukanVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSoukanVal.TextIdent = ""
        Me.lblSoukanVal.TransparentBackground = True
        Me.lblSoukanVal.UnitNo = -1
        '
        'limSerchAngle
        '
        Me.limSerchAngle.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSerchAngle.BackColor = System.Drawing.SystemColors.Window
        Me.limSerchAngle.DataIdent = ""
        Me.limSerchAngle.DataIdentLow = "lowerAngle"
        Me.limSerchAngle.DataIdentUpp = "upperAngle"
        Me.limSerchAngle.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSerchAngle.DecimalDigits = 0
        Me.limSerchAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchAngle.Location = New System.Drawing.Point(58, 147)
        Me.limSerchAngle.LowValue = -180
        Me.limSerchAngle.MaxValue = 180
        Me.limSerchAngle.MinValue = -180
        Me.limSerchAngle.Name = "limSerchAngle"
        Me.limSerchAngle.RefreshWindow = Nothing
        Me.limSerchAngle.Size = New System.Drawing.Size(270, 20)
        Me.limSerchAngle.StopChangeEvent = True
        Me.limSerchAngle.TabIndex = 16
        Me.limSerchAngle.Text = "LimitBox3"
        Me.limSerchAngle.TextIdent = ""
        Me.limSerchAngle.TransparentBackground = True
        Me.limSerchAngle.UnitNo = -1
        Me.limSerchAngle.UppValue = 180
        '
        'lblAngle
        '
        Me.lblAngle.DataIdent = "angle"
        Me.lblAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAngle.Location = New System.Drawing.Point(129, 127)
        Me.lblAngle.Name = "lblAngle"
        Me.lblAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAngle.RefreshWindow = Nothing
        Me.lblAngle.Size = New System.Drawing.Size(142, 16)
        Me.lblAngle.StopChangeEvent = True
        Me.lblAngle.TabIndex = 15
        Me.lblAngle.Text = "-999.999"
        Me.lblAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAngle.TextIdent = ""
        Me.lblAngle.TransparentBackground = True
        Me.lblAngle.UnitNo = -1
        '
        'lblY
        '
        Me.lblY.DataIdent = "y"
        Me.lblY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY.Location = New System.Drawing.Point(129, 74)
        Me.lblY.Name = "lblY"
        Me.lblY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY.RefreshWindow = Nothing
        Me.lblY.Size = New System.Drawing.Size(142, 16)
        Me.lblY.StopChangeEvent = True
        Me.lblY.TabIndex = 14
        Me.lblY.Text = "-0.000"
        Me.lblY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY.TextIdent = ""
        Me.lblY.TransparentBackground = True
        Me.lblY.UnitNo = -1
        '
        'lblX
        '
        Me.lblX.DataIdent = "x"
        Me.lblX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX.Location = New System.Drawing.Point(129, 26)
        Me.lblX.Name = "lblX"
        Me.lblX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX.RefreshWindow = Nothing
        Me.lblX.Size = New System.Drawing.Size(154, 16)
        Me.lblX.StopChangeEvent = True
        Me.lblX.TabIndex = 13
        Me.lblX.Text = "-0.000"
        Me.lblX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX.TextIdent = ""
        Me.lblX.TransparentBackground = True
        Me.lblX.UnitNo = -1
        '
        'lblSerchAngle
        '
        Me.lblSerchAngle.DataIdent = ""
        Me.lblSerchAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchAngle.Location = New System.Drawing.Point(9, 126)
        Me.lblSerchAngle.Name = "lblSerchAngle"
        Me.lblSerchAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchAngle.RefreshWindow = Nothing
        Me.lblSerchAngle.Size = New System.Drawing.Size(117, 16)
        Me.lblSerchAngle.StopChangeEvent = True
        Me.lblSerchAngle.TabIndex = 9
        Me.lblSerchAngle.Text = "検出角度 : "
        Me.lblSerchAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchAngle.TextIdent = ""
        Me.lblSerchAngle.TransparentBackground = True
        Me.lblSerchAngle.UnitNo = -1
        '
        'limSerchY
        '
        Me.limSerchY.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSerchY.BackColor = System.Drawing.SystemColors.Window
        Me.limSerchY.DataIdent = ""
        Me.limSerchY.DataIdentLow = "lowerY"
        Me.limSerchY.DataIdentUpp = "upperY"
        Me.limSerchY.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSerchY.DecimalDigits = 4
        Me.limSerchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchY.Location = New System.Drawing.Point(58, 96)
        Me.limSerchY.LowValue = -99999.9999
        Me.limSerchY.MaxValue = 99999.9999
        Me.limSerchY.MinValue = -99999.9999
        Me.limSerchY.Name = "limSerchY"
        Me.limSerchY.RefreshWindow = Nothing
        Me.limSerchY.Size = New System.Drawing.Size(270, 20)
        Me.limSerchY.StopChangeEvent = True
        Me.limSerchY.TabIndex = 7
        Me.limSerchY.Text = "LimitBox2"
        Me.limSerchY.TextIdent = ""
        Me.limSerchY.TransparentBackground = True
        Me.limSerchY.UnitNo = -1
        Me.limSerchY.UppValue = 99999.9999
        '
        'limSerchX
        '
        Me.limSerchX.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSerchX.BackColor = System.Drawing.SystemColors.Window
        Me.limSerchX.DataIdent = ""
        Me.limSerchX.DataIdentLow = "lowerX"
        Me.limSerchX.DataIdentUpp = "upperX"
        Me.limSerchX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSerchX.DecimalDigits = 4
        Me.limSerchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchX.Location = New System.Drawing.Point(58, 48)
        Me.limSerchX.LowValue = -99999.9999
        Me.limSerchX.MaxValue = 99999.9999
        Me.limSerchX.MinValue = -99999.9999
        Me.limSerchX.Name = "limSerchX"
        Me.limSerchX.RefreshWindow = Nothing
        Me.limSerchX.Size = New System.Drawing.Size(270, 20)
        Me.limSerchX.StopChangeEvent = True
        Me.limSerchX.TabIndex = 4
        Me.limSerchX.Text = "LimitBox1"
        Me.limSerchX.TextIdent = ""
        Me.limSerchX.TransparentBackground = True
        Me.limSerchX.UnitNo = -1
        Me.limSerchX.UppValue = 99999.9999
        '
        'lblSerchY
        '
        Me.lblSerchY.DataIdent = ""
        Me.lblSerchY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchY.Location = New System.Drawing.Point(9, 74)
        Me.lblSerchY.Name = "lblSerchY"
        Me.lblSerchY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchY.RefreshWindow = Nothing
        Me.lblSerchY.Size = New System.Drawing.Size(98, 16)
        Me.lblSerchY.StopChangeEvent = True
        Me.lblSerchY.TabIndex = 2
        Me.lblSerchY.Text = "検出点座標Y : "
        Me.lblSerchY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchY.TextIdent = ""
        Me.lblSerchY.TransparentBackground = True
        Me.lblSerchY.UnitNo = -1
        '
        'lblSerchX
        '
        Me.lblSerchX.DataIdent = ""
        Me.lblSerchX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchX.Location = New System.Drawing.Point(9, 26)
        Me.lblSerchX.Name = "lblSerchX"
        Me.lblSerchX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchX.RefreshWindow = Nothing
        Me.lblSerchX.Size = New System.Drawing.Size(98, 16)
        Me.lblSerchX.StopChangeEvent = True
        Me.lblSerchX.TabIndex = 1
        Me.lblSerchX.Text = "検出点座標X : "
        Me.lblSerchX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchX.TextIdent = ""
        Me.lblSerchX.TransparentBackground = True
        Me.lblSerchX.UnitNo = -1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.coorsetParam)
        Me.TabPage1.Controls.Add(Me.grpTotalJudge)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage1.Text = "出力パラメータ"
        '
        'coorsetParam
        '
        Me.coorsetParam.CalibrationMode = 0
        Me.coorsetParam.CalibrationModeSupport = False
        Me.coorsetParam.CoordinateData = 0
        Me.coorsetParam.DataIdent = ""
        Me.coorsetParam.DataIdentCalibrationMode = "calibration"
        Me.coorsetParam.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetParam.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetParam.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetParam.Location = New System.Drawing.Point(13, 15)
        Me.coorsetParam.Name = "coorsetParam"
        Me.coorsetParam.RefreshWindow = Nothing
        Me.coorsetParam.ScrollMode = 0
        Me.coorsetParam.ScrollModeSupport = False
        Me.coorsetParam.Size = New System.Drawing.Size(341, 145)
        Me.coorsetParam.StopChangeEvent = True
        Me.coorsetParam.TabIndex = 5
        Me.coorsetParam.TextIdent = ""
        Me.coorsetParam.TransparentBackground = True
        Me.coorsetParam.UnitNo = -1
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
        Me.grpTotalJudge.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpTotalJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTotalJudge.TitleText = "総合判定反映"
        Me.grpTotalJudge.TransparentBackground = False
        '
        'rdoUndo
        '
        Me.rdoUndo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoUndo.Checked = True
        Me.rdoUndo.DataIdent = "overallJudge"
        Me.rdoUndo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUndo.Location = New System.Drawing.Point(198, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(76, 18)
        Me.rdoUndo.TabIndex = 3
        Me.rdoUndo.TabStop = False
        Me.rdoUndo.Text = "しない"
        Me.rdoUndo.TextIdent = ""
        Me.rdoUndo.TransparentBackground = True
        Me.rdoUndo.UnitNo = -1
        Me.rdoUndo.Value = 1
        '
        'rdoDo
        '
        Me.rdoDo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoDo.Checked = True
        Me.rdoDo.DataIdent = "overallJudge"
        Me.rdoDo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDo.Location = New System.Drawing.Point(15, 34)
        Me.rdoDo.Name = "rdoDo"
        Me.rdoDo.RefreshWindow = Nothing
        Me.rdoDo.Size = New System.Drawing.Size(52, 18)
        Me.rdoDo.TabIndex = 2
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'btnPage1_2
        '
        Me.btnPage1_2.BorderColor = System.Drawing.Color.Empty
        Me.btnPage1_2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPage1_2.DataIdent = ""
        Me.btnPage1_2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPage1_2.DropDownMenu = Nothing
        Me.btnPage1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnPage1_2.Icon = Nothing
        Me.btnPage1_2.IconDisabled = Nothing
        Me.btnPage1_2.ImageDisabled = Nothing
        Me.btnPage1_2.ImageEnabledOFF = Nothing
        Me.btnPage1_2.ImageEnabledON = Nothing
        Me.btnPage1_2.Location = New System.Drawing.Point(9, 128)
        Me.btnPage1_2.Name = "btnPage1_2"
        Me.btnPage1_2.RefreshWindow = Nothing
        Me.btnPage1_2.Size = New System.Drawing.Size(80, 25)
        Me.btnPage1_2.StopChangeEvent = True
        Me.btnPage1_2.TabIndex = 8
        Me.btnPage1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPage1_2.TextIdent = ""
        Me.btnPage1_2.TransparentBackground = False
        Me.btnPage1_2.UnitNo = -1
        '
        'LabelEx11
        '
        Me.LabelEx11.DataIdent = ""
        Me.LabelEx11.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx11.Location = New System.Drawing.Point(23, 52)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx11.RefreshWindow = Nothing
        Me.LabelEx11.Size = New System.Drawing.Size(58, 18)
        Me.LabelEx11.StopChangeEvent = True
        Me.LabelEx11.TabIndex = 12
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx11.TextIdent = ""
        Me.LabelEx11.TransparentBackground = True
        Me.LabelEx11.UnitNo = -1
        '
        'LabelEx14
        '
        Me.LabelEx14.DataIdent = ""
        Me.LabelEx14.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx14.Location = New System.Drawing.Point(23, 106)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx14.RefreshWindow = Nothing
        Me.LabelEx14.Size = New System.Drawing.Size(157, 16)
        Me.LabelEx14.StopChangeEvent = True
        Me.LabelEx14.TabIndex = 15
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx14.TextIdent = ""
        Me.LabelEx14.TransparentBackground = True
        Me.LabelEx14.UnitNo = -1
        '
        'LabelEx12
        '
        Me.LabelEx12.DataIdent = ""
        Me.LabelEx12.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx12.Location = New System.Drawing.Point(79, 52)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx12.RefreshWindow = Nothing
        Me.LabelEx12.Size = New System.Drawing.Size(46, 16)
        Me.LabelEx12.StopChangeEvent = True
        Me.LabelEx12.TabIndex = 13
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx12.TextIdent = ""
        Me.LabelEx12.TransparentBackground = True
        Me.LabelEx12.UnitNo = -1
        '
        'LabelEx13
        '
        Me.LabelEx13.DataIdent = ""
        Me.LabelEx13.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx13.Location = New System.Drawing.Point(23, 82)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx13.RefreshWindow = Nothing
        Me.LabelEx13.Size = New System.Drawing.Size(157, 16)
        Me.LabelEx13.StopChangeEvent = True
        Me.LabelEx13.TabIndex = 14
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx13.TextIdent = ""
        Me.LabelEx13.TransparentBackground = True
        Me.LabelEx13.UnitNo = -1
        '
        'btnPage1
        '
        Me.btnPage1.BorderColor = System.Drawing.Color.Empty
        Me.btnPage1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPage1.DataIdent = ""
        Me.btnPage1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPage1.DropDownMenu = Nothing
        Me.btnPage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnPage1.Icon = Nothing
        Me.btnPage1.IconDisabled = Nothing
        Me.btnPage1.ImageDisabled = Nothing
        Me.btnPage1.ImageEnabledOFF = Nothing
        Me.btnPage1.ImageEnabledON = Nothing
        Me.btnPage1.Location = New System.Drawing.Point(9, 128)
        Me.btnPage1.Name = "btnPage1"
        Me.btnPage1.RefreshWindow = Nothing
        Me.btnPage1.Size = New System.Drawing.Size(80, 25)
        Me.btnPage1.StopChangeEvent = True
        Me.btnPage1.TabIndex = 9
        Me.btnPage1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPage1.TextIdent = ""
        Me.btnPage1.TransparentBackground = False
        Me.btnPage1.UnitNo = -1
        '
        'lblSerchSpeed
        '
        Me.lblSerchSpeed.DataIdent = ""
        Me.lblSerchSpeed.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchSpeed.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchSpeed.Location = New System.Drawing.Point(23, 54)
        Me.lblSerchSpeed.Name = "lblSerchSpeed"
        Me.lblSerchSpeed.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchSpeed.RefreshWindow = Nothing
        Me.lblSerchSpeed.Size = New System.Drawing.Size(113, 16)
        Me.lblSerchSpeed.StopChangeEvent = True
        Me.lblSerchSpeed.TabIndex = 18
        Me.lblSerchSpeed.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchSpeed.TextIdent = ""
        Me.lblSerchSpeed.TransparentBackground = True
        Me.lblSerchSpeed.UnitNo = -1
        '
        'trbarSerchSpeed
        '
        Me.trbarSerchSpeed.DataIdent = "searchSpeed"
        Me.trbarSerchSpeed.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trbarSerchSpeed.DecimalDigits = 0
        Me.trbarSerchSpeed.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trbarSerchSpeed.Interval = 100
        Me.trbarSerchSpeed.LargeChange = CType(1, Long)
        Me.trbarSerchSpeed.Location = New System.Drawing.Point(68, 48)
        Me.trbarSerchSpeed.MaxValue = 10
        Me.trbarSerchSpeed.Measurement = 5
        Me.trbarSerchSpeed.MinValue = 1
        Me.trbarSerchSpeed.Name = "trbarSerchSpeed"
        Me.trbarSerchSpeed.PushMargin = 500
        Me.trbarSerchSpeed.RefreshWindow = Nothing
        Me.trbarSerchSpeed.Size = New System.Drawing.Size(252, 45)
        Me.trbarSerchSpeed.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.trbarSerchSpeed.SmallChange = CType(1, Long)
        Me.trbarSerchSpeed.StopChangeEvent = True
        Me.trbarSerchSpeed.TabIndex = 19
        Me.trbarSerchSpeed.TabStop = False
        Me.trbarSerchSpeed.TextIdent = ""
        Me.trbarSerchSpeed.TickFrequency = CType(1, Long)
        Me.trbarSerchSpeed.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trbarSerchSpeed.Title = ""
        Me.trbarSerchSpeed.TrackBarOnly = False
        Me.trbarSerchSpeed.TransparentBackground = True
        Me.trbarSerchSpeed.UnitNo = -1
        '
        'btnPage2
        '
        Me.btnPage2.BorderColor = System.Drawing.Color.Empty
        Me.btnPage2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPage2.DataIdent = ""
        Me.btnPage2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPage2.DropDownMenu = Nothing
        Me.btnPage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnPage2.Icon = Nothing
        Me.btnPage2.IconDisabled = Nothing
        Me.btnPage2.ImageDisabled = Nothing
        Me.btnPage2.ImageEnabledOFF = Nothing
        Me.btnPage2.ImageEnabledON = Nothing
        Me.btnPage2.Location = New System.Drawing.Point(9, 126)
        Me.btnPage2.Name = "btnPage2"
        Me.btnPage2.RefreshWindow = Nothing
        Me.btnPage2.Size = New System.Drawing.Size(80, 25)
        Me.btnPage2.StopChangeEvent = True
        Me.btnPage2.TabIndex = 22
        Me.btnPage2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPage2.TextIdent = ""
        Me.btnPage2.TransparentBackground = False
        Me.btnPage2.UnitNo = -1
        '
        'chkSerch
        '
        Me.chkSerch.DataIdent = "robustMode"
        Me.chkSerch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSerch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSerch.Location = New System.Drawing.Point(9, 102)
        Me.chkSerch.Name = "chkSerch"
        Me.chkSerch.RefreshWindow = Nothing
        Me.chkSerch.Size = New System.Drawing.Size(139, 18)
        Me.chkSerch.TabIndex = 21
        Me.chkSerch.Text = "高精度サーチ"
        Me.chkSerch.TextIdent = ""
        Me.chkSerch.UnitNo = -1
        Me.chkSerch.ValueOff = 0
        Me.chkSerch.ValueOn = 1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.LabelEx1)
        Me.GroupPanel1.Controls.Add(Me.rdoSou)
        Me.GroupPanel1.Controls.Add(Me.rdoKei)
        Me.GroupPanel1.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.FrameWidth = 0
        Me.GroupPanel1.Location = New System.Drawing.Point(6, 18)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(314, 25)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = True
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(3, 8)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(119, 16)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 3
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'rdoSou
        '
        Me.rdoSou.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoSou.Checked = True
        Me.rdoSou.DataIdent = "searchMode"
        Me.rdoSou.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSou.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSou.Location = New System.Drawing.Point(123, 5)
        Me.rdoSou.Name = "rdoSou"
        Me.rdoSou.RefreshWindow = Nothing
        Me.rdoSou.Size = New System.Drawing.Size(70, 21)
        Me.rdoSou.TabIndex = 2
        Me.rdoSou.Text = "相関"
        Me.rdoSou.TextIdent = ""
        Me.rdoSou.TransparentBackground = True
        Me.rdoSou.UnitNo = -1
        Me.rdoSou.Value = 0
        '
        'rdoKei
        '
        Me.rdoKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoKei.Checked = True
        Me.rdoKei.DataIdent = "searchMode"
        Me.rdoKei.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoKei.Location = New System.Drawing.Point(212, 5)
        Me.rdoKei.Name = "rdoKei"
        Me.rdoKei.RefreshWindow = Nothing
        Me.rdoKei.Size = New System.Drawing.Size(81, 21)
        Me.rdoKei.TabIndex = 1
        Me.rdoKei.TabStop = False
        Me.rdoKei.Text = "形状"
        Me.rdoKei.TextIdent = ""
        Me.rdoKei.TransparentBackground = True
        Me.rdoKei.UnitNo = -1
        Me.rdoKei.Value = 1
        '
        'chkSubPic
        '
        Me.chkSubPic.DataIdent = "subPixel"
        Me.chkSubPic.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSubPic.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSubPic.Location = New System.Drawing.Point(193, 102)
        Me.chkSubPic.Name = "chkSubPic"
        Me.chkSubPic.RefreshWindow = Nothing
        Me.chkSubPic.Size = New System.Drawing.Size(127, 18)
        Me.chkSubPic.TabIndex = 17
        Me.chkSubPic.Text = "サブピクセル　　　　　"
        Me.chkSubPic.TextIdent = ""
        Me.chkSubPic.UnitNo = -1
        Me.chkSubPic.ValueOff = 0
        Me.chkSubPic.ValueOn = 1
        '
        'limTurnRange
        '
        Me.limTurnRange.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limTurnRange.BackColor = System.Drawing.SystemColors.Window
        Me.limTurnRange.DataIdent = ""
        Me.limTurnRange.DataIdentLow = "startAngle"
        Me.limTurnRange.DataIdentUpp = "endAngle"
        Me.limTurnRange.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limTurnRange.DecimalDigits = 0
        Me.limTurnRange.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limTurnRange.Location = New System.Drawing.Point(146, 73)
        Me.limTurnRange.LowValue = -180
        Me.limTurnRange.MaxValue = 180
        Me.limTurnRange.MinValue = -180
        Me.limTurnRange.Name = "limTurnRange"
        Me.limTurnRange.RefreshWindow = Nothing
        Me.limTurnRange.Size = New System.Drawing.Size(174, 20)
        Me.limTurnRange.StopChangeEvent = True
        Me.limTurnRange.TabIndex = 5
        Me.limTurnRange.TextIdent = ""
        Me.limTurnRange.TransparentBackground = True
        Me.limTurnRange.UnitNo = -1
        Me.limTurnRange.UppValue = 180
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
        Me.grppnlIndex.ResumeLayout(False)
        Me.grpPanelPage2.ResumeLayout(False)
        Me.grpTurn2.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.grpPanelPage1.ResumeLayout(False)
        Me.grpTurn1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.grpModelEntry.ResumeLayout(False)
        Me.pnlView.ResumeLayout(False)
        Me.grppnlRegister.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.grpCondition.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
