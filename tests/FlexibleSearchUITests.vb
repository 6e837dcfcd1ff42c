Imports FZ_CustomControl

''' <summary>
''' 043 FlexibleSearch: its bound search settings and limits, kept by OK and dropped by Cancel (the
''' model's figure control has no image window: the form has no code-behind to give it one).
''' </summary>
Public Class FlexibleSearchUITests

    ''' <summary>
    ''' Factory for the form, passed to Run.
    ''' </summary>
    Private Shared Function Make() As FlexibleSearch_UI.NormalForm
        Return New FlexibleSearch_UI.NormalForm()
    End Function

    <Fact>
    Public Sub SearchSettingsAndLimitsAreKeptOnOkAndDroppedOnCancel()
        ' Prepare sets upperX 100. After Cancel, upperX stays 100 and the other settings read 0.
        ' After OK, they hold the values set on the controls.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("FlexibleSearch", AddressOf Make,
                                      Sub(f)
                                          Find(Of SliderSet)(f, "trkSeido1").Measurement = 7
                                          Find(Of CheckBox)(f, "chkTurn1").CheckState = CheckState.Checked
                                          ' The upper value of the turn range is stored as
                                          ' endAngle 45, and the checked turn box as rotation 1.
                                          Find(Of LimitBox)(f, "limTurnRange1").UppValue = 45
                                          Find(Of ValueSetControl)(f, "valCandidateLv").Value = 60
                                          Find(Of LimitBox)(f, "limSoukanVal").LowValue = 70
                                          ' The search X upper limit of 400 replaces the prepared
                                          ' 100 only on OK.
                                          Find(Of LimitBox)(f, "limSerchX").UppValue = 400
                                      End Sub, button, Sub(u) SetN(u, "upperX", 100))
            Dim kept As Boolean = button = "btnOK"
            Assert.Equal(If(kept, 7.0, 0.0), GetN(unit, "stability"))
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "rotation"))
            Assert.Equal(If(kept, 45.0, 0.0), GetN(unit, "endAngle"))
            Assert.Equal(If(kept, 60.0, 0.0), GetN(unit, "candidateLevel"))
            Assert.Equal(If(kept, 70.0, 0.0), GetN(unit, "lowerCorrelation"))
            Assert.Equal(If(kept, 400.0, 100.0), GetN(unit, "upperX"))
        Next
    End Sub

End Class
