' Declares the designer half of a form derived from ProcItemForm, with WithEvents custom controls
' for area radio buttons, HSV color selection, background and display settings, plus state flags,
' and releases the designer's component container when the form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rdArea3 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpColorSelectHSV As FZ_CustomControl.GroupPanel
    Friend WithEvents btnClear As FZ_CustomControl.ImageButton
    Friend WithEvents cmbBackground As FZ_CustomControl.ComboBoxEx
    Friend WithEvents chkOrNot As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblBackGround As FZ_CustomControl.LabelEx
    Friend WithEvents CheckBoxEx9 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkAutomatic As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpDispSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents chkColorSelect As FZ_CustomControl.CheckBoxEx

    Private Const HELPFILE = "msr_area.html"

    ''' <summary>
    ''' Starts at zero and both flags start False; the constructor does not reset them, so each new
    ''' form begins from these values.
    ''' </summary>
    Private MonoColor As Integer = 0
    Private dispAllTab As Boolean = False
    Private bInit As Boolean = False

    ''' <summary>
    ''' Builds the form's controls through InitializeComponent before anything else can use them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose call (disposing True), not during
        ' finalization, and only when the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs in both cases so ProcItemForm can release its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
