Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabOcv = New System.Windows.Forms.TabPage
        Me.pnlOcv = New FZ_CustomControl.GroupPanel
        Me.btnExpress = New FZ_CustomControl.ImageButton
        Me.txtStringExpress = New FZ_CustomControl.TextBoxEx
        Me.lblExpression = New FZ_CustomControl.LabelEx
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.lblOcv = New FZ_CustomControl.LabelEx
        Me.pnlOcr = New FZ_CustomControl.GroupPanel
        Me.lblOcr = New FZ_CustomControl.LabelEx
        Me.ucbOcr = New FZ_CustomControl.UnitComboBox
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.tabDate = New System.Windows.Forms.TabPage
        Me.btnUpdate = New FZ_CustomControl.ImageButton
        Me.pnlMargin = New FZ_CustomControl.GroupPanel
        Me.vsBackMargin = New FZ_CustomControl.ValueSetControl
        Me.lblBack = New FZ_CustomControl.LabelEx
        Me.vsForwardMargin = New FZ_CustomControl.ValueSetControl
        Me.lblFoward = New FZ_CustomControl.LabelEx
        Me.pnlDate = New FZ_CustomControl.GroupPanel
        Me.GroupPanel4 = New FZ_CustomControl.GroupPanel
        Me.rbAdjust2 = New FZ_CustomControl.RadioButtonEx
        Me.rbAdjust1 = New FZ_CustomControl.RadioButtonEx
        Me.rbAdjust0 = New FZ_CustomControl.RadioButtonEx
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.rbOrder0 = New FZ_CustomControl.RadioButtonEx
        Me.rbOrder1 = New FZ_CustomControl.RadioButtonEx
        Me.GroupPanel2 = New FZ_CustomControl.GroupPanel
        Me.rbZero0 = New FZ_CustomControl.RadioButtonEx
        Me.rbZero1 = New FZ_CustomControl.RadioButtonEx
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.rbUpdate2 = New FZ_CustomControl.RadioButtonEx
        Me.rbUpdate1 = New FZ_CustomControl.RadioButtonEx
        Me.rbUpdate0 = New FZ_CustomControl.RadioButtonEx
        Me.lblAdjustMonthEnd = New FZ_CustomControl.LabelEx
        Me.lblOrderMonthDay = New FZ_CustomControl.LabelEx
        Me.lblZeroSuppress = New FZ_CustomControl.LabelEx
        Me.lblAutoUpdate = New FZ_CustomControl.LabelEx
        Me.pnlTerm = New FZ_CustomControl.GroupPanel
        Me.vsTermDay = New FZ_CustomControl.ValueSetControl
        Me.lblTermDay = New FZ_CustomControl.LabelEx
        Me.vsTermMonth = New FZ_CustomControl.ValueSetControl
        Me.lblTermMonth = New FZ_CustomControl.LabelEx
        Me.vsTermYear = New FZ_CustomControl.ValueSetControl
        Me.lblTermYear = New FZ_CustomControl.LabelEx
        Me.tabString = New System.Windows.Forms.TabPage
        Me.pnlFile = New FZ_CustomControl.GroupPanel
        Me.btnLoadFile = New FZ_CustomControl.ImageButton
        Me.btnSaveFile = New FZ_CustomControl.ImageButton
        Me.pnlDetailString = New FZ_CustomControl.GroupPanel
        Me.rbMinute2 = New FZ_CustomControl.RadioButtonEx
        Me.rbMinute1 = New FZ_CustomControl.RadioButtonEx
        Me.rbHour2 = New FZ_CustomControl.RadioButtonEx
        Me.rbHour1 = New FZ_CustomControl.RadioButtonEx
        Me.rbDay2 = New FZ_CustomControl.RadioButtonEx
        Me.rbDay1 = New FZ_CustomControl.RadioButtonEx
        Me.rbMonth2 = New FZ_CustomControl.RadioButtonEx
        Me.rbMonth1 = New FZ_CustomControl.RadioButtonEx
        Me.rbYear2 = New FZ_CustomControl.RadioButtonEx
        Me.rbYear1 = New FZ_CustomControl.RadioButtonEx
        Me.pnlString = New FZ_CustomControl.GroupPanel
        Me.cbMinute2 = New FZ_CustomControl.CheckBoxEx
        Me.cbMinute1 = New FZ_CustomControl.CheckBoxEx
        Me.cbHour2 = New FZ_CustomControl.CheckBoxEx
        Me.cbHour1 = New FZ_CustomControl.CheckBoxEx
        Me.cbDay2 = New FZ_CustomControl.CheckBoxEx
        Me.cbDay1 = New FZ_CustomControl.CheckBoxEx
        Me.cbMonth2 = New FZ_CustomControl.CheckBoxEx
        Me.cbMonth1 = New FZ_CustomControl.CheckBoxEx
        Me.cbYear2 = New FZ_CustomControl.CheckBoxEx
        Me.cbYear1 = New FZ_CustomControl.CheckBoxEx
        Me.tabOutput = New System.Windows.Forms.TabPage
        Me.grpOverallJudge = New FZ_CustomControl.GroupPanel
        Me.RadioButtonEx1 = New FZ_CustomControl.RadioButtonEx
        Me.rdoOverallJudge0 = New FZ_CustomControl.RadioButtonEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.UnitComboBox1 = New FZ_CustomControl.UnitComboBox
        Me.tcNormal.SuspendLayout()
        Me.tabOcv.SuspendLayout()
        Me.pnlOcv.SuspendLayout()
        Me.pnlOcr.SuspendLayout()
        Me.tabDate.SuspendLayout()
        Me.pnlMargin.SuspendLayout()
        Me.pnlDate.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.pnlTerm.SuspendLayout()
        Me.tabString.SuspendLayout()
        Me.pnlFile.SuspendLayout()
        Me.pnlDetailString.SuspendLayout()
        Me.pnlString.SuspendLayout()
        Me.tabOutput.SuspendLayout()
        Me.grpOverallJudge.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = Nothing
        Me.tsbNormal.ButtonImageOFF = Nothing
        Me.tsbNormal.ButtonImageON = Nothing
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 40)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 0
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabOcv)
        Me.tcNormal.Controls.Add(Me.tabDate)
        Me.tcNormal.Controls.Add(Me.tabString)
        Me.tcNormal.Controls.Add(Me.tabOutput)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabOcv
        '
        Me.tabOcv.Controls.Add(Me.pnlOcv)
        Me.tabOcv.Controls.Add(Me.pnlOcr)
        Me.tabOcv.Controls.Add(Me.btnHelp)
        Me.tabOcv.Controls.Add(Me.btnCancel)
        Me.tabOcv.Controls.Add(Me.btnOK)
        Me.tabOcv.Controls.Add(Me.zoomMain)
        Me.tabOcv.Controls.Add(Me.imgMain)
        Me.tabOcv.Location = New System.Drawing.Point(4, 22)
        Me.tabOcv.Name = "tabOcv"
        Me.tabOcv.Size = New System.Drawing.Size(1016, 702)
        Me.tabOcv.Text = "照合パラメータ"
        '
        'pnlOcv
        '
        Me.pnlOcv.Controls.Add(Me.btnExpress)
        Me.pnlOcv.Controls.Add(Me.txtStringExpress)
        Me.pnlOcv.Controls.Add(Me.lblExpression)
        Me.pnlOcv.Controls.Add(Me.LabelEx1)
        Me.pnlOcv.Controls.Add(Me.lblOcv)
        Me.pnlOcv.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlOcv.FrameWidth = 2
        Me.pnlOcv.Location = New System.Drawing.Point(3, 97)
        Me.pnlOcv.Name = "pnlOcv"
        Me.pnlOcv.Size = New System.Drawing.Size(364, 168)
        Me.pnlOcv.TextIdent = "pnlOcv"
        Me.pnlOcv.TitleColor = System.Drawing.Color.Black
        Me.pnlOcv.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlOcv.TitleText = "照合文字列設定"
        Me.pnlOcv.TransparentBackground = False
        '
        'btnExpress
        '
        Me.btnExpress.BorderColor = System.Drawing.Color.Empty
        Me.btnExpress.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnExpress.DataIdent = ""
        Me.btnExpress.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnExpress.DropDownMenu = Nothing
        Me.btnExpress.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnExpress.Icon = Nothing
        Me.btnExpress.IconDisabled = Nothing
        Me.btnExpress.ImageDisabled = Nothing
        Me.btnExpress.ImageEnabledOFF = Nothing
        Me.btnExpress.ImageEnabledON = Nothing
        Me.btnExpress.Location = New System.Drawing.Point(331, 117)
        Me.btnExpress.Name = "btnExpress"
        Me.btnExpress.RefreshWindow = Nothing
        Me.btnExpress.Size = New System.Drawing.Size(20, 20)
        Me.btnExpress.StopChangeEvent = True
        Me.btnExpress.TabIndex = 6
        Me.btnExpress.Text = "…"
        Me.btnExpress.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExpress.TextIdent = ""
        Me.btnExpress.TransparentBackground = False
        Me.btnExpress.UnitNo = -1
        '
        'txtStringExpress
        '
        Me.txtStringExpress.DataIdent = "stringExpress"
        Me.txtStringExpress.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.txtStringExpress.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtStringExpress.Location = New System.Drawing.Point(24, 117)
        Me.txtStringExpress.Name = "txtStringExpress"
        Me.txtStringExpress.ReadOnly = True
        Me.txtStringExpress.RefreshWindow = Nothing
        Me.txtStringExpress.Size = New System.Drawing.Size(309, 20)
        Me.txtStringExpress.TabIndex = 5
        Me.txtStringExpress.TextIdent = ""
        Me.txtStringExpress.UnitNo = -1
        '
        'lblExpression
        '
        Me.lblExpression.DataIdent = "targetString"
        Me.lblExpression.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblExpression.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblExpression.Location = New System.Drawing.Point(24, 56)
        Me.lblExpression.Name = "lblExpression"
        Me.lblExpression.RefreshWindow = Nothing
        Me.lblExpression.Size = New System.Drawing.Size(332, 19)
        Me.lblExpression.StopChangeEvent = True
        Me.lblExpression.TabIndex = 4
        Me.lblExpression.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblExpression.TextIdent = ""
        Me.lblExpression.TransparentBackground = True
        Me.lblExpression.UnitNo = -1
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(7, 92)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(253, 19)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 3
        Me.LabelEx1.Text = "照合文字列式:"
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = "lblExpress"
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'lblOcv
        '
        Me.lblOcv.DataIdent = ""
        Me.lblOcv.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOcv.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOcv.Location = New System.Drawing.Point(7, 31)
        Me.lblOcv.Name = "lblOcv"
        Me.lblOcv.RefreshWindow = Nothing
        Me.lblOcv.Size = New System.Drawing.Size(143, 19)
        Me.lblOcv.StopChangeEvent = True
        Me.lblOcv.TabIndex = 2
        Me.lblOcv.Text = "照合文字列:"
        Me.lblOcv.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOcv.TextIdent = "lblOcv"
        Me.lblOcv.TransparentBackground = True
        Me.lblOcv.UnitNo = -1
        '
        'pnlOcr
        '
        Me.pnlOcr.Controls.Add(Me.lblOcr)
        Me.pnlOcr.Controls.Add(Me.ucbOcr)
        Me.pnlOcr.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlOcr.FrameWidth = 2
        Me.pnlOcr.Location = New System.Drawing.Point(3, 10)
        Me.pnlOcr.Name = "pnlOcr"
        Me.pnlOcr.Size = New System.Drawing.Size(364, 74)
        Me.pnlOcr.TextIdent = "pnlOcr"
        Me.pnlOcr.TitleColor = System.Drawing.Color.Black
        Me.pnlOcr.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlOcr.TitleText = "文字読取ユニット"
        Me.pnlOcr.TransparentBackground = False
        '
        'lblOcr
        '
        Me.lblOcr.DataIdent = ""
        Me.lblOcr.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOcr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOcr.Location = New System.Drawing.Point(7, 29)
        Me.lblOcr.Name = "lblOcr"
        Me.lblOcr.RefreshWindow = Nothing
        Me.lblOcr.Size = New System.Drawing.Size(143, 19)
        Me.lblOcr.StopChangeEvent = True
        Me.lblOcr.TabIndex = 1
        Me.lblOcr.Text = "文字読取ユニット:"
        Me.lblOcr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOcr.TextIdent = "lblOcr"
        Me.lblOcr.TransparentBackground = True
        Me.lblOcr.UnitNo = -1
        '
        'ucbOcr
        '
        Me.ucbOcr.DataIdent = "ocrUnit"
        Me.ucbOcr.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ucbOcr.FilterCategory = 0
        Me.ucbOcr.FilterItemName = "CharacterInspect"
        Me.ucbOcr.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ucbOcr.ItemNo = -1
        Me.ucbOcr.Location = New System.Drawing.Point(156, 28)
        Me.ucbOcr.MaxUnitNo = 0
        Me.ucbOcr.MinUnitNo = 0
        Me.ucbOcr.Name = "ucbOcr"
        Me.ucbOcr.NothingString = ""
        Me.ucbOcr.RefreshWindow = Nothing
        Me.ucbOcr.Size = New System.Drawing.Size(200, 20)
        Me.ucbOcr.StopChangeEvent = True
        Me.ucbOcr.SupportNothing = True
        Me.ucbOcr.TabIndex = 0
        Me.ucbOcr.Text = "UnitComboBox1"
        Me.ucbOcr.TextIdent = ""
        Me.ucbOcr.TransparentBackground = True
        Me.ucbOcr.UnitNo = -1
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
        Me.zoomMain.ImageWindow = Me.imgMain
        Me.zoomMain.Location = New System.Drawing.Point(375, 491)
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
        Me.imgMain.Focused = False
        Me.imgMain.FrameColor = System.Drawing.Color.LightBlue
        Me.imgMain.FrameVisible = False
        Me.imgMain.FrameWidth = CType(2, UInteger)
        Me.imgMain.Image = Nothing
        Me.imgMain.ImageGraphic = Nothing
        Me.imgMain.Location = New System.Drawing.Point(373, 3)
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
        'tabDate
        '
        Me.tabDate.Controls.Add(Me.btnUpdate)
        Me.tabDate.Controls.Add(Me.pnlMargin)
        Me.tabDate.Controls.Add(Me.pnlDate)
        Me.tabDate.Controls.Add(Me.pnlTerm)
        Me.tabDate.Location = New System.Drawing.Point(4, 22)
        Me.tabDate.Name = "tabDate"
        Me.tabDate.Size = New System.Drawing.Size(1016, 702)
        Me.tabDate.Text = "日付パラメータ"
        '
        'btnUpdate
        '
        Me.btnUpdate.BorderColor = System.Drawing.Color.Empty
        Me.btnUpdate.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnUpdate.DataIdent = ""
        Me.btnUpdate.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnUpdate.DropDownMenu = Nothing
        Me.btnUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnUpdate.Icon = Nothing
        Me.btnUpdate.IconDisabled = Nothing
        Me.btnUpdate.ImageDisabled = Nothing
        Me.btnUpdate.ImageEnabledOFF = Nothing
        Me.btnUpdate.ImageEnabledON = Nothing
        Me.btnUpdate.Location = New System.Drawing.Point(247, 551)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.RefreshWindow = Nothing
        Me.btnUpdate.Size = New System.Drawing.Size(120, 40)
        Me.btnUpdate.StopChangeEvent = True
        Me.btnUpdate.TabIndex = 11
        Me.btnUpdate.Text = "日付更新"
        Me.btnUpdate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdate.TextIdent = "btnUpdate"
        Me.btnUpdate.TransparentBackground = False
        Me.btnUpdate.UnitNo = -1
        '
        'pnlMargin
        '
        Me.pnlMargin.Controls.Add(Me.vsBackMargin)
        Me.pnlMargin.Controls.Add(Me.lblBack)
        Me.pnlMargin.Controls.Add(Me.vsForwardMargin)
        Me.pnlMargin.Controls.Add(Me.lblFoward)
        Me.pnlMargin.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlMargin.FrameWidth = 2
        Me.pnlMargin.Location = New System.Drawing.Point(3, 440)
        Me.pnlMargin.Name = "pnlMargin"
        Me.pnlMargin.Size = New System.Drawing.Size(364, 95)
        Me.pnlMargin.TextIdent = "pnlMargin"
        Me.pnlMargin.TitleColor = System.Drawing.Color.Black
        Me.pnlMargin.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlMargin.TitleText = "時刻マージン設定"
        Me.pnlMargin.TransparentBackground = False
        '
        'vsBackMargin
        '
        Me.vsBackMargin.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsBackMargin.DataIdent = "backMargin"
        Me.vsBackMargin.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsBackMargin.DecimalDigits = 0
        Me.vsBackMargin.Interval = 100
        Me.vsBackMargin.Location = New System.Drawing.Point(156, 59)
        Me.vsBackMargin.MaxValue = 99
        Me.vsBackMargin.MinValue = 0
        Me.vsBackMargin.Name = "vsBackMargin"
        Me.vsBackMargin.PushChange = 1
        Me.vsBackMargin.PushMargin = 500
        Me.vsBackMargin.RefreshWindow = Nothing
        Me.vsBackMargin.Size = New System.Drawing.Size(200, 25)
        Me.vsBackMargin.StopChangeEvent = True
        Me.vsBackMargin.TabIndex = 3
        Me.vsBackMargin.Text = "ValueSetControl1"
        Me.vsBackMargin.TextIdent = ""
        Me.vsBackMargin.TransparentBackground = True
        Me.vsBackMargin.UnitNo = -1
        Me.vsBackMargin.Value = 0
        '
        'lblBack
        '
        Me.lblBack.DataIdent = ""
        Me.lblBack.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblBack.Location = New System.Drawing.Point(11, 59)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.RefreshWindow = Nothing
        Me.lblBack.Size = New System.Drawing.Size(100, 20)
        Me.lblBack.StopChangeEvent = True
        Me.lblBack.TabIndex = 2
        Me.lblBack.Text = "後マージン:"
        Me.lblBack.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblBack.TextIdent = "lblBack"
        Me.lblBack.TransparentBackground = True
        Me.lblBack.UnitNo = -1
        '
        'vsForwardMargin
        '
        Me.vsForwardMargin.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsForwardMargin.DataIdent = "forwardMargin"
        Me.vsForwardMargin.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsForwardMargin.DecimalDigits = 0
        Me.vsForwardMargin.Interval = 100
        Me.vsForwardMargin.Location = New System.Drawing.Point(156, 28)
        Me.vsForwardMargin.MaxValue = 99
        Me.vsForwardMargin.MinValue = 0
        Me.vsForwardMargin.Name = "vsForwardMargin"
        Me.vsForwardMargin.PushChange = 1
        Me.vsForwardMargin.PushMargin = 500
        Me.vsForwardMargin.RefreshWindow = Nothing
        Me.vsForwardMargin.Size = New System.Drawing.Size(200, 25)
        Me.vsForwardMargin.StopChangeEvent = True
        Me.vsForwardMargin.TabIndex = 1
        Me.vsForwardMargin.Text = "ValueSetControl1"
        Me.vsForwardMargin.TextIdent = ""
        Me.vsForwardMargin.TransparentBackground = True
        Me.vsForwardMargin.UnitNo = -1
        Me.vsForwardMargin.Value = 0
        '
        'lblFoward
        '
        Me.lblFoward.DataIdent = ""
        Me.lblFoward.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblFoward.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFoward.Location = New System.Drawing.Point(11, 28)
        Me.lblFoward.Name = "lblFoward"
        Me.lblFoward.RefreshWindow = Nothing
        Me.lblFoward.Size = New System.Drawing.Size(100, 20)
        Me.lblFoward.StopChangeEvent = True
        Me.lblFoward.TabIndex = 0
        Me.lblFoward.Text = "前マージン:"
        Me.lblFoward.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFoward.TextIdent = "lblFoward"
        Me.lblFoward.TransparentBackground = True
        Me.lblFoward.UnitNo = -1
        '
        'pnlDate
        '
        Me.pnlDate.Controls.Add(Me.GroupPanel4)
        Me.pnlDate.Controls.Add(Me.GroupPanel3)
        Me.pnlDate.Controls.Add(Me.GroupPanel2)
        Me.pnlDate.Controls.Add(Me.GroupPanel1)
        Me.pnlDate.Controls.Add(Me.lblAdjustMonthEnd)
        Me.pnlDate.Controls.Add(Me.lblOrderMonthDay)
        Me.pnlDate.Controls.Add(Me.lblZeroSuppress)
        Me.pnlDate.Controls.Add(Me.lblAutoUpdate)
        Me.pnlDate.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlDate.FrameWidth = 2
        Me.pnlDate.Location = New System.Drawing.Point(3, 154)
        Me.pnlDate.Name = "pnlDate"
        Me.pnlDate.Size = New System.Drawing.Size(364, 275)
        Me.pnlDate.TextIdent = "pnlDate"
        Me.pnlDate.TitleColor = System.Drawing.Color.Black
        Me.pnlDate.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlDate.TitleText = "日付設定"
        Me.pnlDate.TransparentBackground = False
        '
        'GroupPanel4
        '
        Me.GroupPanel4.Controls.Add(Me.rbAdjust2)
        Me.GroupPanel4.Controls.Add(Me.rbAdjust1)
        Me.GroupPanel4.Controls.Add(Me.rbAdjust0)
        Me.GroupPanel4.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel4.FrameWidth = 0
        Me.GroupPanel4.Location = New System.Drawing.Point(141, 182)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(212, 82)
        Me.GroupPanel4.TextIdent = ""
        Me.GroupPanel4.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel4.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel4.TitleText = ""
        Me.GroupPanel4.TransparentBackground = False
        '
        'rbAdjust2
        '
        Me.rbAdjust2.DataIdent = "adjustMonthEnd"
        Me.rbAdjust2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbAdjust2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbAdjust2.ForeColor = System.Drawing.Color.Black
        Me.rbAdjust2.Location = New System.Drawing.Point(14, 58)
        Me.rbAdjust2.Name = "rbAdjust2"
        Me.rbAdjust2.RefreshWindow = Nothing
        Me.rbAdjust2.Size = New System.Drawing.Size(196, 18)
        Me.rbAdjust2.TabIndex = 4
        Me.rbAdjust2.Text = "次の月の日数分ずれ"
        Me.rbAdjust2.TextIdent = "rbAdjust2"
        Me.rbAdjust2.TransparentBackground = True
        Me.rbAdjust2.UnitNo = -1
        Me.rbAdjust2.Value = 2
        '
        'rbAdjust1
        '
        Me.rbAdjust1.DataIdent = "adjustMonthEnd"
        Me.rbAdjust1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbAdjust1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbAdjust1.ForeColor = System.Drawing.Color.Black
        Me.rbAdjust1.Location = New System.Drawing.Point(14, 34)
        Me.rbAdjust1.Name = "rbAdjust1"
        Me.rbAdjust1.RefreshWindow = Nothing
        Me.rbAdjust1.Size = New System.Drawing.Size(196, 18)
        Me.rbAdjust1.TabIndex = 3
        Me.rbAdjust1.Text = "次の月の開始日"
        Me.rbAdjust1.TextIdent = "rbAdjust1"
        Me.rbAdjust1.TransparentBackground = True
        Me.rbAdjust1.UnitNo = -1
        Me.rbAdjust1.Value = 1
        '
        'rbAdjust0
        '
        Me.rbAdjust0.DataIdent = "adjustMonthEnd"
        Me.rbAdjust0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbAdjust0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbAdjust0.ForeColor = System.Drawing.Color.Black
        Me.rbAdjust0.Location = New System.Drawing.Point(14, 10)
        Me.rbAdjust0.Name = "rbAdjust0"
        Me.rbAdjust0.RefreshWindow = Nothing
        Me.rbAdjust0.Size = New System.Drawing.Size(196, 18)
        Me.rbAdjust0.TabIndex = 2
        Me.rbAdjust0.Text = "現在の月の最終日"
        Me.rbAdjust0.TextIdent = "rbAdjust0"
        Me.rbAdjust0.TransparentBackground = True
        Me.rbAdjust0.UnitNo = -1
        Me.rbAdjust0.Value = 0
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.rbOrder0)
        Me.GroupPanel3.Controls.Add(Me.rbOrder1)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 0
        Me.GroupPanel3.Location = New System.Drawing.Point(141, 143)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(212, 37)
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = ""
        Me.GroupPanel3.TransparentBackground = False
        '
        'rbOrder0
        '
        Me.rbOrder0.DataIdent = "orderMonthDay"
        Me.rbOrder0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbOrder0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbOrder0.ForeColor = System.Drawing.Color.Black
        Me.rbOrder0.Location = New System.Drawing.Point(14, 12)
        Me.rbOrder0.Name = "rbOrder0"
        Me.rbOrder0.RefreshWindow = Nothing
        Me.rbOrder0.Size = New System.Drawing.Size(94, 18)
        Me.rbOrder0.TabIndex = 2
        Me.rbOrder0.Text = "月→日"
        Me.rbOrder0.TextIdent = "rbOrder0"
        Me.rbOrder0.TransparentBackground = True
        Me.rbOrder0.UnitNo = -1
        Me.rbOrder0.Value = 0
        '
        'rbOrder1
        '
        Me.rbOrder1.DataIdent = "orderMonthDay"
        Me.rbOrder1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbOrder1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbOrder1.Location = New System.Drawing.Point(114, 12)
        Me.rbOrder1.Name = "rbOrder1"
        Me.rbOrder1.RefreshWindow = Nothing
        Me.rbOrder1.Size = New System.Drawing.Size(96, 18)
        Me.rbOrder1.TabIndex = 1
        Me.rbOrder1.Text = "日→月"
        Me.rbOrder1.TextIdent = "rbOrder1"
        Me.rbOrder1.TransparentBackground = True
        Me.rbOrder1.UnitNo = -1
        Me.rbOrder1.Value = 1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.rbZero0)
        Me.GroupPanel2.Controls.Add(Me.rbZero1)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 0
        Me.GroupPanel2.Location = New System.Drawing.Point(141, 104)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(212, 37)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = ""
        Me.GroupPanel2.TransparentBackground = False
        '
        'rbZero0
        '
        Me.rbZero0.DataIdent = "zeroSuppress"
        Me.rbZero0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbZero0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbZero0.Location = New System.Drawing.Point(14, 12)
        Me.rbZero0.Name = "rbZero0"
        Me.rbZero0.RefreshWindow = Nothing
        Me.rbZero0.Size = New System.Drawing.Size(94, 18)
        Me.rbZero0.TabIndex = 2
        Me.rbZero0.Text = "0"
        Me.rbZero0.TextIdent = "rbZero0"
        Me.rbZero0.TransparentBackground = True
        Me.rbZero0.UnitNo = -1
        Me.rbZero0.Value = 0
        '
        'rbZero1
        '
        Me.rbZero1.DataIdent = "zeroSuppress"
        Me.rbZero1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbZero1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbZero1.Location = New System.Drawing.Point(114, 12)
        Me.rbZero1.Name = "rbZero1"
        Me.rbZero1.RefreshWindow = Nothing
        Me.rbZero1.Size = New System.Drawing.Size(96, 18)
        Me.rbZero1.TabIndex = 1
        Me.rbZero1.Text = "空白"
        Me.rbZero1.TextIdent = "rbZero1"
        Me.rbZero1.TransparentBackground = True
        Me.rbZero1.UnitNo = -1
        Me.rbZero1.Value = 1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.rbUpdate2)
        Me.GroupPanel1.Controls.Add(Me.rbUpdate1)
        Me.GroupPanel1.Controls.Add(Me.rbUpdate0)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 0
        Me.GroupPanel1.Location = New System.Drawing.Point(141, 22)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(212, 80)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'rbUpdate2
        '
        Me.rbUpdate2.DataIdent = "autoUpdate"
        Me.rbUpdate2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbUpdate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbUpdate2.Location = New System.Drawing.Point(12, 56)
        Me.rbUpdate2.Name = "rbUpdate2"
        Me.rbUpdate2.RefreshWindow = Nothing
        Me.rbUpdate2.Size = New System.Drawing.Size(160, 18)
        Me.rbUpdate2.TabIndex = 2
        Me.rbUpdate2.Text = "常時更新"
        Me.rbUpdate2.TextIdent = "rbUpdate2"
        Me.rbUpdate2.TransparentBackground = True
        Me.rbUpdate2.UnitNo = -1
        Me.rbUpdate2.Value = 2
        '
        'rbUpdate1
        '
        Me.rbUpdate1.DataIdent = "autoUpdate"
        Me.rbUpdate1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbUpdate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbUpdate1.Location = New System.Drawing.Point(12, 32)
        Me.rbUpdate1.Name = "rbUpdate1"
        Me.rbUpdate1.RefreshWindow = Nothing
        Me.rbUpdate1.Size = New System.Drawing.Size(160, 18)
        Me.rbUpdate1.TabIndex = 1
        Me.rbUpdate1.Text = "起動後１回目の計測"
        Me.rbUpdate1.TextIdent = "rbUpdate1"
        Me.rbUpdate1.TransparentBackground = True
        Me.rbUpdate1.UnitNo = -1
        Me.rbUpdate1.Value = 1
        '
        'rbUpdate0
        '
        Me.rbUpdate0.DataIdent = "autoUpdate"
        Me.rbUpdate0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rbUpdate0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbUpdate0.Location = New System.Drawing.Point(12, 8)
        Me.rbUpdate0.Name = "rbUpdate0"
        Me.rbUpdate0.RefreshWindow = Nothing
        Me.rbUpdate0.Size = New System.Drawing.Size(94, 18)
        Me.rbUpdate0.TabIndex = 0
        Me.rbUpdate0.Text = "更新しない"
        Me.rbUpdate0.TextIdent = "rbUpdate0"
        Me.rbUpdate0.TransparentBackground = True
        Me.rbUpdate0.UnitNo = -1
        Me.rbUpdate0.Value = 0
        '
        'lblAdjustMonthEnd
        '
        Me.lblAdjustMonthEnd.DataIdent = ""
        Me.lblAdjustMonthEnd.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAdjustMonthEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAdjustMonthEnd.Location = New System.Drawing.Point(7, 192)
        Me.lblAdjustMonthEnd.Name = "lblAdjustMonthEnd"
        Me.lblAdjustMonthEnd.RefreshWindow = Nothing
        Me.lblAdjustMonthEnd.Size = New System.Drawing.Size(128, 20)
        Me.lblAdjustMonthEnd.StopChangeEvent = True
        Me.lblAdjustMonthEnd.TabIndex = 5
        Me.lblAdjustMonthEnd.Text = "月末調整:"
        Me.lblAdjustMonthEnd.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAdjustMonthEnd.TextIdent = "lblAdjustMonthEnd"
        Me.lblAdjustMonthEnd.TransparentBackground = True
        Me.lblAdjustMonthEnd.UnitNo = -1
        '
        'lblOrderMonthDay
        '
        Me.lblOrderMonthDay.DataIdent = ""
        Me.lblOrderMonthDay.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblOrderMonthDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblOrderMonthDay.Location = New System.Drawing.Point(7, 153)
        Me.lblOrderMonthDay.Name = "lblOrderMonthDay"
        Me.lblOrderMonthDay.RefreshWindow = Nothing
        Me.lblOrderMonthDay.Size = New System.Drawing.Size(128, 20)
        Me.lblOrderMonthDay.StopChangeEvent = True
        Me.lblOrderMonthDay.TabIndex = 4
        Me.lblOrderMonthDay.Text = "月日計算順序:"
        Me.lblOrderMonthDay.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOrderMonthDay.TextIdent = "lblOrderMonthDay"
        Me.lblOrderMonthDay.TransparentBackground = True
        Me.lblOrderMonthDay.UnitNo = -1
        '
        'lblZeroSuppress
        '
        Me.lblZeroSuppress.DataIdent = ""
        Me.lblZeroSuppress.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblZeroSuppress.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblZeroSuppress.Location = New System.Drawing.Point(7, 114)
        Me.lblZeroSuppress.Name = "lblZeroSuppress"
        Me.lblZeroSuppress.RefreshWindow = Nothing
        Me.lblZeroSuppress.Size = New System.Drawing.Size(128, 20)
        Me.lblZeroSuppress.StopChangeEvent = True
        Me.lblZeroSuppress.TabIndex = 2
        Me.lblZeroSuppress.Text = "十の位表示:"
        Me.lblZeroSuppress.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblZeroSuppress.TextIdent = "lblZeroSuppress"
        Me.lblZeroSuppress.TransparentBackground = True
        Me.lblZeroSuppress.UnitNo = -1
        '
        'lblAutoUpdate
        '
        Me.lblAutoUpdate.DataIdent = ""
        Me.lblAutoUpdate.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAutoUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAutoUpdate.Location = New System.Drawing.Point(7, 28)
        Me.lblAutoUpdate.Name = "lblAutoUpdate"
        Me.lblAutoUpdate.RefreshWindow = Nothing
        Me.lblAutoUpdate.Size = New System.Drawing.Size(128, 20)
        Me.lblAutoUpdate.StopChangeEvent = True
        Me.lblAutoUpdate.TabIndex = 0
        Me.lblAutoUpdate.Text = "自動更新:"
        Me.lblAutoUpdate.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAutoUpdate.TextIdent = "lblAutoUpdate"
        Me.lblAutoUpdate.TransparentBackground = True
        Me.lblAutoUpdate.UnitNo = -1
        '
        'pnlTerm
        '
        Me.pnlTerm.Controls.Add(Me.vsTermDay)
        Me.pnlTerm.Controls.Add(Me.lblTermDay)
        Me.pnlTerm.Controls.Add(Me.vsTermMonth)
        Me.pnlTerm.Controls.Add(Me.lblTermMonth)
        Me.pnlTerm.Controls.Add(Me.vsTermYear)
        Me.pnlTerm.Controls.Add(Me.lblTermYear)
        Me.pnlTerm.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlTerm.FrameWidth = 2
        Me.pnlTerm.Location = New System.Drawing.Point(3, 10)
        Me.pnlTerm.Name = "pnlTerm"
        Me.pnlTerm.Size = New System.Drawing.Size(364, 125)
        Me.pnlTerm.TextIdent = "pnlTerm"
        Me.pnlTerm.TitleColor = System.Drawing.Color.Black
        Me.pnlTerm.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlTerm.TitleText = "使用期間設定"
        Me.pnlTerm.TransparentBackground = False
        '
        'vsTermDay
        '
        Me.vsTermDay.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsTermDay.DataIdent = "termDay"
        Me.vsTermDay.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsTermDay.DecimalDigits = 0
        Me.vsTermDay.Interval = 100
        Me.vsTermDay.Location = New System.Drawing.Point(155, 88)
        Me.vsTermDay.MaxValue = 999
        Me.vsTermDay.MinValue = 0
        Me.vsTermDay.Name = "vsTermDay"
        Me.vsTermDay.PushChange = 1
        Me.vsTermDay.PushMargin = 500
        Me.vsTermDay.RefreshWindow = Nothing
        Me.vsTermDay.Size = New System.Drawing.Size(200, 25)
        Me.vsTermDay.StopChangeEvent = True
        Me.vsTermDay.TabIndex = 5
        Me.vsTermDay.Text = "ValueSetControl1"
        Me.vsTermDay.TextIdent = ""
        Me.vsTermDay.TransparentBackground = True
        Me.vsTermDay.UnitNo = -1
        Me.vsTermDay.Value = 0
        '
        'lblTermDay
        '
        Me.lblTermDay.DataIdent = ""
        Me.lblTermDay.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTermDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTermDay.Location = New System.Drawing.Point(10, 88)
        Me.lblTermDay.Name = "lblTermDay"
        Me.lblTermDay.RefreshWindow = Nothing
        Me.lblTermDay.Size = New System.Drawing.Size(100, 20)
        Me.lblTermDay.StopChangeEvent = True
        Me.lblTermDay.TabIndex = 4
        Me.lblTermDay.Text = "日:"
        Me.lblTermDay.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTermDay.TextIdent = "lblTermDay"
        Me.lblTermDay.TransparentBackground = True
        Me.lblTermDay.UnitNo = -1
        '
        'vsTermMonth
        '
        Me.vsTermMonth.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsTermMonth.DataIdent = "termMonth"
        Me.vsTermMonth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsTermMonth.DecimalDigits = 0
        Me.vsTermMonth.Interval = 100
        Me.vsTermMonth.Location = New System.Drawing.Point(156, 59)
        Me.vsTermMonth.MaxValue = 99
        Me.vsTermMonth.MinValue = 0
        Me.vsTermMonth.Name = "vsTermMonth"
        Me.vsTermMonth.PushChange = 1
        Me.vsTermMonth.PushMargin = 500
        Me.vsTermMonth.RefreshWindow = Nothing
        Me.vsTermMonth.Size = New System.Drawing.Size(200, 25)
        Me.vsTermMonth.StopChangeEvent = True
        Me.vsTermMonth.TabIndex = 3
        Me.vsTermMonth.Text = "ValueSetControl1"
        Me.vsTermMonth.TextIdent = ""
        Me.vsTermMonth.TransparentBackground = True
        Me.vsTermMonth.UnitNo = -1
        Me.vsTermMonth.Value = 0
        '
        'lblTermMonth
        '
        Me.lblTermMonth.DataIdent = ""
        Me.lblTermMonth.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTermMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTermMonth.Location = New System.Drawing.Point(11, 59)
        Me.lblTermMonth.Name = "lblTermMonth"
        Me.lblTermMonth.RefreshWindow = Nothing
        Me.lblTermMonth.Size = New System.Drawing.Size(100, 20)
        Me.lblTermMonth.StopChangeEvent = True
        Me.lblTermMonth.TabIndex = 2
        Me.lblTermMonth.Text = "月:"
        Me.lblTermMonth.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTermMonth.TextIdent = "lblTermMonth"
        Me.lblTermMonth.TransparentBackground = True
        Me.lblTermMonth.UnitNo = -1
        '
        'vsTermYear
        '
        Me.vsTermYear.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vsTermYear.DataIdent = "termYear"
        Me.vsTermYear.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.vsTermYear.DecimalDigits = 0
        Me.vsTermYear.Interval = 100
        Me.vsTermYear.Location = New System.Drawing.Point(156, 28)
        Me.vsTermYear.MaxValue = 99
        Me.vsTermYear.MinValue = 0
        Me.vsTermYear.Name = "vsTermYear"
        Me.vsTermYear.PushChange = 1
        Me.vsTermYear.PushMargin = 500
        Me.vsTermYear.RefreshWindow = Nothing
        Me.vsTermYear.Size = New System.Drawing.Size(200, 25)
        Me.vsTermYear.StopChangeEvent = True
        Me.vsTermYear.TabIndex = 1
        Me.vsTermYear.Text = "ValueSetControl1"
        Me.vsTermYear.TextIdent = ""
        Me.vsTermYear.TransparentBackground = True
        Me.vsTermYear.UnitNo = -1
        Me.vsTermYear.Value = 0
        '
        'lblTermYear
        '
        Me.lblTermYear.DataIdent = ""
        Me.lblTermYear.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTermYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTermYear.Location = New System.Drawing.Point(11, 28)
        Me.lblTermYear.Name = "lblTermYear"
        Me.lblTermYear.RefreshWindow = Nothing
        Me.lblTermYear.Size = New System.Drawing.Size(100, 20)
        Me.lblTermYear.StopChangeEvent = True
        Me.lblTermYear.TabIndex = 0
        Me.lblTermYear.Text = "年:"
        Me.lblTermYear.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTermYear.TextIdent = "lblTermYear"
        Me.lblTermYear.TransparentBackground = True
        Me.lblTermYear.UnitNo = -1
        '
        'tabString
        '
        Me.tabString.Controls.Add(Me.pnlFile)
        Me.tabString.Controls.Add(Me.pnlDetailString)
        Me.tabString.Controls.Add(Me.pnlString)
        Me.tabString.Location = New System.Drawing.Point(4, 22)
        Me.tabString.Name = "tabString"
        Me.tabString.Size = New System.Drawing.Size(1016, 702)
        Me.tabString.Text = "暗号パラメータ"
        '
        'pnlFile
        '
        Me.pnlFile.Controls.Add(Me.btnLoadFile)
        Me.pnlFile.Controls.Add(Me.btnSaveFile)
        Me.pnlFile.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlFile.FrameWidth = 2
        Me.pnlFile.Location = New System.Drawing.Point(3, 315)
        Me.pnlFile.Name = "pnlFile"
        Me.pnlFile.Size = New System.Drawing.Size(186, 125)
        Me.pnlFile.TextIdent = "pnlFile"
        Me.pnlFile.TitleColor = System.Drawing.Color.Black
        Me.pnlFile.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlFile.TitleText = "暗号ファイル"
        Me.pnlFile.TransparentBackground = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.BorderColor = System.Drawing.Color.Empty
        Me.btnLoadFile.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnLoadFile.DataIdent = ""
        Me.btnLoadFile.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnLoadFile.DropDownMenu = Nothing
        Me.btnLoadFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnLoadFile.Icon = Nothing
        Me.btnLoadFile.IconDisabled = Nothing
        Me.btnLoadFile.ImageDisabled = Nothing
        Me.btnLoadFile.ImageEnabledOFF = Nothing
        Me.btnLoadFile.ImageEnabledON = Nothing
        Me.btnLoadFile.Location = New System.Drawing.Point(36, 25)
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.RefreshWindow = Nothing
        Me.btnLoadFile.Size = New System.Drawing.Size(120, 40)
        Me.btnLoadFile.StopChangeEvent = True
        Me.btnLoadFile.TabIndex = 10
        Me.btnLoadFile.Text = "暗号ファイル読込"
        Me.btnLoadFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLoadFile.TextIdent = "loadString"
        Me.btnLoadFile.TransparentBackground = False
        Me.btnLoadFile.UnitNo = -1
        '
        'btnSaveFile
        '
        Me.btnSaveFile.BorderColor = System.Drawing.Color.Empty
        Me.btnSaveFile.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSaveFile.DataIdent = ""
        Me.btnSaveFile.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSaveFile.DropDownMenu = Nothing
        Me.btnSaveFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnSaveFile.Icon = Nothing
        Me.btnSaveFile.IconDisabled = Nothing
        Me.btnSaveFile.ImageDisabled = Nothing
        Me.btnSaveFile.ImageEnabledOFF = Nothing
        Me.btnSaveFile.ImageEnabledON = Nothing
        Me.btnSaveFile.Location = New System.Drawing.Point(36, 71)
        Me.btnSaveFile.Name = "btnSaveFile"
        Me.btnSaveFile.RefreshWindow = Nothing
        Me.btnSaveFile.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveFile.StopChangeEvent = True
        Me.btnSaveFile.TabIndex = 11
        Me.btnSaveFile.Text = "暗号ファイル保存"
        Me.btnSaveFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSaveFile.TextIdent = "saveString"
        Me.btnSaveFile.TransparentBackground = False
        Me.btnSaveFile.UnitNo = -1
        '
        'pnlDetailString
        '
        Me.pnlDetailString.Controls.Add(Me.rbMinute2)
        Me.pnlDetailString.Controls.Add(Me.rbMinute1)
        Me.pnlDetailString.Controls.Add(Me.rbHour2)
        Me.pnlDetailString.Controls.Add(Me.rbHour1)
        Me.pnlDetailString.Controls.Add(Me.rbDay2)
        Me.pnlDetailString.Controls.Add(Me.rbDay1)
        Me.pnlDetailString.Controls.Add(Me.rbMonth2)
        Me.pnlDetailString.Controls.Add(Me.rbMonth1)
        Me.pnlDetailString.Controls.Add(Me.rbYear2)
        Me.pnlDetailString.Controls.Add(Me.rbYear1)
        Me.pnlDetailString.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlDetailString.FrameWidth = 2
        Me.pnlDetailString.Location = New System.Drawing.Point(195, 10)
        Me.pnlDetailString.Name = "pnlDetailString"
        Me.pnlDetailString.Size = New System.Drawing.Size(818, 643)
        Me.pnlDetailString.TextIdent = "pnlDetailString"
        Me.pnlDetailString.TitleColor = System.Drawing.Color.Black
        Me.pnlDetailString.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlDetailString.TitleText = "暗号詳細設定"
        Me.pnlDetailString.TransparentBackground = False
        '
        'rbMinute2
        '
        Me.rbMinute2.DataIdent = ""
        Me.rbMinute2.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbMinute2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbMinute2.Location = New System.Drawing.Point(369, 53)
        Me.rbMinute2.Name = "rbMinute2"
        Me.rbMinute2.RefreshWindow = Nothing
        Me.rbMinute2.Size = New System.Drawing.Size(114, 18)
        Me.rbMinute2.TabIndex = 9
        Me.rbMinute2.TabStop = False
        Me.rbMinute2.Text = "暗号分2"
        Me.rbMinute2.TextIdent = "rbMinute2"
        Me.rbMinute2.TransparentBackground = True
        Me.rbMinute2.UnitNo = -1
        Me.rbMinute2.Value = -9999
        '
        'rbMinute1
        '
        Me.rbMinute1.DataIdent = ""
        Me.rbMinute1.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbMinute1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbMinute1.Location = New System.Drawing.Point(251, 53)
        Me.rbMinute1.Name = "rbMinute1"
        Me.rbMinute1.RefreshWindow = Nothing
        Me.rbMinute1.Size = New System.Drawing.Size(116, 18)
        Me.rbMinute1.TabIndex = 8
        Me.rbMinute1.TabStop = False
        Me.rbMinute1.Text = "暗号分1"
        Me.rbMinute1.TextIdent = "rbMinute1"
        Me.rbMinute1.TransparentBackground = True
        Me.rbMinute1.UnitNo = -1
        Me.rbMinute1.Value = 0
        '
        'rbHour2
        '
        Me.rbHour2.DataIdent = ""
        Me.rbHour2.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbHour2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbHour2.Location = New System.Drawing.Point(133, 53)
        Me.rbHour2.Name = "rbHour2"
        Me.rbHour2.RefreshWindow = Nothing
        Me.rbHour2.Size = New System.Drawing.Size(116, 18)
        Me.rbHour2.TabIndex = 7
        Me.rbHour2.TabStop = False
        Me.rbHour2.Text = "暗号時2"
        Me.rbHour2.TextIdent = "rbHour2"
        Me.rbHour2.TransparentBackground = True
        Me.rbHour2.UnitNo = -1
        Me.rbHour2.Value = -9999
        '
        'rbHour1
        '
        Me.rbHour1.DataIdent = ""
        Me.rbHour1.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbHour1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbHour1.Location = New System.Drawing.Point(15, 53)
        Me.rbHour1.Name = "rbHour1"
        Me.rbHour1.RefreshWindow = Nothing
        Me.rbHour1.Size = New System.Drawing.Size(116, 18)
        Me.rbHour1.TabIndex = 6
        Me.rbHour1.TabStop = False
        Me.rbHour1.Text = "暗号時1"
        Me.rbHour1.TextIdent = "rbHour1"
        Me.rbHour1.TransparentBackground = True
        Me.rbHour1.UnitNo = -1
        Me.rbHour1.Value = 0
        '
        'rbDay2
        '
        Me.rbDay2.DataIdent = ""
        Me.rbDay2.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbDay2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbDay2.Location = New System.Drawing.Point(603, 29)
        Me.rbDay2.Name = "rbDay2"
        Me.rbDay2.RefreshWindow = Nothing
        Me.rbDay2.Size = New System.Drawing.Size(120, 18)
        Me.rbDay2.TabIndex = 5
        Me.rbDay2.TabStop = False
        Me.rbDay2.Text = "暗号日2"
        Me.rbDay2.TextIdent = "rbDay2"
        Me.rbDay2.TransparentBackground = True
        Me.rbDay2.UnitNo = -1
        Me.rbDay2.Value = -9999
        '
        'rbDay1
        '
        Me.rbDay1.DataIdent = ""
        Me.rbDay1.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbDay1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbDay1.Location = New System.Drawing.Point(485, 29)
        Me.rbDay1.Name = "rbDay1"
        Me.rbDay1.RefreshWindow = Nothing
        Me.rbDay1.Size = New System.Drawing.Size(116, 18)
        Me.rbDay1.TabIndex = 4
        Me.rbDay1.TabStop = False
        Me.rbDay1.Text = "暗号日1"
        Me.rbDay1.TextIdent = "rbDay1"
        Me.rbDay1.TransparentBackground = True
        Me.rbDay1.UnitNo = -1
        Me.rbDay1.Value = 0
        '
        'rbMonth2
        '
        Me.rbMonth2.DataIdent = ""
        Me.rbMonth2.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbMonth2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbMonth2.Location = New System.Drawing.Point(369, 29)
        Me.rbMonth2.Name = "rbMonth2"
        Me.rbMonth2.RefreshWindow = Nothing
        Me.rbMonth2.Size = New System.Drawing.Size(114, 18)
        Me.rbMonth2.TabIndex = 3
        Me.rbMonth2.TabStop = False
        Me.rbMonth2.Text = "暗号月2"
        Me.rbMonth2.TextIdent = "rbMonth2"
        Me.rbMonth2.TransparentBackground = True
        Me.rbMonth2.UnitNo = -1
        Me.rbMonth2.Value = -9999
        '
        'rbMonth1
        '
        Me.rbMonth1.DataIdent = ""
        Me.rbMonth1.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbMonth1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbMonth1.Location = New System.Drawing.Point(251, 29)
        Me.rbMonth1.Name = "rbMonth1"
        Me.rbMonth1.RefreshWindow = Nothing
        Me.rbMonth1.Size = New System.Drawing.Size(116, 18)
        Me.rbMonth1.TabIndex = 2
        Me.rbMonth1.TabStop = False
        Me.rbMonth1.Text = "暗号月1"
        Me.rbMonth1.TextIdent = "rbMonth1"
        Me.rbMonth1.TransparentBackground = True
        Me.rbMonth1.UnitNo = -1
        Me.rbMonth1.Value = 0
        '
        'rbYear2
        '
        Me.rbYear2.DataIdent = ""
        Me.rbYear2.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbYear2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbYear2.Location = New System.Drawing.Point(133, 29)
        Me.rbYear2.Name = "rbYear2"
        Me.rbYear2.RefreshWindow = Nothing
        Me.rbYear2.Size = New System.Drawing.Size(116, 18)
        Me.rbYear2.TabIndex = 1
        Me.rbYear2.TabStop = False
        Me.rbYear2.Text = "暗号年2"
        Me.rbYear2.TextIdent = "rbYear2"
        Me.rbYear2.TransparentBackground = True
        Me.rbYear2.UnitNo = -1
        Me.rbYear2.Value = -9999
        '
        'rbYear1
        '
        Me.rbYear1.DataIdent = ""
        Me.rbYear1.DataType = FZ_CustomControl.DATATYPE.None
        Me.rbYear1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rbYear1.Location = New System.Drawing.Point(15, 29)
        Me.rbYear1.Name = "rbYear1"
        Me.rbYear1.RefreshWindow = Nothing
        Me.rbYear1.Size = New System.Drawing.Size(116, 18)
        Me.rbYear1.TabIndex = 0
        Me.rbYear1.TabStop = False
        Me.rbYear1.Text = "暗号年1"
        Me.rbYear1.TextIdent = "rbYear1"
        Me.rbYear1.TransparentBackground = True
        Me.rbYear1.UnitNo = -1
        Me.rbYear1.Value = 0
        '
        'pnlString
        '
        Me.pnlString.Controls.Add(Me.cbMinute2)
        Me.pnlString.Controls.Add(Me.cbMinute1)
        Me.pnlString.Controls.Add(Me.cbHour2)
        Me.pnlString.Controls.Add(Me.cbHour1)
        Me.pnlString.Controls.Add(Me.cbDay2)
        Me.pnlString.Controls.Add(Me.cbDay1)
        Me.pnlString.Controls.Add(Me.cbMonth2)
        Me.pnlString.Controls.Add(Me.cbMonth1)
        Me.pnlString.Controls.Add(Me.cbYear2)
        Me.pnlString.Controls.Add(Me.cbYear1)
        Me.pnlString.FrameColor = System.Drawing.Color.RoyalBlue
        Me.pnlString.FrameWidth = 2
        Me.pnlString.Location = New System.Drawing.Point(3, 10)
        Me.pnlString.Name = "pnlString"
        Me.pnlString.Size = New System.Drawing.Size(186, 285)
        Me.pnlString.TextIdent = "pnlString"
        Me.pnlString.TitleColor = System.Drawing.Color.Black
        Me.pnlString.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.pnlString.TitleText = "暗号使用フラグ設定"
        Me.pnlString.TransparentBackground = False
        '
        'cbMinute2
        '
        Me.cbMinute2.DataIdent = "flagMinute2"
        Me.cbMinute2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbMinute2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbMinute2.Location = New System.Drawing.Point(13, 245)
        Me.cbMinute2.Name = "cbMinute2"
        Me.cbMinute2.RefreshWindow = Nothing
        Me.cbMinute2.Size = New System.Drawing.Size(152, 18)
        Me.cbMinute2.TabIndex = 9
        Me.cbMinute2.Text = "暗号分2 使用フラグ"
        Me.cbMinute2.TextIdent = "cbMinute2"
        Me.cbMinute2.UnitNo = -1
        Me.cbMinute2.ValueOff = 0
        Me.cbMinute2.ValueOn = 1
        '
        'cbMinute1
        '
        Me.cbMinute1.DataIdent = "flagMinute1"
        Me.cbMinute1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbMinute1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbMinute1.Location = New System.Drawing.Point(13, 221)
        Me.cbMinute1.Name = "cbMinute1"
        Me.cbMinute1.RefreshWindow = Nothing
        Me.cbMinute1.Size = New System.Drawing.Size(152, 18)
        Me.cbMinute1.TabIndex = 8
        Me.cbMinute1.Text = "暗号分1 使用フラグ"
        Me.cbMinute1.TextIdent = "cbMinute1"
        Me.cbMinute1.UnitNo = -1
        Me.cbMinute1.ValueOff = 0
        Me.cbMinute1.ValueOn = 1
        '
        'cbHour2
        '
        Me.cbHour2.DataIdent = "flagHour2"
        Me.cbHour2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbHour2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbHour2.Location = New System.Drawing.Point(13, 197)
        Me.cbHour2.Name = "cbHour2"
        Me.cbHour2.RefreshWindow = Nothing
        Me.cbHour2.Size = New System.Drawing.Size(152, 18)
        Me.cbHour2.TabIndex = 7
        Me.cbHour2.Text = "暗号時2 使用フラグ"
        Me.cbHour2.TextIdent = "cbHour2"
        Me.cbHour2.UnitNo = -1
        Me.cbHour2.ValueOff = 0
        Me.cbHour2.ValueOn = 1
        '
        'cbHour1
        '
        Me.cbHour1.DataIdent = "flagHour1"
        Me.cbHour1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbHour1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbHour1.Location = New System.Drawing.Point(13, 173)
        Me.cbHour1.Name = "cbHour1"
        Me.cbHour1.RefreshWindow = Nothing
        Me.cbHour1.Size = New System.Drawing.Size(152, 18)
        Me.cbHour1.TabIndex = 6
        Me.cbHour1.Text = "暗号時1 使用フラグ"
        Me.cbHour1.TextIdent = "cbHour1"
        Me.cbHour1.UnitNo = -1
        Me.cbHour1.ValueOff = 0
        Me.cbHour1.ValueOn = 1
        '
        'cbDay2
        '
        Me.cbDay2.DataIdent = "flagDay2"
        Me.cbDay2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbDay2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbDay2.Location = New System.Drawing.Point(13, 149)
        Me.cbDay2.Name = "cbDay2"
        Me.cbDay2.RefreshWindow = Nothing
        Me.cbDay2.Size = New System.Drawing.Size(152, 18)
        Me.cbDay2.TabIndex = 5
        Me.cbDay2.Text = "暗号日2 使用フラグ"
        Me.cbDay2.TextIdent = "cbDay2"
        Me.cbDay2.UnitNo = -1
        Me.cbDay2.ValueOff = 0
        Me.cbDay2.ValueOn = 1
        '
        'cbDay1
        '
        Me.cbDay1.DataIdent = "flagDay1"
        Me.cbDay1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbDay1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbDay1.Location = New System.Drawing.Point(13, 125)
        Me.cbDay1.Name = "cbDay1"
        Me.cbDay1.RefreshWindow = Nothing
        Me.cbDay1.Size = New System.Drawing.Size(152, 18)
        Me.cbDay1.TabIndex = 4
        Me.cbDay1.Text = "暗号日1 使用フラグ"
        Me.cbDay1.TextIdent = "cbDay1"
        Me.cbDay1.UnitNo = -1
        Me.cbDay1.ValueOff = 0
        Me.cbDay1.ValueOn = 1
        '
        'cbMonth2
        '
        Me.cbMonth2.DataIdent = "flagMonth2"
        Me.cbMonth2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbMonth2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbMonth2.Location = New System.Drawing.Point(13, 101)
        Me.cbMonth2.Name = "cbMonth2"
        Me.cbMonth2.RefreshWindow = Nothing
        Me.cbMonth2.Size = New System.Drawing.Size(152, 18)
        Me.cbMonth2.TabIndex = 3
        Me.cbMonth2.Text = "暗号月2 使用フラグ"
        Me.cbMonth2.TextIdent = "cbMonth2"
        Me.cbMonth2.UnitNo = -1
        Me.cbMonth2.ValueOff = 0
        Me.cbMonth2.ValueOn = 1
        '
        'cbMonth1
        '
        Me.cbMonth1.DataIdent = "flagMonth1"
        Me.cbMonth1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbMonth1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbMonth1.Location = New System.Drawing.Point(13, 77)
        Me.cbMonth1.Name = "cbMonth1"
        Me.cbMonth1.RefreshWindow = Nothing
        Me.cbMonth1.Size = New System.Drawing.Size(152, 18)
        Me.cbMonth1.TabIndex = 2
        Me.cbMonth1.Text = "暗号月1 使用フラグ"
        Me.cbMonth1.TextIdent = "cbMonth1"
        Me.cbMonth1.UnitNo = -1
        Me.cbMonth1.ValueOff = 0
        Me.cbMonth1.ValueOn = 1
        '
        'cbYear2
        '
        Me.cbYear2.DataIdent = "flagYear2"
        Me.cbYear2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbYear2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbYear2.Location = New System.Drawing.Point(13, 53)
        Me.cbYear2.Name = "cbYear2"
        Me.cbYear2.RefreshWindow = Nothing
        Me.cbYear2.Size = New System.Drawing.Size(152, 18)
        Me.cbYear2.TabIndex = 1
        Me.cbYear2.Text = "暗号年2 使用フラグ"
        Me.cbYear2.TextIdent = "cbYear2"
        Me.cbYear2.UnitNo = -1
        Me.cbYear2.ValueOff = 0
        Me.cbYear2.ValueOn = 1
        '
        'cbYear1
        '
        Me.cbYear1.DataIdent = "flagYear1"
        Me.cbYear1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cbYear1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cbYear1.Location = New System.Drawing.Point(13, 29)
        Me.cbYear1.Name = "cbYear1"
        Me.cbYear1.RefreshWindow = Nothing
        Me.cbYear1.Size = New System.Drawing.Size(152, 18)
        Me.cbYear1.TabIndex = 0
        Me.cbYear1.Text = "暗号年1 使用フラグ"
        Me.cbYear1.TextIdent = "cbYear1"
        Me.cbYear1.UnitNo = -1
        Me.cbYear1.ValueOff = 0
        Me.cbYear1.ValueOn = 1
        '
        'tabOutput
        '
        Me.tabOutput.Controls.Add(Me.grpOverallJudge)
        Me.tabOutput.Location = New System.Drawing.Point(4, 22)
        Me.tabOutput.Name = "tabOutput"
        Me.tabOutput.Size = New System.Drawing.Size(1016, 702)
        Me.tabOutput.Text = "出力パラメータ"
        '
        'grpOverallJudge
        '
        Me.grpOverallJudge.Controls.Add(Me.RadioButtonEx1)
        Me.grpOverallJudge.Controls.Add(Me.rdoOverallJudge0)
        Me.grpOverallJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOverallJudge.FrameWidth = 2
        Me.grpOverallJudge.Location = New System.Drawing.Point(13, 15)
        Me.grpOverallJudge.Name = "grpOverallJudge"
        Me.grpOverallJudge.Size = New System.Drawing.Size(353, 60)
        Me.grpOverallJudge.TextIdent = "OverAllJudge"
        Me.grpOverallJudge.TitleColor = System.Drawing.Color.Black
        Me.grpOverallJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpOverallJudge.TitleText = "総合判定反映"
        Me.grpOverallJudge.TransparentBackground = False
        '
        'RadioButtonEx1
        '
        Me.RadioButtonEx1.DataIdent = "overallJudge"
        Me.RadioButtonEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx1.Location = New System.Drawing.Point(178, 26)
        Me.RadioButtonEx1.Name = "RadioButtonEx1"
        Me.RadioButtonEx1.RefreshWindow = Nothing
        Me.RadioButtonEx1.Size = New System.Drawing.Size(115, 21)
        Me.RadioButtonEx1.TabIndex = 2
        Me.RadioButtonEx1.Text = "しない"
        Me.RadioButtonEx1.TextIdent = "DoNot"
        Me.RadioButtonEx1.TransparentBackground = True
        Me.RadioButtonEx1.UnitNo = -1
        Me.RadioButtonEx1.Value = 1
        '
        'rdoOverallJudge0
        '
        Me.rdoOverallJudge0.DataIdent = "overallJudge"
        Me.rdoOverallJudge0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoOverallJudge0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoOverallJudge0.Location = New System.Drawing.Point(57, 26)
        Me.rdoOverallJudge0.Name = "rdoOverallJudge0"
        Me.rdoOverallJudge0.RefreshWindow = Nothing
        Me.rdoOverallJudge0.Size = New System.Drawing.Size(115, 21)
        Me.rdoOverallJudge0.TabIndex = 1
        Me.rdoOverallJudge0.Text = "する"
        Me.rdoOverallJudge0.TextIdent = "Do"
        Me.rdoOverallJudge0.TransparentBackground = True
        Me.rdoOverallJudge0.UnitNo = -1
        Me.rdoOverallJudge0.Value = 0
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(7, 29)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(143, 19)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 1
        Me.LabelEx2.Text = "文字読取ユニット:"
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = "lblOcr"
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'UnitComboBox1
        '
        Me.UnitComboBox1.DataIdent = ""
        Me.UnitComboBox1.DataType = FZ_CustomControl.DATATYPE.None
        Me.UnitComboBox1.FilterCategory = 0
        Me.UnitComboBox1.FilterItemName = "CharacterInspect"
        Me.UnitComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.UnitComboBox1.ItemNo = -1
        Me.UnitComboBox1.Location = New System.Drawing.Point(156, 28)
        Me.UnitComboBox1.MaxUnitNo = 0
        Me.UnitComboBox1.MinUnitNo = 0
        Me.UnitComboBox1.Name = "UnitComboBox1"
        Me.UnitComboBox1.NothingString = "<なし>"
        Me.UnitComboBox1.RefreshWindow = Nothing
        Me.UnitComboBox1.Size = New System.Drawing.Size(200, 20)
        Me.UnitComboBox1.StopChangeEvent = True
        Me.UnitComboBox1.SupportNothing = True
        Me.UnitComboBox1.TabIndex = 0
        Me.UnitComboBox1.Text = "UnitComboBox1"
        Me.UnitComboBox1.TextIdent = ""
        Me.UnitComboBox1.TransparentBackground = False
        Me.UnitComboBox1.UnitNo = -1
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
        Me.tabOcv.ResumeLayout(False)
        Me.pnlOcv.ResumeLayout(False)
        Me.pnlOcr.ResumeLayout(False)
        Me.tabDate.ResumeLayout(False)
        Me.pnlMargin.ResumeLayout(False)
        Me.pnlDate.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.pnlTerm.ResumeLayout(False)
        Me.tabString.ResumeLayout(False)
        Me.pnlFile.ResumeLayout(False)
        Me.pnlDetailString.ResumeLayout(False)
        Me.pnlString.ResumeLayout(False)
        Me.tabOutput.ResumeLayout(False)
        Me.grpOverallJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
