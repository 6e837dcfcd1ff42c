<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NonstopForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NonstopForm))
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.tsbNonstop = New FZ_CustomControl.TabSwitchButtons
        Me.tcNonstop = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.lblSearchNum = New FZ_CustomControl.LabelEx
        Me.limNum = New FZ_CustomControl.LimitBox
        Me.lblMeasureSearchNum = New FZ_CustomControl.LabelEx
        Me.limAngle = New FZ_CustomControl.LimitBox
        Me.lblMeassureAngle = New FZ_CustomControl.LabelEx
        Me.limCorr = New FZ_CustomControl.LimitBox
        Me.lblMessureAngleTitle = New FZ_CustomControl.LabelEx
        Me.lblCorr = New FZ_CustomControl.LabelEx
        Me.lblMeasSearchY = New FZ_CustomControl.LabelEx
        Me.lblMeasCorr = New FZ_CustomControl.LabelEx
        Me.lblMeasSearchX = New FZ_CustomControl.LabelEx
        Me.limSerchY = New FZ_CustomControl.LimitBox
        Me.limSerchX = New FZ_CustomControl.LimitBox
        Me.lblSerchY = New FZ_CustomControl.LabelEx
        Me.lblSerchX = New FZ_CustomControl.LabelEx
        Me.tcNonstop.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.btnOK.Location = New System.Drawing.Point(223, 491)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = ""
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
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
        Me.btnCancel.Location = New System.Drawing.Point(309, 491)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = ""
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'tsbNonstop
        '
        Me.tsbNonstop.ButtonImageDisabled = CType(resources.GetObject("tsbNonstop.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNonstop.ButtonImageOFF = CType(resources.GetObject("tsbNonstop.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNonstop.ButtonImageON = CType(resources.GetObject("tsbNonstop.ButtonImageON"), System.Drawing.Image)
        Me.tsbNonstop.ButtonWidth = 120
        Me.tsbNonstop.Location = New System.Drawing.Point(0, 0)
        Me.tsbNonstop.Name = "tsbNonstop"
        Me.tsbNonstop.Size = New System.Drawing.Size(400, 40)
        Me.tsbNonstop.TabControl = Nothing
        Me.tsbNonstop.TabIndex = 2
        '
        'tcNonstop
        '
        Me.tcNonstop.Controls.Add(Me.tabMenu1)
        Me.tcNonstop.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNonstop.Location = New System.Drawing.Point(0, 16)
        Me.tcNonstop.Name = "tcNonstop"
        Me.tcNonstop.SelectedIndex = 0
        Me.tcNonstop.Size = New System.Drawing.Size(400, 560)
        Me.tcNonstop.TabIndex = 3
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.GroupPanel1)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(392, 534)
        Me.tabMenu1.Text = "判定条件"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.lblSearchNum)
        Me.GroupPanel1.Controls.Add(Me.limNum)
        Me.GroupPanel1.Controls.Add(Me.lblMeasureSearchNum)
        Me.GroupPanel1.Controls.Add(Me.limAngle)
        Me.GroupPanel1.Controls.Add(Me.lblMeassureAngle)
        Me.GroupPanel1.Controls.Add(Me.limCorr)
        Me.GroupPanel1.Controls.Add(Me.lblMessureAngleTitle)
        Me.GroupPanel1.Controls.Add(Me.lblCorr)
        Me.GroupPanel1.Controls.Add(Me.lblMeasSearchY)
        Me.GroupPanel1.Controls.Add(Me.lblMeasCorr)
        Me.GroupPanel1.Controls.Add(Me.lblMeasSearchX)
        Me.GroupPanel1.Controls.Add(Me.limSerchY)
        Me.GroupPanel1.Controls.Add(Me.limSerchX)
        Me.GroupPanel1.Controls.Add(Me.lblSerchY)
        Me.GroupPanel1.Controls.Add(Me.lblSerchX)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(3, 8)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(386, 291)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'lblSearchNum
        '
        Me.lblSearchNum.DataIdent = ""
        Me.lblSearchNum.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSearchNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSearchNum.Location = New System.Drawing.Point(12, 231)
        Me.lblSearchNum.Name = "lblSearchNum"
        Me.lblSearchNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSearchNum.RefreshWindow = Nothing
        Me.lblSearchNum.Size = New System.Drawing.Size(113, 16)
        Me.lblSearchNum.StopChangeEvent = True
        Me.lblSearchNum.TabIndex = 33
        Me.lblSearchNum.Text = "サーチ個数 : "
        Me.lblSearchNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSearchNum.TextIdent = ""
        Me.lblSearchNum.TransparentBackground = True
        Me.lblSearchNum.UnitNo = -1
        '
        'limNum
        '
        Me.limNum.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limNum.BackColor = System.Drawing.SystemColors.Window
        Me.limNum.DataIdent = ""
        Me.limNum.DataIdentLow = "lowerSearchNum"
        Me.limNum.DataIdentUpp = "upperSearchNum"
        Me.limNum.DataType = FZ_CustomControl.DATATYPE.None
        Me.limNum.DecimalDigits = 0
        Me.limNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limNum.Location = New System.Drawing.Point(131, 253)
        Me.limNum.LowValue = 0
        Me.limNum.MaxValue = 100
        Me.limNum.MinValue = 0
        Me.limNum.Name = "limNum"
        Me.limNum.RefreshWindow = Nothing
        Me.limNum.Size = New System.Drawing.Size(240, 20)
        Me.limNum.StopChangeEvent = True
        Me.limNum.TabIndex = 32
        Me.limNum.Text = "LimitBox2"
        Me.limNum.TextIdent = ""
        Me.limNum.TransparentBackground = True
        Me.limNum.UnitNo = -1
        Me.limNum.UppValue = 100
        '
        'lblMeasureSearchNum
        '
        Me.lblMeasureSearchNum.DataIdent = "angle"
        Me.lblMeasureSearchNum.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasureSearchNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasureSearchNum.Location = New System.Drawing.Point(157, 231)
        Me.lblMeasureSearchNum.Name = "lblMeasureSearchNum"
        Me.lblMeasureSearchNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasureSearchNum.RefreshWindow = Nothing
        Me.lblMeasureSearchNum.Size = New System.Drawing.Size(109, 16)
        Me.lblMeasureSearchNum.StopChangeEvent = True
        Me.lblMeasureSearchNum.TabIndex = 31
        Me.lblMeasureSearchNum.Text = "60"
        Me.lblMeasureSearchNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasureSearchNum.TextIdent = ""
        Me.lblMeasureSearchNum.TransparentBackground = True
        Me.lblMeasureSearchNum.UnitNo = -1
        '
        'limAngle
        '
        Me.limAngle.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAngle.BackColor = System.Drawing.SystemColors.Window
        Me.limAngle.DataIdent = ""
        Me.limAngle.DataIdentLow = "lowerRadius"
        Me.limAngle.DataIdentUpp = "upperRadius"
        Me.limAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.limAngle.DecimalDigits = 0
        Me.limAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAngle.Location = New System.Drawing.Point(131, 195)
        Me.limAngle.LowValue = 0
        Me.limAngle.MaxValue = 99999.9999
        Me.limAngle.MinValue = 0
        Me.limAngle.Name = "limAngle"
        Me.limAngle.RefreshWindow = Nothing
        Me.limAngle.Size = New System.Drawing.Size(240, 20)
        Me.limAngle.StopChangeEvent = True
        Me.limAngle.TabIndex = 18
        Me.limAngle.Text = "LimitBox2"
        Me.limAngle.TextIdent = ""
        Me.limAngle.TransparentBackground = True
        Me.limAngle.UnitNo = -1
        Me.limAngle.UppValue = 99999.9999
        '
        'lblMeassureAngle
        '
        Me.lblMeassureAngle.DataIdent = "angle"
        Me.lblMeassureAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassureAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassureAngle.Location = New System.Drawing.Point(157, 176)
        Me.lblMeassureAngle.Name = "lblMeassureAngle"
        Me.lblMeassureAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassureAngle.RefreshWindow = Nothing
        Me.lblMeassureAngle.Size = New System.Drawing.Size(109, 16)
        Me.lblMeassureAngle.StopChangeEvent = True
        Me.lblMeassureAngle.TabIndex = 17
        Me.lblMeassureAngle.Text = "-360"
        Me.lblMeassureAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassureAngle.TextIdent = ""
        Me.lblMeassureAngle.TransparentBackground = True
        Me.lblMeassureAngle.UnitNo = -1
        '
        'limCorr
        '
        Me.limCorr.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limCorr.BackColor = System.Drawing.SystemColors.Window
        Me.limCorr.DataIdent = ""
        Me.limCorr.DataIdentLow = "lowerEvolution"
        Me.limCorr.DataIdentUpp = "upperEvolution"
        Me.limCorr.DataType = FZ_CustomControl.DATATYPE.None
        Me.limCorr.DecimalDigits = 0
        Me.limCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limCorr.Location = New System.Drawing.Point(131, 147)
        Me.limCorr.LowValue = 60
        Me.limCorr.MaxValue = 100
        Me.limCorr.MinValue = 0
        Me.limCorr.Name = "limCorr"
        Me.limCorr.RefreshWindow = Nothing
        Me.limCorr.Size = New System.Drawing.Size(240, 20)
        Me.limCorr.StopChangeEvent = True
        Me.limCorr.TabIndex = 30
        Me.limCorr.Text = "LimitBox2"
        Me.limCorr.TextIdent = ""
        Me.limCorr.TransparentBackground = True
        Me.limCorr.UnitNo = -1
        Me.limCorr.UppValue = 100
        '
        'lblMessureAngleTitle
        '
        Me.lblMessureAngleTitle.DataIdent = ""
        Me.lblMessureAngleTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMessureAngleTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessureAngleTitle.Location = New System.Drawing.Point(12, 176)
        Me.lblMessureAngleTitle.Name = "lblMessureAngleTitle"
        Me.lblMessureAngleTitle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessureAngleTitle.RefreshWindow = Nothing
        Me.lblMessureAngleTitle.Size = New System.Drawing.Size(123, 16)
        Me.lblMessureAngleTitle.StopChangeEvent = True
        Me.lblMessureAngleTitle.TabIndex = 16
        Me.lblMessureAngleTitle.Text = "半径 : "
        Me.lblMessureAngleTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessureAngleTitle.TextIdent = ""
        Me.lblMessureAngleTitle.TransparentBackground = True
        Me.lblMessureAngleTitle.UnitNo = -1
        '
        'lblCorr
        '
        Me.lblCorr.DataIdent = ""
        Me.lblCorr.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCorr.Location = New System.Drawing.Point(12, 125)
        Me.lblCorr.Name = "lblCorr"
        Me.lblCorr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCorr.RefreshWindow = Nothing
        Me.lblCorr.Size = New System.Drawing.Size(143, 16)
        Me.lblCorr.StopChangeEvent = True
        Me.lblCorr.TabIndex = 29
        Me.lblCorr.Text = "円評価値 : "
        Me.lblCorr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCorr.TextIdent = ""
        Me.lblCorr.TransparentBackground = True
        Me.lblCorr.UnitNo = -1
        '
        'lblMeasSearchY
        '
        Me.lblMeasSearchY.DataIdent = ""
        Me.lblMeasSearchY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasSearchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasSearchY.Location = New System.Drawing.Point(157, 72)
        Me.lblMeasSearchY.Name = "lblMeasSearchY"
        Me.lblMeasSearchY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasSearchY.RefreshWindow = Nothing
        Me.lblMeasSearchY.Size = New System.Drawing.Size(119, 16)
        Me.lblMeasSearchY.StopChangeEvent = True
        Me.lblMeasSearchY.TabIndex = 27
        Me.lblMeasSearchY.Text = "-9999.999"
        Me.lblMeasSearchY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasSearchY.TextIdent = ""
        Me.lblMeasSearchY.TransparentBackground = True
        Me.lblMeasSearchY.UnitNo = -1
        '
        'lblMeasCorr
        '
        Me.lblMeasCorr.DataIdent = ""
        Me.lblMeasCorr.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasCorr.Location = New System.Drawing.Point(157, 125)
        Me.lblMeasCorr.Name = "lblMeasCorr"
        Me.lblMeasCorr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasCorr.RefreshWindow = Nothing
        Me.lblMeasCorr.Size = New System.Drawing.Size(119, 16)
        Me.lblMeasCorr.StopChangeEvent = True
        Me.lblMeasCorr.TabIndex = 28
        Me.lblMeasCorr.Text = "-9999.999"
        Me.lblMeasCorr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasCorr.TextIdent = ""
        Me.lblMeasCorr.TransparentBackground = True
        Me.lblMeasCorr.UnitNo = -1
        '
        'lblMeasSearchX
        '
        Me.lblMeasSearchX.DataIdent = ""
        Me.lblMeasSearchX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasSearchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasSearchX.Location = New System.Drawing.Point(157, 18)
        Me.lblMeasSearchX.Name = "lblMeasSearchX"
        Me.lblMeasSearchX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasSearchX.RefreshWindow = Nothing
        Me.lblMeasSearchX.Size = New System.Drawing.Size(119, 16)
        Me.lblMeasSearchX.StopChangeEvent = True
        Me.lblMeasSearchX.TabIndex = 26
        Me.lblMeasSearchX.Text = "-9999.999"
        Me.lblMeasSearchX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasSearchX.TextIdent = ""
        Me.lblMeasSearchX.TransparentBackground = True
        Me.lblMeasSearchX.UnitNo = -1
        '
        'limSerchY
        '
        Me.limSerchY.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSerchY.BackColor = System.Drawing.SystemColors.Window
        Me.limSerchY.DataIdent = ""
        Me.limSerchY.DataIdentLow = "lowerY"
        Me.limSerchY.DataIdentUpp = "upperY"
        Me.limSerchY.DataType = FZ_CustomControl.DATATYPE.None
        Me.limSerchY.DecimalDigits = 4
        Me.limSerchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchY.Location = New System.Drawing.Point(131, 94)
        Me.limSerchY.LowValue = -99999.9999
        Me.limSerchY.MaxValue = 99999.9999
        Me.limSerchY.MinValue = -99999.9999
        Me.limSerchY.Name = "limSerchY"
        Me.limSerchY.RefreshWindow = Nothing
        Me.limSerchY.Size = New System.Drawing.Size(240, 20)
        Me.limSerchY.StopChangeEvent = True
        Me.limSerchY.TabIndex = 25
        Me.limSerchY.Text = "LimitBox2"
        Me.limSerchY.TextIdent = ""
        Me.limSerchY.TransparentBackground = True
        Me.limSerchY.UnitNo = -1
        Me.limSerchY.UppValue = 99999.9999
        '
        'limSerchX
        '
        Me.limSerchX.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSerchX.BackColor = System.Drawing.SystemColors.Window
        Me.limSerchX.DataIdent = ""
        Me.limSerchX.DataIdentLow = "lowerX"
        Me.limSerchX.DataIdentUpp = "upperX"
        Me.limSerchX.DataType = FZ_CustomControl.DATATYPE.None
        Me.limSerchX.DecimalDigits = 4
        Me.limSerchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchX.Location = New System.Drawing.Point(131, 40)
        Me.limSerchX.LowValue = -99999.9999
        Me.limSerchX.MaxValue = 99999.9999
        Me.limSerchX.MinValue = -99999.9999
        Me.limSerchX.Name = "limSerchX"
        Me.limSerchX.RefreshWindow = Nothing
        Me.limSerchX.Size = New System.Drawing.Size(240, 20)
        Me.limSerchX.StopChangeEvent = True
        Me.limSerchX.TabIndex = 24
        Me.limSerchX.Text = "LimitBox1"
        Me.limSerchX.TextIdent = ""
        Me.limSerchX.TransparentBackground = True
        Me.limSerchX.UnitNo = -1
        Me.limSerchX.UppValue = 99999.9999
        '
        'lblSerchY
        '
        Me.lblSerchY.DataIdent = ""
        Me.lblSerchY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchY.Location = New System.Drawing.Point(12, 70)
        Me.lblSerchY.Name = "lblSerchY"
        Me.lblSerchY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchY.RefreshWindow = Nothing
        Me.lblSerchY.Size = New System.Drawing.Size(113, 18)
        Me.lblSerchY.StopChangeEvent = True
        Me.lblSerchY.TabIndex = 23
        Me.lblSerchY.Text = "中心位置Y : "
        Me.lblSerchY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchY.TextIdent = ""
        Me.lblSerchY.TransparentBackground = True
        Me.lblSerchY.UnitNo = -1
        '
        'lblSerchX
        '
        Me.lblSerchX.DataIdent = ""
        Me.lblSerchX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchX.Location = New System.Drawing.Point(12, 18)
        Me.lblSerchX.Name = "lblSerchX"
        Me.lblSerchX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchX.RefreshWindow = Nothing
        Me.lblSerchX.Size = New System.Drawing.Size(113, 16)
        Me.lblSerchX.StopChangeEvent = True
        Me.lblSerchX.TabIndex = 22
        Me.lblSerchX.Text = "中心位置X : "
        Me.lblSerchX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchX.TextIdent = ""
        Me.lblSerchX.TransparentBackground = True
        Me.lblSerchX.UnitNo = -1
        '
        'NonstopForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(398, 575)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNonstop)
        Me.Controls.Add(Me.tsbNonstop)
        Me.Location = New System.Drawing.Point(312, 84)
        Me.Name = "NonstopForm"
        Me.tcNonstop.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents tsbNonstop As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNonstop As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents limCorr As FZ_CustomControl.LimitBox
    Friend WithEvents lblCorr As FZ_CustomControl.LabelEx
    Friend WithEvents lblMeasCorr As FZ_CustomControl.LabelEx
    Friend WithEvents lblMeasSearchY As FZ_CustomControl.LabelEx
    Friend WithEvents lblMeasSearchX As FZ_CustomControl.LabelEx
    Friend WithEvents limSerchY As FZ_CustomControl.LimitBox
    Friend WithEvents limSerchX As FZ_CustomControl.LimitBox
    Friend WithEvents lblSerchY As FZ_CustomControl.LabelEx
    Friend WithEvents lblSerchX As FZ_CustomControl.LabelEx
    Friend WithEvents limAngle As FZ_CustomControl.LimitBox
    Friend WithEvents lblMeassureAngle As FZ_CustomControl.LabelEx
    Friend WithEvents lblMessureAngleTitle As FZ_CustomControl.LabelEx
    Friend WithEvents lblSearchNum As FZ_CustomControl.LabelEx
    Friend WithEvents limNum As FZ_CustomControl.LimitBox
    Friend WithEvents lblMeasureSearchNum As FZ_CustomControl.LabelEx

End Class
