Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' カメラ設定ダイアログ(アナログカメラ)。
''' </summary>
Public Class CameraSettingAnalogForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
