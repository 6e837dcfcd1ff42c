Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' ファイル保存ダイアログ。
''' </summary>
Public Class FileSaveForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    Public Property SaveFolder As String = ""
    Public Property ReadFolder As String = ""

End Class
