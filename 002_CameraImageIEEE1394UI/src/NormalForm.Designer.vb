<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalForm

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
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.ImageButton1 = New FZ_CustomControl.ImageButton
        Me.ImageButton2 = New FZ_CustomControl.ImageButton
        Me.ImageButton3 = New FZ_CustomControl.ImageButton
        Me.tmrWhiteBalance = New System.Windows.Forms.Timer
        Me.TimerCamParaCheck = New System.Windows.Forms.Timer
        Me.TabMenu5 = New System.Windows.Forms.TabPage
        Me.grpSelectSet = New FZ_CustomControl.GroupPanel
        Me.cmbCameraNo = New FZ_CustomControl.ComboBoxEx
        Me.lblCameraNo = New FZ_CustomControl.LabelEx
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupPanel6 = New FZ_CustomControl.GroupPanel
        Me.rdoPoint = New FZ_CustomControl.RadioButtonEx
        Me.rdoVal = New FZ_CustomControl.RadioButtonEx
        Me.rdoSampling = New FZ_CustomControl.RadioButtonEx
        Me.grpCalib = New FZ_CustomControl.GroupPanel
        Me.lblSiya = New FZ_CustomControl.LabelEx
        Me.lblCalibFVal = New FZ_CustomControl.LabelEx
        Me.lblCalibEVal = New FZ_CustomControl.LabelEx
        Me.lblCalibDVal = New FZ_CustomControl.LabelEx
        Me.lblCalibCVal = New FZ_CustomControl.LabelEx
        Me.lblCalibBVal = New FZ_CustomControl.LabelEx
        Me.lblCalibAVal = New FZ_CustomControl.LabelEx
        Me.cmbUnitSelect = New System.Windows.Forms.ComboBox
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.lblF = New FZ_CustomControl.LabelEx
        Me.lblE = New FZ_CustomControl.LabelEx
        Me.lblD = New FZ_CustomControl.LabelEx
        Me.lblC = New FZ_CustomControl.LabelEx
        Me.lblB = New FZ_CustomControl.LabelEx
        Me.lblA = New FZ_CustomControl.LabelEx
        Me.grpPointSet = New FZ_CustomControl.GroupPanel
        Me.lstPointSet = New System.Windows.Forms.ListView
        Me.btnRegion = New FZ_CustomControl.ImageButton
        Me.btnSampling = New FZ_CustomControl.ImageButton
        Me.btnModel = New FZ_CustomControl.ImageButton
        Me.cmbOriginPoint = New FZ_CustomControl.ComboBoxEx
        Me.cmbPoint = New FZ_CustomControl.ComboBoxEx
        Me.btnEdit = New FZ_CustomControl.ImageButton
        Me.btnMakeCalib = New FZ_CustomControl.ImageButton
        Me.btnDelete = New FZ_CustomControl.ImageButton
        Me.numBai = New FZ_CustomControl.NumericBox
        Me.lblBai = New FZ_CustomControl.LabelEx
        Me.lblOriginPoint = New FZ_CustomControl.LabelEx
        Me.lblPintMemo = New FZ_CustomControl.LabelEx
        Me.lblPoint = New FZ_CustomControl.LabelEx
        Me.figSetArea = New FZ_CustomControl.FigureSetControl
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lbcLineBright = New CameraImageSupport.LineBrightControl
        Me.ctrlCameraSettingIEEE1394 = New CameraImageSupport.CameraSettingControlIEEE1394
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.TabMenu5.SuspendLayout()
        Me.grpSelectSet.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.grpCalib.SuspendLayout()
        Me.grpPointSet.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tcNormal.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(131, 27)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(141, 20)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "数値指定"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(27, 27)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(81, 20)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.Text = "点指定"
        '
        'ImageButton1
        '
        Me.ImageButton1.BorderColor = System.Drawing.Color.Empty
        Me.ImageButton1.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.ImageButton1.DataIdent = ""
        Me.ImageButton1.DataType = FZ_CustomControl.DATATYPE.None
        Me.ImageButton1.DropDownMenu = Nothing
        Me.ImageButton1.Icon = Nothing
        Me.ImageButton1.IconDisabled = Nothing
        Me.ImageButton1.ImageDisabled = Nothing
        Me.ImageButton1.ImageEnabledOFF = Nothing
        Me.ImageButton1.ImageEnabledON = Nothing
        Me.ImageButton1.Location = New System.Drawing.Point(0, 0)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.RefreshWindow = Nothing
        Me.ImageButton1.Size = New System.Drawing.Size(200, 200)
        Me.ImageButton1.StopChangeEvent = True
        Me.ImageButton1.TabIndex = 0
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ImageButton1.TextIdent = ""
        Me.ImageButton1.TransparentBackground = False
        Me.ImageButton1.UnitNo = -1
        '
        'ImageButton2
        '
        Me.ImageButton2.BorderColor = System.Drawing.Color.Empty
        Me.ImageButton2.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.ImageButton2.DataIdent = ""
        Me.ImageButton2.DataType = FZ_CustomControl.DATATYPE.None
        Me.ImageButton2.DropDownMenu = Nothing
        Me.ImageButton2.Icon = Nothing
        Me.ImageButton2.IconDisabled = Nothing
        Me.ImageButton2.ImageDisabled = Nothing
        Me.ImageButton2.ImageEnabledOFF = Nothing
        Me.ImageButton2.ImageEnabledON = Nothing
        Me.ImageButton2.Location = New System.Drawing.Point(0, 0)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.RefreshWindow = Nothing
        Me.ImageButton2.Size = New System.Drawing.Size(200, 200)
        Me.ImageButton2.StopChangeEvent = True
        Me.ImageButton2.TabIndex = 0
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ImageButton2.TextIdent = ""
        Me.ImageButton2.TransparentBackground = False
        Me.ImageButton2.UnitNo = -1
        '
        'ImageButton3
        '
        Me.ImageButton3.BorderColor = System.Drawing.Color.Empty
        Me.ImageButton3.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.ImageButton3.DataIdent = ""
        Me.ImageButton3.DataType = FZ_CustomControl.DATATYPE.None
        Me.ImageButton3.DropDownMenu = Nothing
        Me.ImageButton3.Icon = Nothing
        Me.ImageButton3.IconDisabled = Nothing
        Me.ImageButton3.ImageDisabled = Nothing
        Me.ImageButton3.ImageEnabledOFF = Nothing
        Me.ImageButton3.ImageEnabledON = Nothing
        Me.ImageButton3.Location = New System.Drawing.Point(0, 0)
        Me.ImageButton3.Name = "ImageButton3"
        Me.ImageButton3.RefreshWindow = Nothing
        Me.ImageButton3.Size = New System.Drawing.Size(200, 200)
        Me.ImageButton3.StopChangeEvent = True
        Me.ImageButton3.TabIndex = 0
        Me.ImageButton3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ImageButton3.TextIdent = ""
        Me.ImageButton3.TransparentBackground = False
        Me.ImageButton3.UnitNo = -1
        '
        'TabMenu5
        '
        Me.TabMenu5.Controls.Add(Me.grpSelectSet)
        Me.TabMenu5.Location = New System.Drawing.Point(4, 22)
        Me.TabMenu5.Name = "TabMenu5"
        Me.TabMenu5.Size = New System.Drawing.Size(1016, 702)
        Me.TabMenu5.Text = "カメラ選択"
        '
        'grpSelectSet
        '
        Me.grpSelectSet.Controls.Add(Me.cmbCameraNo)
        Me.grpSelectSet.Controls.Add(Me.lblCameraNo)
        Me.grpSelectSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpSelectSet.FrameWidth = 2
        Me.grpSelectSet.Location = New System.Drawing.Point(13, 15)
        Me.grpSelectSet.Name = "grpSelectSet"
        Me.grpSelectSet.Size = New System.Drawing.Size(341, 60)
        Me.grpSelectSet.TextIdent = ""
        Me.grpSelectSet.TitleColor = System.Drawing.Color.Black
        Me.grpSelectSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpSelectSet.TitleText = "選択設定"
        Me.grpSelectSet.TransparentBackground = False
        '
        'cmbCameraNo
        '
        Me.cmbCameraNo.DataIdent = ""
        Me.cmbCameraNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbCameraNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbCameraNo.Location = New System.Drawing.Point(177, 22)
        Me.cmbCameraNo.Name = "cmbCameraNo"
        Me.cmbCameraNo.RefreshWindow = Nothing
        Me.cmbCameraNo.Size = New System.Drawing.Size(147, 20)
        Me.cmbCameraNo.TabIndex = 2
        Me.cmbCameraNo.UnitNo = -1
        '
        'lblCameraNo
        '
        Me.lblCameraNo.DataIdent = ""
        Me.lblCameraNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCameraNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCameraNo.Location = New System.Drawing.Point(9, 26)
        Me.lblCameraNo.Name = "lblCameraNo"
        Me.lblCameraNo.PasswordChar = ChrW(0)
        Me.lblCameraNo.RefreshWindow = Nothing
        Me.lblCameraNo.Size = New System.Drawing.Size(100, 17)
        Me.lblCameraNo.StopChangeEvent = True
        Me.lblCameraNo.TabIndex = 0
        Me.lblCameraNo.Text = "カメラNo : "
        Me.lblCameraNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCameraNo.TextIdent = ""
        Me.lblCameraNo.TransparentBackground = True
        Me.lblCameraNo.UnitNo = -1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupPanel6)
        Me.TabPage5.Controls.Add(Me.grpCalib)
        Me.TabPage5.Controls.Add(Me.grpPointSet)
        Me.TabPage5.Controls.Add(Me.figSetArea)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage5.Text = "キャリブレーション"
        '
        'GroupPanel6
        '
        Me.GroupPanel6.Controls.Add(Me.rdoPoint)
        Me.GroupPanel6.Controls.Add(Me.rdoVal)
        Me.GroupPanel6.Controls.Add(Me.rdoSampling)
        Me.GroupPanel6.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel6.FrameWidth = 2
        Me.GroupPanel6.Location = New System.Drawing.Point(13, 15)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(341, 81)
        Me.GroupPanel6.TextIdent = ""
        Me.GroupPanel6.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel6.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel6.TitleText = "キャリブレーション指定方法"
        Me.GroupPanel6.TransparentBackground = False
        '
        'rdoPoint
        '
        Me.rdoPoint.Checked = True
        Me.rdoPoint.DataIdent = ""
        Me.rdoPoint.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoPoint.Location = New System.Drawing.Point(15, 23)
        Me.rdoPoint.Name = "rdoPoint"
        Me.rdoPoint.RefreshWindow = Nothing
        Me.rdoPoint.Size = New System.Drawing.Size(148, 18)
        Me.rdoPoint.TabIndex = 4
        Me.rdoPoint.TabStop = False
        Me.rdoPoint.Text = "点指定"
        Me.rdoPoint.TextIdent = ""
        Me.rdoPoint.TransparentBackground = True
        Me.rdoPoint.UnitNo = -1
        Me.rdoPoint.Value = 0
        '
        'rdoVal
        '
        Me.rdoVal.Checked = True
        Me.rdoVal.DataIdent = ""
        Me.rdoVal.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoVal.Location = New System.Drawing.Point(199, 23)
        Me.rdoVal.Name = "rdoVal"
        Me.rdoVal.RefreshWindow = Nothing
        Me.rdoVal.Size = New System.Drawing.Size(124, 18)
        Me.rdoVal.TabIndex = 29
        Me.rdoVal.TabStop = False
        Me.rdoVal.Text = "数値指定"
        Me.rdoVal.TextIdent = ""
        Me.rdoVal.TransparentBackground = True
        Me.rdoVal.UnitNo = -1
        Me.rdoVal.Value = 0
        '
        'rdoSampling
        '
        Me.rdoSampling.Checked = True
        Me.rdoSampling.DataIdent = ""
        Me.rdoSampling.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSampling.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSampling.Location = New System.Drawing.Point(15, 47)
        Me.rdoSampling.Name = "rdoSampling"
        Me.rdoSampling.RefreshWindow = Nothing
        Me.rdoSampling.Size = New System.Drawing.Size(148, 18)
        Me.rdoSampling.TabIndex = 28
        Me.rdoSampling.TabStop = False
        Me.rdoSampling.Text = "サンプリング"
        Me.rdoSampling.TextIdent = "Sampling"
        Me.rdoSampling.TransparentBackground = True
        Me.rdoSampling.UnitNo = -1
        Me.rdoSampling.Value = 0
        '
        'grpCalib
        '
        Me.grpCalib.Controls.Add(Me.lblSiya)
        Me.grpCalib.Controls.Add(Me.lblCalibFVal)
        Me.grpCalib.Controls.Add(Me.lblCalibEVal)
        Me.grpCalib.Controls.Add(Me.lblCalibDVal)
        Me.grpCalib.Controls.Add(Me.lblCalibCVal)
        Me.grpCalib.Controls.Add(Me.lblCalibBVal)
        Me.grpCalib.Controls.Add(Me.lblCalibAVal)
        Me.grpCalib.Controls.Add(Me.cmbUnitSelect)
        Me.grpCalib.Controls.Add(Me.LabelEx1)
        Me.grpCalib.Controls.Add(Me.lblF)
        Me.grpCalib.Controls.Add(Me.lblE)
        Me.grpCalib.Controls.Add(Me.lblD)
        Me.grpCalib.Controls.Add(Me.lblC)
        Me.grpCalib.Controls.Add(Me.lblB)
        Me.grpCalib.Controls.Add(Me.lblA)
        Me.grpCalib.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCalib.FrameWidth = 2
        Me.grpCalib.Location = New System.Drawing.Point(13, 390)
        Me.grpCalib.Name = "grpCalib"
        Me.grpCalib.Size = New System.Drawing.Size(341, 146)
        Me.grpCalib.TextIdent = ""
        Me.grpCalib.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCalib.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpCalib.TitleText = "キャリブレーションパラメータ"
        Me.grpCalib.TransparentBackground = False
        '
        'lblSiya
        '
        Me.lblSiya.DataIdent = ""
        Me.lblSiya.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSiya.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSiya.Location = New System.Drawing.Point(131, 114)
        Me.lblSiya.Name = "lblSiya"
        Me.lblSiya.PasswordChar = ChrW(0)
        Me.lblSiya.RefreshWindow = Nothing
        Me.lblSiya.Size = New System.Drawing.Size(192, 16)
        Me.lblSiya.StopChangeEvent = True
        Me.lblSiya.TabIndex = 38
        Me.lblSiya.Text = "0.000000"
        Me.lblSiya.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSiya.TextIdent = ""
        Me.lblSiya.TransparentBackground = True
        Me.lblSiya.UnitNo = -1
        '
        'lblCalibFVal
        '
        Me.lblCalibFVal.DataIdent = ""
        Me.lblCalibFVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCalibFVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCalibFVal.Location = New System.Drawing.Point(198, 84)
        Me.lblCalibFVal.Name = "lblCalibFVal"
        Me.lblCalibFVal.PasswordChar = ChrW(0)
        Me.lblCalibFVal.RefreshWindow = Nothing
        Me.lblCalibFVal.Size = New System.Drawing.Size(125, 19)
        Me.lblCalibFVal.StopChangeEvent = True
        Me.lblCalibFVal.TabIndex = 37
        Me.lblCalibFVal.Text = "0.000000"
        Me.lblCalibFVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCalibFVal.TextIdent = ""
        Me.lblCalibFVal.TransparentBackground = True
        Me.lblCalibFVal.UnitNo = -1
        '
        'lblCalibEVal
        '
        Me.lblCalibEVal.DataIdent = ""
        Me.lblCalibEVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCalibEVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCalibEVal.Location = New System.Drawing.Point(198, 59)
        Me.lblCalibEVal.Name = "lblCalibEVal"
        Me.lblCalibEVal.PasswordChar = ChrW(0)
        Me.lblCalibEVal.RefreshWindow = Nothing
        Me.lblCalibEVal.Size = New System.Drawing.Size(125, 19)
        Me.lblCalibEVal.StopChangeEvent = True
        Me.lblCalibEVal.TabIndex = 36
        Me.lblCalibEVal.Text = "0.000000"
        Me.lblCalibEVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCalibEVal.TextIdent = ""
        Me.lblCalibEVal.TransparentBackground = True
        Me.lblCalibEVal.UnitNo = -1
        '
        'lblCalibDVal
        '
        Me.lblCalibDVal.DataIdent = ""
        Me.lblCalibDVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCalibDVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCalibDVal.Location = New System.Drawing.Point(198, 34)
        Me.lblCalibDVal.Name = "lblCalibDVal"
        Me.lblCalibDVal.PasswordChar = ChrW(0)
        Me.lblCalibDVal.RefreshWindow = Nothing
        Me.lblCalibDVal.Size = New System.Drawing.Size(125, 19)
        Me.lblCalibDVal.StopChangeEvent = True
        Me.lblCalibDVal.TabIndex = 35
        Me.lblCalibDVal.Text = "0.000000"
        Me.lblCalibDVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCalibDVal.TextIdent = ""
        Me.lblCalibDVal.TransparentBackground = True
        Me.lblCalibDVal.UnitNo = -1
        '
        'lblCalibCVal
        '
        Me.lblCalibCVal.DataIdent = ""
        Me.lblCalibCVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCalibCVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCalibCVal.Location = New System.Drawing.Point(38, 84)
        Me.lblCalibCVal.Name = "lblCalibCVal"
        Me.lblCalibCVal.PasswordChar = ChrW(0)
        Me.lblCalibCVal.RefreshWindow = Nothing
        Me.lblCalibCVal.Size = New System.Drawing.Size(125, 19)
        Me.lblCalibCVal.StopChangeEvent = True
        Me.lblCalibCVal.TabIndex = 34
        Me.lblCalibCVal.Text = "0.000000"
        Me.lblCalibCVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCalibCVal.TextIdent = ""
        Me.lblCalibCVal.TransparentBackground = True
        Me.lblCalibCVal.UnitNo = -1
        '
        'lblCalibBVal
        '
        Me.lblCalibBVal.DataIdent = ""
        Me.lblCalibBVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCalibBVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCalibBVal.Location = New System.Drawing.Point(38, 59)
        Me.lblCalibBVal.Name = "lblCalibBVal"
        Me.lblCalibBVal.PasswordChar = ChrW(0)
        Me.lblCalibBVal.RefreshWindow = Nothing
        Me.lblCalibBVal.Size = New System.Drawing.Size(125, 19)
        Me.lblCalibBVal.StopChangeEvent = True
        Me.lblCalibBVal.TabIndex = 33
        Me.lblCalibBVal.Text = "0.000000"
        Me.lblCalibBVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCalibBVal.TextIdent = ""
        Me.lblCalibBVal.TransparentBackground = True
        Me.lblCalibBVal.UnitNo = -1
        '
        'lblCalibAVal
        '
        Me.lblCalibAVal.DataIdent = ""
        Me.lblCalibAVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCalibAVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCalibAVal.Location = New System.Drawing.Point(38, 34)
        Me.lblCalibAVal.Name = "lblCalibAVal"
        Me.lblCalibAVal.PasswordChar = ChrW(0)
        Me.lblCalibAVal.RefreshWindow = Nothing
        Me.lblCalibAVal.Size = New System.Drawing.Size(125, 19)
        Me.lblCalibAVal.StopChangeEvent = True
        Me.lblCalibAVal.TabIndex = 32
        Me.lblCalibAVal.Text = "0.000000"
        Me.lblCalibAVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCalibAVal.TextIdent = ""
        Me.lblCalibAVal.TransparentBackground = True
        Me.lblCalibAVal.UnitNo = -1
        '
        'cmbUnitSelect
        '
        Me.cmbUnitSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbUnitSelect.Location = New System.Drawing.Point(274, 110)
        Me.cmbUnitSelect.Name = "cmbUnitSelect"
        Me.cmbUnitSelect.Size = New System.Drawing.Size(50, 20)
        Me.cmbUnitSelect.TabIndex = 34
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(16, 113)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(110, 19)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 29
        Me.LabelEx1.Text = "視野 : "
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'lblF
        '
        Me.lblF.DataIdent = ""
        Me.lblF.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblF.Location = New System.Drawing.Point(176, 84)
        Me.lblF.Name = "lblF"
        Me.lblF.PasswordChar = ChrW(0)
        Me.lblF.RefreshWindow = Nothing
        Me.lblF.Size = New System.Drawing.Size(20, 19)
        Me.lblF.StopChangeEvent = True
        Me.lblF.TabIndex = 28
        Me.lblF.Text = "F:"
        Me.lblF.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblF.TextIdent = ""
        Me.lblF.TransparentBackground = True
        Me.lblF.UnitNo = -1
        '
        'lblE
        '
        Me.lblE.DataIdent = ""
        Me.lblE.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblE.Location = New System.Drawing.Point(176, 59)
        Me.lblE.Name = "lblE"
        Me.lblE.PasswordChar = ChrW(0)
        Me.lblE.RefreshWindow = Nothing
        Me.lblE.Size = New System.Drawing.Size(20, 19)
        Me.lblE.StopChangeEvent = True
        Me.lblE.TabIndex = 27
        Me.lblE.Text = "E:"
        Me.lblE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblE.TextIdent = ""
        Me.lblE.TransparentBackground = True
        Me.lblE.UnitNo = -1
        '
        'lblD
        '
        Me.lblD.DataIdent = ""
        Me.lblD.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblD.Location = New System.Drawing.Point(176, 34)
        Me.lblD.Name = "lblD"
        Me.lblD.PasswordChar = ChrW(0)
        Me.lblD.RefreshWindow = Nothing
        Me.lblD.Size = New System.Drawing.Size(20, 19)
        Me.lblD.StopChangeEvent = True
        Me.lblD.TabIndex = 26
        Me.lblD.Text = "D:"
        Me.lblD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblD.TextIdent = ""
        Me.lblD.TransparentBackground = True
        Me.lblD.UnitNo = -1
        '
        'lblC
        '
        Me.lblC.DataIdent = ""
        Me.lblC.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblC.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblC.Location = New System.Drawing.Point(16, 84)
        Me.lblC.Name = "lblC"
        Me.lblC.PasswordChar = ChrW(0)
        Me.lblC.RefreshWindow = Nothing
        Me.lblC.Size = New System.Drawing.Size(29, 19)
        Me.lblC.StopChangeEvent = True
        Me.lblC.TabIndex = 25
        Me.lblC.Text = "C:"
        Me.lblC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblC.TextIdent = ""
        Me.lblC.TransparentBackground = True
        Me.lblC.UnitNo = -1
        '
        'lblB
        '
        Me.lblB.DataIdent = ""
        Me.lblB.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblB.Location = New System.Drawing.Point(16, 59)
        Me.lblB.Name = "lblB"
        Me.lblB.PasswordChar = ChrW(0)
        Me.lblB.RefreshWindow = Nothing
        Me.lblB.Size = New System.Drawing.Size(29, 19)
        Me.lblB.StopChangeEvent = True
        Me.lblB.TabIndex = 24
        Me.lblB.Text = "B:"
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblB.TextIdent = ""
        Me.lblB.TransparentBackground = True
        Me.lblB.UnitNo = -1
        '
        'lblA
        '
        Me.lblA.DataIdent = ""
        Me.lblA.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblA.Location = New System.Drawing.Point(16, 34)
        Me.lblA.Name = "lblA"
        Me.lblA.PasswordChar = ChrW(0)
        Me.lblA.RefreshWindow = Nothing
        Me.lblA.Size = New System.Drawing.Size(29, 19)
        Me.lblA.StopChangeEvent = True
        Me.lblA.TabIndex = 23
        Me.lblA.Text = "A:"
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblA.TextIdent = ""
        Me.lblA.TransparentBackground = True
        Me.lblA.UnitNo = -1
        '
        'grpPointSet
        '
        Me.grpPointSet.Controls.Add(Me.lstPointSet)
        Me.grpPointSet.Controls.Add(Me.btnRegion)
        Me.grpPointSet.Controls.Add(Me.btnSampling)
        Me.grpPointSet.Controls.Add(Me.btnModel)
        Me.grpPointSet.Controls.Add(Me.cmbOriginPoint)
        Me.grpPointSet.Controls.Add(Me.cmbPoint)
        Me.grpPointSet.Controls.Add(Me.btnEdit)
        Me.grpPointSet.Controls.Add(Me.btnMakeCalib)
        Me.grpPointSet.Controls.Add(Me.btnDelete)
        Me.grpPointSet.Controls.Add(Me.numBai)
        Me.grpPointSet.Controls.Add(Me.lblBai)
        Me.grpPointSet.Controls.Add(Me.lblOriginPoint)
        Me.grpPointSet.Controls.Add(Me.lblPintMemo)
        Me.grpPointSet.Controls.Add(Me.lblPoint)
        Me.grpPointSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPointSet.FrameWidth = 2
        Me.grpPointSet.Location = New System.Drawing.Point(13, 93)
        Me.grpPointSet.Name = "grpPointSet"
        Me.grpPointSet.Size = New System.Drawing.Size(341, 298)
        Me.grpPointSet.TextIdent = ""
        Me.grpPointSet.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpPointSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPointSet.TitleText = "点指定"
        Me.grpPointSet.TransparentBackground = False
        '
        'lstPointSet
        '
        Me.lstPointSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstPointSet.Location = New System.Drawing.Point(8, 23)
        Me.lstPointSet.Name = "lstPointSet"
        Me.lstPointSet.Size = New System.Drawing.Size(323, 130)
        Me.lstPointSet.TabIndex = 30
        Me.lstPointSet.View = System.Windows.Forms.View.Details
        '
        'btnRegion
        '
        Me.btnRegion.BorderColor = System.Drawing.Color.Empty
        Me.btnRegion.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnRegion.DataIdent = ""
        Me.btnRegion.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnRegion.DropDownMenu = Nothing
        Me.btnRegion.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnRegion.Icon = Nothing
        Me.btnRegion.IconDisabled = Nothing
        Me.btnRegion.ImageDisabled = Nothing
        Me.btnRegion.ImageEnabledOFF = Nothing
        Me.btnRegion.ImageEnabledON = Nothing
        Me.btnRegion.Location = New System.Drawing.Point(123, 159)
        Me.btnRegion.Name = "btnRegion"
        Me.btnRegion.RefreshWindow = Nothing
        Me.btnRegion.Size = New System.Drawing.Size(109, 40)
        Me.btnRegion.StopChangeEvent = True
        Me.btnRegion.TabIndex = 38
        Me.btnRegion.Text = "サーチ領域"
        Me.btnRegion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRegion.TextIdent = "btnRegion"
        Me.btnRegion.TransparentBackground = False
        Me.btnRegion.UnitNo = -1
        Me.btnRegion.Visible = False
        '
        'btnSampling
        '
        Me.btnSampling.BorderColor = System.Drawing.Color.Empty
        Me.btnSampling.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSampling.DataIdent = ""
        Me.btnSampling.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSampling.DropDownMenu = Nothing
        Me.btnSampling.Enabled = False
        Me.btnSampling.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnSampling.Icon = Nothing
        Me.btnSampling.IconDisabled = Nothing
        Me.btnSampling.ImageDisabled = Nothing
        Me.btnSampling.ImageEnabledOFF = Nothing
        Me.btnSampling.ImageEnabledON = Nothing
        Me.btnSampling.Location = New System.Drawing.Point(9, 205)
        Me.btnSampling.Name = "btnSampling"
        Me.btnSampling.RefreshWindow = Nothing
        Me.btnSampling.Size = New System.Drawing.Size(222, 40)
        Me.btnSampling.StopChangeEvent = True
        Me.btnSampling.TabIndex = 37
        Me.btnSampling.Text = "サンプリング計測"
        Me.btnSampling.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSampling.TextIdent = "btnSampling"
        Me.btnSampling.TransparentBackground = False
        Me.btnSampling.UnitNo = -1
        Me.btnSampling.Visible = False
        '
        'btnModel
        '
        Me.btnModel.BorderColor = System.Drawing.Color.Empty
        Me.btnModel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnModel.DataIdent = ""
        Me.btnModel.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnModel.DropDownMenu = Nothing
        Me.btnModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnModel.Icon = Nothing
        Me.btnModel.IconDisabled = Nothing
        Me.btnModel.ImageDisabled = Nothing
        Me.btnModel.ImageEnabledOFF = Nothing
        Me.btnModel.ImageEnabledON = Nothing
        Me.btnModel.Location = New System.Drawing.Point(8, 159)
        Me.btnModel.Name = "btnModel"
        Me.btnModel.RefreshWindow = Nothing
        Me.btnModel.Size = New System.Drawing.Size(109, 40)
        Me.btnModel.StopChangeEvent = True
        Me.btnModel.TabIndex = 36
        Me.btnModel.Text = "モデル登録"
        Me.btnModel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnModel.TextIdent = "btnModel"
        Me.btnModel.TransparentBackground = False
        Me.btnModel.UnitNo = -1
        Me.btnModel.Visible = False
        '
        'cmbOriginPoint
        '
        Me.cmbOriginPoint.DataIdent = ""
        Me.cmbOriginPoint.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbOriginPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbOriginPoint.Location = New System.Drawing.Point(131, 73)
        Me.cmbOriginPoint.Name = "cmbOriginPoint"
        Me.cmbOriginPoint.RefreshWindow = Nothing
        Me.cmbOriginPoint.Size = New System.Drawing.Size(100, 20)
        Me.cmbOriginPoint.TabIndex = 35
        Me.cmbOriginPoint.UnitNo = -1
        '
        'cmbPoint
        '
        Me.cmbPoint.DataIdent = ""
        Me.cmbPoint.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbPoint.Location = New System.Drawing.Point(131, 38)
        Me.cmbPoint.Name = "cmbPoint"
        Me.cmbPoint.RefreshWindow = Nothing
        Me.cmbPoint.Size = New System.Drawing.Size(100, 20)
        Me.cmbPoint.TabIndex = 34
        Me.cmbPoint.UnitNo = -1
        '
        'btnEdit
        '
        Me.btnEdit.BorderColor = System.Drawing.Color.Empty
        Me.btnEdit.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnEdit.DataIdent = ""
        Me.btnEdit.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEdit.DropDownMenu = Nothing
        Me.btnEdit.Enabled = False
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEdit.Icon = Nothing
        Me.btnEdit.IconDisabled = Nothing
        Me.btnEdit.ImageDisabled = Nothing
        Me.btnEdit.ImageEnabledOFF = Nothing
        Me.btnEdit.ImageEnabledON = Nothing
        Me.btnEdit.Location = New System.Drawing.Point(257, 160)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RefreshWindow = Nothing
        Me.btnEdit.Size = New System.Drawing.Size(74, 40)
        Me.btnEdit.StopChangeEvent = True
        Me.btnEdit.TabIndex = 33
        Me.btnEdit.Text = "編集"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEdit.TextIdent = ""
        Me.btnEdit.TransparentBackground = False
        Me.btnEdit.UnitNo = -1
        '
        'btnMakeCalib
        '
        Me.btnMakeCalib.BorderColor = System.Drawing.Color.Empty
        Me.btnMakeCalib.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMakeCalib.DataIdent = ""
        Me.btnMakeCalib.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMakeCalib.DropDownMenu = Nothing
        Me.btnMakeCalib.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMakeCalib.Icon = Nothing
        Me.btnMakeCalib.IconDisabled = Nothing
        Me.btnMakeCalib.ImageDisabled = Nothing
        Me.btnMakeCalib.ImageEnabledOFF = Nothing
        Me.btnMakeCalib.ImageEnabledON = Nothing
        Me.btnMakeCalib.Location = New System.Drawing.Point(9, 251)
        Me.btnMakeCalib.Name = "btnMakeCalib"
        Me.btnMakeCalib.RefreshWindow = Nothing
        Me.btnMakeCalib.Size = New System.Drawing.Size(323, 40)
        Me.btnMakeCalib.StopChangeEvent = True
        Me.btnMakeCalib.TabIndex = 32
        Me.btnMakeCalib.Text = "キャリブレーションパラメータを作成"
        Me.btnMakeCalib.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMakeCalib.TextIdent = ""
        Me.btnMakeCalib.TransparentBackground = False
        Me.btnMakeCalib.UnitNo = -1
        '
        'btnDelete
        '
        Me.btnDelete.BorderColor = System.Drawing.Color.Empty
        Me.btnDelete.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDelete.DataIdent = ""
        Me.btnDelete.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDelete.DropDownMenu = Nothing
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDelete.Icon = Nothing
        Me.btnDelete.IconDisabled = Nothing
        Me.btnDelete.ImageDisabled = Nothing
        Me.btnDelete.ImageEnabledOFF = Nothing
        Me.btnDelete.ImageEnabledON = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(257, 206)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RefreshWindow = Nothing
        Me.btnDelete.Size = New System.Drawing.Size(74, 39)
        Me.btnDelete.StopChangeEvent = True
        Me.btnDelete.TabIndex = 31
        Me.btnDelete.Text = "削除"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.TextIdent = ""
        Me.btnDelete.TransparentBackground = False
        Me.btnDelete.UnitNo = -1
        '
        'numBai
        '
        Me.numBai.BackColor = System.Drawing.SystemColors.Window
        Me.numBai.DataIdent = ""
        Me.numBai.DataType = FZ_CustomControl.DATATYPE.None
        Me.numBai.DecimalDigits = 5
        Me.numBai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numBai.Location = New System.Drawing.Point(131, 111)
        Me.numBai.MaxValue = 9.99999
        Me.numBai.Measurement = 1.0
        Me.numBai.MinValue = 0.00001
        Me.numBai.Name = "numBai"
        Me.numBai.RefreshWindow = Nothing
        Me.numBai.Size = New System.Drawing.Size(100, 20)
        Me.numBai.StopChangeEvent = True
        Me.numBai.TabIndex = 29
        Me.numBai.TextIdent = ""
        Me.numBai.TransparentBackground = False
        Me.numBai.UnitNo = -1
        Me.numBai.Value = 1.0
        '
        'lblBai
        '
        Me.lblBai.DataIdent = ""
        Me.lblBai.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblBai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBai.Location = New System.Drawing.Point(17, 113)
        Me.lblBai.Name = "lblBai"
        Me.lblBai.PasswordChar = ChrW(0)
        Me.lblBai.RefreshWindow = Nothing
        Me.lblBai.Size = New System.Drawing.Size(108, 16)
        Me.lblBai.StopChangeEvent = True
        Me.lblBai.TabIndex = 25
        Me.lblBai.Text = "倍率："
        Me.lblBai.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblBai.TextIdent = ""
        Me.lblBai.TransparentBackground = True
        Me.lblBai.UnitNo = -1
        '
        'lblOriginPoint
        '
        Me.lblOriginPoint.DataIdent = ""
        Me.lblOriginPoint.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOriginPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOriginPoint.Location = New System.Drawing.Point(17, 77)
        Me.lblOriginPoint.Name = "lblOriginPoint"
        Me.lblOriginPoint.PasswordChar = ChrW(0)
        Me.lblOriginPoint.RefreshWindow = Nothing
        Me.lblOriginPoint.Size = New System.Drawing.Size(108, 16)
        Me.lblOriginPoint.StopChangeEvent = True
        Me.lblOriginPoint.TabIndex = 24
        Me.lblOriginPoint.Text = "原点座標："
        Me.lblOriginPoint.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOriginPoint.TextIdent = ""
        Me.lblOriginPoint.TransparentBackground = True
        Me.lblOriginPoint.UnitNo = -1
        '
        'lblPintMemo
        '
        Me.lblPintMemo.DataIdent = ""
        Me.lblPintMemo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPintMemo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPintMemo.Location = New System.Drawing.Point(8, 168)
        Me.lblPintMemo.Name = "lblPintMemo"
        Me.lblPintMemo.PasswordChar = ChrW(0)
        Me.lblPintMemo.RefreshWindow = Nothing
        Me.lblPintMemo.Size = New System.Drawing.Size(253, 16)
        Me.lblPintMemo.StopChangeEvent = True
        Me.lblPintMemo.TabIndex = 23
        Me.lblPintMemo.Text = "画像をクリックすると点が追加されます"
        Me.lblPintMemo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPintMemo.TextIdent = "PointClickMes"
        Me.lblPintMemo.TransparentBackground = True
        Me.lblPintMemo.UnitNo = -1
        '
        'lblPoint
        '
        Me.lblPoint.DataIdent = ""
        Me.lblPoint.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPoint.Location = New System.Drawing.Point(17, 42)
        Me.lblPoint.Name = "lblPoint"
        Me.lblPoint.PasswordChar = ChrW(0)
        Me.lblPoint.RefreshWindow = Nothing
        Me.lblPoint.Size = New System.Drawing.Size(108, 16)
        Me.lblPoint.StopChangeEvent = True
        Me.lblPoint.TabIndex = 23
        Me.lblPoint.Text = "座標系："
        Me.lblPoint.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPoint.TextIdent = ""
        Me.lblPoint.TransparentBackground = True
        Me.lblPoint.UnitNo = -1
        '
        'figSetArea
        '
        Me.figSetArea.CautionMessage = "図形登録してください。"
        Me.figSetArea.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figSetArea.CircleMode = 0
        Me.figSetArea.DataIdent = ""
        Me.figSetArea.DataIdentNum_Figure = 0
        Me.figSetArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figSetArea.DeleteDisable = True
        Me.figSetArea.FigureKind = 0
        Me.figSetArea.FigureMax = 1
        Me.figSetArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figSetArea.ImageWindow = Me.imgMain
        Me.figSetArea.LineArrowMode = False
        Me.figSetArea.Location = New System.Drawing.Point(24, 44)
        Me.figSetArea.Name = "figSetArea"
        Me.figSetArea.NotOnlyFigureEnabled = False
        Me.figSetArea.OrNotEnabled = False
        Me.figSetArea.RefreshWindow = Nothing
        Me.figSetArea.SelectedIndex = 0
        Me.figSetArea.Size = New System.Drawing.Size(320, 420)
        Me.figSetArea.StopChangeEvent = False
        Me.figSetArea.TabIndex = 5
        Me.figSetArea.Text = "FigureSetControl2"
        Me.figSetArea.TextIdent = ""
        Me.figSetArea.TransparentBackground = True
        Me.figSetArea.UnitNo = -1
        '
        'imgMain
        '
        Me.imgMain.BackColor = System.Drawing.Color.Black
        Me.imgMain.DrawColor = System.Drawing.Color.Green
        Me.imgMain.DrawWidth = 2
        Me.imgMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = 2UI
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = 1.0
        Me.imgMain.Name = "imgMain"
        Me.imgMain.origin = New System.Drawing.Point(0, 0)
        Me.imgMain.Size = New System.Drawing.Size(640, 480)
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 11
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100.0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lbcLineBright)
        Me.TabPage1.Controls.Add(Me.ctrlCameraSettingIEEE1394)
        Me.TabPage1.Controls.Add(Me.imgMain)
        Me.TabPage1.Controls.Add(Me.zoomMain)
        Me.TabPage1.Controls.Add(Me.btnHelp)
        Me.TabPage1.Controls.Add(Me.btnCancel)
        Me.TabPage1.Controls.Add(Me.btnOK)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage1.Tag = ""
        Me.TabPage1.Text = "カメラ設定 "
        '
        'lbcLineBright
        '
        Me.lbcLineBright.Location = New System.Drawing.Point(13, 365)
        Me.lbcLineBright.Name = "lbcLineBright"
        Me.lbcLineBright.Size = New System.Drawing.Size(341, 110)
        Me.lbcLineBright.TabIndex = 45
        '
        'ctrlCameraSettingIEEE1394
        '
        Me.ctrlCameraSettingIEEE1394.Location = New System.Drawing.Point(13, 15)
        Me.ctrlCameraSettingIEEE1394.Name = "ctrlCameraSettingIEEE1394"
        Me.ctrlCameraSettingIEEE1394.Size = New System.Drawing.Size(343, 344)
        Me.ctrlCameraSettingIEEE1394.TabIndex = 44
        '
        'zoomMain
        '
        Me.zoomMain.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
        Me.zoomMain.DataIdent = ""
        Me.zoomMain.DataType = FZ_CustomControl.DATATYPE.None
        Me.zoomMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.zoomMain.ImageWindow = Me.imgMain
        Me.zoomMain.Location = New System.Drawing.Point(373, 505)
        Me.zoomMain.Name = "zoomMain"
        Me.zoomMain.RefreshWindow = Nothing
        Me.zoomMain.Size = New System.Drawing.Size(290, 130)
        Me.zoomMain.StopChangeEvent = True
        Me.zoomMain.TabIndex = 43
        Me.zoomMain.TextIdent = ""
        Me.zoomMain.TransparentBackground = True
        Me.zoomMain.UnitNo = -1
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
        Me.btnHelp.Location = New System.Drawing.Point(3, 658)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RefreshWindow = Nothing
        Me.btnHelp.Size = New System.Drawing.Size(80, 40)
        Me.btnHelp.StopChangeEvent = True
        Me.btnHelp.TabIndex = 40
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
        Me.btnCancel.Location = New System.Drawing.Point(287, 658)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 42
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
        Me.btnOK.Location = New System.Drawing.Point(201, 658)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 41
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = ""
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.TabPage1)
        Me.tcNormal.Controls.Add(Me.TabPage5)
        Me.tcNormal.Controls.Add(Me.TabMenu5)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Location = New System.Drawing.Point(0, -2)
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
        Me.TabMenu5.ResumeLayout(False)
        Me.grpSelectSet.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.grpCalib.ResumeLayout(False)
        Me.grpPointSet.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tcNormal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents ImageButton1 As FZ_CustomControl.ImageButton
    Friend WithEvents ImageButton2 As FZ_CustomControl.ImageButton
    Friend WithEvents ImageButton3 As FZ_CustomControl.ImageButton
    Friend WithEvents tmrWhiteBalance As System.Windows.Forms.Timer
    Friend WithEvents TimerCamParaCheck As System.Windows.Forms.Timer
    Friend WithEvents TabMenu5 As System.Windows.Forms.TabPage
    Friend WithEvents grpSelectSet As FZ_CustomControl.GroupPanel
    Friend WithEvents cmbCameraNo As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblCameraNo As FZ_CustomControl.LabelEx
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents grpCalib As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSiya As FZ_CustomControl.LabelEx
    Friend WithEvents lblCalibFVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblCalibEVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblCalibDVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblCalibCVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblCalibBVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblCalibAVal As FZ_CustomControl.LabelEx
    Friend WithEvents cmbUnitSelect As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblF As FZ_CustomControl.LabelEx
    Friend WithEvents lblE As FZ_CustomControl.LabelEx
    Friend WithEvents lblD As FZ_CustomControl.LabelEx
    Friend WithEvents lblC As FZ_CustomControl.LabelEx
    Friend WithEvents lblB As FZ_CustomControl.LabelEx
    Friend WithEvents lblA As FZ_CustomControl.LabelEx
    Friend WithEvents grpPointSet As FZ_CustomControl.GroupPanel
    Friend WithEvents btnRegion As FZ_CustomControl.ImageButton
    Friend WithEvents btnSampling As FZ_CustomControl.ImageButton
    Friend WithEvents btnModel As FZ_CustomControl.ImageButton
    Friend WithEvents lstPointSet As System.Windows.Forms.ListView
    Friend WithEvents cmbOriginPoint As FZ_CustomControl.ComboBoxEx
    Friend WithEvents cmbPoint As FZ_CustomControl.ComboBoxEx
    Friend WithEvents btnEdit As FZ_CustomControl.ImageButton
    Friend WithEvents btnMakeCalib As FZ_CustomControl.ImageButton
    Friend WithEvents btnDelete As FZ_CustomControl.ImageButton
    Friend WithEvents numBai As FZ_CustomControl.NumericBox
    Friend WithEvents lblBai As FZ_CustomControl.LabelEx
    Friend WithEvents lblOriginPoint As FZ_CustomControl.LabelEx
    Friend WithEvents lblPintMemo As FZ_CustomControl.LabelEx
    Friend WithEvents lblPoint As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel6 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoVal As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoPoint As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoSampling As FZ_CustomControl.RadioButtonEx
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents figSetArea As FZ_CustomControl.FigureSetControl
    Friend WithEvents ctrlCameraSettingIEEE1394 As CameraImageSupport.CameraSettingControlIEEE1394
    Friend WithEvents lbcLineBright As CameraImageSupport.LineBrightControl
End Class
