Partial Class ExpressionForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnN0 = New FZ_CustomControl.ImageButton
        Me.btnN1 = New FZ_CustomControl.ImageButton
        Me.btnN2 = New FZ_CustomControl.ImageButton
        Me.btnN3 = New FZ_CustomControl.ImageButton
        Me.btnN4 = New FZ_CustomControl.ImageButton
        Me.btnN5 = New FZ_CustomControl.ImageButton
        Me.btnN6 = New FZ_CustomControl.ImageButton
        Me.btnN7 = New FZ_CustomControl.ImageButton
        Me.btnN8 = New FZ_CustomControl.ImageButton
        Me.btnN9 = New FZ_CustomControl.ImageButton
        Me.btnAJ = New FZ_CustomControl.ImageButton
        Me.btnAI = New FZ_CustomControl.ImageButton
        Me.btnAH = New FZ_CustomControl.ImageButton
        Me.btnAG = New FZ_CustomControl.ImageButton
        Me.btnAF = New FZ_CustomControl.ImageButton
        Me.btnAE = New FZ_CustomControl.ImageButton
        Me.btnAD = New FZ_CustomControl.ImageButton
        Me.btnAC = New FZ_CustomControl.ImageButton
        Me.btnAB = New FZ_CustomControl.ImageButton
        Me.btnAA = New FZ_CustomControl.ImageButton
        Me.btnAT = New FZ_CustomControl.ImageButton
        Me.btnAS = New FZ_CustomControl.ImageButton
        Me.btnAR = New FZ_CustomControl.ImageButton
        Me.btnAQ = New FZ_CustomControl.ImageButton
        Me.btnAP = New FZ_CustomControl.ImageButton
        Me.btnAO = New FZ_CustomControl.ImageButton
        Me.btnAN = New FZ_CustomControl.ImageButton
        Me.btnAM = New FZ_CustomControl.ImageButton
        Me.btnAL = New FZ_CustomControl.ImageButton
        Me.btnAK = New FZ_CustomControl.ImageButton
        Me.btnSColon = New FZ_CustomControl.ImageButton
        Me.btnSConma = New FZ_CustomControl.ImageButton
        Me.btnSMinus = New FZ_CustomControl.ImageButton
        Me.btnSSingle = New FZ_CustomControl.ImageButton
        Me.btnAZ = New FZ_CustomControl.ImageButton
        Me.btnAY = New FZ_CustomControl.ImageButton
        Me.btnAX = New FZ_CustomControl.ImageButton
        Me.btnAW = New FZ_CustomControl.ImageButton
        Me.btnAV = New FZ_CustomControl.ImageButton
        Me.btnAU = New FZ_CustomControl.ImageButton
        Me.btnDmyy = New FZ_CustomControl.ImageButton
        Me.btnFClear = New FZ_CustomControl.ImageButton
        Me.btnFDEL = New FZ_CustomControl.ImageButton
        Me.btnFBS = New FZ_CustomControl.ImageButton
        Me.btnFRight = New FZ_CustomControl.ImageButton
        Me.btnFLeft = New FZ_CustomControl.ImageButton
        Me.btnSDoll = New FZ_CustomControl.ImageButton
        Me.btnSAstarisk = New FZ_CustomControl.ImageButton
        Me.btnSSlush = New FZ_CustomControl.ImageButton
        Me.btnDmyyyy = New FZ_CustomControl.ImageButton
        Me.btnDmhh = New FZ_CustomControl.ImageButton
        Me.btnDmrr = New FZ_CustomControl.ImageButton
        Me.btnDmMM = New FZ_CustomControl.ImageButton
        Me.btnDmdd = New FZ_CustomControl.ImageButton
        Me.btnDvmm = New FZ_CustomControl.ImageButton
        Me.btnDvhh = New FZ_CustomControl.ImageButton
        Me.btnDvdd = New FZ_CustomControl.ImageButton
        Me.btnDvyyyy = New FZ_CustomControl.ImageButton
        Me.btnDvyy = New FZ_CustomControl.ImageButton
        Me.btnDmnn = New FZ_CustomControl.ImageButton
        Me.btnDen1 = New FZ_CustomControl.ImageButton
        Me.btnDer1 = New FZ_CustomControl.ImageButton
        Me.btnDed1 = New FZ_CustomControl.ImageButton
        Me.btnDem1 = New FZ_CustomControl.ImageButton
        Me.btnDey1 = New FZ_CustomControl.ImageButton
        Me.btnDen2 = New FZ_CustomControl.ImageButton
        Me.btnDer2 = New FZ_CustomControl.ImageButton
        Me.btnDed2 = New FZ_CustomControl.ImageButton
        Me.btnDem2 = New FZ_CustomControl.ImageButton
        Me.btnDey2 = New FZ_CustomControl.ImageButton
        Me.btnFOK = New FZ_CustomControl.ImageButton
        Me.btnFCancel = New FZ_CustomControl.ImageButton
        Me.txtString = New FZ_CustomControl.TextBoxEx
        Me.lblStringTooLong = New FZ_CustomControl.LabelEx
        Me.SuspendLayout()
        '
        'btnN0
        '
        Me.btnN0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN0.BorderColor = System.Drawing.Color.Empty
        Me.btnN0.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN0.DataIdent = ""
        Me.btnN0.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN0.DropDownMenu = Nothing
        Me.btnN0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN0.Icon = Nothing
        Me.btnN0.IconDisabled = Nothing
        Me.btnN0.ImageDisabled = Nothing
        Me.btnN0.ImageEnabledOFF = Nothing
        Me.btnN0.ImageEnabledON = Nothing
        Me.btnN0.Location = New System.Drawing.Point(10, 80)
        Me.btnN0.Name = "btnN0"
        Me.btnN0.RefreshWindow = Nothing
        Me.btnN0.Size = New System.Drawing.Size(40, 40)
        Me.btnN0.StopChangeEvent = True
        Me.btnN0.TabIndex = 0
        Me.btnN0.Text = "0"
        Me.btnN0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN0.TextIdent = ""
        Me.btnN0.TransparentBackground = False
        Me.btnN0.UnitNo = -1
        '
        'btnN1
        '
        Me.btnN1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN1.BorderColor = System.Drawing.Color.Empty
        Me.btnN1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN1.DataIdent = ""
        Me.btnN1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN1.DropDownMenu = Nothing
        Me.btnN1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN1.Icon = Nothing
        Me.btnN1.IconDisabled = Nothing
        Me.btnN1.ImageDisabled = Nothing
        Me.btnN1.ImageEnabledOFF = Nothing
        Me.btnN1.ImageEnabledON = Nothing
        Me.btnN1.Location = New System.Drawing.Point(50, 80)
        Me.btnN1.Name = "btnN1"
        Me.btnN1.RefreshWindow = Nothing
        Me.btnN1.Size = New System.Drawing.Size(40, 40)
        Me.btnN1.StopChangeEvent = True
        Me.btnN1.TabIndex = 1
        Me.btnN1.Text = "1"
        Me.btnN1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN1.TextIdent = ""
        Me.btnN1.TransparentBackground = False
        Me.btnN1.UnitNo = -1
        '
        'btnN2
        '
        Me.btnN2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN2.BorderColor = System.Drawing.Color.Empty
        Me.btnN2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN2.DataIdent = ""
        Me.btnN2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN2.DropDownMenu = Nothing
        Me.btnN2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN2.Icon = Nothing
        Me.btnN2.IconDisabled = Nothing
        Me.btnN2.ImageDisabled = Nothing
        Me.btnN2.ImageEnabledOFF = Nothing
        Me.btnN2.ImageEnabledON = Nothing
        Me.btnN2.Location = New System.Drawing.Point(90, 80)
        Me.btnN2.Name = "btnN2"
        Me.btnN2.RefreshWindow = Nothing
        Me.btnN2.Size = New System.Drawing.Size(40, 40)
        Me.btnN2.StopChangeEvent = True
        Me.btnN2.TabIndex = 2
        Me.btnN2.Text = "2"
        Me.btnN2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN2.TextIdent = ""
        Me.btnN2.TransparentBackground = False
        Me.btnN2.UnitNo = -1
        '
        'btnN3
        '
        Me.btnN3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN3.BorderColor = System.Drawing.Color.Empty
        Me.btnN3.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN3.DataIdent = ""
        Me.btnN3.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN3.DropDownMenu = Nothing
        Me.btnN3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN3.Icon = Nothing
        Me.btnN3.IconDisabled = Nothing
        Me.btnN3.ImageDisabled = Nothing
        Me.btnN3.ImageEnabledOFF = Nothing
        Me.btnN3.ImageEnabledON = Nothing
        Me.btnN3.Location = New System.Drawing.Point(130, 80)
        Me.btnN3.Name = "btnN3"
        Me.btnN3.RefreshWindow = Nothing
        Me.btnN3.Size = New System.Drawing.Size(40, 40)
        Me.btnN3.StopChangeEvent = True
        Me.btnN3.TabIndex = 3
        Me.btnN3.Text = "3"
        Me.btnN3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN3.TextIdent = ""
        Me.btnN3.TransparentBackground = False
        Me.btnN3.UnitNo = -1
        '
        'btnN4
        '
        Me.btnN4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN4.BorderColor = System.Drawing.Color.Empty
        Me.btnN4.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN4.DataIdent = ""
        Me.btnN4.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN4.DropDownMenu = Nothing
        Me.btnN4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN4.Icon = Nothing
        Me.btnN4.IconDisabled = Nothing
        Me.btnN4.ImageDisabled = Nothing
        Me.btnN4.ImageEnabledOFF = Nothing
        Me.btnN4.ImageEnabledON = Nothing
        Me.btnN4.Location = New System.Drawing.Point(170, 80)
        Me.btnN4.Name = "btnN4"
        Me.btnN4.RefreshWindow = Nothing
        Me.btnN4.Size = New System.Drawing.Size(40, 40)
        Me.btnN4.StopChangeEvent = True
        Me.btnN4.TabIndex = 4
        Me.btnN4.Text = "4"
        Me.btnN4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN4.TextIdent = ""
        Me.btnN4.TransparentBackground = False
        Me.btnN4.UnitNo = -1
        '
        'btnN5
        '
        Me.btnN5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN5.BorderColor = System.Drawing.Color.Empty
        Me.btnN5.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN5.DataIdent = ""
        Me.btnN5.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN5.DropDownMenu = Nothing
        Me.btnN5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN5.Icon = Nothing
        Me.btnN5.IconDisabled = Nothing
        Me.btnN5.ImageDisabled = Nothing
        Me.btnN5.ImageEnabledOFF = Nothing
        Me.btnN5.ImageEnabledON = Nothing
        Me.btnN5.Location = New System.Drawing.Point(210, 80)
        Me.btnN5.Name = "btnN5"
        Me.btnN5.RefreshWindow = Nothing
        Me.btnN5.Size = New System.Drawing.Size(40, 40)
        Me.btnN5.StopChangeEvent = True
        Me.btnN5.TabIndex = 5
        Me.btnN5.Text = "5"
        Me.btnN5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN5.TextIdent = ""
        Me.btnN5.TransparentBackground = False
        Me.btnN5.UnitNo = -1
        '
        'btnN6
        '
        Me.btnN6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN6.BorderColor = System.Drawing.Color.Empty
        Me.btnN6.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN6.DataIdent = ""
        Me.btnN6.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN6.DropDownMenu = Nothing
        Me.btnN6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN6.Icon = Nothing
        Me.btnN6.IconDisabled = Nothing
        Me.btnN6.ImageDisabled = Nothing
        Me.btnN6.ImageEnabledOFF = Nothing
        Me.btnN6.ImageEnabledON = Nothing
        Me.btnN6.Location = New System.Drawing.Point(250, 80)
        Me.btnN6.Name = "btnN6"
        Me.btnN6.RefreshWindow = Nothing
        Me.btnN6.Size = New System.Drawing.Size(40, 40)
        Me.btnN6.StopChangeEvent = True
        Me.btnN6.TabIndex = 6
        Me.btnN6.Text = "6"
        Me.btnN6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN6.TextIdent = ""
        Me.btnN6.TransparentBackground = False
        Me.btnN6.UnitNo = -1
        '
        'btnN7
        '
        Me.btnN7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN7.BorderColor = System.Drawing.Color.Empty
        Me.btnN7.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN7.DataIdent = ""
        Me.btnN7.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN7.DropDownMenu = Nothing
        Me.btnN7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN7.Icon = Nothing
        Me.btnN7.IconDisabled = Nothing
        Me.btnN7.ImageDisabled = Nothing
        Me.btnN7.ImageEnabledOFF = Nothing
        Me.btnN7.ImageEnabledON = Nothing
        Me.btnN7.Location = New System.Drawing.Point(290, 80)
        Me.btnN7.Name = "btnN7"
        Me.btnN7.RefreshWindow = Nothing
        Me.btnN7.Size = New System.Drawing.Size(40, 40)
        Me.btnN7.StopChangeEvent = True
        Me.btnN7.TabIndex = 7
        Me.btnN7.Text = "7"
        Me.btnN7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN7.TextIdent = ""
        Me.btnN7.TransparentBackground = False
        Me.btnN7.UnitNo = -1
        '
        'btnN8
        '
        Me.btnN8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN8.BorderColor = System.Drawing.Color.Empty
        Me.btnN8.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN8.DataIdent = ""
        Me.btnN8.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN8.DropDownMenu = Nothing
        Me.btnN8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN8.Icon = Nothing
        Me.btnN8.IconDisabled = Nothing
        Me.btnN8.ImageDisabled = Nothing
        Me.btnN8.ImageEnabledOFF = Nothing
        Me.btnN8.ImageEnabledON = Nothing
        Me.btnN8.Location = New System.Drawing.Point(330, 80)
        Me.btnN8.Name = "btnN8"
        Me.btnN8.RefreshWindow = Nothing
        Me.btnN8.Size = New System.Drawing.Size(40, 40)
        Me.btnN8.StopChangeEvent = True
        Me.btnN8.TabIndex = 8
        Me.btnN8.Text = "8"
        Me.btnN8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN8.TextIdent = ""
        Me.btnN8.TransparentBackground = False
        Me.btnN8.UnitNo = -1
        '
        'btnN9
        '
        Me.btnN9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnN9.BorderColor = System.Drawing.Color.Empty
        Me.btnN9.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnN9.DataIdent = ""
        Me.btnN9.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnN9.DropDownMenu = Nothing
        Me.btnN9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnN9.Icon = Nothing
        Me.btnN9.IconDisabled = Nothing
        Me.btnN9.ImageDisabled = Nothing
        Me.btnN9.ImageEnabledOFF = Nothing
        Me.btnN9.ImageEnabledON = Nothing
        Me.btnN9.Location = New System.Drawing.Point(370, 80)
        Me.btnN9.Name = "btnN9"
        Me.btnN9.RefreshWindow = Nothing
        Me.btnN9.Size = New System.Drawing.Size(40, 40)
        Me.btnN9.StopChangeEvent = True
        Me.btnN9.TabIndex = 9
        Me.btnN9.Text = "9"
        Me.btnN9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnN9.TextIdent = ""
        Me.btnN9.TransparentBackground = False
        Me.btnN9.UnitNo = -1
        '
        'btnAJ
        '
        Me.btnAJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAJ.BorderColor = System.Drawing.Color.Empty
        Me.btnAJ.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAJ.DataIdent = ""
        Me.btnAJ.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAJ.DropDownMenu = Nothing
        Me.btnAJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAJ.Icon = Nothing
        Me.btnAJ.IconDisabled = Nothing
        Me.btnAJ.ImageDisabled = Nothing
        Me.btnAJ.ImageEnabledOFF = Nothing
        Me.btnAJ.ImageEnabledON = Nothing
        Me.btnAJ.Location = New System.Drawing.Point(370, 120)
        Me.btnAJ.Name = "btnAJ"
        Me.btnAJ.RefreshWindow = Nothing
        Me.btnAJ.Size = New System.Drawing.Size(40, 40)
        Me.btnAJ.StopChangeEvent = True
        Me.btnAJ.TabIndex = 19
        Me.btnAJ.Text = "J"
        Me.btnAJ.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAJ.TextIdent = ""
        Me.btnAJ.TransparentBackground = False
        Me.btnAJ.UnitNo = -1
        '
        'btnAI
        '
        Me.btnAI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAI.BorderColor = System.Drawing.Color.Empty
        Me.btnAI.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAI.DataIdent = ""
        Me.btnAI.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAI.DropDownMenu = Nothing
        Me.btnAI.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAI.Icon = Nothing
        Me.btnAI.IconDisabled = Nothing
        Me.btnAI.ImageDisabled = Nothing
        Me.btnAI.ImageEnabledOFF = Nothing
        Me.btnAI.ImageEnabledON = Nothing
        Me.btnAI.Location = New System.Drawing.Point(330, 120)
        Me.btnAI.Name = "btnAI"
        Me.btnAI.RefreshWindow = Nothing
        Me.btnAI.Size = New System.Drawing.Size(40, 40)
        Me.btnAI.StopChangeEvent = True
        Me.btnAI.TabIndex = 18
        Me.btnAI.Text = "I"
        Me.btnAI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAI.TextIdent = ""
        Me.btnAI.TransparentBackground = False
        Me.btnAI.UnitNo = -1
        '
        'btnAH
        '
        Me.btnAH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAH.BorderColor = System.Drawing.Color.Empty
        Me.btnAH.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAH.DataIdent = ""
        Me.btnAH.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAH.DropDownMenu = Nothing
        Me.btnAH.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAH.Icon = Nothing
        Me.btnAH.IconDisabled = Nothing
        Me.btnAH.ImageDisabled = Nothing
        Me.btnAH.ImageEnabledOFF = Nothing
        Me.btnAH.ImageEnabledON = Nothing
        Me.btnAH.Location = New System.Drawing.Point(290, 120)
        Me.btnAH.Name = "btnAH"
        Me.btnAH.RefreshWindow = Nothing
        Me.btnAH.Size = New System.Drawing.Size(40, 40)
        Me.btnAH.StopChangeEvent = True
        Me.btnAH.TabIndex = 17
        Me.btnAH.Text = "H"
        Me.btnAH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAH.TextIdent = ""
        Me.btnAH.TransparentBackground = False
        Me.btnAH.UnitNo = -1
        '
        'btnAG
        '
        Me.btnAG.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAG.BorderColor = System.Drawing.Color.Empty
        Me.btnAG.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAG.DataIdent = ""
        Me.btnAG.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAG.DropDownMenu = Nothing
        Me.btnAG.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAG.Icon = Nothing
        Me.btnAG.IconDisabled = Nothing
        Me.btnAG.ImageDisabled = Nothing
        Me.btnAG.ImageEnabledOFF = Nothing
        Me.btnAG.ImageEnabledON = Nothing
        Me.btnAG.Location = New System.Drawing.Point(250, 120)
        Me.btnAG.Name = "btnAG"
        Me.btnAG.RefreshWindow = Nothing
        Me.btnAG.Size = New System.Drawing.Size(40, 40)
        Me.btnAG.StopChangeEvent = True
        Me.btnAG.TabIndex = 16
        Me.btnAG.Text = "G"
        Me.btnAG.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAG.TextIdent = ""
        Me.btnAG.TransparentBackground = False
        Me.btnAG.UnitNo = -1
        '
        'btnAF
        '
        Me.btnAF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAF.BorderColor = System.Drawing.Color.Empty
        Me.btnAF.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAF.DataIdent = ""
        Me.btnAF.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAF.DropDownMenu = Nothing
        Me.btnAF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAF.Icon = Nothing
        Me.btnAF.IconDisabled = Nothing
        Me.btnAF.ImageDisabled = Nothing
        Me.btnAF.ImageEnabledOFF = Nothing
        Me.btnAF.ImageEnabledON = Nothing
        Me.btnAF.Location = New System.Drawing.Point(210, 120)
        Me.btnAF.Name = "btnAF"
        Me.btnAF.RefreshWindow = Nothing
        Me.btnAF.Size = New System.Drawing.Size(40, 40)
        Me.btnAF.StopChangeEvent = True
        Me.btnAF.TabIndex = 15
        Me.btnAF.Text = "F"
        Me.btnAF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAF.TextIdent = ""
        Me.btnAF.TransparentBackground = False
        Me.btnAF.UnitNo = -1
        '
        'btnAE
        '
        Me.btnAE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAE.BorderColor = System.Drawing.Color.Empty
        Me.btnAE.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAE.DataIdent = ""
        Me.btnAE.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAE.DropDownMenu = Nothing
        Me.btnAE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAE.Icon = Nothing
        Me.btnAE.IconDisabled = Nothing
        Me.btnAE.ImageDisabled = Nothing
        Me.btnAE.ImageEnabledOFF = Nothing
        Me.btnAE.ImageEnabledON = Nothing
        Me.btnAE.Location = New System.Drawing.Point(170, 120)
        Me.btnAE.Name = "btnAE"
        Me.btnAE.RefreshWindow = Nothing
        Me.btnAE.Size = New System.Drawing.Size(40, 40)
        Me.btnAE.StopChangeEvent = True
        Me.btnAE.TabIndex = 14
        Me.btnAE.Text = "E"
        Me.btnAE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAE.TextIdent = ""
        Me.btnAE.TransparentBackground = False
        Me.btnAE.UnitNo = -1
        '
        'btnAD
        '
        Me.btnAD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAD.BorderColor = System.Drawing.Color.Empty
        Me.btnAD.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAD.DataIdent = ""
        Me.btnAD.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAD.DropDownMenu = Nothing
        Me.btnAD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAD.Icon = Nothing
        Me.btnAD.IconDisabled = Nothing
        Me.btnAD.ImageDisabled = Nothing
        Me.btnAD.ImageEnabledOFF = Nothing
        Me.btnAD.ImageEnabledON = Nothing
        Me.btnAD.Location = New System.Drawing.Point(130, 120)
        Me.btnAD.Name = "btnAD"
        Me.btnAD.RefreshWindow = Nothing
        Me.btnAD.Size = New System.Drawing.Size(40, 40)
        Me.btnAD.StopChangeEvent = True
        Me.btnAD.TabIndex = 13
        Me.btnAD.Text = "D"
        Me.btnAD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAD.TextIdent = ""
        Me.btnAD.TransparentBackground = False
        Me.btnAD.UnitNo = -1
        '
        'btnAC
        '
        Me.btnAC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAC.BorderColor = System.Drawing.Color.Empty
        Me.btnAC.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAC.DataIdent = ""
        Me.btnAC.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAC.DropDownMenu = Nothing
        Me.btnAC.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAC.Icon = Nothing
        Me.btnAC.IconDisabled = Nothing
        Me.btnAC.ImageDisabled = Nothing
        Me.btnAC.ImageEnabledOFF = Nothing
        Me.btnAC.ImageEnabledON = Nothing
        Me.btnAC.Location = New System.Drawing.Point(90, 120)
        Me.btnAC.Name = "btnAC"
        Me.btnAC.RefreshWindow = Nothing
        Me.btnAC.Size = New System.Drawing.Size(40, 40)
        Me.btnAC.StopChangeEvent = True
        Me.btnAC.TabIndex = 12
        Me.btnAC.Text = "C"
        Me.btnAC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAC.TextIdent = ""
        Me.btnAC.TransparentBackground = False
        Me.btnAC.UnitNo = -1
        '
        'btnAB
        '
        Me.btnAB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAB.BorderColor = System.Drawing.Color.Empty
        Me.btnAB.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAB.DataIdent = ""
        Me.btnAB.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAB.DropDownMenu = Nothing
        Me.btnAB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAB.Icon = Nothing
        Me.btnAB.IconDisabled = Nothing
        Me.btnAB.ImageDisabled = Nothing
        Me.btnAB.ImageEnabledOFF = Nothing
        Me.btnAB.ImageEnabledON = Nothing
        Me.btnAB.Location = New System.Drawing.Point(50, 120)
        Me.btnAB.Name = "btnAB"
        Me.btnAB.RefreshWindow = Nothing
        Me.btnAB.Size = New System.Drawing.Size(40, 40)
        Me.btnAB.StopChangeEvent = True
        Me.btnAB.TabIndex = 11
        Me.btnAB.Text = "B"
        Me.btnAB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAB.TextIdent = ""
        Me.btnAB.TransparentBackground = False
        Me.btnAB.UnitNo = -1
        '
        'btnAA
        '
        Me.btnAA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAA.BorderColor = System.Drawing.Color.Empty
        Me.btnAA.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAA.DataIdent = ""
        Me.btnAA.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAA.DropDownMenu = Nothing
        Me.btnAA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAA.Icon = Nothing
        Me.btnAA.IconDisabled = Nothing
        Me.btnAA.ImageDisabled = Nothing
        Me.btnAA.ImageEnabledOFF = Nothing
        Me.btnAA.ImageEnabledON = Nothing
        Me.btnAA.Location = New System.Drawing.Point(10, 120)
        Me.btnAA.Name = "btnAA"
        Me.btnAA.RefreshWindow = Nothing
        Me.btnAA.Size = New System.Drawing.Size(40, 40)
        Me.btnAA.StopChangeEvent = True
        Me.btnAA.TabIndex = 10
        Me.btnAA.Text = "A"
        Me.btnAA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAA.TextIdent = ""
        Me.btnAA.TransparentBackground = False
        Me.btnAA.UnitNo = -1
        '
        'btnAT
        '
        Me.btnAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAT.BorderColor = System.Drawing.Color.Empty
        Me.btnAT.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAT.DataIdent = ""
        Me.btnAT.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAT.DropDownMenu = Nothing
        Me.btnAT.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAT.Icon = Nothing
        Me.btnAT.IconDisabled = Nothing
        Me.btnAT.ImageDisabled = Nothing
        Me.btnAT.ImageEnabledOFF = Nothing
        Me.btnAT.ImageEnabledON = Nothing
        Me.btnAT.Location = New System.Drawing.Point(370, 160)
        Me.btnAT.Name = "btnAT"
        Me.btnAT.RefreshWindow = Nothing
        Me.btnAT.Size = New System.Drawing.Size(40, 40)
        Me.btnAT.StopChangeEvent = True
        Me.btnAT.TabIndex = 29
        Me.btnAT.Text = "T"
        Me.btnAT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAT.TextIdent = ""
        Me.btnAT.TransparentBackground = False
        Me.btnAT.UnitNo = -1
        '
        'btnAS
        '
        Me.btnAS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAS.BorderColor = System.Drawing.Color.Empty
        Me.btnAS.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAS.DataIdent = ""
        Me.btnAS.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAS.DropDownMenu = Nothing
        Me.btnAS.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAS.Icon = Nothing
        Me.btnAS.IconDisabled = Nothing
        Me.btnAS.ImageDisabled = Nothing
        Me.btnAS.ImageEnabledOFF = Nothing
        Me.btnAS.ImageEnabledON = Nothing
        Me.btnAS.Location = New System.Drawing.Point(330, 160)
        Me.btnAS.Name = "btnAS"
        Me.btnAS.RefreshWindow = Nothing
        Me.btnAS.Size = New System.Drawing.Size(40, 40)
        Me.btnAS.StopChangeEvent = True
        Me.btnAS.TabIndex = 28
        Me.btnAS.Text = "S"
        Me.btnAS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAS.TextIdent = ""
        Me.btnAS.TransparentBackground = False
        Me.btnAS.UnitNo = -1
        '
        'btnAR
        '
        Me.btnAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAR.BorderColor = System.Drawing.Color.Empty
        Me.btnAR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAR.DataIdent = ""
        Me.btnAR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAR.DropDownMenu = Nothing
        Me.btnAR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAR.Icon = Nothing
        Me.btnAR.IconDisabled = Nothing
        Me.btnAR.ImageDisabled = Nothing
        Me.btnAR.ImageEnabledOFF = Nothing
        Me.btnAR.ImageEnabledON = Nothing
        Me.btnAR.Location = New System.Drawing.Point(290, 160)
        Me.btnAR.Name = "btnAR"
        Me.btnAR.RefreshWindow = Nothing
        Me.btnAR.Size = New System.Drawing.Size(40, 40)
        Me.btnAR.StopChangeEvent = True
        Me.btnAR.TabIndex = 27
        Me.btnAR.Text = "R"
        Me.btnAR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAR.TextIdent = ""
        Me.btnAR.TransparentBackground = False
        Me.btnAR.UnitNo = -1
        '
        'btnAQ
        '
        Me.btnAQ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAQ.BorderColor = System.Drawing.Color.Empty
        Me.btnAQ.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAQ.DataIdent = ""
        Me.btnAQ.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAQ.DropDownMenu = Nothing
        Me.btnAQ.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAQ.Icon = Nothing
        Me.btnAQ.IconDisabled = Nothing
        Me.btnAQ.ImageDisabled = Nothing
        Me.btnAQ.ImageEnabledOFF = Nothing
        Me.btnAQ.ImageEnabledON = Nothing
        Me.btnAQ.Location = New System.Drawing.Point(250, 160)
        Me.btnAQ.Name = "btnAQ"
        Me.btnAQ.RefreshWindow = Nothing
        Me.btnAQ.Size = New System.Drawing.Size(40, 40)
        Me.btnAQ.StopChangeEvent = True
        Me.btnAQ.TabIndex = 26
        Me.btnAQ.Text = "Q"
        Me.btnAQ.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAQ.TextIdent = ""
        Me.btnAQ.TransparentBackground = False
        Me.btnAQ.UnitNo = -1
        '
        'btnAP
        '
        Me.btnAP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAP.BorderColor = System.Drawing.Color.Empty
        Me.btnAP.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAP.DataIdent = ""
        Me.btnAP.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAP.DropDownMenu = Nothing
        Me.btnAP.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAP.Icon = Nothing
        Me.btnAP.IconDisabled = Nothing
        Me.btnAP.ImageDisabled = Nothing
        Me.btnAP.ImageEnabledOFF = Nothing
        Me.btnAP.ImageEnabledON = Nothing
        Me.btnAP.Location = New System.Drawing.Point(210, 160)
        Me.btnAP.Name = "btnAP"
        Me.btnAP.RefreshWindow = Nothing
        Me.btnAP.Size = New System.Drawing.Size(40, 40)
        Me.btnAP.StopChangeEvent = True
        Me.btnAP.TabIndex = 25
        Me.btnAP.Text = "P"
        Me.btnAP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAP.TextIdent = ""
        Me.btnAP.TransparentBackground = False
        Me.btnAP.UnitNo = -1
        '
        'btnAO
        '
        Me.btnAO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAO.BorderColor = System.Drawing.Color.Empty
        Me.btnAO.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAO.DataIdent = ""
        Me.btnAO.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAO.DropDownMenu = Nothing
        Me.btnAO.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAO.Icon = Nothing
        Me.btnAO.IconDisabled = Nothing
        Me.btnAO.ImageDisabled = Nothing
        Me.btnAO.ImageEnabledOFF = Nothing
        Me.btnAO.ImageEnabledON = Nothing
        Me.btnAO.Location = New System.Drawing.Point(170, 160)
        Me.btnAO.Name = "btnAO"
        Me.btnAO.RefreshWindow = Nothing
        Me.btnAO.Size = New System.Drawing.Size(40, 40)
        Me.btnAO.StopChangeEvent = True
        Me.btnAO.TabIndex = 24
        Me.btnAO.Text = "O"
        Me.btnAO.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAO.TextIdent = ""
        Me.btnAO.TransparentBackground = False
        Me.btnAO.UnitNo = -1
        '
        'btnAN
        '
        Me.btnAN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAN.BorderColor = System.Drawing.Color.Empty
        Me.btnAN.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAN.DataIdent = ""
        Me.btnAN.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAN.DropDownMenu = Nothing
        Me.btnAN.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAN.Icon = Nothing
        Me.btnAN.IconDisabled = Nothing
        Me.btnAN.ImageDisabled = Nothing
        Me.btnAN.ImageEnabledOFF = Nothing
        Me.btnAN.ImageEnabledON = Nothing
        Me.btnAN.Location = New System.Drawing.Point(130, 160)
        Me.btnAN.Name = "btnAN"
        Me.btnAN.RefreshWindow = Nothing
        Me.btnAN.Size = New System.Drawing.Size(40, 40)
        Me.btnAN.StopChangeEvent = True
        Me.btnAN.TabIndex = 23
        Me.btnAN.Text = "N"
        Me.btnAN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAN.TextIdent = ""
        Me.btnAN.TransparentBackground = False
        Me.btnAN.UnitNo = -1
        '
        'btnAM
        '
        Me.btnAM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAM.BorderColor = System.Drawing.Color.Empty
        Me.btnAM.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAM.DataIdent = ""
        Me.btnAM.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAM.DropDownMenu = Nothing
        Me.btnAM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAM.Icon = Nothing
        Me.btnAM.IconDisabled = Nothing
        Me.btnAM.ImageDisabled = Nothing
        Me.btnAM.ImageEnabledOFF = Nothing
        Me.btnAM.ImageEnabledON = Nothing
        Me.btnAM.Location = New System.Drawing.Point(90, 160)
        Me.btnAM.Name = "btnAM"
        Me.btnAM.RefreshWindow = Nothing
        Me.btnAM.Size = New System.Drawing.Size(40, 40)
        Me.btnAM.StopChangeEvent = True
        Me.btnAM.TabIndex = 22
        Me.btnAM.Text = "M"
        Me.btnAM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAM.TextIdent = ""
        Me.btnAM.TransparentBackground = False
        Me.btnAM.UnitNo = -1
        '
        'btnAL
        '
        Me.btnAL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAL.BorderColor = System.Drawing.Color.Empty
        Me.btnAL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAL.DataIdent = ""
        Me.btnAL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAL.DropDownMenu = Nothing
        Me.btnAL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAL.Icon = Nothing
        Me.btnAL.IconDisabled = Nothing
        Me.btnAL.ImageDisabled = Nothing
        Me.btnAL.ImageEnabledOFF = Nothing
        Me.btnAL.ImageEnabledON = Nothing
        Me.btnAL.Location = New System.Drawing.Point(50, 160)
        Me.btnAL.Name = "btnAL"
        Me.btnAL.RefreshWindow = Nothing
        Me.btnAL.Size = New System.Drawing.Size(40, 40)
        Me.btnAL.StopChangeEvent = True
        Me.btnAL.TabIndex = 21
        Me.btnAL.Text = "L"
        Me.btnAL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAL.TextIdent = ""
        Me.btnAL.TransparentBackground = False
        Me.btnAL.UnitNo = -1
        '
        'btnAK
        '
        Me.btnAK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAK.BorderColor = System.Drawing.Color.Empty
        Me.btnAK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAK.DataIdent = ""
        Me.btnAK.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAK.DropDownMenu = Nothing
        Me.btnAK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAK.Icon = Nothing
        Me.btnAK.IconDisabled = Nothing
        Me.btnAK.ImageDisabled = Nothing
        Me.btnAK.ImageEnabledOFF = Nothing
        Me.btnAK.ImageEnabledON = Nothing
        Me.btnAK.Location = New System.Drawing.Point(10, 160)
        Me.btnAK.Name = "btnAK"
        Me.btnAK.RefreshWindow = Nothing
        Me.btnAK.Size = New System.Drawing.Size(40, 40)
        Me.btnAK.StopChangeEvent = True
        Me.btnAK.TabIndex = 20
        Me.btnAK.Text = "K"
        Me.btnAK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAK.TextIdent = ""
        Me.btnAK.TransparentBackground = False
        Me.btnAK.UnitNo = -1
        '
        'btnSColon
        '
        Me.btnSColon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSColon.BorderColor = System.Drawing.Color.Empty
        Me.btnSColon.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSColon.DataIdent = ""
        Me.btnSColon.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSColon.DropDownMenu = Nothing
        Me.btnSColon.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSColon.Icon = Nothing
        Me.btnSColon.IconDisabled = Nothing
        Me.btnSColon.ImageDisabled = Nothing
        Me.btnSColon.ImageEnabledOFF = Nothing
        Me.btnSColon.ImageEnabledON = Nothing
        Me.btnSColon.Location = New System.Drawing.Point(370, 200)
        Me.btnSColon.Name = "btnSColon"
        Me.btnSColon.RefreshWindow = Nothing
        Me.btnSColon.Size = New System.Drawing.Size(40, 40)
        Me.btnSColon.StopChangeEvent = True
        Me.btnSColon.TabIndex = 39
        Me.btnSColon.Text = ":"
        Me.btnSColon.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSColon.TextIdent = ""
        Me.btnSColon.TransparentBackground = False
        Me.btnSColon.UnitNo = -1
        '
        'btnSConma
        '
        Me.btnSConma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSConma.BorderColor = System.Drawing.Color.Empty
        Me.btnSConma.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSConma.DataIdent = ""
        Me.btnSConma.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSConma.DropDownMenu = Nothing
        Me.btnSConma.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSConma.Icon = Nothing
        Me.btnSConma.IconDisabled = Nothing
        Me.btnSConma.ImageDisabled = Nothing
        Me.btnSConma.ImageEnabledOFF = Nothing
        Me.btnSConma.ImageEnabledON = Nothing
        Me.btnSConma.Location = New System.Drawing.Point(330, 200)
        Me.btnSConma.Name = "btnSConma"
        Me.btnSConma.RefreshWindow = Nothing
        Me.btnSConma.Size = New System.Drawing.Size(40, 40)
        Me.btnSConma.StopChangeEvent = True
        Me.btnSConma.TabIndex = 38
        Me.btnSConma.Text = "."
        Me.btnSConma.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSConma.TextIdent = ""
        Me.btnSConma.TransparentBackground = False
        Me.btnSConma.UnitNo = -1
        '
        'btnSMinus
        '
        Me.btnSMinus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSMinus.BorderColor = System.Drawing.Color.Empty
        Me.btnSMinus.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSMinus.DataIdent = ""
        Me.btnSMinus.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSMinus.DropDownMenu = Nothing
        Me.btnSMinus.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSMinus.Icon = Nothing
        Me.btnSMinus.IconDisabled = Nothing
        Me.btnSMinus.ImageDisabled = Nothing
        Me.btnSMinus.ImageEnabledOFF = Nothing
        Me.btnSMinus.ImageEnabledON = Nothing
        Me.btnSMinus.Location = New System.Drawing.Point(290, 200)
        Me.btnSMinus.Name = "btnSMinus"
        Me.btnSMinus.RefreshWindow = Nothing
        Me.btnSMinus.Size = New System.Drawing.Size(40, 40)
        Me.btnSMinus.StopChangeEvent = True
        Me.btnSMinus.TabIndex = 37
        Me.btnSMinus.Text = "-"
        Me.btnSMinus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSMinus.TextIdent = ""
        Me.btnSMinus.TransparentBackground = False
        Me.btnSMinus.UnitNo = -1
        '
        'btnSSingle
        '
        Me.btnSSingle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSSingle.BorderColor = System.Drawing.Color.Empty
        Me.btnSSingle.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSSingle.DataIdent = ""
        Me.btnSSingle.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSSingle.DropDownMenu = Nothing
        Me.btnSSingle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSSingle.Icon = Nothing
        Me.btnSSingle.IconDisabled = Nothing
        Me.btnSSingle.ImageDisabled = Nothing
        Me.btnSSingle.ImageEnabledOFF = Nothing
        Me.btnSSingle.ImageEnabledON = Nothing
        Me.btnSSingle.Location = New System.Drawing.Point(250, 200)
        Me.btnSSingle.Name = "btnSSingle"
        Me.btnSSingle.RefreshWindow = Nothing
        Me.btnSSingle.Size = New System.Drawing.Size(40, 40)
        Me.btnSSingle.StopChangeEvent = True
        Me.btnSSingle.TabIndex = 36
        Me.btnSSingle.Text = "'"
        Me.btnSSingle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSSingle.TextIdent = ""
        Me.btnSSingle.TransparentBackground = False
        Me.btnSSingle.UnitNo = -1
        '
        'btnAZ
        '
        Me.btnAZ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAZ.BorderColor = System.Drawing.Color.Empty
        Me.btnAZ.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAZ.DataIdent = ""
        Me.btnAZ.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAZ.DropDownMenu = Nothing
        Me.btnAZ.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAZ.Icon = Nothing
        Me.btnAZ.IconDisabled = Nothing
        Me.btnAZ.ImageDisabled = Nothing
        Me.btnAZ.ImageEnabledOFF = Nothing
        Me.btnAZ.ImageEnabledON = Nothing
        Me.btnAZ.Location = New System.Drawing.Point(210, 200)
        Me.btnAZ.Name = "btnAZ"
        Me.btnAZ.RefreshWindow = Nothing
        Me.btnAZ.Size = New System.Drawing.Size(40, 40)
        Me.btnAZ.StopChangeEvent = True
        Me.btnAZ.TabIndex = 35
        Me.btnAZ.Text = "Z"
        Me.btnAZ.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAZ.TextIdent = ""
        Me.btnAZ.TransparentBackground = False
        Me.btnAZ.UnitNo = -1
        '
        'btnAY
        '
        Me.btnAY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAY.BorderColor = System.Drawing.Color.Empty
        Me.btnAY.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAY.DataIdent = ""
        Me.btnAY.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAY.DropDownMenu = Nothing
        Me.btnAY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAY.Icon = Nothing
        Me.btnAY.IconDisabled = Nothing
        Me.btnAY.ImageDisabled = Nothing
        Me.btnAY.ImageEnabledOFF = Nothing
        Me.btnAY.ImageEnabledON = Nothing
        Me.btnAY.Location = New System.Drawing.Point(170, 200)
        Me.btnAY.Name = "btnAY"
        Me.btnAY.RefreshWindow = Nothing
        Me.btnAY.Size = New System.Drawing.Size(40, 40)
        Me.btnAY.StopChangeEvent = True
        Me.btnAY.TabIndex = 34
        Me.btnAY.Text = "Y"
        Me.btnAY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAY.TextIdent = ""
        Me.btnAY.TransparentBackground = False
        Me.btnAY.UnitNo = -1
        '
        'btnAX
        '
        Me.btnAX.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAX.BorderColor = System.Drawing.Color.Empty
        Me.btnAX.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAX.DataIdent = ""
        Me.btnAX.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAX.DropDownMenu = Nothing
        Me.btnAX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAX.Icon = Nothing
        Me.btnAX.IconDisabled = Nothing
        Me.btnAX.ImageDisabled = Nothing
        Me.btnAX.ImageEnabledOFF = Nothing
        Me.btnAX.ImageEnabledON = Nothing
        Me.btnAX.Location = New System.Drawing.Point(130, 200)
        Me.btnAX.Name = "btnAX"
        Me.btnAX.RefreshWindow = Nothing
        Me.btnAX.Size = New System.Drawing.Size(40, 40)
        Me.btnAX.StopChangeEvent = True
        Me.btnAX.TabIndex = 33
        Me.btnAX.Text = "X"
        Me.btnAX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAX.TextIdent = ""
        Me.btnAX.TransparentBackground = False
        Me.btnAX.UnitNo = -1
        '
        'btnAW
        '
        Me.btnAW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAW.BorderColor = System.Drawing.Color.Empty
        Me.btnAW.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAW.DataIdent = ""
        Me.btnAW.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAW.DropDownMenu = Nothing
        Me.btnAW.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAW.Icon = Nothing
        Me.btnAW.IconDisabled = Nothing
        Me.btnAW.ImageDisabled = Nothing
        Me.btnAW.ImageEnabledOFF = Nothing
        Me.btnAW.ImageEnabledON = Nothing
        Me.btnAW.Location = New System.Drawing.Point(90, 200)
        Me.btnAW.Name = "btnAW"
        Me.btnAW.RefreshWindow = Nothing
        Me.btnAW.Size = New System.Drawing.Size(40, 40)
        Me.btnAW.StopChangeEvent = True
        Me.btnAW.TabIndex = 32
        Me.btnAW.Text = "W"
        Me.btnAW.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAW.TextIdent = ""
        Me.btnAW.TransparentBackground = False
        Me.btnAW.UnitNo = -1
        '
        'btnAV
        '
        Me.btnAV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAV.BorderColor = System.Drawing.Color.Empty
        Me.btnAV.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAV.DataIdent = ""
        Me.btnAV.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAV.DropDownMenu = Nothing
        Me.btnAV.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAV.Icon = Nothing
        Me.btnAV.IconDisabled = Nothing
        Me.btnAV.ImageDisabled = Nothing
        Me.btnAV.ImageEnabledOFF = Nothing
        Me.btnAV.ImageEnabledON = Nothing
        Me.btnAV.Location = New System.Drawing.Point(50, 200)
        Me.btnAV.Name = "btnAV"
        Me.btnAV.RefreshWindow = Nothing
        Me.btnAV.Size = New System.Drawing.Size(40, 40)
        Me.btnAV.StopChangeEvent = True
        Me.btnAV.TabIndex = 31
        Me.btnAV.Text = "V"
        Me.btnAV.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAV.TextIdent = ""
        Me.btnAV.TransparentBackground = False
        Me.btnAV.UnitNo = -1
        '
        'btnAU
        '
        Me.btnAU.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAU.BorderColor = System.Drawing.Color.Empty
        Me.btnAU.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAU.DataIdent = ""
        Me.btnAU.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAU.DropDownMenu = Nothing
        Me.btnAU.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAU.Icon = Nothing
        Me.btnAU.IconDisabled = Nothing
        Me.btnAU.ImageDisabled = Nothing
        Me.btnAU.ImageEnabledOFF = Nothing
        Me.btnAU.ImageEnabledON = Nothing
        Me.btnAU.Location = New System.Drawing.Point(10, 200)
        Me.btnAU.Name = "btnAU"
        Me.btnAU.RefreshWindow = Nothing
        Me.btnAU.Size = New System.Drawing.Size(40, 40)
        Me.btnAU.StopChangeEvent = True
        Me.btnAU.TabIndex = 30
        Me.btnAU.Text = "U"
        Me.btnAU.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAU.TextIdent = ""
        Me.btnAU.TransparentBackground = False
        Me.btnAU.UnitNo = -1
        '
        'btnDmyy
        '
        Me.btnDmyy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDmyy.BorderColor = System.Drawing.Color.Empty
        Me.btnDmyy.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDmyy.DataIdent = ""
        Me.btnDmyy.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDmyy.DropDownMenu = Nothing
        Me.btnDmyy.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDmyy.Icon = Nothing
        Me.btnDmyy.IconDisabled = Nothing
        Me.btnDmyy.ImageDisabled = Nothing
        Me.btnDmyy.ImageEnabledOFF = Nothing
        Me.btnDmyy.ImageEnabledON = Nothing
        Me.btnDmyy.Location = New System.Drawing.Point(10, 250)
        Me.btnDmyy.Name = "btnDmyy"
        Me.btnDmyy.RefreshWindow = Nothing
        Me.btnDmyy.Size = New System.Drawing.Size(80, 40)
        Me.btnDmyy.StopChangeEvent = True
        Me.btnDmyy.TabIndex = 48
        Me.btnDmyy.Text = "mYY"
        Me.btnDmyy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDmyy.TextIdent = ""
        Me.btnDmyy.TransparentBackground = False
        Me.btnDmyy.UnitNo = -1
        '
        'btnFClear
        '
        Me.btnFClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFClear.BorderColor = System.Drawing.Color.Empty
        Me.btnFClear.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnFClear.DataIdent = ""
        Me.btnFClear.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnFClear.DropDownMenu = Nothing
        Me.btnFClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFClear.Icon = Nothing
        Me.btnFClear.IconDisabled = Nothing
        Me.btnFClear.ImageDisabled = Nothing
        Me.btnFClear.ImageEnabledOFF = Nothing
        Me.btnFClear.ImageEnabledON = Nothing
        Me.btnFClear.Location = New System.Drawing.Point(530, 80)
        Me.btnFClear.Name = "btnFClear"
        Me.btnFClear.RefreshWindow = Nothing
        Me.btnFClear.Size = New System.Drawing.Size(40, 40)
        Me.btnFClear.StopChangeEvent = True
        Me.btnFClear.TabIndex = 47
        Me.btnFClear.Text = "CLR"
        Me.btnFClear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFClear.TextIdent = ""
        Me.btnFClear.TransparentBackground = False
        Me.btnFClear.UnitNo = -1
        '
        'btnFDEL
        '
        Me.btnFDEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFDEL.BorderColor = System.Drawing.Color.Empty
        Me.btnFDEL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnFDEL.DataIdent = ""
        Me.btnFDEL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnFDEL.DropDownMenu = Nothing
        Me.btnFDEL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFDEL.Icon = Nothing
        Me.btnFDEL.IconDisabled = Nothing
        Me.btnFDEL.ImageDisabled = Nothing
        Me.btnFDEL.ImageEnabledOFF = Nothing
        Me.btnFDEL.ImageEnabledON = Nothing
        Me.btnFDEL.Location = New System.Drawing.Point(490, 80)
        Me.btnFDEL.Name = "btnFDEL"
        Me.btnFDEL.RefreshWindow = Nothing
        Me.btnFDEL.Size = New System.Drawing.Size(40, 40)
        Me.btnFDEL.StopChangeEvent = True
        Me.btnFDEL.TabIndex = 46
        Me.btnFDEL.Text = "DEL"
        Me.btnFDEL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFDEL.TextIdent = ""
        Me.btnFDEL.TransparentBackground = False
        Me.btnFDEL.UnitNo = -1
        '
        'btnFBS
        '
        Me.btnFBS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFBS.BorderColor = System.Drawing.Color.Empty
        Me.btnFBS.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnFBS.DataIdent = ""
        Me.btnFBS.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnFBS.DropDownMenu = Nothing
        Me.btnFBS.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFBS.Icon = Nothing
        Me.btnFBS.IconDisabled = Nothing
        Me.btnFBS.ImageDisabled = Nothing
        Me.btnFBS.ImageEnabledOFF = Nothing
        Me.btnFBS.ImageEnabledON = Nothing
        Me.btnFBS.Location = New System.Drawing.Point(450, 80)
        Me.btnFBS.Name = "btnFBS"
        Me.btnFBS.RefreshWindow = Nothing
        Me.btnFBS.Size = New System.Drawing.Size(40, 40)
        Me.btnFBS.StopChangeEvent = True
        Me.btnFBS.TabIndex = 45
        Me.btnFBS.Text = "BS"
        Me.btnFBS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFBS.TextIdent = ""
        Me.btnFBS.TransparentBackground = False
        Me.btnFBS.UnitNo = -1
        '
        'btnFRight
        '
        Me.btnFRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFRight.BorderColor = System.Drawing.Color.Empty
        Me.btnFRight.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnFRight.DataIdent = ""
        Me.btnFRight.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnFRight.DropDownMenu = Nothing
        Me.btnFRight.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFRight.Icon = Nothing
        Me.btnFRight.IconDisabled = Nothing
        Me.btnFRight.ImageDisabled = Nothing
        Me.btnFRight.ImageEnabledOFF = Nothing
        Me.btnFRight.ImageEnabledON = Nothing
        Me.btnFRight.Location = New System.Drawing.Point(530, 120)
        Me.btnFRight.Name = "btnFRight"
        Me.btnFRight.RefreshWindow = Nothing
        Me.btnFRight.Size = New System.Drawing.Size(40, 40)
        Me.btnFRight.StopChangeEvent = True
        Me.btnFRight.TabIndex = 44
        Me.btnFRight.Text = "→"
        Me.btnFRight.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFRight.TextIdent = ""
        Me.btnFRight.TransparentBackground = False
        Me.btnFRight.UnitNo = -1
        '
        'btnFLeft
        '
        Me.btnFLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFLeft.BorderColor = System.Drawing.Color.Empty
        Me.btnFLeft.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnFLeft.DataIdent = ""
        Me.btnFLeft.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnFLeft.DropDownMenu = Nothing
        Me.btnFLeft.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFLeft.Icon = Nothing
        Me.btnFLeft.IconDisabled = Nothing
        Me.btnFLeft.ImageDisabled = Nothing
        Me.btnFLeft.ImageEnabledOFF = Nothing
        Me.btnFLeft.ImageEnabledON = Nothing
        Me.btnFLeft.Location = New System.Drawing.Point(490, 120)
        Me.btnFLeft.Name = "btnFLeft"
        Me.btnFLeft.RefreshWindow = Nothing
        Me.btnFLeft.Size = New System.Drawing.Size(40, 40)
        Me.btnFLeft.StopChangeEvent = True
        Me.btnFLeft.TabIndex = 43
        Me.btnFLeft.Text = "←"
        Me.btnFLeft.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFLeft.TextIdent = ""
        Me.btnFLeft.TransparentBackground = False
        Me.btnFLeft.UnitNo = -1
        '
        'btnSDoll
        '
        Me.btnSDoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSDoll.BorderColor = System.Drawing.Color.Empty
        Me.btnSDoll.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSDoll.DataIdent = ""
        Me.btnSDoll.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSDoll.DropDownMenu = Nothing
        Me.btnSDoll.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSDoll.Icon = Nothing
        Me.btnSDoll.IconDisabled = Nothing
        Me.btnSDoll.ImageDisabled = Nothing
        Me.btnSDoll.ImageEnabledOFF = Nothing
        Me.btnSDoll.ImageEnabledON = Nothing
        Me.btnSDoll.Location = New System.Drawing.Point(530, 200)
        Me.btnSDoll.Name = "btnSDoll"
        Me.btnSDoll.RefreshWindow = Nothing
        Me.btnSDoll.Size = New System.Drawing.Size(40, 40)
        Me.btnSDoll.StopChangeEvent = True
        Me.btnSDoll.TabIndex = 42
        Me.btnSDoll.Text = "$"
        Me.btnSDoll.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSDoll.TextIdent = ""
        Me.btnSDoll.TransparentBackground = False
        Me.btnSDoll.UnitNo = -1
        '
        'btnSAstarisk
        '
        Me.btnSAstarisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSAstarisk.BorderColor = System.Drawing.Color.Empty
        Me.btnSAstarisk.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSAstarisk.DataIdent = ""
        Me.btnSAstarisk.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSAstarisk.DropDownMenu = Nothing
        Me.btnSAstarisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSAstarisk.Icon = Nothing
        Me.btnSAstarisk.IconDisabled = Nothing
        Me.btnSAstarisk.ImageDisabled = Nothing
        Me.btnSAstarisk.ImageEnabledOFF = Nothing
        Me.btnSAstarisk.ImageEnabledON = Nothing
        Me.btnSAstarisk.Location = New System.Drawing.Point(490, 200)
        Me.btnSAstarisk.Name = "btnSAstarisk"
        Me.btnSAstarisk.RefreshWindow = Nothing
        Me.btnSAstarisk.Size = New System.Drawing.Size(40, 40)
        Me.btnSAstarisk.StopChangeEvent = True
        Me.btnSAstarisk.TabIndex = 41
        Me.btnSAstarisk.Text = "*"
        Me.btnSAstarisk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSAstarisk.TextIdent = ""
        Me.btnSAstarisk.TransparentBackground = False
        Me.btnSAstarisk.UnitNo = -1
        '
        'btnSSlush
        '
        Me.btnSSlush.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSSlush.BorderColor = System.Drawing.Color.Empty
        Me.btnSSlush.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSSlush.DataIdent = ""
        Me.btnSSlush.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSSlush.DropDownMenu = Nothing
        Me.btnSSlush.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSSlush.Icon = Nothing
        Me.btnSSlush.IconDisabled = Nothing
        Me.btnSSlush.ImageDisabled = Nothing
        Me.btnSSlush.ImageEnabledOFF = Nothing
        Me.btnSSlush.ImageEnabledON = Nothing
        Me.btnSSlush.Location = New System.Drawing.Point(410, 200)
        Me.btnSSlush.Name = "btnSSlush"
        Me.btnSSlush.RefreshWindow = Nothing
        Me.btnSSlush.Size = New System.Drawing.Size(40, 40)
        Me.btnSSlush.StopChangeEvent = True
        Me.btnSSlush.TabIndex = 40
        Me.btnSSlush.Text = "/"
        Me.btnSSlush.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSSlush.TextIdent = ""
        Me.btnSSlush.TransparentBackground = False
        Me.btnSSlush.UnitNo = -1
        '
        'btnDmyyyy
        '
        Me.btnDmyyyy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDmyyyy.BorderColor = System.Drawing.Color.Empty
        Me.btnDmyyyy.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDmyyyy.DataIdent = ""
        Me.btnDmyyyy.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDmyyyy.DropDownMenu = Nothing
        Me.btnDmyyyy.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDmyyyy.Icon = Nothing
        Me.btnDmyyyy.IconDisabled = Nothing
        Me.btnDmyyyy.ImageDisabled = Nothing
        Me.btnDmyyyy.ImageEnabledOFF = Nothing
        Me.btnDmyyyy.ImageEnabledON = Nothing
        Me.btnDmyyyy.Location = New System.Drawing.Point(90, 250)
        Me.btnDmyyyy.Name = "btnDmyyyy"
        Me.btnDmyyyy.RefreshWindow = Nothing
        Me.btnDmyyyy.Size = New System.Drawing.Size(80, 40)
        Me.btnDmyyyy.StopChangeEvent = True
        Me.btnDmyyyy.TabIndex = 49
        Me.btnDmyyyy.Text = "mYYYY"
        Me.btnDmyyyy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDmyyyy.TextIdent = ""
        Me.btnDmyyyy.TransparentBackground = False
        Me.btnDmyyyy.UnitNo = -1
        '
        'btnDmhh
        '
        Me.btnDmhh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDmhh.BorderColor = System.Drawing.Color.Empty
        Me.btnDmhh.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDmhh.DataIdent = ""
        Me.btnDmhh.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDmhh.DropDownMenu = Nothing
        Me.btnDmhh.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDmhh.Icon = Nothing
        Me.btnDmhh.IconDisabled = Nothing
        Me.btnDmhh.ImageDisabled = Nothing
        Me.btnDmhh.ImageEnabledOFF = Nothing
        Me.btnDmhh.ImageEnabledON = Nothing
        Me.btnDmhh.Location = New System.Drawing.Point(170, 250)
        Me.btnDmhh.Name = "btnDmhh"
        Me.btnDmhh.RefreshWindow = Nothing
        Me.btnDmhh.Size = New System.Drawing.Size(80, 40)
        Me.btnDmhh.StopChangeEvent = True
        Me.btnDmhh.TabIndex = 50
        Me.btnDmhh.Text = "mHH"
        Me.btnDmhh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDmhh.TextIdent = ""
        Me.btnDmhh.TransparentBackground = False
        Me.btnDmhh.UnitNo = -1
        '
        'btnDmrr
        '
        Me.btnDmrr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDmrr.BorderColor = System.Drawing.Color.Empty
        Me.btnDmrr.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDmrr.DataIdent = ""
        Me.btnDmrr.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDmrr.DropDownMenu = Nothing
        Me.btnDmrr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDmrr.Icon = Nothing
        Me.btnDmrr.IconDisabled = Nothing
        Me.btnDmrr.ImageDisabled = Nothing
        Me.btnDmrr.ImageEnabledOFF = Nothing
        Me.btnDmrr.ImageEnabledON = Nothing
        Me.btnDmrr.Location = New System.Drawing.Point(410, 250)
        Me.btnDmrr.Name = "btnDmrr"
        Me.btnDmrr.RefreshWindow = Nothing
        Me.btnDmrr.Size = New System.Drawing.Size(80, 40)
        Me.btnDmrr.StopChangeEvent = True
        Me.btnDmrr.TabIndex = 51
        Me.btnDmrr.Text = "mRR"
        Me.btnDmrr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDmrr.TextIdent = ""
        Me.btnDmrr.TransparentBackground = False
        Me.btnDmrr.UnitNo = -1
        '
        'btnDmMM
        '
        Me.btnDmMM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDmMM.BorderColor = System.Drawing.Color.Empty
        Me.btnDmMM.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDmMM.DataIdent = ""
        Me.btnDmMM.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDmMM.DropDownMenu = Nothing
        Me.btnDmMM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDmMM.Icon = Nothing
        Me.btnDmMM.IconDisabled = Nothing
        Me.btnDmMM.ImageDisabled = Nothing
        Me.btnDmMM.ImageEnabledOFF = Nothing
        Me.btnDmMM.ImageEnabledON = Nothing
        Me.btnDmMM.Location = New System.Drawing.Point(250, 250)
        Me.btnDmMM.Name = "btnDmMM"
        Me.btnDmMM.RefreshWindow = Nothing
        Me.btnDmMM.Size = New System.Drawing.Size(80, 40)
        Me.btnDmMM.StopChangeEvent = True
        Me.btnDmMM.TabIndex = 51
        Me.btnDmMM.Text = "mMM"
        Me.btnDmMM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDmMM.TextIdent = ""
        Me.btnDmMM.TransparentBackground = False
        Me.btnDmMM.UnitNo = -1
        '
        'btnDmdd
        '
        Me.btnDmdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDmdd.BorderColor = System.Drawing.Color.Empty
        Me.btnDmdd.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDmdd.DataIdent = ""
        Me.btnDmdd.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDmdd.DropDownMenu = Nothing
        Me.btnDmdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDmdd.Icon = Nothing
        Me.btnDmdd.IconDisabled = Nothing
        Me.btnDmdd.ImageDisabled = Nothing
        Me.btnDmdd.ImageEnabledOFF = Nothing
        Me.btnDmdd.ImageEnabledON = Nothing
        Me.btnDmdd.Location = New System.Drawing.Point(330, 250)
        Me.btnDmdd.Name = "btnDmdd"
        Me.btnDmdd.RefreshWindow = Nothing
        Me.btnDmdd.Size = New System.Drawing.Size(80, 40)
        Me.btnDmdd.StopChangeEvent = True
        Me.btnDmdd.TabIndex = 52
        Me.btnDmdd.Text = "mDD"
        Me.btnDmdd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDmdd.TextIdent = ""
        Me.btnDmdd.TransparentBackground = False
        Me.btnDmdd.UnitNo = -1
        '
        'btnDvmm
        '
        Me.btnDvmm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDvmm.BorderColor = System.Drawing.Color.Empty
        Me.btnDvmm.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDvmm.DataIdent = ""
        Me.btnDvmm.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDvmm.DropDownMenu = Nothing
        Me.btnDvmm.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDvmm.Icon = Nothing
        Me.btnDvmm.IconDisabled = Nothing
        Me.btnDvmm.ImageDisabled = Nothing
        Me.btnDvmm.ImageEnabledOFF = Nothing
        Me.btnDvmm.ImageEnabledON = Nothing
        Me.btnDvmm.Location = New System.Drawing.Point(250, 290)
        Me.btnDvmm.Name = "btnDvmm"
        Me.btnDvmm.RefreshWindow = Nothing
        Me.btnDvmm.Size = New System.Drawing.Size(80, 40)
        Me.btnDvmm.StopChangeEvent = True
        Me.btnDvmm.TabIndex = 58
        Me.btnDvmm.Text = "vMM"
        Me.btnDvmm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDvmm.TextIdent = ""
        Me.btnDvmm.TransparentBackground = False
        Me.btnDvmm.UnitNo = -1
        '
        'btnDvhh
        '
        Me.btnDvhh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDvhh.BorderColor = System.Drawing.Color.Empty
        Me.btnDvhh.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDvhh.DataIdent = ""
        Me.btnDvhh.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDvhh.DropDownMenu = Nothing
        Me.btnDvhh.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDvhh.Icon = Nothing
        Me.btnDvhh.IconDisabled = Nothing
        Me.btnDvhh.ImageDisabled = Nothing
        Me.btnDvhh.ImageEnabledOFF = Nothing
        Me.btnDvhh.ImageEnabledON = Nothing
        Me.btnDvhh.Location = New System.Drawing.Point(170, 290)
        Me.btnDvhh.Name = "btnDvhh"
        Me.btnDvhh.RefreshWindow = Nothing
        Me.btnDvhh.Size = New System.Drawing.Size(80, 40)
        Me.btnDvhh.StopChangeEvent = True
        Me.btnDvhh.TabIndex = 56
        Me.btnDvhh.Text = "vHH"
        Me.btnDvhh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDvhh.TextIdent = ""
        Me.btnDvhh.TransparentBackground = False
        Me.btnDvhh.UnitNo = -1
        '
        'btnDvdd
        '
        Me.btnDvdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDvdd.BorderColor = System.Drawing.Color.Empty
        Me.btnDvdd.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDvdd.DataIdent = ""
        Me.btnDvdd.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDvdd.DropDownMenu = Nothing
        Me.btnDvdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDvdd.Icon = Nothing
        Me.btnDvdd.IconDisabled = Nothing
        Me.btnDvdd.ImageDisabled = Nothing
        Me.btnDvdd.ImageEnabledOFF = Nothing
        Me.btnDvdd.ImageEnabledON = Nothing
        Me.btnDvdd.Location = New System.Drawing.Point(330, 290)
        Me.btnDvdd.Name = "btnDvdd"
        Me.btnDvdd.RefreshWindow = Nothing
        Me.btnDvdd.Size = New System.Drawing.Size(80, 40)
        Me.btnDvdd.StopChangeEvent = True
        Me.btnDvdd.TabIndex = 57
        Me.btnDvdd.Text = "vDD"
        Me.btnDvdd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDvdd.TextIdent = ""
        Me.btnDvdd.TransparentBackground = False
        Me.btnDvdd.UnitNo = -1
        '
        'btnDvyyyy
        '
        Me.btnDvyyyy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDvyyyy.BorderColor = System.Drawing.Color.Empty
        Me.btnDvyyyy.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDvyyyy.DataIdent = ""
        Me.btnDvyyyy.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDvyyyy.DropDownMenu = Nothing
        Me.btnDvyyyy.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDvyyyy.Icon = Nothing
        Me.btnDvyyyy.IconDisabled = Nothing
        Me.btnDvyyyy.ImageDisabled = Nothing
        Me.btnDvyyyy.ImageEnabledOFF = Nothing
        Me.btnDvyyyy.ImageEnabledON = Nothing
        Me.btnDvyyyy.Location = New System.Drawing.Point(90, 290)
        Me.btnDvyyyy.Name = "btnDvyyyy"
        Me.btnDvyyyy.RefreshWindow = Nothing
        Me.btnDvyyyy.Size = New System.Drawing.Size(80, 40)
        Me.btnDvyyyy.StopChangeEvent = True
        Me.btnDvyyyy.TabIndex = 55
        Me.btnDvyyyy.Text = "vYYYY"
        Me.btnDvyyyy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDvyyyy.TextIdent = ""
        Me.btnDvyyyy.TransparentBackground = False
        Me.btnDvyyyy.UnitNo = -1
        '
        'btnDvyy
        '
        Me.btnDvyy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDvyy.BorderColor = System.Drawing.Color.Empty
        Me.btnDvyy.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDvyy.DataIdent = ""
        Me.btnDvyy.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDvyy.DropDownMenu = Nothing
        Me.btnDvyy.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDvyy.Icon = Nothing
        Me.btnDvyy.IconDisabled = Nothing
        Me.btnDvyy.ImageDisabled = Nothing
        Me.btnDvyy.ImageEnabledOFF = Nothing
        Me.btnDvyy.ImageEnabledON = Nothing
        Me.btnDvyy.Location = New System.Drawing.Point(10, 290)
        Me.btnDvyy.Name = "btnDvyy"
        Me.btnDvyy.RefreshWindow = Nothing
        Me.btnDvyy.Size = New System.Drawing.Size(80, 40)
        Me.btnDvyy.StopChangeEvent = True
        Me.btnDvyy.TabIndex = 54
        Me.btnDvyy.Text = "vYY"
        Me.btnDvyy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDvyy.TextIdent = ""
        Me.btnDvyy.TransparentBackground = False
        Me.btnDvyy.UnitNo = -1
        '
        'btnDmnn
        '
        Me.btnDmnn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDmnn.BorderColor = System.Drawing.Color.Empty
        Me.btnDmnn.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDmnn.DataIdent = ""
        Me.btnDmnn.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDmnn.DropDownMenu = Nothing
        Me.btnDmnn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDmnn.Icon = Nothing
        Me.btnDmnn.IconDisabled = Nothing
        Me.btnDmnn.ImageDisabled = Nothing
        Me.btnDmnn.ImageEnabledOFF = Nothing
        Me.btnDmnn.ImageEnabledON = Nothing
        Me.btnDmnn.Location = New System.Drawing.Point(490, 250)
        Me.btnDmnn.Name = "btnDmnn"
        Me.btnDmnn.RefreshWindow = Nothing
        Me.btnDmnn.Size = New System.Drawing.Size(80, 40)
        Me.btnDmnn.StopChangeEvent = True
        Me.btnDmnn.TabIndex = 53
        Me.btnDmnn.Text = "mNN"
        Me.btnDmnn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDmnn.TextIdent = ""
        Me.btnDmnn.TransparentBackground = False
        Me.btnDmnn.UnitNo = -1
        '
        'btnDen1
        '
        Me.btnDen1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDen1.BorderColor = System.Drawing.Color.Empty
        Me.btnDen1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDen1.DataIdent = ""
        Me.btnDen1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDen1.DropDownMenu = Nothing
        Me.btnDen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDen1.Icon = Nothing
        Me.btnDen1.IconDisabled = Nothing
        Me.btnDen1.ImageDisabled = Nothing
        Me.btnDen1.ImageEnabledOFF = Nothing
        Me.btnDen1.ImageEnabledON = Nothing
        Me.btnDen1.Location = New System.Drawing.Point(330, 330)
        Me.btnDen1.Name = "btnDen1"
        Me.btnDen1.RefreshWindow = Nothing
        Me.btnDen1.Size = New System.Drawing.Size(80, 40)
        Me.btnDen1.StopChangeEvent = True
        Me.btnDen1.TabIndex = 64
        Me.btnDen1.Text = "eN1"
        Me.btnDen1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDen1.TextIdent = ""
        Me.btnDen1.TransparentBackground = False
        Me.btnDen1.UnitNo = -1
        '
        'btnDer1
        '
        Me.btnDer1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDer1.BorderColor = System.Drawing.Color.Empty
        Me.btnDer1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDer1.DataIdent = ""
        Me.btnDer1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDer1.DropDownMenu = Nothing
        Me.btnDer1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDer1.Icon = Nothing
        Me.btnDer1.IconDisabled = Nothing
        Me.btnDer1.ImageDisabled = Nothing
        Me.btnDer1.ImageEnabledOFF = Nothing
        Me.btnDer1.ImageEnabledON = Nothing
        Me.btnDer1.Location = New System.Drawing.Point(250, 330)
        Me.btnDer1.Name = "btnDer1"
        Me.btnDer1.RefreshWindow = Nothing
        Me.btnDer1.Size = New System.Drawing.Size(80, 40)
        Me.btnDer1.StopChangeEvent = True
        Me.btnDer1.TabIndex = 62
        Me.btnDer1.Text = "eR1"
        Me.btnDer1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDer1.TextIdent = ""
        Me.btnDer1.TransparentBackground = False
        Me.btnDer1.UnitNo = -1
        '
        'btnDed1
        '
        Me.btnDed1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDed1.BorderColor = System.Drawing.Color.Empty
        Me.btnDed1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDed1.DataIdent = ""
        Me.btnDed1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDed1.DropDownMenu = Nothing
        Me.btnDed1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDed1.Icon = Nothing
        Me.btnDed1.IconDisabled = Nothing
        Me.btnDed1.ImageDisabled = Nothing
        Me.btnDed1.ImageEnabledOFF = Nothing
        Me.btnDed1.ImageEnabledON = Nothing
        Me.btnDed1.Location = New System.Drawing.Point(170, 330)
        Me.btnDed1.Name = "btnDed1"
        Me.btnDed1.RefreshWindow = Nothing
        Me.btnDed1.Size = New System.Drawing.Size(80, 40)
        Me.btnDed1.StopChangeEvent = True
        Me.btnDed1.TabIndex = 61
        Me.btnDed1.Text = "eD1"
        Me.btnDed1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDed1.TextIdent = ""
        Me.btnDed1.TransparentBackground = False
        Me.btnDed1.UnitNo = -1
        '
        'btnDem1
        '
        Me.btnDem1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDem1.BorderColor = System.Drawing.Color.Empty
        Me.btnDem1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDem1.DataIdent = ""
        Me.btnDem1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDem1.DropDownMenu = Nothing
        Me.btnDem1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDem1.Icon = Nothing
        Me.btnDem1.IconDisabled = Nothing
        Me.btnDem1.ImageDisabled = Nothing
        Me.btnDem1.ImageEnabledOFF = Nothing
        Me.btnDem1.ImageEnabledON = Nothing
        Me.btnDem1.Location = New System.Drawing.Point(90, 330)
        Me.btnDem1.Name = "btnDem1"
        Me.btnDem1.RefreshWindow = Nothing
        Me.btnDem1.Size = New System.Drawing.Size(80, 40)
        Me.btnDem1.StopChangeEvent = True
        Me.btnDem1.TabIndex = 60
        Me.btnDem1.Text = "eM1"
        Me.btnDem1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDem1.TextIdent = ""
        Me.btnDem1.TransparentBackground = False
        Me.btnDem1.UnitNo = -1
        '
        'btnDey1
        '
        Me.btnDey1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDey1.BorderColor = System.Drawing.Color.Empty
        Me.btnDey1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDey1.DataIdent = ""
        Me.btnDey1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDey1.DropDownMenu = Nothing
        Me.btnDey1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDey1.Icon = Nothing
        Me.btnDey1.IconDisabled = Nothing
        Me.btnDey1.ImageDisabled = Nothing
        Me.btnDey1.ImageEnabledOFF = Nothing
        Me.btnDey1.ImageEnabledON = Nothing
        Me.btnDey1.Location = New System.Drawing.Point(10, 330)
        Me.btnDey1.Name = "btnDey1"
        Me.btnDey1.RefreshWindow = Nothing
        Me.btnDey1.Size = New System.Drawing.Size(80, 40)
        Me.btnDey1.StopChangeEvent = True
        Me.btnDey1.TabIndex = 59
        Me.btnDey1.Text = "eY1"
        Me.btnDey1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDey1.TextIdent = ""
        Me.btnDey1.TransparentBackground = False
        Me.btnDey1.UnitNo = -1
        '
        'btnDen2
        '
        Me.btnDen2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDen2.BorderColor = System.Drawing.Color.Empty
        Me.btnDen2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDen2.DataIdent = ""
        Me.btnDen2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDen2.DropDownMenu = Nothing
        Me.btnDen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDen2.Icon = Nothing
        Me.btnDen2.IconDisabled = Nothing
        Me.btnDen2.ImageDisabled = Nothing
        Me.btnDen2.ImageEnabledOFF = Nothing
        Me.btnDen2.ImageEnabledON = Nothing
        Me.btnDen2.Location = New System.Drawing.Point(330, 370)
        Me.btnDen2.Name = "btnDen2"
        Me.btnDen2.RefreshWindow = Nothing
        Me.btnDen2.Size = New System.Drawing.Size(80, 40)
        Me.btnDen2.StopChangeEvent = True
        Me.btnDen2.TabIndex = 70
        Me.btnDen2.Text = "eN2"
        Me.btnDen2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDen2.TextIdent = ""
        Me.btnDen2.TransparentBackground = False
        Me.btnDen2.UnitNo = -1
        '
        'btnDer2
        '
        Me.btnDer2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDer2.BorderColor = System.Drawing.Color.Empty
        Me.btnDer2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDer2.DataIdent = ""
        Me.btnDer2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDer2.DropDownMenu = Nothing
        Me.btnDer2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDer2.Icon = Nothing
        Me.btnDer2.IconDisabled = Nothing
        Me.btnDer2.ImageDisabled = Nothing
        Me.btnDer2.ImageEnabledOFF = Nothing
        Me.btnDer2.ImageEnabledON = Nothing
        Me.btnDer2.Location = New System.Drawing.Point(250, 370)
        Me.btnDer2.Name = "btnDer2"
        Me.btnDer2.RefreshWindow = Nothing
        Me.btnDer2.Size = New System.Drawing.Size(80, 40)
        Me.btnDer2.StopChangeEvent = True
        Me.btnDer2.TabIndex = 68
        Me.btnDer2.Text = "eR2"
        Me.btnDer2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDer2.TextIdent = ""
        Me.btnDer2.TransparentBackground = False
        Me.btnDer2.UnitNo = -1
        '
        'btnDed2
        '
        Me.btnDed2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDed2.BorderColor = System.Drawing.Color.Empty
        Me.btnDed2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDed2.DataIdent = ""
        Me.btnDed2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDed2.DropDownMenu = Nothing
        Me.btnDed2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDed2.Icon = Nothing
        Me.btnDed2.IconDisabled = Nothing
        Me.btnDed2.ImageDisabled = Nothing
        Me.btnDed2.ImageEnabledOFF = Nothing
        Me.btnDed2.ImageEnabledON = Nothing
        Me.btnDed2.Location = New System.Drawing.Point(170, 370)
        Me.btnDed2.Name = "btnDed2"
        Me.btnDed2.RefreshWindow = Nothing
        Me.btnDed2.Size = New System.Drawing.Size(80, 40)
        Me.btnDed2.StopChangeEvent = True
        Me.btnDed2.TabIndex = 67
        Me.btnDed2.Text = "eD2"
        Me.btnDed2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDed2.TextIdent = ""
        Me.btnDed2.TransparentBackground = False
        Me.btnDed2.UnitNo = -1
        '
        'btnDem2
        '
        Me.btnDem2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDem2.BorderColor = System.Drawing.Color.Empty
        Me.btnDem2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDem2.DataIdent = ""
        Me.btnDem2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDem2.DropDownMenu = Nothing
        Me.btnDem2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDem2.Icon = Nothing
        Me.btnDem2.IconDisabled = Nothing
        Me.btnDem2.ImageDisabled = Nothing
        Me.btnDem2.ImageEnabledOFF = Nothing
        Me.btnDem2.ImageEnabledON = Nothing
        Me.btnDem2.Location = New System.Drawing.Point(90, 370)
        Me.btnDem2.Name = "btnDem2"
        Me.btnDem2.RefreshWindow = Nothing
        Me.btnDem2.Size = New System.Drawing.Size(80, 40)
        Me.btnDem2.StopChangeEvent = True
        Me.btnDem2.TabIndex = 66
        Me.btnDem2.Text = "eM2"
        Me.btnDem2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDem2.TextIdent = ""
        Me.btnDem2.TransparentBackground = False
        Me.btnDem2.UnitNo = -1
        '
        'btnDey2
        '
        Me.btnDey2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDey2.BorderColor = System.Drawing.Color.Empty
        Me.btnDey2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDey2.DataIdent = ""
        Me.btnDey2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDey2.DropDownMenu = Nothing
        Me.btnDey2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDey2.Icon = Nothing
        Me.btnDey2.IconDisabled = Nothing
        Me.btnDey2.ImageDisabled = Nothing
        Me.btnDey2.ImageEnabledOFF = Nothing
        Me.btnDey2.ImageEnabledON = Nothing
        Me.btnDey2.Location = New System.Drawing.Point(10, 370)
        Me.btnDey2.Name = "btnDey2"
        Me.btnDey2.RefreshWindow = Nothing
        Me.btnDey2.Size = New System.Drawing.Size(80, 40)
        Me.btnDey2.StopChangeEvent = True
        Me.btnDey2.TabIndex = 65
        Me.btnDey2.Text = "eY2"
        Me.btnDey2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDey2.TextIdent = ""
        Me.btnDey2.TransparentBackground = False
        Me.btnDey2.UnitNo = -1
        '
        'btnFOK
        '
        Me.btnFOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFOK.BorderColor = System.Drawing.Color.Empty
        Me.btnFOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnFOK.DataIdent = ""
        Me.btnFOK.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnFOK.DropDownMenu = Nothing
        Me.btnFOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFOK.Icon = Nothing
        Me.btnFOK.IconDisabled = Nothing
        Me.btnFOK.ImageDisabled = Nothing
        Me.btnFOK.ImageEnabledOFF = Nothing
        Me.btnFOK.ImageEnabledON = Nothing
        Me.btnFOK.Location = New System.Drawing.Point(450, 370)
        Me.btnFOK.Name = "btnFOK"
        Me.btnFOK.RefreshWindow = Nothing
        Me.btnFOK.Size = New System.Drawing.Size(80, 40)
        Me.btnFOK.StopChangeEvent = True
        Me.btnFOK.TabIndex = 71
        Me.btnFOK.Text = "OK"
        Me.btnFOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFOK.TextIdent = ""
        Me.btnFOK.TransparentBackground = False
        Me.btnFOK.UnitNo = -1
        '
        'btnFCancel
        '
        Me.btnFCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnFCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnFCancel.DataIdent = ""
        Me.btnFCancel.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnFCancel.DropDownMenu = Nothing
        Me.btnFCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFCancel.Icon = Nothing
        Me.btnFCancel.IconDisabled = Nothing
        Me.btnFCancel.ImageDisabled = Nothing
        Me.btnFCancel.ImageEnabledOFF = Nothing
        Me.btnFCancel.ImageEnabledON = Nothing
        Me.btnFCancel.Location = New System.Drawing.Point(536, 370)
        Me.btnFCancel.Name = "btnFCancel"
        Me.btnFCancel.RefreshWindow = Nothing
        Me.btnFCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnFCancel.StopChangeEvent = True
        Me.btnFCancel.TabIndex = 72
        Me.btnFCancel.Text = "キャンセル"
        Me.btnFCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFCancel.TextIdent = ""
        Me.btnFCancel.TransparentBackground = False
        Me.btnFCancel.UnitNo = -1
        '
        'txtString
        '
        Me.txtString.DataIdent = ""
        Me.txtString.DataType = FZ_CustomControl.DATATYPE.None
        Me.txtString.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtString.Location = New System.Drawing.Point(10, 10)
        Me.txtString.MaxLength = 128
        Me.txtString.Multiline = True
        Me.txtString.Name = "txtString"
        Me.txtString.RefreshWindow = Nothing
        Me.txtString.Size = New System.Drawing.Size(600, 40)
        Me.txtString.TabIndex = 73
        Me.txtString.TextIdent = ""
        Me.txtString.UnitNo = -1
        '
        'lblStringTooLong
        '
        Me.lblStringTooLong.DataIdent = ""
        Me.lblStringTooLong.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStringTooLong.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStringTooLong.ForeColor = System.Drawing.Color.Red
        Me.lblStringTooLong.Location = New System.Drawing.Point(213, 56)
        Me.lblStringTooLong.Name = "lblStringTooLong"
        Me.lblStringTooLong.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStringTooLong.RefreshWindow = Nothing
        Me.lblStringTooLong.Size = New System.Drawing.Size(397, 25)
        Me.lblStringTooLong.StopChangeEvent = True
        Me.lblStringTooLong.TabIndex = 74
        Me.lblStringTooLong.Text = "文字列長オーバーです"
        Me.lblStringTooLong.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblStringTooLong.TextIdent = "KEY_TOOLONG"
        Me.lblStringTooLong.TransparentBackground = True
        Me.lblStringTooLong.UnitNo = -1
        '
        'ExpressionForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(628, 421)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtString)
        Me.Controls.Add(Me.btnFCancel)
        Me.Controls.Add(Me.btnFOK)
        Me.Controls.Add(Me.btnDen2)
        Me.Controls.Add(Me.btnDer2)
        Me.Controls.Add(Me.btnDed2)
        Me.Controls.Add(Me.btnDem2)
        Me.Controls.Add(Me.btnDey2)
        Me.Controls.Add(Me.btnDen1)
        Me.Controls.Add(Me.btnDer1)
        Me.Controls.Add(Me.btnDed1)
        Me.Controls.Add(Me.btnDem1)
        Me.Controls.Add(Me.btnDey1)
        Me.Controls.Add(Me.btnDvmm)
        Me.Controls.Add(Me.btnDvhh)
        Me.Controls.Add(Me.btnDvdd)
        Me.Controls.Add(Me.btnDvyyyy)
        Me.Controls.Add(Me.btnDvyy)
        Me.Controls.Add(Me.btnDmnn)
        Me.Controls.Add(Me.btnDmdd)
        Me.Controls.Add(Me.btnDmMM)
        Me.Controls.Add(Me.btnDmrr)
        Me.Controls.Add(Me.btnDmhh)
        Me.Controls.Add(Me.btnDmyyyy)
        Me.Controls.Add(Me.btnDmyy)
        Me.Controls.Add(Me.btnFClear)
        Me.Controls.Add(Me.btnFDEL)
        Me.Controls.Add(Me.btnFBS)
        Me.Controls.Add(Me.btnFRight)
        Me.Controls.Add(Me.btnFLeft)
        Me.Controls.Add(Me.btnSDoll)
        Me.Controls.Add(Me.btnSAstarisk)
        Me.Controls.Add(Me.btnSSlush)
        Me.Controls.Add(Me.btnSColon)
        Me.Controls.Add(Me.btnSConma)
        Me.Controls.Add(Me.btnSMinus)
        Me.Controls.Add(Me.btnSSingle)
        Me.Controls.Add(Me.btnAZ)
        Me.Controls.Add(Me.btnAY)
        Me.Controls.Add(Me.btnAX)
        Me.Controls.Add(Me.btnAW)
        Me.Controls.Add(Me.btnAV)
        Me.Controls.Add(Me.btnAU)
        Me.Controls.Add(Me.btnAT)
        Me.Controls.Add(Me.btnAS)
        Me.Controls.Add(Me.btnAR)
        Me.Controls.Add(Me.btnAQ)
        Me.Controls.Add(Me.btnAP)
        Me.Controls.Add(Me.btnAO)
        Me.Controls.Add(Me.btnAN)
        Me.Controls.Add(Me.btnAM)
        Me.Controls.Add(Me.btnAL)
        Me.Controls.Add(Me.btnAK)
        Me.Controls.Add(Me.btnAJ)
        Me.Controls.Add(Me.btnAI)
        Me.Controls.Add(Me.btnAH)
        Me.Controls.Add(Me.btnAG)
        Me.Controls.Add(Me.btnAF)
        Me.Controls.Add(Me.btnAE)
        Me.Controls.Add(Me.btnAD)
        Me.Controls.Add(Me.btnAC)
        Me.Controls.Add(Me.btnAB)
        Me.Controls.Add(Me.btnAA)
        Me.Controls.Add(Me.btnN9)
        Me.Controls.Add(Me.btnN8)
        Me.Controls.Add(Me.btnN7)
        Me.Controls.Add(Me.btnN6)
        Me.Controls.Add(Me.btnN5)
        Me.Controls.Add(Me.btnN4)
        Me.Controls.Add(Me.btnN3)
        Me.Controls.Add(Me.btnN2)
        Me.Controls.Add(Me.btnN1)
        Me.Controls.Add(Me.btnN0)
        Me.Controls.Add(Me.lblStringTooLong)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Location = New System.Drawing.Point(199, 144)
        Me.Name = "ExpressionForm"
        Me.Text = "照合文字列式設定"
        Me.ResumeLayout(False)

    End Sub
End Class
