Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' パラレルI/Oの設定(システムデータ "IoModule"、I/Oモジュールの選択 ioIdent0 と同じセクション)。
''' キー名はフィールド名。
''' </summary>
Public Class Parallel_SystemData

#Region "定数定義"
    ''' <summary>
    ''' All three keys live in this one section and use the field names as their key names.
    ''' </summary>
    Private Const SECTION_IOMODULE As String = "IoModule"
#End Region

#Region "設定値"
    Public handshake As Integer                 ' ハンドシェーク 0=しない 1=する
    Public gateOnDelay As Integer               ' GATE ON遅延[ms]
    Public outputTime As Integer                ' 出力時間[ms]
#End Region

    Public Sub Load()
        ' Defaults apply when a key is missing: handshake off (0), a GATE ON delay of 1 ms and an
        ' output time of 1000 ms.
        handshake = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "handshake", 0)
        gateOnDelay = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "gateOnDelay", 1)
        outputTime = FZ_SharedClass.GetSystemDataInt(SECTION_IOMODULE, "outputTime", 1000)
    End Sub

    Public Sub Save()
        ' Values are written as decimal strings, which Load reads back as integers; no range check
        ' is made on the way in or out.
        SetSystemData(SECTION_IOMODULE, "handshake", handshake.ToString())
        SetSystemData(SECTION_IOMODULE, "gateOnDelay", gateOnDelay.ToString())
        SetSystemData(SECTION_IOMODULE, "outputTime", outputTime.ToString())
    End Sub

End Class
