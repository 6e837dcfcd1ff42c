' Shows a modal dialog for choosing one of three image modes. The constructor stores the caller's
' current mode. On load, the form centres itself on the primary screen, loads its localized texts
' and fills a combo box with value and label pairs, preselecting the stored mode. OK writes the
' chosen value back and closes with DialogResult.OK, while Cancel leaves the stored mode
' unchanged; the caller then reads the mode property.
Imports FZ_SharedClass

Public Class ChangeImageModeForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    Private m_mode As IMG_MODE

    Public Sub New(ByVal mode As IMG_MODE)
        MyBase.New()
        InitializeComponent()
        Me.m_mode = mode
    End Sub

    Private Sub ChangeImageModeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Dim rc As Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        ' Centres on the primary screen; for example, a 1920x1080 screen and a 400x200 form give
        ' the point (760, 440).
        Me.Location = New Point(CInt((rc.Width - Me.Width) / 2), CInt((rc.Height - Me.Height) / 2))
        Init()
    End Sub

#Region "Click Event"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' SelectedValue holds the Value integer of the chosen ImageMode, which is cast back to the
        ' enum.
        Me.m_mode = CType(CInt(cmbImageMode.SelectedValue), IMG_MODE)
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "Initialize"
    Private Sub Init()

        Me.OpenTextData(IDENT_FZPANDASUPPORT)

        Me.Text = Me.GetText("ImageModeTitle")
        Me.lblImageMode.Text = Me.GetText("ImageModeLabel")
        Me.btnOK.Text = Me.GetText("MenuOK")
        Me.btnCancel.Text = Me.GetText("MenuCancel")

        Me.SetComboItem()

    End Sub

    Friend Sub SetComboItem()

        Dim data As New ArrayList
        data.Add(New ImageMode(CInt(IMG_MODE.Through), Me.GetText("ImageModeThrough")))
        data.Add(New ImageMode(CInt(IMG_MODE.Freeze), Me.GetText("ImageModeFreeze")))
        data.Add(New ImageMode(CInt(IMG_MODE.LastNG), Me.GetText("ImageModeLastNG")))

        Me.cmbImageMode.DataSource = data
        Me.cmbImageMode.DisplayMember = "Display"
        Me.cmbImageMode.ValueMember = "Value"

        ' Set after DataSource and ValueMember, because SelectedValue is matched against each
        ' item's Value property.
        Me.cmbImageMode.SelectedValue = CInt(Me.m_mode)

    End Sub

    ''' <summary>
    ''' Pairs an enum integer with its localized label. The property names must match the
    ''' DisplayMember and ValueMember strings.
    ''' </summary>
    Private Class ImageMode
        Private m_iValue As Integer
        Private m_strDisplay As String

        Public Sub New(ByVal iValue As Integer, ByVal strDisplay As String)
            m_iValue = iValue
            m_strDisplay = strDisplay
        End Sub

        Public ReadOnly Property Value() As Integer
            Get
                Return Me.m_iValue
            End Get
        End Property

        Public ReadOnly Property Display() As String
            Get
                Return Me.m_strDisplay
            End Get
        End Property
    End Class
#End Region

    ''' <summary>
    ''' Holds the constructor's mode until OK is clicked, then the selected one.
    ''' </summary>
    Public ReadOnly Property mode() As IMG_MODE
        Get
            Return Me.m_mode
        End Get
    End Property
End Class
