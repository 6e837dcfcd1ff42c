' Drives a dialog with two groups of point inputs. On load it fills the localized texts and
' gathers each group's X and Y input boxes into calcBoxList, then sets which boxes and parameter
' groups are enabled. The point-count, input-mode and function radio handlers all funnel into
' UpdateCalcBox or UpdateParameterTab. Those two read the stored values through UnitDataN and
' UnitDataS rather than the controls, so they reflect whatever that data holds when the event
' fires. calcBoxList must be filled before UpdateCalcBox runs, which Load does first. Switching
' tabs moves one shared set of buttons, image and zoom controls onto the page shown.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " Local Variable "
#End Region

#Region " Class Initialization "
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Debug MGN
        imgMain.magnification = -1.0
        imgMain.unitNo = unitNo

        ' Form Language 
        tabMenu1.Text = GetText("SelectFunction")
        tabMenu2.Text = GetText("ParamLine0")
        tabMenu3.Text = GetText("ParamLine1")
        tabMenu4.Text = GetText("ParamPoint")
        tabMenu5.Text = GetText("OutputParam")

        lblNoiseCancel.Text = GetText("NoiseCancel")
        rdoDo.Text = GetText("Do")
        rdoDoNot.Text = GetText("DoNot")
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

        lblNoiseCancel1.Text = GetText("NoiseCancel")
        rdoDo1.Text = GetText("Do")
        rdoDoNot1.Text = GetText("DoNot")
        lblPoints1.Text = GetText("PointNum")
        lblMethod1.Text = GetText("Method")
        rdoUnit1.Text = GetText("Unit")
        rdoCalc1.Text = GetText("Calc")
        lblP100.Text = GetText("Point0")
        lblP101.Text = GetText("Point1")
        lblP102.Text = GetText("Point2")
        lblP103.Text = GetText("Point3")
        lblP104.Text = GetText("Point4")
        lblP105.Text = GetText("Point5")
        lblP106.Text = GetText("Point6")
        lblP107.Text = GetText("Point7")

        ' 設定点入力Box
        calcBoxList(0, 0) = calX0
        calcBoxList(0, 1) = calY0
        calcBoxList(0, 2) = calX1
        calcBoxList(0, 3) = calY1
        calcBoxList(0, 4) = calX2
        calcBoxList(0, 5) = calY2
        calcBoxList(0, 6) = calX3
        calcBoxList(0, 7) = calY3
        calcBoxList(0, 8) = calX4
        calcBoxList(0, 9) = calY4
        calcBoxList(0, 10) = calX5
        calcBoxList(0, 11) = calY5
        calcBoxList(0, 12) = calX6
        calcBoxList(0, 13) = calY6
        calcBoxList(0, 14) = calX7
        calcBoxList(0, 15) = calY7
        calcBoxList(1, 0) = calX100
        calcBoxList(1, 1) = calY100
        calcBoxList(1, 2) = calX101
        calcBoxList(1, 3) = calY101
        calcBoxList(1, 4) = calX102
        calcBoxList(1, 5) = calY102
        calcBoxList(1, 6) = calX103
        calcBoxList(1, 7) = calY103
        calcBoxList(1, 8) = calX104
        calcBoxList(1, 9) = calY104
        calcBoxList(1, 10) = calX105
        calcBoxList(1, 11) = calY105
        calcBoxList(1, 12) = calX106
        calcBoxList(1, 13) = calY106
        calcBoxList(1, 14) = calX107
        calcBoxList(1, 15) = calY107

        ' Each pair of boxes gets the localized point name plus an axis suffix, such as the
        ' "Point3" text followed by " : X".
        For i As Integer = 0 To MAX_POINTS - 1
            calcBoxList(0, i * 2).Caption = GetText("Point" & i.ToString) & " : X"
            calcBoxList(0, i * 2 + 1).Caption = GetText("Point" & i.ToString) & " : Y"
            calcBoxList(1, i * 2).Caption = GetText("Point" & i.ToString) & " : X"
            calcBoxList(1, i * 2 + 1).Caption = GetText("Point" & i.ToString) & " : Y"
        Next

        ' 設定点文字
        calXP0.Caption = GetText("Point") & " : X"
        calYP0.Caption = GetText("Point") & " : Y"

        ' 座標設定コントロール初期設定
        coorsetpos.CalibrationModeSupport = True
        coorsetpos.ScrollModeSupport = True

        ' 各点の使用にしたがって入力停止
        UpdateCalcBox(0)
        UpdateCalcBox(1)

        ' パラメータタブの表示切り替え
        UpdateParameterTab()

        ' タブコントロールに設定
        tsbNormal.TabControl = tcNormal

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ＯＫボタン

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' キャンセル

        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' ヘルプ
        ShowHelp(GetText("HelpFile"))

    End Sub

    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' タブのインデックスが変わった時

        Dim index As Integer

        index = tcNormal.SelectedIndex

        ' SelectedIndex is -1 when no page is selected, and indexing TabPages with it would throw.
        If index < 0 Then
            Exit Sub
        End If

        ' タブページへ移動してからコントロールを追加
        tcNormal.TabPages(index).Controls.Add(btnOK)
        tcNormal.TabPages(index).Controls.Add(btnCancel)
        tcNormal.TabPages(index).Controls.Add(btnHelp)
        tcNormal.TabPages(index).Controls.Add(imgMain)
        tcNormal.TabPages(index).Controls.Add(zoomMain)

    End Sub

    Private Sub valPoints_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valPoints.ValueChanged
        ' 設定点数変更時

        UpdateCalcBox(0)

    End Sub

    Private Sub valPoints1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valPoints1.ValueChanged
        ' 設定点数変更時

        UpdateCalcBox(1)

    End Sub

    ''' <summary>
    ''' Checking one radio button unchecks its partner, so both raise CheckedChanged and
    ''' UpdateCalcBox runs twice, which only repeats the same result.
    ''' </summary>
    Private Sub rdoUnit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUnit.CheckedChanged, rdoCalc.CheckedChanged
        ' 入力値モード変更時

        UpdateCalcBox(0)

    End Sub

    Private Sub rdoUnit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUnit1.CheckedChanged, rdoCalc1.CheckedChanged
        ' 入力値モード変更時

        UpdateCalcBox(1)

    End Sub

    Private Sub rdoLine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoLine.CheckedChanged, rdoCrossAngle.CheckedChanged, rdoDistance.CheckedChanged
        ' ラジオボタン状態変化
        UpdateParameterTab()

    End Sub
