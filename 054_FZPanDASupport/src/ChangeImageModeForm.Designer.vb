<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeImageModeForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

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
        Me.lblImageMode = New FZ_CustomControl.LabelEx
        Me.cmbImageMode = New FZ_CustomControl.ComboBoxEx
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lblImageMode
        '
        Me.lblImageMode.DataIdent = ""
        Me.lblImageMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblImageMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblImageMode.Location = New System.Drawing.Point(30, 50)
        Me.lblImageMode.Name = "lblImageMode"
        Me.lblImageMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblImageMode.RefreshWindow = Nothing
        Me.lblImageMode.Size = New System.Drawing.Size(100, 20)
        Me.lblImageMode.StopChangeEvent = True
        Me.lblImageMode.TabIndex = 0
        Me.lblImageMode.Text = "Image Mode ："
        Me.lblImageMode.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblImageMode.TextIdent = ""
        Me.lblImageMode.TransparentBackground = True
        Me.lblImageMode.UnitNo = -1
        '
        'cmbImageMode
        '
        Me.cmbImageMode.DataIdent = ""
        Me.cmbImageMode.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbImageMode.Location = New System.Drawing.Point(211, 47)
        Me.cmbImageMode.Name = "cmbImageMode"
        Me.cmbImageMode.RefreshWindow = Nothing
        Me.cmbImageMode.Size = New System.Drawing.Size(241, 23)
        Me.cmbImageMode.TabIndex = 1
        Me.cmbImageMode.UnitNo = -1
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.Empty
        Me.btnOK.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnOK.DataIdent = ""
        Me.btnOK.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnOK.DropDownMenu = Nothing
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnOK.Icon = Nothing
        Me.btnOK.IconDisabled = Nothing
        Me.btnOK.ImageDisabled = Nothing
        Me.btnOK.ImageEnabledOFF = Nothing
        Me.btnOK.ImageEnabledON = Nothing
        Me.btnOK.Location = New System.Drawing.Point(267, 123)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RefreshWindow = Nothing
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.StopChangeEvent = True
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.TextIdent = ""
        Me.btnOK.TransparentBackground = True
        Me.btnOK.UnitNo = -1
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.Empty
        Me.btnCancel.ButtonStyle = CType(0, FZ_CustomControl.ButtonStyle)
        Me.btnCancel.DataIdent = ""
        Me.btnCancel.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnCancel.DropDownMenu = Nothing
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnCancel.Icon = Nothing
        Me.btnCancel.IconDisabled = Nothing
        Me.btnCancel.ImageDisabled = Nothing
        Me.btnCancel.ImageEnabledOFF = Nothing
        Me.btnCancel.ImageEnabledON = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(372, 123)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RefreshWindow = Nothing
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.StopChangeEvent = True
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCancel.TextIdent = ""
        Me.btnCancel.TransparentBackground = True
        Me.btnCancel.UnitNo = -1
        '
        'ChangeImageModeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(474, 182)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cmbImageMode)
        Me.Controls.Add(Me.lblImageMode)
        Me.Name = "ChangeImageModeForm"
        Me.Text = "ChangeImageModeForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblImageMode As FZ_CustomControl.LabelEx
    Friend WithEvents cmbImageMode As FZ_CustomControl.ComboBoxEx
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
