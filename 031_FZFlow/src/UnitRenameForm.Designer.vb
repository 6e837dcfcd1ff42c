<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitRenameForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UnitRenameForm))
        Me.lblSource = New FZ_CustomControl.LabelEx
        Me.lblDestination = New FZ_CustomControl.LabelEx
        Me.skbDestination = New FZ_CustomControl.SoftKeyboard
        Me.txtSource = New System.Windows.Forms.TextBox
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lblSource
        '
        Me.lblSource.DataIdent = ""
        Me.lblSource.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSource.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSource.Location = New System.Drawing.Point(20, 33)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.RefreshWindow = Nothing
        Me.lblSource.Size = New System.Drawing.Size(174, 21)
        Me.lblSource.StopChangeEvent = True
        Me.lblSource.TabIndex = 0
        Me.lblSource.Text = "Source"
        Me.lblSource.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSource.TextIdent = ""
        Me.lblSource.TransparentBackground = True
        Me.lblSource.UnitNo = -1
        '
        'lblDestination
        '
        Me.lblDestination.DataIdent = ""
        Me.lblDestination.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDestination.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDestination.Location = New System.Drawing.Point(20, 70)
        Me.lblDestination.Name = "lblDestination"
        Me.lblDestination.RefreshWindow = Nothing
        Me.lblDestination.Size = New System.Drawing.Size(174, 21)
        Me.lblDestination.StopChangeEvent = True
        Me.lblDestination.TabIndex = 1
        Me.lblDestination.Text = "Destination"
        Me.lblDestination.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDestination.TextIdent = ""
        Me.lblDestination.TransparentBackground = True
        Me.lblDestination.UnitNo = -1
        '
        'skbDestination
        '
        Me.skbDestination.Caption = " "
        Me.skbDestination.DataIdent = ""
        Me.skbDestination.DataType = FZ_CustomControl.DATATYPE.None
        Me.skbDestination.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.skbDestination.ForFileName = False
        Me.skbDestination.Location = New System.Drawing.Point(203, 67)
        Me.skbDestination.MaxLength = 31
        Me.skbDestination.MinLength = 0
        Me.skbDestination.MultiLine = False
        Me.skbDestination.Name = "skbDestination"
        Me.skbDestination.ReadOnly = False
        Me.skbDestination.RefreshWindow = Nothing
        Me.skbDestination.Size = New System.Drawing.Size(447, 20)
        Me.skbDestination.StopChangeEvent = True
        Me.skbDestination.TabIndex = 0
        Me.skbDestination.TextIdent = ""
        Me.skbDestination.TextIdentCaption = ""
        Me.skbDestination.TextString = ""
        Me.skbDestination.TransparentBackground = False
        Me.skbDestination.UnitNo = -1
        '
        'txtSource
        '
        Me.txtSource.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtSource.Location = New System.Drawing.Point(203, 32)
        Me.txtSource.Name = "txtSource"
        Me.txtSource.ReadOnly = True
        Me.txtSource.Size = New System.Drawing.Size(447, 20)
        Me.txtSource.TabIndex = 2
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
        Me.btnOK.ImageDisabled = CType(resources.GetObject("btnOK.ImageDisabled"), System.Drawing.Image)
        Me.btnOK.ImageEnabledOFF = CType(resources.GetObject("btnOK.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnOK.ImageEnabledON = CType(resources.GetObject("btnOK.ImageEnabledON"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(467, 116)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 3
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
        Me.btnCancel.ImageDisabled = CType(resources.GetObject("btnCancel.ImageDisabled"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledOFF = CType(resources.GetObject("btnCancel.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnCancel.ImageEnabledON = CType(resources.GetObject("btnCancel.ImageEnabledON"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(569, 116)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = ""
        Me.btnCancel.TransparentBackground = False
        Me.btnCancel.UnitNo = -1
        '
        'UnitRenameForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(662, 170)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.skbDestination)
        Me.Controls.Add(Me.lblDestination)
        Me.Controls.Add(Me.lblSource)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UnitRenameForm"
        Me.Text = "UnitRenameForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSource As FZ_CustomControl.LabelEx
    Friend WithEvents lblDestination As FZ_CustomControl.LabelEx
    Friend WithEvents skbDestination As FZ_CustomControl.SoftKeyboard
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
