Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' Ethernet(PLCリンク)の通信設定ダイアログ。
''' </summary>
Public Class EtherPLCLinkForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
