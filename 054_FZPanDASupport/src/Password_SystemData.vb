''' <summary>
''' パスワード設定(システムデータ "PanDA")。passwordBit は FZ_SharedClass.PASSWORD_BIT の組合せ。
''' </summary>
Public Class Password_SystemData

#Region "設定値"
    Public passwordUsed As Boolean              ' パスワード機能を使う
    Public passwordBit As Integer               ' 保護する機能(PASSWORD_BIT の OR)
    Public passwordString As String             ' パスワード
#End Region

    Public Sub Load()
        ' All reads and writes go through the shared SystemDataManager instance.
        Dim mgr As SystemDataManager = SystemDataManager.Instance

        ' Missing keys default to a disabled feature with no protected functions.
        passwordUsed = mgr.GetBoolean("passwordUsed", False)
        passwordBit = mgr.GetInteger("passwordBit", 0)
        ' Unlike the two reads above, this read passes no default value.
        passwordString = mgr.FZ_Main("passwordString")
    End Sub

    Public Sub Save()
        Dim mgr As SystemDataManager = SystemDataManager.Instance

        ' The key names match those read in Load, so saved values round-trip.
        mgr.SetValue("passwordUsed", passwordUsed)
        mgr.SetValue("passwordBit", passwordBit)
        mgr.SetValue("passwordString", passwordString)
    End Sub

End Class
