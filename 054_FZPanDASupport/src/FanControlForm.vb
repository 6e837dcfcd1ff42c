Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' ファン制御の設定ダイアログ(Fan_SystemData)。
''' </summary>
Public Class FanControlForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
