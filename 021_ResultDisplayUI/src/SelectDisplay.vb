''' <summary>
''' Dialog for choosing a display kind for the owning NormalForm. The constructor keeps the form,
''' gives the eleven list entries and the buttons their text from its localized strings, and on load
''' the first entry is focused and selected. OK puts the focused entry's text into
''' parentForm.displayType and closes with OK, and Cancel closes with Cancel, so callers read
''' displayType only after an OK result.
''' </summary>
Public Class SelectDisplay

    Public Sub New(ByRef form As NormalForm)
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        parentForm = form

        ' Entries are labelled by index 0 to 10, so this order must match the order of the items
        ' in the designer's list.
        listType.Items(0).Text = parentForm.GetText("RectangleDisp")
        listType.Items(1).Text = parentForm.GetText("LineDisp")
        listType.Items(2).Text = parentForm.GetText("CircumDisp")
        listType.Items(3).Text = parentForm.GetText("EllipseDisp")
        listType.Items(4).Text = parentForm.GetText("ArcDisp")
        listType.Items(5).Text = parentForm.GetText("CursorDisp")
        listType.Items(6).Text = parentForm.GetText("OpTextDisp")
        listType.Items(7).Text = parentForm.GetText("MessureDisp")
        listType.Items(8).Text = parentForm.GetText("ProcItemDisp")
        listType.Items(9).Text = parentForm.GetText("TextDisp")
        listType.Items(10).Text = parentForm.GetText("TimeDisp")
        Me.Text = parentForm.GetText("DispSelect")
        btnOK.Text = parentForm.GetText("OK")
        btnCancel.Text = parentForm.GetText("Cancel")
    End Sub

#Region " 変数定義 "
    Private parentForm As NormalForm
#End Region

#Region " イベント処理 "
    Private Sub SelectDisplay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.listType.Focus()
        Me.listType.Items(0).Focused = True
        Me.listType.Items(0).Selected = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            If (Me.listType.Focused) Then
                If (Me.listType.FocusedItem.Index >= 0) Then
                    ' The stored value is the localized caption, not the index, so what it holds
                    ' depends on the current language text.
                    parentForm.displayType = Me.listType.FocusedItem.Text
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                Else
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                End If
            End If
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
