Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' ファイル読込ダイアログ。
''' </summary>
Public Class FileLoadForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    Public Property FilePath As String = ""
    Public Property Kind As FZ_SharedClass.FILE_EXT = FZ_SharedClass.FILE_EXT.All

End Class
