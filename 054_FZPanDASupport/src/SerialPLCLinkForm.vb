''' <summary>
''' RS-232C/422(PLCリンク)の通信設定ダイアログ(I/Oモジュール SerialPlcLink)。回線の設定は
''' SerialForm と同じ Serial_SystemData なので、SerialForm に見出しだけを変えて使う。
''' </summary>
Public Class SerialPLCLinkForm
    Inherits SerialForm

#Region "フォームのイベント処理"
    Private Sub SerialPLCLinkForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SerialForm_Load のあとに呼ばれる
        Me.Text = GetText("SerialPLCLinkTitle")
    End Sub
#End Region

End Class
