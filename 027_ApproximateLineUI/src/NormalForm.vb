' Designer-generated partial form that extends ProcItemForm.ProcItemForm and declares its
' controls: labels, three radio buttons (line, cross angle, distance), two calculation boxes, a
' tab page and a coordinate set control. The constructor calls InitializeComponent, and Dispose
' releases the components container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm

    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelEx13 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP104 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx15 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx16 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP103 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx18 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx19 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP102 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx21 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx22 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP101 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx24 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx25 As FZ_CustomControl.LabelEx
    Friend WithEvents lblP100 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNoiseCancel1 As FZ_CustomControl.LabelEx
    Friend WithEvents grpFunction As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoDistance As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoCrossAngle As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoLine As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpParamPoint As FZ_CustomControl.GroupPanel
    Friend WithEvents calYP0 As FZ_CustomControl.CalculationBox
    Friend WithEvents calXP0 As FZ_CustomControl.CalculationBox
    Friend WithEvents LabelEx28 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx29 As FZ_CustomControl.LabelEx
    Friend WithEvents tabMenu5 As System.Windows.Forms.TabPage
    Friend WithEvents coorsetpos As FZ_CustomControl.CoordinateSetControl

#Region "定数"
    Private Const MAX_POINTS As Integer = 8
#End Region

#Region "フィールド"

    ''' <summary>
    ''' VB array bounds are inclusive upper indices, so (1, 15) gives 2 × 16 = 32 slots, indexed 0–1
    ''' by 0–15.
    ''' </summary>
    Private calcBoxList(1, 15) As FZ_CustomControl.CalculationBox

#End Region

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so it
    ''' must run before any control is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, and it is only disposed on an explicit Dispose
        ' call, not from the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, so the inherited form releases its own resources in both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
