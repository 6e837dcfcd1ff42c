''' <summary>
''' カメラ設定(IEEE1394カメラ)。CameraSettingForm を 053 の CameraSettingControlIEEE1394 で開く。
''' </summary>
Public Class CameraSettingIEEE1394Form
    Inherits CameraSettingForm

    Public Sub New()
        MyBase.New(New CameraImageSupport.CameraSettingControlIEEE1394)
    End Sub

End Class
