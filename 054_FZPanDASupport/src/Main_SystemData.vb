''' <summary>
''' 画面の操作パネルの配置(システムデータ "PanDA")。キー名はプロパティ名。
''' 呼出し側が PanelControlOpened() = x の形で書くので、フィールドでなくプロパティにする。
''' </summary>
Public Class Main_SystemData

#Region "設定値"
    ''' <summary>
    ''' Each key string in Load and Save must match its property name. Renaming one without the
    ''' other splits the stored value from the setting.
    ''' </summary>
    Public Property PanelControlOpened As Boolean        ' 操作パネル全体の開閉
    ''' <summary>
    ''' Each panel has Enabled, Opened and Size, in that order, and Load and Save keep the same
    ''' order.
    ''' </summary>
    Public Property PanelEnabled_TestSetting As Boolean   ' テスト設定パネル 有効
    Public Property PanelOpened_TestSetting As Boolean    ' テスト設定パネル 開閉
    ''' <summary>
    ''' Height in pixels; the default is 100.
    ''' </summary>
    Public Property PanelSize_TestSetting As Integer      ' テスト設定パネル 高さ
    Public Property PanelEnabled_Preview As Boolean   ' プレビューパネル 有効
    Public Property PanelOpened_Preview As Boolean    ' プレビューパネル 開閉
    Public Property PanelSize_Preview As Integer      ' プレビューパネル 高さ
    Public Property PanelEnabled_Flow As Boolean   ' フローパネル 有効
    Public Property PanelOpened_Flow As Boolean    ' フローパネル 開閉
    Public Property PanelSize_Flow As Integer      ' フローパネル 高さ
    Public Property PanelEnabled_Detail As Boolean   ' 詳細結果パネル 有効
    Public Property PanelOpened_Detail As Boolean    ' 詳細結果パネル 開閉
    Public Property PanelSize_Detail As Integer      ' 詳細結果パネル 高さ
    Public Property PanelEnabled_WindowNavi As Boolean   ' ウィンドウナビパネル 有効
    Public Property PanelOpened_WindowNavi As Boolean    ' ウィンドウナビパネル 開閉
    Public Property PanelSize_WindowNavi As Integer      ' ウィンドウナビパネル 高さ
    Public Property PanelEnabled_Adjustment As Boolean   ' 調整パネル 有効
    Public Property PanelOpened_Adjustment As Boolean    ' 調整パネル 開閉
    Public Property PanelSize_Adjustment As Integer      ' 調整パネル 高さ
    Public Property FlowItemSize As Boolean              ' フロー表示 True=通常 False=小
#End Region

    ''' <summary>
    ''' 値の無い項目は既定値(有効、開、高さ100)。
    ''' </summary>
    Public Sub Load()
        ' Settings come from the shared SystemDataManager instance, so every Load reads the stored
        ' values again.
        Dim mgr As SystemDataManager = SystemDataManager.Instance

        ' The whole control area starts open when the key is missing.
        PanelControlOpened = mgr.GetBoolean("PanelControlOpened", True)
        PanelEnabled_TestSetting = mgr.GetBoolean("PanelEnabled_TestSetting", True)
        PanelOpened_TestSetting = mgr.GetBoolean("PanelOpened_TestSetting", True)
        PanelSize_TestSetting = mgr.GetInteger("PanelSize_TestSetting", 100)
        PanelEnabled_Preview = mgr.GetBoolean("PanelEnabled_Preview", True)
        PanelOpened_Preview = mgr.GetBoolean("PanelOpened_Preview", True)
        PanelSize_Preview = mgr.GetInteger("PanelSize_Preview", 100)
        PanelEnabled_Flow = mgr.GetBoolean("PanelEnabled_Flow", True)
        PanelOpened_Flow = mgr.GetBoolean("PanelOpened_Flow", True)
        PanelSize_Flow = mgr.GetInteger("PanelSize_Flow", 100)
        PanelEnabled_Detail = mgr.GetBoolean("PanelEnabled_Detail", True)
        PanelOpened_Detail = mgr.GetBoolean("PanelOpened_Detail", True)
        PanelSize_Detail = mgr.GetInteger("PanelSize_Detail", 100)
        PanelEnabled_WindowNavi = mgr.GetBoolean("PanelEnabled_WindowNavi", True)
        PanelOpened_WindowNavi = mgr.GetBoolean("PanelOpened_WindowNavi", True)
        PanelSize_WindowNavi = mgr.GetInteger("PanelSize_WindowNavi", 100)
        PanelEnabled_Adjustment = mgr.GetBoolean("PanelEnabled_Adjustment", True)
        PanelOpened_Adjustment = mgr.GetBoolean("PanelOpened_Adjustment", True)
        PanelSize_Adjustment = mgr.GetInteger("PanelSize_Adjustment", 100)
        ' A missing key gives True, so the flow starts at normal size.
        FlowItemSize = mgr.GetBoolean("FlowItemSize", True)
    End Sub

    Public Sub Save()
        ' Writes all 20 keys on every call, with no check for changes.
        Dim mgr As SystemDataManager = SystemDataManager.Instance

        ' A new setting needs a property plus one line here and one in Load, or it is lost or
        ' never read.
        mgr.SetValue("PanelControlOpened", PanelControlOpened)
        mgr.SetValue("PanelEnabled_TestSetting", PanelEnabled_TestSetting)
        mgr.SetValue("PanelOpened_TestSetting", PanelOpened_TestSetting)
        mgr.SetValue("PanelSize_TestSetting", PanelSize_TestSetting)
        mgr.SetValue("PanelEnabled_Preview", PanelEnabled_Preview)
        mgr.SetValue("PanelOpened_Preview", PanelOpened_Preview)
        mgr.SetValue("PanelSize_Preview", PanelSize_Preview)
        mgr.SetValue("PanelEnabled_Flow", PanelEnabled_Flow)
        mgr.SetValue("PanelOpened_Flow", PanelOpened_Flow)
        mgr.SetValue("PanelSize_Flow", PanelSize_Flow)
        mgr.SetValue("PanelEnabled_Detail", PanelEnabled_Detail)
        mgr.SetValue("PanelOpened_Detail", PanelOpened_Detail)
        mgr.SetValue("PanelSize_Detail", PanelSize_Detail)
        mgr.SetValue("PanelEnabled_WindowNavi", PanelEnabled_WindowNavi)
        mgr.SetValue("PanelOpened_WindowNavi", PanelOpened_WindowNavi)
        mgr.SetValue("PanelSize_WindowNavi", PanelSize_WindowNavi)
        mgr.SetValue("PanelEnabled_Adjustment", PanelEnabled_Adjustment)
        mgr.SetValue("PanelOpened_Adjustment", PanelOpened_Adjustment)
        mgr.SetValue("PanelSize_Adjustment", PanelSize_Adjustment)
        mgr.SetValue("FlowItemSize", FlowItemSize)
    End Sub

End Class
