''' <summary>
''' Settings dialog for a normal-data output item. On load it fills the combo boxes and captions,
''' then reads stored values through UnitDataN to choose which panels are enabled and which
''' integer-digit entry is selected. Two choices drive which panels are enabled: the communication
''' method, read together with the I/O module type from system data, and the ASCII or binary
''' representation. DataLoad and the CheckedChanged handlers each apply these same rules, and the
''' handlers return early until bInit is set at the end of Load. OK writes the integer digit count
''' back and closes with DialogResult.OK, while Cancel closes without writing anything.
''' </summary>
Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Stays False until NormalForm_Load finishes; every CheckedChanged handler returns at once
    ''' while it is False, so radio changes during loading do not run the panel logic.
    ''' </summary>
    Private bInit As Boolean = False

#Region "定数定義"
    Private Const HELPFILE As String = "reo_normal.html"
    Const MAXCALCITEM As Integer = 7                    '演算項目数

    ''' <summary>
    ''' These two limits are handed to calclist in InitControl, as its comment length and expression
    ''' length.
    ''' </summary>
    Const EXPRESSION_MAX_COMMENT As Integer = 64        '演算コメントの最大文字数
    Const EXPRESSION_MAX_STRNUM As Integer = 256        '演算文字列の最大文字数

    ''' <summary>
    ''' Upper bounds of the digit lists. The integer list holds 1 to 10, so its index is the digit
    ''' count minus 1. The decimal list holds 0 to 4, so its index equals the count.
    ''' </summary>
    Const MAX_INTEGER_DIGIT As Integer = 10
    Const MAX_DECIMAL_DIGIT As Integer = 4

    ''' <summary>
    ''' Module identifiers compared with the IoModule system data. Only the two PlcLink values are
    ''' tested, and any other value, the Normal ones included, takes the else branches.
    ''' </summary>
    Private Const IOMODULE_SERIAL_NORMAL As String = "SerialNormal"
    Private Const IOMODULE_SERIAL_PLCLINK As String = "SerialPlcLink"
    Private Const IOMODULE_UDP_NORMAL As String = "UdpNormal"
    Private Const IOMODULE_UDP_PLCLINK As String = "UdpPlcLink"

#End Region

    '------------------------------------------------------------------------------
    'メソッド：NormalForm_Load
    '機能：フォームの初期化
    '------------------------------------------------------------------------------
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The lists must be filled before DataLoad runs, because DataLoad sets
        ' cmbInteger.SelectedIndex, which is out of range on an empty list.
        InitControl()
        Me.tsbNormal.TabControl = Me.tcNormal


        DataLoad()

        ' Set last, so the CheckedChanged handlers stay inert for the whole load sequence.
        bInit = True
    End Sub

    '------------------------------------------------------------------------------
    'メソッド：ボタンが押されたときの処理
    '------------------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Values are written before the result is set. The Cancel path never calls this, so the
        ' form writes nothing back on cancel.
        Call DataSave()
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)
    End Sub

    '------------------------------------------------------------------------------
    'メソッド：タブが切り換わったときの処理
    '------------------------------------------------------------------------------
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        ' SelectedIndex is -1 when no tab is selected; the check below skips that case.
        Dim sindex As Integer = tcNormal.SelectedIndex

        If (sindex >= 0) Then
            ' Adding a control to another parent's Controls collection removes it from its old
            ' parent. The OK, Cancel and Help buttons therefore move onto whichever page is shown,
            ' so they stay visible on each tab.
            tcNormal.TabPages(sindex).Controls.Add(Me.btnOK)
            tcNormal.TabPages(sindex).Controls.Add(Me.btnCancel)
            tcNormal.TabPages(sindex).Controls.Add(Me.btnHelp)
        End If
    End Sub

    '------------------------------------------------------------------------------
    'メソッド：コントロールの初期値を入れる（汎用変換データ）
    '------------------------------------------------------------------------------
    Private Sub InitControl()
        '整数部桁数
        With Me.cmbInteger
            Dim i As Integer
            .Items.Clear()
            .BeginUpdate()
            ' Items are the strings "1" to "10", so an item's index is the digit count minus 1.
            ' DataLoad and DataSave both rely on this offset.
            For i = 1 To MAX_INTEGER_DIGIT
                .Items.Add(CStr(i))
            Next
            .EndUpdate()
        End With
        '小数部桁数
        With Me.cmbSmallNumber
            Dim i As Integer
            .Items.Clear()
            .BeginUpdate()
            ' The list starts at 0, giving "0" to "4", so here the index equals the decimal digit
            ' count.
            For i = 0 To MAX_DECIMAL_DIGIT
                .Items.Add(CStr(i))
            Next
            .EndUpdate()
        End With

        'フィールド区切り
        With Me.cmbField
            ' The order of these five separator entries fixes their indexes. cmbRecord below uses
            ' the same order.
            .Items.Clear()
            .BeginUpdate()
            .Items.Add(GetText("Nothing"))      '共通文字列 'なし'
            .Items.Add(GetText("Comma"))        '共通文字列 'カンマ'
            .Items.Add(GetText("Tab"))          '共通文字列 'タブ'
            .Items.Add(GetText("Space"))        '共通文字列 'スペース'
            .Items.Add(GetText("CRLF"))         '共通文字列 'CRLF'
            .EndUpdate()
        End With
        With Me.cmbRecord
            .Items.Clear()
            .BeginUpdate()
            .Items.Add(GetText("Nothing"))      '共通文字列 'なし'
            .Items.Add(GetText("Comma"))        '共通文字列 'カンマ'
            .Items.Add(GetText("Tab"))          '共通文字列 'タブ'
            .Items.Add(GetText("Space"))        '共通文字列 'スペース'
            .Items.Add(GetText("CRLF"))         '共通文字列 'CRLF'
            .EndUpdate()
        End With

        ' Expressions are limited to 256 characters and comments to 64. Comments are editable and
        ' JudgeEnabled is turned off.
        With Me.calclist
            .MaxLengthCalculate = EXPRESSION_MAX_STRNUM
            .MaxLengthComment = EXPRESSION_MAX_COMMENT
            .CommentEnabled = True
            .JudgeEnabled = False
        End With

        'ボタン
        Me.btnOK.Text = GetText("OK")
        Me.btnCancel.Text = GetText("Cancel")
        Me.btnHelp.Text = GetText("Help")

        ' Every caption comes from GetText by key, so the text shown follows what that lookup
        ' returns rather than the designer values.
        Me.tabMenu1.Text = GetText("Setting")               '設定
        Me.tabMenu2.Text = GetText("OutputFormat")          '出力フォーマット


        Me.LabelEx2.Text = GetText("FormatSet")          'フォーマット設定：
        Me.lblOutputData.Text = GetText("OutPutForm")   '出力形式：
        Me.lblInteger.Text = GetText("IntDigits")       '整数部桁数：
        Me.lblSmallNumber.Text = GetText("DecimalDigits")       '小数部桁数：
        Me.lblNegativeNumber.Text = GetText("Minus")       '負数表現：
        Me.lblField.Text = GetText("FieldSep")       'フィールド区切り：
        Me.lblRecord.Text = GetText("RecordSep")       'レコード区切り：
        Me.lbl0Sup.Text = GetText("0suppress")       '0サプレス：

        Me.grpCalculate.TitleText = GetText("OutPutData")       '出力データ

        Me.lblDigits1.Text = GetText("Digits")                 'xx桁
        Me.lblDigits2.Text = GetText("Digits")                 'xx桁
        Me.grpOutPutFormat.TitleText = GetText("OutputSet")                 '出力設定
        Me.rdoAscii.Text = GetText("ASCII")                 'ASCII
        Me.rdoBinary.Text = GetText("Binary")                 'バイナリ
        Me.lblRSMethodTitle.Text = GetText("ComMethod")                 '通信方式
        Me.lblIP.Text = GetText("OutputIP")                 '出力先IPアドレス
        Me.rdo0SupOn.Text = GetText("EXIST")                 'あり
        Me.rdo0SupOff.Text = GetText("NONE")                 'なし
        Me.lblEternetTitle.Text = GetText("OutputIpAdressSetting")                 '出力先IPアドレスの設定：
        Me.rdoIpAdressDivSysData.Text = GetText("SystemRef")                 'システム（システム-通信-イーサネット）を参照
        Me.rdoIpAdressDivInputIp.Text = GetText("FollowingIP")                 '下記のIPアドレス

        Me.lblPlcLinkSetting.Text = GetText("PlcLinkSetting")           'PLCリンク設定
        Me.lblDecimalOutputForm.Text = GetText("DecimalOutputForm")     '出力形式
        Me.rdoFixedPoint.Text = GetText("FixedPoint")                   '固定小数点
        Me.rdoFloatingPoint.Text = GetText("FloatingPoint")             '浮動小数点

    End Sub
    '------------------------------------------------------------------------------
    'メソッド：SetupDataからコントロールにデータを入れる（汎用変換データ）
    '------------------------------------------------------------------------------
    Private Sub DataLoad()
        Dim dataFormat As Integer               '通信方式の種類
        Dim intdigit As Integer                 '整数部桁数
        Dim priIoModule As String = ""          '通信方式: 主I/O機器

        Dim valIpDiv As Integer

        '通信方式
        Dim valCom As Integer = CInt(Me.UnitDataN("comSelect"))
        ' Any comSelect value other than 0 is handled as serial.
        If valCom = 0 Then      'イーサネット

            '通信モジュールを調べる
            FZ_FormBase.FZ_FormBase.GetSystemData("IoModule", "ioIdent2", priIoModule)
            ' With the UDP PlcLink module, the RS232 and Ethernet panels are disabled and the
            ' decimal output form panel is enabled. Any other module reverses all three states.
            If priIoModule = IOMODULE_UDP_PLCLINK Then  'Udp-COM切換 PlcLink
                'データが通信方式にかかわらないときは

                'RS232
                Me.grppnlRS232.Enabled = False
                '出力形式
                Me.grpPanelDecimalOutputForm.Enabled = True

                'イーサネット
                Me.grppnlEternet.Enabled = False
            Else
                'RS232
                Me.grppnlRS232.Enabled = True
                '出力形式
                Me.grpPanelDecimalOutputForm.Enabled = False

                'イーサネット
                Me.grppnlEternet.Enabled = True
            End If
        Else
            'データが通信方式にかかわらないときは

            'イーサネット
            Me.grppnlEternet.Enabled = False

            '主I/O機器を調べる
            FZ_FormBase.FZ_FormBase.GetSystemData("IoModule", "ioIdent1", priIoModule)
            ' In the serial branch Ethernet is always disabled. The serial PlcLink module read
            ' from ioIdent1 turns RS232 off and the decimal output form on, the same pattern the
            ' Ethernet branch uses with ioIdent2.
            If priIoModule = IOMODULE_SERIAL_PLCLINK Then    '主I/O機器 シリアル-COM切換 PlcLink
                'RS232/RS422
                Me.grppnlRS232.Enabled = False
                '出力形式
                Me.grpPanelDecimalOutputForm.Enabled = True

            Else                                            '主I/O機器 シリアル-COM切換 Normal
                'RS232
                Me.grppnlRS232.Enabled = True

                '出力形式
                Me.grpPanelDecimalOutputForm.Enabled = False

            End If
        End If

        'データ通信設定
        valIpDiv = CInt(Me.UnitDataN("iPAddressDiv"))
        ' An iPAddressDiv of 0 disables the manual IP address panel, the same state
        ' rdoIpAdressDivSysData_CheckedChanged sets when its radio is checked. Any nonzero value
        ' enables the panel.
        If valIpDiv = 0 Then
            Me.grppnlIPAdress.Enabled = False
        Else
            Me.grppnlIPAdress.Enabled = True
        End If


        '========================================================================================
        '整数部桁数
        intdigit = CInt(Me.UnitDataN("integerDigit"))
        ' Clamps the stored count into the list. For example, 5 selects index 4 ("5"), 12 selects
        ' index 9 ("10"), and 0 or a negative value selects index 0 ("1").
        If intdigit >= 1 And intdigit <= MAX_INTEGER_DIGIT Then
            Me.cmbInteger.SelectedIndex = intdigit - 1
        ElseIf intdigit > MAX_INTEGER_DIGIT Then
            Me.cmbInteger.SelectedIndex = MAX_INTEGER_DIGIT - 1
        Else
            Me.cmbInteger.SelectedIndex = 0
        End If

        '演算表現
        dataFormat = CInt(Me.UnitDataN("dataFormat"))
        'バイナリ
        If dataFormat = 1 Then
            'それ以外
            Me.cmbInteger.Enabled = False           '整数部桁数
            ' A dataFormat of 1 disables every ASCII-only control below, and any other value
            ' enables them. rdoBinary_CheckedChanged toggles the same set, so the two places must
            ' change together.
            Me.cmbSmallNumber.Enabled = False       '小数部桁数
            Me.grpPanelNegative.Enabled = False          '負数表現（バイナリのときは直数のみ）

            'フォーマット設定
            'バイナリのときはフィールド区切り・レコード区切りは無効
            Me.cmbField.Enabled = False
            Me.cmbRecord.Enabled = False
            Me.grp0Sup.Enabled = False
        Else
            Me.cmbInteger.Enabled = True           '整数部桁数
            Me.cmbSmallNumber.Enabled = True       '小数部桁数
            Me.grpPanelNegative.Enabled = True          '負数表現（バイナリのときは直数のみ）
            Me.cmbField.Enabled = True
            Me.cmbRecord.Enabled = True
            Me.grp0Sup.Enabled = True
        End If

    End Sub
    '------------------------------------------------------------------------------
    'メソッド：コントロールの内容をSetupDataに入れる（汎用変換データ）
    '------------------------------------------------------------------------------
    Private Sub DataSave()
        ' Reverses the load-time offset: index 0 is stored as 1 and index 9 as 10. With no
        ' selection, SelectedIndex is -1 and 0 is stored.
        Me.UnitDataN("integerDigit") = Me.cmbInteger.SelectedIndex + 1

    End Sub

    '------------------------------------------------------------------------------
    'メソッド：通信方式が切り替わったときの処理
    '------------------------------------------------------------------------------
    Private Sub rdoEthernet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoEthernet.CheckedChanged
        ' Ignores changes raised before Load has finished.
        If Not bInit Then Return
        Dim priIoModule As String = ""

        ' Repeats the enable rules of DataLoad. Here the branch follows the radio button instead
        ' of comSelect, and the module type is read again from system data on each change.
        If Me.rdoEthernet.Checked = True Then
            '通信モジュールを調べる
            FZ_FormBase.FZ_FormBase.GetSystemData("IoModule", "ioIdent2", priIoModule)
            If priIoModule = IOMODULE_UDP_PLCLINK Then  'Udp-COM切換 PlcLink
                'RS232
                Me.grppnlRS232.Enabled = False
                '出力形式
                Me.grpPanelDecimalOutputForm.Enabled = True

                'イーサネット
                Me.grppnlEternet.Enabled = False
            Else
                'RS232
                Me.grppnlRS232.Enabled = True
                '出力形式
                Me.grpPanelDecimalOutputForm.Enabled = False

                'イーサネット
                Me.grppnlEternet.Enabled = True
            End If
        Else
            '主I/O機器を調べる
            FZ_FormBase.FZ_FormBase.GetSystemData("IoModule", "ioIdent1", priIoModule)
            If priIoModule = IOMODULE_SERIAL_PLCLINK Then    '主I/O機器 シリアル-COM切換 PlcLink
                'RS232/RS422
                Me.grppnlRS232.Enabled = False
                '出力形式
                Me.grpPanelDecimalOutputForm.Enabled = True
            Else                                            '主I/O機器 シリアル-COM切換 Normal
                'RS232
                Me.grppnlRS232.Enabled = True
                '出力形式
                Me.grpPanelDecimalOutputForm.Enabled = False
            End If
            'イーサネット
            Me.grppnlEternet.Enabled = False
        End If
    End Sub


    '------------------------------------------------------------------------------
    'メソッド：ASCII→バイナリに切り換えたときの処理
    '------------------------------------------------------------------------------
    Private Sub rdoBinary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBinary.CheckedChanged
        If Not bInit Then Return

        ' Checking Binary disables the same controls as a dataFormat of 1 in DataLoad.
        ' CheckedChanged also fires when the radio is unchecked, so switching back to the other
        ' choice re-enables them through this same handler.
        If Me.rdoBinary.Checked = True Then
            'それ以外
            Me.cmbInteger.Enabled = False           '整数部桁数
            Me.cmbSmallNumber.Enabled = False       '小数部桁数
            Me.grpPanelNegative.Enabled = False          '負数表現（バイナリのときは直数のみ）

            'フォーマット設定
            'バイナリのときはフィールド区切り・レコード区切りは無効
            Me.cmbField.Enabled = False
            Me.cmbRecord.Enabled = False
            Me.grp0Sup.Enabled = False
        Else
            'それ以外
            Me.cmbInteger.Enabled = True           '整数部桁数
            Me.cmbSmallNumber.Enabled = True       '小数部桁数
            Me.grpPanelNegative.Enabled = True          '負数表現（バイナリのときは直数のみ）

            'フォーマット設定
            'バイナリのときはフィールド区切り・レコード区切りは無効
            Me.cmbField.Enabled = True
            Me.cmbRecord.Enabled = True
            Me.grp0Sup.Enabled = True
        End If
    End Sub

    '------------------------------------------------------------------------------
    'メソッド：データ通信設定が切り替わったときの処理
    '------------------------------------------------------------------------------
    Private Sub rdoIpAdressDivSysData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIpAdressDivSysData.CheckedChanged
        If Not bInit Then Return

        ' Checking the system-reference option disables the manual IP panel. The event also fires
        ' on unchecking, which enables the panel again.
        If Me.rdoIpAdressDivSysData.Checked = True Then
            'IPアドレス入力枠
            Me.grppnlIPAdress.Enabled = False
        Else
            Me.grppnlIPAdress.Enabled = True
        End If
    End Sub

End Class
