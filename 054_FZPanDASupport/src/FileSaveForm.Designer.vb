<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileSaveForm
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
        Me.pnlKind = New FZ_CustomControl.GroupPanel
        Me.rdoSystem = New FZ_CustomControl.RadioButtonEx
        Me.rdoScene = New FZ_CustomControl.RadioButtonEx
        Me.rdoSceneGroup = New FZ_CustomControl.RadioButtonEx
        Me.rdoBackup = New FZ_CustomControl.RadioButtonEx
        Me.lblSaveFolder = New FZ_CustomControl.LabelEx
        Me.fbrSaveFolder = New FZ_CustomControl.FolderBrowser
        Me.lblFileName = New FZ_CustomControl.LabelEx
        Me.txtFileName = New FZ_CustomControl.TextBoxEx
        Me.btnOK = New FZ_CustomControl.ImageButton
        Me.btnCancel = New FZ_CustomControl.ImageButton
        Me.pnlKind.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlKind
        '
        Me.pnlKind.Controls.Add(Me.rdoSystem)
        Me.pnlKind.Controls.Add(Me.rdoScene)
        Me.pnlKind.Controls.Add(Me.rdoSceneGroup)
        Me.pnlKind.Controls.Add(Me.rdoBackup)
        Me.pnlKind.Location = New System.Drawing.Point(10, 10)
        Me.pnlKind.Name = "pnlKind"
        Me.pnlKind.Size = New System.Drawing.Size(460, 136)
        Me.pnlKind.TabIndex = 0
        Me.pnlKind.TitleText = "Kind"
        '
        'rdoSystem
        '
        Me.rdoSystem.Location = New System.Drawing.Point(14, 27)
        Me.rdoSystem.Name = "rdoSystem"
        Me.rdoSystem.Size = New System.Drawing.Size(430, 22)
        Me.rdoSystem.TabIndex = 0
        Me.rdoSystem.Text = "System data"
        '
        'rdoScene
        '
        Me.rdoScene.Location = New System.Drawing.Point(14, 53)
        Me.rdoScene.Name = "rdoScene"
        Me.rdoScene.Size = New System.Drawing.Size(430, 22)
        Me.rdoScene.TabIndex = 1
        Me.rdoScene.Text = "Scene"
        '
        'rdoSceneGroup
        '
        Me.rdoSceneGroup.Location = New System.Drawing.Point(14, 79)
        Me.rdoSceneGroup.Name = "rdoSceneGroup"
        Me.rdoSceneGroup.Size = New System.Drawing.Size(430, 22)
        Me.rdoSceneGroup.TabIndex = 2
        Me.rdoSceneGroup.Text = "Scene group"
        '
        'rdoBackup
        '
        Me.rdoBackup.Location = New System.Drawing.Point(14, 105)
        Me.rdoBackup.Name = "rdoBackup"
        Me.rdoBackup.Size = New System.Drawing.Size(430, 22)
        Me.rdoBackup.TabIndex = 3
        Me.rdoBackup.Text = "Backup data"
        '
        'lblSaveFolder
        '
        Me.lblSaveFolder.Location = New System.Drawing.Point(20, 163)
        Me.lblSaveFolder.Name = "lblSaveFolder"
        Me.lblSaveFolder.Size = New System.Drawing.Size(120, 20)
        Me.lblSaveFolder.TabIndex = 1
        Me.lblSaveFolder.Text = "Folder"
        '
        'fbrSaveFolder
        '
        Me.fbrSaveFolder.Location = New System.Drawing.Point(140, 160)
        Me.fbrSaveFolder.Name = "fbrSaveFolder"
        Me.fbrSaveFolder.Size = New System.Drawing.Size(330, 24)
        Me.fbrSaveFolder.TabIndex = 2
        Me.fbrSaveFolder.VisibleNewFolder = True
        '
        'lblFileName
        '
        Me.lblFileName.Location = New System.Drawing.Point(20, 197)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(120, 20)
        Me.lblFileName.TabIndex = 3
        Me.lblFileName.Text = "File name"
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(140, 194)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(330, 24)
        Me.txtFileName.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(300, 232)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(390, 232)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'FileSaveForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(480, 285)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlKind)
        Me.Controls.Add(Me.lblSaveFolder)
        Me.Controls.Add(Me.fbrSaveFolder)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FileSaveForm"
        Me.Text = "FileSaveForm"
        Me.pnlKind.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlKind As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoSystem As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoScene As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoSceneGroup As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoBackup As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblSaveFolder As FZ_CustomControl.LabelEx
    Friend WithEvents fbrSaveFolder As FZ_CustomControl.FolderBrowser
    Friend WithEvents lblFileName As FZ_CustomControl.LabelEx
    Friend WithEvents txtFileName As FZ_CustomControl.TextBoxEx
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
End Class
