Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' ロギング設定ダイアログ。
''' </summary>
Public Class LoggingSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
