' Edits the date-verification form's code table: ten date/time fields (two each for year, month,
' day, hour and minute) are picked with radio buttons and edited through numbered SoftKeyboard
' controls in pnlDetailString. All values live in the keyed stores UnitDataN (numbers) and
' UnitDataS (strings): LabelChange reads them into the controls, and CodeChanged writes edits
' back. The stopSetting field keeps those two from feeding each other while the grid is rebuilt.
' Flag values in UnitDataN decide which checkboxes are ticked and so which radio buttons are
' enabled. Anything that may change stored values calls FlagRefresh and then CodeRefresh.
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' SelectedIndex is -1 when no tab is selected, so the index is checked before any TabPages
        ' lookup.
        Dim index As Integer = Me.tcNormal.SelectedIndex

        If index >= 0 Then
            ' A control has only one parent, so adding the shared buttons to the chosen page moves
            ' them off the page they were on before.
            Me.tcNormal.TabPages(index).Controls.Add(btnOK)
            Me.tcNormal.TabPages(index).Controls.Add(btnCancel)
            Me.tcNormal.TabPages(index).Controls.Add(btnHelp)
        End If

        ' Only the first two tabs show the main image and its zoom control; on other tabs they
        ' stay on whichever of those two pages last held them.
        If index = 0 Or index = 1 Then

            Me.tcNormal.TabPages(index).Controls.Add(imgMain)
            Me.tcNormal.TabPages(index).Controls.Add(zoomMain)

        End If

        If index = 0 Then
            lblExpression.Text = UnitDataS("targetString")
        End If

        If index = 2 Then
            ' Tab 2 holds the flag checkboxes, so their ticks and the enabled radio buttons are
            ' refreshed from UnitDataN each time it is opened.
            FlagRefresh()
        End If
    End Sub

    Private Sub btnExpress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpress.Click
        Dim frmExpress As New ExpressionForm(Me)
        ' The text is copied into the dialog first and copied back only on OK, so Cancel leaves
        ' txtStringExpress unchanged.
        frmExpress.txtString.Text = txtStringExpress.Text

        If frmExpress.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtStringExpress.Text = frmExpress.txtString.Text
        End If

        ' A form shown with ShowDialog is only hidden when it closes, so it is disposed here.
        frmExpress.Dispose()

        ' A negative updateString clears the label; otherwise it shows the stored targetString.
        If UnitDataN("updateString") < 0 Then
            lblExpression.Text = ""
        Else
            lblExpression.Text = UnitDataS("targetString")
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim flagNo As Integer = CInt(UnitDataN("dateUpdate"))
        flagNo = CInt(UnitDataN("updateString"))

    End Sub

#Region "RBtn"

    Private Sub rbYear1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbYear1.CheckedChanged
        If rbYear1.Checked = True Then
            LabelChange(0, 99, "stringYear1")
        End If
    End Sub

    Private Sub rbYear2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbYear2.CheckedChanged
        If rbYear2.Checked = True Then
            LabelChange(0, 99, "stringYear2")
        End If
    End Sub

    Private Sub rbMonth1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMonth1.CheckedChanged
        If rbMonth1.Checked = True Then
            LabelChange(1, 12, "stringMonth1")
        End If
    End Sub

    Private Sub rbMonth2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMonth2.CheckedChanged
        If rbMonth2.Checked = True Then
            LabelChange(1, 12, "stringMonth2")
        End If
    End Sub

    Private Sub rbDay1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDay1.CheckedChanged
        If rbDay1.Checked = True Then
            LabelChange(1, 31, "stringDay1")
        End If
    End Sub

    Private Sub rbDay2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDay2.CheckedChanged
        If rbDay2.Checked = True Then
            LabelChange(1, 31, "stringDay2")
        End If
    End Sub

    Private Sub rbHour1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbHour1.CheckedChanged
        If rbHour1.Checked = True Then
            LabelChange(0, 23, "stringHour1")
        End If
    End Sub

    Private Sub rbHour2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbHour2.CheckedChanged
        If rbHour2.Checked = True Then
            LabelChange(0, 23, "stringHour2")
        End If
    End Sub

    Private Sub rbMinute1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMinute1.CheckedChanged
        If rbMinute1.Checked = True Then
            LabelChange(0, 59, "stringMinute1")
        End If
    End Sub

    Private Sub rbMinute2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMinute2.CheckedChanged
        If rbMinute2.Checked = True Then
            LabelChange(0, 59, "stringMinute2")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the soft-keyboard grid for one field: offset is the number shown on the control
    ''' numbered 00, and max is the highest number shown. Controls whose shown number would go past
    ''' max are hidden.
    ''' </summary>
    Private Sub LabelChange(ByVal offset As Integer, ByVal max As Integer, ByVal ident As String)
        Dim captionPrefix As String = ""

        Me.SuspendLayout()
        ' While this is True, CodeChanged returns at once, so filling TextString below is not
        ' written back into UnitDataS.
        stopSetting = True

        ' Takes the text of the first checked radio button in the panel as the caption prefix; it
        ' stays empty if none is checked.
        For Each ctrl As Control In pnlDetailString.Controls
            If ctrl.Name.Substring(0, 2) = "rb" Then
                Dim rb As RadioButtonEx = ctrl
                If rb.Checked Then
                    captionPrefix = rb.Text
                    Exit For
                End If
            End If
        Next

        For Each ctrl As Control In pnlDetailString.Controls
            If ctrl.Name.Substring(0, 4) = "lblc" Then
                Dim lbl As LabelEx = ctrl
                ' The two characters after "lblc" are the control's number, e.g. lblc07 is number
                ' 7.
                Dim no As Integer = Integer.Parse(lbl.Name.Substring(4, 2))

                ' Month example (offset 1, max 12): lblc00 shows "01:", lblc11 shows "12:", and
                ' lblc12 would show 13, so it is hidden.
                If no + offset <= max Then
                    If no + offset < 10 Then
                        lbl.Text = "0" & (no + offset).ToString & ":"
                    Else
                        lbl.Text = (no + offset).ToString & ":"
                    End If
                    lbl.Visible = True
                Else
                    lbl.Visible = False
                End If
            End If

            If ctrl.Name.Substring(0, 3) = "skc" Then
                Dim sb As SoftKeyboard = ctrl
                ' The two characters after "skc" are the keyboard's number, matching the lblc
                ' label with the same digits.
                Dim no As Integer = Integer.Parse(sb.Name.Substring(3, 2))
                If no + offset <= max Then
                    ' The number goes into operateStringNo just before UnitDataS(ident) is read,
                    ' so the read happens with this control's number set; CodeChanged sets it the
                    ' same way before writing.
                    UnitDataN("operateStringNo") = no
                    sb.TextString = UnitDataS(ident)
                    ' Day example (offset 1): skc04 gets the caption prefix followed by " 05".
                    sb.Caption = captionPrefix & " " & (Integer.Parse(sb.Name.Substring(3, 2)) + offset).ToString("00")
                    sb.Visible = True
                Else
                    sb.Visible = False
                End If
            End If
        Next

        stopSetting = False
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Stores a soft keyboard's text under the key of the first checked radio button, tried in the
    ''' order below. The sender must be a SoftKeyboard named "skc" plus two digits.
    ''' </summary>
    Private Sub CodeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If stopSetting Then Exit Sub

        Dim sb As SoftKeyboard = sender

        Dim no As Integer = Integer.Parse(sb.Name.Substring(3, 2))
        ' This is set even when no radio button is checked; in that case no string is stored.
        UnitDataN("operateStringNo") = no
        If rbYear1.Checked = True Then
            UnitDataS("stringYear1") = sb.TextString
        ElseIf rbYear2.Checked = True Then
            UnitDataS("stringYear2") = sb.TextString
        ElseIf rbMonth1.Checked = True Then
            UnitDataS("stringMonth1") = sb.TextString
        ElseIf rbMonth2.Checked = True Then
            UnitDataS("stringMonth2") = sb.TextString
        ElseIf rbDay1.Checked = True Then
            UnitDataS("stringDay1") = sb.TextString
        ElseIf rbDay2.Checked = True Then
            UnitDataS("stringDay2") = sb.TextString
        ElseIf rbHour1.Checked = True Then
            UnitDataS("stringHour1") = sb.TextString
        ElseIf rbHour2.Checked = True Then
            UnitDataS("stringHour2") = sb.TextString
        ElseIf rbMinute1.Checked = True Then
            UnitDataS("stringMinute1") = sb.TextString
        ElseIf rbMinute2.Checked = True Then
            UnitDataS("stringMinute2") = sb.TextString
        End If
    End Sub

    ''' <summary>
    ''' Re-runs LabelChange with the same ranges the radio handlers use, for whichever radio button
    ''' is checked first. If none is checked, the grid is left as it is.
    ''' </summary>
    Private Sub CodeRefresh()
        If rbYear1.Checked = True Then
            LabelChange(0, 99, "stringYear1")
        ElseIf rbYear2.Checked = True Then
            LabelChange(0, 99, "stringYear2")
        ElseIf rbMonth1.Checked = True Then
            LabelChange(1, 12, "stringMonth1")
        ElseIf rbMonth2.Checked = True Then
            LabelChange(1, 12, "stringMonth2")
        ElseIf rbDay1.Checked = True Then
            LabelChange(1, 31, "stringDay1")
        ElseIf rbDay2.Checked = True Then
            LabelChange(1, 31, "stringDay2")
        ElseIf rbHour1.Checked = True Then
            LabelChange(0, 23, "stringHour1")
        ElseIf rbHour2.Checked = True Then
            LabelChange(0, 23, "stringHour2")
        ElseIf rbMinute1.Checked = True Then
            LabelChange(0, 59, "stringMinute1")
        ElseIf rbMinute2.Checked = True Then
            LabelChange(0, 59, "stringMinute2")
        End If
    End Sub

#End Region

#Region " SaveLoad "
    Private Sub btnSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveFile.Click
        ' The same explorer setup is used for loading below, except that this one is not in open
        ' mode and suggests "code.csv" as the file name.
        Dim f As New FZ_CustomControl.FileExplorer

        f.Filter = GetText("FileFilter")
        f.FilterIndex = 0
        f.IsImage = False
        f.IsLocalPC = True
        f.IsMem = True
        f.IsUSBMemory = True
        f.ExSupportFolder = New String() {"RAMDISK"}

        f.RootFolder = FZ_FormBase.FZ_FormBase.GetFzPath(FZ_FormBase.FZ_FormBase.FzPathKind.common)
        f.SelectedFile = "code.csv"

        If f.ShowDialog = DialogResult.OK Then
            If f.RootFolder.Substring(f.RootFolder.Length - 1, 1) = "\" Then
                ' The chosen folder and file are joined with a backslash and stored under
                ' savefile; Cancel keeps the earlier path.
                UnitDataS("savefile") = f.SelectedFolder & "\" & f.SelectedFile
            Else
                UnitDataS("savefile") = f.SelectedFolder & "\" & f.SelectedFile
            End If
        End If

        f.Dispose()

        ' Both refreshes run whether or not a file was chosen, rebuilding the checkboxes, radio
        ' buttons and grid from the stored values.
        FlagRefresh()
        CodeRefresh()
    End Sub

    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Dim f As New FZ_CustomControl.FileExplorer

        f.Filter = GetText("FileFilter")
        f.FilterIndex = 0
        f.ModeOpen = True
        f.IsImage = False
        f.IsLocalPC = True
        f.IsMem = True
        f.IsUSBMemory = True
        f.ExSupportFolder = New String() {"RAMDISK"}

        f.RootFolder = FZ_FormBase.FZ_FormBase.GetFzPath(FZ_FormBase.FZ_FormBase.FzPathKind.common)
        ' Open mode starts with no file name filled in, unlike the save dialog.
        f.SelectedFile = ""

        If f.ShowDialog = DialogResult.OK Then
            If f.RootFolder.Substring(f.RootFolder.Length - 1, 1) = "\" Then
                ' The chosen path is stored under loadfile; Cancel keeps the earlier path.
                UnitDataS("loadfile") = f.SelectedFolder & "\" & f.SelectedFile
            Else
                UnitDataS("loadfile") = f.SelectedFolder & "\" & f.SelectedFile
            End If
        End If

        f.Dispose()

        FlagRefresh()
        CodeRefresh()
    End Sub

#End Region

#Region " Flag "

    ''' <summary>
    ''' Ticks a checkbox only when its flag is exactly 1; any other value, including 0 or a missing
    ''' default, leaves it unticked. Changing Checked here raises CheckStateChanged, which calls
    ''' back into this method; the nested pass sets the same values, so no further events follow.
    ''' </summary>
    Private Sub FlagRefresh()

        If UnitDataN("flagYear1") = 1 Then
            cbYear1.Checked = True
        Else
            cbYear1.Checked = False
        End If

        If UnitDataN("flagYear2") = 1 Then
            cbYear2.Checked = True
        Else
            cbYear2.Checked = False
        End If

        If UnitDataN("flagMonth1") = 1 Then
            cbMonth1.Checked = True
        Else
            cbMonth1.Checked = False
        End If

        If UnitDataN("flagMonth2") = 1 Then
            cbMonth2.Checked = True
        Else
            cbMonth2.Checked = False
        End If

        If UnitDataN("flagDay1") = 1 Then
            cbDay1.Checked = True
        Else
            cbDay1.Checked = False
        End If

        If UnitDataN("flagDay2") = 1 Then
            cbDay2.Checked = True
        Else
            cbDay2.Checked = False
        End If

        If UnitDataN("flagHour1") = 1 Then
            cbHour1.Checked = True
        Else
            cbHour1.Checked = False
        End If

        If UnitDataN("flagHour2") = 1 Then
            cbHour2.Checked = True
        Else
            cbHour2.Checked = False
        End If

        If UnitDataN("flagMinute1") = 1 Then
            cbMinute1.Checked = True
        Else
            cbMinute1.Checked = False
        End If

        If UnitDataN("flagMinute2") = 1 Then
            cbMinute2.Checked = True
        Else
            cbMinute2.Checked = False
        End If

        ' Each radio button is enabled only while its checkbox is ticked, so a field whose flag is
        ' off cannot be chosen for editing.
        rbYear1.Enabled = cbYear1.Checked
        rbYear2.Enabled = cbYear2.Checked
        rbMonth1.Enabled = cbMonth1.Checked
        rbMonth2.Enabled = cbMonth2.Checked
        rbDay1.Enabled = cbDay1.Checked
        rbDay2.Enabled = cbDay2.Checked
        rbHour1.Enabled = cbHour1.Checked
        rbHour2.Enabled = cbHour2.Checked
        rbMinute1.Enabled = cbMinute1.Checked
        rbMinute2.Enabled = cbMinute2.Checked

    End Sub

    ''' <summary>
    ''' One handler serves all ten flag checkboxes. It sets every checkbox from the UnitDataN flags
    ''' and then rebuilds the grid for the checked radio button.
    ''' </summary>
    Private Sub cb_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMonth1.CheckStateChanged, cbYear2.CheckStateChanged, cbYear1.CheckStateChanged, cbMinute2.CheckStateChanged, cbMinute1.CheckStateChanged, cbHour2.CheckStateChanged, cbHour1.CheckStateChanged, cbDay2.CheckStateChanged, cbDay1.CheckStateChanged, cbMonth2.CheckStateChanged
        FlagRefresh()
        CodeRefresh()
    End Sub

#End Region

End Class
