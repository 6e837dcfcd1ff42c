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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.lblPointY = New FZ_CustomControl.LabelEx
        Me.lblPointX = New FZ_CustomControl.LabelEx
        Me.lblArea = New FZ_CustomControl.LabelEx
        Me.limPointY = New FZ_CustomControl.LimitBox
        Me.limPointX = New FZ_CustomControl.LimitBox
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.limArea = New FZ_CustomControl.LimitBox
        Me.grpOutPutFormat = New FZ_CustomControl.GroupPanel
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.UnitcmbUnit = New FZ_CustomControl.UnitComboBox
        Me.numLabelNumber = New FZ_CustomControl.NumericBox
        Me.lblOutputData = New FZ_CustomControl.LabelEx
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.coordControl = New FZ_CustomControl.CoordinateSetControl
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.grpOutPutFormat.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = Nothing
        Me.tsbNormal.ButtonImageOFF = Nothing
        Me.tsbNormal.ButtonImageON = Nothing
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
        Me.tcNormal.Controls.Add(Me.TabPage1)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.btnMeassure)
        Me.tabMenu1.Controls.Add(Me.lblMeassurement)
        Me.tabMenu1.Controls.Add(Me.GroupPanel1)
        Me.tabMenu1.Controls.Add(Me.grpOutPutFormat)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "設定"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.lblPointY)
        Me.GroupPanel1.Controls.Add(Me.lblPointX)
        Me.GroupPanel1.Controls.Add(Me.lblArea)
        Me.GroupPanel1.Controls.Add(Me.limPointY)
        Me.GroupPanel1.Controls.Add(Me.limPointX)
        Me.GroupPanel1.Controls.Add(Me.LabelEx3)
        Me.GroupPanel1.Controls.Add(Me.LabelEx2)
        Me.GroupPanel1.Controls.Add(Me.LabelEx1)
        Me.GroupPanel1.Controls.Add(Me.limArea)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(13, 449)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(341, 186)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.SystemColors.WindowText
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = "判定条件"
        Me.GroupPanel1.TransparentBackground = False
        '
        'lblPointY
        '
        Me.lblPointY.DataIdent = "gravityY"
        Me.lblPointY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPointY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPointY.Location = New System.Drawing.Point(87, 126)
        Me.lblPointY.Name = "lblPointY"
        Me.lblPointY.RefreshWindow = Nothing
        Me.lblPointY.Size = New System.Drawing.Size(120, 18)
        Me.lblPointY.StopChangeEvent = True
        Me.lblPointY.TabIndex = 14
        Me.lblPointY.Text = "-99999.9999"
        Me.lblPointY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPointY.TextIdent = ""
        Me.lblPointY.TransparentBackground = True
        Me.lblPointY.UnitNo = -1
        '
        'lblPointX
        '
        Me.lblPointX.DataIdent = "gravityX"
        Me.lblPointX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPointX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPointX.Location = New System.Drawing.Point(87, 76)
        Me.lblPointX.Name = "lblPointX"
        Me.lblPointX.RefreshWindow = Nothing
        Me.lblPointX.Size = New System.Drawing.Size(120, 18)
        Me.lblPointX.StopChangeEvent = True
        Me.lblPointX.TabIndex = 13
        Me.lblPointX.Text = "-99999.9999"
        Me.lblPointX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPointX.TextIdent = ""
        Me.lblPointX.TransparentBackground = True
        Me.lblPointX.UnitNo = -1
        '
        'lblArea
        '
        Me.lblArea.DataIdent = "area"
        Me.lblArea.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblArea.Location = New System.Drawing.Point(87, 26)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.RefreshWindow = Nothing
        Me.lblArea.Size = New System.Drawing.Size(120, 18)
        Me.lblArea.StopChangeEvent = True
        Me.lblArea.TabIndex = 10
        Me.lblArea.Text = "999999999.9999"
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblArea.TextIdent = ""
        Me.lblArea.TransparentBackground = True
        Me.lblArea.UnitNo = -1
        '
        'limPointY
        '
        Me.limPointY.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limPointY.BackColor = System.Drawing.SystemColors.Window
        Me.limPointY.DataIdent = ""
        Me.limPointY.DataIdentLow = "lowerGravityY"
        Me.limPointY.DataIdentUpp = "upperGravityY"
        Me.limPointY.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limPointY.DecimalDigits = 4
        Me.limPointY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limPointY.Location = New System.Drawing.Point(72, 148)
        Me.limPointY.LowValue = -99999.9999
        Me.limPointY.MaxValue = 99999.9999
        Me.limPointY.MinValue = -99999.9999
        Me.limPointY.Name = "limPointY"
        Me.limPointY.RefreshWindow = Nothing
        Me.limPointY.Size = New System.Drawing.Size(256, 20)
        Me.limPointY.StopChangeEvent = True
        Me.limPointY.TabIndex = 12
        Me.limPointY.Text = "LimitBox3"
        Me.limPointY.TextIdent = ""
        Me.limPointY.TransparentBackground = True
        Me.limPointY.UnitNo = -1
        Me.limPointY.UppValue = 99999.9999
        '
        'limPointX
        '
        Me.limPointX.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limPointX.BackColor = System.Drawing.SystemColors.Window
        Me.limPointX.DataIdent = ""
        Me.limPointX.DataIdentLow = "lowerGravityX"
        Me.limPointX.DataIdentUpp = "upperGravityX"
        Me.limPointX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limPointX.DecimalDigits = 4
        Me.limPointX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limPointX.Location = New System.Drawing.Point(72, 100)
        Me.limPointX.LowValue = -99999.9999
        Me.limPointX.MaxValue = 99999.9999
        Me.limPointX.MinValue = -99999.9999
        Me.limPointX.Name = "limPointX"
        Me.limPointX.RefreshWindow = Nothing
        Me.limPointX.Size = New System.Drawing.Size(256, 20)
        Me.limPointX.StopChangeEvent = True
        Me.limPointX.TabIndex = 11
        Me.limPointX.Text = "LimitBox2"
        Me.limPointX.TextIdent = ""
        Me.limPointX.TransparentBackground = True
        Me.limPointX.UnitNo = -1
        Me.limPointX.UppValue = 99999.9999
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(9, 126)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(78, 16)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 10
        Me.LabelEx3.Text = "重心Y："
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx3.TextIdent = ""
        Me.LabelEx3.TransparentBackground = True
        Me.LabelEx3.UnitNo = -1
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(9, 77)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(78, 20)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 9
        Me.LabelEx2.Text = "重心X："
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
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(78, 16)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 8
        Me.LabelEx1.Text = "面積："
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'limArea
        '
        Me.limArea.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limArea.BackColor = System.Drawing.SystemColors.Window
        Me.limArea.DataIdent = ""
        Me.limArea.DataIdentLow = "lowerArea"
        Me.limArea.DataIdentUpp = "upperArea"
        Me.limArea.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limArea.DecimalDigits = 4
        Me.limArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limArea.Location = New System.Drawing.Point(72, 51)
        Me.limArea.LowValue = 0.0R
        Me.limArea.MaxValue = 999999999.9999R
        Me.limArea.MinValue = 0.0R
        Me.limArea.Name = "limArea"
        Me.limArea.RefreshWindow = Nothing
        Me.limArea.Size = New System.Drawing.Size(256, 20)
        Me.limArea.StopChangeEvent = True
        Me.limArea.TabIndex = 8
        Me.limArea.Text = "LimitBox1"
        Me.limArea.TextIdent = ""
        Me.limArea.TransparentBackground = True
        Me.limArea.UnitNo = -1
        Me.limArea.UppValue = 999999999.9999R
        '
        'grpOutPutFormat
        '
        Me.grpOutPutFormat.Controls.Add(Me.LabelEx4)
        Me.grpOutPutFormat.Controls.Add(Me.UnitcmbUnit)
        Me.grpOutPutFormat.Controls.Add(Me.numLabelNumber)
        Me.grpOutPutFormat.Controls.Add(Me.lblOutputData)
        Me.grpOutPutFormat.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOutPutFormat.FrameWidth = 2
        Me.grpOutPutFormat.Location = New System.Drawing.Point(13, 15)
        Me.grpOutPutFormat.Name = "grpOutPutFormat"
        Me.grpOutPutFormat.Size = New System.Drawing.Size(341, 97)
        Me.grpOutPutFormat.TextIdent = ""
        Me.grpOutPutFormat.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpOutPutFormat.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpOutPutFormat.TitleText = "ラベル設定"
        Me.grpOutPutFormat.TransparentBackground = False
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(119, 16)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 22
        Me.LabelEx4.Text = "ラベルユニット："
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'UnitcmbUnit
        '
        Me.UnitcmbUnit.DataIdent = "labelUnit"
        Me.UnitcmbUnit.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.UnitcmbUnit.FilterCategory = 0
        Me.UnitcmbUnit.FilterItemName = "ColorLabeling"
        Me.UnitcmbUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.UnitcmbUnit.ItemNo = -1
        Me.UnitcmbUnit.Location = New System.Drawing.Point(138, 23)
        Me.UnitcmbUnit.MaxUnitNo = 9999
        Me.UnitcmbUnit.MinUnitNo = 0
        Me.UnitcmbUnit.Name = "UnitcmbUnit"
        Me.UnitcmbUnit.NothingString = "<なし>"
        Me.UnitcmbUnit.RefreshWindow = Nothing
        Me.UnitcmbUnit.Size = New System.Drawing.Size(190, 20)
        Me.UnitcmbUnit.StopChangeEvent = True
        Me.UnitcmbUnit.SupportNothing = False
        Me.UnitcmbUnit.TabIndex = 21
        Me.UnitcmbUnit.TextIdent = ""
        Me.UnitcmbUnit.TransparentBackground = True
        Me.UnitcmbUnit.UnitNo = -1
        '
        'numLabelNumber
        '
        Me.numLabelNumber.BackColor = System.Drawing.SystemColors.Window
        Me.numLabelNumber.DataIdent = "labelNo"
        Me.numLabelNumber.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numLabelNumber.DecimalDigits = 0
        Me.numLabelNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numLabelNumber.Location = New System.Drawing.Point(208, 59)
        Me.numLabelNumber.MaxValue = 2499.0R
        Me.numLabelNumber.Measurement = 0.0R
        Me.numLabelNumber.MinValue = 0.0R
        Me.numLabelNumber.Name = "numLabelNumber"
        Me.numLabelNumber.RefreshWindow = Nothing
        Me.numLabelNumber.Size = New System.Drawing.Size(120, 20)
        Me.numLabelNumber.StopChangeEvent = True
        Me.numLabelNumber.TabIndex = 7
        Me.numLabelNumber.TextIdent = ""
        Me.numLabelNumber.TransparentBackground = False
        Me.numLabelNumber.UnitNo = -1
        Me.numLabelNumber.Value = 0.0R
        '
        'lblOutputData
        '
        Me.lblOutputData.DataIdent = ""
        Me.lblOutputData.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOutputData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOutputData.Location = New System.Drawing.Point(9, 62)
        Me.lblOutputData.Name = "lblOutputData"
        Me.lblOutputData.RefreshWindow = Nothing
        Me.lblOutputData.Size = New System.Drawing.Size(91, 16)
        Me.lblOutputData.StopChangeEvent = True
        Me.lblOutputData.TabIndex = 5
        Me.lblOutputData.Text = "ラベル番号："
        Me.lblOutputData.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOutputData.TextIdent = ""
        Me.lblOutputData.TransparentBackground = True
        Me.lblOutputData.UnitNo = -1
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
        Me.imgMain.Focused = False
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 15)
        Me.imgMain.magnification = -1.0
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
        Me.imgMain.ZoomRate = 100.0R
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.coordControl)
        Me.TabPage1.Controls.Add(Me.grpTotalJudge)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage1.Text = "出力パラメータ"
        '
        'coordControl
        '
        Me.coordControl.CalibrationMode = FZ_CustomControl.CoordinateCalibMode.Disable
        Me.coordControl.CalibrationModeSupport = False
        Me.coordControl.CoordinateData = FZ_CustomControl.CoordinateType.Actual2D
        Me.coordControl.DataIdent = ""
        Me.coordControl.DataIdentCalibrationMode = "calibration"
        Me.coordControl.DataIdentPositionMode = "outputCoordinate"
        Me.coordControl.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coordControl.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coordControl.Location = New System.Drawing.Point(13, 15)
        Me.coordControl.Name = "coordControl"
        Me.coordControl.RefreshWindow = Nothing
        Me.coordControl.ScrollModeSupport = False
        Me.coordControl.ScrollMode = FZ_CustomControl.CoordinateScrollMode.Int1
        Me.coordControl.Size = New System.Drawing.Size(341, 145)
        Me.coordControl.StopChangeEvent = True
        Me.coordControl.TabIndex = 2
        Me.coordControl.TextIdent = ""
        Me.coordControl.TransparentBackground = True
        Me.coordControl.UnitNo = -1
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.rdoUndo)
        Me.grpTotalJudge.Controls.Add(Me.rdoDo)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 166)
        Me.grpTotalJudge.Name = "grpTotalJudge"
        Me.grpTotalJudge.Size = New System.Drawing.Size(341, 74)
        Me.grpTotalJudge.TextIdent = ""
        Me.grpTotalJudge.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpTotalJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTotalJudge.TitleText = "総合判定反映"
        Me.grpTotalJudge.TransparentBackground = True
        '
        'rdoUndo
        '
        Me.rdoUndo.Checked = True
        Me.rdoUndo.DataIdent = "overallJudge"
        Me.rdoUndo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUndo.Location = New System.Drawing.Point(199, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(74, 18)
        Me.rdoUndo.TabIndex = 3
        Me.rdoUndo.TabStop = False
        Me.rdoUndo.Text = "しない"
        Me.rdoUndo.TextIdent = ""
        Me.rdoUndo.UnitNo = -1
        Me.rdoUndo.Value = 1
        '
        'rdoDo
        '
        Me.rdoDo.Checked = True
        Me.rdoDo.DataIdent = "overallJudge"
        Me.rdoDo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDo.Location = New System.Drawing.Point(15, 34)
        Me.rdoDo.Name = "rdoDo"
        Me.rdoDo.RefreshWindow = Nothing
        Me.rdoDo.Size = New System.Drawing.Size(52, 18)
        Me.rdoDo.TabIndex = 2
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'btnMeassure
        '
        Me.btnMeassure.BorderColor = System.Drawing.Color.Empty
        Me.btnMeassure.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeassure.DataIdent = ""
        Me.btnMeassure.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeassure.DropDownMenu = Nothing
        Me.btnMeassure.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeassure.Icon = Nothing
        Me.btnMeassure.IconDisabled = Nothing
        Me.btnMeassure.ImageDisabled = Nothing
        Me.btnMeassure.ImageEnabledOFF = Nothing
        Me.btnMeassure.ImageEnabledON = Nothing
        Me.btnMeassure.Location = New System.Drawing.Point(248, 418)
        Me.btnMeassure.Name = "btnMeassure"
        Me.btnMeassure.RefreshWindow = Nothing
        Me.btnMeassure.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassure.StopChangeEvent = True
        Me.btnMeassure.TabIndex = 54
        Me.btnMeassure.Text = "計測"
        Me.btnMeassure.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeassure.TextIdent = ""
        Me.btnMeassure.TransparentBackground = False
        Me.btnMeassure.UnitNo = -1
        '
        'lblMeassurement
        '
        Me.lblMeassurement.DataIdent = ""
        Me.lblMeassurement.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurement.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 425)
        Me.lblMeassurement.Name = "lblMeassurement"
        Me.lblMeassurement.RefreshWindow = Nothing
        Me.lblMeassurement.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurement.StopChangeEvent = True
        Me.lblMeassurement.TabIndex = 53
        Me.lblMeassurement.Text = "この処理項目をテスト計測する"
        Me.lblMeassurement.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement.TextIdent = ""
        Me.lblMeassurement.TransparentBackground = True
        Me.lblMeassurement.UnitNo = -1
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
        Me.tabMenu1.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.grpOutPutFormat.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents grpOutPutFormat As FZ_CustomControl.GroupPanel
    Friend WithEvents lblOutputData As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents limArea As FZ_CustomControl.LimitBox
    Friend WithEvents numLabelNumber As FZ_CustomControl.NumericBox
    Friend WithEvents LabelEx3 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx2 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents limPointY As FZ_CustomControl.LimitBox
    Friend WithEvents limPointX As FZ_CustomControl.LimitBox
    Friend WithEvents lblArea As FZ_CustomControl.LabelEx
    Friend WithEvents lblPointY As FZ_CustomControl.LabelEx
    Friend WithEvents lblPointX As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx4 As FZ_CustomControl.LabelEx
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents grpTotalJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents coordControl As FZ_CustomControl.CoordinateSetControl
    Friend WithEvents UnitcmbUnit As FZ_CustomControl.UnitComboBox
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
End Class
