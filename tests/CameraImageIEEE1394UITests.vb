Imports System.Reflection
Imports FZ_CustomControl

''' <summary>
''' 002 CameraImageIEEE1394: camera settings, camera number, calibration by points, by values and
''' by sampling (through its PointSetting, Progress and Sampling dialogs).
''' </summary>
Public Class CameraImageIEEE1394UITests

    ''' <summary>
    ''' Form factory passed to Run; it returns a new form on every call.
    ''' </summary>
    Private Shared Function Make() As CameraImageIEEE1394_UI.NormalForm
        Return New CameraImageIEEE1394_UI.NormalForm()
    End Function

    <Fact>
    Public Sub CameraSettingsAreKeptOnOkAndDroppedOnCancel()
        ' The gain box sits inside the nested ctrlCameraSettingIEEE1394 control, so it is found in
        ' two steps. Prepare sets gain to 100, so Cancel must leave 100 and OK must store the 300
        ' that was entered.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("CameraImageIEEE1394", AddressOf Make,
                                      Sub(f) Find(Of NumericBox)(Find(Of Control)(f, "ctrlCameraSettingIEEE1394"), "numCameraGain").Value = 300,
                                      button, Sub(u) SetN(u, "gain", 100))
            Assert.Equal(If(button = "btnOK", 300.0, 100.0), GetN(unit, "gain"))
        Next
    End Sub

    <Fact>
    Public Sub CameraNumberIsKept()
        ' The tab page holding cmbCameraNo is selected before the combo box is changed. Prepare
        ' starts cameraNo at 0, so reading 2 shows the selected index was written.
        Dim unit As Integer = Run("CameraImageIEEE1394", AddressOf Make, Sub(f)
                                                                            Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                                                            Find(Of ComboBox)(f, "cmbCameraNo").SelectedIndex = 2
                                                                        End Sub, prepare:=Sub(u) SetN(u, "cameraNo", 0))
        Assert.Equal(2.0, GetN(unit, "cameraNo"))
    End Sub

    <Fact>
    Public Sub CalibrationByPointsSendsThePointsClicked()
        ' Each actual value is clicked on the image at x = actual * 10 and y = 40, so 10.5 clicks
        ' at 105 and 20 clicks at 200. Each click's dialog is then answered with that value and
        ' OK.
        Dim unit As Integer = Run("CameraImageIEEE1394", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Dim img As SetupImageWindow = Find(Of SetupImageWindow)(f, "imgMain")
                                      For Each actual As Decimal In {10.5D, 20D}
                                          ' A click on the image opens the point dialog for the actual value.
                                          AnswerDialog(Sub() GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(img, New Object() {New MouseEventArgs(MouseButtons.Left, 1, CInt(actual * 10), 40, 0)}),
                                                       Sub(dlg)
                                                           ' numActualX is a NumericUpDown, so the Decimal loop
                                                           ' value goes into Value without conversion.
                                                           Find(Of NumericUpDown)(dlg, "numActualX").Value = actual
                                                           Find(Of Button)(dlg, "btnOK").PerformClick()
                                                       End Sub)
                                      Next
                                      ' Two answered clicks must give two rows in the point list
                                      ' before the calibration is made.
                                      Assert.Equal(2, Find(Of ListView)(f, "lstPointSet").Items.Count)
                                      ' The make-calibration button is fetched through OwnButton,
                                      ' and clicking it is what writes calibSpecifyingPoint.
                                      Click(OwnButton(f, "btnMakeCalib"))
                                  End Sub)
        ' The sent string has nine comma-separated fields. Field 0 is the point count "2". Point 1
        ' takes fields 1 to 4 and point 2 takes fields 5 to 8, so each point's actual X is its
        ' third field: 10.5 at index 3 and 20 at index 7.
        Dim points As String() = GetS(unit, "calibSpecifyingPoint").Split(","c)
        Assert.Equal("2", points(0))
        Assert.Equal(9, points.Length)
        Assert.Equal(10.5, CDbl(points(3)))
        Assert.Equal(20.0, CDbl(points(7)))
    End Sub

    <Fact>
    Public Sub CalibrationByValuesSendsTheValues()
        Dim unit As Integer = Run("CameraImageIEEE1394", AddressOf Make,
                                  Sub(f)
                                      ' calibParameterInput must read "0,2,0.5": the cmbPoint
                                      ' index, the cmbOriginPoint index and the numBai value, in
                                      ' that order.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Find(Of RadioButton)(f, "rdoVal").PerformClick()
                                      Find(Of ComboBox)(f, "cmbPoint").SelectedIndex = 0
                                      Find(Of ComboBox)(f, "cmbOriginPoint").SelectedIndex = 2
                                      Find(Of NumericBox)(f, "numBai").Value = 0.5
                                      Click(OwnButton(f, "btnMakeCalib"))
                                  End Sub)
        Assert.Equal("0,2,0.5", GetS(unit, "calibParameterInput"))
    End Sub

    <Fact>
    Public Sub CalibrationBySamplingTeachesModelRegionAndPoints()
        Dim unit As Integer = Run("CameraImageIEEE1394", AddressOf Make,
                                  Sub(f)
                                      ' Prepare resets figures 10 and 11 to {4}. Since 4 >> 16 is
                                      ' 0, the later >> 16 checks reading 1 can only come from the
                                      ' regions drawn here.
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Find(Of RadioButton)(f, "rdoSampling").PerformClick()
                                      Dim figset As FigureSetControl = Find(Of FigureSetControl)(f, "figSetArea")
                                      Dim img As SetupImageWindow = Find(Of SetupImageWindow)(f, "imgMain")
                                      ' The figure drawn after btnModel is checked afterwards as
                                      ' figure 10, and the one drawn after btnRegion as figure 11.
                                      Click(OwnButton(f, "btnModel"))
                                      DrawRegion(figset, img)
                                      Click(OwnButton(f, "btnRegion"))
                                      DrawRegion(figset, img)
                                      ' The sampling button is expected to be enabled once both
                                      ' the model and the region have been drawn.
                                      Assert.True(OwnButton(f, "btnSampling").Enabled)
                                      ' Sampling runs under the progress window, then the sampled point's actual
                                      ' position is confirmed.
                                      AnswerDialog(Sub() Click(OwnButton(f, "btnSampling")),
                                                   Sub(dlg)
                                                       ' The value entered as the confirmed position, 7, is
                                                       ' checked afterwards as realPositionX.
                                                       Find(Of NumericUpDown)(dlg, "numPositionX").Value = 7
                                                       Find(Of Button)(dlg, "btnOK").PerformClick()
                                                   End Sub)
                                      ' One sampling run adds one row to the point list.
                                      Assert.Equal(1, Find(Of ListView)(f, "lstPointSet").Items.Count)
                                  End Sub, prepare:=Sub(u)
                                                        FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 10, New Integer() {4})
                                                        FZ_FormBase.FZ_FormBase.SetUnitFigure(u, 11, New Integer() {4})
                                                    End Sub)
        ' Both stored figures must have 1 above bit 16, where the prepared {4} had 0.
        Assert.Equal(1, StoredFigure(unit, 10)(0) >> 16)
        Assert.Equal(1, StoredFigure(unit, 11)(0) >> 16)
        Assert.Equal(7.0, GetN(unit, "realPositionX"))
        ' The point was sampled where the model lies: the centre of its rectangle.
        Dim model() As Integer = StoredFigure(unit, 10)
        ' Elements 2 to 5 of the stored model figure give the sampled point. For example, if
        ' model(2) were 100 and model(4) were 200, samplingPositionX would have to be 150.
        Assert.Equal(1.0, GetN(unit, "samplingPointNum"))
        Assert.Equal((model(2) + model(4)) / 2, GetN(unit, "samplingPositionX"))
        Assert.Equal((model(3) + model(5)) / 2, GetN(unit, "samplingPositionY"))
    End Sub

End Class
