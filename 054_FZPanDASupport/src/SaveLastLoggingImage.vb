Imports System.IO

''' <summary>
''' 最後にロギングした画像をUSBディスクのフォルダーにコピーする。
''' </summary>
Public Class SaveLastLoggingImage

    ''' <summary>
    ''' ロギング画像が無いときは何もしない。コピーに失敗したときは例外(呼出し側でメモリーエラーを表示)。
    ''' </summary>
    Public Shared Sub SaveImage()
        ' An empty path means there is no logged image, so the method returns without copying.
        Dim srcFile As String = FZ_FormBase.FZ_FormBase.GetImageLogFile()
        If srcFile = "" Then
            Return
        End If

        ' ファイル名だけを取り出す(コアのパスは "\" 区切り)
        Dim fileName As String = srcFile.Substring(srcFile.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
        ' The file name is the text after the last \ or /. For example, LOG\IMG0001.BMP gives
        ' IMG0001.BMP, which is appended directly to the USB folder path.
        Dim destFile As String = FZ_SharedClass.GetFolderPath(FZ_SharedClass.FOLDERNAME.USBDisk) & fileName

        ' Any non-zero result from CopyImageFile becomes an IOException that names the source
        ' file.
        If FZ_PanDAForm.FZ_PanDAForm.CopyImageFile(srcFile, destFile) <> 0 Then
            Throw New IOException("CopyImageFile failed: " & srcFile)
        End If
    End Sub

End Class
