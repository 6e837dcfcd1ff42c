Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' Ethernetの通信設定(システムデータ "IoModule"、I/Oモジュールの選択 ioIdent2 と同じセクション)。
''' キー名はフィールド名。コントローラー自身のアドレスは UdpNormal/UdpPlcLink で共通。
''' </summary>
Public Class Ethernet_SystemData

#Region "定数定義"
    ''' <summary>
    ''' Every key of this class is read and written in this single section.
    ''' </summary>
    Private Const SECTION_IOMODULE As String = "IoModule"
#End Region

#Region "設定値"
    ''' <summary>
    ''' These fields are public and map one-to-one to keys of the same name.
    ''' </summary>
    Public ipAddress As String                  ' コントローラーのIPアドレス
    Public subnetMask As String                 ' サブネットマスク
    Public defaultGateway As String             ' デフォルトゲートウェイ
    Public destinationAddress As String         ' データ出力先のIPアドレス(UdpNormal)
    Public inputPort As Integer                 ' 入力ポートNo(UdpNormal)
    Public outputPort As Integer                ' 出力ポートNo(UdpNormal)
    Public plcAddress As String                 ' PLCのIPアドレス(UdpPlcLink)
    Public plcPort As Integer                   ' PLCのポートNo(UdpPlcLink)
#End Region

    ''' <summary>
    ''' Strings are read through GetString and ports through GetSystemDataInt, so a missing key
    ''' gives an empty string or 9600.
    ''' </summary>
    Public Sub Load()
        ipAddress = GetString("ipAddress")
        subnetMask = GetString("subnetMask")
        defaultGateway = GetString("defaultGateway")
        destinationAddress = GetString("destinationAddress")
        ' Both UDP ports default to 9600 when their key is missing or cannot be read.
        inputPort = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "inputPort", 9600)
        outputPort = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "outputPort", 9600)
        plcAddress = GetString("plcAddress")
        ' The PLC port uses the same 9600 default.
        plcPort = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "plcPort", 9600)
    End Sub

    ''' <summary>
    ''' Writes all eight fields unconditionally, so callers Load first to keep the values they do
    ''' not edit.
    ''' </summary>
    Public Sub Save()
        SetSystemData(SECTION_IOMODULE, "ipAddress", ipAddress)
        SetSystemData(SECTION_IOMODULE, "subnetMask", subnetMask)
        SetSystemData(SECTION_IOMODULE, "defaultGateway", defaultGateway)
        SetSystemData(SECTION_IOMODULE, "destinationAddress", destinationAddress)
        ' Integers are stored as their decimal text.
        SetSystemData(SECTION_IOMODULE, "inputPort", inputPort.ToString())
        SetSystemData(SECTION_IOMODULE, "outputPort", outputPort.ToString())
        SetSystemData(SECTION_IOMODULE, "plcAddress", plcAddress)
        SetSystemData(SECTION_IOMODULE, "plcPort", plcPort.ToString())
    End Sub

    ''' <summary>
    ''' Any nonzero return from GetSystemData counts as failure, and the value is forced to an empty
    ''' string.
    ''' </summary>
    Private Function GetString(ByVal key As String) As String
        Dim value As String = ""
        If GetSystemData(SECTION_IOMODULE, key, value) <> 0 Then
            value = ""
        End If
        Return value
    End Function

End Class
