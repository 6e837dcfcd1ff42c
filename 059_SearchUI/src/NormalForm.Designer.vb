Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.chkMakeModel = New FZ_CustomControl.CheckBoxEx
        Me.grpImageRegist = New FZ_CustomControl.GroupPanel
        Me.lblModelRegMes = New FZ_CustomControl.LabelEx
        Me.btnDel = New FZ_CustomControl.ImageButton
        Me.btnReRegist = New FZ_CustomControl.ImageButton
        Me.btnModelDisp = New FZ_CustomControl.ImageButton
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
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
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
        Me.chkSerch = New FZ_CustomControl.CheckBoxEx
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.lblSearchMode1 = New FZ_CustomControl.LabelEx
        Me.rdoSou1 = New FZ_CustomControl.RadioButtonEx
        Me.rdoKei1 = New FZ_CustomControl.RadioButtonEx
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.grpPos = New FZ_CustomControl.GroupPanel
        Me.stdsetPos = New FZ_CustomControl.StandardSet
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.btnMeasureRef = New FZ_CustomControl.ImageButton
        Me.grpRefPos = New FZ_CustomControl.GroupPanel
        Me.stdsetRefPos = New FZ_CustomControl.StandardSet
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.chkMulti = New FZ_CustomControl.CheckBoxEx
        Me.valSearchNo = New FZ_CustomControl.ValueSetControl
        Me.lblSearchNo = New FZ_CustomControl.LabelEx
        Me.lblSort = New FZ_CustomControl.LabelEx
        Me.cmbSort = New FZ_CustomControl.ComboBoxEx
        Me.valDetailLv = New FZ_CustomControl.ValueSetControl
        Me.lblDetailLv = New FZ_CustomControl.LabelEx
        Me.lblCandidateLv = New FZ_CustomControl.LabelEx
        Me.valCandidateLv = New FZ_CustomControl.ValueSetControl
        Me.chkSubPic = New FZ_CustomControl.CheckBoxEx
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.grpJudgeCondition = New FZ_CustomControl.GroupPanel
        Me.lblSearchNumVal = New FZ_CustomControl.LabelEx
        Me.limSearchNum = New FZ_CustomControl.LimitBox
        Me.lblSearchNum = New FZ_CustomControl.LabelEx
        Me.limValue = New FZ_CustomControl.LimitBox
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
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
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.coorsetpos = New FZ_CustomControl.CoordinateSetControl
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
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpImageRegist.SuspendLayout()
        Me.grpPanelPage2.SuspendLayout()
        Me.grpTurn2.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.grpPanelPage1.SuspendLayout()
        Me.grpTurn1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.grpPos.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.grpRefPos.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.grpJudgeCondition.SuspendLayout()
        Me.TabPage2.SuspendLayout()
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
        Me.tcNormal.Controls.Add(Me.TabPage3)
        Me.tcNormal.Controls.Add(Me.TabPage1)
        Me.tcNormal.Controls.Add(Me.TabPage2)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.chkMakeModel)
        Me.tabMenu1.Controls.Add(Me.grpImageRegist)
        Me.tabMenu1.Controls.Add(Me.grpPanelPage2)
        Me.tabMenu1.Controls.Add(Me.figsetSetting)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grpPanelPage1)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "モデル登録"
        '
        'chkMakeModel
        '
        Me.chkMakeModel.DataIdent = "savemdlimg"
        Me.chkMakeModel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkMakeModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkMakeModel.Location = New System.Drawing.Point(0, 635)
        Me.chkMakeModel.Name = "chkMakeModel"
        Me.chkMakeModel.RefreshWindow = Nothing
        Me.chkMakeModel.Size = New System.Drawing.Size(166, 18)
        Me.chkMakeModel.TabIndex = 10
        Me.chkMakeModel.Text = "モデル登録画像を保存"
        Me.chkMakeModel.TextIdent = ""
        Me.chkMakeModel.UnitNo = -1
        Me.chkMakeModel.ValueOff = 0
        Me.chkMakeModel.ValueOn = 1
        '
        'grpImageRegist
        '
        Me.grpImageRegist.Controls.Add(Me.lblModelRegMes)
        Me.grpImageRegist.Controls.Add(Me.btnDel)
        Me.grpImageRegist.Controls.Add(Me.btnReRegist)
        Me.grpImageRegist.Controls.Add(Me.btnModelDisp)
        Me.grpImageRegist.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpImageRegist.FrameWidth = 2
        Me.grpImageRegist.Location = New System.Drawing.Point(13, 513)
        Me.grpImageRegist.Name = "grpImageRegist"
        Me.grpImageRegist.Size = New System.Drawing.Size(320, 95)
        Me.grpImageRegist.TextIdent = ""
        Me.grpImageRegist.TitleColor = System.Drawing.Color.Black
        Me.grpImageRegist.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpImageRegist.TitleText = "モデル登録画像"
        Me.grpImageRegist.TransparentBackground = True
        '
        'lblModelRegMes
        '
        Me.lblModelRegMes.DataIdent = ""
        Me.lblModelRegMes.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblModelRegMes.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblModelRegMes.ForeColor = System.Drawing.Color.Red
        Me.lblModelRegMes.Location = New System.Drawing.Point(9, 64)
        Me.lblModelRegMes.Name = "lblModelRegMes"
        Me.lblModelRegMes.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblModelRegMes.RefreshWindow = Nothing
        Me.lblModelRegMes.Size = New System.Drawing.Size(297, 15)
        Me.lblModelRegMes.StopChangeEvent = True
        Me.lblModelRegMes.TabIndex = 24
        Me.lblModelRegMes.Text = "モデル登録画像が保存されていません"
        Me.lblModelRegMes.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblModelRegMes.TextIdent = ""
        Me.lblModelRegMes.TransparentBackground = True
        Me.lblModelRegMes.UnitNo = -1
        '
        'btnDel
        '
        Me.btnDel.BorderColor = System.Drawing.Color.Empty
        Me.btnDel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDel.DataIdent = ""
        Me.btnDel.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDel.DropDownMenu = Nothing
        Me.btnDel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDel.Icon = Nothing
        Me.btnDel.IconDisabled = Nothing
        Me.btnDel.ImageDisabled = Nothing
        Me.btnDel.ImageEnabledOFF = Nothing
        Me.btnDel.ImageEnabledON = Nothing
        Me.btnDel.Location = New System.Drawing.Point(239, 29)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.RefreshWindow = Nothing
        Me.btnDel.Size = New System.Drawing.Size(67, 29)
        Me.btnDel.StopChangeEvent = True
        Me.btnDel.TabIndex = 10
        Me.btnDel.Text = "削除"
        Me.btnDel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDel.TextIdent = ""
        Me.btnDel.TransparentBackground = True
        Me.btnDel.UnitNo = -1
        '
        'btnReRegist
        '
        Me.btnReRegist.BorderColor = System.Drawing.Color.Empty
        Me.btnReRegist.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnReRegist.DataIdent = ""
        Me.btnReRegist.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnReRegist.DropDownMenu = Nothing
        Me.btnReRegist.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnReRegist.Icon = Nothing
        Me.btnReRegist.IconDisabled = Nothing
        Me.btnReRegist.ImageDisabled = Nothing
        Me.btnReRegist.ImageEnabledOFF = Nothing
        Me.btnReRegist.ImageEnabledON = Nothing
        Me.btnReRegist.Location = New System.Drawing.Point(124, 29)
        Me.btnReRegist.Name = "btnReRegist"
        Me.btnReRegist.RefreshWindow = Nothing
        Me.btnReRegist.Size = New System.Drawing.Size(97, 29)
        Me.btnReRegist.StopChangeEvent = True
        Me.btnReRegist.TabIndex = 9
        Me.btnReRegist.Text = "モデル再登録"
        Me.btnReRegist.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReRegist.TextIdent = ""
        Me.btnReRegist.TransparentBackground = True
        Me.btnReRegist.UnitNo = -1
        '
        'btnModelDisp
        '
        Me.btnModelDisp.BorderColor = System.Drawing.Color.Empty
        Me.btnModelDisp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnModelDisp.DataIdent = ""
        Me.btnModelDisp.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnModelDisp.DropDownMenu = Nothing
        Me.btnModelDisp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnModelDisp.Icon = Nothing
        Me.btnModelDisp.IconDisabled = Nothing
        Me.btnModelDisp.ImageDisabled = Nothing
        Me.btnModelDisp.ImageEnabledOFF = Nothing
        Me.btnModelDisp.ImageEnabledON = Nothing
        Me.btnModelDisp.Location = New System.Drawing.Point(9, 29)
        Me.btnModelDisp.Name = "btnModelDisp"
        Me.btnModelDisp.RefreshWindow = Nothing
        Me.btnModelDisp.Size = New System.Drawing.Size(97, 29)
        Me.btnModelDisp.StopChangeEvent = True
        Me.btnModelDisp.TabIndex = 7
        Me.btnModelDisp.Text = "登録画像表示"
        Me.btnModelDisp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnModelDisp.TextIdent = ""
        Me.btnModelDisp.TransparentBackground = True
        Me.btnModelDisp.UnitNo = -1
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
        Me.grpPanelPage2.Location = New System.Drawing.Point(340, 473)
        Me.grpPanelPage2.Name = "grpPanelPage2"
        Me.grpPanelPage2.Size = New System.Drawing.Size(320, 223)
        Me.grpPanelPage2.TextIdent = ""
        Me.grpPanelPage2.TitleColor = System.Drawing.Color.Black
        Me.grpPanelPage2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPanelPage2.TitleText = "計測条件"
        Me.grpPanelPage2.TransparentBackground = True
        '
        'lblStabValue2
        '
        Me.lblStabValue2.DataIdent = "searchSpeed"
        Me.lblStabValue2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblStabValue2.Location = New System.Drawing.Point(70, 139)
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
        Me.trkSeido2.Interval = CType(100, Short)
        Me.trkSeido2.LargeChange = 1
        Me.trkSeido2.Location = New System.Drawing.Point(134, 133)
        Me.trkSeido2.MaxValue = 5
        Me.trkSeido2.Measurement = 3
        Me.trkSeido2.MinValue = 1
        Me.trkSeido2.Name = "trkSeido2"
        Me.trkSeido2.PushMargin = CType(500, Short)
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
        'lblStab2
        '
        Me.lblStab2.DataIdent = ""
        Me.lblStab2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStab2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStab2.Location = New System.Drawing.Point(267, 139)
        Me.lblStab2.Name = "lblStab2"
        Me.lblStab2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStab2.RefreshWindow = Nothing
        Me.lblStab2.Size = New System.Drawing.Size(45, 18)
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
        Me.lblHighSpeed2.Size = New System.Drawing.Size(32, 18)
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
        Me.lblAntei2.Location = New System.Drawing.Point(9, 139)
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
        Me.GroupPanel6.Location = New System.Drawing.Point(11, 19)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(281, 20)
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
        Me.lblSearchMode2.Location = New System.Drawing.Point(3, 5)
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
        Me.rdoSou2.Location = New System.Drawing.Point(123, 3)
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
        Me.rdoKei2.Location = New System.Drawing.Point(193, 3)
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
        'figsetSetting
        '
        Me.figsetSetting.CautionMessage = "図形登録してください"
        Me.figsetSetting.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.figsetSetting.CircleMode = 0
        Me.figsetSetting.DataIdent = ""
        Me.figsetSetting.DataIdentNum_Figure = 0
        Me.figsetSetting.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetSetting.DeleteDisable = False
        Me.figsetSetting.FigureKind = 0
        Me.figsetSetting.FigureMax = 1
        Me.figsetSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetSetting.ImageWindow = Me.imgMain
        Me.figsetSetting.LineArrowMode = True
        Me.figsetSetting.Location = New System.Drawing.Point(13, 237)
        Me.figsetSetting.Name = "figsetSetting"
        Me.figsetSetting.NotOnlyFigureEnabled = False
        Me.figsetSetting.OrNotEnabled = True
        Me.figsetSetting.RefreshWindow = Nothing
        Me.figsetSetting.SelectedIndex = 0
        Me.figsetSetting.Size = New System.Drawing.Size(320, 420)
        Me.figsetSetting.StopChangeEvent = True
        Me.figsetSetting.TabIndex = 5
        Me.figsetSetting.TextIdent = ""
        Me.figsetSetting.TransparentBackground = True
        Me.figsetSetting.UnitNo = -1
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
        Me.zoomMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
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
        Me.grpPanelPage1.Controls.Add(Me.GroupPanel1)
        Me.grpPanelPage1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPanelPage1.FrameWidth = 2
        Me.grpPanelPage1.Location = New System.Drawing.Point(13, 5)
        Me.grpPanelPage1.Name = "grpPanelPage1"
        Me.grpPanelPage1.Size = New System.Drawing.Size(320, 223)
        Me.grpPanelPage1.TextIdent = ""
        Me.grpPanelPage1.TitleColor = System.Drawing.Color.Black
        Me.grpPanelPage1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPanelPage1.TitleText = "計測条件"
        Me.grpPanelPage1.TransparentBackground = True
        '
        'lblSeidoValue
        '
        Me.lblSeidoValue.DataIdent = "accuracy"
        Me.lblSeidoValue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblSeidoValue.Location = New System.Drawing.Point(70, 181)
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
        Me.lblStabValue.Location = New System.Drawing.Point(70, 139)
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
        Me.trkStab.Interval = CType(100, Short)
        Me.trkStab.LargeChange = 1
        Me.trkStab.Location = New System.Drawing.Point(134, 175)
        Me.trkStab.MaxValue = 3
        Me.trkStab.Measurement = 2
        Me.trkStab.MinValue = 1
        Me.trkStab.Name = "trkStab"
        Me.trkStab.PushMargin = CType(500, Short)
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
        Me.trkSeido1.Interval = CType(100, Short)
        Me.trkSeido1.LargeChange = 1
        Me.trkSeido1.Location = New System.Drawing.Point(134, 133)
        Me.trkSeido1.MaxValue = 15
        Me.trkSeido1.Measurement = 13
        Me.trkSeido1.MinValue = 1
        Me.trkSeido1.Name = "trkSeido1"
        Me.trkSeido1.PushMargin = CType(500, Short)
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
        Me.lblStab.Location = New System.Drawing.Point(267, 139)
        Me.lblStab.Name = "lblStab"
        Me.lblStab.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStab.RefreshWindow = Nothing
        Me.lblStab.Size = New System.Drawing.Size(45, 18)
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
        Me.lblHighSpeed1A.Location = New System.Drawing.Point(96, 139)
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
        Me.lblHighSeido1.Location = New System.Drawing.Point(267, 181)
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
        Me.lblAntei1.Location = New System.Drawing.Point(9, 139)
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
        Me.lblSeido1.Location = New System.Drawing.Point(9, 181)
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
        Me.grpTurn1.Controls.Add(Me.chkSerch)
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
        Me.lblChopAngle.Location = New System.Drawing.Point(12, 45)
        Me.lblChopAngle.Name = "lblChopAngle"
        Me.lblChopAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblChopAngle.RefreshWindow = Nothing
        Me.lblChopAngle.Size = New System.Drawing.Size(143, 16)
        Me.lblChopAngle.StopChangeEvent = True
        Me.lblChopAngle.TabIndex = 26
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
        Me.valRotdeg.Interval = CType(100, Short)
        Me.valRotdeg.Location = New System.Drawing.Point(161, 40)
        Me.valRotdeg.MaxValue = 30
        Me.valRotdeg.MinValue = 1
        Me.valRotdeg.Name = "valRotdeg"
        Me.valRotdeg.PushChange = 1
        Me.valRotdeg.PushMargin = CType(500, Short)
        Me.valRotdeg.RefreshWindow = Nothing
        Me.valRotdeg.Size = New System.Drawing.Size(122, 25)
        Me.valRotdeg.StopChangeEvent = True
        Me.valRotdeg.TabIndex = 25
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
        'chkSerch
        '
        Me.chkSerch.DataIdent = "smartMode"
        Me.chkSerch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSerch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSerch.Location = New System.Drawing.Point(161, 66)
        Me.chkSerch.Name = "chkSerch"
        Me.chkSerch.RefreshWindow = Nothing
        Me.chkSerch.Size = New System.Drawing.Size(125, 18)
        Me.chkSerch.TabIndex = 21
        Me.chkSerch.Text = "スマートモード"
        Me.chkSerch.TextIdent = ""
        Me.chkSerch.UnitNo = -1
        Me.chkSerch.ValueOff = 0
        Me.chkSerch.ValueOn = 1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.lblSearchMode1)
        Me.GroupPanel1.Controls.Add(Me.rdoSou1)
        Me.GroupPanel1.Controls.Add(Me.rdoKei1)
        Me.GroupPanel1.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.FrameWidth = 0
        Me.GroupPanel1.Location = New System.Drawing.Point(11, 19)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(281, 20)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = True
        '
        'lblSearchMode1
        '
        Me.lblSearchMode1.DataIdent = ""
        Me.lblSearchMode1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSearchMode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSearchMode1.Location = New System.Drawing.Point(3, 5)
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
        Me.rdoSou1.Location = New System.Drawing.Point(123, 3)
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
        Me.rdoKei1.Location = New System.Drawing.Point(193, 3)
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
        'tabMenu2
        '
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Text = "領域設定"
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
        Me.stdsetPos.Interval = CType(100, Short)
        Me.stdsetPos.Location = New System.Drawing.Point(9, 24)
        Me.stdsetPos.MaxX = 9999
        Me.stdsetPos.MaxY = 9999
        Me.stdsetPos.MinX = 0
        Me.stdsetPos.MinY = 0
        Me.stdsetPos.Name = "stdsetPos"
        Me.stdsetPos.Position = New System.Drawing.Point(510, 80)
        Me.stdsetPos.PositionX = 510
        Me.stdsetPos.PositionY = 80
        Me.stdsetPos.PushChange = 1
        Me.stdsetPos.PushMargin = CType(500, Short)
        Me.stdsetPos.RefreshWindow = Nothing
        Me.stdsetPos.Size = New System.Drawing.Size(317, 90)
        Me.stdsetPos.StopChangeEvent = False
        Me.stdsetPos.TabIndex = 0
        Me.stdsetPos.TextIdent = ""
        Me.stdsetPos.TransparentBackground = True
        Me.stdsetPos.UnitNo = -1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnMeasureRef)
        Me.TabPage3.Controls.Add(Me.grpRefPos)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage3.Text = "基準位置"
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
        Me.btnMeasureRef.Location = New System.Drawing.Point(245, 150)
        Me.btnMeasureRef.Name = "btnMeasureRef"
        Me.btnMeasureRef.RefreshWindow = Nothing
        Me.btnMeasureRef.Size = New System.Drawing.Size(94, 24)
        Me.btnMeasureRef.StopChangeEvent = True
        Me.btnMeasureRef.TabIndex = 55
        Me.btnMeasureRef.Text = "基準計測"
        Me.btnMeasureRef.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeasureRef.TextIdent = ""
        Me.btnMeasureRef.TransparentBackground = False
        Me.btnMeasureRef.UnitNo = -1
        '
        'grpRefPos
        '
        Me.grpRefPos.Controls.Add(Me.stdsetRefPos)
        Me.grpRefPos.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpRefPos.FrameWidth = 2
        Me.grpRefPos.Location = New System.Drawing.Point(13, 5)
        Me.grpRefPos.Name = "grpRefPos"
        Me.grpRefPos.Size = New System.Drawing.Size(341, 129)
        Me.grpRefPos.TextIdent = ""
        Me.grpRefPos.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpRefPos.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpRefPos.TitleText = "基準座標設定"
        Me.grpRefPos.TransparentBackground = False
        '
        'stdsetRefPos
        '
        Me.stdsetRefPos.DataIdent = ""
        Me.stdsetRefPos.DataIdentPosX = "referencePosX"
        Me.stdsetRefPos.DataIdentPosY = "referencePosY"
        Me.stdsetRefPos.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.stdsetRefPos.DecimalDigits = 0
        Me.stdsetRefPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.stdsetRefPos.ImageWindow = Nothing
        Me.stdsetRefPos.Interval = CType(100, Short)
        Me.stdsetRefPos.Location = New System.Drawing.Point(9, 24)
        Me.stdsetRefPos.MaxX = 9999
        Me.stdsetRefPos.MaxY = 9999
        Me.stdsetRefPos.MinX = 0
        Me.stdsetRefPos.MinY = 0
        Me.stdsetRefPos.Name = "stdsetRefPos"
        Me.stdsetRefPos.Position = New System.Drawing.Point(510, 80)
        Me.stdsetRefPos.PositionX = 510
        Me.stdsetRefPos.PositionY = 80
        Me.stdsetRefPos.PushChange = 1
        Me.stdsetRefPos.PushMargin = CType(500, Short)
        Me.stdsetRefPos.RefreshWindow = Nothing
        Me.stdsetRefPos.Size = New System.Drawing.Size(317, 90)
        Me.stdsetRefPos.StopChangeEvent = False
        Me.stdsetRefPos.TabIndex = 0
        Me.stdsetRefPos.TextIdent = ""
        Me.stdsetRefPos.TransparentBackground = True
        Me.stdsetRefPos.UnitNo = -1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupPanel2)
        Me.TabPage1.Controls.Add(Me.btnMeassure)
        Me.TabPage1.Controls.Add(Me.lblMeassurement)
        Me.TabPage1.Controls.Add(Me.grpJudgeCondition)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage1.Text = "計測パラメータ"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.chkMulti)
        Me.GroupPanel2.Controls.Add(Me.valSearchNo)
        Me.GroupPanel2.Controls.Add(Me.lblSearchNo)
        Me.GroupPanel2.Controls.Add(Me.lblSort)
        Me.GroupPanel2.Controls.Add(Me.cmbSort)
        Me.GroupPanel2.Controls.Add(Me.valDetailLv)
        Me.GroupPanel2.Controls.Add(Me.lblDetailLv)
        Me.GroupPanel2.Controls.Add(Me.lblCandidateLv)
        Me.GroupPanel2.Controls.Add(Me.valCandidateLv)
        Me.GroupPanel2.Controls.Add(Me.chkSubPic)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 2
        Me.GroupPanel2.Location = New System.Drawing.Point(13, 5)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(341, 201)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = "計測条件"
        Me.GroupPanel2.TransparentBackground = True
        '
        'chkMulti
        '
        Me.chkMulti.DataIdent = "isMulti"
        Me.chkMulti.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkMulti.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkMulti.Location = New System.Drawing.Point(9, 81)
        Me.chkMulti.Name = "chkMulti"
        Me.chkMulti.RefreshWindow = Nothing
        Me.chkMulti.Size = New System.Drawing.Size(145, 18)
        Me.chkMulti.TabIndex = 65
        Me.chkMulti.Text = "複数点出力"
        Me.chkMulti.TextIdent = ""
        Me.chkMulti.UnitNo = -1
        Me.chkMulti.ValueOff = 0
        Me.chkMulti.ValueOn = 1
        '
        'valSearchNo
        '
        Me.valSearchNo.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valSearchNo.DataIdent = "searchNo"
        Me.valSearchNo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valSearchNo.DecimalDigits = 0
        Me.valSearchNo.Interval = CType(100, Short)
        Me.valSearchNo.Location = New System.Drawing.Point(188, 166)
        Me.valSearchNo.MaxValue = 31
        Me.valSearchNo.MinValue = 0
        Me.valSearchNo.Name = "valSearchNo"
        Me.valSearchNo.PushChange = 1
        Me.valSearchNo.PushMargin = CType(500, Short)
        Me.valSearchNo.RefreshWindow = Nothing
        Me.valSearchNo.Size = New System.Drawing.Size(141, 25)
        Me.valSearchNo.StopChangeEvent = True
        Me.valSearchNo.TabIndex = 64
        Me.valSearchNo.TextIdent = ""
        Me.valSearchNo.TransparentBackground = True
        Me.valSearchNo.UnitNo = -1
        Me.valSearchNo.Value = 0
        '
        'lblSearchNo
        '
        Me.lblSearchNo.DataIdent = ""
        Me.lblSearchNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSearchNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSearchNo.Location = New System.Drawing.Point(33, 171)
        Me.lblSearchNo.Name = "lblSearchNo"
        Me.lblSearchNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSearchNo.RefreshWindow = Nothing
        Me.lblSearchNo.Size = New System.Drawing.Size(117, 16)
        Me.lblSearchNo.StopChangeEvent = True
        Me.lblSearchNo.TabIndex = 63
        Me.lblSearchNo.Text = "サーチ番号 : "
        Me.lblSearchNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSearchNo.TextIdent = ""
        Me.lblSearchNo.TransparentBackground = True
        Me.lblSearchNo.UnitNo = -1
        '
        'lblSort
        '
        Me.lblSort.DataIdent = ""
        Me.lblSort.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSort.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSort.Location = New System.Drawing.Point(33, 141)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSort.RefreshWindow = Nothing
        Me.lblSort.Size = New System.Drawing.Size(117, 16)
        Me.lblSort.StopChangeEvent = True
        Me.lblSort.TabIndex = 62
        Me.lblSort.Text = "ソート : "
        Me.lblSort.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSort.TextIdent = ""
        Me.lblSort.TransparentBackground = True
        Me.lblSort.UnitNo = -1
        '
        'cmbSort
        '
        Me.cmbSort.DataIdent = "sort"
        Me.cmbSort.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbSort.Location = New System.Drawing.Point(188, 137)
        Me.cmbSort.Name = "cmbSort"
        Me.cmbSort.RefreshWindow = Nothing
        Me.cmbSort.Size = New System.Drawing.Size(140, 23)
        Me.cmbSort.TabIndex = 61
        Me.cmbSort.UnitNo = -1
        '
        'valDetailLv
        '
        Me.valDetailLv.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valDetailLv.DataIdent = "thersDetail"
        Me.valDetailLv.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valDetailLv.DecimalDigits = 0
        Me.valDetailLv.Interval = CType(100, Short)
        Me.valDetailLv.Location = New System.Drawing.Point(188, 106)
        Me.valDetailLv.MaxValue = 100
        Me.valDetailLv.MinValue = 0
        Me.valDetailLv.Name = "valDetailLv"
        Me.valDetailLv.PushChange = 1
        Me.valDetailLv.PushMargin = CType(500, Short)
        Me.valDetailLv.RefreshWindow = Nothing
        Me.valDetailLv.Size = New System.Drawing.Size(141, 25)
        Me.valDetailLv.StopChangeEvent = True
        Me.valDetailLv.TabIndex = 60
        Me.valDetailLv.Text = "ValueSetControl1"
        Me.valDetailLv.TextIdent = ""
        Me.valDetailLv.TransparentBackground = True
        Me.valDetailLv.UnitNo = -1
        Me.valDetailLv.Value = 60
        '
        'lblDetailLv
        '
        Me.lblDetailLv.DataIdent = ""
        Me.lblDetailLv.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDetailLv.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDetailLv.Location = New System.Drawing.Point(33, 111)
        Me.lblDetailLv.Name = "lblDetailLv"
        Me.lblDetailLv.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDetailLv.RefreshWindow = Nothing
        Me.lblDetailLv.Size = New System.Drawing.Size(117, 16)
        Me.lblDetailLv.StopChangeEvent = True
        Me.lblDetailLv.TabIndex = 59
        Me.lblDetailLv.Text = "詳細レベル : "
        Me.lblDetailLv.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDetailLv.TextIdent = ""
        Me.lblDetailLv.TransparentBackground = True
        Me.lblDetailLv.UnitNo = -1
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
        Me.valCandidateLv.Interval = CType(100, Short)
        Me.valCandidateLv.Location = New System.Drawing.Point(188, 50)
        Me.valCandidateLv.MaxValue = 100
        Me.valCandidateLv.MinValue = 0
        Me.valCandidateLv.Name = "valCandidateLv"
        Me.valCandidateLv.PushChange = 1
        Me.valCandidateLv.PushMargin = CType(500, Short)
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
        'chkSubPic
        '
        Me.chkSubPic.DataIdent = "subPixel"
        Me.chkSubPic.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSubPic.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSubPic.Location = New System.Drawing.Point(9, 27)
        Me.chkSubPic.Name = "chkSubPic"
        Me.chkSubPic.RefreshWindow = Nothing
        Me.chkSubPic.Size = New System.Drawing.Size(145, 18)
        Me.chkSubPic.TabIndex = 56
        Me.chkSubPic.Text = "サブピクセル処理　　　　　"
        Me.chkSubPic.TextIdent = ""
        Me.chkSubPic.UnitNo = -1
        Me.chkSubPic.ValueOff = 0
        Me.chkSubPic.ValueOn = 1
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
        Me.btnMeassure.Location = New System.Drawing.Point(248, 302)
        Me.btnMeassure.Name = "btnMeassure"
        Me.btnMeassure.RefreshWindow = Nothing
        Me.btnMeassure.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassure.StopChangeEvent = True
        Me.btnMeassure.TabIndex = 54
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
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 305)
        Me.lblMeassurement.Name = "lblMeassurement"
        Me.lblMeassurement.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurement.RefreshWindow = Nothing
        Me.lblMeassurement.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurement.StopChangeEvent = True
        Me.lblMeassurement.TabIndex = 53
        Me.lblMeassurement.Text = "この処理項目をテスト計測する"
        Me.lblMeassurement.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement.TextIdent = ""
        Me.lblMeassurement.TransparentBackground = True
        Me.lblMeassurement.UnitNo = -1
        '
        'grpJudgeCondition
        '
        Me.grpJudgeCondition.Controls.Add(Me.lblSearchNumVal)
        Me.grpJudgeCondition.Controls.Add(Me.limSearchNum)
        Me.grpJudgeCondition.Controls.Add(Me.lblSearchNum)
        Me.grpJudgeCondition.Controls.Add(Me.limValue)
        Me.grpJudgeCondition.Controls.Add(Me.LabelEx3)
        Me.grpJudgeCondition.Controls.Add(Me.lblSoukanVal)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchAngleVal)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchYVal)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchXVal)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchAngle)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchY)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchX)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchAngle)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchY)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchX)
        Me.grpJudgeCondition.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeCondition.FrameWidth = 2
        Me.grpJudgeCondition.Location = New System.Drawing.Point(13, 332)
        Me.grpJudgeCondition.Name = "grpJudgeCondition"
        Me.grpJudgeCondition.Size = New System.Drawing.Size(341, 304)
        Me.grpJudgeCondition.TextIdent = ""
        Me.grpJudgeCondition.TitleColor = System.Drawing.Color.Black
        Me.grpJudgeCondition.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudgeCondition.TitleText = "判定条件"
        Me.grpJudgeCondition.TransparentBackground = False
        '
        'lblSearchNumVal
        '
        Me.lblSearchNumVal.DataIdent = "count"
        Me.lblSearchNumVal.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblSearchNumVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSearchNumVal.Location = New System.Drawing.Point(127, 22)
        Me.lblSearchNumVal.Name = "lblSearchNumVal"
        Me.lblSearchNumVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSearchNumVal.RefreshWindow = Nothing
        Me.lblSearchNumVal.Size = New System.Drawing.Size(84, 16)
        Me.lblSearchNumVal.StopChangeEvent = True
        Me.lblSearchNumVal.TabIndex = 15
        Me.lblSearchNumVal.Text = "-99999.9999"
        Me.lblSearchNumVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSearchNumVal.TextIdent = ""
        Me.lblSearchNumVal.TransparentBackground = True
        Me.lblSearchNumVal.UnitNo = -1
        '
        'limSearchNum
        '
        Me.limSearchNum.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSearchNum.BackColor = System.Drawing.SystemColors.Window
        Me.limSearchNum.DataIdent = ""
        Me.limSearchNum.DataIdentLow = "lowerCount"
        Me.limSearchNum.DataIdentUpp = "upperCount"
        Me.limSearchNum.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSearchNum.DecimalDigits = 0
        Me.limSearchNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSearchNum.Location = New System.Drawing.Point(111, 44)
        Me.limSearchNum.LowValue = 0
        Me.limSearchNum.MaxValue = 32
        Me.limSearchNum.MinValue = 0
        Me.limSearchNum.Name = "limSearchNum"
        Me.limSearchNum.RefreshWindow = Nothing
        Me.limSearchNum.Size = New System.Drawing.Size(217, 20)
        Me.limSearchNum.StopChangeEvent = True
        Me.limSearchNum.TabIndex = 14
        Me.limSearchNum.TextIdent = ""
        Me.limSearchNum.TransparentBackground = True
        Me.limSearchNum.UnitNo = -1
        Me.limSearchNum.UppValue = 32
        '
        'lblSearchNum
        '
        Me.lblSearchNum.DataIdent = ""
        Me.lblSearchNum.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSearchNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSearchNum.Location = New System.Drawing.Point(9, 22)
        Me.lblSearchNum.Name = "lblSearchNum"
        Me.lblSearchNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSearchNum.RefreshWindow = Nothing
        Me.lblSearchNum.Size = New System.Drawing.Size(117, 16)
        Me.lblSearchNum.StopChangeEvent = True
        Me.lblSearchNum.TabIndex = 13
        Me.lblSearchNum.Text = "検出数 : "
        Me.lblSearchNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSearchNum.TextIdent = ""
        Me.lblSearchNum.TransparentBackground = True
        Me.lblSearchNum.UnitNo = -1
        '
        'limValue
        '
        Me.limValue.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue.BackColor = System.Drawing.SystemColors.Window
        Me.limValue.DataIdent = ""
        Me.limValue.DataIdentLow = "lowerCorrelation"
        Me.limValue.DataIdentUpp = "upperCorrelation"
        Me.limValue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limValue.DecimalDigits = 0
        Me.limValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue.Location = New System.Drawing.Point(111, 266)
        Me.limValue.LowValue = 0
        Me.limValue.MaxValue = 100
        Me.limValue.MinValue = 0
        Me.limValue.Name = "limValue"
        Me.limValue.RefreshWindow = Nothing
        Me.limValue.Size = New System.Drawing.Size(217, 20)
        Me.limValue.StopChangeEvent = True
        Me.limValue.TabIndex = 12
        Me.limValue.TextIdent = ""
        Me.limValue.TransparentBackground = True
        Me.limValue.UnitNo = -1
        Me.limValue.UppValue = 100
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(9, 244)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(117, 16)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 11
        Me.LabelEx3.Text = "相関値 : "
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = ""
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'lblSoukanVal
        '
        Me.lblSoukanVal.DataIdent = "correlation"
        Me.lblSoukanVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSoukanVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSoukanVal.Location = New System.Drawing.Point(127, 244)
        Me.lblSoukanVal.Name = "lblSoukanVal"
        Me.lblSoukanVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSoukanVal.RefreshWindow = Nothing
        Me.lblSoukanVal.Size = New System.Drawing.Size(71, 16)
        Me.lblSoukanVal.StopChangeEvent = True
        Me.lblSoukanVal.TabIndex = 10
        Me.lblSoukanVal.Text = "-9999.999"
        Me.lblSoukanVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSoukanVal.TextIdent = ""
        Me.lblSoukanVal.TransparentBackground = True
        Me.lblSoukanVal.UnitNo = -1
        '
        'lblSerchAngleVal
        '
        Me.lblSerchAngleVal.DataIdent = "angle"
        Me.lblSerchAngleVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchAngleVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchAngleVal.Location = New System.Drawing.Point(127, 188)
        Me.lblSerchAngleVal.Name = "lblSerchAngleVal"
        Me.lblSerchAngleVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchAngleVal.RefreshWindow = Nothing
        Me.lblSerchAngleVal.Size = New System.Drawing.Size(84, 16)
        Me.lblSerchAngleVal.StopChangeEvent = True
        Me.lblSerchAngleVal.TabIndex = 9
        Me.lblSerchAngleVal.Text = "-9999.999"
        Me.lblSerchAngleVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchAngleVal.TextIdent = ""
        Me.lblSerchAngleVal.TransparentBackground = True
        Me.lblSerchAngleVal.UnitNo = -1
        '
        'lblSerchYVal
        '
        Me.lblSerchYVal.DataIdent = "positionY"
        Me.lblSerchYVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchYVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchYVal.Location = New System.Drawing.Point(127, 131)
        Me.lblSerchYVal.Name = "lblSerchYVal"
        Me.lblSerchYVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchYVal.RefreshWindow = Nothing
        Me.lblSerchYVal.Size = New System.Drawing.Size(84, 16)
        Me.lblSerchYVal.StopChangeEvent = True
        Me.lblSerchYVal.TabIndex = 8
        Me.lblSerchYVal.Text = "-99999.9999"
        Me.lblSerchYVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchYVal.TextIdent = ""
        Me.lblSerchYVal.TransparentBackground = True
        Me.lblSerchYVal.UnitNo = -1
        '
        'lblSerchXVal
        '
        Me.lblSerchXVal.DataIdent = "positionX"
        Me.lblSerchXVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchXVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchXVal.Location = New System.Drawing.Point(127, 74)
        Me.lblSerchXVal.Name = "lblSerchXVal"
        Me.lblSerchXVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchXVal.RefreshWindow = Nothing
        Me.lblSerchXVal.Size = New System.Drawing.Size(84, 16)
        Me.lblSerchXVal.StopChangeEvent = True
        Me.lblSerchXVal.TabIndex = 7
        Me.lblSerchXVal.Text = "-99999.9999"
        Me.lblSerchXVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchXVal.TextIdent = ""
        Me.lblSerchXVal.TransparentBackground = True
        Me.lblSerchXVal.UnitNo = -1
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
        Me.limSerchAngle.Location = New System.Drawing.Point(111, 210)
        Me.limSerchAngle.LowValue = -360
        Me.limSerchAngle.MaxValue = 360
        Me.limSerchAngle.MinValue = -360
        Me.limSerchAngle.Name = "limSerchAngle"
        Me.limSerchAngle.RefreshWindow = Nothing
        Me.limSerchAngle.Size = New System.Drawing.Size(217, 20)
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
        Me.limSerchY.Location = New System.Drawing.Point(111, 153)
        Me.limSerchY.LowValue = -99999.9999
        Me.limSerchY.MaxValue = 99999.9999
        Me.limSerchY.MinValue = -99999.9999
        Me.limSerchY.Name = "limSerchY"
        Me.limSerchY.RefreshWindow = Nothing
        Me.limSerchY.Size = New System.Drawing.Size(217, 20)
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
        Me.limSerchX.Location = New System.Drawing.Point(111, 96)
        Me.limSerchX.LowValue = -99999.9999
        Me.limSerchX.MaxValue = 99999.9999
        Me.limSerchX.MinValue = -99999.9999
        Me.limSerchX.Name = "limSerchX"
        Me.limSerchX.RefreshWindow = Nothing
        Me.limSerchX.Size = New System.Drawing.Size(217, 20)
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
        Me.lblSerchAngle.Location = New System.Drawing.Point(9, 188)
        Me.lblSerchAngle.Name = "lblSerchAngle"
        Me.lblSerchAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchAngle.RefreshWindow = Nothing
        Me.lblSerchAngle.Size = New System.Drawing.Size(117, 16)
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
        Me.lblSerchY.Location = New System.Drawing.Point(9, 131)
        Me.lblSerchY.Name = "lblSerchY"
        Me.lblSerchY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchY.RefreshWindow = Nothing
        Me.lblSerchY.Size = New System.Drawing.Size(117, 16)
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
        Me.lblSerchX.Location = New System.Drawing.Point(9, 74)
        Me.lblSerchX.Name = "lblSerchX"
        Me.lblSerchX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchX.RefreshWindow = Nothing
        Me.lblSerchX.Size = New System.Drawing.Size(117, 16)
        Me.lblSerchX.StopChangeEvent = True
        Me.lblSerchX.TabIndex = 1
        Me.lblSerchX.Text = "検出点座標X : "
        Me.lblSerchX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchX.TextIdent = ""
        Me.lblSerchX.TransparentBackground = True
        Me.lblSerchX.UnitNo = -1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.grpTotalJudge)
        Me.TabPage2.Controls.Add(Me.coorsetpos)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage2.Text = "出力パラメータ"
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.rdoUndo)
        Me.grpTotalJudge.Controls.Add(Me.rdoDo)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 156)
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
        Me.rdoUndo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoUndo.Checked = True
        Me.rdoUndo.DataIdent = "overallJudge"
        Me.rdoUndo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUndo.Location = New System.Drawing.Point(199, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(70, 18)
        Me.rdoUndo.TabIndex = 6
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
        Me.rdoDo.TabIndex = 5
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'coorsetpos
        '
        Me.coorsetpos.CalibrationMode = 1
        Me.coorsetpos.CalibrationModeSupport = False
        Me.coorsetpos.CoordinateData = 3
        Me.coorsetpos.DataIdent = ""
        Me.coorsetpos.DataIdentCalibrationMode = "calibration"
        Me.coorsetpos.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetpos.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetpos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetpos.Location = New System.Drawing.Point(13, 5)
        Me.coorsetpos.Name = "coorsetpos"
        Me.coorsetpos.RefreshWindow = Nothing
        Me.coorsetpos.ScrollMode = 1
        Me.coorsetpos.ScrollModeSupport = False
        Me.coorsetpos.Size = New System.Drawing.Size(341, 145)
        Me.coorsetpos.StopChangeEvent = True
        Me.coorsetpos.TabIndex = 4
        Me.coorsetpos.TextIdent = ""
        Me.coorsetpos.TransparentBackground = True
        Me.coorsetpos.UnitNo = -1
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
        Me.grpImageRegist.ResumeLayout(False)
        Me.grpPanelPage2.ResumeLayout(False)
        Me.grpTurn2.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.grpPanelPage1.ResumeLayout(False)
        Me.grpTurn1.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
        Me.grpPos.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.grpRefPos.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.grpJudgeCondition.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
