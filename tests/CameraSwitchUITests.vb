Imports FZ_CustomControl

''' <summary>
''' 035 CameraSwitch: camera choice, with the zoom kept per camera.
''' </summary>
Public Class CameraSwitchUITests

    ''' <summary>
    ''' Form factory passed to Run; it returns a new form on every call.
    ''' </summary>
    Private Shared Function Make() As CameraSwitch_UI.NormalForm
        Return New CameraSwitch_UI.NormalForm()
    End Function

    <Fact>
    Public Sub CameraIsKeptOnOkAndDroppedOnCancelAndEachKeepsItsZoom()
        For Each button As String In {"btnCancel", "btnOK"}
            ' Camera 0 is given magnification 2.5 and origin (30, 40). Switching to camera 1 must
            ' show another magnification, and switching back to camera 0 must restore both values,
            ' so the view is held per camera. The final selection of 2 is what OK stores; Cancel
            ' leaves the 0 from prepare.
            Dim unit As Integer = Run("CameraSwitch", AddressOf Make,
                                      Sub(f)
                                          Dim img As SetupImageWindow = Find(Of SetupImageWindow)(f, "imgMain")
                                          Dim camera As ComboBox = Find(Of ComboBox)(f, "cmbCameraNo")
                                          img.magnification = 2.5
                                          img.origin = New Point(30, 40)
                                          Application.DoEvents()
                                          camera.SelectedIndex = 1
                                          Assert.NotEqual(2.5, img.magnification)
                                          camera.SelectedIndex = 0
                                          Assert.Equal(2.5, img.magnification)
                                          Assert.Equal(New Point(30, 40), img.origin)
                                          camera.SelectedIndex = 2
                                      End Sub, button, Sub(u) SetN(u, "cameraNo", 0))
            Assert.Equal(If(button = "btnOK", 2.0, 0.0), GetN(unit, "cameraNo"))
        Next
    End Sub

End Class