#End Region

#Region " Private Sub "
    Private Sub UpdateCalcBox(ByVal index As Integer)
        ' パラメータ更新
        '  index  : 設定グループ

        Dim inputMode As Integer
        Dim pointNum As Integer
        Dim i As Integer

        ' インデックス範囲外
        If index < 0 Or index > 1 Then
            Exit Sub
        End If

        ' 入力値モード取得
        inputMode = CInt(UnitDataN("method" & index.ToString))

        ' 着目点モード
        If inputMode = 1 Then
            pointNum = CInt(UnitDataN("pointNum" & index.ToString))

            ' The stored count is clamped so both loops stay inside the array. A negative count
            ' enables nothing, and a value above MAX_POINTS enables every pair.
            If pointNum < 0 Then
                pointNum = 0
            ElseIf pointNum > MAX_POINTS Then
                pointNum = MAX_POINTS
            End If

            ' With pointNum 3, pairs 0 to 2 are enabled here and the next loop disables pairs 3 up
            ' to MAX_POINTS-1. If pointNum is 0 this loop does not run and the next loop disables
            ' all pairs.
            For i = 0 To pointNum - 1
                calcBoxList(index, i * 2).Enabled = True
                calcBoxList(index, i * 2 + 1).Enabled = True
            Next

            For i = pointNum To MAX_POINTS - 1
                calcBoxList(index, i * 2).Enabled = False
                calcBoxList(index, i * 2 + 1).Enabled = False
            Next

            Exit Sub
        End If

        ' 座標計算モード
        For i = 0 To MAX_POINTS - 1
            calcBoxList(index, i * 2).Enabled = False
            calcBoxList(index, i * 2 + 1).Enabled = False

            ' The key offsets group 1 past all of group 0's entries. For example, if MAX_POINTS is
            ' 8, group 1's point 2 X reads "setupData20" (16 + 4) and its Y reads "setupData21".
            calcBoxList(index, i * 2).CalculateStr = UnitDataS("setupData" & (MAX_POINTS * 2 * index + i * 2).ToString)
            calcBoxList(index, i * 2 + 1).CalculateStr = UnitDataS("setupData" & (MAX_POINTS * 2 * index + i * 2 + 1).ToString)
        Next

    End Sub

    Private Sub UpdateParameterTab()
        ' パラメータタブ UI更新

        Select Case CInt(UnitDataN("functionType"))
            Case 0
                ' 指定なし
                grpParamLine1.Enabled = False
                grpParamPoint.Enabled = False

            Case 1
                ' 直線
                grpParamLine1.Enabled = True
                grpParamPoint.Enabled = False

            Case 2
                ' 設定点
                grpParamLine1.Enabled = False
                grpParamPoint.Enabled = True
        End Select

    End Sub
#End Region

End Class
