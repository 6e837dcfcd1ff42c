' Defines the designer-generated half of a form derived from ProcItemForm, with fixed indices for
' figures, sub-items, tabs and registration modes, plus fields tracking initialisation, size
' changes, search figure numbers and the current registration mode. The constructor builds the
' controls through InitializeComponent, and Dispose releases the designer's component container
' before handing off to the base class. The WithEvents fields let the form's handlers attach to
' those controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '---------------------------------------------
    '  Constants
    '---------------------------------------------
    Private Const HELPFILE As String = "msr_ecm.html"
    ''' <summary>
    ''' Figure registration numbers run 0 to 4 with no gaps, so each figure kind gets its own slot.
    ''' </summary>
    Private Const FIGURE_NO_MODEL As Integer = 0    'モデル周囲長計測Figureの登録番号
    Private Const FIGURE_NO_REGION As Integer = 1   '検出点領域設定Figureの登録番号
    Private Const FIGURE_NO_MODEL2 As Integer = 2   '大きいモデルマスク用エッジ除去領域表示Figureの登録番号
    Private Const FIGURE_NO_DEMMODEL As Integer = 3 '小さいモデルマスク用エッジ除去領域表示Figureの登録番号
    Private Const FIGURE_NO_DEMMODEL2 As Integer = 4    '大きいモデルマスク用エッジ除去領域表示Figureの登録番号
    ''' <summary>
    ''' Sub-item indices run 0 to 6; each value must stay unique so a sub-item resolves to one
    ''' control.
    ''' </summary>
    Private Const STD_SUB_NO As Integer = 0         'StandardSetControlのSubItemIdx
    Private Const EDGE_SUB_NO As Integer = 1        'EdgeSetControlのSubItemIdx
    Private Const MASK_SUB_NO As Integer = 2        'MaskSetControlのSubItemIdx
    Private Const DISP_MASK_SUB_NO As Integer = 3   'ModelSearchのSubItemIdx
    Private Const SMASK_SUB_NO As Integer = 4       'EdgeBasicSetControlのSubItemIdx
    Private Const DISP_NOSMASK_SUB_NO As Integer = 5    'ModelSearchのSubItemIdx
    Private Const MODEL_AREA_SUB_NO As Integer = 6  'ModelAreaSetControlのSubItemIdx
    ''' <summary>
    ''' The resolution limits span 0 to 9999, in mm according to the comments.
    ''' </summary>
    Private Const RESOLUTION_MIN As Integer = 0     '分解能の設定可能範囲下限(0mm)
    Private Const RESOLUTION_MAX As Integer = 9999  '分解能の設定可能範囲上限(9999mm)
    ''' <summary>
    ''' Tab indices 0 to 6 follow the order of the settings tabs, from model registration to output
    ''' parameters.
    ''' </summary>
    Private Const MODELREG_TAB As Integer = 0       'モデル登録タブ
    Private Const ERRMODELREG_TAB As Integer = 1    'NG検出設定タブ
    Private Const AREASET_TAB As Integer = 2         '領域設定タブ
    Private Const DETECTPOINT_TAB As Integer = 3    '検出点設定タブ
    Private Const REFPOS_TAB As Integer = 4         '基準位置設定タブ
    Private Const MEASSURE_TAB As Integer = 5       '計測設定タブ
    Private Const OUTPUTPARAM_TAB As Integer = 6    '出力パラメータ設定タブ

    ''' <summary>
    ''' These three values are the ones the comment on iRegistMode lists for that field.
    ''' </summary>
    Private Const MODELREG_MODE As Integer = 0      'モデル登録モード
    Private Const EDGE_MODE As Integer = 1          'エッジ除去領域設定モード
    Private Const DEMODELREG_MODE As Integer = 2    'モデルマスク領域設定モード


    '---------------------------------------------
    ' 変数定義
    '---------------------------------------------
    ' その他
    Private bInit As Boolean = False                '初期処理中：Ture, 初期処理終了：False
    Private bSizeChg As Boolean = False             'サイズが変わった時True
    ''' <summary>
    ''' The large-model and small-model searches each keep their own figure number; both start at 0.
    ''' </summary>
    Private iSerchFigNo As Integer = 0              '大きいモデルサーチ時のFigureNo
    Private iSmallSerchFigNo As Integer = 0         '小さいモデルサーチ時のFigureNo
    ''' <summary>
    ''' Starts at 0, which equals MODELREG_MODE, so the form begins in model registration mode.
    ''' </summary>
    Private iRegistMode As Integer = 0              'モデル登録モード（0:モデル登録モード、1:エッジ除去領域設定モード、2:モデルマスク設定モード）

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose and only if it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, even when disposing is False, so the base class still frees its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    Friend WithEvents grpModelRegist As FZ_CustomControl.GroupPanel
    Friend WithEvents btnEdge As FZ_CustomControl.ImageButton
    Friend WithEvents grpEdge As FZ_CustomControl.GroupPanel
    Friend WithEvents grpDeMask As FZ_CustomControl.GroupPanel
    Friend WithEvents chkRotation As FZ_CustomControl.CheckBoxEx
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents chkWhiteBlackRev As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkSizechange As FZ_CustomControl.CheckBoxEx
    Friend WithEvents btnDetMaskMOdelDisp As FZ_CustomControl.ImageButton
    Friend WithEvents btnMeasureRef As FZ_CustomControl.ImageButton
End Class
