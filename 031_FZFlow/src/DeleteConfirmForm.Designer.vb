<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteConfirmForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeleteConfirmForm))
        Me.btnYes = New FZ_CustomControl.ImageButton()
        Me.btnNo = New FZ_CustomControl.ImageButton()
        Me.lblMessage = New FZ_CustomControl.LabelEx()
        Me.SuspendLayout()
        '
        'btnYes
        '
        Me.btnYes.BorderColor = System.Drawing.Color.Empty
        Me.btnYes.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnYes.DataIdent = ""
        Me.btnYes.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnYes.DropDownMenu = Nothing
        Me.btnYes.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnYes.Icon = Nothing
        Me.btnYes.IconDisabled = Nothing
        Me.btnYes.ImageDisabled = CType(resources.GetObject("btnYes.ImageDisabled"), System.Drawing.Image)
        Me.btnYes.ImageEnabledOFF = CType(resources.GetObject("btnYes.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnYes.ImageEnabledON = CType(resources.GetObject("btnYes.ImageEnabledON"), System.Drawing.Image)
        Me.btnYes.Location = New System.Drawing.Point(159, 61)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.RefreshWindow = Nothing
        Me.btnYes.Size = New System.Drawing.Size(80, 40)
        Me.btnYes.StopChangeEvent = True
        Me.btnYes.TabIndex = 0
        Me.btnYes.Text = "YES"
        Me.btnYes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnYes.TextIdent = ""
        Me.btnYes.TransparentBackground = False
        Me.btnYes.UnitNo = -1
        '
        'btnNo
        '
        Me.btnNo.BorderColor = System.Drawing.Color.Empty
        Me.btnNo.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnNo.DataIdent = ""
        Me.btnNo.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnNo.DropDownMenu = Nothing
        Me.btnNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnNo.Icon = Nothing
        Me.btnNo.IconDisabled = Nothing
        Me.btnNo.ImageDisabled = CType(resources.GetObject("btnNo.ImageDisabled"), System.Drawing.Image)
        Me.btnNo.ImageEnabledOFF = CType(resources.GetObject("btnNo.ImageEnabledOFF"), System.Drawing.Image)
        Me.btnNo.ImageEnabledON = CType(resources.GetObject("btnNo.ImageEnabledON"), System.Drawing.Image)
        Me.btnNo.Location = New System.Drawing.Point(250, 61)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.RefreshWindow = Nothing
        Me.btnNo.Size = New System.Drawing.Size(80, 40)
        Me.btnNo.StopChangeEvent = True
        Me.btnNo.TabIndex = 1
        Me.btnNo.Text = "NO"
        Me.btnNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNo.TextIdent = ""
        Me.btnNo.TransparentBackground = False
        Me.btnNo.UnitNo = -1
        '
        'lblMessage
        '
        Me.lblMessage.DataIdent = ""
        Me.lblMessage.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessage.Location = New System.Drawing.Point(13, 16)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.RefreshWindow = Nothing
        Me.lblMessage.Size = New System.Drawing.Size(314, 39)
        Me.lblMessage.StopChangeEvent = True
        Me.lblMessage.TabIndex = 2
        Me.lblMessage.Text = "LabelEx1"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMessage.TextIdent = ""
        Me.lblMessage.TransparentBackground = True
        Me.lblMessage.UnitNo = -1
        '
        'DeleteConfirmForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(343, 115)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.btnYes)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DeleteConfirmForm"
        Me.Text = "DeletaConfirm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnYes As FZ_CustomControl.ImageButton
    Friend WithEvents btnNo As FZ_CustomControl.ImageButton
    Friend WithEvents lblMessage As FZ_CustomControl.LabelEx
End Class
