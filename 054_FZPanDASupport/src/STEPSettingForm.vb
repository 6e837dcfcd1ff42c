Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' STEP信号フィルタ設定ダイアログ。
''' </summary>
Public Class STEPSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
