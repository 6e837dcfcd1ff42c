''' <summary>
''' RS-232C/422の通信設定ダイアログ(I/Oモジュール SerialNormal/SerialNormal2)。Serial_SystemData を
''' 開くときに読み、OK で書く。
''' </summary>
Public Class SerialForm
    ''' <summary>
    ''' Filled by Load in the Load handler and written back only from OK.
    ''' </summary>
    Dim sysData As New Serial_SystemData

#Region "定数定義"
    ' 通信速度、データ長、ストップビットは一覧の値そのものを保存する
    Private ReadOnly BAUD_RATE() As Integer = {2400, 4800, 9600, 19200, 38400, 57600, 115200}
    ''' <summary>
    ''' Each array's order is the order of its combo items, so combo index i maps to element i both
    ''' when loading and when saving.
    ''' </summary>
    Private ReadOnly DATA_LENGTH() As Integer = {7, 8}
    Private ReadOnly STOP_BITS() As Integer = {1, 2}
#End Region

#Region "フォームのイベント処理"
    Private Sub SerialForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("SerialTitle")
        lblBaudRate.Text = GetText("SerialBaudRate")
        lblDataLength.Text = GetText("SerialDataLength")
        lblParity.Text = GetText("SerialParity")
        lblStopBits.Text = GetText("SerialStopBits")
        lblFlowControl.Text = GetText("SerialFlowControl")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' 選択肢の設定
        For Each value As Integer In BAUD_RATE
            ' Items are added in array order, which keeps that index mapping.
            cmbBaudRate.Items.Add(value.ToString())
        Next
        For Each value As Integer In DATA_LENGTH
            cmbDataLength.Items.Add(value.ToString())
        Next
        ' Parity is stored as the item index: 0 is none, 1 is odd and 2 is even, in the order the
        ' items are added here.
        cmbParity.Items.Add(GetText("SerialParityNone"))
        cmbParity.Items.Add(GetText("SerialParityOdd"))
        cmbParity.Items.Add(GetText("SerialParityEven"))
        For Each value As Integer In STOP_BITS
            cmbStopBits.Items.Add(value.ToString())
        Next
        ' Flow control is stored as the item index: 0 is none and 1 is hardware.
        cmbFlowControl.Items.Add(GetText("SerialFlowControlNone"))
        cmbFlowControl.Items.Add(GetText("SerialFlowControlHardware"))

        ' 通信設定の読込み(一覧に無い値は先頭を選ぶ)
        sysData.Load()
        ' IndexOf returns -1 for a value that is not in the list, and Math.Max turns it into 0.
        ' For example, a stored 9600 selects index 2, while 14400 selects 2400, which OK would
        ' then save.
        cmbBaudRate.SelectedIndex = Math.Max(Array.IndexOf(BAUD_RATE, sysData.baudRate), 0)
        cmbDataLength.SelectedIndex = Math.Max(Array.IndexOf(DATA_LENGTH, sysData.dataLength), 0)
        ' A parity value outside 0 to 2 selects none.
        cmbParity.SelectedIndex = If(sysData.parity >= 0 And sysData.parity <= 2, sysData.parity, 0)
        cmbStopBits.SelectedIndex = Math.Max(Array.IndexOf(STOP_BITS, sysData.stopBits), 0)
        ' Any flow control value other than 1 selects none.
        cmbFlowControl.SelectedIndex = If(sysData.flowControl = 1, 1, 0)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 通信設定の保存
        sysData.baudRate = BAUD_RATE(cmbBaudRate.SelectedIndex)
        ' The saved values are the array elements, not their indexes; for example, data length
        ' index 1 stores 8.
        sysData.dataLength = DATA_LENGTH(cmbDataLength.SelectedIndex)
        sysData.parity = cmbParity.SelectedIndex
        sysData.stopBits = STOP_BITS(cmbStopBits.SelectedIndex)
        sysData.flowControl = cmbFlowControl.SelectedIndex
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
