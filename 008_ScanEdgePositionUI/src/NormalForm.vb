' A Windows Forms window, derived from ProcItemForm.ProcItemForm, that declares the controls for
' two tab pages (standard position and judgement), menu items and several settings groups, plus
' three private state fields. The constructor builds the controls through InitializeComponent.
' Dispose releases the shared component container and then hands off to the base form. Each
' control field is declared WithEvents, so any Handles clause on it stays bound to whatever
' control the field currently holds.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Container released in Dispose. It can still be Nothing at that point, which is why Dispose
    ''' tests it before calling into it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These WithEvents fields stay Nothing until InitializeComponent assigns them. Touching any of
    ''' them before the constructor has finished would throw a NullReferenceException.
    ''' </summary>
    Friend WithEvents MenuItemTitle As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemOff As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemOn As System.Windows.Forms.MenuItem
    Friend WithEvents TabPageStdPos As System.Windows.Forms.TabPage
    Friend WithEvents grpStandard As FZ_CustomControl.GroupPanel
    Friend WithEvents StandardSet1 As FZ_CustomControl.StandardSet
    Friend WithEvents btnSetStdPos As FZ_CustomControl.ImageButton
    Friend WithEvents valAreaNoC As FZ_CustomControl.ValueSetControl
    Friend WithEvents grpDispArea As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx18 As FZ_CustomControl.LabelEx
    Friend WithEvents TabPageJudge As System.Windows.Forms.TabPage
    Friend WithEvents grpJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx19 As FZ_CustomControl.LabelEx
    Friend WithEvents ValueSetControl4 As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblMaxX As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx20 As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' The numeric suffixes of the LimitBox fields do not follow the order of the labels declared
    ''' beside them. For example, LimitBox3 sits next to lblMinY and LimitBox4 next to lblMinX, so
    ''' pick a control by the field you actually mean, not by its number.
    ''' </summary>
    Friend WithEvents LimitBox1 As FZ_CustomControl.LimitBox
    Friend WithEvents lblAveY As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx29 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox5 As FZ_CustomControl.LimitBox
    Friend WithEvents lblAveX As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx31 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox6 As FZ_CustomControl.LimitBox
    Friend WithEvents lblMinY As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx25 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox3 As FZ_CustomControl.LimitBox
    Friend WithEvents lblMinX As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx27 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox4 As FZ_CustomControl.LimitBox
    Friend WithEvents lblMaxY As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx23 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox2 As FZ_CustomControl.LimitBox
    Friend WithEvents lblShortD As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx33 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox7 As FZ_CustomControl.LimitBox
    Friend WithEvents lblLongD As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx35 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox8 As FZ_CustomControl.LimitBox
    Friend WithEvents lblLostPoint As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx41 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox11 As FZ_CustomControl.LimitBox
    Friend WithEvents lblAngle As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx37 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox9 As FZ_CustomControl.LimitBox
    Friend WithEvents lblDev As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx39 As FZ_CustomControl.LabelEx
    Friend WithEvents LimitBox10 As FZ_CustomControl.LimitBox
    Friend WithEvents grpDispAreaM As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx42 As FZ_CustomControl.LabelEx
    Friend WithEvents valAreaNoM As FZ_CustomControl.ValueSetControl
    Friend WithEvents btnMeasure As FZ_CustomControl.ImageButton
    Friend WithEvents LabelEx43 As FZ_CustomControl.LabelEx
    Friend WithEvents grpNoiseCanselC As FZ_CustomControl.GroupPanel
    Friend WithEvents RadioButtonEx7 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx8 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpNoiseCanselM As FZ_CustomControl.GroupPanel
    Friend WithEvents RadioButtonEx9 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx10 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx3 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx4 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents chkAreaEnabledC As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkAreaEnabledM As FZ_CustomControl.CheckBoxEx
    Friend WithEvents LabelEx21 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx22 As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoDiff As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoProj As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblMeasureMode As FZ_CustomControl.LabelEx
    Friend WithEvents chkFixScanWidth As FZ_CustomControl.CheckBoxEx

    ''' <summary>
    ''' In Visual Basic the number in the declaration is the upper bound, so this array has 11
    ''' elements, indexed 0 through 10.
    ''' </summary>
    Private SubNo(10) As Integer
    ''' <summary>
    ''' Field initializers run after the base constructor and before the body of New. Any handler
    ''' fired while InitializeComponent runs therefore already sees True here and False in now_edit.
    ''' </summary>
    Private isFixScanLine As Boolean = True
    Private now_edit As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first here, because it is what assigns every control field
    ''' above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method instead of stopping in it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on the explicit Dispose path. When disposing is
        ' False, other managed objects may already have been finalized, so they must not be
        ' touched.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on both paths, and only after this form's own container, so
        ' base cleanup runs last.
        MyBase.Dispose(disposing)
    End Sub
End Class
