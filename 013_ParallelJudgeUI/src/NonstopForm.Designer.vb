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
        Me.tabMenu1 = New System.Windows.Forms.TabPage
        Me.GroupPanel1 = New FZ_CustomControl.GroupPanel
        Me.limValue15 = New FZ_CustomControl.LimitBox
        Me.lblValue15 = New System.Windows.Forms.Label
        Me.lblTitle15 = New System.Windows.Forms.Label
        Me.lblTitle14 = New System.Windows.Forms.Label
        Me.lblTitle13 = New System.Windows.Forms.Label
        Me.lblTitle12 = New System.Windows.Forms.Label
        Me.lblTitle11 = New System.Windows.Forms.Label
        Me.lblTitle10 = New System.Windows.Forms.Label
        Me.lblTitle9 = New System.Windows.Forms.Label
        Me.lblTitle8 = New System.Windows.Forms.Label
        Me.lblTitle7 = New System.Windows.Forms.Label
        Me.lblTitle6 = New System.Windows.Forms.Label
        Me.lblTitle5 = New System.Windows.Forms.Label
        Me.lblTitle4 = New System.Windows.Forms.Label
        Me.lblTitle3 = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.lblValue14 = New System.Windows.Forms.Label
        Me.lblValue13 = New System.Windows.Forms.Label
        Me.lblValue12 = New System.Windows.Forms.Label
        Me.lblValue11 = New System.Windows.Forms.Label
        Me.lblValue10 = New System.Windows.Forms.Label
        Me.lblValue9 = New System.Windows.Forms.Label
        Me.lblValue8 = New System.Windows.Forms.Label
        Me.lblValue7 = New System.Windows.Forms.Label
        Me.lblValue6 = New System.Windows.Forms.Label
        Me.lblValue5 = New System.Windows.Forms.Label
        Me.lblValue4 = New System.Windows.Forms.Label
        Me.lblValue3 = New System.Windows.Forms.Label
        Me.lblValue2 = New System.Windows.Forms.Label
        Me.lblValue1 = New System.Windows.Forms.Label
        Me.limValue13 = New FZ_CustomControl.LimitBox
        Me.limValue12 = New FZ_CustomControl.LimitBox
        Me.limValue11 = New FZ_CustomControl.LimitBox
        Me.limValue10 = New FZ_CustomControl.LimitBox
        Me.limValue9 = New FZ_CustomControl.LimitBox
        Me.limValue8 = New FZ_CustomControl.LimitBox
        Me.limValue7 = New FZ_CustomControl.LimitBox
        Me.limValue6 = New FZ_CustomControl.LimitBox
        Me.limValue14 = New FZ_CustomControl.LimitBox
        Me.limValue5 = New FZ_CustomControl.LimitBox
        Me.limValue4 = New FZ_CustomControl.LimitBox
        Me.limValue3 = New FZ_CustomControl.LimitBox
        Me.limValue2 = New FZ_CustomControl.LimitBox
        Me.limValue1 = New FZ_CustomControl.LimitBox
        Me.lblValue0 = New System.Windows.Forms.Label
        Me.lblTitle0 = New System.Windows.Forms.Label
        Me.limValue0 = New FZ_CustomControl.LimitBox
        Me.tcNonstop.SuspendLayout()
        Me.tabMenu1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.btnOK.Location = New System.Drawing.Point(316, 502)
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
        Me.btnCancel.Location = New System.Drawing.Point(402, 502)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = ""
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'tsbNonstop
        '
        Me.tsbNonstop.ButtonImageDisabled = Nothing
        Me.tsbNonstop.ButtonImageOFF = Nothing
        Me.tsbNonstop.ButtonImageON = Nothing
        Me.tsbNonstop.ButtonWidth = 120
        Me.tsbNonstop.Location = New System.Drawing.Point(0, 0)
        Me.tsbNonstop.Name = "tsbNonstop"
        Me.tsbNonstop.Size = New System.Drawing.Size(500, 40)
        Me.tsbNonstop.TabControl = Nothing
        Me.tsbNonstop.TabIndex = 2
        '
        'tcNonstop
        '
        Me.tcNonstop.Controls.Add(Me.tabMenu1)
        Me.tcNonstop.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tcNonstop.Location = New System.Drawing.Point(0, 16)
        Me.tcNonstop.Name = "tcNonstop"
        Me.tcNonstop.SelectedIndex = 0
        Me.tcNonstop.Size = New System.Drawing.Size(500, 580)
        Me.tcNonstop.TabIndex = 3
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.GroupPanel1)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(492, 554)
        Me.tabMenu1.Text = "判定条件"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.limValue15)
        Me.GroupPanel1.Controls.Add(Me.lblValue15)
        Me.GroupPanel1.Controls.Add(Me.lblTitle15)
        Me.GroupPanel1.Controls.Add(Me.lblTitle14)
        Me.GroupPanel1.Controls.Add(Me.lblTitle13)
        Me.GroupPanel1.Controls.Add(Me.lblTitle12)
        Me.GroupPanel1.Controls.Add(Me.lblTitle11)
        Me.GroupPanel1.Controls.Add(Me.lblTitle10)
        Me.GroupPanel1.Controls.Add(Me.lblTitle9)
        Me.GroupPanel1.Controls.Add(Me.lblTitle8)
        Me.GroupPanel1.Controls.Add(Me.lblTitle7)
        Me.GroupPanel1.Controls.Add(Me.lblTitle6)
        Me.GroupPanel1.Controls.Add(Me.lblTitle5)
        Me.GroupPanel1.Controls.Add(Me.lblTitle4)
        Me.GroupPanel1.Controls.Add(Me.lblTitle3)
        Me.GroupPanel1.Controls.Add(Me.lblTitle2)
        Me.GroupPanel1.Controls.Add(Me.lblTitle1)
        Me.GroupPanel1.Controls.Add(Me.lblValue14)
        Me.GroupPanel1.Controls.Add(Me.lblValue13)
        Me.GroupPanel1.Controls.Add(Me.lblValue12)
        Me.GroupPanel1.Controls.Add(Me.lblValue11)
        Me.GroupPanel1.Controls.Add(Me.lblValue10)
        Me.GroupPanel1.Controls.Add(Me.lblValue9)
        Me.GroupPanel1.Controls.Add(Me.lblValue8)
        Me.GroupPanel1.Controls.Add(Me.lblValue7)
        Me.GroupPanel1.Controls.Add(Me.lblValue6)
        Me.GroupPanel1.Controls.Add(Me.lblValue5)
        Me.GroupPanel1.Controls.Add(Me.lblValue4)
        Me.GroupPanel1.Controls.Add(Me.lblValue3)
        Me.GroupPanel1.Controls.Add(Me.lblValue2)
        Me.GroupPanel1.Controls.Add(Me.lblValue1)
        Me.GroupPanel1.Controls.Add(Me.limValue13)
        Me.GroupPanel1.Controls.Add(Me.limValue12)
        Me.GroupPanel1.Controls.Add(Me.limValue11)
        Me.GroupPanel1.Controls.Add(Me.limValue10)
        Me.GroupPanel1.Controls.Add(Me.limValue9)
        Me.GroupPanel1.Controls.Add(Me.limValue8)
        Me.GroupPanel1.Controls.Add(Me.limValue7)
        Me.GroupPanel1.Controls.Add(Me.limValue6)
        Me.GroupPanel1.Controls.Add(Me.limValue14)
        Me.GroupPanel1.Controls.Add(Me.limValue5)
        Me.GroupPanel1.Controls.Add(Me.limValue4)
        Me.GroupPanel1.Controls.Add(Me.limValue3)
        Me.GroupPanel1.Controls.Add(Me.limValue2)
        Me.GroupPanel1.Controls.Add(Me.limValue1)
        Me.GroupPanel1.Controls.Add(Me.lblValue0)
        Me.GroupPanel1.Controls.Add(Me.lblTitle0)
        Me.GroupPanel1.Controls.Add(Me.limValue0)
        Me.GroupPanel1.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel1.FrameWidth = 2
        Me.GroupPanel1.Location = New System.Drawing.Point(3, 8)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(486, 457)
        Me.GroupPanel1.TextIdent = ""
        Me.GroupPanel1.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel1.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel1.TitleText = ""
        Me.GroupPanel1.TransparentBackground = False
        '
        'limValue15
        '
        Me.limValue15.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue15.BackColor = System.Drawing.SystemColors.Window
        Me.limValue15.DataIdent = ""
        Me.limValue15.DataIdentLow = ""
        Me.limValue15.DataIdentUpp = ""
        Me.limValue15.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue15.DecimalDigits = 4
        Me.limValue15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue15.Location = New System.Drawing.Point(210, 403)
        Me.limValue15.LowValue = -999999999.9999R
        Me.limValue15.MaxValue = 999999999.9999R
        Me.limValue15.MinValue = -999999999.9999R
        Me.limValue15.Name = "limValue15"
        Me.limValue15.RefreshWindow = Nothing
        Me.limValue15.Size = New System.Drawing.Size(270, 20)
        Me.limValue15.StopChangeEvent = True
        Me.limValue15.TabIndex = 34
        Me.limValue15.Text = "LimitBox7"
        Me.limValue15.TextIdent = ""
        Me.limValue15.TransparentBackground = True
        Me.limValue15.UnitNo = -1
        Me.limValue15.UppValue = 999999999.9999R
        '
        'lblValue15
        '
        Me.lblValue15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue15.Location = New System.Drawing.Point(85, 407)
        Me.lblValue15.Name = "lblValue15"
        Me.lblValue15.Size = New System.Drawing.Size(116, 11)
        Me.lblValue15.Text = "-999999999.9999"
        '
        'lblTitle15
        '
        Me.lblTitle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle15.Location = New System.Drawing.Point(9, 406)
        Me.lblTitle15.Name = "lblTitle15"
        Me.lblTitle15.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle15.Text = "演算式15:"
        '
        'lblTitle14
        '
        Me.lblTitle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle14.Location = New System.Drawing.Point(9, 381)
        Me.lblTitle14.Name = "lblTitle14"
        Me.lblTitle14.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle14.Text = "演算式14:"
        '
        'lblTitle13
        '
        Me.lblTitle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle13.Location = New System.Drawing.Point(9, 356)
        Me.lblTitle13.Name = "lblTitle13"
        Me.lblTitle13.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle13.Text = "演算式13:"
        '
        'lblTitle12
        '
        Me.lblTitle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle12.Location = New System.Drawing.Point(9, 329)
        Me.lblTitle12.Name = "lblTitle12"
        Me.lblTitle12.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle12.Text = "演算式12:"
        '
        'lblTitle11
        '
        Me.lblTitle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle11.Location = New System.Drawing.Point(9, 302)
        Me.lblTitle11.Name = "lblTitle11"
        Me.lblTitle11.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle11.Text = "演算式11:"
        '
        'lblTitle10
        '
        Me.lblTitle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle10.Location = New System.Drawing.Point(9, 277)
        Me.lblTitle10.Name = "lblTitle10"
        Me.lblTitle10.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle10.Text = "演算式10:"
        '
        'lblTitle9
        '
        Me.lblTitle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle9.Location = New System.Drawing.Point(9, 252)
        Me.lblTitle9.Name = "lblTitle9"
        Me.lblTitle9.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle9.Text = "演算式9:"
        '
        'lblTitle8
        '
        Me.lblTitle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle8.Location = New System.Drawing.Point(9, 224)
        Me.lblTitle8.Name = "lblTitle8"
        Me.lblTitle8.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle8.Text = "演算式8:"
        '
        'lblTitle7
        '
        Me.lblTitle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle7.Location = New System.Drawing.Point(9, 198)
        Me.lblTitle7.Name = "lblTitle7"
        Me.lblTitle7.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle7.Text = "演算式7:"
        '
        'lblTitle6
        '
        Me.lblTitle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle6.Location = New System.Drawing.Point(9, 173)
        Me.lblTitle6.Name = "lblTitle6"
        Me.lblTitle6.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle6.Text = "演算式6:"
        '
        'lblTitle5
        '
        Me.lblTitle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle5.Location = New System.Drawing.Point(9, 147)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle5.Text = "演算式5:"
        '
        'lblTitle4
        '
        Me.lblTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle4.Location = New System.Drawing.Point(9, 121)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle4.Text = "演算式4:"
        '
        'lblTitle3
        '
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle3.Location = New System.Drawing.Point(9, 95)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(67, 14)
        Me.lblTitle3.Text = "演算式3:"
        '
        'lblTitle2
        '
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle2.Location = New System.Drawing.Point(9, 69)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(70, 14)
        Me.lblTitle2.Text = "演算式2:"
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle1.Location = New System.Drawing.Point(9, 43)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(76, 17)
        Me.lblTitle1.Text = "演算式1:"
        '
        'lblValue14
        '
        Me.lblValue14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue14.Location = New System.Drawing.Point(85, 381)
        Me.lblValue14.Name = "lblValue14"
        Me.lblValue14.Size = New System.Drawing.Size(119, 19)
        Me.lblValue14.Text = "-999999999.9999"
        '
        'lblValue13
        '
        Me.lblValue13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue13.Location = New System.Drawing.Point(85, 355)
        Me.lblValue13.Name = "lblValue13"
        Me.lblValue13.Size = New System.Drawing.Size(119, 19)
        Me.lblValue13.Text = "-999999999.9999"
        '
        'lblValue12
        '
        Me.lblValue12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue12.Location = New System.Drawing.Point(85, 329)
        Me.lblValue12.Name = "lblValue12"
        Me.lblValue12.Size = New System.Drawing.Size(119, 19)
        Me.lblValue12.Text = "-999999999.9999"
        '
        'lblValue11
        '
        Me.lblValue11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue11.Location = New System.Drawing.Point(85, 302)
        Me.lblValue11.Name = "lblValue11"
        Me.lblValue11.Size = New System.Drawing.Size(119, 19)
        Me.lblValue11.Text = "-999999999.9999"
        '
        'lblValue10
        '
        Me.lblValue10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue10.Location = New System.Drawing.Point(85, 277)
        Me.lblValue10.Name = "lblValue10"
        Me.lblValue10.Size = New System.Drawing.Size(119, 19)
        Me.lblValue10.Text = "-999999999.9999"
        '
        'lblValue9
        '
        Me.lblValue9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue9.Location = New System.Drawing.Point(85, 251)
        Me.lblValue9.Name = "lblValue9"
        Me.lblValue9.Size = New System.Drawing.Size(119, 19)
        Me.lblValue9.Text = "-999999999.9999"
        '
        'lblValue8
        '
        Me.lblValue8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue8.Location = New System.Drawing.Point(85, 224)
        Me.lblValue8.Name = "lblValue8"
        Me.lblValue8.Size = New System.Drawing.Size(119, 19)
        Me.lblValue8.Text = "-999999999.9999"
        '
        'lblValue7
        '
        Me.lblValue7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue7.Location = New System.Drawing.Point(85, 198)
        Me.lblValue7.Name = "lblValue7"
        Me.lblValue7.Size = New System.Drawing.Size(119, 19)
        Me.lblValue7.Text = "-999999999.9999"
        '
        'lblValue6
        '
        Me.lblValue6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue6.Location = New System.Drawing.Point(85, 172)
        Me.lblValue6.Name = "lblValue6"
        Me.lblValue6.Size = New System.Drawing.Size(119, 15)
        Me.lblValue6.Text = "-999999999.9999"
        '
        'lblValue5
        '
        Me.lblValue5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue5.Location = New System.Drawing.Point(85, 146)
        Me.lblValue5.Name = "lblValue5"
        Me.lblValue5.Size = New System.Drawing.Size(119, 15)
        Me.lblValue5.Text = "-999999999.9999"
        '
        'lblValue4
        '
        Me.lblValue4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue4.Location = New System.Drawing.Point(85, 120)
        Me.lblValue4.Name = "lblValue4"
        Me.lblValue4.Size = New System.Drawing.Size(119, 15)
        Me.lblValue4.Text = "-999999999.9999"
        '
        'lblValue3
        '
        Me.lblValue3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue3.Location = New System.Drawing.Point(85, 94)
        Me.lblValue3.Name = "lblValue3"
        Me.lblValue3.Size = New System.Drawing.Size(119, 14)
        Me.lblValue3.Text = "-999999999.9999"
        '
        'lblValue2
        '
        Me.lblValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue2.Location = New System.Drawing.Point(85, 68)
        Me.lblValue2.Name = "lblValue2"
        Me.lblValue2.Size = New System.Drawing.Size(119, 14)
        Me.lblValue2.Text = "-999999999.9999"
        '
        'lblValue1
        '
        Me.lblValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue1.Location = New System.Drawing.Point(85, 43)
        Me.lblValue1.Name = "lblValue1"
        Me.lblValue1.Size = New System.Drawing.Size(119, 15)
        Me.lblValue1.Text = "-999999999.9999"
        '
        'limValue13
        '
        Me.limValue13.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue13.BackColor = System.Drawing.SystemColors.Window
        Me.limValue13.DataIdent = ""
        Me.limValue13.DataIdentLow = ""
        Me.limValue13.DataIdentUpp = ""
        Me.limValue13.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue13.DecimalDigits = 4
        Me.limValue13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue13.Location = New System.Drawing.Point(210, 351)
        Me.limValue13.LowValue = -999999999.9999R
        Me.limValue13.MaxValue = 999999999.9999R
        Me.limValue13.MinValue = -999999999.9999R
        Me.limValue13.Name = "limValue13"
        Me.limValue13.RefreshWindow = Nothing
        Me.limValue13.Size = New System.Drawing.Size(270, 20)
        Me.limValue13.StopChangeEvent = True
        Me.limValue13.TabIndex = 15
        Me.limValue13.Text = "LimitBox15"
        Me.limValue13.TextIdent = ""
        Me.limValue13.TransparentBackground = True
        Me.limValue13.UnitNo = -1
        Me.limValue13.UppValue = 999999999.9999R
        '
        'limValue12
        '
        Me.limValue12.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue12.BackColor = System.Drawing.SystemColors.Window
        Me.limValue12.DataIdent = ""
        Me.limValue12.DataIdentLow = ""
        Me.limValue12.DataIdentUpp = ""
        Me.limValue12.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue12.DecimalDigits = 4
        Me.limValue12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue12.Location = New System.Drawing.Point(210, 325)
        Me.limValue12.LowValue = -999999999.9999R
        Me.limValue12.MaxValue = 999999999.9999R
        Me.limValue12.MinValue = -999999999.9999R
        Me.limValue12.Name = "limValue12"
        Me.limValue12.RefreshWindow = Nothing
        Me.limValue12.Size = New System.Drawing.Size(270, 20)
        Me.limValue12.StopChangeEvent = True
        Me.limValue12.TabIndex = 14
        Me.limValue12.Text = "LimitBox14"
        Me.limValue12.TextIdent = ""
        Me.limValue12.TransparentBackground = True
        Me.limValue12.UnitNo = -1
        Me.limValue12.UppValue = 999999999.9999R
        '
        'limValue11
        '
        Me.limValue11.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue11.BackColor = System.Drawing.SystemColors.Window
        Me.limValue11.DataIdent = ""
        Me.limValue11.DataIdentLow = ""
        Me.limValue11.DataIdentUpp = ""
        Me.limValue11.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue11.DecimalDigits = 4
        Me.limValue11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue11.Location = New System.Drawing.Point(210, 299)
        Me.limValue11.LowValue = -999999999.9999R
        Me.limValue11.MaxValue = 999999999.9999R
        Me.limValue11.MinValue = -999999999.9999R
        Me.limValue11.Name = "limValue11"
        Me.limValue11.RefreshWindow = Nothing
        Me.limValue11.Size = New System.Drawing.Size(270, 20)
        Me.limValue11.StopChangeEvent = True
        Me.limValue11.TabIndex = 13
        Me.limValue11.Text = "LimitBox13"
        Me.limValue11.TextIdent = ""
        Me.limValue11.TransparentBackground = True
        Me.limValue11.UnitNo = -1
        Me.limValue11.UppValue = 999999999.9999R
        '
        'limValue10
        '
        Me.limValue10.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue10.BackColor = System.Drawing.SystemColors.Window
        Me.limValue10.DataIdent = ""
        Me.limValue10.DataIdentLow = ""
        Me.limValue10.DataIdentUpp = ""
        Me.limValue10.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue10.DecimalDigits = 4
        Me.limValue10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue10.Location = New System.Drawing.Point(210, 273)
        Me.limValue10.LowValue = -999999999.9999R
        Me.limValue10.MaxValue = 999999999.9999R
        Me.limValue10.MinValue = -999999999.9999R
        Me.limValue10.Name = "limValue10"
        Me.limValue10.RefreshWindow = Nothing
        Me.limValue10.Size = New System.Drawing.Size(270, 20)
        Me.limValue10.StopChangeEvent = True
        Me.limValue10.TabIndex = 12
        Me.limValue10.Text = "LimitBox12"
        Me.limValue10.TextIdent = ""
        Me.limValue10.TransparentBackground = True
        Me.limValue10.UnitNo = -1
        Me.limValue10.UppValue = 999999999.9999R
        '
        'limValue9
        '
        Me.limValue9.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue9.BackColor = System.Drawing.SystemColors.Window
        Me.limValue9.DataIdent = ""
        Me.limValue9.DataIdentLow = ""
        Me.limValue9.DataIdentUpp = ""
        Me.limValue9.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue9.DecimalDigits = 4
        Me.limValue9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue9.Location = New System.Drawing.Point(210, 247)
        Me.limValue9.LowValue = -999999999.9999R
        Me.limValue9.MaxValue = 999999999.9999R
        Me.limValue9.MinValue = -999999999.9999R
        Me.limValue9.Name = "limValue9"
        Me.limValue9.RefreshWindow = Nothing
        Me.limValue9.Size = New System.Drawing.Size(270, 20)
        Me.limValue9.StopChangeEvent = True
        Me.limValue9.TabIndex = 11
        Me.limValue9.Text = "LimitBox11"
        Me.limValue9.TextIdent = ""
        Me.limValue9.TransparentBackground = True
        Me.limValue9.UnitNo = -1
        Me.limValue9.UppValue = 999999999.9999R
        '
        'limValue8
        '
        Me.limValue8.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue8.BackColor = System.Drawing.SystemColors.Window
        Me.limValue8.DataIdent = ""
        Me.limValue8.DataIdentLow = ""
        Me.limValue8.DataIdentUpp = ""
        Me.limValue8.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue8.DecimalDigits = 4
        Me.limValue8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue8.Location = New System.Drawing.Point(210, 221)
        Me.limValue8.LowValue = -999999999.9999R
        Me.limValue8.MaxValue = 999999999.9999R
        Me.limValue8.MinValue = -999999999.9999R
        Me.limValue8.Name = "limValue8"
        Me.limValue8.RefreshWindow = Nothing
        Me.limValue8.Size = New System.Drawing.Size(270, 20)
        Me.limValue8.StopChangeEvent = True
        Me.limValue8.TabIndex = 10
        Me.limValue8.Text = "LimitBox10"
        Me.limValue8.TextIdent = ""
        Me.limValue8.TransparentBackground = True
        Me.limValue8.UnitNo = -1
        Me.limValue8.UppValue = 999999999.9999R
        '
        'limValue7
        '
        Me.limValue7.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue7.BackColor = System.Drawing.SystemColors.Window
        Me.limValue7.DataIdent = ""
        Me.limValue7.DataIdentLow = ""
        Me.limValue7.DataIdentUpp = ""
        Me.limValue7.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue7.DecimalDigits = 4
        Me.limValue7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue7.Location = New System.Drawing.Point(210, 195)
        Me.limValue7.LowValue = -999999999.9999R
        Me.limValue7.MaxValue = 999999999.9999R
        Me.limValue7.MinValue = -999999999.9999R
        Me.limValue7.Name = "limValue7"
        Me.limValue7.RefreshWindow = Nothing
        Me.limValue7.Size = New System.Drawing.Size(270, 20)
        Me.limValue7.StopChangeEvent = True
        Me.limValue7.TabIndex = 9
        Me.limValue7.Text = "LimitBox9"
        Me.limValue7.TextIdent = ""
        Me.limValue7.TransparentBackground = True
        Me.limValue7.UnitNo = -1
        Me.limValue7.UppValue = 999999999.9999R
        '
        'limValue6
        '
        Me.limValue6.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue6.BackColor = System.Drawing.SystemColors.Window
        Me.limValue6.DataIdent = ""
        Me.limValue6.DataIdentLow = ""
        Me.limValue6.DataIdentUpp = ""
        Me.limValue6.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue6.DecimalDigits = 4
        Me.limValue6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue6.Location = New System.Drawing.Point(210, 169)
        Me.limValue6.LowValue = -999999999.9999R
        Me.limValue6.MaxValue = 999999999.9999R
        Me.limValue6.MinValue = -999999999.9999R
        Me.limValue6.Name = "limValue6"
        Me.limValue6.RefreshWindow = Nothing
        Me.limValue6.Size = New System.Drawing.Size(270, 20)
        Me.limValue6.StopChangeEvent = True
        Me.limValue6.TabIndex = 8
        Me.limValue6.Text = "LimitBox8"
        Me.limValue6.TextIdent = ""
        Me.limValue6.TransparentBackground = True
        Me.limValue6.UnitNo = -1
        Me.limValue6.UppValue = 999999999.9999R
        '
        'limValue14
        '
        Me.limValue14.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue14.BackColor = System.Drawing.SystemColors.Window
        Me.limValue14.DataIdent = ""
        Me.limValue14.DataIdentLow = ""
        Me.limValue14.DataIdentUpp = ""
        Me.limValue14.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue14.DecimalDigits = 4
        Me.limValue14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue14.Location = New System.Drawing.Point(210, 377)
        Me.limValue14.LowValue = -999999999.9999R
        Me.limValue14.MaxValue = 999999999.9999R
        Me.limValue14.MinValue = -999999999.9999R
        Me.limValue14.Name = "limValue14"
        Me.limValue14.RefreshWindow = Nothing
        Me.limValue14.Size = New System.Drawing.Size(270, 20)
        Me.limValue14.StopChangeEvent = True
        Me.limValue14.TabIndex = 7
        Me.limValue14.Text = "LimitBox7"
        Me.limValue14.TextIdent = ""
        Me.limValue14.TransparentBackground = True
        Me.limValue14.UnitNo = -1
        Me.limValue14.UppValue = 999999999.9999R
        '
        'limValue5
        '
        Me.limValue5.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue5.BackColor = System.Drawing.SystemColors.Window
        Me.limValue5.DataIdent = ""
        Me.limValue5.DataIdentLow = ""
        Me.limValue5.DataIdentUpp = ""
        Me.limValue5.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue5.DecimalDigits = 4
        Me.limValue5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue5.Location = New System.Drawing.Point(210, 143)
        Me.limValue5.LowValue = -999999999.9999R
        Me.limValue5.MaxValue = 999999999.9999R
        Me.limValue5.MinValue = -999999999.9999R
        Me.limValue5.Name = "limValue5"
        Me.limValue5.RefreshWindow = Nothing
        Me.limValue5.Size = New System.Drawing.Size(270, 20)
        Me.limValue5.StopChangeEvent = True
        Me.limValue5.TabIndex = 6
        Me.limValue5.Text = "LimitBox6"
        Me.limValue5.TextIdent = ""
        Me.limValue5.TransparentBackground = True
        Me.limValue5.UnitNo = -1
        Me.limValue5.UppValue = 999999999.9999R
        '
        'limValue4
        '
        Me.limValue4.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue4.BackColor = System.Drawing.SystemColors.Window
        Me.limValue4.DataIdent = ""
        Me.limValue4.DataIdentLow = ""
        Me.limValue4.DataIdentUpp = ""
        Me.limValue4.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue4.DecimalDigits = 4
        Me.limValue4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue4.Location = New System.Drawing.Point(210, 117)
        Me.limValue4.LowValue = -999999999.9999R
        Me.limValue4.MaxValue = 999999999.9999R
        Me.limValue4.MinValue = -999999999.9999R
        Me.limValue4.Name = "limValue4"
        Me.limValue4.RefreshWindow = Nothing
        Me.limValue4.Size = New System.Drawing.Size(270, 20)
        Me.limValue4.StopChangeEvent = True
        Me.limValue4.TabIndex = 5
        Me.limValue4.Text = "LimitBox5"
        Me.limValue4.TextIdent = ""
        Me.limValue4.TransparentBackground = True
        Me.limValue4.UnitNo = -1
        Me.limValue4.UppValue = 999999999.9999R
        '
        'limValue3
        '
        Me.limValue3.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue3.BackColor = System.Drawing.SystemColors.Window
        Me.limValue3.DataIdent = ""
        Me.limValue3.DataIdentLow = ""
        Me.limValue3.DataIdentUpp = ""
        Me.limValue3.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue3.DecimalDigits = 4
        Me.limValue3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue3.Location = New System.Drawing.Point(210, 91)
        Me.limValue3.LowValue = -999999999.9999R
        Me.limValue3.MaxValue = 999999999.9999R
        Me.limValue3.MinValue = -999999999.9999R
        Me.limValue3.Name = "limValue3"
        Me.limValue3.RefreshWindow = Nothing
        Me.limValue3.Size = New System.Drawing.Size(270, 20)
        Me.limValue3.StopChangeEvent = True
        Me.limValue3.TabIndex = 4
        Me.limValue3.Text = "LimitBox4"
        Me.limValue3.TextIdent = ""
        Me.limValue3.TransparentBackground = True
        Me.limValue3.UnitNo = -1
        Me.limValue3.UppValue = 999999999.9999R
        '
        'limValue2
        '
        Me.limValue2.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue2.BackColor = System.Drawing.SystemColors.Window
        Me.limValue2.DataIdent = ""
        Me.limValue2.DataIdentLow = ""
        Me.limValue2.DataIdentUpp = ""
        Me.limValue2.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue2.DecimalDigits = 4
        Me.limValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue2.Location = New System.Drawing.Point(210, 65)
        Me.limValue2.LowValue = -999999999.9999R
        Me.limValue2.MaxValue = 999999999.9999R
        Me.limValue2.MinValue = -999999999.9999R
        Me.limValue2.Name = "limValue2"
        Me.limValue2.RefreshWindow = Nothing
        Me.limValue2.Size = New System.Drawing.Size(270, 20)
        Me.limValue2.StopChangeEvent = True
        Me.limValue2.TabIndex = 3
        Me.limValue2.Text = "LimitBox3"
        Me.limValue2.TextIdent = ""
        Me.limValue2.TransparentBackground = True
        Me.limValue2.UnitNo = -1
        Me.limValue2.UppValue = 999999999.9999R
        '
        'limValue1
        '
        Me.limValue1.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue1.BackColor = System.Drawing.SystemColors.Window
        Me.limValue1.DataIdent = ""
        Me.limValue1.DataIdentLow = ""
        Me.limValue1.DataIdentUpp = ""
        Me.limValue1.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue1.DecimalDigits = 4
        Me.limValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue1.Location = New System.Drawing.Point(210, 39)
        Me.limValue1.LowValue = -999999999.9999R
        Me.limValue1.MaxValue = 999999999.9999R
        Me.limValue1.MinValue = -999999999.9999R
        Me.limValue1.Name = "limValue1"
        Me.limValue1.RefreshWindow = Nothing
        Me.limValue1.Size = New System.Drawing.Size(270, 20)
        Me.limValue1.StopChangeEvent = True
        Me.limValue1.TabIndex = 2
        Me.limValue1.Text = "LimitBox2"
        Me.limValue1.TextIdent = ""
        Me.limValue1.TransparentBackground = True
        Me.limValue1.UnitNo = -1
        Me.limValue1.UppValue = 999999999.9999R
        '
        'lblValue0
        '
        Me.lblValue0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblValue0.Location = New System.Drawing.Point(85, 16)
        Me.lblValue0.Name = "lblValue0"
        Me.lblValue0.Size = New System.Drawing.Size(119, 15)
        Me.lblValue0.Text = "-999999999.9999"
        '
        'lblTitle0
        '
        Me.lblTitle0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblTitle0.Location = New System.Drawing.Point(9, 16)
        Me.lblTitle0.Name = "lblTitle0"
        Me.lblTitle0.Size = New System.Drawing.Size(82, 15)
        Me.lblTitle0.Text = "演算式0:"
        '
        'limValue0
        '
        Me.limValue0.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limValue0.BackColor = System.Drawing.SystemColors.Window
        Me.limValue0.DataIdent = ""
        Me.limValue0.DataIdentLow = ""
        Me.limValue0.DataIdentUpp = ""
        Me.limValue0.DataType = FZ_CustomControl.DATATYPE.None
        Me.limValue0.DecimalDigits = 4
        Me.limValue0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limValue0.Location = New System.Drawing.Point(210, 13)
        Me.limValue0.LowValue = -999999999.9999R
        Me.limValue0.MaxValue = 999999999.9999R
        Me.limValue0.MinValue = -999999999.9999R
        Me.limValue0.Name = "limValue0"
        Me.limValue0.RefreshWindow = Nothing
        Me.limValue0.Size = New System.Drawing.Size(270, 20)
        Me.limValue0.StopChangeEvent = True
        Me.limValue0.TabIndex = 0
        Me.limValue0.Text = "LimitBox1"
        Me.limValue0.TextIdent = ""
        Me.limValue0.TransparentBackground = True
        Me.limValue0.UnitNo = -1
        Me.limValue0.UppValue = 999999999.9999R
        '
        'NonstopForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(499, 596)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNonstop)
        Me.Controls.Add(Me.tsbNonstop)
        Me.Location = New System.Drawing.Point(312, 84)
        Me.Name = "NonstopForm"
        Me.tcNonstop.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents tsbNonstop As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNonstop As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblTitle0 As System.Windows.Forms.Label
    Friend WithEvents limValue0 As FZ_CustomControl.LimitBox
    Friend WithEvents lblValue0 As System.Windows.Forms.Label
    Friend WithEvents limValue13 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue12 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue11 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue10 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue9 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue8 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue7 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue6 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue14 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue5 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue4 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue3 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue2 As FZ_CustomControl.LimitBox
    Friend WithEvents limValue1 As FZ_CustomControl.LimitBox
    Friend WithEvents lblValue14 As System.Windows.Forms.Label
    Friend WithEvents lblValue13 As System.Windows.Forms.Label
    Friend WithEvents lblValue12 As System.Windows.Forms.Label
    Friend WithEvents lblValue11 As System.Windows.Forms.Label
    Friend WithEvents lblValue10 As System.Windows.Forms.Label
    Friend WithEvents lblValue9 As System.Windows.Forms.Label
    Friend WithEvents lblValue8 As System.Windows.Forms.Label
    Friend WithEvents lblValue7 As System.Windows.Forms.Label
    Friend WithEvents lblValue6 As System.Windows.Forms.Label
    Friend WithEvents lblValue5 As System.Windows.Forms.Label
    Friend WithEvents lblValue4 As System.Windows.Forms.Label
    Friend WithEvents lblValue3 As System.Windows.Forms.Label
    Friend WithEvents lblValue2 As System.Windows.Forms.Label
    Friend WithEvents lblValue1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle14 As System.Windows.Forms.Label
    Friend WithEvents lblTitle13 As System.Windows.Forms.Label
    Friend WithEvents lblTitle12 As System.Windows.Forms.Label
    Friend WithEvents lblTitle11 As System.Windows.Forms.Label
    Friend WithEvents lblTitle10 As System.Windows.Forms.Label
    Friend WithEvents lblTitle9 As System.Windows.Forms.Label
    Friend WithEvents lblTitle8 As System.Windows.Forms.Label
    Friend WithEvents lblTitle7 As System.Windows.Forms.Label
    Friend WithEvents lblTitle6 As System.Windows.Forms.Label
    Friend WithEvents lblTitle5 As System.Windows.Forms.Label
    Friend WithEvents lblTitle4 As System.Windows.Forms.Label
    Friend WithEvents lblTitle3 As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle15 As System.Windows.Forms.Label
    Friend WithEvents lblValue15 As System.Windows.Forms.Label
    Friend WithEvents limValue15 As FZ_CustomControl.LimitBox

End Class
