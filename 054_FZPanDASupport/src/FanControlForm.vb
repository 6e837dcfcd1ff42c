''' <summary>
''' ファン制御の設定ダイアログ。Fan_SystemData.FanControl(0=自動 1=常時運転)を開くときに読み、
''' OK で書く。初回起動時の既定値は 0(ランチャーの ChangeFanControlSetting(0))。
''' </summary>
Public Class FanControlForm
    ''' <summary>
    ''' One instance per dialog: Load fills it and OK writes the same object back.
    ''' </summary>
    Dim sysData As New Fan_SystemData

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Centers the form, sets the texts, then selects the radio button that matches the stored fan
    ''' mode.
    ''' </summary>
    Private Sub FanControlForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("FanControlTitle")
        pnlFanControl.TitleText = GetText("FanControlSetting")
        rdoFanAuto.Text = GetText("FanControlAuto")
        rdoFanOn.Text = GetText("FanControlOn")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' ファン制御の読込み
        sysData.Load()
        ' Every stored value other than 1 selects automatic, including unexpected numbers.
        If sysData.FanControl = 1 Then rdoFanOn.Checked = True Else rdoFanAuto.Checked = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ファン制御の保存
        If rdoFanOn.Checked Then sysData.FanControl = 1 Else sysData.FanControl = 0
        sysData.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel leaves the stored fan setting unchanged.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
