Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' PanDA側の設定値(コアのシステムデータ、セクション"PanDA")を保持する共通メモリー。
''' FZ_Main(key) は一度読んだ値をキャッシュし、Clear でキャッシュを捨てて次の読込でコアから読み直す。
''' </summary>
Public Class SystemDataManager

#Region "定数定義"
    ''' <summary>
    ''' PanDA側の設定値はすべてこのセクションに置く。
    ''' </summary>
    Friend Const SECTION_PANDA As String = "PanDA"
#End Region

#Region "メンバー変数定義"
    ''' <summary>
    ''' Single shared cache of PanDA-section values, reached through Instance. The typed readers
    ''' GetInteger, GetBoolean and GetString all parse what FZ_Main returns. SetValue writes one key
    ''' to cache and core at once, while Save writes every cached key. Every access to m_Data, reads
    ''' included, runs under a lock on m_Data itself.
    ''' </summary>
    Private Shared ReadOnly m_Instance As New SystemDataManager
    ''' <summary>
    ''' Keys compare case-insensitively; an entry keeps the spelling it was first added with, and
    ''' Save writes that spelling.
    ''' </summary>
    Private ReadOnly m_Data As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
#End Region

#Region "プロパティー"
    Public Shared ReadOnly Property Instance() As SystemDataManager
        Get
            Return m_Instance
        End Get
    End Property

    ''' <summary>
    ''' キャッシュに無いキーはコアのシステムデータから読む。コアにも無ければ "" を返す(Nothing は返さない)。
    ''' 書込みはキャッシュのみ。コアへは Save で書く。
    ''' </summary>
    Public Property FZ_Main(ByVal key As String) As String
        Get
            SyncLock m_Data
                If Not m_Data.ContainsKey(key) Then
                    Dim value As String = ""
                    ' A nonzero return counts as failure, and the value is forced to "" whatever
                    ' the call left in it. The miss is cached anyway, so the core is not asked
                    ' again until Clear.
                    If GetSystemData(SECTION_PANDA, key, value) <> 0 Then
                        value = ""
                    End If
                    m_Data(key) = value
                End If
                Return m_Data(key)
            End SyncLock
        End Get
        Set(ByVal value As String)
            SyncLock m_Data
                m_Data(key) = value
            End SyncLock
        End Set
    End Property
#End Region

#Region "メソッド"
    ''' <summary>
    ''' 共通メモリーの初期化：ControlProperty の既定値をコアに登録する。
    ''' </summary>
    Public Sub SetDefaultPanDASetting()
        Dim prop As New ControlProperty
        prop.SetDefaultPanDASetting()
    End Sub

    ''' <summary>
    ''' 既定値の登録。コアにまだ値が無いときだけ書かれる(AddSystemData)。
    ''' </summary>
    Public Sub SetDefaultPanDASetting(ByVal key As String, ByVal value As String)
        AddSystemData(SECTION_PANDA, key, value)
    End Sub

    ''' <summary>
    ''' キャッシュを捨てる。次の読込はコアから。
    ''' </summary>
    Public Sub Clear()
        SyncLock m_Data
            m_Data.Clear()
        End SyncLock
    End Sub

    ''' <summary>
    ''' キャッシュにあるすべてのキーをコアから読み直す。コアに無いキーは今の値(既定値)のまま。
    ''' </summary>
    Public Sub Load()
        SyncLock m_Data
            ' Loops over a snapshot of the keys, so the collection being enumerated is not the
            ' dictionary being modified.
            For Each key As String In New List(Of String)(m_Data.Keys)
                Dim value As String = ""
                ' Only a zero return replaces the cached value, whereas a failed read in FZ_Main
                ' stores "".
                If GetSystemData(SECTION_PANDA, key, value) = 0 Then
                    m_Data(key) = value
                End If
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' キャッシュにあるすべてのキーをコアに書く。
    ''' </summary>
    Public Sub Save()
        SyncLock m_Data
            ' Keys that were only read are written back too, unchanged.
            For Each pair As KeyValuePair(Of String, String) In m_Data
                SetSystemData(SECTION_PANDA, pair.Key, pair.Value)
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' *_SystemData 用：数値の読込。値が無いか数値でなければ def。
    ''' </summary>
    Friend Function GetInteger(ByVal key As String, ByVal def As Integer) As Integer
        Dim value As Integer
        ' TryParse rejects "" and text such as "1.5", so both return def, while "38" returns 38.
        If Integer.TryParse(FZ_Main(key), value) Then
            Return value
        End If
        Return def
    End Function

    ''' <summary>
    ''' *_SystemData 用：真偽値の読込("True"/"False")。それ以外は def。
    ''' </summary>
    Friend Function GetBoolean(ByVal key As String, ByVal def As Boolean) As Boolean
        Dim value As Boolean
        ' Matching is case-insensitive, so "true" parses too, while "1" or "" returns def.
        If Boolean.TryParse(FZ_Main(key), value) Then
            Return value
        End If
        Return def
    End Function

    ''' <summary>
    ''' *_SystemData 用：文字列の読込。値が無ければ def。
    ''' </summary>
    Friend Function GetString(ByVal key As String, ByVal def As String) As String
        Dim value As String = FZ_Main(key)
        ' An empty stored value cannot be told apart from a missing one, so both return def.
        If value = "" Then
            Return def
        End If
        Return value
    End Function

    ''' <summary>
    ''' *_SystemData 用：1項目をキャッシュとコアの両方に書く。
    ''' </summary>
    Friend Sub SetValue(ByVal key As String, ByVal value As Object)
        ' The cache is set before the core write, and the stored text is value.ToString(); for
        ' example, SetValue("EncoderPitch", 5) stores "5".
        FZ_Main(key) = value.ToString()
        SetSystemData(SECTION_PANDA, key, value.ToString())
    End Sub
#End Region

End Class
