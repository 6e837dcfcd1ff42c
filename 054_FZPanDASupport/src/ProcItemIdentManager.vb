Imports System.IO

''' <summary>
''' 処理項目1つ。ItemNo は登録順の通し番号で、アイコンの ImageList のインデックスでもある。
''' </summary>
Public Class ProcItemIdent
    ''' <summary>
    ''' Equals the item's position in the manager's list, so it indexes both GetItem and the images
    ''' returned by GetImageList.
    ''' </summary>
    Public ItemNo As Integer            ' 通し番号
    Public ItemKind As Integer          ' 処理項目の種類(ITEM_MEASURE ～ ITEM_DISPLAY)
    Public ItemTitle As String          ' 表示名
    Public ItemIdent As String          ' 処理項目ID(<ItemIdent>_UI.exe)

    Public Sub New(ByVal no As Integer, ByVal kind As Integer, ByVal title As String, ByVal ident As String)
        ItemNo = no
        ItemKind = kind
        ItemTitle = title
        ItemIdent = ident
    End Sub
End Class

''' <summary>
''' 処理項目の一覧とそのアイコン。GetItemList(種類, 表示名, ID) の結果を種類ごとに SetItemList で登録する。
''' </summary>
Public Class ProcItemIdentManager

    ''' <summary>
    ''' Items are only ever appended, so ItemNo values stay contiguous from 0 in registration order.
    ''' </summary>
    Private m_Items As New List(Of ProcItemIdent)

    ''' <summary>
    ''' 種類 kind の処理項目を登録する。titles と idents は同じ順。
    ''' </summary>
    Public Sub SetItemList(ByVal kind As Integer, ByVal titles As ArrayList, ByVal idents As ArrayList)
        ' Pairs are taken up to the length of the shorter list. For example, 3 titles and 2 idents
        ' register 2 items, and empty lists register none.
        For i As Integer = 0 To Math.Min(titles.Count, idents.Count) - 1
            ' The new number is the count before adding: with 5 items already registered (numbers
            ' 0 to 4), the next one gets 5.
            m_Items.Add(New ProcItemIdent(m_Items.Count, kind, CStr(titles(i)), CStr(idents(i))))
        Next
    End Sub

    ''' <summary>
    ''' 通し番号の処理項目。範囲外は Nothing。
    ''' </summary>
    Public Function GetItem(ByVal itemNo As Integer) As ProcItemIdent
        ' Both -1 and Count fall outside the range and return Nothing.
        If itemNo < 0 Or itemNo >= m_Items.Count Then
            Return Nothing
        End If
        Return m_Items(itemNo)
    End Function

    ''' <summary>
    ''' 種類 kind の処理項目(登録順)。
    ''' </summary>
    Public Function GetProcessItems(ByVal kind As Integer) As List(Of ProcItemIdent)
        ' Returns a new list, which is empty rather than Nothing when no item has this kind.
        Return m_Items.FindAll(Function(item As ProcItemIdent) item.ItemKind = kind)
    End Function

    ''' <summary>
    ''' 処理項目のアイコン(通し番号順)。アイコンは &lt;CoreRAパス&gt;ICON\&lt;処理項目ID&gt;.bmp、無ければ空の絵。
    ''' </summary>
    Public Function GetImageList(ByVal size As Size) As ImageList
        Dim list As New ImageList
        list.ColorDepth = ColorDepth.Depth32Bit
        list.ImageSize = size

        ' Paths are joined by plain concatenation, so the separators must come from the core path
        ' and from PATH_SYS_ICON.
        Dim folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath() & FZ_SharedClass.PATH_SYS_ICON
        For Each item As ProcItemIdent In m_Items
            Dim fileName As String = folder & item.ItemIdent & FZ_SharedClass.EXT_BMP
            If File.Exists(fileName) Then
                ' The scaled copy lets the bitmap loaded from the file be disposed at once, which
                ' releases the file.
                Using bmp As New Bitmap(fileName)
                    list.Images.Add(New Bitmap(bmp, size))
                End Using
            Else
                ' A blank bitmap keeps image index n aligned with ItemNo n when an icon file is
                ' missing.
                list.Images.Add(New Bitmap(size.Width, size.Height))
            End If
        Next
        Return list
    End Function

End Class
