Imports FZ_CustomControl
Imports FZ_FormBase.FZ_FormBase
Imports FZ_FormBase.DispFormBase
Imports FZ_FormBase.BtnBase
Imports FZ_FormBase.SettingFile
Imports FZ_FormBase.ConstBase
Imports ProcItemForm.ProcItemForm


Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '----------------------------------------------------
    'グラフ範囲（上限）数値ボックスの値が変化した時
    '----------------------------------------------------
    Private Sub numWarningMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numWarningMax.ValueChanged

        '警告メッセージをOFF
        lblWarningMes3.Visible = False
        ' Both warning labels are hidden at the start of every change. They reappear only when the
        ' judgment-max clamp below fires, so a warning never outlives the value that raised it.
        lblWarningMes4.Visible = False

        '警告値の入力値が逆転しないよう設定（下限値より小さくならないよう設定）
        If (numWarningMax.Measurement < numWarningMin.Measurement) Then
            ' A warning maximum below the warning minimum is pulled up to equal it, so the pair
            ' may meet but never cross. For example, max 3 against min 5 becomes 5.
            numWarningMax.Measurement = numWarningMin.Measurement
            ' This pass ends before the slider sync and the step-button checks, so trkWarningMax
            ' and the step buttons keep their previous state here.
            Exit Sub
        End If

        '判定用最大値より大きくないよう設定
        If (numWarningMax.Measurement > numJudgeMax.Measurement) Then
            ' The judgment maximum caps the warning maximum. For example, a warning max of 12
            ' against a judgment max of 10 is cut to 10, and both warning labels are shown.
            numWarningMax.Measurement = numJudgeMax.Measurement
            '後ろに警告メッセージを表示
            lblWarningMes3.Visible = True
            ' The labels stay visible until the next change of either warning box hides them again
            ' at its start.
            lblWarningMes4.Visible = True
            ' As with the ordering clamp, this exit skips the slider sync, the button checks and
            ' the redraw.
            Exit Sub
        End If

        ' Reached only when the value is within both bounds. The slider follows the box before the
        ' step buttons are judged.
        Call TrackBarValueSet(trkWarningMax, numWarningMax)

        '最大最小値チェック
        If numWarningMax.MaxValue = numWarningMax.Value Then
            ' The end checks compare Value with the box's own MaxValue and MinValue, while the
            ' clamps above use Measurement against the other boxes.
            btnWarningUpR.Enabled = False
        Else
            btnWarningUpR.Enabled = True
        End If
        If numWarningMax.MinValue = numWarningMax.Value Then
            ' The downward step is disabled only at the box's MinValue, not at the warning
            ' minimum, so btnWarningUpL stays enabled when the maximum sits on the minimum.
            btnWarningUpL.Enabled = False
        Else
            btnWarningUpL.Enabled = True
        End If

        ' Redraws the graph only after an accepted value; both early exits above leave imgMain
        ' unrefreshed in this pass.
        imgMain.Refresh()

    End Sub

    '----------------------------------------------------
    'グラフ範囲（下限）数値ボックスの値が変化した時
    '----------------------------------------------------
    Private Sub numWarningMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numWarningMin.ValueChanged

        '警告メッセージをOFF
        lblWarningMes3.Visible = False
        ' Hidden here for the same reason as in numWarningMax_ValueChanged; either warning box
        ' clears the shared labels.
        lblWarningMes4.Visible = False

        '上限と下限値の関係を逆転しないよう設定（上限値より大きくなっているかチェック）
        If (numWarningMax.Measurement < numWarningMin.Measurement) Then
            ' A warning minimum above the warning maximum is pulled down to equal it. For example,
            ' min 8 against max 6 becomes 6.
            numWarningMin.Measurement = numWarningMax.Measurement
            ' Ends this pass before the slider, the buttons and the redraw, as in the maximum
            ' handler.
            Exit Sub
        End If

        '判定用最小値より小さくならないよう設定
        If (numWarningMin.Measurement < numJudgeMin.Measurement) Then
            ' The judgment minimum floors the warning minimum. For example, 2 against a judgment
            ' min of 4 becomes 4, and the labels are shown.
            numWarningMin.Measurement = numJudgeMin.Measurement
            '後ろに警告メッセージを表示
            lblWarningMes3.Visible = True
            lblWarningMes4.Visible = True
            ' Skips the slider sync and button checks, like the ordering exit above.
            Exit Sub
        End If
        ' Only a value inside both bounds reaches the slider sync.
        Call TrackBarValueSet(trkWarningMin, numWarningMin)

        '最大最小値チェック
        If numWarningMin.MaxValue = numWarningMin.Value Then
            ' The upward step button for the minimum is disabled at the box's MaxValue, compared
            ' through Value.
            btnWarningDwnR.Enabled = False
        Else
            btnWarningDwnR.Enabled = True
        End If
        If numWarningMin.MinValue = numWarningMin.Value Then
            ' Disabled at the box's MinValue only; the judgment minimum is enforced by the clamp
            ' above, not by this button state.
            btnWarningDwnL.Enabled = False
        Else
            btnWarningDwnL.Enabled = True
        End If

        ' Redraws after the accepted minimum.
        imgMain.Refresh()

    End Sub

    '----------------------------------------------------
    '上（上限）ボタンを押した時
    '----------------------------------------------------
    Private Sub btnWarningUpR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarningUpR.Click
        '判定用最大値以上にセットすることはできない。
        '上限値が下限値以下にならない
        If (numWarningMax.Measurement + MoveUnit) < (numWarningMin.Measurement) Then
            ' For a positive MoveUnit this branch is taken only when the maximum already lies more
            ' than one step below the minimum. For example, max 2, min 5 and step 1 give 3 < 5, so
            ' max becomes 5.
            numWarningMax.Measurement = numWarningMin.Measurement
        Else
            ' The ordinary step, e.g. max 7 with MoveUnit 0.5 becomes 7.5.
            numWarningMax.Measurement = numWarningMax.Measurement + MoveUnit
        End If
        If (numWarningMax.Measurement > numJudgeMax.Measurement) Then
            ' Applied after the step, so 9.8 plus 0.5 under a judgment max of 10 lands on 10.
            numWarningMax.Measurement = numJudgeMax.Measurement
        End If
        ' The click path resyncs the slider itself, since no timer tick is involved.
        Call TrackBarValueSet(trkWarningMax, numWarningMax)
        imgMain.Refresh()
    End Sub

    '----------------------------------------------------
    '上（上限）ボタンを押した時
    '----------------------------------------------------
    Private Sub btnWarningUpL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarningUpL.Click
        ' Does nothing while bInit is False. The same guard opens the other judge, warning and
        ' graph range step handlers and the timer; btnWarningUpR_Click and the move and size
        ' buttons have none.
        If bInit = False Then
            ' A click before initialization changes nothing.
            Exit Sub
        End If
        '上限値が下限値以下にならない
        If (numWarningMax.Measurement - MoveUnit) < (numWarningMin.Measurement) Then
            ' The stepped-down maximum may not go below the minimum. For example, max 5.2, min 5
            ' and step 0.5 give 4.7 < 5, so max becomes 5.
            numWarningMax.Measurement = numWarningMin.Measurement
        Else
            ' The ordinary step down by MoveUnit.
            numWarningMax.Measurement = numWarningMax.Measurement - MoveUnit
        End If
        If (numWarningMax.Measurement > numJudgeMax.Measurement) Then
            ' Checked on a downward step too, so a maximum that already exceeded the judgment max
            ' is pulled back to it.
            numWarningMax.Measurement = numJudgeMax.Measurement
        End If
        ' Resyncs trkWarningMax and then redraws, in the same order as the upward click.
        Call TrackBarValueSet(trkWarningMax, numWarningMax)
        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタンを押した時
    '----------------------------------------------------
    Private Sub btnWarningDwnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarningDwnR.Click
        If bInit = False Then
            ' Guarded like the other warning step clicks.
            Exit Sub
        End If
        '下限値が上限値以上にならない
        If (numWarningMax.Measurement) < (numWarningMin.Measurement + MoveUnit) Then
            ' The raised minimum may not pass the maximum. For example, min 5.8, max 6 and step
            ' 0.5 give 6.3 > 6, so min becomes 6.
            numWarningMin.Measurement = numWarningMax.Measurement
        Else
            ' The ordinary step up by MoveUnit.
            numWarningMin.Measurement = numWarningMin.Measurement + MoveUnit
        End If
        '判定用最小値より小さくならないよう設定
        If (numWarningMin.Measurement < numJudgeMin.Measurement) Then
            ' Raises the minimum to the judgment minimum, which matters when the minimum had
            ' started below it.
            numWarningMin.Measurement = numJudgeMin.Measurement
        End If
        ' trkWarningMin follows the box before the graph is redrawn.
        Call TrackBarValueSet(trkWarningMin, numWarningMin)
        imgMain.Refresh()
    End Sub

    '----------------------------------------------------
    '下（下限）ボタンを押した時
    '----------------------------------------------------
    Private Sub btnWarningDwnL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarningDwnL.Click
        If bInit = False Then
            ' Guarded like the other warning step clicks.
            Exit Sub
        End If
        '下限値が上限値以上にならない
        If (numWarningMax.Measurement) < (numWarningMin.Measurement - MoveUnit) Then
            ' The test compares the maximum with the lowered minimum, so for a positive MoveUnit
            ' it fires only when the minimum already sits more than one step above the maximum.
            numWarningMin.Measurement = numWarningMax.Measurement
        Else
            ' The ordinary step down by MoveUnit.
            numWarningMin.Measurement = numWarningMin.Measurement - MoveUnit
        End If
        '判定用最小値より小さくならないよう設定
        If (numWarningMin.Measurement < numJudgeMin.Measurement) Then
            ' A step below the judgment minimum is held at it. For example, min 4.2, judgment min
            ' 4 and step 0.5 give 3.7, which becomes 4.
            numWarningMin.Measurement = numJudgeMin.Measurement
        End If
        ' Resyncs trkWarningMin and redraws.
        Call TrackBarValueSet(trkWarningMin, numWarningMin)
        imgMain.Refresh()
    End Sub

