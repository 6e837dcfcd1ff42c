' Declares the designer-side half of NormalForm, a window derived from ProcItemForm. It declares
' the child controls as WithEvents fields so that Handles clauses elsewhere in the partial class
' can bind to them, disposes the designer component container, and holds constants and flags for
' paging, value movement and judgment limits. The controls are Nothing until the constructor has
' run InitializeComponent.
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports FZ_CustomControl
Imports FZ_TypeDefine
Imports FZ_DataAccess
Imports FZ_GraphData
Imports FZ_UtilFunctions
Imports FZ_CustomGraph
Imports FZGraph
Imports FZMeasureData
Imports FZ_Language
Imports ProcItemForm
''' <summary>
''' 各測定アイテムのセット、設定などを行う画面
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, so it is checked before disposal, and it is released only
        ' when disposing is True, which marks an explicit Dispose call rather than finalization,
        ' when managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base classes release their own resources even when components
        ' was Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Paging buttons and the page number box; as WithEvents fields, their events reach any handler
    ''' that names them in a Handles clause.
    ''' </summary>
    Friend WithEvents btnRR As FZ_CustomControl.ImageButton
    Friend WithEvents btnR As FZ_CustomControl.ImageButton
    Friend WithEvents btnL As FZ_CustomControl.ImageButton
    Friend WithEvents btnLL As FZ_CustomControl.ImageButton
    Friend WithEvents lblGraphPage As FZ_CustomControl.LabelEx
    Friend WithEvents numCurrentPage As FZ_CustomControl.NumericBox
    Friend WithEvents lblMaxPageCount As FZ_CustomControl.LabelEx
    Friend WithEvents vscPage As FZ_CustomControl.ValueSetControl
    Friend WithEvents btnMinPage As FZ_CustomControl.ImageButton
    Friend WithEvents lblHistoryPage As FZ_CustomControl.LabelEx
    Friend WithEvents btnMaxPage As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' Radio buttons choose the file format and which judgment results are included.
    ''' </summary>
    Friend WithEvents rdoFZ2Format As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblFileFormat As FZ_CustomControl.LabelEx
    Friend WithEvents rdoFZ3Format As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoJudgeAll As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoJudgeOkOnly As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoJudgeNgOnly As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblJudgment As FZ_CustomControl.LabelEx
    Friend WithEvents lblGroupingCount As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' Column headers for a ListView showing judgment, count, data and time.
    ''' </summary>
    Friend WithEvents clmJudge As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmCount As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmData As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmTime As System.Windows.Forms.ColumnHeader

#Region "固有変数"
    '------------------------------------------------------------
    '変数宣言
    '------------------------------------------------------------
    ''' <summary> ヘルプ用ファイル名 </summary>
    Private Const HELPFILE As String = "msp_monitor.html"
    ''' <summary> 上下左右ボタンの変動値 </summary>
    Private Const MOVEVALUE As Integer = 1
    ''' <summary> 入力できるヒストリの件数 </summary>
    Private Const MAXITEMCOUNT As Integer = 1000

    ''' <summary> 初期化完了フラグ </summary>
    Private bInit As Boolean = False
    ''' <summary> 上下ボタンの操作分度 </summary>
    Private heldButtonCode As Integer = 0
    ''' <summary> スライダの値を動かす際を参考するユニット </summary>
    Private MoveUnit As Double = 1
    ''' <summary> 判定範囲の値移動に使うユニット </summary>
    Private JudgeMoveUnit As Double = 1
    ''' <summary> 設定完了フラグ </summary>
    Private bFunc As Boolean = False
    ''' <summary> 警告上限設定が最後に設定したフラグ </summary>
    Private bWarningMax As Boolean = False
    ''' <summary> 判定下限設定が最後に設定したフラグ </summary>
    Private bJudgeMin As Boolean = False

#End Region

    ''' <summary>
    ''' Field initializers such as bInit = False run before this body, so every flag starts at its
    ''' declared value before InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
