' Declares the controls and working state of a form built on FZ_PanDAForm, together with its
' construction and cleanup. The fields hold the current selection, the copy and drag buffers, the
' polling-timer flags, the chosen scene and several fixed limits. The constructor runs
' InitializeComponent, and Dispose releases the component container before the base form cleans
' up.
Imports System.Windows.Forms
Imports FZ_CustomControl
Imports FZ_FlowSupport
Imports FZ_FormBase
Imports FZ_ImageSupport
Imports FZ_PanDAForm
Imports FZ_PanDASupport
Imports FZ_PanDAUI
Imports FZ_PanDAUI.FZ_PanDAUIGlobal
Imports FZ_PanDAUI.PanDAUI
Imports FZ_ScenarioClass
Imports FZ_ScenarioCommon
Imports FZ_ScenarioCommon.CommonConst
Imports FZ_ScenarioCommon.CommonItemSpecManager
Imports FZ_ScenarioCommon.CommonProcIdent
Imports FZ_ScenarioCommon.CommonTypeDef
Imports FZ_ScenarioCommon.FolderItemManage
Imports FZ_ScenarioCommon.ItemManage
Imports FZ_ScenarioCommon.ScenarioTypeDef
Imports FZ_ScenarioCommon.SystemSetting
Imports FZ_ScenarioCommon.VersionInfoManage
Imports FZ_ScenarioCommon.VariableDefineManage
Imports FZ_ScenarioEditMDI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class FZ_FlowForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods in this class attach to each control's events through
    ''' Handles clauses. InitializeComponent creates these controls and lays them out.
    ''' </summary>
    Friend WithEvents btnInsert As FZ_CustomControl.ImageButton
    Friend WithEvents btnProperty As FZ_CustomControl.ImageButton
    Friend WithEvents btnDelete As FZ_CustomControl.ImageButton
    Friend WithEvents btnCopy As FZ_CustomControl.ImageButton
    Friend WithEvents btnPaste As FZ_CustomControl.ImageButton
    Friend WithEvents btnMoveUp As FZ_CustomControl.ImageButton
    Friend WithEvents btnMoveDown As FZ_CustomControl.ImageButton
    Friend WithEvents lblUnitName As FZ_CustomControl.LabelEx
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents btnClose As FZ_CustomControl.ImageButton
    Friend WithEvents ImageWindowS As FZ_FormBase.ImageWindowS
    Friend WithEvents btnRename As FZ_CustomControl.ImageButton
    Friend WithEvents ImagePanel1 As FZ_CustomControl.ImagePanel
    Friend WithEvents btnAdd As FZ_CustomControl.ImageButton
    Friend WithEvents btnSearchDown As FZ_CustomControl.ImageButton
    Friend WithEvents btnSearchUp As FZ_CustomControl.ImageButton
    Friend WithEvents btnTop As FZ_CustomControl.ImageButton
    Friend WithEvents btnBottom As FZ_CustomControl.ImageButton
    Friend WithEvents btnUp As FZ_CustomControl.ImageButton
    Friend WithEvents btnDown As FZ_CustomControl.ImageButton
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents chkSizeUnitlist As System.Windows.Forms.CheckBox
    Friend WithEvents chkSizeImgProc As System.Windows.Forms.CheckBox
    Friend WithEvents timPolling As System.Windows.Forms.Timer
    Friend WithEvents ImageList24 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList40 As System.Windows.Forms.ImageList
    Friend WithEvents btnNewFolder As FZ_CustomControl.ImageButton
    Friend WithEvents UnitFlow1 As FZ_CustomControl.UnitFlow
    Friend WithEvents chkShowGuide As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelCnt As System.Windows.Forms.CheckBox
    Friend WithEvents tvwItemList As FZ_CustomControl.ItemTree
    Friend WithEvents btnChangeAllFigureLocate As FZ_CustomControl.ImageButton
    Friend WithEvents UnitFlow2 As FZ_CustomControl.UnitFlow
    Friend WithEvents cmbScene As System.Windows.Forms.ComboBox
    Friend WithEvents chkUseOtherScene As System.Windows.Forms.CheckBox
    Friend WithEvents lblRefScene As FZ_CustomControl.LabelEx

    ''' <summary>
    ''' These are Public, so code outside the form can read or set them. CopyItemNo starts at -1 and
    ''' PasteFlg starts at False.
    ''' </summary>
    Public CopyItemNo As Integer = -1
    Public PasteFlg As Boolean = False

    Private manager As FZ_PanDASupport.ProcItemIdentManager

    ''' <summary>
    ''' The timer state starts at FUNC_TIMER.None, -1 and False. It keeps those values until some
    ''' code assigns new ones.
    ''' </summary>
    Private m_StartTime As DateTime
    Private m_FlagFunc As FUNC_TIMER = FUNC_TIMER.None
    Private m_ImageMax As Integer = -1
    Private m_FlagEndLoad As Boolean = False
    Private m_FlagTimerEnable As Boolean = False

    Private SelectedNode As System.Windows.Forms.TreeNode = Nothing

    Private IconList24 As System.Windows.Forms.ImageList
    Private IconList40 As System.Windows.Forms.ImageList
    Private NodeIndex As Integer = -1

    Private Const MAX_FOLDER_LEVEL As Integer = 3

    ''' <summary>
    ''' The copy buffer and the drag buffer each pair an array with a count. Each array starts as
    ''' Nothing with a count of 0, so code that reads them must check the count, or check for
    ''' Nothing, before it indexes.
    ''' </summary>
    Private m_CopyItemArray() As Integer = Nothing
    Private m_CopyItemCount As Integer = 0

    Private m_DragItemArray() As Integer = Nothing
    Private m_DragItemCount As Integer = 0

    Private Const FOLDER_ST As String = "FolderStart"
    Private Const FOLDER_ED As String = "FolderEnd"

    ''' <summary>
    ''' There are two fixed size values, so code can switch between a normal value of 30 and a large
    ''' value of 47.
    ''' </summary>
    Private Const UNITFLOWSIZE_NORMAL As Integer = 30
    Private Const UNITFLOWSIZE_LARGE As Integer = 47

    Private SelItem As FZ_PanDASupport.ProcItemIdent

    Private SelectSceneNo As Integer = -1

    ''' <summary>
    ''' These are compile-time constants, so changing a limit means rebuilding.
    ''' </summary>
    Private Const MaxUnitCount As Integer = 10000
    Private Const MaxMoveUnit As Integer = 150

    ''' <summary>
    ''' InitializeComponent must run first, because every control field above stays Nothing until it
    ''' does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization. components
        ' can be Nothing when the form created no container-owned components, so it is checked
        ' first.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This line sits outside the If, so the base form always releases its own resources, even
        ' when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub
End Class