#Region "グラフ範囲(上下限値)の設定"
    '----------------------------------------------------
    '下限値の設定
    '----------------------------------------------------
    'グラフ下限値（上限）上限値の値が変化した時
    '----------------------------------------------------
    Private Sub numAreaMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAreaMax.ValueChanged
        ' StopChangeEvent stays True while this handler writes back corrected values and is
        ' cleared only on the last line. Any early Exit Sub added in between would leave it set.
        numAreaMax.StopChangeEvent = True

        '下限値が逆転しないよう設定（上限値より大きくなっているかチェック）
        If (numAreaMax.Measurement <= numAreaMin.Measurement) Then
            ' A maximum at or below the minimum goes 0.0001 above it, unless that passes the box's
            ' MaxValue. For example, min 10, MaxValue 100 and max 9 give 10.0001.
            If (numAreaMin.Measurement + 0.0001 > numAreaMax.MaxValue) Then
                ' Reached only when the minimum is within 0.0001 of MaxValue; the maximum then
                ' ties the minimum.
                numAreaMax.Measurement = numAreaMin.Measurement
            Else
                '最小単位ステップ
                numAreaMax.Measurement = numAreaMin.Measurement + 0.0001
            End If
        End If

        ' The slider is synced even when the value was just corrected.
        Call TrackBarValueSet(trkAreaMax, numAreaMax)

        '最大最小値チェック
        '一番上
        If numAreaMax.MaxValue = numAreaMax.Value Then
            ' The top step button is disabled when Value reaches the box's MaxValue.
            btnAreaUpR.Enabled = False
        Else
            btnAreaUpR.Enabled = True
        End If
        '一番下
        If numAreaMax.MinValue = numAreaMax.Value Then
            ' The bottom step button is disabled at the box's MinValue.
            btnAreaUpL.Enabled = False
        Else
            btnAreaUpL.Enabled = True
        End If

        ' Runs on every range change, including one just corrected above.
        DispMaxMin1()
        DispMaxMin2()

        ' Redraws before StopChangeEvent is cleared on the next line.
        imgMain.Refresh()
        ' Cleared last, which ends the window opened at the top of the handler.
        numAreaMax.StopChangeEvent = False

    End Sub

    '----------------------------------------------------
    'グラフ範囲（下限）数値ボックスの値が変化した時
    '----------------------------------------------------
    Private Sub numAreaMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAreaMin.ValueChanged
        ' Held True until the last line, as in numAreaMax_ValueChanged. Keep any new exit path
        ' from skipping the reset.
        numAreaMin.StopChangeEvent = True

        '上限と下限値の関係を逆転しないよう設定（上限値より大きくなっているかチェック）
        If (numAreaMin.Measurement >= numAreaMax.Measurement) Then
            ' A minimum at or above the maximum goes 0.0001 below it, unless that drops under the
            ' box's MinValue. For example, max 20 and min 25 give 19.9999.
            If (numAreaMin.MinValue > numAreaMax.Measurement - 0.0001) Then
                ' Reached only when the maximum is within 0.0001 of MinValue; the minimum then
                ' ties the maximum.
                numAreaMin.Measurement = numAreaMax.Measurement
            Else
                '最小単位ステップ
                numAreaMin.Measurement = numAreaMax.Measurement - 0.0001
            End If
        End If

        ' The slider follows the corrected or accepted value.
        Call TrackBarValueSet(trkAreaMin, numAreaMin)

        '最大最小値チェック
        '一番上
        If numAreaMin.MaxValue = numAreaMin.Value Then
            ' Button states follow the box's own limits through Value.
            btnAreaDwnR.Enabled = False
        Else
            btnAreaDwnR.Enabled = True
        End If
        '一番下
        If numAreaMin.MinValue = numAreaMin.Value Then
            ' Disabled at the bottom of the box's range.
            btnAreaDwnL.Enabled = False
        Else
            btnAreaDwnL.Enabled = True
        End If

        ' Called on every change of the minimum, as in the maximum handler.
        DispMaxMin1()
        DispMaxMin2()

        ' Redraws before StopChangeEvent is cleared.
        imgMain.Refresh()
        ' Cleared last, which ends the suppression window opened at the top.
        numAreaMin.StopChangeEvent = False

    End Sub


    '----------------------------------------------------
    '上（上限）ボタン(右)を押した時
    '----------------------------------------------------
    Private Sub btnAreaUpR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAreaUpR.Click
        ' Guards the click; the hold-repeat path has its own bInit check in the tick.
        If bInit = False Then
            Exit Sub
        End If

        '上限値が下限値以下にならない
        If (numAreaMax.Measurement + MOVEVALUE <= numAreaMin.Measurement) Then
            ' When one step would still leave the maximum at or below the minimum, it jumps to
            ' 0.0001 above the minimum.
            numAreaMax.Measurement = numAreaMin.Measurement + 0.0001
            '最大値を超えない
        ElseIf (numAreaMax.Measurement + MOVEVALUE) > numAreaMax.MaxValue Then
            ' Clamped to the box's MaxValue. For example, max 98, MOVEVALUE 5 and MaxValue 100
            ' give 100.
            numAreaMax.Measurement = numAreaMax.MaxValue
        Else
            ' The ordinary step up by MOVEVALUE.
            numAreaMax.Measurement = numAreaMax.Measurement + MOVEVALUE
        End If

        ' Resyncs trkAreaMax and redraws after the click step.
        Call TrackBarValueSet(trkAreaMax, numAreaMax)

        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '上（上限）ボタン(右)を押した時
    '----------------------------------------------------
    Private Sub btnAreaUpR_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAreaUpR.MouseDown
        ' Because the first tick waits 500 ms, a short press steps once, through the Click handler
        ' only. Holding longer adds repeated steps from timGlaphMax_Tick.
        heldButtonCode = 0
        ' The interval is reset to 500 on each press because the tick shortens it to 100 for the
        ' repeat.
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub

    '----------------------------------------------------
    '上（上限）ボタン(右)を離した時
    '----------------------------------------------------
    Private Sub btnAreaUpR_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAreaUpR.MouseUp
        ' Stops the repeat. Timer cases 0–11 never move the slider themselves, so the slider is
        ' brought in line with the box here, at release.
        timGlaphMax.Enabled = False
        ' Keeps the slider matched to numAreaMax after a hold of any length.
        Call TrackBarValueSet(trkAreaMax, numAreaMax)
        ' Repaints the slider at once instead of waiting for the next paint.
        trkAreaMax.Refresh()
        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '上（上限）ボタン(左)を押した時
    '----------------------------------------------------
    Private Sub btnAreaUpL_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAreaUpL.MouseDown
        ' Code 1 makes each tick lower the graph maximum by MOVEVALUE.
        heldButtonCode = 1
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '上（上限）ボタン(左)を離した時
    '----------------------------------------------------
    Private Sub btnAreaUpL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAreaUpL.MouseUp
        ' Stops the repeat and resyncs trkAreaMax, the same as the right-hand upper button.
        timGlaphMax.Enabled = False
        Call TrackBarValueSet(trkAreaMax, numAreaMax)
        trkAreaMax.Refresh()
        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタン(右)を押した時
    '----------------------------------------------------
    Private Sub btnAreaDwnR_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAreaDwnR.MouseDown
        ' Code 2 makes each tick raise the graph minimum.
        heldButtonCode = 2
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '下（下限）ボタン(右)を離した時
    '----------------------------------------------------
    Private Sub btnAreaDwnR_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAreaDwnR.MouseUp
        timGlaphMax.Enabled = False
        ' The lower buttons resync trkAreaMin, the slider of the box they change.
        Call TrackBarValueSet(trkAreaMin, numAreaMin)
        trkAreaMin.Refresh()
        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタン(左)を押した時
    '----------------------------------------------------
    Private Sub btnAreaDwnL_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAreaDwnL.MouseDown
        ' Code 3 makes each tick lower the graph minimum.
        heldButtonCode = 3
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '下（下限）ボタン(左)を離した時
    '----------------------------------------------------
    Private Sub btnAreaDwnL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAreaDwnL.MouseUp
        timGlaphMax.Enabled = False
        ' Resyncs trkAreaMin at release.
        Call TrackBarValueSet(trkAreaMin, numAreaMin)
        trkAreaMin.Refresh()
        imgMain.Refresh()
    End Sub

    '----------------------------------------------------
    '上（上限）ボタン(右)を押した時
    '----------------------------------------------------
    Private Sub btnWarningUpR_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWarningUpR.MouseDown
        ' Code 4 repeats the warning-maximum step up; the single step on click comes from
        ' btnWarningUpR_Click.
        heldButtonCode = 4
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub

    '----------------------------------------------------
    '上（上限）ボタン(右)を離した時
    '----------------------------------------------------
    Private Sub btnWarningUpR_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWarningUpR.MouseUp
        timGlaphMax.Enabled = False
        ' Syncs trkWarningMax, which the timer cases leave untouched.
        Call TrackBarValueSet(trkWarningMax, numWarningMax)
        trkWarningMax.Refresh()
        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '上（上限）ボタン(左)を押した時
    '----------------------------------------------------
    Private Sub btnWarningUpL_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWarningUpL.MouseDown
        ' Code 5 repeats the warning-maximum step down.
        heldButtonCode = 5
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '上（上限）ボタン(左)を離した時
    '----------------------------------------------------
    Private Sub btnWarningUpL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWarningUpL.MouseUp
        timGlaphMax.Enabled = False
        ' Resyncs trkWarningMax at release.
        Call TrackBarValueSet(trkWarningMax, numWarningMax)
        trkWarningMax.Refresh()
        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタン(右)を押した時
    '----------------------------------------------------
    Private Sub btnWarningDwnR_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWarningDwnR.MouseDown
        ' Code 6 repeats the warning-minimum step up.
        heldButtonCode = 6
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '下（下限）ボタン(右)を離した時
    '----------------------------------------------------
    Private Sub btnWarningDwnR_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWarningDwnR.MouseUp
        timGlaphMax.Enabled = False
        ' Syncs trkWarningMin with the box after the repeat.
        Call TrackBarValueSet(trkWarningMin, numWarningMin)
        trkWarningMin.Refresh()
        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタン(左)を押した時
    '----------------------------------------------------
    Private Sub btnWarningDwnL_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWarningDwnL.MouseDown
        ' Code 7 repeats the warning-minimum step down.
        heldButtonCode = 7
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '下（下限）ボタン(左)を離した時
    '----------------------------------------------------
    Private Sub btnWarningDwnL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnWarningDwnL.MouseUp
        timGlaphMax.Enabled = False
        ' Resyncs trkWarningMin at release.
        Call TrackBarValueSet(trkWarningMin, numWarningMin)
        trkWarningMin.Refresh()

        imgMain.Refresh()
    End Sub

    '----------------------------------------------------
    '上（上限）ボタン(右)を押した時
    '----------------------------------------------------
    Private Sub btnJudgeUpR_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJudgeUpR.MouseDown
        ' Code 8 repeats the judgment-maximum step up by JudgeMoveUnit.
        heldButtonCode = 8
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub

    '----------------------------------------------------
    '上（上限）ボタン(右)を離した時
    '----------------------------------------------------
    Private Sub btnJudgeUpR_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJudgeUpR.MouseUp
        timGlaphMax.Enabled = False
        ' Brings trkJudgeMax in line with numJudgeMax after the repeat.
        Call TrackBarValueSet(trkJudgeMax, numJudgeMax)
        trkJudgeMax.Refresh()

        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '上（上限）ボタン(左)を押した時
    '----------------------------------------------------
    Private Sub btnJudgeUpL_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJudgeUpL.MouseDown
        ' Code 9 repeats the judgment-maximum step down.
        heldButtonCode = 9
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '上（上限）ボタン(左)を離した時
    '----------------------------------------------------
    Private Sub btnJudgeUpL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJudgeUpL.MouseUp
        timGlaphMax.Enabled = False
        ' Resyncs trkJudgeMax at release.
        Call TrackBarValueSet(trkJudgeMax, numJudgeMax)
        trkJudgeMax.Refresh()

        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタン(右)を押した時
    '----------------------------------------------------
    Private Sub btnJudgeDwnR_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJudgeDwnR.MouseDown
        ' Code 10 repeats the judgment-minimum step up.
        heldButtonCode = 10
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '下（下限）ボタン(右)を離した時
    '----------------------------------------------------
    Private Sub btnJudgeDwnR_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJudgeDwnR.MouseUp
        timGlaphMax.Enabled = False
        ' Brings trkJudgeMin in line with numJudgeMin.
        Call TrackBarValueSet(trkJudgeMin, numJudgeMin)
        trkJudgeMin.Refresh()

        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタン(左)を押した時
    '----------------------------------------------------
    Private Sub btnJudgeDwnL_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJudgeDwnL.MouseDown
        ' Code 11 repeats the judgment-minimum step down.
        heldButtonCode = 11
        timGlaphMax.Interval = 500
        timGlaphMax.Enabled = True
    End Sub
    '----------------------------------------------------
    '下（下限）ボタン(左)を離した時
    '----------------------------------------------------
    Private Sub btnJudgeDwnL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnJudgeDwnL.MouseUp
        timGlaphMax.Enabled = False
        ' Resyncs trkJudgeMin at release.
        Call TrackBarValueSet(trkJudgeMin, numJudgeMin)
        trkJudgeMin.Refresh()

        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    'タイマー処理 
    '----------------------------------------------------
    Private Sub timGlaphMax_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timGlaphMax.Tick
        ' Hold both narrowed ends for case 14, so they can be compared before either box is
        ' written.
        Dim tempValMax As Double
        Dim tempValMin As Double
        ' Before initialization a tick returns at once, so the interval also stays at 500 because
        ' it is shortened only after this check.
        If bInit = False Then
            Exit Sub
        End If

        ' Any exception in a tick is discarded, and the timer keeps firing until MouseUp turns it
        ' off.
        Try
            ' 最初に開始時間だけ設定
            timGlaphMax.Interval = 100

            ' heldButtonCode is set by the MouseDown handler of the button being held. Codes 0–3 are
            ' the graph range buttons, 4–7 the warning limit buttons and 8–11 the judgment limit
            ' buttons. Each group is in the order upper right, upper left, lower right, lower
            ' left.
            Select Case heldButtonCode

                ' The same clamp as btnAreaUpR_Click, but without its MaxValue branch.
                Case 0

                    '上限値が下限以下にならない
                    If numAreaMax.Measurement + MOVEVALUE <= numAreaMin.Measurement Then
                        numAreaMax.Measurement = numAreaMin.Measurement + 0.0001
                    Else
                        numAreaMax.Measurement = numAreaMax.Measurement + MOVEVALUE
                    End If
                ' For example, max 10, min 8 and MOVEVALUE 2 give 8 <= 8, so max becomes 8.0001.
                Case 1
                    '上限値が下限以下にならない
                    If numAreaMax.Measurement - MOVEVALUE <= numAreaMin.Measurement Then
                        numAreaMax.Measurement = numAreaMin.Measurement + 0.0001
                    Else
                        numAreaMax.Measurement = numAreaMax.Measurement - MOVEVALUE
                    End If

                ' For example, min 9, max 10 and MOVEVALUE 2 give 11 >= 10, so min becomes 9.9999.
                Case 2

                    '下限値が上限以上にならない
                    If numAreaMin.Measurement + MOVEVALUE >= numAreaMax.Measurement Then
                        numAreaMin.Measurement = numAreaMax.Measurement - 0.0001
                    Else
                        numAreaMin.Measurement = numAreaMin.Measurement + MOVEVALUE
                    End If

                ' For a positive MOVEVALUE this branch fires only when the minimum already lies
                ' more than one step above the maximum; otherwise the minimum drops by one step.
                Case 3
                    '下限値が上限以上にならない
                    If numAreaMin.Measurement - MOVEVALUE >= numAreaMax.Measurement Then
                        numAreaMin.Measurement = numAreaMax.Measurement - 0.0001
                    Else
                        numAreaMin.Measurement = numAreaMin.Measurement - MOVEVALUE
                    End If

                ' The same arithmetic as btnWarningUpR_Click, repeated on each tick.
                Case 4
                    '上限値が下限以下にならない
                    If (numWarningMax.Measurement + MoveUnit) < (numWarningMin.Measurement) Then
                        numWarningMax.Measurement = numWarningMin.Measurement
                    Else
                        numWarningMax.Measurement = numWarningMax.Measurement + MoveUnit
                    End If
                    ' The judgment max caps the warning max here too. The early exit ends this
                    ' tick only, and the timer keeps running.
                    If (numWarningMax.Measurement > numJudgeMax.Measurement) Then
                        numWarningMax.Measurement = numJudgeMax.Measurement
                        Exit Sub
                    End If

                ' The same arithmetic as btnWarningUpL_Click.
                Case 5
                    '上限値が下限以下にならない
                    If (numWarningMax.Measurement - MoveUnit) < (numWarningMin.Measurement) Then
                        numWarningMax.Measurement = numWarningMin.Measurement
                    Else
                        numWarningMax.Measurement = numWarningMax.Measurement - MoveUnit
                    End If
                    If (numWarningMax.Measurement > numJudgeMax.Measurement) Then
                        numWarningMax.Measurement = numJudgeMax.Measurement
                        Exit Sub
                    End If

                ' The same arithmetic as btnWarningDwnR_Click.
                Case 6
                    '下限値が上限以上にならない
                    If (numWarningMax.Measurement) < (numWarningMin.Measurement + MoveUnit) Then
                        numWarningMin.Measurement = numWarningMax.Measurement
                    Else
                        numWarningMin.Measurement = numWarningMin.Measurement + MoveUnit
                    End If
                    ' The judgment min floors the warning min. Only this tick ends early, and the
                    ' repeat continues.
                    If (numWarningMin.Measurement < numJudgeMin.Measurement) Then
                        numWarningMin.Measurement = numJudgeMin.Measurement
                        Exit Sub
                    End If

                ' The same arithmetic as btnWarningDwnL_Click.
                Case 7
                    '下限値が上限以上にならない
                    If (numWarningMax.Measurement) < (numWarningMin.Measurement - MoveUnit) Then
                        numWarningMin.Measurement = numWarningMax.Measurement
                    Else
                        numWarningMin.Measurement = numWarningMin.Measurement - MoveUnit
                    End If
                    If (numWarningMin.Measurement < numJudgeMin.Measurement) Then
                        numWarningMin.Measurement = numJudgeMin.Measurement
                        Exit Sub
                    End If

                ' The judgment maximum is held at or above the warning maximum. For example, judge
                ' 8, JudgeMoveUnit 1 and warning 10 give 9 < 10, so judge becomes 10.
                Case 8
                    '判定用値が上限設定(警告)値以下にならない
                    If (numJudgeMax.Measurement + JudgeMoveUnit) < (numWarningMax.Measurement) Then
                        numJudgeMax.Measurement = numWarningMax.Measurement
                    Else
                        numJudgeMax.Measurement = numJudgeMax.Measurement + JudgeMoveUnit
                    End If

                ' For example, judge 10.5, step 1 and warning max 10 give 9.5 < 10, so judge
                ' becomes 10.
                Case 9
                    '判定用値が上限設定(警告)値以下にならない
                    If (numJudgeMax.Measurement - JudgeMoveUnit) < (numWarningMax.Measurement) Then
                        numJudgeMax.Measurement = numWarningMax.Measurement
                    Else
                        numJudgeMax.Measurement = numJudgeMax.Measurement - JudgeMoveUnit
                    End If

                ' The judgment minimum is held at or below the warning minimum. For example, judge
                ' 4, step 1 and warning min 4.5 give 5 > 4.5, so judge becomes 4.5.
                Case 10
                    '判定用値が下限設定(警告)値以上にならない
                    If numJudgeMin.Measurement + JudgeMoveUnit > numWarningMin.Measurement Then
                        numJudgeMin.Measurement = numWarningMin.Measurement
                    Else
                        numJudgeMin.Measurement = numJudgeMin.Measurement + JudgeMoveUnit
                    End If

                ' For a positive step this branch fires only when the judgment minimum already
                ' exceeds the warning minimum by more than one step.
                Case 11
                    '判定用値が下限設定(警告)値以上にならない
                    If numJudgeMin.Measurement - JudgeMoveUnit > numWarningMin.Measurement Then
                        numJudgeMin.Measurement = numWarningMin.Measurement
                    Else
                        numJudgeMin.Measurement = numJudgeMin.Measurement - JudgeMoveUnit
                    End If

                ' Shifts the whole range up by numButton. Max is raised before min so the pair
                ' never crosses midway. Raising min first could briefly put it at or above max,
                ' and the ordering check in numAreaMin_ValueChanged would then correct it.
                Case 12
                    numAreaMax.Measurement = numAreaMax.Measurement + numButton.Measurement
                    numAreaMin.Measurement = numAreaMin.Measurement + numButton.Measurement
                    ' Both sliders are resynced here because a shift moves both ends.
                    Call TrackBarValueSet(trkAreaMax, numAreaMax)
                    Call TrackBarValueSet(trkAreaMin, numAreaMin)

                ' Shifts the range down by numButton. Here min is lowered first, for the same
                ' reason, so max stays above min after each assignment.
                Case 13
                    numAreaMin.Measurement = numAreaMin.Measurement - numButton.Measurement
                    numAreaMax.Measurement = numAreaMax.Measurement - numButton.Measurement
                    ' Resynced in the same order as the boxes were written.
                    Call TrackBarValueSet(trkAreaMin, numAreaMin)
                    Call TrackBarValueSet(trkAreaMax, numAreaMax)

                ' Narrows the range by numButton at both ends. Example: max 50, min 40, step 4
                ' gives 46 and 44. With step 5 both would be 45, so max becomes 45 and min 44. If
                ' the ends would cross (step 6 gives 44 and 46), neither value changes, but the
                ' sliders are still resynced.
                Case 14
                    tempValMax = numAreaMax.Measurement - numButton.Measurement
                    tempValMin = numAreaMin.Measurement + numButton.Measurement
                    If tempValMax > tempValMin Then
                        numAreaMax.Measurement = tempValMax
                        numAreaMin.Measurement = tempValMin
                    ElseIf tempValMax = tempValMin Then
                        numAreaMax.Measurement = tempValMax
                        ' A tie keeps a gap of 1 below the maximum, not the 0.0001 used by the
                        ' other clamps.
                        numAreaMin.Measurement = tempValMax - 1
                    End If
                    ' Runs whichever branch was taken, including none.
                    Call TrackBarValueSet(trkAreaMax, numAreaMax)
                    Call TrackBarValueSet(trkAreaMin, numAreaMin)

                ' Widens the range by numButton at each end. Example: 40..50 with step 2 becomes
                ' 38..52.
                Case 15
                    ' For a positive numButton, max rises and min falls, so their order cannot
                    ' flip.
                    numAreaMax.Measurement = numAreaMax.Measurement + numButton.Measurement
                    numAreaMin.Measurement = numAreaMin.Measurement - numButton.Measurement
                    ' Both sliders follow the widened range.
                    Call TrackBarValueSet(trkAreaMax, numAreaMax)
                    Call TrackBarValueSet(trkAreaMin, numAreaMin)

            End Select
        Catch ex As Exception
        End Try
    End Sub
    '----------------------------------------------------
    '上（上限）ボタン(左)を押した時
    '----------------------------------------------------
    Private Sub btnAreaUpL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAreaUpL.Click
        If bInit = False Then
            ' A click before initialization changes nothing.
            Exit Sub
        End If

        '上限値が下限以下にならない
        If numAreaMax.Measurement - MOVEVALUE <= numAreaMin.Measurement Then
            ' For example, max 10, min 9 and MOVEVALUE 2 give 8 <= 9, so max becomes 9.0001.
            numAreaMax.Measurement = numAreaMin.Measurement + 0.0001
        ElseIf numAreaMax.MinValue < numAreaMax.Measurement - MOVEVALUE Then
            ' Taken while the stepped value stays strictly above the box's MinValue.
            numAreaMax.Measurement = numAreaMax.Measurement - MOVEVALUE
        Else
            ' A step landing on or below MinValue clamps to it, so the click never passes the
            ' box's floor.
            numAreaMax.Measurement = numAreaMax.MinValue
        End If
        ' Resyncs trkAreaMax and redraws.
        Call TrackBarValueSet(trkAreaMax, numAreaMax)

        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタン(右)を押した時
    '----------------------------------------------------
    Private Sub btnAreaDwnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAreaDwnR.Click
        If bInit = False Then
            ' Guarded like the other graph range step clicks.
            Exit Sub
        End If
        '下限値が上限以上にならない
        If numAreaMin.Measurement + MOVEVALUE >= numAreaMax.Measurement Then
            ' For example, min 9, max 10 and MOVEVALUE 2 give 11 >= 10, so min becomes 9.9999.
            numAreaMin.Measurement = numAreaMax.Measurement - 0.0001
            '最大値を超えない
        ElseIf numAreaMin.Measurement + MOVEVALUE > numAreaMin.MaxValue Then
            ' The min box's own MaxValue caps the step when the ordering check passes.
            numAreaMin.Measurement = numAreaMin.MaxValue
        Else
            ' The ordinary step up by MOVEVALUE.
            numAreaMin.Measurement = numAreaMin.Measurement + MOVEVALUE
        End If
        ' Resyncs trkAreaMin before the redraw.
        Call TrackBarValueSet(trkAreaMin, numAreaMin)

        imgMain.Refresh()
    End Sub


    '----------------------------------------------------
    '下（下限）ボタン(左)を押した時
    '----------------------------------------------------
    Private Sub btnAreaDwnL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAreaDwnL.Click
        If bInit = False Then
            ' Guarded like the other graph range step clicks.
            Exit Sub
        End If
        '下限値が上限以上にならない
        If numAreaMin.Measurement - MOVEVALUE >= numAreaMax.Measurement Then
            ' Fires only when the minimum already sits more than one step above the maximum.
            numAreaMin.Measurement = numAreaMax.Measurement - 0.0001
            '最小値を下回らない
        ElseIf numAreaMin.Measurement - MOVEVALUE < numAreaMin.MinValue Then
            ' Clamped to the box's MinValue, e.g. min 1, step 2 and MinValue 0 give 0.
            numAreaMin.Measurement = numAreaMin.MinValue
        Else
            ' The ordinary step down by MOVEVALUE.
            numAreaMin.Measurement = numAreaMin.Measurement - MOVEVALUE
        End If
        ' Resyncs trkAreaMin and redraws.
        Call TrackBarValueSet(trkAreaMin, numAreaMin)

        imgMain.Refresh()
    End Sub
