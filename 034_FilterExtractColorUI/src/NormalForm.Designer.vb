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
        Me.grpColorSelect = New FZ_CustomControl.GroupPanel
        Me.chkColorSelect = New FZ_CustomControl.CheckBoxEx
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.color7 = New FZ_CustomControl.GroupPanel
        Me.color5 = New FZ_CustomControl.GroupPanel
        Me.color3 = New FZ_CustomControl.GroupPanel
        Me.color1 = New FZ_CustomControl.GroupPanel
        Me.CheckBoxEx5 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx6 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx7 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx8 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx4 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx3 = New FZ_CustomControl.CheckBoxEx
        Me.CheckBoxEx2 = New FZ_CustomControl.CheckBoxEx
        Me.color0 = New FZ_CustomControl.GroupPanel
        Me.CheckBoxEx1 = New FZ_CustomControl.CheckBoxEx
        Me.color6 = New FZ_CustomControl.GroupPanel
        Me.color4 = New FZ_CustomControl.GroupPanel
        Me.color2 = New FZ_CustomControl.GroupPanel
        Me.rdArea7 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea6 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea5 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea4 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea3 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea2 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea1 = New FZ_CustomControl.RadioButtonEx
        Me.rdArea0 = New FZ_CustomControl.RadioButtonEx
        Me.rdoBinaryImage = New FZ_CustomControl.RadioButtonEx
        Me.rdoAllColorImage = New FZ_CustomControl.RadioButtonEx
        Me.tabColor = New System.Windows.Forms.TabPage
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.ZoomMain = New FZ_CustomControl.ZoomBrowser
        Me.grpColorSelectHSV = New FZ_CustomControl.GroupPanel
        Me.btnClear = New FZ_CustomControl.ImageButton
        Me.cmbBackGround = New FZ_CustomControl.ComboBoxEx
        Me.chkOrNot = New FZ_CustomControl.CheckBoxEx
        Me.lblBackGround = New FZ_CustomControl.LabelEx
        Me.cmbFillMode = New FZ_CustomControl.ComboBoxEx
        Me.lblFill = New FZ_CustomControl.LabelEx
        Me.chkAreaInv = New FZ_CustomControl.CheckBoxEx
        Me.chkAutomatic = New FZ_CustomControl.CheckBoxEx
        Me.colorExtract = New FZ_CustomControl.ColorExtractControl
        Me.grpDispSet = New FZ_CustomControl.GroupPanel
        Me.rdDispThrough = New FZ_CustomControl.RadioButtonEx
        Me.rdDsipFreeze = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.cmbImageKind = New FZ_CustomControl.ComboBoxEx
        Me.lblImageKind = New FZ_CustomControl.LabelEx
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabArea = New System.Windows.Forms.TabPage
        Me.figureset = New FZ_CustomControl.FigureSetControl
        Me.tabOutputImage = New System.Windows.Forms.TabPage
        Me.grpOutputImage = New FZ_CustomControl.GroupPanel
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.grpColorSelect.SuspendLayout()
        Me.tabColor.SuspendLayout()
        Me.grpColorSelectHSV.SuspendLayout()
        Me.grpDispSet.SuspendLayout()
        Me.tcNormal.SuspendLayout()
        Me.tabArea.SuspendLayout()
        Me.tabOutputImage.SuspendLayout()
        Me.grpOutputImage.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpColorSelect
        '
        Me.grpColorSelect.Controls.Add(Me.chkColorSelect)
        Me.grpColorSelect.Controls.Add(Me.color7)
        Me.grpColorSelect.Controls.Add(Me.color5)
        Me.grpColorSelect.Controls.Add(Me.color3)
        Me.grpColorSelect.Controls.Add(Me.color1)
        Me.grpColorSelect.Controls.Add(Me.CheckBoxEx5)
        Me.grpColorSelect.Controls.Add(Me.CheckBoxEx6)
        Me.grpColorSelect.Controls.Add(Me.CheckBoxEx7)
        Me.grpColorSelect.Controls.Add(Me.CheckBoxEx8)
        Me.grpColorSelect.Controls.Add(Me.CheckBoxEx4)
        Me.grpColorSelect.Controls.Add(Me.CheckBoxEx3)
        Me.grpColorSelect.Controls.Add(Me.CheckBoxEx2)
        Me.grpColorSelect.Controls.Add(Me.color0)
        Me.grpColorSelect.Controls.Add(Me.CheckBoxEx1)
        Me.grpColorSelect.Controls.Add(Me.color6)
        Me.grpColorSelect.Controls.Add(Me.color4)
        Me.grpColorSelect.Controls.Add(Me.color2)
        Me.grpColorSelect.Controls.Add(Me.rdArea7)
        Me.grpColorSelect.Controls.Add(Me.rdArea6)
        Me.grpColorSelect.Controls.Add(Me.rdArea5)
        Me.grpColorSelect.Controls.Add(Me.rdArea4)
        Me.grpColorSelect.Controls.Add(Me.rdArea3)
        Me.grpColorSelect.Controls.Add(Me.rdArea2)
        Me.grpColorSelect.Controls.Add(Me.rdArea1)
        Me.grpColorSelect.Controls.Add(Me.rdArea0)
        Me.grpColorSelect.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpColorSelect.FrameWidth = 2
        Me.grpColorSelect.Location = New System.Drawing.Point(13, 15)
        Me.grpColorSelect.Name = "grpColorSelect"
        Me.grpColorSelect.Size = New System.Drawing.Size(341, 134)
        Me.grpColorSelect.TextIdent = ""
        Me.grpColorSelect.TitleColor = System.Drawing.Color.Black
        Me.grpColorSelect.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpColorSelect.TitleText = "　　設定範囲複数選択"
        Me.grpColorSelect.TransparentBackground = False
        '
        'chkColorSelect
        '
        Me.chkColorSelect.DataIdent = "multiSelect"
        Me.chkColorSelect.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkColorSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkColorSelect.Location = New System.Drawing.Point(8, 2)
        Me.chkColorSelect.Name = "chkColorSelect"
        Me.chkColorSelect.RefreshWindow = Me.imgMain
        Me.chkColorSelect.Size = New System.Drawing.Size(24, 18)
        Me.chkColorSelect.TabIndex = 37
        Me.chkColorSelect.TextIdent = ""
        Me.chkColorSelect.UnitNo = -1
        Me.chkColorSelect.ValueOff = 0
        Me.chkColorSelect.ValueOn = 1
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
        'color7
        '
        Me.color7.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color7.FrameWidth = 20
        Me.color7.Location = New System.Drawing.Point(302, 106)
        Me.color7.Name = "color7"
        Me.color7.Size = New System.Drawing.Size(21, 21)
        Me.color7.TextIdent = ""
        Me.color7.TitleColor = System.Drawing.Color.Black
        Me.color7.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color7.TitleText = ""
        Me.color7.TransparentBackground = True
        '
        'color5
        '
        Me.color5.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color5.FrameWidth = 20
        Me.color5.Location = New System.Drawing.Point(302, 79)
        Me.color5.Name = "color5"
        Me.color5.Size = New System.Drawing.Size(21, 21)
        Me.color5.TextIdent = ""
        Me.color5.TitleColor = System.Drawing.Color.Black
        Me.color5.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color5.TitleText = ""
        Me.color5.TransparentBackground = True
        '
        'color3
        '
        Me.color3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color3.FrameWidth = 20
        Me.color3.Location = New System.Drawing.Point(302, 52)
        Me.color3.Name = "color3"
        Me.color3.Size = New System.Drawing.Size(21, 21)
        Me.color3.TextIdent = ""
        Me.color3.TitleColor = System.Drawing.Color.Black
        Me.color3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color3.TitleText = ""
        Me.color3.TransparentBackground = True
        '
        'color1
        '
        Me.color1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color1.FrameWidth = 20
        Me.color1.Location = New System.Drawing.Point(302, 25)
        Me.color1.Name = "color1"
        Me.color1.Size = New System.Drawing.Size(21, 21)
        Me.color1.TextIdent = ""
        Me.color1.TitleColor = System.Drawing.Color.Black
        Me.color1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color1.TitleText = ""
        Me.color1.TransparentBackground = False
        '
        'CheckBoxEx5
        '
        Me.CheckBoxEx5.DataIdent = "flag7"
        Me.CheckBoxEx5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx5.Location = New System.Drawing.Point(279, 106)
        Me.CheckBoxEx5.Name = "CheckBoxEx5"
        Me.CheckBoxEx5.RefreshWindow = Me.imgMain
        Me.CheckBoxEx5.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx5.TabIndex = 31
        Me.CheckBoxEx5.TextIdent = ""
        Me.CheckBoxEx5.UnitNo = -1
        Me.CheckBoxEx5.ValueOff = 0
        Me.CheckBoxEx5.ValueOn = 1
        '
        'CheckBoxEx6
        '
        Me.CheckBoxEx6.DataIdent = "flag5"
        Me.CheckBoxEx6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx6.Location = New System.Drawing.Point(279, 79)
        Me.CheckBoxEx6.Name = "CheckBoxEx6"
        Me.CheckBoxEx6.RefreshWindow = Me.imgMain
        Me.CheckBoxEx6.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx6.TabIndex = 30
        Me.CheckBoxEx6.TextIdent = ""
        Me.CheckBoxEx6.UnitNo = -1
        Me.CheckBoxEx6.ValueOff = 0
        Me.CheckBoxEx6.ValueOn = 1
        '
        'CheckBoxEx7
        '
        Me.CheckBoxEx7.DataIdent = "flag3"
        Me.CheckBoxEx7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx7.Location = New System.Drawing.Point(279, 52)
        Me.CheckBoxEx7.Name = "CheckBoxEx7"
        Me.CheckBoxEx7.RefreshWindow = Me.imgMain
        Me.CheckBoxEx7.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx7.TabIndex = 29
        Me.CheckBoxEx7.TextIdent = ""
        Me.CheckBoxEx7.UnitNo = -1
        Me.CheckBoxEx7.ValueOff = 0
        Me.CheckBoxEx7.ValueOn = 1
        '
        'CheckBoxEx8
        '
        Me.CheckBoxEx8.DataIdent = "flag1"
        Me.CheckBoxEx8.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx8.Location = New System.Drawing.Point(279, 25)
        Me.CheckBoxEx8.Name = "CheckBoxEx8"
        Me.CheckBoxEx8.RefreshWindow = Me.imgMain
        Me.CheckBoxEx8.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx8.TabIndex = 28
        Me.CheckBoxEx8.TextIdent = ""
        Me.CheckBoxEx8.UnitNo = -1
        Me.CheckBoxEx8.ValueOff = 0
        Me.CheckBoxEx8.ValueOn = 1
        '
        'CheckBoxEx4
        '
        Me.CheckBoxEx4.DataIdent = "flag6"
        Me.CheckBoxEx4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx4.Location = New System.Drawing.Point(117, 106)
        Me.CheckBoxEx4.Name = "CheckBoxEx4"
        Me.CheckBoxEx4.RefreshWindow = Me.imgMain
        Me.CheckBoxEx4.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx4.TabIndex = 27
        Me.CheckBoxEx4.TextIdent = ""
        Me.CheckBoxEx4.UnitNo = -1
        Me.CheckBoxEx4.ValueOff = 0
        Me.CheckBoxEx4.ValueOn = 1
        '
        'CheckBoxEx3
        '
        Me.CheckBoxEx3.DataIdent = "flag4"
        Me.CheckBoxEx3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx3.Location = New System.Drawing.Point(117, 79)
        Me.CheckBoxEx3.Name = "CheckBoxEx3"
        Me.CheckBoxEx3.RefreshWindow = Me.imgMain
        Me.CheckBoxEx3.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx3.TabIndex = 26
        Me.CheckBoxEx3.TextIdent = ""
        Me.CheckBoxEx3.UnitNo = -1
        Me.CheckBoxEx3.ValueOff = 0
        Me.CheckBoxEx3.ValueOn = 1
        '
        'CheckBoxEx2
        '
        Me.CheckBoxEx2.DataIdent = "flag2"
        Me.CheckBoxEx2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx2.Location = New System.Drawing.Point(117, 52)
        Me.CheckBoxEx2.Name = "CheckBoxEx2"
        Me.CheckBoxEx2.RefreshWindow = Me.imgMain
        Me.CheckBoxEx2.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx2.TabIndex = 25
        Me.CheckBoxEx2.TextIdent = ""
        Me.CheckBoxEx2.UnitNo = -1
        Me.CheckBoxEx2.ValueOff = 0
        Me.CheckBoxEx2.ValueOn = 1
        '
        'color0
        '
        Me.color0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.color0.FrameColor = System.Drawing.Color.Lavender
        Me.color0.FrameWidth = 20
        Me.color0.Location = New System.Drawing.Point(142, 25)
        Me.color0.Name = "color0"
        Me.color0.Size = New System.Drawing.Size(21, 21)
        Me.color0.TextIdent = ""
        Me.color0.TitleColor = System.Drawing.Color.Black
        Me.color0.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color0.TitleText = ""
        Me.color0.TransparentBackground = False
        '
        'CheckBoxEx1
        '
        Me.CheckBoxEx1.DataIdent = "flag0"
        Me.CheckBoxEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx1.Location = New System.Drawing.Point(117, 25)
        Me.CheckBoxEx1.Name = "CheckBoxEx1"
        Me.CheckBoxEx1.RefreshWindow = Me.imgMain
        Me.CheckBoxEx1.Size = New System.Drawing.Size(25, 21)
        Me.CheckBoxEx1.TabIndex = 24
        Me.CheckBoxEx1.TextIdent = ""
        Me.CheckBoxEx1.UnitNo = -1
        Me.CheckBoxEx1.ValueOff = 0
        Me.CheckBoxEx1.ValueOn = 1
        '
        'color6
        '
        Me.color6.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color6.FrameWidth = 20
        Me.color6.Location = New System.Drawing.Point(142, 106)
        Me.color6.Name = "color6"
        Me.color6.Size = New System.Drawing.Size(21, 21)
        Me.color6.TextIdent = ""
        Me.color6.TitleColor = System.Drawing.Color.Black
        Me.color6.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color6.TitleText = ""
        Me.color6.TransparentBackground = True
        '
        'color4
        '
        Me.color4.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color4.FrameWidth = 20
        Me.color4.Location = New System.Drawing.Point(142, 79)
        Me.color4.Name = "color4"
        Me.color4.Size = New System.Drawing.Size(21, 21)
        Me.color4.TextIdent = ""
        Me.color4.TitleColor = System.Drawing.Color.Black
        Me.color4.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color4.TitleText = ""
        Me.color4.TransparentBackground = True
        '
        'color2
        '
        Me.color2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.color2.FrameWidth = 20
        Me.color2.Location = New System.Drawing.Point(142, 52)
        Me.color2.Name = "color2"
        Me.color2.Size = New System.Drawing.Size(21, 21)
        Me.color2.TextIdent = ""
        Me.color2.TitleColor = System.Drawing.Color.Black
        Me.color2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.color2.TitleText = ""
        Me.color2.TransparentBackground = True
        '
        'rdArea7
        '
        Me.rdArea7.DataIdent = "colorSetArea"
        Me.rdArea7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea7.Location = New System.Drawing.Point(182, 106)
        Me.rdArea7.Name = "rdArea7"
        Me.rdArea7.RefreshWindow = Me.imgMain
        Me.rdArea7.Size = New System.Drawing.Size(125, 21)
        Me.rdArea7.TabIndex = 19
        Me.rdArea7.TabStop = False
        Me.rdArea7.Text = "色抽出範囲7"
        Me.rdArea7.TextIdent = "ExtractColor7"
        Me.rdArea7.TransparentBackground = True
        Me.rdArea7.UnitNo = -1
        Me.rdArea7.Value = 7
        '
        'rdArea6
        '
        Me.rdArea6.DataIdent = "colorSetArea"
        Me.rdArea6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea6.Location = New System.Drawing.Point(19, 106)
        Me.rdArea6.Name = "rdArea6"
        Me.rdArea6.RefreshWindow = Me.imgMain
        Me.rdArea6.Size = New System.Drawing.Size(125, 21)
        Me.rdArea6.TabIndex = 18
        Me.rdArea6.TabStop = False
        Me.rdArea6.Text = "色抽出範囲6"
        Me.rdArea6.TextIdent = "ExtractColor6"
        Me.rdArea6.TransparentBackground = True
        Me.rdArea6.UnitNo = -1
        Me.rdArea6.Value = 6
        '
        'rdArea5
        '
        Me.rdArea5.DataIdent = "colorSetArea"
        Me.rdArea5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea5.Location = New System.Drawing.Point(182, 79)
        Me.rdArea5.Name = "rdArea5"
        Me.rdArea5.RefreshWindow = Me.imgMain
        Me.rdArea5.Size = New System.Drawing.Size(125, 21)
        Me.rdArea5.TabIndex = 17
        Me.rdArea5.TabStop = False
        Me.rdArea5.Text = "色抽出範囲5"
        Me.rdArea5.TextIdent = "ExtractColor5"
        Me.rdArea5.TransparentBackground = True
        Me.rdArea5.UnitNo = -1
        Me.rdArea5.Value = 5
        '
        'rdArea4
        '
        Me.rdArea4.DataIdent = "colorSetArea"
        Me.rdArea4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea4.Location = New System.Drawing.Point(19, 79)
        Me.rdArea4.Name = "rdArea4"
        Me.rdArea4.RefreshWindow = Me.imgMain
        Me.rdArea4.Size = New System.Drawing.Size(125, 21)
        Me.rdArea4.TabIndex = 16
        Me.rdArea4.TabStop = False
        Me.rdArea4.Text = "色抽出範囲4"
        Me.rdArea4.TextIdent = "ExtractColor4"
        Me.rdArea4.TransparentBackground = True
        Me.rdArea4.UnitNo = -1
        Me.rdArea4.Value = 4
        '
        'rdArea3
        '
        Me.rdArea3.DataIdent = "colorSetArea"
        Me.rdArea3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea3.Location = New System.Drawing.Point(182, 52)
        Me.rdArea3.Name = "rdArea3"
        Me.rdArea3.RefreshWindow = Me.imgMain
        Me.rdArea3.Size = New System.Drawing.Size(125, 21)
        Me.rdArea3.TabIndex = 15
        Me.rdArea3.TabStop = False
        Me.rdArea3.Text = "色抽出範囲3"
        Me.rdArea3.TextIdent = "ExtractColor3"
        Me.rdArea3.TransparentBackground = True
        Me.rdArea3.UnitNo = -1
        Me.rdArea3.Value = 3
        '
        'rdArea2
        '
        Me.rdArea2.DataIdent = "colorSetArea"
        Me.rdArea2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea2.Location = New System.Drawing.Point(19, 52)
        Me.rdArea2.Name = "rdArea2"
        Me.rdArea2.RefreshWindow = Me.imgMain
        Me.rdArea2.Size = New System.Drawing.Size(125, 21)
        Me.rdArea2.TabIndex = 14
        Me.rdArea2.TabStop = False
        Me.rdArea2.Text = "色抽出範囲2"
        Me.rdArea2.TextIdent = "ExtractColor2"
        Me.rdArea2.TransparentBackground = True
        Me.rdArea2.UnitNo = -1
        Me.rdArea2.Value = 2
        '
        'rdArea1
        '
        Me.rdArea1.DataIdent = "colorSetArea"
        Me.rdArea1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea1.Location = New System.Drawing.Point(182, 25)
        Me.rdArea1.Name = "rdArea1"
        Me.rdArea1.RefreshWindow = Me.imgMain
        Me.rdArea1.Size = New System.Drawing.Size(125, 21)
        Me.rdArea1.TabIndex = 13
        Me.rdArea1.TabStop = False
        Me.rdArea1.Text = "色抽出範囲1"
        Me.rdArea1.TextIdent = "ExtractColor1"
        Me.rdArea1.TransparentBackground = True
        Me.rdArea1.UnitNo = -1
        Me.rdArea1.Value = 1
        '
        'rdArea0
        '
        Me.rdArea0.Checked = True
        Me.rdArea0.DataIdent = "colorSetArea"
        Me.rdArea0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdArea0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdArea0.Location = New System.Drawing.Point(19, 25)
        Me.rdArea0.Name = "rdArea0"
        Me.rdArea0.RefreshWindow = Me.imgMain
        Me.rdArea0.Size = New System.Drawing.Size(125, 21)
        Me.rdArea0.TabIndex = 12
        Me.rdArea0.Text = "色抽出範囲0"
        Me.rdArea0.TextIdent = "ExtractColor0"
        Me.rdArea0.TransparentBackground = True
        Me.rdArea0.UnitNo = -1
        Me.rdArea0.Value = 0
        '
        'rdoBinaryImage
        '
        Me.rdoBinaryImage.DataIdent = ""
        Me.rdoBinaryImage.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoBinaryImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoBinaryImage.Location = New System.Drawing.Point(25, 36)
        Me.rdoBinaryImage.Name = "rdoBinaryImage"
        Me.rdoBinaryImage.RefreshWindow = Nothing
        Me.rdoBinaryImage.Size = New System.Drawing.Size(146, 18)
        Me.rdoBinaryImage.TabIndex = 0
        Me.rdoBinaryImage.Text = "抽出後２値画像"
        Me.rdoBinaryImage.TextIdent = "ExtractImage_Bin"
        Me.rdoBinaryImage.TransparentBackground = True
        Me.rdoBinaryImage.UnitNo = -1
        Me.rdoBinaryImage.Value = 0
        '
        'rdoAllColorImage
        '
        Me.rdoAllColorImage.DataIdent = ""
        Me.rdoAllColorImage.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoAllColorImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoAllColorImage.Location = New System.Drawing.Point(177, 36)
        Me.rdoAllColorImage.Name = "rdoAllColorImage"
        Me.rdoAllColorImage.RefreshWindow = Nothing
        Me.rdoAllColorImage.Size = New System.Drawing.Size(146, 18)
        Me.rdoAllColorImage.TabIndex = 1
        Me.rdoAllColorImage.Text = "全色抽出画像"
        Me.rdoAllColorImage.TextIdent = "ExtractImage"
        Me.rdoAllColorImage.TransparentBackground = True
        Me.rdoAllColorImage.UnitNo = -1
        Me.rdoAllColorImage.Value = 1
        '
        'tabColor
        '
        Me.tabColor.Controls.Add(Me.grpColorSelect)
        Me.tabColor.Controls.Add(Me.btnHelp)
        Me.tabColor.Controls.Add(Me.btnCancel)
        Me.tabColor.Controls.Add(Me.btnOK)
        Me.tabColor.Controls.Add(Me.imgMain)
        Me.tabColor.Controls.Add(Me.ZoomMain)
        Me.tabColor.Controls.Add(Me.grpColorSelectHSV)
        Me.tabColor.Controls.Add(Me.grpDispSet)
        Me.tabColor.Location = New System.Drawing.Point(4, 22)
        Me.tabColor.Name = "tabColor"
        Me.tabColor.Size = New System.Drawing.Size(1016, 702)
        Me.tabColor.Text = "HSV color"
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
        Me.btnHelp.TabIndex = 12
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
        Me.btnCancel.ImageDisabled = Nothing
        Me.btnCancel.ImageEnabledOFF = Nothing
        Me.btnCancel.ImageEnabledON = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(287, 659)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 11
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
        Me.btnOK.ImageDisabled = Nothing
        Me.btnOK.ImageEnabledOFF = Nothing
        Me.btnOK.ImageEnabledON = Nothing
        Me.btnOK.Location = New System.Drawing.Point(201, 659)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = "OK"
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'ZoomMain
        '
        Me.ZoomMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ZoomMain.DataIdent = ""
        Me.ZoomMain.DataType = FZ_CustomControl.DATATYPE.None
        Me.ZoomMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ZoomMain.ImageWindow = Me.imgMain
        Me.ZoomMain.Location = New System.Drawing.Point(373, 505)
        Me.ZoomMain.Name = "ZoomMain"
        Me.ZoomMain.RefreshWindow = Nothing
        Me.ZoomMain.Size = New System.Drawing.Size(290, 130)
        Me.ZoomMain.StopChangeEvent = True
        Me.ZoomMain.TabIndex = 6
        Me.ZoomMain.TextIdent = ""
        Me.ZoomMain.TransparentBackground = True
        Me.ZoomMain.UnitNo = -1
        '
        'grpColorSelectHSV
        '
        Me.grpColorSelectHSV.Controls.Add(Me.btnClear)
        Me.grpColorSelectHSV.Controls.Add(Me.cmbBackGround)
        Me.grpColorSelectHSV.Controls.Add(Me.chkOrNot)
        Me.grpColorSelectHSV.Controls.Add(Me.lblBackGround)
        Me.grpColorSelectHSV.Controls.Add(Me.cmbFillMode)
        Me.grpColorSelectHSV.Controls.Add(Me.lblFill)
        Me.grpColorSelectHSV.Controls.Add(Me.chkAreaInv)
        Me.grpColorSelectHSV.Controls.Add(Me.chkAutomatic)
        Me.grpColorSelectHSV.Controls.Add(Me.colorExtract)
        Me.grpColorSelectHSV.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpColorSelectHSV.FrameWidth = 2
        Me.grpColorSelectHSV.Location = New System.Drawing.Point(13, 155)
        Me.grpColorSelectHSV.Name = "grpColorSelectHSV"
        Me.grpColorSelectHSV.Size = New System.Drawing.Size(341, 414)
        Me.grpColorSelectHSV.TextIdent = "colorSpSetting"
        Me.grpColorSelectHSV.TitleColor = System.Drawing.Color.Black
        Me.grpColorSelectHSV.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpColorSelectHSV.TitleText = "Color specification setting"
        Me.grpColorSelectHSV.TransparentBackground = False
        '
        'btnClear
        '
        Me.btnClear.BorderColor = System.Drawing.Color.Empty
        Me.btnClear.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnClear.DataIdent = ""
        Me.btnClear.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnClear.DropDownMenu = Nothing
        Me.btnClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnClear.Icon = Nothing
        Me.btnClear.IconDisabled = Nothing
        Me.btnClear.ImageDisabled = Nothing
        Me.btnClear.ImageEnabledOFF = Nothing
        Me.btnClear.ImageEnabledON = Nothing
        Me.btnClear.Location = New System.Drawing.Point(224, 337)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.RefreshWindow = Nothing
        Me.btnClear.Size = New System.Drawing.Size(83, 24)
        Me.btnClear.StopChangeEvent = True
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "クリア"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClear.TextIdent = "btnClear"
        Me.btnClear.TransparentBackground = False
        Me.btnClear.UnitNo = -1
        '
        'cmbBackGround
        '
        Me.cmbBackGround.DataIdent = "backGround0"
        Me.cmbBackGround.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbBackGround.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbBackGround.Items.Add("##LabelBlack")
        Me.cmbBackGround.Items.Add("##LabelWhite")
        Me.cmbBackGround.Items.Add("##LabelRed")
        Me.cmbBackGround.Items.Add("##LabelGreen")
        Me.cmbBackGround.Items.Add("##LabelBlue")
        Me.cmbBackGround.Location = New System.Drawing.Point(148, 384)
        Me.cmbBackGround.Name = "cmbBackGround"
        Me.cmbBackGround.RefreshWindow = Me.imgMain
        Me.cmbBackGround.Size = New System.Drawing.Size(171, 20)
        Me.cmbBackGround.TabIndex = 23
        Me.cmbBackGround.UnitNo = -1
        '
        'chkOrNot
        '
        Me.chkOrNot.DataIdent = "ornot0"
        Me.chkOrNot.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkOrNot.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkOrNot.Location = New System.Drawing.Point(19, 362)
        Me.chkOrNot.Name = "chkOrNot"
        Me.chkOrNot.RefreshWindow = Me.imgMain
        Me.chkOrNot.Size = New System.Drawing.Size(170, 18)
        Me.chkOrNot.TabIndex = 20
        Me.chkOrNot.Text = "この色範囲を除外する"
        Me.chkOrNot.TextIdent = "Not"
        Me.chkOrNot.UnitNo = -1
        Me.chkOrNot.ValueOff = 0
        Me.chkOrNot.ValueOn = 1
        '
        'lblBackGround
        '
        Me.lblBackGround.DataIdent = ""
        Me.lblBackGround.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblBackGround.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBackGround.Location = New System.Drawing.Point(19, 386)
        Me.lblBackGround.Name = "lblBackGround"
        Me.lblBackGround.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblBackGround.RefreshWindow = Nothing
        Me.lblBackGround.Size = New System.Drawing.Size(123, 18)
        Me.lblBackGround.StopChangeEvent = True
        Me.lblBackGround.TabIndex = 21
        Me.lblBackGround.Text = "背景色 :"
        Me.lblBackGround.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblBackGround.TextIdent = "lblBackGround"
        Me.lblBackGround.TransparentBackground = True
        Me.lblBackGround.UnitNo = -1
        '
        'cmbFillMode
        '
        Me.cmbFillMode.DataIdent = "fill"
        Me.cmbFillMode.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbFillMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbFillMode.Items.Add("##None")
        Me.cmbFillMode.Items.Add("##Edgefill")
        Me.cmbFillMode.Items.Add("##Stopgap")
        Me.cmbFillMode.Location = New System.Drawing.Point(148, 49)
        Me.cmbFillMode.Name = "cmbFillMode"
        Me.cmbFillMode.RefreshWindow = Me.imgMain
        Me.cmbFillMode.Size = New System.Drawing.Size(171, 20)
        Me.cmbFillMode.TabIndex = 6
        Me.cmbFillMode.UnitNo = -1
        '
        'lblFill
        '
        Me.lblFill.DataIdent = ""
        Me.lblFill.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblFill.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFill.Location = New System.Drawing.Point(19, 53)
        Me.lblFill.Name = "lblFill"
        Me.lblFill.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFill.RefreshWindow = Nothing
        Me.lblFill.Size = New System.Drawing.Size(123, 20)
        Me.lblFill.StopChangeEvent = True
        Me.lblFill.TabIndex = 6
        Me.lblFill.Text = "塗りつぶし処理 :"
        Me.lblFill.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFill.TextIdent = "FillProfileProc"
        Me.lblFill.TransparentBackground = True
        Me.lblFill.UnitNo = -1
        '
        'chkAreaInv
        '
        Me.chkAreaInv.DataIdent = "invert"
        Me.chkAreaInv.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkAreaInv.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAreaInv.Location = New System.Drawing.Point(194, 25)
        Me.chkAreaInv.Name = "chkAreaInv"
        Me.chkAreaInv.RefreshWindow = Me.imgMain
        Me.chkAreaInv.Size = New System.Drawing.Size(110, 18)
        Me.chkAreaInv.TabIndex = 18
        Me.chkAreaInv.Text = "Color inv."
        Me.chkAreaInv.TextIdent = "Areainv"
        Me.chkAreaInv.UnitNo = -1
        Me.chkAreaInv.ValueOff = 0
        Me.chkAreaInv.ValueOn = 1
        '
        'chkAutomatic
        '
        Me.chkAutomatic.DataIdent = ""
        Me.chkAutomatic.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkAutomatic.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAutomatic.Location = New System.Drawing.Point(19, 25)
        Me.chkAutomatic.Name = "chkAutomatic"
        Me.chkAutomatic.RefreshWindow = Nothing
        Me.chkAutomatic.Size = New System.Drawing.Size(110, 18)
        Me.chkAutomatic.TabIndex = 18
        Me.chkAutomatic.Text = "Automatic"
        Me.chkAutomatic.TextIdent = "AutoSet"
        Me.chkAutomatic.UnitNo = -1
        Me.chkAutomatic.ValueOff = 0
        Me.chkAutomatic.ValueOn = 1
        '
        'colorExtract
        '
        Me.colorExtract.AutoSetting = False
        Me.colorExtract.BackColor = System.Drawing.SystemColors.ControlDark
        Me.colorExtract.DataIdent = "tempPixelColor"
        Me.colorExtract.DataIdent_HLow = "lowerH0"
        Me.colorExtract.DataIdent_HUpp = "upperH0"
        Me.colorExtract.DataIdent_SLow = "lowerS0"
        Me.colorExtract.DataIdent_SUpp = "upperS0"
        Me.colorExtract.DataIdent_VLow = "lowerV0"
        Me.colorExtract.DataIdent_VUpp = "upperV0"
        Me.colorExtract.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.colorExtract.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.colorExtract.GetColorMode = FZ_CustomControl.ColorMode.HSV
        Me.colorExtract.H_Low = 0
        Me.colorExtract.H_Upp = 359
        Me.colorExtract.ImageWindow = Me.imgMain
        Me.colorExtract.Location = New System.Drawing.Point(19, 71)
        Me.colorExtract.Name = "colorExtract"
        Me.colorExtract.RefreshWindow = Nothing
        Me.colorExtract.S_Low = 0
        Me.colorExtract.S_Upp = 255
        Me.colorExtract.Size = New System.Drawing.Size(300, 280)
        Me.colorExtract.StopChangeEvent = False
        Me.colorExtract.TabIndex = 6
        Me.colorExtract.TextIdent = ""
        Me.colorExtract.TransparentBackground = True
        Me.colorExtract.UnitNo = -1
        Me.colorExtract.V_Low = 0
        Me.colorExtract.V_Upp = 255
        '
        'grpDispSet
        '
        Me.grpDispSet.Controls.Add(Me.rdDispThrough)
        Me.grpDispSet.Controls.Add(Me.rdDsipFreeze)
        Me.grpDispSet.Controls.Add(Me.LabelEx2)
        Me.grpDispSet.Controls.Add(Me.cmbImageKind)
        Me.grpDispSet.Controls.Add(Me.lblImageKind)
        Me.grpDispSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispSet.FrameWidth = 2
        Me.grpDispSet.Location = New System.Drawing.Point(13, 575)
        Me.grpDispSet.Name = "grpDispSet"
        Me.grpDispSet.Size = New System.Drawing.Size(341, 75)
        Me.grpDispSet.TextIdent = "DispSet"
        Me.grpDispSet.TitleColor = System.Drawing.Color.Black
        Me.grpDispSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispSet.TitleText = "Display setting"
        Me.grpDispSet.TransparentBackground = False
        '
        'rdDispThrough
        '
        Me.rdDispThrough.DataIdent = ""
        Me.rdDispThrough.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdDispThrough.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdDispThrough.Location = New System.Drawing.Point(148, 20)
        Me.rdDispThrough.Name = "rdDispThrough"
        Me.rdDispThrough.RefreshWindow = Nothing
        Me.rdDispThrough.Size = New System.Drawing.Size(82, 21)
        Me.rdDispThrough.TabIndex = 22
        Me.rdDispThrough.TabStop = False
        Me.rdDispThrough.Text = "スルー"
        Me.rdDispThrough.TextIdent = "Through"
        Me.rdDispThrough.TransparentBackground = True
        Me.rdDispThrough.UnitNo = -1
        Me.rdDispThrough.Value = 0
        '
        'rdDsipFreeze
        '
        Me.rdDsipFreeze.Checked = True
        Me.rdDsipFreeze.DataIdent = ""
        Me.rdDsipFreeze.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdDsipFreeze.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdDsipFreeze.Location = New System.Drawing.Point(239, 20)
        Me.rdDsipFreeze.Name = "rdDsipFreeze"
        Me.rdDsipFreeze.RefreshWindow = Nothing
        Me.rdDsipFreeze.Size = New System.Drawing.Size(80, 21)
        Me.rdDsipFreeze.TabIndex = 21
        Me.rdDsipFreeze.Text = "フリーズ"
        Me.rdDsipFreeze.TextIdent = "Freeze"
        Me.rdDsipFreeze.TransparentBackground = True
        Me.rdDsipFreeze.UnitNo = -1
        Me.rdDsipFreeze.Value = 1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(19, 23)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(123, 18)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 19
        Me.LabelEx2.Text = "スルー/フリーズ:"
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = "Thr_Frz"
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'cmbImageKind
        '
        Me.cmbImageKind.DataIdent = "imageKind"
        Me.cmbImageKind.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbImageKind.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbImageKind.Items.Add("##MeasureImage")
        Me.cmbImageKind.Items.Add("##ExtractImage")
        Me.cmbImageKind.Items.Add("##ExtractImage_Select")
        Me.cmbImageKind.Items.Add("##ExtractImage_Bin")
        Me.cmbImageKind.Location = New System.Drawing.Point(148, 45)
        Me.cmbImageKind.Name = "cmbImageKind"
        Me.cmbImageKind.RefreshWindow = Me.imgMain
        Me.cmbImageKind.Size = New System.Drawing.Size(171, 20)
        Me.cmbImageKind.TabIndex = 4
        Me.cmbImageKind.UnitNo = -1
        '
        'lblImageKind
        '
        Me.lblImageKind.DataIdent = ""
        Me.lblImageKind.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageKind.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblImageKind.Location = New System.Drawing.Point(19, 49)
        Me.lblImageKind.Name = "lblImageKind"
        Me.lblImageKind.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageKind.RefreshWindow = Nothing
        Me.lblImageKind.Size = New System.Drawing.Size(117, 18)
        Me.lblImageKind.StopChangeEvent = True
        Me.lblImageKind.TabIndex = 1
        Me.lblImageKind.Text = "画像種類 :"
        Me.lblImageKind.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageKind.TextIdent = "ImageKind"
        Me.lblImageKind.TransparentBackground = True
        Me.lblImageKind.UnitNo = -1
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabColor)
        Me.tcNormal.Controls.Add(Me.tabArea)
        Me.tcNormal.Controls.Add(Me.tabOutputImage)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabArea
        '
        Me.tabArea.Controls.Add(Me.figureset)
        Me.tabArea.Location = New System.Drawing.Point(4, 22)
        Me.tabArea.Name = "tabArea"
        Me.tabArea.Size = New System.Drawing.Size(1016, 702)
        Me.tabArea.Text = "Figure setting"
        '
        'figureset
        '
        Me.figureset.CautionMessage = ""
        Me.figureset.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figureset.CircleMode = 0
        Me.figureset.DataIdent = ""
        Me.figureset.DataIdentNum_Figure = 0
        Me.figureset.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figureset.DeleteDisable = True
        Me.figureset.FigureKind = 0
        Me.figureset.FigureMax = 1
        Me.figureset.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figureset.ImageWindow = Me.imgMain
        Me.figureset.LineArrowMode = False
        Me.figureset.Location = New System.Drawing.Point(13, 15)
        Me.figureset.Name = "figureset"
        Me.figureset.NotOnlyFigureEnabled = False
        Me.figureset.OrNotEnabled = True
        Me.figureset.RefreshWindow = Nothing
        Me.figureset.SelectedIndex = 0
        Me.figureset.Size = New System.Drawing.Size(320, 420)
        Me.figureset.StopChangeEvent = True
        Me.figureset.TabIndex = 1
        Me.figureset.TextIdent = ""
        Me.figureset.TransparentBackground = True
        Me.figureset.UnitNo = -1
        '
        'tabOutputImage
        '
        Me.tabOutputImage.Controls.Add(Me.grpOutputImage)
        Me.tabOutputImage.Location = New System.Drawing.Point(4, 22)
        Me.tabOutputImage.Name = "tabOutputImage"
        Me.tabOutputImage.Size = New System.Drawing.Size(1016, 702)
        Me.tabOutputImage.Text = "Output image"
        '
        'grpOutputImage
        '
        Me.grpOutputImage.Controls.Add(Me.rdoAllColorImage)
        Me.grpOutputImage.Controls.Add(Me.rdoBinaryImage)
        Me.grpOutputImage.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOutputImage.FrameWidth = 2
        Me.grpOutputImage.Location = New System.Drawing.Point(13, 15)
        Me.grpOutputImage.Name = "grpOutputImage"
        Me.grpOutputImage.Size = New System.Drawing.Size(341, 81)
        Me.grpOutputImage.TextIdent = "OutputImageSetting"
        Me.grpOutputImage.TitleColor = System.Drawing.Color.Black
        Me.grpOutputImage.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpOutputImage.TitleText = "出力画像設定"
        Me.grpOutputImage.TransparentBackground = False
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.tsbNormal.ForeColor = System.Drawing.Color.Black
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 40)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 0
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
        Me.grpColorSelect.ResumeLayout(False)
        Me.tabColor.ResumeLayout(False)
        Me.grpColorSelectHSV.ResumeLayout(False)
        Me.grpDispSet.ResumeLayout(False)
        Me.tcNormal.ResumeLayout(False)
        Me.tabArea.ResumeLayout(False)
        Me.tabOutputImage.ResumeLayout(False)
        Me.grpOutputImage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tabColor As System.Windows.Forms.TabPage
    Friend WithEvents grpColorSelectHSV As FZ_CustomControl.GroupPanel
    Friend WithEvents chkAreaInv As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkAutomatic As FZ_CustomControl.CheckBoxEx
    Friend WithEvents colorExtract As FZ_CustomControl.ColorExtractControl
    Friend WithEvents grpDispSet As FZ_CustomControl.GroupPanel
    Friend WithEvents cmbImageKind As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblImageKind As FZ_CustomControl.LabelEx
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabArea As System.Windows.Forms.TabPage
    Friend WithEvents figureset As FZ_CustomControl.FigureSetControl
    Friend WithEvents cmbFillMode As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblFill As FZ_CustomControl.LabelEx
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents ZoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents rdDsipFreeze As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx2 As FZ_CustomControl.LabelEx
    Friend WithEvents rdDispThrough As FZ_CustomControl.RadioButtonEx
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents chkOrNot As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cmbBackGround As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblBackGround As FZ_CustomControl.LabelEx
    Friend WithEvents btnClear As FZ_CustomControl.ImageButton
    Friend WithEvents tabOutputImage As System.Windows.Forms.TabPage
    Friend WithEvents grpOutputImage As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoBinaryImage As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoAllColorImage As FZ_CustomControl.RadioButtonEx
    Friend WithEvents chkColorSelect As FZ_CustomControl.CheckBoxEx
    Friend WithEvents color7 As FZ_CustomControl.GroupPanel
    Friend WithEvents color5 As FZ_CustomControl.GroupPanel
    Friend WithEvents color3 As FZ_CustomControl.GroupPanel
    Friend WithEvents color1 As FZ_CustomControl.GroupPanel
    Friend WithEvents CheckBoxEx5 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx6 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx7 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx8 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx4 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx3 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents color0 As FZ_CustomControl.GroupPanel
    Friend WithEvents CheckBoxEx1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents color6 As FZ_CustomControl.GroupPanel
    Friend WithEvents color4 As FZ_CustomControl.GroupPanel
    Friend WithEvents color2 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdArea7 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea6 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea5 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea4 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea3 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpColorSelect As FZ_CustomControl.GroupPanel

End Class
