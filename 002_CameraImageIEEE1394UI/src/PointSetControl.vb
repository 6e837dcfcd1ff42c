''' <summary>
''' 座標入力コントロール。画像上の点 (X, Y) を数値で編集します。NormalForm は PointSetting の
''' stdPoint からこの位置を読み、十字カーソルを描きます。
''' </summary>
Public Class PointSetControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Both spin boxes use the range -99999..99999, and the property setters clamp to the same
    ''' limits.
    ''' </summary>
    Private Const MAX_POSITION As Decimal = 99999

    Private lblX As New Label
    Private lblY As New Label
    Private numX As New NumericUpDown
    Private numY As New NumericUpDown

    Public Sub New()
        For Each num As NumericUpDown In New NumericUpDown() {numX, numY}
            num.DecimalPlaces = 4
            num.Minimum = -MAX_POSITION
            num.Maximum = MAX_POSITION
            num.Width = 110
        Next
        lblX.Text = "X:"
        lblY.Text = "Y:"
        lblX.SetBounds(0, 3, 25, 20)
        numX.Location = New Point(25, 0)
        lblY.SetBounds(140, 3, 25, 20)
        numY.Location = New Point(165, 0)
        ' The 110-wide boxes at x 25 and 165 end at 135 and 275, so they fit inside the 280-wide
        ' control.
        Me.Controls.AddRange(New Control() {lblX, numX, lblY, numY})
        Me.Size = New Size(280, 26)
    End Sub

#Region "Property"
    Public Property PositionX() As Double
        Get
            ' The Decimal value is returned as a Double, with up to four decimal places.
            Return CDbl(numX.Value)
        End Get
        Set(ByVal value As Double)
            ' A value is clamped before it is assigned, because NumericUpDown throws outside
            ' Minimum..Maximum. For example, 123456 is shown as 99999.
            numX.Value = Math.Max(-MAX_POSITION, Math.Min(MAX_POSITION, CDec(value)))
        End Set
    End Property

    Public Property PositionY() As Double
        Get
            Return CDbl(numY.Value)
        End Get
        Set(ByVal value As Double)
            numY.Value = Math.Max(-MAX_POSITION, Math.Min(MAX_POSITION, CDec(value)))
        End Set
    End Property
#End Region

End Class
