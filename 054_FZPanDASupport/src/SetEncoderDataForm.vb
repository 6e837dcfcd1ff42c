Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' エンコーダトリガ設定ダイアログ。
''' </summary>
Public Class SetEncoderDataForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
