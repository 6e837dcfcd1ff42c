<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents grpColorGrayFilt As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoCGFiltLow As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoCGFiltHigh As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpColorFilt As FZ_CustomControl.GroupPanel
    Friend WithEvents grpFilterKind As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx3 As FZ_CustomControl.LabelEx
    Friend WithEvents limitS As FZ_CustomControl.LimitSlider
    Friend WithEvents sldHRange As FZ_CustomControl.SliderSet
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents sldH As FZ_CustomControl.SliderSet
    Friend WithEvents rdoFiltKindColor As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoFiltKindColorGray As FZ_CustomControl.RadioButtonEx
    Friend WithEvents sldB As FZ_CustomControl.SliderSet
    Friend WithEvents sldG As FZ_CustomControl.SliderSet
    Friend WithEvents sldR As FZ_CustomControl.SliderSet
    Friend WithEvents rdoColFilt7 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoColFilt6 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoColFilt4 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoColFilt5 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoColFilt2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoColFilt3 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoColFilt0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoColFilt1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoColFilt8 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpDispImage As FZ_CustomControl.GroupPanel
    Friend WithEvents lblthrFreese As FZ_CustomControl.LabelEx
    Friend WithEvents btnDispChange As FZ_CustomControl.ImageButton
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.grpDispImage = New FZ_CustomControl.GroupPanel
        Me.lblthrFreese = New FZ_CustomControl.LabelEx
        Me.btnDispChange = New FZ_CustomControl.ImageButton
        Me.grpFilterKind = New FZ_CustomControl.GroupPanel
        Me.rdoFiltKindColor = New FZ_CustomControl.RadioButtonEx
        Me.rdoFiltKindColorGray = New FZ_CustomControl.RadioButtonEx
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.grpColorFilt = New FZ_CustomControl.GroupPanel
        Me.rdoColFilt8 = New FZ_CustomControl.RadioButtonEx
        Me.sldB = New FZ_CustomControl.SliderSet
        Me.sldG = New FZ_CustomControl.SliderSet
        Me.sldR = New FZ_CustomControl.SliderSet
        Me.rdoColFilt7 = New FZ_CustomControl.RadioButtonEx
        Me.rdoColFilt6 = New FZ_CustomControl.RadioButtonEx
        Me.rdoColFilt4 = New FZ_CustomControl.RadioButtonEx
        Me.rdoColFilt5 = New FZ_CustomControl.RadioButtonEx
        Me.rdoColFilt2 = New FZ_CustomControl.RadioButtonEx
        Me.rdoColFilt3 = New FZ_CustomControl.RadioButtonEx
        Me.rdoColFilt0 = New FZ_CustomControl.RadioButtonEx
        Me.rdoColFilt1 = New FZ_CustomControl.RadioButtonEx
        Me.grpColorGrayFilt = New FZ_CustomControl.GroupPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.sldH = New FZ_CustomControl.SliderSet
        Me.sldHRange = New FZ_CustomControl.SliderSet
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.limitS = New FZ_CustomControl.LimitSlider
        Me.rdoCGFiltLow = New FZ_CustomControl.RadioButtonEx
        Me.rdoCGFiltHigh = New FZ_CustomControl.RadioButtonEx
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpDispImage.SuspendLayout()
        Me.grpFilterKind.SuspendLayout()
        Me.grpColorFilt.SuspendLayout()
        Me.grpColorGrayFilt.SuspendLayout()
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
        Me.tabMenu1.Controls.Add(Me.grpFilterKind)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grpColorFilt)
        Me.tabMenu1.Controls.Add(Me.grpColorGrayFilt)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "フィルタ設定"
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
        Me.zoomMain.TabIndex = 7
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
        Me.imgMain.FrameWidth = CType(2UI, UInteger)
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
        Me.lblthrFreese.DataType = FZ_CustomControl.DATATYPE.None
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
        Me.btnDispChange.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDispChange.DataIdent = ""
        Me.btnDispChange.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDispChange.DropDownMenu = Nothing
        Me.btnDispChange.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDispChange.Icon = Nothing
        Me.btnDispChange.IconDisabled = Nothing
        Me.btnDispChange.ImageDisabled = Nothing
        Me.btnDispChange.ImageEnabledOFF = Nothing
        Me.btnDispChange.ImageEnabledON = Nothing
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
        'grpFilterKind
        '
        Me.grpFilterKind.Controls.Add(Me.rdoFiltKindColor)
        Me.grpFilterKind.Controls.Add(Me.rdoFiltKindColorGray)
        Me.grpFilterKind.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpFilterKind.FrameWidth = 2
        Me.grpFilterKind.Location = New System.Drawing.Point(13, 95)
        Me.grpFilterKind.Name = "grpFilterKind"
        Me.grpFilterKind.Size = New System.Drawing.Size(341, 85)
        Me.grpFilterKind.TextIdent = ""
        Me.grpFilterKind.TitleColor = System.Drawing.Color.Black
        Me.grpFilterKind.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpFilterKind.TitleText = "フィルタ種類"
        Me.grpFilterKind.TransparentBackground = False
        '
        'rdoFiltKindColor
        '
        Me.rdoFiltKindColor.DataIdent = "kind"
        Me.rdoFiltKindColor.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoFiltKindColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoFiltKindColor.Location = New System.Drawing.Point(12, 26)
        Me.rdoFiltKindColor.Name = "rdoFiltKindColor"
        Me.rdoFiltKindColor.RefreshWindow = Me.imgMain
        Me.rdoFiltKindColor.Size = New System.Drawing.Size(132, 21)
        Me.rdoFiltKindColor.TabIndex = 12
        Me.rdoFiltKindColor.Text = "カラーフィルタ"
        Me.rdoFiltKindColor.TextIdent = "ColorFilter"
        Me.rdoFiltKindColor.TransparentBackground = True
        Me.rdoFiltKindColor.UnitNo = -1
        Me.rdoFiltKindColor.Value = 0
        '
        'rdoFiltKindColorGray
        '
        Me.rdoFiltKindColorGray.DataIdent = "kind"
        Me.rdoFiltKindColorGray.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoFiltKindColorGray.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoFiltKindColorGray.Location = New System.Drawing.Point(12, 53)
        Me.rdoFiltKindColorGray.Name = "rdoFiltKindColorGray"
        Me.rdoFiltKindColorGray.RefreshWindow = Me.imgMain
        Me.rdoFiltKindColorGray.Size = New System.Drawing.Size(175, 21)
        Me.rdoFiltKindColorGray.TabIndex = 11
        Me.rdoFiltKindColorGray.Text = "カラーグレーフィルタ"
        Me.rdoFiltKindColorGray.TextIdent = "ColorGrayFilter"
        Me.rdoFiltKindColorGray.TransparentBackground = True
        Me.rdoFiltKindColorGray.UnitNo = -1
        Me.rdoFiltKindColorGray.Value = 1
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
        'grpColorFilt
        '
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt8)
        Me.grpColorFilt.Controls.Add(Me.sldB)
        Me.grpColorFilt.Controls.Add(Me.sldG)
        Me.grpColorFilt.Controls.Add(Me.sldR)
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt7)
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt6)
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt4)
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt5)
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt2)
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt3)
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt0)
        Me.grpColorFilt.Controls.Add(Me.rdoColFilt1)
        Me.grpColorFilt.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpColorFilt.FrameWidth = 2
        Me.grpColorFilt.Location = New System.Drawing.Point(13, 186)
        Me.grpColorFilt.Name = "grpColorFilt"
        Me.grpColorFilt.Size = New System.Drawing.Size(341, 394)
        Me.grpColorFilt.TextIdent = ""
        Me.grpColorFilt.TitleColor = System.Drawing.Color.Black
        Me.grpColorFilt.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpColorFilt.TitleText = "カラーフィルタ"
        Me.grpColorFilt.TransparentBackground = False
        '
        'rdoColFilt8
        '
        Me.rdoColFilt8.DataIdent = "kindColor"
        Me.rdoColFilt8.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt8.Location = New System.Drawing.Point(12, 162)
        Me.rdoColFilt8.Name = "rdoColFilt8"
        Me.rdoColFilt8.RefreshWindow = Me.imgMain
        Me.rdoColFilt8.Size = New System.Drawing.Size(244, 20)
        Me.rdoColFilt8.TabIndex = 26
        Me.rdoColFilt8.Text = "グレーフィルタ(任意)"
        Me.rdoColFilt8.TextIdent = "ColorFiltG3"
        Me.rdoColFilt8.TransparentBackground = True
        Me.rdoColFilt8.UnitNo = -1
        Me.rdoColFilt8.Value = 8
        '
        'sldB
        '
        Me.sldB.DataIdent = "gainB"
        Me.sldB.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldB.DecimalDigits = 4
        Me.sldB.Enabled = False
        Me.sldB.Interval = 100
        Me.sldB.LargeChange = 0.01
        Me.sldB.Location = New System.Drawing.Point(9, 306)
        Me.sldB.MaxValue = 9.9999
        Me.sldB.Measurement = 0.0001
        Me.sldB.MinValue = 0.0001
        Me.sldB.Name = "sldB"
        Me.sldB.PushMargin = CType(500, Short)
        Me.sldB.RefreshWindow = Me.imgMain
        Me.sldB.Size = New System.Drawing.Size(317, 45)
        Me.sldB.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldB.SmallChange = 0.0001
        Me.sldB.StopChangeEvent = True
        Me.sldB.TabIndex = 25
        Me.sldB.TabStop = False
        Me.sldB.Text = "SliderSet5"
        Me.sldB.TextIdent = "ColorGainB"
        Me.sldB.TickFrequency = 1
        Me.sldB.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldB.Title = "Bゲイン : "
        Me.sldB.TrackBarOnly = False
        Me.sldB.TransparentBackground = True
        Me.sldB.UnitNo = -1
        '
        'sldG
        '
        Me.sldG.DataIdent = "gainG"
        Me.sldG.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldG.DecimalDigits = 4
        Me.sldG.Enabled = False
        Me.sldG.Interval = 100
        Me.sldG.LargeChange = 0.01
        Me.sldG.Location = New System.Drawing.Point(9, 269)
        Me.sldG.MaxValue = 9.9999
        Me.sldG.Measurement = 0.0001
        Me.sldG.MinValue = 0.0001
        Me.sldG.Name = "sldG"
        Me.sldG.PushMargin = CType(500, Short)
        Me.sldG.RefreshWindow = Me.imgMain
        Me.sldG.Size = New System.Drawing.Size(317, 45)
        Me.sldG.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldG.SmallChange = 0.0001
        Me.sldG.StopChangeEvent = True
        Me.sldG.TabIndex = 24
        Me.sldG.TabStop = False
        Me.sldG.Text = "SliderSet4"
        Me.sldG.TextIdent = "ColorGainG"
        Me.sldG.TickFrequency = 1
        Me.sldG.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldG.Title = "Gゲイン : "
        Me.sldG.TrackBarOnly = False
        Me.sldG.TransparentBackground = True
        Me.sldG.UnitNo = -1
        '
        'sldR
        '
        Me.sldR.DataIdent = "gainR"
        Me.sldR.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldR.DecimalDigits = 4
        Me.sldR.Enabled = False
        Me.sldR.Interval = 100
        Me.sldR.LargeChange = 0.01
        Me.sldR.Location = New System.Drawing.Point(9, 230)
        Me.sldR.MaxValue = 9.9999
        Me.sldR.Measurement = 0.0001
        Me.sldR.MinValue = 0.0001
        Me.sldR.Name = "sldR"
        Me.sldR.PushMargin = CType(500, Short)
        Me.sldR.RefreshWindow = Me.imgMain
        Me.sldR.Size = New System.Drawing.Size(317, 45)
        Me.sldR.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldR.SmallChange = 0.0001
        Me.sldR.StopChangeEvent = True
        Me.sldR.TabIndex = 23
        Me.sldR.TabStop = False
        Me.sldR.Text = "SliderSet3"
        Me.sldR.TextIdent = "ColorGainR"
        Me.sldR.TickFrequency = 1
        Me.sldR.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldR.Title = "Rゲイン : "
        Me.sldR.TrackBarOnly = False
        Me.sldR.TransparentBackground = True
        Me.sldR.UnitNo = -1
        '
        'rdoColFilt7
        '
        Me.rdoColFilt7.DataIdent = "kindColor"
        Me.rdoColFilt7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt7.Location = New System.Drawing.Point(12, 136)
        Me.rdoColFilt7.Name = "rdoColFilt7"
        Me.rdoColFilt7.RefreshWindow = Me.imgMain
        Me.rdoColFilt7.Size = New System.Drawing.Size(245, 20)
        Me.rdoColFilt7.TabIndex = 22
        Me.rdoColFilt7.Text = "グレーフィルタ(R+2G+B)"
        Me.rdoColFilt7.TextIdent = "ColorFiltG2"
        Me.rdoColFilt7.TransparentBackground = True
        Me.rdoColFilt7.UnitNo = -1
        Me.rdoColFilt7.Value = 7
        '
        'rdoColFilt6
        '
        Me.rdoColFilt6.DataIdent = "kindColor"
        Me.rdoColFilt6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt6.Location = New System.Drawing.Point(12, 110)
        Me.rdoColFilt6.Name = "rdoColFilt6"
        Me.rdoColFilt6.RefreshWindow = Me.imgMain
        Me.rdoColFilt6.Size = New System.Drawing.Size(245, 20)
        Me.rdoColFilt6.TabIndex = 21
        Me.rdoColFilt6.Text = "グレーフィルタ(R+G+B)"
        Me.rdoColFilt6.TextIdent = "ColorFiltG1"
        Me.rdoColFilt6.TransparentBackground = True
        Me.rdoColFilt6.UnitNo = -1
        Me.rdoColFilt6.Value = 6
        '
        'rdoColFilt4
        '
        Me.rdoColFilt4.DataIdent = "kindColor"
        Me.rdoColFilt4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt4.Location = New System.Drawing.Point(12, 84)
        Me.rdoColFilt4.Name = "rdoColFilt4"
        Me.rdoColFilt4.RefreshWindow = Me.imgMain
        Me.rdoColFilt4.Size = New System.Drawing.Size(135, 20)
        Me.rdoColFilt4.TabIndex = 20
        Me.rdoColFilt4.Text = "Magendaフィルタ"
        Me.rdoColFilt4.TextIdent = "ColorFiltM"
        Me.rdoColFilt4.TransparentBackground = True
        Me.rdoColFilt4.UnitNo = -1
        Me.rdoColFilt4.Value = 4
        '
        'rdoColFilt5
        '
        Me.rdoColFilt5.DataIdent = "kindColor"
        Me.rdoColFilt5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt5.Location = New System.Drawing.Point(171, 84)
        Me.rdoColFilt5.Name = "rdoColFilt5"
        Me.rdoColFilt5.RefreshWindow = Me.imgMain
        Me.rdoColFilt5.Size = New System.Drawing.Size(135, 20)
        Me.rdoColFilt5.TabIndex = 19
        Me.rdoColFilt5.Text = "Yellowフィルタ"
        Me.rdoColFilt5.TextIdent = "ColorFiltY"
        Me.rdoColFilt5.TransparentBackground = True
        Me.rdoColFilt5.UnitNo = -1
        Me.rdoColFilt5.Value = 5
        '
        'rdoColFilt2
        '
        Me.rdoColFilt2.DataIdent = "kindColor"
        Me.rdoColFilt2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt2.Location = New System.Drawing.Point(12, 58)
        Me.rdoColFilt2.Name = "rdoColFilt2"
        Me.rdoColFilt2.RefreshWindow = Me.imgMain
        Me.rdoColFilt2.Size = New System.Drawing.Size(135, 20)
        Me.rdoColFilt2.TabIndex = 18
        Me.rdoColFilt2.Text = "Blueフィルタ"
        Me.rdoColFilt2.TextIdent = "ColorFiltB"
        Me.rdoColFilt2.TransparentBackground = True
        Me.rdoColFilt2.UnitNo = -1
        Me.rdoColFilt2.Value = 2
        '
        'rdoColFilt3
        '
        Me.rdoColFilt3.DataIdent = "kindColor"
        Me.rdoColFilt3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt3.Location = New System.Drawing.Point(171, 58)
        Me.rdoColFilt3.Name = "rdoColFilt3"
        Me.rdoColFilt3.RefreshWindow = Me.imgMain
        Me.rdoColFilt3.Size = New System.Drawing.Size(135, 20)
        Me.rdoColFilt3.TabIndex = 17
        Me.rdoColFilt3.Text = "Cyanフィルタ"
        Me.rdoColFilt3.TextIdent = "ColorFiltC"
        Me.rdoColFilt3.TransparentBackground = True
        Me.rdoColFilt3.UnitNo = -1
        Me.rdoColFilt3.Value = 3
        '
        'rdoColFilt0
        '
        Me.rdoColFilt0.DataIdent = "kindColor"
        Me.rdoColFilt0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt0.Location = New System.Drawing.Point(12, 32)
        Me.rdoColFilt0.Name = "rdoColFilt0"
        Me.rdoColFilt0.RefreshWindow = Me.imgMain
        Me.rdoColFilt0.Size = New System.Drawing.Size(135, 20)
        Me.rdoColFilt0.TabIndex = 16
        Me.rdoColFilt0.Text = "Redフィルタ"
        Me.rdoColFilt0.TextIdent = "ColorFiltR"
        Me.rdoColFilt0.TransparentBackground = True
        Me.rdoColFilt0.UnitNo = -1
        Me.rdoColFilt0.Value = 0
        '
        'rdoColFilt1
        '
        Me.rdoColFilt1.DataIdent = "kindColor"
        Me.rdoColFilt1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoColFilt1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoColFilt1.Location = New System.Drawing.Point(171, 32)
        Me.rdoColFilt1.Name = "rdoColFilt1"
        Me.rdoColFilt1.RefreshWindow = Me.imgMain
        Me.rdoColFilt1.Size = New System.Drawing.Size(135, 20)
        Me.rdoColFilt1.TabIndex = 15
        Me.rdoColFilt1.Text = "Greenフィルタ"
        Me.rdoColFilt1.TextIdent = "ColorFiltG"
        Me.rdoColFilt1.TransparentBackground = True
        Me.rdoColFilt1.UnitNo = -1
        Me.rdoColFilt1.Value = 1
        '
        'grpColorGrayFilt
        '
        Me.grpColorGrayFilt.Controls.Add(Me.Panel1)
        Me.grpColorGrayFilt.Controls.Add(Me.PictureBox1)
        Me.grpColorGrayFilt.Controls.Add(Me.sldH)
        Me.grpColorGrayFilt.Controls.Add(Me.sldHRange)
        Me.grpColorGrayFilt.Controls.Add(Me.LabelEx3)
        Me.grpColorGrayFilt.Controls.Add(Me.limitS)
        Me.grpColorGrayFilt.Controls.Add(Me.rdoCGFiltLow)
        Me.grpColorGrayFilt.Controls.Add(Me.rdoCGFiltHigh)
        Me.grpColorGrayFilt.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpColorGrayFilt.FrameWidth = 2
        Me.grpColorGrayFilt.Location = New System.Drawing.Point(13, 186)
        Me.grpColorGrayFilt.Name = "grpColorGrayFilt"
        Me.grpColorGrayFilt.Size = New System.Drawing.Size(341, 394)
        Me.grpColorGrayFilt.TextIdent = "ColorGrayFilter"
        Me.grpColorGrayFilt.TitleColor = System.Drawing.Color.Black
        Me.grpColorGrayFilt.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpColorGrayFilt.TitleText = "カラーグレーフィルタ"
        Me.grpColorGrayFilt.TransparentBackground = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Location = New System.Drawing.Point(12, 62)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 1)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(76, 137)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(180, 10)
        '
        'sldH
        '
        Me.sldH.DataIdent = "standardH"
        Me.sldH.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldH.DecimalDigits = 0
        Me.sldH.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldH.Interval = 100
        Me.sldH.LargeChange = 10
        Me.sldH.Location = New System.Drawing.Point(38, 83)
        Me.sldH.MaxValue = 359
        Me.sldH.Measurement = 0
        Me.sldH.MinValue = 0
        Me.sldH.Name = "sldH"
        Me.sldH.PushMargin = CType(500, Short)
        Me.sldH.RefreshWindow = Me.imgMain
        Me.sldH.Size = New System.Drawing.Size(257, 70)
        Me.sldH.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldH.SmallChange = 1
        Me.sldH.StopChangeEvent = True
        Me.sldH.TabIndex = 8
        Me.sldH.TabStop = False
        Me.sldH.TextIdent = "ColGrayHStd"
        Me.sldH.TickFrequency = 10
        Me.sldH.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldH.Title = "色相範囲 : "
        Me.sldH.TrackBarOnly = False
        Me.sldH.TransparentBackground = True
        Me.sldH.UnitNo = -1
        '
        'sldHRange
        '
        Me.sldHRange.DataIdent = "hueRange"
        Me.sldHRange.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldHRange.DecimalDigits = 0
        Me.sldHRange.Interval = 100
        Me.sldHRange.LargeChange = 10
        Me.sldHRange.Location = New System.Drawing.Point(38, 172)
        Me.sldHRange.MaxValue = 180
        Me.sldHRange.Measurement = 90
        Me.sldHRange.MinValue = 10
        Me.sldHRange.Name = "sldHRange"
        Me.sldHRange.PushMargin = CType(500, Short)
        Me.sldHRange.RefreshWindow = Me.imgMain
        Me.sldHRange.Size = New System.Drawing.Size(257, 70)
        Me.sldHRange.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldHRange.SmallChange = 1
        Me.sldHRange.StopChangeEvent = True
        Me.sldHRange.TabIndex = 7
        Me.sldHRange.TabStop = False
        Me.sldHRange.TextIdent = "ColGrayHRange"
        Me.sldHRange.TickFrequency = 10
        Me.sldHRange.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldHRange.Title = "色相範囲 : "
        Me.sldHRange.TrackBarOnly = False
        Me.sldHRange.TransparentBackground = True
        Me.sldHRange.UnitNo = -1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Location = New System.Drawing.Point(38, 245)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(105, 20)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 6
        Me.LabelEx3.Text = "彩度 : "
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = "ColGrayS"
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'limitS
        '
        Me.limitS.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limitS.DataIdent = ""
        Me.limitS.DataIdentLow = "lowerS"
        Me.limitS.DataIdentUpp = "upperS"
        Me.limitS.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limitS.DecimalDigits = 0
        Me.limitS.Enabled = False
        Me.limitS.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limitS.Interval = 100
        Me.limitS.LargeChange = 10
        Me.limitS.Location = New System.Drawing.Point(38, 271)
        Me.limitS.LowValue = 0
        Me.limitS.MaxValue = 255
        Me.limitS.MinValue = 0
        Me.limitS.Name = "limitS"
        Me.limitS.PushMargin = CType(500, Short)
        Me.limitS.RefreshWindow = Me.imgMain
        Me.limitS.Size = New System.Drawing.Size(257, 80)
        Me.limitS.SliderPosReverse = False
        Me.limitS.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limitS.SmallChange = 1
        Me.limitS.StopChangeEvent = True
        Me.limitS.TabIndex = 5
        Me.limitS.Text = "LimitSlider1"
        Me.limitS.TextIdent = ""
        Me.limitS.TickFrequency = 25
        Me.limitS.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.limitS.TransparentBackground = True
        Me.limitS.UnitNo = -1
        Me.limitS.UppValue = 255
        '
        'rdoCGFiltLow
        '
        Me.rdoCGFiltLow.DataIdent = "kindColorGray"
        Me.rdoCGFiltLow.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCGFiltLow.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCGFiltLow.Location = New System.Drawing.Point(12, 35)
        Me.rdoCGFiltLow.Name = "rdoCGFiltLow"
        Me.rdoCGFiltLow.RefreshWindow = Me.imgMain
        Me.rdoCGFiltLow.Size = New System.Drawing.Size(132, 21)
        Me.rdoCGFiltLow.TabIndex = 2
        Me.rdoCGFiltLow.Text = "高速(RGB)"
        Me.rdoCGFiltLow.TextIdent = "ColGrayFast"
        Me.rdoCGFiltLow.TransparentBackground = True
        Me.rdoCGFiltLow.UnitNo = -1
        Me.rdoCGFiltLow.Value = 0
        '
        'rdoCGFiltHigh
        '
        Me.rdoCGFiltHigh.DataIdent = "kindColorGray"
        Me.rdoCGFiltHigh.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCGFiltHigh.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCGFiltHigh.Location = New System.Drawing.Point(160, 35)
        Me.rdoCGFiltHigh.Name = "rdoCGFiltHigh"
        Me.rdoCGFiltHigh.RefreshWindow = Me.imgMain
        Me.rdoCGFiltHigh.Size = New System.Drawing.Size(139, 21)
        Me.rdoCGFiltHigh.TabIndex = 1
        Me.rdoCGFiltHigh.Text = "高精度(HSV)"
        Me.rdoCGFiltHigh.TextIdent = "ColGrayFine"
        Me.rdoCGFiltHigh.TransparentBackground = True
        Me.rdoCGFiltHigh.UnitNo = -1
        Me.rdoCGFiltHigh.Value = 1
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
        Me.grpFilterKind.ResumeLayout(False)
        Me.grpColorFilt.ResumeLayout(False)
        Me.grpColorGrayFilt.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
