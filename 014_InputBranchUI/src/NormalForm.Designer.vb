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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons()
        Me.tcNormal = New System.Windows.Forms.TabControl()
        Me.tabMenu1 = New System.Windows.Forms.TabPage()
        Me.btnHelp = New FZ_CustomControl.ImageButton()
        Me.btnCancel = New FZ_CustomControl.ImageButton()
        Me.btnOK = New FZ_CustomControl.ImageButton()
        Me.grpCondition = New FZ_CustomControl.GroupPanel()
        Me.UnitcmbUnit = New FZ_CustomControl.UnitComboBox()
        Me.lstvCondition = New System.Windows.Forms.ListView()
        Me.lblUnit = New FZ_CustomControl.LabelEx()
        Me.lblDiInputData = New FZ_CustomControl.LabelEx()
        Me.lblDiInput = New FZ_CustomControl.LabelEx()
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpCondition.SuspendLayout()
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
        Me.tcNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNormal.Location = New System.Drawing.Point(0, 16)
        Me.tcNormal.Name = "tcNormal"
        Me.tcNormal.SelectedIndex = 0
        Me.tcNormal.Size = New System.Drawing.Size(1024, 728)
        Me.tcNormal.TabIndex = 1
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.grpCondition)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "設定"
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
        'grpCondition
        '
        Me.grpCondition.Controls.Add(Me.UnitcmbUnit)
        Me.grpCondition.Controls.Add(Me.lstvCondition)
        Me.grpCondition.Controls.Add(Me.lblUnit)
        Me.grpCondition.Controls.Add(Me.lblDiInputData)
        Me.grpCondition.Controls.Add(Me.lblDiInput)
        Me.grpCondition.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpCondition.FrameWidth = 2
        Me.grpCondition.Location = New System.Drawing.Point(13, 15)
        Me.grpCondition.Name = "grpCondition"
        Me.grpCondition.Size = New System.Drawing.Size(341, 591)
        Me.grpCondition.TextIdent = ""
        Me.grpCondition.TitleColor = System.Drawing.Color.Black
        Me.grpCondition.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpCondition.TitleText = "分岐先設定"
        Me.grpCondition.TransparentBackground = False
        '
        'UnitcmbUnit
        '
        Me.UnitcmbUnit.DataIdent = ""
        Me.UnitcmbUnit.DataType = FZ_CustomControl.DATATYPE.None
        Me.UnitcmbUnit.FilterCategory = FZ_FormBase.FZ_Define.CATEGORY.CATEGORY_ALL
        Me.UnitcmbUnit.FilterItemName = ""
        Me.UnitcmbUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.UnitcmbUnit.ItemNo = -1
        Me.UnitcmbUnit.Location = New System.Drawing.Point(137, 553)
        Me.UnitcmbUnit.MaxUnitNo = 9999
        Me.UnitcmbUnit.MinUnitNo = -1
        Me.UnitcmbUnit.Name = "UnitcmbUnit"
        Me.UnitcmbUnit.NothingString = "(処理終了)"
        Me.UnitcmbUnit.RefreshWindow = Nothing
        Me.UnitcmbUnit.Size = New System.Drawing.Size(190, 20)
        Me.UnitcmbUnit.StopChangeEvent = True
        Me.UnitcmbUnit.SupportNothing = False
        Me.UnitcmbUnit.TabIndex = 24
        Me.UnitcmbUnit.TextIdent = ""
        Me.UnitcmbUnit.TransparentBackground = True
        Me.UnitcmbUnit.UnitNo = -1
        '
        'lstvCondition
        '
        Me.lstvCondition.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstvCondition.FullRowSelect = True
        Me.lstvCondition.Location = New System.Drawing.Point(9, 25)
        Me.lstvCondition.Name = "lstvCondition"
        Me.lstvCondition.Size = New System.Drawing.Size(318, 484)
        Me.lstvCondition.TabIndex = 18
        Me.lstvCondition.View = System.Windows.Forms.View.Details
        '
        'lblUnit
        '
        Me.lblUnit.DataIdent = ""
        Me.lblUnit.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblUnit.Location = New System.Drawing.Point(9, 555)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.RefreshWindow = Nothing
        Me.lblUnit.Size = New System.Drawing.Size(130, 16)
        Me.lblUnit.StopChangeEvent = True
        Me.lblUnit.TabIndex = 22
        Me.lblUnit.Text = "分岐先ユニット : "
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblUnit.TextIdent = ""
        Me.lblUnit.TransparentBackground = True
        Me.lblUnit.UnitNo = -1
        '
        'lblDiInputData
        '
        Me.lblDiInputData.DataIdent = ""
        Me.lblDiInputData.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDiInputData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDiInputData.Location = New System.Drawing.Point(111, 522)
        Me.lblDiInputData.Name = "lblDiInputData"
        Me.lblDiInputData.RefreshWindow = Nothing
        Me.lblDiInputData.Size = New System.Drawing.Size(60, 16)
        Me.lblDiInputData.StopChangeEvent = True
        Me.lblDiInputData.TabIndex = 23
        Me.lblDiInputData.Text = "000000"
        Me.lblDiInputData.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDiInputData.TextIdent = ""
        Me.lblDiInputData.TransparentBackground = True
        Me.lblDiInputData.UnitNo = -1
        '
        'lblDiInput
        '
        Me.lblDiInput.DataIdent = ""
        Me.lblDiInput.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDiInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDiInput.Location = New System.Drawing.Point(9, 522)
        Me.lblDiInput.Name = "lblDiInput"
        Me.lblDiInput.RefreshWindow = Nothing
        Me.lblDiInput.Size = New System.Drawing.Size(96, 16)
        Me.lblDiInput.StopChangeEvent = True
        Me.lblDiInput.TabIndex = 21
        Me.lblDiInput.Text = "DI入力信号 : "
        Me.lblDiInput.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDiInput.TextIdent = ""
        Me.lblDiInput.TransparentBackground = True
        Me.lblDiInput.UnitNo = -1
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
        Me.grpCondition.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents grpCondition As FZ_CustomControl.GroupPanel
    Friend WithEvents lstvCondition As System.Windows.Forms.ListView
    Friend WithEvents UnitcmbUnit As FZ_CustomControl.UnitComboBox
    Friend WithEvents lblDiInputData As FZ_CustomControl.LabelEx
    Friend WithEvents lblUnit As FZ_CustomControl.LabelEx
    Friend WithEvents lblDiInput As FZ_CustomControl.LabelEx

End Class
