' Edits two tabs of settings: a list of calculation expressions with comments, and an output
' format made of a file name, digit counts, field and record separators, measurement ID and zero
' suppression choices. On load, InitControl fills the combo boxes and localized captions before
' DataLoad restores the file name and integer digit count from UnitDataS and UnitDataN. OK runs
' InputCheck, and only when it passes does DataSave write those values back and update the
' expression list before the dialog closes with OK. Cancel closes without saving anything.
Imports FZ_FormBase.FZ_FormBase

Public Class NormalForm

#Region "Const"

    ''' <summary>
    ''' ヘルプファイルパス
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HELPFILE As String = "msp_log.html"

    Private Const MAXCALCITEM As Integer = 7

    Private Const EXPRESSION_MAX_COMMENT As Integer = 64  '演算式コメントの最大数
    Private Const EXPRESSION_MAX_STRNUM As Integer = 256 '演算式の最大数
    ''' <summary>
    ''' The integer combo lists "1" to this value, so item index equals digit count minus one.
    ''' </summary>
    Private Const MAX_INTEGER_DIGIT As Integer = 10
    ''' <summary>
    ''' The decimal combo lists "0" to this value, so item index equals digit count.
    ''' </summary>
    Private Const MAX_DECIMAL_DIGIT As Integer = 4

