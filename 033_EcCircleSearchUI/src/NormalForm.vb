''' <summary>
''' 円検出設定フォームクラス
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose (disposing True) and only when a
        ' container exists; during finalization, managed objects are not touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's Dispose runs after this form's own components are released, and it runs
        ' even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The custom controls are declared WithEvents so that methods with Handles clauses can respond
    ''' to their events, such as the circle-type radio buttons changing selection.
    ''' </summary>
    Friend WithEvents rdoCircleType1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoCircleType0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpDisplaySetting As FZ_CustomControl.GroupPanel
    Friend WithEvents lblDisplayKind As FZ_CustomControl.LabelEx
    Friend WithEvents rdoRadius As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDispNone As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoCorr As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblCircleWidth1 As FZ_CustomControl.LabelEx
    Friend WithEvents ValCirclewidth1 As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblCircleWidth2 As FZ_CustomControl.LabelEx
    Friend WithEvents ValCirclewidth2 As FZ_CustomControl.ValueSetControl
    Friend WithEvents chkAdvancedSetting1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblRadius1 As FZ_CustomControl.LabelEx
    Friend WithEvents ValRadius1 As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblRadius2 As FZ_CustomControl.LabelEx
    Friend WithEvents ValRadius2 As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblWarning As FZ_CustomControl.LabelEx

#Region " 定数定義 "

    ''' <summary>
    ''' ヘルプファイル名
    ''' </summary>
    Private Const HELPFILE As String = "msr_circle_search.html"

    ''' <summary>
    ''' 各設定用の図データ番号
    ''' </summary>
    Private Const FIGURE_NO_MODEL As Integer = 0
    ''' <summary>
    ''' Figure data numbers 0 to 5 are distinct, so the model, region, color, second model,
    ''' erase-model and second erase-model figures each keep their own slot.
    ''' </summary>
    Private Const FIGURE_NO_REGION As Integer = 1
    Private Const FIGURE_NO_COLOR As Integer = 2
    Private Const FIGURE_NO_MODEL2 As Integer = 3
    Private Const FIGURE_NO_DEMMODEL As Integer = 4
    Private Const FIGURE_NO_DEMMODEL2 As Integer = 5

    ''' <summary>
    ''' 各設定用の図インデックス
    ''' </summary>
    Private Const STD_SUB_NO As Integer = 0               '基準座標のインデックス
    ''' <summary>
    ''' Sub-numbers index figures within one figure data entry: the reference coordinates are at 0,
    ''' the edge at 1 and the model area at 2.
    ''' </summary>
    Private Const EDGE_SUB_NO As Integer = 1
    Private Const MODEL_AREA_SUB_NO As Integer = 2

    ''' <summary>
    ''' The resolution limits form the inclusive range 0 to 9999.
    ''' </summary>
    Private Const RESOLUTION_MIN As Integer = 0
    Private Const RESOLUTION_MAX As Integer = 9999

    ''' <summary>
    ''' Each tab has a distinct index from 0 to 5: model registration, area setting, reference
    ''' position, color, measurement and output parameters.
    ''' </summary>
    Private Const MODELREG_TAB As Integer = 0
    Private Const AREASET_TAB As Integer = 1
    Private Const REFPOS_TAB As Integer = 2
    Private Const COLOR_TAB As Integer = 3
    Private Const MEASSURE_TAB As Integer = 4
    Private Const OUTPUTPARAM_TAB As Integer = 5

    ''' <summary>
    ''' These three modes are the values held in iRegistMode, which starts at model registration
    ''' (0).
    ''' </summary>
    Private Const MODELREG_MODE As Integer = 0            'モデル登録モード
    Private Const EDGE_MODE As Integer = 1                'エッジ選択モード
    Private Const DEMODELREG_MODE As Integer = 2          'モデル消去モード

#End Region
#Region " メンバー変数 "

    ''' <summary>
    ''' 初期処理中フラグ
    ''' </summary>
    Private bInit As Boolean = False

    ''' <summary>
    ''' サイズ変更中フラグ
    ''' </summary>
    Private bSizeChg As Boolean = False

    ''' <summary>
    ''' 測定範囲設定用の図データ番号
    ''' </summary>
    Private iSerchFigNo As Integer = 0
    ''' <summary>
    ''' 測定範囲設定用の図データ番号(小)
    ''' </summary>
    Private iSmallSerchFigNo As Integer = 0
    ''' <summary>
    ''' 設定中の登録モード(0:モデル登録。1:エッジ選択、2:モデル消去)
    ''' </summary>
    Private iRegistMode As Integer = MODELREG_MODE

#End Region

    ''' <summary>
    ''' InitializeComponent must run first so that every WithEvents control exists before other code
    ''' uses it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
