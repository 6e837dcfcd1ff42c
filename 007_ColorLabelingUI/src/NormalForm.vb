' Declares a form that extends ProcItemForm.ProcItemForm and holds a help file name, a few state
' flags and the controls for area selection, color extraction, background, image kind and display
' settings. The constructor builds the controls through InitializeComponent, and Dispose frees the
' designer's component container before the base form cleans up.
Imports ProcItemForm


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Const HELPFILE As String = "msr_label.html" 'ヘルプファイル

    '----------------------------------------------------------------------
    ' 機種依存要素
    '----------------------------------------------------------------------

    Private MonoColor As Integer = 0   'Monoタイプの色
    Private dispAllTab As Boolean = False
    Private bInit As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because the WithEvents
    ''' fields stay Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the call when no container was created, and the container is released only
        ' on explicit disposal, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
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
    Friend WithEvents colextColorArea As FZ_CustomControl.ColorExtractControl
    Friend WithEvents grpDispSet As FZ_CustomControl.GroupPanel
    Friend WithEvents chkExtractImage As FZ_CustomControl.CheckBoxEx
    Friend WithEvents GroupPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents cmbImageKind As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblImageKind As FZ_CustomControl.LabelEx
    Friend WithEvents chkColorSelect As FZ_CustomControl.CheckBoxEx

End Class
