Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' ショートカットの設定ダイアログ。
''' </summary>
Public Class ShortCutSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
