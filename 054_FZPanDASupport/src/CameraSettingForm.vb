Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' カメラ設定ダイアログ(デジタルカメラ)。
''' </summary>
Public Class CameraSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
