Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMaxPageCount = New FZ_CustomControl.LabelEx()
        Me.tcNormal = New System.Windows.Forms.TabControl()
        Me.tabPage0 = New System.Windows.Forms.TabPage()
        Me.grpPage = New FZ_CustomControl.GroupPanel()
        Me.numCurrentPage = New FZ_CustomControl.NumericBox()
        Me.imgMain = New FZ_CustomControl.SetupImageWindow()
        Me.lblGraphPage = New FZ_CustomControl.LabelEx()
        Me.btnRR = New FZ_CustomControl.ImageButton()
        Me.btnR = New FZ_CustomControl.ImageButton()
        Me.btnL = New FZ_CustomControl.ImageButton()
        Me.btnLL = New FZ_CustomControl.ImageButton()
        Me.grpSaveCountSetting = New FZ_CustomControl.GroupPanel()
        Me.cmbSaveCount = New FZ_CustomControl.ComboBoxEx()
        Me.lblSaveCount = New FZ_CustomControl.LabelEx()
        Me.grpMeasureData = New FZ_CustomControl.GroupPanel()
        Me.lblOkCount = New FZ_CustomControl.LabelEx()
        Me.lblTitleOKCount = New FZ_CustomControl.LabelEx()
        Me.lblYield = New FZ_CustomControl.LabelEx()
        Me.lblWarnCount = New FZ_CustomControl.LabelEx()
        Me.lblNgCount = New FZ_CustomControl.LabelEx()
        Me.lblMeasureCount = New FZ_CustomControl.LabelEx()
        Me.lblTitleYield = New FZ_CustomControl.LabelEx()
        Me.lblTitleWarningCount = New FZ_CustomControl.LabelEx()
        Me.lblTitleNGCount = New FZ_CustomControl.LabelEx()
        Me.lblTitleMeasureCount = New FZ_CustomControl.LabelEx()
        Me.lblAveMinus3Sigma = New FZ_CustomControl.LabelEx()
        Me.lblAveMinusSigma = New FZ_CustomControl.LabelEx()
        Me.lblAverage = New FZ_CustomControl.LabelEx()
        Me.lblAvePlusSigma = New FZ_CustomControl.LabelEx()
        Me.lblAvePlus3Sigma = New FZ_CustomControl.LabelEx()
        Me.lblDeviation = New FZ_CustomControl.LabelEx()
        Me.lblMin = New FZ_CustomControl.LabelEx()
        Me.lblMax = New FZ_CustomControl.LabelEx()
        Me.lblTitleAveMinus3Sigma = New FZ_CustomControl.LabelEx()
        Me.lblTitleAveMinusSigma = New FZ_CustomControl.LabelEx()
        Me.lblTitleAverage = New FZ_CustomControl.LabelEx()
        Me.lblTitleAvePlus3Sigma = New FZ_CustomControl.LabelEx()
        Me.lblTitleAvePlusSigma = New FZ_CustomControl.LabelEx()
        Me.lblTitleStanddev = New FZ_CustomControl.LabelEx()
        Me.lblTitleMin = New FZ_CustomControl.LabelEx()
        Me.lblTitleMax = New FZ_CustomControl.LabelEx()
        Me.grpSelectGraph = New FZ_CustomControl.GroupPanel()
        Me.rdoHistogram = New FZ_CustomControl.RadioButtonEx()
        Me.rdoTrendGraph = New FZ_CustomControl.RadioButtonEx()
        Me.grpMeasureSetting = New FZ_CustomControl.GroupPanel()
        Me.calclistMessure = New FZ_CustomControl.CalculationBox()
        Me.lblValue = New FZ_CustomControl.LabelEx()
        Me.lblMeasureData = New FZ_CustomControl.LabelEx()
        Me.btnHelp = New FZ_CustomControl.ImageButton()
        Me.btnCancel = New FZ_CustomControl.ImageButton()
        Me.btnOK = New FZ_CustomControl.ImageButton()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.grpGrouping = New FZ_CustomControl.GroupPanel()
        Me.lblGroupingCount = New FZ_CustomControl.LabelEx()
        Me.sldGroupingCount = New FZ_CustomControl.SliderSet()
        Me.chkGrouping = New FZ_CustomControl.CheckBoxEx()
        Me.grpDispAreaSetting = New FZ_CustomControl.GroupPanel()
        Me.btnSizeUp = New FZ_CustomControl.ImageButton()
        Me.btnMoveUp = New FZ_CustomControl.ImageButton()
        Me.btnGlaphAuto = New FZ_CustomControl.ImageButton()
        Me.btnAreaDwnR = New FZ_CustomControl.ImageButton()
        Me.btnAreaDwnL = New FZ_CustomControl.ImageButton()
        Me.btnAreaUpR = New FZ_CustomControl.ImageButton()
        Me.btnAreaUpL = New FZ_CustomControl.ImageButton()
        Me.lblAreaMax = New FZ_CustomControl.LabelEx()
        Me.numAreaMax = New FZ_CustomControl.NumericBox()
        Me.trkAreaMax = New System.Windows.Forms.TrackBar()
        Me.lblAreaMin = New FZ_CustomControl.LabelEx()
        Me.numAreaMin = New FZ_CustomControl.NumericBox()
        Me.btnSizeDown = New FZ_CustomControl.ImageButton()
        Me.btnMoveDown = New FZ_CustomControl.ImageButton()
        Me.numButton = New FZ_CustomControl.NumericBox()
        Me.lblMoveVolume = New FZ_CustomControl.LabelEx()
        Me.lblZoom = New FZ_CustomControl.LabelEx()
        Me.lblMove = New FZ_CustomControl.LabelEx()
        Me.trkAreaMin = New System.Windows.Forms.TrackBar()
        Me.grpDispCount = New FZ_CustomControl.GroupPanel()
        Me.cmbDisplayCount = New FZ_CustomControl.ComboBoxEx()
        Me.lblDispCount = New FZ_CustomControl.LabelEx()
        Me.lblWarningMes1 = New FZ_CustomControl.LabelEx()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.lblWarningMes4 = New FZ_CustomControl.LabelEx()
        Me.lblWarningMes3 = New FZ_CustomControl.LabelEx()
        Me.lblWarningMes2 = New FZ_CustomControl.LabelEx()
        Me.grpWarningArea = New FZ_CustomControl.GroupPanel()
        Me.chkDispMaxMin1 = New FZ_CustomControl.CheckBoxEx()
        Me.picWarningEdge = New System.Windows.Forms.PictureBox()
        Me.btnWarningAuto = New FZ_CustomControl.ImageButton()
        Me.btnWarningDwnL = New FZ_CustomControl.ImageButton()
        Me.btnWarningDwnR = New FZ_CustomControl.ImageButton()
        Me.btnWarningUpL = New FZ_CustomControl.ImageButton()
        Me.btnWarningUpR = New FZ_CustomControl.ImageButton()
        Me.trkWarningMin = New System.Windows.Forms.TrackBar()
        Me.numWarningMin = New FZ_CustomControl.NumericBox()
        Me.trkWarningMax = New System.Windows.Forms.TrackBar()
        Me.numWarningMax = New FZ_CustomControl.NumericBox()
        Me.lblWarningMin = New FZ_CustomControl.LabelEx()
        Me.lblWarningMax = New FZ_CustomControl.LabelEx()
        Me.grpJudgeArea = New FZ_CustomControl.GroupPanel()
        Me.chkDispMaxMin2 = New FZ_CustomControl.CheckBoxEx()
        Me.picJudgeEdge = New System.Windows.Forms.PictureBox()
        Me.btnJudgeAuto = New FZ_CustomControl.ImageButton()
        Me.btnJudgeDwnR = New FZ_CustomControl.ImageButton()
        Me.btnJudgeDwnL = New FZ_CustomControl.ImageButton()
        Me.btnJudgeUpR = New FZ_CustomControl.ImageButton()
        Me.btnJudgeUpL = New FZ_CustomControl.ImageButton()
        Me.numJudgeMin = New FZ_CustomControl.NumericBox()
        Me.trkJudgeMin = New System.Windows.Forms.TrackBar()
        Me.numJudgeMax = New FZ_CustomControl.NumericBox()
        Me.trkJudgeMax = New System.Windows.Forms.TrackBar()
        Me.lblJudgeMin = New FZ_CustomControl.LabelEx()
        Me.lblJudgeMax = New FZ_CustomControl.LabelEx()
        Me.tabPage3 = New System.Windows.Forms.TabPage()
        Me.grpFilter = New FZ_CustomControl.GroupPanel()
        Me.rdoJudgeAll = New FZ_CustomControl.RadioButtonEx()
        Me.rdoJudgeOkOnly = New FZ_CustomControl.RadioButtonEx()
        Me.rdoJudgeNgOnly = New FZ_CustomControl.RadioButtonEx()
        Me.lblJudgment = New FZ_CustomControl.LabelEx()
        Me.cmbSort = New FZ_CustomControl.ComboBoxEx()
        Me.lblSort = New FZ_CustomControl.LabelEx()
        Me.grpDispHistory = New FZ_CustomControl.GroupPanel()
        Me.lblHistoryPage = New FZ_CustomControl.LabelEx()
        Me.btnMaxPage = New FZ_CustomControl.ImageButton()
        Me.btnMinPage = New FZ_CustomControl.ImageButton()
        Me.vscPage = New FZ_CustomControl.ValueSetControl()
        Me.lstvHistory = New System.Windows.Forms.ListView()
        Me.clmJudge = New System.Windows.Forms.ColumnHeader()
        Me.clmCount = New System.Windows.Forms.ColumnHeader()
        Me.clmData = New System.Windows.Forms.ColumnHeader()
        Me.clmTime = New System.Windows.Forms.ColumnHeader()
        Me.tabPage4 = New System.Windows.Forms.TabPage()
        Me.grpDataSave = New FZ_CustomControl.GroupPanel()
        Me.rdoFZ3Format = New FZ_CustomControl.RadioButtonEx()
        Me.rdoFZ2Format = New FZ_CustomControl.RadioButtonEx()
        Me.lblFileFormat = New FZ_CustomControl.LabelEx()
        Me.btnSaveData = New FZ_CustomControl.ImageButton()
        Me.tabPage5 = New System.Windows.Forms.TabPage()
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel()
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx()
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx()
        Me.timGlaphMax = New System.Windows.Forms.Timer()
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons()
        Me.tcNormal.SuspendLayout()
        Me.tabPage0.SuspendLayout()
        Me.grpPage.SuspendLayout()
        Me.grpSaveCountSetting.SuspendLayout()
        Me.grpMeasureData.SuspendLayout()
        Me.grpSelectGraph.SuspendLayout()
        Me.grpMeasureSetting.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.grpGrouping.SuspendLayout()
        Me.grpDispAreaSetting.SuspendLayout()
        Me.grpDispCount.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.grpWarningArea.SuspendLayout()
        Me.grpJudgeArea.SuspendLayout()
        Me.tabPage3.SuspendLayout()
        Me.grpFilter.SuspendLayout()
        Me.grpDispHistory.SuspendLayout()
        Me.tabPage4.SuspendLayout()
        Me.grpDataSave.SuspendLayout()
        Me.tabPage5.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblMaxPageCount
        '
        Me.lblMaxPageCount.DataIdent = ""
        Me.lblMaxPageCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMaxPageCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMaxPageCount.Location = New System.Drawing.Point(123, 25)
        Me.lblMaxPageCount.Name = "lblMaxPageCount"
        Me.lblMaxPageCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMaxPageCount.RefreshWindow = Nothing
        Me.lblMaxPageCount.Size = New System.Drawing.Size(33, 16)
        Me.lblMaxPageCount.StopChangeEvent = True
        Me.lblMaxPageCount.TabIndex = 41
        Me.lblMaxPageCount.Text = "/ 99"
        Me.lblMaxPageCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMaxPageCount.TextIdent = ""
        Me.lblMaxPageCount.TransparentBackground = True
        Me.lblMaxPageCount.UnitNo = -1
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabPage0)
        Me.tcNormal.Controls.Add(Me.tabPage1)
        Me.tcNormal.Controls.Add(Me.tabPage2)
        Me.tcNormal.Controls.Add(Me.tabPage3)
        Me.tcNormal.Controls.Add(Me.tabPage4)
        Me.tcNormal.Controls.Add(Me.tabPage5)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabPage0
        '
        Me.tabPage0.Controls.Add(Me.grpPage)
        Me.tabPage0.Controls.Add(Me.grpSaveCountSetting)
        Me.tabPage0.Controls.Add(Me.grpMeasureData)
        Me.tabPage0.Controls.Add(Me.grpSelectGraph)
        Me.tabPage0.Controls.Add(Me.imgMain)
        Me.tabPage0.Controls.Add(Me.grpMeasureSetting)
        Me.tabPage0.Controls.Add(Me.btnHelp)
        Me.tabPage0.Controls.Add(Me.btnCancel)
        Me.tabPage0.Controls.Add(Me.btnOK)
        Me.tabPage0.Location = New System.Drawing.Point(4, 22)
        Me.tabPage0.Name = "tabPage0"
        Me.tabPage0.Size = New System.Drawing.Size(1016, 702)
        Me.tabPage0.Text = "計測値"
        '
        'grpPage
        '
        Me.grpPage.Controls.Add(Me.numCurrentPage)
        Me.grpPage.Controls.Add(Me.lblMaxPageCount)
        Me.grpPage.Controls.Add(Me.lblGraphPage)
        Me.grpPage.Controls.Add(Me.btnRR)
        Me.grpPage.Controls.Add(Me.btnR)
        Me.grpPage.Controls.Add(Me.btnL)
        Me.grpPage.Controls.Add(Me.btnLL)
        Me.grpPage.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPage.FrameWidth = 2
        Me.grpPage.Location = New System.Drawing.Point(373, 501)
        Me.grpPage.Name = "grpPage"
        Me.grpPage.Size = New System.Drawing.Size(161, 73)
        Me.grpPage.TextIdent = "Page"
        Me.grpPage.TitleColor = System.Drawing.Color.Black
        Me.grpPage.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPage.TitleText = "ページ切替"
        Me.grpPage.TransparentBackground = False
        '
        'numCurrentPage
        '
        Me.numCurrentPage.DataIdent = "currentPage"
        Me.numCurrentPage.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numCurrentPage.DecimalDigits = 0
        Me.numCurrentPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numCurrentPage.Location = New System.Drawing.Point(75, 21)
        Me.numCurrentPage.MaxValue = 20.0R
        Me.numCurrentPage.Measurement = 1.0R
        Me.numCurrentPage.MinValue = 1.0R
        Me.numCurrentPage.Name = "numCurrentPage"
        Me.numCurrentPage.RefreshWindow = Me.imgMain
        Me.numCurrentPage.Size = New System.Drawing.Size(46, 20)
        Me.numCurrentPage.StopChangeEvent = True
        Me.numCurrentPage.TabIndex = 7
        Me.numCurrentPage.TextIdent = ""
        Me.numCurrentPage.TransparentBackground = False
        Me.numCurrentPage.UnitNo = -1
        Me.numCurrentPage.Value = 1.0R
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2UI, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = 1.0R
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.Size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 5
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100.0R
        '
        'lblGraphPage
        '
        Me.lblGraphPage.DataIdent = ""
        Me.lblGraphPage.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblGraphPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblGraphPage.Location = New System.Drawing.Point(9, 25)
        Me.lblGraphPage.Name = "lblGraphPage"
        Me.lblGraphPage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblGraphPage.RefreshWindow = Nothing
        Me.lblGraphPage.Size = New System.Drawing.Size(60, 16)
        Me.lblGraphPage.StopChangeEvent = True
        Me.lblGraphPage.TabIndex = 40
        Me.lblGraphPage.Text = "ページ :"
        Me.lblGraphPage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblGraphPage.TextIdent = "GraphPage"
        Me.lblGraphPage.TransparentBackground = True
        Me.lblGraphPage.UnitNo = -1
        '
        'btnRR
        '
        Me.btnRR.BorderColor = System.Drawing.Color.Empty
        Me.btnRR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnRR.DataIdent = ""
        Me.btnRR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnRR.DropDownMenu = Nothing
        Me.btnRR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnRR.Icon = Nothing
        Me.btnRR.IconDisabled = Nothing
        Me.btnRR.ImageDisabled = Nothing
        Me.btnRR.ImageEnabledOFF = Nothing
        Me.btnRR.ImageEnabledON = Nothing
        Me.btnRR.Location = New System.Drawing.Point(129, 45)
        Me.btnRR.Name = "btnRR"
        Me.btnRR.RefreshWindow = Nothing
        Me.btnRR.Size = New System.Drawing.Size(27, 20)
        Me.btnRR.StopChangeEvent = True
        Me.btnRR.TabIndex = 7
        Me.btnRR.Text = ">|"
        Me.btnRR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRR.TextIdent = ""
        Me.btnRR.TransparentBackground = False
        Me.btnRR.UnitNo = -1
        '
        'btnR
        '
        Me.btnR.BorderColor = System.Drawing.Color.Empty
        Me.btnR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnR.DataIdent = ""
        Me.btnR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnR.DropDownMenu = Nothing
        Me.btnR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnR.Icon = Nothing
        Me.btnR.IconDisabled = Nothing
        Me.btnR.ImageDisabled = Nothing
        Me.btnR.ImageEnabledOFF = Nothing
        Me.btnR.ImageEnabledON = Nothing
        Me.btnR.Location = New System.Drawing.Point(96, 45)
        Me.btnR.Name = "btnR"
        Me.btnR.RefreshWindow = Nothing
        Me.btnR.Size = New System.Drawing.Size(27, 20)
        Me.btnR.StopChangeEvent = True
        Me.btnR.TabIndex = 6
        Me.btnR.Text = ">"
        Me.btnR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnR.TextIdent = ""
        Me.btnR.TransparentBackground = False
        Me.btnR.UnitNo = -1
        '
        'btnL
        '
        Me.btnL.BorderColor = System.Drawing.Color.Empty
        Me.btnL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnL.DataIdent = ""
        Me.btnL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnL.DropDownMenu = Nothing
        Me.btnL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnL.Icon = Nothing
        Me.btnL.IconDisabled = Nothing
        Me.btnL.ImageDisabled = Nothing
        Me.btnL.ImageEnabledOFF = Nothing
        Me.btnL.ImageEnabledON = Nothing
        Me.btnL.Location = New System.Drawing.Point(40, 45)
        Me.btnL.Name = "btnL"
        Me.btnL.RefreshWindow = Nothing
        Me.btnL.Size = New System.Drawing.Size(27, 20)
        Me.btnL.StopChangeEvent = True
        Me.btnL.TabIndex = 5
        Me.btnL.Text = "<"
        Me.btnL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnL.TextIdent = ""
        Me.btnL.TransparentBackground = False
        Me.btnL.UnitNo = -1
        '
        'btnLL
        '
        Me.btnLL.BorderColor = System.Drawing.Color.Empty
        Me.btnLL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnLL.DataIdent = ""
        Me.btnLL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnLL.DropDownMenu = Nothing
        Me.btnLL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnLL.Icon = Nothing
        Me.btnLL.IconDisabled = Nothing
        Me.btnLL.ImageDisabled = Nothing
        Me.btnLL.ImageEnabledOFF = Nothing
        Me.btnLL.ImageEnabledON = Nothing
        Me.btnLL.Location = New System.Drawing.Point(7, 45)
        Me.btnLL.Name = "btnLL"
        Me.btnLL.RefreshWindow = Nothing
        Me.btnLL.Size = New System.Drawing.Size(27, 20)
        Me.btnLL.StopChangeEvent = True
        Me.btnLL.TabIndex = 4
        Me.btnLL.Text = "|<"
        Me.btnLL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLL.TextIdent = ""
        Me.btnLL.TransparentBackground = False
        Me.btnLL.UnitNo = -1
        '
        'grpSaveCountSetting
        '
        Me.grpSaveCountSetting.Controls.Add(Me.cmbSaveCount)
        Me.grpSaveCountSetting.Controls.Add(Me.lblSaveCount)
        Me.grpSaveCountSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpSaveCountSetting.FrameWidth = 2
        Me.grpSaveCountSetting.Location = New System.Drawing.Point(13, 115)
        Me.grpSaveCountSetting.Name = "grpSaveCountSetting"
        Me.grpSaveCountSetting.Size = New System.Drawing.Size(341, 69)
        Me.grpSaveCountSetting.TextIdent = "SaveCountSetting"
        Me.grpSaveCountSetting.TitleColor = System.Drawing.Color.Black
        Me.grpSaveCountSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpSaveCountSetting.TitleText = "保存件数設定"
        Me.grpSaveCountSetting.TransparentBackground = False
        '
        'cmbSaveCount
        '
        Me.cmbSaveCount.DataIdent = ""
        Me.cmbSaveCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbSaveCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbSaveCount.Items.Add("##Save1000")
        Me.cmbSaveCount.Items.Add("##Save5000")
        Me.cmbSaveCount.Items.Add("##Save10000")
        Me.cmbSaveCount.Items.Add("##Save50000")
        Me.cmbSaveCount.Items.Add("##Save100000")
        Me.cmbSaveCount.Location = New System.Drawing.Point(174, 28)
        Me.cmbSaveCount.Name = "cmbSaveCount"
        Me.cmbSaveCount.RefreshWindow = Me.imgMain
        Me.cmbSaveCount.Size = New System.Drawing.Size(152, 20)
        Me.cmbSaveCount.TabIndex = 1
        Me.cmbSaveCount.UnitNo = -1
        '
        'lblSaveCount
        '
        Me.lblSaveCount.DataIdent = ""
        Me.lblSaveCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSaveCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSaveCount.Location = New System.Drawing.Point(9, 31)
        Me.lblSaveCount.Name = "lblSaveCount"
        Me.lblSaveCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSaveCount.RefreshWindow = Nothing
        Me.lblSaveCount.Size = New System.Drawing.Size(159, 17)
        Me.lblSaveCount.StopChangeEvent = True
        Me.lblSaveCount.TabIndex = 0
        Me.lblSaveCount.Text = "保存件数 :"
        Me.lblSaveCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSaveCount.TextIdent = "SaveCount"
        Me.lblSaveCount.TransparentBackground = True
        Me.lblSaveCount.UnitNo = -1
        '
        'grpMeasureData
        '
        Me.grpMeasureData.Controls.Add(Me.lblOkCount)
        Me.grpMeasureData.Controls.Add(Me.lblTitleOKCount)
        Me.grpMeasureData.Controls.Add(Me.lblYield)
        Me.grpMeasureData.Controls.Add(Me.lblWarnCount)
        Me.grpMeasureData.Controls.Add(Me.lblNgCount)
        Me.grpMeasureData.Controls.Add(Me.lblMeasureCount)
        Me.grpMeasureData.Controls.Add(Me.lblTitleYield)
        Me.grpMeasureData.Controls.Add(Me.lblTitleWarningCount)
        Me.grpMeasureData.Controls.Add(Me.lblTitleNGCount)
        Me.grpMeasureData.Controls.Add(Me.lblTitleMeasureCount)
        Me.grpMeasureData.Controls.Add(Me.lblAveMinus3Sigma)
        Me.grpMeasureData.Controls.Add(Me.lblAveMinusSigma)
        Me.grpMeasureData.Controls.Add(Me.lblAverage)
        Me.grpMeasureData.Controls.Add(Me.lblAvePlusSigma)
        Me.grpMeasureData.Controls.Add(Me.lblAvePlus3Sigma)
        Me.grpMeasureData.Controls.Add(Me.lblDeviation)
        Me.grpMeasureData.Controls.Add(Me.lblMin)
        Me.grpMeasureData.Controls.Add(Me.lblMax)
        Me.grpMeasureData.Controls.Add(Me.lblTitleAveMinus3Sigma)
        Me.grpMeasureData.Controls.Add(Me.lblTitleAveMinusSigma)
        Me.grpMeasureData.Controls.Add(Me.lblTitleAverage)
        Me.grpMeasureData.Controls.Add(Me.lblTitleAvePlus3Sigma)
        Me.grpMeasureData.Controls.Add(Me.lblTitleAvePlusSigma)
        Me.grpMeasureData.Controls.Add(Me.lblTitleStanddev)
        Me.grpMeasureData.Controls.Add(Me.lblTitleMin)
        Me.grpMeasureData.Controls.Add(Me.lblTitleMax)
        Me.grpMeasureData.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMeasureData.FrameWidth = 2
        Me.grpMeasureData.Location = New System.Drawing.Point(539, 501)
        Me.grpMeasureData.Name = "grpMeasureData"
        Me.grpMeasureData.Size = New System.Drawing.Size(474, 153)
        Me.grpMeasureData.TextIdent = "Measure"
        Me.grpMeasureData.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpMeasureData.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpMeasureData.TitleText = "計測値"
        Me.grpMeasureData.TransparentBackground = False
        '
        'lblOkCount
        '
        Me.lblOkCount.DataIdent = "okCount"
        Me.lblOkCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOkCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOkCount.Location = New System.Drawing.Point(356, 36)
        Me.lblOkCount.Name = "lblOkCount"
        Me.lblOkCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblOkCount.RefreshWindow = Nothing
        Me.lblOkCount.Size = New System.Drawing.Size(105, 13)
        Me.lblOkCount.StopChangeEvent = True
        Me.lblOkCount.TabIndex = 39
        Me.lblOkCount.Text = "-999999999.0000"
        Me.lblOkCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOkCount.TextIdent = ""
        Me.lblOkCount.TransparentBackground = True
        Me.lblOkCount.UnitNo = -1
        '
        'lblTitleOKCount
        '
        Me.lblTitleOKCount.DataIdent = ""
        Me.lblTitleOKCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTitleOKCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitleOKCount.Location = New System.Drawing.Point(240, 36)
        Me.lblTitleOKCount.Name = "lblTitleOKCount"
        Me.lblTitleOKCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTitleOKCount.RefreshWindow = Nothing
        Me.lblTitleOKCount.Size = New System.Drawing.Size(110, 15)
        Me.lblTitleOKCount.StopChangeEvent = True
        Me.lblTitleOKCount.TabIndex = 38
        Me.lblTitleOKCount.Text = "ＯＫ回数 :"
        Me.lblTitleOKCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTitleOKCount.TextIdent = "OKCount"
        Me.lblTitleOKCount.TransparentBackground = True
        Me.lblTitleOKCount.UnitNo = -1
        '
        'lblYield
        '
        Me.lblYield.DataIdent = "yield"
        Me.lblYield.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblYield.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblYield.Location = New System.Drawing.Point(356, 84)
        Me.lblYield.Name = "lblYield"
        Me.lblYield.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblYield.RefreshWindow = Nothing
        Me.lblYield.Size = New System.Drawing.Size(105, 13)
        Me.lblYield.StopChangeEvent = True
        Me.lblYield.TabIndex = 37
        Me.lblYield.Text = "-999999999.0000"
        Me.lblYield.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblYield.TextIdent = ""
        Me.lblYield.TransparentBackground = True
        Me.lblYield.UnitNo = -1
        '
        'lblWarnCount
        '
        Me.lblWarnCount.DataIdent = "warnCount"
        Me.lblWarnCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWarnCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWarnCount.Location = New System.Drawing.Point(356, 68)
        Me.lblWarnCount.Name = "lblWarnCount"
        Me.lblWarnCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWarnCount.RefreshWindow = Nothing
        Me.lblWarnCount.Size = New System.Drawing.Size(105, 13)
        Me.lblWarnCount.StopChangeEvent = True
        Me.lblWarnCount.TabIndex = 36
        Me.lblWarnCount.Text = "-999999999.0000"
        Me.lblWarnCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWarnCount.TextIdent = ""
        Me.lblWarnCount.TransparentBackground = True
        Me.lblWarnCount.UnitNo = -1
        '
        'lblNgCount
        '
        Me.lblNgCount.DataIdent = "ngCount"
        Me.lblNgCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNgCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNgCount.Location = New System.Drawing.Point(356, 52)
        Me.lblNgCount.Name = "lblNgCount"
        Me.lblNgCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNgCount.RefreshWindow = Nothing
        Me.lblNgCount.Size = New System.Drawing.Size(105, 13)
        Me.lblNgCount.StopChangeEvent = True
        Me.lblNgCount.TabIndex = 35
        Me.lblNgCount.Text = "-999999999.0000"
        Me.lblNgCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNgCount.TextIdent = ""
        Me.lblNgCount.TransparentBackground = True
        Me.lblNgCount.UnitNo = -1
        '
        'lblMeasureCount
        '
        Me.lblMeasureCount.DataIdent = "measureCount"
        Me.lblMeasureCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasureCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasureCount.Location = New System.Drawing.Point(356, 20)
        Me.lblMeasureCount.Name = "lblMeasureCount"
        Me.lblMeasureCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasureCount.RefreshWindow = Nothing
        Me.lblMeasureCount.Size = New System.Drawing.Size(105, 13)
        Me.lblMeasureCount.StopChangeEvent = True
        Me.lblMeasureCount.TabIndex = 34
        Me.lblMeasureCount.Text = "-999999999.0000"
        Me.lblMeasureCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasureCount.TextIdent = ""
        Me.lblMeasureCount.TransparentBackground = True
        Me.lblMeasureCount.UnitNo = -1
        '
        'lblTitleYield
        '
        Me.lblTitleYield.DataIdent = ""
        Me.lblTitleYield.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTitleYield.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitleYield.Location = New System.Drawing.Point(240, 84)
        Me.lblTitleYield.Name = "lblTitleYield"
        Me.lblTitleYield.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTitleYield.RefreshWindow = Nothing
        Me.lblTitleYield.Size = New System.Drawing.Size(110, 15)
        Me.lblTitleYield.StopChangeEvent = True
        Me.lblTitleYield.TabIndex = 33
        Me.lblTitleYield.Text = "歩留まり :"
        Me.lblTitleYield.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTitleYield.TextIdent = "Yield"
        Me.lblTitleYield.TransparentBackground = True
        Me.lblTitleYield.UnitNo = -1
        '
        'lblTitleWarningCount
        '
        Me.lblTitleWarningCount.DataIdent = ""
        Me.lblTitleWarningCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTitleWarningCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitleWarningCount.Location = New System.Drawing.Point(240, 68)
        Me.lblTitleWarningCount.Name = "lblTitleWarningCount"
        Me.lblTitleWarningCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTitleWarningCount.RefreshWindow = Nothing
        Me.lblTitleWarningCount.Size = New System.Drawing.Size(110, 15)
        Me.lblTitleWarningCount.StopChangeEvent = True
        Me.lblTitleWarningCount.TabIndex = 32
        Me.lblTitleWarningCount.Text = "警告回数 :"
        Me.lblTitleWarningCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTitleWarningCount.TextIdent = "WarnigCount"
        Me.lblTitleWarningCount.TransparentBackground = True
        Me.lblTitleWarningCount.UnitNo = -1
        '
        'lblTitleNGCount
        '
        Me.lblTitleNGCount.DataIdent = ""
        Me.lblTitleNGCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTitleNGCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitleNGCount.Location = New System.Drawing.Point(240, 52)
        Me.lblTitleNGCount.Name = "lblTitleNGCount"
        Me.lblTitleNGCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTitleNGCount.RefreshWindow = Nothing
        Me.lblTitleNGCount.Size = New System.Drawing.Size(110, 15)
        Me.lblTitleNGCount.StopChangeEvent = True
        Me.lblTitleNGCount.TabIndex = 31
        Me.lblTitleNGCount.Text = "ＮＧ回数 :"
        Me.lblTitleNGCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTitleNGCount.TextIdent = "NGCount"
        Me.lblTitleNGCount.TransparentBackground = True
        Me.lblTitleNGCount.UnitNo = -1
        '
        'lblTitleMeasureCount
        '
        Me.lblTitleMeasureCount.DataIdent = ""
        Me.lblTitleMeasureCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTitleMeasureCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitleMeasureCount.Location = New System.Drawing.Point(240, 20)
        Me.lblTitleMeasureCount.Name = "lblTitleMeasureCount"
        Me.lblTitleMeasureCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTitleMeasureCount.RefreshWindow = Nothing
        Me.lblTitleMeasureCount.Size = New System.Drawing.Size(110, 15)
        Me.lblTitleMeasureCount.StopChangeEvent = True
        Me.lblTitleMeasureCount.TabIndex = 30
        Me.lblTitleMeasureCount.Text = "Meas. count :"
        Me.lblTitleMeasureCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTitleMeasureCount.TextIdent = "MeasureCount"
        Me.lblTitleMeasureCount.TransparentBackground = True
        Me.lblTitleMeasureCount.UnitNo = -1
        '
        'lblAveMinus3Sigma
        '
        Me.lblAveMinus3Sigma.DataIdent = "aveMinus3Sigma"
        Me.lblAveMinus3Sigma.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAveMinus3Sigma.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAveMinus3Sigma.Location = New System.Drawing.Point(129, 132)
        Me.lblAveMinus3Sigma.Name = "lblAveMinus3Sigma"
        Me.lblAveMinus3Sigma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAveMinus3Sigma.RefreshWindow = Nothing
        Me.lblAveMinus3Sigma.Size = New System.Drawing.Size(105, 13)
        Me.lblAveMinus3Sigma.StopChangeEvent = True
        Me.lblAveMinus3Sigma.TabIndex = 29
        Me.lblAveMinus3Sigma.Text = "-999999999.0000"
        Me.lblAveMinus3Sigma.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAveMinus3Sigma.TextIdent = ""
        Me.lblAveMinus3Sigma.TransparentBackground = True
        Me.lblAveMinus3Sigma.UnitNo = -1
        '
        'lblAveMinusSigma
        '
        Me.lblAveMinusSigma.DataIdent = "aveMinusSigma"
        Me.lblAveMinusSigma.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAveMinusSigma.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAveMinusSigma.Location = New System.Drawing.Point(129, 116)
        Me.lblAveMinusSigma.Name = "lblAveMinusSigma"
        Me.lblAveMinusSigma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAveMinusSigma.RefreshWindow = Nothing
        Me.lblAveMinusSigma.Size = New System.Drawing.Size(105, 13)
        Me.lblAveMinusSigma.StopChangeEvent = True
        Me.lblAveMinusSigma.TabIndex = 28
        Me.lblAveMinusSigma.Text = "-999999999.0000"
        Me.lblAveMinusSigma.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAveMinusSigma.TextIdent = ""
        Me.lblAveMinusSigma.TransparentBackground = True
        Me.lblAveMinusSigma.UnitNo = -1
        '
        'lblAverage
        '
        Me.lblAverage.DataIdent = "average"
        Me.lblAverage.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAverage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAverage.Location = New System.Drawing.Point(129, 100)
        Me.lblAverage.Name = "lblAverage"
        Me.lblAverage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAverage.RefreshWindow = Nothing
        Me.lblAverage.Size = New System.Drawing.Size(105, 13)
        Me.lblAverage.StopChangeEvent = True
        Me.lblAverage.TabIndex = 27
        Me.lblAverage.Text = "-999999999.0000"
        Me.lblAverage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAverage.TextIdent = ""
        Me.lblAverage.TransparentBackground = True
        Me.lblAverage.UnitNo = -1
        '
        'lblAvePlusSigma
        '
        Me.lblAvePlusSigma.DataIdent = "avePlusSigma"
        Me.lblAvePlusSigma.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAvePlusSigma.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAvePlusSigma.Location = New System.Drawing.Point(129, 84)
        Me.lblAvePlusSigma.Name = "lblAvePlusSigma"
        Me.lblAvePlusSigma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAvePlusSigma.RefreshWindow = Nothing
        Me.lblAvePlusSigma.Size = New System.Drawing.Size(105, 13)
        Me.lblAvePlusSigma.StopChangeEvent = True
        Me.lblAvePlusSigma.TabIndex = 26
        Me.lblAvePlusSigma.Text = "-999999999.0000"
        Me.lblAvePlusSigma.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAvePlusSigma.TextIdent = ""
        Me.lblAvePlusSigma.TransparentBackground = True
        Me.lblAvePlusSigma.UnitNo = -1
        '
        'lblAvePlus3Sigma
        '
        Me.lblAvePlus3Sigma.DataIdent = "avePlus3Sigma"
        Me.lblAvePlus3Sigma.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAvePlus3Sigma.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAvePlus3Sigma.Location = New System.Drawing.Point(129, 68)
        Me.lblAvePlus3Sigma.Name = "lblAvePlus3Sigma"
        Me.lblAvePlus3Sigma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAvePlus3Sigma.RefreshWindow = Nothing
        Me.lblAvePlus3Sigma.Size = New System.Drawing.Size(105, 13)
        Me.lblAvePlus3Sigma.StopChangeEvent = True
        Me.lblAvePlus3Sigma.TabIndex = 25
        Me.lblAvePlus3Sigma.Text = "-999999999.0000"
        Me.lblAvePlus3Sigma.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAvePlus3Sigma.TextIdent = ""
        Me.lblAvePlus3Sigma.TransparentBackground = True
        Me.lblAvePlus3Sigma.UnitNo = -1
        '
        'lblDeviation
        '
        Me.lblDeviation.DataIdent = "deviation"
        Me.lblDeviation.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDeviation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDeviation.Location = New System.Drawing.Point(129, 52)
        Me.lblDeviation.Name = "lblDeviation"
        Me.lblDeviation.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDeviation.RefreshWindow = Nothing
        Me.lblDeviation.Size = New System.Drawing.Size(105, 13)
        Me.lblDeviation.StopChangeEvent = True
        Me.lblDeviation.TabIndex = 24
        Me.lblDeviation.Text = "-999999999.0000"
        Me.lblDeviation.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDeviation.TextIdent = ""
        Me.lblDeviation.TransparentBackground = True
        Me.lblDeviation.UnitNo = -1
        '
        'lblMin
        '
        Me.lblMin.DataIdent = "min"
        Me.lblMin.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMin.Location = New System.Drawing.Point(129, 36)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMin.RefreshWindow = Nothing
        Me.lblMin.Size = New System.Drawing.Size(105, 13)
        Me.lblMin.StopChangeEvent = True
        Me.lblMin.TabIndex = 23
        Me.lblMin.Text = "-999999999.0000"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
