<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InformationForm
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
        Me.lstInformation = New System.Windows.Forms.ListView
        Me.clmItem = New System.Windows.Forms.ColumnHeader
        Me.clmValue = New System.Windows.Forms.ColumnHeader
        Me.btnClose = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lstInformation
        '
        Me.lstInformation.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmItem, Me.clmValue})
        Me.lstInformation.FullRowSelect = True
        Me.lstInformation.Location = New System.Drawing.Point(20, 20)
        Me.lstInformation.Name = "lstInformation"
        Me.lstInformation.Size = New System.Drawing.Size(460, 200)
        Me.lstInformation.TabIndex = 0
        Me.lstInformation.View = System.Windows.Forms.View.Details
        '
        'clmItem
        '
        Me.clmItem.Text = "Item"
        Me.clmItem.Width = 200
        '
        'clmValue
        '
        Me.clmValue.Text = "Value"
        Me.clmValue.Width = 240
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(400, 235)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 40)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'InformationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(500, 290)
        Me.ControlBox = False
        Me.Controls.Add(Me.lstInformation)
        Me.Controls.Add(Me.btnClose)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InformationForm"
        Me.Text = "InformationForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstInformation As System.Windows.Forms.ListView
    Friend WithEvents clmItem As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnClose As FZ_CustomControl.ImageButton
End Class
