<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CameraSettingControlIEEE1394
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
        Me.numShutterSpeedDirect = New FZ_CustomControl.NumericBox
        Me.numCameraGain = New FZ_CustomControl.NumericBox
        Me.lblCameraGainTitle = New FZ_CustomControl.LabelEx
        Me.lblShutterSpeedTitle = New FZ_CustomControl.LabelEx
        Me.grpWhiteBalance = New FZ_CustomControl.GroupPanel
        Me.numBlue = New FZ_CustomControl.NumericBox
        Me.LabelEx1 = New FZ_CustomControl.LabelEx
        Me.numRed = New FZ_CustomControl.NumericBox
        Me.LabelEx4 = New FZ_CustomControl.LabelEx
        Me.grpStrobeSetting = New FZ_CustomControl.GroupPanel
        Me.rdoPulseMinus = New FZ_CustomControl.RadioButtonEx
        Me.rdoPulsePlus = New FZ_CustomControl.RadioButtonEx
        Me.lblPulseWidth = New FZ_CustomControl.LabelEx
        Me.numPulseWidth = New FZ_CustomControl.NumericBox
        Me.lblStepDelay = New FZ_CustomControl.LabelEx
        Me.numStepDelay = New FZ_CustomControl.NumericBox
        Me.lblPulsePolarity = New FZ_CustomControl.LabelEx
        Me.grpCameraSetting.SuspendLayout()
        Me.grpWhiteBalance.SuspendLayout()
        Me.grpStrobeSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCameraSetting
        '
        Me.grpCameraSetting.Controls.Add(Me.numShutterSpeedDirect)
        Me.grpCameraSetting.Controls.Add(Me.numCameraGain)
        Me.grpCameraSetting.Controls.Add(Me.lblCameraGainTitle)
        Me.grpCameraSetting.Controls.Add(Me.lblShutterSpeedTitle)
        Me.grpCameraSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCameraSetting.FrameWidth = 2
        Me.grpCameraSetting.Location = New System.Drawing.Point(0, 0)
        Me.grpCameraSetting.Name = "grpCameraSetting"
        Me.grpCameraSetting.Size = New System.Drawing.Size(339, 101)
        Me.grpCameraSetting.TextIdent = ""
        Me.grpCameraSetting.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpCameraSetting.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpCameraSetting.TitleText = "カメラ条件設定"
        Me.grpCameraSetting.TransparentBackground = True
        '
        'numShutterSpeedDirect
        '
        Me.numShutterSpeedDirect.BackColor = System.Drawing.SystemColors.Window
        Me.numShutterSpeedDirect.DataIdent = ""
        Me.numShutterSpeedDirect.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numShutterSpeedDirect.DecimalDigits = 0
        Me.numShutterSpeedDirect.Location = New System.Drawing.Point(210, 26)
        Me.numShutterSpeedDirect.MaxValue = 99999.0R
        Me.numShutterSpeedDirect.Measurement = 0.0R
        Me.numShutterSpeedDirect.MinValue = 0.0R
        Me.numShutterSpeedDirect.Name = "numShutterSpeedDirect"
        Me.numShutterSpeedDirect.RefreshWindow = Nothing
        Me.numShutterSpeedDirect.Size = New System.Drawing.Size(110, 20)
        Me.numShutterSpeedDirect.StopChangeEvent = True
        Me.numShutterSpeedDirect.TabIndex = 17
        Me.numShutterSpeedDirect.TextIdent = ""
        Me.numShutterSpeedDirect.TransparentBackground = False
        Me.numShutterSpeedDirect.UnitNo = -1
        Me.numShutterSpeedDirect.Value = 0.0R
        '
        'numCameraGain
        '
        Me.numCameraGain.BackColor = System.Drawing.SystemColors.Window
        Me.numCameraGain.DataIdent = ""
        Me.numCameraGain.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numCameraGain.DecimalDigits = 0
        Me.numCameraGain.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numCameraGain.Location = New System.Drawing.Point(210, 60)
        Me.numCameraGain.MaxValue = 9999.0R
        Me.numCameraGain.Measurement = 0.0R
        Me.numCameraGain.MinValue = 0.0R
        Me.numCameraGain.Name = "numCameraGain"
        Me.numCameraGain.RefreshWindow = Nothing
        Me.numCameraGain.Size = New System.Drawing.Size(110, 20)
        Me.numCameraGain.StopChangeEvent = True
        Me.numCameraGain.TabIndex = 16
        Me.numCameraGain.TextIdent = ""
        Me.numCameraGain.TransparentBackground = False
        Me.numCameraGain.UnitNo = -1
        Me.numCameraGain.Value = 0.0R
        '
        'lblCameraGainTitle
        '
        Me.lblCameraGainTitle.DataIdent = ""
        Me.lblCameraGainTitle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCameraGainTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCameraGainTitle.Location = New System.Drawing.Point(9, 60)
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
        'grpWhiteBalance
        '
        Me.grpWhiteBalance.Controls.Add(Me.numBlue)
        Me.grpWhiteBalance.Controls.Add(Me.LabelEx1)
        Me.grpWhiteBalance.Controls.Add(Me.numRed)
        Me.grpWhiteBalance.Controls.Add(Me.LabelEx4)
        Me.grpWhiteBalance.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpWhiteBalance.FrameWidth = 2
        Me.grpWhiteBalance.Location = New System.Drawing.Point(1, 107)
        Me.grpWhiteBalance.Name = "grpWhiteBalance"
        Me.grpWhiteBalance.Size = New System.Drawing.Size(339, 99)
        Me.grpWhiteBalance.TextIdent = ""
        Me.grpWhiteBalance.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpWhiteBalance.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpWhiteBalance.TitleText = "ホワイトバランス設定"
        Me.grpWhiteBalance.TransparentBackground = True
        '
        'numBlue
        '
        Me.numBlue.BackColor = System.Drawing.SystemColors.Window
        Me.numBlue.DataIdent = ""
        Me.numBlue.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numBlue.DecimalDigits = 0
        Me.numBlue.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numBlue.Location = New System.Drawing.Point(209, 64)
        Me.numBlue.MaxValue = 9999.0R
        Me.numBlue.Measurement = 0.0R
        Me.numBlue.MinValue = 0.0R
        Me.numBlue.Name = "numBlue"
        Me.numBlue.RefreshWindow = Nothing
        Me.numBlue.Size = New System.Drawing.Size(110, 20)
        Me.numBlue.StopChangeEvent = True
        Me.numBlue.TabIndex = 16
        Me.numBlue.TextIdent = ""
        Me.numBlue.TransparentBackground = False
        Me.numBlue.UnitNo = -1
        Me.numBlue.Value = 0.0R
        '
        'LabelEx1
        '
        Me.LabelEx1.DataIdent = ""
        Me.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx1.Location = New System.Drawing.Point(9, 64)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx1.RefreshWindow = Nothing
        Me.LabelEx1.Size = New System.Drawing.Size(183, 25)
        Me.LabelEx1.StopChangeEvent = True
        Me.LabelEx1.TabIndex = 15
        Me.LabelEx1.Text = "B："
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx1.TextIdent = ""
        Me.LabelEx1.TransparentBackground = True
        Me.LabelEx1.UnitNo = -1
        '
        'numRed
        '
        Me.numRed.BackColor = System.Drawing.SystemColors.Window
        Me.numRed.DataIdent = ""
        Me.numRed.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numRed.DecimalDigits = 0
        Me.numRed.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numRed.Location = New System.Drawing.Point(209, 28)
        Me.numRed.MaxValue = 9999.0R
        Me.numRed.Measurement = 0.0R
        Me.numRed.MinValue = 0.0R
        Me.numRed.Name = "numRed"
        Me.numRed.RefreshWindow = Nothing
        Me.numRed.Size = New System.Drawing.Size(110, 20)
        Me.numRed.StopChangeEvent = True
        Me.numRed.TabIndex = 7
        Me.numRed.TextIdent = ""
        Me.numRed.TransparentBackground = False
        Me.numRed.UnitNo = -1
        Me.numRed.Value = 0.0R
        '
        'LabelEx4
        '
        Me.LabelEx4.DataIdent = ""
        Me.LabelEx4.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 28)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx4.RefreshWindow = Nothing
        Me.LabelEx4.Size = New System.Drawing.Size(135, 20)
        Me.LabelEx4.StopChangeEvent = True
        Me.LabelEx4.TabIndex = 0
        Me.LabelEx4.Text = "R："
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx4.TextIdent = ""
        Me.LabelEx4.TransparentBackground = True
        Me.LabelEx4.UnitNo = -1
        '
        'grpStrobeSetting
        '
        Me.grpStrobeSetting.Controls.Add(Me.rdoPulseMinus)
        Me.grpStrobeSetting.Controls.Add(Me.rdoPulsePlus)
        Me.grpStrobeSetting.Controls.Add(Me.lblPulseWidth)
        Me.grpStrobeSetting.Controls.Add(Me.numPulseWidth)
        Me.grpStrobeSetting.Controls.Add(Me.lblStepDelay)
        Me.grpStrobeSetting.Controls.Add(Me.numStepDelay)
        Me.grpStrobeSetting.Controls.Add(Me.lblPulsePolarity)
        Me.grpStrobeSetting.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpStrobeSetting.FrameWidth = 2
        Me.grpStrobeSetting.Location = New System.Drawing.Point(0, 212)
        Me.grpStrobeSetting.Name = "grpStrobeSetting"
        Me.grpStrobeSetting.Size = New System.Drawing.Size(341, 129)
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
        Me.rdoPulseMinus.Location = New System.Drawing.Point(250, 94)
        Me.rdoPulseMinus.Name = "rdoPulseMinus"
        Me.rdoPulseMinus.RefreshWindow = Nothing
        Me.rdoPulseMinus.Size = New System.Drawing.Size(80, 18)
        Me.rdoPulseMinus.TabIndex = 29
        Me.rdoPulseMinus.TabStop = False
        Me.rdoPulseMinus.Text = "負極性"
        Me.rdoPulseMinus.TextIdent = ""
        Me.rdoPulseMinus.TransparentBackground = True
        Me.rdoPulseMinus.UnitNo = -1
        Me.rdoPulseMinus.Value = 0
        '
        'rdoPulsePlus
        '
        Me.rdoPulsePlus.Checked = True
        Me.rdoPulsePlus.DataIdent = "pulsePolarity0"
        Me.rdoPulsePlus.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoPulsePlus.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoPulsePlus.Location = New System.Drawing.Point(160, 95)
        Me.rdoPulsePlus.Name = "rdoPulsePlus"
        Me.rdoPulsePlus.RefreshWindow = Nothing
        Me.rdoPulsePlus.Size = New System.Drawing.Size(80, 18)
        Me.rdoPulsePlus.TabIndex = 28
        Me.rdoPulsePlus.TabStop = False
        Me.rdoPulsePlus.Text = "正極性"
        Me.rdoPulsePlus.TextIdent = ""
        Me.rdoPulsePlus.TransparentBackground = True
        Me.rdoPulsePlus.UnitNo = -1
        Me.rdoPulsePlus.Value = 1
        '
        'lblPulseWidth
        '
        Me.lblPulseWidth.DataIdent = ""
        Me.lblPulseWidth.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPulseWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPulseWidth.Location = New System.Drawing.Point(10, 61)
        Me.lblPulseWidth.Name = "lblPulseWidth"
        Me.lblPulseWidth.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPulseWidth.RefreshWindow = Nothing
        Me.lblPulseWidth.Size = New System.Drawing.Size(222, 18)
        Me.lblPulseWidth.StopChangeEvent = True
        Me.lblPulseWidth.TabIndex = 19
        Me.lblPulseWidth.Text = "ストロボパルス幅："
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
        Me.numPulseWidth.Location = New System.Drawing.Point(238, 61)
        Me.numPulseWidth.MaxValue = 9999.0R
        Me.numPulseWidth.Measurement = 0.0R
        Me.numPulseWidth.MinValue = 0.0R
        Me.numPulseWidth.Name = "numPulseWidth"
        Me.numPulseWidth.RefreshWindow = Nothing
        Me.numPulseWidth.Size = New System.Drawing.Size(82, 20)
        Me.numPulseWidth.StopChangeEvent = True
        Me.numPulseWidth.TabIndex = 10
        Me.numPulseWidth.TextIdent = ""
        Me.numPulseWidth.TransparentBackground = False
        Me.numPulseWidth.UnitNo = -1
        Me.numPulseWidth.Value = 0.0R
        '
        'lblStepDelay
        '
        Me.lblStepDelay.DataIdent = ""
        Me.lblStepDelay.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStepDelay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStepDelay.Location = New System.Drawing.Point(9, 26)
        Me.lblStepDelay.Name = "lblStepDelay"
        Me.lblStepDelay.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStepDelay.RefreshWindow = Nothing
        Me.lblStepDelay.Size = New System.Drawing.Size(224, 20)
        Me.lblStepDelay.StopChangeEvent = True
        Me.lblStepDelay.TabIndex = 17
        Me.lblStepDelay.Text = "トリガ - ストロボ間ディレイ："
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
        Me.numStepDelay.Location = New System.Drawing.Point(239, 26)
        Me.numStepDelay.MaxValue = 9999.0R
        Me.numStepDelay.Measurement = 0.0R
        Me.numStepDelay.MinValue = 0.0R
        Me.numStepDelay.Name = "numStepDelay"
        Me.numStepDelay.RefreshWindow = Nothing
        Me.numStepDelay.Size = New System.Drawing.Size(82, 20)
        Me.numStepDelay.StopChangeEvent = True
        Me.numStepDelay.TabIndex = 9
        Me.numStepDelay.TextIdent = ""
        Me.numStepDelay.TransparentBackground = False
        Me.numStepDelay.UnitNo = -1
        Me.numStepDelay.Value = 0.0R
        '
        'lblPulsePolarity
        '
        Me.lblPulsePolarity.DataIdent = ""
        Me.lblPulsePolarity.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblPulsePolarity.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPulsePolarity.Location = New System.Drawing.Point(10, 96)
        Me.lblPulsePolarity.Name = "lblPulsePolarity"
        Me.lblPulsePolarity.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPulsePolarity.RefreshWindow = Nothing
        Me.lblPulsePolarity.Size = New System.Drawing.Size(144, 18)
        Me.lblPulsePolarity.StopChangeEvent = True
        Me.lblPulsePolarity.TabIndex = 5
        Me.lblPulsePolarity.Text = "ストロボパルス極性："
        Me.lblPulsePolarity.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPulsePolarity.TextIdent = ""
        Me.lblPulsePolarity.TransparentBackground = True
        Me.lblPulsePolarity.UnitNo = -1
        '
        'CameraSettingControlIEEE1394
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.grpStrobeSetting)
        Me.Controls.Add(Me.grpWhiteBalance)
        Me.Controls.Add(Me.grpCameraSetting)
        Me.Name = "CameraSettingControlIEEE1394"
        Me.Size = New System.Drawing.Size(343, 344)
        Me.grpCameraSetting.ResumeLayout(False)
        Me.grpWhiteBalance.ResumeLayout(False)
        Me.grpStrobeSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpCameraSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents lblCameraGainTitle As FZ_CustomControl.LabelEx
    Friend WithEvents lblShutterSpeedTitle As FZ_CustomControl.LabelEx
    Friend WithEvents numCameraGain As FZ_CustomControl.NumericBox
    Friend WithEvents grpWhiteBalance As FZ_CustomControl.GroupPanel
    Friend WithEvents numBlue As FZ_CustomControl.NumericBox
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents numRed As FZ_CustomControl.NumericBox
    Friend WithEvents LabelEx4 As FZ_CustomControl.LabelEx
    Friend WithEvents numShutterSpeedDirect As FZ_CustomControl.NumericBox
    Friend WithEvents grpStrobeSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoPulseMinus As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoPulsePlus As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblPulseWidth As FZ_CustomControl.LabelEx
    Friend WithEvents numPulseWidth As FZ_CustomControl.NumericBox
    Friend WithEvents lblStepDelay As FZ_CustomControl.LabelEx
    Friend WithEvents numStepDelay As FZ_CustomControl.NumericBox
    Friend WithEvents lblPulsePolarity As FZ_CustomControl.LabelEx

End Class
