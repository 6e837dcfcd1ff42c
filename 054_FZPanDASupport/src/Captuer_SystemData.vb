''' <summary>
''' 画面キャプチャの保存先(システムデータ "PanDA")。既定はUSBディスクのフォルダー。
''' </summary>
Public Class Captuer_SystemData

#Region "設定値"
    Public captureDirectory As String           ' キャプチャ保存先フォルダー
#End Region

    Public Sub Load()
        ' Reads the key captureDirectory; when it is absent, the USB disk folder path is the
        ' default.
        captureDirectory = SystemDataManager.Instance.GetString("captureDirectory", FZ_SharedClass.GetFolderPath(FZ_SharedClass.FOLDERNAME.USBDisk))
    End Sub

    Public Sub Save()
        ' Writes the field back as it is, under the same key.
        SystemDataManager.Instance.SetValue("captureDirectory", captureDirectory)
    End Sub

End Class
