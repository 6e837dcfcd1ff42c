Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LabelEx18
        '
        Me.LabelEx18.Size = New System.Drawing.Size(164, 21)
        Me.LabelEx18.StopChangeEvent = True
        Me.LabelEx18.TabIndex = 49
        Me.LabelEx18.Text = "領域番号 : "
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx18.TextIdent = "DisplayAreaNo"
        Me.LabelEx18.TransparentBackground = True
        Me.LabelEx18.UnitNo = -1
        '
        'valAreaNoC
        '
        Me.valAreaNoC.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valAreaNoC.DataIdent = "displayRegion"
        Me.valAreaNoC.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valAreaNoC.DecimalDigits = 0
        Me.valAreaNoC.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valAreaNoC.Interval = 100
        Me.valAreaNoC.Location = New System.Drawing.Point(184, 33)
        Me.valAreaNoC.MaxValue = 99.0R
        Me.valAreaNoC.MinValue = 0.0R
        Me.valAreaNoC.Name = "valAreaNoC"
        Me.valAreaNoC.PushChange = 1.0R
        Me.valAreaNoC.PushMargin = 500
        Me.valAreaNoC.RefreshWindow = Me.imgMain
        Me.valAreaNoC.Size = New System.Drawing.Size(144, 25)
        Me.valAreaNoC.StopChangeEvent = True
        Me.valAreaNoC.TabIndex = 49
        Me.valAreaNoC.Text = "ValueSetControl1"
        Me.valAreaNoC.TextIdent = ""
        Me.valAreaNoC.TransparentBackground = True
        Me.valAreaNoC.UnitNo = -1
        Me.valAreaNoC.Value = 0.0R
        '
        'grpNoise
        '
        Me.grpNoise.Controls.Add(Me.PictureBox2)
        Me.grpNoise.Controls.Add(Me.LabelEx11)
        Me.grpNoise.Controls.Add(Me.LabelEx4)
        Me.grpNoise.Controls.Add(Me.sldNoiseLevel)
        Me.grpNoise.Controls.Add(Me.valNoiseWidth)
        Me.grpNoise.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpNoise.FrameWidth = 2
        Me.grpNoise.Location = New System.Drawing.Point(13, 364)
        Me.grpNoise.Name = "grpNoise"
        Me.grpNoise.Size = New System.Drawing.Size(341, 139)
        Me.grpNoise.TextIdent = "Noiseremoval"
        Me.grpNoise.TitleColor = System.Drawing.Color.Black
        Me.grpNoise.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoise.TitleText = "ノイズ除去"
        Me.grpNoise.TransparentBackground = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(111, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx11
        '
        Me.LabelEx11.DataIdent = ""
        Me.LabelEx11.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx11.Location = New System.Drawing.Point(9, 26)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx11.RefreshWindow = Nothing
        Me.LabelEx11.Size = New System.Drawing.Size(98, 16)
        Me.LabelEx11.StopChangeEvent = True
        Me.LabelEx11.TabIndex = 38
        Me.LabelEx11.Text = "ノイズ閾値 : "
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx11.TextIdent = "NoiseLevel"
        Me.LabelEx11.TransparentBackground = True
        Me.LabelEx11.UnitNo = -1
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 99)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(166, 16)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 37
        Me.LabelEx4.Text = "ノイズ幅 : "
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = "NoiseWidth"
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'sldNoiseLevel
        '
        Me.sldNoiseLevel.DataIdent = "noiseLevel"
        Me.sldNoiseLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldNoiseLevel.DecimalDigits = 0
        Me.sldNoiseLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldNoiseLevel.Interval = 100
        Me.sldNoiseLevel.LargeChange = 10.0R
        Me.sldNoiseLevel.Location = New System.Drawing.Point(16, 48)
        Me.sldNoiseLevel.MaxValue = 442.0R
        Me.sldNoiseLevel.Measurement = 0.0R
        Me.sldNoiseLevel.MinValue = 0.0R
        Me.sldNoiseLevel.Name = "sldNoiseLevel"
        Me.sldNoiseLevel.PushMargin = 500
        Me.sldNoiseLevel.RefreshWindow = Me.imgMain
        Me.sldNoiseLevel.Size = New System.Drawing.Size(312, 42)
        Me.sldNoiseLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldNoiseLevel.SmallChange = 1.0R
        Me.sldNoiseLevel.StopChangeEvent = True
        Me.sldNoiseLevel.TabIndex = 3
        Me.sldNoiseLevel.TabStop = False
        Me.sldNoiseLevel.Text = "SliderSet3"
        Me.sldNoiseLevel.TextIdent = ""
        Me.sldNoiseLevel.TickFrequency = 50.0R
        Me.sldNoiseLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldNoiseLevel.Title = ""
        Me.sldNoiseLevel.TrackBarOnly = False
        Me.sldNoiseLevel.TransparentBackground = True
        Me.sldNoiseLevel.UnitNo = -1
        '
        'valNoiseWidth
        '
        Me.valNoiseWidth.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valNoiseWidth.DataIdent = "noiseWidth"
        Me.valNoiseWidth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valNoiseWidth.DecimalDigits = 0
        Me.valNoiseWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valNoiseWidth.Interval = 100
        Me.valNoiseWidth.Location = New System.Drawing.Point(180, 90)
        Me.valNoiseWidth.MaxValue = 9999.0R
        Me.valNoiseWidth.MinValue = 0.0R
        Me.valNoiseWidth.Name = "valNoiseWidth"
        Me.valNoiseWidth.PushChange = 1.0R
        Me.valNoiseWidth.PushMargin = 500
        Me.valNoiseWidth.RefreshWindow = Me.imgMain
        Me.valNoiseWidth.Size = New System.Drawing.Size(148, 25)
        Me.valNoiseWidth.StopChangeEvent = True
        Me.valNoiseWidth.TabIndex = 36
        Me.valNoiseWidth.Text = "ValueSetControl1"
        Me.valNoiseWidth.TextIdent = ""
        Me.valNoiseWidth.TransparentBackground = True
        Me.valNoiseWidth.UnitNo = -1
        Me.valNoiseWidth.Value = 0.0R
        '
        'grpParameter
        '
        Me.grpParameter.Controls.Add(Me.numEdgeNo)
        Me.grpParameter.Controls.Add(Me.picEdge)
        Me.grpParameter.Controls.Add(Me.LabelEx10)
        Me.grpParameter.Controls.Add(Me.LabelEx5)
        Me.grpParameter.Controls.Add(Me.grpColorDif)
        Me.grpParameter.Controls.Add(Me.lblEdgeNo)
        Me.grpParameter.Controls.Add(Me.sldColorLevel)
        Me.grpParameter.Controls.Add(Me.sldEdgeLevel)
        Me.grpParameter.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParameter.FrameWidth = 2
        Me.grpParameter.Location = New System.Drawing.Point(13, 118)
        Me.grpParameter.Name = "grpParameter"
        Me.grpParameter.Size = New System.Drawing.Size(341, 240)
        Me.grpParameter.TextIdent = "MeasParameter"
        Me.grpParameter.TitleColor = System.Drawing.Color.Black
        Me.grpParameter.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParameter.TitleText = "計測パラメータ"
        Me.grpParameter.TransparentBackground = False
        '
        'numEdgeNo
        '
        Me.numEdgeNo.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.numEdgeNo.DataIdent = "edgeNo"
        Me.numEdgeNo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numEdgeNo.DecimalDigits = 0
        Me.numEdgeNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numEdgeNo.Interval = 100
        Me.numEdgeNo.Location = New System.Drawing.Point(180, 17)
        Me.numEdgeNo.MaxValue = 99.0R
        Me.numEdgeNo.MinValue = 0.0R
        Me.numEdgeNo.Name = "numEdgeNo"
        Me.numEdgeNo.PushChange = 1.0R
        Me.numEdgeNo.PushMargin = 500
        Me.numEdgeNo.RefreshWindow = Me.imgMain
        Me.numEdgeNo.Size = New System.Drawing.Size(148, 25)
        Me.numEdgeNo.StopChangeEvent = True
        Me.numEdgeNo.TabIndex = 46
        Me.numEdgeNo.Text = "ValueSetControl1"
        Me.numEdgeNo.TextIdent = ""
        Me.numEdgeNo.TransparentBackground = True
        Me.numEdgeNo.UnitNo = -1
        Me.numEdgeNo.Value = 0.0R
        '
        'picEdge
        '
        Me.picEdge.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picEdge.Location = New System.Drawing.Point(106, 55)
        Me.picEdge.Name = "picEdge"
        Me.picEdge.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx10
        '
        Me.LabelEx10.DataIdent = ""
        Me.LabelEx10.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx10.Location = New System.Drawing.Point(9, 167)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx10.RefreshWindow = Nothing
        Me.LabelEx10.Size = New System.Drawing.Size(148, 16)
        Me.LabelEx10.StopChangeEvent = True
        Me.LabelEx10.TabIndex = 12
        Me.LabelEx10.Text = "エッジ色強調レベル : "
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx10.TextIdent = "EdgeColorLevel"
        Me.LabelEx10.TransparentBackground = True
        Me.LabelEx10.UnitNo = -1
        '
        'LabelEx5
        '
        Me.LabelEx5.DataIdent = ""
        Me.LabelEx5.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx5.Location = New System.Drawing.Point(9, 50)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx5.RefreshWindow = Nothing
        Me.LabelEx5.Size = New System.Drawing.Size(100, 16)
        Me.LabelEx5.StopChangeEvent = True
        Me.LabelEx5.TabIndex = 10
        Me.LabelEx5.Text = "エッジ閾値 : "
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx5.TextIdent = "EdgeLevel"
        Me.LabelEx5.TransparentBackground = True
        Me.LabelEx5.UnitNo = -1
        '
        'grpColorDif
        '
        Me.grpColorDif.Controls.Add(Me.rdoZet)
        Me.grpColorDif.Controls.Add(Me.rdoSou)
        Me.grpColorDif.FrameColor = System.Drawing.SystemColors.Control
        Me.grpColorDif.FrameWidth = 0
        Me.grpColorDif.Location = New System.Drawing.Point(17, 68)
        Me.grpColorDif.Name = "grpColorDif"
        Me.grpColorDif.Size = New System.Drawing.Size(311, 49)
        Me.grpColorDif.TextIdent = ""
        Me.grpColorDif.TitleColor = System.Drawing.Color.Black
        Me.grpColorDif.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular)
        Me.grpColorDif.TitleText = ""
        Me.grpColorDif.TransparentBackground = True
        '
        'rdoZet
        '
        Me.rdoZet.Checked = True
        Me.rdoZet.DataIdent = "edgeLevelKind"
        Me.rdoZet.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoZet.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoZet.Location = New System.Drawing.Point(21, 30)
        Me.rdoZet.Name = "rdoZet"
        Me.rdoZet.RefreshWindow = Me.imgMain
        Me.rdoZet.Size = New System.Drawing.Size(274, 18)
        Me.rdoZet.TabIndex = 17
        Me.rdoZet.TabStop = False
        Me.rdoZet.Text = "色差の値(最大442)で計測"
        Me.rdoZet.TextIdent = "Max442Meassure"
        Me.rdoZet.TransparentBackground = True
        Me.rdoZet.UnitNo = -1
        Me.rdoZet.Value = 1
        '
        'rdoSou
        '
        Me.rdoSou.Checked = True
        Me.rdoSou.DataIdent = "edgeLevelKind"
        Me.rdoSou.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoSou.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoSou.Location = New System.Drawing.Point(21, 6)
        Me.rdoSou.Name = "rdoSou"
        Me.rdoSou.RefreshWindow = Me.imgMain
        Me.rdoSou.Size = New System.Drawing.Size(287, 18)
        Me.rdoSou.TabIndex = 16
        Me.rdoSou.Text = "色差の幅に対する相対位置(%)で計測"
        Me.rdoSou.TextIdent = "PosMeassure"
        Me.rdoSou.TransparentBackground = True
        Me.rdoSou.UnitNo = -1
        Me.rdoSou.Value = 0
        '
        'lblEdgeNo
        '
        Me.lblEdgeNo.DataIdent = ""
        Me.lblEdgeNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeNo.Location = New System.Drawing.Point(9, 26)
        Me.lblEdgeNo.Name = "lblEdgeNo"
        Me.lblEdgeNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeNo.RefreshWindow = Nothing
        Me.lblEdgeNo.Size = New System.Drawing.Size(98, 16)
        Me.lblEdgeNo.StopChangeEvent = True
        Me.lblEdgeNo.TabIndex = 5
        Me.lblEdgeNo.Text = "エッジ番号 : "
        Me.lblEdgeNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeNo.TextIdent = "EdgeNo"
        Me.lblEdgeNo.TransparentBackground = True
        Me.lblEdgeNo.UnitNo = -1
        '
        'sldColorLevel
        '
        Me.sldColorLevel.DataIdent = "colorLevel"
        Me.sldColorLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldColorLevel.DecimalDigits = 0
        Me.sldColorLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldColorLevel.Interval = 100
        Me.sldColorLevel.LargeChange = 10.0R
        Me.sldColorLevel.Location = New System.Drawing.Point(16, 182)
        Me.sldColorLevel.MaxValue = 442.0R
        Me.sldColorLevel.Measurement = 0.0R
        Me.sldColorLevel.MinValue = 0.0R
        Me.sldColorLevel.Name = "sldColorLevel"
        Me.sldColorLevel.PushMargin = 500
        Me.sldColorLevel.RefreshWindow = Me.imgMain
        Me.sldColorLevel.Size = New System.Drawing.Size(312, 42)
        Me.sldColorLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldColorLevel.SmallChange = 1.0R
        Me.sldColorLevel.StopChangeEvent = True
        Me.sldColorLevel.TabIndex = 4
        Me.sldColorLevel.TabStop = False
        Me.sldColorLevel.Text = "SliderSet4"
        Me.sldColorLevel.TextIdent = ""
        Me.sldColorLevel.TickFrequency = 50.0R
        Me.sldColorLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldColorLevel.Title = ""
        Me.sldColorLevel.TrackBarOnly = False
        Me.sldColorLevel.TransparentBackground = True
        Me.sldColorLevel.UnitNo = -1
        '
        'sldEdgeLevel
        '
        Me.sldEdgeLevel.DataIdent = "edgeLevel"
        Me.sldEdgeLevel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldEdgeLevel.DecimalDigits = 0
        Me.sldEdgeLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldEdgeLevel.Interval = 100
        Me.sldEdgeLevel.LargeChange = 10.0R
        Me.sldEdgeLevel.Location = New System.Drawing.Point(16, 123)
        Me.sldEdgeLevel.MaxValue = 100.0R
        Me.sldEdgeLevel.Measurement = 0.0R
        Me.sldEdgeLevel.MinValue = 0.0R
        Me.sldEdgeLevel.Name = "sldEdgeLevel"
        Me.sldEdgeLevel.PushMargin = 500
        Me.sldEdgeLevel.RefreshWindow = Me.imgMain
        Me.sldEdgeLevel.Size = New System.Drawing.Size(312, 42)
        Me.sldEdgeLevel.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldEdgeLevel.SmallChange = 1.0R
        Me.sldEdgeLevel.StopChangeEvent = True
        Me.sldEdgeLevel.TabIndex = 1
        Me.sldEdgeLevel.TabStop = False
        Me.sldEdgeLevel.Text = "SliderSet1"
        Me.sldEdgeLevel.TextIdent = ""
        Me.sldEdgeLevel.TickFrequency = 20.0R
        Me.sldEdgeLevel.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEdgeLevel.Title = ""
        Me.sldEdgeLevel.TrackBarOnly = False
        Me.sldEdgeLevel.TransparentBackground = True
        Me.sldEdgeLevel.UnitNo = -1
        '
        'TabPageParaM
        '
        Me.TabPageParaM.Controls.Add(Me.grpNoiseCanselM)
        Me.TabPageParaM.Controls.Add(Me.grpDispAreaM)
        Me.TabPageParaM.Controls.Add(Me.grpParameterM)
        Me.TabPageParaM.Controls.Add(Me.grpNoiseM)
        Me.TabPageParaM.Location = New System.Drawing.Point(4, 22)
        Me.TabPageParaM.Name = "TabPageParaM"
        Me.TabPageParaM.Size = New System.Drawing.Size(1016, 702)
        Me.TabPageParaM.Tag = "MONO"
        Me.TabPageParaM.Text = "計測パラメータ(モノクロ)"
        '
        'grpNoiseCanselM
        '
        Me.grpNoiseCanselM.Controls.Add(Me.LabelEx22)
        Me.grpNoiseCanselM.Controls.Add(Me.RadioButtonEx9)
        Me.grpNoiseCanselM.Controls.Add(Me.RadioButtonEx10)
        Me.grpNoiseCanselM.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpNoiseCanselM.FrameWidth = 2
        Me.grpNoiseCanselM.Location = New System.Drawing.Point(13, 544)
        Me.grpNoiseCanselM.Name = "grpNoiseCanselM"
        Me.grpNoiseCanselM.Size = New System.Drawing.Size(341, 74)
        Me.grpNoiseCanselM.TextIdent = "approximateLine"
        Me.grpNoiseCanselM.TitleColor = System.Drawing.Color.Black
        Me.grpNoiseCanselM.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpNoiseCanselM.TitleText = "近似直線作成時ノイズ除去"
        Me.grpNoiseCanselM.TransparentBackground = False
        '
        'LabelEx22
        '
        Me.LabelEx22.DataIdent = ""
        Me.LabelEx22.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx22.Location = New System.Drawing.Point(10, 38)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx22.RefreshWindow = Nothing
        Me.LabelEx22.Size = New System.Drawing.Size(120, 21)
        Me.LabelEx22.StopChangeEvent = True
        Me.LabelEx22.TabIndex = 40
        Me.LabelEx22.Text = "ノイズ点除去 :"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx22.TextIdent = "noiseCancel"
        Me.LabelEx22.TransparentBackground = True
        Me.LabelEx22.UnitNo = -1
        '
        'RadioButtonEx9
        '
        Me.RadioButtonEx9.Checked = True
        Me.RadioButtonEx9.DataIdent = "noisePointCut"
        Me.RadioButtonEx9.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx9.Location = New System.Drawing.Point(239, 34)
        Me.RadioButtonEx9.Name = "RadioButtonEx9"
        Me.RadioButtonEx9.RefreshWindow = Nothing
        Me.RadioButtonEx9.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx9.TabIndex = 21
        Me.RadioButtonEx9.TabStop = False
        Me.RadioButtonEx9.Text = "する"
        Me.RadioButtonEx9.TextIdent = "Do"
        Me.RadioButtonEx9.TransparentBackground = True
        Me.RadioButtonEx9.UnitNo = -1
        Me.RadioButtonEx9.Value = 1
        '
        'RadioButtonEx10
        '
        Me.RadioButtonEx10.Checked = True
        Me.RadioButtonEx10.DataIdent = "noisePointCut"
        Me.RadioButtonEx10.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx10.Location = New System.Drawing.Point(136, 34)
        Me.RadioButtonEx10.Name = "RadioButtonEx10"
        Me.RadioButtonEx10.RefreshWindow = Nothing
        Me.RadioButtonEx10.Size = New System.Drawing.Size(80, 25)
        Me.RadioButtonEx10.TabIndex = 20
        Me.RadioButtonEx10.TabStop = False
        Me.RadioButtonEx10.Text = "しない"
        Me.RadioButtonEx10.TextIdent = "DoNot"
        Me.RadioButtonEx10.TransparentBackground = True
        Me.RadioButtonEx10.UnitNo = -1
        Me.RadioButtonEx10.Value = 0
        '
        'grpDispAreaM
        '
        Me.grpDispAreaM.Controls.Add(Me.chkAreaEnabledM)
        Me.grpDispAreaM.Controls.Add(Me.LabelEx42)
        Me.grpDispAreaM.Controls.Add(Me.valAreaNoM)
        Me.grpDispAreaM.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispAreaM.FrameWidth = 2
        Me.grpDispAreaM.Location = New System.Drawing.Point(13, 15)
        Me.grpDispAreaM.Name = "grpDispAreaM"
        Me.grpDispAreaM.Size = New System.Drawing.Size(341, 99)
        Me.grpDispAreaM.TextIdent = "DisplayArea"
        Me.grpDispAreaM.TitleColor = System.Drawing.Color.Black
        Me.grpDispAreaM.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispAreaM.TitleText = "表示領域"
        Me.grpDispAreaM.TransparentBackground = False
        '
        'chkAreaEnabledM
        '
        Me.chkAreaEnabledM.DataIdent = ""
        Me.chkAreaEnabledM.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkAreaEnabledM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkAreaEnabledM.Location = New System.Drawing.Point(184, 67)
        Me.chkAreaEnabledM.Name = "chkAreaEnabledM"
        Me.chkAreaEnabledM.RefreshWindow = Nothing
        Me.chkAreaEnabledM.Size = New System.Drawing.Size(111, 18)
        Me.chkAreaEnabledM.TabIndex = 51
        Me.chkAreaEnabledM.Text = "領域有効"
        Me.chkAreaEnabledM.TextIdent = "ENABLED"
        Me.chkAreaEnabledM.UnitNo = -1
        Me.chkAreaEnabledM.ValueOff = 0
        Me.chkAreaEnabledM.ValueOn = 1
        '
        'LabelEx42
        '
        Me.LabelEx42.DataIdent = ""
        Me.LabelEx42.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx42.Location = New System.Drawing.Point(11, 40)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx42.RefreshWindow = Nothing
        Me.LabelEx42.Size = New System.Drawing.Size(163, 21)
        Me.LabelEx42.StopChangeEvent = True
        Me.LabelEx42.TabIndex = 49
        Me.LabelEx42.Text = "領域番号 : "
        Me.LabelEx42.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx42.TextIdent = "DisplayAreaNo"
        Me.LabelEx42.TransparentBackground = True
        Me.LabelEx42.UnitNo = -1
        '
        'valAreaNoM
        '
        Me.valAreaNoM.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valAreaNoM.DataIdent = "displayRegion"
        Me.valAreaNoM.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valAreaNoM.DecimalDigits = 0
        Me.valAreaNoM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valAreaNoM.Interval = 100
        Me.valAreaNoM.Location = New System.Drawing.Point(184, 36)
        Me.valAreaNoM.MaxValue = 99.0R
        Me.valAreaNoM.MinValue = 0.0R
        Me.valAreaNoM.Name = "valAreaNoM"
        Me.valAreaNoM.PushChange = 1.0R
        Me.valAreaNoM.PushMargin = 500
        Me.valAreaNoM.RefreshWindow = Me.imgMain
        Me.valAreaNoM.Size = New System.Drawing.Size(144, 25)
        Me.valAreaNoM.StopChangeEvent = True
        Me.valAreaNoM.TabIndex = 49
        Me.valAreaNoM.Text = "ValueSetControl1"
        Me.valAreaNoM.TextIdent = ""
        Me.valAreaNoM.TransparentBackground = True
        Me.valAreaNoM.UnitNo = -1
        Me.valAreaNoM.Value = 0.0R
        '
        'grpParameterM
        '
        Me.grpParameterM.Controls.Add(Me.GroupPanel1)
        Me.grpParameterM.Controls.Add(Me.ValueSetControl1)
        Me.grpParameterM.Controls.Add(Me.RadioButtonEx1)
        Me.grpParameterM.Controls.Add(Me.RadioButtonEx2)
        Me.grpParameterM.Controls.Add(Me.PictureBox1)
        Me.grpParameterM.Controls.Add(Me.LabelEx13)
        Me.grpParameterM.Controls.Add(Me.GroupPanel3)
        Me.grpParameterM.Controls.Add(Me.LabelEx14)
        Me.grpParameterM.Controls.Add(Me.LabelEx15)
        Me.grpParameterM.Controls.Add(Me.sldEdgeLevelM)
        Me.grpParameterM.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParameterM.FrameWidth = 2
        Me.grpParameterM.Location = New System.Drawing.Point(13, 120)
        Me.grpParameterM.Name = "grpParameterM"
        Me.grpParameterM.Size = New System.Drawing.Size(341, 270)
        Me.grpParameterM.TextIdent = "MeasParameter"
        Me.grpParameterM.TitleColor = System.Drawing.Color.Black
        Me.grpParameterM.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParameterM.TitleText = "計測パラメータ"
        Me.grpParameterM.TransparentBackground = False
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.rdoDiff)
        Me.GroupPanel1.Controls.Add(Me.rdoProj)
        Me.GroupPanel1.Controls.Add(Me.lblMeasureMode)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 0
        Me.GroupPanel1.Location = New System.Drawing.Point(5, 19)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(333, 28)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'rdoDiff
        '
        Me.rdoDiff.Checked = True
        Me.rdoDiff.DataIdent = "measureType"
        Me.rdoDiff.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDiff.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDiff.Location = New System.Drawing.Point(225, 2)
        Me.rdoDiff.Name = "rdoDiff"
        Me.rdoDiff.RefreshWindow = Me.imgMain
        Me.rdoDiff.Size = New System.Drawing.Size(101, 25)
        Me.rdoDiff.TabIndex = 57
        Me.rdoDiff.TabStop = False
        Me.rdoDiff.Text = "Derivation"
        Me.rdoDiff.TextIdent = ""
        Me.rdoDiff.TransparentBackground = True
        Me.rdoDiff.UnitNo = -1
        Me.rdoDiff.Value = 1
        '
        'rdoProj
        '
        Me.rdoProj.Checked = True
        Me.rdoProj.DataIdent = "measureType"
        Me.rdoProj.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoProj.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoProj.Location = New System.Drawing.Point(121, 2)
        Me.rdoProj.Name = "rdoProj"
        Me.rdoProj.RefreshWindow = Me.imgMain
        Me.rdoProj.Size = New System.Drawing.Size(104, 25)
        Me.rdoProj.TabIndex = 56
        Me.rdoProj.TabStop = False
        Me.rdoProj.Text = "Projection"
        Me.rdoProj.TextIdent = ""
        Me.rdoProj.TransparentBackground = True
        Me.rdoProj.UnitNo = -1
        Me.rdoProj.Value = 0
        '
        'lblMeasureMode
        '
        Me.lblMeasureMode.DataIdent = ""
        Me.lblMeasureMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeasureMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeasureMode.Location = New System.Drawing.Point(4, 8)
        Me.lblMeasureMode.Name = "lblMeasureMode"
        Me.lblMeasureMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeasureMode.RefreshWindow = Nothing
        Me.lblMeasureMode.Size = New System.Drawing.Size(256, 14)
        Me.lblMeasureMode.StopChangeEvent = True
        Me.lblMeasureMode.TabIndex = 55
        Me.lblMeasureMode.Text = "Measure type :"
        Me.lblMeasureMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeasureMode.TextIdent = ""
        Me.lblMeasureMode.TransparentBackground = True
        Me.lblMeasureMode.UnitNo = -1
        '
        'ValueSetControl1
        '
        Me.ValueSetControl1.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl1.DataIdent = "edgeNo"
        Me.ValueSetControl1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl1.DecimalDigits = 0
        Me.ValueSetControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValueSetControl1.Interval = 100
        Me.ValueSetControl1.Location = New System.Drawing.Point(180, 88)
        Me.ValueSetControl1.MaxValue = 99.0R
        Me.ValueSetControl1.MinValue = 0.0R
        Me.ValueSetControl1.Name = "ValueSetControl1"
        Me.ValueSetControl1.PushChange = 1.0R
        Me.ValueSetControl1.PushMargin = 500
        Me.ValueSetControl1.RefreshWindow = Me.imgMain
        Me.ValueSetControl1.Size = New System.Drawing.Size(148, 25)
        Me.ValueSetControl1.StopChangeEvent = True
        Me.ValueSetControl1.TabIndex = 49
        Me.ValueSetControl1.Text = "ValueSetControl1"
        Me.ValueSetControl1.TextIdent = ""
        Me.ValueSetControl1.TransparentBackground = True
        Me.ValueSetControl1.UnitNo = -1
        Me.ValueSetControl1.Value = 0.0R
        '
        'RadioButtonEx1
        '
        Me.RadioButtonEx1.Checked = True
        Me.RadioButtonEx1.DataIdent = "monoDetectMode"
        Me.RadioButtonEx1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx1.Location = New System.Drawing.Point(230, 52)
        Me.RadioButtonEx1.Name = "RadioButtonEx1"
        Me.RadioButtonEx1.RefreshWindow = Me.imgMain
        Me.RadioButtonEx1.Size = New System.Drawing.Size(108, 25)
        Me.RadioButtonEx1.TabIndex = 20
        Me.RadioButtonEx1.TabStop = False
        Me.RadioButtonEx1.Text = "Dark→Light"
        Me.RadioButtonEx1.TextIdent = "darklight"
        Me.RadioButtonEx1.TransparentBackground = True
        Me.RadioButtonEx1.UnitNo = -1
        Me.RadioButtonEx1.Value = 1
        '
        'RadioButtonEx2
        '
        Me.RadioButtonEx2.Checked = True
        Me.RadioButtonEx2.DataIdent = "monoDetectMode"
        Me.RadioButtonEx2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx2.Location = New System.Drawing.Point(126, 52)
        Me.RadioButtonEx2.Name = "RadioButtonEx2"
        Me.RadioButtonEx2.RefreshWindow = Me.imgMain
        Me.RadioButtonEx2.Size = New System.Drawing.Size(104, 25)
        Me.RadioButtonEx2.TabIndex = 19
        Me.RadioButtonEx2.TabStop = False
        Me.RadioButtonEx2.Text = "Light→Dark"
        Me.RadioButtonEx2.TextIdent = "lightdark"
        Me.RadioButtonEx2.TransparentBackground = True
        Me.RadioButtonEx2.UnitNo = -1
        Me.RadioButtonEx2.Value = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(128, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(57, 4)
        '
        'LabelEx13
        '
        Me.LabelEx13.DataIdent = ""
        Me.LabelEx13.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx13.Location = New System.Drawing.Point(9, 125)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx13.RefreshWindow = Nothing
        Me.LabelEx13.Size = New System.Drawing.Size(113, 16)
        Me.LabelEx13.StopChangeEvent = True
        Me.LabelEx13.TabIndex = 9
        Me.LabelEx13.Text = "エッジ閾値 : "
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx13.TextIdent = "EdgeLevel"
        Me.LabelEx13.TransparentBackground = True
        Me.LabelEx13.UnitNo = -1
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Controls.Add(Me.rdoEdgeModeM1)
        Me.GroupPanel3.Controls.Add(Me.rdoEdgeModeM0)
        Me.GroupPanel3.FrameColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.FrameWidth = 0
        Me.GroupPanel3.Location = New System.Drawing.Point(17, 143)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(311, 57)
        Me.GroupPanel3.TextIdent = ""
        Me.GroupPanel3.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel3.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel3.TitleText = ""
        Me.GroupPanel3.TransparentBackground = True
        '
        'rdoEdgeModeM1
        '
        Me.rdoEdgeModeM1.Checked = True
        Me.rdoEdgeModeM1.DataIdent = "edgeLevelKind"
        Me.rdoEdgeModeM1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoEdgeModeM1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoEdgeModeM1.Location = New System.Drawing.Point(25, 32)
        Me.rdoEdgeModeM1.Name = "rdoEdgeModeM1"
        Me.rdoEdgeModeM1.RefreshWindow = Me.imgMain
        Me.rdoEdgeModeM1.Size = New System.Drawing.Size(283, 18)
        Me.rdoEdgeModeM1.TabIndex = 19
        Me.rdoEdgeModeM1.TabStop = False
        Me.rdoEdgeModeM1.Text = "色差の値(最大442)で計測"
        Me.rdoEdgeModeM1.TextIdent = "Max255Meassure"
        Me.rdoEdgeModeM1.TransparentBackground = True
        Me.rdoEdgeModeM1.UnitNo = -1
        Me.rdoEdgeModeM1.Value = 1
        '
        'rdoEdgeModeM0
        '
        Me.rdoEdgeModeM0.Checked = True
        Me.rdoEdgeModeM0.DataIdent = "edgeLevelKind"
        Me.rdoEdgeModeM0.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoEdgeModeM0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoEdgeModeM0.Location = New System.Drawing.Point(25, 8)
        Me.rdoEdgeModeM0.Name = "rdoEdgeModeM0"
        Me.rdoEdgeModeM0.RefreshWindow = Me.imgMain
        Me.rdoEdgeModeM0.Size = New System.Drawing.Size(283, 18)
        Me.rdoEdgeModeM0.TabIndex = 18
        Me.rdoEdgeModeM0.Text = "色差の幅に対する相対位置(%)で計測"
        Me.rdoEdgeModeM0.TextIdent = "PosMeassure2"
        Me.rdoEdgeModeM0.TransparentBackground = True
        Me.rdoEdgeModeM0.UnitNo = -1
        Me.rdoEdgeModeM0.Value = 0
        '
        'LabelEx14
        '
        Me.LabelEx14.DataIdent = ""
        Me.LabelEx14.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx14.Location = New System.Drawing.Point(9, 58)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx14.RefreshWindow = Nothing
        Me.LabelEx14.Size = New System.Drawing.Size(256, 14)
        Me.LabelEx14.StopChangeEvent = True
        Me.LabelEx14.TabIndex = 8
        Me.LabelEx14.Text = "Density change :"
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx14.TextIdent = "DensityChg"
        Me.LabelEx14.TransparentBackground = True
        Me.LabelEx14.UnitNo = -1
        '
        'LabelEx15
        '
        Me.LabelEx15.DataIdent = ""
        Me.LabelEx15.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx15.Location = New System.Drawing.Point(9, 95)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx15.RefreshWindow = Nothing
        Me.LabelEx15.Size = New System.Drawing.Size(231, 16)
        Me.LabelEx15.StopChangeEvent = True
        Me.LabelEx15.TabIndex = 5
        Me.LabelEx15.Text = "エッジ番号 :"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx15.TextIdent = "EdgeNo"
        Me.LabelEx15.TransparentBackground = True
        Me.LabelEx15.UnitNo = -1
        '
        'sldEdgeLevelM
        '
        Me.sldEdgeLevelM.DataIdent = "edgeLevel"
        Me.sldEdgeLevelM.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldEdgeLevelM.DecimalDigits = 0
        Me.sldEdgeLevelM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldEdgeLevelM.Interval = 100
        Me.sldEdgeLevelM.LargeChange = 10.0R
        Me.sldEdgeLevelM.Location = New System.Drawing.Point(17, 206)
        Me.sldEdgeLevelM.MaxValue = 100.0R
        Me.sldEdgeLevelM.Measurement = 0.0R
        Me.sldEdgeLevelM.MinValue = 0.0R
        Me.sldEdgeLevelM.Name = "sldEdgeLevelM"
        Me.sldEdgeLevelM.PushMargin = 500
        Me.sldEdgeLevelM.RefreshWindow = Me.imgMain
        Me.sldEdgeLevelM.Size = New System.Drawing.Size(311, 42)
        Me.sldEdgeLevelM.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.sldEdgeLevelM.SmallChange = 1.0R
        Me.sldEdgeLevelM.StopChangeEvent = True
        Me.sldEdgeLevelM.TabIndex = 1
        Me.sldEdgeLevelM.TabStop = False
        Me.sldEdgeLevelM.Text = "SliderSet1"
        Me.sldEdgeLevelM.TextIdent = ""
        Me.sldEdgeLevelM.TickFrequency = 20.0R
        Me.sldEdgeLevelM.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldEdgeLevelM.Title = ""
        Me.sldEdgeLevelM.TrackBarOnly = False
        Me.sldEdgeLevelM.TransparentBackground = True
        Me.sldEdgeLevelM.UnitNo = -1
        '
        'grpNoiseM
        '
        Me.grpNoiseM.Controls.Add(Me.PictureBox3)
        Me.grpNoiseM.Controls.Add(Me.LabelEx16)
        Me.grpNoiseM.Controls.Add(Me.LabelEx17)
        Me.grpNoiseM.Controls.Add(Me.SliderSet2)
        Me.grpNoiseM.Controls.Add(Me.ValueSetControl2)
        Me.grpNoiseM.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpNoiseM.FrameWidth = 2
        Me.grpNoiseM.Location = New System.Drawing.Point(13, 396)
        Me.grpNoiseM.Name = "grpNoiseM"
        Me.grpNoiseM.Size = New System.Drawing.Size(341, 142)
        Me.grpNoiseM.TextIdent = "Noiseremoval"
        Me.grpNoiseM.TitleColor = System.Drawing.Color.Black
    End Sub

End Class
