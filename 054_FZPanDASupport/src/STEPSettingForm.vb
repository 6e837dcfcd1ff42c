''' <summary>
''' STEP信号フィルタ設定。システムデータ("PanDA")の STEPSignalFilter(フィルタ時間 μs)。
''' 調整画面は IoFirmVer が 200 未満のときこのメニューを消す。OK のときだけ書く。
''' </summary>
Public Class STEPSettingForm

#Region "フォームのイベント処理"
    Private Sub STEPSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' Captions are set first; the stored filter time is then read, with a default of 0 when
        ' the key is missing.
        SetupMenuLabel()

        ' STEP信号フィルタの読込み
        numSTEPFilter.Measurement = SystemDataManager.Instance.GetInteger("STEPSignalFilter", 0)
    End Sub

    ''' <summary>
    ''' This handler is the only writer of STEPSignalFilter, so Cancel leaves the stored value as it
    ''' was. If Measurement holds a fraction, CInt rounds halves to even, so 2.5 is stored as 2.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' STEP信号フィルタの保存
        SystemDataManager.Instance.SetValue("STEPSignalFilter", CInt(numSTEPFilter.Measurement))

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 各ラベルのテキスト設定
    ''' </summary>
    Friend Sub SetupMenuLabel()
        ' Must come before the GetText calls so that they read this module's text data.
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Me.Text = GetText("STEPSettingTitle")
        lblSTEPFilter.Text = GetText("STEPSignalFilter")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
