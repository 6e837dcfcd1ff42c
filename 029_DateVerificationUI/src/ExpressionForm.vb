' Designer-side half of a partial Windows Forms form that holds its child controls: 72
' FZ_CustomControl.ImageButton fields grouped by name prefix (btnN, btnA, btnS, btnD, btnF), one
' TextBoxEx, one LabelEx, and a private reference to a ProcItemForm.ProcItemForm. Every control
' field is declared WithEvents, so event handlers written with Handles clauses in the other part
' of this partial class attach to whatever instance the field holds. The Dispose override releases
' the designer's component container before handing off to the base Form. ParentProcItem is not
' assigned here, so it stays Nothing until code outside this part sets it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ExpressionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is Nothing when the designer created no non-control components,
        ' and this check prevents a NullReferenceException in that case. Disposing is False when
        ' the call comes from the finalizer, and managed objects such as the container must not be
        ' touched on that path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every call, whether or not the container existed or disposing is True, so
        ' the base Form always gets to release its window handle and child controls. It comes
        ' after the container is disposed, so the components are released before the form itself.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is declared WithEvents, assigning a new button to it moves any
    ''' Handles-bound handlers from the old instance to the new one, and setting it to Nothing
    ''' detaches them. Friend access lets other code in the same assembly reach each control
    ''' directly.
    ''' </summary>
    Friend WithEvents btnN0 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN3 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN4 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN5 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN6 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN7 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN8 As FZ_CustomControl.ImageButton
    Friend WithEvents btnN9 As FZ_CustomControl.ImageButton
    Friend WithEvents btnAJ As FZ_CustomControl.ImageButton
    Friend WithEvents btnAI As FZ_CustomControl.ImageButton
    Friend WithEvents btnAH As FZ_CustomControl.ImageButton
    Friend WithEvents btnAG As FZ_CustomControl.ImageButton
    Friend WithEvents btnAF As FZ_CustomControl.ImageButton
    Friend WithEvents btnAE As FZ_CustomControl.ImageButton
    Friend WithEvents btnAD As FZ_CustomControl.ImageButton
    Friend WithEvents btnAC As FZ_CustomControl.ImageButton
    Friend WithEvents btnAB As FZ_CustomControl.ImageButton
    Friend WithEvents btnAA As FZ_CustomControl.ImageButton
    Friend WithEvents btnAT As FZ_CustomControl.ImageButton
    Friend WithEvents btnAS As FZ_CustomControl.ImageButton
    Friend WithEvents btnAR As FZ_CustomControl.ImageButton
    Friend WithEvents btnAQ As FZ_CustomControl.ImageButton
    Friend WithEvents btnAP As FZ_CustomControl.ImageButton
    Friend WithEvents btnAO As FZ_CustomControl.ImageButton
    Friend WithEvents btnAN As FZ_CustomControl.ImageButton
    Friend WithEvents btnAM As FZ_CustomControl.ImageButton
    Friend WithEvents btnAL As FZ_CustomControl.ImageButton
    Friend WithEvents btnAK As FZ_CustomControl.ImageButton
    Friend WithEvents btnSColon As FZ_CustomControl.ImageButton
    Friend WithEvents btnSConma As FZ_CustomControl.ImageButton
    Friend WithEvents btnSMinus As FZ_CustomControl.ImageButton
    Friend WithEvents btnSSingle As FZ_CustomControl.ImageButton
    Friend WithEvents btnAZ As FZ_CustomControl.ImageButton
    Friend WithEvents btnAY As FZ_CustomControl.ImageButton
    Friend WithEvents btnAX As FZ_CustomControl.ImageButton
    Friend WithEvents btnAW As FZ_CustomControl.ImageButton
    Friend WithEvents btnAV As FZ_CustomControl.ImageButton
    Friend WithEvents btnAU As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmyy As FZ_CustomControl.ImageButton
    Friend WithEvents btnFClear As FZ_CustomControl.ImageButton
    Friend WithEvents btnFDEL As FZ_CustomControl.ImageButton
    Friend WithEvents btnFBS As FZ_CustomControl.ImageButton
    Friend WithEvents btnFRight As FZ_CustomControl.ImageButton
    Friend WithEvents btnFLeft As FZ_CustomControl.ImageButton
    Friend WithEvents btnSDoll As FZ_CustomControl.ImageButton
    Friend WithEvents btnSAstarisk As FZ_CustomControl.ImageButton
    Friend WithEvents btnSSlush As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmyyyy As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmhh As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmrr As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmMM As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmdd As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvmm As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvhh As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvdd As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvyyyy As FZ_CustomControl.ImageButton
    Friend WithEvents btnDvyy As FZ_CustomControl.ImageButton
    Friend WithEvents btnDmnn As FZ_CustomControl.ImageButton
    Friend WithEvents btnDen1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDer1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDed1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDem1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDey1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDen2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDer2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDed2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDem2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnDey2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnFOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnFCancel As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' Both the text box and the label are custom FZ_CustomControl types rather than the standard
    ''' TextBox and Label. Any code that touches them depends on the members those types expose.
    ''' </summary>
    Friend WithEvents txtString As FZ_CustomControl.TextBoxEx
    Friend WithEvents lblStringTooLong As FZ_CustomControl.LabelEx

    'Parent proc item holding this expression
    Private ParentProcItem As ProcItemForm.ProcItemForm

End Class
