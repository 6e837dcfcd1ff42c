''' <summary>
''' 計測設定。計測結果の出力(SetMeasureOut)を切り替える。OK のときだけコアに書き、
''' 呼出し元(調整画面)は OK のあと GetMeasureOut で出力信号の表示を読み直す。
''' </summary>
Public Class MeasureSettingForm

#Region "フォームのイベント処理"
    Private Sub MeasureSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' Labels are set first; then the current output setting is read from the core.
        SetupMenuLabel()

        ' 計測出力の読込み 1=出力する
        chkMeasureOut.Checked = (GetMeasureOut() = 1)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 計測出力の保存
        If chkMeasureOut.Checked Then
            ' Only a core value of 1 shows as checked. Any other value shows unchecked, and OK
            ' then writes 0.
            SetMeasureOut(1)
        Else
            SetMeasureOut(0)
        End If

        ' OK tells the caller to read GetMeasureOut again.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing goes to the core on Cancel.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 各ラベルのテキスト設定
    ''' </summary>
    Friend Sub SetupMenuLabel()
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Me.Text = GetText("MeasureSettingTitle")
        chkMeasureOut.Text = GetText("MeasureSettingOutput")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
