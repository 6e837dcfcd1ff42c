Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem()
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem()
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem()
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem()
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem()
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.pnlView = New System.Windows.Forms.Panel
        Me.LabelEx34 = New FZ_CustomControl.LabelEx
        Me.LabelEx35 = New FZ_CustomControl.LabelEx
        Me.LabelEx36 = New FZ_CustomControl.LabelEx
        Me.LabelEx37 = New FZ_CustomControl.LabelEx
        Me.LabelEx38 = New FZ_CustomControl.LabelEx
        Me.LabelEx39 = New FZ_CustomControl.LabelEx
        Me.LabelEx40 = New FZ_CustomControl.LabelEx
        Me.LabelEx41 = New FZ_CustomControl.LabelEx
        Me.LabelEx42 = New FZ_CustomControl.LabelEx
        Me.LabelEx43 = New FZ_CustomControl.LabelEx
        Me.LabelEx44 = New FZ_CustomControl.LabelEx
        Me.LabelEx45 = New FZ_CustomControl.LabelEx
        Me.LabelEx22 = New FZ_CustomControl.LabelEx
        Me.LabelEx23 = New FZ_CustomControl.LabelEx
        Me.LabelEx24 = New FZ_CustomControl.LabelEx
        Me.LabelEx25 = New FZ_CustomControl.LabelEx
        Me.LabelEx26 = New FZ_CustomControl.LabelEx
        Me.LabelEx27 = New FZ_CustomControl.LabelEx
        Me.LabelEx28 = New FZ_CustomControl.LabelEx
        Me.LabelEx29 = New FZ_CustomControl.LabelEx
        Me.LabelEx30 = New FZ_CustomControl.LabelEx
        Me.LabelEx31 = New FZ_CustomControl.LabelEx
        Me.LabelEx32 = New FZ_CustomControl.LabelEx
        Me.LabelEx33 = New FZ_CustomControl.LabelEx
        Me.LabelEx18 = New FZ_CustomControl.LabelEx
        Me.LabelEx19 = New FZ_CustomControl.LabelEx
        Me.LabelEx20 = New FZ_CustomControl.LabelEx
        Me.LabelEx21 = New FZ_CustomControl.LabelEx
        Me.LabelEx14 = New FZ_CustomControl.LabelEx
        Me.LabelEx15 = New FZ_CustomControl.LabelEx
        Me.LabelEx16 = New FZ_CustomControl.LabelEx
        Me.LabelEx17 = New FZ_CustomControl.LabelEx
        Me.LabelEx12 = New FZ_CustomControl.LabelEx
        Me.LabelEx13 = New FZ_CustomControl.LabelEx
        Me.LabelEx11 = New FZ_CustomControl.LabelEx
        Me.LabelEx10 = New FZ_CustomControl.LabelEx
        Me.grppnlIndex = New FZ_CustomControl.GroupPanel
        Me.grpPanelPage2 = New FZ_CustomControl.GroupPanel
        Me.lblStabValue2 = New FZ_CustomControl.LabelEx
        Me.trkSeido2 = New FZ_CustomControl.SliderSet
        Me.lblHighSeido2 = New FZ_CustomControl.LabelEx
        Me.lblHighSpeed2 = New FZ_CustomControl.LabelEx
        Me.lblSeido2 = New FZ_CustomControl.LabelEx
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
        Me.lblMessage2 = New FZ_CustomControl.LabelEx
        Me.lblMessage = New FZ_CustomControl.LabelEx
        Me.pnlModel = New FZ_CustomControl.GroupPanel
        Me.listIndex = New System.Windows.Forms.ListView
        Me.clmNo = New System.Windows.Forms.ColumnHeader
        Me.clmNum = New System.Windows.Forms.ColumnHeader
        Me.listModel = New System.Windows.Forms.ListView
        Me.clmModel = New System.Windows.Forms.ColumnHeader
        Me.clmCenter = New System.Windows.Forms.ColumnHeader
        Me.btnDelete = New FZ_CustomControl.ImageButton
        Me.txtModelNo = New System.Windows.Forms.TextBox
        Me.btnEdit = New FZ_CustomControl.ImageButton
        Me.btnEntry = New FZ_CustomControl.ImageButton
        Me.lblNo = New FZ_CustomControl.LabelEx
        Me.lblRegInfo = New FZ_CustomControl.LabelEx
        Me.grppnlRegister = New FZ_CustomControl.GroupPanel
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.lblCandidateLv = New FZ_CustomControl.LabelEx
        Me.valCandidateLv = New FZ_CustomControl.ValueSetControl
        Me.chkSubPix = New FZ_CustomControl.CheckBoxEx
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.grpJudgeCondition = New FZ_CustomControl.GroupPanel
        Me.limCorr = New FZ_CustomControl.LimitBox
        Me.lblSoukanTitle = New FZ_CustomControl.LabelEx
        Me.lblMeasCorr = New FZ_CustomControl.LabelEx
        Me.lblMeasAngle = New FZ_CustomControl.LabelEx
        Me.lblMeasY = New FZ_CustomControl.LabelEx
        Me.lblMeasX = New FZ_CustomControl.LabelEx
        Me.limSerchAngle = New FZ_CustomControl.LimitBox
        Me.limSerchY = New FZ_CustomControl.LimitBox
        Me.limSerchX = New FZ_CustomControl.LimitBox
        Me.lblSerchAngle = New FZ_CustomControl.LabelEx
        Me.lblSerchY = New FZ_CustomControl.LabelEx
        Me.lblSerchX = New FZ_CustomControl.LabelEx
        Me.tabMenu4 = New System.Windows.Forms.TabPage
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.coorsetPoint = New FZ_CustomControl.CoordinateSetControl
        Me.btnPage1_2 = New FZ_CustomControl.ImageButton
        Me.LabelEx5 = New FZ_CustomControl.LabelEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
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
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.sldValue = New FZ_CustomControl.SliderSet
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.pnlView.SuspendLayout()
        Me.grppnlIndex.SuspendLayout()
        Me.grpPanelPage2.SuspendLayout()
        Me.grpTurn2.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.grpPanelPage1.SuspendLayout()
        Me.grpTurn1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.pnlModel.SuspendLayout()
        Me.grppnlRegister.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.grpJudgeCondition.SuspendLayout()
        Me.tabMenu4.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabMenu1)
        Me.tcNormal.Controls.Add(Me.tabMenu2)
        Me.tcNormal.Controls.Add(Me.tabMenu3)
        Me.tcNormal.Controls.Add(Me.tabMenu4)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.pnlView)
        Me.tabMenu1.Controls.Add(Me.grppnlIndex)
        Me.tabMenu1.Controls.Add(Me.grppnlRegister)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "モデル登録"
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
        Me.pnlView.Controls.Add(Me.LabelEx34)
        Me.pnlView.Controls.Add(Me.LabelEx35)
        Me.pnlView.Controls.Add(Me.LabelEx36)
        Me.pnlView.Controls.Add(Me.LabelEx37)
        Me.pnlView.Controls.Add(Me.LabelEx38)
        Me.pnlView.Controls.Add(Me.LabelEx39)
        Me.pnlView.Controls.Add(Me.LabelEx40)
        Me.pnlView.Controls.Add(Me.LabelEx41)
        Me.pnlView.Controls.Add(Me.LabelEx42)
        Me.pnlView.Controls.Add(Me.LabelEx43)
        Me.pnlView.Controls.Add(Me.LabelEx44)
        Me.pnlView.Controls.Add(Me.LabelEx45)
        Me.pnlView.Controls.Add(Me.LabelEx22)
        Me.pnlView.Controls.Add(Me.LabelEx23)
        Me.pnlView.Controls.Add(Me.LabelEx24)
        Me.pnlView.Controls.Add(Me.LabelEx25)
        Me.pnlView.Controls.Add(Me.LabelEx26)
        Me.pnlView.Controls.Add(Me.LabelEx27)
        Me.pnlView.Controls.Add(Me.LabelEx28)
        Me.pnlView.Controls.Add(Me.LabelEx29)
        Me.pnlView.Controls.Add(Me.LabelEx30)
        Me.pnlView.Controls.Add(Me.LabelEx31)
        Me.pnlView.Controls.Add(Me.LabelEx32)
        Me.pnlView.Controls.Add(Me.LabelEx33)
        Me.pnlView.Controls.Add(Me.LabelEx18)
        Me.pnlView.Controls.Add(Me.LabelEx19)
        Me.pnlView.Controls.Add(Me.LabelEx20)
        Me.pnlView.Controls.Add(Me.LabelEx21)
        Me.pnlView.Controls.Add(Me.LabelEx14)
        Me.pnlView.Controls.Add(Me.LabelEx15)
        Me.pnlView.Controls.Add(Me.LabelEx16)
        Me.pnlView.Controls.Add(Me.LabelEx17)
        Me.pnlView.Controls.Add(Me.LabelEx12)
        Me.pnlView.Controls.Add(Me.LabelEx13)
        Me.pnlView.Controls.Add(Me.LabelEx11)
        Me.pnlView.Controls.Add(Me.LabelEx10)
        Me.pnlView.Location = New System.Drawing.Point(373, 15)
        Me.pnlView.Name = "pnlView"
        Me.pnlView.Size = New System.Drawing.Size(640, 480)
        '
        'LabelEx34
        '
        Me.LabelEx34.DataIdent = ""
        Me.LabelEx34.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.ForeColor = System.Drawing.Color.White
        Me.LabelEx34.Location = New System.Drawing.Point(425, 433)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx34.RefreshWindow = Nothing
        Me.LabelEx34.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx34.StopChangeEvent = True
        Me.LabelEx34.TabIndex = 43
        Me.LabelEx34.Text = "35"
        Me.LabelEx34.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx34.TextIdent = ""
        Me.LabelEx34.TransparentBackground = True
        Me.LabelEx34.UnitNo = -1
        '
        'LabelEx35
        '
        Me.LabelEx35.DataIdent = ""
        Me.LabelEx35.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.ForeColor = System.Drawing.Color.White
        Me.LabelEx35.Location = New System.Drawing.Point(425, 395)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx35.RefreshWindow = Nothing
        Me.LabelEx35.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx35.StopChangeEvent = True
        Me.LabelEx35.TabIndex = 42
        Me.LabelEx35.Text = "34"
        Me.LabelEx35.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx35.TextIdent = ""
        Me.LabelEx35.TransparentBackground = True
        Me.LabelEx35.UnitNo = -1
        '
        'LabelEx36
        '
        Me.LabelEx36.DataIdent = ""
        Me.LabelEx36.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.ForeColor = System.Drawing.Color.White
        Me.LabelEx36.Location = New System.Drawing.Point(425, 357)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx36.RefreshWindow = Nothing
        Me.LabelEx36.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx36.StopChangeEvent = True
        Me.LabelEx36.TabIndex = 41
        Me.LabelEx36.Text = "33"
        Me.LabelEx36.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx36.TextIdent = ""
        Me.LabelEx36.TransparentBackground = True
        Me.LabelEx36.UnitNo = -1
        '
        'LabelEx37
        '
        Me.LabelEx37.DataIdent = ""
        Me.LabelEx37.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.ForeColor = System.Drawing.Color.White
        Me.LabelEx37.Location = New System.Drawing.Point(425, 319)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx37.RefreshWindow = Nothing
        Me.LabelEx37.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx37.StopChangeEvent = True
        Me.LabelEx37.TabIndex = 40
        Me.LabelEx37.Text = "32"
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx37.TextIdent = ""
        Me.LabelEx37.TransparentBackground = True
        Me.LabelEx37.UnitNo = -1
        '
        'LabelEx38
        '
        Me.LabelEx38.DataIdent = ""
        Me.LabelEx38.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.ForeColor = System.Drawing.Color.White
        Me.LabelEx38.Location = New System.Drawing.Point(425, 281)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx38.RefreshWindow = Nothing
        Me.LabelEx38.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx38.StopChangeEvent = True
        Me.LabelEx38.TabIndex = 39
        Me.LabelEx38.Text = "31"
        Me.LabelEx38.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx38.TextIdent = ""
        Me.LabelEx38.TransparentBackground = True
        Me.LabelEx38.UnitNo = -1
        '
        'LabelEx39
        '
        Me.LabelEx39.DataIdent = ""
        Me.LabelEx39.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx39.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.ForeColor = System.Drawing.Color.White
        Me.LabelEx39.Location = New System.Drawing.Point(425, 243)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx39.RefreshWindow = Nothing
        Me.LabelEx39.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx39.StopChangeEvent = True
        Me.LabelEx39.TabIndex = 38
        Me.LabelEx39.Text = "30"
        Me.LabelEx39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx39.TextIdent = ""
        Me.LabelEx39.TransparentBackground = True
        Me.LabelEx39.UnitNo = -1
        '
        'LabelEx40
        '
        Me.LabelEx40.DataIdent = ""
        Me.LabelEx40.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.ForeColor = System.Drawing.Color.White
        Me.LabelEx40.Location = New System.Drawing.Point(425, 205)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx40.RefreshWindow = Nothing
        Me.LabelEx40.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx40.StopChangeEvent = True
        Me.LabelEx40.TabIndex = 37
        Me.LabelEx40.Text = "29"
        Me.LabelEx40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx40.TextIdent = ""
        Me.LabelEx40.TransparentBackground = True
        Me.LabelEx40.UnitNo = -1
        '
        'LabelEx41
        '
        Me.LabelEx41.DataIdent = ""
        Me.LabelEx41.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.ForeColor = System.Drawing.Color.White
        Me.LabelEx41.Location = New System.Drawing.Point(425, 167)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx41.RefreshWindow = Nothing
        Me.LabelEx41.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx41.StopChangeEvent = True
        Me.LabelEx41.TabIndex = 36
        Me.LabelEx41.Text = "28"
        Me.LabelEx41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx41.TextIdent = ""
        Me.LabelEx41.TransparentBackground = True
        Me.LabelEx41.UnitNo = -1
        '
        'LabelEx42
        '
        Me.LabelEx42.DataIdent = ""
        Me.LabelEx42.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.ForeColor = System.Drawing.Color.White
        Me.LabelEx42.Location = New System.Drawing.Point(425, 129)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx42.RefreshWindow = Nothing
        Me.LabelEx42.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx42.StopChangeEvent = True
        Me.LabelEx42.TabIndex = 35
        Me.LabelEx42.Text = "27"
        Me.LabelEx42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx42.TextIdent = ""
        Me.LabelEx42.TransparentBackground = True
        Me.LabelEx42.UnitNo = -1
        '
        'LabelEx43
        '
        Me.LabelEx43.DataIdent = ""
        Me.LabelEx43.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.ForeColor = System.Drawing.Color.White
        Me.LabelEx43.Location = New System.Drawing.Point(425, 91)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx43.RefreshWindow = Nothing
        Me.LabelEx43.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx43.StopChangeEvent = True
        Me.LabelEx43.TabIndex = 34
        Me.LabelEx43.Text = "26"
        Me.LabelEx43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx43.TextIdent = ""
        Me.LabelEx43.TransparentBackground = True
        Me.LabelEx43.UnitNo = -1
        '
        'LabelEx44
        '
        Me.LabelEx44.DataIdent = ""
        Me.LabelEx44.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.ForeColor = System.Drawing.Color.White
        Me.LabelEx44.Location = New System.Drawing.Point(425, 53)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx44.RefreshWindow = Nothing
        Me.LabelEx44.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx44.StopChangeEvent = True
        Me.LabelEx44.TabIndex = 33
        Me.LabelEx44.Text = "25"
        Me.LabelEx44.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx44.TextIdent = ""
        Me.LabelEx44.TransparentBackground = True
        Me.LabelEx44.UnitNo = -1
        '
        'LabelEx45
        '
        Me.LabelEx45.DataIdent = ""
        Me.LabelEx45.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx45.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.ForeColor = System.Drawing.Color.White
        Me.LabelEx45.Location = New System.Drawing.Point(425, 15)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx45.RefreshWindow = Nothing
        Me.LabelEx45.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx45.StopChangeEvent = True
        Me.LabelEx45.TabIndex = 32
        Me.LabelEx45.Text = "24"
        Me.LabelEx45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx45.TextIdent = ""
        Me.LabelEx45.TransparentBackground = True
        Me.LabelEx45.UnitNo = -1
        '
        'LabelEx22
        '
        Me.LabelEx22.DataIdent = ""
        Me.LabelEx22.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.ForeColor = System.Drawing.Color.White
        Me.LabelEx22.Location = New System.Drawing.Point(215, 433)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx22.RefreshWindow = Nothing
        Me.LabelEx22.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx22.StopChangeEvent = True
        Me.LabelEx22.TabIndex = 31
        Me.LabelEx22.Text = "23"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx22.TextIdent = ""
        Me.LabelEx22.TransparentBackground = True
        Me.LabelEx22.UnitNo = -1
        '
        'LabelEx23
        '
        Me.LabelEx23.BackColor = System.Drawing.Color.Black
        Me.LabelEx23.DataIdent = ""
        Me.LabelEx23.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.ForeColor = System.Drawing.Color.White
        Me.LabelEx23.Location = New System.Drawing.Point(215, 395)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx23.RefreshWindow = Nothing
        Me.LabelEx23.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx23.StopChangeEvent = True
        Me.LabelEx23.TabIndex = 30
        Me.LabelEx23.Text = "22"
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx23.TextIdent = ""
        Me.LabelEx23.TransparentBackground = True
        Me.LabelEx23.UnitNo = -1
        '
        'LabelEx24
        '
        Me.LabelEx24.DataIdent = ""
        Me.LabelEx24.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.ForeColor = System.Drawing.Color.White
        Me.LabelEx24.Location = New System.Drawing.Point(215, 357)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx24.RefreshWindow = Nothing
        Me.LabelEx24.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx24.StopChangeEvent = True
        Me.LabelEx24.TabIndex = 29
        Me.LabelEx24.Text = "21"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx24.TextIdent = ""
        Me.LabelEx24.TransparentBackground = True
        Me.LabelEx24.UnitNo = -1
        '
        'LabelEx25
        '
        Me.LabelEx25.DataIdent = ""
        Me.LabelEx25.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.ForeColor = System.Drawing.Color.White
        Me.LabelEx25.Location = New System.Drawing.Point(215, 319)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx25.RefreshWindow = Nothing
        Me.LabelEx25.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx25.StopChangeEvent = True
        Me.LabelEx25.TabIndex = 28
        Me.LabelEx25.Text = "20"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx25.TextIdent = ""
        Me.LabelEx25.TransparentBackground = True
        Me.LabelEx25.UnitNo = -1
        '
        'LabelEx26
        '
        Me.LabelEx26.DataIdent = ""
        Me.LabelEx26.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.ForeColor = System.Drawing.Color.White
        Me.LabelEx26.Location = New System.Drawing.Point(215, 281)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx26.RefreshWindow = Nothing
        Me.LabelEx26.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx26.StopChangeEvent = True
        Me.LabelEx26.TabIndex = 27
        Me.LabelEx26.Text = "19"
        Me.LabelEx26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx26.TextIdent = ""
        Me.LabelEx26.TransparentBackground = True
        Me.LabelEx26.UnitNo = -1
        '
        'LabelEx27
        '
        Me.LabelEx27.DataIdent = ""
        Me.LabelEx27.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.ForeColor = System.Drawing.Color.White
        Me.LabelEx27.Location = New System.Drawing.Point(215, 243)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx27.RefreshWindow = Nothing
        Me.LabelEx27.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx27.StopChangeEvent = True
        Me.LabelEx27.TabIndex = 26
        Me.LabelEx27.Text = "18"
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx27.TextIdent = ""
        Me.LabelEx27.TransparentBackground = True
        Me.LabelEx27.UnitNo = -1
        '
        'LabelEx28
        '
        Me.LabelEx28.DataIdent = ""
        Me.LabelEx28.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.ForeColor = System.Drawing.Color.White
        Me.LabelEx28.Location = New System.Drawing.Point(215, 205)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx28.RefreshWindow = Nothing
        Me.LabelEx28.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx28.StopChangeEvent = True
        Me.LabelEx28.TabIndex = 25
        Me.LabelEx28.Text = "17"
        Me.LabelEx28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx28.TextIdent = ""
        Me.LabelEx28.TransparentBackground = True
        Me.LabelEx28.UnitNo = -1
        '
        'LabelEx29
        '
        Me.LabelEx29.DataIdent = ""
        Me.LabelEx29.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.ForeColor = System.Drawing.Color.White
        Me.LabelEx29.Location = New System.Drawing.Point(215, 167)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx29.RefreshWindow = Nothing
        Me.LabelEx29.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx29.StopChangeEvent = True
        Me.LabelEx29.TabIndex = 24
        Me.LabelEx29.Text = "16"
        Me.LabelEx29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx29.TextIdent = ""
        Me.LabelEx29.TransparentBackground = True
        Me.LabelEx29.UnitNo = -1
        '
        'LabelEx30
        '
        Me.LabelEx30.DataIdent = ""
        Me.LabelEx30.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.ForeColor = System.Drawing.Color.White
        Me.LabelEx30.Location = New System.Drawing.Point(215, 129)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx30.RefreshWindow = Nothing
        Me.LabelEx30.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx30.StopChangeEvent = True
        Me.LabelEx30.TabIndex = 23
        Me.LabelEx30.Text = "15"
        Me.LabelEx30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx30.TextIdent = ""
        Me.LabelEx30.TransparentBackground = True
        Me.LabelEx30.UnitNo = -1
        '
        'LabelEx31
        '
        Me.LabelEx31.DataIdent = ""
        Me.LabelEx31.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.ForeColor = System.Drawing.Color.White
        Me.LabelEx31.Location = New System.Drawing.Point(215, 91)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx31.RefreshWindow = Nothing
        Me.LabelEx31.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx31.StopChangeEvent = True
        Me.LabelEx31.TabIndex = 22
        Me.LabelEx31.Text = "14"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx31.TextIdent = ""
        Me.LabelEx31.TransparentBackground = True
        Me.LabelEx31.UnitNo = -1
        '
        'LabelEx32
        '
        Me.LabelEx32.DataIdent = ""
        Me.LabelEx32.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.ForeColor = System.Drawing.Color.White
        Me.LabelEx32.Location = New System.Drawing.Point(215, 53)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx32.RefreshWindow = Nothing
        Me.LabelEx32.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx32.StopChangeEvent = True
        Me.LabelEx32.TabIndex = 21
        Me.LabelEx32.Text = "13"
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx32.TextIdent = ""
        Me.LabelEx32.TransparentBackground = True
        Me.LabelEx32.UnitNo = -1
        '
        'LabelEx33
        '
        Me.LabelEx33.DataIdent = ""
        Me.LabelEx33.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.ForeColor = System.Drawing.Color.White
        Me.LabelEx33.Location = New System.Drawing.Point(215, 15)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx33.RefreshWindow = Nothing
        Me.LabelEx33.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx33.StopChangeEvent = True
        Me.LabelEx33.TabIndex = 20
        Me.LabelEx33.Text = "12"
        Me.LabelEx33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx33.TextIdent = ""
        Me.LabelEx33.TransparentBackground = True
        Me.LabelEx33.UnitNo = -1
        '
        'LabelEx18
        '
        Me.LabelEx18.DataIdent = ""
        Me.LabelEx18.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.ForeColor = System.Drawing.Color.White
        Me.LabelEx18.Location = New System.Drawing.Point(5, 433)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx18.RefreshWindow = Nothing
        Me.LabelEx18.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx18.StopChangeEvent = True
        Me.LabelEx18.TabIndex = 19
        Me.LabelEx18.Text = "11"
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx18.TextIdent = ""
        Me.LabelEx18.TransparentBackground = True
        Me.LabelEx18.UnitNo = -1
        '
        'LabelEx19
        '
        Me.LabelEx19.DataIdent = ""
        Me.LabelEx19.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.ForeColor = System.Drawing.Color.White
        Me.LabelEx19.Location = New System.Drawing.Point(5, 395)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx19.RefreshWindow = Nothing
        Me.LabelEx19.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx19.StopChangeEvent = True
        Me.LabelEx19.TabIndex = 18
        Me.LabelEx19.Text = "10"
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx19.TextIdent = ""
        Me.LabelEx19.TransparentBackground = True
        Me.LabelEx19.UnitNo = -1
        '
        'LabelEx20
        '
        Me.LabelEx20.DataIdent = ""
        Me.LabelEx20.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.ForeColor = System.Drawing.Color.White
        Me.LabelEx20.Location = New System.Drawing.Point(5, 357)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx20.RefreshWindow = Nothing
        Me.LabelEx20.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx20.StopChangeEvent = True
        Me.LabelEx20.TabIndex = 17
        Me.LabelEx20.Text = "9"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx20.TextIdent = ""
        Me.LabelEx20.TransparentBackground = True
        Me.LabelEx20.UnitNo = -1
        '
        'LabelEx21
        '
        Me.LabelEx21.DataIdent = ""
        Me.LabelEx21.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.ForeColor = System.Drawing.Color.White
        Me.LabelEx21.Location = New System.Drawing.Point(5, 319)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx21.RefreshWindow = Nothing
        Me.LabelEx21.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx21.StopChangeEvent = True
        Me.LabelEx21.TabIndex = 16
        Me.LabelEx21.Text = "8"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx21.TextIdent = ""
        Me.LabelEx21.TransparentBackground = True
        Me.LabelEx21.UnitNo = -1
        '
        'LabelEx14
        '
        Me.LabelEx14.DataIdent = ""
        Me.LabelEx14.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.ForeColor = System.Drawing.Color.White
        Me.LabelEx14.Location = New System.Drawing.Point(5, 281)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx14.RefreshWindow = Nothing
        Me.LabelEx14.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx14.StopChangeEvent = True
        Me.LabelEx14.TabIndex = 15
        Me.LabelEx14.Text = "7"
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx14.TextIdent = ""
        Me.LabelEx14.TransparentBackground = True
        Me.LabelEx14.UnitNo = -1
        '
        'LabelEx15
        '
        Me.LabelEx15.DataIdent = ""
        Me.LabelEx15.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.ForeColor = System.Drawing.Color.White
        Me.LabelEx15.Location = New System.Drawing.Point(5, 243)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx15.RefreshWindow = Nothing
        Me.LabelEx15.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx15.StopChangeEvent = True
        Me.LabelEx15.TabIndex = 14
        Me.LabelEx15.Text = "6"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx15.TextIdent = ""
        Me.LabelEx15.TransparentBackground = True
        Me.LabelEx15.UnitNo = -1
        '
        'LabelEx16
        '
        Me.LabelEx16.DataIdent = ""
        Me.LabelEx16.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.ForeColor = System.Drawing.Color.White
        Me.LabelEx16.Location = New System.Drawing.Point(5, 205)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx16.RefreshWindow = Nothing
        Me.LabelEx16.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx16.StopChangeEvent = True
        Me.LabelEx16.TabIndex = 13
        Me.LabelEx16.Text = "5"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx16.TextIdent = ""
        Me.LabelEx16.TransparentBackground = True
        Me.LabelEx16.UnitNo = -1
        '
        'LabelEx17
        '
        Me.LabelEx17.DataIdent = ""
        Me.LabelEx17.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.ForeColor = System.Drawing.Color.White
        Me.LabelEx17.Location = New System.Drawing.Point(5, 167)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx17.RefreshWindow = Nothing
        Me.LabelEx17.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx17.StopChangeEvent = True
        Me.LabelEx17.TabIndex = 12
        Me.LabelEx17.Text = "4"
        Me.LabelEx17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx17.TextIdent = ""
        Me.LabelEx17.TransparentBackground = True
        Me.LabelEx17.UnitNo = -1
        '
        'LabelEx12
        '
        Me.LabelEx12.DataIdent = ""
        Me.LabelEx12.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.ForeColor = System.Drawing.Color.White
        Me.LabelEx12.Location = New System.Drawing.Point(5, 129)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx12.RefreshWindow = Nothing
        Me.LabelEx12.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx12.StopChangeEvent = True
        Me.LabelEx12.TabIndex = 11
        Me.LabelEx12.Text = "3"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx12.TextIdent = ""
        Me.LabelEx12.TransparentBackground = True
        Me.LabelEx12.UnitNo = -1
        '
        'LabelEx13
        '
        Me.LabelEx13.DataIdent = ""
        Me.LabelEx13.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.ForeColor = System.Drawing.Color.White
        Me.LabelEx13.Location = New System.Drawing.Point(5, 91)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx13.RefreshWindow = Nothing
        Me.LabelEx13.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx13.StopChangeEvent = True
        Me.LabelEx13.TabIndex = 10
        Me.LabelEx13.Text = "2"
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx13.TextIdent = ""
        Me.LabelEx13.TransparentBackground = True
        Me.LabelEx13.UnitNo = -1
        '
        'LabelEx11
        '
        Me.LabelEx11.DataIdent = ""
        Me.LabelEx11.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.ForeColor = System.Drawing.Color.White
        Me.LabelEx11.Location = New System.Drawing.Point(5, 53)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx11.RefreshWindow = Nothing
        Me.LabelEx11.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx11.StopChangeEvent = True
        Me.LabelEx11.TabIndex = 9
        Me.LabelEx11.Text = "1"
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx11.TextIdent = ""
        Me.LabelEx11.TransparentBackground = True
        Me.LabelEx11.UnitNo = -1
        '
        'LabelEx10
        '
        Me.LabelEx10.DataIdent = ""
        Me.LabelEx10.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.ForeColor = System.Drawing.Color.White
        Me.LabelEx10.Location = New System.Drawing.Point(5, 15)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx10.RefreshWindow = Nothing
        Me.LabelEx10.Size = New System.Drawing.Size(20, 20)
        Me.LabelEx10.StopChangeEvent = True
        Me.LabelEx10.TabIndex = 8
        Me.LabelEx10.Text = "0"
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx10.TextIdent = ""
        Me.LabelEx10.TransparentBackground = True
        Me.LabelEx10.UnitNo = -1
        '
        'grppnlIndex
        '
        Me.grppnlIndex.Controls.Add(Me.pnlModel)
        Me.grppnlIndex.Controls.Add(Me.grpPanelPage2)
        Me.grppnlIndex.Controls.Add(Me.grpPanelPage1)
        Me.grppnlIndex.Controls.Add(Me.lblMessage2)
        Me.grppnlIndex.Controls.Add(Me.lblMessage)
        Me.grppnlIndex.FrameColor = System.Drawing.SystemColors.Control
        Me.grppnlIndex.FrameWidth = 0
        Me.grppnlIndex.Location = New System.Drawing.Point(0, 0)
        Me.grppnlIndex.Name = "grppnlIndex"
        Me.grppnlIndex.Size = New System.Drawing.Size(364, 656)
        Me.grppnlIndex.TextIdent = ""
        Me.grppnlIndex.TitleColor = System.Drawing.SystemColors.Control
        Me.grppnlIndex.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grppnlIndex.TitleText = ""
        Me.grppnlIndex.TransparentBackground = True
        '
        'grpPanelPage2
        '
        Me.grpPanelPage2.Controls.Add(Me.lblStabValue2)
        Me.grpPanelPage2.Controls.Add(Me.trkSeido2)
        Me.grpPanelPage2.Controls.Add(Me.lblHighSeido2)
        Me.grpPanelPage2.Controls.Add(Me.lblHighSpeed2)
        Me.grpPanelPage2.Controls.Add(Me.lblSeido2)
        Me.grpPanelPage2.Controls.Add(Me.chkTurn2)
        Me.grpPanelPage2.Controls.Add(Me.grpTurn2)
        Me.grpPanelPage2.Controls.Add(Me.GroupPanel6)
        Me.grpPanelPage2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPanelPage2.FrameWidth = 2
        Me.grpPanelPage2.Location = New System.Drawing.Point(13, 265)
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
        Me.trkSeido2.LargeChange = 1
        Me.trkSeido2.Location = New System.Drawing.Point(134, 133)
        Me.trkSeido2.MaxValue = 5
        Me.trkSeido2.Measurement = 3
        Me.trkSeido2.MinValue = 1
        Me.trkSeido2.Name = "trkSeido2"
        Me.trkSeido2.PushMargin = 500
        Me.trkSeido2.RefreshWindow = Nothing
        Me.trkSeido2.Size = New System.Drawing.Size(131, 45)
        Me.trkSeido2.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkSeido2.SmallChange = 1
        Me.trkSeido2.StopChangeEvent = True
        Me.trkSeido2.TabIndex = 31
        Me.trkSeido2.TabStop = False
        Me.trkSeido2.Text = "SliderSet1"
        Me.trkSeido2.TextIdent = ""
        Me.trkSeido2.TickFrequency = 1
        Me.trkSeido2.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trkSeido2.Title = "label"
        Me.trkSeido2.TrackBarOnly = True
        Me.trkSeido2.TransparentBackground = True
        Me.trkSeido2.UnitNo = -1
        '
        'lblHighSeido2
        '
        Me.lblHighSeido2.DataIdent = ""
        Me.lblHighSeido2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSeido2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSeido2.Location = New System.Drawing.Point(286, 140)
        Me.lblHighSeido2.Name = "lblHighSeido2"
        Me.lblHighSeido2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSeido2.RefreshWindow = Nothing
        Me.lblHighSeido2.Size = New System.Drawing.Size(48, 18)
        Me.lblHighSeido2.StopChangeEvent = True
        Me.lblHighSeido2.TabIndex = 28
        Me.lblHighSeido2.Text = "安定"
        Me.lblHighSeido2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSeido2.TextIdent = ""
        Me.lblHighSeido2.TransparentBackground = True
        Me.lblHighSeido2.UnitNo = -1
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
        Me.lblHighSpeed2.Size = New System.Drawing.Size(32, 18)
        Me.lblHighSpeed2.StopChangeEvent = True
        Me.lblHighSpeed2.TabIndex = 27
        Me.lblHighSpeed2.Text = "高速"
        Me.lblHighSpeed2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSpeed2.TextIdent = ""
        Me.lblHighSpeed2.TransparentBackground = True
        Me.lblHighSpeed2.UnitNo = -1
        '
        'lblSeido2
        '
        Me.lblSeido2.DataIdent = ""
        Me.lblSeido2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSeido2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSeido2.Location = New System.Drawing.Point(9, 140)
        Me.lblSeido2.Name = "lblSeido2"
        Me.lblSeido2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSeido2.RefreshWindow = Nothing
        Me.lblSeido2.Size = New System.Drawing.Size(62, 18)
        Me.lblSeido2.StopChangeEvent = True
        Me.lblSeido2.TabIndex = 23
        Me.lblSeido2.Text = "安定度 : "
        Me.lblSeido2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSeido2.TextIdent = ""
        Me.lblSeido2.TransparentBackground = True
        Me.lblSeido2.UnitNo = -1
        '
        'chkTurn2
        '
        Me.chkTurn2.Checked = True
        Me.chkTurn2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTurn2.DataIdent = ""
        Me.chkTurn2.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkTurn2.Enabled = False
        Me.chkTurn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkTurn2.Location = New System.Drawing.Point(22, 42)
        Me.chkTurn2.Name = "chkTurn2"
        Me.chkTurn2.RefreshWindow = Nothing
        Me.chkTurn2.Size = New System.Drawing.Size(20, 18)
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
        Me.grpTurn2.TitleText = "   回転"
        Me.grpTurn2.TransparentBackground = False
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
        Me.GroupPanel6.Location = New System.Drawing.Point(11, 17)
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
        Me.trkStab.LargeChange = 1
        Me.trkStab.Location = New System.Drawing.Point(134, 175)
        Me.trkStab.MaxValue = 3
        Me.trkStab.Measurement = 2
        Me.trkStab.MinValue = 1
        Me.trkStab.Name = "trkStab"
        Me.trkStab.PushMargin = 500
        Me.trkStab.RefreshWindow = Nothing
        Me.trkStab.Size = New System.Drawing.Size(131, 45)
        Me.trkStab.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkStab.SmallChange = 1
        Me.trkStab.StopChangeEvent = True
        Me.trkStab.TabIndex = 33
        Me.trkStab.TabStop = False
        Me.trkStab.TextIdent = ""
        Me.trkStab.TickFrequency = 1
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
        Me.trkSeido1.LargeChange = 1
        Me.trkSeido1.Location = New System.Drawing.Point(134, 133)
        Me.trkSeido1.MaxValue = 15
        Me.trkSeido1.Measurement = 13
        Me.trkSeido1.MinValue = 1
        Me.trkSeido1.Name = "trkSeido1"
        Me.trkSeido1.PushMargin = 500
        Me.trkSeido1.RefreshWindow = Nothing
        Me.trkSeido1.Size = New System.Drawing.Size(131, 45)
        Me.trkSeido1.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkSeido1.SmallChange = 1
        Me.trkSeido1.StopChangeEvent = True
        Me.trkSeido1.TabIndex = 10
        Me.trkSeido1.TabStop = False
        Me.trkSeido1.TextIdent = ""
        Me.trkSeido1.TickFrequency = 1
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
        Me.lblStab.Size = New System.Drawing.Size(48, 18)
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
        Me.lblHighSpeed1A.Size = New System.Drawing.Size(32, 18)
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
        Me.lblHighSeido1.Size = New System.Drawing.Size(48, 18)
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
        Me.lblHighSpeed1.Size = New System.Drawing.Size(32, 18)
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
        Me.chkTurn1.Location = New System.Drawing.Point(22, 42)
        Me.chkTurn1.Name = "chkTurn1"
        Me.chkTurn1.RefreshWindow = Nothing
        Me.chkTurn1.Size = New System.Drawing.Size(20, 18)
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
        Me.grpTurn1.TitleText = "   回転"
        Me.grpTurn1.TransparentBackground = False
        '
        'lblChopAngle
        '
        Me.lblChopAngle.DataIdent = ""
        Me.lblChopAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblChopAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblChopAngle.Location = New System.Drawing.Point(12, 45)
        Me.lblChopAngle.Name = "lblChopAngle"
        Me.lblChopAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblChopAngle.RefreshWindow = Nothing
        Me.lblChopAngle.Size = New System.Drawing.Size(143, 16)
        Me.lblChopAngle.StopChangeEvent = True
        Me.lblChopAngle.TabIndex = 30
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
        Me.valRotdeg.Location = New System.Drawing.Point(161, 39)
        Me.valRotdeg.MaxValue = 30
        Me.valRotdeg.MinValue = 1
        Me.valRotdeg.Name = "valRotdeg"
        Me.valRotdeg.PushChange = 1
        Me.valRotdeg.PushMargin = 500
        Me.valRotdeg.RefreshWindow = Nothing
        Me.valRotdeg.Size = New System.Drawing.Size(122, 25)
        Me.valRotdeg.StopChangeEvent = True
        Me.valRotdeg.TabIndex = 29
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
        Me.chkSerch1.Location = New System.Drawing.Point(161, 66)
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
        Me.GroupPanel2.Location = New System.Drawing.Point(11, 17)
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
        'lblMessage2
        '
        Me.lblMessage2.DataIdent = ""
        Me.lblMessage2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMessage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessage2.Location = New System.Drawing.Point(16, 638)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage2.RefreshWindow = Nothing
        Me.lblMessage2.Size = New System.Drawing.Size(341, 16)
        Me.lblMessage2.StopChangeEvent = True
        Me.lblMessage2.TabIndex = 9
        Me.lblMessage2.Text = "全ての図形を再登録する必要があります。"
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
        Me.lblMessage.Location = New System.Drawing.Point(16, 624)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage.RefreshWindow = Nothing
        Me.lblMessage.Size = New System.Drawing.Size(341, 16)
        Me.lblMessage.StopChangeEvent = True
        Me.lblMessage.TabIndex = 8
        Me.lblMessage.Text = "モデルパラメータを変更すると、"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage.TextIdent = ""
        Me.lblMessage.TransparentBackground = True
        Me.lblMessage.UnitNo = -1
        '
        'pnlModel
        '
        Me.pnlModel.Controls.Add(Me.listIndex)
        Me.pnlModel.Controls.Add(Me.listModel)
        Me.pnlModel.Controls.Add(Me.btnDelete)
        Me.pnlModel.Controls.Add(Me.txtModelNo)
        Me.pnlModel.Controls.Add(Me.btnEdit)
        Me.pnlModel.Controls.Add(Me.btnEntry)
        Me.pnlModel.Controls.Add(Me.lblNo)
        Me.pnlModel.Controls.Add(Me.lblRegInfo)
        Me.pnlModel.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlModel.FrameWidth = 2
        Me.pnlModel.Location = New System.Drawing.Point(13, 239)
        Me.pnlModel.Name = "pnlModel"
        Me.pnlModel.Size = New System.Drawing.Size(341, 379)
        Me.pnlModel.TextIdent = ""
        Me.pnlModel.TitleColor = System.Drawing.Color.Black
        Me.pnlModel.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlModel.TitleText = "設定モデル"
        Me.pnlModel.TransparentBackground = False
        '
        'listIndex
        '
        Me.listIndex.Columns.Add(Me.clmNo)
        Me.listIndex.Columns.Add(Me.clmNum)
        Me.listIndex.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.listIndex.FullRowSelect = True
        ListViewItem2.Text = "インデックス0"
        ListViewItem2.SubItems.Add("0")
        Me.listIndex.Items.Add(ListViewItem2)
        Me.listIndex.Location = New System.Drawing.Point(3, 21)
        Me.listIndex.Name = "listIndex"
        Me.listIndex.Size = New System.Drawing.Size(175, 305)
        Me.listIndex.TabIndex = 2
        Me.listIndex.View = System.Windows.Forms.View.Details
        '
        'clmNo
        '
        Me.clmNo.Text = "No."
        Me.clmNo.Width = 104
        '
        'clmNum
        '
        Me.clmNum.Text = "個数"
        Me.clmNum.Width = 62
        '
        'listModel
        '
        Me.listModel.Columns.Add(Me.clmModel)
        Me.listModel.Columns.Add(Me.clmCenter)
        Me.listModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.listModel.FullRowSelect = True
        ListViewItem6.Text = "モデル0"
        ListViewItem6.SubItems.Add(" ")
        ListViewItem7.Text = "モデル1"
        ListViewItem7.SubItems.Add(" ")
        ListViewItem8.Text = "モデル2"
        ListViewItem8.SubItems.Add(" ")
        ListViewItem9.Text = "モデル3"
        ListViewItem9.SubItems.Add(" ")
        ListViewItem10.Text = "モデル4"
        ListViewItem10.SubItems.Add(" ")
        Me.listModel.Items.Add(ListViewItem6)
        Me.listModel.Items.Add(ListViewItem7)
        Me.listModel.Items.Add(ListViewItem8)
        Me.listModel.Items.Add(ListViewItem9)
        Me.listModel.Items.Add(ListViewItem10)
        Me.listModel.Location = New System.Drawing.Point(181, 21)
        Me.listModel.Name = "listModel"
        Me.listModel.Size = New System.Drawing.Size(157, 105)
        Me.listModel.TabIndex = 5
        Me.listModel.View = System.Windows.Forms.View.Details
        '
        'clmModel
        '
        Me.clmModel.Text = "モデル"
        Me.clmModel.Width = 66
        '
        'clmCenter
        '
        Me.clmCenter.Text = "中心座標"
        Me.clmCenter.Width = 85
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
        Me.btnDelete.Location = New System.Drawing.Point(254, 332)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RefreshWindow = Nothing
        Me.btnDelete.Size = New System.Drawing.Size(80, 40)
        Me.btnDelete.StopChangeEvent = True
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "削除"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.TextIdent = ""
        Me.btnDelete.TransparentBackground = False
        Me.btnDelete.UnitNo = -1
        '
        'txtModelNo
        '
        Me.txtModelNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtModelNo.Location = New System.Drawing.Point(197, 24)
        Me.txtModelNo.Name = "txtModelNo"
        Me.txtModelNo.ReadOnly = True
        Me.txtModelNo.Size = New System.Drawing.Size(36, 20)
        Me.txtModelNo.TabIndex = 4
        Me.txtModelNo.Text = "0"
        Me.txtModelNo.Visible = False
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
        Me.btnEdit.Location = New System.Drawing.Point(168, 332)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RefreshWindow = Nothing
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.StopChangeEvent = True
        Me.btnEdit.TabIndex = 5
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
        Me.btnEntry.Location = New System.Drawing.Point(71, 332)
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.RefreshWindow = Nothing
        Me.btnEntry.Size = New System.Drawing.Size(80, 40)
        Me.btnEntry.StopChangeEvent = True
        Me.btnEntry.TabIndex = 4
        Me.btnEntry.Text = "モデル登録"
        Me.btnEntry.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEntry.TextIdent = ""
        Me.btnEntry.TransparentBackground = False
        Me.btnEntry.UnitNo = -1
        '
        'lblNo
        '
        Me.lblNo.DataIdent = ""
        Me.lblNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNo.Location = New System.Drawing.Point(155, 27)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo.RefreshWindow = Nothing
        Me.lblNo.Size = New System.Drawing.Size(38, 18)
        Me.lblNo.StopChangeEvent = True
        Me.lblNo.TabIndex = 3
        Me.lblNo.Text = "No ： "
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNo.TextIdent = ""
        Me.lblNo.TransparentBackground = True
        Me.lblNo.UnitNo = -1
        Me.lblNo.Visible = False
        '
        'lblRegInfo
        '
        Me.lblRegInfo.DataIdent = ""
        Me.lblRegInfo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRegInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRegInfo.Location = New System.Drawing.Point(21, 27)
        Me.lblRegInfo.Name = "lblRegInfo"
        Me.lblRegInfo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRegInfo.RefreshWindow = Nothing
        Me.lblRegInfo.Size = New System.Drawing.Size(132, 18)
        Me.lblRegInfo.StopChangeEvent = True
        Me.lblRegInfo.TabIndex = 1
        Me.lblRegInfo.Text = "登録情報"
        Me.lblRegInfo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRegInfo.TextIdent = ""
        Me.lblRegInfo.TransparentBackground = True
        Me.lblRegInfo.UnitNo = -1
        Me.lblRegInfo.Visible = False
        '
        'grppnlRegister
        '
        Me.grppnlRegister.Controls.Add(Me.figsetSetting)
        Me.grppnlRegister.FrameColor = System.Drawing.SystemColors.Control
        Me.grppnlRegister.FrameWidth = 0
        Me.grppnlRegister.Location = New System.Drawing.Point(0, 0)
        Me.grppnlRegister.Name = "grppnlRegister"
        Me.grppnlRegister.Size = New System.Drawing.Size(352, 630)
        Me.grppnlRegister.TextIdent = ""
        Me.grppnlRegister.TitleColor = System.Drawing.SystemColors.Control
        Me.grppnlRegister.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grppnlRegister.TitleText = ""
        Me.grppnlRegister.TransparentBackground = True
        '
        'figsetSetting
        '
        Me.figsetSetting.CautionMessage = "図形登録してください"
        Me.figsetSetting.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetSetting.CircleMode = 0
        Me.figsetSetting.DataIdent = ""
        Me.figsetSetting.DataIdentNum_Figure = 0
        Me.figsetSetting.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetSetting.DeleteDisable = False
        Me.figsetSetting.FigureKind = 0
        Me.figsetSetting.FigureMax = 1
        Me.figsetSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetSetting.ImageWindow = Nothing
        Me.figsetSetting.LineArrowMode = False
        Me.figsetSetting.Location = New System.Drawing.Point(13, 15)
        Me.figsetSetting.Name = "figsetSetting"
        Me.figsetSetting.NotOnlyFigureEnabled = False
        Me.figsetSetting.OrNotEnabled = True
        Me.figsetSetting.RefreshWindow = Nothing
        Me.figsetSetting.SelectedIndex = 0
        Me.figsetSetting.Size = New System.Drawing.Size(320, 420)
        Me.figsetSetting.StopChangeEvent = True
        Me.figsetSetting.TabIndex = 21
        Me.figsetSetting.TextIdent = ""
        Me.figsetSetting.TransparentBackground = True
        Me.figsetSetting.UnitNo = -1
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
        Me.tabMenu3.Controls.Add(Me.grpJudgeCondition)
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
        Me.lblCandidateLv.Size = New System.Drawing.Size(145, 16)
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
        Me.btnMeassure.Location = New System.Drawing.Point(248, 366)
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
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 373)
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
        'grpJudgeCondition
        '
        Me.grpJudgeCondition.Controls.Add(Me.limCorr)
        Me.grpJudgeCondition.Controls.Add(Me.lblSoukanTitle)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeasCorr)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeasAngle)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeasY)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeasX)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchAngle)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchY)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchX)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchAngle)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchY)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchX)
        Me.grpJudgeCondition.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeCondition.FrameWidth = 2
        Me.grpJudgeCondition.Location = New System.Drawing.Point(13, 397)
        Me.grpJudgeCondition.Name = "grpJudgeCondition"
        Me.grpJudgeCondition.Size = New System.Drawing.Size(341, 239)
        Me.grpJudgeCondition.TextIdent = ""
        Me.grpJudgeCondition.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpJudgeCondition.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudgeCondition.TitleText = "判定条件"
        Me.grpJudgeCondition.TransparentBackground = False
        '
        'limCorr
        '
        Me.limCorr.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limCorr.BackColor = System.Drawing.SystemColors.Window
        Me.limCorr.DataIdent = ""
        Me.limCorr.DataIdentLow = "lowerCorrelation"
        Me.limCorr.DataIdentUpp = "upperCorrelation"
        Me.limCorr.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limCorr.DecimalDigits = 0
        Me.limCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limCorr.Location = New System.Drawing.Point(56, 199)
        Me.limCorr.LowValue = 0
        Me.limCorr.MaxValue = 100
        Me.limCorr.MinValue = 0
        Me.limCorr.Name = "limCorr"
        Me.limCorr.RefreshWindow = Nothing
        Me.limCorr.Size = New System.Drawing.Size(270, 20)
        Me.limCorr.StopChangeEvent = True
        Me.limCorr.TabIndex = 12
        Me.limCorr.TextIdent = ""
        Me.limCorr.TransparentBackground = True
        Me.limCorr.UnitNo = -1
        Me.limCorr.UppValue = 100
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
        Me.lblSoukanTitle.Size = New System.Drawing.Size(94, 16)
        Me.lblSoukanTitle.StopChangeEvent = True
        Me.lblSoukanTitle.TabIndex = 11
        Me.lblSoukanTitle.Text = "相関値 : "
        Me.lblSoukanTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSoukanTitle.TextIdent = ""
        Me.lblSoukanTitle.TransparentBackground = True
        Me.lblSoukanTitle.UnitNo = -1
        '
        'lblMeasCorr
        '
        Me.lblMeasCorr.DataIdent = "correlation"
        Me.lblMeasCorr.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasCorr.Location = New System.Drawing.Point(131, 177)
        Me.lblMeasCorr.Name = "lblMeasCorr"
        Me.lblMeasCorr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasCorr.RefreshWindow = Nothing
        Me.lblMeasCorr.Size = New System.Drawing.Size(120, 16)
        Me.lblMeasCorr.StopChangeEvent = True
        Me.lblMeasCorr.TabIndex = 10
        Me.lblMeasCorr.Text = "-9999.999"
        Me.lblMeasCorr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasCorr.TextIdent = ""
        Me.lblMeasCorr.TransparentBackground = True
        Me.lblMeasCorr.UnitNo = -1
        '
        'lblMeasAngle
        '
        Me.lblMeasAngle.DataIdent = "angle"
        Me.lblMeasAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasAngle.Location = New System.Drawing.Point(131, 124)
        Me.lblMeasAngle.Name = "lblMeasAngle"
        Me.lblMeasAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasAngle.RefreshWindow = Nothing
        Me.lblMeasAngle.Size = New System.Drawing.Size(120, 16)
        Me.lblMeasAngle.StopChangeEvent = True
        Me.lblMeasAngle.TabIndex = 9
        Me.lblMeasAngle.Text = "-99999.9999"
        Me.lblMeasAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasAngle.TextIdent = ""
        Me.lblMeasAngle.TransparentBackground = True
        Me.lblMeasAngle.UnitNo = -1
        '
        'lblMeasY
        '
        Me.lblMeasY.DataIdent = "y"
        Me.lblMeasY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasY.Location = New System.Drawing.Point(131, 75)
        Me.lblMeasY.Name = "lblMeasY"
        Me.lblMeasY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasY.RefreshWindow = Nothing
        Me.lblMeasY.Size = New System.Drawing.Size(120, 16)
        Me.lblMeasY.StopChangeEvent = True
        Me.lblMeasY.TabIndex = 8
        Me.lblMeasY.Text = "-99999.9999"
        Me.lblMeasY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasY.TextIdent = ""
        Me.lblMeasY.TransparentBackground = True
        Me.lblMeasY.UnitNo = -1
        '
        'lblMeasX
        '
        Me.lblMeasX.DataIdent = "x"
        Me.lblMeasX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasX.Location = New System.Drawing.Point(131, 26)
        Me.lblMeasX.Name = "lblMeasX"
        Me.lblMeasX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasX.RefreshWindow = Nothing
        Me.lblMeasX.Size = New System.Drawing.Size(120, 16)
        Me.lblMeasX.StopChangeEvent = True
        Me.lblMeasX.TabIndex = 7
        Me.lblMeasX.Text = "-99999.9999"
        Me.lblMeasX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasX.TextIdent = ""
        Me.lblMeasX.TransparentBackground = True
        Me.lblMeasX.UnitNo = -1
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
        Me.limSerchAngle.Location = New System.Drawing.Point(56, 146)
        Me.limSerchAngle.LowValue = -360
        Me.limSerchAngle.MaxValue = 360
        Me.limSerchAngle.MinValue = -360
        Me.limSerchAngle.Name = "limSerchAngle"
        Me.limSerchAngle.RefreshWindow = Nothing
        Me.limSerchAngle.Size = New System.Drawing.Size(270, 20)
        Me.limSerchAngle.StopChangeEvent = True
        Me.limSerchAngle.TabIndex = 6
        Me.limSerchAngle.TextIdent = ""
        Me.limSerchAngle.TransparentBackground = True
        Me.limSerchAngle.UnitNo = -1
        Me.limSerchAngle.UppValue = 360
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
        Me.limSerchY.Location = New System.Drawing.Point(56, 97)
        Me.limSerchY.LowValue = -99999.9999
        Me.limSerchY.MaxValue = 99999.9999
        Me.limSerchY.MinValue = -99999.9999
        Me.limSerchY.Name = "limSerchY"
        Me.limSerchY.RefreshWindow = Nothing
        Me.limSerchY.Size = New System.Drawing.Size(270, 20)
        Me.limSerchY.StopChangeEvent = True
        Me.limSerchY.TabIndex = 5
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
        Me.limSerchX.Location = New System.Drawing.Point(56, 46)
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
        'lblSerchAngle
        '
        Me.lblSerchAngle.DataIdent = ""
        Me.lblSerchAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchAngle.Location = New System.Drawing.Point(9, 123)
        Me.lblSerchAngle.Name = "lblSerchAngle"
        Me.lblSerchAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchAngle.RefreshWindow = Nothing
        Me.lblSerchAngle.Size = New System.Drawing.Size(123, 17)
        Me.lblSerchAngle.StopChangeEvent = True
        Me.lblSerchAngle.TabIndex = 3
        Me.lblSerchAngle.Text = "検出角度 : "
        Me.lblSerchAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchAngle.TextIdent = ""
        Me.lblSerchAngle.TransparentBackground = True
        Me.lblSerchAngle.UnitNo = -1
        '
        'lblSerchY
        '
        Me.lblSerchY.DataIdent = ""
        Me.lblSerchY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchY.Location = New System.Drawing.Point(9, 75)
        Me.lblSerchY.Name = "lblSerchY"
        Me.lblSerchY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchY.RefreshWindow = Nothing
        Me.lblSerchY.Size = New System.Drawing.Size(94, 16)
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
        Me.lblSerchX.Size = New System.Drawing.Size(94, 16)
        Me.lblSerchX.StopChangeEvent = True
        Me.lblSerchX.TabIndex = 1
        Me.lblSerchX.Text = "検出点座標X : "
        Me.lblSerchX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchX.TextIdent = ""
        Me.lblSerchX.TransparentBackground = True
        Me.lblSerchX.UnitNo = -1
        '
        'tabMenu4
        '
        Me.tabMenu4.Controls.Add(Me.grpTotalJudge)
        Me.tabMenu4.Controls.Add(Me.coorsetPoint)
        Me.tabMenu4.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu4.Name = "tabMenu4"
        Me.tabMenu4.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu4.Text = "出力パラメータ"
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
        'coorsetPoint
        '
        Me.coorsetPoint.CalibrationMode = 0
        Me.coorsetPoint.CalibrationModeSupport = False
        Me.coorsetPoint.CoordinateData = 0
        Me.coorsetPoint.DataIdent = ""
        Me.coorsetPoint.DataIdentCalibrationMode = "calibration"
        Me.coorsetPoint.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetPoint.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetPoint.Location = New System.Drawing.Point(13, 15)
        Me.coorsetPoint.Name = "coorsetPoint"
        Me.coorsetPoint.RefreshWindow = Nothing
        Me.coorsetPoint.ScrollMode = 0
        Me.coorsetPoint.ScrollModeSupport = False
        Me.coorsetPoint.Size = New System.Drawing.Size(341, 145)
        Me.coorsetPoint.StopChangeEvent = True
        Me.coorsetPoint.TabIndex = 4
        Me.coorsetPoint.TextIdent = ""
        Me.coorsetPoint.TransparentBackground = True
        Me.coorsetPoint.UnitNo = -1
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
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(23, 52)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(58, 18)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 12
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = ""
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(23, 106)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(157, 16)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 15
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
        Me.LabelEx7.Location = New System.Drawing.Point(79, 52)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(46, 16)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 13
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
        Me.LabelEx8.Location = New System.Drawing.Point(23, 82)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(157, 16)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 14
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = ""
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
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
        Me.trbarSerchSpeed.LargeChange = 1
        Me.trbarSerchSpeed.Location = New System.Drawing.Point(68, 48)
        Me.trbarSerchSpeed.MaxValue = 10
        Me.trbarSerchSpeed.Measurement = 5
        Me.trbarSerchSpeed.MinValue = 1
        Me.trbarSerchSpeed.Name = "trbarSerchSpeed"
        Me.trbarSerchSpeed.PushMargin = 500
        Me.trbarSerchSpeed.RefreshWindow = Nothing
        Me.trbarSerchSpeed.Size = New System.Drawing.Size(252, 45)
        Me.trbarSerchSpeed.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.trbarSerchSpeed.SmallChange = 1
        Me.trbarSerchSpeed.StopChangeEvent = True
        Me.trbarSerchSpeed.TabIndex = 19
        Me.trbarSerchSpeed.TabStop = False
        Me.trbarSerchSpeed.TextIdent = ""
        Me.trbarSerchSpeed.TickFrequency = 1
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
        'sldValue
        '
        Me.sldValue.DataIdent = ""
        Me.sldValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.sldValue.DecimalDigits = 0
        Me.sldValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldValue.Interval = 100
        Me.sldValue.LargeChange = 10
        Me.sldValue.Location = New System.Drawing.Point(20, 25)
        Me.sldValue.MaxValue = 100
        Me.sldValue.Measurement = 0
        Me.sldValue.MinValue = 0
        Me.sldValue.Name = "sldValue"
        Me.sldValue.PushMargin = 500
        Me.sldValue.RefreshWindow = Nothing
        Me.sldValue.Size = New System.Drawing.Size(302, 70)
        Me.sldValue.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldValue.SmallChange = 1
        Me.sldValue.StopChangeEvent = True
        Me.sldValue.TabIndex = 0
        Me.sldValue.TabStop = False
        Me.sldValue.TextIdent = ""
        Me.sldValue.TickFrequency = 10
        Me.sldValue.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldValue.Title = "相関値"
        Me.sldValue.TrackBarOnly = False
        Me.sldValue.TransparentBackground = False
        Me.sldValue.UnitNo = -1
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
        Me.pnlView.ResumeLayout(False)
        Me.grppnlIndex.ResumeLayout(False)
        Me.grpPanelPage2.ResumeLayout(False)
        Me.grpTurn2.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.grpPanelPage1.ResumeLayout(False)
        Me.grpTurn1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.pnlModel.ResumeLayout(False)
        Me.grppnlRegister.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.grpJudgeCondition.ResumeLayout(False)
        Me.tabMenu4.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
