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
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.GroupPanel4 = New FZ_CustomControl.GroupPanel
        Me.calcboxPosAngl = New FZ_CustomControl.CalculationBox
        Me.calcboxPosY = New FZ_CustomControl.CalculationBox
        Me.calcboxPosX = New FZ_CustomControl.CalculationBox
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
        Me.LabelEx9 = New FZ_CustomControl.LabelEx
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.calcboxRefAngl = New FZ_CustomControl.CalculationBox
        Me.calcboxRefY = New FZ_CustomControl.CalculationBox
        Me.calcboxRefX = New FZ_CustomControl.CalculationBox
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.LabelEx5 = New FZ_CustomControl.LabelEx
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.grpOutPutFormat = New FZ_CustomControl.GroupPanel
        Me.grpPanel1 = New FZ_CustomControl.GroupPanel
        Me.rdoImage = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.rdoCamera = New FZ_CustomControl.RadioButtonEx
        Me.grpPanel2 = New FZ_CustomControl.GroupPanel
        Me.rdoOn = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.rdoOff = New FZ_CustomControl.RadioButtonEx
        Me.chkRotate = New FZ_CustomControl.CheckBoxEx
        Me.cmbMode = New FZ_CustomControl.ComboBoxEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.grpOutPutFormat.SuspendLayout()
        Me.grpPanel1.SuspendLayout()
        Me.grpPanel2.SuspendLayout()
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
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.GroupPanel4)
        Me.tabMenu1.Controls.Add(Me.GroupPanel3)
        Me.tabMenu1.Controls.Add(Me.grpOutPutFormat)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "修正方法"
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
        Me.zoomMain.TabIndex = 15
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
        Me.imgMain.magnification = -1
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.Size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 3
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
        'GroupPanel4
        '
        Me.GroupPanel4.Controls.Add(Me.calcboxPosAngl)
        Me.GroupPanel4.Controls.Add(Me.calcboxPosY)
        Me.GroupPanel4.Controls.Add(Me.calcboxPosX)
        Me.GroupPanel4.Controls.Add(Me.LabelEx7)
        Me.GroupPanel4.Controls.Add(Me.LabelEx8)
        Me.GroupPanel4.Controls.Add(Me.LabelEx9)
        Me.GroupPanel4.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel4.FrameWidth = 2
        Me.GroupPanel4.Location = New System.Drawing.Point(13, 354)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(341, 125)
        Me.GroupPanel4.TextIdent = ""
        Me.GroupPanel4.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel4.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel4.TitleText = "計測位置"
        Me.GroupPanel4.TransparentBackground = False
        '
        'calcboxPosAngl
        '
        Me.calcboxPosAngl.CalculateStr = ""
        Me.calcboxPosAngl.DataIdent = "setDataAngl"
        Me.calcboxPosAngl.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calcboxPosAngl.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calcboxPosAngl.Location = New System.Drawing.Point(155, 93)
        Me.calcboxPosAngl.MaxLength = 256
        Me.calcboxPosAngl.Name = "calcboxPosAngl"
        Me.calcboxPosAngl.RefreshWindow = Nothing
        Me.calcboxPosAngl.Size = New System.Drawing.Size(174, 20)
        Me.calcboxPosAngl.StopChangeEvent = True
        Me.calcboxPosAngl.TabIndex = 24
        Me.calcboxPosAngl.TextIdent = ""
        Me.calcboxPosAngl.TransparentBackground = False
        Me.calcboxPosAngl.UnitNo = -1
        '
        'calcboxPosY
        '
        Me.calcboxPosY.CalculateStr = ""
        Me.calcboxPosY.DataIdent = "setDataPosY"
        Me.calcboxPosY.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calcboxPosY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calcboxPosY.Location = New System.Drawing.Point(155, 59)
        Me.calcboxPosY.MaxLength = 256
        Me.calcboxPosY.Name = "calcboxPosY"
        Me.calcboxPosY.RefreshWindow = Nothing
        Me.calcboxPosY.Size = New System.Drawing.Size(174, 20)
        Me.calcboxPosY.StopChangeEvent = True
        Me.calcboxPosY.TabIndex = 23
        Me.calcboxPosY.TextIdent = ""
        Me.calcboxPosY.TransparentBackground = False
        Me.calcboxPosY.UnitNo = -1
        '
        'calcboxPosX
        '
        Me.calcboxPosX.CalculateStr = ""
        Me.calcboxPosX.DataIdent = "setDataPosX"
        Me.calcboxPosX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calcboxPosX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calcboxPosX.Location = New System.Drawing.Point(155, 22)
        Me.calcboxPosX.MaxLength = 256
        Me.calcboxPosX.Name = "calcboxPosX"
        Me.calcboxPosX.RefreshWindow = Nothing
        Me.calcboxPosX.Size = New System.Drawing.Size(174, 20)
        Me.calcboxPosX.StopChangeEvent = True
        Me.calcboxPosX.TabIndex = 22
        Me.calcboxPosX.TextIdent = ""
        Me.calcboxPosX.TransparentBackground = False
        Me.calcboxPosX.UnitNo = -1
        '
        'LabelEx7
        '
        Me.LabelEx7.DataIdent = ""
        Me.LabelEx7.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx7.Location = New System.Drawing.Point(26, 92)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(34, 21)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 18
        Me.LabelEx7.Text = "θ :"
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx7.TextIdent = ""
        Me.LabelEx7.TransparentBackground = True
        Me.LabelEx7.UnitNo = -1
        '
        'LabelEx8
        '
        Me.LabelEx8.DataIdent = ""
        Me.LabelEx8.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx8.Location = New System.Drawing.Point(29, 59)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(63, 20)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 16
        Me.LabelEx8.Text = "Y :"
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = ""
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
        '
        'LabelEx9
        '
        Me.LabelEx9.DataIdent = ""
        Me.LabelEx9.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx9.Location = New System.Drawing.Point(29, 26)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx9.RefreshWindow = Nothing
        Me.LabelEx9.Size = New System.Drawing.Size(63, 16)
        Me.LabelEx9.StopChangeEvent = True
        Me.LabelEx9.TabIndex = 14
        Me.LabelEx9.Text = "X :"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx9.TextIdent = ""
        Me.LabelEx9.TransparentBackground = True
        Me.LabelEx9.UnitNo = -1
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.calcboxRefAngl)
        Me.GroupPanel3.Controls.Add(Me.calcboxRefY)
        Me.GroupPanel3.Controls.Add(Me.calcboxRefX)
        Me.GroupPanel3.Controls.Add(Me.LabelEx6)
        Me.GroupPanel3.Controls.Add(Me.LabelEx5)
        Me.GroupPanel3.Controls.Add(Me.LabelEx4)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 2
        Me.GroupPanel3.Location = New System.Drawing.Point(13, 223)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(341, 125)
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = "基準位置"
        Me.GroupPanel3.TransparentBackground = False
        '
        'calcboxRefAngl
        '
        Me.calcboxRefAngl.CalculateStr = ""
        Me.calcboxRefAngl.DataIdent = "setDataRefAngl"
        Me.calcboxRefAngl.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calcboxRefAngl.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calcboxRefAngl.Location = New System.Drawing.Point(155, 88)
        Me.calcboxRefAngl.MaxLength = 256
        Me.calcboxRefAngl.Name = "calcboxRefAngl"
        Me.calcboxRefAngl.RefreshWindow = Nothing
        Me.calcboxRefAngl.Size = New System.Drawing.Size(174, 20)
        Me.calcboxRefAngl.StopChangeEvent = True
        Me.calcboxRefAngl.TabIndex = 21
        Me.calcboxRefAngl.TextIdent = ""
        Me.calcboxRefAngl.TransparentBackground = False
        Me.calcboxRefAngl.UnitNo = -1
        '
        'calcboxRefY
        '
        Me.calcboxRefY.CalculateStr = ""
        Me.calcboxRefY.DataIdent = "setDataRefY"
        Me.calcboxRefY.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calcboxRefY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calcboxRefY.Location = New System.Drawing.Point(155, 55)
        Me.calcboxRefY.MaxLength = 256
        Me.calcboxRefY.Name = "calcboxRefY"
        Me.calcboxRefY.RefreshWindow = Nothing
        Me.calcboxRefY.Size = New System.Drawing.Size(174, 20)
        Me.calcboxRefY.StopChangeEvent = True
        Me.calcboxRefY.TabIndex = 20
        Me.calcboxRefY.TextIdent = ""
        Me.calcboxRefY.TransparentBackground = False
        Me.calcboxRefY.UnitNo = -1
        '
        'calcboxRefX
        '
        Me.calcboxRefX.CalculateStr = ""
        Me.calcboxRefX.DataIdent = "setDataRefX"
        Me.calcboxRefX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.calcboxRefX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.calcboxRefX.Location = New System.Drawing.Point(155, 22)
        Me.calcboxRefX.MaxLength = 256
        Me.calcboxRefX.Name = "calcboxRefX"
        Me.calcboxRefX.RefreshWindow = Nothing
        Me.calcboxRefX.Size = New System.Drawing.Size(174, 20)
        Me.calcboxRefX.StopChangeEvent = True
        Me.calcboxRefX.TabIndex = 19
        Me.calcboxRefX.TextIdent = ""
        Me.calcboxRefX.TransparentBackground = False
        Me.calcboxRefX.UnitNo = -1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(26, 92)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(34, 16)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 18
        Me.LabelEx6.Text = "θ :"
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx6.TextIdent = ""
        Me.LabelEx6.TransparentBackground = True
        Me.LabelEx6.UnitNo = -1
        '
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(29, 59)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(34, 16)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 16
        Me.LabelEx5.Text = "Y :"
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
        Me.LabelEx4.Location = New System.Drawing.Point(29, 26)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(34, 16)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 14
        Me.LabelEx4.Text = "X :"
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'grpOutPutFormat
        '
        Me.grpOutPutFormat.Controls.Add(Me.grpPanel1)
        Me.grpOutPutFormat.Controls.Add(Me.grpPanel2)
        Me.grpOutPutFormat.Controls.Add(Me.chkRotate)
        Me.grpOutPutFormat.Controls.Add(Me.cmbMode)
        Me.grpOutPutFormat.Controls.Add(Me.LabelEx1)
        Me.grpOutPutFormat.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOutPutFormat.FrameWidth = 2
        Me.grpOutPutFormat.Location = New System.Drawing.Point(13, 15)
        Me.grpOutPutFormat.Name = "grpOutPutFormat"
        Me.grpOutPutFormat.Size = New System.Drawing.Size(341, 202)
        Me.grpOutPutFormat.TextIdent = ""
        Me.grpOutPutFormat.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpOutPutFormat.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpOutPutFormat.TitleText = "修正方法"
        Me.grpOutPutFormat.TransparentBackground = False
        '
        'grpPanel1
        '
        Me.grpPanel1.Controls.Add(Me.rdoImage)
        Me.grpPanel1.Controls.Add(Me.LabelEx2)
        Me.grpPanel1.Controls.Add(Me.rdoCamera)
        Me.grpPanel1.FrameColor = System.Drawing.SystemColors.Control
        Me.grpPanel1.FrameWidth = 0
        Me.grpPanel1.Location = New System.Drawing.Point(3, 72)
        Me.grpPanel1.Name = "grpPanel1"
        Me.grpPanel1.Size = New System.Drawing.Size(325, 62)
        Me.grpPanel1.TextIdent = ""
        Me.grpPanel1.TitleColor = System.Drawing.SystemColors.Control
        Me.grpPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPanel1.TitleText = ""
        Me.grpPanel1.TransparentBackground = True
        '
        'rdoImage
        '
        Me.rdoImage.DataIdent = "targetImage"
        Me.rdoImage.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoImage.Location = New System.Drawing.Point(199, 31)
        Me.rdoImage.Name = "rdoImage"
        Me.rdoImage.RefreshWindow = Me.imgMain
        Me.rdoImage.Size = New System.Drawing.Size(109, 22)
        Me.rdoImage.TabIndex = 2
        Me.rdoImage.TabStop = False
        Me.rdoImage.Text = "直前処理画像"
        Me.rdoImage.TextIdent = ""
        Me.rdoImage.TransparentBackground = True
        Me.rdoImage.UnitNo = -1
        Me.rdoImage.Value = 1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(6, 9)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(132, 16)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 0
        Me.LabelEx2.Text = "修正対象画像 ： "
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = ""
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'rdoCamera
        '
        Me.rdoCamera.Checked = True
        Me.rdoCamera.DataIdent = "targetImage"
        Me.rdoCamera.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCamera.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCamera.Location = New System.Drawing.Point(25, 31)
        Me.rdoCamera.Name = "rdoCamera"
        Me.rdoCamera.RefreshWindow = Me.imgMain
        Me.rdoCamera.Size = New System.Drawing.Size(124, 22)
        Me.rdoCamera.TabIndex = 1
        Me.rdoCamera.TabStop = False
        Me.rdoCamera.Text = "カメラ入力画像"
        Me.rdoCamera.TextIdent = ""
        Me.rdoCamera.TransparentBackground = True
        Me.rdoCamera.UnitNo = -1
        Me.rdoCamera.Value = 0
        '
        'grpPanel2
        '
        Me.grpPanel2.Controls.Add(Me.rdoOn)
        Me.grpPanel2.Controls.Add(Me.LabelEx3)
        Me.grpPanel2.Controls.Add(Me.rdoOff)
        Me.grpPanel2.FrameColor = System.Drawing.SystemColors.Control
        Me.grpPanel2.FrameWidth = 0
        Me.grpPanel2.Location = New System.Drawing.Point(3, 140)
        Me.grpPanel2.Name = "grpPanel2"
        Me.grpPanel2.Size = New System.Drawing.Size(325, 54)
        Me.grpPanel2.TextIdent = ""
        Me.grpPanel2.TitleColor = System.Drawing.Color.Black
        Me.grpPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPanel2.TitleText = ""
        Me.grpPanel2.TransparentBackground = True
        '
        'rdoOn
        '
        Me.rdoOn.DataIdent = "compensation"
        Me.rdoOn.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoOn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoOn.Location = New System.Drawing.Point(199, 25)
        Me.rdoOn.Name = "rdoOn"
        Me.rdoOn.RefreshWindow = Nothing
        Me.rdoOn.Size = New System.Drawing.Size(94, 22)
        Me.rdoOn.TabIndex = 2
        Me.rdoOn.TabStop = False
        Me.rdoOn.Text = "補間あり"
        Me.rdoOn.TextIdent = ""
        Me.rdoOn.TransparentBackground = True
        Me.rdoOn.UnitNo = -1
        Me.rdoOn.Value = 1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(6, 3)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(132, 16)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 0
        Me.LabelEx3.Text = "修正精度 ： "
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = ""
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'rdoOff
        '
        Me.rdoOff.Checked = True
        Me.rdoOff.DataIdent = "compensation"
        Me.rdoOff.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoOff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoOff.Location = New System.Drawing.Point(25, 25)
        Me.rdoOff.Name = "rdoOff"
        Me.rdoOff.RefreshWindow = Nothing
        Me.rdoOff.Size = New System.Drawing.Size(116, 22)
        Me.rdoOff.TabIndex = 1
        Me.rdoOff.TabStop = False
        Me.rdoOff.Text = "補間なし"
        Me.rdoOff.TextIdent = ""
        Me.rdoOff.TransparentBackground = True
        Me.rdoOff.UnitNo = -1
        Me.rdoOff.Value = 0
        '
        'chkRotate
        '
        Me.chkRotate.DataIdent = "rotation"
        Me.chkRotate.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkRotate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkRotate.Location = New System.Drawing.Point(154, 50)
        Me.chkRotate.Name = "chkRotate"
        Me.chkRotate.RefreshWindow = Nothing
        Me.chkRotate.Size = New System.Drawing.Size(123, 20)
        Me.chkRotate.TabIndex = 6
        Me.chkRotate.Text = "回転あり"
        Me.chkRotate.TextIdent = ""
        Me.chkRotate.UnitNo = -1
        Me.chkRotate.ValueOff = 0
        Me.chkRotate.ValueOn = 1
        '
        'cmbMode
        '
        Me.cmbMode.DataIdent = "setupMode"
        Me.cmbMode.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMode.Location = New System.Drawing.Point(155, 22)
        Me.cmbMode.Name = "cmbMode"
        Me.cmbMode.RefreshWindow = Nothing
        Me.cmbMode.Size = New System.Drawing.Size(174, 20)
        Me.cmbMode.TabIndex = 3
        Me.cmbMode.UnitNo = -1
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
        Me.LabelEx1.Size = New System.Drawing.Size(72, 16)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 0
        Me.LabelEx1.Text = "設定方法："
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
        Me.tabMenu2.Text = "領域修正"
        '
        'figsetSetting
        '
        Me.figsetSetting.CautionMessage = "図形登録してください"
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
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.grpOutPutFormat.ResumeLayout(False)
        Me.grpPanel1.ResumeLayout(False)
        Me.grpPanel2.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu2 As System.Windows.Forms.TabPage
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents figsetSetting As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpOutPutFormat As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx2 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx3 As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx6 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx5 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx4 As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel4 As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx7 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx8 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx9 As FZ_CustomControl.LabelEx
    Friend WithEvents calcboxRefX As FZ_CustomControl.CalculationBox
    Friend WithEvents calcboxPosAngl As FZ_CustomControl.CalculationBox
    Friend WithEvents calcboxPosY As FZ_CustomControl.CalculationBox
    Friend WithEvents calcboxPosX As FZ_CustomControl.CalculationBox
    Friend WithEvents calcboxRefAngl As FZ_CustomControl.CalculationBox
    Friend WithEvents calcboxRefY As FZ_CustomControl.CalculationBox
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents cmbMode As FZ_CustomControl.ComboBoxEx
    Friend WithEvents chkRotate As FZ_CustomControl.CheckBoxEx
    Friend WithEvents rdoImage As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoCamera As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoOn As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoOff As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents grpPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser

End Class
