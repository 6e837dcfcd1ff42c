<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NonstopForm
    Inherits ProcItemForm.ProcItemForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NonstopForm))
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.tsbNonstop = New FZ_CustomControl.TabSwitchButtons
        Me.tcNonstop = New System.Windows.Forms.TabControl
        Me.tabNonstopJudge = New System.Windows.Forms.TabPage
        Me.grpJudge = New FZ_CustomControl.GroupPanel
        Me.lblLostPoint = New FZ_CustomControl.LabelEx
        Me.LabelEx41 = New FZ_CustomControl.LabelEx
        Me.limLost = New FZ_CustomControl.LimitBox
        Me.lblAngle = New FZ_CustomControl.LabelEx
        Me.LabelEx37 = New FZ_CustomControl.LabelEx
        Me.limAngle = New FZ_CustomControl.LimitBox
        Me.lblDev = New FZ_CustomControl.LabelEx
        Me.LabelEx39 = New FZ_CustomControl.LabelEx
        Me.limEdgeDev = New FZ_CustomControl.LimitBox
        Me.lblShortD = New FZ_CustomControl.LabelEx
        Me.LabelEx33 = New FZ_CustomControl.LabelEx
        Me.limEdgeSDMax = New FZ_CustomControl.LimitBox
        Me.lblLongD = New FZ_CustomControl.LabelEx
        Me.LabelEx35 = New FZ_CustomControl.LabelEx
        Me.limEdgeLDMax = New FZ_CustomControl.LimitBox
        Me.lblAveY = New FZ_CustomControl.LabelEx
        Me.LabelEx29 = New FZ_CustomControl.LabelEx
        Me.limEdgeYAve = New FZ_CustomControl.LimitBox
        Me.lblAveX = New FZ_CustomControl.LabelEx
        Me.LabelEx31 = New FZ_CustomControl.LabelEx
        Me.limEdgeXAve = New FZ_CustomControl.LimitBox
        Me.lblMinY = New FZ_CustomControl.LabelEx
        Me.LabelEx25 = New FZ_CustomControl.LabelEx
        Me.limEdgeYMin = New FZ_CustomControl.LimitBox
        Me.lblMinX = New FZ_CustomControl.LabelEx
        Me.LabelEx27 = New FZ_CustomControl.LabelEx
        Me.limEdgeXMin = New FZ_CustomControl.LimitBox
        Me.lblMaxY = New FZ_CustomControl.LabelEx
        Me.LabelEx23 = New FZ_CustomControl.LabelEx
        Me.limEdgeYMax = New FZ_CustomControl.LimitBox
        Me.lblMaxX = New FZ_CustomControl.LabelEx
        Me.LabelEx20 = New FZ_CustomControl.LabelEx
        Me.limEdgeXMax = New FZ_CustomControl.LimitBox
        Me.tcNonstop.SuspendLayout()
        Me.tabNonstopJudge.SuspendLayout()
        Me.grpJudge.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.btnOK.Location = New System.Drawing.Point(223, 547)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = ""
        Me.btnOK.TransparentBackground = False
        Me.btnOK.UnitNo = -1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.btnCancel.Location = New System.Drawing.Point(309, 547)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = "CANCEL"
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'tsbNonstop
        '
        Me.tsbNonstop.ButtonImageDisabled = CType(resources.GetObject("tsbNonstop.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNonstop.ButtonImageOFF = CType(resources.GetObject("tsbNonstop.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNonstop.ButtonImageON = CType(resources.GetObject("tsbNonstop.ButtonImageON"), System.Drawing.Image)
        Me.tsbNonstop.ButtonWidth = 120
        Me.tsbNonstop.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.tsbNonstop.Location = New System.Drawing.Point(0, 0)
        Me.tsbNonstop.Name = "tsbNonstop"
        Me.tsbNonstop.Size = New System.Drawing.Size(400, 40)
        Me.tsbNonstop.TabControl = Nothing
        Me.tsbNonstop.TabIndex = 2
        '
        'tcNonstop
        '
        Me.tcNonstop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tcNonstop.Controls.Add(Me.tabNonstopJudge)
        Me.tcNonstop.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNonstop.Location = New System.Drawing.Point(0, 16)
        Me.tcNonstop.Name = "tcNonstop"
        Me.tcNonstop.SelectedIndex = 0
        Me.tcNonstop.Size = New System.Drawing.Size(400, 616)
        Me.tcNonstop.TabIndex = 3
        '
        'tabNonstopJudge
        '
        Me.tabNonstopJudge.Controls.Add(Me.grpJudge)
        Me.tabNonstopJudge.Controls.Add(Me.btnOK)
        Me.tabNonstopJudge.Controls.Add(Me.btnCancel)
        Me.tabNonstopJudge.Location = New System.Drawing.Point(4, 22)
        Me.tabNonstopJudge.Name = "tabNonstopJudge"
        Me.tabNonstopJudge.Size = New System.Drawing.Size(392, 590)
        Me.tabNonstopJudge.Text = "判定条件"
        '
        'grpJudge
        '
        Me.grpJudge.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpJudge.Controls.Add(Me.lblLostPoint)
        Me.grpJudge.Controls.Add(Me.LabelEx41)
        Me.grpJudge.Controls.Add(Me.limLost)
        Me.grpJudge.Controls.Add(Me.lblAngle)
        Me.grpJudge.Controls.Add(Me.LabelEx37)
        Me.grpJudge.Controls.Add(Me.limAngle)
        Me.grpJudge.Controls.Add(Me.lblDev)
        Me.grpJudge.Controls.Add(Me.LabelEx39)
        Me.grpJudge.Controls.Add(Me.limEdgeDev)
        Me.grpJudge.Controls.Add(Me.lblShortD)
        Me.grpJudge.Controls.Add(Me.LabelEx33)
        Me.grpJudge.Controls.Add(Me.limEdgeSDMax)
        Me.grpJudge.Controls.Add(Me.lblLongD)
        Me.grpJudge.Controls.Add(Me.LabelEx35)
        Me.grpJudge.Controls.Add(Me.limEdgeLDMax)
        Me.grpJudge.Controls.Add(Me.lblAveY)
        Me.grpJudge.Controls.Add(Me.LabelEx29)
        Me.grpJudge.Controls.Add(Me.limEdgeYAve)
        Me.grpJudge.Controls.Add(Me.lblAveX)
        Me.grpJudge.Controls.Add(Me.LabelEx31)
        Me.grpJudge.Controls.Add(Me.limEdgeXAve)
        Me.grpJudge.Controls.Add(Me.lblMinY)
        Me.grpJudge.Controls.Add(Me.LabelEx25)
        Me.grpJudge.Controls.Add(Me.limEdgeYMin)
        Me.grpJudge.Controls.Add(Me.lblMinX)
        Me.grpJudge.Controls.Add(Me.LabelEx27)
        Me.grpJudge.Controls.Add(Me.limEdgeXMin)
        Me.grpJudge.Controls.Add(Me.lblMaxY)
        Me.grpJudge.Controls.Add(Me.LabelEx23)
        Me.grpJudge.Controls.Add(Me.limEdgeYMax)
        Me.grpJudge.Controls.Add(Me.lblMaxX)
        Me.grpJudge.Controls.Add(Me.LabelEx20)
        Me.grpJudge.Controls.Add(Me.limEdgeXMax)
        Me.grpJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudge.FrameWidth = 2
        Me.grpJudge.Location = New System.Drawing.Point(3, 8)
        Me.grpJudge.Name = "grpJudge"
        Me.grpJudge.Size = New System.Drawing.Size(386, 533)
        Me.grpJudge.TextIdent = ""
        Me.grpJudge.TitleColor = System.Drawing.Color.Black
        Me.grpJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpJudge.TitleText = ""
        Me.grpJudge.TransparentBackground = False
        '
        'lblLostPoint
        '
        Me.lblLostPoint.DataIdent = ""
        Me.lblLostPoint.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblLostPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblLostPoint.Location = New System.Drawing.Point(193, 474)
        Me.lblLostPoint.Name = "lblLostPoint"
        Me.lblLostPoint.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblLostPoint.RefreshWindow = Nothing
        Me.lblLostPoint.Size = New System.Drawing.Size(120, 17)
        Me.lblLostPoint.StopChangeEvent = True
        Me.lblLostPoint.TabIndex = 32
        Me.lblLostPoint.Text = "0"
        Me.lblLostPoint.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblLostPoint.TextIdent = ""
        Me.lblLostPoint.TransparentBackground = True
        Me.lblLostPoint.UnitNo = -1
        '
        'LabelEx41
        '
        Me.LabelEx41.DataIdent = ""
        Me.LabelEx41.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx41.Location = New System.Drawing.Point(17, 474)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx41.RefreshWindow = Nothing
        Me.LabelEx41.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx41.StopChangeEvent = True
        Me.LabelEx41.TabIndex = 31
        Me.LabelEx41.Text = "非検出点数 : "
        Me.LabelEx41.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx41.TextIdent = "LostPoint"
        Me.LabelEx41.TransparentBackground = True
        Me.LabelEx41.UnitNo = -1
        '
        'limLost
        '
        Me.limLost.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limLost.DataIdent = ""
        Me.limLost.DataIdentLow = ""
        Me.limLost.DataIdentUpp = ""
        Me.limLost.DataType = FZ_CustomControl.DATATYPE.None
        Me.limLost.DecimalDigits = 0
        Me.limLost.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limLost.Location = New System.Drawing.Point(124, 497)
        Me.limLost.LowValue = CType(0, Double)
        Me.limLost.MaxValue = CType(100, Double)
        Me.limLost.MinValue = CType(0, Double)
        Me.limLost.Name = "limLost"
        Me.limLost.RefreshWindow = Nothing
        Me.limLost.Size = New System.Drawing.Size(244, 20)
        Me.limLost.StopChangeEvent = True
        Me.limLost.TabIndex = 30
        Me.limLost.Text = "LimitBox11"
        Me.limLost.TextIdent = ""
        Me.limLost.TransparentBackground = True
        Me.limLost.UnitNo = -1
        Me.limLost.UppValue = CType(100, Double)
        '
        'lblAngle
        '
        Me.lblAngle.DataIdent = ""
        Me.lblAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAngle.Location = New System.Drawing.Point(193, 426)
        Me.lblAngle.Name = "lblAngle"
        Me.lblAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAngle.RefreshWindow = Nothing
        Me.lblAngle.Size = New System.Drawing.Size(120, 17)
        Me.lblAngle.StopChangeEvent = True
        Me.lblAngle.TabIndex = 29
        Me.lblAngle.Text = "0"
        Me.lblAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAngle.TextIdent = ""
        Me.lblAngle.TransparentBackground = True
        Me.lblAngle.UnitNo = -1
        '
        'LabelEx37
        '
        Me.LabelEx37.DataIdent = ""
        Me.LabelEx37.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx37.Location = New System.Drawing.Point(17, 426)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx37.RefreshWindow = Nothing
        Me.LabelEx37.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx37.StopChangeEvent = True
        Me.LabelEx37.TabIndex = 28
        Me.LabelEx37.Text = "直線傾き : "
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx37.TextIdent = "LineAngle"
        Me.LabelEx37.TransparentBackground = True
        Me.LabelEx37.UnitNo = -1
        '
        'limAngle
        '
        Me.limAngle.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAngle.DataIdent = ""
        Me.limAngle.DataIdentLow = ""
        Me.limAngle.DataIdentUpp = ""
        Me.limAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.limAngle.DecimalDigits = 0
        Me.limAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAngle.Location = New System.Drawing.Point(124, 447)
        Me.limAngle.LowValue = CType(-180, Double)
        Me.limAngle.MaxValue = CType(180, Double)
        Me.limAngle.MinValue = CType(-180, Double)
        Me.limAngle.Name = "limAngle"
        Me.limAngle.RefreshWindow = Nothing
        Me.limAngle.Size = New System.Drawing.Size(244, 20)
        Me.limAngle.StopChangeEvent = True
        Me.limAngle.TabIndex = 27
        Me.limAngle.Text = "LimitBox9"
        Me.limAngle.TextIdent = ""
        Me.limAngle.TransparentBackground = True
        Me.limAngle.UnitNo = -1
        Me.limAngle.UppValue = CType(180, Double)
        '
        'lblDev
        '
        Me.lblDev.DataIdent = ""
        Me.lblDev.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDev.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDev.Location = New System.Drawing.Point(193, 381)
        Me.lblDev.Name = "lblDev"
        Me.lblDev.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDev.RefreshWindow = Nothing
        Me.lblDev.Size = New System.Drawing.Size(120, 17)
        Me.lblDev.StopChangeEvent = True
        Me.lblDev.TabIndex = 26
        Me.lblDev.Text = "0"
        Me.lblDev.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDev.TextIdent = ""
        Me.lblDev.TransparentBackground = True
        Me.lblDev.UnitNo = -1
        '
        'LabelEx39
        '
        Me.LabelEx39.DataIdent = ""
        Me.LabelEx39.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx39.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx39.Location = New System.Drawing.Point(15, 381)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx39.RefreshWindow = Nothing
        Me.LabelEx39.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx39.StopChangeEvent = True
        Me.LabelEx39.TabIndex = 25
        Me.LabelEx39.Text = "凹凸偏差 : "
        Me.LabelEx39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx39.TextIdent = "Deviation"
        Me.LabelEx39.TransparentBackground = True
        Me.LabelEx39.UnitNo = -1
        '
        'limEdgeDev
        '
        Me.limEdgeDev.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeDev.DataIdent = ""
        Me.limEdgeDev.DataIdentLow = ""
        Me.limEdgeDev.DataIdentUpp = ""
        Me.limEdgeDev.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeDev.DecimalDigits = 4
        Me.limEdgeDev.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeDev.Location = New System.Drawing.Point(124, 402)
        Me.limEdgeDev.LowValue = CType(0, Double)
        Me.limEdgeDev.MaxValue = CType(99999.9999, Double)
        Me.limEdgeDev.MinValue = CType(0, Double)
        Me.limEdgeDev.Name = "limEdgeDev"
        Me.limEdgeDev.RefreshWindow = Nothing
        Me.limEdgeDev.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeDev.StopChangeEvent = True
        Me.limEdgeDev.TabIndex = 24
        Me.limEdgeDev.Text = "LimitBox10"
        Me.limEdgeDev.TextIdent = ""
        Me.limEdgeDev.TransparentBackground = True
        Me.limEdgeDev.UnitNo = -1
        Me.limEdgeDev.UppValue = CType(99999.9999, Double)
        '
        'lblShortD
        '
        Me.lblShortD.DataIdent = ""
        Me.lblShortD.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblShortD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblShortD.Location = New System.Drawing.Point(193, 336)
        Me.lblShortD.Name = "lblShortD"
        Me.lblShortD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblShortD.RefreshWindow = Nothing
        Me.lblShortD.Size = New System.Drawing.Size(120, 17)
        Me.lblShortD.StopChangeEvent = True
        Me.lblShortD.TabIndex = 23
        Me.lblShortD.Text = "0"
        Me.lblShortD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblShortD.TextIdent = ""
        Me.lblShortD.TransparentBackground = True
        Me.lblShortD.UnitNo = -1
        '
        'LabelEx33
        '
        Me.LabelEx33.DataIdent = ""
        Me.LabelEx33.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx33.Location = New System.Drawing.Point(17, 336)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx33.RefreshWindow = Nothing
        Me.LabelEx33.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx33.StopChangeEvent = True
        Me.LabelEx33.TabIndex = 22
        Me.LabelEx33.Text = "最大凹距離 : "
        Me.LabelEx33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx33.TextIdent = "ShortDistanseMax"
        Me.LabelEx33.TransparentBackground = True
        Me.LabelEx33.UnitNo = -1
        '
        'limEdgeSDMax
        '
        Me.limEdgeSDMax.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeSDMax.DataIdent = ""
        Me.limEdgeSDMax.DataIdentLow = ""
        Me.limEdgeSDMax.DataIdentUpp = ""
        Me.limEdgeSDMax.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeSDMax.DecimalDigits = 4
        Me.limEdgeSDMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeSDMax.Location = New System.Drawing.Point(124, 357)
        Me.limEdgeSDMax.LowValue = CType(0, Double)
        Me.limEdgeSDMax.MaxValue = CType(99999.9999, Double)
        Me.limEdgeSDMax.MinValue = CType(0, Double)
        Me.limEdgeSDMax.Name = "limEdgeSDMax"
        Me.limEdgeSDMax.RefreshWindow = Nothing
        Me.limEdgeSDMax.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeSDMax.StopChangeEvent = True
        Me.limEdgeSDMax.TabIndex = 21
        Me.limEdgeSDMax.Text = "LimitBox7"
        Me.limEdgeSDMax.TextIdent = ""
        Me.limEdgeSDMax.TransparentBackground = True
        Me.limEdgeSDMax.UnitNo = -1
        Me.limEdgeSDMax.UppValue = CType(99999.9999, Double)
        '
        'lblLongD
        '
        Me.lblLongD.DataIdent = ""
        Me.lblLongD.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblLongD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblLongD.Location = New System.Drawing.Point(193, 291)
        Me.lblLongD.Name = "lblLongD"
        Me.lblLongD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblLongD.RefreshWindow = Nothing
        Me.lblLongD.Size = New System.Drawing.Size(120, 17)
        Me.lblLongD.StopChangeEvent = True
        Me.lblLongD.TabIndex = 20
        Me.lblLongD.Text = "0"
        Me.lblLongD.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblLongD.TextIdent = ""
        Me.lblLongD.TransparentBackground = True
        Me.lblLongD.UnitNo = -1
        '
        'LabelEx35
        '
        Me.LabelEx35.DataIdent = ""
        Me.LabelEx35.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx35.Location = New System.Drawing.Point(17, 291)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx35.RefreshWindow = Nothing
        Me.LabelEx35.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx35.StopChangeEvent = True
        Me.LabelEx35.TabIndex = 19
        Me.LabelEx35.Text = "最大凸距離 : "
        Me.LabelEx35.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx35.TextIdent = "LongDistanseMax"
        Me.LabelEx35.TransparentBackground = True
        Me.LabelEx35.UnitNo = -1
        '
        'limEdgeLDMax
        '
        Me.limEdgeLDMax.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeLDMax.DataIdent = ""
        Me.limEdgeLDMax.DataIdentLow = ""
        Me.limEdgeLDMax.DataIdentUpp = ""
        Me.limEdgeLDMax.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeLDMax.DecimalDigits = 4
        Me.limEdgeLDMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeLDMax.Location = New System.Drawing.Point(124, 312)
        Me.limEdgeLDMax.LowValue = CType(0, Double)
        Me.limEdgeLDMax.MaxValue = CType(99999.9999, Double)
        Me.limEdgeLDMax.MinValue = CType(0, Double)
        Me.limEdgeLDMax.Name = "limEdgeLDMax"
        Me.limEdgeLDMax.RefreshWindow = Nothing
        Me.limEdgeLDMax.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeLDMax.StopChangeEvent = True
        Me.limEdgeLDMax.TabIndex = 18
        Me.limEdgeLDMax.Text = "LimitBox8"
        Me.limEdgeLDMax.TextIdent = ""
        Me.limEdgeLDMax.TransparentBackground = True
        Me.limEdgeLDMax.UnitNo = -1
        Me.limEdgeLDMax.UppValue = CType(99999.9999, Double)
        '
        'lblAveY
        '
        Me.lblAveY.DataIdent = ""
        Me.lblAveY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAveY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAveY.Location = New System.Drawing.Point(193, 246)
        Me.lblAveY.Name = "lblAveY"
        Me.lblAveY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAveY.RefreshWindow = Nothing
        Me.lblAveY.Size = New System.Drawing.Size(120, 17)
        Me.lblAveY.StopChangeEvent = True
        Me.lblAveY.TabIndex = 17
        Me.lblAveY.Text = "0"
        Me.lblAveY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAveY.TextIdent = ""
        Me.lblAveY.TransparentBackground = True
        Me.lblAveY.UnitNo = -1
        '
        'LabelEx29
        '
        Me.LabelEx29.DataIdent = ""
        Me.LabelEx29.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx29.Location = New System.Drawing.Point(17, 246)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx29.RefreshWindow = Nothing
        Me.LabelEx29.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx29.StopChangeEvent = True
        Me.LabelEx29.TabIndex = 16
        Me.LabelEx29.Text = "平均エッジ位置Y : "
        Me.LabelEx29.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx29.TextIdent = "AveEdgePosY"
        Me.LabelEx29.TransparentBackground = True
        Me.LabelEx29.UnitNo = -1
        '
        'limEdgeYAve
        '
        Me.limEdgeYAve.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeYAve.DataIdent = ""
        Me.limEdgeYAve.DataIdentLow = ""
        Me.limEdgeYAve.DataIdentUpp = ""
        Me.limEdgeYAve.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeYAve.DecimalDigits = 4
        Me.limEdgeYAve.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeYAve.Location = New System.Drawing.Point(124, 267)
        Me.limEdgeYAve.LowValue = CType(-99999.999, Double)
        Me.limEdgeYAve.MaxValue = CType(99999.9999, Double)
        Me.limEdgeYAve.MinValue = CType(-99999.9999, Double)
        Me.limEdgeYAve.Name = "limEdgeYAve"
        Me.limEdgeYAve.RefreshWindow = Nothing
        Me.limEdgeYAve.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeYAve.StopChangeEvent = True
        Me.limEdgeYAve.TabIndex = 15
        Me.limEdgeYAve.Text = "LimitBox5"
        Me.limEdgeYAve.TextIdent = ""
        Me.limEdgeYAve.TransparentBackground = True
        Me.limEdgeYAve.UnitNo = -1
        Me.limEdgeYAve.UppValue = CType(99999.9999, Double)
        '
        'lblAveX
        '
        Me.lblAveX.DataIdent = ""
        Me.lblAveX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAveX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAveX.Location = New System.Drawing.Point(193, 200)
        Me.lblAveX.Name = "lblAveX"
        Me.lblAveX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAveX.RefreshWindow = Nothing
        Me.lblAveX.Size = New System.Drawing.Size(120, 17)
        Me.lblAveX.StopChangeEvent = True
        Me.lblAveX.TabIndex = 14
        Me.lblAveX.Text = "0"
        Me.lblAveX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAveX.TextIdent = ""
        Me.lblAveX.TransparentBackground = True
        Me.lblAveX.UnitNo = -1
        '
        'LabelEx31
        '
        Me.LabelEx31.DataIdent = ""
        Me.LabelEx31.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx31.Location = New System.Drawing.Point(17, 201)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx31.RefreshWindow = Nothing
        Me.LabelEx31.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx31.StopChangeEvent = True
        Me.LabelEx31.TabIndex = 13
        Me.LabelEx31.Text = "平均エッジ位置X : "
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx31.TextIdent = "AveEdgePosX"
        Me.LabelEx31.TransparentBackground = True
        Me.LabelEx31.UnitNo = -1
        '
        'limEdgeXAve
        '
        Me.limEdgeXAve.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeXAve.DataIdent = ""
        Me.limEdgeXAve.DataIdentLow = ""
        Me.limEdgeXAve.DataIdentUpp = ""
        Me.limEdgeXAve.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeXAve.DecimalDigits = 4
        Me.limEdgeXAve.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeXAve.Location = New System.Drawing.Point(124, 222)
        Me.limEdgeXAve.LowValue = CType(-99999.999, Double)
        Me.limEdgeXAve.MaxValue = CType(99999.9999, Double)
        Me.limEdgeXAve.MinValue = CType(-99999.9999, Double)
        Me.limEdgeXAve.Name = "limEdgeXAve"
        Me.limEdgeXAve.RefreshWindow = Nothing
        Me.limEdgeXAve.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeXAve.StopChangeEvent = True
        Me.limEdgeXAve.TabIndex = 12
        Me.limEdgeXAve.Text = "LimitBox6"
        Me.limEdgeXAve.TextIdent = ""
        Me.limEdgeXAve.TransparentBackground = True
        Me.limEdgeXAve.UnitNo = -1
        Me.limEdgeXAve.UppValue = CType(99999.9999, Double)
        '
        'lblMinY
        '
        Me.lblMinY.DataIdent = ""
        Me.lblMinY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMinY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMinY.Location = New System.Drawing.Point(193, 155)
        Me.lblMinY.Name = "lblMinY"
        Me.lblMinY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMinY.RefreshWindow = Nothing
        Me.lblMinY.Size = New System.Drawing.Size(120, 17)
        Me.lblMinY.StopChangeEvent = True
        Me.lblMinY.TabIndex = 11
        Me.lblMinY.Text = "0"
        Me.lblMinY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMinY.TextIdent = ""
        Me.lblMinY.TransparentBackground = True
        Me.lblMinY.UnitNo = -1
        '
        'LabelEx25
        '
        Me.LabelEx25.DataIdent = ""
        Me.LabelEx25.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx25.Location = New System.Drawing.Point(17, 155)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx25.RefreshWindow = Nothing
        Me.LabelEx25.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx25.StopChangeEvent = True
        Me.LabelEx25.TabIndex = 10
        Me.LabelEx25.Text = "最小エッジ位置Y : "
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx25.TextIdent = "MinEdgePosY"
        Me.LabelEx25.TransparentBackground = True
        Me.LabelEx25.UnitNo = -1
        '
        'limEdgeYMin
        '
        Me.limEdgeYMin.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeYMin.DataIdent = ""
        Me.limEdgeYMin.DataIdentLow = ""
        Me.limEdgeYMin.DataIdentUpp = ""
        Me.limEdgeYMin.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeYMin.DecimalDigits = 4
        Me.limEdgeYMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeYMin.Location = New System.Drawing.Point(124, 176)
        Me.limEdgeYMin.LowValue = CType(-99999.999, Double)
        Me.limEdgeYMin.MaxValue = CType(99999.9999, Double)
        Me.limEdgeYMin.MinValue = CType(-99999.9999, Double)
        Me.limEdgeYMin.Name = "limEdgeYMin"
        Me.limEdgeYMin.RefreshWindow = Nothing
        Me.limEdgeYMin.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeYMin.StopChangeEvent = True
        Me.limEdgeYMin.TabIndex = 9
        Me.limEdgeYMin.Text = "LimitBox3"
        Me.limEdgeYMin.TextIdent = ""
        Me.limEdgeYMin.TransparentBackground = True
        Me.limEdgeYMin.UnitNo = -1
        Me.limEdgeYMin.UppValue = CType(99999.9999, Double)
        '
        'lblMinX
        '
        Me.lblMinX.DataIdent = ""
        Me.lblMinX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMinX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMinX.Location = New System.Drawing.Point(193, 110)
        Me.lblMinX.Name = "lblMinX"
        Me.lblMinX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMinX.RefreshWindow = Nothing
        Me.lblMinX.Size = New System.Drawing.Size(120, 17)
        Me.lblMinX.StopChangeEvent = True
        Me.lblMinX.TabIndex = 8
        Me.lblMinX.Text = "0"
        Me.lblMinX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMinX.TextIdent = ""
        Me.lblMinX.TransparentBackground = True
        Me.lblMinX.UnitNo = -1
        '
        'LabelEx27
        '
        Me.LabelEx27.DataIdent = ""
        Me.LabelEx27.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx27.Location = New System.Drawing.Point(17, 110)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx27.RefreshWindow = Nothing
        Me.LabelEx27.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx27.StopChangeEvent = True
        Me.LabelEx27.TabIndex = 7
        Me.LabelEx27.Text = "最小エッジ位置X : "
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx27.TextIdent = "MinEdgePosX"
        Me.LabelEx27.TransparentBackground = True
        Me.LabelEx27.UnitNo = -1
        '
        'limEdgeXMin
        '
        Me.limEdgeXMin.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeXMin.DataIdent = ""
        Me.limEdgeXMin.DataIdentLow = ""
        Me.limEdgeXMin.DataIdentUpp = ""
        Me.limEdgeXMin.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeXMin.DecimalDigits = 4
        Me.limEdgeXMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeXMin.Location = New System.Drawing.Point(124, 131)
        Me.limEdgeXMin.LowValue = CType(-99999.999, Double)
        Me.limEdgeXMin.MaxValue = CType(99999.9999, Double)
        Me.limEdgeXMin.MinValue = CType(-99999.9999, Double)
        Me.limEdgeXMin.Name = "limEdgeXMin"
        Me.limEdgeXMin.RefreshWindow = Nothing
        Me.limEdgeXMin.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeXMin.StopChangeEvent = True
        Me.limEdgeXMin.TabIndex = 6
        Me.limEdgeXMin.Text = "LimitBox4"
        Me.limEdgeXMin.TextIdent = ""
        Me.limEdgeXMin.TransparentBackground = True
        Me.limEdgeXMin.UnitNo = -1
        Me.limEdgeXMin.UppValue = CType(99999.9999, Double)
        '
        'lblMaxY
        '
        Me.lblMaxY.DataIdent = ""
        Me.lblMaxY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMaxY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMaxY.Location = New System.Drawing.Point(193, 65)
        Me.lblMaxY.Name = "lblMaxY"
        Me.lblMaxY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMaxY.RefreshWindow = Nothing
        Me.lblMaxY.Size = New System.Drawing.Size(120, 17)
        Me.lblMaxY.StopChangeEvent = True
        Me.lblMaxY.TabIndex = 5
        Me.lblMaxY.Text = "0"
        Me.lblMaxY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMaxY.TextIdent = ""
        Me.lblMaxY.TransparentBackground = True
        Me.lblMaxY.UnitNo = -1
        '
        'LabelEx23
        '
        Me.LabelEx23.DataIdent = ""
        Me.LabelEx23.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx23.Location = New System.Drawing.Point(17, 65)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx23.RefreshWindow = Nothing
        Me.LabelEx23.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx23.StopChangeEvent = True
        Me.LabelEx23.TabIndex = 4
        Me.LabelEx23.Text = "最大エッジ位置Y : "
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx23.TextIdent = "MaxEdgePosY"
        Me.LabelEx23.TransparentBackground = True
        Me.LabelEx23.UnitNo = -1
        '
        'limEdgeYMax
        '
        Me.limEdgeYMax.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeYMax.DataIdent = ""
        Me.limEdgeYMax.DataIdentLow = ""
        Me.limEdgeYMax.DataIdentUpp = ""
        Me.limEdgeYMax.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeYMax.DecimalDigits = 4
        Me.limEdgeYMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeYMax.Location = New System.Drawing.Point(124, 86)
        Me.limEdgeYMax.LowValue = CType(-99999.999, Double)
        Me.limEdgeYMax.MaxValue = CType(99999.9999, Double)
        Me.limEdgeYMax.MinValue = CType(-99999.9999, Double)
        Me.limEdgeYMax.Name = "limEdgeYMax"
        Me.limEdgeYMax.RefreshWindow = Nothing
        Me.limEdgeYMax.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeYMax.StopChangeEvent = True
        Me.limEdgeYMax.TabIndex = 3
        Me.limEdgeYMax.Text = "LimitBox2"
        Me.limEdgeYMax.TextIdent = ""
        Me.limEdgeYMax.TransparentBackground = True
        Me.limEdgeYMax.UnitNo = -1
        Me.limEdgeYMax.UppValue = CType(99999.9999, Double)
        '
        'lblMaxX
        '
        Me.lblMaxX.DataIdent = ""
        Me.lblMaxX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMaxX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMaxX.Location = New System.Drawing.Point(193, 21)
        Me.lblMaxX.Name = "lblMaxX"
        Me.lblMaxX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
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
        Me.LabelEx20.Location = New System.Drawing.Point(17, 21)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx20.RefreshWindow = Nothing
        Me.LabelEx20.Size = New System.Drawing.Size(170, 17)
        Me.LabelEx20.StopChangeEvent = True
        Me.LabelEx20.TabIndex = 1
        Me.LabelEx20.Text = "最大エッジ位置X : "
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx20.TextIdent = "MaxEdgePosX"
        Me.LabelEx20.TransparentBackground = True
        Me.LabelEx20.UnitNo = -1
        '
        'limEdgeXMax
        '
        Me.limEdgeXMax.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limEdgeXMax.DataIdent = ""
        Me.limEdgeXMax.DataIdentLow = ""
        Me.limEdgeXMax.DataIdentUpp = ""
        Me.limEdgeXMax.DataType = FZ_CustomControl.DATATYPE.None
        Me.limEdgeXMax.DecimalDigits = 4
        Me.limEdgeXMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limEdgeXMax.Location = New System.Drawing.Point(124, 41)
        Me.limEdgeXMax.LowValue = CType(-99999.999, Double)
        Me.limEdgeXMax.MaxValue = CType(99999.9999, Double)
        Me.limEdgeXMax.MinValue = CType(-99999.9999, Double)
        Me.limEdgeXMax.Name = "limEdgeXMax"
        Me.limEdgeXMax.RefreshWindow = Nothing
        Me.limEdgeXMax.Size = New System.Drawing.Size(244, 20)
        Me.limEdgeXMax.StopChangeEvent = True
        Me.limEdgeXMax.TabIndex = 0
        Me.limEdgeXMax.Text = "LimitBox1"
        Me.limEdgeXMax.TextIdent = ""
        Me.limEdgeXMax.TransparentBackground = True
        Me.limEdgeXMax.UnitNo = -1
        Me.limEdgeXMax.UppValue = CType(99999.9999, Double)
        '
        'NonstopForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(398, 632)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNonstop)
        Me.Controls.Add(Me.tsbNonstop)
        Me.Location = New System.Drawing.Point(312, 84)
        Me.Name = "NonstopForm"
        Me.tcNonstop.ResumeLayout(False)
        Me.tabNonstopJudge.ResumeLayout(False)
        Me.grpJudge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents tsbNonstop As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNonstop As System.Windows.Forms.TabControl
    Friend WithEvents tabNonstopJudge As System.Windows.Forms.TabPage
    Friend WithEvents grpJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents lblLostPoint As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx41 As FZ_CustomControl.LabelEx
    Friend WithEvents limLost As FZ_CustomControl.LimitBox
    Friend WithEvents lblAngle As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx37 As FZ_CustomControl.LabelEx
    Friend WithEvents limAngle As FZ_CustomControl.LimitBox
    Friend WithEvents lblDev As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx39 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeDev As FZ_CustomControl.LimitBox
    Friend WithEvents lblShortD As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx33 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeSDMax As FZ_CustomControl.LimitBox
    Friend WithEvents lblLongD As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx35 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeLDMax As FZ_CustomControl.LimitBox
    Friend WithEvents lblAveY As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx29 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeYAve As FZ_CustomControl.LimitBox
    Friend WithEvents lblAveX As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx31 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeXAve As FZ_CustomControl.LimitBox
    Friend WithEvents lblMinY As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx25 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeYMin As FZ_CustomControl.LimitBox
    Friend WithEvents lblMinX As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx27 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeXMin As FZ_CustomControl.LimitBox
    Friend WithEvents lblMaxY As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx23 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeYMax As FZ_CustomControl.LimitBox
    Friend WithEvents lblMaxX As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx20 As FZ_CustomControl.LabelEx
    Friend WithEvents limEdgeXMax As FZ_CustomControl.LimitBox
End Class
