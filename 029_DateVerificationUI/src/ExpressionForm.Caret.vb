' Treats a run that starts with m, v or e and ends with # as one unit when measuring how far the
' caret should move. Both length functions read txtString's caret position and text. The paint
' handler puts focus back in the box with the caret at the end.
Partial Public Class ExpressionForm
    Inherits System.Windows.Forms.Form

    Private Function GetLeftLength() As Integer
        Dim CurrPos As Integer = txtString.SelectionStart
        If CurrPos = 0 Then Return 0
        Dim s As String = txtString.Text.Substring(CurrPos - 1, 1)

        If s = "#" Then
            Dim i As Integer
            For i = 0 To 4
                s = txtString.Text.Substring(CurrPos - 2 - i, 1)
                If s = "m" Or s = "v" Or s = "e" Then
                    Exit For
                End If
            Next
            ' For m12# with the caret after #, the loop stops at i = 2 on m and returns 4. If no
            ' marker appears within five characters, i ends at 5, giving 7.
            Return i + 2
        Else
            Return 1
        End If
    End Function


    Private Function GetRightLength() As Integer
        Dim CurrPos As Integer = txtString.SelectionStart
        If CurrPos = txtString.Text.Length Then Return 0
        Dim s As String = txtString.Text.Substring(CurrPos, 1)
        If s = "m" Or s = "v" Or s = "e" Then
            Dim i As Integer
            For i = 0 To 4
                s = txtString.Text.Substring(CurrPos + 1 + i, 1)
                If s = "#" Then
                    Exit For
                End If
            Next
            ' This mirrors the left case, scanning forward from the marker to the closing #.
            Return i + 2
        Else
            Return 1
        End If
    End Function

    Private Sub ExpressionForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If Not txtString.Focused Then
            txtString.SelectionStart = txtString.Text.Length
            txtString.Focus()
        End If
    End Sub

    Private Sub UpdateTooLongLabel()
        lblStringTooLong.Visible = isOverLength()
    End Sub
End Class
