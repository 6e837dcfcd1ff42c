''' <summary>
''' 言語設定(システムデータ "PanDA")。StartupLanguageSet=0 は初回起動の言語設定がまだ済んでいないこと。
''' </summary>
Public Class Language_SystemData

#Region "設定値"
    Public StartupLanguageSet As Integer        ' 初回言語設定 0=未 1=済
    Public Language As Integer                  ' 言語(言語リストのインデックス)
#End Region

    ''' <summary>
    ''' Missing keys read as 0, so a fresh system counts as first run and uses language index 0.
    ''' </summary>
    Public Sub Load()
        Dim mgr As SystemDataManager = SystemDataManager.Instance

        StartupLanguageSet = mgr.GetInteger("StartupLanguageSet", 0)
        Language = mgr.GetInteger("Language", 0)
    End Sub

    ''' <summary>
    ''' Writes both keys every time, whether or not they changed.
    ''' </summary>
    Public Sub Save()
        Dim mgr As SystemDataManager = SystemDataManager.Instance

        mgr.SetValue("StartupLanguageSet", StartupLanguageSet)
        mgr.SetValue("Language", Language)
    End Sub

End Class
