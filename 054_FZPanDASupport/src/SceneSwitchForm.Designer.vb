<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SceneSwitchForm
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
        Me.lblSceneGroup = New FZ_CustomControl.LabelEx
        Me.cmbSceneGroup = New FZ_CustomControl.ComboBoxEx
        Me.lblScene = New FZ_CustomControl.LabelEx
        Me.cmbScene = New FZ_CustomControl.ComboBoxEx
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.SuspendLayout()
        '
        'lblSceneGroup
        '
        Me.lblSceneGroup.Location = New System.Drawing.Point(20, 23)
        Me.lblSceneGroup.Name = "lblSceneGroup"
        Me.lblSceneGroup.Size = New System.Drawing.Size(140, 20)
        Me.lblSceneGroup.TabIndex = 0
        Me.lblSceneGroup.Text = "Scene Group"
        '
        'cmbSceneGroup
        '
        Me.cmbSceneGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSceneGroup.Location = New System.Drawing.Point(160, 20)
        Me.cmbSceneGroup.Name = "cmbSceneGroup"
        Me.cmbSceneGroup.Size = New System.Drawing.Size(280, 20)
        Me.cmbSceneGroup.TabIndex = 1
        '
        'lblScene
        '
        Me.lblScene.Location = New System.Drawing.Point(20, 63)
        Me.lblScene.Name = "lblScene"
        Me.lblScene.Size = New System.Drawing.Size(140, 20)
        Me.lblScene.TabIndex = 2
        Me.lblScene.Text = "Scene"
        '
        'cmbScene
        '
        Me.cmbScene.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScene.Location = New System.Drawing.Point(160, 60)
        Me.cmbScene.Name = "cmbScene"
        Me.cmbScene.Size = New System.Drawing.Size(280, 20)
        Me.cmbScene.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(270, 110)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(360, 110)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'SceneSwitchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(460, 165)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblSceneGroup)
        Me.Controls.Add(Me.cmbSceneGroup)
        Me.Controls.Add(Me.lblScene)
        Me.Controls.Add(Me.cmbScene)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SceneSwitchForm"
        Me.Text = "SceneSwitchForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSceneGroup As FZ_CustomControl.LabelEx
    Friend WithEvents cmbSceneGroup As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblScene As FZ_CustomControl.LabelEx
    Friend WithEvents cmbScene As FZ_CustomControl.ComboBoxEx
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
