Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblMaxX
        '
        Me.lblMaxX.RefreshWindow = Nothing
        Me.lblMaxX.Size = New System.Drawing.Size(120, 17)
        Me.lblMaxX.StopChangeEvent = True
        Me.lblMaxX.TabIndex = 2
        Me.lblMaxX.Text = "0"
        Me.lblMaxX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMaxX.TextIdent = ""
        Me.lblMaxX.TransparentBackground = True
        Me.lblMaxX.UnitNo = -1
        '
        'LabelEx20
        '
        Me.LabelEx20.DataIdent = ""
        Me.LabelEx20.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx20.Location = New System.Drawing.Point(17, 30)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx20.RefreshWindow = Nothing
        Me.LabelEx20.Size = New System.Drawing.Size(175, 17)
        Me.LabelEx20.StopChangeEvent = True
        Me.LabelEx20.TabIndex = 1
        Me.LabelEx20.Text = "最大エッジ位置X : "
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx20.TextIdent = "MaxEdgePosX"
        Me.LabelEx20.TransparentBackground = True
        Me.LabelEx20.UnitNo = -1
        '
        'LimitBox1
        '
        Me.LimitBox1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.LimitBox1.DataIdent = ""
        Me.LimitBox1.DataIdentLow = "lowerPeakX"
        Me.LimitBox1.DataIdentUpp = "upperPeakX"
        Me.LimitBox1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.LimitBox1.DecimalDigits = 4
        Me.LimitBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LimitBox1.Location = New System.Drawing.Point(48, 53)
        Me.LimitBox1.LowValue = -99999.999
        Me.LimitBox1.MaxValue = 99999.9999
        Me.LimitBox1.MinValue = -99999.9999
        Me.LimitBox1.Name = "LimitBox1"
        Me.LimitBox1.RefreshWindow = Nothing
        Me.LimitBox1.Size = New System.Drawing.Size(275, 20)
        Me.LimitBox1.StopChangeEvent = True
        Me.LimitBox1.TabIndex = 0
        Me.LimitBox1.Text = "LimitBox1"
        Me.LimitBox1.TextIdent = ""
        Me.LimitBox1.TransparentBackground = True
        Me.LimitBox1.UnitNo = -1
        Me.LimitBox1.UppValue = 99999.9999
        '
        'TabPageOutput
        '
        Me.TabPageOutput.Controls.Add(Me.coorsetOutput)
        Me.TabPageOutput.Controls.Add(Me.grpTotalJudge)
        Me.TabPageOutput.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOutput.Name = "TabPageOutput"
        Me.TabPageOutput.Size = New System.Drawing.Size(1016, 702)
        Me.TabPageOutput.Text = "出力パラメータ"
        '
        'coorsetOutput
        '
        Me.coorsetOutput.CalibrationMode = 0
        Me.coorsetOutput.CalibrationModeSupport = False
        Me.coorsetOutput.CoordinateData = 0
        Me.coorsetOutput.DataIdent = ""
        Me.coorsetOutput.DataIdentCalibrationMode = "calibration"
        Me.coorsetOutput.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetOutput.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetOutput.ForeColor = System.Drawing.Color.Black
        Me.coorsetOutput.Location = New System.Drawing.Point(13, 15)
        Me.coorsetOutput.Name = "coorsetOutput"
        Me.coorsetOutput.RefreshWindow = Nothing
        Me.coorsetOutput.ScrollMode = 0
        Me.coorsetOutput.ScrollModeSupport = False
        Me.coorsetOutput.Size = New System.Drawing.Size(341, 145)
        Me.coorsetOutput.StopChangeEvent = True
        Me.coorsetOutput.TabIndex = 11
        Me.coorsetOutput.TextIdent = ""
        Me.coorsetOutput.TransparentBackground = True
        Me.coorsetOutput.UnitNo = -1
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.RadioButtonEx5)
        Me.grpTotalJudge.Controls.Add(Me.RadioButtonEx6)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 166)
        Me.grpTotalJudge.Name = "grpTotalJudge"
        Me.grpTotalJudge.Size = New System.Drawing.Size(341, 74)
        Me.grpTotalJudge.TextIdent = "Reflect"
        Me.grpTotalJudge.TitleColor = System.Drawing.Color.Black
        Me.grpTotalJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTotalJudge.TitleText = "総合判定反映"
        Me.grpTotalJudge.TransparentBackground = False
        '
        'RadioButtonEx5
        '
        Me.RadioButtonEx5.Checked = True
        Me.RadioButtonEx5.DataIdent = "overallJudge"
        Me.RadioButtonEx5.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx5.Location = New System.Drawing.Point(199, 34)
        Me.RadioButtonEx5.Name = "RadioButtonEx5"
        Me.RadioButtonEx5.RefreshWindow = Nothing
        Me.RadioButtonEx5.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx5.TabIndex = 21
        Me.RadioButtonEx5.TabStop = False
        Me.RadioButtonEx5.Text = "しない"
        Me.RadioButtonEx5.TextIdent = "DoNot"
        Me.RadioButtonEx5.TransparentBackground = True
        Me.RadioButtonEx5.UnitNo = -1
        Me.RadioButtonEx5.Value = 1
        '
        'RadioButtonEx6
        '
        Me.RadioButtonEx6.Checked = True
        Me.RadioButtonEx6.DataIdent = "overallJudge"
        Me.RadioButtonEx6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx6.Location = New System.Drawing.Point(15, 34)
        Me.RadioButtonEx6.Name = "RadioButtonEx6"
        Me.RadioButtonEx6.RefreshWindow = Nothing
        Me.RadioButtonEx6.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx6.TabIndex = 20
        Me.RadioButtonEx6.TabStop = False
        Me.RadioButtonEx6.Text = "する"
        Me.RadioButtonEx6.TextIdent = "Do"
        Me.RadioButtonEx6.TransparentBackground = True
        Me.RadioButtonEx6.UnitNo = -1
        Me.RadioButtonEx6.Value = 0
        '
        'ContextAreaEnabled
        '
        Me.ContextAreaEnabled.MenuItems.Add(Me.MenuItemTitle)
        Me.ContextAreaEnabled.MenuItems.Add(Me.MenuItemOff)
        Me.ContextAreaEnabled.MenuItems.Add(Me.MenuItemOn)
        '
        'MenuItemTitle
        '
        Me.MenuItemTitle.Enabled = False
        Me.MenuItemTitle.Text = "領域"
        '
        'MenuItemOff
        '
        Me.MenuItemOff.Text = "領域無効"
        '
        'MenuItemOn
        '
        Me.MenuItemOn.Text = "領域有効"
        '
        'numEdgeNoMono
        '
        Me.numEdgeNoMono.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.numEdgeNoMono.DataIdent = "edgeNo"
        Me.numEdgeNoMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numEdgeNoMono.DecimalDigits = 0
        Me.numEdgeNoMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numEdgeNoMono.Interval = 100
        Me.numEdgeNoMono.Location = New System.Drawing.Point(180, 75)
        Me.numEdgeNoMono.MaxValue = 99.0R
        Me.numEdgeNoMono.MinValue = 0.0R
        Me.numEdgeNoMono.Name = "numEdgeNoMono"
        Me.numEdgeNoMono.PushChange = 1.0R
        Me.numEdgeNoMono.PushMargin = 500
        Me.numEdgeNoMono.RefreshWindow = Nothing
        Me.numEdgeNoMono.Size = New System.Drawing.Size(148, 25)
        Me.numEdgeNoMono.StopChangeEvent = True
        Me.numEdgeNoMono.TabIndex = 49
        Me.numEdgeNoMono.Text = "ValueSetControl1"
        Me.numEdgeNoMono.TextIdent = ""
        Me.numEdgeNoMono.TransparentBackground = True
        Me.numEdgeNoMono.UnitNo = -1
        Me.numEdgeNoMono.Value = 0.0R
        '
        'rdoMonoDetectMode2
        '
        Me.rdoMonoDetectMode2.Checked = True
        Me.rdoMonoDetectMode2.DataIdent = "monoDetectMode"
        Me.rdoMonoDetectMode2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoMonoDetectMode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMonoDetectMode2.Location = New System.Drawing.Point(202, 48)
        Me.rdoMonoDetectMode2.Name = "rdoMonoDetectMode2"
        Me.rdoMonoDetectMode2.RefreshWindow = Me.imgMain
        Me.rdoMonoDetectMode2.Size = New System.Drawing.Size(101, 25)
        Me.rdoMonoDetectMode2.TabIndex = 20
        Me.rdoMonoDetectMode2.TabStop = False
        Me.rdoMonoDetectMode2.Text = "暗→明"
        Me.rdoMonoDetectMode2.TextIdent = ""
        Me.rdoMonoDetectMode2.TransparentBackground = True
        Me.rdoMonoDetectMode2.UnitNo = -1
        Me.rdoMonoDetectMode2.Value = 1
        '
        'rdoMonoDetectMode1
        '
        Me.rdoMonoDetectMode1.Checked = True
        Me.rdoMonoDetectMode1.DataIdent = "monoDetectMode"
        Me.rdoMonoDetectMode1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoMonoDetectMode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoMonoDetectMode1.Location = New System.Drawing.Point(29, 48)
        Me.rdoMonoDetectMode1.Name = "rdoMonoDetectMode1"
        Me.rdoMonoDetectMode1.RefreshWindow = Me.imgMain
        Me.rdoMonoDetectMode1.Size = New System.Drawing.Size(104, 25)
        Me.rdoMonoDetectMode1.TabIndex = 19
        Me.rdoMonoDetectMode1.TabStop = False
        Me.rdoMonoDetectMode1.Text = "明→暗"
        Me.rdoMonoDetectMode1.TextIdent = ""
        Me.rdoMonoDetectMode1.TransparentBackground = True
        Me.rdoMonoDetectMode1.UnitNo = -1
        Me.rdoMonoDetectMode1.Value = 0
        '
        'picEdgeMono
        '
        Me.picEdgeMono.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picEdgeMono.Location = New System.Drawing.Point(128, 119)
        Me.picEdgeMono.Name = "picEdgeMono"
        Me.picEdgeMono.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx9
        '
        Me.LabelEx9.DataIdent = ""
        Me.LabelEx9.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx9.Location = New System.Drawing.Point(9, 112)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx9.RefreshWindow = Nothing
        Me.LabelEx9.Size = New System.Drawing.Size(113, 16)
        Me.LabelEx9.StopChangeEvent = True
        Me.LabelEx9.TabIndex = 9
        Me.LabelEx9.Text = "エッジ閾値 : "
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx9.TextIdent = ""
        Me.LabelEx9.TransparentBackground = True
        Me.LabelEx9.UnitNo = -1
        '
        'grpNoizeLevel
        '
        Me.grpNoizeLevel.Controls.Add(Me.rdoZetMono)
        Me.grpNoizeLevel.Controls.Add(Me.rdoSouMono)
        Me.grpNoizeLevel.FrameColor = System.Drawing.SystemColors.Control
        Me.grpNoizeLevel.FrameWidth = 0
        Me.grpNoizeLevel.Location = New System.Drawing.Point(17, 130)
        Me.grpNoizeLevel.Name = "grpNoizeLevel"
        Me.grpNoizeLevel.Size = New System.Drawing.Size(311, 57)
        Me.grpNoizeLevel.TextIdent = ""
        Me.grpNoizeLevel.TitleColor = System.Drawing.Color.Black
        Me.grpNoizeLevel.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoizeLevel.TitleText = ""
        Me.grpNoizeLevel.TransparentBackground = True
        '
        'rdoZetMono
        '
        Me.rdoZetMono.Checked = True
        Me.rdoZetMono.DataIdent = "edgeLevelKind"
        Me.rdoZetMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoZetMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoZetMono.Location = New System.Drawing.Point(25, 32)
        Me.rdoZetMono.Name = "rdoZetMono"
        Me.rdoZetMono.RefreshWindow = Nothing
        Me.rdoZetMono.Size = New System.Drawing.Size(283, 18)
        Me.rdoZetMono.TabIndex = 19
        Me.rdoZetMono.TabStop = False
        Me.rdoZetMono.Text = "色差の値(最大442)で計測"
        Me.rdoZetMono.TextIdent = ""
        Me.rdoZetMono.TransparentBackground = True
        Me.rdoZetMono.UnitNo = -1
        Me.rdoZetMono.Value = 1
        '
        'rdoSouMono
        '
        Me.rdoSouMono.Checked = True
        Me.rdoSouMono.DataIdent = "edgeLevelKind"
        Me.rdoSouMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSouMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSouMono.Location = New System.Drawing.Point(25, 8)
        Me.rdoSouMono.Name = "rdoSouMono"
        Me.rdoSouMono.RefreshWindow = Nothing
        Me.rdoSouMono.Size = New System.Drawing.Size(283, 18)
        Me.rdoSouMono.TabIndex = 18
        Me.rdoSouMono.Text = "色差の幅に対する相対位置(%)で計測"
        Me.rdoSouMono.TextIdent = ""
        Me.rdoSouMono.TransparentBackground = True
        Me.rdoSouMono.UnitNo = -1
        Me.rdoSouMono.Value = 0
        '
        'LabelEx6
        '
        Me.LabelEx6.DataIdent = ""
        Me.LabelEx6.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx6.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx6.RefreshWindow = Nothing
        Me.LabelEx6.Size = New System.Drawing.Size(256, 14)
        Me.LabelEx6.StopChangeEvent = True
        Me.LabelEx6.TabIndex = 8
        Me.LabelEx6.Text = "濃度変化 :"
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
        Me.LabelEx7.Location = New System.Drawing.Point(9, 82)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx7.RefreshWindow = Nothing
        Me.LabelEx7.Size = New System.Drawing.Size(231, 16)
        Me.LabelEx7.StopChangeEvent = True
        Me.LabelEx7.TabIndex = 5
        Me.LabelEx7.Text = "エッジ番号 :"
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx7.TextIdent = ""
        Me.LabelEx7.TransparentBackground = True
        Me.LabelEx7.UnitNo = -1
        '
        'sldEdgeLevelMono
        '
        Me.sldEdgeLevelMono.DataIdent = "edgeLevel"
        Me.sldEdgeLevelMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldEdgeLevelMono.DecimalDigits = 0
        Me.sldEdgeLevelMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldEdgeLevelMono.Interval = 100
        Me.sldEdgeLevelMono.LargeChange = 10.0R
        Me.sldEdgeLevelMono.Location = New System.Drawing.Point(17, 193)
        Me.sldEdgeLevelMono.MaxValue = 100.0R
        Me.sldEdgeLevelMono.Measurement = 0.0R
        Me.sldEdgeLevelMono.MinValue = 0.0R
        Me.sldEdgeLevelMono.Name = "sldEdgeLevelMono"
        Me.sldEdgeLevelMono.PushMargin = 500
        Me.sldEdgeLevelMono.RefreshWindow = Nothing
        Me.sldEdgeLevelMono.Size = New System.Drawing.Size(311, 42)
        Me.sldEdgeLevelMono.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldEdgeLevelMono.SmallChange = 1.0R
        Me.sldEdgeLevelMono.StopChangeEvent = True
        Me.sldEdgeLevelMono.TabIndex = 1
        Me.sldEdgeLevelMono.TabStop = False
        Me.sldEdgeLevelMono.Text = "SliderSet1"
        Me.sldEdgeLevelMono.TextIdent = ""
        Me.sldEdgeLevelMono.TickFrequency = 20.0R
        Me.sldEdgeLevelMono.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEdgeLevelMono.Title = ""
        Me.sldEdgeLevelMono.TrackBarOnly = False
        Me.sldEdgeLevelMono.TransparentBackground = True
        Me.sldEdgeLevelMono.UnitNo = -1
        '
        'picNoiseMono
        '
        Me.picNoiseMono.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picNoiseMono.Location = New System.Drawing.Point(126, 32)
        Me.picNoiseMono.Name = "picNoiseMono"
        Me.picNoiseMono.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx12
        '
        Me.LabelEx12.DataIdent = ""
        Me.LabelEx12.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx12.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx12.RefreshWindow = Nothing
        Me.LabelEx12.Size = New System.Drawing.Size(111, 16)
        Me.LabelEx12.StopChangeEvent = True
        Me.LabelEx12.TabIndex = 38
        Me.LabelEx12.Text = "ノイズ閾値 : "
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx12.TextIdent = ""
        Me.LabelEx12.TransparentBackground = True
        Me.LabelEx12.UnitNo = -1
        '
        'LabelEx8
        '
        Me.LabelEx8.DataIdent = ""
        Me.LabelEx8.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx8.Location = New System.Drawing.Point(9, 114)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx8.RefreshWindow = Nothing
        Me.LabelEx8.Size = New System.Drawing.Size(165, 16)
        Me.LabelEx8.StopChangeEvent = True
        Me.LabelEx8.TabIndex = 37
        Me.LabelEx8.Text = "ノイズ幅 : "
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx8.TextIdent = ""
        Me.LabelEx8.TransparentBackground = True
        Me.LabelEx8.UnitNo = -1
        '
        'sldNoiseLevelMono
        '
        Me.sldNoiseLevelMono.DataIdent = "noiseLevel"
        Me.sldNoiseLevelMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldNoiseLevelMono.DecimalDigits = 0
        Me.sldNoiseLevelMono.Interval = 100
        Me.sldNoiseLevelMono.LargeChange = 10.0R
        Me.sldNoiseLevelMono.Location = New System.Drawing.Point(17, 48)
        Me.sldNoiseLevelMono.MaxValue = 255.0R
        Me.sldNoiseLevelMono.Measurement = 0.0R
        Me.sldNoiseLevelMono.MinValue = 0.0R
        Me.sldNoiseLevelMono.Name = "sldNoiseLevelMono"
        Me.sldNoiseLevelMono.PushMargin = 500
        Me.sldNoiseLevelMono.RefreshWindow = Nothing
        Me.sldNoiseLevelMono.Size = New System.Drawing.Size(311, 42)
        Me.sldNoiseLevelMono.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldNoiseLevelMono.SmallChange = 1.0R
        Me.sldNoiseLevelMono.StopChangeEvent = True
        Me.sldNoiseLevelMono.TabIndex = 9
        Me.sldNoiseLevelMono.TabStop = False
        Me.sldNoiseLevelMono.Text = "SliderSet2"
        Me.sldNoiseLevelMono.TextIdent = ""
        Me.sldNoiseLevelMono.TickFrequency = 50.0R
        Me.sldNoiseLevelMono.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldNoiseLevelMono.Title = ""
        Me.sldNoiseLevelMono.TrackBarOnly = False
        Me.sldNoiseLevelMono.TransparentBackground = True
        Me.sldNoiseLevelMono.UnitNo = -1
        '
        'valNoiseWidthMono
        '
        Me.valNoiseWidthMono.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valNoiseWidthMono.DataIdent = "noiseWidth"
        Me.valNoiseWidthMono.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valNoiseWidthMono.DecimalDigits = 0
        Me.valNoiseWidthMono.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valNoiseWidthMono.Interval = 100
        Me.valNoiseWidthMono.Location = New System.Drawing.Point(180, 105)
        Me.valNoiseWidthMono.MaxValue = 640.0R
        Me.valNoiseWidthMono.MinValue = 0.0R
        Me.valNoiseWidthMono.Name = "valNoiseWidthMono"
        Me.valNoiseWidthMono.PushChange = 1.0R
        Me.valNoiseWidthMono.PushMargin = 500
        Me.valNoiseWidthMono.RefreshWindow = Nothing
        Me.valNoiseWidthMono.Size = New System.Drawing.Size(148, 25)
        Me.valNoiseWidthMono.StopChangeEvent = True
        Me.valNoiseWidthMono.TabIndex = 36
        Me.valNoiseWidthMono.Text = "ValueSetControl1"
        Me.valNoiseWidthMono.TextIdent = ""
        Me.valNoiseWidthMono.TransparentBackground = True
        Me.valNoiseWidthMono.UnitNo = -1
        Me.valNoiseWidthMono.Value = 0.0R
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
        Me.rdoUndo.Size = New System.Drawing.Size(80, 25)
        Me.rdoUndo.TabIndex = 21
        Me.rdoUndo.TabStop = False
        Me.rdoUndo.Text = "しない"
        Me.rdoUndo.TextIdent = ""
        Me.rdoUndo.TransparentBackground = True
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
        Me.rdoDo.Size = New System.Drawing.Size(80, 25)
        Me.rdoDo.TabIndex = 20
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = ""
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'LabelEx19
        '
        Me.LabelEx19.DataIdent = ""
        Me.LabelEx19.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx19.Location = New System.Drawing.Point(11, 40)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx19.RefreshWindow = Nothing
        Me.LabelEx19.Size = New System.Drawing.Size(98, 16)
        Me.LabelEx19.StopChangeEvent = True
        Me.LabelEx19.TabIndex = 49
        Me.LabelEx19.Text = "領域番号 : "
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx19.TextIdent = ""
        Me.LabelEx19.TransparentBackground = True
        Me.LabelEx19.UnitNo = -1
        '
        'ValueSetControl4
        '
        Me.ValueSetControl4.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl4.DataIdent = "displayRegion"
        Me.ValueSetControl4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl4.DecimalDigits = 0
        Me.ValueSetControl4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValueSetControl4.Interval = 100
        Me.ValueSetControl4.Location = New System.Drawing.Point(184, 36)
        Me.ValueSetControl4.MaxValue = 99.0R
        Me.ValueSetControl4.MinValue = 0.0R
        Me.ValueSetControl4.Name = "ValueSetControl4"
        Me.ValueSetControl4.PushChange = 1.0R
        Me.ValueSetControl4.PushMargin = 500
        Me.ValueSetControl4.RefreshWindow = Me.imgMain
        Me.ValueSetControl4.Size = New System.Drawing.Size(144, 25)
        Me.ValueSetControl4.StopChangeEvent = True
        Me.ValueSetControl4.TabIndex = 49
        Me.ValueSetControl4.Text = "ValueSetControl1"
        Me.ValueSetControl4.TextIdent = ""
        Me.ValueSetControl4.TransparentBackground = True
        Me.ValueSetControl4.UnitNo = -1
        Me.ValueSetControl4.Value = 0.0R
        '
        'RadioButtonEx3
        '
        Me.RadioButtonEx3.Checked = True
        Me.RadioButtonEx3.DataIdent = "overallJudge"
        Me.RadioButtonEx3.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx3.Location = New System.Drawing.Point(199, 34)
        Me.RadioButtonEx3.Name = "RadioButtonEx3"
        Me.RadioButtonEx3.RefreshWindow = Nothing
        Me.RadioButtonEx3.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx3.TabIndex = 21
        Me.RadioButtonEx3.TabStop = False
        Me.RadioButtonEx3.Text = "しない"
        Me.RadioButtonEx3.TextIdent = "DoNot"
        Me.RadioButtonEx3.TransparentBackground = True
        Me.RadioButtonEx3.UnitNo = -1
        Me.RadioButtonEx3.Value = 1
        '
        'RadioButtonEx4
        '
        Me.RadioButtonEx4.Checked = True
        Me.RadioButtonEx4.DataIdent = "overallJudge"
        Me.RadioButtonEx4.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx4.Location = New System.Drawing.Point(15, 34)
        Me.RadioButtonEx4.Name = "RadioButtonEx4"
        Me.RadioButtonEx4.RefreshWindow = Nothing
        Me.RadioButtonEx4.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx4.TabIndex = 20
        Me.RadioButtonEx4.TabStop = False
        Me.RadioButtonEx4.Text = "する"
        Me.RadioButtonEx4.TextIdent = "Do"
        Me.RadioButtonEx4.TransparentBackground = True
        Me.RadioButtonEx4.UnitNo = -1
        Me.RadioButtonEx4.Value = 0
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
        Me.tabMenuArea.ResumeLayout(False)
        Me.grpAreaSet.ResumeLayout(False)
        Me.tabMenuColor.ResumeLayout(False)
        Me.grpEdgeColor.ResumeLayout(False)
        Me.grpDetection.ResumeLayout(False)
        Me.TabPageStdPos.ResumeLayout(False)
        Me.grpStandard.ResumeLayout(False)
        Me.TabPageParaC.ResumeLayout(False)
        Me.grpNoiseCanselC.ResumeLayout(False)
        Me.grpDispArea.ResumeLayout(False)
        Me.grpNoise.ResumeLayout(False)
        Me.grpParameter.ResumeLayout(False)
        Me.grpColorDif.ResumeLayout(False)
        Me.TabPageParaM.ResumeLayout(False)
        Me.grpNoiseCanselM.ResumeLayout(False)
        Me.grpDispAreaM.ResumeLayout(False)
        Me.grpParameterM.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.grpNoiseM.ResumeLayout(False)
        Me.TabPageJudge.ResumeLayout(False)
        Me.grpJudge.ResumeLayout(False)
        Me.TabPageOutput.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.grpNoizeLevel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
