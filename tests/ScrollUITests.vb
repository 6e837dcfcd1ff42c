Imports FZ_CustomControl

''' <summary>
''' 016 Scroll: setup mode, rotation, its six expressions, region.
''' </summary>
Public Class ScrollUITests

    Private Shared Function Make() As Scroll_UI.NormalForm
        Return New Scroll_UI.NormalForm()
    End Function

    <Fact>
    Public Sub SetupModeIsKeptOnOkAndDroppedOnCancel()
        ' Cancel runs before OK. After OK the stored setupMode must equal the chosen index 2.
        ' After Cancel it must read 0.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("Scroll", AddressOf Make, Sub(f) Find(Of ComboBox)(f, "cmbMode").SelectedIndex = 2, button)
            Assert.Equal(If(button = "btnOK", 2.0, 0.0), GetN(unit, "setupMode"))
        Next
    End Sub

    <Fact>
    Public Sub RotationIsKept()
        ' prepare puts rotation at 0, so one click on chkRotate must leave exactly 1 in the unit
        ' after OK.
        Dim unit As Integer = Run("Scroll", AddressOf Make, Sub(f) Click(Find(Of CheckBox)(f, "chkRotate")), prepare:=Sub(u) SetN(u, "rotation", 0))
        Assert.Equal(1.0, GetN(unit, "rotation"))
    End Sub

    <Fact>
    Public Sub ExpressionsAreKept()
        Dim unit As Integer = Run("Scroll", AddressOf Make, Sub(f)
                                                               ' The mode is set to index 2 before either
                                                               ' expression is entered. The asserts then show that
                                                               ' calcboxRefX writes setDataRefX and calcboxPosAngl
                                                               ' writes setDataAngl.
                                                               Find(Of ComboBox)(f, "cmbMode").SelectedIndex = 2
                                                               EnterExpression(Find(Of CalculationBox)(f, "calcboxRefX"), "U0.X")
                                                               EnterExpression(Find(Of CalculationBox)(f, "calcboxPosAngl"), "U0.TH")
                                                           End Sub)
        ' Expressions are stored as text, so they are read back with GetS, not GetN.
        Assert.Equal("U0.X", GetS(unit, "setDataRefX"))
        Assert.Equal("U0.TH", GetS(unit, "setDataAngl"))
    End Sub

    <Fact>
    Public Sub RegionIsKept()
        Dim unit As Integer = Run("Scroll", AddressOf Make, Sub(f)
                                                               ' The second page of tcNormal is selected before the
                                                               ' region is drawn on imgMain.
                                                               Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                                               DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                                           End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        ' prepare seeds figure 0 with {4}, and 4 >> 16 is 0. An upper half of 1 can therefore only
        ' come from the drawn region being stored.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

End Class
