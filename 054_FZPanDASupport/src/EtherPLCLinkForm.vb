''' <summary>
''' Ethernet(PLCリンク)の通信設定ダイアログ(I/Oモジュール UdpPlcLink)。コントローラーのアドレスと
''' 相手PLCのアドレス・ポート(Ethernet_SystemData)を開くときに読み、OK で書く。
''' </summary>
Public Class EtherPLCLinkForm
    ''' <summary>
    ''' Uses the same settings class as EthernetForm; Load fills every field, so the UdpNormal
    ''' values not shown here are saved back unchanged.
    ''' </summary>
    Dim sysData As New Ethernet_SystemData

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Centers the form, sets the texts, and loads the current communication settings into the
    ''' inputs.
    ''' </summary>
    Private Sub EtherPLCLinkForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("EtherPLCLinkTitle")
        lblIpAddress.Text = GetText("EthernetIpAddress")
        lblSubnetMask.Text = GetText("EthernetSubnetMask")
        lblDefaultGateway.Text = GetText("EthernetDefaultGateway")
        lblPlcAddress.Text = GetText("EtherPLCLinkPlcAddress")
        lblPlcPort.Text = GetText("EtherPLCLinkPlcPort")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' 通信設定の読込み
        sysData.Load()
        ' A key that cannot be read shows as an empty box, because GetString turns a failed read
        ' into an empty string.
        txtIpAddress.Text = sysData.ipAddress
        txtSubnetMask.Text = sysData.subnetMask
        txtDefaultGateway.Text = sysData.defaultGateway
        txtPlcAddress.Text = sysData.plcAddress
        ' NumericUpDown rejects a value outside its Minimum/Maximum with an exception, so the
        ' stored port must lie in the control's range.
        numPlcPort.Value = sysData.plcPort
    End Sub

    ''' <summary>
    ''' The addresses are stored exactly as typed; Save writes all eight keys, including the ones
    ''' this form does not edit.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 通信設定の保存(UdpNormal 側の項目は読んだ値のまま書き戻す)
        sysData.ipAddress = txtIpAddress.Text
        sysData.subnetMask = txtSubnetMask.Text
        sysData.defaultGateway = txtDefaultGateway.Text
        sysData.plcAddress = txtPlcAddress.Text
        ' The port box holds whole numbers, so CInt only converts the Decimal to Integer.
        sysData.plcPort = CInt(numPlcPort.Value)
        sysData.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel writes nothing back to the system data.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
