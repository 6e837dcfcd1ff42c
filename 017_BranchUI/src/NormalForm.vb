' A settings dialog for a branch step that compares two expressions and stores one destination
' unit for when the comparison holds and one for when it does not. On Load, InitControl fills the
' comparison list and localized texts, then DataLoad copies stored values from the base class's
' UnitDataN and UnitDataS into the controls. OK may ask for confirmation, writes the control
' values back through DataSave and closes with DialogResult.OK. Cancel closes without writing
' anything.
Imports ProcItemForm
Imports FZ_CustomControl
Imports FZ_FormBase
Imports System.Windows.Forms

Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Const HELPFILE As String = "brc_branch.html"
    ''' <summary>
    ''' Overwritten in InitControl with localized text, which the two unit combos then show for
    ''' their empty choice.
    ''' </summary>
    Private ENDNAME As String = "(処理終了)"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''-----------------------------------------------------------------------------
    ''  [機能] フォームのロード
    ''-----------------------------------------------------------------------------
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InitControl must run before DataLoad, because setting cmbCondition.SelectedIndex needs
        ' the five items in place and throws ArgumentOutOfRangeException for an index beyond them.
        Me.InitControl()
        Call DataLoad()
        Me.tsbNormal.TabControl = Me.tcNormal
    End Sub

    '-----------------------------------------------------------------------------
    '  [機能] OKボタン 
    '-----------------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Asks for confirmation when either destination is a non-negative unit number at or below
        ' UnitNo. For example, UnitNo 5 with Yes 3 prompts, while Yes -1 and No 7 do not.
        If (UnitNo >= Me.UnitcmbYes.ItemNo And Me.UnitcmbYes.ItemNo >= 0) _
                Or (UnitNo >= Me.UnitcmbNo.ItemNo And Me.UnitcmbNo.ItemNo >= 0) Then
            ' Answering No returns before DataSave, so nothing is stored and the dialog stays
            ' open.
            If MessageDialog.Show(GetText("Message1") & vbCrLf & GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.YesNo) = DialogResult.No Then
                Exit Sub
            End If
        End If
        ' Values are written before DialogResult is set, so they are already stored when the
        ' caller sees OK.
        Call DataSave()
        Me.DialogResult = DialogResult.OK

        Me.Close()
    End Sub

    '-----------------------------------------------------------------------------
    '  [機能] Cancelボタン
    '-----------------------------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    '-----------------------------------------------------------------------------
    '  [機能] ヘルプボタン
    '-----------------------------------------------------------------------------
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(HELPFILE)
    End Sub
    '-----------------------------------------------------------------------------
    '[機能] TAB選択変更時のイベント
    '-----------------------------------------------------------------------------
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' SelectedIndex is -1 when no tab is selected, and the guard skips that case.
        Dim index As Integer = Me.tcNormal.SelectedIndex
        If index >= 0 Then
            ' A control has only one parent, so adding the shared buttons moves them onto the
            ' selected page and keeps them visible on whichever tab is shown.
            Me.tcNormal.TabPages(index).Controls.Add(Me.btnOK)
            Me.tcNormal.TabPages(index).Controls.Add(Me.btnCancel)
            Me.tcNormal.TabPages(index).Controls.Add(Me.btnHelp)
        End If
    End Sub
    '-----------------------------------------------------------------------------
    '[機能] フォーム上のコントロールの初期化処理
    '-----------------------------------------------------------------------------
    Private Sub InitControl()
        With Me.cmbCondition
            .Items.Clear()
            .BeginUpdate()
            ' The position of each item is the stored conditionType: 0 is A=B, 1 is A<=B, 2 is
            ' A<B, 3 is A>=B and 4 is A>B. Reordering these items changes the meaning of saved
            ' data.
            .Items.Add("A=B")
            .Items.Add("A<=B")
            .Items.Add("A<B")
            .Items.Add("A>=B")
            .Items.Add("A>B")
            .EndUpdate()
        End With

        ENDNAME = Me.GetText("EndProcess")
        ' With SupportNothing on, each unit combo offers an extra empty choice labelled with
        ' ENDNAME.
        UnitcmbYes.NothingString = ENDNAME
        UnitcmbYes.SupportNothing = True
        UnitcmbNo.NothingString = ENDNAME
        UnitcmbNo.SupportNothing = True

        Me.btnOK.Text = Me.GetText("OK")
        Me.btnCancel.Text = Me.GetText("Cancel")
        Me.btnHelp.Text = Me.GetText("Help")

        Me.lblCondition.Text = Me.GetText("Condition")
        Me.lblA.Text = Me.GetText("ExpressionA")
        Me.lblB.Text = Me.GetText("ExpressionB")
        Me.lblConditionUnit.Text = Me.GetText("DestinationUnit")

        Me.grpConditionSet.TitleText = Me.GetText("CondExpression")
        Me.tabMenu1.Text = Me.GetText("BranchSet")
        Me.CalcBoxA.Caption = Me.GetText("ExpressionA")
        Me.CalcBoxB.Caption = Me.GetText("ExpressionB")
    End Sub

    '-----------------------------------------------------------------------------
    '[機能] データのロード処理
    '-----------------------------------------------------------------------------
    Private Sub DataLoad()
        ' Unit numbers are stored as numbers, so CInt converts them back, rounding any fractional
        ' value to the nearest integer.
        Me.UnitcmbYes.ItemNo = CInt(MyBase.UnitDataN("unitBranchOK"))
        Me.UnitcmbNo.ItemNo = CInt(MyBase.UnitDataN("unitBranchNG"))
        Me.cmbCondition.SelectedIndex = CInt(MyBase.UnitDataN("conditionType"))
        Me.CalcBoxA.CalculateStr = MyBase.UnitDataS("expressionA")
        Me.CalcBoxB.CalculateStr = MyBase.UnitDataS("expressionB")
    End Sub

    '-----------------------------------------------------------------------------
    '[機能] データのセーブ処理
    '-----------------------------------------------------------------------------
    Private Sub DataSave()
        ' ItemNo is widened to Double for numeric storage, and DataLoad converts it back with
        ' CInt.
        MyBase.UnitDataN("unitBranchOK") = CDbl(Me.UnitcmbYes.ItemNo)
        MyBase.UnitDataN("unitBranchNG") = CDbl(Me.UnitcmbNo.ItemNo)
        MyBase.UnitDataN("conditionType") = Me.cmbCondition.SelectedIndex
        MyBase.UnitDataS("expressionA") = Me.CalcBoxA.CalculateStr
        MyBase.UnitDataS("expressionB") = Me.CalcBoxB.CalculateStr

    End Sub

End Class
