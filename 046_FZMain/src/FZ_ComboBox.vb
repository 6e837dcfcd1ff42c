''' <summary>
''' メイン画面(調整画面・運用画面)のコンボボックス
''' </summary>
Public Class FZ_ComboBox
    Inherits System.Windows.Forms.ComboBox
End Class
