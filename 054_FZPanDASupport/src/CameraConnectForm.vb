Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' カメラ接続ダイアログ。
''' </summary>
Public Class CameraConnectForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
