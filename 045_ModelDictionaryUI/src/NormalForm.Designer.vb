Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        ListViewItem2 = New System.Windows.Forms.ListViewItem
        ListViewItem3 = New System.Windows.Forms.ListViewItem
        ListViewItem4 = New System.Windows.Forms.ListViewItem
        ListViewItem5 = New System.Windows.Forms.ListViewItem
        ListViewItem6 = New System.Windows.Forms.ListViewItem
        ListViewItem7 = New System.Windows.Forms.ListViewItem
        ListViewItem8 = New System.Windows.Forms.ListViewItem
        ListViewItem9 = New System.Windows.Forms.ListViewItem
        ListViewItem10 = New System.Windows.Forms.ListViewItem
        ListViewItem11 = New System.Windows.Forms.ListViewItem
        ListViewItem13 = New System.Windows.Forms.ListViewItem
        ListViewItem14 = New System.Windows.Forms.ListViewItem
        ListViewItem15 = New System.Windows.Forms.ListViewItem
        ListViewItem16 = New System.Windows.Forms.ListViewItem
        ListViewItem17 = New System.Windows.Forms.ListViewItem
        ListViewItem18 = New System.Windows.Forms.ListViewItem
        ListViewItem19 = New System.Windows.Forms.ListViewItem
        ListViewItem20 = New System.Windows.Forms.ListViewItem
        ListViewItem21 = New System.Windows.Forms.ListViewItem
        ListViewItem22 = New System.Windows.Forms.ListViewItem
        ListViewItem24 = New System.Windows.Forms.ListViewItem
        ListViewItem25 = New System.Windows.Forms.ListViewItem
        ListViewItem26 = New System.Windows.Forms.ListViewItem
        ListViewItem27 = New System.Windows.Forms.ListViewItem
        ListViewItem28 = New System.Windows.Forms.ListViewItem
        ListViewItem29 = New System.Windows.Forms.ListViewItem
        ListViewItem30 = New System.Windows.Forms.ListViewItem
        ListViewItem31 = New System.Windows.Forms.ListViewItem
        ListViewItem32 = New System.Windows.Forms.ListViewItem
        ListViewItem33 = New System.Windows.Forms.ListViewItem
        ListViewItem35 = New System.Windows.Forms.ListViewItem
        ListViewItem36 = New System.Windows.Forms.ListViewItem
        ListViewItem37 = New System.Windows.Forms.ListViewItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabModel = New System.Windows.Forms.TabPage
        Me.pnlString = New FZ_CustomControl.GroupPanel
        Me.lblstring2 = New FZ_CustomControl.LabelEx
        Me.string3 = New FZ_CustomControl.SoftKeyboard
        Me.lblstring1 = New FZ_CustomControl.LabelEx
        Me.string2 = New FZ_CustomControl.SoftKeyboard
        Me.lblstring0 = New FZ_CustomControl.LabelEx
        Me.string1 = New FZ_CustomControl.SoftKeyboard
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.pnlView = New System.Windows.Forms.Panel
        Me.lblIndex35 = New FZ_CustomControl.LabelEx
        Me.lblIndex34 = New FZ_CustomControl.LabelEx
        Me.lblIndex33 = New FZ_CustomControl.LabelEx
        Me.lblIndex32 = New FZ_CustomControl.LabelEx
        Me.lblIndex31 = New FZ_CustomControl.LabelEx
        Me.lblIndex30 = New FZ_CustomControl.LabelEx
        Me.lblIndex29 = New FZ_CustomControl.LabelEx
        Me.lblIndex28 = New FZ_CustomControl.LabelEx
        Me.lblIndex27 = New FZ_CustomControl.LabelEx
        Me.lblIndex26 = New FZ_CustomControl.LabelEx
        Me.lblIndex25 = New FZ_CustomControl.LabelEx
        Me.lblIndex24 = New FZ_CustomControl.LabelEx
        Me.lblIndex23 = New FZ_CustomControl.LabelEx
        Me.lblIndex22 = New FZ_CustomControl.LabelEx
        Me.lblIndex21 = New FZ_CustomControl.LabelEx
        Me.lblIndex20 = New FZ_CustomControl.LabelEx
        Me.lblIndex19 = New FZ_CustomControl.LabelEx
        Me.lblIndex18 = New FZ_CustomControl.LabelEx
        Me.lblIndex17 = New FZ_CustomControl.LabelEx
        Me.lblIndex16 = New FZ_CustomControl.LabelEx
        Me.lblIndex15 = New FZ_CustomControl.LabelEx
        Me.lblIndex14 = New FZ_CustomControl.LabelEx
        Me.lblIndex13 = New FZ_CustomControl.LabelEx
        Me.lblIndex12 = New FZ_CustomControl.LabelEx
        Me.lblIndex11 = New FZ_CustomControl.LabelEx
        Me.lblIndex10 = New FZ_CustomControl.LabelEx
        Me.lblIndex9 = New FZ_CustomControl.LabelEx
        Me.lblIndex8 = New FZ_CustomControl.LabelEx
        Me.lblIndex7 = New FZ_CustomControl.LabelEx
        Me.lblIndex6 = New FZ_CustomControl.LabelEx
        Me.lblIndex5 = New FZ_CustomControl.LabelEx
        Me.lblIndex4 = New FZ_CustomControl.LabelEx
        Me.lblIndex3 = New FZ_CustomControl.LabelEx
        Me.lblIndex2 = New FZ_CustomControl.LabelEx
        Me.lblIndex1 = New FZ_CustomControl.LabelEx
        Me.lblIndex0 = New FZ_CustomControl.LabelEx
        Me.grppnlIndex = New FZ_CustomControl.GroupPanel
        Me.grpPanelPage1 = New FZ_CustomControl.GroupPanel
        Me.lblSeidoValue = New FZ_CustomControl.LabelEx
        Me.lblStabValue = New FZ_CustomControl.LabelEx
        Me.trkStab = New FZ_CustomControl.SliderSet
        Me.chkTurn1 = New FZ_CustomControl.CheckBoxEx
        Me.trkSeido1 = New FZ_CustomControl.SliderSet
        Me.lblStab = New FZ_CustomControl.LabelEx
        Me.lblHighSpeed1A = New FZ_CustomControl.LabelEx
        Me.lblHighSeido1 = New FZ_CustomControl.LabelEx
        Me.lblHighSpeed1 = New FZ_CustomControl.LabelEx
        Me.lblAntei1 = New FZ_CustomControl.LabelEx
        Me.lblSeido1 = New FZ_CustomControl.LabelEx
        Me.grpTurn1 = New FZ_CustomControl.GroupPanel
        Me.lblTurnRange1 = New FZ_CustomControl.LabelEx
        Me.limTurnRange1 = New FZ_CustomControl.LimitBox
        Me.chkSerch1 = New FZ_CustomControl.CheckBoxEx
        Me.lblMessage2 = New FZ_CustomControl.LabelEx
        Me.lblMessage = New FZ_CustomControl.LabelEx
        Me.pnlModel = New FZ_CustomControl.GroupPanel
        Me.listIndex = New System.Windows.Forms.ListView
        Me.clmNo = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.clmNum = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.listModel = New System.Windows.Forms.ListView
        Me.clmModel = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.clmCenter = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnDelete = New FZ_CustomControl.ImageButton
        Me.txtModelNo = New System.Windows.Forms.TextBox
        Me.btnEdit = New FZ_CustomControl.ImageButton
        Me.btnEntry = New FZ_CustomControl.ImageButton
        Me.lblNo = New FZ_CustomControl.LabelEx
        Me.lblRegInfo = New FZ_CustomControl.LabelEx
        Me.grppnlRegister = New FZ_CustomControl.GroupPanel
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.tabParameter = New System.Windows.Forms.TabPage
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.vsDCand = New FZ_CustomControl.ValueSetControl
        Me.lblDCand = New FZ_CustomControl.LabelEx
        Me.vsRCand = New FZ_CustomControl.ValueSetControl
        Me.lblRCand = New FZ_CustomControl.LabelEx
        Me.vsCorr = New FZ_CustomControl.ValueSetControl
        Me.lblCorr = New FZ_CustomControl.LabelEx
        Me.lblCharacter = New FZ_CustomControl.LabelEx
        Me.listParam = New System.Windows.Forms.ListView
        Me.clmChar = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.clmCorr = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.clmRCand = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.clmDCand = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.cbAllSet = New FZ_CustomControl.CheckBoxEx
        Me.tabAuto = New System.Windows.Forms.TabPage
        Me.btnClearModel = New FZ_CustomControl.ImageButton
        Me.btnAutoModel = New FZ_CustomControl.ImageButton
        Me.rbRegion = New FZ_CustomControl.RadioButtonEx
        Me.btnAutoRegion = New FZ_CustomControl.ImageButton
        Me.rbModel = New FZ_CustomControl.RadioButtonEx
        Me.btnPage1_2 = New FZ_CustomControl.ImageButton
        Me.LabelEx5 = New FZ_CustomControl.LabelEx
        Me.LabelEx6 = New FZ_CustomControl.LabelEx
        Me.LabelEx7 = New FZ_CustomControl.LabelEx
        Me.LabelEx8 = New FZ_CustomControl.LabelEx
        Me.btnPage1 = New FZ_CustomControl.ImageButton
        Me.lblSerchSpeed = New FZ_CustomControl.LabelEx
        Me.trbarSerchSpeed = New FZ_CustomControl.SliderSet
        Me.btnPage2 = New FZ_CustomControl.ImageButton
        Me.chkSerch = New FZ_CustomControl.CheckBoxEx
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.rdoSou = New FZ_CustomControl.RadioButtonEx
        Me.rdoKei = New FZ_CustomControl.RadioButtonEx
        Me.chkSubPic = New FZ_CustomControl.CheckBoxEx
        Me.limTurnRange = New FZ_CustomControl.LimitBox
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.sldValue = New FZ_CustomControl.SliderSet
        Me.menuIndex = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.MenuItem27 = New System.Windows.Forms.MenuItem
        Me.MenuItem28 = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.MenuItem33 = New System.Windows.Forms.MenuItem
        Me.MenuItem34 = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.MenuItem36 = New System.Windows.Forms.MenuItem
        Me.tcNormal.SuspendLayout()
        Me.tabModel.SuspendLayout()
        Me.pnlString.SuspendLayout()
        Me.pnlView.SuspendLayout()
        Me.grppnlIndex.SuspendLayout()
        Me.grpPanelPage1.SuspendLayout()
        Me.grpTurn1.SuspendLayout()
        Me.pnlModel.SuspendLayout()
        Me.grppnlRegister.SuspendLayout()
        Me.tabParameter.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.tabAuto.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabModel)
        Me.tcNormal.Controls.Add(Me.tabParameter)
        Me.tcNormal.Controls.Add(Me.tabAuto)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabModel
        '
        Me.tabModel.Controls.Add(Me.pnlString)
        Me.tabModel.Controls.Add(Me.btnHelp)
        Me.tabModel.Controls.Add(Me.btnCancel)
        Me.tabModel.Controls.Add(Me.btnOK)
        Me.tabModel.Controls.Add(Me.zoomMain)
        Me.tabModel.Controls.Add(Me.imgMain)
        Me.tabModel.Controls.Add(Me.pnlView)
        Me.tabModel.Controls.Add(Me.grppnlIndex)
        Me.tabModel.Controls.Add(Me.grppnlRegister)
        Me.tabModel.Location = New System.Drawing.Point(4, 22)
        Me.tabModel.Name = "tabModel"
        Me.tabModel.Size = New System.Drawing.Size(1016, 702)
        Me.tabModel.Text = "モデル登録"
        '
        'pnlString
        '
        Me.pnlString.Controls.Add(Me.lblstring2)
        Me.pnlString.Controls.Add(Me.string3)
        Me.pnlString.Controls.Add(Me.lblstring1)
        Me.pnlString.Controls.Add(Me.string2)
        Me.pnlString.Controls.Add(Me.lblstring0)
        Me.pnlString.Controls.Add(Me.string1)
        Me.pnlString.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlString.FrameWidth = 2
        Me.pnlString.Location = New System.Drawing.Point(691, 505)
        Me.pnlString.Name = "pnlString"
        Me.pnlString.Size = New System.Drawing.Size(294, 113)
        Me.pnlString.TextIdent = "pnlString"
        Me.pnlString.TitleColor = System.Drawing.Color.Black
        Me.pnlString.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlString.TitleText = "文字列設定"
        Me.pnlString.TransparentBackground = False
        '
        'lblstring2
        '
        Me.lblstring2.DataIdent = ""
        Me.lblstring2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblstring2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblstring2.Location = New System.Drawing.Point(18, 78)
        Me.lblstring2.Name = "lblstring2"
        Me.lblstring2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblstring2.RefreshWindow = Nothing
        Me.lblstring2.Size = New System.Drawing.Size(120, 16)
        Me.lblstring2.StopChangeEvent = True
        Me.lblstring2.TabIndex = 5
        Me.lblstring2.Text = "文字列 24～35 :"
        Me.lblstring2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblstring2.TextIdent = "lblstring2"
        Me.lblstring2.TransparentBackground = True
        Me.lblstring2.UnitNo = -1
        '
        'string3
        '
        Me.string3.Caption = " "
        Me.string3.DataIdent = ""
        Me.string3.DataType = FZ_CustomControl.DATATYPE.None
        Me.string3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.string3.ForFileName = False
        Me.string3.JapaneseEnabled = True
        Me.string3.Location = New System.Drawing.Point(144, 76)
        Me.string3.MaxLength = 12
        Me.string3.MinLength = 12
        Me.string3.MultiLine = False
        Me.string3.Name = "string3"
        Me.string3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.string3.ReadOnly = False
        Me.string3.RefreshWindow = Nothing
        Me.string3.Size = New System.Drawing.Size(127, 20)
        Me.string3.StopChangeEvent = True
        Me.string3.TabIndex = 4
        Me.string3.Text = "SoftKeyboard3"
        Me.string3.TextIdent = ""
        Me.string3.TextIdentCaption = ""
        Me.string3.TextString = "0123456789AB"
        Me.string3.TransparentBackground = False
        Me.string3.UnitNo = -1
        '
        'lblstring1
        '
        Me.lblstring1.DataIdent = ""
        Me.lblstring1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblstring1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblstring1.Location = New System.Drawing.Point(18, 52)
        Me.lblstring1.Name = "lblstring1"
        Me.lblstring1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblstring1.RefreshWindow = Nothing
        Me.lblstring1.Size = New System.Drawing.Size(120, 16)
        Me.lblstring1.StopChangeEvent = True
        Me.lblstring1.TabIndex = 3
        Me.lblstring1.Text = "文字列 12～23 :"
        Me.lblstring1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblstring1.TextIdent = "lblstring1"
        Me.lblstring1.TransparentBackground = True
        Me.lblstring1.UnitNo = -1
        '
        'string2
        '
        Me.string2.Caption = " "
        Me.string2.DataIdent = ""
        Me.string2.DataType = FZ_CustomControl.DATATYPE.None
        Me.string2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.string2.ForFileName = False
        Me.string2.JapaneseEnabled = True
        Me.string2.Location = New System.Drawing.Point(144, 50)
        Me.string2.MaxLength = 12
        Me.string2.MinLength = 12
        Me.string2.MultiLine = False
        Me.string2.Name = "string2"
        Me.string2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.string2.ReadOnly = False
        Me.string2.RefreshWindow = Nothing
        Me.string2.Size = New System.Drawing.Size(127, 20)
        Me.string2.StopChangeEvent = True
        Me.string2.TabIndex = 2
        Me.string2.Text = "SoftKeyboard2"
        Me.string2.TextIdent = ""
        Me.string2.TextIdentCaption = ""
        Me.string2.TextString = "0123456789AB"
        Me.string2.TransparentBackground = False
        Me.string2.UnitNo = -1
        '
        'lblstring0
        '
        Me.lblstring0.DataIdent = ""
        Me.lblstring0.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblstring0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblstring0.Location = New System.Drawing.Point(18, 26)
        Me.lblstring0.Name = "lblstring0"
        Me.lblstring0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblstring0.RefreshWindow = Nothing
        Me.lblstring0.Size = New System.Drawing.Size(120, 16)
        Me.lblstring0.StopChangeEvent = True
        Me.lblstring0.TabIndex = 1
        Me.lblstring0.Text = "文字列  0～11 :"
        Me.lblstring0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblstring0.TextIdent = "lblstring0"
        Me.lblstring0.TransparentBackground = True
        Me.lblstring0.UnitNo = -1
        '
        'string1
        '
        Me.string1.Caption = " "
        Me.string1.DataIdent = ""
        Me.string1.DataType = FZ_CustomControl.DATATYPE.None
        Me.string1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.string1.ForFileName = False
        Me.string1.JapaneseEnabled = True
        Me.string1.Location = New System.Drawing.Point(144, 24)
        Me.string1.MaxLength = 12
        Me.string1.MinLength = 12
        Me.string1.MultiLine = False
        Me.string1.Name = "string1"
        Me.string1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.string1.ReadOnly = False
        Me.string1.RefreshWindow = Nothing
        Me.string1.Size = New System.Drawing.Size(127, 20)
        Me.string1.StopChangeEvent = True
        Me.string1.TabIndex = 0
        Me.string1.Text = "SoftKeyboard1"
        Me.string1.TextIdent = ""
        Me.string1.TextIdentCaption = ""
        Me.string1.TextString = "0123456789AB"
        Me.string1.TransparentBackground = False
        Me.string1.UnitNo = -1
        '
        'btnHelp
        '
        Me.btnHelp.BorderColor = System.Drawing.Color.Empty
        Me.btnHelp.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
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
        Me.btnCancel.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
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
        Me.btnOK.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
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
        'zoomMain
        '
        Me.zoomMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.zoomMain.DataIdent = ""
        Me.zoomMain.DataType = FZ_CustomControl.DATATYPE.None
        Me.zoomMain.ImageWindow = Me.imgMain
        Me.zoomMain.Location = New System.Drawing.Point(373, 505)
        Me.zoomMain.Name = "zoomMain"
        Me.zoomMain.RefreshWindow = Nothing
        Me.zoomMain.Size = New System.Drawing.Size(290, 130)
        Me.zoomMain.StopChangeEvent = True
        Me.zoomMain.TabIndex = 1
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
        Me.imgMain.magnification = 1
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
        'pnlView
        '
        Me.pnlView.BackColor = System.Drawing.Color.Black
        Me.pnlView.Controls.Add(Me.lblIndex35)
        Me.pnlView.Controls.Add(Me.lblIndex34)
        Me.pnlView.Controls.Add(Me.lblIndex33)
        Me.pnlView.Controls.Add(Me.lblIndex32)
        Me.pnlView.Controls.Add(Me.lblIndex31)
        Me.pnlView.Controls.Add(Me.lblIndex30)
        Me.pnlView.Controls.Add(Me.lblIndex29)
        Me.pnlView.Controls.Add(Me.lblIndex28)
        Me.pnlView.Controls.Add(Me.lblIndex27)
        Me.pnlView.Controls.Add(Me.lblIndex26)
        Me.pnlView.Controls.Add(Me.lblIndex25)
        Me.pnlView.Controls.Add(Me.lblIndex24)
        Me.pnlView.Controls.Add(Me.lblIndex23)
        Me.pnlView.Controls.Add(Me.lblIndex22)
        Me.pnlView.Controls.Add(Me.lblIndex21)
        Me.pnlView.Controls.Add(Me.lblIndex20)
        Me.pnlView.Controls.Add(Me.lblIndex19)
        Me.pnlView.Controls.Add(Me.lblIndex18)
        Me.pnlView.Controls.Add(Me.lblIndex17)
        Me.pnlView.Controls.Add(Me.lblIndex16)
        Me.pnlView.Controls.Add(Me.lblIndex15)
        Me.pnlView.Controls.Add(Me.lblIndex14)
        Me.pnlView.Controls.Add(Me.lblIndex13)
        Me.pnlView.Controls.Add(Me.lblIndex12)
        Me.pnlView.Controls.Add(Me.lblIndex11)
        Me.pnlView.Controls.Add(Me.lblIndex10)
        Me.pnlView.Controls.Add(Me.lblIndex9)
        Me.pnlView.Controls.Add(Me.lblIndex8)
        Me.pnlView.Controls.Add(Me.lblIndex7)
        Me.pnlView.Controls.Add(Me.lblIndex6)
        Me.pnlView.Controls.Add(Me.lblIndex5)
        Me.pnlView.Controls.Add(Me.lblIndex4)
        Me.pnlView.Controls.Add(Me.lblIndex3)
        Me.pnlView.Controls.Add(Me.lblIndex2)
        Me.pnlView.Controls.Add(Me.lblIndex1)
        Me.pnlView.Controls.Add(Me.lblIndex0)
        Me.pnlView.Location = New System.Drawing.Point(373, 3)
        Me.pnlView.Name = "pnlView"
        Me.pnlView.Size = New System.Drawing.Size(640, 480)
        '
        'lblIndex35
        '
        Me.lblIndex35.DataIdent = ""
        Me.lblIndex35.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex35.ForeColor = System.Drawing.Color.White
        Me.lblIndex35.Location = New System.Drawing.Point(425, 433)
        Me.lblIndex35.Name = "lblIndex35"
        Me.lblIndex35.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex35.RefreshWindow = Nothing
        Me.lblIndex35.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex35.StopChangeEvent = True
        Me.lblIndex35.TabIndex = 43
        Me.lblIndex35.Text = "35"
        Me.lblIndex35.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex35.TextIdent = ""
        Me.lblIndex35.TransparentBackground = True
        Me.lblIndex35.UnitNo = -1
        '
        'lblIndex34
        '
        Me.lblIndex34.DataIdent = ""
        Me.lblIndex34.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex34.ForeColor = System.Drawing.Color.White
        Me.lblIndex34.Location = New System.Drawing.Point(425, 395)
        Me.lblIndex34.Name = "lblIndex34"
        Me.lblIndex34.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex34.RefreshWindow = Nothing
        Me.lblIndex34.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex34.StopChangeEvent = True
        Me.lblIndex34.TabIndex = 42
        Me.lblIndex34.Text = "34"
        Me.lblIndex34.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex34.TextIdent = ""
        Me.lblIndex34.TransparentBackground = True
        Me.lblIndex34.UnitNo = -1
        '
        'lblIndex33
        '
        Me.lblIndex33.DataIdent = ""
        Me.lblIndex33.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex33.ForeColor = System.Drawing.Color.White
        Me.lblIndex33.Location = New System.Drawing.Point(425, 357)
        Me.lblIndex33.Name = "lblIndex33"
        Me.lblIndex33.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex33.RefreshWindow = Nothing
        Me.lblIndex33.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex33.StopChangeEvent = True
        Me.lblIndex33.TabIndex = 41
        Me.lblIndex33.Text = "33"
        Me.lblIndex33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex33.TextIdent = ""
        Me.lblIndex33.TransparentBackground = True
        Me.lblIndex33.UnitNo = -1
        '
        'lblIndex32
        '
        Me.lblIndex32.DataIdent = ""
        Me.lblIndex32.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex32.ForeColor = System.Drawing.Color.White
        Me.lblIndex32.Location = New System.Drawing.Point(425, 319)
        Me.lblIndex32.Name = "lblIndex32"
        Me.lblIndex32.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex32.RefreshWindow = Nothing
        Me.lblIndex32.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex32.StopChangeEvent = True
        Me.lblIndex32.TabIndex = 40
        Me.lblIndex32.Text = "32"
        Me.lblIndex32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex32.TextIdent = ""
        Me.lblIndex32.TransparentBackground = True
        Me.lblIndex32.UnitNo = -1
        '
        'lblIndex31
        '
        Me.lblIndex31.DataIdent = ""
        Me.lblIndex31.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex31.ForeColor = System.Drawing.Color.White
        Me.lblIndex31.Location = New System.Drawing.Point(425, 281)
        Me.lblIndex31.Name = "lblIndex31"
        Me.lblIndex31.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex31.RefreshWindow = Nothing
        Me.lblIndex31.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex31.StopChangeEvent = True
        Me.lblIndex31.TabIndex = 39
        Me.lblIndex31.Text = "31"
        Me.lblIndex31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex31.TextIdent = ""
        Me.lblIndex31.TransparentBackground = True
        Me.lblIndex31.UnitNo = -1
        '
        'lblIndex30
        '
        Me.lblIndex30.DataIdent = ""
        Me.lblIndex30.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex30.ForeColor = System.Drawing.Color.White
        Me.lblIndex30.Location = New System.Drawing.Point(425, 243)
        Me.lblIndex30.Name = "lblIndex30"
        Me.lblIndex30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex30.RefreshWindow = Nothing
        Me.lblIndex30.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex30.StopChangeEvent = True
        Me.lblIndex30.TabIndex = 38
        Me.lblIndex30.Text = "30"
        Me.lblIndex30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex30.TextIdent = ""
        Me.lblIndex30.TransparentBackground = True
        Me.lblIndex30.UnitNo = -1
        '
        'lblIndex29
        '
        Me.lblIndex29.DataIdent = ""
        Me.lblIndex29.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex29.ForeColor = System.Drawing.Color.White
        Me.lblIndex29.Location = New System.Drawing.Point(425, 205)
        Me.lblIndex29.Name = "lblIndex29"
        Me.lblIndex29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex29.RefreshWindow = Nothing
        Me.lblIndex29.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex29.StopChangeEvent = True
        Me.lblIndex29.TabIndex = 37
        Me.lblIndex29.Text = "29"
        Me.lblIndex29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex29.TextIdent = ""
        Me.lblIndex29.TransparentBackground = True
        Me.lblIndex29.UnitNo = -1
        '
        'lblIndex28
        '
        Me.lblIndex28.DataIdent = ""
        Me.lblIndex28.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex28.ForeColor = System.Drawing.Color.White
        Me.lblIndex28.Location = New System.Drawing.Point(425, 167)
        Me.lblIndex28.Name = "lblIndex28"
        Me.lblIndex28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex28.RefreshWindow = Nothing
        Me.lblIndex28.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex28.StopChangeEvent = True
        Me.lblIndex28.TabIndex = 36
        Me.lblIndex28.Text = "28"
        Me.lblIndex28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex28.TextIdent = ""
        Me.lblIndex28.TransparentBackground = True
        Me.lblIndex28.UnitNo = -1
        '
        'lblIndex27
        '
        Me.lblIndex27.DataIdent = ""
        Me.lblIndex27.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex27.ForeColor = System.Drawing.Color.White
        Me.lblIndex27.Location = New System.Drawing.Point(425, 129)
        Me.lblIndex27.Name = "lblIndex27"
        Me.lblIndex27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex27.RefreshWindow = Nothing
        Me.lblIndex27.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex27.StopChangeEvent = True
        Me.lblIndex27.TabIndex = 35
        Me.lblIndex27.Text = "27"
        Me.lblIndex27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex27.TextIdent = ""
        Me.lblIndex27.TransparentBackground = True
        Me.lblIndex27.UnitNo = -1
        '
        'lblIndex26
        '
        Me.lblIndex26.DataIdent = ""
        Me.lblIndex26.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex26.ForeColor = System.Drawing.Color.White
        Me.lblIndex26.Location = New System.Drawing.Point(425, 91)
        Me.lblIndex26.Name = "lblIndex26"
        Me.lblIndex26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex26.RefreshWindow = Nothing
        Me.lblIndex26.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex26.StopChangeEvent = True
        Me.lblIndex26.TabIndex = 34
        Me.lblIndex26.Text = "26"
        Me.lblIndex26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex26.TextIdent = ""
        Me.lblIndex26.TransparentBackground = True
        Me.lblIndex26.UnitNo = -1
        '
        'lblIndex25
        '
        Me.lblIndex25.DataIdent = ""
        Me.lblIndex25.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex25.ForeColor = System.Drawing.Color.White
        Me.lblIndex25.Location = New System.Drawing.Point(425, 53)
        Me.lblIndex25.Name = "lblIndex25"
        Me.lblIndex25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex25.RefreshWindow = Nothing
        Me.lblIndex25.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex25.StopChangeEvent = True
        Me.lblIndex25.TabIndex = 33
        Me.lblIndex25.Text = "25"
        Me.lblIndex25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex25.TextIdent = ""
        Me.lblIndex25.TransparentBackground = True
        Me.lblIndex25.UnitNo = -1
        '
        'lblIndex24
        '
        Me.lblIndex24.DataIdent = ""
        Me.lblIndex24.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex24.ForeColor = System.Drawing.Color.White
        Me.lblIndex24.Location = New System.Drawing.Point(425, 15)
        Me.lblIndex24.Name = "lblIndex24"
        Me.lblIndex24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex24.RefreshWindow = Nothing
        Me.lblIndex24.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex24.StopChangeEvent = True
        Me.lblIndex24.TabIndex = 32
        Me.lblIndex24.Text = "24"
        Me.lblIndex24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex24.TextIdent = ""
        Me.lblIndex24.TransparentBackground = True
        Me.lblIndex24.UnitNo = -1
        '
        'lblIndex23
        '
        Me.lblIndex23.DataIdent = ""
        Me.lblIndex23.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex23.ForeColor = System.Drawing.Color.White
        Me.lblIndex23.Location = New System.Drawing.Point(215, 433)
        Me.lblIndex23.Name = "lblIndex23"
        Me.lblIndex23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex23.RefreshWindow = Nothing
        Me.lblIndex23.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex23.StopChangeEvent = True
        Me.lblIndex23.TabIndex = 31
        Me.lblIndex23.Text = "23"
        Me.lblIndex23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex23.TextIdent = ""
        Me.lblIndex23.TransparentBackground = True
        Me.lblIndex23.UnitNo = -1
        '
        'lblIndex22
        '
        Me.lblIndex22.BackColor = System.Drawing.Color.Black
        Me.lblIndex22.DataIdent = ""
        Me.lblIndex22.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex22.ForeColor = System.Drawing.Color.White
        Me.lblIndex22.Location = New System.Drawing.Point(215, 395)
        Me.lblIndex22.Name = "lblIndex22"
        Me.lblIndex22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex22.RefreshWindow = Nothing
        Me.lblIndex22.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex22.StopChangeEvent = True
        Me.lblIndex22.TabIndex = 30
        Me.lblIndex22.Text = "22"
        Me.lblIndex22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex22.TextIdent = ""
        Me.lblIndex22.TransparentBackground = True
        Me.lblIndex22.UnitNo = -1
        '
        'lblIndex21
        '
        Me.lblIndex21.DataIdent = ""
        Me.lblIndex21.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex21.ForeColor = System.Drawing.Color.White
        Me.lblIndex21.Location = New System.Drawing.Point(215, 357)
        Me.lblIndex21.Name = "lblIndex21"
        Me.lblIndex21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex21.RefreshWindow = Nothing
        Me.lblIndex21.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex21.StopChangeEvent = True
        Me.lblIndex21.TabIndex = 29
        Me.lblIndex21.Text = "21"
        Me.lblIndex21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex21.TextIdent = ""
        Me.lblIndex21.TransparentBackground = True
        Me.lblIndex21.UnitNo = -1
        '
        'lblIndex20
        '
        Me.lblIndex20.DataIdent = ""
        Me.lblIndex20.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex20.ForeColor = System.Drawing.Color.White
        Me.lblIndex20.Location = New System.Drawing.Point(215, 319)
        Me.lblIndex20.Name = "lblIndex20"
        Me.lblIndex20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex20.RefreshWindow = Nothing
        Me.lblIndex20.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex20.StopChangeEvent = True
        Me.lblIndex20.TabIndex = 28
        Me.lblIndex20.Text = "20"
        Me.lblIndex20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex20.TextIdent = ""
        Me.lblIndex20.TransparentBackground = True
        Me.lblIndex20.UnitNo = -1
        '
        'lblIndex19
        '
        Me.lblIndex19.DataIdent = ""
        Me.lblIndex19.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex19.ForeColor = System.Drawing.Color.White
        Me.lblIndex19.Location = New System.Drawing.Point(215, 281)
        Me.lblIndex19.Name = "lblIndex19"
        Me.lblIndex19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex19.RefreshWindow = Nothing
        Me.lblIndex19.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex19.StopChangeEvent = True
        Me.lblIndex19.TabIndex = 27
        Me.lblIndex19.Text = "19"
        Me.lblIndex19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex19.TextIdent = ""
        Me.lblIndex19.TransparentBackground = True
        Me.lblIndex19.UnitNo = -1
        '
        'lblIndex18
        '
        Me.lblIndex18.DataIdent = ""
        Me.lblIndex18.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex18.ForeColor = System.Drawing.Color.White
        Me.lblIndex18.Location = New System.Drawing.Point(215, 243)
        Me.lblIndex18.Name = "lblIndex18"
        Me.lblIndex18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex18.RefreshWindow = Nothing
        Me.lblIndex18.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex18.StopChangeEvent = True
        Me.lblIndex18.TabIndex = 26
        Me.lblIndex18.Text = "18"
        Me.lblIndex18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex18.TextIdent = ""
        Me.lblIndex18.TransparentBackground = True
        Me.lblIndex18.UnitNo = -1
        '
        'lblIndex17
        '
        Me.lblIndex17.DataIdent = ""
        Me.lblIndex17.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex17.ForeColor = System.Drawing.Color.White
        Me.lblIndex17.Location = New System.Drawing.Point(215, 205)
        Me.lblIndex17.Name = "lblIndex17"
        Me.lblIndex17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex17.RefreshWindow = Nothing
        Me.lblIndex17.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex17.StopChangeEvent = True
        Me.lblIndex17.TabIndex = 25
        Me.lblIndex17.Text = "17"
        Me.lblIndex17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex17.TextIdent = ""
        Me.lblIndex17.TransparentBackground = True
        Me.lblIndex17.UnitNo = -1
        '
        'lblIndex16
        '
        Me.lblIndex16.DataIdent = ""
        Me.lblIndex16.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex16.ForeColor = System.Drawing.Color.White
        Me.lblIndex16.Location = New System.Drawing.Point(215, 167)
        Me.lblIndex16.Name = "lblIndex16"
        Me.lblIndex16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex16.RefreshWindow = Nothing
        Me.lblIndex16.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex16.StopChangeEvent = True
        Me.lblIndex16.TabIndex = 24
        Me.lblIndex16.Text = "16"
        Me.lblIndex16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex16.TextIdent = ""
        Me.lblIndex16.TransparentBackground = True
        Me.lblIndex16.UnitNo = -1
        '
        'lblIndex15
        '
        Me.lblIndex15.DataIdent = ""
        Me.lblIndex15.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex15.ForeColor = System.Drawing.Color.White
        Me.lblIndex15.Location = New System.Drawing.Point(215, 129)
        Me.lblIndex15.Name = "lblIndex15"
        Me.lblIndex15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex15.RefreshWindow = Nothing
        Me.lblIndex15.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex15.StopChangeEvent = True
        Me.lblIndex15.TabIndex = 23
        Me.lblIndex15.Text = "15"
        Me.lblIndex15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex15.TextIdent = ""
        Me.lblIndex15.TransparentBackground = True
        Me.lblIndex15.UnitNo = -1
        '
        'lblIndex14
        '
        Me.lblIndex14.DataIdent = ""
        Me.lblIndex14.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex14.ForeColor = System.Drawing.Color.White
        Me.lblIndex14.Location = New System.Drawing.Point(215, 91)
        Me.lblIndex14.Name = "lblIndex14"
        Me.lblIndex14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex14.RefreshWindow = Nothing
        Me.lblIndex14.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex14.StopChangeEvent = True
        Me.lblIndex14.TabIndex = 22
        Me.lblIndex14.Text = "14"
        Me.lblIndex14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex14.TextIdent = ""
        Me.lblIndex14.TransparentBackground = True
        Me.lblIndex14.UnitNo = -1
        '
        'lblIndex13
        '
        Me.lblIndex13.DataIdent = ""
        Me.lblIndex13.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex13.ForeColor = System.Drawing.Color.White
        Me.lblIndex13.Location = New System.Drawing.Point(215, 53)
        Me.lblIndex13.Name = "lblIndex13"
        Me.lblIndex13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex13.RefreshWindow = Nothing
        Me.lblIndex13.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex13.StopChangeEvent = True
        Me.lblIndex13.TabIndex = 21
        Me.lblIndex13.Text = "13"
        Me.lblIndex13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex13.TextIdent = ""
        Me.lblIndex13.TransparentBackground = True
        Me.lblIndex13.UnitNo = -1
        '
        'lblIndex12
        '
        Me.lblIndex12.DataIdent = ""
        Me.lblIndex12.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex12.ForeColor = System.Drawing.Color.White
        Me.lblIndex12.Location = New System.Drawing.Point(215, 15)
        Me.lblIndex12.Name = "lblIndex12"
        Me.lblIndex12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex12.RefreshWindow = Nothing
        Me.lblIndex12.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex12.StopChangeEvent = True
        Me.lblIndex12.TabIndex = 20
        Me.lblIndex12.Text = "12"
        Me.lblIndex12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex12.TextIdent = ""
        Me.lblIndex12.TransparentBackground = True
        Me.lblIndex12.UnitNo = -1
        '
        'lblIndex11
        '
        Me.lblIndex11.DataIdent = ""
        Me.lblIndex11.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex11.ForeColor = System.Drawing.Color.White
        Me.lblIndex11.Location = New System.Drawing.Point(5, 433)
        Me.lblIndex11.Name = "lblIndex11"
        Me.lblIndex11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex11.RefreshWindow = Nothing
        Me.lblIndex11.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex11.StopChangeEvent = True
        Me.lblIndex11.TabIndex = 19
        Me.lblIndex11.Text = "11"
        Me.lblIndex11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex11.TextIdent = ""
        Me.lblIndex11.TransparentBackground = True
        Me.lblIndex11.UnitNo = -1
        '
        'lblIndex10
        '
        Me.lblIndex10.DataIdent = ""
        Me.lblIndex10.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex10.ForeColor = System.Drawing.Color.White
        Me.lblIndex10.Location = New System.Drawing.Point(5, 395)
        Me.lblIndex10.Name = "lblIndex10"
        Me.lblIndex10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex10.RefreshWindow = Nothing
        Me.lblIndex10.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex10.StopChangeEvent = True
        Me.lblIndex10.TabIndex = 18
        Me.lblIndex10.Text = "10"
        Me.lblIndex10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex10.TextIdent = ""
        Me.lblIndex10.TransparentBackground = True
        Me.lblIndex10.UnitNo = -1
        '
        'lblIndex9
        '
        Me.lblIndex9.DataIdent = ""
        Me.lblIndex9.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex9.ForeColor = System.Drawing.Color.White
        Me.lblIndex9.Location = New System.Drawing.Point(5, 357)
        Me.lblIndex9.Name = "lblIndex9"
        Me.lblIndex9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex9.RefreshWindow = Nothing
        Me.lblIndex9.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex9.StopChangeEvent = True
        Me.lblIndex9.TabIndex = 17
        Me.lblIndex9.Text = "9"
        Me.lblIndex9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex9.TextIdent = ""
        Me.lblIndex9.TransparentBackground = True
        Me.lblIndex9.UnitNo = -1
        '
        'lblIndex8
        '
        Me.lblIndex8.DataIdent = ""
        Me.lblIndex8.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex8.ForeColor = System.Drawing.Color.White
        Me.lblIndex8.Location = New System.Drawing.Point(5, 319)
        Me.lblIndex8.Name = "lblIndex8"
        Me.lblIndex8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex8.RefreshWindow = Nothing
        Me.lblIndex8.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex8.StopChangeEvent = True
        Me.lblIndex8.TabIndex = 16
        Me.lblIndex8.Text = "8"
        Me.lblIndex8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex8.TextIdent = ""
        Me.lblIndex8.TransparentBackground = True
        Me.lblIndex8.UnitNo = -1
        '
        'lblIndex7
        '
        Me.lblIndex7.DataIdent = ""
        Me.lblIndex7.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex7.ForeColor = System.Drawing.Color.White
        Me.lblIndex7.Location = New System.Drawing.Point(5, 281)
        Me.lblIndex7.Name = "lblIndex7"
        Me.lblIndex7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex7.RefreshWindow = Nothing
        Me.lblIndex7.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex7.StopChangeEvent = True
        Me.lblIndex7.TabIndex = 15
        Me.lblIndex7.Text = "7"
        Me.lblIndex7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex7.TextIdent = ""
        Me.lblIndex7.TransparentBackground = True
        Me.lblIndex7.UnitNo = -1
        '
        'lblIndex6
        '
        Me.lblIndex6.DataIdent = ""
        Me.lblIndex6.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex6.ForeColor = System.Drawing.Color.White
        Me.lblIndex6.Location = New System.Drawing.Point(5, 243)
        Me.lblIndex6.Name = "lblIndex6"
        Me.lblIndex6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex6.RefreshWindow = Nothing
        Me.lblIndex6.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex6.StopChangeEvent = True
        Me.lblIndex6.TabIndex = 14
        Me.lblIndex6.Text = "6"
        Me.lblIndex6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex6.TextIdent = ""
        Me.lblIndex6.TransparentBackground = True
        Me.lblIndex6.UnitNo = -1
        '
        'lblIndex5
        '
        Me.lblIndex5.DataIdent = ""
        Me.lblIndex5.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex5.ForeColor = System.Drawing.Color.White
        Me.lblIndex5.Location = New System.Drawing.Point(5, 205)
        Me.lblIndex5.Name = "lblIndex5"
        Me.lblIndex5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex5.RefreshWindow = Nothing
        Me.lblIndex5.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex5.StopChangeEvent = True
        Me.lblIndex5.TabIndex = 13
        Me.lblIndex5.Text = "5"
        Me.lblIndex5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex5.TextIdent = ""
        Me.lblIndex5.TransparentBackground = True
        Me.lblIndex5.UnitNo = -1
        '
        'lblIndex4
        '
        Me.lblIndex4.DataIdent = ""
        Me.lblIndex4.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex4.ForeColor = System.Drawing.Color.White
        Me.lblIndex4.Location = New System.Drawing.Point(5, 167)
        Me.lblIndex4.Name = "lblIndex4"
        Me.lblIndex4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex4.RefreshWindow = Nothing
        Me.lblIndex4.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex4.StopChangeEvent = True
        Me.lblIndex4.TabIndex = 12
        Me.lblIndex4.Text = "4"
        Me.lblIndex4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex4.TextIdent = ""
        Me.lblIndex4.TransparentBackground = True
        Me.lblIndex4.UnitNo = -1
        '
        'lblIndex3
        '
        Me.lblIndex3.DataIdent = ""
        Me.lblIndex3.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex3.ForeColor = System.Drawing.Color.White
        Me.lblIndex3.Location = New System.Drawing.Point(5, 129)
        Me.lblIndex3.Name = "lblIndex3"
        Me.lblIndex3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex3.RefreshWindow = Nothing
        Me.lblIndex3.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex3.StopChangeEvent = True
        Me.lblIndex3.TabIndex = 11
        Me.lblIndex3.Text = "3"
        Me.lblIndex3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex3.TextIdent = ""
        Me.lblIndex3.TransparentBackground = True
        Me.lblIndex3.UnitNo = -1
        '
        'lblIndex2
        '
        Me.lblIndex2.DataIdent = ""
        Me.lblIndex2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex2.ForeColor = System.Drawing.Color.White
        Me.lblIndex2.Location = New System.Drawing.Point(5, 91)
        Me.lblIndex2.Name = "lblIndex2"
        Me.lblIndex2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex2.RefreshWindow = Nothing
        Me.lblIndex2.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex2.StopChangeEvent = True
        Me.lblIndex2.TabIndex = 10
        Me.lblIndex2.Text = "2"
        Me.lblIndex2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex2.TextIdent = ""
        Me.lblIndex2.TransparentBackground = True
        Me.lblIndex2.UnitNo = -1
        '
        'lblIndex1
        '
        Me.lblIndex1.DataIdent = ""
        Me.lblIndex1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex1.ForeColor = System.Drawing.Color.White
        Me.lblIndex1.Location = New System.Drawing.Point(5, 53)
        Me.lblIndex1.Name = "lblIndex1"
        Me.lblIndex1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex1.RefreshWindow = Nothing
        Me.lblIndex1.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex1.StopChangeEvent = True
        Me.lblIndex1.TabIndex = 9
        Me.lblIndex1.Text = "1"
        Me.lblIndex1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex1.TextIdent = ""
        Me.lblIndex1.TransparentBackground = True
        Me.lblIndex1.UnitNo = -1
        '
        'lblIndex0
        '
        Me.lblIndex0.DataIdent = ""
        Me.lblIndex0.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblIndex0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIndex0.ForeColor = System.Drawing.Color.White
        Me.lblIndex0.Location = New System.Drawing.Point(5, 15)
        Me.lblIndex0.Name = "lblIndex0"
        Me.lblIndex0.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblIndex0.RefreshWindow = Nothing
        Me.lblIndex0.Size = New System.Drawing.Size(20, 20)
        Me.lblIndex0.StopChangeEvent = True
        Me.lblIndex0.TabIndex = 8
        Me.lblIndex0.Text = "0"
        Me.lblIndex0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblIndex0.TextIdent = ""
        Me.lblIndex0.TransparentBackground = True
        Me.lblIndex0.UnitNo = -1
        '
        'grppnlIndex
        '
        Me.grppnlIndex.Controls.Add(Me.grpPanelPage1)
        Me.grppnlIndex.Controls.Add(Me.lblMessage2)
        Me.grppnlIndex.Controls.Add(Me.lblMessage)
        Me.grppnlIndex.Controls.Add(Me.pnlModel)
        Me.grppnlIndex.FrameColor = System.Drawing.SystemColors.Control
        Me.grppnlIndex.FrameWidth = 0
        Me.grppnlIndex.Location = New System.Drawing.Point(0, 0)
        Me.grppnlIndex.Name = "grppnlIndex"
        Me.grppnlIndex.Size = New System.Drawing.Size(364, 656)
        Me.grppnlIndex.TextIdent = ""
        Me.grppnlIndex.TitleColor = System.Drawing.SystemColors.Control
        Me.grppnlIndex.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grppnlIndex.TitleText = ""
        Me.grppnlIndex.TransparentBackground = True
        '
        'grpPanelPage1
        '
        Me.grpPanelPage1.Controls.Add(Me.lblSeidoValue)
        Me.grpPanelPage1.Controls.Add(Me.lblStabValue)
        Me.grpPanelPage1.Controls.Add(Me.trkStab)
        Me.grpPanelPage1.Controls.Add(Me.chkTurn1)
        Me.grpPanelPage1.Controls.Add(Me.trkSeido1)
        Me.grpPanelPage1.Controls.Add(Me.lblStab)
        Me.grpPanelPage1.Controls.Add(Me.lblHighSpeed1A)
        Me.grpPanelPage1.Controls.Add(Me.lblHighSeido1)
        Me.grpPanelPage1.Controls.Add(Me.lblHighSpeed1)
        Me.grpPanelPage1.Controls.Add(Me.lblAntei1)
        Me.grpPanelPage1.Controls.Add(Me.lblSeido1)
        Me.grpPanelPage1.Controls.Add(Me.grpTurn1)
        Me.grpPanelPage1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPanelPage1.FrameWidth = 2
        Me.grpPanelPage1.Location = New System.Drawing.Point(13, 5)
        Me.grpPanelPage1.Name = "grpPanelPage1"
        Me.grpPanelPage1.Size = New System.Drawing.Size(341, 218)
        Me.grpPanelPage1.TextIdent = "ModelParam"
        Me.grpPanelPage1.TitleColor = System.Drawing.Color.Black
        Me.grpPanelPage1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPanelPage1.TitleText = "モデルパラメータ"
        Me.grpPanelPage1.TransparentBackground = True
        '
        'lblSeidoValue
        '
        Me.lblSeidoValue.DataIdent = "accuracy"
        Me.lblSeidoValue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblSeidoValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSeidoValue.Location = New System.Drawing.Point(70, 169)
        Me.lblSeidoValue.Name = "lblSeidoValue"
        Me.lblSeidoValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSeidoValue.RefreshWindow = Nothing
        Me.lblSeidoValue.Size = New System.Drawing.Size(20, 20)
        Me.lblSeidoValue.StopChangeEvent = True
        Me.lblSeidoValue.TabIndex = 37
        Me.lblSeidoValue.Text = "00"
        Me.lblSeidoValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSeidoValue.TextIdent = ""
        Me.lblSeidoValue.TransparentBackground = True
        Me.lblSeidoValue.UnitNo = -1
        '
        'lblStabValue
        '
        Me.lblStabValue.DataIdent = "stability"
        Me.lblStabValue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblStabValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStabValue.Location = New System.Drawing.Point(70, 128)
        Me.lblStabValue.Name = "lblStabValue"
        Me.lblStabValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStabValue.RefreshWindow = Nothing
        Me.lblStabValue.Size = New System.Drawing.Size(20, 18)
        Me.lblStabValue.StopChangeEvent = True
        Me.lblStabValue.TabIndex = 36
        Me.lblStabValue.Text = "00"
        Me.lblStabValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblStabValue.TextIdent = ""
        Me.lblStabValue.TransparentBackground = True
        Me.lblStabValue.UnitNo = -1
        '
        'trkStab
        '
        Me.trkStab.DataIdent = "accuracy"
        Me.trkStab.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trkStab.DecimalDigits = 0
        Me.trkStab.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trkStab.Interval = 100
        Me.trkStab.LargeChange = 1
        Me.trkStab.Location = New System.Drawing.Point(134, 165)
        Me.trkStab.MaxValue = 3
        Me.trkStab.Measurement = 2
        Me.trkStab.MinValue = 1
        Me.trkStab.Name = "trkStab"
        Me.trkStab.PushMargin = 500
        Me.trkStab.RefreshWindow = Nothing
        Me.trkStab.Size = New System.Drawing.Size(131, 45)
        Me.trkStab.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkStab.SmallChange = 1
        Me.trkStab.StopChangeEvent = True
        Me.trkStab.TabIndex = 33
        Me.trkStab.TabStop = False
        Me.trkStab.TextIdent = ""
        Me.trkStab.TickFrequency = 1
        Me.trkStab.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trkStab.Title = "label"
        Me.trkStab.TrackBarOnly = True
        Me.trkStab.TransparentBackground = True
        Me.trkStab.UnitNo = -1
        '
        'chkTurn1
        '
        Me.chkTurn1.DataIdent = "rotation"
        Me.chkTurn1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkTurn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkTurn1.Location = New System.Drawing.Point(16, 24)
        Me.chkTurn1.Name = "chkTurn1"
        Me.chkTurn1.RefreshWindow = Nothing
        Me.chkTurn1.Size = New System.Drawing.Size(20, 18)
        Me.chkTurn1.TabIndex = 22
        Me.chkTurn1.TextIdent = ""
        Me.chkTurn1.UnitNo = -1
        Me.chkTurn1.ValueOff = 0
        Me.chkTurn1.ValueOn = 1
        '
        'trkSeido1
        '
        Me.trkSeido1.DataIdent = "stability"
        Me.trkSeido1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trkSeido1.DecimalDigits = 0
        Me.trkSeido1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trkSeido1.Interval = 100
        Me.trkSeido1.LargeChange = 1
        Me.trkSeido1.Location = New System.Drawing.Point(134, 123)
        Me.trkSeido1.MaxValue = 15
        Me.trkSeido1.Measurement = 13
        Me.trkSeido1.MinValue = 1
        Me.trkSeido1.Name = "trkSeido1"
        Me.trkSeido1.PushMargin = 500
        Me.trkSeido1.RefreshWindow = Nothing
        Me.trkSeido1.Size = New System.Drawing.Size(131, 45)
        Me.trkSeido1.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkSeido1.SmallChange = 1
        Me.trkSeido1.StopChangeEvent = True
        Me.trkSeido1.TabIndex = 10
        Me.trkSeido1.TabStop = False
        Me.trkSeido1.TextIdent = ""
        Me.trkSeido1.TickFrequency = 1
        Me.trkSeido1.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trkSeido1.Title = "label"
        Me.trkSeido1.TrackBarOnly = True
        Me.trkSeido1.TransparentBackground = True
        Me.trkSeido1.UnitNo = -1
        '
        'lblStab
        '
        Me.lblStab.DataIdent = ""
        Me.lblStab.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStab.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStab.Location = New System.Drawing.Point(281, 130)
        Me.lblStab.Name = "lblStab"
        Me.lblStab.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStab.RefreshWindow = Nothing
        Me.lblStab.Size = New System.Drawing.Size(53, 18)
        Me.lblStab.StopChangeEvent = True
        Me.lblStab.TabIndex = 30
        Me.lblStab.Text = "安定"
        Me.lblStab.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStab.TextIdent = "Stab"
        Me.lblStab.TransparentBackground = True
        Me.lblStab.UnitNo = -1
        '
        'lblHighSpeed1A
        '
        Me.lblHighSpeed1A.DataIdent = ""
        Me.lblHighSpeed1A.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSpeed1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSpeed1A.Location = New System.Drawing.Point(96, 128)
        Me.lblHighSpeed1A.Name = "lblHighSpeed1A"
        Me.lblHighSpeed1A.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSpeed1A.RefreshWindow = Nothing
        Me.lblHighSpeed1A.Size = New System.Drawing.Size(32, 18)
        Me.lblHighSpeed1A.StopChangeEvent = True
        Me.lblHighSpeed1A.TabIndex = 29
        Me.lblHighSpeed1A.Text = "高速"
        Me.lblHighSpeed1A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSpeed1A.TextIdent = "HighSp"
        Me.lblHighSpeed1A.TransparentBackground = True
        Me.lblHighSpeed1A.UnitNo = -1
        '
        'lblHighSeido1
        '
        Me.lblHighSeido1.DataIdent = ""
        Me.lblHighSeido1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSeido1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSeido1.Location = New System.Drawing.Point(281, 172)
        Me.lblHighSeido1.Name = "lblHighSeido1"
        Me.lblHighSeido1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSeido1.RefreshWindow = Nothing
        Me.lblHighSeido1.Size = New System.Drawing.Size(53, 18)
        Me.lblHighSeido1.StopChangeEvent = True
        Me.lblHighSeido1.TabIndex = 28
        Me.lblHighSeido1.Text = "高精度"
        Me.lblHighSeido1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSeido1.TextIdent = "HighPrecision"
        Me.lblHighSeido1.TransparentBackground = True
        Me.lblHighSeido1.UnitNo = -1
        '
        'lblHighSpeed1
        '
        Me.lblHighSpeed1.DataIdent = ""
        Me.lblHighSpeed1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSpeed1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSpeed1.Location = New System.Drawing.Point(96, 171)
        Me.lblHighSpeed1.Name = "lblHighSpeed1"
        Me.lblHighSpeed1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSpeed1.RefreshWindow = Nothing
        Me.lblHighSpeed1.Size = New System.Drawing.Size(32, 18)
        Me.lblHighSpeed1.StopChangeEvent = True
        Me.lblHighSpeed1.TabIndex = 27
        Me.lblHighSpeed1.Text = "高速"
        Me.lblHighSpeed1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSpeed1.TextIdent = "HighSp"
        Me.lblHighSpeed1.TransparentBackground = True
        Me.lblHighSpeed1.UnitNo = -1
        '
        'lblAntei1
        '
        Me.lblAntei1.DataIdent = ""
        Me.lblAntei1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAntei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAntei1.Location = New System.Drawing.Point(9, 130)
        Me.lblAntei1.Name = "lblAntei1"
        Me.lblAntei1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAntei1.RefreshWindow = Nothing
        Me.lblAntei1.Size = New System.Drawing.Size(58, 18)
        Me.lblAntei1.StopChangeEvent = True
        Me.lblAntei1.TabIndex = 24
        Me.lblAntei1.Text = "安定度 : "
        Me.lblAntei1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAntei1.TextIdent = "Stability"
        Me.lblAntei1.TransparentBackground = True
        Me.lblAntei1.UnitNo = -1
        '
        'lblSeido1
        '
        Me.lblSeido1.DataIdent = ""
        Me.lblSeido1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSeido1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSeido1.Location = New System.Drawing.Point(9, 172)
        Me.lblSeido1.Name = "lblSeido1"
        Me.lblSeido1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSeido1.RefreshWindow = Nothing
        Me.lblSeido1.Size = New System.Drawing.Size(58, 18)
        Me.lblSeido1.StopChangeEvent = True
        Me.lblSeido1.TabIndex = 23
        Me.lblSeido1.Text = "精度 : "
        Me.lblSeido1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSeido1.TextIdent = "Precision"
        Me.lblSeido1.TransparentBackground = True
        Me.lblSeido1.UnitNo = -1
        '
        'grpTurn1
        '
        Me.grpTurn1.Controls.Add(Me.lblTurnRange1)
        Me.grpTurn1.Controls.Add(Me.limTurnRange1)
        Me.grpTurn1.Controls.Add(Me.chkSerch1)
        Me.grpTurn1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTurn1.FrameWidth = 2
        Me.grpTurn1.Location = New System.Drawing.Point(11, 23)
        Me.grpTurn1.Name = "grpTurn1"
        Me.grpTurn1.Size = New System.Drawing.Size(296, 90)
        Me.grpTurn1.TextIdent = "Rotation"
        Me.grpTurn1.TitleColor = System.Drawing.Color.Black
        Me.grpTurn1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTurn1.TitleText = "　 回転"
        Me.grpTurn1.TransparentBackground = False
        '
        'lblTurnRange1
        '
        Me.lblTurnRange1.DataIdent = ""
        Me.lblTurnRange1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTurnRange1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTurnRange1.Location = New System.Drawing.Point(12, 22)
        Me.lblTurnRange1.Name = "lblTurnRange1"
        Me.lblTurnRange1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTurnRange1.RefreshWindow = Nothing
        Me.lblTurnRange1.Size = New System.Drawing.Size(95, 18)
        Me.lblTurnRange1.StopChangeEvent = True
        Me.lblTurnRange1.TabIndex = 24
        Me.lblTurnRange1.Text = "回転範囲 : "
        Me.lblTurnRange1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTurnRange1.TextIdent = "RotationAngle"
        Me.lblTurnRange1.TransparentBackground = True
        Me.lblTurnRange1.UnitNo = -1
        '
        'limTurnRange1
        '
        Me.limTurnRange1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limTurnRange1.BackColor = System.Drawing.SystemColors.Window
        Me.limTurnRange1.DataIdent = ""
        Me.limTurnRange1.DataIdentLow = "startAngle"
        Me.limTurnRange1.DataIdentUpp = "endAngle"
        Me.limTurnRange1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limTurnRange1.DecimalDigits = 0
        Me.limTurnRange1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limTurnRange1.Location = New System.Drawing.Point(109, 20)
        Me.limTurnRange1.LowValue = -45
        Me.limTurnRange1.MaxValue = 45
        Me.limTurnRange1.MinValue = -45
        Me.limTurnRange1.Name = "limTurnRange1"
        Me.limTurnRange1.RefreshWindow = Nothing
        Me.limTurnRange1.Size = New System.Drawing.Size(174, 20)
        Me.limTurnRange1.StopChangeEvent = True
        Me.limTurnRange1.TabIndex = 5
        Me.limTurnRange1.TextIdent = ""
        Me.limTurnRange1.TransparentBackground = True
        Me.limTurnRange1.UnitNo = -1
        Me.limTurnRange1.UppValue = 45
        '
        'chkSerch1
        '
        Me.chkSerch1.DataIdent = "smartMode"
        Me.chkSerch1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSerch1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSerch1.Location = New System.Drawing.Point(161, 51)
        Me.chkSerch1.Name = "chkSerch1"
        Me.chkSerch1.RefreshWindow = Nothing
        Me.chkSerch1.Size = New System.Drawing.Size(125, 18)
        Me.chkSerch1.TabIndex = 21
        Me.chkSerch1.Text = "スマートモード"
        Me.chkSerch1.TextIdent = "Robust"
        Me.chkSerch1.UnitNo = -1
        Me.chkSerch1.ValueOff = 0
        Me.chkSerch1.ValueOn = 1
        '
        'lblMessage2
        '
        Me.lblMessage2.DataIdent = ""
        Me.lblMessage2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMessage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessage2.Location = New System.Drawing.Point(16, 638)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage2.RefreshWindow = Nothing
        Me.lblMessage2.Size = New System.Drawing.Size(341, 16)
        Me.lblMessage2.StopChangeEvent = True
        Me.lblMessage2.TabIndex = 9
        Me.lblMessage2.Text = "全ての図形を再登録する必要があります。"
        Me.lblMessage2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage2.TextIdent = "Message4"
        Me.lblMessage2.TransparentBackground = True
        Me.lblMessage2.UnitNo = -1
        '
        'lblMessage
        '
        Me.lblMessage.DataIdent = ""
        Me.lblMessage.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessage.Location = New System.Drawing.Point(16, 624)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMessage.RefreshWindow = Nothing
        Me.lblMessage.Size = New System.Drawing.Size(341, 16)
        Me.lblMessage.StopChangeEvent = True
        Me.lblMessage.TabIndex = 8
        Me.lblMessage.Text = "モデルパラメータを変更すると、"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage.TextIdent = "Message3"
        Me.lblMessage.TransparentBackground = True
        Me.lblMessage.UnitNo = -1
        '
        'pnlModel
        '
        Me.pnlModel.Controls.Add(Me.listIndex)
        Me.pnlModel.Controls.Add(Me.listModel)
        Me.pnlModel.Controls.Add(Me.btnDelete)
        Me.pnlModel.Controls.Add(Me.txtModelNo)
        Me.pnlModel.Controls.Add(Me.btnEdit)
        Me.pnlModel.Controls.Add(Me.btnEntry)
        Me.pnlModel.Controls.Add(Me.lblNo)
        Me.pnlModel.Controls.Add(Me.lblRegInfo)
        Me.pnlModel.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlModel.FrameWidth = 2
        Me.pnlModel.Location = New System.Drawing.Point(13, 229)
        Me.pnlModel.Name = "pnlModel"
        Me.pnlModel.Size = New System.Drawing.Size(341, 389)
        Me.pnlModel.TextIdent = "SetModel"
        Me.pnlModel.TitleColor = System.Drawing.Color.Black
        Me.pnlModel.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlModel.TitleText = "設定モデル"
        Me.pnlModel.TransparentBackground = False
        '
        'listIndex
        '
        Me.listIndex.Columns.Add(Me.clmNo)
        Me.listIndex.Columns.Add(Me.clmNum)
        Me.listIndex.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.listIndex.FullRowSelect = True
        ListViewItem1.Text = "インデックス0"
        ListViewItem1.SubItems.Add("0")
        Me.listIndex.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.listIndex.Location = New System.Drawing.Point(3, 24)
        Me.listIndex.Name = "listIndex"
        Me.listIndex.Size = New System.Drawing.Size(175, 305)
        Me.listIndex.TabIndex = 2
        Me.listIndex.View = System.Windows.Forms.View.Details
        '
        'clmNo
        '
        Me.clmNo.Text = "No."
        Me.clmNo.Width = 104
        '
        'clmNum
        '
        Me.clmNum.Text = "個数"
        Me.clmNum.Width = 62
        '
        'listModel
        '
        Me.listModel.Columns.Add(Me.clmModel)
        Me.listModel.Columns.Add(Me.clmCenter)
        Me.listModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.listModel.FullRowSelect = True
        ListViewItem12.Text = "モデル0"
        ListViewItem12.SubItems.Add(" ")
        ListViewItem23.Text = "モデル1"
        ListViewItem23.SubItems.Add(" ")
        ListViewItem34.Text = "モデル2"
        ListViewItem34.SubItems.Add(" ")
        ListViewItem38.Text = "モデル3"
        ListViewItem38.SubItems.Add(" ")
        ListViewItem39.Text = "モデル4"
        ListViewItem39.SubItems.Add(" ")
        Me.listModel.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem12, ListViewItem23, ListViewItem34, ListViewItem38, ListViewItem39})
        Me.listModel.Location = New System.Drawing.Point(181, 24)
        Me.listModel.Name = "listModel"
        Me.listModel.Size = New System.Drawing.Size(157, 105)
        Me.listModel.TabIndex = 5
        Me.listModel.View = System.Windows.Forms.View.Details
        '
        'clmModel
        '
        Me.clmModel.Text = "モデル"
        Me.clmModel.Width = 66
        '
        'clmCenter
        '
        Me.clmCenter.Text = "中心座標"
        Me.clmCenter.Width = 85
        '
        'btnDelete
        '
        Me.btnDelete.BorderColor = System.Drawing.Color.Empty
        Me.btnDelete.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnDelete.DataIdent = ""
        Me.btnDelete.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDelete.DropDownMenu = Nothing
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDelete.Icon = Nothing
        Me.btnDelete.IconDisabled = Nothing
        Me.btnDelete.ImageDisabled = Nothing
        Me.btnDelete.ImageEnabledOFF = Nothing
        Me.btnDelete.ImageEnabledON = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(254, 338)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RefreshWindow = Nothing
        Me.btnDelete.Size = New System.Drawing.Size(80, 40)
        Me.btnDelete.StopChangeEvent = True
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "削除"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.TextIdent = "Delete"
        Me.btnDelete.TransparentBackground = False
        Me.btnDelete.UnitNo = -1
        '
        'txtModelNo
        '
        Me.txtModelNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtModelNo.Location = New System.Drawing.Point(197, 24)
        Me.txtModelNo.Name = "txtModelNo"
        Me.txtModelNo.ReadOnly = True
        Me.txtModelNo.Size = New System.Drawing.Size(36, 20)
        Me.txtModelNo.TabIndex = 4
        Me.txtModelNo.Text = "0"
        Me.txtModelNo.Visible = False
        '
        'btnEdit
        '
        Me.btnEdit.BorderColor = System.Drawing.Color.Empty
        Me.btnEdit.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnEdit.DataIdent = ""
        Me.btnEdit.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEdit.DropDownMenu = Nothing
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEdit.Icon = Nothing
        Me.btnEdit.IconDisabled = Nothing
        Me.btnEdit.ImageDisabled = Nothing
        Me.btnEdit.ImageEnabledOFF = Nothing
        Me.btnEdit.ImageEnabledON = Nothing
        Me.btnEdit.Location = New System.Drawing.Point(168, 338)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RefreshWindow = Nothing
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.StopChangeEvent = True
        Me.btnEdit.TabIndex = 5
        Me.btnEdit.Text = "編集"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEdit.TextIdent = "Edit"
        Me.btnEdit.TransparentBackground = False
        Me.btnEdit.UnitNo = -1
        '
        'btnEntry
        '
        Me.btnEntry.BorderColor = System.Drawing.Color.Empty
        Me.btnEntry.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnEntry.DataIdent = ""
        Me.btnEntry.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEntry.DropDownMenu = Nothing
        Me.btnEntry.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEntry.Icon = Nothing
        Me.btnEntry.IconDisabled = Nothing
        Me.btnEntry.ImageDisabled = Nothing
        Me.btnEntry.ImageEnabledOFF = Nothing
        Me.btnEntry.ImageEnabledON = Nothing
        Me.btnEntry.Location = New System.Drawing.Point(71, 338)
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.RefreshWindow = Nothing
        Me.btnEntry.Size = New System.Drawing.Size(80, 40)
        Me.btnEntry.StopChangeEvent = True
        Me.btnEntry.TabIndex = 4
        Me.btnEntry.Text = "モデル登録"
        Me.btnEntry.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEntry.TextIdent = "Regist"
        Me.btnEntry.TransparentBackground = False
        Me.btnEntry.UnitNo = -1
        '
        'lblNo
        '
        Me.lblNo.DataIdent = ""
        Me.lblNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNo.Location = New System.Drawing.Point(155, 27)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNo.RefreshWindow = Nothing
        Me.lblNo.Size = New System.Drawing.Size(38, 18)
        Me.lblNo.StopChangeEvent = True
        Me.lblNo.TabIndex = 3
        Me.lblNo.Text = "No ： "
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNo.TextIdent = ""
        Me.lblNo.TransparentBackground = True
        Me.lblNo.UnitNo = -1
        Me.lblNo.Visible = False
        '
        'lblRegInfo
        '
        Me.lblRegInfo.DataIdent = ""
        Me.lblRegInfo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRegInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRegInfo.Location = New System.Drawing.Point(21, 27)
        Me.lblRegInfo.Name = "lblRegInfo"
        Me.lblRegInfo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRegInfo.RefreshWindow = Nothing
        Me.lblRegInfo.Size = New System.Drawing.Size(132, 18)
        Me.lblRegInfo.StopChangeEvent = True
        Me.lblRegInfo.TabIndex = 1
        Me.lblRegInfo.Text = "登録情報"
        Me.lblRegInfo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRegInfo.TextIdent = ""
        Me.lblRegInfo.TransparentBackground = True
        Me.lblRegInfo.UnitNo = -1
        Me.lblRegInfo.Visible = False
        '
        'grppnlRegister
        '
        Me.grppnlRegister.Controls.Add(Me.figsetSetting)
        Me.grppnlRegister.FrameColor = System.Drawing.SystemColors.Control
        Me.grppnlRegister.FrameWidth = 0
        Me.grppnlRegister.Location = New System.Drawing.Point(0, 0)
        Me.grppnlRegister.Name = "grppnlRegister"
        Me.grppnlRegister.Size = New System.Drawing.Size(352, 618)
        Me.grppnlRegister.TextIdent = ""
        Me.grppnlRegister.TitleColor = System.Drawing.SystemColors.Control
        Me.grppnlRegister.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grppnlRegister.TitleText = ""
        Me.grppnlRegister.TransparentBackground = True
        '
        'figsetSetting
        '
        Me.figsetSetting.CautionMessage = "図形登録してください"
        Me.figsetSetting.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.figsetSetting.CircleMode = 0
        Me.figsetSetting.DataIdent = ""
        Me.figsetSetting.DataIdentNum_Figure = 0
        Me.figsetSetting.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetSetting.DeleteDisable = False
        Me.figsetSetting.FigureKind = 0
        Me.figsetSetting.FigureMax = 1
        Me.figsetSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetSetting.ImageWindow = Nothing
        Me.figsetSetting.LineArrowMode = False
        Me.figsetSetting.Location = New System.Drawing.Point(13, 15)
        Me.figsetSetting.Name = "figsetSetting"
        Me.figsetSetting.NotOnlyFigureEnabled = False
        Me.figsetSetting.OrNotEnabled = True
        Me.figsetSetting.RefreshWindow = Nothing
        Me.figsetSetting.SelectedIndex = 0
        Me.figsetSetting.Size = New System.Drawing.Size(320, 420)
        Me.figsetSetting.StopChangeEvent = True
        Me.figsetSetting.TabIndex = 21
        Me.figsetSetting.TextIdent = ""
        Me.figsetSetting.TransparentBackground = True
        Me.figsetSetting.UnitNo = -1
        '
        'tabParameter
        '
        Me.tabParameter.Controls.Add(Me.GroupPanel3)
        Me.tabParameter.Location = New System.Drawing.Point(4, 22)
        Me.tabParameter.Name = "tabParameter"
        Me.tabParameter.Size = New System.Drawing.Size(1016, 702)
        Me.tabParameter.Text = "計測パラメータ"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.vsDCand)
        Me.GroupPanel3.Controls.Add(Me.lblDCand)
        Me.GroupPanel3.Controls.Add(Me.vsRCand)
        Me.GroupPanel3.Controls.Add(Me.lblRCand)
        Me.GroupPanel3.Controls.Add(Me.vsCorr)
        Me.GroupPanel3.Controls.Add(Me.lblCorr)
        Me.GroupPanel3.Controls.Add(Me.lblCharacter)
        Me.GroupPanel3.Controls.Add(Me.listParam)
        Me.GroupPanel3.Controls.Add(Me.cbAllSet)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 2
        Me.GroupPanel3.Location = New System.Drawing.Point(13, 5)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(341, 525)
        Me.GroupPanel3.TextIdent = "MeasureCond"
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = "計測条件"
        Me.GroupPanel3.TransparentBackground = True
        '
        'vsDCand
        '
        Me.vsDCand.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsDCand.DataIdent = ""
        Me.vsDCand.DataType = FZ_CustomControl.DATATYPE.None
        Me.vsDCand.DecimalDigits = 0
        Me.vsDCand.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.vsDCand.Interval = 100
        Me.vsDCand.Location = New System.Drawing.Point(163, 482)
        Me.vsDCand.MaxValue = 100
        Me.vsDCand.MinValue = 0
        Me.vsDCand.Name = "vsDCand"
        Me.vsDCand.PushChange = 1
        Me.vsDCand.PushMargin = 500
        Me.vsDCand.RefreshWindow = Nothing
        Me.vsDCand.Size = New System.Drawing.Size(164, 25)
        Me.vsDCand.StopChangeEvent = True
        Me.vsDCand.TabIndex = 10
        Me.vsDCand.Text = "ValueSetControl3"
        Me.vsDCand.TextIdent = ""
        Me.vsDCand.TransparentBackground = True
        Me.vsDCand.UnitNo = -1
        Me.vsDCand.Value = 0
        '
        'lblDCand
        '
        Me.lblDCand.DataIdent = ""
        Me.lblDCand.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDCand.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDCand.Location = New System.Drawing.Point(12, 482)
        Me.lblDCand.Name = "lblDCand"
        Me.lblDCand.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDCand.RefreshWindow = Nothing
        Me.lblDCand.Size = New System.Drawing.Size(145, 18)
        Me.lblDCand.StopChangeEvent = True
        Me.lblDCand.TabIndex = 9
        Me.lblDCand.Text = "候補点レベル（詳細）:"
        Me.lblDCand.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDCand.TextIdent = "DetailCandidate"
        Me.lblDCand.TransparentBackground = True
        Me.lblDCand.UnitNo = -1
        '
        'vsRCand
        '
        Me.vsRCand.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsRCand.DataIdent = ""
        Me.vsRCand.DataType = FZ_CustomControl.DATATYPE.None
        Me.vsRCand.DecimalDigits = 0
        Me.vsRCand.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.vsRCand.Interval = 100
        Me.vsRCand.Location = New System.Drawing.Point(163, 451)
        Me.vsRCand.MaxValue = 100
        Me.vsRCand.MinValue = 0
        Me.vsRCand.Name = "vsRCand"
        Me.vsRCand.PushChange = 1
        Me.vsRCand.PushMargin = 500
        Me.vsRCand.RefreshWindow = Nothing
        Me.vsRCand.Size = New System.Drawing.Size(164, 25)
        Me.vsRCand.StopChangeEvent = True
        Me.vsRCand.TabIndex = 8
        Me.vsRCand.Text = "ValueSetControl2"
        Me.vsRCand.TextIdent = ""
        Me.vsRCand.TransparentBackground = True
        Me.vsRCand.UnitNo = -1
        Me.vsRCand.Value = 0
        '
        'lblRCand
        '
        Me.lblRCand.DataIdent = ""
        Me.lblRCand.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRCand.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRCand.Location = New System.Drawing.Point(12, 451)
        Me.lblRCand.Name = "lblRCand"
        Me.lblRCand.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRCand.RefreshWindow = Nothing
        Me.lblRCand.Size = New System.Drawing.Size(145, 18)
        Me.lblRCand.StopChangeEvent = True
        Me.lblRCand.TabIndex = 7
        Me.lblRCand.Text = "候補点レベル（粗）: "
        Me.lblRCand.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRCand.TextIdent = "RoughCandidate"
        Me.lblRCand.TransparentBackground = True
        Me.lblRCand.UnitNo = -1
        '
        'vsCorr
        '
        Me.vsCorr.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsCorr.DataIdent = ""
        Me.vsCorr.DataType = FZ_CustomControl.DATATYPE.None
        Me.vsCorr.DecimalDigits = 0
        Me.vsCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.vsCorr.Interval = 100
        Me.vsCorr.Location = New System.Drawing.Point(163, 420)
        Me.vsCorr.MaxValue = 100
        Me.vsCorr.MinValue = 0
        Me.vsCorr.Name = "vsCorr"
        Me.vsCorr.PushChange = 1
        Me.vsCorr.PushMargin = 500
        Me.vsCorr.RefreshWindow = Nothing
        Me.vsCorr.Size = New System.Drawing.Size(164, 25)
        Me.vsCorr.StopChangeEvent = True
        Me.vsCorr.TabIndex = 6
        Me.vsCorr.Text = "ValueSetControl1"
        Me.vsCorr.TextIdent = ""
        Me.vsCorr.TransparentBackground = True
        Me.vsCorr.UnitNo = -1
        Me.vsCorr.Value = 0
        '
        'lblCorr
        '
        Me.lblCorr.DataIdent = ""
        Me.lblCorr.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCorr.Location = New System.Drawing.Point(12, 420)
        Me.lblCorr.Name = "lblCorr"
        Me.lblCorr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCorr.RefreshWindow = Nothing
        Me.lblCorr.Size = New System.Drawing.Size(145, 18)
        Me.lblCorr.StopChangeEvent = True
        Me.lblCorr.TabIndex = 5
        Me.lblCorr.Text = "相関値上限値:"
        Me.lblCorr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCorr.TextIdent = "Corrlation"
        Me.lblCorr.TransparentBackground = True
        Me.lblCorr.UnitNo = -1
        '
        'lblCharacter
        '
        Me.lblCharacter.DataIdent = ""
        Me.lblCharacter.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCharacter.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCharacter.Location = New System.Drawing.Point(12, 397)
        Me.lblCharacter.Name = "lblCharacter"
        Me.lblCharacter.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCharacter.RefreshWindow = Nothing
        Me.lblCharacter.Size = New System.Drawing.Size(212, 17)
        Me.lblCharacter.StopChangeEvent = True
        Me.lblCharacter.TabIndex = 4
        Me.lblCharacter.Text = "文字 : "
        Me.lblCharacter.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCharacter.TextIdent = "Chara2"
        Me.lblCharacter.TransparentBackground = True
        Me.lblCharacter.UnitNo = -1
        Me.lblCharacter.Visible = False
        '
        'listParam
        '
        Me.listParam.Columns.Add(Me.clmChar)
        Me.listParam.Columns.Add(Me.clmCorr)
        Me.listParam.Columns.Add(Me.clmRCand)
        Me.listParam.Columns.Add(Me.clmDCand)
        Me.listParam.Enabled = False
        Me.listParam.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.listParam.FullRowSelect = True
        ListViewItem40.Text = "インデックス0"
        ListViewItem40.SubItems.Add("0")
        ListViewItem41.Text = ""
        ListViewItem42.Text = ""
        ListViewItem2.Text = ""
        ListViewItem3.Text = ""
        ListViewItem4.Text = ""
        ListViewItem5.Text = ""
        ListViewItem6.Text = ""
        ListViewItem7.Text = ""
        ListViewItem8.Text = ""
        ListViewItem9.Text = ""
        ListViewItem10.Text = ""
        ListViewItem11.Text = ""
        ListViewItem13.Text = ""
        ListViewItem14.Text = ""
        ListViewItem15.Text = ""
        ListViewItem16.Text = ""
        ListViewItem17.Text = ""
        ListViewItem18.Text = ""
        ListViewItem19.Text = ""
        ListViewItem20.Text = ""
        ListViewItem21.Text = ""
        ListViewItem22.Text = ""
        ListViewItem24.Text = ""
        ListViewItem25.Text = ""
        ListViewItem26.Text = ""
        ListViewItem27.Text = ""
        ListViewItem28.Text = ""
        ListViewItem29.Text = ""
        ListViewItem30.Text = ""
        ListViewItem31.Text = ""
        ListViewItem32.Text = ""
        ListViewItem33.Text = ""
        ListViewItem35.Text = ""
        ListViewItem36.Text = ""
        ListViewItem37.Text = ""
        Me.listParam.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem35, ListViewItem36, ListViewItem37})
        Me.listParam.Location = New System.Drawing.Point(12, 51)
        Me.listParam.Name = "listParam"
        Me.listParam.Size = New System.Drawing.Size(315, 340)
        Me.listParam.TabIndex = 3
        Me.listParam.View = System.Windows.Forms.View.Details
        '
        'clmChar
        '
        Me.clmChar.Text = "文字"
        Me.clmChar.Width = 60
        '
        'clmCorr
        '
        Me.clmCorr.Text = "相関値"
        Me.clmCorr.Width = 80
        '
        'clmRCand
        '
        Me.clmRCand.Text = "粗候補点"
        Me.clmRCand.Width = 80
        '
        'clmDCand
        '
        Me.clmDCand.Text = "詳細候補点"
        Me.clmDCand.Width = 80
        '
        'cbAllSet
        '
        Me.cbAllSet.Checked = True
        Me.cbAllSet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAllSet.DataIdent = ""
        Me.cbAllSet.DataType = FZ_CustomControl.DATATYPE.None
        Me.cbAllSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbAllSet.Location = New System.Drawing.Point(12, 27)
        Me.cbAllSet.Name = "cbAllSet"
        Me.cbAllSet.RefreshWindow = Nothing
        Me.cbAllSet.Size = New System.Drawing.Size(124, 18)
        Me.cbAllSet.TabIndex = 0
        Me.cbAllSet.Text = "一括で設定する"
        Me.cbAllSet.TextIdent = "AllSelect"
        Me.cbAllSet.UnitNo = -1
        Me.cbAllSet.ValueOff = 0
        Me.cbAllSet.ValueOn = 1
        '
        'tabAuto
        '
        Me.tabAuto.Controls.Add(Me.btnClearModel)
        Me.tabAuto.Controls.Add(Me.btnAutoModel)
        Me.tabAuto.Controls.Add(Me.rbRegion)
        Me.tabAuto.Controls.Add(Me.btnAutoRegion)
        Me.tabAuto.Controls.Add(Me.rbModel)
        Me.tabAuto.Location = New System.Drawing.Point(4, 22)
        Me.tabAuto.Name = "tabAuto"
        Me.tabAuto.Size = New System.Drawing.Size(1016, 702)
        Me.tabAuto.Text = "自動切出"
        '
        'btnClearModel
        '
        Me.btnClearModel.BorderColor = System.Drawing.Color.Empty
        Me.btnClearModel.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnClearModel.DataIdent = ""
        Me.btnClearModel.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnClearModel.DropDownMenu = Nothing
        Me.btnClearModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnClearModel.Icon = Nothing
        Me.btnClearModel.IconDisabled = Nothing
        Me.btnClearModel.ImageDisabled = Nothing
        Me.btnClearModel.ImageEnabledOFF = Nothing
        Me.btnClearModel.ImageEnabledON = Nothing
        Me.btnClearModel.Location = New System.Drawing.Point(213, 280)
        Me.btnClearModel.Name = "btnClearModel"
        Me.btnClearModel.RefreshWindow = Me.imgMain
        Me.btnClearModel.Size = New System.Drawing.Size(120, 40)
        Me.btnClearModel.StopChangeEvent = True
        Me.btnClearModel.TabIndex = 28
        Me.btnClearModel.Text = "モデル領域クリア"
        Me.btnClearModel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClearModel.TextIdent = "btnClearModel"
        Me.btnClearModel.TransparentBackground = False
        Me.btnClearModel.UnitNo = -1
        '
        'btnAutoModel
        '
        Me.btnAutoModel.BorderColor = System.Drawing.Color.Empty
        Me.btnAutoModel.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnAutoModel.DataIdent = ""
        Me.btnAutoModel.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAutoModel.DropDownMenu = Nothing
        Me.btnAutoModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnAutoModel.Icon = Nothing
        Me.btnAutoModel.IconDisabled = Nothing
        Me.btnAutoModel.ImageDisabled = Nothing
        Me.btnAutoModel.ImageEnabledOFF = Nothing
        Me.btnAutoModel.ImageEnabledON = Nothing
        Me.btnAutoModel.Location = New System.Drawing.Point(213, 222)
        Me.btnAutoModel.Name = "btnAutoModel"
        Me.btnAutoModel.RefreshWindow = Me.imgMain
        Me.btnAutoModel.Size = New System.Drawing.Size(120, 40)
        Me.btnAutoModel.StopChangeEvent = True
        Me.btnAutoModel.TabIndex = 27
        Me.btnAutoModel.Text = "自動モデル登録"
        Me.btnAutoModel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAutoModel.TextIdent = "btnAutoRegist"
        Me.btnAutoModel.TransparentBackground = False
        Me.btnAutoModel.UnitNo = -1
        '
        'rbRegion
        '
        Me.rbRegion.Checked = True
        Me.rbRegion.DataIdent = ""
        Me.rbRegion.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbRegion.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbRegion.Location = New System.Drawing.Point(13, 19)
        Me.rbRegion.Name = "rbRegion"
        Me.rbRegion.RefreshWindow = Nothing
        Me.rbRegion.Size = New System.Drawing.Size(178, 18)
        Me.rbRegion.TabIndex = 23
        Me.rbRegion.Text = "自動切出領域"
        Me.rbRegion.TextIdent = "AutoRegion"
        Me.rbRegion.TransparentBackground = True
        Me.rbRegion.UnitNo = -1
        Me.rbRegion.Value = -9999
        '
        'btnAutoRegion
        '
        Me.btnAutoRegion.BorderColor = System.Drawing.Color.Empty
        Me.btnAutoRegion.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnAutoRegion.DataIdent = ""
        Me.btnAutoRegion.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnAutoRegion.DropDownMenu = Nothing
        Me.btnAutoRegion.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnAutoRegion.Icon = Nothing
        Me.btnAutoRegion.IconDisabled = Nothing
        Me.btnAutoRegion.ImageDisabled = Nothing
        Me.btnAutoRegion.ImageEnabledOFF = Nothing
        Me.btnAutoRegion.ImageEnabledON = Nothing
        Me.btnAutoRegion.Location = New System.Drawing.Point(213, 166)
        Me.btnAutoRegion.Name = "btnAutoRegion"
        Me.btnAutoRegion.RefreshWindow = Me.imgMain
        Me.btnAutoRegion.Size = New System.Drawing.Size(120, 40)
        Me.btnAutoRegion.StopChangeEvent = True
        Me.btnAutoRegion.TabIndex = 26
        Me.btnAutoRegion.Text = "自動切出"
        Me.btnAutoRegion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAutoRegion.TextIdent = "btnAutoExtract"
        Me.btnAutoRegion.TransparentBackground = False
        Me.btnAutoRegion.UnitNo = -1
        '
        'rbModel
        '
        Me.rbModel.DataIdent = ""
        Me.rbModel.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbModel.Location = New System.Drawing.Point(197, 19)
        Me.rbModel.Name = "rbModel"
        Me.rbModel.RefreshWindow = Nothing
        Me.rbModel.Size = New System.Drawing.Size(150, 18)
        Me.rbModel.TabIndex = 24
        Me.rbModel.TabStop = False
        Me.rbModel.Text = "自動切出モデル"
        Me.rbModel.TextIdent = "AutoModel"
        Me.rbModel.TransparentBackground = True
        Me.rbModel.UnitNo = -1
        Me.rbModel.Value = -9999
        '
        'btnPage1_2
        '
        Me.btnPage1_2.BorderColor = System.Drawing.Color.Empty
        Me.btnPage1_2.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnPage1_2.DataIdent = ""
        Me.btnPage1_2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPage1_2.DropDownMenu = Nothing
        Me.btnPage1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnPage1_2.Icon = Nothing
        Me.btnPage1_2.IconDisabled = Nothing
        Me.btnPage1_2.ImageDisabled = Nothing
        Me.btnPage1_2.ImageEnabledOFF = Nothing
        Me.btnPage1_2.ImageEnabledON = Nothing
        Me.btnPage1_2.Location = New System.Drawing.Point(9, 128)
        Me.btnPage1_2.Name = "btnPage1_2"
        Me.btnPage1_2.RefreshWindow = Nothing
        Me.btnPage1_2.Size = New System.Drawing.Size(80, 25)
        Me.btnPage1_2.StopChangeEvent = True
        Me.btnPage1_2.TabIndex = 8
        Me.btnPage1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPage1_2.TextIdent = ""
        Me.btnPage1_2.TransparentBackground = False
        Me.btnPage1_2.UnitNo = -1
        '
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(23, 52)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(58, 18)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 12
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = ""
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(23, 106)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(157, 16)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 15
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx6.TextIdent = ""
        Me.LabelEx6.TransparentBackground = True
        Me.LabelEx6.UnitNo = -1
        '
        'LabelEx7
        '
        Me.LabelEx7.DataIdent = ""
        Me.LabelEx7.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx7.Location = New System.Drawing.Point(79, 52)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(46, 16)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 13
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
        Me.LabelEx8.Location = New System.Drawing.Point(23, 82)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(157, 16)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 14
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = ""
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
        '
        'btnPage1
        '
        Me.btnPage1.BorderColor = System.Drawing.Color.Empty
        Me.btnPage1.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnPage1.DataIdent = ""
        Me.btnPage1.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPage1.DropDownMenu = Nothing
        Me.btnPage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnPage1.Icon = Nothing
        Me.btnPage1.IconDisabled = Nothing
        Me.btnPage1.ImageDisabled = Nothing
        Me.btnPage1.ImageEnabledOFF = Nothing
        Me.btnPage1.ImageEnabledON = Nothing
        Me.btnPage1.Location = New System.Drawing.Point(9, 128)
        Me.btnPage1.Name = "btnPage1"
        Me.btnPage1.RefreshWindow = Nothing
        Me.btnPage1.Size = New System.Drawing.Size(80, 25)
        Me.btnPage1.StopChangeEvent = True
        Me.btnPage1.TabIndex = 9
        Me.btnPage1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPage1.TextIdent = ""
        Me.btnPage1.TransparentBackground = False
        Me.btnPage1.UnitNo = -1
        '
        'lblSerchSpeed
        '
        Me.lblSerchSpeed.DataIdent = ""
        Me.lblSerchSpeed.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchSpeed.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchSpeed.Location = New System.Drawing.Point(23, 54)
        Me.lblSerchSpeed.Name = "lblSerchSpeed"
        Me.lblSerchSpeed.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchSpeed.RefreshWindow = Nothing
        Me.lblSerchSpeed.Size = New System.Drawing.Size(113, 16)
        Me.lblSerchSpeed.StopChangeEvent = True
        Me.lblSerchSpeed.TabIndex = 18
        Me.lblSerchSpeed.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchSpeed.TextIdent = ""
        Me.lblSerchSpeed.TransparentBackground = True
        Me.lblSerchSpeed.UnitNo = -1
        '
        'trbarSerchSpeed
        '
        Me.trbarSerchSpeed.DataIdent = "searchSpeed"
        Me.trbarSerchSpeed.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trbarSerchSpeed.DecimalDigits = 0
        Me.trbarSerchSpeed.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trbarSerchSpeed.Interval = 100
        Me.trbarSerchSpeed.LargeChange = 1
        Me.trbarSerchSpeed.Location = New System.Drawing.Point(68, 48)
        Me.trbarSerchSpeed.MaxValue = 10
        Me.trbarSerchSpeed.Measurement = 5
        Me.trbarSerchSpeed.MinValue = 1
        Me.trbarSerchSpeed.Name = "trbarSerchSpeed"
        Me.trbarSerchSpeed.PushMargin = 500
        Me.trbarSerchSpeed.RefreshWindow = Nothing
        Me.trbarSerchSpeed.Size = New System.Drawing.Size(252, 45)
        Me.trbarSerchSpeed.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.trbarSerchSpeed.SmallChange = 1
        Me.trbarSerchSpeed.StopChangeEvent = True
        Me.trbarSerchSpeed.TabIndex = 19
        Me.trbarSerchSpeed.TabStop = False
        Me.trbarSerchSpeed.TextIdent = ""
        Me.trbarSerchSpeed.TickFrequency = 1
        Me.trbarSerchSpeed.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trbarSerchSpeed.Title = ""
        Me.trbarSerchSpeed.TrackBarOnly = False
        Me.trbarSerchSpeed.TransparentBackground = True
        Me.trbarSerchSpeed.UnitNo = -1
        '
        'btnPage2
        '
        Me.btnPage2.BorderColor = System.Drawing.Color.Empty
        Me.btnPage2.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnPage2.DataIdent = ""
        Me.btnPage2.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnPage2.DropDownMenu = Nothing
        Me.btnPage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnPage2.Icon = Nothing
        Me.btnPage2.IconDisabled = Nothing
        Me.btnPage2.ImageDisabled = Nothing
        Me.btnPage2.ImageEnabledOFF = Nothing
        Me.btnPage2.ImageEnabledON = Nothing
        Me.btnPage2.Location = New System.Drawing.Point(9, 126)
        Me.btnPage2.Name = "btnPage2"
        Me.btnPage2.RefreshWindow = Nothing
        Me.btnPage2.Size = New System.Drawing.Size(80, 25)
        Me.btnPage2.StopChangeEvent = True
        Me.btnPage2.TabIndex = 22
        Me.btnPage2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPage2.TextIdent = ""
        Me.btnPage2.TransparentBackground = False
        Me.btnPage2.UnitNo = -1
        '
        'chkSerch
        '
        Me.chkSerch.DataIdent = "robustMode"
        Me.chkSerch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSerch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSerch.Location = New System.Drawing.Point(9, 102)
        Me.chkSerch.Name = "chkSerch"
        Me.chkSerch.RefreshWindow = Nothing
        Me.chkSerch.Size = New System.Drawing.Size(139, 18)
        Me.chkSerch.TabIndex = 21
        Me.chkSerch.Text = "高精度サーチ"
        Me.chkSerch.TextIdent = ""
        Me.chkSerch.UnitNo = -1
        Me.chkSerch.ValueOff = 0
        Me.chkSerch.ValueOn = 1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.LabelEx1)
        Me.GroupPanel1.Controls.Add(Me.rdoSou)
        Me.GroupPanel1.Controls.Add(Me.rdoKei)
        Me.GroupPanel1.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.FrameWidth = 0
        Me.GroupPanel1.Location = New System.Drawing.Point(6, 18)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(314, 25)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = True
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(3, 8)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(119, 16)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 3
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'rdoSou
        '
        Me.rdoSou.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoSou.Checked = True
        Me.rdoSou.DataIdent = "searchMode"
        Me.rdoSou.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSou.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSou.Location = New System.Drawing.Point(123, 5)
        Me.rdoSou.Name = "rdoSou"
        Me.rdoSou.RefreshWindow = Nothing
        Me.rdoSou.Size = New System.Drawing.Size(70, 21)
        Me.rdoSou.TabIndex = 2
        Me.rdoSou.Text = "相関"
        Me.rdoSou.TextIdent = ""
        Me.rdoSou.TransparentBackground = True
        Me.rdoSou.UnitNo = -1
        Me.rdoSou.Value = 0
        '
        'rdoKei
        '
        Me.rdoKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoKei.Checked = True
        Me.rdoKei.DataIdent = "searchMode"
        Me.rdoKei.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoKei.Location = New System.Drawing.Point(212, 5)
        Me.rdoKei.Name = "rdoKei"
        Me.rdoKei.RefreshWindow = Nothing
        Me.rdoKei.Size = New System.Drawing.Size(81, 21)
        Me.rdoKei.TabIndex = 1
        Me.rdoKei.TabStop = False
        Me.rdoKei.Text = "形状"
        Me.rdoKei.TextIdent = ""
        Me.rdoKei.TransparentBackground = True
        Me.rdoKei.UnitNo = -1
        Me.rdoKei.Value = 1
        '
        'chkSubPic
        '
        Me.chkSubPic.DataIdent = "subPixel"
        Me.chkSubPic.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSubPic.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSubPic.Location = New System.Drawing.Point(193, 102)
        Me.chkSubPic.Name = "chkSubPic"
        Me.chkSubPic.RefreshWindow = Nothing
        Me.chkSubPic.Size = New System.Drawing.Size(127, 18)
        Me.chkSubPic.TabIndex = 17
        Me.chkSubPic.Text = "サブピクセル　　　　　"
        Me.chkSubPic.TextIdent = ""
        Me.chkSubPic.UnitNo = -1
        Me.chkSubPic.ValueOff = 0
        Me.chkSubPic.ValueOn = 1
        '
        'limTurnRange
        '
        Me.limTurnRange.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limTurnRange.BackColor = System.Drawing.SystemColors.Window
        Me.limTurnRange.DataIdent = ""
        Me.limTurnRange.DataIdentLow = "startAngle"
        Me.limTurnRange.DataIdentUpp = "endAngle"
        Me.limTurnRange.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limTurnRange.DecimalDigits = 0
        Me.limTurnRange.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limTurnRange.Location = New System.Drawing.Point(146, 73)
        Me.limTurnRange.LowValue = -180
        Me.limTurnRange.MaxValue = 180
        Me.limTurnRange.MinValue = -180
        Me.limTurnRange.Name = "limTurnRange"
        Me.limTurnRange.RefreshWindow = Nothing
        Me.limTurnRange.Size = New System.Drawing.Size(174, 20)
        Me.limTurnRange.StopChangeEvent = True
        Me.limTurnRange.TabIndex = 5
        Me.limTurnRange.TextIdent = ""
        Me.limTurnRange.TransparentBackground = True
        Me.limTurnRange.UnitNo = -1
        Me.limTurnRange.UppValue = 180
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
        'sldValue
        '
        Me.sldValue.DataIdent = ""
        Me.sldValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.sldValue.DecimalDigits = 0
        Me.sldValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldValue.Interval = 100
        Me.sldValue.LargeChange = 10
        Me.sldValue.Location = New System.Drawing.Point(20, 25)
        Me.sldValue.MaxValue = 100
        Me.sldValue.Measurement = 0
        Me.sldValue.MinValue = 0
        Me.sldValue.Name = "sldValue"
        Me.sldValue.PushMargin = 500
        Me.sldValue.RefreshWindow = Nothing
        Me.sldValue.Size = New System.Drawing.Size(302, 70)
        Me.sldValue.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldValue.SmallChange = 1
        Me.sldValue.StopChangeEvent = True
        Me.sldValue.TabIndex = 0
        Me.sldValue.TabStop = False
        Me.sldValue.TextIdent = ""
        Me.sldValue.TickFrequency = 10
        Me.sldValue.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldValue.Title = "相関値"
        Me.sldValue.TrackBarOnly = False
        Me.sldValue.TransparentBackground = False
        Me.sldValue.UnitNo = -1
        '
        'menuIndex
        '
        Me.menuIndex.MenuItems.Add(Me.MenuItem1)
        Me.menuIndex.MenuItems.Add(Me.MenuItem2)
        Me.menuIndex.MenuItems.Add(Me.MenuItem3)
        Me.menuIndex.MenuItems.Add(Me.MenuItem4)
        Me.menuIndex.MenuItems.Add(Me.MenuItem5)
        Me.menuIndex.MenuItems.Add(Me.MenuItem6)
        Me.menuIndex.MenuItems.Add(Me.MenuItem7)
        Me.menuIndex.MenuItems.Add(Me.MenuItem8)
        Me.menuIndex.MenuItems.Add(Me.MenuItem9)
        Me.menuIndex.MenuItems.Add(Me.MenuItem10)
        Me.menuIndex.MenuItems.Add(Me.MenuItem11)
        Me.menuIndex.MenuItems.Add(Me.MenuItem12)
        Me.menuIndex.MenuItems.Add(Me.MenuItem13)
        Me.menuIndex.MenuItems.Add(Me.MenuItem14)
        Me.menuIndex.MenuItems.Add(Me.MenuItem15)
        Me.menuIndex.MenuItems.Add(Me.MenuItem16)
        Me.menuIndex.MenuItems.Add(Me.MenuItem17)
        Me.menuIndex.MenuItems.Add(Me.MenuItem18)
        Me.menuIndex.MenuItems.Add(Me.MenuItem19)
        Me.menuIndex.MenuItems.Add(Me.MenuItem20)
        Me.menuIndex.MenuItems.Add(Me.MenuItem21)
        Me.menuIndex.MenuItems.Add(Me.MenuItem22)
        Me.menuIndex.MenuItems.Add(Me.MenuItem23)
        Me.menuIndex.MenuItems.Add(Me.MenuItem24)
        Me.menuIndex.MenuItems.Add(Me.MenuItem25)
        Me.menuIndex.MenuItems.Add(Me.MenuItem26)
        Me.menuIndex.MenuItems.Add(Me.MenuItem27)
        Me.menuIndex.MenuItems.Add(Me.MenuItem28)
        Me.menuIndex.MenuItems.Add(Me.MenuItem29)
        Me.menuIndex.MenuItems.Add(Me.MenuItem30)
        Me.menuIndex.MenuItems.Add(Me.MenuItem31)
        Me.menuIndex.MenuItems.Add(Me.MenuItem32)
        Me.menuIndex.MenuItems.Add(Me.MenuItem33)
        Me.menuIndex.MenuItems.Add(Me.MenuItem34)
        Me.menuIndex.MenuItems.Add(Me.MenuItem35)
        Me.menuIndex.MenuItems.Add(Me.MenuItem36)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "0"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "1"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "2"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "3"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "4"
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "5"
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "6"
        '
        'MenuItem8
        '
        Me.MenuItem8.Text = "7"
        '
        'MenuItem9
        '
        Me.MenuItem9.Text = "8"
        '
        'MenuItem10
        '
        Me.MenuItem10.Text = "9"
        '
        'MenuItem11
        '
        Me.MenuItem11.Text = "A"
        '
        'MenuItem12
        '
        Me.MenuItem12.Text = "B"
        '
        'MenuItem13
        '
        Me.MenuItem13.Text = "C"
        '
        'MenuItem14
        '
        Me.MenuItem14.Text = "D"
        '
        'MenuItem15
        '
        Me.MenuItem15.Text = "E"
        '
        'MenuItem16
        '
        Me.MenuItem16.Text = "F"
        '
        'MenuItem17
        '
        Me.MenuItem17.Text = "G"
        '
        'MenuItem18
        '
        Me.MenuItem18.Text = "H"
        '
        'MenuItem19
        '
        Me.MenuItem19.Text = "I"
        '
        'MenuItem20
        '
        Me.MenuItem20.Text = "J"
        '
        'MenuItem21
        '
        Me.MenuItem21.Text = "K"
        '
        'MenuItem22
        '
        Me.MenuItem22.Text = "L"
        '
        'MenuItem23
        '
        Me.MenuItem23.Text = "M"
        '
        'MenuItem24
        '
        Me.MenuItem24.Text = "N"
        '
        'MenuItem25
        '
        Me.MenuItem25.Text = "O"
        '
        'MenuItem26
        '
        Me.MenuItem26.Text = "P"
        '
        'MenuItem27
        '
        Me.MenuItem27.Text = "Q"
        '
        'MenuItem28
        '
        Me.MenuItem28.Text = "R"
        '
        'MenuItem29
        '
        Me.MenuItem29.Text = "S"
        '
        'MenuItem30
        '
        Me.MenuItem30.Text = "T"
        '
        'MenuItem31
        '
        Me.MenuItem31.Text = "U"
        '
        'MenuItem32
        '
        Me.MenuItem32.Text = "V"
        '
        'MenuItem33
        '
        Me.MenuItem33.Text = "W"
        '
        'MenuItem34
        '
        Me.MenuItem34.Text = "X"
        '
        'MenuItem35
        '
        Me.MenuItem35.Text = "Y"
        '
        'MenuItem36
        '
        Me.MenuItem36.Text = "Z"
        '
        'NormalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1022, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNormal)
        Me.Controls.Add(Me.tsbNormal)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Name = "NormalForm"
        Me.tcNormal.ResumeLayout(False)
        Me.tabModel.ResumeLayout(False)
        Me.pnlString.ResumeLayout(False)
        Me.pnlView.ResumeLayout(False)
        Me.grppnlIndex.ResumeLayout(False)
        Me.grpPanelPage1.ResumeLayout(False)
        Me.grpTurn1.ResumeLayout(False)
        Me.pnlModel.ResumeLayout(False)
        Me.grppnlRegister.ResumeLayout(False)
        Me.tabParameter.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.tabAuto.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
