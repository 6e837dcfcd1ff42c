' Keeps the three string fields free of asterisks by turning each one into a hyphen, with a single
' warning. It then stores the three fields joined together under "string" in UnitDataS and
' refreshes the list and index views.
Imports ProcItemForm
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub string_ValueChanged(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) _
                         Handles string3.ValueChanged, string2.ValueChanged, string1.ValueChanged
        ' Set when any field held an asterisk, so one message covers all three fields.
        Dim bError As Boolean = False
        Dim sItem As String = string1.TextString.Replace("*", "-")
        If (string1.TextString <> sItem) Then
            bError = True
            string1.TextString = sItem
        End If
        sItem = string2.TextString.Replace("*", "-")
        If (string2.TextString <> sItem) Then
            bError = True
            string2.TextString = sItem
        End If
        sItem = string3.TextString.Replace("*", "-")
        If (string3.TextString <> sItem) Then
            bError = True
            string3.TextString = sItem
        End If
        If (bError) Then
            FZ_CustomControl.MessageDialog.Show(GetText("err_string0"), GetText("pnlString"), MessageBoxButtons.OK)
        End If

        ' Runs after the replacements, so the stored value has no asterisk; the fields are joined
        ' with no separator, e.g. "AB", "", "C" gives "ABC".
        UnitDataS("string") = string1.TextString + string2.TextString _
                + string3.TextString
        RefreshList()
        RefreshIndexChara()
    End Sub

End Class
