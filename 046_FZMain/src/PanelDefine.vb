Namespace Global.FZ_CustomControl

    ''' <summary>
    ''' 調整画面・運用画面の操作パネル定数(FZ_MainForm の m_pnl*(PNL_NUM) 配列に対応)
    ''' </summary>
    Public Module PanelDefine
        'パネル種類の数
        Public Const MAX_UNIT_TYPE As Integer = 5
        'パネルのタイトル部分の高さ(縮小時のパネルの高さ)
        Public Const PNL_TITLE_HEIGHT As Integer = 20

        'パネル番号
        Public Enum PNL_CTRL
            ''' <summary>
            ''' DEF1 to DEF5 take the values 0 to 4, one for each of the MAX_UNIT_TYPE panel types,
            ''' so the enum count matches that constant.
            ''' </summary>
            DEF1 = 0
            DEF2 = 1
            DEF3 = 2
            DEF4 = 3
            DEF5 = 4
        End Enum
    End Module

End Namespace
