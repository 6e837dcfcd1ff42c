<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LineBrightControl
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        tmrRefresh.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpLineBright = New FZ_CustomControl.GroupPanel
        Me.pnlGraph = New System.Windows.Forms.Panel
        Me.lblLine = New FZ_CustomControl.LabelEx
        Me.grpLineBright.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpLineBright
        '
        Me.grpLineBright.Controls.Add(Me.pnlGraph)
        Me.grpLineBright.Controls.Add(Me.lblLine)
        Me.grpLineBright.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpLineBright.FrameWidth = 2
        Me.grpLineBright.Location = New System.Drawing.Point(0, 0)
        Me.grpLineBright.Name = "grpLineBright"
        Me.grpLineBright.Size = New System.Drawing.Size(341, 110)
        Me.grpLineBright.TabIndex = 0
        Me.grpLineBright.TitleText = "Line Bright"
        '
        'pnlGraph
        '
        Me.pnlGraph.BackColor = System.Drawing.Color.Black
        Me.pnlGraph.Location = New System.Drawing.Point(10, 25)
        Me.pnlGraph.Name = "pnlGraph"
        Me.pnlGraph.Size = New System.Drawing.Size(256, 75)
        Me.pnlGraph.TabIndex = 0
        '
        'lblLine
        '
        Me.lblLine.Location = New System.Drawing.Point(272, 25)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(62, 20)
        Me.lblLine.TabIndex = 1
        Me.lblLine.Text = "Y ="
        '
        'LineBrightControl
        '
        Me.Controls.Add(Me.grpLineBright)
        Me.Name = "LineBrightControl"
        Me.Size = New System.Drawing.Size(341, 110)
        Me.grpLineBright.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpLineBright As FZ_CustomControl.GroupPanel
    Friend WithEvents pnlGraph As System.Windows.Forms.Panel
    Friend WithEvents lblLine As FZ_CustomControl.LabelEx
End Class
