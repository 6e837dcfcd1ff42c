Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " Windows フォーム デザイナで生成されたコード "

    '"InitializeComponent" の部分分割を行いました
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'btnSizeDown
        '
        Me.btnSizeDown.TextIdent = ""
        Me.btnSizeDown.TransparentBackground = False
        Me.btnSizeDown.UnitNo = -1
        '
        'btnMoveDown
        '
        Me.btnMoveDown.BorderColor = System.Drawing.Color.Empty
        Me.btnMoveDown.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMoveDown.DataIdent = ""
        Me.btnMoveDown.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMoveDown.DropDownMenu = Nothing
        Me.btnMoveDown.Icon = Nothing
        Me.btnMoveDown.IconDisabled = Nothing
        Me.btnMoveDown.ImageDisabled = Nothing
        Me.btnMoveDown.ImageEnabledOFF = Nothing
        Me.btnMoveDown.ImageEnabledON = Nothing
        Me.btnMoveDown.Location = New System.Drawing.Point(106, 238)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.RefreshWindow = Nothing
        Me.btnMoveDown.Size = New System.Drawing.Size(30, 30)
        Me.btnMoveDown.StopChangeEvent = True
        Me.btnMoveDown.TabIndex = 4
        Me.btnMoveDown.Text = "↓"
        Me.btnMoveDown.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMoveDown.TextIdent = ""
        Me.btnMoveDown.TransparentBackground = False
        Me.btnMoveDown.UnitNo = -1
        '
        'numButton
        '
        Me.numButton.BackColor = System.Drawing.SystemColors.Window
        Me.numButton.DataIdent = "unitVertical"
        Me.numButton.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numButton.DecimalDigits = 4
        Me.numButton.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numButton.Location = New System.Drawing.Point(189, 275)
        Me.numButton.MaxValue = 1000000
        Me.numButton.Measurement = 1
        Me.numButton.MinValue = 1
        Me.numButton.Name = "numButton"
        Me.numButton.RefreshWindow = Nothing
        Me.numButton.Size = New System.Drawing.Size(138, 20)
        Me.numButton.StopChangeEvent = True
        Me.numButton.TabIndex = 7
        Me.numButton.TextIdent = ""
        Me.numButton.TransparentBackground = False
        Me.numButton.UnitNo = -1
        Me.numButton.Value = 1
        '
        'lblMoveVolume
        '
        Me.lblMoveVolume.DataIdent = ""
        Me.lblMoveVolume.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMoveVolume.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMoveVolume.Location = New System.Drawing.Point(44, 276)
        Me.lblMoveVolume.Name = "lblMoveVolume"
        Me.lblMoveVolume.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMoveVolume.RefreshWindow = Nothing
        Me.lblMoveVolume.Size = New System.Drawing.Size(139, 20)
        Me.lblMoveVolume.StopChangeEvent = True
        Me.lblMoveVolume.TabIndex = 15
        Me.lblMoveVolume.Text = "上下ボタン変化量："
        Me.lblMoveVolume.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMoveVolume.TextIdent = "Unit"
        Me.lblMoveVolume.TransparentBackground = True
        Me.lblMoveVolume.UnitNo = -1
        '
        'lblZoom
        '
        Me.lblZoom.DataIdent = ""
        Me.lblZoom.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblZoom.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblZoom.Location = New System.Drawing.Point(185, 232)
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblZoom.RefreshWindow = Nothing
        Me.lblZoom.Size = New System.Drawing.Size(65, 20)
        Me.lblZoom.StopChangeEvent = True
        Me.lblZoom.TabIndex = 10
        Me.lblZoom.Text = "拡大縮小："
        Me.lblZoom.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblZoom.TextIdent = "Zoom"
        Me.lblZoom.TransparentBackground = True
        Me.lblZoom.UnitNo = -1
        '
        'lblMove
        '
        Me.lblMove.DataIdent = ""
        Me.lblMove.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMove.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMove.Location = New System.Drawing.Point(49, 232)
        Me.lblMove.Name = "lblMove"
        Me.lblMove.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMove.RefreshWindow = Nothing
        Me.lblMove.Size = New System.Drawing.Size(51, 20)
        Me.lblMove.StopChangeEvent = True
        Me.lblMove.TabIndex = 9
        Me.lblMove.Text = "移動："
        Me.lblMove.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMove.TextIdent = "Move"
        Me.lblMove.TransparentBackground = True
        Me.lblMove.UnitNo = -1
        '
        'trkAreaMin
        '
        Me.trkAreaMin.LargeChange = 1
        Me.trkAreaMin.Location = New System.Drawing.Point(82, 150)
        Me.trkAreaMin.Maximum = 100
        Me.trkAreaMin.Name = "trkAreaMin"
        Me.trkAreaMin.Size = New System.Drawing.Size(218, 45)
        Me.trkAreaMin.TabIndex = 2
        Me.trkAreaMin.TickFrequency = 10
        '
        'grpDispCount
        '
        Me.grpDispCount.Controls.Add(Me.cmbDisplayCount)
        Me.grpDispCount.Controls.Add(Me.lblDispCount)
        Me.grpDispCount.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispCount.FrameWidth = 2
        Me.grpDispCount.Location = New System.Drawing.Point(13, 368)
        Me.grpDispCount.Name = "grpDispCount"
        Me.grpDispCount.Size = New System.Drawing.Size(341, 66)
        Me.grpDispCount.TextIdent = "DispNumSetting"
        Me.grpDispCount.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDispCount.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispCount.TitleText = "横方向"
        Me.grpDispCount.TransparentBackground = False
        '
        'cmbDisplayCount
        '
        Me.cmbDisplayCount.DataIdent = "horizontal"
        Me.cmbDisplayCount.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbDisplayCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbDisplayCount.Items.Add("##Latest200")
        Me.cmbDisplayCount.Items.Add("##Latest1000")
        Me.cmbDisplayCount.Items.Add("##Latest5000")
        Me.cmbDisplayCount.Items.Add("##Latest10000")
        Me.cmbDisplayCount.Items.Add("##Latest50000")
        Me.cmbDisplayCount.Items.Add("##Latest100000")
        Me.cmbDisplayCount.Location = New System.Drawing.Point(191, 25)
        Me.cmbDisplayCount.Name = "cmbDisplayCount"
        Me.cmbDisplayCount.RefreshWindow = Me.imgMain
        Me.cmbDisplayCount.Size = New System.Drawing.Size(136, 20)
        Me.cmbDisplayCount.TabIndex = 12
        Me.cmbDisplayCount.UnitNo = -1
        '
        'lblDispCount
        '
        Me.lblDispCount.DataIdent = ""
        Me.lblDispCount.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDispCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDispCount.Location = New System.Drawing.Point(9, 29)
        Me.lblDispCount.Name = "lblDispCount"
        Me.lblDispCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDispCount.RefreshWindow = Nothing
        Me.lblDispCount.Size = New System.Drawing.Size(194, 20)
        Me.lblDispCount.StopChangeEvent = True
        Me.lblDispCount.TabIndex = 13
        Me.lblDispCount.Text = "Display number of cases :"
        Me.lblDispCount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDispCount.TextIdent = "DispNum"
        Me.lblDispCount.TransparentBackground = True
        Me.lblDispCount.UnitNo = -1
        '
        'lblWarningMes1
        '
        Me.lblWarningMes1.DataIdent = ""
        Me.lblWarningMes1.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWarningMes1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWarningMes1.Location = New System.Drawing.Point(28, 587)
        Me.lblWarningMes1.Name = "lblWarningMes1"
        Me.lblWarningMes1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWarningMes1.RefreshWindow = Nothing
        Me.lblWarningMes1.Size = New System.Drawing.Size(326, 20)
        Me.lblWarningMes1.StopChangeEvent = True
        Me.lblWarningMes1.TabIndex = 2
        Me.lblWarningMes1.Text = "2回以上計測してから実行してください"
        Me.lblWarningMes1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWarningMes1.TextIdent = "WarningMes"
        Me.lblWarningMes1.TransparentBackground = True
        Me.lblWarningMes1.UnitNo = -1
        Me.lblWarningMes1.Visible = False
        '
        'tabPage2
        '
        Me.tabPage2.Controls.Add(Me.lblWarningMes4)
        Me.tabPage2.Controls.Add(Me.lblWarningMes3)
        Me.tabPage2.Controls.Add(Me.lblWarningMes2)
        Me.tabPage2.Controls.Add(Me.grpWarningArea)
        Me.tabPage2.Controls.Add(Me.grpJudgeArea)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Size = New System.Drawing.Size(1016, 702)
        Me.tabPage2.Text = "判定条件"
        '
        'lblWarningMes4
        '
        Me.lblWarningMes4.DataIdent = ""
        Me.lblWarningMes4.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWarningMes4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWarningMes4.Location = New System.Drawing.Point(28, 635)
        Me.lblWarningMes4.Name = "lblWarningMes4"
        Me.lblWarningMes4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWarningMes4.RefreshWindow = Nothing
        Me.lblWarningMes4.Size = New System.Drawing.Size(326, 15)
        Me.lblWarningMes4.StopChangeEvent = True
        Me.lblWarningMes4.TabIndex = 7
        Me.lblWarningMes4.Text = "ように設定してください"
        Me.lblWarningMes4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWarningMes4.TextIdent = "WarningMes3"
        Me.lblWarningMes4.TransparentBackground = True
        Me.lblWarningMes4.UnitNo = -1
        Me.lblWarningMes4.Visible = False
        '
        'lblWarningMes3
        '
        Me.lblWarningMes3.DataIdent = ""
        Me.lblWarningMes3.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWarningMes3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWarningMes3.Location = New System.Drawing.Point(28, 617)
        Me.lblWarningMes3.Name = "lblWarningMes3"
        Me.lblWarningMes3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWarningMes3.RefreshWindow = Nothing
        Me.lblWarningMes3.Size = New System.Drawing.Size(326, 15)
        Me.lblWarningMes3.StopChangeEvent = True
        Me.lblWarningMes3.TabIndex = 6
        Me.lblWarningMes3.Text = "警告範囲は判定下限～判定上限の範囲に含まれる"
        Me.lblWarningMes3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWarningMes3.TextIdent = "WarningMes2"
        Me.lblWarningMes3.TransparentBackground = True
        Me.lblWarningMes3.UnitNo = -1
        Me.lblWarningMes3.Visible = False
        '
        'lblWarningMes2
        '
        Me.lblWarningMes2.DataIdent = ""
        Me.lblWarningMes2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWarningMes2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWarningMes2.Location = New System.Drawing.Point(28, 587)
        Me.lblWarningMes2.Name = "lblWarningMes2"
        Me.lblWarningMes2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWarningMes2.RefreshWindow = Nothing
        Me.lblWarningMes2.Size = New System.Drawing.Size(326, 15)
        Me.lblWarningMes2.StopChangeEvent = True
        Me.lblWarningMes2.TabIndex = 3
        Me.lblWarningMes2.Text = "2回以上計測してから実行してください"
        Me.lblWarningMes2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWarningMes2.TextIdent = "WarningMes"
        Me.lblWarningMes2.TransparentBackground = True
        Me.lblWarningMes2.UnitNo = -1
        Me.lblWarningMes2.Visible = False
        '
        'grpWarningArea
        '
        Me.grpWarningArea.Controls.Add(Me.chkDispMaxMin1)
        Me.grpWarningArea.Controls.Add(Me.picWarningEdge)
        Me.grpWarningArea.Controls.Add(Me.btnWarningAuto)
        Me.grpWarningArea.Controls.Add(Me.btnWarningDwnL)
        Me.grpWarningArea.Controls.Add(Me.btnWarningDwnR)
        Me.grpWarningArea.Controls.Add(Me.btnWarningUpL)
        Me.grpWarningArea.Controls.Add(Me.btnWarningUpR)
        Me.grpWarningArea.Controls.Add(Me.trkWarningMin)
        Me.grpWarningArea.Controls.Add(Me.numWarningMin)
        Me.grpWarningArea.Controls.Add(Me.trkWarningMax)
        Me.grpWarningArea.Controls.Add(Me.numWarningMax)
        Me.grpWarningArea.Controls.Add(Me.lblWarningMin)
        Me.grpWarningArea.Controls.Add(Me.lblWarningMax)
        Me.grpWarningArea.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpWarningArea.FrameWidth = 2
        Me.grpWarningArea.Location = New System.Drawing.Point(13, 15)
        Me.grpWarningArea.Name = "grpWarningArea"
        Me.grpWarningArea.Size = New System.Drawing.Size(341, 277)
        Me.grpWarningArea.TextIdent = "Warning"
        Me.grpWarningArea.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpWarningArea.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpWarningArea.TitleText = "警告範囲"
        Me.grpWarningArea.TransparentBackground = False
        '
        'chkDispMaxMin1
        '
        Me.chkDispMaxMin1.Checked = True
        Me.chkDispMaxMin1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDispMaxMin1.DataIdent = ""
        Me.chkDispMaxMin1.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkDispMaxMin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkDispMaxMin1.Location = New System.Drawing.Point(15, 242)
        Me.chkDispMaxMin1.Name = "chkDispMaxMin1"
        Me.chkDispMaxMin1.RefreshWindow = Nothing
        Me.chkDispMaxMin1.Size = New System.Drawing.Size(285, 18)
        Me.chkDispMaxMin1.TabIndex = 10
        Me.chkDispMaxMin1.Text = "表示範囲の最大値/最小値を参照する"
        Me.chkDispMaxMin1.TextIdent = "RefDispRange"
        Me.chkDispMaxMin1.UnitNo = -1
        Me.chkDispMaxMin1.ValueOff = 0
        Me.chkDispMaxMin1.ValueOn = 1
        '
        'picWarningEdge
        '
        Me.picWarningEdge.BackColor = System.Drawing.Color.Blue
        Me.picWarningEdge.Location = New System.Drawing.Point(106, 219)
        Me.picWarningEdge.Name = "picWarningEdge"
        Me.picWarningEdge.Size = New System.Drawing.Size(70, 4)
        '
        'btnWarningAuto
        '
        Me.btnWarningAuto.BorderColor = System.Drawing.Color.Empty
        Me.btnWarningAuto.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnWarningAuto.DataIdent = ""
        Me.btnWarningAuto.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnWarningAuto.DropDownMenu = Nothing
        Me.btnWarningAuto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnWarningAuto.Icon = Nothing
        Me.btnWarningAuto.IconDisabled = Nothing
        Me.btnWarningAuto.ImageDisabled = Nothing
        Me.btnWarningAuto.ImageEnabledOFF = Nothing
        Me.btnWarningAuto.ImageEnabledON = Nothing
        Me.btnWarningAuto.Location = New System.Drawing.Point(213, 207)
        Me.btnWarningAuto.Name = "btnWarningAuto"
        Me.btnWarningAuto.RefreshWindow = Nothing
        Me.btnWarningAuto.Size = New System.Drawing.Size(114, 25)
        Me.btnWarningAuto.StopChangeEvent = True
        Me.btnWarningAuto.TabIndex = 30
        Me.btnWarningAuto.Text = "デフォルト範囲"
        Me.btnWarningAuto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWarningAuto.TextIdent = "AutoSet"
        Me.btnWarningAuto.TransparentBackground = False
        Me.btnWarningAuto.UnitNo = -1
        '
        'btnWarningDwnL
        '
        Me.btnWarningDwnL.BorderColor = System.Drawing.Color.Empty
        Me.btnWarningDwnL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnWarningDwnL.DataIdent = ""
        Me.btnWarningDwnL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnWarningDwnL.DropDownMenu = Nothing
        Me.btnWarningDwnL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnWarningDwnL.Icon = Nothing
        Me.btnWarningDwnL.IconDisabled = Nothing
        Me.btnWarningDwnL.ImageDisabled = Nothing
        Me.btnWarningDwnL.ImageEnabledOFF = Nothing
        Me.btnWarningDwnL.ImageEnabledON = Nothing
        Me.btnWarningDwnL.Location = New System.Drawing.Point(55, 151)
        Me.btnWarningDwnL.Name = "btnWarningDwnL"
        Me.btnWarningDwnL.RefreshWindow = Nothing
        Me.btnWarningDwnL.Size = New System.Drawing.Size(27, 25)
        Me.btnWarningDwnL.StopChangeEvent = True
        Me.btnWarningDwnL.TabIndex = 29
        Me.btnWarningDwnL.Text = "<"
        Me.btnWarningDwnL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWarningDwnL.TextIdent = ""
        Me.btnWarningDwnL.TransparentBackground = False
        Me.btnWarningDwnL.UnitNo = -1
        '
        'btnWarningDwnR
        '
        Me.btnWarningDwnR.BorderColor = System.Drawing.Color.Empty
        Me.btnWarningDwnR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnWarningDwnR.DataIdent = ""
        Me.btnWarningDwnR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnWarningDwnR.DropDownMenu = Nothing
        Me.btnWarningDwnR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnWarningDwnR.Icon = Nothing
        Me.btnWarningDwnR.IconDisabled = Nothing
        Me.btnWarningDwnR.ImageDisabled = Nothing
        Me.btnWarningDwnR.ImageEnabledOFF = Nothing
        Me.btnWarningDwnR.ImageEnabledON = Nothing
        Me.btnWarningDwnR.Location = New System.Drawing.Point(300, 151)
        Me.btnWarningDwnR.Name = "btnWarningDwnR"
        Me.btnWarningDwnR.RefreshWindow = Nothing
        Me.btnWarningDwnR.Size = New System.Drawing.Size(27, 25)
        Me.btnWarningDwnR.StopChangeEvent = True
        Me.btnWarningDwnR.TabIndex = 28
        Me.btnWarningDwnR.Text = ">"
        Me.btnWarningDwnR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWarningDwnR.TextIdent = ""
        Me.btnWarningDwnR.TransparentBackground = False
        Me.btnWarningDwnR.UnitNo = -1
        '
        'btnWarningUpL
        '
        Me.btnWarningUpL.BorderColor = System.Drawing.Color.Empty
        Me.btnWarningUpL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnWarningUpL.DataIdent = ""
        Me.btnWarningUpL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnWarningUpL.DropDownMenu = Nothing
        Me.btnWarningUpL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnWarningUpL.Icon = Nothing
        Me.btnWarningUpL.IconDisabled = Nothing
        Me.btnWarningUpL.ImageDisabled = Nothing
        Me.btnWarningUpL.ImageEnabledOFF = Nothing
        Me.btnWarningUpL.ImageEnabledON = Nothing
        Me.btnWarningUpL.Location = New System.Drawing.Point(55, 59)
        Me.btnWarningUpL.Name = "btnWarningUpL"
        Me.btnWarningUpL.RefreshWindow = Nothing
        Me.btnWarningUpL.Size = New System.Drawing.Size(27, 25)
        Me.btnWarningUpL.StopChangeEvent = True
        Me.btnWarningUpL.TabIndex = 27
        Me.btnWarningUpL.Text = "<"
        Me.btnWarningUpL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWarningUpL.TextIdent = ""
        Me.btnWarningUpL.TransparentBackground = False
        Me.btnWarningUpL.UnitNo = -1
        '
        'btnWarningUpR
        '
        Me.btnWarningUpR.BorderColor = System.Drawing.Color.Empty
        Me.btnWarningUpR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnWarningUpR.DataIdent = ""
        Me.btnWarningUpR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnWarningUpR.DropDownMenu = Nothing
        Me.btnWarningUpR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnWarningUpR.Icon = Nothing
        Me.btnWarningUpR.IconDisabled = Nothing
        Me.btnWarningUpR.ImageDisabled = Nothing
        Me.btnWarningUpR.ImageEnabledOFF = Nothing
        Me.btnWarningUpR.ImageEnabledON = Nothing
        Me.btnWarningUpR.Location = New System.Drawing.Point(300, 59)
        Me.btnWarningUpR.Name = "btnWarningUpR"
        Me.btnWarningUpR.RefreshWindow = Nothing
        Me.btnWarningUpR.Size = New System.Drawing.Size(27, 25)
        Me.btnWarningUpR.StopChangeEvent = True
        Me.btnWarningUpR.TabIndex = 26
        Me.btnWarningUpR.Text = ">"
        Me.btnWarningUpR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWarningUpR.TextIdent = ""
        Me.btnWarningUpR.TransparentBackground = False
        Me.btnWarningUpR.UnitNo = -1
        '
        'trkWarningMin
        '
        Me.trkWarningMin.LargeChange = 1
        Me.trkWarningMin.Location = New System.Drawing.Point(82, 150)
        Me.trkWarningMin.Maximum = 100
        Me.trkWarningMin.Name = "trkWarningMin"
        Me.trkWarningMin.Size = New System.Drawing.Size(218, 45)
        Me.trkWarningMin.TabIndex = 25
        Me.trkWarningMin.TickFrequency = 10
        '
        'numWarningMin
        '
        Me.numWarningMin.BackColor = System.Drawing.SystemColors.Window
        Me.numWarningMin.DataIdent = "lowerWarn"
        Me.numWarningMin.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numWarningMin.DecimalDigits = 4
        Me.numWarningMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numWarningMin.Location = New System.Drawing.Point(189, 121)
        Me.numWarningMin.MaxValue = 999999999.9999
        Me.numWarningMin.Measurement = 999999999.9999
        Me.numWarningMin.MinValue = -999999999.9999
        Me.numWarningMin.Name = "numWarningMin"
        Me.numWarningMin.RefreshWindow = Nothing
        Me.numWarningMin.Size = New System.Drawing.Size(138, 20)
        Me.numWarningMin.StopChangeEvent = True
        Me.numWarningMin.TabIndex = 24
        Me.numWarningMin.Text = "NumericBox1"
        Me.numWarningMin.TextIdent = ""
        Me.numWarningMin.TransparentBackground = False
        Me.numWarningMin.UnitNo = -1
        Me.numWarningMin.Value = 999999999.9999
        '
        'trkWarningMax
        '
        Me.trkWarningMax.LargeChange = 1
        Me.trkWarningMax.Location = New System.Drawing.Point(82, 58)
        Me.trkWarningMax.Maximum = 100
        Me.trkWarningMax.Name = "trkWarningMax"
        Me.trkWarningMax.Size = New System.Drawing.Size(218, 45)
        Me.trkWarningMax.TabIndex = 23
        Me.trkWarningMax.TickFrequency = 10
        '
        'numWarningMax
        '
        Me.numWarningMax.BackColor = System.Drawing.SystemColors.Window
        Me.numWarningMax.DataIdent = "upperWarn"
        Me.numWarningMax.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numWarningMax.DecimalDigits = 4
        Me.numWarningMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numWarningMax.Location = New System.Drawing.Point(189, 26)
        Me.numWarningMax.MaxValue = 999999999.9999
        Me.numWarningMax.Measurement = 999999999.9999
        Me.numWarningMax.MinValue = -999999999.9999
        Me.numWarningMax.Name = "numWarningMax"
        Me.numWarningMax.RefreshWindow = Nothing
        Me.numWarningMax.Size = New System.Drawing.Size(138, 20)
        Me.numWarningMax.StopChangeEvent = True
        Me.numWarningMax.TabIndex = 22
        Me.numWarningMax.Text = "NumericBox1"
        Me.numWarningMax.TextIdent = ""
        Me.numWarningMax.TransparentBackground = False
        Me.numWarningMax.UnitNo = -1
        Me.numWarningMax.Value = 999999999.9999
        '
        'lblWarningMin
        '
        Me.lblWarningMin.DataIdent = ""
        Me.lblWarningMin.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWarningMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWarningMin.Location = New System.Drawing.Point(9, 123)
        Me.lblWarningMin.Name = "lblWarningMin"
        Me.lblWarningMin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWarningMin.RefreshWindow = Nothing
        Me.lblWarningMin.Size = New System.Drawing.Size(198, 18)
        Me.lblWarningMin.StopChangeEvent = True
        Me.lblWarningMin.TabIndex = 6
        Me.lblWarningMin.Text = "下限値："
        Me.lblWarningMin.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWarningMin.TextIdent = "Lower"
        Me.lblWarningMin.TransparentBackground = True
        Me.lblWarningMin.UnitNo = -1
        '
        'lblWarningMax
        '
        Me.lblWarningMax.DataIdent = ""
        Me.lblWarningMax.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblWarningMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblWarningMax.Location = New System.Drawing.Point(9, 26)
        Me.lblWarningMax.Name = "lblWarningMax"
        Me.lblWarningMax.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblWarningMax.RefreshWindow = Nothing
        Me.lblWarningMax.Size = New System.Drawing.Size(198, 20)
        Me.lblWarningMax.StopChangeEvent = True
        Me.lblWarningMax.TabIndex = 5
        Me.lblWarningMax.Text = "上限値："
        Me.lblWarningMax.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblWarningMax.TextIdent = "Upper"
        Me.lblWarningMax.TransparentBackground = True
        Me.lblWarningMax.UnitNo = -1
        '
        'grpJudgeArea
        '
        Me.grpJudgeArea.Controls.Add(Me.chkDispMaxMin2)
        Me.grpJudgeArea.Controls.Add(Me.picJudgeEdge)
        Me.grpJudgeArea.Controls.Add(Me.btnJudgeAuto)
        Me.grpJudgeArea.Controls.Add(Me.btnJudgeDwnR)
        Me.grpJudgeArea.Controls.Add(Me.btnJudgeDwnL)
        Me.grpJudgeArea.Controls.Add(Me.btnJudgeUpR)
        Me.grpJudgeArea.Controls.Add(Me.btnJudgeUpL)
        Me.grpJudgeArea.Controls.Add(Me.numJudgeMin)
        Me.grpJudgeArea.Controls.Add(Me.trkJudgeMin)
        Me.grpJudgeArea.Controls.Add(Me.numJudgeMax)
        Me.grpJudgeArea.Controls.Add(Me.trkJudgeMax)
        Me.grpJudgeArea.Controls.Add(Me.lblJudgeMin)
        Me.grpJudgeArea.Controls.Add(Me.lblJudgeMax)
        Me.grpJudgeArea.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudgeArea.FrameWidth = 2
        Me.grpJudgeArea.Location = New System.Drawing.Point(13, 298)
        Me.grpJudgeArea.Name = "grpJudgeArea"
        Me.grpJudgeArea.Size = New System.Drawing.Size(341, 275)
        Me.grpJudgeArea.TextIdent = "JudgeMent"
        Me.grpJudgeArea.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpJudgeArea.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudgeArea.TitleText = "判定範囲"
        Me.grpJudgeArea.TransparentBackground = False
        '
        'chkDispMaxMin2
        '
        Me.chkDispMaxMin2.Checked = True
        Me.chkDispMaxMin2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDispMaxMin2.DataIdent = ""
        Me.chkDispMaxMin2.DataType = FZ_CustomControl.DATATYPE.None
        Me.chkDispMaxMin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkDispMaxMin2.Location = New System.Drawing.Point(15, 242)
        Me.chkDispMaxMin2.Name = "chkDispMaxMin2"
        Me.chkDispMaxMin2.RefreshWindow = Nothing
        Me.chkDispMaxMin2.Size = New System.Drawing.Size(285, 18)
        Me.chkDispMaxMin2.TabIndex = 29
        Me.chkDispMaxMin2.Text = "表示範囲の最大値/最小値を参照する"
        Me.chkDispMaxMin2.TextIdent = "RefDispRange"
        Me.chkDispMaxMin2.UnitNo = -1
        Me.chkDispMaxMin2.ValueOff = 0
        Me.chkDispMaxMin2.ValueOn = 1
        '
        'picJudgeEdge
        '
        Me.picJudgeEdge.BackColor = System.Drawing.Color.Red
        Me.picJudgeEdge.Location = New System.Drawing.Point(106, 219)
        Me.picJudgeEdge.Name = "picJudgeEdge"
        Me.picJudgeEdge.Size = New System.Drawing.Size(70, 4)
        '
        'btnJudgeAuto
        '
        Me.btnJudgeAuto.BorderColor = System.Drawing.Color.Empty
        Me.btnJudgeAuto.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnJudgeAuto.DataIdent = ""
        Me.btnJudgeAuto.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnJudgeAuto.DropDownMenu = Nothing
        Me.btnJudgeAuto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnJudgeAuto.Icon = Nothing
        Me.btnJudgeAuto.IconDisabled = Nothing
        Me.btnJudgeAuto.ImageDisabled = Nothing
        Me.btnJudgeAuto.ImageEnabledOFF = Nothing
        Me.btnJudgeAuto.ImageEnabledON = Nothing
        Me.btnJudgeAuto.Location = New System.Drawing.Point(213, 207)
        Me.btnJudgeAuto.Name = "btnJudgeAuto"
        Me.btnJudgeAuto.RefreshWindow = Nothing
        Me.btnJudgeAuto.Size = New System.Drawing.Size(114, 25)
        Me.btnJudgeAuto.StopChangeEvent = True
        Me.btnJudgeAuto.TabIndex = 28
        Me.btnJudgeAuto.Text = "デフォルト範囲"
        Me.btnJudgeAuto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnJudgeAuto.TextIdent = "AutoSet"
        Me.btnJudgeAuto.TransparentBackground = False
        Me.btnJudgeAuto.UnitNo = -1
        '
        'btnJudgeDwnR
        '
        Me.btnJudgeDwnR.BorderColor = System.Drawing.Color.Empty
        Me.btnJudgeDwnR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnJudgeDwnR.DataIdent = ""
        Me.btnJudgeDwnR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnJudgeDwnR.DropDownMenu = Nothing
        Me.btnJudgeDwnR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnJudgeDwnR.Icon = Nothing
        Me.btnJudgeDwnR.IconDisabled = Nothing
        Me.btnJudgeDwnR.ImageDisabled = Nothing
        Me.btnJudgeDwnR.ImageEnabledOFF = Nothing
        Me.btnJudgeDwnR.ImageEnabledON = Nothing
        Me.btnJudgeDwnR.Location = New System.Drawing.Point(300, 151)
        Me.btnJudgeDwnR.Name = "btnJudgeDwnR"
        Me.btnJudgeDwnR.RefreshWindow = Nothing
        Me.btnJudgeDwnR.Size = New System.Drawing.Size(27, 25)
        Me.btnJudgeDwnR.StopChangeEvent = True
        Me.btnJudgeDwnR.TabIndex = 27
        Me.btnJudgeDwnR.Text = ">"
        Me.btnJudgeDwnR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnJudgeDwnR.TextIdent = ""
        Me.btnJudgeDwnR.TransparentBackground = False
        Me.btnJudgeDwnR.UnitNo = -1
        '
        'btnJudgeDwnL
        '
        Me.btnJudgeDwnL.BorderColor = System.Drawing.Color.Empty
        Me.btnJudgeDwnL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnJudgeDwnL.DataIdent = ""
        Me.btnJudgeDwnL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnJudgeDwnL.DropDownMenu = Nothing
        Me.btnJudgeDwnL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnJudgeDwnL.Icon = Nothing
        Me.btnJudgeDwnL.IconDisabled = Nothing
        Me.btnJudgeDwnL.ImageDisabled = Nothing
        Me.btnJudgeDwnL.ImageEnabledOFF = Nothing
        Me.btnJudgeDwnL.ImageEnabledON = Nothing
        Me.btnJudgeDwnL.Location = New System.Drawing.Point(55, 151)
        Me.btnJudgeDwnL.Name = "btnJudgeDwnL"
        Me.btnJudgeDwnL.RefreshWindow = Nothing
        Me.btnJudgeDwnL.Size = New System.Drawing.Size(27, 25)
        Me.btnJudgeDwnL.StopChangeEvent = True
        Me.btnJudgeDwnL.TabIndex = 26
        Me.btnJudgeDwnL.Text = "<"
        Me.btnJudgeDwnL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnJudgeDwnL.TextIdent = ""
        Me.btnJudgeDwnL.TransparentBackground = False
        Me.btnJudgeDwnL.UnitNo = -1
        '
        'btnJudgeUpR
        '
        Me.btnJudgeUpR.BorderColor = System.Drawing.Color.Empty
        Me.btnJudgeUpR.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnJudgeUpR.DataIdent = ""
        Me.btnJudgeUpR.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnJudgeUpR.DropDownMenu = Nothing
        Me.btnJudgeUpR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnJudgeUpR.Icon = Nothing
        Me.btnJudgeUpR.IconDisabled = Nothing
        Me.btnJudgeUpR.ImageDisabled = Nothing
        Me.btnJudgeUpR.ImageEnabledOFF = Nothing
        Me.btnJudgeUpR.ImageEnabledON = Nothing
        Me.btnJudgeUpR.Location = New System.Drawing.Point(300, 59)
        Me.btnJudgeUpR.Name = "btnJudgeUpR"
        Me.btnJudgeUpR.RefreshWindow = Nothing
        Me.btnJudgeUpR.Size = New System.Drawing.Size(27, 25)
        Me.btnJudgeUpR.StopChangeEvent = True
        Me.btnJudgeUpR.TabIndex = 25
        Me.btnJudgeUpR.Text = ">"
        Me.btnJudgeUpR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnJudgeUpR.TextIdent = ""
        Me.btnJudgeUpR.TransparentBackground = False
        Me.btnJudgeUpR.UnitNo = -1
        '
        'btnJudgeUpL
        '
        Me.btnJudgeUpL.BorderColor = System.Drawing.Color.Empty
        Me.btnJudgeUpL.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnJudgeUpL.DataIdent = ""
        Me.btnJudgeUpL.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnJudgeUpL.DropDownMenu = Nothing
        Me.btnJudgeUpL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnJudgeUpL.Icon = Nothing
        Me.btnJudgeUpL.IconDisabled = Nothing
        Me.btnJudgeUpL.ImageDisabled = Nothing
        Me.btnJudgeUpL.ImageEnabledOFF = Nothing
        Me.btnJudgeUpL.ImageEnabledON = Nothing
        Me.btnJudgeUpL.Location = New System.Drawing.Point(55, 59)
        Me.btnJudgeUpL.Name = "btnJudgeUpL"
        Me.btnJudgeUpL.RefreshWindow = Nothing
        Me.btnJudgeUpL.Size = New System.Drawing.Size(27, 25)
        Me.btnJudgeUpL.StopChangeEvent = True
        Me.btnJudgeUpL.TabIndex = 24
        Me.btnJudgeUpL.Text = "<"
        Me.btnJudgeUpL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnJudgeUpL.TextIdent = ""
        Me.btnJudgeUpL.TransparentBackground = False
        Me.btnJudgeUpL.UnitNo = -1
        '
        'numJudgeMin
        '
        Me.numJudgeMin.BackColor = System.Drawing.SystemColors.Window
        Me.numJudgeMin.DataIdent = "lowerJudge"
        Me.numJudgeMin.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numJudgeMin.DecimalDigits = 4
        Me.numJudgeMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numJudgeMin.Location = New System.Drawing.Point(189, 121)
        Me.numJudgeMin.MaxValue = 999999999.9999
        Me.numJudgeMin.Measurement = 999999999.9999
        Me.numJudgeMin.MinValue = -999999999.9999
        Me.numJudgeMin.Name = "numJudgeMin"
        Me.numJudgeMin.RefreshWindow = Nothing
        Me.numJudgeMin.Size = New System.Drawing.Size(138, 20)
        Me.numJudgeMin.StopChangeEvent = True
        Me.numJudgeMin.TabIndex = 23
        Me.numJudgeMin.Text = "NumericBox1"
        Me.numJudgeMin.TextIdent = ""
        Me.numJudgeMin.TransparentBackground = False
        Me.numJudgeMin.UnitNo = -1
        Me.numJudgeMin.Value = 999999999.9999
        '
        'trkJudgeMin
        '
        Me.trkJudgeMin.LargeChange = 1
        Me.trkJudgeMin.Location = New System.Drawing.Point(82, 150)
        Me.trkJudgeMin.Maximum = 100
        Me.trkJudgeMin.Name = "trkJudgeMin"
        Me.trkJudgeMin.Size = New System.Drawing.Size(218, 45)
        Me.trkJudgeMin.TabIndex = 22
        Me.trkJudgeMin.TickFrequency = 10
        '
        'numJudgeMax
        '
        Me.numJudgeMax.BackColor = System.Drawing.SystemColors.Window
        Me.numJudgeMax.DataIdent = "upperJudge"
        Me.numJudgeMax.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.numJudgeMax.DecimalDigits = 4
        Me.numJudgeMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.numJudgeMax.Location = New System.Drawing.Point(189, 26)
        Me.numJudgeMax.MaxValue = 999999999.9999
        Me.numJudgeMax.Measurement = -999999999.9999
        Me.numJudgeMax.MinValue = -999999999.9999
        Me.numJudgeMax.Name = "numJudgeMax"
        Me.numJudgeMax.RefreshWindow = Nothing
        Me.numJudgeMax.Size = New System.Drawing.Size(138, 20)
        Me.numJudgeMax.StopChangeEvent = True
        Me.numJudgeMax.TabIndex = 21
        Me.numJudgeMax.Text = "NumericBox1"
        Me.numJudgeMax.TextIdent = ""
        Me.numJudgeMax.TransparentBackground = False
        Me.numJudgeMax.UnitNo = -1
        Me.numJudgeMax.Value = -999999999.9999
        '
        'trkJudgeMax
        '
        Me.trkJudgeMax.LargeChange = 1
        Me.trkJudgeMax.Location = New System.Drawing.Point(82, 58)
        Me.trkJudgeMax.Maximum = 100
        Me.trkJudgeMax.Name = "trkJudgeMax"
        Me.trkJudgeMax.Size = New System.Drawing.Size(218, 45)
        Me.trkJudgeMax.TabIndex = 20
        Me.trkJudgeMax.TickFrequency = 10
        '
        'lblJudgeMin
        '
        Me.lblJudgeMin.DataIdent = ""
        Me.lblJudgeMin.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblJudgeMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblJudgeMin.Location = New System.Drawing.Point(9, 124)
        Me.lblJudgeMin.Name = "lblJudgeMin"
        Me.lblJudgeMin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblJudgeMin.RefreshWindow = Nothing
    End Sub

#End Region


End Class
