' Dialog that renames a unit. Before showing it, the caller sets UnitNo, Source and Destination.
' On load, the dialog centres itself and fills its texts from those values. OK copies the edited
' text into Destination and returns DialogResult.OK; Cancel returns Cancel and leaves Destination
' as it was.
Imports FZ_PanDAForm
Imports FZ_PanDASupport

Public Class UnitRenameForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    Private srcName As String
    Private destName As String

    Public UnitNo As Integer

    Private manager As ProcItemIdentManager

    Public Property Source() As String
        Get
            Return srcName
        End Get
        Set(ByVal value As String)
            srcName = value
        End Set
    End Property

    Public Property Destination() As String
        Get
            Return destName
        End Get
        Set(ByVal value As String)
            destName = value
        End Set
    End Property


    Private Sub UnitRenameForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        manager = New ProcItemIdentManager

        Dim rc As Rectangle = Screen.PrimaryScreen.Bounds
        ' Centres on the primary screen, e.g. a 1920-wide screen and a 600-wide form give
        ' x=(1920-600)/2=660.
        Me.Location = New Point(CInt((rc.Width - Me.Width) / 2), CInt((rc.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle


        SetupMenuLabel()

    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        DialogResult = Windows.Forms.DialogResult.OK

        ' Only the OK path copies the edited text back, so callers should read Destination only
        ' after an OK result.
        Destination = skbDestination.TextString
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()

    End Sub


    Friend Sub SetupMenuLabel()

        OpenTextData("FZ-Flow")

        Text = GetText("RenameTitle")
        lblSource.Text = GetText("RenameSource")
        lblDestination.Text = GetText("RenameDestination")

        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' The caption shows UnitNo and srcName, so both must be set before the form loads.
        skbDestination.Caption = GetText("MenuRename") & " : " & UnitNo.ToString & "." & srcName
        txtSource.Text = Source
        skbDestination.TextString = Destination

    End Sub

End Class
