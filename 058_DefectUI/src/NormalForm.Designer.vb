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
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.grpMeasParam = New FZ_CustomControl.GroupPanel
        Me.sldAreaJudge = New FZ_CustomControl.SliderSet
        Me.chkMeasArea = New FZ_CustomControl.CheckBoxEx
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeasAreaCaution = New FZ_CustomControl.LabelEx
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.numUpperArea = New FZ_CustomControl.NumericBox
        Me.lblUpperAreaValue = New FZ_CustomControl.LabelEx
        Me.lblUpperArea = New FZ_CustomControl.LabelEx
        Me.numJudge = New FZ_CustomControl.NumericBox
        Me.lblDefect = New FZ_CustomControl.LabelEx
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.grpOutPutFormat = New FZ_CustomControl.GroupPanel
        Me.cmbLower = New FZ_CustomControl.ComboBoxEx
        Me.cmbUpper = New FZ_CustomControl.ComboBoxEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnMeassureMono = New FZ_CustomControl.ImageButton
        Me.lblMeassurementMono = New FZ_CustomControl.LabelEx
        Me.grpMeasParamM = New FZ_CustomControl.GroupPanel
        Me.sldAreaJudgeM = New FZ_CustomControl.SliderSet
        Me.chkMeasAreaM = New FZ_CustomControl.CheckBoxEx
        Me.lblDefectColor = New FZ_CustomControl.LabelEx
        Me.cmbColor = New FZ_CustomControl.ComboBoxEx
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.NumericBox2 = New FZ_CustomControl.NumericBox
        Me.lblUpperAreaValueM = New FZ_CustomControl.LabelEx
        Me.lblUpperAreaM = New FZ_CustomControl.LabelEx
        Me.numUpperAreaM = New FZ_CustomControl.NumericBox
        Me.lblDefectMono = New FZ_CustomControl.LabelEx
        Me.LabelEx5 = New FZ_CustomControl.LabelEx
        Me.lblMeasAreaCautionM = New FZ_CustomControl.LabelEx
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.cmbLower2 = New FZ_CustomControl.ComboBoxEx
        Me.cmbUpper2 = New FZ_CustomControl.ComboBoxEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.rdoLabel15 = New System.Windows.Forms.RadioButton
        Me.numLabelNumber = New FZ_CustomControl.NumericBox
        Me.rdoUnit = New System.Windows.Forms.RadioButton
        Me.lblOutputData = New FZ_CustomControl.LabelEx
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.grpMeasParam.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.grpOutPutFormat.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.grpMeasParamM.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = Nothing
        Me.tsbNormal.ButtonImageOFF = Nothing
        Me.tsbNormal.ButtonImageON = Nothing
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
        Me.tcNormal.Controls.Add(Me.TabPage2)
        Me.tcNormal.Controls.Add(Me.TabPage1)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(3, 15)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.figsetSetting)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "領域設定"
        '
        'figsetSetting
        '
        Me.figsetSetting.CautionMessage = "図形登録してください"
        Me.figsetSetting.CautionMessageFont = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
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
        Me.figsetSetting.TabIndex = 5
        Me.figsetSetting.TextIdent = ""
        Me.figsetSetting.TransparentBackground = True
        Me.figsetSetting.UnitNo = -1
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
        Me.imgMain.Focused = False
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = -1.0R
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
        Me.imgMain.ZoomRate = 100.0R
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.grpMeasParam)
        Me.tabMenu2.Controls.Add(Me.btnMeassure)
        Me.tabMenu2.Controls.Add(Me.lblMeasAreaCaution)
        Me.tabMenu2.Controls.Add(Me.lblMeassurement)
        Me.tabMenu2.Controls.Add(Me.GroupPanel1)
        Me.tabMenu2.Controls.Add(Me.grpOutPutFormat)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Tag = "COLOR"
        Me.tabMenu2.Text = "計測パラメータ"
        '
        'grpMeasParam
        '
        Me.grpMeasParam.Controls.Add(Me.sldAreaJudge)
        Me.grpMeasParam.Controls.Add(Me.chkMeasArea)
        Me.grpMeasParam.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMeasParam.FrameWidth = 2
        Me.grpMeasParam.Location = New System.Drawing.Point(13, 112)
        Me.grpMeasParam.Name = "grpMeasParam"
        Me.grpMeasParam.Size = New System.Drawing.Size(341, 138)
        Me.grpMeasParam.TextIdent = ""
        Me.grpMeasParam.TitleColor = System.Drawing.Color.Black
        Me.grpMeasParam.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpMeasParam.TitleText = "計測パラメータ"
        Me.grpMeasParam.TransparentBackground = True
        '
        'sldAreaJudge
        '
        Me.sldAreaJudge.DataIdent = "areaJudge"
        Me.sldAreaJudge.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldAreaJudge.DecimalDigits = 0
        Me.sldAreaJudge.Enabled = False
        Me.sldAreaJudge.Interval = 10
        Me.sldAreaJudge.LargeChange = 5
        Me.sldAreaJudge.Location = New System.Drawing.Point(34, 53)
        Me.sldAreaJudge.MaxValue = 999
        Me.sldAreaJudge.Measurement = 0
        Me.sldAreaJudge.MinValue = 0
        Me.sldAreaJudge.Name = "sldAreaJudge"
        Me.sldAreaJudge.PushMargin = 500
        Me.sldAreaJudge.RefreshWindow = Me.imgMain
        Me.sldAreaJudge.Size = New System.Drawing.Size(271, 70)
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
        Me.chkMeasArea.Enabled = False
        Me.chkMeasArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkMeasArea.Location = New System.Drawing.Point(8, 27)
        Me.chkMeasArea.Name = "chkMeasArea"
        Me.chkMeasArea.RefreshWindow = Me.imgMain
        Me.chkMeasArea.Size = New System.Drawing.Size(297, 18)
        Me.chkMeasArea.TabIndex = 9
        Me.chkMeasArea.Text = "面積計測"
        Me.chkMeasArea.TextIdent = ""
        Me.chkMeasArea.UnitNo = -1
        Me.chkMeasArea.ValueOff = 0
        Me.chkMeasArea.ValueOn = 1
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
        Me.btnMeassure.Location = New System.Drawing.Point(248, 449)
        Me.btnMeassure.Name = "btnMeassure"
        Me.btnMeassure.RefreshWindow = Nothing
        Me.btnMeassure.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassure.StopChangeEvent = True
        Me.btnMeassure.TabIndex = 50
        Me.btnMeassure.Text = "計測"
        Me.btnMeassure.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeassure.TextIdent = ""
        Me.btnMeassure.TransparentBackground = False
        Me.btnMeassure.UnitNo = -1
        '
        'lblMeasAreaCaution
        '
        Me.lblMeasAreaCaution.DataIdent = ""
        Me.lblMeasAreaCaution.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasAreaCaution.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasAreaCaution.ForeColor = System.Drawing.Color.Black
        Me.lblMeasAreaCaution.Location = New System.Drawing.Point(13, 256)
        Me.lblMeasAreaCaution.Name = "lblMeasAreaCaution"
        Me.lblMeasAreaCaution.RefreshWindow = Nothing
        Me.lblMeasAreaCaution.Size = New System.Drawing.Size(341, 20)
        Me.lblMeasAreaCaution.StopChangeEvent = True
        Me.lblMeasAreaCaution.TabIndex = 15
        Me.lblMeasAreaCaution.Text = "面積計測は領域検査モードのとき設定可能です。"
        Me.lblMeasAreaCaution.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMeasAreaCaution.TextIdent = "MeasAreaCaution"
        Me.lblMeasAreaCaution.TransparentBackground = True
        Me.lblMeasAreaCaution.UnitNo = -1
        '
        'lblMeassurement
        '
        Me.lblMeassurement.DataIdent = ""
        Me.lblMeassurement.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurement.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 456)
        Me.lblMeassurement.Name = "lblMeassurement"
        Me.lblMeassurement.RefreshWindow = Nothing
        Me.lblMeassurement.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurement.StopChangeEvent = True
        Me.lblMeassurement.TabIndex = 49
        Me.lblMeassurement.Text = "この処理項目をテスト計測する"
        Me.lblMeassurement.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement.TextIdent = ""
        Me.lblMeassurement.TransparentBackground = True
        Me.lblMeassurement.UnitNo = -1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.numUpperArea)
        Me.GroupPanel1.Controls.Add(Me.lblUpperAreaValue)
        Me.GroupPanel1.Controls.Add(Me.lblUpperArea)
        Me.GroupPanel1.Controls.Add(Me.numJudge)
        Me.GroupPanel1.Controls.Add(Me.lblDefect)
        Me.GroupPanel1.Controls.Add(Me.LabelEx4)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(13, 485)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(341, 156)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = "判定条件"
        Me.GroupPanel1.TransparentBackground = False
        '
        'numUpperArea
        '
        Me.numUpperArea.BackColor = System.Drawing.SystemColors.Window
        Me.numUpperArea.DataIdent = "upperArea"
        Me.numUpperArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numUpperArea.DecimalDigits = 4
        Me.numUpperArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numUpperArea.Location = New System.Drawing.Point(198, 107)
        Me.numUpperArea.MaxValue = 999999999.9999
        Me.numUpperArea.Measurement = 999999999.9999
        Me.numUpperArea.MinValue = 0
        Me.numUpperArea.Name = "numUpperArea"
        Me.numUpperArea.RefreshWindow = Nothing
        Me.numUpperArea.Size = New System.Drawing.Size(129, 20)
        Me.numUpperArea.StopChangeEvent = True
        Me.numUpperArea.TabIndex = 14
        Me.numUpperArea.TextIdent = ""
        Me.numUpperArea.TransparentBackground = False
        Me.numUpperArea.UnitNo = -1
        Me.numUpperArea.Value = 999999999.9999
        '
        'lblUpperAreaValue
        '
        Me.lblUpperAreaValue.DataIdent = ""
        Me.lblUpperAreaValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblUpperAreaValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblUpperAreaValue.Location = New System.Drawing.Point(140, 87)
        Me.lblUpperAreaValue.Name = "lblUpperAreaValue"
        Me.lblUpperAreaValue.RefreshWindow = Nothing
        Me.lblUpperAreaValue.Size = New System.Drawing.Size(120, 20)
        Me.lblUpperAreaValue.StopChangeEvent = True
        Me.lblUpperAreaValue.TabIndex = 13
        Me.lblUpperAreaValue.Text = "9999.999"
        Me.lblUpperAreaValue.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUpperAreaValue.TextIdent = ""
        Me.lblUpperAreaValue.TransparentBackground = True
        Me.lblUpperAreaValue.UnitNo = -1
        '
        'lblUpperArea
        '
        Me.lblUpperArea.DataIdent = ""
        Me.lblUpperArea.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblUpperArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblUpperArea.Location = New System.Drawing.Point(9, 87)
        Me.lblUpperArea.Name = "lblUpperArea"
        Me.lblUpperArea.RefreshWindow = Nothing
        Me.lblUpperArea.Size = New System.Drawing.Size(125, 20)
        Me.lblUpperArea.StopChangeEvent = True
        Me.lblUpperArea.TabIndex = 12
        Me.lblUpperArea.Text = "面積判定値："
        Me.lblUpperArea.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUpperArea.TextIdent = ""
        Me.lblUpperArea.TransparentBackground = True
        Me.lblUpperArea.UnitNo = -1
        '
        'numJudge
        '
        Me.numJudge.BackColor = System.Drawing.SystemColors.Window
        Me.numJudge.DataIdent = "criteriaValue"
        Me.numJudge.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numJudge.DecimalDigits = 0
        Me.numJudge.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numJudge.Location = New System.Drawing.Point(198, 46)
        Me.numJudge.MaxValue = 999
        Me.numJudge.Measurement = 0
        Me.numJudge.MinValue = 0
        Me.numJudge.Name = "numJudge"
        Me.numJudge.RefreshWindow = Nothing
        Me.numJudge.Size = New System.Drawing.Size(129, 20)
        Me.numJudge.StopChangeEvent = True
        Me.numJudge.TabIndex = 11
        Me.numJudge.TextIdent = ""
        Me.numJudge.TransparentBackground = False
        Me.numJudge.UnitNo = -1
        Me.numJudge.Value = 0
        '
        'lblDefect
        '
        Me.lblDefect.DataIdent = ""
        Me.lblDefect.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDefect.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDefect.Location = New System.Drawing.Point(140, 26)
        Me.lblDefect.Name = "lblDefect"
        Me.lblDefect.RefreshWindow = Nothing
        Me.lblDefect.Size = New System.Drawing.Size(120, 20)
        Me.lblDefect.StopChangeEvent = True
        Me.lblDefect.TabIndex = 6
        Me.lblDefect.Text = "9999.999"
        Me.lblDefect.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDefect.TextIdent = ""
        Me.lblDefect.TransparentBackground = True
        Me.lblDefect.UnitNo = -1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(125, 20)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 5
        Me.LabelEx4.Text = "欠陥度判定値："
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'grpOutPutFormat
        '
        Me.grpOutPutFormat.Controls.Add(Me.cmbLower)
        Me.grpOutPutFormat.Controls.Add(Me.cmbUpper)
        Me.grpOutPutFormat.Controls.Add(Me.LabelEx2)
        Me.grpOutPutFormat.Controls.Add(Me.LabelEx1)
        Me.grpOutPutFormat.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOutPutFormat.FrameWidth = 2
        Me.grpOutPutFormat.Location = New System.Drawing.Point(13, 15)
        Me.grpOutPutFormat.Name = "grpOutPutFormat"
        Me.grpOutPutFormat.Size = New System.Drawing.Size(341, 91)
        Me.grpOutPutFormat.TextIdent = ""
        Me.grpOutPutFormat.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpOutPutFormat.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpOutPutFormat.TitleText = "欠陥検出サイズ"
        Me.grpOutPutFormat.TransparentBackground = False
        '
        'cmbLower
        '
        Me.cmbLower.DataIdent = "lowerDefect"
        Me.cmbLower.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbLower.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbLower.Items.AddRange(New Object() {"4", "8", "12", "16", "24", "32", "64"})
        Me.cmbLower.Location = New System.Drawing.Point(245, 58)
        Me.cmbLower.Name = "cmbLower"
        Me.cmbLower.RefreshWindow = Me.imgMain
        Me.cmbLower.Size = New System.Drawing.Size(82, 20)
        Me.cmbLower.TabIndex = 10
        Me.cmbLower.UnitNo = -1
        '
        'cmbUpper
        '
        Me.cmbUpper.DataIdent = "upperDefect"
        Me.cmbUpper.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbUpper.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbUpper.Items.AddRange(New Object() {"4", "8", "12", "16", "24", "32", "64"})
        Me.cmbUpper.Location = New System.Drawing.Point(245, 32)
        Me.cmbUpper.Name = "cmbUpper"
        Me.cmbUpper.RefreshWindow = Nothing
        Me.cmbUpper.Size = New System.Drawing.Size(82, 20)
        Me.cmbUpper.TabIndex = 9
        Me.cmbUpper.UnitNo = -1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(9, 58)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(63, 20)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 6
        Me.LabelEx2.Text = "下限値："
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = ""
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(9, 32)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(63, 20)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 5
        Me.LabelEx1.Text = "上限値："
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnMeassureMono)
        Me.TabPage2.Controls.Add(Me.lblMeassurementMono)
        Me.TabPage2.Controls.Add(Me.grpMeasParamM)
        Me.TabPage2.Controls.Add(Me.GroupPanel2)
        Me.TabPage2.Controls.Add(Me.lblMeasAreaCautionM)
        Me.TabPage2.Controls.Add(Me.GroupPanel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage2.Tag = "MONO"
        Me.TabPage2.Text = "計測パラメータ"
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
        Me.btnMeassureMono.Location = New System.Drawing.Point(246, 474)
        Me.btnMeassureMono.Name = "btnMeassureMono"
        Me.btnMeassureMono.RefreshWindow = Nothing
        Me.btnMeassureMono.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassureMono.StopChangeEvent = True
        Me.btnMeassureMono.TabIndex = 52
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
        Me.lblMeassurementMono.Location = New System.Drawing.Point(20, 481)
        Me.lblMeassurementMono.Name = "lblMeassurementMono"
        Me.lblMeassurementMono.RefreshWindow = Nothing
        Me.lblMeassurementMono.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurementMono.StopChangeEvent = True
        Me.lblMeassurementMono.TabIndex = 51
        Me.lblMeassurementMono.Text = "この処理項目をテスト計測する"
        Me.lblMeassurementMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurementMono.TextIdent = ""
        Me.lblMeassurementMono.TransparentBackground = True
        Me.lblMeassurementMono.UnitNo = -1
        '
        'grpMeasParamM
        '
        Me.grpMeasParamM.Controls.Add(Me.sldAreaJudgeM)
        Me.grpMeasParamM.Controls.Add(Me.chkMeasAreaM)
        Me.grpMeasParamM.Controls.Add(Me.lblDefectColor)
        Me.grpMeasParamM.Controls.Add(Me.cmbColor)
        Me.grpMeasParamM.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMeasParamM.FrameWidth = 2
        Me.grpMeasParamM.Location = New System.Drawing.Point(13, 112)
        Me.grpMeasParamM.Name = "grpMeasParamM"
        Me.grpMeasParamM.Size = New System.Drawing.Size(341, 193)
        Me.grpMeasParamM.TextIdent = ""
        Me.grpMeasParamM.TitleColor = System.Drawing.Color.Black
        Me.grpMeasParamM.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpMeasParamM.TitleText = "計測パラメータ"
        Me.grpMeasParamM.TransparentBackground = True
        '
        'sldAreaJudgeM
        '
        Me.sldAreaJudgeM.DataIdent = "areaJudge"
        Me.sldAreaJudgeM.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldAreaJudgeM.DecimalDigits = 0
        Me.sldAreaJudgeM.Enabled = False
        Me.sldAreaJudgeM.Interval = 100
        Me.sldAreaJudgeM.LargeChange = 10
        Me.sldAreaJudgeM.Location = New System.Drawing.Point(56, 99)
        Me.sldAreaJudgeM.MaxValue = 999
        Me.sldAreaJudgeM.Measurement = 0
        Me.sldAreaJudgeM.MinValue = 0
        Me.sldAreaJudgeM.Name = "sldAreaJudgeM"
        Me.sldAreaJudgeM.PushMargin = 500
        Me.sldAreaJudgeM.RefreshWindow = Me.imgMain
        Me.sldAreaJudgeM.Size = New System.Drawing.Size(271, 70)
        Me.sldAreaJudgeM.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldAreaJudgeM.SmallChange = 1
        Me.sldAreaJudgeM.StopChangeEvent = True
        Me.sldAreaJudgeM.TabIndex = 15
        Me.sldAreaJudgeM.TabStop = False
        Me.sldAreaJudgeM.Text = "SliderSet1"
        Me.sldAreaJudgeM.TextIdent = "JudgeArea"
        Me.sldAreaJudgeM.TickFrequency = 100
        Me.sldAreaJudgeM.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldAreaJudgeM.Title = "面積判定欠陥度："
        Me.sldAreaJudgeM.TrackBarOnly = False
        Me.sldAreaJudgeM.TransparentBackground = True
        Me.sldAreaJudgeM.UnitNo = -1
        '
        'chkMeasAreaM
        '
        Me.chkMeasAreaM.DataIdent = "measArea"
        Me.chkMeasAreaM.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkMeasAreaM.Enabled = False
        Me.chkMeasAreaM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkMeasAreaM.Location = New System.Drawing.Point(9, 75)
        Me.chkMeasAreaM.Name = "chkMeasAreaM"
        Me.chkMeasAreaM.RefreshWindow = Me.imgMain
        Me.chkMeasAreaM.Size = New System.Drawing.Size(318, 18)
        Me.chkMeasAreaM.TabIndex = 12
        Me.chkMeasAreaM.Text = "面積計測"
        Me.chkMeasAreaM.TextIdent = ""
        Me.chkMeasAreaM.UnitNo = -1
        Me.chkMeasAreaM.ValueOff = 0
        Me.chkMeasAreaM.ValueOn = 1
        '
        'lblDefectColor
        '
        Me.lblDefectColor.DataIdent = ""
        Me.lblDefectColor.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDefectColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDefectColor.Location = New System.Drawing.Point(9, 35)
        Me.lblDefectColor.Name = "lblDefectColor"
        Me.lblDefectColor.RefreshWindow = Nothing
        Me.lblDefectColor.Size = New System.Drawing.Size(134, 20)
        Me.lblDefectColor.StopChangeEvent = True
        Me.lblDefectColor.TabIndex = 11
        Me.lblDefectColor.Text = "検出対象色 : "
        Me.lblDefectColor.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDefectColor.TextIdent = ""
        Me.lblDefectColor.TransparentBackground = True
        Me.lblDefectColor.UnitNo = -1
        '
        'cmbColor
        '
        Me.cmbColor.DataIdent = "colorWound"
        Me.cmbColor.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbColor.Items.AddRange(New Object() {"白/黒キズの両方", "白キズのみ", "黒キズのみ"})
        Me.cmbColor.Location = New System.Drawing.Point(149, 35)
        Me.cmbColor.Name = "cmbColor"
        Me.cmbColor.RefreshWindow = Me.imgMain
        Me.cmbColor.Size = New System.Drawing.Size(178, 20)
        Me.cmbColor.TabIndex = 10
        Me.cmbColor.UnitNo = -1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.NumericBox2)
        Me.GroupPanel2.Controls.Add(Me.lblUpperAreaValueM)
        Me.GroupPanel2.Controls.Add(Me.lblUpperAreaM)
        Me.GroupPanel2.Controls.Add(Me.numUpperAreaM)
        Me.GroupPanel2.Controls.Add(Me.lblDefectMono)
        Me.GroupPanel2.Controls.Add(Me.LabelEx5)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 2
        Me.GroupPanel2.Location = New System.Drawing.Point(11, 505)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(343, 148)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = "判定条件"
        Me.GroupPanel2.TransparentBackground = False
        '
        'NumericBox2
        '
        Me.NumericBox2.BackColor = System.Drawing.SystemColors.Window
        Me.NumericBox2.DataIdent = "upperArea"
        Me.NumericBox2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.NumericBox2.DecimalDigits = 4
        Me.NumericBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.NumericBox2.Location = New System.Drawing.Point(198, 107)
        Me.NumericBox2.MaxValue = 999999999.9999
        Me.NumericBox2.Measurement = 999999999.9999
        Me.NumericBox2.MinValue = 0
        Me.NumericBox2.Name = "NumericBox2"
        Me.NumericBox2.RefreshWindow = Nothing
        Me.NumericBox2.Size = New System.Drawing.Size(129, 20)
        Me.NumericBox2.StopChangeEvent = True
        Me.NumericBox2.TabIndex = 56
        Me.NumericBox2.TextIdent = ""
        Me.NumericBox2.TransparentBackground = False
        Me.NumericBox2.UnitNo = -1
        Me.NumericBox2.Value = 999999999.9999
        '
        'lblUpperAreaValueM
        '
        Me.lblUpperAreaValueM.DataIdent = ""
        Me.lblUpperAreaValueM.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblUpperAreaValueM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblUpperAreaValueM.Location = New System.Drawing.Point(140, 81)
        Me.lblUpperAreaValueM.Name = "lblUpperAreaValueM"
        Me.lblUpperAreaValueM.RefreshWindow = Nothing
        Me.lblUpperAreaValueM.Size = New System.Drawing.Size(120, 20)
        Me.lblUpperAreaValueM.StopChangeEvent = True
        Me.lblUpperAreaValueM.TabIndex = 16
        Me.lblUpperAreaValueM.Text = "999999999.9999"
        Me.lblUpperAreaValueM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUpperAreaValueM.TextIdent = ""
        Me.lblUpperAreaValueM.TransparentBackground = True
        Me.lblUpperAreaValueM.UnitNo = -1
        '
        'lblUpperAreaM
        '
        Me.lblUpperAreaM.DataIdent = ""
        Me.lblUpperAreaM.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblUpperAreaM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblUpperAreaM.Location = New System.Drawing.Point(9, 81)
        Me.lblUpperAreaM.Name = "lblUpperAreaM"
        Me.lblUpperAreaM.RefreshWindow = Nothing
        Me.lblUpperAreaM.Size = New System.Drawing.Size(125, 20)
        Me.lblUpperAreaM.StopChangeEvent = True
        Me.lblUpperAreaM.TabIndex = 15
        Me.lblUpperAreaM.Text = "面積判定値："
        Me.lblUpperAreaM.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUpperAreaM.TextIdent = ""
        Me.lblUpperAreaM.TransparentBackground = True
        Me.lblUpperAreaM.UnitNo = -1
        '
        'numUpperAreaM
        '
        Me.numUpperAreaM.BackColor = System.Drawing.SystemColors.Window
        Me.numUpperAreaM.DataIdent = "criteriaValue"
        Me.numUpperAreaM.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numUpperAreaM.DecimalDigits = 0
        Me.numUpperAreaM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numUpperAreaM.Location = New System.Drawing.Point(198, 46)
        Me.numUpperAreaM.MaxValue = 999
        Me.numUpperAreaM.Measurement = 0
        Me.numUpperAreaM.MinValue = 0
        Me.numUpperAreaM.Name = "numUpperAreaM"
        Me.numUpperAreaM.RefreshWindow = Nothing
        Me.numUpperAreaM.Size = New System.Drawing.Size(129, 20)
        Me.numUpperAreaM.StopChangeEvent = True
        Me.numUpperAreaM.TabIndex = 11
        Me.numUpperAreaM.TextIdent = ""
        Me.numUpperAreaM.TransparentBackground = False
        Me.numUpperAreaM.UnitNo = -1
        Me.numUpperAreaM.Value = 0
        '
        'lblDefectMono
        '
        Me.lblDefectMono.DataIdent = ""
        Me.lblDefectMono.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDefectMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDefectMono.Location = New System.Drawing.Point(140, 26)
        Me.lblDefectMono.Name = "lblDefectMono"
        Me.lblDefectMono.RefreshWindow = Nothing
        Me.lblDefectMono.Size = New System.Drawing.Size(120, 20)
        Me.lblDefectMono.StopChangeEvent = True
        Me.lblDefectMono.TabIndex = 6
        Me.lblDefectMono.Text = "9999.999"
        Me.lblDefectMono.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDefectMono.TextIdent = ""
        Me.lblDefectMono.TransparentBackground = True
        Me.lblDefectMono.UnitNo = -1
        '
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(125, 20)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 5
        Me.LabelEx5.Text = "欠陥度判定値："
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = ""
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'lblMeasAreaCautionM
        '
        Me.lblMeasAreaCautionM.DataIdent = ""
        Me.lblMeasAreaCautionM.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasAreaCautionM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasAreaCautionM.ForeColor = System.Drawing.Color.Black
        Me.lblMeasAreaCautionM.Location = New System.Drawing.Point(13, 311)
        Me.lblMeasAreaCautionM.Name = "lblMeasAreaCautionM"
        Me.lblMeasAreaCautionM.RefreshWindow = Nothing
        Me.lblMeasAreaCautionM.Size = New System.Drawing.Size(341, 20)
        Me.lblMeasAreaCautionM.StopChangeEvent = True
        Me.lblMeasAreaCautionM.TabIndex = 16
        Me.lblMeasAreaCautionM.Text = "面積計測は領域検査モードのとき設定可能です。"
        Me.lblMeasAreaCautionM.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMeasAreaCautionM.TextIdent = "MeasAreaCaution"
        Me.lblMeasAreaCautionM.TransparentBackground = True
        Me.lblMeasAreaCautionM.UnitNo = -1
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.cmbLower2)
        Me.GroupPanel3.Controls.Add(Me.cmbUpper2)
        Me.GroupPanel3.Controls.Add(Me.LabelEx6)
        Me.GroupPanel3.Controls.Add(Me.LabelEx7)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 2
        Me.GroupPanel3.Location = New System.Drawing.Point(13, 15)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(341, 91)
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = "欠陥検出サイズ"
        Me.GroupPanel3.TransparentBackground = False
        '
        'cmbLower2
        '
        Me.cmbLower2.DataIdent = "lowerDefect"
        Me.cmbLower2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbLower2.Location = New System.Drawing.Point(245, 58)
        Me.cmbLower2.Name = "cmbLower2"
        Me.cmbLower2.RefreshWindow = Me.imgMain
        Me.cmbLower2.Size = New System.Drawing.Size(82, 20)
        Me.cmbLower2.TabIndex = 10
        Me.cmbLower2.UnitNo = -1
        '
        'cmbUpper2
        '
        Me.cmbUpper2.DataIdent = "upperDefect"
        Me.cmbUpper2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbUpper2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbUpper2.Location = New System.Drawing.Point(245, 32)
        Me.cmbUpper2.Name = "cmbUpper2"
        Me.cmbUpper2.RefreshWindow = Nothing
        Me.cmbUpper2.Size = New System.Drawing.Size(82, 20)
        Me.cmbUpper2.TabIndex = 9
        Me.cmbUpper2.UnitNo = -1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(9, 58)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(63, 20)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 6
        Me.LabelEx6.Text = "下限値："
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
        Me.LabelEx7.Location = New System.Drawing.Point(9, 32)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(63, 20)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 5
        Me.LabelEx7.Text = "上限値："
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx7.TextIdent = ""
        Me.LabelEx7.TransparentBackground = True
        Me.LabelEx7.UnitNo = -1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grpTotalJudge)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage1.Text = "出力パラメータ"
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
        Me.rdoUndo.Size = New System.Drawing.Size(88, 18)
        Me.rdoUndo.TabIndex = 2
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
        Me.rdoDo.TabIndex = 1
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'rdoLabel15
        '
        Me.rdoLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoLabel15.Location = New System.Drawing.Point(183, 25)
        Me.rdoLabel15.Name = "rdoLabel15"
        Me.rdoLabel15.Size = New System.Drawing.Size(133, 20)
        Me.rdoLabel15.TabIndex = 7
        Me.rdoLabel15.TabStop = False
        Me.rdoLabel15.Text = "15色ラベリング"
        '
        'numLabelNumber
        '
        Me.numLabelNumber.BackColor = System.Drawing.SystemColors.Window
        Me.numLabelNumber.DataIdent = ""
        Me.numLabelNumber.DataType = FZ_CustomControl.DATATYPE.None
        Me.numLabelNumber.DecimalDigits = 0
        Me.numLabelNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numLabelNumber.Location = New System.Drawing.Point(138, 58)
        Me.numLabelNumber.MaxValue = 9999999
        Me.numLabelNumber.Measurement = 0
        Me.numLabelNumber.MinValue = -9999999
        Me.numLabelNumber.Name = "numLabelNumber"
        Me.numLabelNumber.RefreshWindow = Nothing
        Me.numLabelNumber.Size = New System.Drawing.Size(120, 20)
        Me.numLabelNumber.StopChangeEvent = True
        Me.numLabelNumber.TabIndex = 7
        Me.numLabelNumber.TextIdent = ""
        Me.numLabelNumber.TransparentBackground = False
        Me.numLabelNumber.UnitNo = -1
        Me.numLabelNumber.Value = 0
        '
        'rdoUnit
        '
        Me.rdoUnit.Checked = True
        Me.rdoUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUnit.Location = New System.Drawing.Point(44, 25)
        Me.rdoUnit.Name = "rdoUnit"
        Me.rdoUnit.Size = New System.Drawing.Size(122, 20)
        Me.rdoUnit.TabIndex = 6
        Me.rdoUnit.Text = "ラベルユニット"
        '
        'lblOutputData
        '
        Me.lblOutputData.DataIdent = ""
        Me.lblOutputData.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOutputData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOutputData.Location = New System.Drawing.Point(13, 59)
        Me.lblOutputData.Name = "lblOutputData"
        Me.lblOutputData.RefreshWindow = Nothing
        Me.lblOutputData.Size = New System.Drawing.Size(91, 20)
        Me.lblOutputData.StopChangeEvent = True
        Me.lblOutputData.TabIndex = 5
        Me.lblOutputData.Text = "ラベル番号："
        Me.lblOutputData.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOutputData.TextIdent = ""
        Me.lblOutputData.TransparentBackground = True
        Me.lblOutputData.UnitNo = -1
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
        Me.grpMeasParam.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.grpOutPutFormat.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.grpMeasParamM.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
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
    Friend WithEvents rdoLabel15 As System.Windows.Forms.RadioButton
    Friend WithEvents numLabelNumber As FZ_CustomControl.NumericBox
    Friend WithEvents rdoUnit As System.Windows.Forms.RadioButton
    Friend WithEvents lblOutputData As FZ_CustomControl.LabelEx
    Friend WithEvents grpOutPutFormat As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx2 As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblDefect As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx4 As FZ_CustomControl.LabelEx
    Friend WithEvents numJudge As FZ_CustomControl.NumericBox
    Friend WithEvents figsetSetting As FZ_CustomControl.FigureSetControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents grpTotalJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents cmbLower As FZ_CustomControl.ComboBoxEx
    Friend WithEvents cmbUpper As FZ_CustomControl.ComboBoxEx
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents grpMeasParamM As FZ_CustomControl.GroupPanel
    Friend WithEvents lblDefectColor As FZ_CustomControl.LabelEx
    Friend WithEvents cmbColor As FZ_CustomControl.ComboBoxEx
    Friend WithEvents GroupPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents numUpperAreaM As FZ_CustomControl.NumericBox
    Friend WithEvents lblDefectMono As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx5 As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents cmbLower2 As FZ_CustomControl.ComboBoxEx
    Friend WithEvents cmbUpper2 As FZ_CustomControl.ComboBoxEx
    Friend WithEvents LabelEx6 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx7 As FZ_CustomControl.LabelEx
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    Friend WithEvents btnMeassureMono As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurementMono As FZ_CustomControl.LabelEx
    Friend WithEvents numUpperArea As FZ_CustomControl.NumericBox
    Friend WithEvents lblUpperAreaValue As FZ_CustomControl.LabelEx
    Friend WithEvents lblUpperArea As FZ_CustomControl.LabelEx
    Friend WithEvents lblUpperAreaValueM As FZ_CustomControl.LabelEx
    Friend WithEvents lblUpperAreaM As FZ_CustomControl.LabelEx
    Friend WithEvents chkMeasArea As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkMeasAreaM As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpMeasParam As FZ_CustomControl.GroupPanel
    Friend WithEvents sldAreaJudge As FZ_CustomControl.SliderSet
    Friend WithEvents sldAreaJudgeM As FZ_CustomControl.SliderSet
    Friend WithEvents NumericBox2 As FZ_CustomControl.NumericBox
    Friend WithEvents lblMeasAreaCaution As FZ_CustomControl.LabelEx
    Friend WithEvents lblMeasAreaCautionM As FZ_CustomControl.LabelEx
End Class
