Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' 運用画面の切替ダイアログ(Startup_SystemData.OperationScreen)。
''' </summary>
Public Class OperationSwitchForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
