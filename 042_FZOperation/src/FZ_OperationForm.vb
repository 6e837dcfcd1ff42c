Option Strict On

Imports FZ_Main.FZGeneral
Imports FZ_Main.FZGeneral.LanguageData
Imports FZ_Main.LoginMng
Imports System.Windows.Forms
Imports System.Threading
Imports FZ_CustomControl.UnitFlow


#Region "FZ_OperationForm"
''' -----------------------------------------------------------------------------
''' <summary>
'''     Operation画面のForm
''' </summary>
''' -----------------------------------------------------------------------------
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FZ_OperationForm
    Inherits FZ_Main.FZ_MainForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only release the designer container when called from Dispose(), not from the finalizer.
        ' The container stays Nothing if the designer created no components, hence the null check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form must be disposed on both paths, so this call stays outside the If.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' 表示するサブイメージの数
    ''' </summary>
    Private ViewSubImageCount As Integer

    ''' <summary>
    ''' 自動調整中フラグ
    ''' </summary>
    Private m_fgNonstopAdjustment As Boolean

    ''' <summary>
    ''' ImageLoggingエラー発生時間(Loggingボタン押下時間+5秒)
    ''' </summary>
    Private m_ImageLoggingErrorTime As DateTime

    ''' <summary>
    ''' 表示ボタン押下フラグ
    ''' </summary>
    Private m_DisplayExecuted As Boolean

    ''' <summary>
    ''' 繰り返し測定中かどうか
    ''' </summary>
    Private m_RepeatMeasuring As Boolean

#Region "定数定義"
    ''' <summary>パネル幅</summary>
    Private Const PNL_WIDTH As Integer = 294 'パネルの横幅
    ''' <summary>パネル最低高さ</summary>
    Private Const PNL_HEIGHT_MIN As Integer = 20 'パネルの高さ(縮小時)
    ''' <summary>パネル高さ(初期)</summary>
    Private Const PNL_HEIGHT_INIT As Integer = 70 'パネルの高さ(初期)
    ''' <summary>パネル高さ(マシン設定画面表示時)</summary>
    Private Const APPMGR_HEIGHT As Integer = 40 'パネルの高さ(マシン設定画面表示時)
    ''' <summary>パネル高さ最大値</summary>
    Private Const PNL_HEIGHT_MAX As Integer = 350 'パネルの高さ(最大)

    ''' <summary>パネルコントロールボタン 幅</summary>
    Private Const PNL_CTRLBTN_WIDTH As Integer = 20
    ''' <summary>パネルロックボタン幅</summary>
    Private Const PNL_LOCKBTN_WIDTH As Integer = 25
    ''' <summary>パネルのオフセット位置</summary>
    Private Const PNL_OFFSET_X As Integer = 730
    ''' <summary>パネルのオフセット位置(Y)</summary>
    Private Const PNL_OFFSET_Y As Integer = 0


    ''' <summary>
    ''' These arrays are declared without bounds and are allocated with five slots in the
    ''' constructor.
    ''' </summary>
    Private m_TempPosY() As Integer
    Private m_TempInitSizeY() As Integer
    Private m_TempSizeY() As Integer

    ''' <summary>動かないパネルの数</summary>
    Private Const PNL_NO_MOVABLE As Integer = 2
#End Region

    ''' <summary>
    ''' This field is not WithEvents, so no Handles clause can bind to it. Its events need
    ''' AddHandler, or must go through btnCallExtFncEvents.
    ''' </summary>
    Friend btnCallExtFnc As FZ_CustomControl.ImageButton
    Private Const BTN_SHORTCUT_NAME As String = "btnCallExtFnc"
    Private m_FuncCount As Integer
    ''' <summary>
    ''' These stay Nothing until GetShortCutSetting sizes them, and indexing them before that throws.
    ''' </summary>
    Private m_FuncID() As String
    Private m_FuncName() As String
    ''' <summary>
    ''' This field is not WithEvents either, so its events need AddHandler.
    ''' </summary>
    Friend objNonstopAdjustment As FZ_CustomControl.ImageButton
    Private blnErrorVisible As Boolean
    Private blnErrorPLCVisible As Boolean
End Class
#End Region
