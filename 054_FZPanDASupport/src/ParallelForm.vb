Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' パラレルI/Oの設定ダイアログ。
''' </summary>
Public Class ParallelForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
