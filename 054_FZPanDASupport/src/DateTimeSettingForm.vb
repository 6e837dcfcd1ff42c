Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' 日付・時刻の設定ダイアログ。
''' </summary>
Public Class DateTimeSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
