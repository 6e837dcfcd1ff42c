''' <summary>
''' 設定データの保存と読込。戻り値はコアの結果(0=成功)。
''' </summary>
Public Class SaveLoad

    ''' <summary>
    ''' 全データをコントローラーに保存する(AllDataのセーブ)。
    ''' </summary>
    Public Shared Function SaveSettingToFlash() As Integer
        ' Results are returned unchanged and nothing is caught here, so exceptions from
        ' FZ_PanDAForm reach the caller.
        Return FZ_PanDAForm.FZ_PanDAForm.SaveData()
    End Function

    ''' <summary>
    ''' バックアップデータ(全設定)をファイルに保存する。
    ''' </summary>
    Public Shared Function SaveBackupDataFile(ByVal fileName As String) As Integer
        ' fileName is passed through as given, with no check on the path.
        Return FZ_PanDAForm.FZ_PanDAForm.SaveBackupData(fileName)
    End Function

    ''' <summary>
    ''' バックアップデータ(全設定)をファイルから読み込む。
    ''' </summary>
    Public Shared Function LoadBackupDataFile(ByVal fileName As String) As Integer
        Return FZ_PanDAForm.FZ_PanDAForm.LoadBackupData(fileName)
    End Function

    ''' <summary>
    ''' システムデータをファイルに保存する。
    ''' </summary>
    Public Shared Function SaveSystemDataFile(ByVal fileName As String) As Integer
        Return FZ_PanDAForm.FZ_PanDAForm.SaveSystemData(fileName)
    End Function

    ''' <summary>
    ''' システムデータをファイルから読み込む。読んだ値を見るよう共通メモリーのキャッシュを捨てる。
    ''' </summary>
    Public Shared Function LoadSystemDataFile(ByVal fileName As String) As Integer
        ' Clear runs after the load, whatever its result, so later reads fetch the values again
        ' instead of using the cache.
        Dim result As Integer = FZ_PanDAForm.FZ_PanDAForm.LoadSystemData(fileName)
        SystemDataManager.Instance.Clear()
        Return result
    End Function

End Class
