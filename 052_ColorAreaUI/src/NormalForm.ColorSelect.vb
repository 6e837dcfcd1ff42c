' Switches the form's eight CheckBoxEx controls and eight rdArea radio buttons between a locked
' single-selection state and an editable state, based on the unit's multiSelect value.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub ColorSelectSetting()
        ' A multiSelect value of zero forces the first checkbox and first area as the only
        ' selection, so the stored value must be read before the controls are touched.
        If Me.UnitDataN("multiSelect") = 0 Then
            Me.CheckBoxEx1.Checked = True
            Me.CheckBoxEx2.Checked = False
            Me.CheckBoxEx3.Checked = False
            Me.CheckBoxEx4.Checked = False
            Me.CheckBoxEx5.Checked = False
            Me.CheckBoxEx6.Checked = False
            Me.CheckBoxEx7.Checked = False
            Me.CheckBoxEx8.Checked = False
            ' Controls are disabled only after their Checked values are set, so the user cannot
            ' undo the forced selection.
            Me.CheckBoxEx1.Enabled = False
            Me.CheckBoxEx2.Enabled = False
            Me.CheckBoxEx3.Enabled = False
            Me.CheckBoxEx4.Enabled = False
            Me.CheckBoxEx5.Enabled = False
            Me.CheckBoxEx6.Enabled = False
            Me.CheckBoxEx7.Enabled = False
            Me.CheckBoxEx8.Enabled = False
            Me.rdArea0.Enabled = False
            Me.rdArea1.Enabled = False
            Me.rdArea2.Enabled = False
            Me.rdArea3.Enabled = False
            Me.rdArea4.Enabled = False
            Me.rdArea5.Enabled = False
            Me.rdArea6.Enabled = False
            Me.rdArea7.Enabled = False
            ' Checking rdArea0 last makes area 0 the selected area while every radio button is
            ' locked.
            Me.rdArea0.Checked = True
        Else
            ' Any nonzero value only re-enables the controls, leaving whatever Checked states were
            ' already set.
            Me.CheckBoxEx1.Enabled = True
            Me.CheckBoxEx2.Enabled = True
            Me.CheckBoxEx3.Enabled = True
            Me.CheckBoxEx4.Enabled = True
            Me.CheckBoxEx5.Enabled = True
            Me.CheckBoxEx6.Enabled = True
            Me.CheckBoxEx7.Enabled = True
            Me.CheckBoxEx8.Enabled = True
            Me.rdArea0.Enabled = True
            Me.rdArea1.Enabled = True
            Me.rdArea2.Enabled = True
            Me.rdArea3.Enabled = True
            Me.rdArea4.Enabled = True
            Me.rdArea5.Enabled = True
            Me.rdArea6.Enabled = True
            Me.rdArea7.Enabled = True
        End If
    End Sub

End Class
