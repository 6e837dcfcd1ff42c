' Event handlers of a settings form for a search and inspection unit: buttons that run a
' measurement, reference-position measurement or model deletion, parameter controls, a two-page
' panel switch, and a right-click menu for per-area settings on the image. Settings are read and
' written through the keyed UnitDataN property and through SetUnitData command calls that return a
' value. Most handlers exit when bInit is False, set bDataChange and show the "Message1" caution
' on figsetSetting. The area menu has a fixed flow: imgMain_MouseUp writes the clicked area number
' into MenuItemTitle, and the menu item handlers parse it back. Handlers that change unit data end
' by refreshing imgMain.
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Sub btnMeassure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassure.Click

        ' The write to "autoMeasure" comes before every read below, so the labels show the values
        ' UnitDataN returns after it. The "0.0000" format rounds to four decimals, so 0.987654
        ' shows as "0.9877", and "0" shows the count as a whole number.
        UnitDataN("autoMeasure") = 0

        lblSoukanVal.Text = Format(UnitDataN("correlation"), "0.0000")
        lblSerchXVal.Text = Format(UnitDataN("searchPositionX"), "0.0000")
        lblSerchYVal.Text = Format(UnitDataN("searchPositionY"), "0.0000")
        lblSerchAngleVal.Text = Format(UnitDataN("angle"), "0.0000")
        lblDeviationVal.Text = Format(UnitDataN("deviation"), "0.0000")
        lblCountVal.Text = Format(UnitDataN("count"), "0")

        'ドロー
        imgMain.Refresh()

        ' The judge check runs after the labels and the image have been updated, so a -12 result
        ' still leaves the new values on screen before the memory message is shown.
        If (UnitDataN("judge") = -12) Then
            MessageDialog.Show(GetText("MessageMemoryNG2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
            Exit Sub
        End If

    End Sub

    Private Sub chkTurn1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTurn1.CheckStateChanged
        ' bInit is False while the form is loading or switching pages, so events raised by those
        ' programmatic changes are not treated as user edits.
        If Not bInit Then Exit Sub
        If chkTurn1.Checked = True Then
            ' The group's Enabled state follows the check box, so the turn settings are editable
            ' only while chkTurn1 is checked.
            grpTurn1.Enabled = True
        Else
            grpTurn1.Enabled = False
        End If
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub

    Private Sub trkSeido1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSeido1.ValueChanged
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
        ' The label is filled from the stored "stability" value rather than from the track bar,
        ' and CInt rounds to the nearest even number on .5, so 2.5 shows as "2".
        lblStabValue.Text = CInt(UnitDataN("stability")).ToString
    End Sub

    Private Sub trkStab_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkStab.ValueChanged
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
        ' This track bar's label is filled from "accuracy", not from the control itself.
        lblSeidoValue.Text = CInt(UnitDataN("accuracy")).ToString
    End Sub

    Private Sub trkSeido2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkSeido2.ValueChanged
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
        ' The inner values follow the same pattern as the first pair: the label shows
        ' "innerStability" read back from UnitDataN.
        lblStabValue2.Text = CInt(UnitDataN("innerStability")).ToString
    End Sub

    Private Sub trkStab2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkStab2.ValueChanged
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
        lblSeidoValue2.Text = CInt(UnitDataN("innerAccuracy")).ToString
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        ' Nothing is deleted unless the user answers Yes, but imgMain is refreshed whichever
        ' answer is given.
        If MessageDialog.Show(GetText("CautionMes"), GetText("MsgboxTitleWarning"), MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            UnitDataN("autoModelDelete") = 0

            ' The model state is read again after the delete, so the buttons follow what the unit
            ' reports rather than assuming that the delete worked.
            If CheckExistModelData() = False Then
                lblModelRegMes.Visible = True
                btnDel.Enabled = False
                btnModelDisp.Enabled = False
                ' If model display was active, shown by the button text equalling "ModelDispEnd",
                ' the display is ended as well: settings are enabled again, the text is reset,
                ' "dispimagekind" goes back to 0 and re-registration is disabled.
                If btnModelDisp.Text = GetText("ModelDispEnd") Then
                    figsetSetting.Enabled = True
                    btnModelDisp.Text = GetText("ModelDisp")
                    UnitDataN("dispimagekind") = 0
                    btnReRegist.Enabled = False
                End If
            Else
                lblModelRegMes.Visible = False
                btnDel.Enabled = True
                btnModelDisp.Enabled = True
            End If

        End If

        imgMain.Refresh()

    End Sub

    Private Function CheckExistModelData() As Boolean
        ' Only a "ModelExistState" of exactly 0 means there is no model; any other value,
        ' including a negative one, counts as a model being present.
        If UnitDataN("ModelExistState") = 0 Then
            CheckExistModelData = False
        Else
            CheckExistModelData = True
        End If
    End Function

    Private Sub valRotdeg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valRotdeg.ValueChanged
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub

    '**********************************************
    'Name   :btnMeasureRef_Click
    'Action :基準位置自動測定処理
    '***********************************************
    Private Sub btnMeasureRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeasureRef.Click

        UnitDataN("measureReference") = 0
        ' StopChangeEvent is set only for the two position writes and is cleared after them, so
        ' the copy from "referencePosX" and "referencePosY" is marked off from user edits.
        stdsetRefPos.StopChangeEvent = True
        stdsetRefPos.PositionX = UnitDataN("referencePosX")
        stdsetRefPos.PositionY = UnitDataN("referencePosY")
        stdsetRefPos.StopChangeEvent = False
        imgMain.Refresh()
    End Sub

    Private Sub btnSensitiveModelSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSensitiveModelSetting.Click
        If Not bInit Then Exit Sub

        ' bInit is cleared while the panels switch, so bInit-guarded handlers ignore any events
        ' the visibility change raises; the guard above also ignores a click while a switch is
        ' under way.
        bInit = False
        grpPanelPage1.Visible = False
        grpPanelPage2.Visible = True
        bInit = True
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        If Not bInit Then Exit Sub

        bInit = False
        grpPanelPage1.Visible = True
        grpPanelPage2.Visible = False
        bInit = True
    End Sub

    Private Sub btnClearNotArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearNotArea.Click
        Dim areaNo As Integer
        Dim ret As Integer
        Dim CautionFlg As Integer = 0
        Dim DisableAreaCnt As Integer

        If Not bInit Then Exit Sub

        bInit = False

        ' When "plainInspection" is 1, one "ClearAreaDisable" call does the work; otherwise each
        ' of the areas 1 to 100 is handled one by one.
        If UnitDataN("plainInspection") = 1 Then
            ret = SetUnitData("ClearAreaDisable", 0)

            '以下範囲指定された時の処理
        Else
            ' Area numbers start at 1. Each area whose kind is not -1 gets kind 0 and is enabled.
            ' The area number goes in the upper 16 bits and the value in the lower bits, so area 3
            ' sends 196608 for kind 0 and 196609 for enabled.
            For areaNo = 1 To 100

                '項目黒が選択されている時は、その他も黒に設定する
                If SetUnitData("GetAreaItemKind", areaNo) <> -1 Then
                    '項目を黒にする
                    SetUnitData("SetAreaItemKind", areaNo * &H10000)
                    SetUnitData("SetAreaEnabled", areaNo * &H10000 + 1)

                    ret = SetUnitData("ChangeAreaItem", 0)
                    '構造化要素の結合時にエラーになった時、警告はだす
                    If ret = -5 Then
                        ' CautionFlg only records that some area returned -5, so the warning is
                        ' shown once after the loop, however many areas failed.
                        CautionFlg = 1
                    End If
                End If
            Next
        End If


        If CautionFlg = 1 Then
            MessageDialog.Show(GetText("Message5"), GetText("MsgboxTitleWarning"), Windows.Forms.MessageBoxButtons.OK)
        End If

        '無効項目があるカウント取得
        DisableAreaCnt = UnitDataN("DisableAreaCount")
        '無効項目がない時は注意書き表示
        If DisableAreaCnt = 0 Then
            ' The caution label is shown only when "DisableAreaCount" is 0.
            lblAreaCautionMes.Visible = True
        Else
            lblAreaCautionMes.Visible = False
        End If

        '表示更新
        bInit = True
        ' bInit is restored before the refresh, so later control events are handled normally
        ' again.
        imgMain.Refresh()
    End Sub


    Private Sub imgMain_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseUp
        Dim areaNo As Integer
        Dim tab As Integer
        Dim devi As Integer

        tab = tcNormal.SelectedIndex()                       '選択中のタブ番号
        ' The area menu opens only on the first tab and only when imgMain.subNo is 1.
        If tab <> 0 Then Exit Sub

        If chkPlainAreaInspection.Value = 0 Then
            ' Whether the color item is available depends first on the plain-area check box; a
            ' disabled area below turns it off again.
            MenuItemColorData.Enabled = 0
        Else
            MenuItemColorData.Enabled = 1
        End If

        If imgMain.subNo = 1 Then
            Dim pos As Point

            '設定範囲内でクリックしたか
            pos = imgMain.GetLawPoint(e.X, e.Y)
            ' The image point is packed as X*65536+Y, so (120,45) becomes 7864365. A negative
            ' result means the click hit no area, and then no menu is shown.
            areaNo = SetUnitData("PositionAreaNo", pos.X * 65536 + pos.Y)
            devi = SetUnitData("GetDeviation", pos.X * 65536 + pos.Y)
            If areaNo >= 0 Then
                '無効項目をクリックした時は項目指定は無効
                If SetUnitData("GetAreaItemKind", areaNo) = -1 Then
                    MenuItemSearch.Enabled = 0
                    MenuItemColorData.Enabled = 0
                Else
                    MenuItemSearch.Enabled = 1
                End If
                ' The title shows the area number minus one. The menu handlers split this text on
                ' ":" and add one back, so area 4 shows 3 and is parsed back to 4. The "AREA" text
                ' must therefore end in a colon, and the number must come after it.
                MenuItemTitle.Text = GetText("AREA") + (areaNo - 1).ToString()           '番号を表示
                ' A deviation of -1 shows the result text instead of a number, with the fault text
                ' added when the area kind is -1.
                If devi = -1 Then
                    If SetUnitData("GetAreaItemKind", areaNo) = -1 Then
                        MenuItemDeviation.Text = GetText("DEVIATION") + GetText("RESULT") + GetText("FAULT")
                    Else
                        MenuItemDeviation.Text = GetText("DEVIATION") + GetText("RESULT")
                    End If
                Else
                    MenuItemDeviation.Text = GetText("DEVIATION") + devi.ToString()
                End If
                '保存されている項目をCheckedに設定する  0:外観情報(ＤＣ)1:色情報(ＳＣ)
                If SetUnitData("GetAreaItemKind", areaNo) = -1 Then
                    MenuItemSearch.Checked = 0
                    MenuItemColorData.Checked = 0
                    MenuItemOFF.Checked = 1
                ElseIf SetUnitData("GetAreaItemKind", areaNo) = 0 And SetUnitData("GetAreaEnabled", areaNo) = 1 Then
                    MenuItemSearch.Checked = 1
                    MenuItemColorData.Checked = 0
                    MenuItemOFF.Checked = 0
                ElseIf SetUnitData("GetAreaItemKind", areaNo) = 1 And SetUnitData("GetAreaEnabled", areaNo) = 1 Then
                    MenuItemSearch.Checked = 0
                    MenuItemColorData.Checked = 1
                    MenuItemOFF.Checked = 0
                Else
                    MenuItemSearch.Checked = 0
                    MenuItemColorData.Checked = 0
                    MenuItemOFF.Checked = 1
                End If
                ' The menu opens 35 pixels right of and below the click point.
                ContextAreaEnabled.Show(imgMain, New Point(e.X + 35, e.Y + 35))
            End If
        End If
    End Sub

    Private Sub MenuItemSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearch.Click
        Dim areaNo As Integer
        Dim ret As Integer
        Dim DisableAreaCnt As Integer
        Dim mstr() As String
        Dim str As String

        str = MenuItemTitle.Text        '選ばれた項目のテキスト  例「範囲3」
        mstr = str.Split(CChar(":"))
        ' Parsing throws if the title has no ":" or if the text after it is not an integer.
        areaNo = Integer.Parse(mstr(1)) + 1        '構造体の配列番号は1から
        ' The area is packed into the upper 16 bits, and its kind (0 here) and enabled flag go in
        ' the lower bits, as in btnClearNotArea_Click. "ChangeAreaItem" is then called to apply
        ' the change.
        SetUnitData("SetAreaItemKind", areaNo * &H10000 + 0)       '0:外観情報(ＤＣ)1:色情報(ＳＣ)
        SetUnitData("SetAreaEnabled", areaNo * &H10000 + 1)
        ret = SetUnitData("ChangeAreaItem", 0)
        '構造化要素の結合時にエラーになった時、警告はだす
        If ret = -5 Then
            MessageDialog.Show(GetText("Message6"), GetText("MsgboxTitleWarning"), Windows.Forms.MessageBoxButtons.OK)
        End If

        '無効項目があるカウント取得
        DisableAreaCnt = UnitDataN("DisableAreaCount")
        '無効項目がない時は注意書き表示
        If DisableAreaCnt = 0 Then
            lblAreaCautionMes.Visible = True
        Else
            lblAreaCautionMes.Visible = False
        End If

        '表示更新
        imgMain.Refresh()
    End Sub

    Private Sub MenuItemColorData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemColorData.Click
        Dim areaNo As Integer
        Dim ret As Integer
        Dim DisableAreaCnt As Integer
        Dim mstr() As String
        Dim str As String

        str = MenuItemTitle.Text        '選ばれた項目のテキスト  例「範囲3」
        mstr = str.Split(CChar(":"))
        areaNo = Integer.Parse(mstr(1)) + 1        '構造体の配列番号は1から
        ' Same as the Search item, but with kind 1; a -5 result gives the same "Message6" warning.
        SetUnitData("SetAreaItemKind", areaNo * &H10000 + 1)       '0:外観情報(ＤＣ)1:色情報(ＳＣ)
        SetUnitData("SetAreaEnabled", areaNo * &H10000 + 1)
        ret = SetUnitData("ChangeAreaItem", 0)
        '構造化要素の結合時にエラーになった時、警告はだす
        If ret = -5 Then
            MessageDialog.Show(GetText("Message6"), GetText("MsgboxTitleWarning"), Windows.Forms.MessageBoxButtons.OK)
        End If

        '無効項目があるカウント取得
        DisableAreaCnt = UnitDataN("DisableAreaCount")
        '無効項目がない時は注意書き表示
        If DisableAreaCnt = 0 Then
            lblAreaCautionMes.Visible = True
        Else
            lblAreaCautionMes.Visible = False
        End If

        '表示更新
        imgMain.Refresh()
    End Sub

    Private Sub MenuItemOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemOFF.Click
        Dim areaNo As Integer
        Dim DisableAreaCnt As Integer
        Dim mstr() As String
        Dim str As String

        str = MenuItemTitle.Text        '選ばれた項目のテキスト  例「範囲3」
        mstr = str.Split(CChar(":"))
        areaNo = Integer.Parse(mstr(1)) + 1        '構造体の配列番号は1から
        ' Only the enabled flag is cleared: the kind stays stored and "ChangeAreaItem" is not
        ' called. Choosing Search or Color later writes both kind and enabled again.
        SetUnitData("SetAreaEnabled", areaNo * &H10000 + 0)
        '無効項目があるカウント取得
        DisableAreaCnt = UnitDataN("DisableAreaCount")
        '無効項目がない時は注意書き表示
        If DisableAreaCnt = 0 Then
            lblAreaCautionMes.Visible = True
        Else
            lblAreaCautionMes.Visible = False
        End If

        '表示更新
        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Same change-marking pattern as the other parameter handlers; this method and the next one
    ''' have no Handles clause.
    ''' </summary>
    Private Sub RadioButtonEx19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub

    Private Sub RadioButtonEx20_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub

    ''' <summary>
    ''' Changing plain-area inspection only marks the settings as changed here. The mouse-up handler
    ''' reads the check box value when the area menu opens.
    ''' </summary>
    Private Sub chkPlainAreaInspection_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPlainAreaInspection.CheckStateChanged
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub

    Private Sub ValueSetControl1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ValueSetControl1.ValueChanged
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub

    ''' <summary>
    ''' This method also handles ValueSetControl1, so one change to that control runs both this
    ''' handler and the one above.
    ''' </summary>
    Private Sub ValueSetControl2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ValueSetControl2.ValueChanged, ValueSetControl1.ValueChanged
        If Not bInit Then Exit Sub
        bDataChange = True
        figsetSetting.CautionMessage = GetText("Message1")
        figsetSetting.Caution()
    End Sub

End Class
