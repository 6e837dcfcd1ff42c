''' <summary>
''' カメラ設定(アナログカメラ)。CameraSettingForm を 053 の CameraSettingControlAnalog で開く。
''' </summary>
Public Class CameraSettingAnalogForm
    Inherits CameraSettingForm

    Public Sub New()
        MyBase.New(New CameraImageSupport.CameraSettingControlAnalog)
    End Sub

End Class
