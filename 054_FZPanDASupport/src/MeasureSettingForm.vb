Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' 計測設定ダイアログ。
''' </summary>
Public Class MeasureSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
