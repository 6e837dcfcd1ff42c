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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        Me.tsbNormal = New FZ_CustomControl.TabSwitchButtons
        Me.tcNormal = New System.Windows.Forms.TabControl
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.grpConditionSet = New FZ_CustomControl.GroupPanel
        Me.cmbCondition = New FZ_CustomControl.ComboBoxEx
        Me.UnitcmbNo = New FZ_CustomControl.UnitComboBox
        Me.UnitcmbYes = New FZ_CustomControl.UnitComboBox
        Me.CalcBoxB = New FZ_CustomControl.CalculationBox
        Me.CalcBoxA = New FZ_CustomControl.CalculationBox
        Me.lblConditionUnit = New FZ_CustomControl.LabelEx
        Me.lblB = New FZ_CustomControl.LabelEx
        Me.lblA = New FZ_CustomControl.LabelEx
        Me.lblCondition = New FZ_CustomControl.LabelEx
        Me.lblNo = New FZ_CustomControl.LabelEx
        Me.lblYes = New FZ_CustomControl.LabelEx
        Me.btnHelp = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.tcNormal.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.grpConditionSet.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = Nothing
        Me.tsbNormal.ButtonImageOFF = Nothing
        Me.tsbNormal.ButtonImageON = Nothing
        Me.tsbNormal.ButtonWidth = 120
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
        Me.tabMenu1.Controls.Add(Me.grpConditionSet)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "条件分岐"
        '
        'grpConditionSet
        '
        Me.grpConditionSet.Controls.Add(Me.cmbCondition)
        Me.grpConditionSet.Controls.Add(Me.UnitcmbNo)
        Me.grpConditionSet.Controls.Add(Me.UnitcmbYes)
        Me.grpConditionSet.Controls.Add(Me.CalcBoxB)
        Me.grpConditionSet.Controls.Add(Me.CalcBoxA)
        Me.grpConditionSet.Controls.Add(Me.lblConditionUnit)
        Me.grpConditionSet.Controls.Add(Me.lblB)
        Me.grpConditionSet.Controls.Add(Me.lblA)
        Me.grpConditionSet.Controls.Add(Me.lblCondition)
        Me.grpConditionSet.Controls.Add(Me.lblNo)
        Me.grpConditionSet.Controls.Add(Me.lblYes)
        Me.grpConditionSet.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpConditionSet.FrameWidth = 2
        Me.grpConditionSet.Location = New System.Drawing.Point(13, 15)
        Me.grpConditionSet.Name = "grpConditionSet"
        Me.grpConditionSet.Size = New System.Drawing.Size(341, 249)
        Me.grpConditionSet.TextIdent = ""
        Me.grpConditionSet.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpConditionSet.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpConditionSet.TitleText = "条件式"
        Me.grpConditionSet.TransparentBackground = False
        '
        'cmbCondition
        '
        Me.cmbCondition.DataIdent = "conditionType"
        Me.cmbCondition.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.cmbCondition.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbCondition.Location = New System.Drawing.Point(247, 22)
        Me.cmbCondition.Name = "cmbCondition"
        Me.cmbCondition.RefreshWindow = Nothing
        Me.cmbCondition.Size = New System.Drawing.Size(80, 20)
        Me.cmbCondition.TabIndex = 27
        Me.cmbCondition.UnitNo = -1
        '
        'UnitcmbNo
        '
        Me.UnitcmbNo.DataIdent = "unitBranchNG"
        Me.UnitcmbNo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.UnitcmbNo.FilterCategory = 0
        Me.UnitcmbNo.FilterItemName = ""
        Me.UnitcmbNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.UnitcmbNo.ItemNo = -1
        Me.UnitcmbNo.Location = New System.Drawing.Point(137, 210)
        Me.UnitcmbNo.MaxUnitNo = 9999
        Me.UnitcmbNo.MinUnitNo = -1
        Me.UnitcmbNo.Name = "UnitcmbNo"
        Me.UnitcmbNo.NothingString = "(処理終了)"
        Me.UnitcmbNo.RefreshWindow = Nothing
        Me.UnitcmbNo.Size = New System.Drawing.Size(190, 20)
        Me.UnitcmbNo.StopChangeEvent = True
        Me.UnitcmbNo.SupportNothing = False
        Me.UnitcmbNo.TabIndex = 26
        Me.UnitcmbNo.TextIdent = ""
        Me.UnitcmbNo.TransparentBackground = True
        Me.UnitcmbNo.UnitNo = -1
        '
        'UnitcmbYes
        '
        Me.UnitcmbYes.DataIdent = "unitBranchOK"
        Me.UnitcmbYes.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.UnitcmbYes.FilterCategory = 0
        Me.UnitcmbYes.FilterItemName = ""
        Me.UnitcmbYes.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.UnitcmbYes.ItemNo = -1
        Me.UnitcmbYes.Location = New System.Drawing.Point(137, 173)
        Me.UnitcmbYes.MaxUnitNo = 9999
        Me.UnitcmbYes.MinUnitNo = -1
        Me.UnitcmbYes.Name = "UnitcmbYes"
        Me.UnitcmbYes.NothingString = "(処理終了)"
        Me.UnitcmbYes.RefreshWindow = Nothing
        Me.UnitcmbYes.Size = New System.Drawing.Size(190, 20)
        Me.UnitcmbYes.StopChangeEvent = True
        Me.UnitcmbYes.SupportNothing = False
        Me.UnitcmbYes.TabIndex = 6
        Me.UnitcmbYes.TextIdent = ""
        Me.UnitcmbYes.TransparentBackground = True
        Me.UnitcmbYes.UnitNo = -1
        '
        'CalcBoxB
        '
        Me.CalcBoxB.CalculateStr = ""
        Me.CalcBoxB.DataIdent = "expressionB"
        Me.CalcBoxB.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CalcBoxB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CalcBoxB.Location = New System.Drawing.Point(137, 101)
        Me.CalcBoxB.MaxLength = 256
        Me.CalcBoxB.Name = "CalcBoxB"
        Me.CalcBoxB.RefreshWindow = Nothing
        Me.CalcBoxB.Size = New System.Drawing.Size(190, 20)
        Me.CalcBoxB.StopChangeEvent = True
        Me.CalcBoxB.TabIndex = 25
        Me.CalcBoxB.TextIdent = ""
        Me.CalcBoxB.TransparentBackground = True
        Me.CalcBoxB.UnitNo = -1
        '
        'CalcBoxA
        '
        Me.CalcBoxA.CalculateStr = ""
        Me.CalcBoxA.DataIdent = "expressionA"
        Me.CalcBoxA.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CalcBoxA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CalcBoxA.Location = New System.Drawing.Point(137, 65)
        Me.CalcBoxA.MaxLength = 256
        Me.CalcBoxA.Name = "CalcBoxA"
        Me.CalcBoxA.RefreshWindow = Nothing
        Me.CalcBoxA.Size = New System.Drawing.Size(190, 20)
        Me.CalcBoxA.StopChangeEvent = True
        Me.CalcBoxA.TabIndex = 24
        Me.CalcBoxA.TextIdent = ""
        Me.CalcBoxA.TransparentBackground = True
        Me.CalcBoxA.UnitNo = -1
        '
        'lblConditionUnit
        '
        Me.lblConditionUnit.DataIdent = ""
        Me.lblConditionUnit.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblConditionUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblConditionUnit.Location = New System.Drawing.Point(9, 136)
        Me.lblConditionUnit.Name = "lblConditionUnit"
        Me.lblConditionUnit.RefreshWindow = Nothing
        Me.lblConditionUnit.Size = New System.Drawing.Size(318, 17)
        Me.lblConditionUnit.StopChangeEvent = True
        Me.lblConditionUnit.TabIndex = 21
        Me.lblConditionUnit.Text = "条件判定結果分岐先ユニット : "
        Me.lblConditionUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblConditionUnit.TextIdent = ""
        Me.lblConditionUnit.TransparentBackground = True
        Me.lblConditionUnit.UnitNo = -1
        '
        'lblB
        '
        Me.lblB.DataIdent = ""
        Me.lblB.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblB.Location = New System.Drawing.Point(9, 101)
        Me.lblB.Name = "lblB"
        Me.lblB.RefreshWindow = Nothing
        Me.lblB.Size = New System.Drawing.Size(122, 20)
        Me.lblB.StopChangeEvent = True
        Me.lblB.TabIndex = 20
        Me.lblB.Text = "式B : "
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblB.TextIdent = ""
        Me.lblB.TransparentBackground = True
        Me.lblB.UnitNo = -1
        '
        'lblA
        '
        Me.lblA.DataIdent = ""
        Me.lblA.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblA.Location = New System.Drawing.Point(9, 65)
        Me.lblA.Name = "lblA"
        Me.lblA.RefreshWindow = Nothing
        Me.lblA.Size = New System.Drawing.Size(122, 20)
        Me.lblA.StopChangeEvent = True
        Me.lblA.TabIndex = 19
        Me.lblA.Text = "式A : "
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblA.TextIdent = ""
        Me.lblA.TransparentBackground = True
        Me.lblA.UnitNo = -1
        '
        'lblCondition
        '
        Me.lblCondition.DataIdent = ""
        Me.lblCondition.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblCondition.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblCondition.Location = New System.Drawing.Point(9, 26)
        Me.lblCondition.Name = "lblCondition"
        Me.lblCondition.RefreshWindow = Nothing
        Me.lblCondition.Size = New System.Drawing.Size(122, 16)
        Me.lblCondition.StopChangeEvent = True
        Me.lblCondition.TabIndex = 18
        Me.lblCondition.Text = "条件 : "
        Me.lblCondition.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCondition.TextIdent = ""
        Me.lblCondition.TransparentBackground = True
        Me.lblCondition.UnitNo = -1
        '
        'lblNo
        '
        Me.lblNo.DataIdent = ""
        Me.lblNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblNo.Location = New System.Drawing.Point(35, 214)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.RefreshWindow = Nothing
        Me.lblNo.Size = New System.Drawing.Size(96, 13)
        Me.lblNo.StopChangeEvent = True
        Me.lblNo.TabIndex = 13
        Me.lblNo.Text = "NO : "
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNo.TextIdent = ""
        Me.lblNo.TransparentBackground = True
        Me.lblNo.UnitNo = -1
        '
        'lblYes
        '
        Me.lblYes.DataIdent = ""
        Me.lblYes.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblYes.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblYes.Location = New System.Drawing.Point(35, 173)
        Me.lblYes.Name = "lblYes"
        Me.lblYes.RefreshWindow = Nothing
        Me.lblYes.Size = New System.Drawing.Size(96, 16)
        Me.lblYes.StopChangeEvent = True
        Me.lblYes.TabIndex = 12
        Me.lblYes.Text = "YES : "
        Me.lblYes.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblYes.TextIdent = ""
        Me.lblYes.TransparentBackground = True
        Me.lblYes.UnitNo = -1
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
        Me.grpConditionSet.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents grpConditionSet As FZ_CustomControl.GroupPanel
    Friend WithEvents lblConditionUnit As FZ_CustomControl.LabelEx
    Friend WithEvents lblB As FZ_CustomControl.LabelEx
    Friend WithEvents lblA As FZ_CustomControl.LabelEx
    Friend WithEvents lblCondition As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo As FZ_CustomControl.LabelEx
    Friend WithEvents lblYes As FZ_CustomControl.LabelEx
    Friend WithEvents CalcBoxB As FZ_CustomControl.CalculationBox
    Friend WithEvents CalcBoxA As FZ_CustomControl.CalculationBox
    Friend WithEvents UnitcmbNo As FZ_CustomControl.UnitComboBox
    Friend WithEvents UnitcmbYes As FZ_CustomControl.UnitComboBox
    Friend WithEvents cmbCondition As FZ_CustomControl.ComboBoxEx
End Class
