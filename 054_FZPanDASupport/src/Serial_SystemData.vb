Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' RS-232C/422の通信設定(システムデータ "IoModule"、I/Oモジュールの選択 ioIdent1 と同じセクション)。
''' キー名はフィールド名。回線の設定なので SerialNormal/SerialPlcLink で共通。
''' </summary>
Public Class Serial_SystemData

#Region "定数定義"
    ''' <summary>
    ''' Holds the serial line settings as five plain fields. Load fills them from the IoModule
    ''' section of the system data through FZ_SharedClass.GetSystemDataInt, passing 38400, 8, 0, 1
    ''' and 0 as the defaults. Save writes each field back as its decimal string. Neither method
    ''' goes through SystemDataManager, so these keys are never held in its cache.
    ''' </summary>
    Private Const SECTION_IOMODULE As String = "IoModule"
#End Region

#Region "設定値"
    Public baudRate As Integer                  ' 通信速度[bps]
    Public dataLength As Integer                ' データ長[bit] 7/8
    Public parity As Integer                    ' パリティ 0=なし 1=奇数 2=偶数
    Public stopBits As Integer                  ' ストップビット 1/2
    Public flowControl As Integer               ' フロー制御 0=なし 1=ハードウェア
#End Region

    Public Sub Load()
        baudRate = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "baudRate", 38400)
        dataLength = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "dataLength", 8)
        parity = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "parity", 0)
        stopBits = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "stopBits", 1)
        flowControl = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "flowControl", 0)
    End Sub

    ''' <summary>
    ''' Every field is written, so Load must run first; a field that was never loaded goes out as 0.
    ''' </summary>
    Public Sub Save()
        SetSystemData(SECTION_IOMODULE, "baudRate", baudRate.ToString())
        SetSystemData(SECTION_IOMODULE, "dataLength", dataLength.ToString())
        SetSystemData(SECTION_IOMODULE, "parity", parity.ToString())
        SetSystemData(SECTION_IOMODULE, "stopBits", stopBits.ToString())
        SetSystemData(SECTION_IOMODULE, "flowControl", flowControl.ToString())
    End Sub

End Class
