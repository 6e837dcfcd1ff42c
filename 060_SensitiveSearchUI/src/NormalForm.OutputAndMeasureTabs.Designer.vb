Imports FZ_FormBase
Imports FZ_CustomControl
Imports ProcItemForm

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.stdsetPos.PositionY = 80.0R
        Me.stdsetPos.PushChange = 1.0R
        Me.stdsetPos.PushMargin = 500
        Me.stdsetPos.RefreshWindow = Nothing
        Me.stdsetPos.Size = New System.Drawing.Size(317, 90)
        Me.stdsetPos.StopChangeEvent = False
        Me.stdsetPos.TabIndex = 0
        Me.stdsetPos.TextIdent = ""
        Me.stdsetPos.TransparentBackground = True
        Me.stdsetPos.UnitNo = -1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupPanel1)
        Me.TabPage2.Controls.Add(Me.grpTotalJudge)
        Me.TabPage2.Controls.Add(Me.coorsetpos)
        Me.TabPage2.Controls.Add(Me.grpOutputPosition)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage2.Text = "出力パラメータ"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.lblSubregionPos)
        Me.GroupPanel1.Controls.Add(Me.rdoNotDisp2)
        Me.GroupPanel1.Controls.Add(Me.rdoDisp2)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 0
        Me.GroupPanel1.Location = New System.Drawing.Point(18, 311)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(324, 42)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'lblSubregionPos
        '
        Me.lblSubregionPos.DataIdent = ""
        Me.lblSubregionPos.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSubregionPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSubregionPos.Location = New System.Drawing.Point(5, 13)
        Me.lblSubregionPos.Name = "lblSubregionPos"
        Me.lblSubregionPos.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSubregionPos.RefreshWindow = Nothing
        Me.lblSubregionPos.Size = New System.Drawing.Size(110, 18)
        Me.lblSubregionPos.StopChangeEvent = True
        Me.lblSubregionPos.TabIndex = 35
        Me.lblSubregionPos.Text = "分割領域 : "
        Me.lblSubregionPos.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSubregionPos.TextIdent = ""
        Me.lblSubregionPos.TransparentBackground = True
        Me.lblSubregionPos.UnitNo = -1
        '
        'rdoNotDisp2
        '
        Me.rdoNotDisp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoNotDisp2.Checked = True
        Me.rdoNotDisp2.DataIdent = "outputSubArea"
        Me.rdoNotDisp2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoNotDisp2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoNotDisp2.Location = New System.Drawing.Point(235, 11)
        Me.rdoNotDisp2.Name = "rdoNotDisp2"
        Me.rdoNotDisp2.RefreshWindow = Me.imgMain
        Me.rdoNotDisp2.Size = New System.Drawing.Size(78, 18)
        Me.rdoNotDisp2.TabIndex = 40
        Me.rdoNotDisp2.TabStop = False
        Me.rdoNotDisp2.Text = "なし"
        Me.rdoNotDisp2.TextIdent = ""
        Me.rdoNotDisp2.TransparentBackground = True
        Me.rdoNotDisp2.UnitNo = -1
        Me.rdoNotDisp2.Value = 0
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
        Me.imgMain.subNo = 1
        Me.imgMain.TabIndex = 0
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100.0R
        '
        'rdoDisp2
        '
        Me.rdoDisp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoDisp2.Checked = True
        Me.rdoDisp2.DataIdent = "outputSubArea"
        Me.rdoDisp2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDisp2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDisp2.Location = New System.Drawing.Point(126, 11)
        Me.rdoDisp2.Name = "rdoDisp2"
        Me.rdoDisp2.RefreshWindow = Me.imgMain
        Me.rdoDisp2.Size = New System.Drawing.Size(78, 18)
        Me.rdoDisp2.TabIndex = 38
        Me.rdoDisp2.TabStop = False
        Me.rdoDisp2.Text = "あり"
        Me.rdoDisp2.TextIdent = ""
        Me.rdoDisp2.TransparentBackground = True
        Me.rdoDisp2.UnitNo = -1
        Me.rdoDisp2.Value = 1
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.rdoUndo)
        Me.grpTotalJudge.Controls.Add(Me.rdoDo)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 156)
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
        Me.rdoUndo.Size = New System.Drawing.Size(70, 18)
        Me.rdoUndo.TabIndex = 6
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
        Me.rdoDo.TabIndex = 5
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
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
        Me.coorsetpos.Location = New System.Drawing.Point(13, 5)
        Me.coorsetpos.Name = "coorsetpos"
        Me.coorsetpos.RefreshWindow = Nothing
        Me.coorsetpos.ScrollMode = 1
        Me.coorsetpos.ScrollModeSupport = False
        Me.coorsetpos.Size = New System.Drawing.Size(341, 145)
        Me.coorsetpos.StopChangeEvent = True
        Me.coorsetpos.TabIndex = 4
        Me.coorsetpos.TextIdent = ""
        Me.coorsetpos.TransparentBackground = True
        Me.coorsetpos.UnitNo = -1
        '
        'grpOutputPosition
        '
        Me.grpOutputPosition.Controls.Add(Me.rdoNotDisp1)
        Me.grpOutputPosition.Controls.Add(Me.lblMeasurePos)
        Me.grpOutputPosition.Controls.Add(Me.rdoDisp1)
        Me.grpOutputPosition.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpOutputPosition.FrameWidth = 2
        Me.grpOutputPosition.Location = New System.Drawing.Point(15, 256)
        Me.grpOutputPosition.Name = "grpOutputPosition"
        Me.grpOutputPosition.Size = New System.Drawing.Size(341, 114)
        Me.grpOutputPosition.TextIdent = ""
        Me.grpOutputPosition.TitleColor = System.Drawing.Color.Black
        Me.grpOutputPosition.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpOutputPosition.TitleText = "出力位置設定"
        Me.grpOutputPosition.TransparentBackground = False
        '
        'rdoNotDisp1
        '
        Me.rdoNotDisp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoNotDisp1.Checked = True
        Me.rdoNotDisp1.DataIdent = "outputMainArea"
        Me.rdoNotDisp1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoNotDisp1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoNotDisp1.Location = New System.Drawing.Point(238, 34)
        Me.rdoNotDisp1.Name = "rdoNotDisp1"
        Me.rdoNotDisp1.RefreshWindow = Me.imgMain
        Me.rdoNotDisp1.Size = New System.Drawing.Size(78, 18)
        Me.rdoNotDisp1.TabIndex = 37
        Me.rdoNotDisp1.TabStop = False
        Me.rdoNotDisp1.Text = "なし"
        Me.rdoNotDisp1.TextIdent = ""
        Me.rdoNotDisp1.TransparentBackground = True
        Me.rdoNotDisp1.UnitNo = -1
        Me.rdoNotDisp1.Value = 0
        '
        'lblMeasurePos
        '
        Me.lblMeasurePos.DataIdent = ""
        Me.lblMeasurePos.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasurePos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasurePos.Location = New System.Drawing.Point(8, 35)
        Me.lblMeasurePos.Name = "lblMeasurePos"
        Me.lblMeasurePos.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasurePos.RefreshWindow = Nothing
        Me.lblMeasurePos.Size = New System.Drawing.Size(110, 18)
        Me.lblMeasurePos.StopChangeEvent = True
        Me.lblMeasurePos.TabIndex = 34
        Me.lblMeasurePos.Text = "計測座標 : "
        Me.lblMeasurePos.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasurePos.TextIdent = ""
        Me.lblMeasurePos.TransparentBackground = True
        Me.lblMeasurePos.UnitNo = -1
        '
        'rdoDisp1
        '
        Me.rdoDisp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdoDisp1.Checked = True
        Me.rdoDisp1.DataIdent = "outputMainArea"
        Me.rdoDisp1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDisp1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDisp1.Location = New System.Drawing.Point(129, 34)
        Me.rdoDisp1.Name = "rdoDisp1"
        Me.rdoDisp1.RefreshWindow = Me.imgMain
        Me.rdoDisp1.Size = New System.Drawing.Size(78, 18)
        Me.rdoDisp1.TabIndex = 30
        Me.rdoDisp1.TabStop = False
        Me.rdoDisp1.Text = "あり"
        Me.rdoDisp1.TextIdent = ""
        Me.rdoDisp1.TransparentBackground = True
        Me.rdoDisp1.UnitNo = -1
        Me.rdoDisp1.Value = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grpDisplaySetting)
        Me.TabPage1.Controls.Add(Me.GroupPanel2)
        Me.TabPage1.Controls.Add(Me.grpJudgeCondition)
        Me.TabPage1.Controls.Add(Me.btnMeassure)
        Me.TabPage1.Controls.Add(Me.lblMeassurement)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage1.Text = "計測パラメータ"
        '
        'grpDisplaySetting
        '
        Me.grpDisplaySetting.Controls.Add(Me.rdoAreaNum)
        Me.grpDisplaySetting.Controls.Add(Me.lblDisplayKind)
        Me.grpDisplaySetting.Controls.Add(Me.rdoCorrelation)
        Me.grpDisplaySetting.Controls.Add(Me.rdoPosition)
        Me.grpDisplaySetting.Controls.Add(Me.rdoDeviation)
        Me.grpDisplaySetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDisplaySetting.FrameWidth = 2
        Me.grpDisplaySetting.Location = New System.Drawing.Point(692, 525)
        Me.grpDisplaySetting.Name = "grpDisplaySetting"
        Me.grpDisplaySetting.Size = New System.Drawing.Size(309, 134)
        Me.grpDisplaySetting.TextIdent = ""
        Me.grpDisplaySetting.TitleColor = System.Drawing.Color.Black
        Me.grpDisplaySetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDisplaySetting.TitleText = "表示設定"
        Me.grpDisplaySetting.TransparentBackground = False
        '
        'rdoAreaNum
        '
        Me.rdoAreaNum.DataIdent = "DisplayParameter"
        Me.rdoAreaNum.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoAreaNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoAreaNum.Location = New System.Drawing.Point(173, 103)
        Me.rdoAreaNum.Name = "rdoAreaNum"
        Me.rdoAreaNum.RefreshWindow = Me.imgMain
        Me.rdoAreaNum.Size = New System.Drawing.Size(133, 21)
        Me.rdoAreaNum.TabIndex = 6
        Me.rdoAreaNum.Text = "領域番号"
        Me.rdoAreaNum.TextIdent = ""
        Me.rdoAreaNum.TransparentBackground = True
        Me.rdoAreaNum.UnitNo = -1
        Me.rdoAreaNum.Value = 3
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
        'rdoCorrelation
        '
        Me.rdoCorrelation.DataIdent = "DisplayParameter"
        Me.rdoCorrelation.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoCorrelation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoCorrelation.Location = New System.Drawing.Point(173, 49)
        Me.rdoCorrelation.Name = "rdoCorrelation"
        Me.rdoCorrelation.RefreshWindow = Me.imgMain
        Me.rdoCorrelation.Size = New System.Drawing.Size(133, 21)
        Me.rdoCorrelation.TabIndex = 4
        Me.rdoCorrelation.Text = "相関値"
        Me.rdoCorrelation.TextIdent = ""
        Me.rdoCorrelation.TransparentBackground = True
        Me.rdoCorrelation.UnitNo = -1
        Me.rdoCorrelation.Value = 1
        '
        'rdoPosition
        '
        Me.rdoPosition.DataIdent = "DisplayParameter"
        Me.rdoPosition.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoPosition.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoPosition.Location = New System.Drawing.Point(173, 22)
        Me.rdoPosition.Name = "rdoPosition"
        Me.rdoPosition.RefreshWindow = Me.imgMain
        Me.rdoPosition.Size = New System.Drawing.Size(133, 21)
        Me.rdoPosition.TabIndex = 3
        Me.rdoPosition.Text = "計測位置"
        Me.rdoPosition.TextIdent = ""
        Me.rdoPosition.TransparentBackground = True
        Me.rdoPosition.UnitNo = -1
        Me.rdoPosition.Value = 0
        '
        'rdoDeviation
        '
        Me.rdoDeviation.DataIdent = "DisplayParameter"
        Me.rdoDeviation.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDeviation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDeviation.Location = New System.Drawing.Point(173, 76)
        Me.rdoDeviation.Name = "rdoDeviation"
        Me.rdoDeviation.RefreshWindow = Me.imgMain
        Me.rdoDeviation.Size = New System.Drawing.Size(133, 21)
        Me.rdoDeviation.TabIndex = 1
        Me.rdoDeviation.Text = "濃度偏差"
        Me.rdoDeviation.TextIdent = ""
        Me.rdoDeviation.TransparentBackground = True
        Me.rdoDeviation.UnitNo = -1
        Me.rdoDeviation.Value = 2
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Controls.Add(Me.grpSeparateArea)
        Me.GroupPanel2.Controls.Add(Me.lblCandidateLv)
        Me.GroupPanel2.Controls.Add(Me.valCandidateLv)
        Me.GroupPanel2.Controls.Add(Me.chkSubPic)
        Me.GroupPanel2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel2.FrameWidth = 2
        Me.GroupPanel2.Location = New System.Drawing.Point(13, 5)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(341, 165)
        Me.GroupPanel2.TextIdent = ""
        Me.GroupPanel2.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel2.TitleText = "計測条件"
        Me.GroupPanel2.TransparentBackground = True
        '
        'grpSeparateArea
        '
        Me.grpSeparateArea.Controls.Add(Me.ValAreaMargin)
        Me.grpSeparateArea.Controls.Add(Me.lblRegionMargin)
        Me.grpSeparateArea.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpSeparateArea.FrameWidth = 2
        Me.grpSeparateArea.Location = New System.Drawing.Point(10, 84)
        Me.grpSeparateArea.Name = "grpSeparateArea"
        Me.grpSeparateArea.Size = New System.Drawing.Size(319, 64)
        Me.grpSeparateArea.TextIdent = ""
        Me.grpSeparateArea.TitleColor = System.Drawing.Color.Black
        Me.grpSeparateArea.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpSeparateArea.TitleText = "分割領域設定"
        Me.grpSeparateArea.TransparentBackground = False
        '
        'ValAreaMargin
        '
        Me.ValAreaMargin.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValAreaMargin.DataIdent = "areaMargin"
        Me.ValAreaMargin.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValAreaMargin.DecimalDigits = 0
        Me.ValAreaMargin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValAreaMargin.Interval = 100
        Me.ValAreaMargin.Location = New System.Drawing.Point(170, 25)
        Me.ValAreaMargin.MaxValue = 10.0R
        Me.ValAreaMargin.MinValue = 0.0R
        Me.ValAreaMargin.Name = "ValAreaMargin"
        Me.ValAreaMargin.PushChange = 1.0R
        Me.ValAreaMargin.PushMargin = 500
        Me.ValAreaMargin.RefreshWindow = Nothing
        Me.ValAreaMargin.Size = New System.Drawing.Size(141, 25)
        Me.ValAreaMargin.StopChangeEvent = True
        Me.ValAreaMargin.TabIndex = 64
        Me.ValAreaMargin.Text = "ValueSetControl1"
        Me.ValAreaMargin.TextIdent = ""
        Me.ValAreaMargin.TransparentBackground = True
        Me.ValAreaMargin.UnitNo = -1
        Me.ValAreaMargin.Value = 10.0R
        '
        'lblRegionMargin
        '
        Me.lblRegionMargin.DataIdent = ""
        Me.lblRegionMargin.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRegionMargin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRegionMargin.Location = New System.Drawing.Point(9, 32)
        Me.lblRegionMargin.Name = "lblRegionMargin"
        Me.lblRegionMargin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRegionMargin.RefreshWindow = Nothing
        Me.lblRegionMargin.Size = New System.Drawing.Size(173, 18)
        Me.lblRegionMargin.StopChangeEvent = True
        Me.lblRegionMargin.TabIndex = 63
        Me.lblRegionMargin.Text = "計測領域拡張幅 : "
        Me.lblRegionMargin.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRegionMargin.TextIdent = ""
        Me.lblRegionMargin.TransparentBackground = True
        Me.lblRegionMargin.UnitNo = -1
        '
        'lblCandidateLv
        '
        Me.lblCandidateLv.DataIdent = ""
        Me.lblCandidateLv.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCandidateLv.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCandidateLv.Location = New System.Drawing.Point(9, 55)
        Me.lblCandidateLv.Name = "lblCandidateLv"
        Me.lblCandidateLv.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCandidateLv.RefreshWindow = Nothing
        Me.lblCandidateLv.Size = New System.Drawing.Size(117, 16)
        Me.lblCandidateLv.StopChangeEvent = True
        Me.lblCandidateLv.TabIndex = 58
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
        Me.valCandidateLv.Location = New System.Drawing.Point(180, 49)
        Me.valCandidateLv.MaxValue = 100.0R
        Me.valCandidateLv.MinValue = 0.0R
        Me.valCandidateLv.Name = "valCandidateLv"
        Me.valCandidateLv.PushChange = 1.0R
        Me.valCandidateLv.PushMargin = 500
        Me.valCandidateLv.RefreshWindow = Nothing
        Me.valCandidateLv.Size = New System.Drawing.Size(141, 25)
        Me.valCandidateLv.StopChangeEvent = True
        Me.valCandidateLv.TabIndex = 57
        Me.valCandidateLv.Text = "ValueSetControl1"
        Me.valCandidateLv.TextIdent = ""
        Me.valCandidateLv.TransparentBackground = True
        Me.valCandidateLv.UnitNo = -1
        Me.valCandidateLv.Value = 60.0R
        '
        'chkSubPic
        '
        Me.chkSubPic.DataIdent = "subPixel"
        Me.chkSubPic.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkSubPic.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSubPic.Location = New System.Drawing.Point(9, 27)
        Me.chkSubPic.Name = "chkSubPic"
        Me.chkSubPic.RefreshWindow = Nothing
        Me.chkSubPic.Size = New System.Drawing.Size(145, 18)
        Me.chkSubPic.TabIndex = 56
        Me.chkSubPic.Text = "サブピクセル処理　　　　　"
        Me.chkSubPic.TextIdent = ""
        Me.chkSubPic.UnitNo = -1
        Me.chkSubPic.ValueOff = 0
        Me.chkSubPic.ValueOn = 1
        '
        'grpJudgeCondition
        '
        Me.grpJudgeCondition.Controls.Add(Me.limCount)
        Me.grpJudgeCondition.Controls.Add(Me.lblCount)
        Me.grpJudgeCondition.Controls.Add(Me.lblCountVal)
        Me.grpJudgeCondition.Controls.Add(Me.limDeviation)
        Me.grpJudgeCondition.Controls.Add(Me.lblDeviation)
        Me.grpJudgeCondition.Controls.Add(Me.lblDeviationVal)
        Me.grpJudgeCondition.Controls.Add(Me.limValue)
        Me.grpJudgeCondition.Controls.Add(Me.lblCorrelation)
        Me.grpJudgeCondition.Controls.Add(Me.lblSoukanVal)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchAngleVal)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchYVal)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchXVal)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchAngle)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchY)
        Me.grpJudgeCondition.Controls.Add(Me.limSerchX)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchAngle)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchY)
        Me.grpJudgeCondition.Controls.Add(Me.lblSerchX)
        Me.grpJudgeCondition.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeCondition.FrameWidth = 2
        Me.grpJudgeCondition.Location = New System.Drawing.Point(13, 288)
        Me.grpJudgeCondition.Name = "grpJudgeCondition"
        Me.grpJudgeCondition.Size = New System.Drawing.Size(341, 361)
        Me.grpJudgeCondition.TextIdent = ""
        Me.grpJudgeCondition.TitleColor = System.Drawing.Color.Black
        Me.grpJudgeCondition.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudgeCondition.TitleText = "判定条件"
        Me.grpJudgeCondition.TransparentBackground = False
        '
        'limCount
        '
        Me.limCount.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limCount.BackColor = System.Drawing.SystemColors.Window
        Me.limCount.DataIdent = ""
        Me.limCount.DataIdentLow = "lowerCount"
        Me.limCount.DataIdentUpp = "upperCount"
        Me.limCount.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limCount.DecimalDigits = 0
        Me.limCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limCount.Location = New System.Drawing.Point(111, 326)
        Me.limCount.LowValue = 0.0R
        Me.limCount.MaxValue = 100.0R
        Me.limCount.MinValue = 0.0R
        Me.limCount.Name = "limCount"
        Me.limCount.RefreshWindow = Nothing
        Me.limCount.Size = New System.Drawing.Size(217, 20)
        Me.limCount.StopChangeEvent = True
        Me.limCount.TabIndex = 18
        Me.limCount.TextIdent = ""
        Me.limCount.TransparentBackground = True
        Me.limCount.UnitNo = -1
        Me.limCount.UppValue = 100.0R
        '
        'lblCount
        '
        Me.lblCount.DataIdent = ""
        Me.lblCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCount.Location = New System.Drawing.Point(9, 304)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCount.RefreshWindow = Nothing
        Me.lblCount.Size = New System.Drawing.Size(117, 16)
        Me.lblCount.StopChangeEvent = True
        Me.lblCount.TabIndex = 17
        Me.lblCount.Text = "NG領域数 : "
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCount.TextIdent = ""
        Me.lblCount.TransparentBackground = True
        Me.lblCount.UnitNo = -1
        '
        'lblCountVal
        '
        Me.lblCountVal.DataIdent = "count"
        Me.lblCountVal.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblCountVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCountVal.Location = New System.Drawing.Point(127, 304)
        Me.lblCountVal.Name = "lblCountVal"
        Me.lblCountVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCountVal.RefreshWindow = Nothing
        Me.lblCountVal.Size = New System.Drawing.Size(71, 16)
        Me.lblCountVal.StopChangeEvent = True
        Me.lblCountVal.TabIndex = 16
        Me.lblCountVal.Text = "-9999.999"
        Me.lblCountVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCountVal.TextIdent = ""
        Me.lblCountVal.TransparentBackground = True
        Me.lblCountVal.UnitNo = -1
        '
        'limDeviation
        '
        Me.limDeviation.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limDeviation.BackColor = System.Drawing.SystemColors.Window
        Me.limDeviation.DataIdent = ""
        Me.limDeviation.DataIdentLow = "lowerDeviation"
        Me.limDeviation.DataIdentUpp = "upperDeviation"
        Me.limDeviation.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limDeviation.DecimalDigits = 0
        Me.limDeviation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limDeviation.Location = New System.Drawing.Point(112, 274)
        Me.limDeviation.LowValue = 0.0R
        Me.limDeviation.MaxValue = 100.0R
        Me.limDeviation.MinValue = 0.0R
        Me.limDeviation.Name = "limDeviation"
        Me.limDeviation.RefreshWindow = Nothing
        Me.limDeviation.Size = New System.Drawing.Size(217, 20)
        Me.limDeviation.StopChangeEvent = True
        Me.limDeviation.TabIndex = 15
        Me.limDeviation.TextIdent = ""
        Me.limDeviation.TransparentBackground = True
        Me.limDeviation.UnitNo = -1
        Me.limDeviation.UppValue = 100.0R
        '
        'lblDeviation
        '
        Me.lblDeviation.DataIdent = ""
        Me.lblDeviation.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDeviation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDeviation.Location = New System.Drawing.Point(10, 252)
        Me.lblDeviation.Name = "lblDeviation"
        Me.lblDeviation.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDeviation.RefreshWindow = Nothing
        Me.lblDeviation.Size = New System.Drawing.Size(117, 16)
        Me.lblDeviation.StopChangeEvent = True
        Me.lblDeviation.TabIndex = 14
        Me.lblDeviation.Text = "濃度偏差 : "
        Me.lblDeviation.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDeviation.TextIdent = ""
        Me.lblDeviation.TransparentBackground = True
        Me.lblDeviation.UnitNo = -1
        '
        'lblDeviationVal
        '
        Me.lblDeviationVal.DataIdent = "deviation"
        Me.lblDeviationVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDeviationVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDeviationVal.Location = New System.Drawing.Point(128, 252)
        Me.lblDeviationVal.Name = "lblDeviationVal"
        Me.lblDeviationVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDeviationVal.RefreshWindow = Nothing
        Me.lblDeviationVal.Size = New System.Drawing.Size(71, 16)
        Me.lblDeviationVal.StopChangeEvent = True
        Me.lblDeviationVal.TabIndex = 13
        Me.lblDeviationVal.Text = "-9999.999"
        Me.lblDeviationVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDeviationVal.TextIdent = ""
        Me.lblDeviationVal.TransparentBackground = True
        Me.lblDeviationVal.UnitNo = -1
        '
        'limValue
        '
        Me.limValue.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue.BackColor = System.Drawing.SystemColors.Window
        Me.limValue.DataIdent = ""
        Me.limValue.DataIdentLow = "lowerCorrelation"
        Me.limValue.DataIdentUpp = "upperCorrelation"
        Me.limValue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limValue.DecimalDigits = 0
        Me.limValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue.Location = New System.Drawing.Point(111, 218)
        Me.limValue.LowValue = 0.0R
        Me.limValue.MaxValue = 100.0R
        Me.limValue.MinValue = 0.0R
        Me.limValue.Name = "limValue"
        Me.limValue.RefreshWindow = Nothing
        Me.limValue.Size = New System.Drawing.Size(217, 20)
        Me.limValue.StopChangeEvent = True
        Me.limValue.TabIndex = 12
        Me.limValue.TextIdent = ""
        Me.limValue.TransparentBackground = True
        Me.limValue.UnitNo = -1
        Me.limValue.UppValue = 100.0R
        '
        'lblCorrelation
        '
        Me.lblCorrelation.DataIdent = ""
        Me.lblCorrelation.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCorrelation.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCorrelation.Location = New System.Drawing.Point(9, 196)
        Me.lblCorrelation.Name = "lblCorrelation"
        Me.lblCorrelation.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCorrelation.RefreshWindow = Nothing
        Me.lblCorrelation.Size = New System.Drawing.Size(117, 16)
        Me.lblCorrelation.StopChangeEvent = True
        Me.lblCorrelation.TabIndex = 11
        Me.lblCorrelation.Text = "相関値 : "
        Me.lblCorrelation.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCorrelation.TextIdent = ""
        Me.lblCorrelation.TransparentBackground = True
        Me.lblCorrelation.UnitNo = -1
        '
        'lblSoukanVal
        '
        Me.lblSoukanVal.DataIdent = "correlation"
        Me.lblSoukanVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSoukanVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSoukanVal.Location = New System.Drawing.Point(127, 196)
        Me.lblSoukanVal.Name = "lblSoukanVal"
        Me.lblSoukanVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSoukanVal.RefreshWindow = Nothing
        Me.lblSoukanVal.Size = New System.Drawing.Size(71, 16)
        Me.lblSoukanVal.StopChangeEvent = True
        Me.lblSoukanVal.TabIndex = 10
        Me.lblSoukanVal.Text = "-9999.999"
        Me.lblSoukanVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSoukanVal.TextIdent = ""
        Me.lblSoukanVal.TransparentBackground = True
        Me.lblSoukanVal.UnitNo = -1
        '
        'lblSerchAngleVal
        '
        Me.lblSerchAngleVal.DataIdent = "angle"
        Me.lblSerchAngleVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchAngleVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchAngleVal.Location = New System.Drawing.Point(127, 140)
        Me.lblSerchAngleVal.Name = "lblSerchAngleVal"
        Me.lblSerchAngleVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchAngleVal.RefreshWindow = Nothing
        Me.lblSerchAngleVal.Size = New System.Drawing.Size(84, 16)
        Me.lblSerchAngleVal.StopChangeEvent = True
        Me.lblSerchAngleVal.TabIndex = 9
        Me.lblSerchAngleVal.Text = "-9999.999"
        Me.lblSerchAngleVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchAngleVal.TextIdent = ""
        Me.lblSerchAngleVal.TransparentBackground = True
        Me.lblSerchAngleVal.UnitNo = -1
        '
        'lblSerchYVal
        '
        Me.lblSerchYVal.DataIdent = "positionY"
        Me.lblSerchYVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchYVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchYVal.Location = New System.Drawing.Point(127, 83)
        Me.lblSerchYVal.Name = "lblSerchYVal"
        Me.lblSerchYVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchYVal.RefreshWindow = Nothing
        Me.lblSerchYVal.Size = New System.Drawing.Size(84, 16)
        Me.lblSerchYVal.StopChangeEvent = True
        Me.lblSerchYVal.TabIndex = 8
        Me.lblSerchYVal.Text = "-99999.9999"
        Me.lblSerchYVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchYVal.TextIdent = ""
        Me.lblSerchYVal.TransparentBackground = True
        Me.lblSerchYVal.UnitNo = -1
        '
        'lblSerchXVal
        '
        Me.lblSerchXVal.DataIdent = "positionX"
        Me.lblSerchXVal.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchXVal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchXVal.Location = New System.Drawing.Point(127, 26)
        Me.lblSerchXVal.Name = "lblSerchXVal"
        Me.lblSerchXVal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchXVal.RefreshWindow = Nothing
        Me.lblSerchXVal.Size = New System.Drawing.Size(84, 16)
        Me.lblSerchXVal.StopChangeEvent = True
        Me.lblSerchXVal.TabIndex = 7
        Me.lblSerchXVal.Text = "-99999.9999"
        Me.lblSerchXVal.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchXVal.TextIdent = ""
        Me.lblSerchXVal.TransparentBackground = True
        Me.lblSerchXVal.UnitNo = -1
        '
        'limSerchAngle
        '
        Me.limSerchAngle.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSerchAngle.BackColor = System.Drawing.SystemColors.Window
        Me.limSerchAngle.DataIdent = ""
        Me.limSerchAngle.DataIdentLow = "lowerAngle"
        Me.limSerchAngle.DataIdentUpp = "upperAngle"
        Me.limSerchAngle.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSerchAngle.DecimalDigits = 0
        Me.limSerchAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchAngle.Location = New System.Drawing.Point(111, 162)
        Me.limSerchAngle.LowValue = -360.0R
        Me.limSerchAngle.MaxValue = 360.0R
        Me.limSerchAngle.MinValue = -360.0R
        Me.limSerchAngle.Name = "limSerchAngle"
        Me.limSerchAngle.RefreshWindow = Nothing
        Me.limSerchAngle.Size = New System.Drawing.Size(217, 20)
        Me.limSerchAngle.StopChangeEvent = True
        Me.limSerchAngle.TabIndex = 6
        Me.limSerchAngle.TextIdent = ""
        Me.limSerchAngle.TransparentBackground = True
        Me.limSerchAngle.UnitNo = -1
        Me.limSerchAngle.UppValue = 360.0R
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
    End Sub
End Class
