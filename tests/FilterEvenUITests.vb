Imports FZ_CustomControl

''' <summary>
''' 039 FilterEven: filter parameters, its two extracted colours, region.
''' </summary>
Public Class FilterEvenUITests

    ''' <summary>
    ''' Factory for the form, called by Run once per case.
    ''' </summary>
    Private Shared Function Make() As FilterEven_UI.NormalForm
        Return New FilterEven_UI.NormalForm()
    End Function

    <Fact>
    Public Sub FilterParametersAreKeptOnOkAndDroppedOnCancel()
        ' Prepare writes evenLevel 5, so Cancel leaves 5 while OK stores 40. After Cancel,
        ' evenImage and mode stay 0.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("FilterEven", AddressOf Make,
                                      Sub(f)
                                          ' Checking the box is stored as evenImage 1, and list
                                          ' index 2 is stored as mode 2.
                                          Find(Of CheckBox)(f, "CheckBoxEx1").CheckState = CheckState.Checked
                                          Find(Of ComboBox)(f, "cmbEvenMode").SelectedIndex = 2
                                          Find(Of SliderSet)(f, "sldEvenLevel").Measurement = 40
                                      End Sub, button, Sub(u) SetN(u, "evenLevel", 5))
            Dim kept As Boolean = button = "btnOK"
            Assert.Equal(If(kept, 1.0, 0.0), GetN(unit, "evenImage"))
            Assert.Equal(If(kept, 2.0, 0.0), GetN(unit, "mode"))
            Assert.Equal(If(kept, 40.0, 5.0), GetN(unit, "evenLevel"))
        Next
    End Sub

    <Fact>
    Public Sub ColourExtractedFromTheImageIsKept()
        Dim unit As Integer = Run("FilterEven", AddressOf Make,
                                  Sub(f)
                                      ' The second colour-setting control, whose R value is read
                                      ' back after the drag.
                                      Dim colour As ColorSetControl = Find(Of ColorSetControl)(f, "colSet2")
                                      ' The core gives the colours of the picked area back in the temp data.
                                      SetN(ProcItemForm.Initialize.unitNo, "colorR2temp", 200)
                                      ' colorG2temp is left unwritten, so the panel colour is
                                      ' expected as (200, 0, 30).
                                      SetN(ProcItemForm.Initialize.unitNo, "colorB2temp", 30)
                                      ' Extraction is switched on before the drag on the image;
                                      ' the checks after the drag rely on that order.
                                      Find(Of CheckBox)(colour, "chkExtract").CheckState = CheckState.Checked
                                      Drag(Find(Of SetupImageWindow)(f, "imgMain"), 60, 50, 120, 100)
                                      Assert.Equal(200, colour.R)
                                      Assert.Equal(Color.FromArgb(200, 0, 30), Find(Of Control)(f, "ipnlSetColor2").BackColor)
                                  End Sub)
        ' The picked area goes to the core as figure 1.
        Assert.Equal(1, StoredFigure(unit, 1)(0) >> 16)
        ' OK keeps the picked colours as colorR2 200 and colorB2 30, matching the temp values
        ' written during the drag.
        Assert.Equal(200.0, GetN(unit, "colorR2"))
        Assert.Equal(30.0, GetN(unit, "colorB2"))
    End Sub

    <Fact>
    Public Sub RegionIsKept()
        Dim unit As Integer = Run("FilterEven", AddressOf Make,
                                  Sub(f)
                                      ' The region's figure control sits on the second tab, which
                                      ' is selected before drawing.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                  End Sub, prepare:=Sub(u) FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 0, New Integer() {4}))
        ' Prepare stored figure 0 as {4}, and 4 >> 16 is 0. An upper part of 1 can therefore only
        ' come from the drawn region.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
    End Sub

End Class
