' Edits the settings of a character inspection unit across tab pages, with captions looked up by
' key when the form loads. On each tab switch, the shared image, zoom control and OK, Cancel and
' Help buttons move onto the selected page. Choosing a dictionary fills 36 check boxes with one
' character each from that dictionary's string and binds each box to a per-model data identifier.
' Check box and radio handlers call small helpers that enable or disable dependent value controls,
' and a tab switch calls the same helpers again. OK and Cancel set the dialog result and close the
' form.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '==========================================================
        '   タブページの設定
        '==========================================================
        ' 辞書(タブ)
        tabMenuDic.Text = GetText("tabMenuDic")
        ' エリア(タブ)
        tabMenuArea.Text = GetText("tabMenuArea")

        '共通パラメータ(タブ)
        TabPagePara.Text = GetText("TabPagePara")

        '出力条件(タブ)
        TabPageOutput.Text = GetText("TabPageOutput")

        '画像の設定
        imgMain.unitNo = unitNo

        tsbNormal.TabControl = tcNormal

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        FZ_FormBase.FZ_FormBase.ShowHelp("msr_char_normal.html")
    End Sub


    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim nowIndex As Integer
        nowIndex = tcNormal.SelectedIndex
        If nowIndex >= 0 Then
            ' A control can have only one parent in Windows Forms, so adding it here removes it
            ' from the page it was on before, and the shared controls follow the visible page.
            tcNormal.TabPages(nowIndex).Controls.Add(imgMain)
            tcNormal.TabPages(nowIndex).Controls.Add(zoomMain)
            tcNormal.TabPages(nowIndex).Controls.Add(btnOK)
            tcNormal.TabPages(nowIndex).Controls.Add(btnCancel)
            tcNormal.TabPages(nowIndex).Controls.Add(btnHelp)

            ' On the third page (index 2), the helpers re-apply enable states from the current
            ' check box and radio values, so the page matches them when it is shown.
            If nowIndex = 2 Then
                '相関モードチェックボックスの初期化
                CorrelationFlagChanged()
                '候補文字チェックボックスの初期化
                CandidateFlagChange()
                '計測モードの設定を反映
                MeasureModeChanged()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The UnitDic combos also trigger this handler, but the dictionary index always comes from
    ''' cmbSelectDic, whichever control raised the event.
    ''' </summary>
    Private Sub cmbSelectDic_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectDic.SelectedIndexChanged, UnitDic0.SelectedIndexChanged, UnitDic1.SelectedIndexChanged, UnitDic2.SelectedIndexChanged, UnitDic3.SelectedIndexChanged
        Dim dicIndex As Integer
        Dim dicID As Integer = -1
        Dim checkBox(35) As FZ_CustomControl.CheckBoxEx

        dicIndex = cmbSelectDic.SelectedIndex
        ' チェックボックス設定
        checkBox(0) = chkIndex0
        checkBox(1) = chkIndex1
        checkBox(2) = chkIndex2
        checkBox(3) = chkIndex3
        checkBox(4) = chkIndex4
        checkBox(5) = chkIndex5
        checkBox(6) = chkIndex6
        checkBox(7) = chkIndex7
        checkBox(8) = chkIndex8
        checkBox(9) = chkIndex9
        checkBox(10) = chkIndex10
        checkBox(11) = chkIndex11
        checkBox(12) = chkIndex12
        checkBox(13) = chkIndex13
        checkBox(14) = chkIndex14
        checkBox(15) = chkIndex15
        checkBox(16) = chkIndex16
        checkBox(17) = chkIndex17
        checkBox(18) = chkIndex18
        checkBox(19) = chkIndex19
        checkBox(20) = chkIndex20
        checkBox(21) = chkIndex21
        checkBox(22) = chkIndex22
        checkBox(23) = chkIndex23
        checkBox(24) = chkIndex24
        checkBox(25) = chkIndex25
        checkBox(26) = chkIndex26
        checkBox(27) = chkIndex27
        checkBox(28) = chkIndex28
        checkBox(29) = chkIndex29
        checkBox(30) = chkIndex30
        checkBox(31) = chkIndex31
        checkBox(32) = chkIndex32
        checkBox(33) = chkIndex33
        checkBox(34) = chkIndex34
        checkBox(35) = chkIndex35

        ' Dic番号取得
        dicID = CInt(UnitDataN("dicUnit" & dicIndex.ToString))
        Dim dicName As String = ""
        ' The unit ID is read under the key "dicUnit" plus the index, for example "dicUnit1" for
        ' index 1, and that unit's string supplies the characters.
        FZ_FormBase.FZ_FormBase.GetUnitData(dicID, "string", dicName)
        ' Chars(i) throws when the string has i or fewer characters. With a 10-character string,
        ' boxes 0 to 9 get characters and boxes 10 to 35 fall into the Catch, where they are
        ' blanked, disabled and unbound.
        For i As Int32 = 0 To 35
            Try
                ' Doubling the ampersand stops it from being taken as a mnemonic prefix, so it
                ' shows as a literal character.
                If dicName.Chars(i).ToString = "&" Then
                    checkBox(i).Text = "&" & dicName.Chars(i).ToString
                Else
                    checkBox(i).Text = dicName.Chars(i).ToString
                End If
                checkBox(i).Enabled = True
                ' For example, dictionary index 1 and box 3 give "Model1Enable3".
                checkBox(i).DataIdent = "Model" & dicIndex.ToString & "Enable" & i.ToString
            Catch ex As Exception
                checkBox(i).Text = ""
                checkBox(i).Enabled = False
                checkBox(i).DataIdent = ""
            End Try
        Next

    End Sub

    ''' <summary>
    ''' This runs each time the form is activated, so returning to the form resets the dictionary
    ''' choice to the first entry.
    ''' </summary>
    Private Sub NormalForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        '辞書タブの辞書選択を初期化
        cmbSelectDic_SelectedIndexChanged(sender, e)

        ' Setting the index raises SelectedIndexChanged again only if the value actually changes.
        cmbSelectDic.SelectedIndex = 0

    End Sub

    Private Sub chkDicCandidate_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDicCandidate.CheckStateChanged
        CandidateFlagChange()
    End Sub

    Private Sub CandidateFlagChange()

        ' Both candidate values can be edited only while the candidate check box is unchecked.
        valRoughCandidate.Enabled = chkDicCandidate.Checked = False
        valDetailCandidate.Enabled = chkDicCandidate.Checked = False

    End Sub

    Private Sub chkDicCorrelation_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDicCorrelation.CheckStateChanged
        CorrelationFlagChanged()
    End Sub

    Private Sub CorrelationFlagChanged()

        ' ValueSetControl3 can be edited only while correlation mode is off.
        ValueSetControl3.Enabled = (chkDicCorrelation.Checked = False)

    End Sub

    ''' <summary>
    ''' Both the radio being cleared and the one being set raise this event, but the outcome depends
    ''' only on the final checked states.
    ''' </summary>
    Private Sub rdoMeasMode0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoMeasMode0.CheckedChanged, rdoMeasMode1.CheckedChanged, rdoMeasMode2.CheckedChanged
        MeasureModeChanged()
    End Sub

    Private Sub MeasureModeChanged()

        ' Mode 0 disables both inputs, mode 1 enables only the character count, and mode 2 enables
        ' only the compare string. If no radio is checked, both inputs are disabled.
        If rdoMeasMode0.Checked = True Then
            lmtCharNum.Enabled = False
            txtCompareString.Enabled = False
        ElseIf rdoMeasMode1.Checked = True Then
            lmtCharNum.Enabled = True
            txtCompareString.Enabled = False
        ElseIf rdoMeasMode2.Checked = True Then
            lmtCharNum.Enabled = False
            txtCompareString.Enabled = True
        Else
            lmtCharNum.Enabled = False
            txtCompareString.Enabled = False
        End If

    End Sub

End Class
