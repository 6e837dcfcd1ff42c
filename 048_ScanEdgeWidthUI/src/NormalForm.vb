' Declares part of a designer-generated form that derives from ProcItemForm.ProcItemForm and holds
' references to its custom controls plus a few state fields. The constructor builds the controls
' through InitializeComponent, and Dispose releases the components container before handing off to
' the base form. The control fields are declared WithEvents, so any Handles-based event handlers
' follow whichever instance is assigned to them.
Imports FZ_MeasPattern
Imports Tool_ActionComp
Imports ScanEdgeWidth

''' <summary>
''' NormalForm の概要の説明です。
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' 必要なデザイナー変数です。
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because every WithEvents
    ''' field below is Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 使用されているすべてのリソースをクリーンアップします。
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Both checks are needed: on the finalizer path disposing is False and managed objects
        ' must not be touched, and components stays Nothing when no component was added to a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not components existed, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

#Region "使用するフィールド"

    ' ================================================================================
    '   フィールド
    ' ================================================================================

    '/*********************************************/
    '/* 計測sub No.                               */
    '/*********************************************/
    Dim SubNo(10) As Integer

    ''' <summary>
    ''' Starts as True, so until some code assigns it, the flag reads as set.
    ''' </summary>
    Private isFixScanLine As Boolean = True
    ''' <summary>
    ''' Starts as False for every new instance.
    ''' </summary>
    Private now_edit As Boolean = False

    ' ================================================================================

#End Region


    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches Handles-clause handlers from the old
    ''' instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents RadioButtonEx2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx42 As FZ_CustomControl.LabelEx
    Friend WithEvents grpDispAreaM As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoRegionDirMono0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoRegionDirMono1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx30 As FZ_CustomControl.LabelEx
    Friend WithEvents valRegionMono As FZ_CustomControl.ValueSetControl
    Friend WithEvents grpParameterM As FZ_CustomControl.GroupPanel
    Friend WithEvents RadioButtonEx3 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx4 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEx15 As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel8 As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx24 As FZ_CustomControl.LabelEx
    Friend WithEvents grpNoiseM As FZ_CustomControl.GroupPanel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEx28 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx29 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoZetMono As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoSouMono As FZ_CustomControl.RadioButtonEx
    Friend WithEvents sldEdgeLevelMono As FZ_CustomControl.SliderSet
    Friend WithEvents sldNoiseLevelMono As FZ_CustomControl.SliderSet
    Friend WithEvents valNoiseWidthMono As FZ_CustomControl.ValueSetControl
    Friend WithEvents btnMeasure As FZ_CustomControl.ImageButton
    Friend WithEvents LabelEx25 As FZ_CustomControl.LabelEx
    Friend WithEvents chkAreaEnabledC As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkAreaEnabledM As FZ_CustomControl.CheckBoxEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoDiff As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoProj As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblMeasureMode As FZ_CustomControl.LabelEx
    Friend WithEvents chkFixScanWidth As FZ_CustomControl.CheckBoxEx
End Class
