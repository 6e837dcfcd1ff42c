Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' Ethernet(UDP)の通信設定ダイアログ。
''' </summary>
Public Class EthernetForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
