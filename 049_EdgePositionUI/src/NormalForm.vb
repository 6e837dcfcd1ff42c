' Partial form class that extends ProcItemForm with a set of custom radio buttons, check boxes,
' value-setting controls, image buttons, labels, group panels and picture boxes, plus a few
' private state fields. The constructor calls InitializeComponent, and Dispose releases the
' component container before handing off to the base class.
Imports FZ.Device
Imports FZ.Measure
Imports ProcItemForm
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose (disposing True) and only if it
        ' was created, then the base class always gets its own Dispose call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets handlers marked with Handles attach automatically whenever a
    ''' control is assigned to the field.
    ''' </summary>
    Friend WithEvents rdoZetMono As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoSouMono As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents chkGraphExpand As FZ_CustomControl.CheckBoxEx
    Friend WithEvents numEdgeNo As FZ_CustomControl.ValueSetControl
    Friend WithEvents numEdgeNoMono As FZ_CustomControl.ValueSetControl
    Friend WithEvents picBtnBG1 As System.Windows.Forms.PictureBox
    Friend WithEvents picBtnBG2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    Friend WithEvents btnMeassureMono As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurementMono As FZ_CustomControl.LabelEx
    Friend WithEvents grpAreaPara As FZ_CustomControl.GroupPanel
    Friend WithEvents chkCounterclockwise As FZ_CustomControl.CheckBoxEx
    Friend WithEvents btnMeasureRef As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeasureMode As FZ_CustomControl.LabelEx
    Friend WithEvents grpMeasureType As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoDiff As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoProj As FZ_CustomControl.RadioButtonEx

    Private Const HELPFILE As String = "msr_pos.html"

    ''' <summary>
    ''' These fields start at 0 and False for every new form instance.
    ''' </summary>
    Private MonoColor As Integer = 0
    Private dispAllTab As Boolean = False

    Private bBackGFlg As Boolean = False
    Private bBackGFlgOnOff As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
