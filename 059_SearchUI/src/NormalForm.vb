' Declares a partial settings form built on ProcItemForm.ProcItemForm, with a help page name,
' state flags for initialization, data-change detection, color VGA and model registration mode,
' and the designer-created controls for its settings. The constructor must run InitializeComponent
' before any control field is used, and Dispose releases the designer container before handing off
' to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm

    Inherits ProcItemForm.ProcItemForm

#Region "変数・定数"

    ''' <summary>
    ''' Name of the HTML help page for this form, kept as a constant so it is defined in one place.
    ''' </summary>
    Private Const HELPFILE As String = "msr_search.html"

    '初期化中
    Private bInit As Boolean = False
    'データ変更検知用
    Private bDataChange As Boolean = False

    'カラーVGAフラグ
    Private bColorVGA As Boolean = False
    '登録画面からの復帰情報保持部
    Private bModelReg As Boolean = False 'モデル登録モードか否か

#End Region

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent creates and assigns
    ''' them, so no control may be touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, where other managed objects
        ' must not be touched; components may also be Nothing if no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, after this form's own components.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves any Handles-bound
    ''' event handlers to the new instance.
    ''' </summary>
    Friend WithEvents lblAntei2 As FZ_CustomControl.LabelEx
    Friend WithEvents chkTurn2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpTurn2 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblTurnRange2 As FZ_CustomControl.LabelEx
    Friend WithEvents limTurnRange2 As FZ_CustomControl.LimitBox
    Friend WithEvents GroupPanel6 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSearchMode2 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoSou2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoKei2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblTurnRange1 As FZ_CustomControl.LabelEx
    Friend WithEvents trkSeido1 As FZ_CustomControl.SliderSet
    Friend WithEvents trkStab As FZ_CustomControl.SliderSet
    Friend WithEvents trkSeido2 As FZ_CustomControl.SliderSet
    Friend WithEvents GroupPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblCandidateLv As FZ_CustomControl.LabelEx
    Friend WithEvents valCandidateLv As FZ_CustomControl.ValueSetControl
    Friend WithEvents chkSubPic As FZ_CustomControl.CheckBoxEx
    Friend WithEvents chkMakeModel As FZ_CustomControl.CheckBoxEx
    ''' <summary>
    ''' The only plain Windows Forms control here; all the others come from FZ_CustomControl.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents grpRefPos As FZ_CustomControl.GroupPanel
    Friend WithEvents stdsetRefPos As FZ_CustomControl.StandardSet
    Friend WithEvents grpImageRegist As FZ_CustomControl.GroupPanel
    Friend WithEvents valRotdeg As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblChopAngle As FZ_CustomControl.LabelEx
    Friend WithEvents btnDel As FZ_CustomControl.ImageButton
    Friend WithEvents lblModelRegMes As FZ_CustomControl.LabelEx
    Friend WithEvents lblStabValue2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeidoValue As FZ_CustomControl.LabelEx
    Friend WithEvents lblStabValue As FZ_CustomControl.LabelEx
    Friend WithEvents btnMeasureRef As FZ_CustomControl.ImageButton
    Friend WithEvents valDetailLv As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblDetailLv As FZ_CustomControl.LabelEx
    Friend WithEvents lblSearchNumVal As FZ_CustomControl.LabelEx
    Friend WithEvents limSearchNum As FZ_CustomControl.LimitBox
    Friend WithEvents lblSearchNum As FZ_CustomControl.LabelEx
    Friend WithEvents cmbSort As FZ_CustomControl.ComboBoxEx
    Friend WithEvents lblSort As FZ_CustomControl.LabelEx
    Friend WithEvents lblSearchNo As FZ_CustomControl.LabelEx
    Friend WithEvents valSearchNo As FZ_CustomControl.ValueSetControl
    Friend WithEvents chkMulti As FZ_CustomControl.CheckBoxEx

End Class
