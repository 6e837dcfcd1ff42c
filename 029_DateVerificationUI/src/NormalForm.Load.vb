Option Explicit On
Option Strict On

Imports FZ_FormBase.FZ_FormBase

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub NormalForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The expression box is set back to white each time the form is activated, so a color left
        ' from earlier use does not carry over when the user returns to the dialog.
        txtStringExpress.BackColor = Color.White
    End Sub

    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each caption is fetched by key in the current language when the form loads. A renamed
        ' key shows a different or missing caption and causes no compile error.
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")

        tabOcv.Text = GetText("tabOcv")
        tabDate.Text = GetText("tabDate")
        tabString.Text = GetText("tabString")
        tabOutput.Text = GetText("tabOutput")

        ' The tab strip is attached to the tab control here, before SetControls runs, so it drives
        ' the same pages whose captions were just set.
        tsbNormal.TabControl = tcNormal
        ' The image control is given this form's unit number so it shows the unit being edited and
        ' not another one.
        imgMain.unitNo = unitNo

        SetControls()
        ' Setting the back color again after SetControls means the expression box always ends up
        ' white, whatever color SetControls may have given it.
        txtStringExpress.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Creates the code table of the string tab, the caption lblcNN and the code keyboard skcNN for
    ''' the values 00 to 99 (five columns of twenty), joins each keyboard to CodeChanged so an edited
    ''' code string is stored in the unit, and shows the unit's expression, field flags and codes.
    ''' </summary>
    Private Sub SetControls()
        For i As Integer = 0 To 99
            Dim x As Integer = 15 + (i \ 20) * 160
            Dim y As Integer = 80 + (i Mod 20) * 27

            Dim lbl As New FZ_CustomControl.LabelEx()
            lbl.Name = "lblc" & i.ToString("00")
            lbl.Location = New Point(x, y + 4)
            lbl.Size = New Size(35, 18)
            pnlDetailString.Controls.Add(lbl)

            Dim sb As New FZ_CustomControl.SoftKeyboard()
            sb.Name = "skc" & i.ToString("00")
            sb.Location = New Point(x + 35, y)
            sb.Size = New Size(120, 24)
            sb.StopChangeEvent = False
            AddHandler sb.ValueChanged, AddressOf CodeChanged
            pnlDetailString.Controls.Add(sb)
        Next

        lblExpression.Text = UnitDataS("targetString")
        FlagRefresh()
        CodeRefresh()
    End Sub

#Region "btn"
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close so the caller sees OK as the result. For a modal
        ' dialog, setting it already ends the dialog. Close also shuts the form when it was not
        ' shown modally.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel is set before Close so the caller can tell a dismissal from a confirmed change
        ' and keep the old settings.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' The help page is named by file, so renaming the page means changing this string too.
        ShowHelp("msr_date.html")
    End Sub
#End Region

End Class
