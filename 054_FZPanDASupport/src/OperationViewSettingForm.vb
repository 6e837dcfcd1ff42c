Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' 運用画面の表示設定ダイアログ。
''' </summary>
Public Class OperationViewSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
