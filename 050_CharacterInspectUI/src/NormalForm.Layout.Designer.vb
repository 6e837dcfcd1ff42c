Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
		Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
		Me.tcNormal = New System.Windows.Forms.TabControl
		Me.tabMenuDic = New System.Windows.Forms.TabPage
		Me.grpDicUnitSetting = New FZ_CustomControl.GroupPanel
		Me.LabelEx1 = New FZ_CustomControl.LabelEx
		Me.chkIndex23 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex35 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex22 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex34 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex21 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex33 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex20 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex32 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex19 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex31 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex18 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex30 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex17 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex29 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex16 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex28 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex15 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex27 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex14 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex26 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex13 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex25 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex12 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex24 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex11 = New FZ_CustomControl.CheckBoxEx
		Me.cmbSelectDic = New FZ_CustomControl.ComboBoxEx
		Me.chkIndex10 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex9 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex8 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex7 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex6 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex5 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex4 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex3 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex2 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex1 = New FZ_CustomControl.CheckBoxEx
		Me.chkIndex0 = New FZ_CustomControl.CheckBoxEx
		Me.grpDicUnit = New FZ_CustomControl.GroupPanel
		Me.LabelEx5 = New FZ_CustomControl.LabelEx
		Me.LabelEx4 = New FZ_CustomControl.LabelEx
		Me.LabelEx3 = New FZ_CustomControl.LabelEx
		Me.LabelEx2 = New FZ_CustomControl.LabelEx
		Me.UnitDic3 = New FZ_CustomControl.UnitComboBox
		Me.UnitDic2 = New FZ_CustomControl.UnitComboBox
		Me.UnitDic1 = New FZ_CustomControl.UnitComboBox
		Me.UnitDic0 = New FZ_CustomControl.UnitComboBox
		Me.btnHelp = New FZ_CustomControl.ImageButton
		Me.btnCancel = New FZ_CustomControl.ImageButton
		Me.btnOK = New FZ_CustomControl.ImageButton
		Me.zoomMain = New FZ_CustomControl.ZoomBrowser
		Me.imgMain = New FZ_CustomControl.SetupImageWindow
		Me.tabMenuArea = New System.Windows.Forms.TabPage
		Me.FigureSetControl1 = New FZ_CustomControl.FigureSetControl
		Me.TabPagePara = New System.Windows.Forms.TabPage
		Me.grpJudge = New FZ_CustomControl.GroupPanel
		Me.txtCompareString = New FZ_CustomControl.SoftKeyboard
		Me.lmtCharNum = New FZ_CustomControl.LimitBox
		Me.LabelEx13 = New FZ_CustomControl.LabelEx
		Me.LabelEx12 = New FZ_CustomControl.LabelEx
		Me.LabelEx11 = New FZ_CustomControl.LabelEx
		Me.ValueSetControl3 = New FZ_CustomControl.ValueSetControl
		Me.chkDicCorrelation = New FZ_CustomControl.CheckBoxEx
		Me.grpMeasMode = New FZ_CustomControl.GroupPanel
		Me.lblVertPermit = New FZ_CustomControl.LabelEx
		Me.valvertPermit = New FZ_CustomControl.ValueSetControl
		Me.pnLDirect = New FZ_CustomControl.GroupPanel
		Me.rdoDirection2 = New FZ_CustomControl.RadioButtonEx
		Me.rdoDirection3 = New FZ_CustomControl.RadioButtonEx
		Me.rdoDirection0 = New FZ_CustomControl.RadioButtonEx
		Me.LabelEx7 = New FZ_CustomControl.LabelEx
		Me.rdoDirection1 = New FZ_CustomControl.RadioButtonEx
		Me.pnlMethod = New FZ_CustomControl.GroupPanel
		Me.LabelEx8 = New FZ_CustomControl.LabelEx
		Me.rdoMeasMode1 = New FZ_CustomControl.RadioButtonEx
		Me.rdoMeasMode0 = New FZ_CustomControl.RadioButtonEx
		Me.rdoMeasMode2 = New FZ_CustomControl.RadioButtonEx
		Me.LabelEx6 = New FZ_CustomControl.LabelEx
		Me.valHorizPermit = New FZ_CustomControl.ValueSetControl
		Me.chkDicCandidate = New FZ_CustomControl.CheckBoxEx
		Me.valRoughCandidate = New FZ_CustomControl.ValueSetControl
		Me.valDetailCandidate = New FZ_CustomControl.ValueSetControl
		Me.LabelEx10 = New FZ_CustomControl.LabelEx
		Me.LabelEx9 = New FZ_CustomControl.LabelEx
		Me.TabPageOutput = New System.Windows.Forms.TabPage
		Me.grpOutputChar = New FZ_CustomControl.GroupPanel
		Me.LabelEx14 = New FZ_CustomControl.LabelEx
		Me.rdoOutputDevice1 = New FZ_CustomControl.RadioButtonEx
		Me.rdoOutputDevice0 = New FZ_CustomControl.RadioButtonEx
		Me.chkOutputFlag = New FZ_CustomControl.CheckBoxEx
		Me.grpOverallJudge = New FZ_CustomControl.GroupPanel
		Me.RadioButtonEx1 = New FZ_CustomControl.RadioButtonEx
		Me.rdoOverallJudge0 = New FZ_CustomControl.RadioButtonEx
		Me.tcNormal.SuspendLayout()
		Me.tabMenuDic.SuspendLayout()
		Me.grpDicUnitSetting.SuspendLayout()
		Me.grpDicUnit.SuspendLayout()
		Me.tabMenuArea.SuspendLayout()
		Me.TabPagePara.SuspendLayout()
		Me.grpJudge.SuspendLayout()
		Me.grpMeasMode.SuspendLayout()
		Me.pnLDirect.SuspendLayout()
		Me.pnlMethod.SuspendLayout()
		Me.TabPageOutput.SuspendLayout()
		Me.grpOutputChar.SuspendLayout()
		Me.grpOverallJudge.SuspendLayout()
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
		Me.tcNormal.Controls.Add(Me.tabMenuDic)
		Me.tcNormal.Controls.Add(Me.tabMenuArea)
		Me.tcNormal.Controls.Add(Me.TabPagePara)
		Me.tcNormal.Controls.Add(Me.TabPageOutput)
		Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.tcNormal.Location = New System.Drawing.Point(0, 16)
		Me.tcNormal.Name = "tcNormal"
		Me.tcNormal.SelectedIndex = 0
		Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
		Me.tcNormal.TabIndex = 1
		'
		'tabMenuDic
		'
		Me.tabMenuDic.Controls.Add(Me.grpDicUnitSetting)
		Me.tabMenuDic.Controls.Add(Me.grpDicUnit)
		Me.tabMenuDic.Controls.Add(Me.btnHelp)
		Me.tabMenuDic.Controls.Add(Me.btnCancel)
		Me.tabMenuDic.Controls.Add(Me.btnOK)
		Me.tabMenuDic.Controls.Add(Me.zoomMain)
		Me.tabMenuDic.Controls.Add(Me.imgMain)
		Me.tabMenuDic.Location = New System.Drawing.Point(4, 22)
		Me.tabMenuDic.Name = "tabMenuDic"
		Me.tabMenuDic.Size = New System.Drawing.Size(1016, 702)
		Me.tabMenuDic.Text = "辞書パラメータ"
		'
		'grpDicUnitSetting
		'
		Me.grpDicUnitSetting.Controls.Add(Me.LabelEx1)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex23)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex35)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex22)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex34)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex21)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex33)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex20)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex32)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex19)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex31)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex18)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex30)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex17)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex29)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex16)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex28)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex15)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex27)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex14)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex26)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex13)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex25)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex12)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex24)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex11)
		Me.grpDicUnitSetting.Controls.Add(Me.cmbSelectDic)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex10)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex9)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex8)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex7)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex6)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex5)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex4)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex3)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex2)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex1)
		Me.grpDicUnitSetting.Controls.Add(Me.chkIndex0)
		Me.grpDicUnitSetting.FrameColor = System.Drawing.Color.RoyalBlue
		Me.grpDicUnitSetting.FrameWidth = 2
		Me.grpDicUnitSetting.Location = New System.Drawing.Point(13, 186)
		Me.grpDicUnitSetting.Name = "grpDicUnitSetting"
		Me.grpDicUnitSetting.Size = New System.Drawing.Size(353, 417)
		Me.grpDicUnitSetting.TextIdent = "SetDicUnitPara"
		Me.grpDicUnitSetting.TitleColor = System.Drawing.Color.Black
		Me.grpDicUnitSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.grpDicUnitSetting.TitleText = "個別モデル使用設定"
		Me.grpDicUnitSetting.TransparentBackground = False
		'
		'LabelEx1
		'
		Me.LabelEx1.DataIdent = ""
		Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx1.Location = New System.Drawing.Point(7, 34)
		Me.LabelEx1.Name = "LabelEx1"
		Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx1.RefreshWindow = Nothing
		Me.LabelEx1.Size = New System.Drawing.Size(154, 21)
		Me.LabelEx1.StopChangeEvent = True
		Me.LabelEx1.TabIndex = 43
		Me.LabelEx1.Text = "設定辞書："
		Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx1.TextIdent = "SetDicUnit"
		Me.LabelEx1.TransparentBackground = True
		Me.LabelEx1.UnitNo = -1
		'
		'chkIndex23
		'
		Me.chkIndex23.DataIdent = ""
		Me.chkIndex23.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex23.Location = New System.Drawing.Point(146, 373)
		Me.chkIndex23.Name = "chkIndex23"
		Me.chkIndex23.RefreshWindow = Nothing
		Me.chkIndex23.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex23.TabIndex = 30
		Me.chkIndex23.Text = "XX"
		Me.chkIndex23.TextIdent = ""
		Me.chkIndex23.UnitNo = -1
		Me.chkIndex23.ValueOff = 0
		Me.chkIndex23.ValueOn = 1
		'
		'chkIndex35
		'
		Me.chkIndex35.DataIdent = ""
		Me.chkIndex35.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex35.Location = New System.Drawing.Point(261, 373)
		Me.chkIndex35.Name = "chkIndex35"
		Me.chkIndex35.RefreshWindow = Nothing
		Me.chkIndex35.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex35.TabIndex = 42
		Me.chkIndex35.Text = "XX"
		Me.chkIndex35.TextIdent = ""
		Me.chkIndex35.UnitNo = -1
		Me.chkIndex35.ValueOff = 0
		Me.chkIndex35.ValueOn = 1
		'
		'chkIndex22
		'
		Me.chkIndex22.DataIdent = ""
		Me.chkIndex22.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex22.Location = New System.Drawing.Point(146, 346)
		Me.chkIndex22.Name = "chkIndex22"
		Me.chkIndex22.RefreshWindow = Nothing
		Me.chkIndex22.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex22.TabIndex = 29
		Me.chkIndex22.Text = "XX"
		Me.chkIndex22.TextIdent = ""
		Me.chkIndex22.UnitNo = -1
		Me.chkIndex22.ValueOff = 0
		Me.chkIndex22.ValueOn = 1
		'
		'chkIndex34
		'
		Me.chkIndex34.DataIdent = ""
		Me.chkIndex34.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex34.Location = New System.Drawing.Point(261, 346)
		Me.chkIndex34.Name = "chkIndex34"
		Me.chkIndex34.RefreshWindow = Nothing
		Me.chkIndex34.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex34.TabIndex = 41
		Me.chkIndex34.Text = "XX"
		Me.chkIndex34.TextIdent = ""
		Me.chkIndex34.UnitNo = -1
		Me.chkIndex34.ValueOff = 0
		Me.chkIndex34.ValueOn = 1
		'
		'chkIndex21
		'
		Me.chkIndex21.DataIdent = ""
		Me.chkIndex21.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex21.Location = New System.Drawing.Point(146, 319)
		Me.chkIndex21.Name = "chkIndex21"
		Me.chkIndex21.RefreshWindow = Nothing
		Me.chkIndex21.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex21.TabIndex = 28
		Me.chkIndex21.Text = "XX"
		Me.chkIndex21.TextIdent = ""
		Me.chkIndex21.UnitNo = -1
		Me.chkIndex21.ValueOff = 0
		Me.chkIndex21.ValueOn = 1
		'
		'chkIndex33
		'
		Me.chkIndex33.DataIdent = ""
		Me.chkIndex33.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex33.Location = New System.Drawing.Point(261, 319)
		Me.chkIndex33.Name = "chkIndex33"
		Me.chkIndex33.RefreshWindow = Nothing
		Me.chkIndex33.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex33.TabIndex = 40
		Me.chkIndex33.Text = "XX"
		Me.chkIndex33.TextIdent = ""
		Me.chkIndex33.UnitNo = -1
		Me.chkIndex33.ValueOff = 0
		Me.chkIndex33.ValueOn = 1
		'
		'chkIndex20
		'
		Me.chkIndex20.DataIdent = ""
		Me.chkIndex20.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex20.Location = New System.Drawing.Point(146, 292)
		Me.chkIndex20.Name = "chkIndex20"
		Me.chkIndex20.RefreshWindow = Nothing
		Me.chkIndex20.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex20.TabIndex = 27
		Me.chkIndex20.Text = "XX"
		Me.chkIndex20.TextIdent = ""
		Me.chkIndex20.UnitNo = -1
		Me.chkIndex20.ValueOff = 0
		Me.chkIndex20.ValueOn = 1
		'
		'chkIndex32
		'
		Me.chkIndex32.DataIdent = ""
		Me.chkIndex32.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex32.Location = New System.Drawing.Point(261, 292)
		Me.chkIndex32.Name = "chkIndex32"
		Me.chkIndex32.RefreshWindow = Nothing
		Me.chkIndex32.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex32.TabIndex = 39
		Me.chkIndex32.Text = "XX"
		Me.chkIndex32.TextIdent = ""
		Me.chkIndex32.UnitNo = -1
		Me.chkIndex32.ValueOff = 0
		Me.chkIndex32.ValueOn = 1
		'
		'chkIndex19
		'
		Me.chkIndex19.DataIdent = ""
		Me.chkIndex19.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex19.Location = New System.Drawing.Point(146, 265)
		Me.chkIndex19.Name = "chkIndex19"
		Me.chkIndex19.RefreshWindow = Nothing
		Me.chkIndex19.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex19.TabIndex = 26
		Me.chkIndex19.Text = "XX"
		Me.chkIndex19.TextIdent = ""
		Me.chkIndex19.UnitNo = -1
		Me.chkIndex19.ValueOff = 0
		Me.chkIndex19.ValueOn = 1
		'
		'chkIndex31
		'
		Me.chkIndex31.DataIdent = ""
		Me.chkIndex31.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex31.Location = New System.Drawing.Point(261, 265)
		Me.chkIndex31.Name = "chkIndex31"
		Me.chkIndex31.RefreshWindow = Nothing
		Me.chkIndex31.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex31.TabIndex = 38
		Me.chkIndex31.Text = "XX"
		Me.chkIndex31.TextIdent = ""
		Me.chkIndex31.UnitNo = -1
		Me.chkIndex31.ValueOff = 0
		Me.chkIndex31.ValueOn = 1
		'
		'chkIndex18
		'
		Me.chkIndex18.DataIdent = ""
		Me.chkIndex18.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex18.Location = New System.Drawing.Point(146, 238)
		Me.chkIndex18.Name = "chkIndex18"
		Me.chkIndex18.RefreshWindow = Nothing
		Me.chkIndex18.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex18.TabIndex = 25
		Me.chkIndex18.Text = "XX"
		Me.chkIndex18.TextIdent = ""
		Me.chkIndex18.UnitNo = -1
		Me.chkIndex18.ValueOff = 0
		Me.chkIndex18.ValueOn = 1
		'
		'chkIndex30
		'
		Me.chkIndex30.DataIdent = ""
		Me.chkIndex30.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex30.Location = New System.Drawing.Point(261, 238)
		Me.chkIndex30.Name = "chkIndex30"
		Me.chkIndex30.RefreshWindow = Nothing
		Me.chkIndex30.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex30.TabIndex = 37
		Me.chkIndex30.Text = "XX"
		Me.chkIndex30.TextIdent = ""
		Me.chkIndex30.UnitNo = -1
		Me.chkIndex30.ValueOff = 0
		Me.chkIndex30.ValueOn = 1
		'
		'chkIndex17
		'
		Me.chkIndex17.DataIdent = ""
		Me.chkIndex17.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex17.Location = New System.Drawing.Point(146, 211)
		Me.chkIndex17.Name = "chkIndex17"
		Me.chkIndex17.RefreshWindow = Nothing
		Me.chkIndex17.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex17.TabIndex = 24
		Me.chkIndex17.Text = "XX"
		Me.chkIndex17.TextIdent = ""
		Me.chkIndex17.UnitNo = -1
		Me.chkIndex17.ValueOff = 0
		Me.chkIndex17.ValueOn = 1
		'
		'chkIndex29
		'
		Me.chkIndex29.DataIdent = ""
		Me.chkIndex29.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex29.Location = New System.Drawing.Point(261, 211)
		Me.chkIndex29.Name = "chkIndex29"
		Me.chkIndex29.RefreshWindow = Nothing
		Me.chkIndex29.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex29.TabIndex = 36
		Me.chkIndex29.Text = "XX"
		Me.chkIndex29.TextIdent = ""
		Me.chkIndex29.UnitNo = -1
		Me.chkIndex29.ValueOff = 0
		Me.chkIndex29.ValueOn = 1
		'
		'chkIndex16
		'
		Me.chkIndex16.DataIdent = ""
		Me.chkIndex16.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex16.Location = New System.Drawing.Point(146, 184)
		Me.chkIndex16.Name = "chkIndex16"
		Me.chkIndex16.RefreshWindow = Nothing
		Me.chkIndex16.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex16.TabIndex = 23
		Me.chkIndex16.Text = "XX"
		Me.chkIndex16.TextIdent = ""
		Me.chkIndex16.UnitNo = -1
		Me.chkIndex16.ValueOff = 0
		Me.chkIndex16.ValueOn = 1
		'
		'chkIndex28
		'
		Me.chkIndex28.DataIdent = ""
		Me.chkIndex28.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex28.Location = New System.Drawing.Point(261, 184)
		Me.chkIndex28.Name = "chkIndex28"
		Me.chkIndex28.RefreshWindow = Nothing
		Me.chkIndex28.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex28.TabIndex = 35
		Me.chkIndex28.Text = "XX"
		Me.chkIndex28.TextIdent = ""
		Me.chkIndex28.UnitNo = -1
		Me.chkIndex28.ValueOff = 0
		Me.chkIndex28.ValueOn = 1
		'
		'chkIndex15
		'
		Me.chkIndex15.DataIdent = ""
		Me.chkIndex15.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex15.Location = New System.Drawing.Point(146, 157)
		Me.chkIndex15.Name = "chkIndex15"
		Me.chkIndex15.RefreshWindow = Nothing
		Me.chkIndex15.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex15.TabIndex = 22
		Me.chkIndex15.Text = "XX"
		Me.chkIndex15.TextIdent = ""
		Me.chkIndex15.UnitNo = -1
		Me.chkIndex15.ValueOff = 0
		Me.chkIndex15.ValueOn = 1
		'
		'chkIndex27
		'
		Me.chkIndex27.DataIdent = ""
		Me.chkIndex27.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex27.Location = New System.Drawing.Point(261, 157)
		Me.chkIndex27.Name = "chkIndex27"
		Me.chkIndex27.RefreshWindow = Nothing
		Me.chkIndex27.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex27.TabIndex = 34
		Me.chkIndex27.Text = "XX"
		Me.chkIndex27.TextIdent = ""
		Me.chkIndex27.UnitNo = -1
		Me.chkIndex27.ValueOff = 0
		Me.chkIndex27.ValueOn = 1
		'
		'chkIndex14
		'
		Me.chkIndex14.DataIdent = ""
		Me.chkIndex14.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex14.Location = New System.Drawing.Point(146, 130)
		Me.chkIndex14.Name = "chkIndex14"
		Me.chkIndex14.RefreshWindow = Nothing
		Me.chkIndex14.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex14.TabIndex = 21
		Me.chkIndex14.Text = "XX"
		Me.chkIndex14.TextIdent = ""
		Me.chkIndex14.UnitNo = -1
		Me.chkIndex14.ValueOff = 0
		Me.chkIndex14.ValueOn = 1
		'
		'chkIndex26
		'
		Me.chkIndex26.DataIdent = ""
		Me.chkIndex26.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex26.Location = New System.Drawing.Point(261, 130)
		Me.chkIndex26.Name = "chkIndex26"
		Me.chkIndex26.RefreshWindow = Nothing
		Me.chkIndex26.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex26.TabIndex = 33
		Me.chkIndex26.Text = "XX"
		Me.chkIndex26.TextIdent = ""
		Me.chkIndex26.UnitNo = -1
		Me.chkIndex26.ValueOff = 0
		Me.chkIndex26.ValueOn = 1
		'
		'chkIndex13
		'
		Me.chkIndex13.DataIdent = ""
		Me.chkIndex13.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex13.Location = New System.Drawing.Point(146, 103)
		Me.chkIndex13.Name = "chkIndex13"
		Me.chkIndex13.RefreshWindow = Nothing
		Me.chkIndex13.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex13.TabIndex = 20
		Me.chkIndex13.Text = "XX"
		Me.chkIndex13.TextIdent = ""
		Me.chkIndex13.UnitNo = -1
		Me.chkIndex13.ValueOff = 0
		Me.chkIndex13.ValueOn = 1
		'
		'chkIndex25
		'
		Me.chkIndex25.DataIdent = ""
		Me.chkIndex25.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex25.Location = New System.Drawing.Point(261, 103)
		Me.chkIndex25.Name = "chkIndex25"
		Me.chkIndex25.RefreshWindow = Nothing
		Me.chkIndex25.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex25.TabIndex = 32
		Me.chkIndex25.Text = "XX"
		Me.chkIndex25.TextIdent = ""
		Me.chkIndex25.UnitNo = -1
		Me.chkIndex25.ValueOff = 0
		Me.chkIndex25.ValueOn = 1
		'
		'chkIndex12
		'
		Me.chkIndex12.DataIdent = ""
		Me.chkIndex12.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex12.Location = New System.Drawing.Point(146, 76)
		Me.chkIndex12.Name = "chkIndex12"
		Me.chkIndex12.RefreshWindow = Nothing
		Me.chkIndex12.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex12.TabIndex = 19
		Me.chkIndex12.Text = "XX"
		Me.chkIndex12.TextIdent = ""
		Me.chkIndex12.UnitNo = -1
		Me.chkIndex12.ValueOff = 0
		Me.chkIndex12.ValueOn = 1
		'
		'chkIndex24
		'
		Me.chkIndex24.DataIdent = ""
		Me.chkIndex24.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex24.Location = New System.Drawing.Point(261, 76)
		Me.chkIndex24.Name = "chkIndex24"
		Me.chkIndex24.RefreshWindow = Nothing
		Me.chkIndex24.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex24.TabIndex = 31
		Me.chkIndex24.Text = "XX"
		Me.chkIndex24.TextIdent = ""
		Me.chkIndex24.UnitNo = -1
		Me.chkIndex24.ValueOff = 0
		Me.chkIndex24.ValueOn = 1
		'
		'chkIndex11
		'
		Me.chkIndex11.DataIdent = ""
		Me.chkIndex11.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex11.Location = New System.Drawing.Point(37, 373)
		Me.chkIndex11.Name = "chkIndex11"
		Me.chkIndex11.RefreshWindow = Nothing
		Me.chkIndex11.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex11.TabIndex = 18
		Me.chkIndex11.Text = "XX"
		Me.chkIndex11.TextIdent = ""
		Me.chkIndex11.UnitNo = -1
		Me.chkIndex11.ValueOff = 0
		Me.chkIndex11.ValueOn = 1
		'
		'cmbSelectDic
		'
		Me.cmbSelectDic.DataIdent = ""
		Me.cmbSelectDic.DataType = FZ_CustomControl.DATATYPE.None
		Me.cmbSelectDic.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.cmbSelectDic.Items.Add("##DicUnit1")
		Me.cmbSelectDic.Items.Add("##DicUnit2")
		Me.cmbSelectDic.Items.Add("##DicUnit3")
		Me.cmbSelectDic.Items.Add("##DicUnit4")
		Me.cmbSelectDic.Location = New System.Drawing.Point(167, 34)
		Me.cmbSelectDic.Name = "cmbSelectDic"
		Me.cmbSelectDic.RefreshWindow = Nothing
		Me.cmbSelectDic.Size = New System.Drawing.Size(176, 20)
		Me.cmbSelectDic.TabIndex = 6
		Me.cmbSelectDic.UnitNo = -1
		'
		'chkIndex10
		'
		Me.chkIndex10.DataIdent = ""
		Me.chkIndex10.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex10.Location = New System.Drawing.Point(37, 346)
		Me.chkIndex10.Name = "chkIndex10"
		Me.chkIndex10.RefreshWindow = Nothing
		Me.chkIndex10.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex10.TabIndex = 17
		Me.chkIndex10.Text = "XX"
		Me.chkIndex10.TextIdent = ""
		Me.chkIndex10.UnitNo = -1
		Me.chkIndex10.ValueOff = 0
		Me.chkIndex10.ValueOn = 1
		'
		'chkIndex9
		'
		Me.chkIndex9.DataIdent = ""
		Me.chkIndex9.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex9.Location = New System.Drawing.Point(37, 319)
		Me.chkIndex9.Name = "chkIndex9"
		Me.chkIndex9.RefreshWindow = Nothing
		Me.chkIndex9.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex9.TabIndex = 16
		Me.chkIndex9.Text = "XX"
		Me.chkIndex9.TextIdent = ""
		Me.chkIndex9.UnitNo = -1
		Me.chkIndex9.ValueOff = 0
		Me.chkIndex9.ValueOn = 1
		'
		'chkIndex8
		'
		Me.chkIndex8.DataIdent = ""
		Me.chkIndex8.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex8.Location = New System.Drawing.Point(37, 292)
		Me.chkIndex8.Name = "chkIndex8"
		Me.chkIndex8.RefreshWindow = Nothing
		Me.chkIndex8.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex8.TabIndex = 15
		Me.chkIndex8.Text = "XX"
		Me.chkIndex8.TextIdent = ""
		Me.chkIndex8.UnitNo = -1
		Me.chkIndex8.ValueOff = 0
		Me.chkIndex8.ValueOn = 1
		'
		'chkIndex7
		'
		Me.chkIndex7.DataIdent = ""
		Me.chkIndex7.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex7.Location = New System.Drawing.Point(37, 265)
		Me.chkIndex7.Name = "chkIndex7"
		Me.chkIndex7.RefreshWindow = Nothing
		Me.chkIndex7.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex7.TabIndex = 14
		Me.chkIndex7.Text = "XX"
		Me.chkIndex7.TextIdent = ""
		Me.chkIndex7.UnitNo = -1
		Me.chkIndex7.ValueOff = 0
		Me.chkIndex7.ValueOn = 1
		'
		'chkIndex6
		'
		Me.chkIndex6.DataIdent = ""
		Me.chkIndex6.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex6.Location = New System.Drawing.Point(37, 238)
		Me.chkIndex6.Name = "chkIndex6"
		Me.chkIndex6.RefreshWindow = Nothing
		Me.chkIndex6.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex6.TabIndex = 13
		Me.chkIndex6.Text = "XX"
		Me.chkIndex6.TextIdent = ""
		Me.chkIndex6.UnitNo = -1
		Me.chkIndex6.ValueOff = 0
		Me.chkIndex6.ValueOn = 1
		'
		'chkIndex5
		'
		Me.chkIndex5.DataIdent = ""
		Me.chkIndex5.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex5.Location = New System.Drawing.Point(37, 211)
		Me.chkIndex5.Name = "chkIndex5"
		Me.chkIndex5.RefreshWindow = Nothing
		Me.chkIndex5.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex5.TabIndex = 12
		Me.chkIndex5.Text = "XX"
		Me.chkIndex5.TextIdent = ""
		Me.chkIndex5.UnitNo = -1
		Me.chkIndex5.ValueOff = 0
		Me.chkIndex5.ValueOn = 1
		'
		'chkIndex4
		'
		Me.chkIndex4.DataIdent = ""
		Me.chkIndex4.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex4.Location = New System.Drawing.Point(37, 184)
		Me.chkIndex4.Name = "chkIndex4"
		Me.chkIndex4.RefreshWindow = Nothing
		Me.chkIndex4.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex4.TabIndex = 11
		Me.chkIndex4.Text = "XX"
		Me.chkIndex4.TextIdent = ""
		Me.chkIndex4.UnitNo = -1
		Me.chkIndex4.ValueOff = 0
		Me.chkIndex4.ValueOn = 1
		'
		'chkIndex3
		'
		Me.chkIndex3.DataIdent = ""
		Me.chkIndex3.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex3.Location = New System.Drawing.Point(37, 157)
		Me.chkIndex3.Name = "chkIndex3"
		Me.chkIndex3.RefreshWindow = Nothing
		Me.chkIndex3.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex3.TabIndex = 10
		Me.chkIndex3.Text = "XX"
		Me.chkIndex3.TextIdent = ""
		Me.chkIndex3.UnitNo = -1
		Me.chkIndex3.ValueOff = 0
		Me.chkIndex3.ValueOn = 1
		'
		'chkIndex2
		'
		Me.chkIndex2.DataIdent = ""
		Me.chkIndex2.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex2.Location = New System.Drawing.Point(37, 130)
		Me.chkIndex2.Name = "chkIndex2"
		Me.chkIndex2.RefreshWindow = Nothing
		Me.chkIndex2.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex2.TabIndex = 9
		Me.chkIndex2.Text = "XX"
		Me.chkIndex2.TextIdent = ""
		Me.chkIndex2.UnitNo = -1
		Me.chkIndex2.ValueOff = 0
		Me.chkIndex2.ValueOn = 1
		'
		'chkIndex1
		'
		Me.chkIndex1.DataIdent = ""
		Me.chkIndex1.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex1.Location = New System.Drawing.Point(37, 103)
		Me.chkIndex1.Name = "chkIndex1"
		Me.chkIndex1.RefreshWindow = Nothing
		Me.chkIndex1.Size = New System.Drawing.Size(50, 20)
		Me.chkIndex1.TabIndex = 8
		Me.chkIndex1.Text = "XX"
		Me.chkIndex1.TextIdent = ""
		Me.chkIndex1.UnitNo = -1
		Me.chkIndex1.ValueOff = 0
		Me.chkIndex1.ValueOn = 1
		'
		'chkIndex0
		'
		Me.chkIndex0.DataIdent = ""
		Me.chkIndex0.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkIndex0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkIndex0.Location = New System.Drawing.Point(37, 76)
		Me.chkIndex0.Name = "chkIndex0"
		Me.chkIndex0.RefreshWindow = Nothing
		Me.chkIndex0.Size = New System.Drawing.Size(43, 21)
		Me.chkIndex0.TabIndex = 7
		Me.chkIndex0.Text = "XX"
		Me.chkIndex0.TextIdent = ""
		Me.chkIndex0.UnitNo = -1
		Me.chkIndex0.ValueOff = 0
		Me.chkIndex0.ValueOn = 1
		'
		'grpDicUnit
		'
		Me.grpDicUnit.Controls.Add(Me.LabelEx5)
		Me.grpDicUnit.Controls.Add(Me.LabelEx4)
		Me.grpDicUnit.Controls.Add(Me.LabelEx3)
		Me.grpDicUnit.Controls.Add(Me.LabelEx2)
		Me.grpDicUnit.Controls.Add(Me.UnitDic3)
		Me.grpDicUnit.Controls.Add(Me.UnitDic2)
		Me.grpDicUnit.Controls.Add(Me.UnitDic1)
		Me.grpDicUnit.Controls.Add(Me.UnitDic0)
		Me.grpDicUnit.FrameColor = System.Drawing.Color.RoyalBlue
		Me.grpDicUnit.FrameWidth = 2
		Me.grpDicUnit.Location = New System.Drawing.Point(13, 15)
		Me.grpDicUnit.Name = "grpDicUnit"
		Me.grpDicUnit.Size = New System.Drawing.Size(353, 156)
		Me.grpDicUnit.TextIdent = "DicUnit"
		Me.grpDicUnit.TitleColor = System.Drawing.Color.Black
		Me.grpDicUnit.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.grpDicUnit.TitleText = "辞書ユニット"
		Me.grpDicUnit.TransparentBackground = False
		'
		'LabelEx5
		'
		Me.LabelEx5.DataIdent = ""
		Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx5.Location = New System.Drawing.Point(7, 111)
		Me.LabelEx5.Name = "LabelEx5"
		Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx5.RefreshWindow = Nothing
		Me.LabelEx5.Size = New System.Drawing.Size(133, 21)
		Me.LabelEx5.StopChangeEvent = True
		Me.LabelEx5.TabIndex = 47
		Me.LabelEx5.Text = "辞書ユニット4 : "
		Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx5.TextIdent = "DicUnit4"
		Me.LabelEx5.TransparentBackground = True
		Me.LabelEx5.UnitNo = -1
		'
		'LabelEx4
		'
		Me.LabelEx4.DataIdent = ""
		Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx4.Location = New System.Drawing.Point(7, 85)
		Me.LabelEx4.Name = "LabelEx4"
		Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx4.RefreshWindow = Nothing
		Me.LabelEx4.Size = New System.Drawing.Size(133, 21)
		Me.LabelEx4.StopChangeEvent = True
		Me.LabelEx4.TabIndex = 46
		Me.LabelEx4.Text = "辞書ユニット3 : "
		Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx4.TextIdent = "DicUnit3"
		Me.LabelEx4.TransparentBackground = True
		Me.LabelEx4.UnitNo = -1
		'
		'LabelEx3
		'
		Me.LabelEx3.DataIdent = ""
		Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx3.Location = New System.Drawing.Point(7, 60)
		Me.LabelEx3.Name = "LabelEx3"
		Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx3.RefreshWindow = Nothing
		Me.LabelEx3.Size = New System.Drawing.Size(133, 21)
		Me.LabelEx3.StopChangeEvent = True
		Me.LabelEx3.TabIndex = 45
		Me.LabelEx3.Text = "辞書ユニット2 : "
		Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx3.TextIdent = "DicUnit2"
		Me.LabelEx3.TransparentBackground = True
		Me.LabelEx3.UnitNo = -1
		'
		'LabelEx2
		'
		Me.LabelEx2.DataIdent = ""
		Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx2.Location = New System.Drawing.Point(7, 33)
		Me.LabelEx2.Name = "LabelEx2"
		Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx2.RefreshWindow = Nothing
		Me.LabelEx2.Size = New System.Drawing.Size(133, 21)
		Me.LabelEx2.StopChangeEvent = True
		Me.LabelEx2.TabIndex = 44
		Me.LabelEx2.Text = "辞書ユニット1 : "
		Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx2.TextIdent = "DicUnit1"
		Me.LabelEx2.TransparentBackground = True
		Me.LabelEx2.UnitNo = -1
		'
		'UnitDic3
		'
		Me.UnitDic3.DataIdent = "dicUnit3"
		Me.UnitDic3.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.UnitDic3.FilterCategories = Nothing
		Me.UnitDic3.FilterCategory = 0
		Me.UnitDic3.FilterItemName = "ModelDictionary"
		Me.UnitDic3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.UnitDic3.ItemNo = -1
		Me.UnitDic3.Location = New System.Drawing.Point(167, 112)
		Me.UnitDic3.MaxUnitNo = 9999
		Me.UnitDic3.MinUnitNo = -1
		Me.UnitDic3.Name = "UnitDic3"
		Me.UnitDic3.NothingString = ""
		Me.UnitDic3.RefreshWindow = Nothing
		Me.UnitDic3.Size = New System.Drawing.Size(176, 20)
		Me.UnitDic3.StopChangeEvent = True
		Me.UnitDic3.SupportNothing = True
		Me.UnitDic3.TabIndex = 3
		Me.UnitDic3.Text = "UnitComboBox1"
		Me.UnitDic3.TextIdent = ""
		Me.UnitDic3.TransparentBackground = False
		Me.UnitDic3.UnitNo = -1
		'
		'UnitDic2
		'
		Me.UnitDic2.DataIdent = "dicUnit2"
		Me.UnitDic2.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.UnitDic2.FilterCategories = Nothing
		Me.UnitDic2.FilterCategory = 0
		Me.UnitDic2.FilterItemName = "ModelDictionary"
		Me.UnitDic2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.UnitDic2.ItemNo = -1
		Me.UnitDic2.Location = New System.Drawing.Point(167, 86)
		Me.UnitDic2.MaxUnitNo = 9999
		Me.UnitDic2.MinUnitNo = -1
		Me.UnitDic2.Name = "UnitDic2"
		Me.UnitDic2.NothingString = ""
		Me.UnitDic2.RefreshWindow = Nothing
		Me.UnitDic2.Size = New System.Drawing.Size(176, 20)
		Me.UnitDic2.StopChangeEvent = True
		Me.UnitDic2.SupportNothing = True
		Me.UnitDic2.TabIndex = 2
		Me.UnitDic2.Text = "UnitComboBox1"
		Me.UnitDic2.TextIdent = ""
		Me.UnitDic2.TransparentBackground = False
		Me.UnitDic2.UnitNo = -1
		'
		'UnitDic1
		'
		Me.UnitDic1.DataIdent = "dicUnit1"
		Me.UnitDic1.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.UnitDic1.FilterCategories = Nothing
		Me.UnitDic1.FilterCategory = 0
		Me.UnitDic1.FilterItemName = "ModelDictionary"
		Me.UnitDic1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.UnitDic1.ItemNo = -1
		Me.UnitDic1.Location = New System.Drawing.Point(167, 60)
		Me.UnitDic1.MaxUnitNo = 9999
		Me.UnitDic1.MinUnitNo = -1
		Me.UnitDic1.Name = "UnitDic1"
		Me.UnitDic1.NothingString = ""
		Me.UnitDic1.RefreshWindow = Nothing
		Me.UnitDic1.Size = New System.Drawing.Size(176, 20)
		Me.UnitDic1.StopChangeEvent = True
		Me.UnitDic1.SupportNothing = True
		Me.UnitDic1.TabIndex = 1
		Me.UnitDic1.Text = "UnitComboBox1"
		Me.UnitDic1.TextIdent = ""
		Me.UnitDic1.TransparentBackground = False
		Me.UnitDic1.UnitNo = -1
		'
		'UnitDic0
		'
		Me.UnitDic0.DataIdent = "dicUnit0"
		Me.UnitDic0.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.UnitDic0.FilterCategories = Nothing
		Me.UnitDic0.FilterCategory = 0
		Me.UnitDic0.FilterItemName = "ModelDictionary"
		Me.UnitDic0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.UnitDic0.ItemNo = -1
		Me.UnitDic0.Location = New System.Drawing.Point(167, 34)
		Me.UnitDic0.MaxUnitNo = 9999
		Me.UnitDic0.MinUnitNo = -1
		Me.UnitDic0.Name = "UnitDic0"
		Me.UnitDic0.NothingString = ""
		Me.UnitDic0.RefreshWindow = Nothing
		Me.UnitDic0.Size = New System.Drawing.Size(176, 20)
		Me.UnitDic0.StopChangeEvent = True
		Me.UnitDic0.SupportNothing = True
		Me.UnitDic0.TabIndex = 0
		Me.UnitDic0.Text = "UnitComboBox1"
		Me.UnitDic0.TextIdent = ""
		Me.UnitDic0.TransparentBackground = False
		Me.UnitDic0.UnitNo = -1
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
		Me.btnCancel.TextIdent = "CANSEL"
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
		'tabMenuArea
		'
		Me.tabMenuArea.Controls.Add(Me.FigureSetControl1)
		Me.tabMenuArea.Location = New System.Drawing.Point(4, 22)
		Me.tabMenuArea.Name = "tabMenuArea"
		Me.tabMenuArea.Size = New System.Drawing.Size(1016, 702)
		Me.tabMenuArea.Text = "計測領域"
		'
		'FigureSetControl1
		'
		Me.FigureSetControl1.CautionMessage = "図形登録してください。"
		Me.FigureSetControl1.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
		Me.FigureSetControl1.CircleMode = 0
		Me.FigureSetControl1.DataIdent = ""
		Me.FigureSetControl1.DataIdentNum_Figure = 0
		Me.FigureSetControl1.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.FigureSetControl1.DeleteDisable = True
		Me.FigureSetControl1.FigureKind = 0
		Me.FigureSetControl1.FigureMax = 1
		Me.FigureSetControl1.ImageWindow = Me.imgMain
		Me.FigureSetControl1.LineArrowMode = False
		Me.FigureSetControl1.Location = New System.Drawing.Point(13, 15)
		Me.FigureSetControl1.Name = "FigureSetControl1"
		Me.FigureSetControl1.NotOnlyFigureEnabled = False
		Me.FigureSetControl1.OrNotEnabled = False
		Me.FigureSetControl1.RefreshWindow = Nothing
		Me.FigureSetControl1.SelectedIndex = -1
		Me.FigureSetControl1.Size = New System.Drawing.Size(320, 420)
		Me.FigureSetControl1.StopChangeEvent = True
		Me.FigureSetControl1.TabIndex = 0
		Me.FigureSetControl1.Text = "FigureSetControl1"
		Me.FigureSetControl1.TextIdent = ""
		Me.FigureSetControl1.TransparentBackground = True
		Me.FigureSetControl1.UnitNo = -1
		'
		'TabPagePara
		'
		Me.TabPagePara.Controls.Add(Me.grpJudge)
		Me.TabPagePara.Controls.Add(Me.grpMeasMode)
		Me.TabPagePara.Location = New System.Drawing.Point(4, 22)
		Me.TabPagePara.Name = "TabPagePara"
		Me.TabPagePara.Size = New System.Drawing.Size(1016, 702)
		Me.TabPagePara.Text = "計測パラメータ"
		'
		'grpJudge
		'
		Me.grpJudge.Controls.Add(Me.txtCompareString)
		Me.grpJudge.Controls.Add(Me.lmtCharNum)
		Me.grpJudge.Controls.Add(Me.LabelEx13)
		Me.grpJudge.Controls.Add(Me.LabelEx12)
		Me.grpJudge.Controls.Add(Me.LabelEx11)
		Me.grpJudge.Controls.Add(Me.ValueSetControl3)
		Me.grpJudge.Controls.Add(Me.chkDicCorrelation)
		Me.grpJudge.FrameColor = System.Drawing.Color.RoyalBlue
		Me.grpJudge.FrameWidth = 2
		Me.grpJudge.Location = New System.Drawing.Point(13, 450)
		Me.grpJudge.Name = "grpJudge"
		Me.grpJudge.Size = New System.Drawing.Size(349, 206)
		Me.grpJudge.TextIdent = "JudgePara"
		Me.grpJudge.TitleColor = System.Drawing.Color.Black
		Me.grpJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.grpJudge.TitleText = "判定条件"
		Me.grpJudge.TransparentBackground = False
		'
		'txtCompareString
		'
		Me.txtCompareString.Caption = " "
		Me.txtCompareString.DataIdent = "compareString"
		Me.txtCompareString.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.txtCompareString.ForFileName = False
		Me.txtCompareString.JapaneseEnabled = True
		Me.txtCompareString.Location = New System.Drawing.Point(11, 152)
		Me.txtCompareString.MaxLength = 32
		Me.txtCompareString.MinLength = 0
		Me.txtCompareString.MultiLine = False
		Me.txtCompareString.Name = "txtCompareString"
		Me.txtCompareString.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.txtCompareString.ReadOnly = False
		Me.txtCompareString.RefreshWindow = Nothing
		Me.txtCompareString.Size = New System.Drawing.Size(323, 20)
		Me.txtCompareString.StopChangeEvent = True
		Me.txtCompareString.TabIndex = 18
		Me.txtCompareString.Text = "SoftKeyboard1"
		Me.txtCompareString.TextIdent = ""
		Me.txtCompareString.TextIdentCaption = ""
		Me.txtCompareString.TextString = "labelEx1"
		Me.txtCompareString.TransparentBackground = True
		Me.txtCompareString.UnitNo = -1
		'
		'lmtCharNum
		'
		Me.lmtCharNum.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
		Me.lmtCharNum.DataIdent = ""
		Me.lmtCharNum.DataIdentLow = "lowerCharNum"
		Me.lmtCharNum.DataIdentUpp = "upperCharNum"
		Me.lmtCharNum.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.lmtCharNum.DecimalDigits = 0
		Me.lmtCharNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.lmtCharNum.Location = New System.Drawing.Point(134, 93)
		Me.lmtCharNum.LowValue = 1
		Me.lmtCharNum.MaxValue = 32
		Me.lmtCharNum.MinValue = 1
		Me.lmtCharNum.Name = "lmtCharNum"
		Me.lmtCharNum.RefreshWindow = Nothing
		Me.lmtCharNum.Size = New System.Drawing.Size(200, 20)
		Me.lmtCharNum.StopChangeEvent = True
		Me.lmtCharNum.TabIndex = 17
		Me.lmtCharNum.Text = "LimitBox1"
		Me.lmtCharNum.TextIdent = ""
		Me.lmtCharNum.TransparentBackground = True
		Me.lmtCharNum.UnitNo = -1
		Me.lmtCharNum.UppValue = 32
		'
		'LabelEx13
		'
		Me.LabelEx13.DataIdent = ""
		Me.LabelEx13.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx13.Location = New System.Drawing.Point(11, 132)
		Me.LabelEx13.Name = "LabelEx13"
		Me.LabelEx13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx13.RefreshWindow = Nothing
		Me.LabelEx13.Size = New System.Drawing.Size(161, 18)
		Me.LabelEx13.StopChangeEvent = True
		Me.LabelEx13.TabIndex = 16
		Me.LabelEx13.Text = "照合文字列 : "
		Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx13.TextIdent = "CompaeString"
		Me.LabelEx13.TransparentBackground = True
		Me.LabelEx13.UnitNo = -1
		'
		'LabelEx12
		'
		Me.LabelEx12.DataIdent = ""
		Me.LabelEx12.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx12.Location = New System.Drawing.Point(11, 95)
		Me.LabelEx12.Name = "LabelEx12"
		Me.LabelEx12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx12.RefreshWindow = Nothing
		Me.LabelEx12.Size = New System.Drawing.Size(117, 18)
		Me.LabelEx12.StopChangeEvent = True
		Me.LabelEx12.TabIndex = 15
		Me.LabelEx12.Text = "文字数 : "
		Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx12.TextIdent = "StringLength"
		Me.LabelEx12.TransparentBackground = True
		Me.LabelEx12.UnitNo = -1
		'
		'LabelEx11
		'
		Me.LabelEx11.DataIdent = ""
		Me.LabelEx11.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx11.Location = New System.Drawing.Point(18, 54)
		Me.LabelEx11.Name = "LabelEx11"
		Me.LabelEx11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx11.RefreshWindow = Nothing
		Me.LabelEx11.Size = New System.Drawing.Size(161, 18)
		Me.LabelEx11.StopChangeEvent = True
		Me.LabelEx11.TabIndex = 14
		Me.LabelEx11.Text = "相関値下限値 : "
		Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx11.TextIdent = "LowerCorr"
		Me.LabelEx11.TransparentBackground = True
		Me.LabelEx11.UnitNo = -1
		'
		'ValueSetControl3
		'
		Me.ValueSetControl3.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
		Me.ValueSetControl3.DataIdent = "lowerCorrlation"
		Me.ValueSetControl3.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.ValueSetControl3.DecimalDigits = 0
		Me.ValueSetControl3.Interval = 100
		Me.ValueSetControl3.Location = New System.Drawing.Point(194, 49)
		Me.ValueSetControl3.MaxValue = 100
		Me.ValueSetControl3.MinValue = 0
		Me.ValueSetControl3.Name = "ValueSetControl3"
		Me.ValueSetControl3.PushChange = 1
		Me.ValueSetControl3.PushMargin = 500
		Me.ValueSetControl3.RefreshWindow = Nothing
		Me.ValueSetControl3.Size = New System.Drawing.Size(140, 25)
		Me.ValueSetControl3.StopChangeEvent = True
		Me.ValueSetControl3.TabIndex = 13
		Me.ValueSetControl3.Text = "ValueSetControl3"
		Me.ValueSetControl3.TextIdent = ""
		Me.ValueSetControl3.TransparentBackground = True
		Me.ValueSetControl3.UnitNo = -1
		Me.ValueSetControl3.Value = 0
		'
		'chkDicCorrelation
		'
		Me.chkDicCorrelation.DataIdent = "dicCorrelation"
		Me.chkDicCorrelation.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkDicCorrelation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkDicCorrelation.Location = New System.Drawing.Point(11, 30)
		Me.chkDicCorrelation.Name = "chkDicCorrelation"
		Me.chkDicCorrelation.RefreshWindow = Nothing
		Me.chkDicCorrelation.Size = New System.Drawing.Size(223, 18)
		Me.chkDicCorrelation.TabIndex = 12
		Me.chkDicCorrelation.Text = "辞書相関値下限値使用"
		Me.chkDicCorrelation.TextIdent = "UseDicCorr"
		Me.chkDicCorrelation.UnitNo = -1
		Me.chkDicCorrelation.ValueOff = 0
		Me.chkDicCorrelation.ValueOn = 1
		'
		'grpMeasMode
		'
		Me.grpMeasMode.Controls.Add(Me.lblVertPermit)
		Me.grpMeasMode.Controls.Add(Me.valvertPermit)
		Me.grpMeasMode.Controls.Add(Me.pnLDirect)
		Me.grpMeasMode.Controls.Add(Me.pnlMethod)
		Me.grpMeasMode.Controls.Add(Me.LabelEx6)
		Me.grpMeasMode.Controls.Add(Me.valHorizPermit)
		Me.grpMeasMode.Controls.Add(Me.chkDicCandidate)
		Me.grpMeasMode.Controls.Add(Me.valRoughCandidate)
		Me.grpMeasMode.Controls.Add(Me.valDetailCandidate)
		Me.grpMeasMode.Controls.Add(Me.LabelEx10)
		Me.grpMeasMode.Controls.Add(Me.LabelEx9)
		Me.grpMeasMode.FrameColor = System.Drawing.Color.RoyalBlue
		Me.grpMeasMode.FrameWidth = 2
		Me.grpMeasMode.Location = New System.Drawing.Point(13, 15)
		Me.grpMeasMode.Name = "grpMeasMode"
		Me.grpMeasMode.Size = New System.Drawing.Size(353, 337)
		Me.grpMeasMode.TextIdent = "InspectPara"
		Me.grpMeasMode.TitleColor = System.Drawing.Color.Black
		Me.grpMeasMode.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.grpMeasMode.TitleText = "検査モード"
		Me.grpMeasMode.TransparentBackground = False
		'
		'lblVertPermit
		'
		Me.lblVertPermit.DataIdent = ""
		Me.lblVertPermit.DataType = FZ_CustomControl.DATATYPE.None
		Me.lblVertPermit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.lblVertPermit.Location = New System.Drawing.Point(11, 198)
		Me.lblVertPermit.Name = "lblVertPermit"
		Me.lblVertPermit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.lblVertPermit.RefreshWindow = Nothing
		Me.lblVertPermit.Size = New System.Drawing.Size(166, 18)
		Me.lblVertPermit.StopChangeEvent = True
		Me.lblVertPermit.TabIndex = 13
		Me.lblVertPermit.Text = "垂直重なり許容 : "
		Me.lblVertPermit.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblVertPermit.TextIdent = "vertPermit"
		Me.lblVertPermit.TransparentBackground = True
		Me.lblVertPermit.UnitNo = -1
		'
		'valvertPermit
		'
		Me.valvertPermit.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
		Me.valvertPermit.DataIdent = "vertPermit"
		Me.valvertPermit.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.valvertPermit.DecimalDigits = 0
		Me.valvertPermit.Interval = 100
		Me.valvertPermit.Location = New System.Drawing.Point(183, 195)
		Me.valvertPermit.MaxValue = 99
		Me.valvertPermit.MinValue = 0
		Me.valvertPermit.Name = "valvertPermit"
		Me.valvertPermit.PushChange = 1
		Me.valvertPermit.PushMargin = 500
		Me.valvertPermit.RefreshWindow = Nothing
		Me.valvertPermit.Size = New System.Drawing.Size(160, 25)
		Me.valvertPermit.StopChangeEvent = True
		Me.valvertPermit.TabIndex = 12
		Me.valvertPermit.Text = "ValueSetControl1"
		Me.valvertPermit.TextIdent = ""
		Me.valvertPermit.TransparentBackground = True
		Me.valvertPermit.UnitNo = -1
		Me.valvertPermit.Value = 0
		'
		'pnLDirect
		'
		Me.pnLDirect.Controls.Add(Me.rdoDirection2)
		Me.pnLDirect.Controls.Add(Me.rdoDirection3)
		Me.pnLDirect.Controls.Add(Me.rdoDirection0)
		Me.pnLDirect.Controls.Add(Me.LabelEx7)
		Me.pnLDirect.Controls.Add(Me.rdoDirection1)
		Me.pnLDirect.FrameColor = System.Drawing.Color.RoyalBlue
		Me.pnLDirect.FrameWidth = 0
		Me.pnLDirect.Location = New System.Drawing.Point(11, 133)
		Me.pnLDirect.Name = "pnLDirect"
		Me.pnLDirect.Size = New System.Drawing.Size(332, 27)
		Me.pnLDirect.TextIdent = ""
		Me.pnLDirect.TitleColor = System.Drawing.Color.Black
		Me.pnLDirect.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.pnLDirect.TitleText = ""
		Me.pnLDirect.TransparentBackground = False
		'
		'rdoDirection2
		'
		Me.rdoDirection2.DataIdent = "direction"
		Me.rdoDirection2.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoDirection2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoDirection2.Location = New System.Drawing.Point(223, 4)
		Me.rdoDirection2.Name = "rdoDirection2"
		Me.rdoDirection2.RefreshWindow = Nothing
		Me.rdoDirection2.Size = New System.Drawing.Size(50, 20)
		Me.rdoDirection2.TabIndex = 10
		Me.rdoDirection2.Text = "←"
		Me.rdoDirection2.TextIdent = ""
		Me.rdoDirection2.TransparentBackground = True
		Me.rdoDirection2.UnitNo = -1
		Me.rdoDirection2.Value = 2
		'
		'rdoDirection3
		'
		Me.rdoDirection3.DataIdent = "direction"
		Me.rdoDirection3.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoDirection3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoDirection3.Location = New System.Drawing.Point(279, 4)
		Me.rdoDirection3.Name = "rdoDirection3"
		Me.rdoDirection3.RefreshWindow = Nothing
		Me.rdoDirection3.Size = New System.Drawing.Size(50, 20)
		Me.rdoDirection3.TabIndex = 9
		Me.rdoDirection3.Text = "↑"
		Me.rdoDirection3.TextIdent = ""
		Me.rdoDirection3.TransparentBackground = True
		Me.rdoDirection3.UnitNo = -1
		Me.rdoDirection3.Value = 3
		'
		'rdoDirection0
		'
		Me.rdoDirection0.DataIdent = "direction"
		Me.rdoDirection0.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoDirection0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoDirection0.Location = New System.Drawing.Point(111, 4)
		Me.rdoDirection0.Name = "rdoDirection0"
		Me.rdoDirection0.RefreshWindow = Nothing
		Me.rdoDirection0.Size = New System.Drawing.Size(50, 20)
		Me.rdoDirection0.TabIndex = 2
		Me.rdoDirection0.Text = "→"
		Me.rdoDirection0.TextIdent = ""
		Me.rdoDirection0.TransparentBackground = True
		Me.rdoDirection0.UnitNo = -1
		Me.rdoDirection0.Value = 0
		'
		'LabelEx7
		'
		Me.LabelEx7.DataIdent = ""
		Me.LabelEx7.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx7.Location = New System.Drawing.Point(0, 3)
		Me.LabelEx7.Name = "LabelEx7"
		Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx7.RefreshWindow = Nothing
		Me.LabelEx7.Size = New System.Drawing.Size(128, 18)
		Me.LabelEx7.StopChangeEvent = True
		Me.LabelEx7.TabIndex = 8
		Me.LabelEx7.Text = "読取方向  : "
		Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx7.TextIdent = "Direction"
		Me.LabelEx7.TransparentBackground = True
		Me.LabelEx7.UnitNo = -1
		'
		'rdoDirection1
		'
		Me.rdoDirection1.DataIdent = "direction"
		Me.rdoDirection1.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoDirection1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoDirection1.Location = New System.Drawing.Point(167, 4)
		Me.rdoDirection1.Name = "rdoDirection1"
		Me.rdoDirection1.RefreshWindow = Nothing
		Me.rdoDirection1.Size = New System.Drawing.Size(50, 20)
		Me.rdoDirection1.TabIndex = 1
		Me.rdoDirection1.Text = "↓"
		Me.rdoDirection1.TextIdent = ""
		Me.rdoDirection1.TransparentBackground = True
		Me.rdoDirection1.UnitNo = -1
		Me.rdoDirection1.Value = 1
		'
		'pnlMethod
		'
		Me.pnlMethod.Controls.Add(Me.LabelEx8)
		Me.pnlMethod.Controls.Add(Me.rdoMeasMode1)
		Me.pnlMethod.Controls.Add(Me.rdoMeasMode0)
		Me.pnlMethod.Controls.Add(Me.rdoMeasMode2)
		Me.pnlMethod.FrameColor = System.Drawing.Color.RoyalBlue
		Me.pnlMethod.FrameWidth = 0
		Me.pnlMethod.Location = New System.Drawing.Point(11, 22)
		Me.pnlMethod.Name = "pnlMethod"
		Me.pnlMethod.Size = New System.Drawing.Size(316, 106)
		Me.pnlMethod.TextIdent = ""
		Me.pnlMethod.TitleColor = System.Drawing.Color.Black
		Me.pnlMethod.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.pnlMethod.TitleText = ""
		Me.pnlMethod.TransparentBackground = True
		'
		'LabelEx8
		'
		Me.LabelEx8.DataIdent = ""
		Me.LabelEx8.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx8.Location = New System.Drawing.Point(4, 5)
		Me.LabelEx8.Name = "LabelEx8"
		Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx8.RefreshWindow = Nothing
		Me.LabelEx8.Size = New System.Drawing.Size(131, 18)
		Me.LabelEx8.StopChangeEvent = True
		Me.LabelEx8.TabIndex = 9
		Me.LabelEx8.Text = "読取方法  : "
		Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx8.TextIdent = "InspectMode"
		Me.LabelEx8.TransparentBackground = True
		Me.LabelEx8.UnitNo = -1
		'
		'rdoMeasMode1
		'
		Me.rdoMeasMode1.DataIdent = "inspectMode"
		Me.rdoMeasMode1.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoMeasMode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoMeasMode1.Location = New System.Drawing.Point(62, 53)
		Me.rdoMeasMode1.Name = "rdoMeasMode1"
		Me.rdoMeasMode1.RefreshWindow = Nothing
		Me.rdoMeasMode1.Size = New System.Drawing.Size(247, 21)
		Me.rdoMeasMode1.TabIndex = 3
		Me.rdoMeasMode1.Text = "文字読取+文字数検査"
		Me.rdoMeasMode1.TextIdent = "InspectMode1"
		Me.rdoMeasMode1.TransparentBackground = True
		Me.rdoMeasMode1.UnitNo = -1
		Me.rdoMeasMode1.Value = 1
		'
		'rdoMeasMode0
		'
		Me.rdoMeasMode0.DataIdent = "inspectMode"
		Me.rdoMeasMode0.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoMeasMode0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoMeasMode0.Location = New System.Drawing.Point(62, 26)
		Me.rdoMeasMode0.Name = "rdoMeasMode0"
		Me.rdoMeasMode0.RefreshWindow = Nothing
		Me.rdoMeasMode0.Size = New System.Drawing.Size(247, 21)
		Me.rdoMeasMode0.TabIndex = 2
		Me.rdoMeasMode0.Text = "文字読取のみ"
		Me.rdoMeasMode0.TextIdent = "InspectMode0"
		Me.rdoMeasMode0.TransparentBackground = True
		Me.rdoMeasMode0.UnitNo = -1
		Me.rdoMeasMode0.Value = 0
		'
		'rdoMeasMode2
		'
		Me.rdoMeasMode2.DataIdent = "inspectMode"
		Me.rdoMeasMode2.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoMeasMode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoMeasMode2.Location = New System.Drawing.Point(62, 80)
		Me.rdoMeasMode2.Name = "rdoMeasMode2"
		Me.rdoMeasMode2.RefreshWindow = Nothing
		Me.rdoMeasMode2.Size = New System.Drawing.Size(247, 21)
		Me.rdoMeasMode2.TabIndex = 1
		Me.rdoMeasMode2.Text = "文字照合"
		Me.rdoMeasMode2.TextIdent = "InspectMode2"
		Me.rdoMeasMode2.TransparentBackground = True
		Me.rdoMeasMode2.UnitNo = -1
		Me.rdoMeasMode2.Value = 2
		'
		'LabelEx6
		'
		Me.LabelEx6.DataIdent = ""
		Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx6.Location = New System.Drawing.Point(11, 168)
		Me.LabelEx6.Name = "LabelEx6"
		Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx6.RefreshWindow = Nothing
		Me.LabelEx6.Size = New System.Drawing.Size(166, 18)
		Me.LabelEx6.StopChangeEvent = True
		Me.LabelEx6.TabIndex = 7
		Me.LabelEx6.Text = "水平重なり許容 : "
		Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx6.TextIdent = "horizPermit"
		Me.LabelEx6.TransparentBackground = True
		Me.LabelEx6.UnitNo = -1
		'
		'valHorizPermit
		'
		Me.valHorizPermit.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
		Me.valHorizPermit.DataIdent = "horizPermit"
		Me.valHorizPermit.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.valHorizPermit.DecimalDigits = 0
		Me.valHorizPermit.Interval = 100
		Me.valHorizPermit.Location = New System.Drawing.Point(183, 165)
		Me.valHorizPermit.MaxValue = 99
		Me.valHorizPermit.MinValue = 0
		Me.valHorizPermit.Name = "valHorizPermit"
		Me.valHorizPermit.PushChange = 1
		Me.valHorizPermit.PushMargin = 500
		Me.valHorizPermit.RefreshWindow = Nothing
		Me.valHorizPermit.Size = New System.Drawing.Size(160, 25)
		Me.valHorizPermit.StopChangeEvent = True
		Me.valHorizPermit.TabIndex = 6
		Me.valHorizPermit.Text = "ValueSetControl1"
		Me.valHorizPermit.TextIdent = ""
		Me.valHorizPermit.TransparentBackground = True
		Me.valHorizPermit.UnitNo = -1
		Me.valHorizPermit.Value = 0
		'
		'chkDicCandidate
		'
		Me.chkDicCandidate.DataIdent = "dicCandidate"
		Me.chkDicCandidate.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkDicCandidate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkDicCandidate.Location = New System.Drawing.Point(11, 240)
		Me.chkDicCandidate.Name = "chkDicCandidate"
		Me.chkDicCandidate.RefreshWindow = Nothing
		Me.chkDicCandidate.Size = New System.Drawing.Size(273, 18)
		Me.chkDicCandidate.TabIndex = 1
		Me.chkDicCandidate.Text = "辞書候補点使用"
		Me.chkDicCandidate.TextIdent = "DicCandidate"
		Me.chkDicCandidate.UnitNo = -1
		Me.chkDicCandidate.ValueOff = 0
		Me.chkDicCandidate.ValueOn = 1
		'
		'valRoughCandidate
		'
		Me.valRoughCandidate.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
		Me.valRoughCandidate.DataIdent = "roughCandidate"
		Me.valRoughCandidate.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.valRoughCandidate.DecimalDigits = 0
		Me.valRoughCandidate.Interval = 100
		Me.valRoughCandidate.Location = New System.Drawing.Point(203, 259)
		Me.valRoughCandidate.MaxValue = 100
		Me.valRoughCandidate.MinValue = 0
		Me.valRoughCandidate.Name = "valRoughCandidate"
		Me.valRoughCandidate.PushChange = 1
		Me.valRoughCandidate.PushMargin = 500
		Me.valRoughCandidate.RefreshWindow = Nothing
		Me.valRoughCandidate.Size = New System.Drawing.Size(140, 25)
		Me.valRoughCandidate.StopChangeEvent = True
		Me.valRoughCandidate.TabIndex = 2
		Me.valRoughCandidate.Text = "ValueSetControl1"
		Me.valRoughCandidate.TextIdent = ""
		Me.valRoughCandidate.TransparentBackground = True
		Me.valRoughCandidate.UnitNo = -1
		Me.valRoughCandidate.Value = 0
		'
		'valDetailCandidate
		'
		Me.valDetailCandidate.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
		Me.valDetailCandidate.DataIdent = "detailCandidate"
		Me.valDetailCandidate.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.valDetailCandidate.DecimalDigits = 0
		Me.valDetailCandidate.Interval = 100
		Me.valDetailCandidate.Location = New System.Drawing.Point(203, 288)
		Me.valDetailCandidate.MaxValue = 100
		Me.valDetailCandidate.MinValue = 0
		Me.valDetailCandidate.Name = "valDetailCandidate"
		Me.valDetailCandidate.PushChange = 1
		Me.valDetailCandidate.PushMargin = 500
		Me.valDetailCandidate.RefreshWindow = Nothing
		Me.valDetailCandidate.Size = New System.Drawing.Size(140, 25)
		Me.valDetailCandidate.StopChangeEvent = True
		Me.valDetailCandidate.TabIndex = 3
		Me.valDetailCandidate.Text = "ValueSetControl2"
		Me.valDetailCandidate.TextIdent = ""
		Me.valDetailCandidate.TransparentBackground = True
		Me.valDetailCandidate.UnitNo = -1
		Me.valDetailCandidate.Value = 0
		'
		'LabelEx10
		'
		Me.LabelEx10.DataIdent = ""
		Me.LabelEx10.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx10.Location = New System.Drawing.Point(28, 291)
		Me.LabelEx10.Name = "LabelEx10"
		Me.LabelEx10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx10.RefreshWindow = Nothing
		Me.LabelEx10.Size = New System.Drawing.Size(170, 18)
		Me.LabelEx10.StopChangeEvent = True
		Me.LabelEx10.TabIndex = 11
		Me.LabelEx10.Text = "詳細サーチ候補点レベル : "
		Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx10.TextIdent = "DetailSerchLevel"
		Me.LabelEx10.TransparentBackground = True
		Me.LabelEx10.UnitNo = -1
		'
		'LabelEx9
		'
		Me.LabelEx9.DataIdent = ""
		Me.LabelEx9.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx9.Location = New System.Drawing.Point(28, 262)
		Me.LabelEx9.Name = "LabelEx9"
		Me.LabelEx9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx9.RefreshWindow = Nothing
		Me.LabelEx9.Size = New System.Drawing.Size(161, 18)
		Me.LabelEx9.StopChangeEvent = True
		Me.LabelEx9.TabIndex = 10
		Me.LabelEx9.Text = "粗サーチ候補点レベル : "
		Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx9.TextIdent = "RoughSerchLevel"
		Me.LabelEx9.TransparentBackground = True
		Me.LabelEx9.UnitNo = -1
		'
		'TabPageOutput
		'
		Me.TabPageOutput.Controls.Add(Me.grpOutputChar)
		Me.TabPageOutput.Controls.Add(Me.grpOverallJudge)
		Me.TabPageOutput.Location = New System.Drawing.Point(4, 22)
		Me.TabPageOutput.Name = "TabPageOutput"
		Me.TabPageOutput.Size = New System.Drawing.Size(1016, 702)
		Me.TabPageOutput.Text = "出力パラメータ"
		'
		'grpOutputChar
		'
		Me.grpOutputChar.Controls.Add(Me.LabelEx14)
		Me.grpOutputChar.Controls.Add(Me.rdoOutputDevice1)
		Me.grpOutputChar.Controls.Add(Me.rdoOutputDevice0)
		Me.grpOutputChar.Controls.Add(Me.chkOutputFlag)
		Me.grpOutputChar.FrameColor = System.Drawing.Color.RoyalBlue
		Me.grpOutputChar.FrameWidth = 2
		Me.grpOutputChar.Location = New System.Drawing.Point(13, 95)
		Me.grpOutputChar.Name = "grpOutputChar"
		Me.grpOutputChar.Size = New System.Drawing.Size(353, 124)
		Me.grpOutputChar.TextIdent = "OutputString"
		Me.grpOutputChar.TitleColor = System.Drawing.Color.Black
		Me.grpOutputChar.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.grpOutputChar.TitleText = "文字出力"
		Me.grpOutputChar.TransparentBackground = False
		'
		'LabelEx14
		'
		Me.LabelEx14.DataIdent = ""
		Me.LabelEx14.DataType = FZ_CustomControl.DATATYPE.None
		Me.LabelEx14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.LabelEx14.Location = New System.Drawing.Point(16, 67)
		Me.LabelEx14.Name = "LabelEx14"
		Me.LabelEx14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.LabelEx14.RefreshWindow = Nothing
		Me.LabelEx14.Size = New System.Drawing.Size(156, 18)
		Me.LabelEx14.StopChangeEvent = True
		Me.LabelEx14.TabIndex = 9
		Me.LabelEx14.Text = "出力先  : "
		Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEx14.TextIdent = "OutputDevice"
		Me.LabelEx14.TransparentBackground = True
		Me.LabelEx14.UnitNo = -1
		'
		'rdoOutputDevice1
		'
		Me.rdoOutputDevice1.DataIdent = "outputDevice"
		Me.rdoOutputDevice1.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoOutputDevice1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoOutputDevice1.Location = New System.Drawing.Point(202, 88)
		Me.rdoOutputDevice1.Name = "rdoOutputDevice1"
		Me.rdoOutputDevice1.RefreshWindow = Nothing
		Me.rdoOutputDevice1.Size = New System.Drawing.Size(115, 21)
		Me.rdoOutputDevice1.TabIndex = 4
		Me.rdoOutputDevice1.Text = "イーサネット"
		Me.rdoOutputDevice1.TextIdent = "DEV_LAN"
		Me.rdoOutputDevice1.TransparentBackground = True
		Me.rdoOutputDevice1.UnitNo = -1
		Me.rdoOutputDevice1.Value = 1
		'
		'rdoOutputDevice0
		'
		Me.rdoOutputDevice0.DataIdent = "outputDevice"
		Me.rdoOutputDevice0.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoOutputDevice0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoOutputDevice0.Location = New System.Drawing.Point(57, 88)
		Me.rdoOutputDevice0.Name = "rdoOutputDevice0"
		Me.rdoOutputDevice0.RefreshWindow = Nothing
		Me.rdoOutputDevice0.Size = New System.Drawing.Size(236, 21)
		Me.rdoOutputDevice0.TabIndex = 3
		Me.rdoOutputDevice0.Text = "RS-232C/RS422"
		Me.rdoOutputDevice0.TextIdent = "DEV_SERI"
		Me.rdoOutputDevice0.TransparentBackground = True
		Me.rdoOutputDevice0.UnitNo = -1
		Me.rdoOutputDevice0.Value = 0
		'
		'chkOutputFlag
		'
		Me.chkOutputFlag.DataIdent = "outputFlag"
		Me.chkOutputFlag.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.chkOutputFlag.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.chkOutputFlag.Location = New System.Drawing.Point(16, 29)
		Me.chkOutputFlag.Name = "chkOutputFlag"
		Me.chkOutputFlag.RefreshWindow = Nothing
		Me.chkOutputFlag.Size = New System.Drawing.Size(156, 18)
		Me.chkOutputFlag.TabIndex = 1
		Me.chkOutputFlag.Text = "文字出力"
		Me.chkOutputFlag.TextIdent = "OutputString"
		Me.chkOutputFlag.UnitNo = -1
		Me.chkOutputFlag.ValueOff = 0
		Me.chkOutputFlag.ValueOn = 1
		'
		'grpOverallJudge
		'
		Me.grpOverallJudge.Controls.Add(Me.RadioButtonEx1)
		Me.grpOverallJudge.Controls.Add(Me.rdoOverallJudge0)
		Me.grpOverallJudge.FrameColor = System.Drawing.Color.RoyalBlue
		Me.grpOverallJudge.FrameWidth = 2
		Me.grpOverallJudge.Location = New System.Drawing.Point(13, 15)
		Me.grpOverallJudge.Name = "grpOverallJudge"
		Me.grpOverallJudge.Size = New System.Drawing.Size(353, 74)
		Me.grpOverallJudge.TextIdent = "OverAllJudge"
		Me.grpOverallJudge.TitleColor = System.Drawing.Color.Black
		Me.grpOverallJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.grpOverallJudge.TitleText = "総合判定反映"
		Me.grpOverallJudge.TransparentBackground = False
		'
		'RadioButtonEx1
		'
		Me.RadioButtonEx1.DataIdent = "overallJudge"
		Me.RadioButtonEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.RadioButtonEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.RadioButtonEx1.Location = New System.Drawing.Point(199, 34)
		Me.RadioButtonEx1.Name = "RadioButtonEx1"
		Me.RadioButtonEx1.RefreshWindow = Nothing
		Me.RadioButtonEx1.Size = New System.Drawing.Size(115, 21)
		Me.RadioButtonEx1.TabIndex = 2
		Me.RadioButtonEx1.Text = "しない"
		Me.RadioButtonEx1.TextIdent = "DoNot"
		Me.RadioButtonEx1.TransparentBackground = True
		Me.RadioButtonEx1.UnitNo = -1
		Me.RadioButtonEx1.Value = 1
		'
		'rdoOverallJudge0
		'
		Me.rdoOverallJudge0.DataIdent = "overallJudge"
		Me.rdoOverallJudge0.DataType = FZ_CustomControl.DATATYPE.UnitData
		Me.rdoOverallJudge0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
		Me.rdoOverallJudge0.Location = New System.Drawing.Point(15, 34)
		Me.rdoOverallJudge0.Name = "rdoOverallJudge0"
		Me.rdoOverallJudge0.RefreshWindow = Nothing
		Me.rdoOverallJudge0.Size = New System.Drawing.Size(115, 21)
		Me.rdoOverallJudge0.TabIndex = 1
		Me.rdoOverallJudge0.Text = "する"
		Me.rdoOverallJudge0.TextIdent = "Do"
		Me.rdoOverallJudge0.TransparentBackground = True
		Me.rdoOverallJudge0.UnitNo = -1
		Me.rdoOverallJudge0.Value = 0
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
		Me.tabMenuDic.ResumeLayout(False)
		Me.grpDicUnitSetting.ResumeLayout(False)
		Me.grpDicUnit.ResumeLayout(False)
		Me.tabMenuArea.ResumeLayout(False)
		Me.TabPagePara.ResumeLayout(False)
		Me.grpJudge.ResumeLayout(False)
		Me.grpMeasMode.ResumeLayout(False)
		Me.pnLDirect.ResumeLayout(False)
		Me.pnlMethod.ResumeLayout(False)
		Me.TabPageOutput.ResumeLayout(False)
		Me.grpOutputChar.ResumeLayout(False)
		Me.grpOverallJudge.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
