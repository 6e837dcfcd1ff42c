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
        Me.lblEdgeWithAve = New FZ_CustomControl.LabelEx
        Me.LabelEx27 = New FZ_CustomControl.LabelEx
        Me.limAveWidth = New FZ_CustomControl.LimitBox
        Me.lblEdgeWithMin = New FZ_CustomControl.LabelEx
        Me.LabelEx23 = New FZ_CustomControl.LabelEx
        Me.limMinWidth = New FZ_CustomControl.LimitBox
        Me.lblEdgeWithMax = New FZ_CustomControl.LabelEx
        Me.LabelEx20 = New FZ_CustomControl.LabelEx
        Me.limMaxWidth = New FZ_CustomControl.LimitBox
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
        Me.btnOK.Location = New System.Drawing.Point(223, 491)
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
        Me.btnCancel.Location = New System.Drawing.Point(309, 491)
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
        Me.tcNonstop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcNonstop.Controls.Add(Me.tabNonstopJudge)
        Me.tcNonstop.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNonstop.Location = New System.Drawing.Point(0, 16)
        Me.tcNonstop.Name = "tcNonstop"
        Me.tcNonstop.SelectedIndex = 0
        Me.tcNonstop.Size = New System.Drawing.Size(400, 560)
        Me.tcNonstop.TabIndex = 3
        '
        'tabNonstopJudge
        '
        Me.tabNonstopJudge.Controls.Add(Me.grpJudge)
        Me.tabNonstopJudge.Controls.Add(Me.btnOK)
        Me.tabNonstopJudge.Controls.Add(Me.btnCancel)
        Me.tabNonstopJudge.Location = New System.Drawing.Point(4, 22)
        Me.tabNonstopJudge.Name = "tabNonstopJudge"
        Me.tabNonstopJudge.Size = New System.Drawing.Size(392, 534)
        Me.tabNonstopJudge.Text = "判定条件"
        '
        'grpJudge
        '
        Me.grpJudge.Controls.Add(Me.lblLostPoint)
        Me.grpJudge.Controls.Add(Me.LabelEx41)
        Me.grpJudge.Controls.Add(Me.limLost)
        Me.grpJudge.Controls.Add(Me.lblEdgeWithAve)
        Me.grpJudge.Controls.Add(Me.LabelEx27)
        Me.grpJudge.Controls.Add(Me.limAveWidth)
        Me.grpJudge.Controls.Add(Me.lblEdgeWithMin)
        Me.grpJudge.Controls.Add(Me.LabelEx23)
        Me.grpJudge.Controls.Add(Me.limMinWidth)
        Me.grpJudge.Controls.Add(Me.lblEdgeWithMax)
        Me.grpJudge.Controls.Add(Me.LabelEx20)
        Me.grpJudge.Controls.Add(Me.limMaxWidth)
        Me.grpJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpJudge.FrameWidth = 2
        Me.grpJudge.Location = New System.Drawing.Point(3, 8)
        Me.grpJudge.Name = "grpJudge"
        Me.grpJudge.Size = New System.Drawing.Size(386, 274)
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
        Me.lblLostPoint.Location = New System.Drawing.Point(161, 166)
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
        Me.LabelEx41.Location = New System.Drawing.Point(12, 166)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx41.RefreshWindow = Nothing
        Me.LabelEx41.Size = New System.Drawing.Size(120, 17)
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
        Me.limLost.Location = New System.Drawing.Point(124, 189)
        Me.limLost.LowValue = 0
        Me.limLost.MaxValue = 100
        Me.limLost.MinValue = 0
        Me.limLost.Name = "limLost"
        Me.limLost.RefreshWindow = Nothing
        Me.limLost.Size = New System.Drawing.Size(244, 20)
        Me.limLost.StopChangeEvent = True
        Me.limLost.TabIndex = 30
        Me.limLost.Text = "LimitBox11"
        Me.limLost.TextIdent = ""
        Me.limLost.TransparentBackground = True
        Me.limLost.UnitNo = -1
        Me.limLost.UppValue = 100
        '
        'lblEdgeWithAve
        '
        Me.lblEdgeWithAve.DataIdent = ""
        Me.lblEdgeWithAve.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeWithAve.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeWithAve.Location = New System.Drawing.Point(161, 117)
        Me.lblEdgeWithAve.Name = "lblEdgeWithAve"
        Me.lblEdgeWithAve.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeWithAve.RefreshWindow = Nothing
        Me.lblEdgeWithAve.Size = New System.Drawing.Size(120, 17)
        Me.lblEdgeWithAve.StopChangeEvent = True
        Me.lblEdgeWithAve.TabIndex = 8
        Me.lblEdgeWithAve.Text = "0"
        Me.lblEdgeWithAve.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeWithAve.TextIdent = ""
        Me.lblEdgeWithAve.TransparentBackground = True
        Me.lblEdgeWithAve.UnitNo = -1
        '
        'LabelEx27
        '
        Me.LabelEx27.DataIdent = ""
        Me.LabelEx27.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx27.Location = New System.Drawing.Point(12, 117)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx27.RefreshWindow = Nothing
        Me.LabelEx27.Size = New System.Drawing.Size(120, 17)
        Me.LabelEx27.StopChangeEvent = True
        Me.LabelEx27.TabIndex = 7
        Me.LabelEx27.Text = "平均エッジ幅 : "
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx27.TextIdent = "AveEdgeWidth"
        Me.LabelEx27.TransparentBackground = True
        Me.LabelEx27.UnitNo = -1
        '
        'limAveWidth
        '
        Me.limAveWidth.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limAveWidth.DataIdent = ""
        Me.limAveWidth.DataIdentLow = ""
        Me.limAveWidth.DataIdentUpp = ""
        Me.limAveWidth.DataType = FZ_CustomControl.DATATYPE.None
        Me.limAveWidth.DecimalDigits = 4
        Me.limAveWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limAveWidth.Location = New System.Drawing.Point(124, 140)
        Me.limAveWidth.LowValue = 0
        Me.limAveWidth.MaxValue = 99999.9999
        Me.limAveWidth.MinValue = 0
        Me.limAveWidth.Name = "limAveWidth"
        Me.limAveWidth.RefreshWindow = Nothing
        Me.limAveWidth.Size = New System.Drawing.Size(244, 20)
        Me.limAveWidth.StopChangeEvent = True
        Me.limAveWidth.TabIndex = 6
        Me.limAveWidth.Text = "LimitBox4"
        Me.limAveWidth.TextIdent = ""
        Me.limAveWidth.TransparentBackground = True
        Me.limAveWidth.UnitNo = -1
        Me.limAveWidth.UppValue = 99999.9999
        '
        'lblEdgeWithMin
        '
        Me.lblEdgeWithMin.DataIdent = ""
        Me.lblEdgeWithMin.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeWithMin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeWithMin.Location = New System.Drawing.Point(161, 68)
        Me.lblEdgeWithMin.Name = "lblEdgeWithMin"
        Me.lblEdgeWithMin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeWithMin.RefreshWindow = Nothing
        Me.lblEdgeWithMin.Size = New System.Drawing.Size(120, 17)
        Me.lblEdgeWithMin.StopChangeEvent = True
        Me.lblEdgeWithMin.TabIndex = 5
        Me.lblEdgeWithMin.Text = "0"
        Me.lblEdgeWithMin.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeWithMin.TextIdent = ""
        Me.lblEdgeWithMin.TransparentBackground = True
        Me.lblEdgeWithMin.UnitNo = -1
        '
        'LabelEx23
        '
        Me.LabelEx23.DataIdent = ""
        Me.LabelEx23.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx23.Location = New System.Drawing.Point(12, 68)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx23.RefreshWindow = Nothing
        Me.LabelEx23.Size = New System.Drawing.Size(120, 17)
        Me.LabelEx23.StopChangeEvent = True
        Me.LabelEx23.TabIndex = 4
        Me.LabelEx23.Text = "最小エッジ幅 : "
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx23.TextIdent = "MinEdgeWidth"
        Me.LabelEx23.TransparentBackground = True
        Me.LabelEx23.UnitNo = -1
        '
        'limMinWidth
        '
        Me.limMinWidth.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limMinWidth.DataIdent = ""
        Me.limMinWidth.DataIdentLow = ""
        Me.limMinWidth.DataIdentUpp = ""
        Me.limMinWidth.DataType = FZ_CustomControl.DATATYPE.None
        Me.limMinWidth.DecimalDigits = 4
        Me.limMinWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limMinWidth.Location = New System.Drawing.Point(124, 91)
        Me.limMinWidth.LowValue = 0
        Me.limMinWidth.MaxValue = 99999.9999
        Me.limMinWidth.MinValue = 0
        Me.limMinWidth.Name = "limMinWidth"
        Me.limMinWidth.RefreshWindow = Nothing
        Me.limMinWidth.Size = New System.Drawing.Size(244, 20)
        Me.limMinWidth.StopChangeEvent = True
        Me.limMinWidth.TabIndex = 3
        Me.limMinWidth.Text = "LimitBox2"
        Me.limMinWidth.TextIdent = ""
        Me.limMinWidth.TransparentBackground = True
        Me.limMinWidth.UnitNo = -1
        Me.limMinWidth.UppValue = 99999.9999
        '
        'lblEdgeWithMax
        '
        Me.lblEdgeWithMax.DataIdent = ""
        Me.lblEdgeWithMax.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblEdgeWithMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblEdgeWithMax.Location = New System.Drawing.Point(161, 19)
        Me.lblEdgeWithMax.Name = "lblEdgeWithMax"
        Me.lblEdgeWithMax.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblEdgeWithMax.RefreshWindow = Nothing
        Me.lblEdgeWithMax.Size = New System.Drawing.Size(120, 17)
        Me.lblEdgeWithMax.StopChangeEvent = True
        Me.lblEdgeWithMax.TabIndex = 2
        Me.lblEdgeWithMax.Text = "0"
        Me.lblEdgeWithMax.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblEdgeWithMax.TextIdent = ""
        Me.lblEdgeWithMax.TransparentBackground = True
        Me.lblEdgeWithMax.UnitNo = -1
        '
        'LabelEx20
        '
        Me.LabelEx20.DataIdent = ""
        Me.LabelEx20.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx20.Location = New System.Drawing.Point(12, 21)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx20.RefreshWindow = Nothing
        Me.LabelEx20.Size = New System.Drawing.Size(120, 17)
        Me.LabelEx20.StopChangeEvent = True
        Me.LabelEx20.TabIndex = 1
        Me.LabelEx20.Text = "最大エッジ幅 : "
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx20.TextIdent = "MaxEdgeWidth"
        Me.LabelEx20.TransparentBackground = True
        Me.LabelEx20.UnitNo = -1
        '
        'limMaxWidth
        '
        Me.limMaxWidth.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limMaxWidth.DataIdent = ""
        Me.limMaxWidth.DataIdentLow = ""
        Me.limMaxWidth.DataIdentUpp = ""
        Me.limMaxWidth.DataType = FZ_CustomControl.DATATYPE.None
        Me.limMaxWidth.DecimalDigits = 4
        Me.limMaxWidth.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limMaxWidth.Location = New System.Drawing.Point(124, 42)
        Me.limMaxWidth.LowValue = 0
        Me.limMaxWidth.MaxValue = 99999.9999
        Me.limMaxWidth.MinValue = 0
        Me.limMaxWidth.Name = "limMaxWidth"
        Me.limMaxWidth.RefreshWindow = Nothing
        Me.limMaxWidth.Size = New System.Drawing.Size(244, 20)
        Me.limMaxWidth.StopChangeEvent = True
        Me.limMaxWidth.TabIndex = 0
        Me.limMaxWidth.Text = "LimitBox1"
        Me.limMaxWidth.TextIdent = ""
        Me.limMaxWidth.TransparentBackground = True
        Me.limMaxWidth.UnitNo = -1
        Me.limMaxWidth.UppValue = 99999.9999
        '
        'NonstopForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(398, 575)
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
    Friend WithEvents lblEdgeWithAve As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx27 As FZ_CustomControl.LabelEx
    Friend WithEvents limAveWidth As FZ_CustomControl.LimitBox
    Friend WithEvents LabelEx23 As FZ_CustomControl.LabelEx
    Friend WithEvents limMinWidth As FZ_CustomControl.LimitBox
    Friend WithEvents lblEdgeWithMax As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx20 As FZ_CustomControl.LabelEx
    Friend WithEvents limMaxWidth As FZ_CustomControl.LimitBox
    Friend WithEvents lblEdgeWithMin As FZ_CustomControl.LabelEx

End Class
