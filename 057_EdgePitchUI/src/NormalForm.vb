' Declares the control fields, a help page name and state flags for a form derived from
' ProcItemForm, and releases its component container on disposal. The WithEvents declarations let
' event handlers with Handles clauses bind to these controls, and the constructor runs
' InitializeComponent when the form is created.
#Region " Imports "

Imports System.Drawing.Imaging

Imports ProcItemForm
Imports FZ_CustomControl

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields can be reassigned at run time, and Handles-bound event handlers follow the
    ''' new instance.
    ''' </summary>
    Friend WithEvents valNoiseWidth As FZ_CustomControl.ValueSetControl
    Friend WithEvents valNoiseWidthMono As FZ_CustomControl.ValueSetControl
    Friend WithEvents btnDispAllTab As FZ_CustomControl.ImageButton
    Friend WithEvents chkEdgeSelectImg As FZ_CustomControl.CheckBoxEx
    Friend WithEvents rdoNormal As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoBlack As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoWhite As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoFine As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents chkGraphExpand As FZ_CustomControl.CheckBoxEx
    Friend WithEvents picBtnBG1 As System.Windows.Forms.PictureBox
    Friend WithEvents picBtnBG2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    Friend WithEvents btnMeassureMono As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurementMono As FZ_CustomControl.LabelEx

#Region " Constructor "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region " Const Declaration "

    ''' <summary>
    ''' HTML page name kept as a constant.
    ''' </summary>
    Private Const HELPFILE As String = "msr_pitch.html"

#End Region

#Region " Member Declaration "

    ''' <summary>
    ''' These flags all start False, and MonoColor starts at 0, on every new form instance.
    ''' </summary>
    Private bInit As Boolean = False
    Private MonoColor As Integer = 0
    Private dispAllTab As Boolean = False
    Private bBackGFlg As Boolean = False
    Private bBackGFlgOnOff As Boolean = False

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no component was added to the container, so the check
        ' avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
