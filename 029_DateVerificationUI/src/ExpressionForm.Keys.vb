' Lets the user build a key string in txtString only through on-screen buttons: character and date
' buttons insert text at the caret, and the arrow, backspace, delete and clear buttons edit around
' it. On load the form takes its captions from the parent ProcItemForm's GetText and wires each
' lettered button to one of two insert handlers. An insert is refused when isOverLength reports
' that the raw length or the effective length from GetEffectiveLength is at its limit. Each edit
' ends with UpdateTooLongLabel, so the warning label follows the text.
Imports FZ_CustomControl

Partial Public Class ExpressionForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compared with the effective length from GetEffectiveLength; the raw character count is
    ''' bounded separately by txtString.MaxLength.
    ''' </summary>
    Private StringMax As Integer = 32   '翻訳表の最大幅と同じに保っておく。

    ''' <summary>
    ''' ParentProcItem must be set here because the Load handler reads every caption from it.
    ''' </summary>
    Public Sub New(ByVal ParentForm As ProcItemForm.ProcItemForm)
        MyBase.New()
        '設計時確認用
        InitializeComponent()
        '設計時取得情報
        ParentProcItem = ParentForm
    End Sub

    Private Sub btnFOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnFCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Refreshes the too-long warning each time the form is activated.
    ''' </summary>
    Private Sub ExpressionForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        UpdateTooLongLabel()
    End Sub

    Private Sub ExpressionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '多言語用処理
        Me.Text = ParentProcItem.GetText("dialogTitle")
        Me.btnFCancel.Text = ParentProcItem.GetText("Cancel")
        Me.lblStringTooLong.Text = ParentProcItem.GetText("KEY_TOOLONG")

        For Each v As Control In Me.Controls
            ' Buttons named btnN, btnA and btnS insert their caption as is, and btnD ones insert
            ' it with a closing #. btnF buttons match none of these prefixes and keep their own
            ' Handles clauses.
            If v.Name.Substring(0, 3) = "btn" Then
                Dim btn As ImageButton = CType(v, ImageButton)
                If btn IsNot Nothing Then
                    If btn.Name.Substring(0, 4) = "btnN" Or btn.Name.Substring(0, 4) = "btnA" Or btn.Name.Substring(0, 4) = "btnS" Then
                        AddHandler btn.Click, AddressOf btnNormal_Click
                    ElseIf btn.Name.Substring(0, 4) = "btnD" Then
                        AddHandler btn.Click, AddressOf btnDate_Click
                    End If
                End If
            End If
        Next
        ' Puts the caret after any text already present before giving the box focus.
        Me.txtString.SelectionStart = Me.txtString.Text.Length
        Me.txtString.Focus()
    End Sub

    ''' <summary>キャレット位置に文字列を追加(通常入力)</summary>
    Private Sub btnNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clicks are ignored while the text box lacks focus or the string is already at a limit.
        ' The caption replaces any selected text.
        If (isOverLength() Or Not Me.txtString.Focused) Then
            Exit Sub
        End If
        If Me.txtString.Focused Then
            Dim btn As ImageButton = CType(sender, ImageButton)
            Me.txtString.SelectedText = btn.Text
            Me.txtString.ScrollToCaret()
        End If
        UpdateTooLongLabel()
    End Sub

    ''' <summary>キャレット位置に文字列を追加(日時入力)</summary>
    Private Sub btnDate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same guard as btnNormal_Click. The limit is checked before inserting, so a caption of
        ' several characters can still end above it.
        If (isOverLength() Or Not Me.txtString.Focused) Then
            Exit Sub
        End If
        If Me.txtString.Focused Then
            Dim btn As ImageButton = CType(sender, ImageButton)
            ' The trailing "#" closes the token for GetEffectiveLength; without it the token's
            ' characters are not counted.
            Me.txtString.SelectedText = btn.Text + "#"
            Me.txtString.ScrollToCaret()
        End If
        UpdateTooLongLabel()
    End Sub

    Private Sub btnFLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFLeft.Click
        ' The caret moves by the count GetLeftLength returns rather than by a single character.
        Dim offset As Integer = GetLeftLength()
        Me.txtString.SelectionStart = Me.txtString.SelectionStart - offset
    End Sub

    Private Sub btnFRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFRight.Click
        Dim offset As Integer = GetRightLength()
        Me.txtString.SelectionStart = Me.txtString.SelectionStart + offset
    End Sub

    Private Sub btnFBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFBS.Click
        Dim caret As Integer = Me.txtString.SelectionStart
        Dim offset As Integer = GetLeftLength()
        ' Removes the offset characters before the caret; caret - offset must be 0 or more. Any
        ' selection length is ignored.
        Me.txtString.Text = Me.txtString.Text.Substring(0, caret - offset) + _
                            Me.txtString.Text.Substring(caret, Me.txtString.Text.Length - caret)
        ' The caret returns to where the removed characters began.
        Me.txtString.SelectionStart = caret - offset
        UpdateTooLongLabel()
    End Sub

    Private Sub btnFDEL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFDEL.Click
        Dim caret As Integer = Me.txtString.SelectionStart
        Dim offset As Integer = GetRightLength()
        ' Removes the offset characters after the caret; caret + offset must not pass the end of
        ' the text. Any selection length is ignored.
        Me.txtString.Text = Me.txtString.Text.Substring(0, caret) + _
                            Me.txtString.Text.Substring(caret + offset, Me.txtString.Text.Length - caret - offset)
        Me.txtString.SelectionStart = caret
        UpdateTooLongLabel()
    End Sub

    Private Sub btnFClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFClear.Click
        Me.txtString.Text = ""
        UpdateTooLongLabel()
    End Sub


    ''' <summary>文字列長が上限を超えているか？</summary>
    Private Function isOverLength() As Boolean
        ' SelectionLength is subtracted because inserted text replaces the selection, and >= means
        ' a string exactly at either limit already blocks further input. Example: MaxLength 40
        ' with 40 characters and 3 selected gives 37, so input is allowed if the effective length
        ' is under StringMax.
        Return Me.txtString.Text.Length - Me.txtString.SelectionLength >= Me.txtString.MaxLength Or GetEffectiveLength() >= StringMax
    End Function

    ''' <summary>テキストサイズを返却(仮想テキストサイズ)</summary>
    ''' <remarks>
    ''' (MEMO) 現在のテーブル情報から最大のテーブル値とビット数を渡せば、
    '''        テーブルサイズに合わせた制御が可能になります。
    '''        現在は、簡易的にサイズは定数を採用しています。
    ''' </remarks>
    Private Function GetEffectiveLength() As Integer
        ' Characters after m or v form a token counted per character, and characters after e count
        ' as 1 however many there are. The marker letters and # themselves count as nothing, and
        ' plain characters outside a token count 1 each.
        Dim KIND_OTHER As Integer = 0
        Dim KIND_M As Integer = 1
        Dim KIND_E As Integer = 2

        Dim iLen As Integer = 0

        Dim KeyString As String = Me.txtString.Text
        If KeyString.Length = 0 Then Return 0

        Dim iPrevKind As Integer = KIND_OTHER

        Dim Index As Integer
        Dim Letter As String

        Dim iMLen As Integer
        For Index = 0 To KeyString.Length - 1
            Letter = KeyString.Substring(Index, 1)
            If Letter = "m" Or Letter = "v" Then
                iPrevKind = KIND_M
            ElseIf Letter = "e" Then
                iPrevKind = KIND_E
            ElseIf Letter = "#" Then
                iPrevKind = KIND_OTHER
                ' A token only adds to the total when # closes it, so an unclosed trailing token
                ' counts 0. Example: "x" + "m12#" gives 1 + 2 = 3, "e123#" adds 1, and "e#" adds
                ' 0.
                iLen += iMLen
                iMLen = 0
            ElseIf iPrevKind = KIND_OTHER Then
                iLen += 1
            ElseIf iPrevKind = KIND_M Then  'mを含んだ関数は最小で1
                iMLen += 1
            ElseIf iPrevKind = KIND_E Then 'eを含んだ関数は最小で0
                iMLen = 1
            End If
        Next
        Return iLen

    End Function

End Class
