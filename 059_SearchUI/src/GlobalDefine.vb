''' <summary>
''' 他バージョンの共通定義 (FZ_IntTypeLib, ImageSysCtrl) のうち、この処理部が使うもの
''' </summary>
Module GlobalDefine

    '--- ｸﾞﾛｰﾊﾞﾙ変数 (NormalForm_Load で初期化) ---
    Public g_gazouDir As String = ""
    Public g_ImageFilePath As String = ""
    Public g_UserFilePath As String = ""
    Public g_PrjFileName As String = ""

    ''' <summary>
    ''' カメラ画像フォーマット (GetImageFormat の戻り値; 2 がカラー)
    ''' </summary>
    Public Enum CAM_FORMAT As Integer
        CFMT_RGB_COLOR = 2
    End Enum

End Module
