Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' RS-232C/422の通信設定ダイアログ。
''' </summary>
Public Class SerialForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
