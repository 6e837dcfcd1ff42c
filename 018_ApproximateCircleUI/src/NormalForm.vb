''' <summary>
''' A settings dialog that captions its controls through GetText and keeps sixteen calculation boxes
''' in one array as X/Y pairs for up to eight points. On load, and whenever the point count or
''' either radio button changes, UpdateCalcBox reads the method and point count from unit data, not
''' from the controls, and enables or fills the boxes to match. Switching tabs moves the shared
''' buttons, image and zoom controls onto the selected page. OK and Cancel close the form with the
''' matching DialogResult.
''' </summary>
Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Upper bound for the point count; UpdateCalcBox clamps the stored count to this.
    ''' </summary>
    Private Const MAX_POINTS = 8
    ''' <summary>
    ''' Sixteen slots (indices 0 to 15). The box for point i's X sits at 2*i and its Y at 2*i+1.
    ''' </summary>
    Private calcBoxList(MAX_POINTS * 2 - 1) As FZ_CustomControl.CalculationBox

    '-------------------------------------------------------------------------------
    ' フォーム ロード
    '-------------------------------------------------------------------------------
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '最大倍率にする
        imgMain.magnification = -1

        '選択ユニット番号
        imgMain.unitNo = unitNo

        'キャプション
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")

        tabMenu1.Text = GetText("ParamSet")
        tabMenu2.Text = GetText("OutputParam")

        lblPoints.Text = GetText("PointNum")
        lblMethod.Text = GetText("Method")

        rdoUnit.Text = GetText("Unit")
        rdoCalc.Text = GetText("Calc")

        lblP0.Text = GetText("Point0")
        lblP1.Text = GetText("Point1")
        lblP2.Text = GetText("Point2")
        lblP3.Text = GetText("Point3")
        lblP4.Text = GetText("Point4")
        lblP5.Text = GetText("Point5")
        lblP6.Text = GetText("Point6")
        lblP7.Text = GetText("Point7")

        calX0.Caption = GetText("Point0") + " : X"
        calY0.Caption = GetText("Point0") + " : Y"
        calX1.Caption = GetText("Point1") + " : X"
        calY1.Caption = GetText("Point1") + " : Y"
        calX2.Caption = GetText("Point2") + " : X"
        calY2.Caption = GetText("Point2") + " : Y"
        calX3.Caption = GetText("Point3") + " : X"
        calY3.Caption = GetText("Point3") + " : Y"
        calX4.Caption = GetText("Point4") + " : X"
        calY4.Caption = GetText("Point4") + " : Y"
        calX5.Caption = GetText("Point5") + " : X"
        calY5.Caption = GetText("Point5") + " : Y"
        calX6.Caption = GetText("Point6") + " : X"
        calY6.Caption = GetText("Point6") + " : Y"
        calX7.Caption = GetText("Point7") + " : X"
        calY7.Caption = GetText("Point7") + " : Y"

        ' This fill order sets the 2*i / 2*i+1 layout that UpdateCalcBox indexes by. It must
        ' finish before the UpdateCalcBox call below, or that call meets empty slots.
        calcBoxList(0) = calX0
        calcBoxList(1) = calY0
        calcBoxList(2) = calX1
        calcBoxList(3) = calY1
        calcBoxList(4) = calX2
        calcBoxList(5) = calY2
        calcBoxList(6) = calX3
        calcBoxList(7) = calY3
        calcBoxList(8) = calX4
        calcBoxList(9) = calY4
        calcBoxList(10) = calX5
        calcBoxList(11) = calY5
        calcBoxList(12) = calX6
        calcBoxList(13) = calY6
        calcBoxList(14) = calX7
        calcBoxList(15) = calY7

        coorsetpos.CalibrationModeSupport = True
        coorsetpos.ScrollModeSupport = True

        UpdateCalcBox()

        ' 上部メニューボタン
        tsbNormal.TabControl = tcNormal

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close so the code that showed the form reads OK, not a
        ' default result.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        FZ_FormBase.FZ_FormBase.ShowHelp(GetText("HelpFile"))
    End Sub

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim index As Integer = tcNormal.SelectedIndex

        ' SelectedIndex is -1 when no tab is selected, so nothing is moved then.
        If index >= 0 Then
            ' Adding a control to another page's collection reparents it, so these shared controls
            ' follow the visible tab.
            tcNormal.TabPages(index).Controls.Add(btnOK)
            tcNormal.TabPages(index).Controls.Add(btnCancel)
            tcNormal.TabPages(index).Controls.Add(btnHelp)
            tcNormal.TabPages(index).Controls.Add(imgMain)
            tcNormal.TabPages(index).Controls.Add(zoomMain)
        End If
    End Sub

    '入力点数が変更されたときのイベント処理
    Private Sub valPoints_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles valPoints.ValueChanged
        UpdateCalcBox()
    End Sub

    '設定方法が変更されたときのイベント処理
    Private Sub rdoUnit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoUnit.CheckedChanged, rdoCalc.CheckedChanged
        ' One handler serves both radio buttons. A switch raises CheckedChanged on each of them,
        ' so the boxes are refreshed twice.
        UpdateCalcBox()
    End Sub

    'ユニットデータの値を基に、追加の設定データ入力ボックスの入力可能非可能、数値の表示等を行う
    Private Sub UpdateCalcBox()
        ' A method of 1 takes the per-point branch. Any other value disables every box and loads
        ' stored strings.
        Dim method As Integer = CInt(UnitDataN("method"))
        If method = 1 Then
            '各座標を入力する場合
            Dim pointNum As Integer = CInt(UnitDataN("pointNum"))
            ' Clamp to 0..MAX_POINTS. A count of 3 enables boxes 0 to 5 and disables 6 to 15. A
            ' count of 12 becomes 8, and -2 becomes 0, which disables all.
            If pointNum < 0 Then pointNum = 0
            If pointNum > MAX_POINTS Then pointNum = MAX_POINTS

            For index As Integer = 0 To pointNum - 1
                calcBoxList(index * 2).Enabled = True
                calcBoxList(index * 2 + 1).Enabled = True
            Next

            ' When pointNum equals MAX_POINTS this loop runs zero times.
            For index As Integer = pointNum To MAX_POINTS - 1
                calcBoxList(index * 2).Enabled = False
                calcBoxList(index * 2 + 1).Enabled = False
            Next
        Else
            '演算式を入力する場合
            For index As Integer = 0 To MAX_POINTS - 1
                calcBoxList(index * 2).Enabled = False
                calcBoxList(index * 2 + 1).Enabled = False

                ' The key suffix equals the box index, so point 3 reads setupData6 and setupData7.
                ' Only this branch loads CalculateStr; the per-point branch leaves box contents
                ' untouched.
                calcBoxList(index * 2).CalculateStr = UnitDataS("setupData" + (index * 2).ToString)
                calcBoxList(index * 2 + 1).CalculateStr = UnitDataS("setupData" + (index * 2 + 1).ToString)
            Next
        End If
    End Sub
End Class
