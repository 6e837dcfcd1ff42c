Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' 画面キャプチャの保存先設定ダイアログ(Captuer_SystemData)。
''' </summary>
Public Class CaptureSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
