<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SceneMaintenanceForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SceneMaintenanceForm))
        Me.btnClose = New FZ_CustomControl.ImageButton()
        Me.grpSceneGroup = New FZ_CustomControl.GroupPanel()
        Me.lblSceneGroupName = New FZ_CustomControl.LabelEx()
        Me.skbSceneGroup = New FZ_CustomControl.SoftKeyboard()
        Me.btnEdit = New FZ_CustomControl.ImageButton()
        Me.txtSceneGroup = New System.Windows.Forms.TextBox()
        Me.btnSwitch = New FZ_CustomControl.ImageButton()
        Me.grpScene = New FZ_CustomControl.GroupPanel()
        Me.skbNote = New FZ_CustomControl.SoftKeyboard()
        Me.skbCreator = New FZ_CustomControl.SoftKeyboard()
        Me.lblCreator = New FZ_CustomControl.LabelEx()
        Me.lblNote = New FZ_CustomControl.LabelEx()
        Me.lblNumberOfUnits = New FZ_CustomControl.LabelEx()
        Me.lblSceneName = New FZ_CustomControl.LabelEx()
        Me.skbScene = New FZ_CustomControl.SoftKeyboard()
        Me.lstScene = New System.Windows.Forms.ListBox()
        Me.btnClear = New FZ_CustomControl.ImageButton()
        Me.btnPaste = New FZ_CustomControl.ImageButton()
        Me.btnCopy = New FZ_CustomControl.ImageButton()
        Me.grpSceneGroup.SuspendLayout()
        Me.grpScene.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BorderColor = System.Drawing.Color.Empty
        Me.btnClose.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnClose.DataIdent = ""
        Me.btnClose.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnClose.DropDownMenu = Nothing
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnClose.Icon = Nothing
        Me.btnClose.IconDisabled = Nothing
        Me.btnClose.ImageDisabled = CType(resources.GetObject("btnClose.ImageDisabled"), System.Drawing.Image)
        Me.btnClose.ImageEnabledOFF = CType(resources.GetObject("btnClose.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnClose.ImageEnabledON = CType(resources.GetObject("btnClose.ImageEnabledON"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(645, 495)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.RefreshWindow = Nothing
        Me.btnClose.Size = New System.Drawing.Size(80, 40)
        Me.btnClose.StopChangeEvent = True
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.TextIdent = ""
        Me.btnClose.TransparentBackground = False
        Me.btnClose.UnitNo = -1
        '
        'grpSceneGroup
        '
        Me.grpSceneGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpSceneGroup.Controls.Add(Me.lblSceneGroupName)
        Me.grpSceneGroup.Controls.Add(Me.skbSceneGroup)
        Me.grpSceneGroup.Controls.Add(Me.btnEdit)
        Me.grpSceneGroup.Controls.Add(Me.txtSceneGroup)
        Me.grpSceneGroup.Controls.Add(Me.btnSwitch)
        Me.grpSceneGroup.Controls.Add(Me.grpScene)
        Me.grpSceneGroup.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpSceneGroup.FrameWidth = 2
        Me.grpSceneGroup.Location = New System.Drawing.Point(20, 20)
        Me.grpSceneGroup.Name = "grpSceneGroup"
        Me.grpSceneGroup.Size = New System.Drawing.Size(705, 450)
        Me.grpSceneGroup.TextIdent = ""
        Me.grpSceneGroup.TitleColor = System.Drawing.Color.Black
        Me.grpSceneGroup.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpSceneGroup.TitleText = "Scene group"
        Me.grpSceneGroup.TransparentBackground = False
        '
        'lblSceneGroupName
        '
        Me.lblSceneGroupName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblSceneGroupName.DataIdent = ""
        Me.lblSceneGroupName.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSceneGroupName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSceneGroupName.Location = New System.Drawing.Point(20, 54)
        Me.lblSceneGroupName.Name = "lblSceneGroupName"
        Me.lblSceneGroupName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSceneGroupName.RefreshWindow = Nothing
        Me.lblSceneGroupName.Size = New System.Drawing.Size(140, 22)
        Me.lblSceneGroupName.StopChangeEvent = True
        Me.lblSceneGroupName.TabIndex = 20
        Me.lblSceneGroupName.Text = "SceneGroup name:"
        Me.lblSceneGroupName.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSceneGroupName.TextIdent = ""
        Me.lblSceneGroupName.TransparentBackground = True
        Me.lblSceneGroupName.UnitNo = -1
        '
        'skbSceneGroup
        '
        Me.skbSceneGroup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.skbSceneGroup.Caption = " "
        Me.skbSceneGroup.DataIdent = ""
        Me.skbSceneGroup.DataType = FZ_CustomControl.DATATYPE.None
        Me.skbSceneGroup.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbSceneGroup.ForFileName = False
        Me.skbSceneGroup.JapaneseEnabled = True
        Me.skbSceneGroup.Location = New System.Drawing.Point(160, 52)
        Me.skbSceneGroup.MaxLength = 15
        Me.skbSceneGroup.MinLength = 0
        Me.skbSceneGroup.MultiLine = False
        Me.skbSceneGroup.Name = "skbSceneGroup"
        Me.skbSceneGroup.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbSceneGroup.ReadOnly = False
        Me.skbSceneGroup.RefreshWindow = Nothing
        Me.skbSceneGroup.Size = New System.Drawing.Size(220, 20)
        Me.skbSceneGroup.StopChangeEvent = True
        Me.skbSceneGroup.TabIndex = 19
        Me.skbSceneGroup.TextIdent = ""
        Me.skbSceneGroup.TextIdentCaption = ""
        Me.skbSceneGroup.TextString = ""
        Me.skbSceneGroup.TransparentBackground = False
        Me.skbSceneGroup.UnitNo = -1
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BorderColor = System.Drawing.Color.Empty
        Me.btnEdit.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnEdit.DataIdent = ""
        Me.btnEdit.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEdit.DropDownMenu = Nothing
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEdit.Icon = CType(resources.GetObject("btnEdit.Icon"), System.Drawing.Image)
        Me.btnEdit.IconDisabled = CType(resources.GetObject("btnEdit.IconDisabled"), System.Drawing.Image)
        Me.btnEdit.ImageDisabled = CType(resources.GetObject("btnEdit.ImageDisabled"), System.Drawing.Image)
        Me.btnEdit.ImageEnabledOFF = CType(resources.GetObject("btnEdit.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnEdit.ImageEnabledON = CType(resources.GetObject("btnEdit.ImageEnabledON"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(585, 30)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RefreshWindow = Nothing
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.StopChangeEvent = True
        Me.btnEdit.TabIndex = 7
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEdit.TextIdent = ""
        Me.btnEdit.TransparentBackground = False
        Me.btnEdit.UnitNo = -1
        '
        'txtSceneGroup
        '
        Me.txtSceneGroup.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtSceneGroup.Location = New System.Drawing.Point(20, 24)
        Me.txtSceneGroup.MaxLength = 255
        Me.txtSceneGroup.Name = "txtSceneGroup"
        Me.txtSceneGroup.ReadOnly = True
        Me.txtSceneGroup.Size = New System.Drawing.Size(280, 20)
        Me.txtSceneGroup.TabIndex = 5
        Me.txtSceneGroup.TabStop = False
        '
        'btnSwitch
        '
        Me.btnSwitch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSwitch.BorderColor = System.Drawing.Color.Empty
        Me.btnSwitch.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSwitch.DataIdent = ""
        Me.btnSwitch.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSwitch.DropDownMenu = Nothing
        Me.btnSwitch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnSwitch.Icon = CType(resources.GetObject("btnSwitch.Icon"), System.Drawing.Image)
        Me.btnSwitch.IconDisabled = CType(resources.GetObject("btnSwitch.IconDisabled"), System.Drawing.Image)
        Me.btnSwitch.ImageDisabled = CType(resources.GetObject("btnSwitch.ImageDisabled"), System.Drawing.Image)
        Me.btnSwitch.ImageEnabledOFF = CType(resources.GetObject("btnSwitch.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnSwitch.ImageEnabledON = CType(resources.GetObject("btnSwitch.ImageEnabledON"), System.Drawing.Image)
        Me.btnSwitch.Location = New System.Drawing.Point(405, 30)
        Me.btnSwitch.Name = "btnSwitch"
        Me.btnSwitch.RefreshWindow = Nothing
        Me.btnSwitch.Size = New System.Drawing.Size(80, 40)
        Me.btnSwitch.StopChangeEvent = True
        Me.btnSwitch.TabIndex = 6
        Me.btnSwitch.Text = "Switch"
        Me.btnSwitch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSwitch.TextIdent = ""
        Me.btnSwitch.TransparentBackground = False
        Me.btnSwitch.UnitNo = -1
        '
        'grpScene
        '
        Me.grpScene.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpScene.Controls.Add(Me.skbNote)
        Me.grpScene.Controls.Add(Me.skbCreator)
        Me.grpScene.Controls.Add(Me.lblCreator)
        Me.grpScene.Controls.Add(Me.lblNote)
        Me.grpScene.Controls.Add(Me.lblNumberOfUnits)
        Me.grpScene.Controls.Add(Me.lblSceneName)
        Me.grpScene.Controls.Add(Me.skbScene)
        Me.grpScene.Controls.Add(Me.lstScene)
        Me.grpScene.Controls.Add(Me.btnClear)
        Me.grpScene.Controls.Add(Me.btnPaste)
        Me.grpScene.Controls.Add(Me.btnCopy)
        Me.grpScene.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpScene.FrameWidth = 2
        Me.grpScene.Location = New System.Drawing.Point(20, 80)
        Me.grpScene.Name = "grpScene"
        Me.grpScene.Size = New System.Drawing.Size(665, 350)
        Me.grpScene.TextIdent = ""
        Me.grpScene.TitleColor = System.Drawing.Color.Black
        Me.grpScene.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpScene.TitleText = "Scene"
        Me.grpScene.TransparentBackground = False
        '
        'skbNote
        '
        Me.skbNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.skbNote.Caption = " "
        Me.skbNote.DataIdent = ""
        Me.skbNote.DataType = FZ_CustomControl.DATATYPE.None
        Me.skbNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbNote.ForFileName = False
        Me.skbNote.JapaneseEnabled = True
        Me.skbNote.Location = New System.Drawing.Point(400, 130)
        Me.skbNote.MaxLength = 255
        Me.skbNote.MinLength = 0
        Me.skbNote.MultiLine = True
        Me.skbNote.Name = "skbNote"
        Me.skbNote.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbNote.ReadOnly = False
        Me.skbNote.RefreshWindow = Nothing
        Me.skbNote.Size = New System.Drawing.Size(245, 175)
        Me.skbNote.StopChangeEvent = True
        Me.skbNote.TabIndex = 14
        Me.skbNote.TextIdent = ""
        Me.skbNote.TextIdentCaption = ""
        Me.skbNote.TextString = ""
        Me.skbNote.TransparentBackground = False
        Me.skbNote.UnitNo = -1
        '
        'skbCreator
        '
        Me.skbCreator.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.skbCreator.Caption = " "
        Me.skbCreator.DataIdent = ""
        Me.skbCreator.DataType = FZ_CustomControl.DATATYPE.None
        Me.skbCreator.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbCreator.ForFileName = False
        Me.skbCreator.JapaneseEnabled = True
        Me.skbCreator.Location = New System.Drawing.Point(400, 87)
        Me.skbCreator.MaxLength = 15
        Me.skbCreator.MinLength = 0
        Me.skbCreator.MultiLine = False
        Me.skbCreator.Name = "skbCreator"
        Me.skbCreator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbCreator.ReadOnly = False
        Me.skbCreator.RefreshWindow = Nothing
        Me.skbCreator.Size = New System.Drawing.Size(245, 20)
        Me.skbCreator.StopChangeEvent = True
        Me.skbCreator.TabIndex = 13
        Me.skbCreator.TextIdent = ""
        Me.skbCreator.TextIdentCaption = ""
        Me.skbCreator.TextString = ""
        Me.skbCreator.TransparentBackground = False
        Me.skbCreator.UnitNo = -1
        '
        'lblCreator
        '
        Me.lblCreator.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCreator.DataIdent = ""
        Me.lblCreator.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCreator.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCreator.Location = New System.Drawing.Point(310, 90)
        Me.lblCreator.Name = "lblCreator"
        Me.lblCreator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCreator.RefreshWindow = Nothing
        Me.lblCreator.Size = New System.Drawing.Size(84, 22)
        Me.lblCreator.StopChangeEvent = True
        Me.lblCreator.TabIndex = 17
        Me.lblCreator.Text = "Creator:"
        Me.lblCreator.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCreator.TextIdent = ""
        Me.lblCreator.TransparentBackground = True
        Me.lblCreator.UnitNo = -1
        '
        'lblNote
        '
        Me.lblNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNote.DataIdent = ""
        Me.lblNote.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNote.Location = New System.Drawing.Point(310, 130)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNote.RefreshWindow = Nothing
        Me.lblNote.Size = New System.Drawing.Size(84, 22)
        Me.lblNote.StopChangeEvent = True
        Me.lblNote.TabIndex = 18
        Me.lblNote.Text = "Note:"
        Me.lblNote.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNote.TextIdent = ""
        Me.lblNote.TransparentBackground = True
        Me.lblNote.UnitNo = -1
        '
        'lblNumberOfUnits
        '
        Me.lblNumberOfUnits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNumberOfUnits.DataIdent = ""
        Me.lblNumberOfUnits.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNumberOfUnits.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNumberOfUnits.Location = New System.Drawing.Point(410, 315)
        Me.lblNumberOfUnits.Name = "lblNumberOfUnits"
        Me.lblNumberOfUnits.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNumberOfUnits.RefreshWindow = Nothing
        Me.lblNumberOfUnits.Size = New System.Drawing.Size(160, 22)
        Me.lblNumberOfUnits.StopChangeEvent = True
        Me.lblNumberOfUnits.TabIndex = 16
        Me.lblNumberOfUnits.Text = "Number of Units"
        Me.lblNumberOfUnits.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNumberOfUnits.TextIdent = ""
        Me.lblNumberOfUnits.TransparentBackground = True
        Me.lblNumberOfUnits.UnitNo = -1
        Me.lblNumberOfUnits.Visible = False
        '
        'lblSceneName
        '
        Me.lblSceneName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSceneName.DataIdent = ""
        Me.lblSceneName.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSceneName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSceneName.Location = New System.Drawing.Point(20, 317)
        Me.lblSceneName.Name = "lblSceneName"
        Me.lblSceneName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSceneName.RefreshWindow = Nothing
        Me.lblSceneName.Size = New System.Drawing.Size(88, 22)
        Me.lblSceneName.StopChangeEvent = True
        Me.lblSceneName.TabIndex = 15
        Me.lblSceneName.Text = "Scene name:"
        Me.lblSceneName.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSceneName.TextIdent = ""
        Me.lblSceneName.TransparentBackground = True
        Me.lblSceneName.UnitNo = -1
        '
        'skbScene
        '
        Me.skbScene.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.skbScene.Caption = " "
        Me.skbScene.DataIdent = ""
        Me.skbScene.DataType = FZ_CustomControl.DATATYPE.None
        Me.skbScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbScene.ForFileName = False
        Me.skbScene.JapaneseEnabled = True
        Me.skbScene.Location = New System.Drawing.Point(140, 315)
        Me.skbScene.MaxLength = 15
        Me.skbScene.MinLength = 0
        Me.skbScene.MultiLine = False
        Me.skbScene.Name = "skbScene"
        Me.skbScene.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.skbScene.ReadOnly = False
        Me.skbScene.RefreshWindow = Nothing
        Me.skbScene.Size = New System.Drawing.Size(220, 20)
        Me.skbScene.StopChangeEvent = True
        Me.skbScene.TabIndex = 12
        Me.skbScene.TextIdent = ""
        Me.skbScene.TextIdentCaption = ""
        Me.skbScene.TextString = ""
        Me.skbScene.TransparentBackground = False
        Me.skbScene.UnitNo = -1
        '
        'lstScene
        '
        Me.lstScene.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstScene.Location = New System.Drawing.Point(20, 30)
        Me.lstScene.Name = "lstScene"
        Me.lstScene.Size = New System.Drawing.Size(280, 275)
        Me.lstScene.TabIndex = 11
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.BorderColor = System.Drawing.Color.Empty
        Me.btnClear.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnClear.DataIdent = ""
        Me.btnClear.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnClear.DropDownMenu = Nothing
        Me.btnClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnClear.Icon = CType(resources.GetObject("btnClear.Icon"), System.Drawing.Image)
        Me.btnClear.IconDisabled = CType(resources.GetObject("btnClear.IconDisabled"), System.Drawing.Image)
        Me.btnClear.ImageDisabled = CType(resources.GetObject("btnClear.ImageDisabled"), System.Drawing.Image)
        Me.btnClear.ImageEnabledOFF = CType(resources.GetObject("btnClear.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnClear.ImageEnabledON = CType(resources.GetObject("btnClear.ImageEnabledON"), System.Drawing.Image)
        Me.btnClear.Location = New System.Drawing.Point(565, 30)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.RefreshWindow = Nothing
        Me.btnClear.Size = New System.Drawing.Size(80, 40)
        Me.btnClear.StopChangeEvent = True
        Me.btnClear.TabIndex = 10
        Me.btnClear.Text = "Clear"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClear.TextIdent = ""
        Me.btnClear.TransparentBackground = False
        Me.btnClear.UnitNo = -1
        '
        'btnPaste
        '
        Me.btnPaste.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPaste.BorderColor = System.Drawing.Color.Empty
        Me.btnPaste.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPaste.DataIdent = ""
        Me.btnPaste.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPaste.DropDownMenu = Nothing
        Me.btnPaste.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnPaste.Icon = CType(resources.GetObject("btnPaste.Icon"), System.Drawing.Image)
        Me.btnPaste.IconDisabled = CType(resources.GetObject("btnPaste.IconDisabled"), System.Drawing.Image)
        Me.btnPaste.ImageDisabled = CType(resources.GetObject("btnPaste.ImageDisabled"), System.Drawing.Image)
        Me.btnPaste.ImageEnabledOFF = CType(resources.GetObject("btnPaste.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnPaste.ImageEnabledON = CType(resources.GetObject("btnPaste.ImageEnabledON"), System.Drawing.Image)
        Me.btnPaste.Location = New System.Drawing.Point(475, 30)
        Me.btnPaste.Name = "btnPaste"
        Me.btnPaste.RefreshWindow = Nothing
        Me.btnPaste.Size = New System.Drawing.Size(80, 40)
        Me.btnPaste.StopChangeEvent = True
        Me.btnPaste.TabIndex = 9
        Me.btnPaste.Text = "Paste"
        Me.btnPaste.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPaste.TextIdent = ""
        Me.btnPaste.TransparentBackground = False
        Me.btnPaste.UnitNo = -1
        '
        'btnCopy
        '
        Me.btnCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCopy.BorderColor = System.Drawing.Color.Empty
        Me.btnCopy.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnCopy.DataIdent = ""
        Me.btnCopy.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnCopy.DropDownMenu = Nothing
        Me.btnCopy.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnCopy.Icon = CType(resources.GetObject("btnCopy.Icon"), System.Drawing.Image)
        Me.btnCopy.IconDisabled = CType(resources.GetObject("btnCopy.IconDisabled"), System.Drawing.Image)
        Me.btnCopy.ImageDisabled = CType(resources.GetObject("btnCopy.ImageDisabled"), System.Drawing.Image)
        Me.btnCopy.ImageEnabledOFF = CType(resources.GetObject("btnCopy.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCopy.ImageEnabledON = CType(resources.GetObject("btnCopy.ImageEnabledON"), System.Drawing.Image)
        Me.btnCopy.Location = New System.Drawing.Point(385, 30)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.RefreshWindow = Nothing
        Me.btnCopy.Size = New System.Drawing.Size(80, 40)
        Me.btnCopy.StopChangeEvent = True
        Me.btnCopy.TabIndex = 8
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCopy.TextIdent = ""
        Me.btnCopy.TransparentBackground = False
        Me.btnCopy.UnitNo = -1
        '
        'SceneMaintenanceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(748, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpSceneGroup)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SceneMaintenanceForm"
        Me.Text = "Scene maintenance"
        Me.grpSceneGroup.ResumeLayout(False)
        Me.grpScene.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    '------------------------
    '   コントロール定義 
    '------------------------
    Friend WithEvents btnClose As FZ_CustomControl.ImageButton
    Friend WithEvents grpSceneGroup As FZ_CustomControl.GroupPanel
    Friend WithEvents grpScene As FZ_CustomControl.GroupPanel
    Friend WithEvents txtSceneGroup As System.Windows.Forms.TextBox
    Friend WithEvents btnSwitch As FZ_CustomControl.ImageButton
    Friend WithEvents btnEdit As FZ_CustomControl.ImageButton
    Friend WithEvents btnClear As FZ_CustomControl.ImageButton
    Friend WithEvents btnPaste As FZ_CustomControl.ImageButton
    Friend WithEvents btnCopy As FZ_CustomControl.ImageButton
    Friend WithEvents lstScene As System.Windows.Forms.ListBox
    Friend WithEvents skbScene As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skbNote As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skbCreator As FZ_CustomControl.SoftKeyboard
    Friend WithEvents lblNumberOfUnits As FZ_CustomControl.LabelEx
    Friend WithEvents lblSceneName As FZ_CustomControl.LabelEx
    Friend WithEvents lblCreator As FZ_CustomControl.LabelEx
    Friend WithEvents lblNote As FZ_CustomControl.LabelEx
    Friend WithEvents lblSceneGroupName As FZ_CustomControl.LabelEx
    Friend WithEvents skbSceneGroup As FZ_CustomControl.SoftKeyboard


End Class
