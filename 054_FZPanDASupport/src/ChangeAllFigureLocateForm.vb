Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' シーンの全ユニットの全図形を X,Y 方向に移動する。
''' 図形データ：先頭ワード = (図形数 &lt;&lt; 16) | バイト長、続いて図形ごとに 種類(|&amp;H10000=NOT) と値。
''' 種類 8 矩形(左,上,右,下)、16 楕円(中心X,中心Y,半径X,半径Y)、32 円(中心X,中心Y,半径)、
''' 64 幅付き円(中心X,中心Y,半径,幅)、4 幅付き線(始点X,始点Y,終点X,終点Y,幅)。座標の組だけを動かす。
''' </summary>
Public Class ChangeAllFigureLocateForm

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Only centers the form and sets the texts; the move amounts are read from the numeric boxes
    ''' on OK.
    ''' </summary>
    Private Sub ChangeAllFigureLocateForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("FigureLocateTitle")
        lblMoveX.Text = GetText("FigureLocateMoveX")
        lblMoveY.Text = GetText("FigureLocateMoveY")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' CInt rounds a fractional numeric-box value to the nearest integer, with halves going to
        ' the even neighbour.
        Dim moveX As Integer = CInt(nudMoveX.Value)
        Dim moveY As Integer = CInt(nudMoveY.Value)

        ' When both amounts are zero, the loops are skipped and the form closes with OK without
        ' touching any figure.
        If moveX <> 0 Or moveY <> 0 Then
            ' Visits every unit of the scene and, within it, each figure slot up to that unit's
            ' FigureDataCount.
            For unitNo As Integer = 0 To GetUnitCount() - 1
                For figureNo As Integer = 0 To GetUnitInfo(unitNo, UnitInfoKind.FigureDataCount) - 1
                    Dim figureType As Integer
                    Dim figure(0) As Integer
                    GetUnitFigure(unitNo, figureNo, figureType, figure)
                    ' Only figure data that MoveFigure actually shifted is written back to the
                    ' unit.
                    If MoveFigure(figure, moveX, moveY) Then
                        ' A nonzero result stops at once and shows an error while the form stays
                        ' open; figures written before the failure stay moved.
                        If SetUnitFigure(unitNo, figureNo, figure) <> 0 Then
                            FZ_SharedClass.ShowMsg(GetText("ErrorTitle"), GetText("ErrorFailedExec3"), ConfirmForm.BUTTON_TYPE.OK, False)
                            Exit Sub
                        End If
                    End If
                Next
            Next
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 図形データの座標を動かす。動かした図形が1つでもあれば True。知らない種類が来たらそこで止める。
    ''' </summary>
    Friend Shared Function MoveFigure(ByVal figure() As Integer, ByVal moveX As Integer, ByVal moveY As Integer) As Boolean
        ' The figure count is the high 16 bits of the header; for example, header &H00020014 gives
        ' 2 figures and a byte length of 20.
        Dim count As Integer = (figure(0) >> 16) And &HFFFF
        ' pos always points at the type word of the current figure, and that figure's values
        ' follow it.
        Dim pos As Integer = 1
        Dim moved As Boolean = False

        For i As Integer = 0 To count - 1
            If pos >= figure.Length Then Exit For
            Dim valueCount As Integer
            Dim pointCount As Integer
            ' Only the low 16 bits select the kind, so a type carrying the NOT flag &H10000 is
            ' handled like the plain type.
            Select Case figure(pos) And &HFFFF
                Case 8 : valueCount = 4 : pointCount = 2      ' 矩形
                Case 16 : valueCount = 4 : pointCount = 1     ' 楕円
                Case 32 : valueCount = 3 : pointCount = 1     ' 円
                Case 64 : valueCount = 4 : pointCount = 1     ' 幅付き円
                Case 4 : valueCount = 5 : pointCount = 2      ' 幅付き線
                Case Else : Exit For
            End Select
            ' The figure's last value sits at pos + valueCount, so a figure cut short by the array
            ' end stops the walk before anything is written.
            If pos + valueCount >= figure.Length Then Exit For

            ' Points are (X,Y) pairs right after the type word: rectangles and lines shift both
            ' points, while circles and ellipses shift only the center, so radii and widths stay
            ' unchanged.
            For p As Integer = 0 To pointCount - 1
                figure(pos + 1 + p * 2) += moveX
                figure(pos + 2 + p * 2) += moveY
            Next
            moved = True
            ' For example, a rectangle whose type word is at index 1 has values at 2 to 5, so the
            ' next type word is at 6.
            pos += valueCount + 1
        Next

        ' True as soon as one figure has moved; any figures after an unknown type are left
        ' unmoved.
        Return moved
    End Function

End Class
