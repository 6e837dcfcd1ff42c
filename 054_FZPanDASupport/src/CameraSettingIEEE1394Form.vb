Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' カメラ設定ダイアログ(IEEE1394カメラ)。
''' </summary>
Public Class CameraSettingIEEE1394Form
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
