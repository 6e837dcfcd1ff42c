Partial Class FZ_FlowForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FZ_FlowForm))
        Me.btnInsert = New FZ_CustomControl.ImageButton
        Me.btnProperty = New FZ_CustomControl.ImageButton
        Me.btnDelete = New FZ_CustomControl.ImageButton
        Me.btnCopy = New FZ_CustomControl.ImageButton
        Me.btnPaste = New FZ_CustomControl.ImageButton
        Me.btnMoveUp = New FZ_CustomControl.ImageButton
        Me.btnMoveDown = New FZ_CustomControl.ImageButton
        Me.lblUnitName = New FZ_CustomControl.LabelEx
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnClose = New FZ_CustomControl.ImageButton
        Me.ImageWindowS = New FZ_FormBase.ImageWindowS
        Me.btnRename = New FZ_CustomControl.ImageButton
        Me.ImagePanel1 = New FZ_CustomControl.ImagePanel
        Me.btnAdd = New FZ_CustomControl.ImageButton
        Me.btnSearchDown = New FZ_CustomControl.ImageButton
        Me.btnSearchUp = New FZ_CustomControl.ImageButton
        Me.btnTop = New FZ_CustomControl.ImageButton
        Me.btnBottom = New FZ_CustomControl.ImageButton
        Me.btnUp = New FZ_CustomControl.ImageButton
        Me.btnDown = New FZ_CustomControl.ImageButton
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.chkSizeUnitlist = New System.Windows.Forms.CheckBox
        Me.chkSizeImgProc = New System.Windows.Forms.CheckBox
        Me.timPolling = New System.Windows.Forms.Timer
        Me.ImageList24 = New System.Windows.Forms.ImageList
        Me.ImageList40 = New System.Windows.Forms.ImageList
        Me.btnNewFolder = New FZ_CustomControl.ImageButton
        Me.UnitFlow1 = New FZ_CustomControl.UnitFlow
        Me.chkShowGuide = New System.Windows.Forms.CheckBox
        Me.chkSelCnt = New System.Windows.Forms.CheckBox
        Me.tvwItemList = New FZ_CustomControl.ItemTree
        Me.btnChangeAllFigureLocate = New FZ_CustomControl.ImageButton
        Me.UnitFlow2 = New FZ_CustomControl.UnitFlow
        Me.cmbScene = New System.Windows.Forms.ComboBox
        Me.chkUseOtherScene = New System.Windows.Forms.CheckBox
        Me.lblRefScene = New FZ_CustomControl.LabelEx
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnInsert
        '
        Me.btnInsert.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnInsert.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnInsert.DataIdent = ""
        Me.btnInsert.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnInsert.DropDownMenu = Nothing
        Me.btnInsert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnInsert.ForeColor = System.Drawing.Color.Teal
        Me.btnInsert.Icon = CType(resources.GetObject("btnInsert.Icon"), System.Drawing.Image)
        Me.btnInsert.IconDisabled = CType(resources.GetObject("btnInsert.IconDisabled"), System.Drawing.Image)
        Me.btnInsert.ImageDisabled = Nothing
        Me.btnInsert.ImageEnabledOFF = Nothing
        Me.btnInsert.ImageEnabledON = Nothing
        Me.btnInsert.Location = New System.Drawing.Point(590, 103)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.RefreshWindow = Nothing
        Me.btnInsert.Size = New System.Drawing.Size(120, 55)
        Me.btnInsert.StopChangeEvent = True
        Me.btnInsert.TabIndex = 0
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnInsert.TextIdent = ""
        Me.btnInsert.TransparentBackground = False
        Me.btnInsert.UnitNo = -1
        '
        'btnProperty
        '
        Me.btnProperty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProperty.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnProperty.DataIdent = ""
        Me.btnProperty.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnProperty.DropDownMenu = Nothing
        Me.btnProperty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnProperty.ForeColor = System.Drawing.Color.Teal
        Me.btnProperty.Icon = CType(resources.GetObject("btnProperty.Icon"), System.Drawing.Image)
        Me.btnProperty.IconDisabled = CType(resources.GetObject("btnProperty.IconDisabled"), System.Drawing.Image)
        Me.btnProperty.ImageDisabled = Nothing
        Me.btnProperty.ImageEnabledOFF = Nothing
        Me.btnProperty.ImageEnabledON = Nothing
        Me.btnProperty.Location = New System.Drawing.Point(590, 301)
        Me.btnProperty.Name = "btnProperty"
        Me.btnProperty.RefreshWindow = Nothing
        Me.btnProperty.Size = New System.Drawing.Size(120, 55)
        Me.btnProperty.StopChangeEvent = True
        Me.btnProperty.TabIndex = 1
        Me.btnProperty.Text = "Property"
        Me.btnProperty.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProperty.TextIdent = ""
        Me.btnProperty.TransparentBackground = False
        Me.btnProperty.UnitNo = -1
        '
        'btnDelete
        '
        Me.btnDelete.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelete.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDelete.DataIdent = ""
        Me.btnDelete.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDelete.DropDownMenu = Nothing
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnDelete.ForeColor = System.Drawing.Color.Teal
        Me.btnDelete.Icon = CType(resources.GetObject("btnDelete.Icon"), System.Drawing.Image)
        Me.btnDelete.IconDisabled = CType(resources.GetObject("btnDelete.IconDisabled"), System.Drawing.Image)
        Me.btnDelete.ImageDisabled = Nothing
        Me.btnDelete.ImageEnabledOFF = Nothing
        Me.btnDelete.ImageEnabledON = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(356, 316)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RefreshWindow = Nothing
        Me.btnDelete.Size = New System.Drawing.Size(120, 40)
        Me.btnDelete.StopChangeEvent = True
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.TextIdent = ""
        Me.btnDelete.TransparentBackground = False
        Me.btnDelete.UnitNo = -1
        '
        'btnCopy
        '
        Me.btnCopy.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCopy.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnCopy.DataIdent = ""
        Me.btnCopy.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnCopy.DropDownMenu = Nothing
        Me.btnCopy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCopy.ForeColor = System.Drawing.Color.Teal
        Me.btnCopy.Icon = CType(resources.GetObject("btnCopy.Icon"), System.Drawing.Image)
        Me.btnCopy.IconDisabled = CType(resources.GetObject("btnCopy.IconDisabled"), System.Drawing.Image)
        Me.btnCopy.ImageDisabled = Nothing
        Me.btnCopy.ImageEnabledOFF = Nothing
        Me.btnCopy.ImageEnabledON = Nothing
        Me.btnCopy.Location = New System.Drawing.Point(356, 215)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.RefreshWindow = Nothing
        Me.btnCopy.Size = New System.Drawing.Size(120, 40)
        Me.btnCopy.StopChangeEvent = True
        Me.btnCopy.TabIndex = 3
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCopy.TextIdent = ""
        Me.btnCopy.TransparentBackground = False
        Me.btnCopy.UnitNo = -1
        '
        'btnPaste
        '
        Me.btnPaste.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPaste.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnPaste.DataIdent = ""
        Me.btnPaste.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPaste.DropDownMenu = Nothing
        Me.btnPaste.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPaste.ForeColor = System.Drawing.Color.Teal
        Me.btnPaste.Icon = CType(resources.GetObject("btnPaste.Icon"), System.Drawing.Image)
        Me.btnPaste.IconDisabled = CType(resources.GetObject("btnPaste.IconDisabled"), System.Drawing.Image)
        Me.btnPaste.ImageDisabled = Nothing
        Me.btnPaste.ImageEnabledOFF = Nothing
        Me.btnPaste.ImageEnabledON = Nothing
        Me.btnPaste.Location = New System.Drawing.Point(356, 261)
        Me.btnPaste.Name = "btnPaste"
        Me.btnPaste.RefreshWindow = Nothing
        Me.btnPaste.Size = New System.Drawing.Size(120, 40)
        Me.btnPaste.StopChangeEvent = True
        Me.btnPaste.TabIndex = 4
        Me.btnPaste.Text = "Paste"
        Me.btnPaste.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPaste.TextIdent = ""
        Me.btnPaste.TransparentBackground = False
        Me.btnPaste.UnitNo = -1
        '
        'btnMoveUp
        '
        Me.btnMoveUp.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnMoveUp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMoveUp.DataIdent = ""
        Me.btnMoveUp.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMoveUp.DropDownMenu = Nothing
        Me.btnMoveUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnMoveUp.ForeColor = System.Drawing.Color.Teal
        Me.btnMoveUp.Icon = CType(resources.GetObject("btnMoveUp.Icon"), System.Drawing.Image)
        Me.btnMoveUp.IconDisabled = CType(resources.GetObject("btnMoveUp.IconDisabled"), System.Drawing.Image)
        Me.btnMoveUp.ImageDisabled = Nothing
        Me.btnMoveUp.ImageEnabledOFF = Nothing
        Me.btnMoveUp.ImageEnabledON = Nothing
        Me.btnMoveUp.Location = New System.Drawing.Point(356, 105)
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.RefreshWindow = Nothing
        Me.btnMoveUp.Size = New System.Drawing.Size(120, 40)
        Me.btnMoveUp.StopChangeEvent = True
        Me.btnMoveUp.TabIndex = 5
        Me.btnMoveUp.Text = "MoveUp"
        Me.btnMoveUp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMoveUp.TextIdent = ""
        Me.btnMoveUp.TransparentBackground = False
        Me.btnMoveUp.UnitNo = -1
        '
        'btnMoveDown
        '
        Me.btnMoveDown.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnMoveDown.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMoveDown.DataIdent = ""
        Me.btnMoveDown.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMoveDown.DropDownMenu = Nothing
        Me.btnMoveDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnMoveDown.ForeColor = System.Drawing.Color.Teal
        Me.btnMoveDown.Icon = CType(resources.GetObject("btnMoveDown.Icon"), System.Drawing.Image)
        Me.btnMoveDown.IconDisabled = CType(resources.GetObject("btnMoveDown.IconDisabled"), System.Drawing.Image)
        Me.btnMoveDown.ImageDisabled = Nothing
        Me.btnMoveDown.ImageEnabledOFF = Nothing
        Me.btnMoveDown.ImageEnabledON = Nothing
        Me.btnMoveDown.Location = New System.Drawing.Point(356, 151)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.RefreshWindow = Nothing
        Me.btnMoveDown.Size = New System.Drawing.Size(120, 40)
        Me.btnMoveDown.StopChangeEvent = True
        Me.btnMoveDown.TabIndex = 6
        Me.btnMoveDown.Text = "MoveDown"
        Me.btnMoveDown.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMoveDown.TextIdent = ""
        Me.btnMoveDown.TransparentBackground = False
        Me.btnMoveDown.UnitNo = -1
        '
        'lblUnitName
        '
        Me.lblUnitName.DataIdent = ""
        Me.lblUnitName.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblUnitName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblUnitName.ForeColor = System.Drawing.Color.White
        Me.lblUnitName.Location = New System.Drawing.Point(371, 413)
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUnitName.RefreshWindow = Nothing
        Me.lblUnitName.Size = New System.Drawing.Size(320, 24)
        Me.lblUnitName.StopChangeEvent = True
        Me.lblUnitName.TabIndex = 10
        Me.lblUnitName.Text = "0.Camera image"
        Me.lblUnitName.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnitName.TextIdent = ""
        Me.lblUnitName.TransparentBackground = True
        Me.lblUnitName.UnitNo = -1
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
        Me.btnHelp.Location = New System.Drawing.Point(13, 719)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RefreshWindow = Nothing
        Me.btnHelp.Size = New System.Drawing.Size(100, 40)
        Me.btnHelp.StopChangeEvent = True
        Me.btnHelp.TabIndex = 11
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHelp.TextIdent = ""
        Me.btnHelp.TransparentBackground = False
        Me.btnHelp.UnitNo = -1
        '
        'btnClose
        '
        Me.btnClose.BorderColor = System.Drawing.Color.Empty
        Me.btnClose.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnClose.DataIdent = ""
        Me.btnClose.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnClose.DropDownMenu = Nothing
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnClose.Icon = Nothing
        Me.btnClose.IconDisabled = Nothing
        Me.btnClose.ImageDisabled = Nothing
        Me.btnClose.ImageEnabledOFF = Nothing
        Me.btnClose.ImageEnabledON = Nothing
        Me.btnClose.Location = New System.Drawing.Point(189, 719)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.RefreshWindow = Nothing
        Me.btnClose.Size = New System.Drawing.Size(100, 40)
        Me.btnClose.StopChangeEvent = True
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.TextIdent = ""
        Me.btnClose.TransparentBackground = False
        Me.btnClose.UnitNo = -1
        '
        'ImageWindowS
        '
        Me.ImageWindowS.BackColor = System.Drawing.Color.Black
        Me.ImageWindowS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ImageWindowS.Location = New System.Drawing.Point(371, 437)
        Me.ImageWindowS.magnification = -1
        Me.ImageWindowS.Name = "ImageWindowS"
        Me.ImageWindowS.origin = New System.Drawing.Point(0, 0)
        Me.ImageWindowS.Size = New System.Drawing.Size(320, 240)
        Me.ImageWindowS.subNo = 0
        Me.ImageWindowS.TabIndex = 11
        Me.ImageWindowS.throughDisp = False
        Me.ImageWindowS.unitNo = -1
        '
        'btnRename
        '
        Me.btnRename.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRename.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnRename.DataIdent = ""
        Me.btnRename.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnRename.DropDownMenu = Nothing
        Me.btnRename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnRename.ForeColor = System.Drawing.Color.Teal
        Me.btnRename.Icon = CType(resources.GetObject("btnRename.Icon"), System.Drawing.Image)
        Me.btnRename.IconDisabled = CType(resources.GetObject("btnRename.IconDisabled"), System.Drawing.Image)
        Me.btnRename.ImageDisabled = Nothing
        Me.btnRename.ImageEnabledOFF = Nothing
        Me.btnRename.ImageEnabledON = Nothing
        Me.btnRename.Location = New System.Drawing.Point(356, 42)
        Me.btnRename.Name = "btnRename"
        Me.btnRename.RefreshWindow = Nothing
        Me.btnRename.Size = New System.Drawing.Size(120, 40)
        Me.btnRename.StopChangeEvent = True
        Me.btnRename.TabIndex = 13
        Me.btnRename.Text = "Rename"
        Me.btnRename.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRename.TextIdent = ""
        Me.btnRename.TransparentBackground = False
        Me.btnRename.UnitNo = -1
        '
        'ImagePanel1
        '
        Me.ImagePanel1.BackColor = System.Drawing.Color.White
        Me.ImagePanel1.BorderColor = System.Drawing.Color.Empty
        Me.ImagePanel1.ImageDrawMode = FZ_CustomControl.DrawMode.Stretch
        Me.ImagePanel1.Location = New System.Drawing.Point(755, 470)
        Me.ImagePanel1.Name = "ImagePanel1"
        Me.ImagePanel1.PanelImage = Nothing
        Me.ImagePanel1.Size = New System.Drawing.Size(240, 240)
        Me.ImagePanel1.TransparentBackground = False
        '
        'btnAdd
        '
        Me.btnAdd.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAdd.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnAdd.DataIdent = ""
        Me.btnAdd.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAdd.DropDownMenu = Nothing
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdd.ForeColor = System.Drawing.Color.Teal
        Me.btnAdd.Icon = CType(resources.GetObject("btnAdd.Icon"), System.Drawing.Image)
        Me.btnAdd.IconDisabled = CType(resources.GetObject("btnAdd.IconDisabled"), System.Drawing.Image)
        Me.btnAdd.ImageDisabled = Nothing
        Me.btnAdd.ImageEnabledOFF = Nothing
        Me.btnAdd.ImageEnabledON = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(590, 42)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RefreshWindow = Nothing
        Me.btnAdd.Size = New System.Drawing.Size(120, 55)
        Me.btnAdd.StopChangeEvent = True
        Me.btnAdd.TabIndex = 15
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAdd.TextIdent = ""
        Me.btnAdd.TransparentBackground = False
        Me.btnAdd.UnitNo = -1
        '
        'btnSearchDown
        '
        Me.btnSearchDown.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnSearchDown.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSearchDown.DataIdent = ""
        Me.btnSearchDown.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSearchDown.DropDownMenu = Nothing
        Me.btnSearchDown.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSearchDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnSearchDown.Icon = Nothing
        Me.btnSearchDown.IconDisabled = Nothing
        Me.btnSearchDown.ImageDisabled = CType(resources.GetObject("btnSearchDown.ImageDisabled"), System.Drawing.Image)
        Me.btnSearchDown.ImageEnabledOFF = CType(resources.GetObject("btnSearchDown.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnSearchDown.ImageEnabledON = CType(resources.GetObject("btnSearchDown.ImageEnabledON"), System.Drawing.Image)
        Me.btnSearchDown.Location = New System.Drawing.Point(17, 57)
        Me.btnSearchDown.Name = "btnSearchDown"
        Me.btnSearchDown.RefreshWindow = Nothing
        Me.btnSearchDown.Size = New System.Drawing.Size(40, 40)
        Me.btnSearchDown.StopChangeEvent = True
        Me.btnSearchDown.TabIndex = 16
        Me.btnSearchDown.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSearchDown.TextIdent = ""
        Me.btnSearchDown.TransparentBackground = False
        Me.btnSearchDown.UnitNo = -1
        '
        'btnSearchUp
        '
        Me.btnSearchUp.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnSearchUp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSearchUp.DataIdent = ""
        Me.btnSearchUp.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSearchUp.DropDownMenu = Nothing
        Me.btnSearchUp.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSearchUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnSearchUp.Icon = Nothing
        Me.btnSearchUp.IconDisabled = Nothing
        Me.btnSearchUp.ImageDisabled = CType(resources.GetObject("btnSearchUp.ImageDisabled"), System.Drawing.Image)
        Me.btnSearchUp.ImageEnabledOFF = CType(resources.GetObject("btnSearchUp.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnSearchUp.ImageEnabledON = CType(resources.GetObject("btnSearchUp.ImageEnabledON"), System.Drawing.Image)
        Me.btnSearchUp.Location = New System.Drawing.Point(17, 11)
        Me.btnSearchUp.Name = "btnSearchUp"
        Me.btnSearchUp.RefreshWindow = Nothing
        Me.btnSearchUp.Size = New System.Drawing.Size(40, 40)
        Me.btnSearchUp.StopChangeEvent = True
        Me.btnSearchUp.TabIndex = 19
        Me.btnSearchUp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSearchUp.TextIdent = ""
        Me.btnSearchUp.TransparentBackground = False
        Me.btnSearchUp.UnitNo = -1
        '
        'btnTop
        '
        Me.btnTop.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnTop.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnTop.DataIdent = ""
        Me.btnTop.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnTop.DropDownMenu = Nothing
        Me.btnTop.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnTop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnTop.Icon = Nothing
        Me.btnTop.IconDisabled = Nothing
        Me.btnTop.ImageDisabled = CType(resources.GetObject("btnTop.ImageDisabled"), System.Drawing.Image)
        Me.btnTop.ImageEnabledOFF = CType(resources.GetObject("btnTop.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnTop.ImageEnabledON = CType(resources.GetObject("btnTop.ImageEnabledON"), System.Drawing.Image)
        Me.btnTop.Location = New System.Drawing.Point(17, 156)
        Me.btnTop.Name = "btnTop"
        Me.btnTop.RefreshWindow = Nothing
        Me.btnTop.Size = New System.Drawing.Size(40, 40)
        Me.btnTop.StopChangeEvent = True
        Me.btnTop.TabIndex = 21
        Me.btnTop.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTop.TextIdent = ""
        Me.btnTop.TransparentBackground = False
        Me.btnTop.UnitNo = -1
        '
        'btnBottom
        '
        Me.btnBottom.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnBottom.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnBottom.DataIdent = ""
        Me.btnBottom.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnBottom.DropDownMenu = Nothing
        Me.btnBottom.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnBottom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnBottom.Icon = Nothing
        Me.btnBottom.IconDisabled = Nothing
        Me.btnBottom.ImageDisabled = CType(resources.GetObject("btnBottom.ImageDisabled"), System.Drawing.Image)
        Me.btnBottom.ImageEnabledOFF = CType(resources.GetObject("btnBottom.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnBottom.ImageEnabledON = CType(resources.GetObject("btnBottom.ImageEnabledON"), System.Drawing.Image)
        Me.btnBottom.Location = New System.Drawing.Point(17, 294)
        Me.btnBottom.Name = "btnBottom"
        Me.btnBottom.RefreshWindow = Nothing
        Me.btnBottom.Size = New System.Drawing.Size(40, 40)
        Me.btnBottom.StopChangeEvent = True
        Me.btnBottom.TabIndex = 22
        Me.btnBottom.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBottom.TextIdent = ""
        Me.btnBottom.TransparentBackground = False
        Me.btnBottom.UnitNo = -1
        '
        'btnUp
        '
        Me.btnUp.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnUp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnUp.DataIdent = ""
        Me.btnUp.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnUp.DropDownMenu = Nothing
        Me.btnUp.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnUp.Icon = Nothing
        Me.btnUp.IconDisabled = Nothing
        Me.btnUp.ImageDisabled = CType(resources.GetObject("btnUp.ImageDisabled"), System.Drawing.Image)
        Me.btnUp.ImageEnabledOFF = CType(resources.GetObject("btnUp.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnUp.ImageEnabledON = CType(resources.GetObject("btnUp.ImageEnabledON"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(17, 202)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.RefreshWindow = Nothing
        Me.btnUp.Size = New System.Drawing.Size(40, 40)
        Me.btnUp.StopChangeEvent = True
        Me.btnUp.TabIndex = 23
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.TextIdent = ""
        Me.btnUp.TransparentBackground = False
        Me.btnUp.UnitNo = -1
        '
        'btnDown
        '
        Me.btnDown.BorderColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.btnDown.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDown.DataIdent = ""
        Me.btnDown.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDown.DropDownMenu = Nothing
        Me.btnDown.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnDown.Icon = Nothing
        Me.btnDown.IconDisabled = Nothing
        Me.btnDown.ImageDisabled = CType(resources.GetObject("btnDown.ImageDisabled"), System.Drawing.Image)
        Me.btnDown.ImageEnabledOFF = CType(resources.GetObject("btnDown.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnDown.ImageEnabledON = CType(resources.GetObject("btnDown.ImageEnabledON"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(17, 248)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.RefreshWindow = Nothing
        Me.btnDown.Size = New System.Drawing.Size(40, 40)
        Me.btnDown.StopChangeEvent = True
        Me.btnDown.TabIndex = 24
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDown.TextIdent = ""
        Me.btnDown.TransparentBackground = False
        Me.btnDown.UnitNo = -1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPanel1.Controls.Add(Me.btnBottom)
        Me.GroupPanel1.Controls.Add(Me.btnSearchUp)
        Me.GroupPanel1.Controls.Add(Me.btnDown)
        Me.GroupPanel1.Controls.Add(Me.btnTop)
        Me.GroupPanel1.Controls.Add(Me.btnUp)
        Me.GroupPanel1.Controls.Add(Me.btnSearchDown)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.DarkGray
        Me.GroupPanel1.FrameWidth = 1
        Me.GroupPanel1.Location = New System.Drawing.Point(497, 31)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(73, 347)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'chkSizeUnitlist
        '
        Me.chkSizeUnitlist.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkSizeUnitlist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSizeUnitlist.Location = New System.Drawing.Point(356, 709)
        Me.chkSizeUnitlist.Name = "chkSizeUnitlist"
        Me.chkSizeUnitlist.Size = New System.Drawing.Size(250, 20)
        Me.chkSizeUnitlist.TabIndex = 33
        Me.chkSizeUnitlist.Text = "ユニットリストを大きく表示する"
        '
        'chkSizeImgProc
        '
        Me.chkSizeImgProc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkSizeImgProc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSizeImgProc.Location = New System.Drawing.Point(356, 735)
        Me.chkSizeImgProc.Name = "chkSizeImgProc"
        Me.chkSizeImgProc.Size = New System.Drawing.Size(288, 20)
        Me.chkSizeImgProc.TabIndex = 34
        Me.chkSizeImgProc.Text = "処理項目ツリーを大きく表示する"
        '
        'timPolling
        '
        '
        'ImageList24
        '
        Me.ImageList24.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageList24.Images.Clear()
        Me.ImageList24.Images.Add(CType(resources.GetObject("resource"), System.Drawing.Image))
        '
        'ImageList40
        '
        Me.ImageList40.ImageSize = New System.Drawing.Size(100, 100)
        Me.ImageList40.Images.Clear()
        Me.ImageList40.Images.Add(CType(resources.GetObject("resource1"), System.Drawing.Image))
        '
        'btnNewFolder
        '
        Me.btnNewFolder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNewFolder.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnNewFolder.DataIdent = ""
        Me.btnNewFolder.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnNewFolder.DropDownMenu = Nothing
        Me.btnNewFolder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnNewFolder.ForeColor = System.Drawing.Color.Teal
        Me.btnNewFolder.Icon = CType(resources.GetObject("btnNewFolder.Icon"), System.Drawing.Image)
        Me.btnNewFolder.IconDisabled = CType(resources.GetObject("btnNewFolder.IconDisabled"), System.Drawing.Image)
        Me.btnNewFolder.ImageDisabled = Nothing
        Me.btnNewFolder.ImageEnabledOFF = Nothing
        Me.btnNewFolder.ImageEnabledON = Nothing
        Me.btnNewFolder.Location = New System.Drawing.Point(590, 189)
        Me.btnNewFolder.Name = "btnNewFolder"
        Me.btnNewFolder.RefreshWindow = Nothing
        Me.btnNewFolder.Size = New System.Drawing.Size(120, 45)
        Me.btnNewFolder.StopChangeEvent = True
        Me.btnNewFolder.TabIndex = 37
        Me.btnNewFolder.Text = "New Group"
        Me.btnNewFolder.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNewFolder.TextIdent = ""
        Me.btnNewFolder.TransparentBackground = False
        Me.btnNewFolder.UnitNo = -1
        '
        'UnitFlow1
        '
        Me.UnitFlow1.DataIdent = ""
        Me.UnitFlow1.DataType = FZ_CustomControl.DATATYPE.None
        Me.UnitFlow1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.UnitFlow1.ItemHeight = 45
        Me.UnitFlow1.Location = New System.Drawing.Point(0, 0)
        Me.UnitFlow1.MultiSelect = False
        Me.UnitFlow1.Name = "UnitFlow1"
        Me.UnitFlow1.RefreshEnabled = True
        Me.UnitFlow1.RefreshWindow = Nothing
        Me.UnitFlow1.Size = New System.Drawing.Size(335, 710)
        Me.UnitFlow1.StopChangeEvent = True
        Me.UnitFlow1.TabIndex = 38
        Me.UnitFlow1.TextIdent = ""
        Me.UnitFlow1.TransparentBackground = True
        Me.UnitFlow1.UnitNo = -1
        '
        'chkShowGuide
        '
        Me.chkShowGuide.Checked = True
        Me.chkShowGuide.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkShowGuide.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkShowGuide.Location = New System.Drawing.Point(356, 683)
        Me.chkShowGuide.Name = "chkShowGuide"
        Me.chkShowGuide.Size = New System.Drawing.Size(138, 20)
        Me.chkShowGuide.TabIndex = 32
        Me.chkShowGuide.Text = "ガイドを表示する"
        '
        'chkSelCnt
        '
        Me.chkSelCnt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkSelCnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSelCnt.Location = New System.Drawing.Point(356, 380)
        Me.chkSelCnt.Name = "chkSelCnt"
        Me.chkSelCnt.Size = New System.Drawing.Size(175, 20)
        Me.chkSelCnt.TabIndex = 39
        Me.chkSelCnt.Text = "Multiple operations."
        '
        'tvwItemList
        '
        Me.tvwItemList.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.tvwItemList.ImageList = Nothing
        Me.tvwItemList.Indent = 19
        Me.tvwItemList.Location = New System.Drawing.Point(724, 0)
        Me.tvwItemList.Name = "tvwItemList"
        Me.tvwItemList.RefreshEnabled = True
        Me.tvwItemList.SelectedImageIndex = -1
        Me.tvwItemList.SelectedNode = Nothing
        Me.tvwItemList.Size = New System.Drawing.Size(300, 464)
        Me.tvwItemList.TabIndex = 42
        '
        'btnChangeAllFigureLocate
        '
        Me.btnChangeAllFigureLocate.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnChangeAllFigureLocate.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnChangeAllFigureLocate.DataIdent = ""
        Me.btnChangeAllFigureLocate.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnChangeAllFigureLocate.DropDownMenu = Nothing
        Me.btnChangeAllFigureLocate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnChangeAllFigureLocate.ForeColor = System.Drawing.Color.Teal
        Me.btnChangeAllFigureLocate.Icon = CType(resources.GetObject("btnChangeAllFigureLocate.Icon"), System.Drawing.Image)
        Me.btnChangeAllFigureLocate.IconDisabled = CType(resources.GetObject("btnChangeAllFigureLocate.IconDisabled"), System.Drawing.Image)
        Me.btnChangeAllFigureLocate.ImageDisabled = Nothing
        Me.btnChangeAllFigureLocate.ImageEnabledOFF = Nothing
        Me.btnChangeAllFigureLocate.ImageEnabledON = Nothing
        Me.btnChangeAllFigureLocate.Location = New System.Drawing.Point(590, 240)
        Me.btnChangeAllFigureLocate.Name = "btnChangeAllFigureLocate"
        Me.btnChangeAllFigureLocate.RefreshWindow = Nothing
        Me.btnChangeAllFigureLocate.Size = New System.Drawing.Size(120, 55)
        Me.btnChangeAllFigureLocate.StopChangeEvent = True
        Me.btnChangeAllFigureLocate.TabIndex = 45
        Me.btnChangeAllFigureLocate.Text = "Shift area"
        Me.btnChangeAllFigureLocate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnChangeAllFigureLocate.TextIdent = ""
        Me.btnChangeAllFigureLocate.TransparentBackground = False
        Me.btnChangeAllFigureLocate.UnitNo = -1
        '
        'UnitFlow2
        '
        Me.UnitFlow2.DataIdent = ""
        Me.UnitFlow2.DataType = FZ_CustomControl.DATATYPE.None
        Me.UnitFlow2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.UnitFlow2.ItemHeight = 45
        Me.UnitFlow2.Location = New System.Drawing.Point(730, 37)
        Me.UnitFlow2.MultiSelect = False
        Me.UnitFlow2.Name = "UnitFlow2"
        Me.UnitFlow2.RefreshEnabled = True
        Me.UnitFlow2.RefreshWindow = Nothing
        Me.UnitFlow2.Size = New System.Drawing.Size(294, 691)
        Me.UnitFlow2.StopChangeEvent = True
        Me.UnitFlow2.TabIndex = 52
        Me.UnitFlow2.TextIdent = ""
        Me.UnitFlow2.TransparentBackground = True
        Me.UnitFlow2.UnitNo = -1
        '
        'cmbScene
        '
        Me.cmbScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbScene.Location = New System.Drawing.Point(730, 10)
        Me.cmbScene.Name = "cmbScene"
        Me.cmbScene.Size = New System.Drawing.Size(294, 20)
        Me.cmbScene.TabIndex = 53
        '
        'chkUseOtherScene
        '
        Me.chkUseOtherScene.Checked = True
        Me.chkUseOtherScene.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseOtherScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular)
        Me.chkUseOtherScene.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkUseOtherScene.Location = New System.Drawing.Point(519, 683)
        Me.chkUseOtherScene.Name = "chkUseOtherScene"
        Me.chkUseOtherScene.Size = New System.Drawing.Size(200, 20)
        Me.chkUseOtherScene.TabIndex = 54
        Me.chkUseOtherScene.Text = "他のフローを参照する"
        '
        'lblRefScene
        '
        Me.lblRefScene.DataIdent = ""
        Me.lblRefScene.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRefScene.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRefScene.ForeColor = System.Drawing.Color.White
        Me.lblRefScene.Location = New System.Drawing.Point(615, 13)
        Me.lblRefScene.Name = "lblRefScene"
        Me.lblRefScene.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRefScene.RefreshWindow = Nothing
        Me.lblRefScene.Size = New System.Drawing.Size(118, 20)
        Me.lblRefScene.StopChangeEvent = True
        Me.lblRefScene.TabIndex = 57
        Me.lblRefScene.Text = "参照シーン番号："
        Me.lblRefScene.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRefScene.TextIdent = ""
        Me.lblRefScene.TransparentBackground = True
        Me.lblRefScene.UnitNo = -1
        '
        'FZ_FlowForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbScene)
        Me.Controls.Add(Me.chkUseOtherScene)
        Me.Controls.Add(Me.UnitFlow2)
        Me.Controls.Add(Me.btnChangeAllFigureLocate)
        Me.Controls.Add(Me.tvwItemList)
        Me.Controls.Add(Me.chkSelCnt)
        Me.Controls.Add(Me.UnitFlow1)
        Me.Controls.Add(Me.btnNewFolder)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnMoveUp)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnPaste)
        Me.Controls.Add(Me.btnRename)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnProperty)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.chkSizeImgProc)
        Me.Controls.Add(Me.chkSizeUnitlist)
        Me.Controls.Add(Me.chkShowGuide)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.ImagePanel1)
        Me.Controls.Add(Me.lblUnitName)
        Me.Controls.Add(Me.ImageWindowS)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.lblRefScene)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FZ_FlowForm"
        Me.Text = "\"
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
