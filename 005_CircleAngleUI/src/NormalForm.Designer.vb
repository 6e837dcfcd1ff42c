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

    'メモ:以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.figsetAria = New FZ_CustomControl.FigureSetControl
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.grpParam = New FZ_CustomControl.GroupPanel
        Me.cmbMode = New FZ_CustomControl.ComboBoxEx
        Me.valAdgeInterval = New FZ_CustomControl.ValueSetControl
        Me.valAngle = New FZ_CustomControl.ValueSetControl
        Me.LabelEx2 = New FZ_CustomControl.LabelEx
        Me.lblMode = New FZ_CustomControl.LabelEx
        Me.lblCutAngle = New FZ_CustomControl.LabelEx
        Me.tabMenu3 = New System.Windows.Forms.TabPage
        Me.coorsetPoint = New FZ_CustomControl.CoordinateSetControl
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpParam.SuspendLayout()
        Me.tabMenu3.SuspendLayout()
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
        Me.tcNormal.Controls.Add(Me.tabMenu3)
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.figsetAria)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grpParam)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "領域設定"
        '
        'figsetAria
        '
        Me.figsetAria.CautionMessage = "図形登録してください"
        Me.figsetAria.CautionMessageFont = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.figsetAria.CircleMode = 0
        Me.figsetAria.DataIdent = ""
        Me.figsetAria.DataIdentNum_Figure = 0
        Me.figsetAria.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.figsetAria.DeleteDisable = False
        Me.figsetAria.FigureKind = 0
        Me.figsetAria.FigureMax = 1
        Me.figsetAria.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.figsetAria.ImageWindow = Nothing
        Me.figsetAria.LineArrowMode = False
        Me.figsetAria.Location = New System.Drawing.Point(13, 152)
        Me.figsetAria.Name = "figsetAria"
        Me.figsetAria.OrNotEnabled = True
        Me.figsetAria.RefreshWindow = Nothing
        Me.figsetAria.SelectedIndex = 0
        Me.figsetAria.Size = New System.Drawing.Size(320, 420)
        Me.figsetAria.StopChangeEvent = True
        Me.figsetAria.TabIndex = 5
        Me.figsetAria.TextIdent = ""
        Me.figsetAria.TransparentBackground = True
        Me.figsetAria.UnitNo = -1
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
        Me.imgMain.magnification = -1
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
        'grpParam
        '
        Me.grpParam.Controls.Add(Me.cmbMode)
        Me.grpParam.Controls.Add(Me.valAdgeInterval)
        Me.grpParam.Controls.Add(Me.valAngle)
        Me.grpParam.Controls.Add(Me.LabelEx2)
        Me.grpParam.Controls.Add(Me.lblMode)
        Me.grpParam.Controls.Add(Me.lblCutAngle)
        Me.grpParam.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpParam.FrameWidth = 2
        Me.grpParam.Location = New System.Drawing.Point(13, 15)
        Me.grpParam.Name = "grpParam"
        Me.grpParam.Size = New System.Drawing.Size(320, 131)
        Me.grpParam.TextIdent = ""
        Me.grpParam.TitleColor = System.Drawing.Color.Black
        Me.grpParam.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpParam.TitleText = "検出条件"
        Me.grpParam.TransparentBackground = False
        '
        'cmbMode
        '
        Me.cmbMode.DataIdent = "mode"
        Me.cmbMode.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMode.Location = New System.Drawing.Point(196, 25)
        Me.cmbMode.Name = "cmbMode"
        Me.cmbMode.RefreshWindow = Nothing
        Me.cmbMode.Size = New System.Drawing.Size(110, 20)
        Me.cmbMode.TabIndex = 9
        Me.cmbMode.UnitNo = -1
        '
        'valAdgeInterval
        '
        Me.valAdgeInterval.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valAdgeInterval.DataIdent = "edgePitch"
        Me.valAdgeInterval.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valAdgeInterval.DecimalDigits = 0
        Me.valAdgeInterval.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valAdgeInterval.Interval = 100
        Me.valAdgeInterval.Location = New System.Drawing.Point(166, 87)
        Me.valAdgeInterval.MaxValue = 99
        Me.valAdgeInterval.MinValue = 1
        Me.valAdgeInterval.Name = "valAdgeInterval"
        Me.valAdgeInterval.PushChange = 1
        Me.valAdgeInterval.PushMargin = 500
        Me.valAdgeInterval.RefreshWindow = Nothing
        Me.valAdgeInterval.Size = New System.Drawing.Size(140, 25)
        Me.valAdgeInterval.StopChangeEvent = True
        Me.valAdgeInterval.TabIndex = 8
        Me.valAdgeInterval.Text = "ValueSetControl1"
        Me.valAdgeInterval.TextIdent = ""
        Me.valAdgeInterval.TransparentBackground = True
        Me.valAdgeInterval.UnitNo = -1
        Me.valAdgeInterval.Value = 10
        '
        'valAngle
        '
        Me.valAngle.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valAngle.DataIdent = "thinning"
        Me.valAngle.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valAngle.DecimalDigits = 1
        Me.valAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valAngle.Interval = 100
        Me.valAngle.Location = New System.Drawing.Point(166, 56)
        Me.valAngle.MaxValue = 10
        Me.valAngle.MinValue = 0.1
        Me.valAngle.Name = "valAngle"
        Me.valAngle.PushChange = 0.1
        Me.valAngle.PushMargin = 500
        Me.valAngle.RefreshWindow = Nothing
        Me.valAngle.Size = New System.Drawing.Size(140, 25)
        Me.valAngle.StopChangeEvent = True
        Me.valAngle.TabIndex = 7
        Me.valAngle.Text = "ValueSetControl1"
        Me.valAngle.TextIdent = ""
        Me.valAngle.TransparentBackground = True
        Me.valAngle.UnitNo = -1
        Me.valAngle.Value = 0.4
        '
        'LabelEx2
        '
        Me.LabelEx2.DataIdent = ""
        Me.LabelEx2.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx2.Location = New System.Drawing.Point(9, 93)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.RefreshWindow = Nothing
        Me.LabelEx2.Size = New System.Drawing.Size(138, 20)
        Me.LabelEx2.StopChangeEvent = True
        Me.LabelEx2.TabIndex = 1
        Me.LabelEx2.Text = "エッジ間隔 : "
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx2.TextIdent = ""
        Me.LabelEx2.TransparentBackground = True
        Me.LabelEx2.UnitNo = -1
        '
        'lblMode
        '
        Me.lblMode.DataIdent = ""
        Me.lblMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMode.Location = New System.Drawing.Point(9, 26)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.RefreshWindow = Nothing
        Me.lblMode.Size = New System.Drawing.Size(175, 19)
        Me.lblMode.StopChangeEvent = True
        Me.lblMode.TabIndex = 0
        Me.lblMode.Text = "検出モード : "
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMode.TextIdent = ""
        Me.lblMode.TransparentBackground = True
        Me.lblMode.UnitNo = -1
        '
        'lblCutAngle
        '
        Me.lblCutAngle.DataIdent = ""
        Me.lblCutAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCutAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCutAngle.Location = New System.Drawing.Point(9, 62)
        Me.lblCutAngle.Name = "lblCutAngle"
        Me.lblCutAngle.RefreshWindow = Nothing
        Me.lblCutAngle.Size = New System.Drawing.Size(153, 19)
        Me.lblCutAngle.StopChangeEvent = True
        Me.lblCutAngle.TabIndex = 0
        Me.lblCutAngle.Text = "刻み角度 : "
        Me.lblCutAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCutAngle.TextIdent = ""
        Me.lblCutAngle.TransparentBackground = True
        Me.lblCutAngle.UnitNo = -1
        '
        'tabMenu3
        '
        Me.tabMenu3.Controls.Add(Me.coorsetPoint)
        Me.tabMenu3.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu3.Name = "tabMenu3"
        Me.tabMenu3.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu3.Text = "出力パラメータ"
        '
        'coorsetPoint
        '
        Me.coorsetPoint.CalibrationMode = 1
        Me.coorsetPoint.CalibrationModeSupport = False
        Me.coorsetPoint.CoordinateData = 3
        Me.coorsetPoint.DataIdent = "outputCoordinate"
        Me.coorsetPoint.DataIdentCalibrationMode = "calibration"
        Me.coorsetPoint.DataIdentPositionMode = "outputCoordinate"
        Me.coorsetPoint.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.coorsetPoint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.coorsetPoint.Location = New System.Drawing.Point(13, 15)
        Me.coorsetPoint.Name = "coorsetPoint"
        Me.coorsetPoint.RefreshWindow = Nothing
        Me.coorsetPoint.ScrollModeSupport = False
        Me.coorsetPoint.ScrollMode = 1
        Me.coorsetPoint.Size = New System.Drawing.Size(341, 145)
        Me.coorsetPoint.StopChangeEvent = True
        Me.coorsetPoint.TabIndex = 6
        Me.coorsetPoint.TextIdent = ""
        Me.coorsetPoint.TransparentBackground = True
        Me.coorsetPoint.UnitNo = -1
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
        Me.grpParam.ResumeLayout(False)
        Me.tabMenu3.ResumeLayout(False)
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
    Friend WithEvents figsetAria As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpParam As FZ_CustomControl.GroupPanel
    Friend WithEvents lblMode As FZ_CustomControl.LabelEx
    Friend WithEvents lblCutAngle As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx2 As FZ_CustomControl.LabelEx
    Friend WithEvents tabMenu3 As System.Windows.Forms.TabPage
    Friend WithEvents coorsetPoint As FZ_CustomControl.CoordinateSetControl
    Friend WithEvents valAngle As FZ_CustomControl.ValueSetControl
    Friend WithEvents valAdgeInterval As FZ_CustomControl.ValueSetControl
    Friend WithEvents cmbMode As FZ_CustomControl.ComboBoxEx

End Class
