''' <summary>
''' パラレルI/Oの設定ダイアログ。ハンドシェーク、GATE ON遅延、出力時間(Parallel_SystemData)を
''' 開くときに読み、OK で書く。調整画面は閉じたあと RunOut("ParallelIo", 0) で出力を初期化する。
''' </summary>
Public Class ParallelForm
    ''' <summary>
    ''' Filled by the Load handler and written back only from OK, so cancelling leaves the stored
    ''' settings unchanged.
    ''' </summary>
    Dim sysData As New Parallel_SystemData

#Region "フォームのイベント処理"
    Private Sub ParallelForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        ' Centres the form on the primary screen. CInt rounds halves to even: for example, a
        ' 1024-wide screen and a 401-wide form give (1024 - 401) / 2 = 311.5, so x = 312.
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("ParallelTitle")
        lblHandshake.Text = GetText("ParallelHandshake")
        lblGateOnDelay.Text = GetText("ParallelGateOnDelay")
        lblOutputTime.Text = GetText("ParallelOutputTime")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' Item order matters: index 0 is off and index 1 is on, and OK stores SelectedIndex
        ' directly as the handshake value.
        cmbHandshake.Items.Add(GetText("ParallelHandshakeOff"))
        cmbHandshake.Items.Add(GetText("ParallelHandshakeOn"))

        ' パラレルI/O設定の読込み
        sysData.Load()
        ' Any stored value other than 1 is shown as off.
        cmbHandshake.SelectedIndex = If(sysData.handshake = 1, 1, 0)
        numGateOnDelay.Value = sysData.gateOnDelay
        numOutputTime.Value = sysData.outputTime
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' パラレルI/O設定の保存
        sysData.handshake = cmbHandshake.SelectedIndex
        sysData.gateOnDelay = CInt(numGateOnDelay.Value)
        sysData.outputTime = CInt(numOutputTime.Value)
        ' All three values are written together, after every field has been refreshed from the
        ' controls.
        sysData.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
