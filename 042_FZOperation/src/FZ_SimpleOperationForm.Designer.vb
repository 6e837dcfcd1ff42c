Option Strict On
Imports Microsoft.VisualBasic
Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZ_SimpleOperationForm
    Inherits FZ_Main.FZ_MainForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gplPanel0 As FZ_CustomControl.GroupPanel
    Friend WithEvents btnPanel0 As FZ_CustomControl.ImageButton
    Friend WithEvents gplPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents btnPanel1 As FZ_CustomControl.ImageButton
    Friend WithEvents gplPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents gplPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents gplPanel4 As FZ_CustomControl.GroupPanel
    Friend WithEvents btnPanel2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnPanelCtrl As FZ_CustomControl.ImageButton
    Friend WithEvents pnlImageWindow As FZ_CustomControl.ImagePanel
    Friend WithEvents pnlStatus As FZ_CustomControl.ImagePanel
    Friend WithEvents lblScene As FZ_CustomControl.LabelEx
    Friend WithEvents lblSceneGroup As FZ_CustomControl.LabelEx
    Friend WithEvents lblOperatingMsg As FZ_CustomControl.LabelEx
    Friend WithEvents btnCallExt_base As FZ_CustomControl.ImageButton
    Friend WithEvents pnlFlow As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents pnlForm As System.Windows.Forms.Panel
    Friend WithEvents MeasureInit1 As FZ_PanDAForm.MeasureInit
    Friend WithEvents lblImageModeMsg As FZ_CustomControl.LabelEx
    Friend WithEvents lblImgLayout As FZ_CustomControl.LabelEx
    Friend WithEvents btnPanel3 As FZ_CustomControl.ImageButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblActiveViewNo As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoPositionOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPositionOn As System.Windows.Forms.RadioButton
    Friend WithEvents lblPosition As FZ_CustomControl.LabelEx
    Friend WithEvents lblSubImageMsg As FZ_CustomControl.LabelEx
    Friend WithEvents cmbSubImage As FZ_Main.FZ_ComboBox
    Friend WithEvents lblActiveView As FZ_CustomControl.LabelEx
    Friend WithEvents chkApplyAll As System.Windows.Forms.CheckBox
    Friend WithEvents cmbDispNum As FZ_Main.FZ_ComboBox
    Friend WithEvents pnlDetailResult As System.Windows.Forms.Panel
    Friend WithEvents ipnlStep As FZ_CustomControl.ImagePanel
    Friend WithEvents lblImgMode As FZ_CustomControl.LabelEx
    Friend WithEvents ButtonImageList As System.Windows.Forms.ImageList
    Friend WithEvents lblImageMode As FZ_CustomControl.LabelEx
    Friend WithEvents iplPanel As FZ_CustomControl.ImagePanel
    Friend WithEvents btnPanel4 As FZ_CustomControl.ImageButton
    Friend WithEvents lblImageMode3 As FZ_CustomControl.LabelEx
    Friend WithEvents lblImageMode2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblImageMode1 As FZ_CustomControl.LabelEx
    Friend WithEvents ErrorProc1 As FZ_PanDAForm.ErrorProc
    Friend WithEvents lblLogError As FZ_CustomControl.LabelEx
    Friend WithEvents scdSYSSAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdSYSLOAD As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdDATASAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdBKDSAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdBKDLOAD As FZ_PanDAForm.SerialCommand
    Friend WithEvents ImagePanel1 As FZ_CustomControl.ImagePanel
    Friend WithEvents scdDISPCOND As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdSCRSWITCH As FZ_PanDAForm.SerialCommand
    Friend WithEvents timLogging As System.Windows.Forms.Timer
    Friend WithEvents timPolling As System.Windows.Forms.Timer
    Friend WithEvents MeasureDisp1 As FZ_PanDAForm.MeasureDisp
    Friend WithEvents lblPLCError As FZ_CustomControl.LabelEx
    Friend WithEvents timPLCLinkError As System.Windows.Forms.Timer

    Private m_ImageLoggingErrorTime As DateTime
    Private Const PNL_WIDTH As Integer = 294
    Private Const PNL_HEIGHT_MIN As Integer = 20
    Private Const PNL_CTRLBTN_WIDTH As Integer = 20
    Private Const PNL_LOCKBTN_WIDTH As Integer = 25
    Private Const PNL_OFFSET_X As Integer = 730
    Private Const PNL_OFFSET_Y As Integer = 0
    Private Const PNL_NO_MOVABLE As Integer = 2
    Private Const PNL_HEIGHT_INIT As Integer = 70
    Private Const APPMGR_HEIGHT As Integer = 40
    Private Const PNL_HEIGHT_MAX As Integer = 350
    Private Const DISP_COUNT_ONE As Integer = 0
    Private Const DISP_COUNT_TWO As Integer = 1
    Private Const DISP_COUNT_FOUR As Integer = 3

    '内部変数宣言
    Friend btnCallExtFnc As FZ_CustomControl.ImageButton
    '外部関数ボタン表示用定数
    Private Const BTN_SHORTCUT_NAME As String = "btnCallExtFnc"
    Private m_FuncCount As Integer
    Private m_FuncID() As String
    Private m_FuncName() As String
    '[Add 2009/1/24]自動補正基準面設定

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
