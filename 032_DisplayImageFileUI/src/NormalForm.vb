' Sets up a dialog where up to four image files are chosen and one of them is shown in a preview
' window. On load, saved unit values restore the file count and the four file names.
' FileNumChanged then enables one panel per counted file, and each slot's camera number control is
' enabled only for names ending in IFZ. The checked radio button sets which slot the image window
' shows, and both a count change and a radio change refit the zoom and rebind the zoom control to
' the window. OK and Cancel only set the dialog result and close.
Imports FZ_FormBase.FZ_FormBase

Public Class NormalForm

    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        imgMain.magnification = -1
        imgMain.unitNo = unitNo
        tabImage.Text = GetText("tabImage")

        tsbNormal.TabControl = tcNormal
        file0.Filter = GetText("dlgFileDialog")
        file1.Filter = GetText("dlgFileDialog")
        file2.Filter = GetText("dlgFileDialog")
        file3.Filter = GetText("dlgFileDialog")

        file0.RootFolder = GetFzPath(FzPathKind.ImageFiles)
        file1.RootFolder = GetFzPath(FzPathKind.ImageFiles)
        file2.RootFolder = GetFzPath(FzPathKind.ImageFiles)
        file3.RootFolder = GetFzPath(FzPathKind.ImageFiles)

        ' Setting Value here may already raise ValueChanged, so FileNumChanged is called again
        ' after the names are restored to make sure the panels match the saved count either way.
        vsFileNum.Value = UnitDataN("fileNum")
        file0.FileName = UnitDataS("file0")
        file1.FileName = UnitDataS("file1")
        file2.FileName = UnitDataS("file2")
        file3.FileName = UnitDataS("file3")
        Call FileNumChanged()

        vsCameraNo0.Enabled = ifz_Check(file0.FileName)
        vsCameraNo1.Enabled = ifz_Check(file1.FileName)
        vsCameraNo2.Enabled = ifz_Check(file2.FileName)
        vsCameraNo3.Enabled = ifz_Check(file3.FileName)
        ' Checking the first radio button selects slot 0 for the image window through
        ' rdoImage_CheckedChanged, provided the check state actually changes.
        rdoImage0.Checked = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(GetText("HelpFile"))
    End Sub

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim Num As Integer = tcNormal.SelectedIndex
        ' SelectedIndex is -1 when no tab is selected, so this exit keeps TabPages from being
        ' indexed out of range.
        If Num < 0 Then
            Exit Sub
        End If
        ' Adding a control to another page's collection moves it there, so the OK, Cancel and Help
        ' buttons follow whichever tab is shown.
        tcNormal.TabPages(Num).Controls.Add(btnOK)
        tcNormal.TabPages(Num).Controls.Add(btnCancel)
        tcNormal.TabPages(Num).Controls.Add(btnHelp)
    End Sub

    Private Sub vsFileNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsFileNum.ValueChanged
        Call FileNumChanged()
        ' Select Case True runs the first branch whose radio button is checked, so the window
        ' keeps showing the current slot after the count changes.
        Select Case True
            Case rdoImage0.Checked
                imgMain.subNo = 0
            Case rdoImage1.Checked
                imgMain.subNo = 1
            Case rdoImage2.Checked
                imgMain.subNo = 2
            Case rdoImage3.Checked
                imgMain.subNo = 3
        End Select
        imgMain.SetZoomFit()
        zoomMain.ImageWindow = imgMain
    End Sub

    Private Sub FileNumChanged()
        ' Only the values 1 to 4 change the panels, and any other value leaves their enabled
        ' states as they were; for example, 2 enables panels 0 and 1 and disables 2 and 3.
        Dim fnum As Double = vsFileNum.Value
        If fnum = 1 Then
            pnlImage0.Enabled = True
            pnlImage1.Enabled = False
            pnlImage2.Enabled = False
            pnlImage3.Enabled = False
        ElseIf fnum = 2 Then
            pnlImage0.Enabled = True
            pnlImage1.Enabled = True
            pnlImage2.Enabled = False
            pnlImage3.Enabled = False
        ElseIf fnum = 3 Then
            pnlImage0.Enabled = True
            pnlImage1.Enabled = True
            pnlImage2.Enabled = True
            pnlImage3.Enabled = False
        ElseIf fnum = 4 Then
            pnlImage0.Enabled = True
            pnlImage1.Enabled = True
            pnlImage2.Enabled = True
            pnlImage3.Enabled = True
        End If
    End Sub

    Private Function ifz_Check(ByVal filename As String) As Boolean
        ' Names shorter than three characters are rejected first so Substring never gets a
        ' negative start index.
        If (filename.Length < 3) Then
            Return (False)
        End If

        ' The last three characters are compared after ToUpper, so "scene.ifz" and "SCENE.IFZ"
        ' both pass, and so does "xifz", because no dot is required.
        If (filename.ToUpper().Substring(filename.Length - 3, 3) = "IFZ") Then
            Return (True)
        End If
        Return (False)
    End Function

    Private Sub file0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file0.ValueChanged
        ' Each slot's file change refreshes only its own camera number control and then refits the
        ' zoom view.
        vsCameraNo0.Enabled = ifz_Check(file0.FileName)
        zoomMain.FitImage()
    End Sub

    Private Sub file1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file1.ValueChanged
        vsCameraNo1.Enabled = ifz_Check(file1.FileName)
        zoomMain.FitImage()
    End Sub

    Private Sub file2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file2.ValueChanged
        vsCameraNo2.Enabled = ifz_Check(file2.FileName)
        zoomMain.FitImage()
    End Sub

    Private Sub file3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file3.ValueChanged
        vsCameraNo3.Enabled = ifz_Check(file3.FileName)
        zoomMain.FitImage()
    End Sub

    Private Sub rdoImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoImage0.CheckedChanged, rdoImage1.CheckedChanged, rdoImage2.CheckedChanged, rdoImage3.CheckedChanged
        ' Value on RadioButtonEx supplies the slot number. CheckedChanged fires both for the
        ' button losing the check and for the one gaining it, so only the checked one acts.
        Dim rdo As FZ_CustomControl.RadioButtonEx = sender
        If rdo.Checked Then
            imgMain.subNo = rdo.Value
            imgMain.SetZoomFit()
            zoomMain.ImageWindow = imgMain
        End If
    End Sub
End Class