#End Region

    ' 表示する禁止文字
    Private ErrChar() As Char = {"*"c, "/"c, ":"c, "\"c, "?"c}

    ''' <summary>
    ''' InitControl must run first, because DataLoad sets SelectedIndex on a combo that needs its
    ''' items already added.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitControl()
        DataLoad()

        ' MDI上でのタブ切り換えボタン設定
        Me.tsbNormal.TabControl = Me.tcNormal
    End Sub

    ''' <summary>
    ''' When the check fails the form stays open and nothing is saved.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 入力チェック
        If Not InputCheck() Then
            Exit Sub
        End If

        ' データ保存
        DataSave()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(HELPFILE)
    End Sub

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' 選択されているタブを求める
        Dim idx As Integer = Me.tcNormal.SelectedIndex

        ' SelectedIndex is -1 when no tab is selected. Adding a control to another tab page moves
        ' it from its previous parent, so one set of buttons follows whichever tab is shown.
        If 0 <= idx Then
            ' 選択されているタブの最前面にボタンを配置する
            Me.tcNormal.TabPages(idx).Controls.Add(Me.btnOK)
            Me.tcNormal.TabPages(idx).Controls.Add(Me.btnCancel)
            Me.tcNormal.TabPages(idx).Controls.Add(Me.btnHelp)
        End If
    End Sub

    Private Sub InitControl()
        '初期化
        Me.calclist.MaxLengthComment = EXPRESSION_MAX_COMMENT
        Me.calclist.MaxLengthCalculate = EXPRESSION_MAX_STRNUM

        With Me.txtOutPutData
            .MaxLength = EXPRESSION_MAX_STRNUM
        End With

        With Me.cmbInteger
            .Items.Clear()
            .BeginUpdate()
            For i As Integer = 1 To MAX_INTEGER_DIGIT
                .Items.Add(CStr(i))
            Next
            .EndUpdate()
        End With

        With Me.cmbSmallNumber
            .Items.Clear()
            .BeginUpdate()
            For i As Integer = 0 To MAX_DECIMAL_DIGIT
                .Items.Add(CStr(i))
            Next
            .EndUpdate()
        End With

        With Me.cmbField
            .Items.Clear()
            .BeginUpdate()
            ' Field and record combos get the same five separators in the same order, with Comma
            ' and CRLF as their defaults.
            .Items.Add(GetText("Nothing"))
            .Items.Add(GetText("Comma"))
            .Items.Add(GetText("Tab"))
            .Items.Add(GetText("Space"))
            .Items.Add(GetText("CRLF"))
            .EndUpdate()
            .Text = GetText("Comma")
        End With

        With Me.cmbRecord
            .Items.Clear()
            .BeginUpdate()
            .Items.Add(GetText("Nothing"))
            .Items.Add(GetText("Comma"))
            .Items.Add(GetText("Tab"))
            .Items.Add(GetText("Space"))
            .Items.Add(GetText("CRLF"))
            .EndUpdate()
            .Text = GetText("CRLF")
        End With

        '表示
        Me.calclist.CommentEnabled = True
        Me.calclist.JudgeEnabled = False

        ' ボタンのテキスト設定
        Me.btnOK.Text = GetText("OK")
        Me.btnCancel.Text = GetText("Cancel")
        Me.btnHelp.Text = GetText("Help")

        ' タブのテキスト設定
        Me.tabMenu1.Text = GetText("Setting")
        Me.tabMenu2.Text = GetText("OutputFormat")

        ' グループのテキスト設定
        Me.grpCalculate.TitleText = GetText("ExpressSet")
        Me.grpOutPutFormat.TitleText = GetText("OutputSet")

        ' ラベルのテキスト設定
        Me.lblDigit1.Text = GetText("Digits")
        Me.lblDigit2.Text = GetText("Digits")
        Me.lbl0Sup.Text = GetText("0suppress")
        Me.lblRecord.Text = GetText("RecordSep")
        Me.lblField.Text = GetText("FieldSep")
        Me.lblNegativeNumber.Text = GetText("Minus")
        Me.lblSmallNumber.Text = GetText("DecimalDigits")
        Me.lblInteger.Text = GetText("IntDigits")
        Me.lblMeasurementId.Text = GetText("MeasureId")               '計測ID
        Me.lblOutputData.Text = GetText("FileName")              'ファイル名

        '出力フォーマットタブ
        Me.rdoMessureIdOn.Text = GetText("EXIST")               '計測IDあり
        Me.rdoMessureIdOff.Text = GetText("NONE")               '計測IDなし
        Me.rdo0SupOn.Text = GetText("EXIST")                  '0サプレスあり
        Me.rdo0SupOff.Text = GetText("NONE")                     '0サプレスなし
        Me.txtOutPutData.Caption = GetText("FileName")          'ファイル名
        Me.txtOutPutData.ForFileName = True
    End Sub

    Private Sub DataLoad()
        '出力フォーマットタブ
        Me.txtOutPutData.TextString = UnitDataS("fileName")

        With Me.cmbInteger
            ' Out-of-range stored values are clamped: 3 selects index 2 ("3"), 15 selects index 9
            ' ("10"), and 0 or negative selects index 0 ("1").
            Dim iintegerdigit As Integer = CInt(UnitDataN("integerDigit"))
            If iintegerdigit >= 1 And iintegerdigit <= MAX_INTEGER_DIGIT Then
                .SelectedIndex = iintegerdigit - 1
            ElseIf iintegerdigit > MAX_INTEGER_DIGIT Then
                .SelectedIndex = 9
            Else
                .SelectedIndex = 0
            End If
        End With
    End Sub

    Private Sub DataSave()
        '出力フォーマットタブ
        UnitDataS("fileName") = Me.txtOutPutData.TextString
        ' Inverse of DataLoad's mapping: index 2 is saved as 3 digits.
        UnitDataN("integerDigit") = Me.cmbInteger.SelectedIndex + 1

        ' The expression list records its data first and is then refreshed.
        Call calclist.REC_DATA()
        Call calclist.CalculationListRefresh()

    End Sub

    Public Function InputCheck() As Boolean

        ' Starts as False so every failed check can show its message and exit with that result.
        InputCheck = False

        'ファイル名：未入力
        If Me.txtOutPutData.TextString = "" Then
            ' ファイル名が入力されていない場合、ダイアログを表示
            FZ_CustomControl.MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
            Exit Function
        End If

        'ファイル名：不正文字入力
        If Not IsValidFileName(Me.txtOutPutData.TextString) Then
            ' ファイル名が不正文字を含む場合、ダイアログを表示
            FZ_CustomControl.MessageDialog.Show(GetText("Message"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
            Exit Function

        End If

        ' 入力チェックOK
        InputCheck = True
    End Function

    ''' <summary>ファイル名に有効か調べる</summary>
    ''' <param name="name">調べる文字列</param>
    ''' <returns>有効ならTrue、無効ならFalse</returns>
    ''' <remarks></remarks>
    Public Function IsValidFileName(ByVal name As String) As Boolean

        ' Nothing is rejected before the character loops, which would otherwise pass it to InStr.
        If name Is Nothing Then
            Return False
        End If

        'ファイルパスに使用できない文字列がないかチェックする
        For Each c As Char In System.IO.Path.GetInvalidPathChars()

            ' InStr gives a 1-based position or 0 when the character is absent, so any positive
            ' result means an invalid character.
            If InStr(name, c) > 0 Then
                Return False
            End If
        Next

        ' These characters, which GetInvalidPathChars does not report, are refused as well so the
        ' text stays a plain file name without folder separators, drive colons or wildcards.
        For Each c As Char In ErrChar

            If InStr(name, c) > 0 Then
                Return False
            End If
        Next

        ' An empty string also reaches here and returns True; InputCheck rejects empty names
        ' before calling this.
        Return True
    End Function

End Class
