<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartupForm))
        Me.pnlScene = New FZ_CustomControl.GroupPanel
        Me.chkSelectScene = New System.Windows.Forms.CheckBox
        Me.cmbScene = New FZ_CustomControl.ComboBoxEx
        Me.cmbSceneGroup = New FZ_CustomControl.ComboBoxEx
        Me.lblScene = New FZ_CustomControl.LabelEx
        Me.lblSceneGroup = New FZ_CustomControl.LabelEx
        Me.pnlScreen = New FZ_CustomControl.GroupPanel
        Me.rdoOperation = New System.Windows.Forms.RadioButton
        Me.rdoRegulation = New System.Windows.Forms.RadioButton
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.pnlManager = New FZ_CustomControl.GroupPanel
        Me.rdoManagerClose = New System.Windows.Forms.RadioButton
        Me.rdoManagerOpen = New System.Windows.Forms.RadioButton
        Me.pnlOperationPriority = New FZ_CustomControl.GroupPanel
        Me.rdoMenuOperationPriority = New System.Windows.Forms.RadioButton
        Me.rdoMeasureResultPriority = New System.Windows.Forms.RadioButton
        Me.pnlMeasureInit = New FZ_CustomControl.GroupPanel
        Me.rdoMeasureDrawingPriority = New System.Windows.Forms.RadioButton
        Me.rdoMeasureTriggerPriority = New System.Windows.Forms.RadioButton
        Me.pnlCommunicationModule = New FZ_CustomControl.GroupPanel
        Me.cmbModuleParallel = New FZ_CustomControl.ComboBoxEx
        Me.cmbModuleEther = New FZ_CustomControl.ComboBoxEx
        Me.cmbModuleSerial = New FZ_CustomControl.ComboBoxEx
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.pnlScene.SuspendLayout()
        Me.pnlScreen.SuspendLayout()
        Me.pnlManager.SuspendLayout()
        Me.pnlOperationPriority.SuspendLayout()
        Me.pnlMeasureInit.SuspendLayout()
        Me.pnlCommunicationModule.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlScene
        '
        Me.pnlScene.Controls.Add(Me.chkSelectScene)
        Me.pnlScene.Controls.Add(Me.cmbScene)
        Me.pnlScene.Controls.Add(Me.cmbSceneGroup)
        Me.pnlScene.Controls.Add(Me.lblScene)
        Me.pnlScene.Controls.Add(Me.lblSceneGroup)
        Me.pnlScene.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlScene.FrameWidth = 2
        Me.pnlScene.Location = New System.Drawing.Point(20, 12)
        Me.pnlScene.Name = "pnlScene"
        Me.pnlScene.Size = New System.Drawing.Size(458, 130)
        Me.pnlScene.TextIdent = ""
        Me.pnlScene.TitleColor = System.Drawing.Color.Black
        Me.pnlScene.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlScene.TitleText = "Scene"
        Me.pnlScene.TransparentBackground = False
        '
        'chkSelectScene
        '
        Me.chkSelectScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSelectScene.Location = New System.Drawing.Point(14, 29)
        Me.chkSelectScene.Name = "chkSelectScene"
        Me.chkSelectScene.Size = New System.Drawing.Size(374, 20)
        Me.chkSelectScene.TabIndex = 4
        Me.chkSelectScene.Text = "CheckBox1"
        '
        'cmbScene
        '
        Me.cmbScene.DataIdent = ""
        Me.cmbScene.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbScene.Location = New System.Drawing.Point(167, 86)
        Me.cmbScene.Name = "cmbScene"
        Me.cmbScene.RefreshWindow = Nothing
        Me.cmbScene.Size = New System.Drawing.Size(280, 20)
        Me.cmbScene.TabIndex = 3
        Me.cmbScene.UnitNo = -1
        '
        'cmbSceneGroup
        '
        Me.cmbSceneGroup.DataIdent = ""
        Me.cmbSceneGroup.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbSceneGroup.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbSceneGroup.Location = New System.Drawing.Point(167, 56)
        Me.cmbSceneGroup.Name = "cmbSceneGroup"
        Me.cmbSceneGroup.RefreshWindow = Nothing
        Me.cmbSceneGroup.Size = New System.Drawing.Size(280, 20)
        Me.cmbSceneGroup.TabIndex = 2
        Me.cmbSceneGroup.UnitNo = -1
        '
        'lblScene
        '
        Me.lblScene.DataIdent = ""
        Me.lblScene.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblScene.Location = New System.Drawing.Point(20, 89)
        Me.lblScene.Name = "lblScene"
        Me.lblScene.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblScene.RefreshWindow = Nothing
        Me.lblScene.Size = New System.Drawing.Size(150, 20)
        Me.lblScene.StopChangeEvent = True
        Me.lblScene.TabIndex = 1
        Me.lblScene.Text = "Scene"
        Me.lblScene.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblScene.TextIdent = ""
        Me.lblScene.TransparentBackground = True
        Me.lblScene.UnitNo = -1
        '
        'lblSceneGroup
        '
        Me.lblSceneGroup.DataIdent = ""
        Me.lblSceneGroup.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSceneGroup.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSceneGroup.Location = New System.Drawing.Point(20, 59)
        Me.lblSceneGroup.Name = "lblSceneGroup"
        Me.lblSceneGroup.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSceneGroup.RefreshWindow = Nothing
        Me.lblSceneGroup.Size = New System.Drawing.Size(150, 20)
        Me.lblSceneGroup.StopChangeEvent = True
        Me.lblSceneGroup.TabIndex = 0
        Me.lblSceneGroup.Text = "Scene Group"
        Me.lblSceneGroup.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSceneGroup.TextIdent = ""
        Me.lblSceneGroup.TransparentBackground = True
        Me.lblSceneGroup.UnitNo = -1
        '
        'pnlScreen
        '
        Me.pnlScreen.Controls.Add(Me.rdoOperation)
        Me.pnlScreen.Controls.Add(Me.rdoRegulation)
        Me.pnlScreen.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlScreen.FrameWidth = 2
        Me.pnlScreen.Location = New System.Drawing.Point(20, 148)
        Me.pnlScreen.Name = "pnlScreen"
        Me.pnlScreen.Size = New System.Drawing.Size(458, 80)
        Me.pnlScreen.TextIdent = ""
        Me.pnlScreen.TitleColor = System.Drawing.Color.Black
        Me.pnlScreen.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlScreen.TitleText = "Screen"
        Me.pnlScreen.TransparentBackground = False
        '
        'rdoOperation
        '
        Me.rdoOperation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoOperation.Location = New System.Drawing.Point(20, 50)
        Me.rdoOperation.Name = "rdoOperation"
        Me.rdoOperation.Size = New System.Drawing.Size(250, 21)
        Me.rdoOperation.TabIndex = 1
        Me.rdoOperation.TabStop = False
        Me.rdoOperation.Text = "Operation"
        '
        'rdoRegulation
        '
        Me.rdoRegulation.Checked = True
        Me.rdoRegulation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoRegulation.Location = New System.Drawing.Point(20, 25)
        Me.rdoRegulation.Name = "rdoRegulation"
        Me.rdoRegulation.Size = New System.Drawing.Size(250, 21)
        Me.rdoRegulation.TabIndex = 0
        Me.rdoRegulation.Text = "Regulation"
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.BorderColor = System.Drawing.Color.Empty
        Me.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnHelp.DataIdent = ""
        Me.btnHelp.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnHelp.DropDownMenu = Nothing
        Me.btnHelp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnHelp.Icon = Nothing
        Me.btnHelp.IconDisabled = Nothing
        Me.btnHelp.ImageDisabled = CType(resources.GetObject("btnHelp.ImageDisabled"), System.Drawing.Image)
        Me.btnHelp.ImageEnabledOFF = CType(resources.GetObject("btnHelp.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnHelp.ImageEnabledON = CType(resources.GetObject("btnHelp.ImageEnabledON"), System.Drawing.Image)
        Me.btnHelp.Location = New System.Drawing.Point(20, 657)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RefreshWindow = Nothing
        Me.btnHelp.Size = New System.Drawing.Size(80, 40)
        Me.btnHelp.StopChangeEvent = True
        Me.btnHelp.TabIndex = 7
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHelp.TextIdent = ""
        Me.btnHelp.TransparentBackground = False
        Me.btnHelp.UnitNo = -1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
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
        Me.btnCancel.Location = New System.Drawing.Point(408, 657)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = ""
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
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
        Me.btnOK.Location = New System.Drawing.Point(318, 657)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = ""
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'pnlManager
        '
        Me.pnlManager.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlManager.Controls.Add(Me.rdoManagerClose)
        Me.pnlManager.Controls.Add(Me.rdoManagerOpen)
        Me.pnlManager.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlManager.FrameWidth = 2
        Me.pnlManager.Location = New System.Drawing.Point(20, 239)
        Me.pnlManager.Name = "pnlManager"
        Me.pnlManager.Size = New System.Drawing.Size(458, 80)
        Me.pnlManager.TextIdent = ""
        Me.pnlManager.TitleColor = System.Drawing.Color.Black
        Me.pnlManager.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlManager.TitleText = "Measure Manager Bar"
        Me.pnlManager.TransparentBackground = False
        '
        'rdoManagerClose
        '
        Me.rdoManagerClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoManagerClose.Location = New System.Drawing.Point(20, 50)
        Me.rdoManagerClose.Name = "rdoManagerClose"
        Me.rdoManagerClose.Size = New System.Drawing.Size(250, 21)
        Me.rdoManagerClose.TabIndex = 1
        Me.rdoManagerClose.TabStop = False
        Me.rdoManagerClose.Text = "Close"
        '
        'rdoManagerOpen
        '
        Me.rdoManagerOpen.Checked = True
        Me.rdoManagerOpen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoManagerOpen.Location = New System.Drawing.Point(20, 25)
        Me.rdoManagerOpen.Name = "rdoManagerOpen"
        Me.rdoManagerOpen.Size = New System.Drawing.Size(250, 21)
        Me.rdoManagerOpen.TabIndex = 0
        Me.rdoManagerOpen.Text = "Open"
        '
        'pnlOperationPriority
        '
        Me.pnlOperationPriority.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlOperationPriority.Controls.Add(Me.rdoMenuOperationPriority)
        Me.pnlOperationPriority.Controls.Add(Me.rdoMeasureResultPriority)
        Me.pnlOperationPriority.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlOperationPriority.FrameWidth = 2
        Me.pnlOperationPriority.Location = New System.Drawing.Point(20, 330)
        Me.pnlOperationPriority.Name = "pnlOperationPriority"
        Me.pnlOperationPriority.Size = New System.Drawing.Size(458, 80)
        Me.pnlOperationPriority.TextIdent = ""
        Me.pnlOperationPriority.TitleColor = System.Drawing.Color.Black
        Me.pnlOperationPriority.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlOperationPriority.TitleText = "Operation Priority"
        Me.pnlOperationPriority.TransparentBackground = False
        '
        'rdoMenuOperationPriority
        '
        Me.rdoMenuOperationPriority.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMenuOperationPriority.Location = New System.Drawing.Point(20, 52)
        Me.rdoMenuOperationPriority.Name = "rdoMenuOperationPriority"
        Me.rdoMenuOperationPriority.Size = New System.Drawing.Size(250, 21)
        Me.rdoMenuOperationPriority.TabIndex = 1
        Me.rdoMenuOperationPriority.TabStop = False
        Me.rdoMenuOperationPriority.Text = "Menu operation priority"
        '
        'rdoMeasureResultPriority
        '
        Me.rdoMeasureResultPriority.Checked = True
        Me.rdoMeasureResultPriority.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMeasureResultPriority.Location = New System.Drawing.Point(20, 25)
        Me.rdoMeasureResultPriority.Name = "rdoMeasureResultPriority"
        Me.rdoMeasureResultPriority.Size = New System.Drawing.Size(250, 21)
        Me.rdoMeasureResultPriority.TabIndex = 0
        Me.rdoMeasureResultPriority.Text = "Measure result priority"
        '
        'pnlMeasureInit
        '
        Me.pnlMeasureInit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMeasureInit.Controls.Add(Me.rdoMeasureDrawingPriority)
        Me.pnlMeasureInit.Controls.Add(Me.rdoMeasureTriggerPriority)
        Me.pnlMeasureInit.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlMeasureInit.FrameWidth = 2
        Me.pnlMeasureInit.Location = New System.Drawing.Point(20, 421)
        Me.pnlMeasureInit.Name = "pnlMeasureInit"
        Me.pnlMeasureInit.Size = New System.Drawing.Size(458, 80)
        Me.pnlMeasureInit.TextIdent = ""
        Me.pnlMeasureInit.TitleColor = System.Drawing.Color.Black
        Me.pnlMeasureInit.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlMeasureInit.TitleText = "Measure Init Priority"
        Me.pnlMeasureInit.TransparentBackground = False
        '
        'rdoMeasureDrawingPriority
        '
        Me.rdoMeasureDrawingPriority.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMeasureDrawingPriority.Location = New System.Drawing.Point(20, 52)
        Me.rdoMeasureDrawingPriority.Name = "rdoMeasureDrawingPriority"
        Me.rdoMeasureDrawingPriority.Size = New System.Drawing.Size(427, 21)
        Me.rdoMeasureDrawingPriority.TabIndex = 1
        Me.rdoMeasureDrawingPriority.TabStop = False
        Me.rdoMeasureDrawingPriority.Text = "Processing of re-drawing on screen priority"
        '
        'rdoMeasureTriggerPriority
        '
        Me.rdoMeasureTriggerPriority.Checked = True
        Me.rdoMeasureTriggerPriority.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMeasureTriggerPriority.Location = New System.Drawing.Point(20, 25)
        Me.rdoMeasureTriggerPriority.Name = "rdoMeasureTriggerPriority"
        Me.rdoMeasureTriggerPriority.Size = New System.Drawing.Size(427, 21)
        Me.rdoMeasureTriggerPriority.TabIndex = 0
        Me.rdoMeasureTriggerPriority.Text = "Measure trigger priority"
        '
        'pnlCommunicationModule
        '
        Me.pnlCommunicationModule.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlCommunicationModule.Controls.Add(Me.cmbModuleParallel)
        Me.pnlCommunicationModule.Controls.Add(Me.cmbModuleEther)
        Me.pnlCommunicationModule.Controls.Add(Me.cmbModuleSerial)
        Me.pnlCommunicationModule.Controls.Add(Me.LabelEx3)
        Me.pnlCommunicationModule.Controls.Add(Me.LabelEx2)
        Me.pnlCommunicationModule.Controls.Add(Me.LabelEx1)
        Me.pnlCommunicationModule.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlCommunicationModule.FrameWidth = 2
        Me.pnlCommunicationModule.Location = New System.Drawing.Point(20, 516)
        Me.pnlCommunicationModule.Name = "pnlCommunicationModule"
        Me.pnlCommunicationModule.Size = New System.Drawing.Size(458, 123)
        Me.pnlCommunicationModule.TextIdent = "StartupCommModuleTitle"
        Me.pnlCommunicationModule.TitleColor = System.Drawing.Color.Black
        Me.pnlCommunicationModule.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlCommunicationModule.TitleText = "Communication Module"
        Me.pnlCommunicationModule.TransparentBackground = False
        '
        'cmbModuleParallel
        '
        Me.cmbModuleParallel.DataIdent = ""
        Me.cmbModuleParallel.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbModuleParallel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbModuleParallel.Location = New System.Drawing.Point(167, 81)
        Me.cmbModuleParallel.Name = "cmbModuleParallel"
        Me.cmbModuleParallel.RefreshWindow = Nothing
        Me.cmbModuleParallel.Size = New System.Drawing.Size(280, 20)
        Me.cmbModuleParallel.TabIndex = 9
        Me.cmbModuleParallel.TabStop = False
        Me.cmbModuleParallel.UnitNo = -1
        '
        'cmbModuleEther
        '
        Me.cmbModuleEther.DataIdent = ""
        Me.cmbModuleEther.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbModuleEther.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbModuleEther.Location = New System.Drawing.Point(167, 29)
        Me.cmbModuleEther.Name = "cmbModuleEther"
        Me.cmbModuleEther.RefreshWindow = Nothing
        Me.cmbModuleEther.Size = New System.Drawing.Size(280, 20)
        Me.cmbModuleEther.TabIndex = 8
        Me.cmbModuleEther.TabStop = False
        Me.cmbModuleEther.UnitNo = -1
        '
        'cmbModuleSerial
        '
        Me.cmbModuleSerial.DataIdent = ""
        Me.cmbModuleSerial.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbModuleSerial.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbModuleSerial.Location = New System.Drawing.Point(167, 55)
        Me.cmbModuleSerial.Name = "cmbModuleSerial"
        Me.cmbModuleSerial.RefreshWindow = Nothing
        Me.cmbModuleSerial.Size = New System.Drawing.Size(280, 20)
        Me.cmbModuleSerial.TabIndex = 5
        Me.cmbModuleSerial.TabStop = False
        Me.cmbModuleSerial.UnitNo = -1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(14, 81)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(150, 20)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 7
        Me.LabelEx3.Text = "Parallel"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = "StartupCommModuleParallelTitle"
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(14, 29)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(150, 20)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 6
        Me.LabelEx2.Text = "EtherNet "
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = "StartupCommModuleEtherTitle"
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(14, 55)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(150, 20)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 5
        Me.LabelEx1.Text = "Serial(RS-232C/422)"
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = "StartupCommModuleSerialTitle"
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'StartupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(506, 712)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlCommunicationModule)
        Me.Controls.Add(Me.pnlMeasureInit)
        Me.Controls.Add(Me.pnlOperationPriority)
        Me.Controls.Add(Me.pnlManager)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlScreen)
        Me.Controls.Add(Me.pnlScene)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StartupForm"
        Me.Text = "StartupForm"
        Me.pnlScene.ResumeLayout(False)
        Me.pnlScreen.ResumeLayout(False)
        Me.pnlManager.ResumeLayout(False)
        Me.pnlOperationPriority.ResumeLayout(False)
        Me.pnlMeasureInit.ResumeLayout(False)
        Me.pnlCommunicationModule.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlScene As FZ_CustomControl.GroupPanel
    Friend WithEvents pnlScreen As FZ_CustomControl.GroupPanel
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents lblScene As FZ_CustomControl.LabelEx
    Friend WithEvents lblSceneGroup As FZ_CustomControl.LabelEx
    Friend WithEvents cmbScene As FZ_CustomControl.ComboBoxEx
    Friend WithEvents cmbSceneGroup As FZ_CustomControl.ComboBoxEx
    Friend WithEvents rdoOperation As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRegulation As System.Windows.Forms.RadioButton
    Friend WithEvents chkSelectScene As System.Windows.Forms.CheckBox
    Friend WithEvents pnlManager As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoManagerClose As System.Windows.Forms.RadioButton
    Friend WithEvents rdoManagerOpen As System.Windows.Forms.RadioButton
    Friend WithEvents pnlOperationPriority As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoMenuOperationPriority As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMeasureResultPriority As System.Windows.Forms.RadioButton
    Friend WithEvents pnlMeasureInit As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoMeasureDrawingPriority As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMeasureTriggerPriority As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCommunicationModule As FZ_CustomControl.GroupPanel
    Friend WithEvents cmbModuleParallel As FZ_CustomControl.ComboBoxEx
    Friend WithEvents cmbModuleEther As FZ_CustomControl.ComboBoxEx
    Friend WithEvents cmbModuleSerial As FZ_CustomControl.ComboBoxEx
    Friend WithEvents LabelEx3 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx2 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
End Class
