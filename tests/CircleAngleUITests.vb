Imports FZ_CustomControl

''' <summary>
''' 005 CircleAngle: mode, thinning and edge pitch (its region and output settings are driven in
''' ImageControlTests).
''' </summary>
Public Class CircleAngleUITests

    <Fact>
    Public Sub ModeThinningAndEdgePitchAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' The factory is written inline, and prepare gives figure 0 a first element of (1 <<
            ' 16) Or 20 = 65556 followed by four more values, and sets mode to 0.
            Dim unit As Integer = Run("CircleAngle", Function() New CircleAngle_UI.NormalForm(),
                                      Sub(f)
                                          Find(Of ComboBox)(f, "cmbMode").SelectedIndex = 1
                                          ' valAngle is checked as thinning and valAdgeInterval as
                                          ' edgePitch.
                                          Find(Of ValueSetControl)(f, "valAngle").Value = 4
                                          Find(Of ValueSetControl)(f, "valAdgeInterval").Value = 20
                                          ' A changed condition asks for the region to be registered again.
                                          Assert.True(Find(Of Control)(f, "lblCaution").Visible)
                                          ' The edge interval must still be enabled with mode
                                          ' index 1 selected.
                                          Assert.True(Find(Of ValueSetControl)(f, "valAdgeInterval").Enabled)
                                      End Sub, button,
                                      Sub(u)
                                          SetN(u, "mode", 0)
                                          FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {(1 << 16) Or 20, 32, 320, 240, 50})
                                      End Sub)
            ' Cancel must leave all three values at 0.0, while OK stores 1, 4 and 20.
            Dim kept As Boolean = button = "btnOK"
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "mode"))
            Assert.Equal(If(kept, 4.0, 0.0), GetN(unit, "thinning"))
            Assert.Equal(If(kept, 20.0, 0.0), GetN(unit, "edgePitch"))
        Next
    End Sub

End Class
