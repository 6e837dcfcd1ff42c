Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.rdoTurnOFF = New FZ_CustomControl.RadioButtonEx
        Me.rdoTurnOn = New FZ_CustomControl.RadioButtonEx
        Me.rdoChangeOFF = New FZ_CustomControl.RadioButtonEx
        Me.rdoChangeOn = New FZ_CustomControl.RadioButtonEx
        Me.grpModelDel = New FZ_CustomControl.GroupPanel
        Me.btnEdgeDelEdit = New FZ_CustomControl.ImageButton
        Me.lblModelEraseMes = New FZ_CustomControl.LabelEx
        Me.grpModelMask = New FZ_CustomControl.GroupPanel
        Me.btnModelMaskEdit = New FZ_CustomControl.ImageButton
        Me.lblMaskArea = New FZ_CustomControl.LabelEx
        Me.tabMenu5 = New System.Windows.Forms.TabPage
        Me.coorsetpos = New FZ_CustomControl.CoordinateSetControl
        Me.grpTotalJudge = New FZ_CustomControl.GroupPanel
        Me.rdoUndo = New FZ_CustomControl.RadioButtonEx
        Me.rdoDo = New FZ_CustomControl.RadioButtonEx
        Me.tabMenu4 = New System.Windows.Forms.TabPage
        Me.lblWarning = New FZ_CustomControl.LabelEx
        Me.grpDisplaySetting = New FZ_CustomControl.GroupPanel
        Me.lblDisplayKind = New FZ_CustomControl.LabelEx
        Me.rdoRadius = New FZ_CustomControl.RadioButtonEx
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.rdoDispNone = New FZ_CustomControl.RadioButtonEx
        Me.rdoCorr = New FZ_CustomControl.RadioButtonEx
        Me.grpMeasureCondition1 = New FZ_CustomControl.GroupPanel
        Me.chkAdvancedSetting1 = New FZ_CustomControl.CheckBoxEx
        Me.lblRadius1 = New FZ_CustomControl.LabelEx
        Me.lblCircleWidth1 = New FZ_CustomControl.LabelEx
        Me.ValRadius1 = New FZ_CustomControl.ValueSetControl
        Me.ValCirclewidth1 = New FZ_CustomControl.ValueSetControl
        Me.grpAdvancedSetting1 = New FZ_CustomControl.GroupPanel
        Me.lblGroupingDistance1 = New FZ_CustomControl.LabelEx
        Me.ValgroupingDistance1 = New FZ_CustomControl.ValueSetControl
        Me.grpCircleType = New FZ_CustomControl.GroupPanel
        Me.rdoCircleType0 = New FZ_CustomControl.RadioButtonEx
        Me.rdoCircleType2 = New FZ_CustomControl.RadioButtonEx
        Me.rdoCircleType1 = New FZ_CustomControl.RadioButtonEx
        Me.grpMeasureCondition2 = New FZ_CustomControl.GroupPanel
        Me.lblRadius2 = New FZ_CustomControl.LabelEx
        Me.ValRadius2 = New FZ_CustomControl.ValueSetControl
        Me.lblCircleWidth2 = New FZ_CustomControl.LabelEx
        Me.ValCirclewidth2 = New FZ_CustomControl.ValueSetControl
        Me.chkAdvancedSetting2 = New FZ_CustomControl.CheckBoxEx
        Me.cmbSortCondition = New FZ_CustomControl.ComboBoxEx
        Me.lblSortType = New FZ_CustomControl.LabelEx
        Me.lblCandidateLv = New FZ_CustomControl.LabelEx
        Me.valCandidateLv = New FZ_CustomControl.ValueSetControl
        Me.grpAdvancedSetting2 = New FZ_CustomControl.GroupPanel
        Me.lblGroupingDistance2 = New FZ_CustomControl.LabelEx
        Me.ValgroupingDistance2 = New FZ_CustomControl.ValueSetControl
        Me.grpSearchType = New FZ_CustomControl.GroupPanel
        Me.rdoMultiSearch = New FZ_CustomControl.RadioButtonEx
        Me.rdoSingleSearch = New FZ_CustomControl.RadioButtonEx
        Me.btnMeassure = New FZ_CustomControl.ImageButton
        Me.lblMeassurement = New FZ_CustomControl.LabelEx
        Me.grpJudgeCondition = New FZ_CustomControl.GroupPanel
        Me.limCorr = New FZ_CustomControl.LimitBox
        Me.lblMeassureCorr = New FZ_CustomControl.LabelEx
        Me.lblSearchNum = New FZ_CustomControl.LabelEx
        Me.limSerchX = New FZ_CustomControl.LimitBox
        Me.limNum = New FZ_CustomControl.LimitBox
        Me.lblMeasureSearchNum = New FZ_CustomControl.LabelEx
        Me.lblCorr = New FZ_CustomControl.LabelEx
        Me.limRadius = New FZ_CustomControl.LimitBox
        Me.lblMeasAngle = New FZ_CustomControl.LabelEx
        Me.lblMeasSearchY = New FZ_CustomControl.LabelEx
        Me.lblAngle = New FZ_CustomControl.LabelEx
        Me.lblMeasSearchX = New FZ_CustomControl.LabelEx
        Me.limSerchY = New FZ_CustomControl.LimitBox
        Me.lblSerchY = New FZ_CustomControl.LabelEx
        Me.lblSerchX = New FZ_CustomControl.LabelEx
        Me.tabMenu2 = New System.Windows.Forms.TabPage
        Me.btnMeasureRef = New FZ_CustomControl.ImageButton
        Me.GroupPanel3 = New FZ_CustomControl.GroupPanel
        Me.stdsetRefPos = New FZ_CustomControl.StandardSet
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.btnEdge = New FZ_CustomControl.ImageButton
        Me.grpEdge = New FZ_CustomControl.GroupPanel
        Me.grpEdgeSetting = New FZ_CustomControl.GroupPanel
        Me.sldEdgeLevel = New FZ_CustomControl.SliderSet
        Me.cmbMaskSize = New FZ_CustomControl.ComboBoxEx
        Me.LabelEx3 = New FZ_CustomControl.LabelEx
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.grpModelRegist = New FZ_CustomControl.GroupPanel
        Me.figsetSetting = New FZ_CustomControl.FigureSetControl
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.TabMenu3 = New System.Windows.Forms.TabPage
        Me.grpReference = New FZ_CustomControl.GroupPanel
        Me.chkBakColor = New System.Windows.Forms.RadioButton
        Me.chkForeColor = New System.Windows.Forms.RadioButton
        Me.ColorSetControl1 = New FZ_CustomControl.ColorSetControl
        Me.chkColorUmu = New FZ_CustomControl.CheckBoxEx
        Me.colsetReference = New FZ_CustomControl.ColorSetControl
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.grpModelDel.SuspendLayout()
        Me.grpModelMask.SuspendLayout()
        Me.tabMenu5.SuspendLayout()
        Me.grpTotalJudge.SuspendLayout()
        Me.tabMenu4.SuspendLayout()
        Me.grpDisplaySetting.SuspendLayout()
        Me.grpMeasureCondition1.SuspendLayout()
        Me.grpAdvancedSetting1.SuspendLayout()
        Me.grpCircleType.SuspendLayout()
        Me.grpMeasureCondition2.SuspendLayout()
        Me.grpAdvancedSetting2.SuspendLayout()
        Me.grpSearchType.SuspendLayout()
        Me.grpJudgeCondition.SuspendLayout()
        Me.tabMenu2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpEdge.SuspendLayout()
        Me.grpEdgeSetting.SuspendLayout()
        Me.grpModelRegist.SuspendLayout()
        Me.tcNormal.SuspendLayout()
        Me.TabMenu3.SuspendLayout()
        Me.grpReference.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdoTurnOFF
        '
        Me.rdoTurnOFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoTurnOFF.Checked = True
        Me.rdoTurnOFF.DataIdent = "rotation"
        Me.rdoTurnOFF.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoTurnOFF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoTurnOFF.Location = New System.Drawing.Point(106, 7)
        Me.rdoTurnOFF.Name = "rdoTurnOFF"
        Me.rdoTurnOFF.RefreshWindow = Nothing
        Me.rdoTurnOFF.Size = New System.Drawing.Size(79, 16)
        Me.rdoTurnOFF.TabIndex = 3
        Me.rdoTurnOFF.TabStop = False
        Me.rdoTurnOFF.Text = "なし"
        Me.rdoTurnOFF.TextIdent = ""
        Me.rdoTurnOFF.TransparentBackground = True
        Me.rdoTurnOFF.UnitNo = -1
        Me.rdoTurnOFF.Value = 0
        '
        'rdoTurnOn
        '
        Me.rdoTurnOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoTurnOn.Checked = True
        Me.rdoTurnOn.DataIdent = "rotation"
        Me.rdoTurnOn.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoTurnOn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoTurnOn.Location = New System.Drawing.Point(3, 7)
        Me.rdoTurnOn.Name = "rdoTurnOn"
        Me.rdoTurnOn.RefreshWindow = Nothing
        Me.rdoTurnOn.Size = New System.Drawing.Size(86, 16)
        Me.rdoTurnOn.TabIndex = 2
        Me.rdoTurnOn.TabStop = False
        Me.rdoTurnOn.Text = "あり"
        Me.rdoTurnOn.TextIdent = ""
        Me.rdoTurnOn.TransparentBackground = True
        Me.rdoTurnOn.UnitNo = -1
        Me.rdoTurnOn.Value = 1
        '
        'rdoChangeOFF
        '
        Me.rdoChangeOFF.Checked = True
        Me.rdoChangeOFF.DataIdent = "chgsize"
        Me.rdoChangeOFF.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoChangeOFF.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoChangeOFF.Location = New System.Drawing.Point(108, 3)
        Me.rdoChangeOFF.Name = "rdoChangeOFF"
        Me.rdoChangeOFF.RefreshWindow = Nothing
        Me.rdoChangeOFF.Size = New System.Drawing.Size(65, 18)
        Me.rdoChangeOFF.TabIndex = 3
        Me.rdoChangeOFF.TabStop = False
        Me.rdoChangeOFF.Text = "なし"
        Me.rdoChangeOFF.TextIdent = ""
        Me.rdoChangeOFF.TransparentBackground = True
        Me.rdoChangeOFF.UnitNo = -1
        Me.rdoChangeOFF.Value = 0
        '
        'rdoChangeOn
        '
        Me.rdoChangeOn.Checked = True
        Me.rdoChangeOn.DataIdent = "chgsize"
        Me.rdoChangeOn.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoChangeOn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoChangeOn.Location = New System.Drawing.Point(5, 6)
        Me.rdoChangeOn.Name = "rdoChangeOn"
        Me.rdoChangeOn.RefreshWindow = Nothing
        Me.rdoChangeOn.Size = New System.Drawing.Size(52, 18)
        Me.rdoChangeOn.TabIndex = 2
        Me.rdoChangeOn.TabStop = False
        Me.rdoChangeOn.Text = "あり"
        Me.rdoChangeOn.TextIdent = ""
        Me.rdoChangeOn.TransparentBackground = True
        Me.rdoChangeOn.UnitNo = -1
        Me.rdoChangeOn.Value = 1
        '
        'grpModelDel
        '
        Me.grpModelDel.Controls.Add(Me.btnEdgeDelEdit)
        Me.grpModelDel.Controls.Add(Me.lblModelEraseMes)
        Me.grpModelDel.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpModelDel.FrameWidth = 2
        Me.grpModelDel.Location = New System.Drawing.Point(12, 102)
        Me.grpModelDel.Name = "grpModelDel"
        Me.grpModelDel.Size = New System.Drawing.Size(341, 81)
        Me.grpModelDel.TextIdent = ""
        Me.grpModelDel.TitleColor = System.Drawing.Color.Black
        Me.grpModelDel.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpModelDel.TitleText = "モデル消去"
        Me.grpModelDel.TransparentBackground = True
        '
        'btnEdgeDelEdit
        '
        Me.btnEdgeDelEdit.BorderColor = System.Drawing.Color.Empty
        Me.btnEdgeDelEdit.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnEdgeDelEdit.DataIdent = ""
        Me.btnEdgeDelEdit.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEdgeDelEdit.DropDownMenu = Nothing
        Me.btnEdgeDelEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEdgeDelEdit.Icon = Nothing
        Me.btnEdgeDelEdit.IconDisabled = Nothing
        Me.btnEdgeDelEdit.ImageDisabled = Nothing
        Me.btnEdgeDelEdit.ImageEnabledOFF = Nothing
        Me.btnEdgeDelEdit.ImageEnabledON = Nothing
        Me.btnEdgeDelEdit.Location = New System.Drawing.Point(248, 24)
        Me.btnEdgeDelEdit.Name = "btnEdgeDelEdit"
        Me.btnEdgeDelEdit.RefreshWindow = Nothing
        Me.btnEdgeDelEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdgeDelEdit.StopChangeEvent = True
        Me.btnEdgeDelEdit.TabIndex = 5
        Me.btnEdgeDelEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEdgeDelEdit.TextIdent = ""
        Me.btnEdgeDelEdit.TransparentBackground = False
        Me.btnEdgeDelEdit.UnitNo = -1
        '
        'lblModelEraseMes
        '
        Me.lblModelEraseMes.DataIdent = ""
        Me.lblModelEraseMes.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblModelEraseMes.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblModelEraseMes.Location = New System.Drawing.Point(9, 37)
        Me.lblModelEraseMes.Name = "lblModelEraseMes"
        Me.lblModelEraseMes.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblModelEraseMes.RefreshWindow = Nothing
        Me.lblModelEraseMes.Size = New System.Drawing.Size(233, 16)
        Me.lblModelEraseMes.StopChangeEvent = True
        Me.lblModelEraseMes.TabIndex = 24
        Me.lblModelEraseMes.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblModelEraseMes.TextIdent = ""
        Me.lblModelEraseMes.TransparentBackground = True
        Me.lblModelEraseMes.UnitNo = -1
        '
        'grpModelMask
        '
        Me.grpModelMask.Controls.Add(Me.btnModelMaskEdit)
        Me.grpModelMask.Controls.Add(Me.lblMaskArea)
        Me.grpModelMask.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpModelMask.FrameWidth = 2
        Me.grpModelMask.Location = New System.Drawing.Point(13, 15)
        Me.grpModelMask.Name = "grpModelMask"
        Me.grpModelMask.Size = New System.Drawing.Size(341, 81)
        Me.grpModelMask.TextIdent = ""
        Me.grpModelMask.TitleColor = System.Drawing.Color.Black
        Me.grpModelMask.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpModelMask.TitleText = "モデルマスク"
        Me.grpModelMask.TransparentBackground = True
        '
        'btnModelMaskEdit
        '
        Me.btnModelMaskEdit.BorderColor = System.Drawing.Color.Empty
        Me.btnModelMaskEdit.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnModelMaskEdit.DataIdent = ""
        Me.btnModelMaskEdit.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnModelMaskEdit.DropDownMenu = Nothing
        Me.btnModelMaskEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnModelMaskEdit.Icon = Nothing
        Me.btnModelMaskEdit.IconDisabled = Nothing
        Me.btnModelMaskEdit.ImageDisabled = Nothing
        Me.btnModelMaskEdit.ImageEnabledOFF = Nothing
        Me.btnModelMaskEdit.ImageEnabledON = Nothing
        Me.btnModelMaskEdit.Location = New System.Drawing.Point(248, 25)
        Me.btnModelMaskEdit.Name = "btnModelMaskEdit"
        Me.btnModelMaskEdit.RefreshWindow = Nothing
        Me.btnModelMaskEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnModelMaskEdit.StopChangeEvent = True
        Me.btnModelMaskEdit.TabIndex = 4
        Me.btnModelMaskEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnModelMaskEdit.TextIdent = ""
        Me.btnModelMaskEdit.TransparentBackground = False
        Me.btnModelMaskEdit.UnitNo = -1
        '
        'lblMaskArea
        '
        Me.lblMaskArea.DataIdent = ""
        Me.lblMaskArea.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMaskArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMaskArea.Location = New System.Drawing.Point(9, 37)
        Me.lblMaskArea.Name = "lblMaskArea"
        Me.lblMaskArea.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMaskArea.RefreshWindow = Nothing
        Me.lblMaskArea.Size = New System.Drawing.Size(233, 16)
        Me.lblMaskArea.StopChangeEvent = True
        Me.lblMaskArea.TabIndex = 23
        Me.lblMaskArea.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMaskArea.TextIdent = ""
        Me.lblMaskArea.TransparentBackground = True
        Me.lblMaskArea.UnitNo = -1
        '
        'tabMenu5
        '
        Me.tabMenu5.Controls.Add(Me.coorsetpos)
        Me.tabMenu5.Controls.Add(Me.grpTotalJudge)
        Me.tabMenu5.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu5.Name = "tabMenu5"
        Me.tabMenu5.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu5.Text = "出力パラメータ"
        '
        'coorsetpos
        '
        Me.coorsetpos.CalibrationMode = 1
        Me.coorsetpos.CalibrationModeSupport = False
        Me.coorsetpos.CoordinateData = 3
        Me.coorsetpos.DataIdent = ""
        Me.coorsetpos.DataIdentCalibrationMode = "calibration"
        Me.coorsetpos.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetpos.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetpos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetpos.Location = New System.Drawing.Point(13, 4)
        Me.coorsetpos.Name = "coorsetpos"
        Me.coorsetpos.RefreshWindow = Nothing
        Me.coorsetpos.ScrollMode = 1
        Me.coorsetpos.ScrollModeSupport = False
        Me.coorsetpos.Size = New System.Drawing.Size(341, 145)
        Me.coorsetpos.StopChangeEvent = True
        Me.coorsetpos.TabIndex = 6
        Me.coorsetpos.TextIdent = ""
        Me.coorsetpos.TransparentBackground = True
        Me.coorsetpos.UnitNo = -1
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.rdoUndo)
        Me.grpTotalJudge.Controls.Add(Me.rdoDo)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 155)
        Me.grpTotalJudge.Name = "grpTotalJudge"
        Me.grpTotalJudge.Size = New System.Drawing.Size(341, 74)
        Me.grpTotalJudge.TextIdent = ""
        Me.grpTotalJudge.TitleColor = System.Drawing.Color.Black
        Me.grpTotalJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTotalJudge.TitleText = "総合判定反映"
        Me.grpTotalJudge.TransparentBackground = False
        '
        'rdoUndo
        '
        Me.rdoUndo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoUndo.Checked = True
        Me.rdoUndo.DataIdent = "overallJudge"
        Me.rdoUndo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUndo.Location = New System.Drawing.Point(199, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(76, 18)
        Me.rdoUndo.TabIndex = 3
        Me.rdoUndo.TabStop = False
        Me.rdoUndo.Text = "しない"
        Me.rdoUndo.TextIdent = ""
        Me.rdoUndo.TransparentBackground = True
        Me.rdoUndo.UnitNo = -1
        Me.rdoUndo.Value = 1
        '
        'rdoDo
        '
        Me.rdoDo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'tabMenu4
        '
        Me.tabMenu4.Controls.Add(Me.lblWarning)
        Me.tabMenu4.Controls.Add(Me.grpDisplaySetting)
        Me.tabMenu4.Controls.Add(Me.grpMeasureCondition1)
        Me.tabMenu4.Controls.Add(Me.grpCircleType)
        Me.tabMenu4.Controls.Add(Me.grpMeasureCondition2)
        Me.tabMenu4.Controls.Add(Me.grpSearchType)
        Me.tabMenu4.Controls.Add(Me.btnMeassure)
        Me.tabMenu4.Controls.Add(Me.lblMeassurement)
        Me.tabMenu4.Controls.Add(Me.grpJudgeCondition)
        Me.tabMenu4.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu4.Name = "tabMenu4"
        Me.tabMenu4.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu4.Text = "計測パラメータ"
        '
        'lblWarning
        '
        Me.lblWarning.DataIdent = ""
        Me.lblWarning.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWarning.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(21, 12)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWarning.RefreshWindow = Nothing
        Me.lblWarning.Size = New System.Drawing.Size(241, 18)
        Me.lblWarning.StopChangeEvent = True
        Me.lblWarning.TabIndex = 54
        Me.lblWarning.Text = "円設定タブで図形を登録してください"
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWarning.TextIdent = ""
        Me.lblWarning.TransparentBackground = True
        Me.lblWarning.UnitNo = -1
        '
        'grpDisplaySetting
        '
        Me.grpDisplaySetting.Controls.Add(Me.lblDisplayKind)
        Me.grpDisplaySetting.Controls.Add(Me.rdoRadius)
        Me.grpDisplaySetting.Controls.Add(Me.rdoDispNone)
        Me.grpDisplaySetting.Controls.Add(Me.rdoCorr)
        Me.grpDisplaySetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDisplaySetting.FrameWidth = 2
        Me.grpDisplaySetting.Location = New System.Drawing.Point(694, 549)
        Me.grpDisplaySetting.Name = "grpDisplaySetting"
        Me.grpDisplaySetting.Size = New System.Drawing.Size(309, 105)
        Me.grpDisplaySetting.TextIdent = ""
        Me.grpDisplaySetting.TitleColor = System.Drawing.Color.Black
        Me.grpDisplaySetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDisplaySetting.TitleText = "表示設定"
        Me.grpDisplaySetting.TransparentBackground = False
        '
        'lblDisplayKind
        '
        Me.lblDisplayKind.DataIdent = ""
        Me.lblDisplayKind.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDisplayKind.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDisplayKind.Location = New System.Drawing.Point(14, 26)
        Me.lblDisplayKind.Name = "lblDisplayKind"
        Me.lblDisplayKind.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDisplayKind.RefreshWindow = Nothing
        Me.lblDisplayKind.Size = New System.Drawing.Size(143, 16)
        Me.lblDisplayKind.StopChangeEvent = True
        Me.lblDisplayKind.TabIndex = 5
        Me.lblDisplayKind.Text = "表示パラメータ : "
        Me.lblDisplayKind.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDisplayKind.TextIdent = ""
        Me.lblDisplayKind.TransparentBackground = True
        Me.lblDisplayKind.UnitNo = -1
        '
        'rdoRadius
        '
        Me.rdoRadius.DataIdent = "DisplayParameter"
        Me.rdoRadius.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoRadius.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoRadius.Location = New System.Drawing.Point(173, 49)
        Me.rdoRadius.Name = "rdoRadius"
        Me.rdoRadius.RefreshWindow = Me.imgMain
        Me.rdoRadius.Size = New System.Drawing.Size(133, 21)
        Me.rdoRadius.TabIndex = 4
        Me.rdoRadius.Text = "半径"
        Me.rdoRadius.TextIdent = ""
        Me.rdoRadius.TransparentBackground = True
        Me.rdoRadius.UnitNo = -1
        Me.rdoRadius.Value = 1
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
        Me.imgMain.magnification = 1.0R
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
        'rdoDispNone
        '
        Me.rdoDispNone.DataIdent = "DisplayParameter"
        Me.rdoDispNone.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDispNone.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDispNone.Location = New System.Drawing.Point(173, 22)
        Me.rdoDispNone.Name = "rdoDispNone"
        Me.rdoDispNone.RefreshWindow = Me.imgMain
        Me.rdoDispNone.Size = New System.Drawing.Size(133, 21)
        Me.rdoDispNone.TabIndex = 3
        Me.rdoDispNone.Text = "表示なし"
        Me.rdoDispNone.TextIdent = ""
        Me.rdoDispNone.TransparentBackground = True
        Me.rdoDispNone.UnitNo = -1
        Me.rdoDispNone.Value = 0
        '
        'rdoCorr
        '
        Me.rdoCorr.DataIdent = "DisplayParameter"
        Me.rdoCorr.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCorr.Location = New System.Drawing.Point(173, 76)
        Me.rdoCorr.Name = "rdoCorr"
        Me.rdoCorr.RefreshWindow = Me.imgMain
        Me.rdoCorr.Size = New System.Drawing.Size(133, 21)
        Me.rdoCorr.TabIndex = 1
        Me.rdoCorr.Text = "円評価値"
        Me.rdoCorr.TextIdent = ""
        Me.rdoCorr.TransparentBackground = True
        Me.rdoCorr.UnitNo = -1
        Me.rdoCorr.Value = 2
        '
        'grpMeasureCondition1
        '
        Me.grpMeasureCondition1.Controls.Add(Me.chkAdvancedSetting1)
        Me.grpMeasureCondition1.Controls.Add(Me.lblRadius1)
        Me.grpMeasureCondition1.Controls.Add(Me.lblCircleWidth1)
        Me.grpMeasureCondition1.Controls.Add(Me.ValRadius1)
        Me.grpMeasureCondition1.Controls.Add(Me.ValCirclewidth1)
        Me.grpMeasureCondition1.Controls.Add(Me.grpAdvancedSetting1)
        Me.grpMeasureCondition1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMeasureCondition1.FrameWidth = 2
        Me.grpMeasureCondition1.Location = New System.Drawing.Point(13, 60)
        Me.grpMeasureCondition1.Name = "grpMeasureCondition1"
        Me.grpMeasureCondition1.Size = New System.Drawing.Size(349, 137)
        Me.grpMeasureCondition1.TextIdent = ""
        Me.grpMeasureCondition1.TitleColor = System.Drawing.Color.Black
        Me.grpMeasureCondition1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpMeasureCondition1.TitleText = "計測条件"
        Me.grpMeasureCondition1.TransparentBackground = False
        '
        'chkAdvancedSetting1
        '
        Me.chkAdvancedSetting1.DataIdent = "advancedSetting"
        Me.chkAdvancedSetting1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkAdvancedSetting1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAdvancedSetting1.Location = New System.Drawing.Point(19, 78)
        Me.chkAdvancedSetting1.Name = "chkAdvancedSetting1"
        Me.chkAdvancedSetting1.RefreshWindow = Nothing
        Me.chkAdvancedSetting1.Size = New System.Drawing.Size(18, 18)
        Me.chkAdvancedSetting1.TabIndex = 70
        Me.chkAdvancedSetting1.TextIdent = ""
        Me.chkAdvancedSetting1.UnitNo = -1
        Me.chkAdvancedSetting1.ValueOff = 0
        Me.chkAdvancedSetting1.ValueOn = 1
        '
        'lblRadius1
        '
        Me.lblRadius1.DataIdent = ""
        Me.lblRadius1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRadius1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRadius1.Location = New System.Drawing.Point(8, 24)
        Me.lblRadius1.Name = "lblRadius1"
        Me.lblRadius1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRadius1.RefreshWindow = Nothing
        Me.lblRadius1.Size = New System.Drawing.Size(140, 18)
        Me.lblRadius1.StopChangeEvent = True
        Me.lblRadius1.TabIndex = 76
        Me.lblRadius1.Text = "半径  : "
        Me.lblRadius1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRadius1.TextIdent = ""
        Me.lblRadius1.TransparentBackground = True
        Me.lblRadius1.UnitNo = -1
        '
        'lblCircleWidth1
        '
        Me.lblCircleWidth1.DataIdent = ""
        Me.lblCircleWidth1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCircleWidth1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCircleWidth1.Location = New System.Drawing.Point(8, 51)
        Me.lblCircleWidth1.Name = "lblCircleWidth1"
        Me.lblCircleWidth1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCircleWidth1.RefreshWindow = Nothing
        Me.lblCircleWidth1.Size = New System.Drawing.Size(140, 18)
        Me.lblCircleWidth1.StopChangeEvent = True
        Me.lblCircleWidth1.TabIndex = 74
        Me.lblCircleWidth1.Text = "半径許容幅  : "
        Me.lblCircleWidth1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCircleWidth1.TextIdent = ""
        Me.lblCircleWidth1.TransparentBackground = True
        Me.lblCircleWidth1.UnitNo = -1
        '
        'ValRadius1
        '
        Me.ValRadius1.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValRadius1.DataIdent = "setRadius"
        Me.ValRadius1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValRadius1.DecimalDigits = 0
        Me.ValRadius1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValRadius1.Interval = 100
        Me.ValRadius1.Location = New System.Drawing.Point(166, 17)
        Me.ValRadius1.MaxValue = 9999999.999R
        Me.ValRadius1.MinValue = -9999999.999R
        Me.ValRadius1.Name = "ValRadius1"
        Me.ValRadius1.PushChange = 1.0R
        Me.ValRadius1.PushMargin = 500
        Me.ValRadius1.RefreshWindow = Nothing
        Me.ValRadius1.Size = New System.Drawing.Size(162, 25)
        Me.ValRadius1.StopChangeEvent = True
        Me.ValRadius1.TabIndex = 75
        Me.ValRadius1.Text = "ValueSetControl4"
        Me.ValRadius1.TextIdent = ""
        Me.ValRadius1.TransparentBackground = True
        Me.ValRadius1.UnitNo = -1
        Me.ValRadius1.Value = 0
        '
        'ValCirclewidth1
        '
        Me.ValCirclewidth1.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValCirclewidth1.DataIdent = "circleWidth"
        Me.ValCirclewidth1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValCirclewidth1.DecimalDigits = 0
        Me.ValCirclewidth1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValCirclewidth1.Interval = 100
        Me.ValCirclewidth1.Location = New System.Drawing.Point(166, 47)
        Me.ValCirclewidth1.MaxValue = 9999999.999R
        Me.ValCirclewidth1.MinValue = -9999999.999R
        Me.ValCirclewidth1.Name = "ValCirclewidth1"
        Me.ValCirclewidth1.PushChange = 1.0R
        Me.ValCirclewidth1.PushMargin = 500
        Me.ValCirclewidth1.RefreshWindow = Nothing
        Me.ValCirclewidth1.Size = New System.Drawing.Size(162, 25)
        Me.ValCirclewidth1.StopChangeEvent = True
        Me.ValCirclewidth1.TabIndex = 73
        Me.ValCirclewidth1.Text = "ValueSetControl4"
        Me.ValCirclewidth1.TextIdent = ""
        Me.ValCirclewidth1.TransparentBackground = True
        Me.ValCirclewidth1.UnitNo = -1
        Me.ValCirclewidth1.Value = 0
        '
        'grpAdvancedSetting1
        '
        Me.grpAdvancedSetting1.Controls.Add(Me.lblGroupingDistance1)
        Me.grpAdvancedSetting1.Controls.Add(Me.ValgroupingDistance1)
        Me.grpAdvancedSetting1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpAdvancedSetting1.FrameWidth = 2
        Me.grpAdvancedSetting1.Location = New System.Drawing.Point(11, 78)
        Me.grpAdvancedSetting1.Name = "grpAdvancedSetting1"
        Me.grpAdvancedSetting1.Size = New System.Drawing.Size(328, 51)
        Me.grpAdvancedSetting1.TextIdent = ""
        Me.grpAdvancedSetting1.TitleColor = System.Drawing.Color.Black
        Me.grpAdvancedSetting1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpAdvancedSetting1.TitleText = ""
        Me.grpAdvancedSetting1.TransparentBackground = False
        '
        'lblGroupingDistance1
        '
        Me.lblGroupingDistance1.DataIdent = ""
        Me.lblGroupingDistance1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblGroupingDistance1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblGroupingDistance1.Location = New System.Drawing.Point(9, 23)
        Me.lblGroupingDistance1.Name = "lblGroupingDistance1"
        Me.lblGroupingDistance1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblGroupingDistance1.RefreshWindow = Nothing
        Me.lblGroupingDistance1.Size = New System.Drawing.Size(141, 18)
        Me.lblGroupingDistance1.StopChangeEvent = True
        Me.lblGroupingDistance1.TabIndex = 73
        Me.lblGroupingDistance1.Text = "グルーピング距離  : "
        Me.lblGroupingDistance1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblGroupingDistance1.TextIdent = ""
        Me.lblGroupingDistance1.TransparentBackground = True
        Me.lblGroupingDistance1.UnitNo = -1
        '
        'ValgroupingDistance1
        '
        Me.ValgroupingDistance1.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValgroupingDistance1.DataIdent = "groupingDistance"
        Me.ValgroupingDistance1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValgroupingDistance1.DecimalDigits = 3
        Me.ValgroupingDistance1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValgroupingDistance1.Interval = 100
        Me.ValgroupingDistance1.Location = New System.Drawing.Point(155, 16)
        Me.ValgroupingDistance1.MaxValue = 9999999.999R
        Me.ValgroupingDistance1.MinValue = -9999999.999R
        Me.ValgroupingDistance1.Name = "ValgroupingDistance1"
        Me.ValgroupingDistance1.PushChange = 1.0R
        Me.ValgroupingDistance1.PushMargin = 500
        Me.ValgroupingDistance1.RefreshWindow = Nothing
        Me.ValgroupingDistance1.Size = New System.Drawing.Size(162, 25)
        Me.ValgroupingDistance1.StopChangeEvent = True
        Me.ValgroupingDistance1.TabIndex = 70
        Me.ValgroupingDistance1.Text = "ValueSetControl3"
        Me.ValgroupingDistance1.TextIdent = ""
        Me.ValgroupingDistance1.TransparentBackground = True
        Me.ValgroupingDistance1.UnitNo = -1
        Me.ValgroupingDistance1.Value = 0
        '
        'grpCircleType
        '
        Me.grpCircleType.Controls.Add(Me.rdoCircleType0)
        Me.grpCircleType.Controls.Add(Me.rdoCircleType2)
        Me.grpCircleType.Controls.Add(Me.rdoCircleType1)
        Me.grpCircleType.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCircleType.FrameWidth = 2
        Me.grpCircleType.Location = New System.Drawing.Point(13, 250)
        Me.grpCircleType.Name = "grpCircleType"
        Me.grpCircleType.Size = New System.Drawing.Size(349, 95)
        Me.grpCircleType.TextIdent = ""
        Me.grpCircleType.TitleColor = System.Drawing.Color.Black
        Me.grpCircleType.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpCircleType.TitleText = "計測円明度"
        Me.grpCircleType.TransparentBackground = False
        '
        'rdoCircleType0
        '
        Me.rdoCircleType0.DataIdent = "ObjectVal"
        Me.rdoCircleType0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCircleType0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCircleType0.Location = New System.Drawing.Point(24, 20)
        Me.rdoCircleType0.Name = "rdoCircleType0"
        Me.rdoCircleType0.RefreshWindow = Nothing
        Me.rdoCircleType0.Size = New System.Drawing.Size(290, 21)
        Me.rdoCircleType0.TabIndex = 60
        Me.rdoCircleType0.Text = "指定なし"
        Me.rdoCircleType0.TextIdent = ""
        Me.rdoCircleType0.TransparentBackground = True
        Me.rdoCircleType0.UnitNo = -1
        Me.rdoCircleType0.Value = 2
        '
        'rdoCircleType2
        '
        Me.rdoCircleType2.DataIdent = "ObjectVal"
        Me.rdoCircleType2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCircleType2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCircleType2.Location = New System.Drawing.Point(24, 68)
        Me.rdoCircleType2.Name = "rdoCircleType2"
        Me.rdoCircleType2.RefreshWindow = Nothing
        Me.rdoCircleType2.Size = New System.Drawing.Size(290, 21)
        Me.rdoCircleType2.TabIndex = 59
        Me.rdoCircleType2.Text = "円(暗) - 背景(明)"
        Me.rdoCircleType2.TextIdent = ""
        Me.rdoCircleType2.TransparentBackground = True
        Me.rdoCircleType2.UnitNo = -1
        Me.rdoCircleType2.Value = 0
        '
        'rdoCircleType1
        '
        Me.rdoCircleType1.DataIdent = "ObjectVal"
        Me.rdoCircleType1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCircleType1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCircleType1.Location = New System.Drawing.Point(24, 43)
        Me.rdoCircleType1.Name = "rdoCircleType1"
        Me.rdoCircleType1.RefreshWindow = Nothing
        Me.rdoCircleType1.Size = New System.Drawing.Size(290, 21)
        Me.rdoCircleType1.TabIndex = 58
        Me.rdoCircleType1.Text = "円(明) - 背景(暗)"
        Me.rdoCircleType1.TextIdent = ""
        Me.rdoCircleType1.TransparentBackground = True
        Me.rdoCircleType1.UnitNo = -1
        Me.rdoCircleType1.Value = 1
        '
        'grpMeasureCondition2
        '
        Me.grpMeasureCondition2.Controls.Add(Me.lblRadius2)
        Me.grpMeasureCondition2.Controls.Add(Me.ValRadius2)
        Me.grpMeasureCondition2.Controls.Add(Me.lblCircleWidth2)
        Me.grpMeasureCondition2.Controls.Add(Me.ValCirclewidth2)
        Me.grpMeasureCondition2.Controls.Add(Me.chkAdvancedSetting2)
        Me.grpMeasureCondition2.Controls.Add(Me.cmbSortCondition)
        Me.grpMeasureCondition2.Controls.Add(Me.lblSortType)
        Me.grpMeasureCondition2.Controls.Add(Me.lblCandidateLv)
        Me.grpMeasureCondition2.Controls.Add(Me.valCandidateLv)
        Me.grpMeasureCondition2.Controls.Add(Me.grpAdvancedSetting2)
        Me.grpMeasureCondition2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpMeasureCondition2.FrameWidth = 2
        Me.grpMeasureCondition2.Location = New System.Drawing.Point(13, 60)
        Me.grpMeasureCondition2.Name = "grpMeasureCondition2"
        Me.grpMeasureCondition2.Size = New System.Drawing.Size(349, 183)
        Me.grpMeasureCondition2.TextIdent = ""
        Me.grpMeasureCondition2.TitleColor = System.Drawing.Color.Black
        Me.grpMeasureCondition2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpMeasureCondition2.TitleText = "計測条件"
        Me.grpMeasureCondition2.TransparentBackground = False
        '
        'lblRadius2
        '
        Me.lblRadius2.DataIdent = ""
        Me.lblRadius2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRadius2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRadius2.Location = New System.Drawing.Point(8, 22)
        Me.lblRadius2.Name = "lblRadius2"
        Me.lblRadius2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRadius2.RefreshWindow = Nothing
        Me.lblRadius2.Size = New System.Drawing.Size(140, 18)
        Me.lblRadius2.StopChangeEvent = True
        Me.lblRadius2.TabIndex = 78
        Me.lblRadius2.Text = "半径  : "
        Me.lblRadius2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRadius2.TextIdent = ""
        Me.lblRadius2.TransparentBackground = True
        Me.lblRadius2.UnitNo = -1
        '
        'ValRadius2
        '
        Me.ValRadius2.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValRadius2.DataIdent = "setRadius"
        Me.ValRadius2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValRadius2.DecimalDigits = 0
        Me.ValRadius2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValRadius2.Interval = 100
        Me.ValRadius2.Location = New System.Drawing.Point(166, 13)
        Me.ValRadius2.MaxValue = 9999999.999R
        Me.ValRadius2.MinValue = -9999999.999R
        Me.ValRadius2.Name = "ValRadius2"
        Me.ValRadius2.PushChange = 1.0R
        Me.ValRadius2.PushMargin = 500
        Me.ValRadius2.RefreshWindow = Nothing
        Me.ValRadius2.Size = New System.Drawing.Size(162, 25)
        Me.ValRadius2.StopChangeEvent = True
        Me.ValRadius2.TabIndex = 77
        Me.ValRadius2.Text = "ValueSetControl4"
        Me.ValRadius2.TextIdent = ""
        Me.ValRadius2.TransparentBackground = True
        Me.ValRadius2.UnitNo = -1
        Me.ValRadius2.Value = 0
        '
        'lblCircleWidth2
        '
        Me.lblCircleWidth2.DataIdent = ""
        Me.lblCircleWidth2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCircleWidth2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCircleWidth2.Location = New System.Drawing.Point(8, 48)
        Me.lblCircleWidth2.Name = "lblCircleWidth2"
        Me.lblCircleWidth2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCircleWidth2.RefreshWindow = Nothing
        Me.lblCircleWidth2.Size = New System.Drawing.Size(140, 18)
        Me.lblCircleWidth2.StopChangeEvent = True
        Me.lblCircleWidth2.TabIndex = 76
        Me.lblCircleWidth2.Text = "半径許容幅  : "
        Me.lblCircleWidth2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCircleWidth2.TextIdent = ""
        Me.lblCircleWidth2.TransparentBackground = True
        Me.lblCircleWidth2.UnitNo = -1
        '
        'ValCirclewidth2
        '
        Me.ValCirclewidth2.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValCirclewidth2.DataIdent = "circleWidth"
        Me.ValCirclewidth2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValCirclewidth2.DecimalDigits = 0
        Me.ValCirclewidth2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValCirclewidth2.Interval = 100
        Me.ValCirclewidth2.Location = New System.Drawing.Point(166, 41)
        Me.ValCirclewidth2.MaxValue = 9999999.999R
        Me.ValCirclewidth2.MinValue = -9999999.999R
        Me.ValCirclewidth2.Name = "ValCirclewidth2"
        Me.ValCirclewidth2.PushChange = 1.0R
        Me.ValCirclewidth2.PushMargin = 500
        Me.ValCirclewidth2.RefreshWindow = Nothing
        Me.ValCirclewidth2.Size = New System.Drawing.Size(162, 25)
        Me.ValCirclewidth2.StopChangeEvent = True
        Me.ValCirclewidth2.TabIndex = 75
        Me.ValCirclewidth2.Text = "ValueSetControl4"
        Me.ValCirclewidth2.TextIdent = ""
        Me.ValCirclewidth2.TransparentBackground = True
        Me.ValCirclewidth2.UnitNo = -1
        Me.ValCirclewidth2.Value = 0
        '
        'chkAdvancedSetting2
        '
        Me.chkAdvancedSetting2.DataIdent = "advancedSetting"
        Me.chkAdvancedSetting2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkAdvancedSetting2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAdvancedSetting2.Location = New System.Drawing.Point(19, 125)
        Me.chkAdvancedSetting2.Name = "chkAdvancedSetting2"
        Me.chkAdvancedSetting2.RefreshWindow = Nothing
        Me.chkAdvancedSetting2.Size = New System.Drawing.Size(18, 18)
        Me.chkAdvancedSetting2.TabIndex = 69
        Me.chkAdvancedSetting2.TextIdent = ""
        Me.chkAdvancedSetting2.UnitNo = -1
        Me.chkAdvancedSetting2.ValueOff = 0
        Me.chkAdvancedSetting2.ValueOn = 1
        '
        'cmbSortCondition
        '
        Me.cmbSortCondition.DataIdent = "sort"
        Me.cmbSortCondition.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbSortCondition.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbSortCondition.Items.Add("テスト")
        Me.cmbSortCondition.Location = New System.Drawing.Point(166, 97)
        Me.cmbSortCondition.Name = "cmbSortCondition"
        Me.cmbSortCondition.RefreshWindow = Nothing
        Me.cmbSortCondition.Size = New System.Drawing.Size(162, 20)
        Me.cmbSortCondition.TabIndex = 62
        Me.cmbSortCondition.UnitNo = -1
        '
        'lblSortType
        '
        Me.lblSortType.DataIdent = ""
        Me.lblSortType.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSortType.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSortType.Location = New System.Drawing.Point(8, 100)
        Me.lblSortType.Name = "lblSortType"
        Me.lblSortType.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSortType.RefreshWindow = Nothing
        Me.lblSortType.Size = New System.Drawing.Size(117, 16)
        Me.lblSortType.StopChangeEvent = True
        Me.lblSortType.TabIndex = 61
        Me.lblSortType.Text = "ソート種類  : "
        Me.lblSortType.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSortType.TextIdent = ""
        Me.lblSortType.TransparentBackground = True
        Me.lblSortType.UnitNo = -1
        '
        'lblCandidateLv
        '
        Me.lblCandidateLv.DataIdent = ""
        Me.lblCandidateLv.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCandidateLv.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCandidateLv.Location = New System.Drawing.Point(8, 74)
        Me.lblCandidateLv.Name = "lblCandidateLv"
        Me.lblCandidateLv.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCandidateLv.RefreshWindow = Nothing
        Me.lblCandidateLv.Size = New System.Drawing.Size(117, 16)
        Me.lblCandidateLv.StopChangeEvent = True
        Me.lblCandidateLv.TabIndex = 60
        Me.lblCandidateLv.Text = "候補点レベル : "
        Me.lblCandidateLv.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCandidateLv.TextIdent = ""
        Me.lblCandidateLv.TransparentBackground = True
        Me.lblCandidateLv.UnitNo = -1
        '
        'valCandidateLv
        '
        Me.valCandidateLv.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valCandidateLv.DataIdent = "candidateLevel"
        Me.valCandidateLv.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valCandidateLv.DecimalDigits = 0
        Me.valCandidateLv.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valCandidateLv.Interval = 100
        Me.valCandidateLv.Location = New System.Drawing.Point(166, 69)
        Me.valCandidateLv.MaxValue = 100.0R
        Me.valCandidateLv.MinValue = 0.0R
        Me.valCandidateLv.Name = "valCandidateLv"
        Me.valCandidateLv.PushChange = 1.0R
        Me.valCandidateLv.PushMargin = 500
        Me.valCandidateLv.RefreshWindow = Nothing
        Me.valCandidateLv.Size = New System.Drawing.Size(162, 25)
        Me.valCandidateLv.StopChangeEvent = True
        Me.valCandidateLv.TabIndex = 59
        Me.valCandidateLv.Text = "ValueSetControl1"
        Me.valCandidateLv.TextIdent = ""
        Me.valCandidateLv.TransparentBackground = True
        Me.valCandidateLv.UnitNo = -1
        Me.valCandidateLv.Value = 60
        '
        'grpAdvancedSetting2
        '
        Me.grpAdvancedSetting2.Controls.Add(Me.lblGroupingDistance2)
        Me.grpAdvancedSetting2.Controls.Add(Me.ValgroupingDistance2)
        Me.grpAdvancedSetting2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpAdvancedSetting2.FrameWidth = 2
        Me.grpAdvancedSetting2.Location = New System.Drawing.Point(11, 123)
        Me.grpAdvancedSetting2.Name = "grpAdvancedSetting2"
        Me.grpAdvancedSetting2.Size = New System.Drawing.Size(328, 51)
        Me.grpAdvancedSetting2.TextIdent = ""
        Me.grpAdvancedSetting2.TitleColor = System.Drawing.Color.Black
        Me.grpAdvancedSetting2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpAdvancedSetting2.TitleText = ""
        Me.grpAdvancedSetting2.TransparentBackground = False
        '
        'lblGroupingDistance2
        '
        Me.lblGroupingDistance2.DataIdent = ""
        Me.lblGroupingDistance2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblGroupingDistance2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblGroupingDistance2.Location = New System.Drawing.Point(8, 23)
        Me.lblGroupingDistance2.Name = "lblGroupingDistance2"
        Me.lblGroupingDistance2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblGroupingDistance2.RefreshWindow = Nothing
        Me.lblGroupingDistance2.Size = New System.Drawing.Size(141, 18)
        Me.lblGroupingDistance2.StopChangeEvent = True
        Me.lblGroupingDistance2.TabIndex = 68
        Me.lblGroupingDistance2.Text = "グルーピング距離  : "
        Me.lblGroupingDistance2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblGroupingDistance2.TextIdent = ""
        Me.lblGroupingDistance2.TransparentBackground = True
        Me.lblGroupingDistance2.UnitNo = -1
        '
        'ValgroupingDistance2
        '
        Me.ValgroupingDistance2.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValgroupingDistance2.DataIdent = "groupingDistance"
        Me.ValgroupingDistance2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValgroupingDistance2.DecimalDigits = 3
        Me.ValgroupingDistance2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValgroupingDistance2.Interval = 100
        Me.ValgroupingDistance2.Location = New System.Drawing.Point(155, 16)
        Me.ValgroupingDistance2.MaxValue = 9999999.999R
        Me.ValgroupingDistance2.MinValue = -9999999.999R
        Me.ValgroupingDistance2.Name = "ValgroupingDistance2"
        Me.ValgroupingDistance2.PushChange = 1.0R
        Me.ValgroupingDistance2.PushMargin = 500
        Me.ValgroupingDistance2.RefreshWindow = Nothing
        Me.ValgroupingDistance2.Size = New System.Drawing.Size(162, 25)
        Me.ValgroupingDistance2.StopChangeEvent = True
        Me.ValgroupingDistance2.TabIndex = 65
        Me.ValgroupingDistance2.Text = "ValueSetControl1"
        Me.ValgroupingDistance2.TextIdent = ""
        Me.ValgroupingDistance2.TransparentBackground = True
        Me.ValgroupingDistance2.UnitNo = -1
        Me.ValgroupingDistance2.Value = 0
        '
        'grpSearchType
        '
        Me.grpSearchType.Controls.Add(Me.rdoMultiSearch)
        Me.grpSearchType.Controls.Add(Me.rdoSingleSearch)
        Me.grpSearchType.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpSearchType.FrameWidth = 2
        Me.grpSearchType.Location = New System.Drawing.Point(13, 4)
        Me.grpSearchType.Name = "grpSearchType"
        Me.grpSearchType.Size = New System.Drawing.Size(349, 49)
        Me.grpSearchType.TextIdent = ""
        Me.grpSearchType.TitleColor = System.Drawing.Color.Black
        Me.grpSearchType.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpSearchType.TitleText = "サーチ種類"
        Me.grpSearchType.TransparentBackground = False
        '
        'rdoMultiSearch
        '
        Me.rdoMultiSearch.DataIdent = "SearchType"
        Me.rdoMultiSearch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoMultiSearch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMultiSearch.Location = New System.Drawing.Point(200, 21)
        Me.rdoMultiSearch.Name = "rdoMultiSearch"
        Me.rdoMultiSearch.RefreshWindow = Nothing
        Me.rdoMultiSearch.Size = New System.Drawing.Size(125, 21)
        Me.rdoMultiSearch.TabIndex = 59
        Me.rdoMultiSearch.Text = "複数点サーチ"
        Me.rdoMultiSearch.TextIdent = ""
        Me.rdoMultiSearch.TransparentBackground = True
        Me.rdoMultiSearch.UnitNo = -1
        Me.rdoMultiSearch.Value = 1
        '
        'rdoSingleSearch
        '
        Me.rdoSingleSearch.DataIdent = "SearchType"
        Me.rdoSingleSearch.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSingleSearch.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSingleSearch.Location = New System.Drawing.Point(24, 21)
        Me.rdoSingleSearch.Name = "rdoSingleSearch"
        Me.rdoSingleSearch.RefreshWindow = Nothing
        Me.rdoSingleSearch.Size = New System.Drawing.Size(125, 21)
        Me.rdoSingleSearch.TabIndex = 58
        Me.rdoSingleSearch.Text = "単数点サーチ"
        Me.rdoSingleSearch.TextIdent = ""
        Me.rdoSingleSearch.TransparentBackground = True
        Me.rdoSingleSearch.UnitNo = -1
        Me.rdoSingleSearch.Value = 0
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
        Me.btnMeassure.ImageDisabled = CType(resources.GetObject("btnMeassure.ImageDisabled"), System.Drawing.Image)
        Me.btnMeassure.ImageEnabledOFF = CType(resources.GetObject("btnMeassure.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnMeassure.ImageEnabledON = CType(resources.GetObject("btnMeassure.ImageEnabledON"), System.Drawing.Image)
        Me.btnMeassure.Location = New System.Drawing.Point(247, 368)
        Me.btnMeassure.Name = "btnMeassure"
        Me.btnMeassure.RefreshWindow = Nothing
        Me.btnMeassure.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassure.StopChangeEvent = True
        Me.btnMeassure.TabIndex = 52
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
        Me.lblMeassurement.Location = New System.Drawing.Point(21, 375)
        Me.lblMeassurement.Name = "lblMeassurement"
        Me.lblMeassurement.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurement.RefreshWindow = Nothing
        Me.lblMeassurement.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurement.StopChangeEvent = True
        Me.lblMeassurement.TabIndex = 51
        Me.lblMeassurement.Text = "この処理項目をテスト計測する"
        Me.lblMeassurement.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement.TextIdent = ""
        Me.lblMeassurement.TransparentBackground = True
        Me.lblMeassurement.UnitNo = -1
        '
        'grpJudgeCondition
        '
        Me.grpJudgeCondition.Controls.Add(Me.limCorr)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeassureCorr)
        Me.grpJudgeCondition.Controls.Add(Me.lblSearchNum)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchX)
        Me.grpJudgeCondition.Controls.Add(Me.limNum)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeasureSearchNum)
        Me.grpJudgeCondition.Controls.Add(Me.lblCorr)
        Me.grpJudgeCondition.Controls.Add(Me.limRadius)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeasAngle)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeasSearchY)
        Me.grpJudgeCondition.Controls.Add(Me.lblAngle)
        Me.grpJudgeCondition.Controls.Add(Me.lblMeasSearchX)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchY)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchY)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchX)
        Me.grpJudgeCondition.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeCondition.FrameWidth = 2
        Me.grpJudgeCondition.Location = New System.Drawing.Point(13, 394)
        Me.grpJudgeCondition.Name = "grpJudgeCondition"
        Me.grpJudgeCondition.Size = New System.Drawing.Size(349, 264)
        Me.grpJudgeCondition.TextIdent = ""
        Me.grpJudgeCondition.TitleColor = System.Drawing.Color.Black
        Me.grpJudgeCondition.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudgeCondition.TitleText = "判定条件"
        Me.grpJudgeCondition.TransparentBackground = False
        '
        'limCorr
        '
        Me.limCorr.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limCorr.BackColor = System.Drawing.SystemColors.Window
        Me.limCorr.DataIdent = ""
        Me.limCorr.DataIdentLow = "lowerEvolution"
        Me.limCorr.DataIdentUpp = "upperEvolution"
        Me.limCorr.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limCorr.DecimalDigits = 4
        Me.limCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limCorr.Location = New System.Drawing.Point(105, 142)
        Me.limCorr.LowValue = 0
        Me.limCorr.MaxValue = 100.0R
        Me.limCorr.MinValue = 0.0R
        Me.limCorr.Name = "limCorr"
        Me.limCorr.RefreshWindow = Nothing
        Me.limCorr.Size = New System.Drawing.Size(222, 20)
        Me.limCorr.StopChangeEvent = True
        Me.limCorr.TabIndex = 19
        Me.limCorr.Text = "LimitBox2"
        Me.limCorr.TextIdent = ""
        Me.limCorr.TransparentBackground = True
        Me.limCorr.UnitNo = -1
        Me.limCorr.UppValue = 100
        '
        'lblMeassureCorr
        '
        Me.lblMeassureCorr.DataIdent = "correlation"
        Me.lblMeassureCorr.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassureCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassureCorr.Location = New System.Drawing.Point(139, 120)
        Me.lblMeassureCorr.Name = "lblMeassureCorr"
        Me.lblMeassureCorr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassureCorr.RefreshWindow = Nothing
        Me.lblMeassureCorr.Size = New System.Drawing.Size(109, 16)
        Me.lblMeassureCorr.StopChangeEvent = True
        Me.lblMeassureCorr.TabIndex = 18
        Me.lblMeassureCorr.Text = "0.0000"
        Me.lblMeassureCorr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassureCorr.TextIdent = ""
        Me.lblMeassureCorr.TransparentBackground = True
        Me.lblMeassureCorr.UnitNo = -1
        '
        'lblSearchNum
        '
        Me.lblSearchNum.DataIdent = ""
        Me.lblSearchNum.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSearchNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSearchNum.Location = New System.Drawing.Point(11, 216)
        Me.lblSearchNum.Name = "lblSearchNum"
        Me.lblSearchNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSearchNum.RefreshWindow = Nothing
        Me.lblSearchNum.Size = New System.Drawing.Size(113, 16)
        Me.lblSearchNum.StopChangeEvent = True
        Me.lblSearchNum.TabIndex = 17
        Me.lblSearchNum.Text = "サーチ個数 : "
        Me.lblSearchNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSearchNum.TextIdent = ""
        Me.lblSearchNum.TransparentBackground = True
        Me.lblSearchNum.UnitNo = -1
        '
        'limSerchX
        '
        Me.limSerchX.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSerchX.BackColor = System.Drawing.SystemColors.Window
        Me.limSerchX.DataIdent = ""
        Me.limSerchX.DataIdentLow = "lowerX"
        Me.limSerchX.DataIdentUpp = "upperX"
        Me.limSerchX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSerchX.DecimalDigits = 4
        Me.limSerchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchX.Location = New System.Drawing.Point(105, 40)
        Me.limSerchX.LowValue = -99999.9999R
        Me.limSerchX.MaxValue = 99999.9999R
        Me.limSerchX.MinValue = -99999.9999R
        Me.limSerchX.Name = "limSerchX"
        Me.limSerchX.RefreshWindow = Nothing
        Me.limSerchX.Size = New System.Drawing.Size(222, 20)
        Me.limSerchX.StopChangeEvent = True
        Me.limSerchX.TabIndex = 2
        Me.limSerchX.TextIdent = ""
        Me.limSerchX.TransparentBackground = True
        Me.limSerchX.UnitNo = -1
        Me.limSerchX.UppValue = 99999.9999R
        '
        'limNum
        '
        Me.limNum.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limNum.BackColor = System.Drawing.SystemColors.Window
        Me.limNum.DataIdent = ""
        Me.limNum.DataIdentLow = "lowerSearchNum"
        Me.limNum.DataIdentUpp = "upperSearchNum"
        Me.limNum.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limNum.DecimalDigits = 0
        Me.limNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limNum.Location = New System.Drawing.Point(105, 234)
        Me.limNum.LowValue = 0
        Me.limNum.MaxValue = 100.0R
        Me.limNum.MinValue = 0.0R
        Me.limNum.Name = "limNum"
        Me.limNum.RefreshWindow = Nothing
        Me.limNum.Size = New System.Drawing.Size(222, 20)
        Me.limNum.StopChangeEvent = True
        Me.limNum.TabIndex = 15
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
        Me.lblMeasureSearchNum.Location = New System.Drawing.Point(139, 216)
        Me.lblMeasureSearchNum.Name = "lblMeasureSearchNum"
        Me.lblMeasureSearchNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasureSearchNum.RefreshWindow = Nothing
        Me.lblMeasureSearchNum.Size = New System.Drawing.Size(109, 16)
        Me.lblMeasureSearchNum.StopChangeEvent = True
        Me.lblMeasureSearchNum.TabIndex = 14
        Me.lblMeasureSearchNum.Text = "60"
        Me.lblMeasureSearchNum.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasureSearchNum.TextIdent = ""
        Me.lblMeasureSearchNum.TransparentBackground = True
        Me.lblMeasureSearchNum.UnitNo = -1
        '
        'lblCorr
        '
        Me.lblCorr.DataIdent = ""
        Me.lblCorr.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCorr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCorr.Location = New System.Drawing.Point(8, 120)
        Me.lblCorr.Name = "lblCorr"
        Me.lblCorr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCorr.RefreshWindow = Nothing
        Me.lblCorr.Size = New System.Drawing.Size(123, 16)
        Me.lblCorr.StopChangeEvent = True
        Me.lblCorr.TabIndex = 13
        Me.lblCorr.Text = "円評価値 : "
        Me.lblCorr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCorr.TextIdent = ""
        Me.lblCorr.TransparentBackground = True
        Me.lblCorr.UnitNo = -1
        '
        'limRadius
        '
        Me.limRadius.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limRadius.BackColor = System.Drawing.SystemColors.Window
        Me.limRadius.DataIdent = ""
        Me.limRadius.DataIdentLow = "lowerRadius"
        Me.limRadius.DataIdentUpp = "upperRadius"
        Me.limRadius.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limRadius.DecimalDigits = 4
        Me.limRadius.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limRadius.Location = New System.Drawing.Point(105, 188)
        Me.limRadius.LowValue = 0
        Me.limRadius.MaxValue = 99999.9999R
        Me.limRadius.MinValue = 0.0R
        Me.limRadius.Name = "limRadius"
        Me.limRadius.RefreshWindow = Nothing
        Me.limRadius.Size = New System.Drawing.Size(222, 20)
        Me.limRadius.StopChangeEvent = True
        Me.limRadius.TabIndex = 12
        Me.limRadius.Text = "LimitBox2"
        Me.limRadius.TextIdent = ""
        Me.limRadius.TransparentBackground = True
        Me.limRadius.UnitNo = -1
        Me.limRadius.UppValue = 99999.9999R
        '
        'lblMeasAngle
        '
        Me.lblMeasAngle.DataIdent = "radius"
        Me.lblMeasAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasAngle.Location = New System.Drawing.Point(139, 169)
        Me.lblMeasAngle.Name = "lblMeasAngle"
        Me.lblMeasAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasAngle.RefreshWindow = Nothing
        Me.lblMeasAngle.Size = New System.Drawing.Size(109, 16)
        Me.lblMeasAngle.StopChangeEvent = True
        Me.lblMeasAngle.TabIndex = 10
        Me.lblMeasAngle.Text = "0.0000"
        Me.lblMeasAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasAngle.TextIdent = ""
        Me.lblMeasAngle.TransparentBackground = True
        Me.lblMeasAngle.UnitNo = -1
        '
        'lblMeasSearchY
        '
        Me.lblMeasSearchY.DataIdent = "positionY"
        Me.lblMeasSearchY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasSearchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasSearchY.Location = New System.Drawing.Point(139, 70)
        Me.lblMeasSearchY.Name = "lblMeasSearchY"
        Me.lblMeasSearchY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasSearchY.RefreshWindow = Nothing
        Me.lblMeasSearchY.Size = New System.Drawing.Size(109, 16)
        Me.lblMeasSearchY.StopChangeEvent = True
        Me.lblMeasSearchY.TabIndex = 8
        Me.lblMeasSearchY.Text = "-9999.999"
        Me.lblMeasSearchY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasSearchY.TextIdent = ""
        Me.lblMeasSearchY.TransparentBackground = True
        Me.lblMeasSearchY.UnitNo = -1
        '
        'lblAngle
        '
        Me.lblAngle.DataIdent = ""
        Me.lblAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAngle.Location = New System.Drawing.Point(11, 169)
        Me.lblAngle.Name = "lblAngle"
        Me.lblAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAngle.RefreshWindow = Nothing
        Me.lblAngle.Size = New System.Drawing.Size(123, 16)
        Me.lblAngle.StopChangeEvent = True
        Me.lblAngle.TabIndex = 11
        Me.lblAngle.Text = "半径 : "
        Me.lblAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAngle.TextIdent = ""
        Me.lblAngle.TransparentBackground = True
        Me.lblAngle.UnitNo = -1
        '
        'lblMeasSearchX
        '
        Me.lblMeasSearchX.DataIdent = "positionX"
        Me.lblMeasSearchX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasSearchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasSearchX.Location = New System.Drawing.Point(139, 21)
        Me.lblMeasSearchX.Name = "lblMeasSearchX"
        Me.lblMeasSearchX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasSearchX.RefreshWindow = Nothing
        Me.lblMeasSearchX.Size = New System.Drawing.Size(109, 16)
        Me.lblMeasSearchX.StopChangeEvent = True
        Me.lblMeasSearchX.TabIndex = 7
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
        Me.limSerchY.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSerchY.DecimalDigits = 4
        Me.limSerchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchY.Location = New System.Drawing.Point(105, 92)
        Me.limSerchY.LowValue = -99999.9999R
        Me.limSerchY.MaxValue = 99999.9999R
        Me.limSerchY.MinValue = -99999.9999R
        Me.limSerchY.Name = "limSerchY"
        Me.limSerchY.RefreshWindow = Nothing
        Me.limSerchY.Size = New System.Drawing.Size(222, 20)
        Me.limSerchY.StopChangeEvent = True
        Me.limSerchY.TabIndex = 5
        Me.limSerchY.Text = "LimitBox2"
        Me.limSerchY.TextIdent = ""
        Me.limSerchY.TransparentBackground = True
        Me.limSerchY.UnitNo = -1
        Me.limSerchY.UppValue = 99999.9999R
        '
        'lblSerchY
        '
        Me.lblSerchY.DataIdent = ""
        Me.lblSerchY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchY.Location = New System.Drawing.Point(8, 70)
        Me.lblSerchY.Name = "lblSerchY"
        Me.lblSerchY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchY.RefreshWindow = Nothing
        Me.lblSerchY.Size = New System.Drawing.Size(123, 16)
        Me.lblSerchY.StopChangeEvent = True
        Me.lblSerchY.TabIndex = 2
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
        Me.lblSerchX.Location = New System.Drawing.Point(8, 21)
        Me.lblSerchX.Name = "lblSerchX"
        Me.lblSerchX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchX.RefreshWindow = Nothing
        Me.lblSerchX.Size = New System.Drawing.Size(123, 16)
        Me.lblSerchX.StopChangeEvent = True
        Me.lblSerchX.TabIndex = 1
        Me.lblSerchX.Text = "中心位置X : "
        Me.lblSerchX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchX.TextIdent = ""
        Me.lblSerchX.TransparentBackground = True
        Me.lblSerchX.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Controls.Add(Me.btnMeasureRef)
        Me.tabMenu2.Controls.Add(Me.GroupPanel3)
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Text = "基準位置"
        '
        'btnMeasureRef
        '
        Me.btnMeasureRef.BorderColor = System.Drawing.Color.Empty
        Me.btnMeasureRef.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeasureRef.DataIdent = ""
        Me.btnMeasureRef.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeasureRef.DropDownMenu = Nothing
        Me.btnMeasureRef.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeasureRef.Icon = Nothing
        Me.btnMeasureRef.IconDisabled = Nothing
        Me.btnMeasureRef.ImageDisabled = CType(resources.GetObject("btnMeasureRef.ImageDisabled"), System.Drawing.Image)
        Me.btnMeasureRef.ImageEnabledOFF = CType(resources.GetObject("btnMeasureRef.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnMeasureRef.ImageEnabledON = CType(resources.GetObject("btnMeasureRef.ImageEnabledON"), System.Drawing.Image)
        Me.btnMeasureRef.Location = New System.Drawing.Point(248, 152)
        Me.btnMeasureRef.Name = "btnMeasureRef"
        Me.btnMeasureRef.RefreshWindow = Nothing
        Me.btnMeasureRef.Size = New System.Drawing.Size(94, 24)
        Me.btnMeasureRef.StopChangeEvent = True
        Me.btnMeasureRef.TabIndex = 53
        Me.btnMeasureRef.Text = "基準計測"
        Me.btnMeasureRef.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeasureRef.TextIdent = ""
        Me.btnMeasureRef.TransparentBackground = False
        Me.btnMeasureRef.UnitNo = -1
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.stdsetRefPos)
        Me.GroupPanel3.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel3.FrameWidth = 2
        Me.GroupPanel3.Location = New System.Drawing.Point(13, 8)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(341, 129)
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = "基準座標設定"
        Me.GroupPanel3.TransparentBackground = False
        '
        'stdsetRefPos
        '
        Me.stdsetRefPos.DataIdent = ""
        Me.stdsetRefPos.DataIdentPosX = "referencePosX"
        Me.stdsetRefPos.DataIdentPosY = "referencePosY"
        Me.stdsetRefPos.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.stdsetRefPos.DecimalDigits = 0
        Me.stdsetRefPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.stdsetRefPos.ImageWindow = Nothing
        Me.stdsetRefPos.Interval = 100
        Me.stdsetRefPos.Location = New System.Drawing.Point(12, 22)
        Me.stdsetRefPos.MaxX = 639
        Me.stdsetRefPos.MaxY = 479
        Me.stdsetRefPos.MinX = 0
        Me.stdsetRefPos.MinY = 0
        Me.stdsetRefPos.Name = "stdsetRefPos"
        Me.stdsetRefPos.Position = New System.Drawing.Point(510, 80)
        Me.stdsetRefPos.PositionX = 510.0R
        Me.stdsetRefPos.PositionY = 80.0R
        Me.stdsetRefPos.PushChange = 1.0R
        Me.stdsetRefPos.PushMargin = 500
        Me.stdsetRefPos.RefreshWindow = Nothing
        Me.stdsetRefPos.Size = New System.Drawing.Size(317, 90)
        Me.stdsetRefPos.StopChangeEvent = False
        Me.stdsetRefPos.TabIndex = 2
        Me.stdsetRefPos.TextIdent = ""
        Me.stdsetRefPos.TransparentBackground = True
        Me.stdsetRefPos.UnitNo = -1
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage1.Text = "計測領域"
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.btnEdge)
        Me.tabMenu1.Controls.Add(Me.grpEdge)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.grpModelRegist)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "円設定"
        '
        'btnEdge
        '
        Me.btnEdge.BorderColor = System.Drawing.Color.Empty
        Me.btnEdge.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnEdge.DataIdent = ""
        Me.btnEdge.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEdge.DropDownMenu = Nothing
        Me.btnEdge.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEdge.Icon = Nothing
        Me.btnEdge.IconDisabled = Nothing
        Me.btnEdge.ImageDisabled = CType(resources.GetObject("btnEdge.ImageDisabled"), System.Drawing.Image)
        Me.btnEdge.ImageEnabledOFF = CType(resources.GetObject("btnEdge.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnEdge.ImageEnabledON = CType(resources.GetObject("btnEdge.ImageEnabledON"), System.Drawing.Image)
        Me.btnEdge.Location = New System.Drawing.Point(2, 616)
        Me.btnEdge.Name = "btnEdge"
        Me.btnEdge.RefreshWindow = Nothing
        Me.btnEdge.Size = New System.Drawing.Size(120, 40)
        Me.btnEdge.StopChangeEvent = True
        Me.btnEdge.TabIndex = 15
        Me.btnEdge.Text = "エッジ抽出"
        Me.btnEdge.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEdge.TextIdent = ""
        Me.btnEdge.TransparentBackground = True
        Me.btnEdge.UnitNo = -1
        '
        'grpEdge
        '
        Me.grpEdge.Controls.Add(Me.grpEdgeSetting)
        Me.grpEdge.FrameColor = System.Drawing.SystemColors.Control
        Me.grpEdge.FrameWidth = 0
        Me.grpEdge.Location = New System.Drawing.Point(0, 0)
        Me.grpEdge.Name = "grpEdge"
        Me.grpEdge.Size = New System.Drawing.Size(352, 615)
        Me.grpEdge.TextIdent = ""
        Me.grpEdge.TitleColor = System.Drawing.Color.Black
        Me.grpEdge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 1.0!, System.Drawing.FontStyle.Regular)
        Me.grpEdge.TitleText = ""
        Me.grpEdge.TransparentBackground = True
        '
        'grpEdgeSetting
        '
        Me.grpEdgeSetting.Controls.Add(Me.sldEdgeLevel)
        Me.grpEdgeSetting.Controls.Add(Me.cmbMaskSize)
        Me.grpEdgeSetting.Controls.Add(Me.LabelEx3)
        Me.grpEdgeSetting.Controls.Add(Me.LabelEx2)
        Me.grpEdgeSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpEdgeSetting.FrameWidth = 2
        Me.grpEdgeSetting.Location = New System.Drawing.Point(13, 8)
        Me.grpEdgeSetting.Name = "grpEdgeSetting"
        Me.grpEdgeSetting.Size = New System.Drawing.Size(323, 165)
        Me.grpEdgeSetting.TextIdent = ""
        Me.grpEdgeSetting.TitleColor = System.Drawing.Color.Black
        Me.grpEdgeSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpEdgeSetting.TitleText = "エッジ抽出設定"
        Me.grpEdgeSetting.TransparentBackground = False
        '
        'sldEdgeLevel
        '
        Me.sldEdgeLevel.DataIdent = "edgeLowerLevel"
        Me.sldEdgeLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldEdgeLevel.DecimalDigits = 0
        Me.sldEdgeLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldEdgeLevel.Interval = 100
        Me.sldEdgeLevel.LargeChange = 10.0R
        Me.sldEdgeLevel.Location = New System.Drawing.Point(3, 99)
        Me.sldEdgeLevel.MaxValue = 255.0R
        Me.sldEdgeLevel.Measurement = 100.0R
        Me.sldEdgeLevel.MinValue = 0.0R
        Me.sldEdgeLevel.Name = "sldEdgeLevel"
        Me.sldEdgeLevel.PushMargin = 500
        Me.sldEdgeLevel.RefreshWindow = Me.imgMain
        Me.sldEdgeLevel.Size = New System.Drawing.Size(303, 45)
        Me.sldEdgeLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldEdgeLevel.SmallChange = 1.0R
        Me.sldEdgeLevel.StopChangeEvent = True
        Me.sldEdgeLevel.TabIndex = 19
        Me.sldEdgeLevel.TabStop = False
        Me.sldEdgeLevel.TextIdent = ""
        Me.sldEdgeLevel.TickFrequency = 30.0R
        Me.sldEdgeLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEdgeLevel.Title = ""
        Me.sldEdgeLevel.TrackBarOnly = False
        Me.sldEdgeLevel.TransparentBackground = True
        Me.sldEdgeLevel.UnitNo = -1
        '
        'cmbMaskSize
        '
        Me.cmbMaskSize.DataIdent = "maskSize"
        Me.cmbMaskSize.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbMaskSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMaskSize.Items.Add("3X3")
        Me.cmbMaskSize.Items.Add("5X5")
        Me.cmbMaskSize.Items.Add("7X7")
        Me.cmbMaskSize.Items.Add("9X9")
        Me.cmbMaskSize.Location = New System.Drawing.Point(134, 27)
        Me.cmbMaskSize.Name = "cmbMaskSize"
        Me.cmbMaskSize.RefreshWindow = Me.imgMain
        Me.cmbMaskSize.Size = New System.Drawing.Size(172, 20)
        Me.cmbMaskSize.TabIndex = 18
        Me.cmbMaskSize.UnitNo = -1
        '
        'LabelEx3
        '
        Me.LabelEx3.DataIdent = ""
        Me.LabelEx3.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx3.Location = New System.Drawing.Point(9, 64)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx3.RefreshWindow = Nothing
        Me.LabelEx3.Size = New System.Drawing.Size(134, 20)
        Me.LabelEx3.StopChangeEvent = True
        Me.LabelEx3.TabIndex = 15
        Me.LabelEx3.Text = "エッジレベル ： "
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
        Me.LabelEx2.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(109, 20)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 14
        Me.LabelEx2.Text = "マスクサイズ："
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = ""
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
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
        Me.btnHelp.ImageDisabled = CType(resources.GetObject("btnHelp.ImageDisabled"), System.Drawing.Image)
        Me.btnHelp.ImageEnabledOFF = CType(resources.GetObject("btnHelp.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnHelp.ImageEnabledON = CType(resources.GetObject("btnHelp.ImageEnabledON"), System.Drawing.Image)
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
        Me.btnCancel.ImageDisabled = CType(resources.GetObject("btnCancel.ImageDisabled"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledOFF = CType(resources.GetObject("btnCancel.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledON = CType(resources.GetObject("btnCancel.ImageEnabledON"), System.Drawing.Image)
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
        Me.btnOK.ImageDisabled = CType(resources.GetObject("btnOK.ImageDisabled"), System.Drawing.Image)
        Me.btnOK.ImageEnabledOFF = CType(resources.GetObject("btnOK.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnOK.ImageEnabledON = CType(resources.GetObject("btnOK.ImageEnabledON"), System.Drawing.Image)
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
        'grpModelRegist
        '
        Me.grpModelRegist.Controls.Add(Me.figsetSetting)
        Me.grpModelRegist.FrameColor = System.Drawing.SystemColors.Control
        Me.grpModelRegist.FrameWidth = 0
        Me.grpModelRegist.Location = New System.Drawing.Point(0, 0)
        Me.grpModelRegist.Name = "grpModelRegist"
        Me.grpModelRegist.Size = New System.Drawing.Size(352, 615)
        Me.grpModelRegist.TextIdent = ""
        Me.grpModelRegist.TitleColor = System.Drawing.Color.Black
        Me.grpModelRegist.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 1.0!, System.Drawing.FontStyle.Regular)
        Me.grpModelRegist.TitleText = ""
        Me.grpModelRegist.TransparentBackground = True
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
        Me.figsetSetting.FigureKind = 3
        Me.figsetSetting.FigureMax = 1
        Me.figsetSetting.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetSetting.ImageWindow = Nothing
        Me.figsetSetting.LineArrowMode = False
        Me.figsetSetting.Location = New System.Drawing.Point(13, 15)
        Me.figsetSetting.Name = "figsetSetting"
        Me.figsetSetting.NotOnlyFigureEnabled = False
        Me.figsetSetting.OrNotEnabled = False
        Me.figsetSetting.RefreshWindow = Nothing
        Me.figsetSetting.SelectedIndex = 0
        Me.figsetSetting.Size = New System.Drawing.Size(320, 420)
        Me.figsetSetting.StopChangeEvent = True
        Me.figsetSetting.TabIndex = 5
        Me.figsetSetting.TextIdent = ""
        Me.figsetSetting.TransparentBackground = True
        Me.figsetSetting.UnitNo = -1
        '
        'tcNormal
        '
        Me.tcNormal.Controls.Add(Me.tabMenu1)
        Me.tcNormal.Controls.Add(Me.TabPage1)
        Me.tcNormal.Controls.Add(Me.tabMenu2)
        Me.tcNormal.Controls.Add(Me.TabMenu3)
        Me.tcNormal.Controls.Add(Me.tabMenu4)
        Me.tcNormal.Controls.Add(Me.tabMenu5)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'TabMenu3
        '
        Me.TabMenu3.Controls.Add(Me.grpReference)
        Me.TabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.TabMenu3.Name = "TabMenu3"
        Me.TabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.TabMenu3.Text = "色設定"
        '
        'grpReference
        '
        Me.grpReference.Controls.Add(Me.chkBakColor)
        Me.grpReference.Controls.Add(Me.chkForeColor)
        Me.grpReference.Controls.Add(Me.ColorSetControl1)
        Me.grpReference.Controls.Add(Me.chkColorUmu)
        Me.grpReference.Controls.Add(Me.colsetReference)
        Me.grpReference.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpReference.FrameWidth = 2
        Me.grpReference.Location = New System.Drawing.Point(13, 8)
        Me.grpReference.Name = "grpReference"
        Me.grpReference.Size = New System.Drawing.Size(351, 623)
        Me.grpReference.TextIdent = ""
        Me.grpReference.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpReference.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpReference.TitleText = "色指定"
        Me.grpReference.TransparentBackground = True
        '
        'chkBakColor
        '
        Me.chkBakColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkBakColor.Location = New System.Drawing.Point(41, 336)
        Me.chkBakColor.Name = "chkBakColor"
        Me.chkBakColor.Size = New System.Drawing.Size(160, 20)
        Me.chkBakColor.TabIndex = 16
        Me.chkBakColor.TabStop = False
        Me.chkBakColor.Text = "背景色"
        '
        'chkForeColor
        '
        Me.chkForeColor.Checked = True
        Me.chkForeColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkForeColor.Location = New System.Drawing.Point(41, 51)
        Me.chkForeColor.Name = "chkForeColor"
        Me.chkForeColor.Size = New System.Drawing.Size(160, 20)
        Me.chkForeColor.TabIndex = 15
        Me.chkForeColor.Text = "円色"
        '
        'ColorSetControl1
        '
        Me.ColorSetControl1.B = 0
        Me.ColorSetControl1.ColorRangeSupport = False
        Me.ColorSetControl1.CompactMode = False
        Me.ColorSetControl1.DataIdent = ""
        Me.ColorSetControl1.DataIdent_B = "colorBakB"
        Me.ColorSetControl1.DataIdent_G = "colorBakG"
        Me.ColorSetControl1.DataIdent_GB = ""
        Me.ColorSetControl1.DataIdent_GG = ""
        Me.ColorSetControl1.DataIdent_GR = ""
        Me.ColorSetControl1.DataIdent_R = "colorBakR"
        Me.ColorSetControl1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ColorSetControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ColorSetControl1.G = 0
        Me.ColorSetControl1.GB = 0
        Me.ColorSetControl1.GG = 0
        Me.ColorSetControl1.GR = 0
        Me.ColorSetControl1.ImageWindow = Nothing
        Me.ColorSetControl1.Location = New System.Drawing.Point(114, 362)
        Me.ColorSetControl1.Name = "ColorSetControl1"
        Me.ColorSetControl1.R = 0
        Me.ColorSetControl1.RefreshWindow = Nothing
        Me.ColorSetControl1.Size = New System.Drawing.Size(225, 250)
        Me.ColorSetControl1.StopChangeEvent = True
        Me.ColorSetControl1.TabIndex = 9
        Me.ColorSetControl1.TextIdent = ""
        Me.ColorSetControl1.TransparentBackground = True
        Me.ColorSetControl1.UnitNo = -1
        '
        'chkColorUmu
        '
        Me.chkColorUmu.DataIdent = "colorSpecification"
        Me.chkColorUmu.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkColorUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkColorUmu.Location = New System.Drawing.Point(14, 27)
        Me.chkColorUmu.Name = "chkColorUmu"
        Me.chkColorUmu.RefreshWindow = Nothing
        Me.chkColorUmu.Size = New System.Drawing.Size(121, 18)
        Me.chkColorUmu.TabIndex = 10
        Me.chkColorUmu.Text = "色指定"
        Me.chkColorUmu.TextIdent = ""
        Me.chkColorUmu.UnitNo = -1
        Me.chkColorUmu.ValueOff = 0
        Me.chkColorUmu.ValueOn = 1
        '
        'colsetReference
        '
        Me.colsetReference.B = 0
        Me.colsetReference.ColorRangeSupport = False
        Me.colsetReference.CompactMode = False
        Me.colsetReference.DataIdent = ""
        Me.colsetReference.DataIdent_B = "colorObjB"
        Me.colsetReference.DataIdent_G = "colorObjG"
        Me.colsetReference.DataIdent_GB = ""
        Me.colsetReference.DataIdent_GG = ""
        Me.colsetReference.DataIdent_GR = ""
        Me.colsetReference.DataIdent_R = "colorObjR"
        Me.colsetReference.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.colsetReference.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.colsetReference.G = 0
        Me.colsetReference.GB = 0
        Me.colsetReference.GG = 0
        Me.colsetReference.GR = 0
        Me.colsetReference.ImageWindow = Nothing
        Me.colsetReference.Location = New System.Drawing.Point(114, 72)
        Me.colsetReference.Name = "colsetReference"
        Me.colsetReference.R = 0
        Me.colsetReference.RefreshWindow = Nothing
        Me.colsetReference.Size = New System.Drawing.Size(225, 250)
        Me.colsetReference.StopChangeEvent = True
        Me.colsetReference.TabIndex = 8
        Me.colsetReference.TextIdent = ""
        Me.colsetReference.TransparentBackground = True
        Me.colsetReference.UnitNo = -1
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 40)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 2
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
        Me.grpModelDel.ResumeLayout(False)
        Me.grpModelMask.ResumeLayout(False)
        Me.tabMenu5.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.tabMenu4.ResumeLayout(False)
        Me.grpDisplaySetting.ResumeLayout(False)
        Me.grpMeasureCondition1.ResumeLayout(False)
        Me.grpAdvancedSetting1.ResumeLayout(False)
        Me.grpCircleType.ResumeLayout(False)
        Me.grpMeasureCondition2.ResumeLayout(False)
        Me.grpAdvancedSetting2.ResumeLayout(False)
        Me.grpSearchType.ResumeLayout(False)
        Me.grpJudgeCondition.ResumeLayout(False)
        Me.tabMenu2.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.grpEdge.ResumeLayout(False)
        Me.grpEdgeSetting.ResumeLayout(False)
        Me.grpModelRegist.ResumeLayout(False)
        Me.tcNormal.ResumeLayout(False)
        Me.TabMenu3.ResumeLayout(False)
        Me.grpReference.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
