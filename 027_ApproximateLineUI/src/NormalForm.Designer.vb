Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.grpFunction = New FZ_CustomControl.GroupPanel
        Me.rdoDistance = New FZ_CustomControl.RadioButtonEx
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.rdoCrossAngle = New FZ_CustomControl.RadioButtonEx
        Me.rdoLine = New FZ_CustomControl.RadioButtonEx
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.grpParamLine = New FZ_CustomControl.GroupPanel
        Me.grpMethod = New FZ_CustomControl.GroupPanel
        Me.rdoUnit = New FZ_CustomControl.RadioButtonEx
        Me.rdoCalc = New FZ_CustomControl.RadioButtonEx
        Me.grpNoiseCancel = New FZ_CustomControl.GroupPanel
        Me.rdoDoNot = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.lblMethod = New FZ_CustomControl.LabelEx
        Me.valPoints = New FZ_CustomControl.ValueSetControl
        Me.lblPoints = New FZ_CustomControl.LabelEx
        Me.calY7 = New FZ_CustomControl.CalculationBox
        Me.calX7 = New FZ_CustomControl.CalculationBox
        Me.calY6 = New FZ_CustomControl.CalculationBox
        Me.calX6 = New FZ_CustomControl.CalculationBox
        Me.calY5 = New FZ_CustomControl.CalculationBox
        Me.calX5 = New FZ_CustomControl.CalculationBox
        Me.calY4 = New FZ_CustomControl.CalculationBox
        Me.calX4 = New FZ_CustomControl.CalculationBox
        Me.calY3 = New FZ_CustomControl.CalculationBox
        Me.calX3 = New FZ_CustomControl.CalculationBox
        Me.calY2 = New FZ_CustomControl.CalculationBox
        Me.calX2 = New FZ_CustomControl.CalculationBox
        Me.calY1 = New FZ_CustomControl.CalculationBox
        Me.calX1 = New FZ_CustomControl.CalculationBox
        Me.calY0 = New FZ_CustomControl.CalculationBox
        Me.calX0 = New FZ_CustomControl.CalculationBox
        Me.lblY7 = New FZ_CustomControl.LabelEx
        Me.lblX7 = New FZ_CustomControl.LabelEx
        Me.lblP7 = New FZ_CustomControl.LabelEx
        Me.lblY6 = New FZ_CustomControl.LabelEx
        Me.lblX6 = New FZ_CustomControl.LabelEx
        Me.lblP6 = New FZ_CustomControl.LabelEx
        Me.lblY5 = New FZ_CustomControl.LabelEx
        Me.lblX5 = New FZ_CustomControl.LabelEx
        Me.lblP5 = New FZ_CustomControl.LabelEx
        Me.lblY4 = New FZ_CustomControl.LabelEx
        Me.lblX4 = New FZ_CustomControl.LabelEx
        Me.lblP4 = New FZ_CustomControl.LabelEx
        Me.lblY3 = New FZ_CustomControl.LabelEx
        Me.lblX3 = New FZ_CustomControl.LabelEx
        Me.lblP3 = New FZ_CustomControl.LabelEx
        Me.lblY2 = New FZ_CustomControl.LabelEx
        Me.lblX2 = New FZ_CustomControl.LabelEx
        Me.lblP2 = New FZ_CustomControl.LabelEx
        Me.lblY1 = New FZ_CustomControl.LabelEx
        Me.lblX1 = New FZ_CustomControl.LabelEx
        Me.lblP1 = New FZ_CustomControl.LabelEx
        Me.lblY0 = New FZ_CustomControl.LabelEx
        Me.lblX0 = New FZ_CustomControl.LabelEx
        Me.lblP0 = New FZ_CustomControl.LabelEx
        Me.lblNoiseCancel = New FZ_CustomControl.LabelEx
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.grpParamLine1 = New FZ_CustomControl.GroupPanel
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.rdoUnit1 = New FZ_CustomControl.RadioButtonEx
        Me.rdoCalc1 = New FZ_CustomControl.RadioButtonEx
        Me.grpNoiseCancel1 = New FZ_CustomControl.GroupPanel
        Me.rdoDoNot1 = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo1 = New FZ_CustomControl.RadioButtonEx
        Me.lblMethod1 = New FZ_CustomControl.LabelEx
        Me.valPoints1 = New FZ_CustomControl.ValueSetControl
        Me.lblPoints1 = New FZ_CustomControl.LabelEx
        Me.calY107 = New FZ_CustomControl.CalculationBox
        Me.calX107 = New FZ_CustomControl.CalculationBox
        Me.calY106 = New FZ_CustomControl.CalculationBox
        Me.calX106 = New FZ_CustomControl.CalculationBox
        Me.calY105 = New FZ_CustomControl.CalculationBox
        Me.calX105 = New FZ_CustomControl.CalculationBox
        Me.calY104 = New FZ_CustomControl.CalculationBox
        Me.calX104 = New FZ_CustomControl.CalculationBox
        Me.calY103 = New FZ_CustomControl.CalculationBox
        Me.calX103 = New FZ_CustomControl.CalculationBox
        Me.calY102 = New FZ_CustomControl.CalculationBox
        Me.calX102 = New FZ_CustomControl.CalculationBox
        Me.calY101 = New FZ_CustomControl.CalculationBox
        Me.calX101 = New FZ_CustomControl.CalculationBox
        Me.calY100 = New FZ_CustomControl.CalculationBox
        Me.calX100 = New FZ_CustomControl.CalculationBox
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.lblP107 = New FZ_CustomControl.LabelEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.lblP106 = New FZ_CustomControl.LabelEx
        Me.LabelEx9 = New FZ_CustomControl.LabelEx
        Me.LabelEx10 = New FZ_CustomControl.LabelEx
        Me.lblP105 = New FZ_CustomControl.LabelEx
        Me.LabelEx12 = New FZ_CustomControl.LabelEx
        Me.LabelEx13 = New FZ_CustomControl.LabelEx
        Me.lblP104 = New FZ_CustomControl.LabelEx
        Me.LabelEx15 = New FZ_CustomControl.LabelEx
        Me.LabelEx16 = New FZ_CustomControl.LabelEx
        Me.lblP103 = New FZ_CustomControl.LabelEx
        Me.LabelEx18 = New FZ_CustomControl.LabelEx
        Me.LabelEx19 = New FZ_CustomControl.LabelEx
        Me.lblP102 = New FZ_CustomControl.LabelEx
        Me.LabelEx21 = New FZ_CustomControl.LabelEx
        Me.LabelEx22 = New FZ_CustomControl.LabelEx
        Me.lblP101 = New FZ_CustomControl.LabelEx
        Me.LabelEx24 = New FZ_CustomControl.LabelEx
        Me.LabelEx25 = New FZ_CustomControl.LabelEx
        Me.lblP100 = New FZ_CustomControl.LabelEx
        Me.lblNoiseCancel1 = New FZ_CustomControl.LabelEx
        Me.tabMenu4 = New System.Windows.Forms.TabPage
        Me.grpParamPoint = New FZ_CustomControl.GroupPanel
        Me.calYP0 = New FZ_CustomControl.CalculationBox
        Me.calXP0 = New FZ_CustomControl.CalculationBox
        Me.LabelEx28 = New FZ_CustomControl.LabelEx
        Me.LabelEx29 = New FZ_CustomControl.LabelEx
        Me.tabMenu5 = New System.Windows.Forms.TabPage
        Me.coorsetpos = New FZ_CustomControl.CoordinateSetControl
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpFunction.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.grpParamLine.SuspendLayout()
        Me.grpMethod.SuspendLayout()
        Me.grpNoiseCancel.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.grpParamLine1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.grpNoiseCancel1.SuspendLayout()
        Me.tabMenu4.SuspendLayout()
        Me.grpParamPoint.SuspendLayout()
        Me.tabMenu5.SuspendLayout()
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
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.grpFunction)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "機能選択"
        '
        'grpFunction
        '
        Me.grpFunction.Controls.Add(Me.rdoDistance)
        Me.grpFunction.Controls.Add(Me.rdoCrossAngle)
        Me.grpFunction.Controls.Add(Me.rdoLine)
        Me.grpFunction.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpFunction.FrameWidth = 2
        Me.grpFunction.Location = New System.Drawing.Point(13, 15)
        Me.grpFunction.Name = "grpFunction"
        Me.grpFunction.Size = New System.Drawing.Size(345, 104)
        Me.grpFunction.TextIdent = "SelectFunction"
        Me.grpFunction.TitleColor = System.Drawing.Color.Black
        Me.grpFunction.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpFunction.TitleText = "機能選択"
        Me.grpFunction.TransparentBackground = False
        '
        'rdoDistance
        '
        Me.rdoDistance.DataIdent = "functionType"
        Me.rdoDistance.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDistance.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDistance.Location = New System.Drawing.Point(8, 75)
        Me.rdoDistance.Name = "rdoDistance"
        Me.rdoDistance.RefreshWindow = Me.imgMain
        Me.rdoDistance.Size = New System.Drawing.Size(330, 18)
        Me.rdoDistance.TabIndex = 2
        Me.rdoDistance.Text = "直線と点の距離を算出"
        Me.rdoDistance.TextIdent = "CalcDistance"
        Me.rdoDistance.TransparentBackground = True
        Me.rdoDistance.UnitNo = -1
        Me.rdoDistance.Value = 2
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
        Me.imgMain.TabIndex = 2
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100.0R
        '
        'rdoCrossAngle
        '
        Me.rdoCrossAngle.DataIdent = "functionType"
        Me.rdoCrossAngle.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCrossAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCrossAngle.Location = New System.Drawing.Point(8, 51)
        Me.rdoCrossAngle.Name = "rdoCrossAngle"
        Me.rdoCrossAngle.RefreshWindow = Me.imgMain
        Me.rdoCrossAngle.Size = New System.Drawing.Size(330, 18)
        Me.rdoCrossAngle.TabIndex = 1
        Me.rdoCrossAngle.Text = "２直線の交点と角度を算出"
        Me.rdoCrossAngle.TextIdent = "CalcCrossAngle"
        Me.rdoCrossAngle.TransparentBackground = True
        Me.rdoCrossAngle.UnitNo = -1
        Me.rdoCrossAngle.Value = 1
        '
        'rdoLine
        '
        Me.rdoLine.DataIdent = "functionType"
        Me.rdoLine.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoLine.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoLine.Location = New System.Drawing.Point(8, 27)
        Me.rdoLine.Name = "rdoLine"
        Me.rdoLine.RefreshWindow = Me.imgMain
        Me.rdoLine.Size = New System.Drawing.Size(330, 18)
        Me.rdoLine.TabIndex = 0
        Me.rdoLine.Text = "直線を算出"
        Me.rdoLine.TextIdent = "CalcLine"
        Me.rdoLine.TransparentBackground = True
        Me.rdoLine.UnitNo = -1
        Me.rdoLine.Value = 0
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
        Me.btnHelp.ImageDisabled = CType(resources.GetObject("btnHelp.ImageDisabled"), System.Drawing.Image)
        Me.btnHelp.ImageEnabledOFF = CType(resources.GetObject("btnHelp.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnHelp.ImageEnabledON = CType(resources.GetObject("btnHelp.ImageEnabledON"), System.Drawing.Image)
        Me.btnHelp.Location = New System.Drawing.Point(3, 659)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RefreshWindow = Nothing
        Me.btnHelp.Size = New System.Drawing.Size(80, 40)
        Me.btnHelp.StopChangeEvent = True
        Me.btnHelp.TabIndex = 7
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHelp.TextIdent = "Help"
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
        Me.btnCancel.ImageDisabled = CType(resources.GetObject("btnCancel.ImageDisabled"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledOFF = CType(resources.GetObject("btnCancel.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledON = CType(resources.GetObject("btnCancel.ImageEnabledON"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(287, 659)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = "Cancel"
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
        Me.btnOK.ImageDisabled = CType(resources.GetObject("btnOK.ImageDisabled"), System.Drawing.Image)
        Me.btnOK.ImageEnabledOFF = CType(resources.GetObject("btnOK.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnOK.ImageEnabledON = CType(resources.GetObject("btnOK.ImageEnabledON"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(201, 659)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 5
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
        Me.zoomMain.TabIndex = 3
        Me.zoomMain.TextIdent = ""
        Me.zoomMain.TransparentBackground = True
        Me.zoomMain.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.grpParamLine)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Text = "直線０"
        '
        'grpParamLine
        '
        Me.grpParamLine.Controls.Add(Me.grpMethod)
        Me.grpParamLine.Controls.Add(Me.grpNoiseCancel)
        Me.grpParamLine.Controls.Add(Me.lblMethod)
        Me.grpParamLine.Controls.Add(Me.valPoints)
        Me.grpParamLine.Controls.Add(Me.lblPoints)
        Me.grpParamLine.Controls.Add(Me.calY7)
        Me.grpParamLine.Controls.Add(Me.calX7)
        Me.grpParamLine.Controls.Add(Me.calY6)
        Me.grpParamLine.Controls.Add(Me.calX6)
        Me.grpParamLine.Controls.Add(Me.calY5)
        Me.grpParamLine.Controls.Add(Me.calX5)
        Me.grpParamLine.Controls.Add(Me.calY4)
        Me.grpParamLine.Controls.Add(Me.calX4)
        Me.grpParamLine.Controls.Add(Me.calY3)
        Me.grpParamLine.Controls.Add(Me.calX3)
        Me.grpParamLine.Controls.Add(Me.calY2)
        Me.grpParamLine.Controls.Add(Me.calX2)
        Me.grpParamLine.Controls.Add(Me.calY1)
        Me.grpParamLine.Controls.Add(Me.calX1)
        Me.grpParamLine.Controls.Add(Me.calY0)
        Me.grpParamLine.Controls.Add(Me.calX0)
        Me.grpParamLine.Controls.Add(Me.lblY7)
        Me.grpParamLine.Controls.Add(Me.lblX7)
        Me.grpParamLine.Controls.Add(Me.lblP7)
        Me.grpParamLine.Controls.Add(Me.lblY6)
        Me.grpParamLine.Controls.Add(Me.lblX6)
        Me.grpParamLine.Controls.Add(Me.lblP6)
        Me.grpParamLine.Controls.Add(Me.lblY5)
        Me.grpParamLine.Controls.Add(Me.lblX5)
        Me.grpParamLine.Controls.Add(Me.lblP5)
        Me.grpParamLine.Controls.Add(Me.lblY4)
        Me.grpParamLine.Controls.Add(Me.lblX4)
        Me.grpParamLine.Controls.Add(Me.lblP4)
        Me.grpParamLine.Controls.Add(Me.lblY3)
        Me.grpParamLine.Controls.Add(Me.lblX3)
        Me.grpParamLine.Controls.Add(Me.lblP3)
        Me.grpParamLine.Controls.Add(Me.lblY2)
        Me.grpParamLine.Controls.Add(Me.lblX2)
        Me.grpParamLine.Controls.Add(Me.lblP2)
        Me.grpParamLine.Controls.Add(Me.lblY1)
        Me.grpParamLine.Controls.Add(Me.lblX1)
        Me.grpParamLine.Controls.Add(Me.lblP1)
        Me.grpParamLine.Controls.Add(Me.lblY0)
        Me.grpParamLine.Controls.Add(Me.lblX0)
        Me.grpParamLine.Controls.Add(Me.lblP0)
        Me.grpParamLine.Controls.Add(Me.lblNoiseCancel)
        Me.grpParamLine.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParamLine.FrameWidth = 2
        Me.grpParamLine.Location = New System.Drawing.Point(13, 15)
        Me.grpParamLine.Name = "grpParamLine"
        Me.grpParamLine.Size = New System.Drawing.Size(345, 627)
        Me.grpParamLine.TextIdent = "Parameter"
        Me.grpParamLine.TitleColor = System.Drawing.Color.Black
        Me.grpParamLine.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParamLine.TitleText = "パラメータ"
        Me.grpParamLine.TransparentBackground = False
        '
        'grpMethod
        '
        Me.grpMethod.Controls.Add(Me.rdoUnit)
        Me.grpMethod.Controls.Add(Me.rdoCalc)
        Me.grpMethod.FrameColor = System.Drawing.SystemColors.Control
        Me.grpMethod.FrameWidth = 0
        Me.grpMethod.Location = New System.Drawing.Point(118, 49)
        Me.grpMethod.Name = "grpMethod"
        Me.grpMethod.Size = New System.Drawing.Size(215, 25)
        Me.grpMethod.TextIdent = ""
        Me.grpMethod.TitleColor = System.Drawing.Color.Black
        Me.grpMethod.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpMethod.TitleText = ""
        Me.grpMethod.TransparentBackground = True
        '
        'rdoUnit
        '
        Me.rdoUnit.DataIdent = "method0"
        Me.rdoUnit.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUnit.Location = New System.Drawing.Point(1, 4)
        Me.rdoUnit.Name = "rdoUnit"
        Me.rdoUnit.RefreshWindow = Me.imgMain
        Me.rdoUnit.Size = New System.Drawing.Size(106, 18)
        Me.rdoUnit.TabIndex = 50
        Me.rdoUnit.Text = "直近ユニット"
        Me.rdoUnit.TextIdent = ""
        Me.rdoUnit.TransparentBackground = True
        Me.rdoUnit.UnitNo = -1
        Me.rdoUnit.Value = 0
        '
        'rdoCalc
        '
        Me.rdoCalc.DataIdent = "method0"
        Me.rdoCalc.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCalc.Location = New System.Drawing.Point(110, 4)
        Me.rdoCalc.Name = "rdoCalc"
        Me.rdoCalc.RefreshWindow = Me.imgMain
        Me.rdoCalc.Size = New System.Drawing.Size(98, 18)
        Me.rdoCalc.TabIndex = 51
        Me.rdoCalc.Text = "演算式"
        Me.rdoCalc.TextIdent = ""
        Me.rdoCalc.TransparentBackground = True
        Me.rdoCalc.UnitNo = -1
        Me.rdoCalc.Value = 1
        '
        'grpNoiseCancel
        '
        Me.grpNoiseCancel.Controls.Add(Me.rdoDoNot)
        Me.grpNoiseCancel.Controls.Add(Me.rdoDo)
        Me.grpNoiseCancel.FrameColor = System.Drawing.SystemColors.Control
        Me.grpNoiseCancel.FrameWidth = 0
        Me.grpNoiseCancel.Location = New System.Drawing.Point(118, 20)
        Me.grpNoiseCancel.Name = "grpNoiseCancel"
        Me.grpNoiseCancel.Size = New System.Drawing.Size(215, 25)
        Me.grpNoiseCancel.TextIdent = ""
        Me.grpNoiseCancel.TitleColor = System.Drawing.Color.Black
        Me.grpNoiseCancel.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoiseCancel.TitleText = ""
        Me.grpNoiseCancel.TransparentBackground = True
        '
        'rdoDoNot
        '
        Me.rdoDoNot.DataIdent = "noiseCancel0"
        Me.rdoDoNot.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDoNot.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDoNot.Location = New System.Drawing.Point(1, 4)
        Me.rdoDoNot.Name = "rdoDoNot"
        Me.rdoDoNot.RefreshWindow = Me.imgMain
        Me.rdoDoNot.Size = New System.Drawing.Size(66, 18)
        Me.rdoDoNot.TabIndex = 47
        Me.rdoDoNot.Text = "しない"
        Me.rdoDoNot.TextIdent = ""
        Me.rdoDoNot.TransparentBackground = True
        Me.rdoDoNot.UnitNo = -1
        Me.rdoDoNot.Value = 0
        '
        'rdoDo
        '
        Me.rdoDo.DataIdent = "noiseCancel0"
        Me.rdoDo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDo.Location = New System.Drawing.Point(110, 4)
        Me.rdoDo.Name = "rdoDo"
        Me.rdoDo.RefreshWindow = Me.imgMain
        Me.rdoDo.Size = New System.Drawing.Size(71, 18)
        Me.rdoDo.TabIndex = 48
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 1
        '
        'lblMethod
        '
        Me.lblMethod.DataIdent = ""
        Me.lblMethod.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMethod.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMethod.Location = New System.Drawing.Point(13, 55)
        Me.lblMethod.Name = "lblMethod"
        Me.lblMethod.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMethod.RefreshWindow = Nothing
        Me.lblMethod.Size = New System.Drawing.Size(99, 16)
        Me.lblMethod.StopChangeEvent = True
        Me.lblMethod.TabIndex = 49
        Me.lblMethod.Text = "設定方法 :"
        Me.lblMethod.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMethod.TextIdent = ""
        Me.lblMethod.TransparentBackground = True
        Me.lblMethod.UnitNo = -1
        '
        'valPoints
        '
        Me.valPoints.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valPoints.DataIdent = "pointNum0"
        Me.valPoints.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valPoints.DecimalDigits = 0
        Me.valPoints.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valPoints.Interval = 100
        Me.valPoints.Location = New System.Drawing.Point(212, 80)
        Me.valPoints.MaxValue = 8
        Me.valPoints.MinValue = 2
        Me.valPoints.Name = "valPoints"
        Me.valPoints.PushChange = 1
        Me.valPoints.PushMargin = 500
        Me.valPoints.RefreshWindow = Me.imgMain
        Me.valPoints.Size = New System.Drawing.Size(116, 25)
        Me.valPoints.StopChangeEvent = True
        Me.valPoints.TabIndex = 46
        Me.valPoints.Text = "ValueSetControl1"
        Me.valPoints.TextIdent = ""
        Me.valPoints.TransparentBackground = True
        Me.valPoints.UnitNo = -1
        Me.valPoints.Value = 2
        '
        'lblPoints
        '
        Me.lblPoints.DataIdent = ""
        Me.lblPoints.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPoints.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPoints.Location = New System.Drawing.Point(13, 84)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPoints.RefreshWindow = Nothing
        Me.lblPoints.Size = New System.Drawing.Size(181, 16)
        Me.lblPoints.StopChangeEvent = True
        Me.lblPoints.TabIndex = 45
        Me.lblPoints.Text = "入力点数 :"
        Me.lblPoints.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPoints.TextIdent = ""
        Me.lblPoints.TransparentBackground = True
        Me.lblPoints.UnitNo = -1
        '
        'calY7
        '
        Me.calY7.CalculateStr = ""
        Me.calY7.DataIdent = "setupData15"
        Me.calY7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY7.Location = New System.Drawing.Point(87, 595)
        Me.calY7.MaxLength = 256
        Me.calY7.Name = "calY7"
        Me.calY7.RefreshWindow = Me.imgMain
        Me.calY7.Size = New System.Drawing.Size(241, 20)
        Me.calY7.StopChangeEvent = True
        Me.calY7.TabIndex = 44
        Me.calY7.TextIdent = ""
        Me.calY7.TransparentBackground = True
        Me.calY7.UnitNo = -1
        '
        'calX7
        '
        Me.calX7.CalculateStr = ""
        Me.calX7.DataIdent = "setupData14"
        Me.calX7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX7.Location = New System.Drawing.Point(87, 569)
        Me.calX7.MaxLength = 256
        Me.calX7.Name = "calX7"
        Me.calX7.RefreshWindow = Me.imgMain
        Me.calX7.Size = New System.Drawing.Size(241, 20)
        Me.calX7.StopChangeEvent = True
        Me.calX7.TabIndex = 43
        Me.calX7.TextIdent = ""
        Me.calX7.TransparentBackground = True
        Me.calX7.UnitNo = -1
        '
        'calY6
        '
        Me.calY6.CalculateStr = ""
        Me.calY6.DataIdent = "setupData13"
        Me.calY6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY6.Location = New System.Drawing.Point(87, 532)
        Me.calY6.MaxLength = 256
        Me.calY6.Name = "calY6"
        Me.calY6.RefreshWindow = Me.imgMain
        Me.calY6.Size = New System.Drawing.Size(241, 20)
        Me.calY6.StopChangeEvent = True
        Me.calY6.TabIndex = 42
        Me.calY6.TextIdent = ""
        Me.calY6.TransparentBackground = True
        Me.calY6.UnitNo = -1
        '
        'calX6
        '
        Me.calX6.CalculateStr = ""
        Me.calX6.DataIdent = "setupData12"
        Me.calX6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX6.Location = New System.Drawing.Point(87, 506)
        Me.calX6.MaxLength = 256
        Me.calX6.Name = "calX6"
        Me.calX6.RefreshWindow = Me.imgMain
        Me.calX6.Size = New System.Drawing.Size(241, 20)
        Me.calX6.StopChangeEvent = True
        Me.calX6.TabIndex = 41
        Me.calX6.TextIdent = ""
        Me.calX6.TransparentBackground = True
        Me.calX6.UnitNo = -1
        '
        'calY5
        '
        Me.calY5.CalculateStr = ""
        Me.calY5.DataIdent = "setupData11"
        Me.calY5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY5.Location = New System.Drawing.Point(87, 469)
        Me.calY5.MaxLength = 256
        Me.calY5.Name = "calY5"
        Me.calY5.RefreshWindow = Me.imgMain
        Me.calY5.Size = New System.Drawing.Size(241, 20)
        Me.calY5.StopChangeEvent = True
        Me.calY5.TabIndex = 40
        Me.calY5.TextIdent = ""
        Me.calY5.TransparentBackground = True
        Me.calY5.UnitNo = -1
        '
        'calX5
        '
        Me.calX5.CalculateStr = ""
        Me.calX5.DataIdent = "setupData10"
        Me.calX5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX5.Location = New System.Drawing.Point(87, 443)
        Me.calX5.MaxLength = 256
        Me.calX5.Name = "calX5"
        Me.calX5.RefreshWindow = Me.imgMain
        Me.calX5.Size = New System.Drawing.Size(241, 20)
        Me.calX5.StopChangeEvent = True
        Me.calX5.TabIndex = 39
        Me.calX5.TextIdent = ""
        Me.calX5.TransparentBackground = True
        Me.calX5.UnitNo = -1
        '
        'calY4
        '
        Me.calY4.CalculateStr = ""
        Me.calY4.DataIdent = "setupData9"
        Me.calY4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY4.Location = New System.Drawing.Point(87, 406)
        Me.calY4.MaxLength = 256
        Me.calY4.Name = "calY4"
        Me.calY4.RefreshWindow = Me.imgMain
        Me.calY4.Size = New System.Drawing.Size(241, 20)
        Me.calY4.StopChangeEvent = True
        Me.calY4.TabIndex = 38
        Me.calY4.TextIdent = ""
        Me.calY4.TransparentBackground = True
        Me.calY4.UnitNo = -1
        '
        'calX4
        '
        Me.calX4.CalculateStr = ""
        Me.calX4.DataIdent = "setupData8"
        Me.calX4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX4.Location = New System.Drawing.Point(87, 380)
        Me.calX4.MaxLength = 256
        Me.calX4.Name = "calX4"
        Me.calX4.RefreshWindow = Me.imgMain
        Me.calX4.Size = New System.Drawing.Size(241, 20)
        Me.calX4.StopChangeEvent = True
        Me.calX4.TabIndex = 37
        Me.calX4.TextIdent = ""
        Me.calX4.TransparentBackground = True
        Me.calX4.UnitNo = -1
        '
        'calY3
        '
        Me.calY3.CalculateStr = ""
        Me.calY3.DataIdent = "setupData7"
        Me.calY3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY3.Location = New System.Drawing.Point(87, 343)
        Me.calY3.MaxLength = 256
        Me.calY3.Name = "calY3"
        Me.calY3.RefreshWindow = Me.imgMain
        Me.calY3.Size = New System.Drawing.Size(241, 20)
        Me.calY3.StopChangeEvent = True
        Me.calY3.TabIndex = 36
        Me.calY3.TextIdent = ""
        Me.calY3.TransparentBackground = True
        Me.calY3.UnitNo = -1
        '
        'calX3
        '
        Me.calX3.CalculateStr = ""
        Me.calX3.DataIdent = "setupData6"
        Me.calX3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX3.Location = New System.Drawing.Point(87, 317)
        Me.calX3.MaxLength = 256
        Me.calX3.Name = "calX3"
        Me.calX3.RefreshWindow = Me.imgMain
        Me.calX3.Size = New System.Drawing.Size(241, 20)
        Me.calX3.StopChangeEvent = True
        Me.calX3.TabIndex = 35
        Me.calX3.TextIdent = ""
        Me.calX3.TransparentBackground = True
        Me.calX3.UnitNo = -1
        '
        'calY2
        '
        Me.calY2.CalculateStr = ""
        Me.calY2.DataIdent = "setupData5"
        Me.calY2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY2.Location = New System.Drawing.Point(87, 280)
        Me.calY2.MaxLength = 256
        Me.calY2.Name = "calY2"
        Me.calY2.RefreshWindow = Me.imgMain
        Me.calY2.Size = New System.Drawing.Size(241, 20)
        Me.calY2.StopChangeEvent = True
        Me.calY2.TabIndex = 34
        Me.calY2.TextIdent = ""
        Me.calY2.TransparentBackground = True
        Me.calY2.UnitNo = -1
        '
        'calX2
        '
        Me.calX2.CalculateStr = ""
        Me.calX2.DataIdent = "setupData4"
        Me.calX2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX2.Location = New System.Drawing.Point(87, 254)
        Me.calX2.MaxLength = 256
        Me.calX2.Name = "calX2"
        Me.calX2.RefreshWindow = Me.imgMain
        Me.calX2.Size = New System.Drawing.Size(241, 20)
        Me.calX2.StopChangeEvent = True
        Me.calX2.TabIndex = 33
        Me.calX2.TextIdent = ""
        Me.calX2.TransparentBackground = True
        Me.calX2.UnitNo = -1
        '
        'calY1
        '
        Me.calY1.CalculateStr = ""
        Me.calY1.DataIdent = "setupData3"
        Me.calY1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY1.Location = New System.Drawing.Point(87, 217)
        Me.calY1.MaxLength = 256
        Me.calY1.Name = "calY1"
        Me.calY1.RefreshWindow = Me.imgMain
        Me.calY1.Size = New System.Drawing.Size(241, 20)
        Me.calY1.StopChangeEvent = True
        Me.calY1.TabIndex = 32
        Me.calY1.TextIdent = ""
        Me.calY1.TransparentBackground = True
        Me.calY1.UnitNo = -1
        '
        'calX1
        '
        Me.calX1.CalculateStr = ""
        Me.calX1.DataIdent = "setupData2"
        Me.calX1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX1.Location = New System.Drawing.Point(87, 191)
        Me.calX1.MaxLength = 256
        Me.calX1.Name = "calX1"
        Me.calX1.RefreshWindow = Me.imgMain
        Me.calX1.Size = New System.Drawing.Size(241, 20)
        Me.calX1.StopChangeEvent = True
        Me.calX1.TabIndex = 31
        Me.calX1.TextIdent = ""
        Me.calX1.TransparentBackground = True
        Me.calX1.UnitNo = -1
        '
        'calY0
        '
        Me.calY0.CalculateStr = ""
        Me.calY0.DataIdent = "setupData1"
        Me.calY0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY0.Location = New System.Drawing.Point(87, 154)
        Me.calY0.MaxLength = 256
        Me.calY0.Name = "calY0"
        Me.calY0.RefreshWindow = Me.imgMain
        Me.calY0.Size = New System.Drawing.Size(241, 20)
        Me.calY0.StopChangeEvent = True
        Me.calY0.TabIndex = 30
        Me.calY0.TextIdent = ""
        Me.calY0.TransparentBackground = True
        Me.calY0.UnitNo = -1
        '
        'calX0
        '
        Me.calX0.CalculateStr = ""
        Me.calX0.DataIdent = "setupData0"
        Me.calX0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX0.Location = New System.Drawing.Point(87, 128)
        Me.calX0.MaxLength = 256
        Me.calX0.Name = "calX0"
        Me.calX0.RefreshWindow = Me.imgMain
        Me.calX0.Size = New System.Drawing.Size(241, 20)
        Me.calX0.StopChangeEvent = True
        Me.calX0.TabIndex = 29
        Me.calX0.TextIdent = ""
        Me.calX0.TransparentBackground = True
        Me.calX0.UnitNo = -1
        '
        'lblY7
        '
        Me.lblY7.DataIdent = ""
        Me.lblY7.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY7.Location = New System.Drawing.Point(24, 595)
        Me.lblY7.Name = "lblY7"
        Me.lblY7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY7.RefreshWindow = Nothing
        Me.lblY7.Size = New System.Drawing.Size(30, 15)
        Me.lblY7.StopChangeEvent = True
        Me.lblY7.TabIndex = 28
        Me.lblY7.Text = "Y :"
        Me.lblY7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY7.TextIdent = ""
        Me.lblY7.TransparentBackground = True
        Me.lblY7.UnitNo = -1
        '
        'lblX7
        '
        Me.lblX7.DataIdent = ""
        Me.lblX7.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX7.Location = New System.Drawing.Point(24, 574)
        Me.lblX7.Name = "lblX7"
        Me.lblX7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX7.RefreshWindow = Nothing
        Me.lblX7.Size = New System.Drawing.Size(30, 15)
        Me.lblX7.StopChangeEvent = True
        Me.lblX7.TabIndex = 27
        Me.lblX7.Text = "X :"
        Me.lblX7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX7.TextIdent = ""
        Me.lblX7.TransparentBackground = True
        Me.lblX7.UnitNo = -1
        '
        'lblP7
        '
        Me.lblP7.DataIdent = ""
        Me.lblP7.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP7.Location = New System.Drawing.Point(13, 553)
        Me.lblP7.Name = "lblP7"
        Me.lblP7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP7.RefreshWindow = Nothing
        Me.lblP7.Size = New System.Drawing.Size(85, 15)
        Me.lblP7.StopChangeEvent = True
        Me.lblP7.TabIndex = 26
        Me.lblP7.Text = "点7"
        Me.lblP7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP7.TextIdent = ""
        Me.lblP7.TransparentBackground = True
        Me.lblP7.UnitNo = -1
        '
        'lblY6
        '
        Me.lblY6.DataIdent = ""
        Me.lblY6.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY6.Location = New System.Drawing.Point(24, 532)
        Me.lblY6.Name = "lblY6"
        Me.lblY6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY6.RefreshWindow = Nothing
        Me.lblY6.Size = New System.Drawing.Size(30, 15)
        Me.lblY6.StopChangeEvent = True
        Me.lblY6.TabIndex = 25
        Me.lblY6.Text = "Y :"
        Me.lblY6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY6.TextIdent = ""
        Me.lblY6.TransparentBackground = True
        Me.lblY6.UnitNo = -1
        '
        'lblX6
        '
        Me.lblX6.DataIdent = ""
        Me.lblX6.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX6.Location = New System.Drawing.Point(24, 511)
        Me.lblX6.Name = "lblX6"
        Me.lblX6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX6.RefreshWindow = Nothing
        Me.lblX6.Size = New System.Drawing.Size(30, 15)
        Me.lblX6.StopChangeEvent = True
        Me.lblX6.TabIndex = 24
        Me.lblX6.Text = "X :"
        Me.lblX6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX6.TextIdent = ""
        Me.lblX6.TransparentBackground = True
        Me.lblX6.UnitNo = -1
        '
        'lblP6
        '
        Me.lblP6.DataIdent = ""
        Me.lblP6.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP6.Location = New System.Drawing.Point(13, 490)
        Me.lblP6.Name = "lblP6"
        Me.lblP6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP6.RefreshWindow = Nothing
        Me.lblP6.Size = New System.Drawing.Size(85, 15)
        Me.lblP6.StopChangeEvent = True
        Me.lblP6.TabIndex = 23
        Me.lblP6.Text = "点6"
        Me.lblP6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP6.TextIdent = ""
        Me.lblP6.TransparentBackground = True
        Me.lblP6.UnitNo = -1
        '
        'lblY5
        '
        Me.lblY5.DataIdent = ""
        Me.lblY5.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY5.Location = New System.Drawing.Point(24, 469)
        Me.lblY5.Name = "lblY5"
        Me.lblY5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY5.RefreshWindow = Nothing
        Me.lblY5.Size = New System.Drawing.Size(30, 15)
        Me.lblY5.StopChangeEvent = True
        Me.lblY5.TabIndex = 22
        Me.lblY5.Text = "Y :"
        Me.lblY5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY5.TextIdent = ""
        Me.lblY5.TransparentBackground = True
        Me.lblY5.UnitNo = -1
        '
        'lblX5
        '
        Me.lblX5.DataIdent = ""
        Me.lblX5.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX5.Location = New System.Drawing.Point(24, 448)
        Me.lblX5.Name = "lblX5"
        Me.lblX5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX5.RefreshWindow = Nothing
        Me.lblX5.Size = New System.Drawing.Size(30, 15)
        Me.lblX5.StopChangeEvent = True
        Me.lblX5.TabIndex = 21
        Me.lblX5.Text = "X :"
        Me.lblX5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX5.TextIdent = ""
        Me.lblX5.TransparentBackground = True
        Me.lblX5.UnitNo = -1
        '
        'lblP5
        '
        Me.lblP5.DataIdent = ""
        Me.lblP5.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP5.Location = New System.Drawing.Point(13, 427)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP5.RefreshWindow = Nothing
        Me.lblP5.Size = New System.Drawing.Size(85, 15)
        Me.lblP5.StopChangeEvent = True
        Me.lblP5.TabIndex = 20
        Me.lblP5.Text = "点5"
        Me.lblP5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP5.TextIdent = ""
        Me.lblP5.TransparentBackground = True
        Me.lblP5.UnitNo = -1
        '
        'lblY4
        '
        Me.lblY4.DataIdent = ""
        Me.lblY4.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY4.Location = New System.Drawing.Point(24, 406)
        Me.lblY4.Name = "lblY4"
        Me.lblY4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY4.RefreshWindow = Nothing
        Me.lblY4.Size = New System.Drawing.Size(30, 15)
        Me.lblY4.StopChangeEvent = True
        Me.lblY4.TabIndex = 19
        Me.lblY4.Text = "Y :"
        Me.lblY4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY4.TextIdent = ""
        Me.lblY4.TransparentBackground = True
        Me.lblY4.UnitNo = -1
        '
        'lblX4
        '
        Me.lblX4.DataIdent = ""
        Me.lblX4.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX4.Location = New System.Drawing.Point(24, 385)
        Me.lblX4.Name = "lblX4"
        Me.lblX4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX4.RefreshWindow = Nothing
        Me.lblX4.Size = New System.Drawing.Size(30, 15)
        Me.lblX4.StopChangeEvent = True
        Me.lblX4.TabIndex = 18
        Me.lblX4.Text = "X :"
        Me.lblX4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX4.TextIdent = ""
        Me.lblX4.TransparentBackground = True
        Me.lblX4.UnitNo = -1
        '
        'lblP4
        '
        Me.lblP4.DataIdent = ""
        Me.lblP4.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP4.Location = New System.Drawing.Point(13, 364)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP4.RefreshWindow = Nothing
        Me.lblP4.Size = New System.Drawing.Size(85, 15)
        Me.lblP4.StopChangeEvent = True
        Me.lblP4.TabIndex = 17
        Me.lblP4.Text = "点4"
        Me.lblP4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP4.TextIdent = ""
        Me.lblP4.TransparentBackground = True
        Me.lblP4.UnitNo = -1
        '
        'lblY3
        '
        Me.lblY3.DataIdent = ""
        Me.lblY3.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY3.Location = New System.Drawing.Point(24, 343)
        Me.lblY3.Name = "lblY3"
        Me.lblY3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY3.RefreshWindow = Nothing
        Me.lblY3.Size = New System.Drawing.Size(30, 15)
        Me.lblY3.StopChangeEvent = True
        Me.lblY3.TabIndex = 16
        Me.lblY3.Text = "Y :"
        Me.lblY3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY3.TextIdent = ""
        Me.lblY3.TransparentBackground = True
        Me.lblY3.UnitNo = -1
        '
        'lblX3
        '
        Me.lblX3.DataIdent = ""
        Me.lblX3.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX3.Location = New System.Drawing.Point(24, 322)
        Me.lblX3.Name = "lblX3"
        Me.lblX3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX3.RefreshWindow = Nothing
        Me.lblX3.Size = New System.Drawing.Size(30, 15)
        Me.lblX3.StopChangeEvent = True
        Me.lblX3.TabIndex = 15
        Me.lblX3.Text = "X :"
        Me.lblX3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX3.TextIdent = ""
        Me.lblX3.TransparentBackground = True
        Me.lblX3.UnitNo = -1
        '
        'lblP3
        '
        Me.lblP3.DataIdent = ""
        Me.lblP3.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP3.Location = New System.Drawing.Point(13, 301)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP3.RefreshWindow = Nothing
        Me.lblP3.Size = New System.Drawing.Size(85, 15)
        Me.lblP3.StopChangeEvent = True
        Me.lblP3.TabIndex = 14
        Me.lblP3.Text = "点3"
        Me.lblP3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP3.TextIdent = ""
        Me.lblP3.TransparentBackground = True
        Me.lblP3.UnitNo = -1
        '
        'lblY2
        '
        Me.lblY2.DataIdent = ""
        Me.lblY2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY2.Location = New System.Drawing.Point(24, 280)
        Me.lblY2.Name = "lblY2"
        Me.lblY2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY2.RefreshWindow = Nothing
        Me.lblY2.Size = New System.Drawing.Size(30, 15)
        Me.lblY2.StopChangeEvent = True
        Me.lblY2.TabIndex = 13
        Me.lblY2.Text = "Y :"
        Me.lblY2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY2.TextIdent = ""
        Me.lblY2.TransparentBackground = True
        Me.lblY2.UnitNo = -1
        '
        'lblX2
        '
        Me.lblX2.DataIdent = ""
        Me.lblX2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX2.Location = New System.Drawing.Point(24, 259)
        Me.lblX2.Name = "lblX2"
        Me.lblX2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX2.RefreshWindow = Nothing
        Me.lblX2.Size = New System.Drawing.Size(30, 15)
        Me.lblX2.StopChangeEvent = True
        Me.lblX2.TabIndex = 12
        Me.lblX2.Text = "X :"
        Me.lblX2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX2.TextIdent = ""
        Me.lblX2.TransparentBackground = True
        Me.lblX2.UnitNo = -1
        '
        'lblP2
        '
        Me.lblP2.DataIdent = ""
        Me.lblP2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP2.Location = New System.Drawing.Point(13, 238)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP2.RefreshWindow = Nothing
        Me.lblP2.Size = New System.Drawing.Size(85, 15)
        Me.lblP2.StopChangeEvent = True
        Me.lblP2.TabIndex = 11
        Me.lblP2.Text = "点2"
        Me.lblP2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP2.TextIdent = ""
        Me.lblP2.TransparentBackground = True
        Me.lblP2.UnitNo = -1
        '
        'lblY1
        '
        Me.lblY1.DataIdent = ""
        Me.lblY1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY1.Location = New System.Drawing.Point(24, 217)
        Me.lblY1.Name = "lblY1"
        Me.lblY1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY1.RefreshWindow = Nothing
        Me.lblY1.Size = New System.Drawing.Size(30, 15)
        Me.lblY1.StopChangeEvent = True
        Me.lblY1.TabIndex = 10
        Me.lblY1.Text = "Y :"
        Me.lblY1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY1.TextIdent = ""
        Me.lblY1.TransparentBackground = True
        Me.lblY1.UnitNo = -1
        '
        'lblX1
        '
        Me.lblX1.DataIdent = ""
        Me.lblX1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX1.Location = New System.Drawing.Point(24, 196)
        Me.lblX1.Name = "lblX1"
        Me.lblX1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX1.RefreshWindow = Nothing
        Me.lblX1.Size = New System.Drawing.Size(30, 15)
        Me.lblX1.StopChangeEvent = True
        Me.lblX1.TabIndex = 9
        Me.lblX1.Text = "X :"
        Me.lblX1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX1.TextIdent = ""
        Me.lblX1.TransparentBackground = True
        Me.lblX1.UnitNo = -1
        '
        'lblP1
        '
        Me.lblP1.DataIdent = ""
        Me.lblP1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP1.Location = New System.Drawing.Point(13, 175)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP1.RefreshWindow = Nothing
        Me.lblP1.Size = New System.Drawing.Size(85, 15)
        Me.lblP1.StopChangeEvent = True
        Me.lblP1.TabIndex = 8
        Me.lblP1.Text = "点1"
        Me.lblP1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP1.TextIdent = ""
        Me.lblP1.TransparentBackground = True
        Me.lblP1.UnitNo = -1
        '
        'lblY0
        '
        Me.lblY0.DataIdent = ""
        Me.lblY0.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblY0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblY0.Location = New System.Drawing.Point(24, 154)
        Me.lblY0.Name = "lblY0"
        Me.lblY0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblY0.RefreshWindow = Nothing
        Me.lblY0.Size = New System.Drawing.Size(30, 15)
        Me.lblY0.StopChangeEvent = True
        Me.lblY0.TabIndex = 7
        Me.lblY0.Text = "Y :"
        Me.lblY0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblY0.TextIdent = ""
        Me.lblY0.TransparentBackground = True
        Me.lblY0.UnitNo = -1
        '
        'lblX0
        '
        Me.lblX0.DataIdent = ""
        Me.lblX0.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblX0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblX0.Location = New System.Drawing.Point(24, 133)
        Me.lblX0.Name = "lblX0"
        Me.lblX0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblX0.RefreshWindow = Nothing
        Me.lblX0.Size = New System.Drawing.Size(30, 15)
        Me.lblX0.StopChangeEvent = True
        Me.lblX0.TabIndex = 6
        Me.lblX0.Text = "X :"
        Me.lblX0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblX0.TextIdent = ""
        Me.lblX0.TransparentBackground = True
        Me.lblX0.UnitNo = -1
        '
        'lblP0
        '
        Me.lblP0.DataIdent = ""
        Me.lblP0.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP0.Location = New System.Drawing.Point(13, 112)
        Me.lblP0.Name = "lblP0"
        Me.lblP0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP0.RefreshWindow = Nothing
        Me.lblP0.Size = New System.Drawing.Size(85, 15)
        Me.lblP0.StopChangeEvent = True
        Me.lblP0.TabIndex = 5
        Me.lblP0.Text = "点0"
        Me.lblP0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP0.TextIdent = ""
        Me.lblP0.TransparentBackground = True
        Me.lblP0.UnitNo = -1
        '
        'lblNoiseCancel
        '
        Me.lblNoiseCancel.DataIdent = ""
        Me.lblNoiseCancel.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNoiseCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNoiseCancel.Location = New System.Drawing.Point(13, 27)
        Me.lblNoiseCancel.Name = "lblNoiseCancel"
        Me.lblNoiseCancel.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNoiseCancel.RefreshWindow = Nothing
        Me.lblNoiseCancel.Size = New System.Drawing.Size(99, 16)
        Me.lblNoiseCancel.StopChangeEvent = True
        Me.lblNoiseCancel.TabIndex = 0
        Me.lblNoiseCancel.Text = "ノイズ点除去 :"
        Me.lblNoiseCancel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNoiseCancel.TextIdent = ""
        Me.lblNoiseCancel.TransparentBackground = True
        Me.lblNoiseCancel.UnitNo = -1
        '
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.grpParamLine1)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu3.Text = "直線１"
        '
        'grpParamLine1
        '
        Me.grpParamLine1.Controls.Add(Me.GroupPanel2)
        Me.grpParamLine1.Controls.Add(Me.grpNoiseCancel1)
        Me.grpParamLine1.Controls.Add(Me.lblMethod1)
        Me.grpParamLine1.Controls.Add(Me.valPoints1)
        Me.grpParamLine1.Controls.Add(Me.lblPoints1)
        Me.grpParamLine1.Controls.Add(Me.calY107)
        Me.grpParamLine1.Controls.Add(Me.calX107)
        Me.grpParamLine1.Controls.Add(Me.calY106)
        Me.grpParamLine1.Controls.Add(Me.calX106)
        Me.grpParamLine1.Controls.Add(Me.calY105)
        Me.grpParamLine1.Controls.Add(Me.calX105)
        Me.grpParamLine1.Controls.Add(Me.calY104)
        Me.grpParamLine1.Controls.Add(Me.calX104)
        Me.grpParamLine1.Controls.Add(Me.calY103)
        Me.grpParamLine1.Controls.Add(Me.calX103)
        Me.grpParamLine1.Controls.Add(Me.calY102)
        Me.grpParamLine1.Controls.Add(Me.calX102)
        Me.grpParamLine1.Controls.Add(Me.calY101)
        Me.grpParamLine1.Controls.Add(Me.calX101)
        Me.grpParamLine1.Controls.Add(Me.calY100)
        Me.grpParamLine1.Controls.Add(Me.calX100)
        Me.grpParamLine1.Controls.Add(Me.LabelEx3)
        Me.grpParamLine1.Controls.Add(Me.LabelEx4)
        Me.grpParamLine1.Controls.Add(Me.lblP107)
        Me.grpParamLine1.Controls.Add(Me.LabelEx6)
        Me.grpParamLine1.Controls.Add(Me.LabelEx7)
        Me.grpParamLine1.Controls.Add(Me.lblP106)
        Me.grpParamLine1.Controls.Add(Me.LabelEx9)
        Me.grpParamLine1.Controls.Add(Me.LabelEx10)
        Me.grpParamLine1.Controls.Add(Me.lblP105)
        Me.grpParamLine1.Controls.Add(Me.LabelEx12)
        Me.grpParamLine1.Controls.Add(Me.LabelEx13)
        Me.grpParamLine1.Controls.Add(Me.lblP104)
        Me.grpParamLine1.Controls.Add(Me.LabelEx15)
        Me.grpParamLine1.Controls.Add(Me.LabelEx16)
        Me.grpParamLine1.Controls.Add(Me.lblP103)
        Me.grpParamLine1.Controls.Add(Me.LabelEx18)
        Me.grpParamLine1.Controls.Add(Me.LabelEx19)
        Me.grpParamLine1.Controls.Add(Me.lblP102)
        Me.grpParamLine1.Controls.Add(Me.LabelEx21)
        Me.grpParamLine1.Controls.Add(Me.LabelEx22)
        Me.grpParamLine1.Controls.Add(Me.lblP101)
        Me.grpParamLine1.Controls.Add(Me.LabelEx24)
        Me.grpParamLine1.Controls.Add(Me.LabelEx25)
        Me.grpParamLine1.Controls.Add(Me.lblP100)
        Me.grpParamLine1.Controls.Add(Me.lblNoiseCancel1)
        Me.grpParamLine1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParamLine1.FrameWidth = 2
        Me.grpParamLine1.Location = New System.Drawing.Point(13, 15)
        Me.grpParamLine1.Name = "grpParamLine1"
        Me.grpParamLine1.Size = New System.Drawing.Size(345, 627)
        Me.grpParamLine1.TextIdent = "Parameter"
        Me.grpParamLine1.TitleColor = System.Drawing.Color.Black
        Me.grpParamLine1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParamLine1.TitleText = "パラメータ"
        Me.grpParamLine1.TransparentBackground = False
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.rdoUnit1)
        Me.GroupPanel2.Controls.Add(Me.rdoCalc1)
        Me.GroupPanel2.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.FrameWidth = 0
        Me.GroupPanel2.Location = New System.Drawing.Point(118, 49)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(215, 25)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = ""
        Me.GroupPanel2.TransparentBackground = True
        '
        'rdoUnit1
        '
        Me.rdoUnit1.DataIdent = "method1"
        Me.rdoUnit1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUnit1.Location = New System.Drawing.Point(1, 4)
        Me.rdoUnit1.Name = "rdoUnit1"
        Me.rdoUnit1.RefreshWindow = Me.imgMain
        Me.rdoUnit1.Size = New System.Drawing.Size(106, 18)
        Me.rdoUnit1.TabIndex = 50
        Me.rdoUnit1.Text = "直近ユニット"
        Me.rdoUnit1.TextIdent = ""
        Me.rdoUnit1.TransparentBackground = True
        Me.rdoUnit1.UnitNo = -1
        Me.rdoUnit1.Value = 0
        '
        'rdoCalc1
        '
        Me.rdoCalc1.DataIdent = "method1"
        Me.rdoCalc1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCalc1.Location = New System.Drawing.Point(110, 4)
        Me.rdoCalc1.Name = "rdoCalc1"
        Me.rdoCalc1.RefreshWindow = Me.imgMain
        Me.rdoCalc1.Size = New System.Drawing.Size(98, 18)
        Me.rdoCalc1.TabIndex = 51
        Me.rdoCalc1.Text = "演算式"
        Me.rdoCalc1.TextIdent = ""
        Me.rdoCalc1.TransparentBackground = True
        Me.rdoCalc1.UnitNo = -1
        Me.rdoCalc1.Value = 1
        '
        'grpNoiseCancel1
        '
        Me.grpNoiseCancel1.Controls.Add(Me.rdoDoNot1)
        Me.grpNoiseCancel1.Controls.Add(Me.rdoDo1)
        Me.grpNoiseCancel1.FrameColor = System.Drawing.SystemColors.Control
        Me.grpNoiseCancel1.FrameWidth = 0
        Me.grpNoiseCancel1.Location = New System.Drawing.Point(118, 20)
        Me.grpNoiseCancel1.Name = "grpNoiseCancel1"
        Me.grpNoiseCancel1.Size = New System.Drawing.Size(215, 25)
        Me.grpNoiseCancel1.TextIdent = ""
        Me.grpNoiseCancel1.TitleColor = System.Drawing.Color.Black
        Me.grpNoiseCancel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoiseCancel1.TitleText = ""
        Me.grpNoiseCancel1.TransparentBackground = True
        '
        'rdoDoNot1
        '
        Me.rdoDoNot1.DataIdent = "noiseCancel1"
        Me.rdoDoNot1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDoNot1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDoNot1.Location = New System.Drawing.Point(1, 4)
        Me.rdoDoNot1.Name = "rdoDoNot1"
        Me.rdoDoNot1.RefreshWindow = Me.imgMain
        Me.rdoDoNot1.Size = New System.Drawing.Size(66, 18)
        Me.rdoDoNot1.TabIndex = 47
        Me.rdoDoNot1.Text = "しない"
        Me.rdoDoNot1.TextIdent = ""
        Me.rdoDoNot1.TransparentBackground = True
        Me.rdoDoNot1.UnitNo = -1
        Me.rdoDoNot1.Value = 0
        '
        'rdoDo1
        '
        Me.rdoDo1.DataIdent = "noiseCancel1"
        Me.rdoDo1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDo1.Location = New System.Drawing.Point(110, 4)
        Me.rdoDo1.Name = "rdoDo1"
        Me.rdoDo1.RefreshWindow = Me.imgMain
        Me.rdoDo1.Size = New System.Drawing.Size(71, 18)
        Me.rdoDo1.TabIndex = 48
        Me.rdoDo1.Text = "する"
        Me.rdoDo1.TextIdent = ""
        Me.rdoDo1.TransparentBackground = True
        Me.rdoDo1.UnitNo = -1
        Me.rdoDo1.Value = 1
        '
        'lblMethod1
        '
        Me.lblMethod1.DataIdent = ""
        Me.lblMethod1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMethod1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMethod1.Location = New System.Drawing.Point(13, 55)
        Me.lblMethod1.Name = "lblMethod1"
        Me.lblMethod1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMethod1.RefreshWindow = Nothing
        Me.lblMethod1.Size = New System.Drawing.Size(99, 16)
        Me.lblMethod1.StopChangeEvent = True
        Me.lblMethod1.TabIndex = 49
        Me.lblMethod1.Text = "設定方法 :"
        Me.lblMethod1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMethod1.TextIdent = ""
        Me.lblMethod1.TransparentBackground = True
        Me.lblMethod1.UnitNo = -1
        '
        'valPoints1
        '
        Me.valPoints1.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valPoints1.DataIdent = "pointNum1"
        Me.valPoints1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valPoints1.DecimalDigits = 0
        Me.valPoints1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valPoints1.Interval = 100
        Me.valPoints1.Location = New System.Drawing.Point(212, 80)
        Me.valPoints1.MaxValue = 8
        Me.valPoints1.MinValue = 2
        Me.valPoints1.Name = "valPoints1"
        Me.valPoints1.PushChange = 1
        Me.valPoints1.PushMargin = 500
        Me.valPoints1.RefreshWindow = Me.imgMain
        Me.valPoints1.Size = New System.Drawing.Size(116, 25)
        Me.valPoints1.StopChangeEvent = True
        Me.valPoints1.TabIndex = 46
        Me.valPoints1.Text = "ValueSetControl1"
        Me.valPoints1.TextIdent = ""
        Me.valPoints1.TransparentBackground = True
        Me.valPoints1.UnitNo = -1
        Me.valPoints1.Value = 2
        '
        'lblPoints1
        '
        Me.lblPoints1.DataIdent = ""
        Me.lblPoints1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPoints1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPoints1.Location = New System.Drawing.Point(13, 84)
        Me.lblPoints1.Name = "lblPoints1"
        Me.lblPoints1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPoints1.RefreshWindow = Nothing
        Me.lblPoints1.Size = New System.Drawing.Size(181, 16)
        Me.lblPoints1.StopChangeEvent = True
        Me.lblPoints1.TabIndex = 45
        Me.lblPoints1.Text = "入力点数 :"
        Me.lblPoints1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPoints1.TextIdent = ""
        Me.lblPoints1.TransparentBackground = True
        Me.lblPoints1.UnitNo = -1
        '
        'calY107
        '
        Me.calY107.CalculateStr = ""
        Me.calY107.DataIdent = "setupData31"
        Me.calY107.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY107.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY107.Location = New System.Drawing.Point(87, 595)
        Me.calY107.MaxLength = 256
        Me.calY107.Name = "calY107"
        Me.calY107.RefreshWindow = Me.imgMain
        Me.calY107.Size = New System.Drawing.Size(241, 20)
        Me.calY107.StopChangeEvent = True
        Me.calY107.TabIndex = 44
        Me.calY107.TextIdent = ""
        Me.calY107.TransparentBackground = True
        Me.calY107.UnitNo = -1
        '
        'calX107
        '
        Me.calX107.CalculateStr = ""
        Me.calX107.DataIdent = "setupData30"
        Me.calX107.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX107.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX107.Location = New System.Drawing.Point(87, 569)
        Me.calX107.MaxLength = 256
        Me.calX107.Name = "calX107"
        Me.calX107.RefreshWindow = Me.imgMain
        Me.calX107.Size = New System.Drawing.Size(241, 20)
        Me.calX107.StopChangeEvent = True
        Me.calX107.TabIndex = 43
        Me.calX107.TextIdent = ""
        Me.calX107.TransparentBackground = True
        Me.calX107.UnitNo = -1
        '
        'calY106
        '
        Me.calY106.CalculateStr = ""
        Me.calY106.DataIdent = "setupData29"
        Me.calY106.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY106.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY106.Location = New System.Drawing.Point(87, 532)
        Me.calY106.MaxLength = 256
        Me.calY106.Name = "calY106"
        Me.calY106.RefreshWindow = Me.imgMain
        Me.calY106.Size = New System.Drawing.Size(241, 20)
        Me.calY106.StopChangeEvent = True
        Me.calY106.TabIndex = 42
        Me.calY106.TextIdent = ""
        Me.calY106.TransparentBackground = True
        Me.calY106.UnitNo = -1
        '
        'calX106
        '
        Me.calX106.CalculateStr = ""
        Me.calX106.DataIdent = "setupData28"
        Me.calX106.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX106.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX106.Location = New System.Drawing.Point(87, 506)
        Me.calX106.MaxLength = 256
        Me.calX106.Name = "calX106"
        Me.calX106.RefreshWindow = Me.imgMain
        Me.calX106.Size = New System.Drawing.Size(241, 20)
        Me.calX106.StopChangeEvent = True
        Me.calX106.TabIndex = 41
        Me.calX106.TextIdent = ""
        Me.calX106.TransparentBackground = True
        Me.calX106.UnitNo = -1
        '
        'calY105
        '
        Me.calY105.CalculateStr = ""
        Me.calY105.DataIdent = "setupData27"
        Me.calY105.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY105.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY105.Location = New System.Drawing.Point(87, 469)
        Me.calY105.MaxLength = 256
        Me.calY105.Name = "calY105"
        Me.calY105.RefreshWindow = Me.imgMain
        Me.calY105.Size = New System.Drawing.Size(241, 20)
        Me.calY105.StopChangeEvent = True
        Me.calY105.TabIndex = 40
        Me.calY105.TextIdent = ""
        Me.calY105.TransparentBackground = True
        Me.calY105.UnitNo = -1
        '
        'calX105
        '
        Me.calX105.CalculateStr = ""
        Me.calX105.DataIdent = "setupData26"
        Me.calX105.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX105.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX105.Location = New System.Drawing.Point(87, 443)
        Me.calX105.MaxLength = 256
        Me.calX105.Name = "calX105"
        Me.calX105.RefreshWindow = Me.imgMain
        Me.calX105.Size = New System.Drawing.Size(241, 20)
        Me.calX105.StopChangeEvent = True
        Me.calX105.TabIndex = 39
        Me.calX105.TextIdent = ""
        Me.calX105.TransparentBackground = True
        Me.calX105.UnitNo = -1
        '
        'calY104
        '
        Me.calY104.CalculateStr = ""
        Me.calY104.DataIdent = "setupData25"
        Me.calY104.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY104.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY104.Location = New System.Drawing.Point(87, 406)
        Me.calY104.MaxLength = 256
        Me.calY104.Name = "calY104"
        Me.calY104.RefreshWindow = Me.imgMain
        Me.calY104.Size = New System.Drawing.Size(241, 20)
        Me.calY104.StopChangeEvent = True
        Me.calY104.TabIndex = 38
        Me.calY104.TextIdent = ""
        Me.calY104.TransparentBackground = True
        Me.calY104.UnitNo = -1
        '
        'calX104
        '
        Me.calX104.CalculateStr = ""
        Me.calX104.DataIdent = "setupData24"
        Me.calX104.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX104.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX104.Location = New System.Drawing.Point(87, 380)
        Me.calX104.MaxLength = 256
        Me.calX104.Name = "calX104"
        Me.calX104.RefreshWindow = Me.imgMain
        Me.calX104.Size = New System.Drawing.Size(241, 20)
        Me.calX104.StopChangeEvent = True
        Me.calX104.TabIndex = 37
        Me.calX104.TextIdent = ""
        Me.calX104.TransparentBackground = True
        Me.calX104.UnitNo = -1
        '
        'calY103
        '
        Me.calY103.CalculateStr = ""
        Me.calY103.DataIdent = "setupData23"
        Me.calY103.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY103.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY103.Location = New System.Drawing.Point(87, 343)
        Me.calY103.MaxLength = 256
        Me.calY103.Name = "calY103"
        Me.calY103.RefreshWindow = Me.imgMain
        Me.calY103.Size = New System.Drawing.Size(241, 20)
        Me.calY103.StopChangeEvent = True
        Me.calY103.TabIndex = 36
        Me.calY103.TextIdent = ""
        Me.calY103.TransparentBackground = True
        Me.calY103.UnitNo = -1
        '
        'calX103
        '
        Me.calX103.CalculateStr = ""
        Me.calX103.DataIdent = "setupData22"
        Me.calX103.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX103.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX103.Location = New System.Drawing.Point(87, 317)
        Me.calX103.MaxLength = 256
        Me.calX103.Name = "calX103"
        Me.calX103.RefreshWindow = Me.imgMain
        Me.calX103.Size = New System.Drawing.Size(241, 20)
        Me.calX103.StopChangeEvent = True
        Me.calX103.TabIndex = 35
        Me.calX103.TextIdent = ""
        Me.calX103.TransparentBackground = True
        Me.calX103.UnitNo = -1
        '
        'calY102
        '
        Me.calY102.CalculateStr = ""
        Me.calY102.DataIdent = "setupData21"
        Me.calY102.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY102.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY102.Location = New System.Drawing.Point(87, 280)
        Me.calY102.MaxLength = 256
        Me.calY102.Name = "calY102"
        Me.calY102.RefreshWindow = Me.imgMain
        Me.calY102.Size = New System.Drawing.Size(241, 20)
        Me.calY102.StopChangeEvent = True
        Me.calY102.TabIndex = 34
        Me.calY102.TextIdent = ""
        Me.calY102.TransparentBackground = True
        Me.calY102.UnitNo = -1
        '
        'calX102
        '
        Me.calX102.CalculateStr = ""
        Me.calX102.DataIdent = "setupData20"
        Me.calX102.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX102.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX102.Location = New System.Drawing.Point(87, 254)
        Me.calX102.MaxLength = 256
        Me.calX102.Name = "calX102"
        Me.calX102.RefreshWindow = Me.imgMain
        Me.calX102.Size = New System.Drawing.Size(241, 20)
        Me.calX102.StopChangeEvent = True
        Me.calX102.TabIndex = 33
        Me.calX102.TextIdent = ""
        Me.calX102.TransparentBackground = True
        Me.calX102.UnitNo = -1
        '
        'calY101
        '
        Me.calY101.CalculateStr = ""
        Me.calY101.DataIdent = "setupData19"
        Me.calY101.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY101.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY101.Location = New System.Drawing.Point(87, 217)
        Me.calY101.MaxLength = 256
        Me.calY101.Name = "calY101"
        Me.calY101.RefreshWindow = Me.imgMain
        Me.calY101.Size = New System.Drawing.Size(241, 20)
        Me.calY101.StopChangeEvent = True
        Me.calY101.TabIndex = 32
        Me.calY101.TextIdent = ""
        Me.calY101.TransparentBackground = True
        Me.calY101.UnitNo = -1
        '
        'calX101
        '
        Me.calX101.CalculateStr = ""
        Me.calX101.DataIdent = "setupData18"
        Me.calX101.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX101.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX101.Location = New System.Drawing.Point(87, 191)
        Me.calX101.MaxLength = 256
        Me.calX101.Name = "calX101"
        Me.calX101.RefreshWindow = Me.imgMain
        Me.calX101.Size = New System.Drawing.Size(241, 20)
        Me.calX101.StopChangeEvent = True
        Me.calX101.TabIndex = 31
        Me.calX101.TextIdent = ""
        Me.calX101.TransparentBackground = True
        Me.calX101.UnitNo = -1
        '
        'calY100
        '
        Me.calY100.CalculateStr = ""
        Me.calY100.DataIdent = "setupData17"
        Me.calY100.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calY100.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calY100.Location = New System.Drawing.Point(87, 154)
        Me.calY100.MaxLength = 256
        Me.calY100.Name = "calY100"
        Me.calY100.RefreshWindow = Me.imgMain
        Me.calY100.Size = New System.Drawing.Size(241, 20)
        Me.calY100.StopChangeEvent = True
        Me.calY100.TabIndex = 30
        Me.calY100.TextIdent = ""
        Me.calY100.TransparentBackground = True
        Me.calY100.UnitNo = -1
        '
        'calX100
        '
        Me.calX100.CalculateStr = ""
        Me.calX100.DataIdent = "setupData16"
        Me.calX100.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calX100.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calX100.Location = New System.Drawing.Point(87, 128)
        Me.calX100.MaxLength = 256
        Me.calX100.Name = "calX100"
        Me.calX100.RefreshWindow = Me.imgMain
        Me.calX100.Size = New System.Drawing.Size(241, 20)
        Me.calX100.StopChangeEvent = True
        Me.calX100.TabIndex = 29
        Me.calX100.TextIdent = ""
        Me.calX100.TransparentBackground = True
        Me.calX100.UnitNo = -1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(24, 595)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 28
        Me.LabelEx3.Text = "Y :"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = ""
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(24, 574)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 27
        Me.LabelEx4.Text = "X :"
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'lblP107
        '
        Me.lblP107.DataIdent = ""
        Me.lblP107.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP107.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP107.Location = New System.Drawing.Point(13, 553)
        Me.lblP107.Name = "lblP107"
        Me.lblP107.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP107.RefreshWindow = Nothing
        Me.lblP107.Size = New System.Drawing.Size(85, 15)
        Me.lblP107.StopChangeEvent = True
        Me.lblP107.TabIndex = 26
        Me.lblP107.Text = "点7"
        Me.lblP107.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP107.TextIdent = ""
        Me.lblP107.TransparentBackground = True
        Me.lblP107.UnitNo = -1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(24, 532)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 25
        Me.LabelEx6.Text = "Y :"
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
        Me.LabelEx7.Location = New System.Drawing.Point(24, 511)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 24
        Me.LabelEx7.Text = "X :"
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx7.TextIdent = ""
        Me.LabelEx7.TransparentBackground = True
        Me.LabelEx7.UnitNo = -1
        '
        'lblP106
        '
        Me.lblP106.DataIdent = ""
        Me.lblP106.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP106.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP106.Location = New System.Drawing.Point(13, 490)
        Me.lblP106.Name = "lblP106"
        Me.lblP106.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP106.RefreshWindow = Nothing
        Me.lblP106.Size = New System.Drawing.Size(85, 15)
        Me.lblP106.StopChangeEvent = True
        Me.lblP106.TabIndex = 23
        Me.lblP106.Text = "点6"
        Me.lblP106.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP106.TextIdent = ""
        Me.lblP106.TransparentBackground = True
        Me.lblP106.UnitNo = -1
        '
        'LabelEx9
        '
        Me.LabelEx9.DataIdent = ""
        Me.LabelEx9.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx9.Location = New System.Drawing.Point(24, 469)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx9.RefreshWindow = Nothing
        Me.LabelEx9.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx9.StopChangeEvent = True
        Me.LabelEx9.TabIndex = 22
        Me.LabelEx9.Text = "Y :"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx9.TextIdent = ""
        Me.LabelEx9.TransparentBackground = True
        Me.LabelEx9.UnitNo = -1
        '
        'LabelEx10
        '
        Me.LabelEx10.DataIdent = ""
        Me.LabelEx10.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx10.Location = New System.Drawing.Point(24, 448)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx10.RefreshWindow = Nothing
        Me.LabelEx10.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx10.StopChangeEvent = True
        Me.LabelEx10.TabIndex = 21
        Me.LabelEx10.Text = "X :"
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx10.TextIdent = ""
        Me.LabelEx10.TransparentBackground = True
        Me.LabelEx10.UnitNo = -1
        '
        'lblP105
        '
        Me.lblP105.DataIdent = ""
        Me.lblP105.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP105.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP105.Location = New System.Drawing.Point(13, 427)
        Me.lblP105.Name = "lblP105"
        Me.lblP105.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP105.RefreshWindow = Nothing
        Me.lblP105.Size = New System.Drawing.Size(85, 15)
        Me.lblP105.StopChangeEvent = True
        Me.lblP105.TabIndex = 20
        Me.lblP105.Text = "点5"
        Me.lblP105.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP105.TextIdent = ""
        Me.lblP105.TransparentBackground = True
        Me.lblP105.UnitNo = -1
        '
        'LabelEx12
        '
        Me.LabelEx12.DataIdent = ""
        Me.LabelEx12.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx12.Location = New System.Drawing.Point(24, 406)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx12.RefreshWindow = Nothing
        Me.LabelEx12.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx12.StopChangeEvent = True
        Me.LabelEx12.TabIndex = 19
        Me.LabelEx12.Text = "Y :"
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
        Me.LabelEx13.Location = New System.Drawing.Point(24, 385)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx13.RefreshWindow = Nothing
        Me.LabelEx13.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx13.StopChangeEvent = True
        Me.LabelEx13.TabIndex = 18
        Me.LabelEx13.Text = "X :"
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx13.TextIdent = ""
        Me.LabelEx13.TransparentBackground = True
        Me.LabelEx13.UnitNo = -1
        '
        'lblP104
        '
        Me.lblP104.DataIdent = ""
        Me.lblP104.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP104.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP104.Location = New System.Drawing.Point(13, 364)
        Me.lblP104.Name = "lblP104"
        Me.lblP104.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP104.RefreshWindow = Nothing
        Me.lblP104.Size = New System.Drawing.Size(85, 15)
        Me.lblP104.StopChangeEvent = True
        Me.lblP104.TabIndex = 17
        Me.lblP104.Text = "点4"
        Me.lblP104.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP104.TextIdent = ""
        Me.lblP104.TransparentBackground = True
        Me.lblP104.UnitNo = -1
        '
        'LabelEx15
        '
        Me.LabelEx15.DataIdent = ""
        Me.LabelEx15.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx15.Location = New System.Drawing.Point(24, 343)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx15.RefreshWindow = Nothing
        Me.LabelEx15.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx15.StopChangeEvent = True
        Me.LabelEx15.TabIndex = 16
        Me.LabelEx15.Text = "Y :"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx15.TextIdent = ""
        Me.LabelEx15.TransparentBackground = True
        Me.LabelEx15.UnitNo = -1
        '
        'LabelEx16
        '
        Me.LabelEx16.DataIdent = ""
        Me.LabelEx16.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx16.Location = New System.Drawing.Point(24, 322)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx16.RefreshWindow = Nothing
        Me.LabelEx16.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx16.StopChangeEvent = True
        Me.LabelEx16.TabIndex = 15
        Me.LabelEx16.Text = "X :"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx16.TextIdent = ""
        Me.LabelEx16.TransparentBackground = True
        Me.LabelEx16.UnitNo = -1
        '
        'lblP103
        '
        Me.lblP103.DataIdent = ""
        Me.lblP103.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP103.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP103.Location = New System.Drawing.Point(13, 301)
        Me.lblP103.Name = "lblP103"
        Me.lblP103.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP103.RefreshWindow = Nothing
        Me.lblP103.Size = New System.Drawing.Size(85, 15)
        Me.lblP103.StopChangeEvent = True
        Me.lblP103.TabIndex = 14
        Me.lblP103.Text = "点3"
        Me.lblP103.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP103.TextIdent = ""
        Me.lblP103.TransparentBackground = True
        Me.lblP103.UnitNo = -1
        '
        'LabelEx18
        '
        Me.LabelEx18.DataIdent = ""
        Me.LabelEx18.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx18.Location = New System.Drawing.Point(24, 280)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx18.RefreshWindow = Nothing
        Me.LabelEx18.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx18.StopChangeEvent = True
        Me.LabelEx18.TabIndex = 13
        Me.LabelEx18.Text = "Y :"
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx18.TextIdent = ""
        Me.LabelEx18.TransparentBackground = True
        Me.LabelEx18.UnitNo = -1
        '
        'LabelEx19
        '
        Me.LabelEx19.DataIdent = ""
        Me.LabelEx19.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx19.Location = New System.Drawing.Point(24, 259)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx19.RefreshWindow = Nothing
        Me.LabelEx19.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx19.StopChangeEvent = True
        Me.LabelEx19.TabIndex = 12
        Me.LabelEx19.Text = "X :"
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx19.TextIdent = ""
        Me.LabelEx19.TransparentBackground = True
        Me.LabelEx19.UnitNo = -1
        '
        'lblP102
        '
        Me.lblP102.DataIdent = ""
        Me.lblP102.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP102.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP102.Location = New System.Drawing.Point(13, 238)
        Me.lblP102.Name = "lblP102"
        Me.lblP102.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP102.RefreshWindow = Nothing
        Me.lblP102.Size = New System.Drawing.Size(85, 15)
        Me.lblP102.StopChangeEvent = True
        Me.lblP102.TabIndex = 11
        Me.lblP102.Text = "点2"
        Me.lblP102.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP102.TextIdent = ""
        Me.lblP102.TransparentBackground = True
        Me.lblP102.UnitNo = -1
        '
        'LabelEx21
        '
        Me.LabelEx21.DataIdent = ""
        Me.LabelEx21.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx21.Location = New System.Drawing.Point(24, 217)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx21.RefreshWindow = Nothing
        Me.LabelEx21.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx21.StopChangeEvent = True
        Me.LabelEx21.TabIndex = 10
        Me.LabelEx21.Text = "Y :"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx21.TextIdent = ""
        Me.LabelEx21.TransparentBackground = True
        Me.LabelEx21.UnitNo = -1
        '
        'LabelEx22
        '
        Me.LabelEx22.DataIdent = ""
        Me.LabelEx22.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx22.Location = New System.Drawing.Point(24, 196)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx22.RefreshWindow = Nothing
        Me.LabelEx22.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx22.StopChangeEvent = True
        Me.LabelEx22.TabIndex = 9
        Me.LabelEx22.Text = "X :"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx22.TextIdent = ""
        Me.LabelEx22.TransparentBackground = True
        Me.LabelEx22.UnitNo = -1
        '
        'lblP101
        '
        Me.lblP101.DataIdent = ""
        Me.lblP101.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP101.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP101.Location = New System.Drawing.Point(13, 175)
        Me.lblP101.Name = "lblP101"
        Me.lblP101.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP101.RefreshWindow = Nothing
        Me.lblP101.Size = New System.Drawing.Size(85, 15)
        Me.lblP101.StopChangeEvent = True
        Me.lblP101.TabIndex = 8
        Me.lblP101.Text = "点1"
        Me.lblP101.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP101.TextIdent = ""
        Me.lblP101.TransparentBackground = True
        Me.lblP101.UnitNo = -1
        '
        'LabelEx24
        '
        Me.LabelEx24.DataIdent = ""
        Me.LabelEx24.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx24.Location = New System.Drawing.Point(24, 154)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx24.RefreshWindow = Nothing
        Me.LabelEx24.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx24.StopChangeEvent = True
        Me.LabelEx24.TabIndex = 7
        Me.LabelEx24.Text = "Y :"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx24.TextIdent = ""
        Me.LabelEx24.TransparentBackground = True
        Me.LabelEx24.UnitNo = -1
        '
        'LabelEx25
        '
        Me.LabelEx25.DataIdent = ""
        Me.LabelEx25.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx25.Location = New System.Drawing.Point(24, 133)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx25.RefreshWindow = Nothing
        Me.LabelEx25.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx25.StopChangeEvent = True
        Me.LabelEx25.TabIndex = 6
        Me.LabelEx25.Text = "X :"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx25.TextIdent = ""
        Me.LabelEx25.TransparentBackground = True
        Me.LabelEx25.UnitNo = -1
        '
        'lblP100
        '
        Me.lblP100.DataIdent = ""
        Me.lblP100.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblP100.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblP100.Location = New System.Drawing.Point(13, 112)
        Me.lblP100.Name = "lblP100"
        Me.lblP100.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblP100.RefreshWindow = Nothing
        Me.lblP100.Size = New System.Drawing.Size(85, 15)
        Me.lblP100.StopChangeEvent = True
        Me.lblP100.TabIndex = 5
        Me.lblP100.Text = "点0"
        Me.lblP100.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblP100.TextIdent = ""
        Me.lblP100.TransparentBackground = True
        Me.lblP100.UnitNo = -1
        '
        'lblNoiseCancel1
        '
        Me.lblNoiseCancel1.DataIdent = ""
        Me.lblNoiseCancel1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNoiseCancel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNoiseCancel1.Location = New System.Drawing.Point(13, 27)
        Me.lblNoiseCancel1.Name = "lblNoiseCancel1"
        Me.lblNoiseCancel1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNoiseCancel1.RefreshWindow = Nothing
        Me.lblNoiseCancel1.Size = New System.Drawing.Size(99, 16)
        Me.lblNoiseCancel1.StopChangeEvent = True
        Me.lblNoiseCancel1.TabIndex = 0
        Me.lblNoiseCancel1.Text = "ノイズ点除去 :"
        Me.lblNoiseCancel1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNoiseCancel1.TextIdent = ""
        Me.lblNoiseCancel1.TransparentBackground = True
        Me.lblNoiseCancel1.UnitNo = -1
        '
        'tabMenu4
        '
        Me.tabMenu4.Controls.Add(Me.grpParamPoint)
        Me.tabMenu4.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu4.Name = "tabMenu4"
        Me.tabMenu4.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu4.Text = "点"
        '
        'grpParamPoint
        '
        Me.grpParamPoint.Controls.Add(Me.calYP0)
        Me.grpParamPoint.Controls.Add(Me.calXP0)
        Me.grpParamPoint.Controls.Add(Me.LabelEx28)
        Me.grpParamPoint.Controls.Add(Me.LabelEx29)
        Me.grpParamPoint.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParamPoint.FrameWidth = 2
        Me.grpParamPoint.Location = New System.Drawing.Point(13, 15)
        Me.grpParamPoint.Name = "grpParamPoint"
        Me.grpParamPoint.Size = New System.Drawing.Size(345, 81)
        Me.grpParamPoint.TextIdent = "Parameter"
        Me.grpParamPoint.TitleColor = System.Drawing.Color.Black
        Me.grpParamPoint.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParamPoint.TitleText = "パラメータ"
        Me.grpParamPoint.TransparentBackground = False
        '
        'calYP0
        '
        Me.calYP0.CalculateStr = ""
        Me.calYP0.DataIdent = "setupData33"
        Me.calYP0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calYP0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calYP0.Location = New System.Drawing.Point(87, 48)
        Me.calYP0.MaxLength = 256
        Me.calYP0.Name = "calYP0"
        Me.calYP0.RefreshWindow = Me.imgMain
        Me.calYP0.Size = New System.Drawing.Size(241, 20)
        Me.calYP0.StopChangeEvent = True
        Me.calYP0.TabIndex = 34
        Me.calYP0.TextIdent = ""
        Me.calYP0.TransparentBackground = True
        Me.calYP0.UnitNo = -1
        '
        'calXP0
        '
        Me.calXP0.CalculateStr = ""
        Me.calXP0.DataIdent = "setupData32"
        Me.calXP0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calXP0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calXP0.Location = New System.Drawing.Point(87, 22)
        Me.calXP0.MaxLength = 256
        Me.calXP0.Name = "calXP0"
        Me.calXP0.RefreshWindow = Me.imgMain
        Me.calXP0.Size = New System.Drawing.Size(241, 20)
        Me.calXP0.StopChangeEvent = True
        Me.calXP0.TabIndex = 33
        Me.calXP0.TextIdent = ""
        Me.calXP0.TransparentBackground = True
        Me.calXP0.UnitNo = -1
        '
        'LabelEx28
        '
        Me.LabelEx28.DataIdent = ""
        Me.LabelEx28.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx28.Location = New System.Drawing.Point(13, 48)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx28.RefreshWindow = Nothing
        Me.LabelEx28.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx28.StopChangeEvent = True
        Me.LabelEx28.TabIndex = 32
        Me.LabelEx28.Text = "Y :"
        Me.LabelEx28.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx28.TextIdent = ""
        Me.LabelEx28.TransparentBackground = True
        Me.LabelEx28.UnitNo = -1
        '
        'LabelEx29
        '
        Me.LabelEx29.DataIdent = ""
        Me.LabelEx29.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx29.Location = New System.Drawing.Point(13, 27)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx29.RefreshWindow = Nothing
        Me.LabelEx29.Size = New System.Drawing.Size(30, 15)
        Me.LabelEx29.StopChangeEvent = True
        Me.LabelEx29.TabIndex = 31
        Me.LabelEx29.Text = "X :"
        Me.LabelEx29.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx29.TextIdent = ""
        Me.LabelEx29.TransparentBackground = True
        Me.LabelEx29.UnitNo = -1
        '
        'tabMenu5
        '
        Me.tabMenu5.Controls.Add(Me.coorsetpos)
        Me.tabMenu5.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu5.Name = "tabMenu5"
        Me.tabMenu5.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu5.Text = "出力パラメータ"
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
        Me.coorsetpos.Location = New System.Drawing.Point(13, 15)
        Me.coorsetpos.Name = "coorsetpos"
        Me.coorsetpos.RefreshWindow = Nothing
        Me.coorsetpos.ScrollMode = 1
        Me.coorsetpos.ScrollModeSupport = False
        Me.coorsetpos.Size = New System.Drawing.Size(345, 145)
        Me.coorsetpos.StopChangeEvent = True
        Me.coorsetpos.TabIndex = 5
        Me.coorsetpos.TextIdent = ""
        Me.coorsetpos.TransparentBackground = True
        Me.coorsetpos.UnitNo = -1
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
        Me.grpFunction.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.grpParamLine.ResumeLayout(False)
        Me.grpMethod.ResumeLayout(False)
        Me.grpNoiseCancel.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
        Me.grpParamLine1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.grpNoiseCancel1.ResumeLayout(False)
        Me.tabMenu4.ResumeLayout(False)
        Me.grpParamPoint.ResumeLayout(False)
        Me.tabMenu5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
