''' <summary>
''' Dialog that shows sixteen computed result values and lets the user edit a lower and upper limit
''' for each, all read from and written back to UnitDataN by index 0 to 15. Load fills the labels
''' and limit boxes, and OK copies the edited limits back. Cancel closes without writing anything,
''' so UnitDataN keeps its previous limits. Switching tabs moves the OK and Cancel buttons onto the
''' newly selected page.
''' </summary>
Public Class NonstopForm

    ''' <summary>
    ''' Sixteen-element lookups over the designer controls, built in Load so that index i matches
    ''' the "resultData", "lowerCalc" and "upperCalc" key suffix i. Both handlers that loop over
    ''' these arrays need Load to have run first.
    ''' </summary>
    Private lblValues() As Label
    Private limValues() As FZ_CustomControl.LimitBox

    Private Sub NonstopForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.btnOK.Text = GetText("OK")
        Me.btnCancel.Text = GetText("Cancel")

        Me.tabMenu1.Text = GetText("JudgeCond")

        lblTitle0.Text = GetText("ExpresTitle") & "0:"
        lblTitle1.Text = GetText("ExpresTitle") & "1:"
        lblTitle2.Text = GetText("ExpresTitle") & "2:"
        lblTitle3.Text = GetText("ExpresTitle") & "3:"
        lblTitle4.Text = GetText("ExpresTitle") & "4:"
        lblTitle5.Text = GetText("ExpresTitle") & "5:"
        lblTitle6.Text = GetText("ExpresTitle") & "6:"
        lblTitle7.Text = GetText("ExpresTitle") & "7:"
        lblTitle8.Text = GetText("ExpresTitle") & "8:"
        lblTitle9.Text = GetText("ExpresTitle") & "9:"
        lblTitle10.Text = GetText("ExpresTitle") & "10:"
        lblTitle11.Text = GetText("ExpresTitle") & "11:"
        lblTitle12.Text = GetText("ExpresTitle") & "12:"
        lblTitle13.Text = GetText("ExpresTitle") & "13:"
        lblTitle14.Text = GetText("ExpresTitle") & "14:"
        lblTitle15.Text = GetText("ExpresTitle") & "15:"

        Me.tsbNonstop.TabControl = Me.tcNonstop

        lblValues = New Label() {lblValue0, lblValue1, lblValue2, lblValue3, lblValue4, lblValue5, lblValue6, lblValue7, lblValue8, lblValue9, _
            lblValue10, lblValue11, lblValue12, lblValue13, lblValue14, lblValue15}

        limValues = New FZ_CustomControl.LimitBox() {limValue0, limValue1, limValue2, limValue3, limValue4, limValue5, limValue6, limValue7, limValue8, limValue9, _
            limValue10, limValue11, limValue12, limValue13, limValue14, limValue15}

        For i As Integer = 0 To 15
            ' Results are read-only text with four decimals, for example 1.23456 shows as
            ' "1.2346".
            lblValues(i).Text = UnitDataN("resultData" & i).ToString("f4")
            limValues(i).LowValue = UnitDataN("lowerCalc" & i)
            limValues(i).UppValue = UnitDataN("upperCalc" & i)
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK

        ' Only the limits are written back; the displayed result values are never changed by this
        ' form.
        For i As Integer = 0 To 15
            UnitDataN("lowerCalc" & i) = limValues(i).LowValue
            UnitDataN("upperCalc" & i) = limValues(i).UppValue
        Next

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel   'このFormを親Tab標準入力ウィンドウに設定すれば不要

        Me.Close()
    End Sub

    Private Sub tcNonstop_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNonstop.SelectedIndexChanged
        'ﾀﾌﾞ上の配置処理
        Dim SelPageNo As Integer
        SelPageNo = Me.tcNonstop.SelectedIndex
        ' SelectedIndex is -1 when no page is selected, so the buttons are moved only for a real
        ' page.
        If SelPageNo >= 0 Then
            ' Adding a control to another container removes it from its old parent, so the buttons
            ' leave the previous page.
            Me.tcNonstop.TabPages(SelPageNo).Controls.Add(btnOK)
            Me.tcNonstop.TabPages(SelPageNo).Controls.Add(btnCancel)
        End If
    End Sub

    Private Sub lblTitle0_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle0.ParentChanged

    End Sub
End Class
