<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.grpDataSet = New FZ_CustomControl.GroupPanel
        Me.listTarget = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.listSetData = New System.Windows.Forms.ListView
        Me.title = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.btnEdit = New FZ_CustomControl.ImageButton
        Me.valRegistNo = New FZ_CustomControl.ValueSetControl
        Me.lblTargetNo = New FZ_CustomControl.LabelEx
        Me.UnitcmbUnit = New FZ_CustomControl.UnitComboBox
        Me.lblRegistNo = New FZ_CustomControl.LabelEx
        Me.lblUnit = New FZ_CustomControl.LabelEx
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.zoomMain = New FZ_CustomControl.ZoomBrowser
        Me.imgMain = New FZ_CustomControl.SetupImageWindow
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpDataSet.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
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
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grpDataSet)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "パラメータ設定"
        '
        'grpDataSet
        '
        Me.grpDataSet.Controls.Add(Me.listTarget)
        Me.grpDataSet.Controls.Add(Me.listSetData)
        Me.grpDataSet.Controls.Add(Me.btnEdit)
        Me.grpDataSet.Controls.Add(Me.valRegistNo)
        Me.grpDataSet.Controls.Add(Me.lblTargetNo)
        Me.grpDataSet.Controls.Add(Me.UnitcmbUnit)
        Me.grpDataSet.Controls.Add(Me.lblRegistNo)
        Me.grpDataSet.Controls.Add(Me.lblUnit)
        Me.grpDataSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataSet.FrameWidth = 2
        Me.grpDataSet.Location = New System.Drawing.Point(13, 15)
        Me.grpDataSet.Name = "grpDataSet"
        Me.grpDataSet.Size = New System.Drawing.Size(342, 620)
        Me.grpDataSet.TextIdent = ""
        Me.grpDataSet.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDataSet.TitleText = "データ設定"
        Me.grpDataSet.TransparentBackground = False
        '
        'listTarget
        '
        Me.listTarget.Columns.Add(Me.ColumnHeader2)
        Me.listTarget.Columns.Add(Me.ColumnHeader3)
        Me.listTarget.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.listTarget.FullRowSelect = True
        Me.listTarget.Location = New System.Drawing.Point(9, 107)
        Me.listTarget.Name = "listTarget"
        Me.listTarget.Size = New System.Drawing.Size(320, 137)
        Me.listTarget.TabIndex = 19
        Me.listTarget.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "No"
        Me.ColumnHeader2.Width = 35
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "対称図形"
        Me.ColumnHeader3.Width = 280
        '
        'listSetData
        '
        Me.listSetData.Columns.Add(Me.title)
        Me.listSetData.Columns.Add(Me.ColumnHeader1)
        Me.listSetData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.listSetData.FullRowSelect = True
        Me.listSetData.Location = New System.Drawing.Point(9, 250)
        Me.listSetData.Name = "listSetData"
        Me.listSetData.Size = New System.Drawing.Size(320, 310)
        Me.listSetData.TabIndex = 15
        Me.listSetData.View = System.Windows.Forms.View.Details
        '
        'title
        '
        Me.title.Text = "データ名"
        Me.title.Width = 95
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "設定値"
        Me.ColumnHeader1.Width = 220
        '
        'btnEdit
        '
        Me.btnEdit.BorderColor = System.Drawing.Color.Empty
        Me.btnEdit.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnEdit.DataIdent = ""
        Me.btnEdit.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnEdit.DropDownMenu = Nothing
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnEdit.Icon = Nothing
        Me.btnEdit.IconDisabled = Nothing
        Me.btnEdit.ImageDisabled = Nothing
        Me.btnEdit.ImageEnabledOFF = Nothing
        Me.btnEdit.ImageEnabledON = Nothing
        Me.btnEdit.Location = New System.Drawing.Point(249, 565)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RefreshWindow = Nothing
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.StopChangeEvent = True
        Me.btnEdit.TabIndex = 17
        Me.btnEdit.Text = "編集"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEdit.TextIdent = ""
        Me.btnEdit.TransparentBackground = False
        Me.btnEdit.UnitNo = -1
        '
        'valRegistNo
        '
        Me.valRegistNo.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.valRegistNo.DataIdent = "registFigureNo"
        Me.valRegistNo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.valRegistNo.DecimalDigits = 0
        Me.valRegistNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.valRegistNo.Interval = 1
        Me.valRegistNo.Location = New System.Drawing.Point(205, 54)
        Me.valRegistNo.MaxValue = 999
        Me.valRegistNo.MinValue = 0
        Me.valRegistNo.Name = "valRegistNo"
        Me.valRegistNo.PushChange = 1
        Me.valRegistNo.PushMargin = 500
        Me.valRegistNo.RefreshWindow = Nothing
        Me.valRegistNo.Size = New System.Drawing.Size(124, 25)
        Me.valRegistNo.StopChangeEvent = True
        Me.valRegistNo.TabIndex = 13
        Me.valRegistNo.Text = "ValueSetControl1"
        Me.valRegistNo.TextIdent = ""
        Me.valRegistNo.TransparentBackground = True
        Me.valRegistNo.UnitNo = -1
        Me.valRegistNo.Value = 0
        '
        'lblTargetNo
        '
        Me.lblTargetNo.DataIdent = ""
        Me.lblTargetNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblTargetNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTargetNo.Location = New System.Drawing.Point(9, 87)
        Me.lblTargetNo.Name = "lblTargetNo"
        Me.lblTargetNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTargetNo.RefreshWindow = Nothing
        Me.lblTargetNo.Size = New System.Drawing.Size(176, 16)
        Me.lblTargetNo.StopChangeEvent = True
        Me.lblTargetNo.TabIndex = 11
        Me.lblTargetNo.Text = "対象図形 :"
        Me.lblTargetNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTargetNo.TextIdent = ""
        Me.lblTargetNo.TransparentBackground = True
        Me.lblTargetNo.UnitNo = -1
        '
        'UnitcmbUnit
        '
        Me.UnitcmbUnit.DataIdent = "targetUnitNo"
        Me.UnitcmbUnit.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.UnitcmbUnit.FilterCategory = FZ_CustomControl.MEMCATE.UNDECIDED
        Me.UnitcmbUnit.FilterItemName = ""
        Me.UnitcmbUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.UnitcmbUnit.ItemNo = -1
        Me.UnitcmbUnit.Location = New System.Drawing.Point(139, 22)
        Me.UnitcmbUnit.MaxUnitNo = 9999
        Me.UnitcmbUnit.MinUnitNo = 0
        Me.UnitcmbUnit.Name = "UnitcmbUnit"
        Me.UnitcmbUnit.NothingString = "<なし>"
        Me.UnitcmbUnit.RefreshWindow = Nothing
        Me.UnitcmbUnit.Size = New System.Drawing.Size(190, 20)
        Me.UnitcmbUnit.StopChangeEvent = True
        Me.UnitcmbUnit.SupportNothing = False
        Me.UnitcmbUnit.TabIndex = 10
        Me.UnitcmbUnit.TextIdent = ""
        Me.UnitcmbUnit.TransparentBackground = True
        Me.UnitcmbUnit.UnitNo = -1
        '
        'lblRegistNo
        '
        Me.lblRegistNo.DataIdent = ""
        Me.lblRegistNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblRegistNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblRegistNo.Location = New System.Drawing.Point(9, 59)
        Me.lblRegistNo.Name = "lblRegistNo"
        Me.lblRegistNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRegistNo.RefreshWindow = Nothing
        Me.lblRegistNo.Size = New System.Drawing.Size(176, 16)
        Me.lblRegistNo.StopChangeEvent = True
        Me.lblRegistNo.TabIndex = 4
        Me.lblRegistNo.Text = "登録図形No :"
        Me.lblRegistNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblRegistNo.TextIdent = ""
        Me.lblRegistNo.TransparentBackground = True
        Me.lblRegistNo.UnitNo = -1
        '
        'lblUnit
        '
        Me.lblUnit.DataIdent = ""
        Me.lblUnit.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblUnit.Location = New System.Drawing.Point(9, 27)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUnit.RefreshWindow = Nothing
        Me.lblUnit.Size = New System.Drawing.Size(124, 19)
        Me.lblUnit.StopChangeEvent = True
        Me.lblUnit.TabIndex = 1
        Me.lblUnit.Text = "対象ユニット :"
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnit.TextIdent = ""
        Me.lblUnit.TransparentBackground = True
        Me.lblUnit.UnitNo = -1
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
        Me.zoomMain.TabIndex = 6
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
        Me.imgMain.subNo = 0
        Me.imgMain.TabIndex = 5
        Me.imgMain.throughDisp = False
        Me.imgMain.TransparentBackground = True
        Me.imgMain.unitNo = -1
        Me.imgMain.ZoomPosX = 0
        Me.imgMain.ZoomPosY = 0
        Me.imgMain.ZoomRate = 100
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
        Me.tabMenu1.ResumeLayout(False)
        Me.grpDataSet.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents grpDataSet As FZ_CustomControl.GroupPanel
    Friend WithEvents lblRegistNo As FZ_CustomControl.LabelEx
    Friend WithEvents lblUnit As FZ_CustomControl.LabelEx
    Friend WithEvents UnitcmbUnit As FZ_CustomControl.UnitComboBox
    Friend WithEvents lblTargetNo As FZ_CustomControl.LabelEx
    Friend WithEvents valRegistNo As FZ_CustomControl.ValueSetControl
    Friend WithEvents listSetData As System.Windows.Forms.ListView
    Friend WithEvents title As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnEdit As FZ_CustomControl.ImageButton
    Friend WithEvents listTarget As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow

End Class
