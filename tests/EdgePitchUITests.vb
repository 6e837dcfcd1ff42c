Imports FZ_CustomControl

''' <summary>
''' 057 EdgePitch: region, edge settings, pitch limits, test measurement.
''' </summary>
Public Class EdgePitchUITests

    Private Shared Function Make() As EdgePitch_UI.NormalForm
        Return New EdgePitch_UI.NormalForm()
    End Function

    <Fact>
    Public Sub RegionIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' prepare resets figure 0 to {4} (4 >> 16 = 0) for both passes.
            Dim unit As Integer = Run("EdgePitch", AddressOf Make, Sub(f) DrawRegion(Find(Of FigureSetControl)(f, "figsetModel"), Find(Of SetupImageWindow)(f, "imgMain")),
                                      button, Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
            ' OK gives 1 after the shift, while Cancel leaves the prepared word, which gives 0.
            Assert.Equal(If(button = "btnOK", 1, 0), StoredFigure(unit, 0)(0) >> 16)
        Next
    End Sub

    <Fact>
    Public Sub EdgeColourPickedFromTheImageIsKept()
        Dim unit As Integer = Run("EdgePitch", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Dim colour As ColorSetControl = Find(Of ColorSetControl)(f, "colsetEdge")
                                      ' The core gives the picked colour back packed as &HRRGGBB.
                                      SetN(ProcItemForm.Initialize.unitNo, "colorArea", &H123456)
                                      ' Checking extract and then dragging from 60,50 to 120,100
                                      ' on the image picks the colour. The same drag is stored as
                                      ' figure 1.
                                      Find(Of CheckBox)(colour, "chkExtract").CheckState = CheckState.Checked
                                      Drag(Find(Of SetupImageWindow)(f, "imgMain"), 60, 50, 120, 100)
                                  End Sub)
        Assert.Equal(1, StoredFigure(unit, 1)(0) >> 16)
        ' Worked unpacking of &H123456: R is &H12, G is &H34 and B is &H56.
        Assert.Equal(&H12, CInt(GetN(unit, "colorR")))
        Assert.Equal(&H34, CInt(GetN(unit, "colorG")))
        Assert.Equal(&H56, CInt(GetN(unit, "colorB")))
    End Sub

    <Fact>
    Public Sub EdgeSettingsAreKept()
        Dim unit As Integer = Run("EdgePitch", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                      ' Edge level 40 and noise width 3 are stored unchanged. The
                                      ' fine radio gives mode 1 and the black radio gives
                                      ' countColor 1.
                                      Find(Of SliderSet)(f, "sldEdgeLevelMono").Measurement = 40
                                      Find(Of ValueSetControl)(f, "valNoiseWidthMono").Value = 3
                                      Find(Of RadioButton)(f, "rdoFine").PerformClick()
                                      Find(Of RadioButton)(f, "rdoBlack").PerformClick()
                                  End Sub)
        Assert.Equal(40.0, GetN(unit, "edgeLevel"))
        Assert.Equal(3.0, GetN(unit, "noiseWidth"))
        Assert.Equal(1.0, GetN(unit, "mode"))
        Assert.Equal(1.0, GetN(unit, "countColor"))
    End Sub

    <Fact>
    Public Sub PitchLimitsAreKept()
        Dim unit As Integer = Run("EdgePitch", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                      ' These limit values pass through to upperNumOfPitch,
                                      ' lowerPitch and upperAverageWidth unchanged.
                                      Find(Of LimitBox)(f, "limNumMono").UppValue = 12
                                      Find(Of LimitBox)(f, "limPitchMono").LowValue = 5
                                      Find(Of LimitBox)(f, "limAveWidthMono").UppValue = 30
                                  End Sub)
        Assert.Equal(12.0, GetN(unit, "upperNumOfPitch"))
        Assert.Equal(5.0, GetN(unit, "lowerPitch"))
        Assert.Equal(30.0, GetN(unit, "upperAverageWidth"))
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        Run("EdgePitch", AddressOf Make, Sub(f)
                                            Dim u As Integer = ProcItemForm.Initialize.unitNo
                                            ' The results are written after the form opened and
                                            ' before the click, so the labels show them only by
                                            ' reading them on measure.
                                            SetN(u, "minPitch", 4.25)
                                            SetN(u, "edgePitch", 9)
                                            Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                            Click(Find(Of Control)(f, "btnMeassureMono"))
                                            ' autoMeasure was prepared as -1, so 0 shows the click
                                            ' wrote it.
                                            Assert.Equal(0.0, GetN(u, "autoMeasure"))
                                            ' The pitch is shown with four decimals (4.25 as
                                            ' "4.2500"), and the edge count as a bare "9".
                                            Assert.Equal("4.2500", Find(Of Control)(f, "lblPitchVal1Mono").Text)
                                            Assert.Equal("9", Find(Of Control)(f, "lblNumValMono").Text)
                                        End Sub, prepare:=Sub(u) SetN(u, "autoMeasure", -1))
    End Sub

End Class
