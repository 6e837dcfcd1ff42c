Imports FZ_CustomControl

''' <summary>
''' 024 CameraImage: camera settings of the camera image unit (the camera's own settings, lens,
''' camera selection).
''' </summary>
Public Class CameraImageUITests

    ''' <summary>
    ''' Form factory passed to Run; it returns a new form on every call.
    ''' </summary>
    Private Shared Function Make() As CameraImage_UI.NormalForm
        Return New CameraImage_UI.NormalForm()
    End Function

    <Fact>
    Public Sub CameraGainIsKeptOnOkAndDroppedOnCancel()
        ' The gain slider sits inside ctrlCameraSettingDigital. Prepare sets gain0 to 100, so
        ' Cancel must leave 100 and OK must store 200.
        For Each button As String In {"btnCancel", "btnOK"}
            ' The stand-in's controller has digital cameras (camera type 0).
            Dim unit As Integer = Run("CameraImage", AddressOf Make,
                                      Sub(f) Find(Of SliderSet)(Find(Of Control)(f, "ctrlCameraSettingDigital"), "sldCameraGain").Measurement = 200,
                                      button, Sub(u) SetN(u, "gain0", 100))
            Assert.Equal(If(button = "btnOK", 200.0, 100.0), GetN(unit, "gain0"))
        Next
    End Sub

    <Fact>
    Public Sub LensZoomIsWrittenOnceTheSliderRests()
        ' Prepare sets checkLenz0 to 1 before the form opens. The action then polls zoom0 for up
        ' to five seconds, pumping messages and sleeping 20 ms per turn, so that the zoom write
        ' made after the slider comes to rest lands before the form is closed.
        Dim unit As Integer = Run("CameraImage", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal2").SelectedIndex = 1
                                      Find(Of SliderSet)(f, "sldZoom").Measurement = 500
                                      Dim limit As DateTime = DateTime.Now.AddSeconds(5)
                                      ' The unit is read through ProcItemForm.Initialize.unitNo
                                      ' because, inside the action, Run has not yet returned the
                                      ' unit number.
                                      While GetN(ProcItemForm.Initialize.unitNo, "zoom0") <> 500 AndAlso DateTime.Now < limit
                                          Application.DoEvents()
                                          Threading.Thread.Sleep(20)
                                      End While
                                  End Sub, prepare:=Sub(u) SetN(u, "checkLenz0", 1))
        Assert.Equal(500.0, GetN(unit, "zoom0"))
    End Sub

    <Fact>
    Public Sub SelectedCameraIsKept()
        ' Camera selection is page 4 of the outer tab control. cameraNo starts at 0, so reading 3
        ' shows the selected index was stored.
        Dim unit As Integer = Run("CameraImage", AddressOf Make, Sub(f)
                                                                    Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                                                                    Find(Of ComboBox)(f, "cmbCameraNo").SelectedIndex = 3
                                                                End Sub, prepare:=Sub(u) SetN(u, "cameraNo", 0))
        Assert.Equal(3.0, GetN(unit, "cameraNo"))
    End Sub

    <Fact>
    Public Sub ButtonsAndGroupsLieInsideTheShownPage()
        ' This is a layout check only; the form closes with btnCancel, so nothing is meant to be
        ' stored.
        Run("CameraImage", AddressOf Make,
            Sub(f)
                Dim inner As TabControl = Find(Of TabControl)(f, "tcNormal2")
                ' The inner tab control must fit inside its parent's client area before any page
                ' is checked.
                Assert.True(inner.Parent.ClientRectangle.Contains(inner.Bounds))
                ' the inner pages of camera 0, then the camera selection page (-1)
                For Each page As Integer In {0, 1, 2, 3, -1}
                    ' The value -1 switches the outer tab to its page 4 instead of selecting an
                    ' inner page.
                    If page < 0 Then Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4 Else inner.SelectedIndex = page
                    ' Messages are pumped so the newly selected page is laid out before its bounds
                    ' are read.
                    Application.DoEvents()
                    ' The page under test is whatever control currently holds btnOK, so the check
                    ' follows OK from page to page.
                    Dim shown As Control = Find(Of Control)(f, "btnOK").Parent
                    For Each c As Control In shown.Controls
                        ' Only visible children are checked. The message names the control, its
                        ' bounds and the page, so a failure points at the offender.
                        If c.Visible Then Assert.True(shown.ClientRectangle.Contains(c.Bounds), c.Name & " " & c.Bounds.ToString() & " outside " & shown.Name)
                    Next
                Next
            End Sub, "btnCancel")
    End Sub

    <Fact>
    Public Sub AdjustmentAreaAndSamplingModelAreKept()
        Dim unit As Integer = Run("CameraImage", AddressOf Make,
                                  Sub(f)
                                      ' The adjustment area is drawn on inner page 1 after
                                      ' btnAreaSet, and the sampling model on inner page 3 after
                                      ' btnModel. They are checked as figures 0 and 10.
                                      Dim img As SetupImageWindow = Find(Of SetupImageWindow)(f, "imgMain")
                                      Find(Of TabControl)(f, "tcNormal2").SelectedIndex = 1
                                      Click(Find(Of Control)(f, "btnAreaSet"))
                                      DrawRegion(Find(Of FigureSetControl)(f, "figSetArea"), img)
                                      Find(Of TabControl)(f, "tcNormal2").SelectedIndex = 3
                                      Click(Find(Of Control)(f, "btnModel"))
                                      DrawRegion(Find(Of FigureSetControl)(f, "figSetArea"), img)
                                  End Sub)
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
        Assert.Equal(1, StoredFigure(unit, 10)(0) >> 16)
    End Sub

    <Fact>
    Public Sub LightPatternIsStoredOnAUnitWithoutLightSetting()
        ' an Intel_8 light (camera information 100, LightType, 1) on camera 0
        Dim unit As Integer
        ' unit is declared outside because it is assigned inside the lambda that WithDevice runs
        ' with the given device string.
        WithDevice(Sub() unit = Run("CameraImage", AddressOf Make, Sub(f) Click(Find(Of Control)(f, "btnSelectPattern"))), "caminfo 0 100 1")
        ' The whole pattern string is compared after a single click of btnSelectPattern.
        Assert.Equal("8080808080808080", GetS(unit, "lightGain0"))
    End Sub

    <Fact>
    Public Sub WhiteBalanceIsStored()
        Dim unit As Integer
        ' Red is set on inner page 2. Only the leading "1.5," of whiteBalance0 is checked, not the
        ' fields after it.
        WithDevice(Sub() unit = Run("CameraImage", AddressOf Make,
                                    Sub(f)
                                        Find(Of TabControl)(f, "tcNormal2").SelectedIndex = 2
                                        Find(Of SliderSet)(f, "sldRed").Measurement = 1.5
                                    End Sub), "caminfo 0 102 1")
        Assert.StartsWith("1.5,", GetS(unit, "whiteBalance0"))
    End Sub

End Class
