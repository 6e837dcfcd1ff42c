''' <summary>
''' 起動時の設定(システムデータ "PanDA")。キー名はフィールド名。
''' Load は値が無い項目に既定値を入れるので、Load→1項目変更→Save で他の項目は変わらない。
''' </summary>
Public Class Startup_SystemData

#Region "設定値"
    ''' <summary>
    ''' Copies nine startup settings between public fields and SystemDataManager. Load takes each
    ''' value from the cache, which fetches it from the core on first use, and substitutes a default
    ''' when the value is missing or cannot be parsed. Save writes all nine back through SetValue,
    ''' so cache and core change together. Since Save writes every field, Load must run before it.
    ''' </summary>
    Public StartupSceneCheck As Integer         ' 起動シーンを選ぶ 0=しない 1=する
    Public InitialSceneNo As Integer            ' 起動シーンNo
    Public InitialSceneGroupNo As Integer       ' 起動シーングループNo
    Public ConfigScreenSetting As String        ' 起動画面 "0"=調整画面 "1"=運用画面
    Public MeasureManagerState As Integer       ' 計測管理バー 0=close 1=open
    Public operationPriority As Integer         ' 動作優先 0=計測結果 1=メニュー操作
    Public measureInitPriority As Integer       ' 計測初期化優先 0=トリガ 1=描画
    Public execMeasureOut As Integer            ' 計測出力 0=調整画面 1=運用画面
    Public OperationScreen As Integer           ' 運用画面 0=通常 1=シンプル
#End Region

    Public Sub Load()
        Dim mgr As SystemDataManager = SystemDataManager.Instance

        StartupSceneCheck = mgr.GetInteger("StartupSceneCheck", 0)
        InitialSceneNo = mgr.GetInteger("InitialSceneNo", 0)
        InitialSceneGroupNo = mgr.GetInteger("InitialSceneGroupNo", 0)
        ' This is the one string setting: GetString returns "0" for an empty stored value as well
        ' as for a missing one.
        ConfigScreenSetting = mgr.GetString("ConfigScreenSetting", "0")
        ' This is the only default other than 0 or "0", so a new system starts with the bar open.
        MeasureManagerState = mgr.GetInteger("MeasureManagerState", 1)
        operationPriority = mgr.GetInteger("operationPriority", 0)
        measureInitPriority = mgr.GetInteger("measureInitPriority", 0)
        execMeasureOut = mgr.GetInteger("execMeasureOut", 0)
        OperationScreen = mgr.GetInteger("OperationScreen", 0)
    End Sub

    Public Sub Save()
        Dim mgr As SystemDataManager = SystemDataManager.Instance

        mgr.SetValue("StartupSceneCheck", StartupSceneCheck)
        mgr.SetValue("InitialSceneNo", InitialSceneNo)
        mgr.SetValue("InitialSceneGroupNo", InitialSceneGroupNo)
        mgr.SetValue("ConfigScreenSetting", ConfigScreenSetting)
        mgr.SetValue("MeasureManagerState", MeasureManagerState)
        mgr.SetValue("operationPriority", operationPriority)
        mgr.SetValue("measureInitPriority", measureInitPriority)
        mgr.SetValue("execMeasureOut", execMeasureOut)
        mgr.SetValue("OperationScreen", OperationScreen)
    End Sub

End Class
