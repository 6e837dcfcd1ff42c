<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.grpParam = New FZ_CustomControl.GroupPanel
        Me.grpMethod = New FZ_CustomControl.GroupPanel
        Me.rdoUnit = New FZ_CustomControl.RadioButtonEx
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.rdoCalc = New FZ_CustomControl.RadioButtonEx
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
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.coorsetpos = New FZ_CustomControl.CoordinateSetControl
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpParam.SuspendLayout()
        Me.grpMethod.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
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
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.grpParam)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "パラメータ設定"
        '
        'grpParam
        '
        Me.grpParam.Controls.Add(Me.grpMethod)
        Me.grpParam.Controls.Add(Me.lblMethod)
        Me.grpParam.Controls.Add(Me.valPoints)
        Me.grpParam.Controls.Add(Me.lblPoints)
        Me.grpParam.Controls.Add(Me.calY7)
        Me.grpParam.Controls.Add(Me.calX7)
        Me.grpParam.Controls.Add(Me.calY6)
        Me.grpParam.Controls.Add(Me.calX6)
        Me.grpParam.Controls.Add(Me.calY5)
        Me.grpParam.Controls.Add(Me.calX5)
        Me.grpParam.Controls.Add(Me.calY4)
        Me.grpParam.Controls.Add(Me.calX4)
        Me.grpParam.Controls.Add(Me.calY3)
        Me.grpParam.Controls.Add(Me.calX3)
        Me.grpParam.Controls.Add(Me.calY2)
        Me.grpParam.Controls.Add(Me.calX2)
        Me.grpParam.Controls.Add(Me.calY1)
        Me.grpParam.Controls.Add(Me.calX1)
        Me.grpParam.Controls.Add(Me.calY0)
        Me.grpParam.Controls.Add(Me.calX0)
        Me.grpParam.Controls.Add(Me.lblY7)
        Me.grpParam.Controls.Add(Me.lblX7)
        Me.grpParam.Controls.Add(Me.lblP7)
        Me.grpParam.Controls.Add(Me.lblY6)
        Me.grpParam.Controls.Add(Me.lblX6)
        Me.grpParam.Controls.Add(Me.lblP6)
        Me.grpParam.Controls.Add(Me.lblY5)
        Me.grpParam.Controls.Add(Me.lblX5)
        Me.grpParam.Controls.Add(Me.lblP5)
        Me.grpParam.Controls.Add(Me.lblY4)
        Me.grpParam.Controls.Add(Me.lblX4)
        Me.grpParam.Controls.Add(Me.lblP4)
        Me.grpParam.Controls.Add(Me.lblY3)
        Me.grpParam.Controls.Add(Me.lblX3)
        Me.grpParam.Controls.Add(Me.lblP3)
        Me.grpParam.Controls.Add(Me.lblY2)
        Me.grpParam.Controls.Add(Me.lblX2)
        Me.grpParam.Controls.Add(Me.lblP2)
        Me.grpParam.Controls.Add(Me.lblY1)
        Me.grpParam.Controls.Add(Me.lblX1)
        Me.grpParam.Controls.Add(Me.lblP1)
        Me.grpParam.Controls.Add(Me.lblY0)
        Me.grpParam.Controls.Add(Me.lblX0)
        Me.grpParam.Controls.Add(Me.lblP0)
        Me.grpParam.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParam.FrameWidth = 2
        Me.grpParam.Location = New System.Drawing.Point(13, 15)
        Me.grpParam.Name = "grpParam"
        Me.grpParam.Size = New System.Drawing.Size(345, 600)
        Me.grpParam.TextIdent = "Parameter"
        Me.grpParam.TitleColor = System.Drawing.Color.Black
        Me.grpParam.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParam.TitleText = "パラメータ"
        Me.grpParam.TransparentBackground = False
        '
        'grpMethod
        '
        Me.grpMethod.Controls.Add(Me.rdoUnit)
        Me.grpMethod.Controls.Add(Me.rdoCalc)
        Me.grpMethod.FrameColor = System.Drawing.SystemColors.Control
        Me.grpMethod.FrameWidth = 0
        Me.grpMethod.Location = New System.Drawing.Point(118, 21)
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
        Me.rdoUnit.DataIdent = "method"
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
        Me.imgMain.magnification = 1.0#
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
        Me.imgMain.ZoomRate = 100.0#
        '
        'rdoCalc
        '
        Me.rdoCalc.DataIdent = "method"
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
        'lblMethod
        '
        Me.lblMethod.DataIdent = ""
        Me.lblMethod.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMethod.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMethod.Location = New System.Drawing.Point(13, 27)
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
        Me.valPoints.DataIdent = "pointNum"
        Me.valPoints.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valPoints.DecimalDigits = 0
        Me.valPoints.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valPoints.Interval = 100
        Me.valPoints.Location = New System.Drawing.Point(212, 52)
        Me.valPoints.MaxValue = 8.0R
        Me.valPoints.MinValue = 3.0R
        Me.valPoints.Name = "valPoints"
        Me.valPoints.PushChange = 1.0R
        Me.valPoints.PushMargin = 500
        Me.valPoints.RefreshWindow = Me.imgMain
        Me.valPoints.Size = New System.Drawing.Size(116, 25)
        Me.valPoints.StopChangeEvent = True
        Me.valPoints.TabIndex = 46
        Me.valPoints.Text = "ValueSetControl1"
        Me.valPoints.TextIdent = ""
        Me.valPoints.TransparentBackground = True
        Me.valPoints.UnitNo = -1
        Me.valPoints.Value = 3.0R
        '
        'lblPoints
        '
        Me.lblPoints.DataIdent = ""
        Me.lblPoints.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPoints.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPoints.Location = New System.Drawing.Point(13, 56)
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
        Me.calY7.Location = New System.Drawing.Point(87, 567)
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
        Me.calX7.Location = New System.Drawing.Point(87, 541)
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
        Me.calY6.Location = New System.Drawing.Point(87, 504)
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
        Me.calX6.Location = New System.Drawing.Point(87, 478)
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
        Me.calY5.Location = New System.Drawing.Point(87, 441)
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
        Me.calX5.Location = New System.Drawing.Point(87, 415)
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
        Me.calY4.Location = New System.Drawing.Point(87, 378)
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
        Me.calX4.Location = New System.Drawing.Point(87, 352)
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
        Me.calY3.Location = New System.Drawing.Point(87, 315)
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
        Me.calX3.Location = New System.Drawing.Point(87, 289)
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
        Me.calY2.Location = New System.Drawing.Point(87, 252)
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
        Me.calX2.Location = New System.Drawing.Point(87, 226)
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
        Me.calY1.Location = New System.Drawing.Point(87, 189)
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
        Me.calX1.Location = New System.Drawing.Point(87, 163)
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
        Me.calY0.Location = New System.Drawing.Point(87, 126)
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
        Me.calX0.Location = New System.Drawing.Point(87, 100)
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
        Me.lblY7.Location = New System.Drawing.Point(24, 567)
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
        Me.lblX7.Location = New System.Drawing.Point(24, 546)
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
        Me.lblP7.Location = New System.Drawing.Point(13, 525)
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
        Me.lblY6.Location = New System.Drawing.Point(24, 504)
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
        Me.lblX6.Location = New System.Drawing.Point(24, 483)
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
        Me.lblP6.Location = New System.Drawing.Point(13, 462)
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
        Me.lblY5.Location = New System.Drawing.Point(24, 441)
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
        Me.lblX5.Location = New System.Drawing.Point(24, 420)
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
        Me.lblP5.Location = New System.Drawing.Point(13, 399)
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
        Me.lblY4.Location = New System.Drawing.Point(24, 378)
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
        Me.lblX4.Location = New System.Drawing.Point(24, 357)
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
        Me.lblP4.Location = New System.Drawing.Point(13, 336)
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
        Me.lblY3.Location = New System.Drawing.Point(24, 315)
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
        Me.lblX3.Location = New System.Drawing.Point(24, 294)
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
        Me.lblP3.Location = New System.Drawing.Point(13, 273)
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
        Me.lblY2.Location = New System.Drawing.Point(24, 252)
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
        Me.lblX2.Location = New System.Drawing.Point(24, 231)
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
        Me.lblP2.Location = New System.Drawing.Point(13, 210)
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
        Me.lblY1.Location = New System.Drawing.Point(24, 189)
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
        Me.lblX1.Location = New System.Drawing.Point(24, 168)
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
        Me.lblP1.Location = New System.Drawing.Point(13, 147)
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
        Me.lblY0.Location = New System.Drawing.Point(24, 126)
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
        Me.lblX0.Location = New System.Drawing.Point(24, 105)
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
        Me.lblP0.Location = New System.Drawing.Point(13, 84)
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
        Me.btnHelp.TabIndex = 4
        Me.btnHelp.Text = "Help"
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
        Me.btnCancel.ImageDisabled = CType(resources.GetObject("btnCancel.ImageDisabled"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledOFF = CType(resources.GetObject("btnCancel.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledON = CType(resources.GetObject("btnCancel.ImageEnabledON"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(287, 659)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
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
        Me.btnOK.ImageDisabled = CType(resources.GetObject("btnOK.ImageDisabled"), System.Drawing.Image)
        Me.btnOK.ImageEnabledOFF = CType(resources.GetObject("btnOK.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnOK.ImageEnabledON = CType(resources.GetObject("btnOK.ImageEnabledON"), System.Drawing.Image)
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
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.coorsetpos)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Text = "出力パラメータ"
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
        Me.coorsetpos.TabIndex = 6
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
        Me.grpParam.ResumeLayout(False)
        Me.grpMethod.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents grpParam As FZ_CustomControl.GroupPanel
    Friend WithEvents lblY7 As FZ_CustomControl.LabelEx
    Friend WithEvents lblX7 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP7 As FZ_CustomControl.LabelEx
    Friend WithEvents lblY6 As FZ_CustomControl.LabelEx
    Friend WithEvents lblX6 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP6 As FZ_CustomControl.LabelEx
    Friend WithEvents lblY5 As FZ_CustomControl.LabelEx
    Friend WithEvents lblX5 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP5 As FZ_CustomControl.LabelEx
    Friend WithEvents lblY4 As FZ_CustomControl.LabelEx
    Friend WithEvents lblX4 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP4 As FZ_CustomControl.LabelEx
    Friend WithEvents lblY3 As FZ_CustomControl.LabelEx
    Friend WithEvents lblX3 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP3 As FZ_CustomControl.LabelEx
    Friend WithEvents lblY2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblX2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblY1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblX1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblY0 As FZ_CustomControl.LabelEx
    Friend WithEvents lblX0 As FZ_CustomControl.LabelEx
    Friend WithEvents calY2 As FZ_CustomControl.CalculationBox
    Friend WithEvents calX2 As FZ_CustomControl.CalculationBox
    Friend WithEvents calY1 As FZ_CustomControl.CalculationBox
    Friend WithEvents calX1 As FZ_CustomControl.CalculationBox
    Friend WithEvents calY0 As FZ_CustomControl.CalculationBox
    Friend WithEvents calX0 As FZ_CustomControl.CalculationBox
    Friend WithEvents calY7 As FZ_CustomControl.CalculationBox
    Friend WithEvents calX7 As FZ_CustomControl.CalculationBox
    Friend WithEvents calY6 As FZ_CustomControl.CalculationBox
    Friend WithEvents calX6 As FZ_CustomControl.CalculationBox
    Friend WithEvents calY5 As FZ_CustomControl.CalculationBox
    Friend WithEvents calX5 As FZ_CustomControl.CalculationBox
    Friend WithEvents calY4 As FZ_CustomControl.CalculationBox
    Friend WithEvents calX4 As FZ_CustomControl.CalculationBox
    Friend WithEvents calY3 As FZ_CustomControl.CalculationBox
    Friend WithEvents calX3 As FZ_CustomControl.CalculationBox
    Friend WithEvents lblP0 As FZ_CustomControl.LabelEx
    Friend WithEvents valPoints As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblPoints As FZ_CustomControl.LabelEx
    Friend WithEvents lblMethod As FZ_CustomControl.LabelEx
    Friend WithEvents rdoCalc As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoUnit As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpMethod As FZ_CustomControl.GroupPanel
    Friend WithEvents tabMenu2 As System.Windows.Forms.TabPage
    Friend WithEvents coorsetpos As FZ_CustomControl.CoordinateSetControl
End Class
