''' <summary>
''' Paints a black 640 by 480 window by handing every paint to the native RefreshImageWindow call
''' with the window handle, while background painting is suppressed and design mode skips the native
''' call.
''' </summary>
Public Class ImageWindowM

    Private Declare Unicode Function RefreshImageWindow Lib "FZ-VBSupport.dll" _
    (ByVal handle As IntPtr) As Integer

    Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        BackColor = Color.Black
        Size = New System.Drawing.Size(640, 480)
    End Sub

    '2004/11/02 Redraw
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then Exit Sub
        RefreshImageWindow(Me.Handle)
    End Sub

    '2004/11/02 Redraw
    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub

End Class
