''' <summary>
''' システムファンの制御設定(システムデータ "PanDA")。
''' </summary>
Public Class Fan_SystemData

#Region "設定値"
    Public FanControl As Integer                ' ファン制御
#End Region

    Public Sub Load()
        ' A missing key reads as 0, which selects automatic.
        FanControl = SystemDataManager.Instance.GetInteger("FanControl", 0)
    End Sub

    Public Sub Save()
        ' Stores the integer under the same key Load reads.
        SystemDataManager.Instance.SetValue("FanControl", FanControl)
    End Sub

End Class
