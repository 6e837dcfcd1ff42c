<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons()
        Me.tcNormal = New System.Windows.Forms.TabControl()
        Me.tabMenu1 = New System.Windows.Forms.TabPage()
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow()
        Me.grpDispImage = New FZ_CustomControl.GroupPanel()
        Me.lblthrFreese = New FZ_CustomControl.LabelEx()
        Me.btnDispChange = New FZ_CustomControl.ImageButton
        Me.grpCutLevel = New FZ_CustomControl.GroupPanel()
        Me.LabelEx5 = New FZ_CustomControl.LabelEx()
        Me.LabelEx4 = New FZ_CustomControl.LabelEx()
        Me.limSliderLebel = New FZ_CustomControl.LimitSlider()
        Me.LabelEx3 = New FZ_CustomControl.LabelEx()
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel()
        Me.rdoAfter = New FZ_CustomControl.RadioButtonEx()
        Me.rdoBefore = New FZ_CustomControl.RadioButtonEx()
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel()
        Me.rdoImage = New FZ_CustomControl.RadioButtonEx()
        Me.rdoCamera = New FZ_CustomControl.RadioButtonEx()
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.grpOutPutFormat = New FZ_CustomControl.GroupPanel()
        Me.rdoMask55 = New FZ_CustomControl.RadioButtonEx()
        Me.rdoMask33 = New FZ_CustomControl.RadioButtonEx()
        Me.cmbProcess = New FZ_CustomControl.ComboBoxEx()
        Me.LabelEx2 = New FZ_CustomControl.LabelEx()
        Me.LabelEx1 = New FZ_CustomControl.LabelEx()
        Me.tabMenu2 = New System.Windows.Forms.TabPage()
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl()
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpDispImage.SuspendLayout()
        Me.grpCutLevel.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.grpOutPutFormat.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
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
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grpCutLevel)
        Me.tabMenu1.Controls.Add(Me.GroupPanel1)
        Me.tabMenu1.Controls.Add(Me.GroupPanel2)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.grpOutPutFormat)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "前処理パラメータ"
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
        Me.zoomMain.TabIndex = 16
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
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = -1
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.Size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 4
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
        Me.grpDispImage.TextIdent = ""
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
        Me.btnDispChange.RefreshWindow = Nothing
        Me.btnDispChange.Size = New System.Drawing.Size(111, 40)
        Me.btnDispChange.StopChangeEvent = True
        Me.btnDispChange.TabIndex = 10
        Me.btnDispChange.Text = "Change display"
        Me.btnDispChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDispChange.TextIdent = ""
        Me.btnDispChange.TransparentBackground = False
        Me.btnDispChange.UnitNo = -1
        '
        'grpCutLevel
        '
        Me.grpCutLevel.Controls.Add(Me.LabelEx5)
        Me.grpCutLevel.Controls.Add(Me.LabelEx4)
        Me.grpCutLevel.Controls.Add(Me.limSliderLebel)
        Me.grpCutLevel.Controls.Add(Me.LabelEx3)
        Me.grpCutLevel.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCutLevel.FrameWidth = 2
        Me.grpCutLevel.Location = New System.Drawing.Point(13, 354)
        Me.grpCutLevel.Name = "grpCutLevel"
        Me.grpCutLevel.Size = New System.Drawing.Size(341, 265)
        Me.grpCutLevel.TextIdent = ""
        Me.grpCutLevel.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCutLevel.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpCutLevel.TitleText = "背景カットレベル"
        Me.grpCutLevel.TransparentBackground = True
        '
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(270, 29)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(39, 12)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 14
        Me.LabelEx5.Text = "上限"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = ""
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(184, 29)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(59, 12)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 14
        Me.LabelEx4.Text = "下限"
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'limSliderLebel
        '
        Me.limSliderLebel.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSliderLebel.DataIdent = ""
        Me.limSliderLebel.DataIdentLow = "backLower"
        Me.limSliderLebel.DataIdentUpp = "backUpper"
        Me.limSliderLebel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSliderLebel.DecimalDigits = 0
        Me.limSliderLebel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSliderLebel.Interval = 100
        Me.limSliderLebel.LargeChange = 10
        Me.limSliderLebel.Location = New System.Drawing.Point(156, 47)
        Me.limSliderLebel.LowValue = 0
        Me.limSliderLebel.MaxValue = 255
        Me.limSliderLebel.MinValue = 0
        Me.limSliderLebel.Name = "limSliderLebel"
        Me.limSliderLebel.PushMargin = 500
        Me.limSliderLebel.RefreshWindow = Nothing
        Me.limSliderLebel.Size = New System.Drawing.Size(172, 201)
        Me.limSliderLebel.SliderPosReverse = False
        Me.limSliderLebel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSliderLebel.SmallChange = 1
        Me.limSliderLebel.StopChangeEvent = True
        Me.limSliderLebel.TabIndex = 5
        Me.limSliderLebel.TextIdent = ""
        Me.limSliderLebel.TickFrequency = 20
        Me.limSliderLebel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.limSliderLebel.TransparentBackground = True
        Me.limSliderLebel.UnitNo = -1
        Me.limSliderLebel.UppValue = 255
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(128, 20)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 13
        Me.LabelEx3.Text = "背景カットレベル："
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = ""
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.rdoAfter)
        Me.GroupPanel1.Controls.Add(Me.rdoBefore)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(13, 174)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(341, 74)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = "前処理順序"
        Me.GroupPanel1.TransparentBackground = True
        '
        'rdoAfter
        '
        Me.rdoAfter.Checked = True
        Me.rdoAfter.DataIdent = "order"
        Me.rdoAfter.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoAfter.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoAfter.Location = New System.Drawing.Point(186, 34)
        Me.rdoAfter.Name = "rdoAfter"
        Me.rdoAfter.RefreshWindow = Nothing
        Me.rdoAfter.Size = New System.Drawing.Size(148, 20)
        Me.rdoAfter.TabIndex = 12
        Me.rdoAfter.TabStop = False
        Me.rdoAfter.Text = "背景カット→前処理"
        Me.rdoAfter.TextIdent = ""
        Me.rdoAfter.TransparentBackground = True
        Me.rdoAfter.UnitNo = -1
        Me.rdoAfter.Value = 1
        '
        'rdoBefore
        '
        Me.rdoBefore.Checked = True
        Me.rdoBefore.DataIdent = "order"
        Me.rdoBefore.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoBefore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoBefore.Location = New System.Drawing.Point(15, 34)
        Me.rdoBefore.Name = "rdoBefore"
        Me.rdoBefore.RefreshWindow = Nothing
        Me.rdoBefore.Size = New System.Drawing.Size(165, 20)
        Me.rdoBefore.TabIndex = 11
        Me.rdoBefore.TabStop = False
        Me.rdoBefore.Text = "前処理→背景カット"
        Me.rdoBefore.TextIdent = ""
        Me.rdoBefore.TransparentBackground = True
        Me.rdoBefore.UnitNo = -1
        Me.rdoBefore.Value = 0
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.rdoImage)
        Me.GroupPanel2.Controls.Add(Me.rdoCamera)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 2
        Me.GroupPanel2.Location = New System.Drawing.Point(13, 94)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(341, 74)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = "前処理対象"
        Me.GroupPanel2.TransparentBackground = True
        '
        'rdoImage
        '
        Me.rdoImage.Checked = True
        Me.rdoImage.DataIdent = "targetImage"
        Me.rdoImage.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoImage.Location = New System.Drawing.Point(186, 34)
        Me.rdoImage.Name = "rdoImage"
        Me.rdoImage.RefreshWindow = Nothing
        Me.rdoImage.Size = New System.Drawing.Size(142, 20)
        Me.rdoImage.TabIndex = 11
        Me.rdoImage.TabStop = False
        Me.rdoImage.Text = "直前処理画像"
        Me.rdoImage.TextIdent = ""
        Me.rdoImage.TransparentBackground = True
        Me.rdoImage.UnitNo = -1
        Me.rdoImage.Value = 1
        '
        'rdoCamera
        '
        Me.rdoCamera.Checked = True
        Me.rdoCamera.DataIdent = "targetImage"
        Me.rdoCamera.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCamera.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCamera.Location = New System.Drawing.Point(15, 34)
        Me.rdoCamera.Name = "rdoCamera"
        Me.rdoCamera.RefreshWindow = Nothing
        Me.rdoCamera.Size = New System.Drawing.Size(122, 20)
        Me.rdoCamera.TabIndex = 10
        Me.rdoCamera.TabStop = False
        Me.rdoCamera.Text = "カメラ入力画像"
        Me.rdoCamera.TextIdent = ""
        Me.rdoCamera.TransparentBackground = True
        Me.rdoCamera.UnitNo = -1
        Me.rdoCamera.Value = 0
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
        'grpOutPutFormat
        '
        Me.grpOutPutFormat.Controls.Add(Me.rdoMask55)
        Me.grpOutPutFormat.Controls.Add(Me.rdoMask33)
        Me.grpOutPutFormat.Controls.Add(Me.cmbProcess)
        Me.grpOutPutFormat.Controls.Add(Me.LabelEx2)
        Me.grpOutPutFormat.Controls.Add(Me.LabelEx1)
        Me.grpOutPutFormat.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOutPutFormat.FrameWidth = 2
        Me.grpOutPutFormat.Location = New System.Drawing.Point(13, 254)
        Me.grpOutPutFormat.Name = "grpOutPutFormat"
        Me.grpOutPutFormat.Size = New System.Drawing.Size(341, 92)
        Me.grpOutPutFormat.TextIdent = ""
        Me.grpOutPutFormat.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpOutPutFormat.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpOutPutFormat.TitleText = "計測前処理設定"
        Me.grpOutPutFormat.TransparentBackground = True
        '
        'rdoMask55
        '
        Me.rdoMask55.Checked = True
        Me.rdoMask55.DataIdent = "maskSize"
        Me.rdoMask55.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoMask55.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMask55.Location = New System.Drawing.Point(261, 59)
        Me.rdoMask55.Name = "rdoMask55"
        Me.rdoMask55.RefreshWindow = Nothing
        Me.rdoMask55.Size = New System.Drawing.Size(67, 16)
        Me.rdoMask55.TabIndex = 13
        Me.rdoMask55.TabStop = False
        Me.rdoMask55.Text = "5 X 5"
        Me.rdoMask55.TextIdent = ""
        Me.rdoMask55.TransparentBackground = True
        Me.rdoMask55.UnitNo = -1
        Me.rdoMask55.Value = 1
        '
        'rdoMask33
        '
        Me.rdoMask33.Checked = True
        Me.rdoMask33.DataIdent = "maskSize"
        Me.rdoMask33.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoMask33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMask33.Location = New System.Drawing.Point(156, 59)
        Me.rdoMask33.Name = "rdoMask33"
        Me.rdoMask33.RefreshWindow = Nothing
        Me.rdoMask33.Size = New System.Drawing.Size(63, 16)
        Me.rdoMask33.TabIndex = 12
        Me.rdoMask33.TabStop = False
        Me.rdoMask33.Text = "3 X 3"
        Me.rdoMask33.TextIdent = ""
        Me.rdoMask33.TransparentBackground = True
        Me.rdoMask33.UnitNo = -1
        Me.rdoMask33.Value = 0
        '
        'cmbProcess
        '
        Me.cmbProcess.DataIdent = "filter"
        Me.cmbProcess.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbProcess.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbProcess.Location = New System.Drawing.Point(128, 23)
        Me.cmbProcess.Name = "cmbProcess"
        Me.cmbProcess.RefreshWindow = Nothing
        Me.cmbProcess.Size = New System.Drawing.Size(198, 20)
        Me.cmbProcess.TabIndex = 11
        Me.cmbProcess.UnitNo = -1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(9, 59)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(120, 16)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 6
        Me.LabelEx2.Text = "マスクサイズ："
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
        Me.LabelEx1.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(95, 16)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 5
        Me.LabelEx1.Text = "計測前処理："
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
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
        Me.figsetSetting.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetSetting.DeleteDisable = True
        Me.figsetSetting.FigureKind = 0
        Me.figsetSetting.FigureMax = 1
        Me.figsetSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetSetting.ImageWindow = Nothing
        Me.figsetSetting.LineArrowMode = False
        Me.figsetSetting.Location = New System.Drawing.Point(13, 15)
        Me.figsetSetting.Name = "figsetSetting"
        Me.figsetSetting.NotOnlyFigureEnabled = False
        Me.figsetSetting.OrNotEnabled = False
        Me.figsetSetting.RefreshWindow = Nothing
        Me.figsetSetting.SelectedIndex = 0
        Me.figsetSetting.Size = New System.Drawing.Size(320, 420)
        Me.figsetSetting.StopChangeEvent = True
        Me.figsetSetting.TabIndex = 5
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
        Me.grpCutLevel.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.grpOutPutFormat.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu2 As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents GroupPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents grpOutPutFormat As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx2 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents figsetSetting As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpCutLevel As FZ_CustomControl.GroupPanel
    Friend WithEvents limSliderLebel As FZ_CustomControl.LimitSlider
    Friend WithEvents LabelEx3 As FZ_CustomControl.LabelEx
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents grpDispImage As FZ_CustomControl.GroupPanel
    Friend WithEvents cmbProcess As FZ_CustomControl.ComboBoxEx
    Friend WithEvents rdoCamera As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoImage As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoBefore As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoAfter As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoMask33 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoMask55 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblthrFreese As FZ_CustomControl.LabelEx
    Friend WithEvents btnDispChange As FZ_CustomControl.ImageButton

    Friend WithEvents LabelEx5 As FZ_CustomControl.LabelEx

    Friend WithEvents LabelEx4 As FZ_CustomControl.LabelEx
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser

End Class
