Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' RS-232C/422(PLCリンク)の通信設定ダイアログ。
''' </summary>
Public Class SerialPLCLinkForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
