''' <summary>
''' EVOLVEノーマルモード設定システム
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " Windows フォーム デザイナで生成されたコード "

    ' フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only when disposing is True; on a False call the component
        ' container is left alone.
        If disposing Then
            ' The components field stays Nothing when the designer created no container-hosted
            ' components, so this check keeps Dispose from being called on Nothing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs for both values of disposing, so the base form always gets to release its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    ' Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses in this class can attach
    ''' directly to their events.
    ''' </summary>
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    Friend WithEvents grpPanelPage2 As FZ_CustomControl.GroupPanel
    Friend WithEvents trkSeido2 As FZ_CustomControl.SliderSet
    Friend WithEvents lblStab2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblAntei2 As FZ_CustomControl.LabelEx
    Friend WithEvents chkTurn2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpTurn2 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblTurnRange2 As FZ_CustomControl.LabelEx
    Friend WithEvents limTurnRange2 As FZ_CustomControl.LimitBox
    Friend WithEvents GroupPanel6 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSearchMode2 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoSou2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoKei2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpPanelPage1 As FZ_CustomControl.GroupPanel
    Friend WithEvents trkStab As FZ_CustomControl.SliderSet
    Friend WithEvents trkSeido1 As FZ_CustomControl.SliderSet
    Friend WithEvents lblStab As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed1A As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSeido1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblAntei1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeido1 As FZ_CustomControl.LabelEx
    Friend WithEvents chkTurn1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpTurn1 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblTurnRange1 As FZ_CustomControl.LabelEx
    Friend WithEvents limTurnRange1 As FZ_CustomControl.LimitBox
    Friend WithEvents chkSerch1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents GroupPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSearchMode1 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoSou1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoKei1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents GroupPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblCandidateLv As FZ_CustomControl.LabelEx
    Friend WithEvents valCandidateLv As FZ_CustomControl.ValueSetControl
    Friend WithEvents chkSubPix As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblChopAngle As FZ_CustomControl.LabelEx
    Friend WithEvents valRotdeg As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblStabValue2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeidoValue As FZ_CustomControl.LabelEx
    Friend WithEvents lblStabValue As FZ_CustomControl.LabelEx
#End Region

    Private Const HELPFILE As String = "msr_flexible.html"

    Private bInit As Boolean = False

    '' 登録数
    Private NumIndex As Integer = 1         '' 索引画像
    ''' <summary>
    ''' NumModel must stay declared above bRegistCheck. Instance field initializers run in textual
    ''' order, so NumModel already holds 5 when the array is sized.
    ''' </summary>
    Private NumModel As Integer = 5         '' 外形画像

    Private indexNo As Integer = 0          '' 索引画像インデックス
    Private modelNo As Integer = 0          '' 外形画像インデックス

    Private bRegist As Boolean = False      '' 登録フラグ
    ''' <summary>
    ''' An upper bound of NumModel - 1 gives one flag per model slot. With NumModel = 5 the bound is
    ''' 4, so indices 0 through 4 exist and all start False. If NumModel were still 0 here, New
    ''' Boolean(-1) {} would give an empty array. Later changes to NumModel do not resize this
    ''' array.
    ''' </summary>
    Private bRegistCheck() As Boolean = New Boolean(NumModel - 1) {}


    ''VGA切替用
    Private bColorVGA As Boolean = False
    ''' <summary>
    ''' Both fonts share the same face and size and differ only in style, so text can switch between
    ''' regular and bold weight without changing typeface.
    ''' </summary>
    Private fontRegular As Font = New Font("ＭＳ ゴシック", 10, FontStyle.Regular)
    Private fontBold As Font = New Font("ＭＳ ゴシック", 10, FontStyle.Bold)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On a form shown with ShowDialog, this value becomes the caller's return value. Setting
        ' it before Close means the caller receives OK rather than the default result.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' This follows the same pattern as the OK handler, so the caller of ShowDialog can tell a
        ' cancelled dialog apart from a confirmed one.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
