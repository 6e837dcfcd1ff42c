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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.btnDispAllTab = New FZ_CustomControl.ImageButton
        Me.btnMonoColor = New FZ_CustomControl.ImageButton
        Me.figsetAria = New FZ_CustomControl.FigureSetControl
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.grpReference = New FZ_CustomControl.GroupPanel
        Me.btnReference = New FZ_CustomControl.ImageButton
        Me.colsetReference = New FZ_CustomControl.ColorSetControl
        Me.grpJudgeCondition = New FZ_CustomControl.GroupPanel
        Me.limColorVal = New FZ_CustomControl.LimitBox
        Me.lblColorVal = New FZ_CustomControl.LabelEx
        Me.limAveColor = New FZ_CustomControl.LimitBox
        Me.lblAverage = New FZ_CustomControl.LabelEx
        Me.lblColor = New FZ_CustomControl.LabelEx
        Me.lblAverageColor = New FZ_CustomControl.LabelEx
        Me.grpParam = New FZ_CustomControl.GroupPanel
        Me.chkSeikiUmu = New FZ_CustomControl.CheckBoxEx
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.btnMeassureMono = New FZ_CustomControl.ImageButton
        Me.lblMeassurementMono = New FZ_CustomControl.LabelEx
        Me.grpJudgeCondMono = New FZ_CustomControl.GroupPanel
        Me.limDiffDev = New FZ_CustomControl.LimitBox
        Me.lblDiffDev = New FZ_CustomControl.LabelEx
        Me.limAveDiff = New FZ_CustomControl.LimitBox
        Me.lblDiffAve = New FZ_CustomControl.LabelEx
        Me.lblDiffDevTitle = New FZ_CustomControl.LabelEx
        Me.lblDiffAveTitle = New FZ_CustomControl.LabelEx
        Me.tabMenu4 = New System.Windows.Forms.TabPage
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.cbStandard = New FZ_CustomControl.CheckBoxEx
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.grpReference.SuspendLayout()
        Me.grpJudgeCondition.SuspendLayout()
        Me.grpParam.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
        Me.grpJudgeCondMono.SuspendLayout()
        Me.tabMenu4.SuspendLayout()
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
        Me.tabMenu1.Controls.Add(Me.cbStandard)
        Me.tabMenu1.Controls.Add(Me.btnDispAllTab)
        Me.tabMenu1.Controls.Add(Me.btnMonoColor)
        Me.tabMenu1.Controls.Add(Me.figsetAria)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Tag = ""
        Me.tabMenu1.Text = "領域設定"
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
        Me.btnDispAllTab.Location = New System.Drawing.Point(589, 659)
        Me.btnDispAllTab.Name = "btnDispAllTab"
        Me.btnDispAllTab.RefreshWindow = Nothing
        Me.btnDispAllTab.Size = New System.Drawing.Size(120, 40)
        Me.btnDispAllTab.StopChangeEvent = True
        Me.btnDispAllTab.TabIndex = 13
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
        Me.btnMonoColor.Location = New System.Drawing.Point(463, 659)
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
        'figsetAria
        '
        Me.figsetAria.CautionMessage = "図形登録してください"
        Me.figsetAria.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetAria.CircleMode = 0
        Me.figsetAria.DataIdent = ""
        Me.figsetAria.DataIdentNum_Figure = 0
        Me.figsetAria.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetAria.DeleteDisable = False
        Me.figsetAria.FigureKind = 0
        Me.figsetAria.FigureMax = 1
        Me.figsetAria.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetAria.ImageWindow = Nothing
        Me.figsetAria.LineArrowMode = False
        Me.figsetAria.Location = New System.Drawing.Point(13, 15)
        Me.figsetAria.Name = "figsetAria"
        Me.figsetAria.NotOnlyFigureEnabled = False
        Me.figsetAria.OrNotEnabled = True
        Me.figsetAria.RefreshWindow = Nothing
        Me.figsetAria.SelectedIndex = 0
        Me.figsetAria.Size = New System.Drawing.Size(320, 420)
        Me.figsetAria.StopChangeEvent = True
        Me.figsetAria.TabIndex = 5
        Me.figsetAria.TextIdent = ""
        Me.figsetAria.TransparentBackground = True
        Me.figsetAria.UnitNo = -1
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
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInt32)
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
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.btnMeassure)
        Me.tabMenu2.Controls.Add(Me.lblMeassurement)
        Me.tabMenu2.Controls.Add(Me.grpReference)
        Me.tabMenu2.Controls.Add(Me.grpJudgeCondition)
        Me.tabMenu2.Controls.Add(Me.grpParam)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Tag = "COLOR"
        Me.tabMenu2.Text = "計測パラメータ"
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
        Me.btnMeassure.Location = New System.Drawing.Point(248, 468)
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
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 475)
        Me.lblMeassurement.Name = "lblMeassurement"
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
        'grpReference
        '
        Me.grpReference.Controls.Add(Me.btnReference)
        Me.grpReference.Controls.Add(Me.colsetReference)
        Me.grpReference.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpReference.FrameWidth = 2
        Me.grpReference.Location = New System.Drawing.Point(13, 95)
        Me.grpReference.Name = "grpReference"
        Me.grpReference.Size = New System.Drawing.Size(341, 320)
        Me.grpReference.TextIdent = ""
        Me.grpReference.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpReference.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpReference.TitleText = "基準色"
        Me.grpReference.TransparentBackground = True
        '
        'btnReference
        '
        Me.btnReference.BorderColor = System.Drawing.Color.Empty
        Me.btnReference.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnReference.DataIdent = ""
        Me.btnReference.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnReference.DropDownMenu = Nothing
        Me.btnReference.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnReference.Icon = Nothing
        Me.btnReference.IconDisabled = Nothing
        Me.btnReference.ImageDisabled = Nothing
        Me.btnReference.ImageEnabledOFF = Nothing
        Me.btnReference.ImageEnabledON = Nothing
        Me.btnReference.Location = New System.Drawing.Point(227, 264)
        Me.btnReference.Name = "btnReference"
        Me.btnReference.RefreshWindow = Nothing
        Me.btnReference.Size = New System.Drawing.Size(100, 40)
        Me.btnReference.StopChangeEvent = True
        Me.btnReference.TabIndex = 8
        Me.btnReference.Text = "自動設定"
        Me.btnReference.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReference.TextIdent = ""
        Me.btnReference.TransparentBackground = False
        Me.btnReference.UnitNo = -1
        '
        'colsetReference
        '
        Me.colsetReference.B = 0
        Me.colsetReference.ColorRangeSupport = False
        Me.colsetReference.CompactMode = False
        Me.colsetReference.DataIdent = ""
        Me.colsetReference.DataIdent_B = "referenceB"
        Me.colsetReference.DataIdent_G = "referenceG"
        Me.colsetReference.DataIdent_GB = ""
        Me.colsetReference.DataIdent_GG = ""
        Me.colsetReference.DataIdent_GR = ""
        Me.colsetReference.DataIdent_R = "referenceR"
        Me.colsetReference.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.colsetReference.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.colsetReference.G = 0
        Me.colsetReference.GB = 0
        Me.colsetReference.GG = 0
        Me.colsetReference.GR = 0
        Me.colsetReference.ImageWindow = Nothing
        Me.colsetReference.Location = New System.Drawing.Point(58, 25)
        Me.colsetReference.Name = "colsetReference"
        Me.colsetReference.R = 0
        Me.colsetReference.RefreshWindow = Nothing
        Me.colsetReference.Size = New System.Drawing.Size(225, 250)
        Me.colsetReference.StopChangeEvent = True
        Me.colsetReference.TabIndex = 7
        Me.colsetReference.TextIdent = ""
        Me.colsetReference.TransparentBackground = True
        Me.colsetReference.UnitNo = -1
        '
        'grpJudgeCondition
        '
        Me.grpJudgeCondition.Controls.Add(Me.limColorVal)
        Me.grpJudgeCondition.Controls.Add(Me.lblColorVal)
        Me.grpJudgeCondition.Controls.Add(Me.limAveColor)
        Me.grpJudgeCondition.Controls.Add(Me.lblAverage)
        Me.grpJudgeCondition.Controls.Add(Me.lblColor)
        Me.grpJudgeCondition.Controls.Add(Me.lblAverageColor)
        Me.grpJudgeCondition.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeCondition.FrameWidth = 2
        Me.grpJudgeCondition.Location = New System.Drawing.Point(13, 499)
        Me.grpJudgeCondition.Name = "grpJudgeCondition"
        Me.grpJudgeCondition.Size = New System.Drawing.Size(341, 137)
        Me.grpJudgeCondition.TextIdent = ""
        Me.grpJudgeCondition.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpJudgeCondition.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudgeCondition.TitleText = "判定条件"
        Me.grpJudgeCondition.TransparentBackground = False
        '
        'limColorVal
        '
        Me.limColorVal.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limColorVal.BackColor = System.Drawing.SystemColors.Window
        Me.limColorVal.DataIdent = ""
        Me.limColorVal.DataIdentLow = "lowerDeviation"
        Me.limColorVal.DataIdentUpp = "upperDeviation"
        Me.limColorVal.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limColorVal.DecimalDigits = 0
        Me.limColorVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limColorVal.Location = New System.Drawing.Point(127, 100)
        Me.limColorVal.LowValue = 0
        Me.limColorVal.MaxValue = 221
        Me.limColorVal.MinValue = 0
        Me.limColorVal.Name = "limColorVal"
        Me.limColorVal.RefreshWindow = Nothing
        Me.limColorVal.Size = New System.Drawing.Size(200, 20)
        Me.limColorVal.StopChangeEvent = True
        Me.limColorVal.TabIndex = 5
        Me.limColorVal.TextIdent = ""
        Me.limColorVal.TransparentBackground = True
        Me.limColorVal.UnitNo = -1
        Me.limColorVal.UppValue = 221
        '
        'lblColorVal
        '
        Me.lblColorVal.DataIdent = "deviation"
        Me.lblColorVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblColorVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblColorVal.Location = New System.Drawing.Point(134, 82)
        Me.lblColorVal.Name = "lblColorVal"
        Me.lblColorVal.RefreshWindow = Nothing
        Me.lblColorVal.Size = New System.Drawing.Size(91, 16)
        Me.lblColorVal.StopChangeEvent = True
        Me.lblColorVal.TabIndex = 4
        Me.lblColorVal.Text = "999.99"
        Me.lblColorVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblColorVal.TextIdent = ""
        Me.lblColorVal.TransparentBackground = True
        Me.lblColorVal.UnitNo = -1
        '
        'limAveColor
        '
        Me.limAveColor.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAveColor.BackColor = System.Drawing.SystemColors.Window
        Me.limAveColor.DataIdent = ""
        Me.limAveColor.DataIdentLow = "lowerDifference"
        Me.limAveColor.DataIdentUpp = "upperDifference"
        Me.limAveColor.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limAveColor.DecimalDigits = 0
        Me.limAveColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAveColor.Location = New System.Drawing.Point(127, 44)
        Me.limAveColor.LowValue = 0
        Me.limAveColor.MaxValue = 442
        Me.limAveColor.MinValue = 0
        Me.limAveColor.Name = "limAveColor"
        Me.limAveColor.RefreshWindow = Nothing
        Me.limAveColor.Size = New System.Drawing.Size(200, 20)
        Me.limAveColor.StopChangeEvent = True
        Me.limAveColor.TabIndex = 3
        Me.limAveColor.TextIdent = ""
        Me.limAveColor.TransparentBackground = True
        Me.limAveColor.UnitNo = -1
        Me.limAveColor.UppValue = 442
        '
        'lblAverage
        '
        Me.lblAverage.DataIdent = "difference"
        Me.lblAverage.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAverage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAverage.Location = New System.Drawing.Point(134, 26)
        Me.lblAverage.Name = "lblAverage"
        Me.lblAverage.RefreshWindow = Nothing
        Me.lblAverage.Size = New System.Drawing.Size(91, 16)
        Me.lblAverage.StopChangeEvent = True
        Me.lblAverage.TabIndex = 2
        Me.lblAverage.Text = "999.99"
        Me.lblAverage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAverage.TextIdent = ""
        Me.lblAverage.TransparentBackground = True
        Me.lblAverage.UnitNo = -1
        '
        'lblColor
        '
        Me.lblColor.DataIdent = ""
        Me.lblColor.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblColor.Location = New System.Drawing.Point(9, 82)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.RefreshWindow = Nothing
        Me.lblColor.Size = New System.Drawing.Size(116, 16)
        Me.lblColor.StopChangeEvent = True
        Me.lblColor.TabIndex = 1
        Me.lblColor.Text = "色偏差 : "
        Me.lblColor.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblColor.TextIdent = ""
        Me.lblColor.TransparentBackground = True
        Me.lblColor.UnitNo = -1
        '
        'lblAverageColor
        '
        Me.lblAverageColor.DataIdent = ""
        Me.lblAverageColor.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAverageColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAverageColor.Location = New System.Drawing.Point(9, 26)
        Me.lblAverageColor.Name = "lblAverageColor"
        Me.lblAverageColor.RefreshWindow = Nothing
        Me.lblAverageColor.Size = New System.Drawing.Size(123, 16)
        Me.lblAverageColor.StopChangeEvent = True
        Me.lblAverageColor.TabIndex = 0
        Me.lblAverageColor.Text = "平均色差 : "
        Me.lblAverageColor.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAverageColor.TextIdent = ""
        Me.lblAverageColor.TransparentBackground = True
        Me.lblAverageColor.UnitNo = -1
        '
        'grpParam
        '
        Me.grpParam.Controls.Add(Me.chkSeikiUmu)
        Me.grpParam.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParam.FrameWidth = 2
        Me.grpParam.Location = New System.Drawing.Point(13, 15)
        Me.grpParam.Name = "grpParam"
        Me.grpParam.Size = New System.Drawing.Size(341, 74)
        Me.grpParam.TextIdent = ""
        Me.grpParam.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpParam.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParam.TitleText = "補正条件"
        Me.grpParam.TransparentBackground = False
        '
        'chkSeikiUmu
        '
        Me.chkSeikiUmu.DataIdent = "normalization"
        Me.chkSeikiUmu.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSeikiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSeikiUmu.Location = New System.Drawing.Point(15, 34)
        Me.chkSeikiUmu.Name = "chkSeikiUmu"
        Me.chkSeikiUmu.RefreshWindow = Nothing
        Me.chkSeikiUmu.Size = New System.Drawing.Size(121, 18)
        Me.chkSeikiUmu.TabIndex = 3
        Me.chkSeikiUmu.Text = "正規化"
        Me.chkSeikiUmu.TextIdent = ""
        Me.chkSeikiUmu.UnitNo = -1
        Me.chkSeikiUmu.ValueOff = 0
        Me.chkSeikiUmu.ValueOn = 1
        '
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.btnMeassureMono)
        Me.tabMenu3.Controls.Add(Me.lblMeassurementMono)
        Me.tabMenu3.Controls.Add(Me.grpJudgeCondMono)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu3.Tag = "MONO"
        Me.tabMenu3.Text = "計測パラメータ "
        '
        'btnMeassureMono
        '
        Me.btnMeassureMono.BorderColor = System.Drawing.Color.Empty
        Me.btnMeassureMono.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeassureMono.DataIdent = ""
        Me.btnMeassureMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeassureMono.DropDownMenu = Nothing
        Me.btnMeassureMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeassureMono.Icon = Nothing
        Me.btnMeassureMono.IconDisabled = Nothing
        Me.btnMeassureMono.ImageDisabled = Nothing
        Me.btnMeassureMono.ImageEnabledOFF = Nothing
        Me.btnMeassureMono.ImageEnabledON = Nothing
        Me.btnMeassureMono.Location = New System.Drawing.Point(248, 468)
        Me.btnMeassureMono.Name = "btnMeassureMono"
        Me.btnMeassureMono.RefreshWindow = Nothing
        Me.btnMeassureMono.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassureMono.StopChangeEvent = True
        Me.btnMeassureMono.TabIndex = 54
        Me.btnMeassureMono.Text = "計測"
        Me.btnMeassureMono.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeassureMono.TextIdent = ""
        Me.btnMeassureMono.TransparentBackground = False
        Me.btnMeassureMono.UnitNo = -1
        '
        'lblMeassurementMono
        '
        Me.lblMeassurementMono.DataIdent = ""
        Me.lblMeassurementMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurementMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassurementMono.Location = New System.Drawing.Point(22, 475)
        Me.lblMeassurementMono.Name = "lblMeassurementMono"
        Me.lblMeassurementMono.RefreshWindow = Nothing
        Me.lblMeassurementMono.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurementMono.StopChangeEvent = True
        Me.lblMeassurementMono.TabIndex = 53
        Me.lblMeassurementMono.Text = "この処理項目をテスト計測する"
        Me.lblMeassurementMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurementMono.TextIdent = ""
        Me.lblMeassurementMono.TransparentBackground = True
        Me.lblMeassurementMono.UnitNo = -1
        '
        'grpJudgeCondMono
        '
        Me.grpJudgeCondMono.Controls.Add(Me.limDiffDev)
        Me.grpJudgeCondMono.Controls.Add(Me.lblDiffDev)
        Me.grpJudgeCondMono.Controls.Add(Me.limAveDiff)
        Me.grpJudgeCondMono.Controls.Add(Me.lblDiffAve)
        Me.grpJudgeCondMono.Controls.Add(Me.lblDiffDevTitle)
        Me.grpJudgeCondMono.Controls.Add(Me.lblDiffAveTitle)
        Me.grpJudgeCondMono.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeCondMono.FrameWidth = 2
        Me.grpJudgeCondMono.Location = New System.Drawing.Point(13, 499)
        Me.grpJudgeCondMono.Name = "grpJudgeCondMono"
        Me.grpJudgeCondMono.Size = New System.Drawing.Size(341, 137)
        Me.grpJudgeCondMono.TextIdent = ""
        Me.grpJudgeCondMono.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpJudgeCondMono.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudgeCondMono.TitleText = "判定条件"
        Me.grpJudgeCondMono.TransparentBackground = False
        '
        'limDiffDev
        '
        Me.limDiffDev.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limDiffDev.BackColor = System.Drawing.SystemColors.Window
        Me.limDiffDev.DataIdent = ""
        Me.limDiffDev.DataIdentLow = "monoLowerDeviation"
        Me.limDiffDev.DataIdentUpp = "monoUpperDeviation"
        Me.limDiffDev.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limDiffDev.DecimalDigits = 0
        Me.limDiffDev.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limDiffDev.Location = New System.Drawing.Point(127, 100)
        Me.limDiffDev.LowValue = 0
        Me.limDiffDev.MaxValue = 221
        Me.limDiffDev.MinValue = 0
        Me.limDiffDev.Name = "limDiffDev"
        Me.limDiffDev.RefreshWindow = Nothing
        Me.limDiffDev.Size = New System.Drawing.Size(200, 20)
        Me.limDiffDev.StopChangeEvent = True
        Me.limDiffDev.TabIndex = 5
        Me.limDiffDev.TextIdent = ""
        Me.limDiffDev.TransparentBackground = True
        Me.limDiffDev.UnitNo = -1
        Me.limDiffDev.UppValue = 221
        '
        'lblDiffDev
        '
        Me.lblDiffDev.DataIdent = "monoDeviation"
        Me.lblDiffDev.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDiffDev.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDiffDev.Location = New System.Drawing.Point(144, 82)
        Me.lblDiffDev.Name = "lblDiffDev"
        Me.lblDiffDev.RefreshWindow = Nothing
        Me.lblDiffDev.Size = New System.Drawing.Size(84, 16)
        Me.lblDiffDev.StopChangeEvent = True
        Me.lblDiffDev.TabIndex = 4
        Me.lblDiffDev.Text = "999.99"
        Me.lblDiffDev.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDiffDev.TextIdent = ""
        Me.lblDiffDev.TransparentBackground = True
        Me.lblDiffDev.UnitNo = -1
        '
        'limAveDiff
        '
        Me.limAveDiff.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAveDiff.BackColor = System.Drawing.SystemColors.Window
        Me.limAveDiff.DataIdent = ""
        Me.limAveDiff.DataIdentLow = "monoLowerDifference"
        Me.limAveDiff.DataIdentUpp = "monoUpperDiffrence"
        Me.limAveDiff.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limAveDiff.DecimalDigits = 0
        Me.limAveDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAveDiff.Location = New System.Drawing.Point(127, 44)
        Me.limAveDiff.LowValue = 0
        Me.limAveDiff.MaxValue = 442
        Me.limAveDiff.MinValue = 0
        Me.limAveDiff.Name = "limAveDiff"
        Me.limAveDiff.RefreshWindow = Nothing
        Me.limAveDiff.Size = New System.Drawing.Size(200, 20)
        Me.limAveDiff.StopChangeEvent = True
        Me.limAveDiff.TabIndex = 3
        Me.limAveDiff.TextIdent = ""
        Me.limAveDiff.TransparentBackground = True
        Me.limAveDiff.UnitNo = -1
        Me.limAveDiff.UppValue = 442
        '
        'lblDiffAve
        '
        Me.lblDiffAve.DataIdent = "monoAverage"
        Me.lblDiffAve.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDiffAve.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDiffAve.Location = New System.Drawing.Point(144, 26)
        Me.lblDiffAve.Name = "lblDiffAve"
        Me.lblDiffAve.RefreshWindow = Nothing
        Me.lblDiffAve.Size = New System.Drawing.Size(84, 16)
        Me.lblDiffAve.StopChangeEvent = True
        Me.lblDiffAve.TabIndex = 2
        Me.lblDiffAve.Text = "999.99"
        Me.lblDiffAve.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDiffAve.TextIdent = ""
        Me.lblDiffAve.TransparentBackground = True
        Me.lblDiffAve.UnitNo = -1
        '
        'lblDiffDevTitle
        '
        Me.lblDiffDevTitle.DataIdent = ""
        Me.lblDiffDevTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDiffDevTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDiffDevTitle.Location = New System.Drawing.Point(9, 82)
        Me.lblDiffDevTitle.Name = "lblDiffDevTitle"
        Me.lblDiffDevTitle.RefreshWindow = Nothing
        Me.lblDiffDevTitle.Size = New System.Drawing.Size(135, 16)
        Me.lblDiffDevTitle.StopChangeEvent = True
        Me.lblDiffDevTitle.TabIndex = 1
        Me.lblDiffDevTitle.Text = "濃度偏差 : "
        Me.lblDiffDevTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDiffDevTitle.TextIdent = ""
        Me.lblDiffDevTitle.TransparentBackground = True
        Me.lblDiffDevTitle.UnitNo = -1
        '
        'lblDiffAveTitle
        '
        Me.lblDiffAveTitle.DataIdent = ""
        Me.lblDiffAveTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDiffAveTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDiffAveTitle.Location = New System.Drawing.Point(9, 26)
        Me.lblDiffAveTitle.Name = "lblDiffAveTitle"
        Me.lblDiffAveTitle.RefreshWindow = Nothing
        Me.lblDiffAveTitle.Size = New System.Drawing.Size(128, 16)
        Me.lblDiffAveTitle.StopChangeEvent = True
        Me.lblDiffAveTitle.TabIndex = 0
        Me.lblDiffAveTitle.Text = "濃度平均 : "
        Me.lblDiffAveTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDiffAveTitle.TextIdent = ""
        Me.lblDiffAveTitle.TransparentBackground = True
        Me.lblDiffAveTitle.UnitNo = -1
        '
        'tabMenu4
        '
        Me.tabMenu4.Controls.Add(Me.grpTotalJudge)
        Me.tabMenu4.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu4.Name = "tabMenu4"
        Me.tabMenu4.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu4.Tag = ""
        Me.tabMenu4.Text = "出力パラメータ"
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.rdoUndo)
        Me.grpTotalJudge.Controls.Add(Me.rdoDo)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 15)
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
        Me.rdoUndo.Checked = True
        Me.rdoUndo.DataIdent = "overallJudge"
        Me.rdoUndo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUndo.Location = New System.Drawing.Point(199, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(73, 18)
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
        'cbStandard
        '
        Me.cbStandard.DataIdent = "standardFlag"
        Me.cbStandard.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbStandard.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbStandard.Location = New System.Drawing.Point(13, 451)
        Me.cbStandard.Name = "cbStandard"
        Me.cbStandard.RefreshWindow = Nothing
        Me.cbStandard.Size = New System.Drawing.Size(250, 18)
        Me.cbStandard.TabIndex = 14
        Me.cbStandard.Text = "領域設定時に基準色を自動設定する"
        Me.cbStandard.TextIdent = "cbStandard"
        Me.cbStandard.UnitNo = -1
        Me.cbStandard.ValueOff = 0
        Me.cbStandard.ValueOn = 1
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
        Me.tabMenu2.ResumeLayout(False)
        Me.grpReference.ResumeLayout(False)
        Me.grpJudgeCondition.ResumeLayout(False)
        Me.grpParam.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
        Me.grpJudgeCondMono.ResumeLayout(False)
        Me.tabMenu4.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents tabMenu2 As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents figsetAria As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpParam As FZ_CustomControl.GroupPanel
    Friend WithEvents grpJudgeCondition As FZ_CustomControl.GroupPanel
    Friend WithEvents lblAverageColor As FZ_CustomControl.LabelEx
    Friend WithEvents lblColor As FZ_CustomControl.LabelEx
    Friend WithEvents limColorVal As FZ_CustomControl.LimitBox
    Friend WithEvents lblColorVal As FZ_CustomControl.LabelEx
    Friend WithEvents limAveColor As FZ_CustomControl.LimitBox
    Friend WithEvents lblAverage As FZ_CustomControl.LabelEx
    Friend WithEvents btnMonoColor As FZ_CustomControl.ImageButton
    Friend WithEvents tabMenu3 As System.Windows.Forms.TabPage
    Friend WithEvents grpJudgeCondMono As FZ_CustomControl.GroupPanel
    Friend WithEvents limDiffDev As FZ_CustomControl.LimitBox
    Friend WithEvents lblDiffDev As FZ_CustomControl.LabelEx
    Friend WithEvents limAveDiff As FZ_CustomControl.LimitBox
    Friend WithEvents lblDiffAve As FZ_CustomControl.LabelEx
    Friend WithEvents lblDiffDevTitle As FZ_CustomControl.LabelEx
    Friend WithEvents lblDiffAveTitle As FZ_CustomControl.LabelEx
    Friend WithEvents tabMenu4 As System.Windows.Forms.TabPage
    Friend WithEvents grpTotalJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents btnDispAllTab As FZ_CustomControl.ImageButton
    Friend WithEvents chkSeikiUmu As FZ_CustomControl.CheckBoxEx
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpReference As FZ_CustomControl.GroupPanel
    Friend WithEvents colsetReference As FZ_CustomControl.ColorSetControl
    Friend WithEvents btnReference As FZ_CustomControl.ImageButton
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    Friend WithEvents btnMeassureMono As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurementMono As FZ_CustomControl.LabelEx
    Friend WithEvents cbStandard As FZ_CustomControl.CheckBoxEx
End Class
