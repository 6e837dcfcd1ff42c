' Declares the controls and menu items of a form derived from FZ_MainForm, along with constants
' for panel layout and fields for log file paths and repeat-remeasure counters. Fields declared
' WithEvents let methods in other parts of this partial class attach to their events through
' Handles clauses. Dispose releases the designer's component container before the base form cleans
' up.
Imports FilterZERO.MeasureContainer
Imports FilterZERO.UnitContainer
Imports FilterZERO.ImageContainer
Imports FilterZERO.MergedImage
Imports FilterZERO.MeasureResult

Imports FilterZERO.FilterKensaUnit
Imports FilterZERO.PanDA
Imports FZ_CustomControl
Imports FZ_Main

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FZ_AdjustmentForm
    Inherits FZ_Main.FZ_MainForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to this menu's events.
    ''' </summary>
    Private mainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' WithEvents re-wires any Handles-bound handlers each time the field is assigned, so replacing
    ''' the instance keeps its handlers attached.
    ''' </summary>
    Friend WithEvents scdDATASAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdDISPCOND As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdSCRSWITCH As FZ_PanDAForm.SerialCommand
    Friend WithEvents timLogging As System.Windows.Forms.Timer
    Friend WithEvents miSysPassword As System.Windows.Forms.MenuItem
    Friend WithEvents pnlButton As FZ_CustomControl.ImagePanel
    Friend WithEvents chkAutoReMeasure As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents miSysCreShrtcut As System.Windows.Forms.MenuItem
    Friend WithEvents miSysOpeView As System.Windows.Forms.MenuItem
    Friend WithEvents miViewImgZoom As System.Windows.Forms.MenuItem
    Friend WithEvents miSysFanControl As System.Windows.Forms.MenuItem
    Friend WithEvents miEncTriggerSetting As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents miSTEPSignalFilterSetting As System.Windows.Forms.MenuItem
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmbMonitorJG_Type As System.Windows.Forms.ComboBox
    Friend WithEvents chkMonitorJG As System.Windows.Forms.CheckBox
    Friend WithEvents miSysRS232C As System.Windows.Forms.MenuItem
    Friend WithEvents timPLCLinkError As System.Windows.Forms.Timer
    Friend WithEvents lblPLCError As FZ_CustomControl.LabelEx

#Region "変数宣言"

    'フレームの大きさと座標
    '----------------------------------------
    Private Const PNL_WIDTH As Integer = 294 '食み出し用分類表示パネルの幅
    Private Const PNL_HEIGHT_MIN As Integer = 20 '食み出し用分類表示パネルの高さ
    Private Const PNL_CTRLBTN_WIDTH As Integer = 20 '制御キー操作ボタン部分の幅
    Private Const PNL_LOCKBTN_WIDTH As Integer = 25 'Lockキーボタン部分の幅
    ''' <summary>
    ''' Starting screen coordinates for the first panel, paired with PNL_OFFSET_Y.
    ''' </summary>
    Private Const PNL_OFFSET_X As Integer = 730 ' Ｘ軸起動座標
    Private Const PNL_OFFSET_Y As Integer = 80 ' Ｙ軸起動座標
    Private Const PNL_NO_MOVABLE As Integer = 3 'パネルNo.がこの値以下の場合、Lock
    Private Const PNL_HEIGHT_INIT As Integer = 70 '初期のパネルの大きさ
    '食み出し用分類
    Private Const APPMGR_HEIGHT As Integer = 40

    'ログ 'ファイル名
    Private fileLoadPath As String
    Private fileSavePath As String
    Private fileSaveSelectPath As String
    '
    '要素削除用画像キャプチャファイルパス
    '繰り返し再測定中フラグ
    '選択した画像の一覧を格納する配列
    Private m_SelectFileList() As String
    'ログによる表示が既に行われたかのフラグ
    'リピートリメイジング開始ファイルネーム
    Private m_RepeatRemeasStartFileName As String
    'リピートリメイジング開始ログファイルインデックス
    Private m_RepeatRemeasStartLoggingIndex As Integer
    'ログファイルの検索中にエラーが発生した場合、そのエラーが連続して発生しないよう
    'エラーの発生時刻を保持する
    Private m_ImageLoggingErrorTime As Date


    '20110915 負荷試験項目追加


#End Region

    ''' <summary>
    ''' Starts at zero when the form is created, because Integer fields default to 0.
    ''' </summary>
    Private RemeasCounter As Integer '要素削除再計測実行回数

    Private RemeasFileCount As Integer '要素削除判定数（ログファイル数ではなくlogsetup.dllのtxtファイル数合わせること)

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' If disposing is False, the call comes from finalization, where other managed objects
        ' must not be touched. If components is Nothing, nothing was added to the container and
        ' there is nothing to release.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so that FZ_MainForm and the underlying Form still release their own
        ' resources and window handle.
        MyBase.Dispose(disposing)
    End Sub

End Class
