Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tabMenu7 = New System.Windows.Forms.TabPage
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.coorsetColorArea = New FZ_CustomControl.CoordinateSetControl
        Me.tabMenu5 = New System.Windows.Forms.TabPage
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.grpJudgeCond = New FZ_CustomControl.GroupPanel
        Me.lmtLabelNum = New FZ_CustomControl.LimitBox
        Me.lblMeasLabelNum = New FZ_CustomControl.LabelEx
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
        Me.limArea = New FZ_CustomControl.LimitBox
        Me.lblMeasArea = New FZ_CustomControl.LabelEx
        Me.lmtGravityX = New FZ_CustomControl.LimitBox
        Me.lmtGravityY = New FZ_CustomControl.LimitBox
        Me.lblMeasY = New FZ_CustomControl.LabelEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.lblMeasX = New FZ_CustomControl.LabelEx
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.grpMessurePara = New FZ_CustomControl.GroupPanel
        Me.chkTrimming = New FZ_CustomControl.CheckBoxEx
        Me.chkFillingUpHoles = New FZ_CustomControl.CheckBoxEx
        Me.cmbSortCondition = New FZ_CustomControl.ComboBoxEx
        Me.lmtLabelArea = New FZ_CustomControl.LimitBox
        Me.lblAreaCond = New FZ_CustomControl.LabelEx
        Me.lblSort = New FZ_CustomControl.LabelEx
        Me.numLabelNo = New FZ_CustomControl.NumericBox
        Me.lblNumber = New FZ_CustomControl.LabelEx
        Me.tabMenu4 = New System.Windows.Forms.TabPage
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.numRefArea = New FZ_CustomControl.NumericBox
        Me.lblReferenceArea = New FZ_CustomControl.LabelEx
        Me.stdsetColorArea = New FZ_CustomControl.StandardSet
        Me.lblReferencePos = New FZ_CustomControl.LabelEx
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.figsetColorArea = New FZ_CustomControl.FigureSetControl
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.grpDispSet = New FZ_CustomControl.GroupPanel
        Me.chkExtractImage = New FZ_CustomControl.CheckBoxEx
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.grpTwovalue = New FZ_CustomControl.GroupPanel
        Me.limTwoValLevel = New FZ_CustomControl.GrayExtractControl
        Me.btnAutoSetting = New FZ_CustomControl.ImageButton
        Me.chkTwoReverse = New FZ_CustomControl.CheckBoxEx
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.cmbImageKind = New FZ_CustomControl.ComboBoxEx
        Me.lblImageKind = New FZ_CustomControl.LabelEx
        Me.grpColorSelectHSV = New FZ_CustomControl.GroupPanel
        Me.btnClear = New FZ_CustomControl.ImageButton
        Me.cmbBackground = New FZ_CustomControl.ComboBoxEx
        Me.chkOrNot = New FZ_CustomControl.CheckBoxEx
        Me.lblBackGround = New FZ_CustomControl.LabelEx
        Me.CheckBoxEx9 = New FZ_CustomControl.CheckBoxEx
        Me.chkAutomatic = New FZ_CustomControl.CheckBoxEx
        Me.colextColorArea = New FZ_CustomControl.ColorExtractControl
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.chkColorSelect = New FZ_CustomControl.CheckBoxEx
        Me.color7 = New FZ_CustomControl.GroupPanel
        Me.color5 = New FZ_CustomControl.GroupPanel
        Me.color3 = New FZ_CustomControl.GroupPanel
        Me.color1 = New FZ_CustomControl.GroupPanel
        Me.CheckBoxEx5 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx6 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx7 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx8 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx4 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx3 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx2 = New FZ_CustomControl.CheckBoxEx
        Me.color0 = New FZ_CustomControl.GroupPanel
        Me.CheckBoxEx1 = New FZ_CustomControl.CheckBoxEx
        Me.color6 = New FZ_CustomControl.GroupPanel
        Me.color4 = New FZ_CustomControl.GroupPanel
        Me.color2 = New FZ_CustomControl.GroupPanel
        Me.rdArea7 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea6 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea5 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea4 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea3 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea2 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea1 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea0 = New FZ_CustomControl.RadioButtonEx
        Me.btnDispAllTab = New FZ_CustomControl.ImageButton
        Me.btnMonoColor = New FZ_CustomControl.ImageButton
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu7.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.tabMenu5.SuspendLayout()
        Me.grpJudgeCond.SuspendLayout()
        Me.grpMessurePara.SuspendLayout()
        Me.tabMenu4.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.grpDispSet.SuspendLayout()
        Me.grpTwovalue.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.grpColorSelectHSV.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.tcNormal.SuspendLayout()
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
        'tabMenu7
        '
        Me.tabMenu7.Controls.Add(Me.grpTotalJudge)
        Me.tabMenu7.Controls.Add(Me.coorsetColorArea)
        Me.tabMenu7.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu7.Name = "tabMenu7"
        Me.tabMenu7.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu7.Tag = ""
        Me.tabMenu7.Text = "出力パラメータ"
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
        Me.rdoUndo.Size = New System.Drawing.Size(71, 18)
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
        Me.rdoDo.Size = New System.Drawing.Size(52, 18)
        Me.rdoDo.TabIndex = 20
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'coorsetColorArea
        '
        Me.coorsetColorArea.CalibrationMode = 0
        Me.coorsetColorArea.CalibrationModeSupport = False
        Me.coorsetColorArea.CoordinateData = 0
        Me.coorsetColorArea.DataIdent = ""
        Me.coorsetColorArea.DataIdentCalibrationMode = "calibration"
        Me.coorsetColorArea.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetColorArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetColorArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetColorArea.Location = New System.Drawing.Point(13, 15)
        Me.coorsetColorArea.Name = "coorsetColorArea"
        Me.coorsetColorArea.RefreshWindow = Nothing
        Me.coorsetColorArea.ScrollMode = 0
        Me.coorsetColorArea.ScrollModeSupport = False
        Me.coorsetColorArea.Size = New System.Drawing.Size(341, 145)
        Me.coorsetColorArea.StopChangeEvent = True
        Me.coorsetColorArea.TabIndex = 14
        Me.coorsetColorArea.TextIdent = ""
        Me.coorsetColorArea.TransparentBackground = True
        Me.coorsetColorArea.UnitNo = -1
        '
        'tabMenu5
        '
        Me.tabMenu5.Controls.Add(Me.btnMeassure)
        Me.tabMenu5.Controls.Add(Me.lblMeassurement)
        Me.tabMenu5.Controls.Add(Me.grpJudgeCond)
        Me.tabMenu5.Controls.Add(Me.grpMessurePara)
        Me.tabMenu5.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu5.Name = "tabMenu5"
        Me.tabMenu5.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu5.Tag = ""
        Me.tabMenu5.Text = "計測パラメータ"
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
        Me.btnMeassure.Location = New System.Drawing.Point(248, 377)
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
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 384)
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
        'grpJudgeCond
        '
        Me.grpJudgeCond.Controls.Add(Me.lmtLabelNum)
        Me.grpJudgeCond.Controls.Add(Me.lblMeasLabelNum)
        Me.grpJudgeCond.Controls.Add(Me.LabelEx8)
        Me.grpJudgeCond.Controls.Add(Me.limArea)
        Me.grpJudgeCond.Controls.Add(Me.lblMeasArea)
        Me.grpJudgeCond.Controls.Add(Me.lmtGravityX)
        Me.grpJudgeCond.Controls.Add(Me.lmtGravityY)
        Me.grpJudgeCond.Controls.Add(Me.lblMeasY)
        Me.grpJudgeCond.Controls.Add(Me.LabelEx6)
        Me.grpJudgeCond.Controls.Add(Me.lblMeasX)
        Me.grpJudgeCond.Controls.Add(Me.LabelEx4)
        Me.grpJudgeCond.Controls.Add(Me.LabelEx1)
        Me.grpJudgeCond.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeCond.FrameWidth = 2
        Me.grpJudgeCond.Location = New System.Drawing.Point(13, 408)
        Me.grpJudgeCond.Name = "grpJudgeCond"
        Me.grpJudgeCond.Size = New System.Drawing.Size(341, 228)
        Me.grpJudgeCond.TextIdent = ""
        Me.grpJudgeCond.TitleColor = System.Drawing.Color.Black
        Me.grpJudgeCond.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudgeCond.TitleText = "判定条件"
        Me.grpJudgeCond.TransparentBackground = False
        '
        'lmtLabelNum
        '
        Me.lmtLabelNum.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtLabelNum.BackColor = System.Drawing.SystemColors.Window
        Me.lmtLabelNum.DataIdent = ""
        Me.lmtLabelNum.DataIdentLow = "lowerLabel"
        Me.lmtLabelNum.DataIdentUpp = "upperLabel"
        Me.lmtLabelNum.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtLabelNum.DecimalDigits = 0
        Me.lmtLabelNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lmtLabelNum.Location = New System.Drawing.Point(72, 47)
        Me.lmtLabelNum.LowValue = 0
        Me.lmtLabelNum.MaxValue = 2500
        Me.lmtLabelNum.MinValue = 0
        Me.lmtLabelNum.Name = "lmtLabelNum"
        Me.lmtLabelNum.RefreshWindow = Nothing
        Me.lmtLabelNum.Size = New System.Drawing.Size(257, 20)
        Me.lmtLabelNum.StopChangeEvent = True
        Me.lmtLabelNum.TabIndex = 10
        Me.lmtLabelNum.Text = "LimitBox1"
        Me.lmtLabelNum.TextIdent = ""
        Me.lmtLabelNum.TransparentBackground = True
        Me.lmtLabelNum.UnitNo = -1
        Me.lmtLabelNum.UppValue = 2500
        '
        'lblMeasLabelNum
        '
        Me.lblMeasLabelNum.DataIdent = "numOfLabels"
        Me.lblMeasLabelNum.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblMeasLabelNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasLabelNum.Location = New System.Drawing.Point(93, 26)
        Me.lblMeasLabelNum.Name = "lblMeasLabelNum"
        Me.lblMeasLabelNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasLabelNum.RefreshWindow = Nothing
        Me.lblMeasLabelNum.Size = New System.Drawing.Size(120, 16)
        Me.lblMeasLabelNum.StopChangeEvent = True
        Me.lblMeasLabelNum.TabIndex = 11
        Me.lblMeasLabelNum.Text = "-9999999.999"
        Me.lblMeasLabelNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasLabelNum.TextIdent = ""
        Me.lblMeasLabelNum.TransparentBackground = True
        Me.lblMeasLabelNum.UnitNo = -1
        '
        'LabelEx8
        '
        Me.LabelEx8.DataIdent = ""
        Me.LabelEx8.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx8.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(72, 16)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 9
        Me.LabelEx8.Text = "ラベル数:"
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = ""
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
        '
        'limArea
        '
        Me.limArea.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limArea.BackColor = System.Drawing.SystemColors.Window
        Me.limArea.DataIdent = ""
        Me.limArea.DataIdentLow = "lowerArea"
        Me.limArea.DataIdentUpp = "upperArea"
        Me.limArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limArea.DecimalDigits = 4
        Me.limArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limArea.Location = New System.Drawing.Point(72, 96)
        Me.limArea.LowValue = 0
        Me.limArea.MaxValue = 999999999.9999
        Me.limArea.MinValue = 0
        Me.limArea.Name = "limArea"
        Me.limArea.RefreshWindow = Nothing
        Me.limArea.Size = New System.Drawing.Size(257, 20)
        Me.limArea.StopChangeEvent = True
        Me.limArea.TabIndex = 1
        Me.limArea.Text = "LimitBox1"
        Me.limArea.TextIdent = ""
        Me.limArea.TransparentBackground = True
        Me.limArea.UnitNo = -1
        Me.limArea.UppValue = 999999999.9999
        '
        'lblMeasArea
        '
        Me.lblMeasArea.DataIdent = "area"
        Me.lblMeasArea.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasArea.Location = New System.Drawing.Point(93, 76)
        Me.lblMeasArea.Name = "lblMeasArea"
        Me.lblMeasArea.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasArea.RefreshWindow = Nothing
        Me.lblMeasArea.Size = New System.Drawing.Size(232, 16)
        Me.lblMeasArea.StopChangeEvent = True
        Me.lblMeasArea.TabIndex = 2
        Me.lblMeasArea.Text = "999999999.9999"
        Me.lblMeasArea.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasArea.TextIdent = ""
        Me.lblMeasArea.TransparentBackground = True
        Me.lblMeasArea.UnitNo = -1
        '
        'lmtGravityX
        '
        Me.lmtGravityX.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtGravityX.BackColor = System.Drawing.SystemColors.Window
        Me.lmtGravityX.DataIdent = ""
        Me.lmtGravityX.DataIdentLow = "lowerGravityX"
        Me.lmtGravityX.DataIdentUpp = "upperGravityX"
        Me.lmtGravityX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtGravityX.DecimalDigits = 4
        Me.lmtGravityX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lmtGravityX.Location = New System.Drawing.Point(72, 146)
        Me.lmtGravityX.LowValue = -99999.999899999993
        Me.lmtGravityX.MaxValue = 99999.999899999993
        Me.lmtGravityX.MinValue = -99999.999899999993
        Me.lmtGravityX.Name = "lmtGravityX"
        Me.lmtGravityX.RefreshWindow = Nothing
        Me.lmtGravityX.Size = New System.Drawing.Size(257, 20)
        Me.lmtGravityX.StopChangeEvent = True
        Me.lmtGravityX.TabIndex = 4
        Me.lmtGravityX.Text = "LimitBox1"
        Me.lmtGravityX.TextIdent = ""
        Me.lmtGravityX.TransparentBackground = True
        Me.lmtGravityX.UnitNo = -1
        Me.lmtGravityX.UppValue = 99999.999899999993
        '
        'lmtGravityY
        '
        Me.lmtGravityY.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtGravityY.BackColor = System.Drawing.SystemColors.Window
        Me.lmtGravityY.DataIdent = ""
        Me.lmtGravityY.DataIdentLow = "lowerGravityY"
        Me.lmtGravityY.DataIdentUpp = "upperGravityY"
        Me.lmtGravityY.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtGravityY.DecimalDigits = 4
        Me.lmtGravityY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lmtGravityY.Location = New System.Drawing.Point(72, 195)
        Me.lmtGravityY.LowValue = -99999.999899999993
        Me.lmtGravityY.MaxValue = 99999.999899999993
        Me.lmtGravityY.MinValue = -99999.999899999993
        Me.lmtGravityY.Name = "lmtGravityY"
        Me.lmtGravityY.RefreshWindow = Nothing
        Me.lmtGravityY.Size = New System.Drawing.Size(257, 20)
        Me.lmtGravityY.StopChangeEvent = True
        Me.lmtGravityY.TabIndex = 7
        Me.lmtGravityY.Text = "LimitBox2"
        Me.lmtGravityY.TextIdent = ""
        Me.lmtGravityY.TransparentBackground = True
        Me.lmtGravityY.UnitNo = -1
        Me.lmtGravityY.UppValue = 99999.999899999993
        '
        'lblMeasY
        '
        Me.lblMeasY.DataIdent = "gravityY"
        Me.lblMeasY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasY.Location = New System.Drawing.Point(93, 173)
        Me.lblMeasY.Name = "lblMeasY"
        Me.lblMeasY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasY.RefreshWindow = Nothing
        Me.lblMeasY.Size = New System.Drawing.Size(232, 16)
        Me.lblMeasY.StopChangeEvent = True
        Me.lblMeasY.TabIndex = 8
        Me.lblMeasY.Text = "-9999999.999"
        Me.lblMeasY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasY.TextIdent = ""
        Me.lblMeasY.TransparentBackground = True
        Me.lblMeasY.UnitNo = -1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(9, 173)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(78, 16)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 6
        Me.LabelEx6.Text = "重心Y:"
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx6.TextIdent = ""
        Me.LabelEx6.TransparentBackground = True
        Me.LabelEx6.UnitNo = -1
        '
        'lblMeasX
        '
        Me.lblMeasX.DataIdent = "gravityX"
        Me.lblMeasX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasX.Location = New System.Drawing.Point(93, 125)
        Me.lblMeasX.Name = "lblMeasX"
        Me.lblMeasX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasX.RefreshWindow = Nothing
        Me.lblMeasX.Size = New System.Drawing.Size(232, 16)
        Me.lblMeasX.StopChangeEvent = True
        Me.lblMeasX.TabIndex = 5
        Me.lblMeasX.Text = "-9999999.999"
        Me.lblMeasX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasX.TextIdent = ""
        Me.lblMeasX.TransparentBackground = True
        Me.lblMeasX.UnitNo = -1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 125)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(78, 16)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 3
        Me.LabelEx4.Text = "重心X:"
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(9, 76)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(70, 16)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 0
        Me.LabelEx1.Text = "面積:"
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'grpMessurePara
        '
        Me.grpMessurePara.Controls.Add(Me.chkTrimming)
        Me.grpMessurePara.Controls.Add(Me.chkFillingUpHoles)
        Me.grpMessurePara.Controls.Add(Me.cmbSortCondition)
        Me.grpMessurePara.Controls.Add(Me.lmtLabelArea)
        Me.grpMessurePara.Controls.Add(Me.lblAreaCond)
        Me.grpMessurePara.Controls.Add(Me.lblSort)
        Me.grpMessurePara.Controls.Add(Me.numLabelNo)
        Me.grpMessurePara.Controls.Add(Me.lblNumber)
        Me.grpMessurePara.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMessurePara.FrameWidth = 2
        Me.grpMessurePara.Location = New System.Drawing.Point(13, 15)
        Me.grpMessurePara.Name = "grpMessurePara"
        Me.grpMessurePara.Size = New System.Drawing.Size(341, 216)
        Me.grpMessurePara.TextIdent = ""
        Me.grpMessurePara.TitleColor = System.Drawing.Color.Black
        Me.grpMessurePara.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpMessurePara.TitleText = "ラベリング条件"
        Me.grpMessurePara.TransparentBackground = False
        '
        'chkTrimming
        '
        Me.chkTrimming.DataIdent = "trimming"
        Me.chkTrimming.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkTrimming.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkTrimming.Location = New System.Drawing.Point(9, 55)
        Me.chkTrimming.Name = "chkTrimming"
        Me.chkTrimming.RefreshWindow = Nothing
        Me.chkTrimming.Size = New System.Drawing.Size(143, 18)
        Me.chkTrimming.TabIndex = 57
        Me.chkTrimming.Text = "画像切出し"
        Me.chkTrimming.TextIdent = ""
        Me.chkTrimming.UnitNo = -1
        Me.chkTrimming.ValueOff = 0
        Me.chkTrimming.ValueOn = 1
        '
        'chkFillingUpHoles
        '
        Me.chkFillingUpHoles.DataIdent = "fillingUpHoles"
        Me.chkFillingUpHoles.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkFillingUpHoles.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkFillingUpHoles.Location = New System.Drawing.Point(9, 26)
        Me.chkFillingUpHoles.Name = "chkFillingUpHoles"
        Me.chkFillingUpHoles.RefreshWindow = Nothing
        Me.chkFillingUpHoles.Size = New System.Drawing.Size(143, 18)
        Me.chkFillingUpHoles.TabIndex = 58
        Me.chkFillingUpHoles.Text = "穴埋め処理"
        Me.chkFillingUpHoles.TextIdent = ""
        Me.chkFillingUpHoles.UnitNo = -1
        Me.chkFillingUpHoles.ValueOff = 0
        Me.chkFillingUpHoles.ValueOn = 1
        '
        'cmbSortCondition
        '
        Me.cmbSortCondition.DataIdent = "sortCondition"
        Me.cmbSortCondition.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbSortCondition.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbSortCondition.Location = New System.Drawing.Point(193, 142)
        Me.cmbSortCondition.Name = "cmbSortCondition"
        Me.cmbSortCondition.RefreshWindow = Nothing
        Me.cmbSortCondition.Size = New System.Drawing.Size(132, 20)
        Me.cmbSortCondition.TabIndex = 18
        Me.cmbSortCondition.UnitNo = -1
        '
        'lmtLabelArea
        '
        Me.lmtLabelArea.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.lmtLabelArea.BackColor = System.Drawing.SystemColors.Window
        Me.lmtLabelArea.DataIdent = ""
        Me.lmtLabelArea.DataIdentLow = "lowerLabelArea"
        Me.lmtLabelArea.DataIdentUpp = "upperLabelArea"
        Me.lmtLabelArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lmtLabelArea.DecimalDigits = 0
        Me.lmtLabelArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lmtLabelArea.Location = New System.Drawing.Point(69, 111)
        Me.lmtLabelArea.LowValue = 0
        Me.lmtLabelArea.MaxValue = 999999999.0
        Me.lmtLabelArea.MinValue = 0
        Me.lmtLabelArea.Name = "lmtLabelArea"
        Me.lmtLabelArea.RefreshWindow = Nothing
        Me.lmtLabelArea.Size = New System.Drawing.Size(257, 20)
        Me.lmtLabelArea.StopChangeEvent = True
        Me.lmtLabelArea.TabIndex = 8
        Me.lmtLabelArea.Text = "LimitBox1"
        Me.lmtLabelArea.TextIdent = ""
        Me.lmtLabelArea.TransparentBackground = True
        Me.lmtLabelArea.UnitNo = -1
        Me.lmtLabelArea.UppValue = 999999999.0
        '
        'lblAreaCond
        '
        Me.lblAreaCond.DataIdent = ""
        Me.lblAreaCond.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAreaCond.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAreaCond.Location = New System.Drawing.Point(9, 89)
        Me.lblAreaCond.Name = "lblAreaCond"
        Me.lblAreaCond.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAreaCond.RefreshWindow = Nothing
        Me.lblAreaCond.Size = New System.Drawing.Size(316, 16)
        Me.lblAreaCond.StopChangeEvent = True
        Me.lblAreaCond.TabIndex = 6
        Me.lblAreaCond.Text = "対象面積範囲 : "
        Me.lblAreaCond.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAreaCond.TextIdent = ""
        Me.lblAreaCond.TransparentBackground = True
        Me.lblAreaCond.UnitNo = -1
        '
        'lblSort
        '
        Me.lblSort.DataIdent = ""
        Me.lblSort.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSort.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSort.Location = New System.Drawing.Point(9, 146)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSort.RefreshWindow = Nothing
        Me.lblSort.Size = New System.Drawing.Size(186, 16)
        Me.lblSort.StopChangeEvent = True
        Me.lblSort.TabIndex = 5
        Me.lblSort.Text = "ソート方法 : "
        Me.lblSort.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSort.TextIdent = ""
        Me.lblSort.TransparentBackground = True
        Me.lblSort.UnitNo = -1
        '
        'numLabelNo
        '
        Me.numLabelNo.BackColor = System.Drawing.SystemColors.Window
        Me.numLabelNo.DataIdent = "labelNo"
        Me.numLabelNo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numLabelNo.DecimalDigits = 0
        Me.numLabelNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numLabelNo.Location = New System.Drawing.Point(243, 174)
        Me.numLabelNo.MaxValue = 2499
        Me.numLabelNo.Measurement = 0
        Me.numLabelNo.MinValue = 0
        Me.numLabelNo.Name = "numLabelNo"
        Me.numLabelNo.RefreshWindow = Nothing
        Me.numLabelNo.Size = New System.Drawing.Size(82, 20)
        Me.numLabelNo.StopChangeEvent = True
        Me.numLabelNo.TabIndex = 4
        Me.numLabelNo.TextIdent = ""
        Me.numLabelNo.TransparentBackground = False
        Me.numLabelNo.UnitNo = -1
        Me.numLabelNo.Value = 0
        '
        'lblNumber
        '
        Me.lblNumber.DataIdent = ""
        Me.lblNumber.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNumber.Location = New System.Drawing.Point(9, 180)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNumber.RefreshWindow = Nothing
        Me.lblNumber.Size = New System.Drawing.Size(228, 16)
        Me.lblNumber.StopChangeEvent = True
        Me.lblNumber.TabIndex = 3
        Me.lblNumber.Text = "ラベル番号:"
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNumber.TextIdent = ""
        Me.lblNumber.TransparentBackground = True
        Me.lblNumber.UnitNo = -1
        '
        'tabMenu4
        '
        Me.tabMenu4.Controls.Add(Me.GroupPanel2)
        Me.tabMenu4.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu4.Name = "tabMenu4"
        Me.tabMenu4.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu4.Tag = ""
        Me.tabMenu4.Text = "基準位置"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.numRefArea)
        Me.GroupPanel2.Controls.Add(Me.lblReferenceArea)
        Me.GroupPanel2.Controls.Add(Me.stdsetColorArea)
        Me.GroupPanel2.Controls.Add(Me.lblReferencePos)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 2
        Me.GroupPanel2.Location = New System.Drawing.Point(13, 15)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(341, 170)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = "基準座標設定"
        Me.GroupPanel2.TransparentBackground = False
        '
        'numRefArea
        '
        Me.numRefArea.BackColor = System.Drawing.SystemColors.Window
        Me.numRefArea.DataIdent = "referenceArea"
        Me.numRefArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numRefArea.DecimalDigits = 0
        Me.numRefArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numRefArea.Location = New System.Drawing.Point(203, 31)
        Me.numRefArea.MaxValue = 999999999.0
        Me.numRefArea.Measurement = 0
        Me.numRefArea.MinValue = 0
        Me.numRefArea.Name = "numRefArea"
        Me.numRefArea.RefreshWindow = Nothing
        Me.numRefArea.Size = New System.Drawing.Size(120, 20)
        Me.numRefArea.StopChangeEvent = True
        Me.numRefArea.TabIndex = 3
        Me.numRefArea.TextIdent = ""
        Me.numRefArea.TransparentBackground = False
        Me.numRefArea.UnitNo = -1
        Me.numRefArea.Value = 0
        '
        'lblReferenceArea
        '
        Me.lblReferenceArea.DataIdent = ""
        Me.lblReferenceArea.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblReferenceArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblReferenceArea.Location = New System.Drawing.Point(9, 35)
        Me.lblReferenceArea.Name = "lblReferenceArea"
        Me.lblReferenceArea.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblReferenceArea.RefreshWindow = Nothing
        Me.lblReferenceArea.Size = New System.Drawing.Size(179, 22)
        Me.lblReferenceArea.StopChangeEvent = True
        Me.lblReferenceArea.TabIndex = 2
        Me.lblReferenceArea.Text = "基準面積"
        Me.lblReferenceArea.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblReferenceArea.TextIdent = ""
        Me.lblReferenceArea.TransparentBackground = True
        Me.lblReferenceArea.UnitNo = -1
        '
        'stdsetColorArea
        '
        Me.stdsetColorArea.DataIdent = ""
        Me.stdsetColorArea.DataIdentPosX = "referencePosX"
        Me.stdsetColorArea.DataIdentPosY = "referencePosY"
        Me.stdsetColorArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.stdsetColorArea.DecimalDigits = 0
        Me.stdsetColorArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.stdsetColorArea.ImageWindow = Nothing
        Me.stdsetColorArea.Interval = 100
        Me.stdsetColorArea.Location = New System.Drawing.Point(103, 63)
        Me.stdsetColorArea.MaxX = 639.0!
        Me.stdsetColorArea.MaxY = 479.0!
        Me.stdsetColorArea.MinX = 0
        Me.stdsetColorArea.MinY = 0
        Me.stdsetColorArea.Name = "stdsetColorArea"
        Me.stdsetColorArea.Position = New System.Drawing.Point(320, 240)
        Me.stdsetColorArea.PositionX = 320
        Me.stdsetColorArea.PositionY = 240
        Me.stdsetColorArea.PushChange = 1
        Me.stdsetColorArea.PushMargin = 500
        Me.stdsetColorArea.RefreshWindow = Nothing
        Me.stdsetColorArea.Size = New System.Drawing.Size(220, 90)
        Me.stdsetColorArea.StopChangeEvent = False
        Me.stdsetColorArea.TabIndex = 1
        Me.stdsetColorArea.Text = "StandardSet1"
        Me.stdsetColorArea.TextIdent = ""
        Me.stdsetColorArea.TransparentBackground = True
        Me.stdsetColorArea.UnitNo = -1
        '
        'lblReferencePos
        '
        Me.lblReferencePos.DataIdent = ""
        Me.lblReferencePos.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblReferencePos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblReferencePos.Location = New System.Drawing.Point(9, 101)
        Me.lblReferencePos.Name = "lblReferencePos"
        Me.lblReferencePos.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblReferencePos.RefreshWindow = Nothing
        Me.lblReferencePos.Size = New System.Drawing.Size(96, 21)
        Me.lblReferencePos.StopChangeEvent = True
        Me.lblReferencePos.TabIndex = 0
        Me.lblReferencePos.Text = "基準位置"
        Me.lblReferencePos.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblReferencePos.TextIdent = ""
        Me.lblReferencePos.TransparentBackground = True
        Me.lblReferencePos.UnitNo = -1
        '
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.figsetColorArea)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu3.Tag = ""
        Me.tabMenu3.Text = "領域設定"
        '
        'figsetColorArea
        '
        Me.figsetColorArea.CautionMessage = "図形登録してください"
        Me.figsetColorArea.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetColorArea.CircleMode = 0
        Me.figsetColorArea.DataIdent = ""
        Me.figsetColorArea.DataIdentNum_Figure = 0
        Me.figsetColorArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetColorArea.DeleteDisable = False
        Me.figsetColorArea.FigureKind = 0
        Me.figsetColorArea.FigureMax = 1
        Me.figsetColorArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetColorArea.ImageWindow = Nothing
        Me.figsetColorArea.LineArrowMode = False
        Me.figsetColorArea.Location = New System.Drawing.Point(13, 15)
        Me.figsetColorArea.Name = "figsetColorArea"
        Me.figsetColorArea.NotOnlyFigureEnabled = False
        Me.figsetColorArea.OrNotEnabled = True
        Me.figsetColorArea.RefreshWindow = Nothing
        Me.figsetColorArea.SelectedIndex = 0
        Me.figsetColorArea.Size = New System.Drawing.Size(320, 420)
        Me.figsetColorArea.StopChangeEvent = True
        Me.figsetColorArea.TabIndex = 0
        Me.figsetColorArea.TextIdent = ""
        Me.figsetColorArea.TransparentBackground = True
        Me.figsetColorArea.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.grpDispSet)
        Me.tabMenu2.Controls.Add(Me.grpTwovalue)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Tag = "MONO"
        Me.tabMenu2.Text = "2値化"
        '
        'grpDispSet
        '
        Me.grpDispSet.Controls.Add(Me.chkExtractImage)
        Me.grpDispSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispSet.FrameWidth = 2
        Me.grpDispSet.Location = New System.Drawing.Point(13, 381)
        Me.grpDispSet.Name = "grpDispSet"
        Me.grpDispSet.Size = New System.Drawing.Size(341, 74)
        Me.grpDispSet.TextIdent = ""
        Me.grpDispSet.TitleColor = System.Drawing.Color.Black
        Me.grpDispSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispSet.TitleText = "表示設定"
        Me.grpDispSet.TransparentBackground = False
        '
        'chkExtractImage
        '
        Me.chkExtractImage.DataIdent = "extractImage"
        Me.chkExtractImage.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkExtractImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkExtractImage.Location = New System.Drawing.Point(15, 33)
        Me.chkExtractImage.Name = "chkExtractImage"
        Me.chkExtractImage.RefreshWindow = Me.imgMain
        Me.chkExtractImage.Size = New System.Drawing.Size(127, 18)
        Me.chkExtractImage.TabIndex = 5
        Me.chkExtractImage.Text = "抽出画像表示"
        Me.chkExtractImage.TextIdent = ""
        Me.chkExtractImage.UnitNo = -1
        Me.chkExtractImage.ValueOff = 0
        Me.chkExtractImage.ValueOn = 1
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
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
        'grpTwovalue
        '
        Me.grpTwovalue.Controls.Add(Me.limTwoValLevel)
        Me.grpTwovalue.Controls.Add(Me.btnAutoSetting)
        Me.grpTwovalue.Controls.Add(Me.chkTwoReverse)
        Me.grpTwovalue.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTwovalue.FrameWidth = 2
        Me.grpTwovalue.Location = New System.Drawing.Point(13, 15)
        Me.grpTwovalue.Name = "grpTwovalue"
        Me.grpTwovalue.Size = New System.Drawing.Size(341, 360)
        Me.grpTwovalue.TextIdent = ""
        Me.grpTwovalue.TitleColor = System.Drawing.Color.Black
        Me.grpTwovalue.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTwovalue.TitleText = "2値化設定"
        Me.grpTwovalue.TransparentBackground = False
        '
        'limTwoValLevel
        '
        Me.limTwoValLevel.DataIdent = ""
        Me.limTwoValLevel.DataIdentLow = "lowerBinary"
        Me.limTwoValLevel.DataIdentUpp = "upperBinary"
        Me.limTwoValLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limTwoValLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limTwoValLevel.Location = New System.Drawing.Point(76, 28)
        Me.limTwoValLevel.LowValue = 0
        Me.limTwoValLevel.MaxLevel = 255
        Me.limTwoValLevel.Name = "limTwoValLevel"
        Me.limTwoValLevel.RefreshWindow = Me.imgMain
        Me.limTwoValLevel.Size = New System.Drawing.Size(235, 227)
        Me.limTwoValLevel.StopChangeEvent = True
        Me.limTwoValLevel.TabIndex = 1
        Me.limTwoValLevel.TextIdent = ""
        Me.limTwoValLevel.TransparentBackground = True
        Me.limTwoValLevel.UnitNo = -1
        Me.limTwoValLevel.UppValue = 255
        '
        'btnAutoSetting
        '
        Me.btnAutoSetting.BorderColor = System.Drawing.Color.Empty
        Me.btnAutoSetting.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAutoSetting.DataIdent = ""
        Me.btnAutoSetting.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAutoSetting.DropDownMenu = Nothing
        Me.btnAutoSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnAutoSetting.Icon = Nothing
        Me.btnAutoSetting.IconDisabled = Nothing
        Me.btnAutoSetting.ImageDisabled = Nothing
        Me.btnAutoSetting.ImageEnabledOFF = Nothing
        Me.btnAutoSetting.ImageEnabledON = Nothing
        Me.btnAutoSetting.Location = New System.Drawing.Point(231, 270)
        Me.btnAutoSetting.Name = "btnAutoSetting"
        Me.btnAutoSetting.RefreshWindow = Nothing
        Me.btnAutoSetting.Size = New System.Drawing.Size(80, 40)
        Me.btnAutoSetting.StopChangeEvent = True
        Me.btnAutoSetting.TabIndex = 12
        Me.btnAutoSetting.Text = "自動設定"
        Me.btnAutoSetting.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAutoSetting.TextIdent = ""
        Me.btnAutoSetting.TransparentBackground = False
        Me.btnAutoSetting.UnitNo = -1
        '
        'chkTwoReverse
        '
        Me.chkTwoReverse.DataIdent = "areaInv"
        Me.chkTwoReverse.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkTwoReverse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkTwoReverse.Location = New System.Drawing.Point(9, 325)
        Me.chkTwoReverse.Name = "chkTwoReverse"
        Me.chkTwoReverse.RefreshWindow = Nothing
        Me.chkTwoReverse.Size = New System.Drawing.Size(82, 18)
        Me.chkTwoReverse.TabIndex = 19
        Me.chkTwoReverse.Text = "2値反転 "
        Me.chkTwoReverse.TextIdent = ""
        Me.chkTwoReverse.UnitNo = -1
        Me.chkTwoReverse.ValueOff = 0
        Me.chkTwoReverse.ValueOn = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.GroupPanel3)
        Me.tabMenu1.Controls.Add(Me.grpColorSelectHSV)
        Me.tabMenu1.Controls.Add(Me.GroupPanel1)
        Me.tabMenu1.Controls.Add(Me.btnDispAllTab)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.btnMonoColor)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Tag = "COLOR"
        Me.tabMenu1.Text = "色指定"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.cmbImageKind)
        Me.GroupPanel3.Controls.Add(Me.lblImageKind)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 2
        Me.GroupPanel3.Location = New System.Drawing.Point(13, 560)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(341, 62)
        Me.GroupPanel3.TextIdent = "DispSet"
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = "Display setting"
        Me.GroupPanel3.TransparentBackground = False
        '
        'cmbImageKind
        '
        Me.cmbImageKind.DataIdent = "imageKind"
        Me.cmbImageKind.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbImageKind.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbImageKind.Items.AddRange(New Object() {"##MeasureImage", "##ExtractImage", "##ExtractImage_Select", "##ExtractImage_Bin"})
        Me.cmbImageKind.Location = New System.Drawing.Point(148, 27)
        Me.cmbImageKind.Name = "cmbImageKind"
        Me.cmbImageKind.RefreshWindow = Me.imgMain
        Me.cmbImageKind.Size = New System.Drawing.Size(171, 20)
        Me.cmbImageKind.TabIndex = 4
        Me.cmbImageKind.UnitNo = -1
        '
        'lblImageKind
        '
        Me.lblImageKind.DataIdent = ""
        Me.lblImageKind.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageKind.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblImageKind.Location = New System.Drawing.Point(19, 31)
        Me.lblImageKind.Name = "lblImageKind"
        Me.lblImageKind.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageKind.RefreshWindow = Nothing
        Me.lblImageKind.Size = New System.Drawing.Size(117, 18)
        Me.lblImageKind.StopChangeEvent = True
        Me.lblImageKind.TabIndex = 1
        Me.lblImageKind.Text = "画像種類 :"
        Me.lblImageKind.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageKind.TextIdent = "ImageKind"
        Me.lblImageKind.TransparentBackground = True
        Me.lblImageKind.UnitNo = -1
        '
        'grpColorSelectHSV
        '
        Me.grpColorSelectHSV.Controls.Add(Me.btnClear)
        Me.grpColorSelectHSV.Controls.Add(Me.cmbBackground)
        Me.grpColorSelectHSV.Controls.Add(Me.chkOrNot)
        Me.grpColorSelectHSV.Controls.Add(Me.lblBackGround)
        Me.grpColorSelectHSV.Controls.Add(Me.CheckBoxEx9)
        Me.grpColorSelectHSV.Controls.Add(Me.chkAutomatic)
        Me.grpColorSelectHSV.Controls.Add(Me.colextColorArea)
        Me.grpColorSelectHSV.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpColorSelectHSV.FrameWidth = 2
        Me.grpColorSelectHSV.Location = New System.Drawing.Point(13, 162)
        Me.grpColorSelectHSV.Name = "grpColorSelectHSV"
        Me.grpColorSelectHSV.Size = New System.Drawing.Size(341, 392)
        Me.grpColorSelectHSV.TextIdent = "colorSpSetting"
        Me.grpColorSelectHSV.TitleColor = System.Drawing.Color.Black
        Me.grpColorSelectHSV.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpColorSelectHSV.TitleText = "Color specification setting"
        Me.grpColorSelectHSV.TransparentBackground = False
        '
        'btnClear
        '
        Me.btnClear.BorderColor = System.Drawing.Color.Empty
        Me.btnClear.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnClear.DataIdent = ""
        Me.btnClear.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnClear.DropDownMenu = Nothing
        Me.btnClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnClear.Icon = Nothing
        Me.btnClear.IconDisabled = Nothing
        Me.btnClear.ImageDisabled = Nothing
        Me.btnClear.ImageEnabledOFF = Nothing
        Me.btnClear.ImageEnabledON = Nothing
        Me.btnClear.Location = New System.Drawing.Point(224, 314)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.RefreshWindow = Nothing
        Me.btnClear.Size = New System.Drawing.Size(83, 24)
        Me.btnClear.StopChangeEvent = True
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "クリア"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClear.TextIdent = "btnClear"
        Me.btnClear.TransparentBackground = False
        Me.btnClear.UnitNo = -1
        '
        'cmbBackground
        '
        Me.cmbBackground.DataIdent = "backGround0"
        Me.cmbBackground.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbBackground.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbBackground.Items.AddRange(New Object() {"##LabelBlack", "##LabelWhite", "##LabelRed", "##LabelGreen", "##LabelBlue"})
        Me.cmbBackground.Location = New System.Drawing.Point(148, 362)
        Me.cmbBackground.Name = "cmbBackground"
        Me.cmbBackground.RefreshWindow = Me.imgMain
        Me.cmbBackground.Size = New System.Drawing.Size(171, 20)
        Me.cmbBackground.TabIndex = 23
        Me.cmbBackground.UnitNo = -1
        '
        'chkOrNot
        '
        Me.chkOrNot.DataIdent = "ornot0"
        Me.chkOrNot.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkOrNot.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkOrNot.Location = New System.Drawing.Point(19, 340)
        Me.chkOrNot.Name = "chkOrNot"
        Me.chkOrNot.RefreshWindow = Me.imgMain
        Me.chkOrNot.Size = New System.Drawing.Size(170, 18)
        Me.chkOrNot.TabIndex = 20
        Me.chkOrNot.Text = "この色範囲を除外する"
        Me.chkOrNot.TextIdent = "Not"
        Me.chkOrNot.UnitNo = -1
        Me.chkOrNot.ValueOff = 0
        Me.chkOrNot.ValueOn = 1
        '
        'lblBackGround
        '
        Me.lblBackGround.DataIdent = ""
        Me.lblBackGround.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblBackGround.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBackGround.Location = New System.Drawing.Point(19, 366)
        Me.lblBackGround.Name = "lblBackGround"
        Me.lblBackGround.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblBackGround.RefreshWindow = Nothing
        Me.lblBackGround.Size = New System.Drawing.Size(123, 18)
        Me.lblBackGround.StopChangeEvent = True
        Me.lblBackGround.TabIndex = 21
        Me.lblBackGround.Text = "背景色 :"
        Me.lblBackGround.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblBackGround.TextIdent = "lblBackGround"
        Me.lblBackGround.TransparentBackground = True
        Me.lblBackGround.UnitNo = -1
        '
        'CheckBoxEx9
        '
        Me.CheckBoxEx9.DataIdent = "areaInv"
        Me.CheckBoxEx9.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx9.Location = New System.Drawing.Point(194, 25)
        Me.CheckBoxEx9.Name = "CheckBoxEx9"
        Me.CheckBoxEx9.RefreshWindow = Me.imgMain
        Me.CheckBoxEx9.Size = New System.Drawing.Size(110, 18)
        Me.CheckBoxEx9.TabIndex = 18
        Me.CheckBoxEx9.Text = "Color inv."
        Me.CheckBoxEx9.TextIdent = "Areainv"
        Me.CheckBoxEx9.UnitNo = -1
        Me.CheckBoxEx9.ValueOff = 0
        Me.CheckBoxEx9.ValueOn = 1
        '
        'chkAutomatic
        '
        Me.chkAutomatic.DataIdent = ""
        Me.chkAutomatic.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkAutomatic.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAutomatic.Location = New System.Drawing.Point(19, 25)
        Me.chkAutomatic.Name = "chkAutomatic"
        Me.chkAutomatic.RefreshWindow = Nothing
        Me.chkAutomatic.Size = New System.Drawing.Size(110, 18)
        Me.chkAutomatic.TabIndex = 18
        Me.chkAutomatic.Text = "Automatic"
        Me.chkAutomatic.TextIdent = "AutoSet"
        Me.chkAutomatic.UnitNo = -1
        Me.chkAutomatic.ValueOff = 0
        Me.chkAutomatic.ValueOn = 1
        '
        'colextColorArea
        '
        Me.colextColorArea.AutoSetting = False
        Me.colextColorArea.BackColor = System.Drawing.SystemColors.ControlDark
        Me.colextColorArea.DataIdent = "tempPixelColor"
        Me.colextColorArea.DataIdent_HLow = "lowerH0"
        Me.colextColorArea.DataIdent_HUpp = "upperH0"
        Me.colextColorArea.DataIdent_SLow = "lowerS0"
        Me.colextColorArea.DataIdent_SUpp = "upperS0"
        Me.colextColorArea.DataIdent_VLow = "lowerV0"
        Me.colextColorArea.DataIdent_VUpp = "upperV0"
        Me.colextColorArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.colextColorArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.colextColorArea.GetColorMode = FZ_CustomControl.ColorMode.HSV
        Me.colextColorArea.H_Low = 0
        Me.colextColorArea.H_Upp = 359
        Me.colextColorArea.ImageWindow = Me.imgMain
        Me.colextColorArea.Location = New System.Drawing.Point(19, 46)
        Me.colextColorArea.Name = "colextColorArea"
        Me.colextColorArea.RefreshWindow = Nothing
        Me.colextColorArea.S_Low = 0
        Me.colextColorArea.S_Upp = 255
        Me.colextColorArea.Size = New System.Drawing.Size(300, 280)
        Me.colextColorArea.StopChangeEvent = False
        Me.colextColorArea.TabIndex = 6
        Me.colextColorArea.TextIdent = ""
        Me.colextColorArea.TransparentBackground = True
        Me.colextColorArea.UnitNo = -1
        Me.colextColorArea.V_Low = 0
        Me.colextColorArea.V_Upp = 255
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.chkColorSelect)
        Me.GroupPanel1.Controls.Add(Me.color7)
        Me.GroupPanel1.Controls.Add(Me.color5)
        Me.GroupPanel1.Controls.Add(Me.color3)
        Me.GroupPanel1.Controls.Add(Me.color1)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxEx5)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxEx6)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxEx7)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxEx8)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxEx4)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxEx3)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxEx2)
        Me.GroupPanel1.Controls.Add(Me.color0)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxEx1)
        Me.GroupPanel1.Controls.Add(Me.color6)
        Me.GroupPanel1.Controls.Add(Me.color4)
        Me.GroupPanel1.Controls.Add(Me.color2)
        Me.GroupPanel1.Controls.Add(Me.rdArea7)
        Me.GroupPanel1.Controls.Add(Me.rdArea6)
        Me.GroupPanel1.Controls.Add(Me.rdArea5)
        Me.GroupPanel1.Controls.Add(Me.rdArea4)
        Me.GroupPanel1.Controls.Add(Me.rdArea3)
        Me.GroupPanel1.Controls.Add(Me.rdArea2)
        Me.GroupPanel1.Controls.Add(Me.rdArea1)
        Me.GroupPanel1.Controls.Add(Me.rdArea0)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(13, 15)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(341, 141)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = "　　設定範囲複数選択"
        Me.GroupPanel1.TransparentBackground = False
        '
        'chkColorSelect
        '
        Me.chkColorSelect.DataIdent = "multiSelect"
        Me.chkColorSelect.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkColorSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkColorSelect.Location = New System.Drawing.Point(8, 2)
        Me.chkColorSelect.Name = "chkColorSelect"
        Me.chkColorSelect.RefreshWindow = Me.imgMain
        Me.chkColorSelect.Size = New System.Drawing.Size(23, 18)
        Me.chkColorSelect.TabIndex = 37
        Me.chkColorSelect.TextIdent = ""
        Me.chkColorSelect.UnitNo = -1
        Me.chkColorSelect.ValueOff = 0
        Me.chkColorSelect.ValueOn = 1
        '
        'color7
        '
        Me.color7.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color7.FrameWidth = 20
        Me.color7.Location = New System.Drawing.Point(302, 106)
        Me.color7.Name = "color7"
        Me.color7.Size = New System.Drawing.Size(21, 21)
        Me.color7.TextIdent = ""
        Me.color7.TitleColor = System.Drawing.Color.Black
        Me.color7.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color7.TitleText = ""
        Me.color7.TransparentBackground = True
        '
        'color5
        '
        Me.color5.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color5.FrameWidth = 20
        Me.color5.Location = New System.Drawing.Point(302, 79)
        Me.color5.Name = "color5"
        Me.color5.Size = New System.Drawing.Size(21, 21)
        Me.color5.TextIdent = ""
        Me.color5.TitleColor = System.Drawing.Color.Black
        Me.color5.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color5.TitleText = ""
        Me.color5.TransparentBackground = True
        '
        'color3
        '
        Me.color3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color3.FrameWidth = 20
        Me.color3.Location = New System.Drawing.Point(302, 52)
        Me.color3.Name = "color3"
        Me.color3.Size = New System.Drawing.Size(21, 21)
        Me.color3.TextIdent = ""
        Me.color3.TitleColor = System.Drawing.Color.Black
        Me.color3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color3.TitleText = ""
        Me.color3.TransparentBackground = True
        '
        'color1
        '
        Me.color1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color1.FrameWidth = 20
        Me.color1.Location = New System.Drawing.Point(302, 25)
        Me.color1.Name = "color1"
        Me.color1.Size = New System.Drawing.Size(21, 21)
        Me.color1.TextIdent = ""
        Me.color1.TitleColor = System.Drawing.Color.Black
        Me.color1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color1.TitleText = ""
        Me.color1.TransparentBackground = False
        '
        'CheckBoxEx5
        '
        Me.CheckBoxEx5.DataIdent = "flag7"
        Me.CheckBoxEx5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx5.Location = New System.Drawing.Point(279, 106)
        Me.CheckBoxEx5.Name = "CheckBoxEx5"
        Me.CheckBoxEx5.RefreshWindow = Me.imgMain
        Me.CheckBoxEx5.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx5.TabIndex = 31
        Me.CheckBoxEx5.TextIdent = ""
        Me.CheckBoxEx5.UnitNo = -1
        Me.CheckBoxEx5.ValueOff = 0
        Me.CheckBoxEx5.ValueOn = 1
        '
        'CheckBoxEx6
        '
        Me.CheckBoxEx6.DataIdent = "flag5"
        Me.CheckBoxEx6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx6.Location = New System.Drawing.Point(279, 79)
        Me.CheckBoxEx6.Name = "CheckBoxEx6"
        Me.CheckBoxEx6.RefreshWindow = Me.imgMain
        Me.CheckBoxEx6.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx6.TabIndex = 30
        Me.CheckBoxEx6.TextIdent = ""
        Me.CheckBoxEx6.UnitNo = -1
        Me.CheckBoxEx6.ValueOff = 0
        Me.CheckBoxEx6.ValueOn = 1
        '
        'CheckBoxEx7
        '
        Me.CheckBoxEx7.DataIdent = "flag3"
        Me.CheckBoxEx7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx7.Location = New System.Drawing.Point(279, 52)
        Me.CheckBoxEx7.Name = "CheckBoxEx7"
        Me.CheckBoxEx7.RefreshWindow = Me.imgMain
        Me.CheckBoxEx7.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx7.TabIndex = 29
        Me.CheckBoxEx7.TextIdent = ""
        Me.CheckBoxEx7.UnitNo = -1
        Me.CheckBoxEx7.ValueOff = 0
        Me.CheckBoxEx7.ValueOn = 1
        '
        'CheckBoxEx8
        '
        Me.CheckBoxEx8.DataIdent = "flag1"
        Me.CheckBoxEx8.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx8.Location = New System.Drawing.Point(279, 25)
        Me.CheckBoxEx8.Name = "CheckBoxEx8"
        Me.CheckBoxEx8.RefreshWindow = Me.imgMain
        Me.CheckBoxEx8.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx8.TabIndex = 28
        Me.CheckBoxEx8.TextIdent = ""
        Me.CheckBoxEx8.UnitNo = -1
        Me.CheckBoxEx8.ValueOff = 0
        Me.CheckBoxEx8.ValueOn = 1
        '
        'CheckBoxEx4
        '
        Me.CheckBoxEx4.DataIdent = "flag6"
        Me.CheckBoxEx4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx4.Location = New System.Drawing.Point(117, 106)
        Me.CheckBoxEx4.Name = "CheckBoxEx4"
        Me.CheckBoxEx4.RefreshWindow = Me.imgMain
        Me.CheckBoxEx4.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx4.TabIndex = 27
        Me.CheckBoxEx4.TextIdent = ""
        Me.CheckBoxEx4.UnitNo = -1
        Me.CheckBoxEx4.ValueOff = 0
        Me.CheckBoxEx4.ValueOn = 1
        '
        'CheckBoxEx3
        '
        Me.CheckBoxEx3.DataIdent = "flag4"
        Me.CheckBoxEx3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx3.Location = New System.Drawing.Point(117, 79)
        Me.CheckBoxEx3.Name = "CheckBoxEx3"
        Me.CheckBoxEx3.RefreshWindow = Me.imgMain
        Me.CheckBoxEx3.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx3.TabIndex = 26
        Me.CheckBoxEx3.TextIdent = ""
        Me.CheckBoxEx3.UnitNo = -1
        Me.CheckBoxEx3.ValueOff = 0
        Me.CheckBoxEx3.ValueOn = 1
        '
        'CheckBoxEx2
        '
        Me.CheckBoxEx2.DataIdent = "flag2"
        Me.CheckBoxEx2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx2.Location = New System.Drawing.Point(117, 52)
        Me.CheckBoxEx2.Name = "CheckBoxEx2"
        Me.CheckBoxEx2.RefreshWindow = Me.imgMain
        Me.CheckBoxEx2.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx2.TabIndex = 25
        Me.CheckBoxEx2.TextIdent = ""
        Me.CheckBoxEx2.UnitNo = -1
        Me.CheckBoxEx2.ValueOff = 0
        Me.CheckBoxEx2.ValueOn = 1
        '
        'color0
        '
        Me.color0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.color0.FrameColor = System.Drawing.Color.Lavender
        Me.color0.FrameWidth = 20
        Me.color0.Location = New System.Drawing.Point(142, 25)
        Me.color0.Name = "color0"
        Me.color0.Size = New System.Drawing.Size(21, 21)
        Me.color0.TextIdent = ""
        Me.color0.TitleColor = System.Drawing.Color.Black
        Me.color0.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color0.TitleText = ""
        Me.color0.TransparentBackground = False
        '
        'CheckBoxEx1
        '
        Me.CheckBoxEx1.DataIdent = "flag0"
        Me.CheckBoxEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx1.Location = New System.Drawing.Point(117, 25)
        Me.CheckBoxEx1.Name = "CheckBoxEx1"
        Me.CheckBoxEx1.RefreshWindow = Me.imgMain
        Me.CheckBoxEx1.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx1.TabIndex = 24
        Me.CheckBoxEx1.TextIdent = ""
        Me.CheckBoxEx1.UnitNo = -1
        Me.CheckBoxEx1.ValueOff = 0
        Me.CheckBoxEx1.ValueOn = 1
        '
        'color6
        '
        Me.color6.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color6.FrameWidth = 20
        Me.color6.Location = New System.Drawing.Point(142, 106)
        Me.color6.Name = "color6"
        Me.color6.Size = New System.Drawing.Size(21, 21)
        Me.color6.TextIdent = ""
        Me.color6.TitleColor = System.Drawing.Color.Black
        Me.color6.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color6.TitleText = ""
        Me.color6.TransparentBackground = True
        '
        'color4
        '
        Me.color4.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color4.FrameWidth = 20
        Me.color4.Location = New System.Drawing.Point(142, 79)
        Me.color4.Name = "color4"
        Me.color4.Size = New System.Drawing.Size(21, 21)
        Me.color4.TextIdent = ""
        Me.color4.TitleColor = System.Drawing.Color.Black
        Me.color4.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color4.TitleText = ""
        Me.color4.TransparentBackground = True
        '
        'color2
        '
        Me.color2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color2.FrameWidth = 20
        Me.color2.Location = New System.Drawing.Point(142, 52)
        Me.color2.Name = "color2"
        Me.color2.Size = New System.Drawing.Size(21, 21)
        Me.color2.TextIdent = ""
        Me.color2.TitleColor = System.Drawing.Color.Black
        Me.color2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color2.TitleText = ""
        Me.color2.TransparentBackground = True
        '
        'rdArea7
        '
        Me.rdArea7.DataIdent = "colorSetArea"
        Me.rdArea7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea7.Location = New System.Drawing.Point(182, 106)
        Me.rdArea7.Name = "rdArea7"
        Me.rdArea7.RefreshWindow = Me.imgMain
        Me.rdArea7.Size = New System.Drawing.Size(125, 21)
        Me.rdArea7.TabIndex = 19
        Me.rdArea7.TabStop = False
        Me.rdArea7.Text = "色抽出範囲7"
        Me.rdArea7.TextIdent = "ExtractColor7"
        Me.rdArea7.TransparentBackground = True
        Me.rdArea7.UnitNo = -1
        Me.rdArea7.Value = 7
        '
        'rdArea6
        '
        Me.rdArea6.DataIdent = "colorSetArea"
        Me.rdArea6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea6.Location = New System.Drawing.Point(19, 106)
        Me.rdArea6.Name = "rdArea6"
        Me.rdArea6.RefreshWindow = Me.imgMain
        Me.rdArea6.Size = New System.Drawing.Size(125, 21)
        Me.rdArea6.TabIndex = 18
        Me.rdArea6.TabStop = False
        Me.rdArea6.Text = "色抽出範囲6"
        Me.rdArea6.TextIdent = "ExtractColor6"
        Me.rdArea6.TransparentBackground = True
        Me.rdArea6.UnitNo = -1
        Me.rdArea6.Value = 6
        '
        'rdArea5
        '
        Me.rdArea5.DataIdent = "colorSetArea"
        Me.rdArea5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea5.Location = New System.Drawing.Point(182, 79)
        Me.rdArea5.Name = "rdArea5"
        Me.rdArea5.RefreshWindow = Me.imgMain
        Me.rdArea5.Size = New System.Drawing.Size(125, 21)
        Me.rdArea5.TabIndex = 17
        Me.rdArea5.TabStop = False
        Me.rdArea5.Text = "色抽出範囲5"
        Me.rdArea5.TextIdent = "ExtractColor5"
        Me.rdArea5.TransparentBackground = True
        Me.rdArea5.UnitNo = -1
        Me.rdArea5.Value = 5
        '
        'rdArea4
        '
        Me.rdArea4.DataIdent = "colorSetArea"
        Me.rdArea4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea4.Location = New System.Drawing.Point(19, 79)
        Me.rdArea4.Name = "rdArea4"
        Me.rdArea4.RefreshWindow = Me.imgMain
        Me.rdArea4.Size = New System.Drawing.Size(125, 21)
        Me.rdArea4.TabIndex = 16
        Me.rdArea4.TabStop = False
        Me.rdArea4.Text = "色抽出範囲4"
        Me.rdArea4.TextIdent = "ExtractColor4"
        Me.rdArea4.TransparentBackground = True
        Me.rdArea4.UnitNo = -1
        Me.rdArea4.Value = 4
        '
        'rdArea3
        '
        Me.rdArea3.DataIdent = "colorSetArea"
        Me.rdArea3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea3.Location = New System.Drawing.Point(182, 52)
        Me.rdArea3.Name = "rdArea3"
        Me.rdArea3.RefreshWindow = Me.imgMain
        Me.rdArea3.Size = New System.Drawing.Size(125, 21)
        Me.rdArea3.TabIndex = 15
        Me.rdArea3.TabStop = False
        Me.rdArea3.Text = "色抽出範囲3"
        Me.rdArea3.TextIdent = "ExtractColor3"
        Me.rdArea3.TransparentBackground = True
        Me.rdArea3.UnitNo = -1
        Me.rdArea3.Value = 3
        '
        'rdArea2
        '
        Me.rdArea2.DataIdent = "colorSetArea"
        Me.rdArea2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea2.Location = New System.Drawing.Point(19, 52)
        Me.rdArea2.Name = "rdArea2"
        Me.rdArea2.RefreshWindow = Me.imgMain
        Me.rdArea2.Size = New System.Drawing.Size(125, 21)
        Me.rdArea2.TabIndex = 14
        Me.rdArea2.TabStop = False
        Me.rdArea2.Text = "色抽出範囲2"
        Me.rdArea2.TextIdent = "ExtractColor2"
        Me.rdArea2.TransparentBackground = True
        Me.rdArea2.UnitNo = -1
        Me.rdArea2.Value = 2
        '
        'rdArea1
        '
        Me.rdArea1.DataIdent = "colorSetArea"
        Me.rdArea1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea1.Location = New System.Drawing.Point(182, 25)
        Me.rdArea1.Name = "rdArea1"
        Me.rdArea1.RefreshWindow = Me.imgMain
        Me.rdArea1.Size = New System.Drawing.Size(125, 21)
        Me.rdArea1.TabIndex = 13
        Me.rdArea1.TabStop = False
        Me.rdArea1.Text = "色抽出範囲1"
        Me.rdArea1.TextIdent = "ExtractColor1"
        Me.rdArea1.TransparentBackground = True
        Me.rdArea1.UnitNo = -1
        Me.rdArea1.Value = 1
        '
        'rdArea0
        '
        Me.rdArea0.Checked = True
        Me.rdArea0.DataIdent = "colorSetArea"
        Me.rdArea0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea0.Location = New System.Drawing.Point(19, 25)
        Me.rdArea0.Name = "rdArea0"
        Me.rdArea0.RefreshWindow = Me.imgMain
        Me.rdArea0.Size = New System.Drawing.Size(125, 21)
        Me.rdArea0.TabIndex = 12
        Me.rdArea0.Text = "色抽出範囲0"
        Me.rdArea0.TextIdent = "ExtractColor0"
        Me.rdArea0.TransparentBackground = True
        Me.rdArea0.UnitNo = -1
        Me.rdArea0.Value = 0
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
        Me.btnDispAllTab.Location = New System.Drawing.Point(588, 659)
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
        Me.btnMonoColor.Location = New System.Drawing.Point(462, 659)
        Me.btnMonoColor.Name = "btnMonoColor"
        Me.btnMonoColor.RefreshWindow = Nothing
        Me.btnMonoColor.Size = New System.Drawing.Size(120, 40)
        Me.btnMonoColor.StopChangeEvent = True
        Me.btnMonoColor.TabIndex = 7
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
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabMenu1)
        Me.tcNormal.Controls.Add(Me.tabMenu2)
        Me.tcNormal.Controls.Add(Me.tabMenu3)
        Me.tcNormal.Controls.Add(Me.tabMenu4)
        Me.tcNormal.Controls.Add(Me.tabMenu5)
        Me.tcNormal.Controls.Add(Me.tabMenu7)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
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
        Me.tabMenu7.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.tabMenu5.ResumeLayout(False)
        Me.grpJudgeCond.ResumeLayout(False)
        Me.grpMessurePara.ResumeLayout(False)
        Me.tabMenu4.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.grpDispSet.ResumeLayout(False)
        Me.grpTwovalue.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.grpColorSelectHSV.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.tcNormal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
