''' <summary>
''' Ethernetの通信設定ダイアログ(I/Oモジュール UdpNormal/UdpNormal2)。コントローラーのアドレスと
''' データ出力先、UDPの入出力ポート(Ethernet_SystemData)を開くときに読み、OK で書く。
''' </summary>
Public Class EthernetForm
    ''' <summary>
    ''' Uses the same settings class as EtherPLCLinkForm; plcAddress and plcPort are loaded and then
    ''' written back unchanged by Save.
    ''' </summary>
    Dim sysData As New Ethernet_SystemData

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Centers the form, sets the texts, and loads the current communication settings into the
    ''' inputs.
    ''' </summary>
    Private Sub EthernetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("EthernetTitle")
        lblIpAddress.Text = GetText("EthernetIpAddress")
        lblSubnetMask.Text = GetText("EthernetSubnetMask")
        lblDefaultGateway.Text = GetText("EthernetDefaultGateway")
        lblDestinationAddress.Text = GetText("EthernetDestinationAddress")
        lblInputPort.Text = GetText("EthernetInputPort")
        lblOutputPort.Text = GetText("EthernetOutputPort")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' 通信設定の読込み
        sysData.Load()
        ' A key that cannot be read shows as an empty box, because GetString turns a failed read
        ' into an empty string.
        txtIpAddress.Text = sysData.ipAddress
        txtSubnetMask.Text = sysData.subnetMask
        txtDefaultGateway.Text = sysData.defaultGateway
        txtDestinationAddress.Text = sysData.destinationAddress
        ' Both port boxes throw if a stored port lies outside their Minimum/Maximum, since
        ' NumericUpDown rejects out-of-range values.
        numInputPort.Value = sysData.inputPort
        numOutputPort.Value = sysData.outputPort
    End Sub

    ''' <summary>
    ''' The addresses are stored as typed, with no format check; the two ports come from the numeric
    ''' boxes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 通信設定の保存
        sysData.ipAddress = txtIpAddress.Text
        sysData.subnetMask = txtSubnetMask.Text
        sysData.defaultGateway = txtDefaultGateway.Text
        sysData.destinationAddress = txtDestinationAddress.Text
        sysData.inputPort = CInt(numInputPort.Value)
        sysData.outputPort = CInt(numOutputPort.Value)
        ' Save rewrites every key of the section, so the PLC link values loaded above are written
        ' back too.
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
