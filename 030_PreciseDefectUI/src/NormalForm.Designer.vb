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
        Me.tabRegion = New System.Windows.Forms.TabPage
        Me.figRegion = New FZ_CustomControl.FigureSetControl
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.tabParam = New System.Windows.Forms.TabPage
        Me.grpDisplay = New FZ_CustomControl.GroupPanel
        Me.chkDispElement = New FZ_CustomControl.CheckBoxEx
        Me.chkDispProfile = New FZ_CustomControl.CheckBoxEx
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.btnMease = New FZ_CustomControl.ImageButton
        Me.grpMeasParam = New FZ_CustomControl.GroupPanel
        Me.cmbColor = New FZ_CustomControl.ComboBoxEx
        Me.lblcolor = New FZ_CustomControl.LabelEx
        Me.sldAreaJudge = New FZ_CustomControl.SliderSet
        Me.chkMeasArea = New FZ_CustomControl.CheckBoxEx
        Me.lblMeasAreaCaution = New FZ_CustomControl.LabelEx
        Me.pnlJudge = New FZ_CustomControl.GroupPanel
        Me.lblCondDefValue = New FZ_CustomControl.LabelEx
        Me.numAreaJudge = New FZ_CustomControl.NumericBox
        Me.lblCondAreaValue = New FZ_CustomControl.LabelEx
        Me.lblAreaJudge = New FZ_CustomControl.LabelEx
        Me.SliderSet1 = New FZ_CustomControl.SliderSet
        Me.pnlDefect = New FZ_CustomControl.GroupPanel
        Me.cbdirection8 = New FZ_CustomControl.CheckBoxEx
        Me.cbdirectionY = New FZ_CustomControl.CheckBoxEx
        Me.cbdirectionX = New FZ_CustomControl.CheckBoxEx
        Me.lbldirection = New FZ_CustomControl.LabelEx
        Me.vsyCompPitch = New FZ_CustomControl.ValueSetControl
        Me.lblyCompPitch = New FZ_CustomControl.LabelEx
        Me.vsxCompPitch = New FZ_CustomControl.ValueSetControl
        Me.lblxCompPitch = New FZ_CustomControl.LabelEx
        Me.vsyElmPitch = New FZ_CustomControl.ValueSetControl
        Me.lblyElmPitch = New FZ_CustomControl.LabelEx
        Me.vsxElmPitch = New FZ_CustomControl.ValueSetControl
        Me.lblxElmPitch = New FZ_CustomControl.LabelEx
        Me.vsyElmSize = New FZ_CustomControl.ValueSetControl
        Me.lblyElmSize = New FZ_CustomControl.LabelEx
        Me.vsxElmSize = New FZ_CustomControl.ValueSetControl
        Me.lblxElmSize = New FZ_CustomControl.LabelEx
        Me.tabOutput = New System.Windows.Forms.TabPage
        Me.pnlTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rbNo = New FZ_CustomControl.RadioButtonEx
        Me.rbYes = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx1 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx2 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx3 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx4 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx5 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.RadioButtonEx6 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx7 = New FZ_CustomControl.RadioButtonEx
        Me.RadioButtonEx8 = New FZ_CustomControl.RadioButtonEx
        Me.CheckBoxEx1 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx2 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx3 = New FZ_CustomControl.CheckBoxEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.ValueSetControl1 = New FZ_CustomControl.ValueSetControl
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.ValueSetControl2 = New FZ_CustomControl.ValueSetControl
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.ValueSetControl3 = New FZ_CustomControl.ValueSetControl
        Me.LabelEx5 = New FZ_CustomControl.LabelEx
        Me.ValueSetControl4 = New FZ_CustomControl.ValueSetControl
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.ValueSetControl5 = New FZ_CustomControl.ValueSetControl
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.ValueSetControl6 = New FZ_CustomControl.ValueSetControl
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
        Me.tcNormal.SuspendLayout()
        Me.tabRegion.SuspendLayout()
        Me.tabParam.SuspendLayout()
        Me.grpDisplay.SuspendLayout()
        Me.grpMeasParam.SuspendLayout()
        Me.pnlJudge.SuspendLayout()
        Me.pnlDefect.SuspendLayout()
        Me.tabOutput.SuspendLayout()
        Me.pnlTotalJudge.SuspendLayout()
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
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabRegion)
        Me.tcNormal.Controls.Add(Me.tabParam)
        Me.tcNormal.Controls.Add(Me.tabOutput)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabRegion
        '
        Me.tabRegion.Controls.Add(Me.figRegion)
        Me.tabRegion.Controls.Add(Me.btnHelp)
        Me.tabRegion.Controls.Add(Me.btnCancel)
        Me.tabRegion.Controls.Add(Me.btnOK)
        Me.tabRegion.Controls.Add(Me.zoomMain)
        Me.tabRegion.Controls.Add(Me.imgMain)
        Me.tabRegion.Location = New System.Drawing.Point(4, 22)
        Me.tabRegion.Name = "tabRegion"
        Me.tabRegion.Size = New System.Drawing.Size(1016, 702)
        Me.tabRegion.Text = "領域設定"
        '
        'figRegion
        '
        Me.figRegion.CautionMessage = "図形登録してください。"
        Me.figRegion.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figRegion.CircleMode = 1
        Me.figRegion.DataIdent = ""
        Me.figRegion.DataIdentNum_Figure = 0
        Me.figRegion.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figRegion.DeleteDisable = True
        Me.figRegion.FigureKind = &H3
        Me.figRegion.FigureMax = 8
        Me.figRegion.ImageWindow = Me.imgMain
        Me.figRegion.LineArrowMode = False
        Me.figRegion.Location = New System.Drawing.Point(13, 15)
        Me.figRegion.Name = "figRegion"
        Me.figRegion.NotOnlyFigureEnabled = False
        Me.figRegion.OrNotEnabled = True
        Me.figRegion.RefreshWindow = Nothing
        Me.figRegion.SelectedIndex = -1
        Me.figRegion.Size = New System.Drawing.Size(320, 420)
        Me.figRegion.StopChangeEvent = True
        Me.figRegion.TabIndex = 6
        Me.figRegion.Text = "FigureSetControl1"
        Me.figRegion.TextIdent = ""
        Me.figRegion.TransparentBackground = True
        Me.figRegion.UnitNo = -1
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
        Me.imgMain.magnification = -1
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
        'tabParam
        '
        Me.tabParam.Controls.Add(Me.grpDisplay)
        Me.tabParam.Controls.Add(Me.lblMeassurement)
        Me.tabParam.Controls.Add(Me.btnMease)
        Me.tabParam.Controls.Add(Me.grpMeasParam)
        Me.tabParam.Controls.Add(Me.lblMeasAreaCaution)
        Me.tabParam.Controls.Add(Me.pnlJudge)
        Me.tabParam.Controls.Add(Me.pnlDefect)
        Me.tabParam.Location = New System.Drawing.Point(4, 22)
        Me.tabParam.Name = "tabParam"
        Me.tabParam.Size = New System.Drawing.Size(1016, 702)
        Me.tabParam.Text = "計測パラメータ"
        '
        'grpDisplay
        '
        Me.grpDisplay.Controls.Add(Me.chkDispElement)
        Me.grpDisplay.Controls.Add(Me.chkDispProfile)
        Me.grpDisplay.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDisplay.FrameWidth = 2
        Me.grpDisplay.Location = New System.Drawing.Point(712, 505)
        Me.grpDisplay.Name = "grpDisplay"
        Me.grpDisplay.Size = New System.Drawing.Size(193, 90)
        Me.grpDisplay.TextIdent = "DisplaySetting"
        Me.grpDisplay.TitleColor = System.Drawing.Color.Black
        Me.grpDisplay.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDisplay.TitleText = "表示設定"
        Me.grpDisplay.TransparentBackground = True
        '
        'chkDispElement
        '
        Me.chkDispElement.DataIdent = "dispElement"
        Me.chkDispElement.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkDispElement.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkDispElement.Location = New System.Drawing.Point(8, 52)
        Me.chkDispElement.Name = "chkDispElement"
        Me.chkDispElement.RefreshWindow = Me.imgMain
        Me.chkDispElement.Size = New System.Drawing.Size(166, 18)
        Me.chkDispElement.TabIndex = 15
        Me.chkDispElement.Text = "比較エレメント表示"
        Me.chkDispElement.TextIdent = "DispElement"
        Me.chkDispElement.UnitNo = -1
        Me.chkDispElement.ValueOff = 0
        Me.chkDispElement.ValueOn = 1
        '
        'chkDispProfile
        '
        Me.chkDispProfile.Checked = True
        Me.chkDispProfile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDispProfile.DataIdent = "dispProfile"
        Me.chkDispProfile.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkDispProfile.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkDispProfile.Location = New System.Drawing.Point(8, 28)
        Me.chkDispProfile.Name = "chkDispProfile"
        Me.chkDispProfile.RefreshWindow = Me.imgMain
        Me.chkDispProfile.Size = New System.Drawing.Size(149, 18)
        Me.chkDispProfile.TabIndex = 14
        Me.chkDispProfile.Text = "プロファイル表示"
        Me.chkDispProfile.TextIdent = "DispProfile"
        Me.chkDispProfile.UnitNo = -1
        Me.chkDispProfile.ValueOff = 0
        Me.chkDispProfile.ValueOn = 1
        '
        'lblMeassurement
        '
        Me.lblMeassurement.DataIdent = ""
        Me.lblMeassurement.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurement.Location = New System.Drawing.Point(13, 470)
        Me.lblMeassurement.Name = "lblMeassurement"
        Me.lblMeassurement.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurement.RefreshWindow = Nothing
        Me.lblMeassurement.Size = New System.Drawing.Size(238, 23)
        Me.lblMeassurement.StopChangeEvent = True
        Me.lblMeassurement.TabIndex = 28
        Me.lblMeassurement.Text = "この処理項目をテスト計測する"
        Me.lblMeassurement.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement.TextIdent = "MeasureMsg"
        Me.lblMeassurement.TransparentBackground = True
        Me.lblMeassurement.UnitNo = -1
        '
        'btnMease
        '
        Me.btnMease.BorderColor = System.Drawing.Color.Empty
        Me.btnMease.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMease.DataIdent = ""
        Me.btnMease.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMease.DropDownMenu = Nothing
        Me.btnMease.Icon = Nothing
        Me.btnMease.IconDisabled = Nothing
        Me.btnMease.ImageDisabled = Nothing
        Me.btnMease.ImageEnabledOFF = Nothing
        Me.btnMease.ImageEnabledON = Nothing
        Me.btnMease.Location = New System.Drawing.Point(266, 467)
        Me.btnMease.Name = "btnMease"
        Me.btnMease.RefreshWindow = Nothing
        Me.btnMease.Size = New System.Drawing.Size(98, 26)
        Me.btnMease.StopChangeEvent = True
        Me.btnMease.TabIndex = 27
        Me.btnMease.Text = "計測"
        Me.btnMease.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMease.TextIdent = "Measure"
        Me.btnMease.TransparentBackground = False
        Me.btnMease.UnitNo = -1
        '
        'grpMeasParam
        '
        Me.grpMeasParam.Controls.Add(Me.cmbColor)
        Me.grpMeasParam.Controls.Add(Me.lblcolor)
        Me.grpMeasParam.Controls.Add(Me.sldAreaJudge)
        Me.grpMeasParam.Controls.Add(Me.chkMeasArea)
        Me.grpMeasParam.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMeasParam.FrameWidth = 2
        Me.grpMeasParam.Location = New System.Drawing.Point(13, 274)
        Me.grpMeasParam.Name = "grpMeasParam"
        Me.grpMeasParam.Size = New System.Drawing.Size(351, 163)
        Me.grpMeasParam.TextIdent = "pnlMeas"
        Me.grpMeasParam.TitleColor = System.Drawing.Color.Black
        Me.grpMeasParam.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpMeasParam.TitleText = "計測パラメータ"
        Me.grpMeasParam.TransparentBackground = True
        '
        'cmbColor
        '
        Me.cmbColor.DataIdent = "color"
        Me.cmbColor.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbColor.Items.Add("##rbcolor0")
        Me.cmbColor.Items.Add("##rbcolor1")
        Me.cmbColor.Items.Add("##rbcolor2")
        Me.cmbColor.Location = New System.Drawing.Point(156, 29)
        Me.cmbColor.Name = "cmbColor"
        Me.cmbColor.RefreshWindow = Me.imgMain
        Me.cmbColor.Size = New System.Drawing.Size(178, 20)
        Me.cmbColor.TabIndex = 32
        Me.cmbColor.UnitNo = -1
        '
        'lblcolor
        '
        Me.lblcolor.DataIdent = ""
        Me.lblcolor.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblcolor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblcolor.Location = New System.Drawing.Point(12, 29)
        Me.lblcolor.Name = "lblcolor"
        Me.lblcolor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblcolor.RefreshWindow = Nothing
        Me.lblcolor.Size = New System.Drawing.Size(82, 20)
        Me.lblcolor.StopChangeEvent = True
        Me.lblcolor.TabIndex = 31
        Me.lblcolor.Text = "検出対象色:"
        Me.lblcolor.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblcolor.TextIdent = "lblcolor"
        Me.lblcolor.TransparentBackground = True
        Me.lblcolor.UnitNo = -1
        '
        'sldAreaJudge
        '
        Me.sldAreaJudge.DataIdent = "areaJudge"
        Me.sldAreaJudge.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldAreaJudge.DecimalDigits = 0
        Me.sldAreaJudge.Interval = 10
        Me.sldAreaJudge.LargeChange = 5
        Me.sldAreaJudge.Location = New System.Drawing.Point(31, 79)
        Me.sldAreaJudge.MaxValue = 999
        Me.sldAreaJudge.Measurement = 0
        Me.sldAreaJudge.MinValue = 0
        Me.sldAreaJudge.Name = "sldAreaJudge"
        Me.sldAreaJudge.PushMargin = 500
        Me.sldAreaJudge.RefreshWindow = Me.imgMain
        Me.sldAreaJudge.Size = New System.Drawing.Size(310, 81)
        Me.sldAreaJudge.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldAreaJudge.SmallChange = 1
        Me.sldAreaJudge.StopChangeEvent = True
        Me.sldAreaJudge.TabIndex = 14
        Me.sldAreaJudge.TabStop = False
        Me.sldAreaJudge.Text = "SliderSet1"
        Me.sldAreaJudge.TextIdent = "JudgeArea"
        Me.sldAreaJudge.TickFrequency = 100
        Me.sldAreaJudge.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldAreaJudge.Title = "面積判定欠陥度："
        Me.sldAreaJudge.TrackBarOnly = False
        Me.sldAreaJudge.TransparentBackground = True
        Me.sldAreaJudge.UnitNo = -1
        '
        'chkMeasArea
        '
        Me.chkMeasArea.DataIdent = "measArea"
        Me.chkMeasArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkMeasArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkMeasArea.Location = New System.Drawing.Point(12, 55)
        Me.chkMeasArea.Name = "chkMeasArea"
        Me.chkMeasArea.RefreshWindow = Me.imgMain
        Me.chkMeasArea.Size = New System.Drawing.Size(190, 18)
        Me.chkMeasArea.TabIndex = 9
        Me.chkMeasArea.Text = "面積計測"
        Me.chkMeasArea.TextIdent = "MeasureArea"
        Me.chkMeasArea.UnitNo = -1
        Me.chkMeasArea.ValueOff = 0
        Me.chkMeasArea.ValueOn = 1
        '
        'lblMeasAreaCaution
        '
        Me.lblMeasAreaCaution.DataIdent = ""
        Me.lblMeasAreaCaution.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasAreaCaution.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasAreaCaution.ForeColor = System.Drawing.Color.Black
        Me.lblMeasAreaCaution.Location = New System.Drawing.Point(13, 443)
        Me.lblMeasAreaCaution.Name = "lblMeasAreaCaution"
        Me.lblMeasAreaCaution.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasAreaCaution.RefreshWindow = Nothing
        Me.lblMeasAreaCaution.Size = New System.Drawing.Size(354, 20)
        Me.lblMeasAreaCaution.StopChangeEvent = True
        Me.lblMeasAreaCaution.TabIndex = 17
        Me.lblMeasAreaCaution.Text = "面積計測は領域検査モードのとき設定可能です。"
        Me.lblMeasAreaCaution.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMeasAreaCaution.TextIdent = "MeasAreaCaution"
        Me.lblMeasAreaCaution.TransparentBackground = True
        Me.lblMeasAreaCaution.UnitNo = -1
        '
        'pnlJudge
        '
        Me.pnlJudge.Controls.Add(Me.lblCondDefValue)
        Me.pnlJudge.Controls.Add(Me.numAreaJudge)
        Me.pnlJudge.Controls.Add(Me.lblCondAreaValue)
        Me.pnlJudge.Controls.Add(Me.lblAreaJudge)
        Me.pnlJudge.Controls.Add(Me.SliderSet1)
        Me.pnlJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlJudge.FrameWidth = 2
        Me.pnlJudge.Location = New System.Drawing.Point(13, 498)
        Me.pnlJudge.Name = "pnlJudge"
        Me.pnlJudge.Size = New System.Drawing.Size(354, 144)
        Me.pnlJudge.TextIdent = "pnlJudge"
        Me.pnlJudge.TitleColor = System.Drawing.Color.Black
        Me.pnlJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlJudge.TitleText = "判定条件"
        Me.pnlJudge.TransparentBackground = False
        '
        'lblCondDefValue
        '
        Me.lblCondDefValue.DataIdent = ""
        Me.lblCondDefValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCondDefValue.Location = New System.Drawing.Point(109, 24)
        Me.lblCondDefValue.Name = "lblCondDefValue"
        Me.lblCondDefValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCondDefValue.RefreshWindow = Nothing
        Me.lblCondDefValue.Size = New System.Drawing.Size(65, 22)
        Me.lblCondDefValue.StopChangeEvent = True
        Me.lblCondDefValue.TabIndex = 19
        Me.lblCondDefValue.Text = "000.0000"
        Me.lblCondDefValue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCondDefValue.TextIdent = ""
        Me.lblCondDefValue.TransparentBackground = True
        Me.lblCondDefValue.UnitNo = -1
        '
        'numAreaJudge
        '
        Me.numAreaJudge.DataIdent = "upperArea"
        Me.numAreaJudge.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numAreaJudge.DecimalDigits = 4
        Me.numAreaJudge.Location = New System.Drawing.Point(209, 108)
        Me.numAreaJudge.MaxValue = 999999999.9999
        Me.numAreaJudge.Measurement = 0
        Me.numAreaJudge.MinValue = 0
        Me.numAreaJudge.Name = "numAreaJudge"
        Me.numAreaJudge.RefreshWindow = Nothing
        Me.numAreaJudge.Size = New System.Drawing.Size(132, 20)
        Me.numAreaJudge.StopChangeEvent = True
        Me.numAreaJudge.TabIndex = 18
        Me.numAreaJudge.TextIdent = ""
        Me.numAreaJudge.TransparentBackground = False
        Me.numAreaJudge.UnitNo = -1
        Me.numAreaJudge.Value = 0
        '
        'lblCondAreaValue
        '
        Me.lblCondAreaValue.DataIdent = ""
        Me.lblCondAreaValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCondAreaValue.Location = New System.Drawing.Point(99, 108)
        Me.lblCondAreaValue.Name = "lblCondAreaValue"
        Me.lblCondAreaValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCondAreaValue.RefreshWindow = Nothing
        Me.lblCondAreaValue.Size = New System.Drawing.Size(117, 20)
        Me.lblCondAreaValue.StopChangeEvent = True
        Me.lblCondAreaValue.TabIndex = 17
        Me.lblCondAreaValue.Text = "000000000.0000"
        Me.lblCondAreaValue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCondAreaValue.TextIdent = ""
        Me.lblCondAreaValue.TransparentBackground = True
        Me.lblCondAreaValue.UnitNo = -1
        '
        'lblAreaJudge
        '
        Me.lblAreaJudge.DataIdent = ""
        Me.lblAreaJudge.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAreaJudge.Location = New System.Drawing.Point(8, 108)
        Me.lblAreaJudge.Name = "lblAreaJudge"
        Me.lblAreaJudge.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAreaJudge.RefreshWindow = Nothing
        Me.lblAreaJudge.Size = New System.Drawing.Size(95, 17)
        Me.lblAreaJudge.StopChangeEvent = True
        Me.lblAreaJudge.TabIndex = 16
        Me.lblAreaJudge.Text = "面積判定値:"
        Me.lblAreaJudge.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAreaJudge.TextIdent = "AreaJudge:"
        Me.lblAreaJudge.TransparentBackground = True
        Me.lblAreaJudge.UnitNo = -1
        '
        'SliderSet1
        '
        Me.SliderSet1.DataIdent = "criteriaValue"
        Me.SliderSet1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.SliderSet1.DecimalDigits = 0
        Me.SliderSet1.Interval = 10
        Me.SliderSet1.LargeChange = 5
        Me.SliderSet1.Location = New System.Drawing.Point(6, 24)
        Me.SliderSet1.MaxValue = 999
        Me.SliderSet1.Measurement = 0
        Me.SliderSet1.MinValue = 0
        Me.SliderSet1.Name = "SliderSet1"
        Me.SliderSet1.PushMargin = 500
        Me.SliderSet1.RefreshWindow = Me.imgMain
        Me.SliderSet1.Size = New System.Drawing.Size(335, 81)
        Me.SliderSet1.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.SliderSet1.SmallChange = 1
        Me.SliderSet1.StopChangeEvent = True
        Me.SliderSet1.TabIndex = 15
        Me.SliderSet1.TabStop = False
        Me.SliderSet1.Text = "欠陥度判定値:"
        Me.SliderSet1.TextIdent = "DefectJudge:"
        Me.SliderSet1.TickFrequency = 100
        Me.SliderSet1.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.SliderSet1.Title = "欠陥度判定値:"
        Me.SliderSet1.TrackBarOnly = False
        Me.SliderSet1.TransparentBackground = True
        Me.SliderSet1.UnitNo = -1
        '
        'pnlDefect
        '
        Me.pnlDefect.Controls.Add(Me.cbdirection8)
        Me.pnlDefect.Controls.Add(Me.cbdirectionY)
        Me.pnlDefect.Controls.Add(Me.cbdirectionX)
        Me.pnlDefect.Controls.Add(Me.lbldirection)
        Me.pnlDefect.Controls.Add(Me.vsyCompPitch)
        Me.pnlDefect.Controls.Add(Me.lblyCompPitch)
        Me.pnlDefect.Controls.Add(Me.vsxCompPitch)
        Me.pnlDefect.Controls.Add(Me.lblxCompPitch)
        Me.pnlDefect.Controls.Add(Me.vsyElmPitch)
        Me.pnlDefect.Controls.Add(Me.lblyElmPitch)
        Me.pnlDefect.Controls.Add(Me.vsxElmPitch)
        Me.pnlDefect.Controls.Add(Me.lblxElmPitch)
        Me.pnlDefect.Controls.Add(Me.vsyElmSize)
        Me.pnlDefect.Controls.Add(Me.lblyElmSize)
        Me.pnlDefect.Controls.Add(Me.vsxElmSize)
        Me.pnlDefect.Controls.Add(Me.lblxElmSize)
        Me.pnlDefect.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlDefect.FrameWidth = 2
        Me.pnlDefect.Location = New System.Drawing.Point(13, 15)
        Me.pnlDefect.Name = "pnlDefect"
        Me.pnlDefect.Size = New System.Drawing.Size(351, 253)
        Me.pnlDefect.TextIdent = "pnlDefect"
        Me.pnlDefect.TitleColor = System.Drawing.Color.Black
        Me.pnlDefect.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlDefect.TitleText = "検出パラメータ"
        Me.pnlDefect.TransparentBackground = True
        '
        'cbdirection8
        '
        Me.cbdirection8.DataIdent = "direction8"
        Me.cbdirection8.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbdirection8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbdirection8.Location = New System.Drawing.Point(180, 226)
        Me.cbdirection8.Name = "cbdirection8"
        Me.cbdirection8.RefreshWindow = Nothing
        Me.cbdirection8.Size = New System.Drawing.Size(124, 18)
        Me.cbdirection8.TabIndex = 16
        Me.cbdirection8.Text = "斜め方向"
        Me.cbdirection8.TextIdent = "cbdirection8"
        Me.cbdirection8.UnitNo = -1
        Me.cbdirection8.ValueOff = 0
        Me.cbdirection8.ValueOn = 1
        '
        'cbdirectionY
        '
        Me.cbdirectionY.DataIdent = "directionY"
        Me.cbdirectionY.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbdirectionY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbdirectionY.Location = New System.Drawing.Point(180, 204)
        Me.cbdirectionY.Name = "cbdirectionY"
        Me.cbdirectionY.RefreshWindow = Nothing
        Me.cbdirectionY.Size = New System.Drawing.Size(154, 18)
        Me.cbdirectionY.TabIndex = 15
        Me.cbdirectionY.Text = "Y方向（半径方向）"
        Me.cbdirectionY.TextIdent = "cbdirectionY"
        Me.cbdirectionY.UnitNo = -1
        Me.cbdirectionY.ValueOff = 0
        Me.cbdirectionY.ValueOn = 1
        '
        'cbdirectionX
        '
        Me.cbdirectionX.DataIdent = "directionX"
        Me.cbdirectionX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbdirectionX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbdirectionX.Location = New System.Drawing.Point(180, 182)
        Me.cbdirectionX.Name = "cbdirectionX"
        Me.cbdirectionX.RefreshWindow = Nothing
        Me.cbdirectionX.Size = New System.Drawing.Size(154, 18)
        Me.cbdirectionX.TabIndex = 14
        Me.cbdirectionX.Text = "X方向（円周方向）"
        Me.cbdirectionX.TextIdent = "cbdirectionX"
        Me.cbdirectionX.UnitNo = -1
        Me.cbdirectionX.ValueOff = 0
        Me.cbdirectionX.ValueOn = 1
        '
        'lbldirection
        '
        Me.lbldirection.DataIdent = ""
        Me.lbldirection.DataType = FZ_CustomControl.DATATYPE.None
        Me.lbldirection.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lbldirection.Location = New System.Drawing.Point(12, 177)
        Me.lbldirection.Name = "lbldirection"
        Me.lbldirection.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lbldirection.RefreshWindow = Nothing
        Me.lbldirection.Size = New System.Drawing.Size(162, 20)
        Me.lbldirection.StopChangeEvent = True
        Me.lbldirection.TabIndex = 12
        Me.lbldirection.Text = "欠陥検出方向:"
        Me.lbldirection.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbldirection.TextIdent = "lbldirection"
        Me.lbldirection.TransparentBackground = True
        Me.lbldirection.UnitNo = -1
        '
        'vsyCompPitch
        '
        Me.vsyCompPitch.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsyCompPitch.DataIdent = "yCompPitch"
        Me.vsyCompPitch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsyCompPitch.DecimalDigits = 0
        Me.vsyCompPitch.Interval = 100
        Me.vsyCompPitch.Location = New System.Drawing.Point(188, 151)
        Me.vsyCompPitch.MaxValue = 32
        Me.vsyCompPitch.MinValue = 1
        Me.vsyCompPitch.Name = "vsyCompPitch"
        Me.vsyCompPitch.PushChange = 1
        Me.vsyCompPitch.PushMargin = 500
        Me.vsyCompPitch.RefreshWindow = Nothing
        Me.vsyCompPitch.Size = New System.Drawing.Size(149, 25)
        Me.vsyCompPitch.StopChangeEvent = True
        Me.vsyCompPitch.TabIndex = 11
        Me.vsyCompPitch.Text = "ValueSetControl1"
        Me.vsyCompPitch.TextIdent = ""
        Me.vsyCompPitch.TransparentBackground = True
        Me.vsyCompPitch.UnitNo = -1
        Me.vsyCompPitch.Value = 1
        '
        'lblyCompPitch
        '
        Me.lblyCompPitch.DataIdent = ""
        Me.lblyCompPitch.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblyCompPitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblyCompPitch.Location = New System.Drawing.Point(12, 151)
        Me.lblyCompPitch.Name = "lblyCompPitch"
        Me.lblyCompPitch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblyCompPitch.RefreshWindow = Nothing
        Me.lblyCompPitch.Size = New System.Drawing.Size(162, 20)
        Me.lblyCompPitch.StopChangeEvent = True
        Me.lblyCompPitch.TabIndex = 10
        Me.lblyCompPitch.Text = "比較間隔Y:"
        Me.lblyCompPitch.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblyCompPitch.TextIdent = "lblyCompPitch"
        Me.lblyCompPitch.TransparentBackground = True
        Me.lblyCompPitch.UnitNo = -1
        '
        'vsxCompPitch
        '
        Me.vsxCompPitch.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsxCompPitch.DataIdent = "xCompPitch"
        Me.vsxCompPitch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsxCompPitch.DecimalDigits = 0
        Me.vsxCompPitch.Interval = 100
        Me.vsxCompPitch.Location = New System.Drawing.Point(188, 125)
        Me.vsxCompPitch.MaxValue = 32
        Me.vsxCompPitch.MinValue = 1
        Me.vsxCompPitch.Name = "vsxCompPitch"
        Me.vsxCompPitch.PushChange = 1
        Me.vsxCompPitch.PushMargin = 500
        Me.vsxCompPitch.RefreshWindow = Nothing
        Me.vsxCompPitch.Size = New System.Drawing.Size(149, 25)
        Me.vsxCompPitch.StopChangeEvent = True
        Me.vsxCompPitch.TabIndex = 9
        Me.vsxCompPitch.Text = "ValueSetControl1"
        Me.vsxCompPitch.TextIdent = ""
        Me.vsxCompPitch.TransparentBackground = True
        Me.vsxCompPitch.UnitNo = -1
        Me.vsxCompPitch.Value = 1
        '
        'lblxCompPitch
        '
        Me.lblxCompPitch.DataIdent = ""
        Me.lblxCompPitch.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblxCompPitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblxCompPitch.Location = New System.Drawing.Point(12, 125)
        Me.lblxCompPitch.Name = "lblxCompPitch"
        Me.lblxCompPitch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblxCompPitch.RefreshWindow = Nothing
        Me.lblxCompPitch.Size = New System.Drawing.Size(162, 20)
        Me.lblxCompPitch.StopChangeEvent = True
        Me.lblxCompPitch.TabIndex = 8
        Me.lblxCompPitch.Text = "比較間隔X:"
        Me.lblxCompPitch.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblxCompPitch.TextIdent = "lblxCompPitch"
        Me.lblxCompPitch.TransparentBackground = True
        Me.lblxCompPitch.UnitNo = -1
        '
        'vsyElmPitch
        '
        Me.vsyElmPitch.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsyElmPitch.DataIdent = "yElmPitch"
        Me.vsyElmPitch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsyElmPitch.DecimalDigits = 0
        Me.vsyElmPitch.Interval = 100
        Me.vsyElmPitch.Location = New System.Drawing.Point(188, 99)
        Me.vsyElmPitch.MaxValue = 64
        Me.vsyElmPitch.MinValue = 1
        Me.vsyElmPitch.Name = "vsyElmPitch"
        Me.vsyElmPitch.PushChange = 1
        Me.vsyElmPitch.PushMargin = 500
        Me.vsyElmPitch.RefreshWindow = Nothing
        Me.vsyElmPitch.Size = New System.Drawing.Size(149, 25)
        Me.vsyElmPitch.StopChangeEvent = True
        Me.vsyElmPitch.TabIndex = 7
        Me.vsyElmPitch.Text = "ValueSetControl1"
        Me.vsyElmPitch.TextIdent = ""
        Me.vsyElmPitch.TransparentBackground = True
        Me.vsyElmPitch.UnitNo = -1
        Me.vsyElmPitch.Value = 1
        '
        'lblyElmPitch
        '
        Me.lblyElmPitch.DataIdent = ""
        Me.lblyElmPitch.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblyElmPitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblyElmPitch.Location = New System.Drawing.Point(12, 99)
        Me.lblyElmPitch.Name = "lblyElmPitch"
        Me.lblyElmPitch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblyElmPitch.RefreshWindow = Nothing
        Me.lblyElmPitch.Size = New System.Drawing.Size(162, 20)
        Me.lblyElmPitch.StopChangeEvent = True
        Me.lblyElmPitch.TabIndex = 6
        Me.lblyElmPitch.Text = "エレメント作成間隔Y:"
        Me.lblyElmPitch.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblyElmPitch.TextIdent = "lblyElmPitch"
        Me.lblyElmPitch.TransparentBackground = True
        Me.lblyElmPitch.UnitNo = -1
        '
        'vsxElmPitch
        '
        Me.vsxElmPitch.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsxElmPitch.DataIdent = "xElmPitch"
        Me.vsxElmPitch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsxElmPitch.DecimalDigits = 0
        Me.vsxElmPitch.Interval = 100
        Me.vsxElmPitch.Location = New System.Drawing.Point(188, 73)
        Me.vsxElmPitch.MaxValue = 64
        Me.vsxElmPitch.MinValue = 1
        Me.vsxElmPitch.Name = "vsxElmPitch"
        Me.vsxElmPitch.PushChange = 1
        Me.vsxElmPitch.PushMargin = 500
        Me.vsxElmPitch.RefreshWindow = Nothing
        Me.vsxElmPitch.Size = New System.Drawing.Size(149, 25)
        Me.vsxElmPitch.StopChangeEvent = True
        Me.vsxElmPitch.TabIndex = 5
        Me.vsxElmPitch.Text = "ValueSetControl1"
        Me.vsxElmPitch.TextIdent = ""
        Me.vsxElmPitch.TransparentBackground = True
        Me.vsxElmPitch.UnitNo = -1
        Me.vsxElmPitch.Value = 1
        '
        'lblxElmPitch
        '
        Me.lblxElmPitch.DataIdent = ""
        Me.lblxElmPitch.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblxElmPitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblxElmPitch.Location = New System.Drawing.Point(12, 73)
        Me.lblxElmPitch.Name = "lblxElmPitch"
        Me.lblxElmPitch.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblxElmPitch.RefreshWindow = Nothing
        Me.lblxElmPitch.Size = New System.Drawing.Size(162, 20)
        Me.lblxElmPitch.StopChangeEvent = True
        Me.lblxElmPitch.TabIndex = 4
        Me.lblxElmPitch.Text = "エレメント作成間隔X:"
        Me.lblxElmPitch.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblxElmPitch.TextIdent = "lblxElmPitch"
        Me.lblxElmPitch.TransparentBackground = True
        Me.lblxElmPitch.UnitNo = -1
        '
        'vsyElmSize
        '
        Me.vsyElmSize.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsyElmSize.DataIdent = "yElmSize"
        Me.vsyElmSize.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsyElmSize.DecimalDigits = 0
        Me.vsyElmSize.Interval = 100
        Me.vsyElmSize.Location = New System.Drawing.Point(188, 47)
        Me.vsyElmSize.MaxValue = 64
        Me.vsyElmSize.MinValue = 4
        Me.vsyElmSize.Name = "vsyElmSize"
        Me.vsyElmSize.PushChange = 1
        Me.vsyElmSize.PushMargin = 500
        Me.vsyElmSize.RefreshWindow = Nothing
        Me.vsyElmSize.Size = New System.Drawing.Size(149, 25)
        Me.vsyElmSize.StopChangeEvent = True
        Me.vsyElmSize.TabIndex = 3
        Me.vsyElmSize.Text = "ValueSetControl1"
        Me.vsyElmSize.TextIdent = ""
        Me.vsyElmSize.TransparentBackground = True
        Me.vsyElmSize.UnitNo = -1
        Me.vsyElmSize.Value = 4
        '
        'lblyElmSize
        '
        Me.lblyElmSize.DataIdent = ""
        Me.lblyElmSize.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblyElmSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblyElmSize.Location = New System.Drawing.Point(12, 47)
        Me.lblyElmSize.Name = "lblyElmSize"
        Me.lblyElmSize.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblyElmSize.RefreshWindow = Nothing
        Me.lblyElmSize.Size = New System.Drawing.Size(162, 20)
        Me.lblyElmSize.StopChangeEvent = True
        Me.lblyElmSize.TabIndex = 2
        Me.lblyElmSize.Text = "エレメントサイズY:"
        Me.lblyElmSize.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblyElmSize.TextIdent = "lblyElmSize"
        Me.lblyElmSize.TransparentBackground = True
        Me.lblyElmSize.UnitNo = -1
        '
        'vsxElmSize
        '
        Me.vsxElmSize.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsxElmSize.DataIdent = "xElmSize"
        Me.vsxElmSize.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsxElmSize.DecimalDigits = 0
        Me.vsxElmSize.Interval = 100
        Me.vsxElmSize.Location = New System.Drawing.Point(188, 21)
        Me.vsxElmSize.MaxValue = 64
        Me.vsxElmSize.MinValue = 4
        Me.vsxElmSize.Name = "vsxElmSize"
        Me.vsxElmSize.PushChange = 1
        Me.vsxElmSize.PushMargin = 500
        Me.vsxElmSize.RefreshWindow = Nothing
        Me.vsxElmSize.Size = New System.Drawing.Size(149, 25)
        Me.vsxElmSize.StopChangeEvent = True
        Me.vsxElmSize.TabIndex = 1
        Me.vsxElmSize.Text = "ValueSetControl1"
        Me.vsxElmSize.TextIdent = ""
        Me.vsxElmSize.TransparentBackground = True
        Me.vsxElmSize.UnitNo = -1
        Me.vsxElmSize.Value = 4
        '
        'lblxElmSize
        '
        Me.lblxElmSize.DataIdent = ""
        Me.lblxElmSize.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblxElmSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblxElmSize.Location = New System.Drawing.Point(12, 21)
        Me.lblxElmSize.Name = "lblxElmSize"
        Me.lblxElmSize.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblxElmSize.RefreshWindow = Nothing
        Me.lblxElmSize.Size = New System.Drawing.Size(162, 20)
        Me.lblxElmSize.StopChangeEvent = True
        Me.lblxElmSize.TabIndex = 0
        Me.lblxElmSize.Text = "エレメントサイズX:"
        Me.lblxElmSize.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblxElmSize.TextIdent = "lblxElmSize"
        Me.lblxElmSize.TransparentBackground = True
        Me.lblxElmSize.UnitNo = -1
        '
        'tabOutput
        '
        Me.tabOutput.Controls.Add(Me.pnlTotalJudge)
        Me.tabOutput.Location = New System.Drawing.Point(4, 22)
        Me.tabOutput.Name = "tabOutput"
        Me.tabOutput.Size = New System.Drawing.Size(1016, 702)
        Me.tabOutput.Text = "出力パラメータ"
        '
        'pnlTotalJudge
        '
        Me.pnlTotalJudge.Controls.Add(Me.rbNo)
        Me.pnlTotalJudge.Controls.Add(Me.rbYes)
        Me.pnlTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlTotalJudge.FrameWidth = 2
        Me.pnlTotalJudge.Location = New System.Drawing.Point(13, 15)
        Me.pnlTotalJudge.Name = "pnlTotalJudge"
        Me.pnlTotalJudge.Size = New System.Drawing.Size(351, 74)
        Me.pnlTotalJudge.TextIdent = "pnlTotalJudge"
        Me.pnlTotalJudge.TitleColor = System.Drawing.SystemColors.WindowText
        Me.pnlTotalJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlTotalJudge.TitleText = "総合判定反映"
        Me.pnlTotalJudge.TransparentBackground = True
        '
        'rbNo
        '
        Me.rbNo.Checked = True
        Me.rbNo.DataIdent = "overallJudge"
        Me.rbNo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbNo.Location = New System.Drawing.Point(199, 34)
        Me.rbNo.Name = "rbNo"
        Me.rbNo.RefreshWindow = Nothing
        Me.rbNo.Size = New System.Drawing.Size(88, 18)
        Me.rbNo.TabIndex = 2
        Me.rbNo.Text = "しない"
        Me.rbNo.TextIdent = "rbNo"
        Me.rbNo.TransparentBackground = True
        Me.rbNo.UnitNo = -1
        Me.rbNo.Value = 1
        '
        'rbYes
        '
        Me.rbYes.Checked = True
        Me.rbYes.DataIdent = "overallJudge"
        Me.rbYes.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbYes.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbYes.Location = New System.Drawing.Point(15, 34)
        Me.rbYes.Name = "rbYes"
        Me.rbYes.RefreshWindow = Nothing
        Me.rbYes.Size = New System.Drawing.Size(52, 18)
        Me.rbYes.TabIndex = 1
        Me.rbYes.TabStop = False
        Me.rbYes.Text = "する"
        Me.rbYes.TextIdent = "rbYes"
        Me.rbYes.TransparentBackground = True
        Me.rbYes.UnitNo = -1
        Me.rbYes.Value = 0
        '
        'RadioButtonEx1
        '
        Me.RadioButtonEx1.Checked = True
        Me.RadioButtonEx1.DataIdent = "figType"
        Me.RadioButtonEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx1.Location = New System.Drawing.Point(19, 28)
        Me.RadioButtonEx1.Name = "RadioButtonEx1"
        Me.RadioButtonEx1.RefreshWindow = Nothing
        Me.RadioButtonEx1.Size = New System.Drawing.Size(90, 18)
        Me.RadioButtonEx1.TabIndex = 5
        Me.RadioButtonEx1.Text = "直線"
        Me.RadioButtonEx1.TextIdent = "rbFigLine"
        Me.RadioButtonEx1.TransparentBackground = True
        Me.RadioButtonEx1.UnitNo = -1
        Me.RadioButtonEx1.Value = 0
        '
        'RadioButtonEx2
        '
        Me.RadioButtonEx2.Checked = True
        Me.RadioButtonEx2.DataIdent = "figType"
        Me.RadioButtonEx2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx2.Location = New System.Drawing.Point(126, 52)
        Me.RadioButtonEx2.Name = "RadioButtonEx2"
        Me.RadioButtonEx2.RefreshWindow = Nothing
        Me.RadioButtonEx2.Size = New System.Drawing.Size(90, 18)
        Me.RadioButtonEx2.TabIndex = 4
        Me.RadioButtonEx2.Text = "任意領域"
        Me.RadioButtonEx2.TextIdent = "rbFigRegion"
        Me.RadioButtonEx2.TransparentBackground = True
        Me.RadioButtonEx2.UnitNo = -1
        Me.RadioButtonEx2.Value = 4
        '
        'RadioButtonEx3
        '
        Me.RadioButtonEx3.Checked = True
        Me.RadioButtonEx3.DataIdent = "figType"
        Me.RadioButtonEx3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx3.Location = New System.Drawing.Point(19, 52)
        Me.RadioButtonEx3.Name = "RadioButtonEx3"
        Me.RadioButtonEx3.RefreshWindow = Nothing
        Me.RadioButtonEx3.Size = New System.Drawing.Size(90, 18)
        Me.RadioButtonEx3.TabIndex = 3
        Me.RadioButtonEx3.Text = "矩形"
        Me.RadioButtonEx3.TextIdent = "rbFigBox"
        Me.RadioButtonEx3.TransparentBackground = True
        Me.RadioButtonEx3.UnitNo = -1
        Me.RadioButtonEx3.Value = 3
        '
        'RadioButtonEx4
        '
        Me.RadioButtonEx4.Checked = True
        Me.RadioButtonEx4.DataIdent = "figType"
        Me.RadioButtonEx4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx4.Location = New System.Drawing.Point(233, 28)
        Me.RadioButtonEx4.Name = "RadioButtonEx4"
        Me.RadioButtonEx4.RefreshWindow = Nothing
        Me.RadioButtonEx4.Size = New System.Drawing.Size(90, 18)
        Me.RadioButtonEx4.TabIndex = 2
        Me.RadioButtonEx4.Text = "円弧"
        Me.RadioButtonEx4.TextIdent = "rbFigArc"
        Me.RadioButtonEx4.TransparentBackground = True
        Me.RadioButtonEx4.UnitNo = -1
        Me.RadioButtonEx4.Value = 2
        '
        'RadioButtonEx5
        '
        Me.RadioButtonEx5.Checked = True
        Me.RadioButtonEx5.DataIdent = "figType"
        Me.RadioButtonEx5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx5.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx5.Location = New System.Drawing.Point(126, 28)
        Me.RadioButtonEx5.Name = "RadioButtonEx5"
        Me.RadioButtonEx5.RefreshWindow = Nothing
        Me.RadioButtonEx5.Size = New System.Drawing.Size(90, 18)
        Me.RadioButtonEx5.TabIndex = 1
        Me.RadioButtonEx5.Text = "円周"
        Me.RadioButtonEx5.TextIdent = "rbFigCircle"
        Me.RadioButtonEx5.TransparentBackground = True
        Me.RadioButtonEx5.UnitNo = -1
        Me.RadioButtonEx5.Value = 1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(3, 254)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(126, 20)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 21
        Me.LabelEx1.Text = "欠陥色:"
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = "lblcolor"
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'RadioButtonEx6
        '
        Me.RadioButtonEx6.DataIdent = "color"
        Me.RadioButtonEx6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx6.Location = New System.Drawing.Point(283, 254)
        Me.RadioButtonEx6.Name = "RadioButtonEx6"
        Me.RadioButtonEx6.RefreshWindow = Nothing
        Me.RadioButtonEx6.Size = New System.Drawing.Size(68, 18)
        Me.RadioButtonEx6.TabIndex = 20
        Me.RadioButtonEx6.Text = "黒"
        Me.RadioButtonEx6.TextIdent = "rbcolor2"
        Me.RadioButtonEx6.TransparentBackground = True
        Me.RadioButtonEx6.UnitNo = -1
        Me.RadioButtonEx6.Value = 2
        '
        'RadioButtonEx7
        '
        Me.RadioButtonEx7.DataIdent = "color"
        Me.RadioButtonEx7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx7.Location = New System.Drawing.Point(209, 254)
        Me.RadioButtonEx7.Name = "RadioButtonEx7"
        Me.RadioButtonEx7.RefreshWindow = Nothing
        Me.RadioButtonEx7.Size = New System.Drawing.Size(68, 18)
        Me.RadioButtonEx7.TabIndex = 19
        Me.RadioButtonEx7.Text = "白"
        Me.RadioButtonEx7.TextIdent = "rbcolor1"
        Me.RadioButtonEx7.TransparentBackground = True
        Me.RadioButtonEx7.UnitNo = -1
        Me.RadioButtonEx7.Value = 1
        '
        'RadioButtonEx8
        '
        Me.RadioButtonEx8.DataIdent = "color"
        Me.RadioButtonEx8.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx8.Location = New System.Drawing.Point(135, 254)
        Me.RadioButtonEx8.Name = "RadioButtonEx8"
        Me.RadioButtonEx8.RefreshWindow = Nothing
        Me.RadioButtonEx8.Size = New System.Drawing.Size(68, 18)
        Me.RadioButtonEx8.TabIndex = 18
        Me.RadioButtonEx8.Text = "両方"
        Me.RadioButtonEx8.TextIdent = "rbcolor0"
        Me.RadioButtonEx8.TransparentBackground = True
        Me.RadioButtonEx8.UnitNo = -1
        Me.RadioButtonEx8.Value = 0
        '
        'CheckBoxEx1
        '
        Me.CheckBoxEx1.DataIdent = "direction8"
        Me.CheckBoxEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx1.Location = New System.Drawing.Point(202, 230)
        Me.CheckBoxEx1.Name = "CheckBoxEx1"
        Me.CheckBoxEx1.RefreshWindow = Nothing
        Me.CheckBoxEx1.Size = New System.Drawing.Size(149, 18)
        Me.CheckBoxEx1.TabIndex = 16
        Me.CheckBoxEx1.Text = "斜め方向"
        Me.CheckBoxEx1.TextIdent = "cbdirection8"
        Me.CheckBoxEx1.UnitNo = -1
        Me.CheckBoxEx1.ValueOff = 0
        Me.CheckBoxEx1.ValueOn = 1
        '
        'CheckBoxEx2
        '
        Me.CheckBoxEx2.DataIdent = "directionY"
        Me.CheckBoxEx2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx2.Location = New System.Drawing.Point(202, 206)
        Me.CheckBoxEx2.Name = "CheckBoxEx2"
        Me.CheckBoxEx2.RefreshWindow = Nothing
        Me.CheckBoxEx2.Size = New System.Drawing.Size(149, 18)
        Me.CheckBoxEx2.TabIndex = 15
        Me.CheckBoxEx2.Text = "Y方向"
        Me.CheckBoxEx2.TextIdent = "cbdirectionY"
        Me.CheckBoxEx2.UnitNo = -1
        Me.CheckBoxEx2.ValueOff = 0
        Me.CheckBoxEx2.ValueOn = 1
        '
        'CheckBoxEx3
        '
        Me.CheckBoxEx3.DataIdent = "directionX"
        Me.CheckBoxEx3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx3.Location = New System.Drawing.Point(202, 182)
        Me.CheckBoxEx3.Name = "CheckBoxEx3"
        Me.CheckBoxEx3.RefreshWindow = Nothing
        Me.CheckBoxEx3.Size = New System.Drawing.Size(149, 18)
        Me.CheckBoxEx3.TabIndex = 14
        Me.CheckBoxEx3.Text = "X方向"
        Me.CheckBoxEx3.TextIdent = "cbdirectionX"
        Me.CheckBoxEx3.UnitNo = -1
        Me.CheckBoxEx3.ValueOff = 0
        Me.CheckBoxEx3.ValueOn = 1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(3, 182)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(193, 20)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 12
        Me.LabelEx2.Text = "欠陥検出方向:"
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = "lbldirection"
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'ValueSetControl1
        '
        Me.ValueSetControl1.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl1.DataIdent = "yCompPitch"
        Me.ValueSetControl1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl1.DecimalDigits = 0
        Me.ValueSetControl1.Interval = 100
        Me.ValueSetControl1.Location = New System.Drawing.Point(202, 151)
        Me.ValueSetControl1.MaxValue = 32
        Me.ValueSetControl1.MinValue = 1
        Me.ValueSetControl1.Name = "ValueSetControl1"
        Me.ValueSetControl1.PushChange = 1
        Me.ValueSetControl1.PushMargin = 500
        Me.ValueSetControl1.RefreshWindow = Nothing
        Me.ValueSetControl1.Size = New System.Drawing.Size(149, 25)
        Me.ValueSetControl1.StopChangeEvent = True
        Me.ValueSetControl1.TabIndex = 11
        Me.ValueSetControl1.Text = "ValueSetControl1"
        Me.ValueSetControl1.TextIdent = ""
        Me.ValueSetControl1.TransparentBackground = False
        Me.ValueSetControl1.UnitNo = -1
        Me.ValueSetControl1.Value = 1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(3, 156)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(193, 20)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 10
        Me.LabelEx3.Text = "比較間隔Y:"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = "lblyCompPitch"
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'ValueSetControl2
        '
        Me.ValueSetControl2.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl2.DataIdent = "xCompPitch"
        Me.ValueSetControl2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl2.DecimalDigits = 0
        Me.ValueSetControl2.Interval = 100
        Me.ValueSetControl2.Location = New System.Drawing.Point(202, 125)
        Me.ValueSetControl2.MaxValue = 32
        Me.ValueSetControl2.MinValue = 1
        Me.ValueSetControl2.Name = "ValueSetControl2"
        Me.ValueSetControl2.PushChange = 1
        Me.ValueSetControl2.PushMargin = 500
        Me.ValueSetControl2.RefreshWindow = Nothing
        Me.ValueSetControl2.Size = New System.Drawing.Size(149, 25)
        Me.ValueSetControl2.StopChangeEvent = True
        Me.ValueSetControl2.TabIndex = 9
        Me.ValueSetControl2.Text = "ValueSetControl1"
        Me.ValueSetControl2.TextIdent = ""
        Me.ValueSetControl2.TransparentBackground = False
        Me.ValueSetControl2.UnitNo = -1
        Me.ValueSetControl2.Value = 1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(3, 130)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(193, 20)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 8
        Me.LabelEx4.Text = "比較間隔X:"
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = "lblxCompPitch"
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'ValueSetControl3
        '
        Me.ValueSetControl3.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl3.DataIdent = "yElmPitch"
        Me.ValueSetControl3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl3.DecimalDigits = 0
        Me.ValueSetControl3.Interval = 100
        Me.ValueSetControl3.Location = New System.Drawing.Point(202, 99)
        Me.ValueSetControl3.MaxValue = 64
        Me.ValueSetControl3.MinValue = 1
        Me.ValueSetControl3.Name = "ValueSetControl3"
        Me.ValueSetControl3.PushChange = 1
        Me.ValueSetControl3.PushMargin = 500
        Me.ValueSetControl3.RefreshWindow = Nothing
        Me.ValueSetControl3.Size = New System.Drawing.Size(149, 25)
        Me.ValueSetControl3.StopChangeEvent = True
        Me.ValueSetControl3.TabIndex = 7
        Me.ValueSetControl3.Text = "ValueSetControl1"
        Me.ValueSetControl3.TextIdent = ""
        Me.ValueSetControl3.TransparentBackground = False
        Me.ValueSetControl3.UnitNo = -1
        Me.ValueSetControl3.Value = 1
        '
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(3, 104)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(193, 20)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 6
        Me.LabelEx5.Text = "エレメント作成間隔Y:"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = "lblyElmPitch"
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'ValueSetControl4
        '
        Me.ValueSetControl4.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl4.DataIdent = "xElmPitch"
        Me.ValueSetControl4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl4.DecimalDigits = 0
        Me.ValueSetControl4.Interval = 100
        Me.ValueSetControl4.Location = New System.Drawing.Point(202, 73)
        Me.ValueSetControl4.MaxValue = 64
        Me.ValueSetControl4.MinValue = 1
        Me.ValueSetControl4.Name = "ValueSetControl4"
        Me.ValueSetControl4.PushChange = 1
        Me.ValueSetControl4.PushMargin = 500
        Me.ValueSetControl4.RefreshWindow = Nothing
        Me.ValueSetControl4.Size = New System.Drawing.Size(149, 25)
        Me.ValueSetControl4.StopChangeEvent = True
        Me.ValueSetControl4.TabIndex = 5
        Me.ValueSetControl4.Text = "ValueSetControl1"
        Me.ValueSetControl4.TextIdent = ""
        Me.ValueSetControl4.TransparentBackground = False
        Me.ValueSetControl4.UnitNo = -1
        Me.ValueSetControl4.Value = 1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(3, 78)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(193, 20)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 4
        Me.LabelEx6.Text = "エレメント作成間隔X:"
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx6.TextIdent = "lblxElmPitch"
        Me.LabelEx6.TransparentBackground = True
        Me.LabelEx6.UnitNo = -1
        '
        'ValueSetControl5
        '
        Me.ValueSetControl5.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl5.DataIdent = "yElmSize"
        Me.ValueSetControl5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl5.DecimalDigits = 0
        Me.ValueSetControl5.Interval = 100
        Me.ValueSetControl5.Location = New System.Drawing.Point(202, 47)
        Me.ValueSetControl5.MaxValue = 64
        Me.ValueSetControl5.MinValue = 4
        Me.ValueSetControl5.Name = "ValueSetControl5"
        Me.ValueSetControl5.PushChange = 1
        Me.ValueSetControl5.PushMargin = 500
        Me.ValueSetControl5.RefreshWindow = Nothing
        Me.ValueSetControl5.Size = New System.Drawing.Size(149, 25)
        Me.ValueSetControl5.StopChangeEvent = True
        Me.ValueSetControl5.TabIndex = 3
        Me.ValueSetControl5.Text = "ValueSetControl1"
        Me.ValueSetControl5.TextIdent = ""
        Me.ValueSetControl5.TransparentBackground = False
        Me.ValueSetControl5.UnitNo = -1
        Me.ValueSetControl5.Value = 4
        '
        'LabelEx7
        '
        Me.LabelEx7.DataIdent = ""
        Me.LabelEx7.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx7.Location = New System.Drawing.Point(3, 52)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(193, 20)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 2
        Me.LabelEx7.Text = "エレメントサイズX:"
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx7.TextIdent = "lblyElmSize"
        Me.LabelEx7.TransparentBackground = True
        Me.LabelEx7.UnitNo = -1
        '
        'ValueSetControl6
        '
        Me.ValueSetControl6.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl6.DataIdent = "xElmSize"
        Me.ValueSetControl6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl6.DecimalDigits = 0
        Me.ValueSetControl6.Interval = 100
        Me.ValueSetControl6.Location = New System.Drawing.Point(202, 21)
        Me.ValueSetControl6.MaxValue = 64
        Me.ValueSetControl6.MinValue = 4
        Me.ValueSetControl6.Name = "ValueSetControl6"
        Me.ValueSetControl6.PushChange = 1
        Me.ValueSetControl6.PushMargin = 500
        Me.ValueSetControl6.RefreshWindow = Nothing
        Me.ValueSetControl6.Size = New System.Drawing.Size(149, 25)
        Me.ValueSetControl6.StopChangeEvent = True
        Me.ValueSetControl6.TabIndex = 1
        Me.ValueSetControl6.Text = "ValueSetControl1"
        Me.ValueSetControl6.TextIdent = ""
        Me.ValueSetControl6.TransparentBackground = False
        Me.ValueSetControl6.UnitNo = -1
        Me.ValueSetControl6.Value = 4
        '
        'LabelEx8
        '
        Me.LabelEx8.DataIdent = ""
        Me.LabelEx8.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx8.Location = New System.Drawing.Point(3, 26)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(193, 20)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 0
        Me.LabelEx8.Text = "エレメントサイズX:"
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = "lblxElmSize"
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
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
        Me.tabRegion.ResumeLayout(False)
        Me.tabParam.ResumeLayout(False)
        Me.grpDisplay.ResumeLayout(False)
        Me.grpMeasParam.ResumeLayout(False)
        Me.pnlJudge.ResumeLayout(False)
        Me.pnlDefect.ResumeLayout(False)
        Me.tabOutput.ResumeLayout(False)
        Me.pnlTotalJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabRegion As System.Windows.Forms.TabPage
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents tabParam As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents figRegion As FZ_CustomControl.FigureSetControl
    Friend WithEvents tabOutput As System.Windows.Forms.TabPage
    Friend WithEvents RadioButtonEx1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx3 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx4 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx5 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents pnlJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx6 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx7 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx8 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents CheckBoxEx1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx3 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents LabelEx2 As FZ_CustomControl.LabelEx
    Friend WithEvents ValueSetControl1 As FZ_CustomControl.ValueSetControl
    Friend WithEvents LabelEx3 As FZ_CustomControl.LabelEx
    Friend WithEvents ValueSetControl2 As FZ_CustomControl.ValueSetControl
    Friend WithEvents LabelEx4 As FZ_CustomControl.LabelEx
    Friend WithEvents ValueSetControl3 As FZ_CustomControl.ValueSetControl
    Friend WithEvents LabelEx5 As FZ_CustomControl.LabelEx
    Friend WithEvents ValueSetControl4 As FZ_CustomControl.ValueSetControl
    Friend WithEvents LabelEx6 As FZ_CustomControl.LabelEx
    Friend WithEvents ValueSetControl5 As FZ_CustomControl.ValueSetControl
    Friend WithEvents LabelEx7 As FZ_CustomControl.LabelEx
    Friend WithEvents ValueSetControl6 As FZ_CustomControl.ValueSetControl
    Friend WithEvents LabelEx8 As FZ_CustomControl.LabelEx
    Friend WithEvents pnlTotalJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents rbNo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbYes As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpMeasParam As FZ_CustomControl.GroupPanel
    Friend WithEvents sldAreaJudge As FZ_CustomControl.SliderSet
    Friend WithEvents chkMeasArea As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblMeasAreaCaution As FZ_CustomControl.LabelEx
    Friend WithEvents SliderSet1 As FZ_CustomControl.SliderSet
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    Friend WithEvents btnMease As FZ_CustomControl.ImageButton
    Friend WithEvents lblCondAreaValue As FZ_CustomControl.LabelEx
    Friend WithEvents lblAreaJudge As FZ_CustomControl.LabelEx
    Friend WithEvents grpDisplay As FZ_CustomControl.GroupPanel
    Friend WithEvents chkDispElement As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkDispProfile As FZ_CustomControl.CheckBoxEx
    Friend WithEvents numAreaJudge As FZ_CustomControl.NumericBox
    Friend WithEvents lblCondDefValue As FZ_CustomControl.LabelEx
    Friend WithEvents pnlDefect As FZ_CustomControl.GroupPanel
    Friend WithEvents cbdirection8 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbdirectionY As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbdirectionX As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lbldirection As FZ_CustomControl.LabelEx
    Friend WithEvents vsyCompPitch As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblyCompPitch As FZ_CustomControl.LabelEx
    Friend WithEvents vsxCompPitch As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblxCompPitch As FZ_CustomControl.LabelEx
    Friend WithEvents vsyElmPitch As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblyElmPitch As FZ_CustomControl.LabelEx
    Friend WithEvents lblxElmPitch As FZ_CustomControl.LabelEx
    Friend WithEvents vsyElmSize As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblyElmSize As FZ_CustomControl.LabelEx
    Friend WithEvents vsxElmSize As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblxElmSize As FZ_CustomControl.LabelEx
    Friend WithEvents vsxElmPitch As FZ_CustomControl.ValueSetControl
    Friend WithEvents cmbColor As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblcolor As FZ_CustomControl.LabelEx
End Class