#End Region


    '-----------------------------------------------------------------------------------------
    'ボタンの単位
    '-----------------------------------------------------------------------------------------
    Private Sub numButton_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numButton.ValueChanged
        If bInit = False Then
            ' Before initialization no redraw happens.
            Exit Sub
        End If
        ' The step size has no effect until the next button or timer step, but the graph is
        ' redrawn at once.
        imgMain.Refresh()
    End Sub

    '-----------------------------------------------------------------------------------------
    '保存ボタン
    '-----------------------------------------------------------------------------------------
    Private Sub btnSaveData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveData.Click
        ' FileExplorer インスタンス作成
        Using fe As New FileExplorer
            Dim filepath As String
            Dim fileinfo As System.IO.FileInfo
            Dim OverwriteMsg As String

            'デフォルトのファイル名
            fe.SelectedFile = Format(Today, "MMdd") + ".csv"
            ' The filter string comes from GetText, so the offered extensions follow the text
            ' resources.
            fe.Filter = GetText("SaveFileFilt")   '拡張子の指定()
            fe.FilterIndex = 0          '最初に選択される拡張子
            ' The dialog opens at the folder GetFzPath returns for PrmDir.
            fe.RootFolder = GetFzPath(FzPathKind.PrmDir)
            fe.IsImage = False          '画像ファイルを開く動作するならTrue 動作しないならFalse
            fe.IsMem = False    ' メモリマップ（RAMDisk:)を操作可能にする場合はTrue 可能にしない場合はFalse
            fe.IsLocalPC = False
            ' ファイルエクスプローラユーザーコントロールのプロパティへ
            ' フォルダーを指定して接続するなら、真
            ' 指定なしなら、省略化=False を設定　変数の定義が不要
            ' 記述値は　RAMDisk:\付ドライブ:\フォルダー\フォルダー\・・・
            fe.ExSupportFolder = New String() {"RAMDisk"}
            ' Any result other than OK leaves the method with nothing written.
            If fe.ShowDialog = DialogResult.OK Then
                ' The folder and the file name are joined with a single backslash.
                filepath = fe.SelectedFolder + "\" + fe.SelectedFile
                'ファイル存在チェック
                fileinfo = Nothing
                ' Any exception from FileInfo is caught, not only the path errors.
                Try
                    ' The FileInfo constructor throws on a malformed path, such as bad characters,
                    ' an unsupported format or a path that is too long. That case shows the
                    ' save-failure message and writes nothing.
                    fileinfo = New System.IO.FileInfo(filepath)
                Catch
                    MessageDialog.Show(GetText("DataSaveMessage"), GetText("MsgboxTitle"))
                    ' Exit Sub inside Using still disposes fe.
                    Exit Sub
                End Try

                ' Yes goes on and overwrites. No leaves the existing file untouched.
                If fileinfo.Exists Then
                    ' The quoted path comes first, then the two message lines separated by a new
                    ' line.
                    OverwriteMsg = """" + filepath + """" + GetText("OverwriteMessage1") + vbNewLine + GetText("OverwriteMessage2")
                    ' Only an explicit No stops the save. Yes continues to SetUnitData, which
                    ' writes to the same path.
                    If MessageDialog.Show(OverwriteMsg, GetText("OverwriteTitle"), MessageBoxButtons.YesNo) = DialogResult.No Then
                        Exit Sub
                    End If
                End If
                ' Only a return value of 0 counts as success. Any other value is reported with the
                ' same message as a bad path.
                If SetUnitData("saveData", filepath) <> 0 Then
                    ' A failed write shows the same message as an invalid path.
                    MessageDialog.Show(GetText("DataSaveMessage"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
                    ' Leaves without further action, and fe is still disposed by the Using block.
                    Exit Sub
                End If


            End If
        End Using

    End Sub

End Class
