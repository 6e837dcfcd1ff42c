' Declares NormalForm, a designer-managed partial class built on ProcItemForm, holding its
' WithEvents controls, display limits and per-item state fields. The constructor runs
' InitializeComponent, and Dispose tears down the components container before handing off to the
' base form.
Option Explicit On
Imports FZ_CustomControl
Imports FZ_CustomControl.DispRateConvert
Imports FZ_CustomControl.CtrlFuncExtension
Imports ProcItemForm.ProcItemControl
Imports ProcItemForm.ProcItemControl.DataOperator

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents skStringOK As FZ_CustomControl.SoftKeyboard
    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this class bind to these controls' events.
    ''' </summary>
    Friend WithEvents lblS04 As FZ_CustomControl.LabelEx
    Friend WithEvents lblS03 As FZ_CustomControl.LabelEx
    Friend WithEvents clbJudge As FZ_CustomControl.CalculationBox
    Friend WithEvents lblS02 As FZ_CustomControl.LabelEx
    Friend WithEvents lbJudge As FZ_CustomControl.LimitBox
    Friend WithEvents cmbDate As System.Windows.Forms.ComboBox
    Friend WithEvents btnDetail As FZ_CustomControl.ImageButton
    Friend WithEvents tssText As FZ_CustomControl.TextStyleSet
    Friend WithEvents clbProcItem As FZ_CustomControl.UnitComboBox
    Friend WithEvents cmbInteger As FZ_CustomControl.ComboBoxEx
    Friend WithEvents cmbSmallNumber As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblS06 As FZ_CustomControl.LabelEx
    Friend WithEvents lblS05 As FZ_CustomControl.LabelEx

    '--- 定数宣言 ---------------------------------------------------------------------------------


    Private Const HELPFILE As String = "red_display.html"

    '表示アイテム数の定数
    Private Const MAXUNIT As Integer = 100
    Private Const DATABOUNDARY As Integer = 1000    '1000以上データがあれば有効データとする

    Private Const MAX_INTEGER_DIGIT As Integer = 10         '整数表示桁数の最大
    Private Const MAX_DECIMAL_DIGIT As Integer = 4          '小数表示桁数の最大

    Private innerUnitNo As Integer = 0             'フォーム内でのアイテム位置
    Private bInit As Boolean = False    '初期化中フラグ 初期化時はTRUE

    Public displayType As String        'コントロールタイプ
    Private IdentArray(,) As String    '印字IDテーブル

    ''' <summary>
    ''' Starts at -1, meaning no copy source has been chosen yet.
    ''' </summary>
    Private copyFromUnitNo As Integer = -1  'コピー元アイテム番号

    '設定記憶クラス宣言
    Private storeData As SettingData

    ''' <summary>
    ''' InitializeComponent runs here so the control fields are set up before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only disposed on explicit disposal; on the finalizer path (disposing
        ' False) managed objects are left alone, and components can be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whatever the disposing flag is, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
