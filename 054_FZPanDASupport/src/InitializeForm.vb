Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' システム初期化ダイアログ。
''' </summary>
Public Class InitializeForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
