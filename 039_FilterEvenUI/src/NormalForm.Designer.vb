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
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.grpDispImage = New FZ_CustomControl.GroupPanel
        Me.lblthrFreese = New FZ_CustomControl.LabelEx
        Me.btnDispChange = New FZ_CustomControl.ImageButton
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.grpFilterParam = New FZ_CustomControl.GroupPanel
        Me.CheckBoxEx1 = New FZ_CustomControl.CheckBoxEx
        Me.ipnlSetColor2 = New FZ_CustomControl.ImagePanel
        Me.ipnlSetColor1 = New FZ_CustomControl.ImagePanel
        Me.ipnlSetColor2_dir = New FZ_CustomControl.ImagePanel
        Me.ipnlSetColor1_dir = New FZ_CustomControl.ImagePanel
        Me.lvlEvenMode = New FZ_CustomControl.LabelEx
        Me.cmbEvenMode = New FZ_CustomControl.ComboBoxEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.lblColor1 = New FZ_CustomControl.LabelEx
        Me.colSet2 = New FZ_CustomControl.ColorSetControl
        Me.colSet1 = New FZ_CustomControl.ColorSetControl
        Me.sldEvenLevel = New FZ_CustomControl.SliderSet
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpDispImage.SuspendLayout()
        Me.grpFilterParam.SuspendLayout()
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
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.grpDispImage)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grpFilterParam)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "フィルタ設定"
        '
        'zoomMain
        '
        Me.zoomMain.DataIdent = ""
        Me.zoomMain.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.zoomMain.ImageWindow = Me.imgMain
        Me.zoomMain.Location = New System.Drawing.Point(373, 505)
        Me.zoomMain.Name = "zoomMain"
        Me.zoomMain.RefreshWindow = Nothing
        Me.zoomMain.Size = New System.Drawing.Size(290, 130)
        Me.zoomMain.StopChangeEvent = True
        Me.zoomMain.TabIndex = 6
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
        'grpDispImage
        '
        Me.grpDispImage.Controls.Add(Me.lblthrFreese)
        Me.grpDispImage.Controls.Add(Me.btnDispChange)
        Me.grpDispImage.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispImage.FrameWidth = 2
        Me.grpDispImage.Location = New System.Drawing.Point(13, 15)
        Me.grpDispImage.Name = "grpDispImage"
        Me.grpDispImage.Size = New System.Drawing.Size(341, 74)
        Me.grpDispImage.TextIdent = "Display"
        Me.grpDispImage.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDispImage.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispImage.TitleText = "表示"
        Me.grpDispImage.TransparentBackground = True
        '
        'lblthrFreese
        '
        Me.lblthrFreese.DataIdent = ""
        Me.lblthrFreese.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblthrFreese.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblthrFreese.Location = New System.Drawing.Point(15, 34)
        Me.lblthrFreese.Name = "lblthrFreese"
        Me.lblthrFreese.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblthrFreese.RefreshWindow = Nothing
        Me.lblthrFreese.Size = New System.Drawing.Size(194, 15)
        Me.lblthrFreese.StopChangeEvent = True
        Me.lblthrFreese.TabIndex = 11
        Me.lblthrFreese.Text = "フリーズ画像を表示中"
        Me.lblthrFreese.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblthrFreese.TextIdent = ""
        Me.lblthrFreese.TransparentBackground = True
        Me.lblthrFreese.UnitNo = -1
        '
        'btnDispChange
        '
        Me.btnDispChange.BorderColor = System.Drawing.Color.Empty
        Me.btnDispChange.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnDispChange.DataIdent = ""
        Me.btnDispChange.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.btnDispChange.DropDownMenu = Nothing
        Me.btnDispChange.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDispChange.Icon = Nothing
        Me.btnDispChange.IconDisabled = Nothing
        Me.btnDispChange.ImageDisabled = CType(resources.GetObject("btnDispChange.ImageDisabled"), System.Drawing.Image)
        Me.btnDispChange.ImageEnabledOFF = CType(resources.GetObject("btnDispChange.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnDispChange.ImageEnabledON = CType(resources.GetObject("btnDispChange.ImageEnabledON"), System.Drawing.Image)
        Me.btnDispChange.Location = New System.Drawing.Point(215, 20)
        Me.btnDispChange.Name = "btnDispChange"
        Me.btnDispChange.RefreshWindow = Me.imgMain
        Me.btnDispChange.Size = New System.Drawing.Size(111, 40)
        Me.btnDispChange.StopChangeEvent = True
        Me.btnDispChange.TabIndex = 10
        Me.btnDispChange.Text = "Change display"
        Me.btnDispChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDispChange.TextIdent = "DispChange"
        Me.btnDispChange.TransparentBackground = False
        Me.btnDispChange.UnitNo = -1
        '
        'btnHelp
        '
        Me.btnHelp.BorderColor = System.Drawing.Color.Empty
        Me.btnHelp.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnHelp.DataIdent = ""
        Me.btnHelp.DataType = CType(0, FZ_CustomControl.DATATYPE)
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
        Me.btnHelp.Text = "ヘルプ"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHelp.TextIdent = "Help"
        Me.btnHelp.TransparentBackground = False
        Me.btnHelp.UnitNo = -1
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnCancel.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnCancel.DataIdent = ""
        Me.btnCancel.DataType = CType(0, FZ_CustomControl.DATATYPE)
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
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = "Cancel"
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.Empty
        Me.btnOK.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnOK.DataIdent = ""
        Me.btnOK.DataType = CType(0, FZ_CustomControl.DATATYPE)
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
        Me.btnOK.TextIdent = "OK"
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'grpFilterParam
        '
        Me.grpFilterParam.Controls.Add(Me.CheckBoxEx1)
        Me.grpFilterParam.Controls.Add(Me.ipnlSetColor2)
        Me.grpFilterParam.Controls.Add(Me.ipnlSetColor1)
        Me.grpFilterParam.Controls.Add(Me.ipnlSetColor2_dir)
        Me.grpFilterParam.Controls.Add(Me.ipnlSetColor1_dir)
        Me.grpFilterParam.Controls.Add(Me.lvlEvenMode)
        Me.grpFilterParam.Controls.Add(Me.cmbEvenMode)
        Me.grpFilterParam.Controls.Add(Me.LabelEx1)
        Me.grpFilterParam.Controls.Add(Me.lblColor1)
        Me.grpFilterParam.Controls.Add(Me.colSet2)
        Me.grpFilterParam.Controls.Add(Me.colSet1)
        Me.grpFilterParam.Controls.Add(Me.sldEvenLevel)
        Me.grpFilterParam.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpFilterParam.FrameWidth = 2
        Me.grpFilterParam.Location = New System.Drawing.Point(13, 95)
        Me.grpFilterParam.Name = "grpFilterParam"
        Me.grpFilterParam.Size = New System.Drawing.Size(341, 558)
        Me.grpFilterParam.TextIdent = "FilterParam"
        Me.grpFilterParam.TitleColor = System.Drawing.Color.Black
        Me.grpFilterParam.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpFilterParam.TitleText = "フィルタパラメータ"
        Me.grpFilterParam.TransparentBackground = False
        '
        'CheckBoxEx1
        '
        Me.CheckBoxEx1.Checked = True
        Me.CheckBoxEx1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxEx1.DataIdent = "evenImage"
        Me.CheckBoxEx1.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.CheckBoxEx1.Location = New System.Drawing.Point(188, 523)
        Me.CheckBoxEx1.Name = "CheckBoxEx1"
        Me.CheckBoxEx1.RefreshWindow = Me.imgMain
        Me.CheckBoxEx1.Size = New System.Drawing.Size(125, 21)
        Me.CheckBoxEx1.TabIndex = 14
        Me.CheckBoxEx1.Text = "変換後画像表示"
        Me.CheckBoxEx1.TextIdent = "EvenImage"
        Me.CheckBoxEx1.UnitNo = -1
        Me.CheckBoxEx1.ValueOff = 0
        Me.CheckBoxEx1.ValueOn = 1
        '
        'ipnlSetColor2
        '
        Me.ipnlSetColor2.BackColor = System.Drawing.Color.Black
        Me.ipnlSetColor2.BorderColor = System.Drawing.Color.Empty
        Me.ipnlSetColor2.ImageDrawMode = CType(1, FZ_CustomControl.DrawMode)
        Me.ipnlSetColor2.Location = New System.Drawing.Point(15, 234)
        Me.ipnlSetColor2.Name = "ipnlSetColor2"
        Me.ipnlSetColor2.PanelImage = Nothing
        Me.ipnlSetColor2.Size = New System.Drawing.Size(50, 50)
        Me.ipnlSetColor2.TransparentBackground = False
        '
        'ipnlSetColor1
        '
        Me.ipnlSetColor1.BackColor = System.Drawing.Color.Black
        Me.ipnlSetColor1.BorderColor = System.Drawing.Color.Empty
        Me.ipnlSetColor1.ImageDrawMode = CType(1, FZ_CustomControl.DrawMode)
        Me.ipnlSetColor1.Location = New System.Drawing.Point(15, 53)
        Me.ipnlSetColor1.Name = "ipnlSetColor1"
        Me.ipnlSetColor1.PanelImage = Nothing
        Me.ipnlSetColor1.Size = New System.Drawing.Size(50, 50)
        Me.ipnlSetColor1.TransparentBackground = False
        '
        'ipnlSetColor2_dir
        '
        Me.ipnlSetColor2_dir.BackColor = System.Drawing.Color.Black
        Me.ipnlSetColor2_dir.BorderColor = System.Drawing.Color.Empty
        Me.ipnlSetColor2_dir.ImageDrawMode = CType(1, FZ_CustomControl.DrawMode)
        Me.ipnlSetColor2_dir.Location = New System.Drawing.Point(274, 390)
        Me.ipnlSetColor2_dir.Name = "ipnlSetColor2_dir"
        Me.ipnlSetColor2_dir.PanelImage = Nothing
        Me.ipnlSetColor2_dir.Size = New System.Drawing.Size(50, 50)
        Me.ipnlSetColor2_dir.TransparentBackground = False
        '
        'ipnlSetColor1_dir
        '
        Me.ipnlSetColor1_dir.BackColor = System.Drawing.Color.Black
        Me.ipnlSetColor1_dir.BorderColor = System.Drawing.Color.Empty
        Me.ipnlSetColor1_dir.ImageDrawMode = CType(1, FZ_CustomControl.DrawMode)
        Me.ipnlSetColor1_dir.Location = New System.Drawing.Point(104, 390)
        Me.ipnlSetColor1_dir.Name = "ipnlSetColor1_dir"
        Me.ipnlSetColor1_dir.PanelImage = Nothing
        Me.ipnlSetColor1_dir.Size = New System.Drawing.Size(50, 50)
        Me.ipnlSetColor1_dir.TransparentBackground = False
        '
        'lvlEvenMode
        '
        Me.lvlEvenMode.DataIdent = ""
        Me.lvlEvenMode.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lvlEvenMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lvlEvenMode.Location = New System.Drawing.Point(15, 393)
        Me.lvlEvenMode.Name = "lvlEvenMode"
        Me.lvlEvenMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lvlEvenMode.RefreshWindow = Nothing
        Me.lvlEvenMode.Size = New System.Drawing.Size(83, 18)
        Me.lvlEvenMode.StopChangeEvent = True
        Me.lvlEvenMode.TabIndex = 13
        Me.lvlEvenMode.Text = "変換方向 :"
        Me.lvlEvenMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lvlEvenMode.TextIdent = "Direction:"
        Me.lvlEvenMode.TransparentBackground = True
        Me.lvlEvenMode.UnitNo = -1
        '
        'cmbEvenMode
        '
        Me.cmbEvenMode.DataIdent = "mode"
        Me.cmbEvenMode.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.cmbEvenMode.Items.Add("##DirCenter")
        Me.cmbEvenMode.Items.Add("##DirRight")
        Me.cmbEvenMode.Items.Add("##DirLeft")
        Me.cmbEvenMode.Location = New System.Drawing.Point(188, 401)
        Me.cmbEvenMode.Name = "cmbEvenMode"
        Me.cmbEvenMode.RefreshWindow = Me.imgMain
        Me.cmbEvenMode.Size = New System.Drawing.Size(58, 23)
        Me.cmbEvenMode.TabIndex = 12
        Me.cmbEvenMode.UnitNo = -1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(15, 210)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(67, 18)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 11
        Me.LabelEx1.Text = "色２ :"
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = "Color2:"
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'lblColor1
        '
        Me.lblColor1.DataIdent = ""
        Me.lblColor1.DataType = CType(0, FZ_CustomControl.DATATYPE)
        Me.lblColor1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblColor1.Location = New System.Drawing.Point(15, 29)
        Me.lblColor1.Name = "lblColor1"
        Me.lblColor1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblColor1.RefreshWindow = Nothing
        Me.lblColor1.Size = New System.Drawing.Size(67, 18)
        Me.lblColor1.StopChangeEvent = True
        Me.lblColor1.TabIndex = 10
        Me.lblColor1.Text = "色１ : "
        Me.lblColor1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblColor1.TextIdent = "Color1:"
        Me.lblColor1.TransparentBackground = True
        Me.lblColor1.UnitNo = -1
        '
        'colSet2
        '
        Me.colSet2.B = 0
        Me.colSet2.ColorRangeSupport = False
        Me.colSet2.CompactMode = True
        Me.colSet2.DataIdent = ""
        Me.colSet2.DataIdent_B = "colorB2"
        Me.colSet2.DataIdent_G = "colorG2"
        Me.colSet2.DataIdent_GB = ""
        Me.colSet2.DataIdent_GG = ""
        Me.colSet2.DataIdent_GR = ""
        Me.colSet2.DataIdent_R = "colorR2"
        Me.colSet2.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.colSet2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.colSet2.G = 0
        Me.colSet2.GB = 0
        Me.colSet2.GG = 0
        Me.colSet2.GR = 0
        Me.colSet2.ImageWindow = Me.imgMain
        Me.colSet2.Location = New System.Drawing.Point(88, 210)
        Me.colSet2.Name = "colSet2"
        Me.colSet2.R = 0
        Me.colSet2.RefreshWindow = Me.imgMain
        Me.colSet2.Size = New System.Drawing.Size(225, 175)
        Me.colSet2.StopChangeEvent = True
        Me.colSet2.TabIndex = 9
        Me.colSet2.TextIdent = ""
        Me.colSet2.TransparentBackground = True
        Me.colSet2.UnitNo = -1
        '
        'colSet1
        '
        Me.colSet1.B = 0
        Me.colSet1.ColorRangeSupport = False
        Me.colSet1.CompactMode = True
        Me.colSet1.DataIdent = ""
        Me.colSet1.DataIdent_B = "colorB1"
        Me.colSet1.DataIdent_G = "colorG1"
        Me.colSet1.DataIdent_GB = ""
        Me.colSet1.DataIdent_GG = ""
        Me.colSet1.DataIdent_GR = ""
        Me.colSet1.DataIdent_R = "colorR1"
        Me.colSet1.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.colSet1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.colSet1.G = 0
        Me.colSet1.GB = 0
        Me.colSet1.GG = 0
        Me.colSet1.GR = 0
        Me.colSet1.ImageWindow = Me.imgMain
        Me.colSet1.Location = New System.Drawing.Point(88, 29)
        Me.colSet1.Name = "colSet1"
        Me.colSet1.R = 0
        Me.colSet1.RefreshWindow = Me.imgMain
        Me.colSet1.Size = New System.Drawing.Size(225, 175)
        Me.colSet1.StopChangeEvent = True
        Me.colSet1.TabIndex = 8
        Me.colSet1.TextIdent = ""
        Me.colSet1.TransparentBackground = True
        Me.colSet1.UnitNo = -1
        '
        'sldEvenLevel
        '
        Me.sldEvenLevel.DataIdent = "evenLevel"
        Me.sldEvenLevel.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.sldEvenLevel.DecimalDigits = 0
        Me.sldEvenLevel.Interval = 10
        Me.sldEvenLevel.LargeChange = 10
        Me.sldEvenLevel.Location = New System.Drawing.Point(15, 444)
        Me.sldEvenLevel.MaxValue = 255
        Me.sldEvenLevel.Measurement = 100
        Me.sldEvenLevel.MinValue = 0
        Me.sldEvenLevel.Name = "sldEvenLevel"
        Me.sldEvenLevel.PushMargin = 500
        Me.sldEvenLevel.RefreshWindow = Me.imgMain
        Me.sldEvenLevel.Size = New System.Drawing.Size(298, 81)
        Me.sldEvenLevel.SliderStyle = CType(1, FZ_CustomControl.ARRAYSTYLE)
        Me.sldEvenLevel.SmallChange = 1
        Me.sldEvenLevel.StopChangeEvent = True
        Me.sldEvenLevel.TabIndex = 7
        Me.sldEvenLevel.TabStop = False
        Me.sldEvenLevel.TextIdent = "EvenLevel"
        Me.sldEvenLevel.TickFrequency = 10
        Me.sldEvenLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEvenLevel.Title = "色ムラカットレベル :"
        Me.sldEvenLevel.TrackBarOnly = False
        Me.sldEvenLevel.TransparentBackground = True
        Me.sldEvenLevel.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.figsetSetting)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Text = "領域設定"
        '
        'figsetSetting
        '
        Me.figsetSetting.CautionMessage = "図形登録してください。"
        Me.figsetSetting.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetSetting.CircleMode = 0
        Me.figsetSetting.DataIdent = ""
        Me.figsetSetting.DataIdentNum_Figure = 0
        Me.figsetSetting.DataType = CType(1, FZ_CustomControl.DATATYPE)
        Me.figsetSetting.DeleteDisable = True
        Me.figsetSetting.FigureKind = 0
        Me.figsetSetting.FigureMax = 1
        Me.figsetSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetSetting.ImageWindow = Me.imgMain
        Me.figsetSetting.LineArrowMode = False
        Me.figsetSetting.Location = New System.Drawing.Point(13, 15)
        Me.figsetSetting.Name = "figsetSetting"
        Me.figsetSetting.NotOnlyFigureEnabled = False
        Me.figsetSetting.OrNotEnabled = False
        Me.figsetSetting.RefreshWindow = Nothing
        Me.figsetSetting.SelectedIndex = 0
        Me.figsetSetting.Size = New System.Drawing.Size(320, 420)
        Me.figsetSetting.StopChangeEvent = True
        Me.figsetSetting.TabIndex = 6
        Me.figsetSetting.TextIdent = ""
        Me.figsetSetting.TransparentBackground = True
        Me.figsetSetting.UnitNo = -1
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
        Me.grpDispImage.ResumeLayout(False)
        Me.grpFilterParam.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents grpFilterParam As FZ_CustomControl.GroupPanel
    Friend WithEvents sldEvenLevel As FZ_CustomControl.SliderSet
    Friend WithEvents grpDispImage As FZ_CustomControl.GroupPanel
    Friend WithEvents lblthrFreese As FZ_CustomControl.LabelEx
    Friend WithEvents btnDispChange As FZ_CustomControl.ImageButton
    Friend WithEvents tabMenu2 As System.Windows.Forms.TabPage
    Friend WithEvents figsetSetting As FZ_CustomControl.FigureSetControl
    Friend WithEvents colSet2 As FZ_CustomControl.ColorSetControl
    Friend WithEvents colSet1 As FZ_CustomControl.ColorSetControl
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblColor1 As FZ_CustomControl.LabelEx
    Friend WithEvents cmbEvenMode As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lvlEvenMode As FZ_CustomControl.LabelEx
    Friend WithEvents ipnlSetColor1_dir As FZ_CustomControl.ImagePanel
    Friend WithEvents ipnlSetColor2_dir As FZ_CustomControl.ImagePanel
    Friend WithEvents ipnlSetColor2 As FZ_CustomControl.ImagePanel
    Friend WithEvents ipnlSetColor1 As FZ_CustomControl.ImagePanel
    Friend WithEvents CheckBoxEx1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
End Class
