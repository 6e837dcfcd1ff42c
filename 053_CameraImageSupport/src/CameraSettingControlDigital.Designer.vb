<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CameraSettingControlDigital
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpCameraSetting = New FZ_CustomControl.GroupPanel
        Me.lblCameraGainTitle = New FZ_CustomControl.LabelEx
        Me.cmbShutterSpeedNormal = New FZ_CustomControl.ComboBoxEx
        Me.rdoDirect = New FZ_CustomControl.RadioButtonEx
        Me.rdoNormal = New FZ_CustomControl.RadioButtonEx
        Me.lblDirectSub = New FZ_CustomControl.LabelEx
        Me.lblDirectUnit2 = New FZ_CustomControl.LabelEx
        Me.numShutterSpeedDirect = New FZ_CustomControl.NumericBox
        Me.lblNormalUnit2 = New FZ_CustomControl.LabelEx
        Me.lblShutterSpeedTitle = New FZ_CustomControl.LabelEx
        Me.sldCameraGain = New FZ_CustomControl.SliderSet
        Me.grpFrameField = New FZ_CustomControl.GroupPanel
        Me.rdoField = New FZ_CustomControl.RadioButtonEx
        Me.rdoFrame = New FZ_CustomControl.RadioButtonEx
        Me.grpPartial = New FZ_CustomControl.GroupPanel
        Me.lblPartialEnd = New FZ_CustomControl.LabelEx
        Me.lblPartialStart = New FZ_CustomControl.LabelEx
        Me.limsldPartial = New FZ_CustomControl.LimitSlider
        Me.grpStrobeSetting = New FZ_CustomControl.GroupPanel
        Me.rdoPulseMinus = New FZ_CustomControl.RadioButtonEx
        Me.rdoPulsePlus = New FZ_CustomControl.RadioButtonEx
        Me.lblPulseWidthUnit = New FZ_CustomControl.LabelEx
        Me.lblPulseWidthValue = New FZ_CustomControl.LabelEx
        Me.lblStepDelayUnit = New FZ_CustomControl.LabelEx
        Me.lblStepDelayValue = New FZ_CustomControl.LabelEx
        Me.lblPulseWidth = New FZ_CustomControl.LabelEx
        Me.numPulseWidth = New FZ_CustomControl.NumericBox
        Me.lblStepDelay = New FZ_CustomControl.LabelEx
        Me.numStepDelay = New FZ_CustomControl.NumericBox
        Me.lblPulsePolarity = New FZ_CustomControl.LabelEx
        Me.grpCameraSetting.SuspendLayout()
        Me.grpFrameField.SuspendLayout()
        Me.grpPartial.SuspendLayout()
        Me.grpStrobeSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCameraSetting
        '
        Me.grpCameraSetting.Controls.Add(Me.lblCameraGainTitle)
        Me.grpCameraSetting.Controls.Add(Me.cmbShutterSpeedNormal)
        Me.grpCameraSetting.Controls.Add(Me.rdoDirect)
        Me.grpCameraSetting.Controls.Add(Me.rdoNormal)
        Me.grpCameraSetting.Controls.Add(Me.lblDirectSub)
        Me.grpCameraSetting.Controls.Add(Me.lblDirectUnit2)
        Me.grpCameraSetting.Controls.Add(Me.numShutterSpeedDirect)
        Me.grpCameraSetting.Controls.Add(Me.lblNormalUnit2)
        Me.grpCameraSetting.Controls.Add(Me.lblShutterSpeedTitle)
        Me.grpCameraSetting.Controls.Add(Me.sldCameraGain)
        Me.grpCameraSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCameraSetting.FrameWidth = 2
        Me.grpCameraSetting.Location = New System.Drawing.Point(0, 0)
        Me.grpCameraSetting.Name = "grpCameraSetting"
        Me.grpCameraSetting.Size = New System.Drawing.Size(341, 183)
        Me.grpCameraSetting.TextIdent = ""
        Me.grpCameraSetting.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCameraSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpCameraSetting.TitleText = "カメラ条件設定"
        Me.grpCameraSetting.TransparentBackground = True
        '
        'lblCameraGainTitle
        '
        Me.lblCameraGainTitle.DataIdent = ""
        Me.lblCameraGainTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCameraGainTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCameraGainTitle.Location = New System.Drawing.Point(9, 105)
        Me.lblCameraGainTitle.Name = "lblCameraGainTitle"
        Me.lblCameraGainTitle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCameraGainTitle.RefreshWindow = Nothing
        Me.lblCameraGainTitle.Size = New System.Drawing.Size(183, 25)
        Me.lblCameraGainTitle.StopChangeEvent = True
        Me.lblCameraGainTitle.TabIndex = 15
        Me.lblCameraGainTitle.Text = "カメラゲイン："
        Me.lblCameraGainTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCameraGainTitle.TextIdent = ""
        Me.lblCameraGainTitle.TransparentBackground = True
        Me.lblCameraGainTitle.UnitNo = -1
        '
        'cmbShutterSpeedNormal
        '
        Me.cmbShutterSpeedNormal.DataIdent = ""
        Me.cmbShutterSpeedNormal.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbShutterSpeedNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbShutterSpeedNormal.Location = New System.Drawing.Point(210, 46)
        Me.cmbShutterSpeedNormal.Name = "cmbShutterSpeedNormal"
        Me.cmbShutterSpeedNormal.RefreshWindow = Nothing
        Me.cmbShutterSpeedNormal.Size = New System.Drawing.Size(110, 20)
        Me.cmbShutterSpeedNormal.TabIndex = 18
        Me.cmbShutterSpeedNormal.UnitNo = -1
        '
        'rdoDirect
        '
        Me.rdoDirect.DataIdent = ""
        Me.rdoDirect.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoDirect.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDirect.Location = New System.Drawing.Point(27, 72)
        Me.rdoDirect.Name = "rdoDirect"
        Me.rdoDirect.RefreshWindow = Nothing
        Me.rdoDirect.Size = New System.Drawing.Size(117, 18)
        Me.rdoDirect.TabIndex = 17
        Me.rdoDirect.TabStop = False
        Me.rdoDirect.Text = "直接指定"
        Me.rdoDirect.TextIdent = ""
        Me.rdoDirect.TransparentBackground = True
        Me.rdoDirect.UnitNo = -1
        Me.rdoDirect.Value = CType(0, Short)
        '
        'rdoNormal
        '
        Me.rdoNormal.Checked = True
        Me.rdoNormal.DataIdent = ""
        Me.rdoNormal.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoNormal.Location = New System.Drawing.Point(27, 46)
        Me.rdoNormal.Name = "rdoNormal"
        Me.rdoNormal.RefreshWindow = Nothing
        Me.rdoNormal.Size = New System.Drawing.Size(177, 18)
        Me.rdoNormal.TabIndex = 16
        Me.rdoNormal.TabStop = False
        Me.rdoNormal.Text = "標準値"
        Me.rdoNormal.TextIdent = ""
        Me.rdoNormal.TransparentBackground = True
        Me.rdoNormal.UnitNo = -1
        Me.rdoNormal.Value = CType(0, Short)
        '
        'lblDirectSub
        '
        Me.lblDirectSub.DataIdent = ""
        Me.lblDirectSub.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDirectSub.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDirectSub.Location = New System.Drawing.Point(182, 77)
        Me.lblDirectSub.Name = "lblDirectSub"
        Me.lblDirectSub.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDirectSub.RefreshWindow = Nothing
        Me.lblDirectSub.Size = New System.Drawing.Size(20, 20)
        Me.lblDirectSub.StopChangeEvent = True
        Me.lblDirectSub.TabIndex = 14
        Me.lblDirectSub.Text = "1/"
        Me.lblDirectSub.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDirectSub.TextIdent = ""
        Me.lblDirectSub.TransparentBackground = True
        Me.lblDirectSub.UnitNo = -1
        '
        'lblDirectUnit2
        '
        Me.lblDirectUnit2.DataIdent = ""
        Me.lblDirectUnit2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDirectUnit2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDirectUnit2.Location = New System.Drawing.Point(322, 79)
        Me.lblDirectUnit2.Name = "lblDirectUnit2"
        Me.lblDirectUnit2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDirectUnit2.RefreshWindow = Nothing
        Me.lblDirectUnit2.Size = New System.Drawing.Size(9, 20)
        Me.lblDirectUnit2.StopChangeEvent = True
        Me.lblDirectUnit2.TabIndex = 13
        Me.lblDirectUnit2.Text = "s"
        Me.lblDirectUnit2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDirectUnit2.TextIdent = ""
        Me.lblDirectUnit2.TransparentBackground = True
        Me.lblDirectUnit2.UnitNo = -1
        '
        'numShutterSpeedDirect
        '
        Me.numShutterSpeedDirect.BackColor = System.Drawing.SystemColors.Window
        Me.numShutterSpeedDirect.DataIdent = ""
        Me.numShutterSpeedDirect.DataType = FZ_CustomControl.DATATYPE.None
        Me.numShutterSpeedDirect.DecimalDigits = 0
        Me.numShutterSpeedDirect.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numShutterSpeedDirect.Location = New System.Drawing.Point(210, 72)
        Me.numShutterSpeedDirect.MaxValue = 50000
        Me.numShutterSpeedDirect.Measurement = 10
        Me.numShutterSpeedDirect.MinValue = 10
        Me.numShutterSpeedDirect.Name = "numShutterSpeedDirect"
        Me.numShutterSpeedDirect.RefreshWindow = Nothing
        Me.numShutterSpeedDirect.Size = New System.Drawing.Size(110, 20)
        Me.numShutterSpeedDirect.StopChangeEvent = True
        Me.numShutterSpeedDirect.TabIndex = 7
        Me.numShutterSpeedDirect.TextIdent = ""
        Me.numShutterSpeedDirect.TransparentBackground = False
        Me.numShutterSpeedDirect.UnitNo = -1
        Me.numShutterSpeedDirect.Value = CType(10, Double)
        '
        'lblNormalUnit2
        '
        Me.lblNormalUnit2.DataIdent = ""
        Me.lblNormalUnit2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNormalUnit2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNormalUnit2.Location = New System.Drawing.Point(322, 51)
        Me.lblNormalUnit2.Name = "lblNormalUnit2"
        Me.lblNormalUnit2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNormalUnit2.RefreshWindow = Nothing
        Me.lblNormalUnit2.Size = New System.Drawing.Size(9, 17)
        Me.lblNormalUnit2.StopChangeEvent = True
        Me.lblNormalUnit2.TabIndex = 8
        Me.lblNormalUnit2.Text = "s"
        Me.lblNormalUnit2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNormalUnit2.TextIdent = ""
        Me.lblNormalUnit2.TransparentBackground = True
        Me.lblNormalUnit2.UnitNo = -1
        '
        'lblShutterSpeedTitle
        '
        Me.lblShutterSpeedTitle.DataIdent = ""
        Me.lblShutterSpeedTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblShutterSpeedTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblShutterSpeedTitle.Location = New System.Drawing.Point(9, 26)
        Me.lblShutterSpeedTitle.Name = "lblShutterSpeedTitle"
        Me.lblShutterSpeedTitle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblShutterSpeedTitle.RefreshWindow = Nothing
        Me.lblShutterSpeedTitle.Size = New System.Drawing.Size(135, 20)
        Me.lblShutterSpeedTitle.StopChangeEvent = True
        Me.lblShutterSpeedTitle.TabIndex = 0
        Me.lblShutterSpeedTitle.Text = "シャッタスピード："
        Me.lblShutterSpeedTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblShutterSpeedTitle.TextIdent = ""
        Me.lblShutterSpeedTitle.TransparentBackground = True
        Me.lblShutterSpeedTitle.UnitNo = -1
        '
        'sldCameraGain
        '
        Me.sldCameraGain.DataIdent = ""
        Me.sldCameraGain.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.sldCameraGain.DecimalDigits = 0
        Me.sldCameraGain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.sldCameraGain.Interval = 100
        Me.sldCameraGain.LargeChange = CType(10, Double)
        Me.sldCameraGain.Location = New System.Drawing.Point(99, 109)
        Me.sldCameraGain.MaxValue = CType(230, Double)
        Me.sldCameraGain.Measurement = CType(0, Double)
        Me.sldCameraGain.MinValue = CType(0, Double)
        Me.sldCameraGain.Name = "sldCameraGain"
        Me.sldCameraGain.PushMargin = 500
        Me.sldCameraGain.RefreshWindow = Nothing
        Me.sldCameraGain.Size = New System.Drawing.Size(221, 70)
        Me.sldCameraGain.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.sldCameraGain.SmallChange = CType(1, Double)
        Me.sldCameraGain.StopChangeEvent = True
        Me.sldCameraGain.TabIndex = 8
        Me.sldCameraGain.TabStop = False
        Me.sldCameraGain.TextIdent = "gain0"
        Me.sldCameraGain.TickFrequency = CType(10, Double)
        Me.sldCameraGain.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.sldCameraGain.Title = ""
        Me.sldCameraGain.TrackBarOnly = False
        Me.sldCameraGain.TransparentBackground = True
        Me.sldCameraGain.UnitNo = -1
        '
        'grpFrameField
        '
        Me.grpFrameField.Controls.Add(Me.rdoField)
        Me.grpFrameField.Controls.Add(Me.rdoFrame)
        Me.grpFrameField.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpFrameField.FrameWidth = 2
        Me.grpFrameField.Location = New System.Drawing.Point(0, 189)
        Me.grpFrameField.Name = "grpFrameField"
        Me.grpFrameField.Size = New System.Drawing.Size(341, 74)
        Me.grpFrameField.TextIdent = ""
        Me.grpFrameField.TitleColor = System.Drawing.Color.Black
        Me.grpFrameField.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpFrameField.TitleText = "フレーム/フィールド"
        Me.grpFrameField.TransparentBackground = True
        '
        'rdoField
        '
        Me.rdoField.Checked = True
        Me.rdoField.DataIdent = ""
        Me.rdoField.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoField.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoField.Location = New System.Drawing.Point(199, 34)
        Me.rdoField.Name = "rdoField"
        Me.rdoField.RefreshWindow = Nothing
        Me.rdoField.Size = New System.Drawing.Size(92, 18)
        Me.rdoField.TabIndex = 19
        Me.rdoField.TabStop = False
        Me.rdoField.Text = "フィールド"
        Me.rdoField.TextIdent = ""
        Me.rdoField.TransparentBackground = True
        Me.rdoField.UnitNo = -1
        Me.rdoField.Value = CType(1, Short)
        '
        'rdoFrame
        '
        Me.rdoFrame.Checked = True
        Me.rdoFrame.DataIdent = ""
        Me.rdoFrame.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoFrame.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoFrame.Location = New System.Drawing.Point(15, 34)
        Me.rdoFrame.Name = "rdoFrame"
        Me.rdoFrame.RefreshWindow = Nothing
        Me.rdoFrame.Size = New System.Drawing.Size(84, 18)
        Me.rdoFrame.TabIndex = 18
        Me.rdoFrame.TabStop = False
        Me.rdoFrame.Text = "フレーム"
        Me.rdoFrame.TextIdent = ""
        Me.rdoFrame.TransparentBackground = True
        Me.rdoFrame.UnitNo = -1
        Me.rdoFrame.Value = CType(0, Short)
        '
        'grpPartial
        '
        Me.grpPartial.Controls.Add(Me.lblPartialEnd)
        Me.grpPartial.Controls.Add(Me.lblPartialStart)
        Me.grpPartial.Controls.Add(Me.limsldPartial)
        Me.grpPartial.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPartial.FrameWidth = 2
        Me.grpPartial.Location = New System.Drawing.Point(0, 269)
        Me.grpPartial.Name = "grpPartial"
        Me.grpPartial.Size = New System.Drawing.Size(341, 126)
        Me.grpPartial.TextIdent = ""
        Me.grpPartial.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpPartial.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPartial.TitleText = "部分取り込み設定"
        Me.grpPartial.TransparentBackground = True
        '
        'lblPartialEnd
        '
        Me.lblPartialEnd.DataIdent = ""
        Me.lblPartialEnd.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPartialEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPartialEnd.Location = New System.Drawing.Point(9, 86)
        Me.lblPartialEnd.Name = "lblPartialEnd"
        Me.lblPartialEnd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPartialEnd.RefreshWindow = Nothing
        Me.lblPartialEnd.Size = New System.Drawing.Size(85, 20)
        Me.lblPartialEnd.StopChangeEvent = True
        Me.lblPartialEnd.TabIndex = 48
        Me.lblPartialEnd.Text = "終了ライン ："
        Me.lblPartialEnd.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPartialEnd.TextIdent = ""
        Me.lblPartialEnd.TransparentBackground = True
        Me.lblPartialEnd.UnitNo = -1
        '
        'lblPartialStart
        '
        Me.lblPartialStart.DataIdent = ""
        Me.lblPartialStart.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPartialStart.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPartialStart.Location = New System.Drawing.Point(9, 52)
        Me.lblPartialStart.Name = "lblPartialStart"
        Me.lblPartialStart.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPartialStart.RefreshWindow = Nothing
        Me.lblPartialStart.Size = New System.Drawing.Size(85, 20)
        Me.lblPartialStart.StopChangeEvent = True
        Me.lblPartialStart.TabIndex = 47
        Me.lblPartialStart.Text = "開始ライン ："
        Me.lblPartialStart.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPartialStart.TextIdent = ""
        Me.lblPartialStart.TransparentBackground = True
        Me.lblPartialStart.UnitNo = -1
        '
        'limsldPartial
        '
        Me.limsldPartial.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limsldPartial.BackColor = System.Drawing.SystemColors.Window
        Me.limsldPartial.DataIdent = ""
        Me.limsldPartial.DataIdentLow = ""
        Me.limsldPartial.DataIdentUpp = ""
        Me.limsldPartial.DataType = FZ_CustomControl.DATATYPE.None
        Me.limsldPartial.DecimalDigits = 0
        Me.limsldPartial.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limsldPartial.Interval = 100
        Me.limsldPartial.LargeChange = CType(10, Double)
        Me.limsldPartial.Location = New System.Drawing.Point(100, 27)
        Me.limsldPartial.LowValue = CType(0, Double)
        Me.limsldPartial.MaxValue = CType(479, Double)
        Me.limsldPartial.MinValue = CType(0, Double)
        Me.limsldPartial.Name = "limsldPartial"
        Me.limsldPartial.PushMargin = 500
        Me.limsldPartial.RefreshWindow = Nothing
        Me.limsldPartial.Size = New System.Drawing.Size(221, 80)
        Me.limsldPartial.SliderPosReverse = True
        Me.limsldPartial.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limsldPartial.SmallChange = CType(2, Double)
        Me.limsldPartial.StopChangeEvent = True
        Me.limsldPartial.TabIndex = 46
        Me.limsldPartial.TextIdent = ""
        Me.limsldPartial.TickFrequency = CType(25, Double)
        Me.limsldPartial.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.limsldPartial.TransparentBackground = True
        Me.limsldPartial.UnitNo = -1
        Me.limsldPartial.UppValue = CType(479, Double)
        '
        'grpStrobeSetting
        '
        Me.grpStrobeSetting.Controls.Add(Me.rdoPulseMinus)
        Me.grpStrobeSetting.Controls.Add(Me.rdoPulsePlus)
        Me.grpStrobeSetting.Controls.Add(Me.lblPulseWidthUnit)
        Me.grpStrobeSetting.Controls.Add(Me.lblPulseWidthValue)
        Me.grpStrobeSetting.Controls.Add(Me.lblStepDelayUnit)
        Me.grpStrobeSetting.Controls.Add(Me.lblStepDelayValue)
        Me.grpStrobeSetting.Controls.Add(Me.lblPulseWidth)
        Me.grpStrobeSetting.Controls.Add(Me.numPulseWidth)
        Me.grpStrobeSetting.Controls.Add(Me.lblStepDelay)
        Me.grpStrobeSetting.Controls.Add(Me.numStepDelay)
        Me.grpStrobeSetting.Controls.Add(Me.lblPulsePolarity)
        Me.grpStrobeSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpStrobeSetting.FrameWidth = 2
        Me.grpStrobeSetting.Location = New System.Drawing.Point(0, 401)
        Me.grpStrobeSetting.Name = "grpStrobeSetting"
        Me.grpStrobeSetting.Size = New System.Drawing.Size(341, 178)
        Me.grpStrobeSetting.TextIdent = ""
        Me.grpStrobeSetting.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpStrobeSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpStrobeSetting.TitleText = "ストロボ設定"
        Me.grpStrobeSetting.TransparentBackground = True
        '
        'rdoPulseMinus
        '
        Me.rdoPulseMinus.Checked = True
        Me.rdoPulseMinus.DataIdent = "pulsePolarity0"
        Me.rdoPulseMinus.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoPulseMinus.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoPulseMinus.Location = New System.Drawing.Point(238, 140)
        Me.rdoPulseMinus.Name = "rdoPulseMinus"
        Me.rdoPulseMinus.RefreshWindow = Nothing
        Me.rdoPulseMinus.Size = New System.Drawing.Size(93, 18)
        Me.rdoPulseMinus.TabIndex = 29
        Me.rdoPulseMinus.TabStop = False
        Me.rdoPulseMinus.Text = "負極性"
        Me.rdoPulseMinus.TextIdent = ""
        Me.rdoPulseMinus.TransparentBackground = True
        Me.rdoPulseMinus.UnitNo = -1
        Me.rdoPulseMinus.Value = CType(0, Short)
        '
        'rdoPulsePlus
        '
        Me.rdoPulsePlus.Checked = True
        Me.rdoPulsePlus.DataIdent = "pulsePolarity0"
        Me.rdoPulsePlus.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoPulsePlus.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoPulsePlus.Location = New System.Drawing.Point(142, 140)
        Me.rdoPulsePlus.Name = "rdoPulsePlus"
        Me.rdoPulsePlus.RefreshWindow = Nothing
        Me.rdoPulsePlus.Size = New System.Drawing.Size(90, 18)
        Me.rdoPulsePlus.TabIndex = 28
        Me.rdoPulsePlus.TabStop = False
        Me.rdoPulsePlus.Text = "正極性"
        Me.rdoPulsePlus.TextIdent = ""
        Me.rdoPulsePlus.TransparentBackground = True
        Me.rdoPulsePlus.UnitNo = -1
        Me.rdoPulsePlus.Value = CType(1, Short)
        '
        'lblPulseWidthUnit
        '
        Me.lblPulseWidthUnit.DataIdent = ""
        Me.lblPulseWidthUnit.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPulseWidthUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPulseWidthUnit.Location = New System.Drawing.Point(251, 82)
        Me.lblPulseWidthUnit.Name = "lblPulseWidthUnit"
        Me.lblPulseWidthUnit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPulseWidthUnit.RefreshWindow = Nothing
        Me.lblPulseWidthUnit.Size = New System.Drawing.Size(33, 13)
        Me.lblPulseWidthUnit.StopChangeEvent = True
        Me.lblPulseWidthUnit.TabIndex = 27
        Me.lblPulseWidthUnit.Text = "μs"
        Me.lblPulseWidthUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPulseWidthUnit.TextIdent = ""
        Me.lblPulseWidthUnit.TransparentBackground = True
        Me.lblPulseWidthUnit.UnitNo = -1
        '
        'lblPulseWidthValue
        '
        Me.lblPulseWidthValue.DataIdent = ""
        Me.lblPulseWidthValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPulseWidthValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPulseWidthValue.Location = New System.Drawing.Point(206, 82)
        Me.lblPulseWidthValue.Name = "lblPulseWidthValue"
        Me.lblPulseWidthValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPulseWidthValue.RefreshWindow = Nothing
        Me.lblPulseWidthValue.Size = New System.Drawing.Size(43, 16)
        Me.lblPulseWidthValue.StopChangeEvent = True
        Me.lblPulseWidthValue.TabIndex = 26
        Me.lblPulseWidthValue.Text = "10000"
        Me.lblPulseWidthValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPulseWidthValue.TextIdent = ""
        Me.lblPulseWidthValue.TransparentBackground = True
        Me.lblPulseWidthValue.UnitNo = -1
        '
        'lblStepDelayUnit
        '
        Me.lblStepDelayUnit.DataIdent = ""
        Me.lblStepDelayUnit.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStepDelayUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStepDelayUnit.Location = New System.Drawing.Point(251, 27)
        Me.lblStepDelayUnit.Name = "lblStepDelayUnit"
        Me.lblStepDelayUnit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStepDelayUnit.RefreshWindow = Nothing
        Me.lblStepDelayUnit.Size = New System.Drawing.Size(33, 13)
        Me.lblStepDelayUnit.StopChangeEvent = True
        Me.lblStepDelayUnit.TabIndex = 23
        Me.lblStepDelayUnit.Text = "μs"
        Me.lblStepDelayUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStepDelayUnit.TextIdent = ""
        Me.lblStepDelayUnit.TransparentBackground = True
        Me.lblStepDelayUnit.UnitNo = -1
        '
        'lblStepDelayValue
        '
        Me.lblStepDelayValue.DataIdent = ""
        Me.lblStepDelayValue.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStepDelayValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStepDelayValue.Location = New System.Drawing.Point(206, 27)
        Me.lblStepDelayValue.Name = "lblStepDelayValue"
        Me.lblStepDelayValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStepDelayValue.RefreshWindow = Nothing
        Me.lblStepDelayValue.Size = New System.Drawing.Size(43, 16)
        Me.lblStepDelayValue.StopChangeEvent = True
        Me.lblStepDelayValue.TabIndex = 22
        Me.lblStepDelayValue.Text = "10000"
        Me.lblStepDelayValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblStepDelayValue.TextIdent = ""
        Me.lblStepDelayValue.TransparentBackground = True
        Me.lblStepDelayValue.UnitNo = -1
        '
        'lblPulseWidth
        '
        Me.lblPulseWidth.DataIdent = ""
        Me.lblPulseWidth.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPulseWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPulseWidth.Location = New System.Drawing.Point(9, 82)
        Me.lblPulseWidth.Name = "lblPulseWidth"
        Me.lblPulseWidth.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPulseWidth.RefreshWindow = Nothing
        Me.lblPulseWidth.Size = New System.Drawing.Size(126, 18)
        Me.lblPulseWidth.StopChangeEvent = True
        Me.lblPulseWidth.TabIndex = 19
        Me.lblPulseWidth.Text = "STGOUTパルス幅："
        Me.lblPulseWidth.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPulseWidth.TextIdent = ""
        Me.lblPulseWidth.TransparentBackground = True
        Me.lblPulseWidth.UnitNo = -1
        '
        'numPulseWidth
        '
        Me.numPulseWidth.BackColor = System.Drawing.SystemColors.Window
        Me.numPulseWidth.DataIdent = "pulseWidth0"
        Me.numPulseWidth.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numPulseWidth.DecimalDigits = 0
        Me.numPulseWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numPulseWidth.Location = New System.Drawing.Point(239, 101)
        Me.numPulseWidth.MaxValue = 63
        Me.numPulseWidth.Measurement = 1
        Me.numPulseWidth.MinValue = 1
        Me.numPulseWidth.Name = "numPulseWidth"
        Me.numPulseWidth.RefreshWindow = Nothing
        Me.numPulseWidth.Size = New System.Drawing.Size(82, 20)
        Me.numPulseWidth.StopChangeEvent = True
        Me.numPulseWidth.TabIndex = 10
        Me.numPulseWidth.TextIdent = ""
        Me.numPulseWidth.TransparentBackground = False
        Me.numPulseWidth.UnitNo = -1
        Me.numPulseWidth.Value = CType(1, Double)
        '
        'lblStepDelay
        '
        Me.lblStepDelay.DataIdent = ""
        Me.lblStepDelay.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStepDelay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStepDelay.Location = New System.Drawing.Point(9, 27)
        Me.lblStepDelay.Name = "lblStepDelay"
        Me.lblStepDelay.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStepDelay.RefreshWindow = Nothing
        Me.lblStepDelay.Size = New System.Drawing.Size(183, 20)
        Me.lblStepDelay.StopChangeEvent = True
        Me.lblStepDelay.TabIndex = 17
        Me.lblStepDelay.Text = "STEP - STGOUT間ディレイ："
        Me.lblStepDelay.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStepDelay.TextIdent = ""
        Me.lblStepDelay.TransparentBackground = True
        Me.lblStepDelay.UnitNo = -1
        '
        'numStepDelay
        '
        Me.numStepDelay.BackColor = System.Drawing.SystemColors.Window
        Me.numStepDelay.DataIdent = "strobeDelay0"
        Me.numStepDelay.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numStepDelay.DecimalDigits = 0
        Me.numStepDelay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numStepDelay.Location = New System.Drawing.Point(239, 46)
        Me.numStepDelay.MaxValue = 511
        Me.numStepDelay.Measurement = 0
        Me.numStepDelay.MinValue = 0
        Me.numStepDelay.Name = "numStepDelay"
        Me.numStepDelay.RefreshWindow = Nothing
        Me.numStepDelay.Size = New System.Drawing.Size(82, 20)
        Me.numStepDelay.StopChangeEvent = True
        Me.numStepDelay.TabIndex = 9
        Me.numStepDelay.TextIdent = ""
        Me.numStepDelay.TransparentBackground = False
        Me.numStepDelay.UnitNo = -1
        Me.numStepDelay.Value = CType(0, Double)
        '
        'lblPulsePolarity
        '
        Me.lblPulsePolarity.DataIdent = ""
        Me.lblPulsePolarity.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPulsePolarity.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPulsePolarity.Location = New System.Drawing.Point(9, 141)
        Me.lblPulsePolarity.Name = "lblPulsePolarity"
        Me.lblPulsePolarity.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPulsePolarity.RefreshWindow = Nothing
        Me.lblPulsePolarity.Size = New System.Drawing.Size(126, 18)
        Me.lblPulsePolarity.StopChangeEvent = True
        Me.lblPulsePolarity.TabIndex = 5
        Me.lblPulsePolarity.Text = "STGOUTパルス極性："
        Me.lblPulsePolarity.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPulsePolarity.TextIdent = ""
        Me.lblPulsePolarity.TransparentBackground = True
        Me.lblPulsePolarity.UnitNo = -1
        '
        'CameraSettingControlDigital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.grpStrobeSetting)
        Me.Controls.Add(Me.grpPartial)
        Me.Controls.Add(Me.grpFrameField)
        Me.Controls.Add(Me.grpCameraSetting)
        Me.Name = "CameraSettingControlDigital"
        Me.Size = New System.Drawing.Size(341, 582)
        Me.grpCameraSetting.ResumeLayout(False)
        Me.grpFrameField.ResumeLayout(False)
        Me.grpPartial.ResumeLayout(False)
        Me.grpStrobeSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpCameraSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents lblCameraGainTitle As FZ_CustomControl.LabelEx
    Friend WithEvents cmbShutterSpeedNormal As FZ_CustomControl.ComboBoxEx
    Friend WithEvents rdoDirect As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoNormal As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblDirectSub As FZ_CustomControl.LabelEx
    Friend WithEvents lblDirectUnit2 As FZ_CustomControl.LabelEx
    Friend WithEvents numShutterSpeedDirect As FZ_CustomControl.NumericBox
    Friend WithEvents lblNormalUnit2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblShutterSpeedTitle As FZ_CustomControl.LabelEx
    Friend WithEvents sldCameraGain As FZ_CustomControl.SliderSet
    Friend WithEvents grpFrameField As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoField As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoFrame As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpPartial As FZ_CustomControl.GroupPanel
    Friend WithEvents lblPartialEnd As FZ_CustomControl.LabelEx
    Friend WithEvents lblPartialStart As FZ_CustomControl.LabelEx
    Friend WithEvents limsldPartial As FZ_CustomControl.LimitSlider
    Friend WithEvents grpStrobeSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoPulseMinus As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoPulsePlus As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblPulseWidthUnit As FZ_CustomControl.LabelEx
    Friend WithEvents lblPulseWidthValue As FZ_CustomControl.LabelEx
    Friend WithEvents lblStepDelayUnit As FZ_CustomControl.LabelEx
    Friend WithEvents lblStepDelayValue As FZ_CustomControl.LabelEx
    Friend WithEvents lblPulseWidth As FZ_CustomControl.LabelEx
    Friend WithEvents numPulseWidth As FZ_CustomControl.NumericBox
    Friend WithEvents lblStepDelay As FZ_CustomControl.LabelEx
    Friend WithEvents numStepDelay As FZ_CustomControl.NumericBox
    Friend WithEvents lblPulsePolarity As FZ_CustomControl.LabelEx

End Class
