Imports Microsoft.Win32
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports CtlPWBoard_NET
Imports VBExtra

Imports FZ_CustomControl
Imports FZ_CustomControl.CommonUtil
Imports FZ_CustomControl.ItemPublic

Imports UserSubroutine
Imports UserVarBase
Imports SystemVarBase
Imports PaintVarBase
Imports ProcItemVar_SensitiveSearch
Imports PaintVar_SensitiveSearch
Imports Setup_PaintHandle_SensitiveSearch
Imports Setup_SensitiveSearch
Imports Setup_Status_SensitiveSearch

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls, not only this form. Because
    ''' each field is declared WithEvents, VB wraps it in a property. Assigning a control to it
    ''' hooks every method whose Handles clause names the field, and unhooks them from the previous
    ''' instance. Setting the field to Nothing therefore detaches those handlers.
    ''' </summary>
    Friend WithEvents ValueSetControl1 As FZ_CustomControl.ValueSetControl
    Friend WithEvents grpPanelPage1 As FZ_CustomControl.GroupPanel
    Friend WithEvents btnSensitiveModelSetting As FZ_CustomControl.ImageButton
    Friend WithEvents lblSeidoValue As FZ_CustomControl.LabelEx
    Friend WithEvents lblStabValue As FZ_CustomControl.LabelEx
    Friend WithEvents trkStab As FZ_CustomControl.SliderSet
    Friend WithEvents trkSeido1 As FZ_CustomControl.SliderSet
    Friend WithEvents lblStab As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed1A As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSeido1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblAntei1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeido1 As FZ_CustomControl.LabelEx
    Friend WithEvents chkTurn1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpTurn1 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblChopAngle As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' Handles binds by field name. Renaming this or any other field by hand means renaming every
    ''' Handles clause that mentions it, or those methods silently stop receiving events.
    ''' </summary>
    Friend WithEvents valRotdeg As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblTurnRange1 As FZ_CustomControl.LabelEx
    Friend WithEvents limTurnRange1 As FZ_CustomControl.LimitBox
    Friend WithEvents chkSerch As FZ_CustomControl.CheckBoxEx
    Friend WithEvents figsetSetting As FZ_CustomControl.FigureSetControl
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    ''' <summary>
    ''' Apart from MenuItemDeviation, this is the only field typed from Windows Forms itself rather
    ''' than from FZ_CustomControl.
    ''' </summary>
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents grpPos As FZ_CustomControl.GroupPanel
    Friend WithEvents stdsetPos As FZ_CustomControl.StandardSet
    ''' <summary>
    ''' MenuItem is a Component, not a Control, so it never sits in a Controls collection. It is not
    ''' released by the parent-control disposal that MyBase.Dispose performs.
    ''' </summary>
    Friend WithEvents MenuItemDeviation As System.Windows.Forms.MenuItem
    Friend WithEvents CheckBoxEx4 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx5 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents GroupPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx18 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx21 As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel4 As FZ_CustomControl.GroupPanel
    Friend WithEvents RadioButtonEx25 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx26 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents CoordinateSetControl1 As FZ_CustomControl.CoordinateSetControl
    Friend WithEvents CheckBoxEx6 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx7 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents GroupPanel5 As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx22 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx23 As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel6 As FZ_CustomControl.GroupPanel
    Friend WithEvents RadioButtonEx27 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx28 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents CoordinateSetControl2 As FZ_CustomControl.CoordinateSetControl
    Friend WithEvents btnClearNotArea As FZ_CustomControl.ImageButton
    Friend WithEvents limCount As FZ_CustomControl.LimitBox
    Friend WithEvents lblCountVal As FZ_CustomControl.LabelEx
    Friend WithEvents grpDisplaySetting As FZ_CustomControl.GroupPanel
    ''' <summary>
    ''' One method can serve all three radio buttons by naming each of them in a single Handles
    ''' clause, since all three are WithEvents.
    ''' </summary>
    Friend WithEvents rdoPosition As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDeviation As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoCorrelation As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblDisplayKind As FZ_CustomControl.LabelEx
    Friend WithEvents grpSeparateArea As FZ_CustomControl.GroupPanel
    Friend WithEvents ValAreaMargin As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblRegionMargin As FZ_CustomControl.LabelEx
    Friend WithEvents rdoAreaNum As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblSeidoValue2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblStabValue2 As FZ_CustomControl.LabelEx
    Friend WithEvents trkStab2 As FZ_CustomControl.SliderSet
    Friend WithEvents trkSeido2 As FZ_CustomControl.SliderSet
    Friend WithEvents lblStab2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed2A As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSeido2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblAntei2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeido2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblAreaCautionMes As FZ_CustomControl.LabelEx
    Friend WithEvents grpOutputPosition As FZ_CustomControl.GroupPanel
    Friend WithEvents lblMeasurePos As FZ_CustomControl.LabelEx
    Friend WithEvents rdoDisp1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoNotDisp1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSubregionPos As FZ_CustomControl.LabelEx
    Friend WithEvents rdoNotDisp2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDisp2 As FZ_CustomControl.RadioButtonEx
    ''' <summary>
    ''' The order of these declarations has no effect on layout, tab order or z-order. Those come
    ''' entirely from the property settings and Controls.Add calls made when the controls are built.
    ''' </summary>
    Friend WithEvents chkDisableKeep As FZ_CustomControl.CheckBoxEx

    ''' <summary>
    ''' Holds only a file name with no directory part.
    ''' </summary>
    Private Const HELPFILE As String = "msr_ssearch.html"

    ''' <summary>
    ''' These initializers run after the base constructor and before the body of New, so all four
    ''' flags are already False while InitializeComponent builds the controls. Any handler raised
    ''' during that call sees them as False.
    ''' </summary>
    Private bInit As Boolean = False
    ''' <summary>
    ''' Private still lets every other Partial part of NormalForm read and write this flag, because
    ''' all parts compile into one class.
    ''' </summary>
    Private bDataChange As Boolean = False
    ''' <summary>
    ''' The initializer sets this explicitly to False, which is also the default for a Boolean
    ''' field. The False value is therefore in place whether or not the initializer line is kept.
    ''' </summary>
    Private bColorVGA As Boolean = False
    ''' <summary>
    ''' Like the other three flags, this is instance state. Each NormalForm keeps its own copy, and
    ''' closing one form does not reset the flags of another.
    ''' </summary>
    Private bModelReg As Boolean = False

    ''' <summary>
    ''' Every control field above stays Nothing until InitializeComponent runs, so code added to New
    ''' must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when this runs from the finalizer, and managed components must not be
        ' touched then. components stays Nothing when the designer created nothing that needs a
        ' container, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            ' This releases only what was added to the container. Controls placed in the form's
            ' Controls collection are released by the base Control disposal instead, which
            ' disposes child controls. Because that happens in MyBase.Dispose, the container's
            ' contents go before the controls.
            components.Dispose()
        End If
        ' The base form must be released whether or not disposing is True. Calling it last lets
        ' the container's components go first.
        MyBase.Dispose(disposing)
    End Sub

End Class
