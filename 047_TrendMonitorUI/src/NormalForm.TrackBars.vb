Imports FZ_CustomControl

Partial Public Class NormalForm

#Region " 履歴 "

    '----------------------------------------------------------------------------
    ' 機能     : 全てのデータでの変更が完了するとイベントが発生する
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2009.09.01 (V02.aa.cc) 電流値・電圧値の上昇履歴表示形式変更
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ListView内での選択がフォーカスを得るたびにグラフに選択を反映する
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.09.01 電流値・電圧値の上昇履歴表示形式変更
    ''' </history>
    Private Sub lstvHistory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstvHistory.SelectedIndexChanged
        ' Acts only when the list has focus, so selection changes made from code do not reach the
        ' graph.
        If lstvHistory.Focused Then
            Try
                If lstvHistory.Items.Count > 0 Then
                    ' The second column holds the key stored as dispSelected. If FocusedItem is
                    ' Nothing the exception is swallowed, and the graph is still refreshed.
                    UnitDataN("dispSelected") = lstvHistory.FocusedItem.SubItems(1).Text
                End If
            Catch ex As Exception
            End Try
            imgMain.Refresh()
        End If

    End Sub

#End Region

#Region " ヒストグラムグラフ表示範囲設定 "

    '----------------------------------------------------------------------------
    ' 機能     : ヒストグラムのグラフの表示範囲を座標一つ分上げる
    '
    ' 返り値   :
    ' 引き数   : Me
    '            EventArgs
    '
    ' 機能説明 :ボタンイベントMoveUpからこのイベントも動作
    '
    ' 備考     :
    '
    '履歴     : 2009.10.20 (V02.a2.dd) MessageBox廃止
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタンイベントMoveUpからこのイベントも動作：ヒストグラムのグラフの表示範囲を座標一つ分上げる
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.10.20 MessageBox廃止
    ''' </history>
    Private Sub btnMoveUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveUp.Click
        '2009/01/22 Ver.00.09.01

        numAreaMax.Measurement = numAreaMax.Measurement + numButton.Measurement
        ' Max is raised before min, so min never passes max at any step, even when the step is
        ' larger than the span.
        numAreaMin.Measurement = numAreaMin.Measurement + numButton.Measurement

        TrackBarValueSet(trkAreaMax, numAreaMax)
        TrackBarValueSet(trkAreaMin, numAreaMin)

        imgMain.Refresh()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ヒストグラムのグラフの表示範囲を座標一つ分下げる
    '
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 : ボタンイベントMoveDownからこのイベントも動作
    ' 備考     :
    '
    '履歴     : 2009.10.20 (V02.a2.dd) MessageBox廃止
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタンイベントMoveDownからこのイベントも動作：ヒストグラムのグラフの表示範囲を座標一つ分下げる
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.10.20 MessageBox廃止
    ''' </history>
    Private Sub btnMoveDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveDown.Click
        '2009/01/22 Ver.00.09.01

        numAreaMin.Measurement = numAreaMin.Measurement - Me.numButton.Measurement
        numAreaMax.Measurement = numAreaMax.Measurement - Me.numButton.Measurement

        TrackBarValueSet(trkAreaMax, numAreaMax)
        TrackBarValueSet(trkAreaMin, numAreaMin)


        imgMain.Refresh()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ヒストグラムのグラフの表示範囲を座標一つ分広げる
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :ボタンイベントSizeUPからこのイベントも動作
    ' 備考     :
    '
    '履歴     : 2009.10.20 (V02.a2.dd) MessageBox廃止
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタンイベントSizeUpからこのイベントも動作：ヒストグラムのグラフの表示範囲を座標一つ分広げる
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.10.20 MessageBox廃止
    ''' </history>
    Private Sub btnSizeUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSizeUp.Click
        '2009/01/22 Ver.00.09.01

        Dim dTmp1 As Double = numAreaMax.Measurement - Me.numButton.Measurement
        Dim dTmp2 As Double = numAreaMin.Measurement + Me.numButton.Measurement

        If dTmp1 > dTmp2 Then
            numAreaMax.Measurement = dTmp1
            numAreaMin.Measurement = dTmp2
        ElseIf dTmp1 = dTmp2 Then
            numAreaMax.Measurement = dTmp1
            ' When both ends meet, min is placed a fixed 1 below, not one step below.
            numAreaMin.Measurement = dTmp1 - 1
        End If

        TrackBarValueSet(trkAreaMax, numAreaMax)
        TrackBarValueSet(trkAreaMin, numAreaMin)

        imgMain.Refresh()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ヒストグラムのグラフの表示範囲を座標一つ分狭める
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 : ボタンイベントSizeDownからこのイベントも動作
    ' 備考     :
    '
    '履歴     : 2009.10.20 (V02.a2.dd) MessageBox廃止
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタンイベントSizeDownからこのイベントも動作：ヒストグラムのグラフの表示範囲を座標一つ分狭める
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.10.20 MessageBox廃止
    ''' </history>
    Private Sub btnSizeDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSizeDown.Click
        '2009/01/22 Ver.00.09.01

        numAreaMax.Measurement = numAreaMax.Measurement + Me.numButton.Measurement
        numAreaMin.Measurement = numAreaMin.Measurement - Me.numButton.Measurement

        TrackBarValueSet(trkAreaMax, numAreaMax)
        TrackBarValueSet(trkAreaMin, numAreaMin)

        imgMain.Refresh()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : 表示範囲最小値のトラックバーの値を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2007.11.08 (V01.10.06) 2回目の実行時に範囲がフリーズする不具合を修正
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 表示範囲最小値のトラックバーの値を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2007.11.08 2回目の実行時に範囲がフリーズする不具合を修正
    ''' </history>
    Private Sub trkAreaMin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkAreaMin.ValueChanged
        If IsNothing(trkAreaMin.Tag) = False Then
            If CBool(trkAreaMin.Tag) = True Then
                Exit Sub
            End If
        End If
        ' Static, so it keeps its value between calls. It blocks re-entry while this handler is
        ' still running, including re-entry through the box changes made below.
        Static bTmDownAreaMinChange As Boolean = False

        If bTmDownAreaMinChange = False Then

            Try
                ' The lower range bar may not reach the upper one. The bar is put back to the
                ' box's value, and the box is set 0.0001 below max.
                If Me.trkAreaMin.Value >= Me.trkAreaMax.Value Then
                    bTmDownAreaMinChange = True
                    TrackBarValueSet(trkAreaMin, numAreaMin)

                    ' Falls back to min equal to max when max - 0.0001 would drop under
                    ' numAreaMax.MinValue.
                    If (numAreaMax.Measurement - 0.0001) >= numAreaMax.MinValue Then
                        numAreaMin.Measurement = numAreaMax.Measurement - 0.0001
                    Else
                        numAreaMin.Measurement = numAreaMax.Measurement
                    End If
                Else
                    numAreaMin.Measurement = TrackBarValueGet(trkAreaMin, numAreaMin)
                End If

                '20090902 ヒストグラム線のリフレッシュ追加
                Me.imgMain.Refresh()

            Catch ex As Exception
            End Try

            ' Reset outside the Try, so a swallowed exception does not leave the handler locked
            ' for later moves.
            bTmDownAreaMinChange = False
        End If

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : 表示範囲最大値のトラックバーの値を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2007.11.08 (V01.10.06) 2回目の実行時に範囲がフリーズする不具合を修正
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 表示範囲最大値のトラックバーの値を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2007.11.08 2回目の実行時に範囲がフリーズする不具合を修正
    ''' </history>
    Private Sub trkAreaMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkAreaMax.ValueChanged
        If IsNothing(trkAreaMax.Tag) = False Then
            If CBool(trkAreaMax.Tag) = True Then
                Exit Sub
            End If
        End If
        ' Static re-entry guard, the mirror of the one in the lower range handler.
        Static bTmDownAreaMaxChange As Boolean = False

        If bTmDownAreaMaxChange = False Then

            Try
                ' The upper range bar may not reach the lower one. The box is set 0.0001 above min
                ' unless that would pass numAreaMax.MaxValue.
                If Me.trkAreaMax.Value <= Me.trkAreaMin.Value Then
                    bTmDownAreaMaxChange = True
                    TrackBarValueSet(trkAreaMax, numAreaMax)
                    If numAreaMin.Measurement + 0.0001 <= numAreaMax.MaxValue Then
                        numAreaMax.Measurement = numAreaMin.Measurement + 0.0001
                    Else
                        numAreaMax.Measurement = numAreaMin.Measurement
                    End If
                Else
                    numAreaMax.Measurement = TrackBarValueGet(trkAreaMax, numAreaMax)
                End If

                '20090902 ヒストグラム線のリフレッシュ追加
                Me.imgMain.Refresh()

            Catch ex As Exception
            End Try

            ' Reset outside the Try so the guard is always released.
            bTmDownAreaMaxChange = False
        End If

    End Sub

#End Region

#Region " 判定トラックバー"

    '----------------------------------------------------------------------------
    ' 機能     : 判定数値表示（下限）のトラックバー値を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.04.18 (V01.21.04) 下限値を変更して上限からの差が狭まった状況でトラ
    '                       ックバーがフリーズする原因不明の現象への対処
    '              05.28  (V01.20.09) スピンボックス内のテキストカラーを変更しエラー箇
    '                                 所を示すように
    '              01.30  (V01.16.12) 上限値を下限値以下に設定する問題の修正
    '            2008.04.17 (V01.21.03) 現在値も同感度を持つよう感度仕様を変更
    '            2008.09.26 (V02.21.02) 判定トラックバーの感度仕様が変更されたため、現在
    '                       値は上下限値に係わらず全て同感度を持つよう変更
    '            
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 判定数値表示（下限）のトラックバー値を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.04.18 下限値を変更して上限からの差が狭まった状況でトラックバーがフリーズする原因不明の現象への対処
    ''' 2008.05.28  スピンボックス内のテキストカラーを変更しエラー箇所を示すように
    ''' 2008.01.30  上限値を下限値以下に設定する問題の修正
    ''' 2008.04.18  現在値も同感度を持つよう感度仕様を変更
    ''' 2008.09.26  判定トラックバーの感度仕様が変更されたため、現在値は上下限値に係わらず全て同感度を持つよう変更
    ''' </history>
    Private Sub trkJudgeMin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkJudgeMin.ValueChanged
        ' Tag is True only while TrackBarValueSet writes the bar, so a programmatic move skips
        ' this handler and only a user move is processed.
        If IsNothing(trkJudgeMin.Tag) = False Then
            If CBool(trkJudgeMin.Tag) = True Then
                Exit Sub
            End If
        End If

        Try
            ' The lower judge bar may not pass the upper judge bar; it is pulled back onto it.
            If trkJudgeMin.Value > trkJudgeMax.Value Then

                'トラックバーの値が警報下限値より下回った場合スピンボックスの値に警報下限値の値を表示する。
                ''(V01.16.12) Ver.01.16.12 start
                Me.numJudgeMin.StopChangeEvent = True
                Me.numJudgeMin.Measurement = Me.numJudgeMax.Value
                Me.numJudgeMin.StopChangeEvent = False
                ''(V01.16.12) Ver.01.16.12 end

                Me.trkJudgeMin.Value = trkJudgeMax.Value
                ' Exit Sub leaves from inside the Try, so the Refresh below is skipped here; the
                ' nested call has already drawn.
                Exit Sub
            Else
                ' Converts the bar position back into a value on the spin box's own Min..Max
                ' scale.
                Dim dJudMin As Double = TrackBarValueGet(trkJudgeMin, numJudgeMin)

                'トラックバーの値が警報下限値より下回った場合、判定下限値が警告下限値じゃないか？
                If dJudMin > numWarningMin.Measurement Then
                    ''(V01.16.12) Ver.01.16.12 start
                    Me.numJudgeMin.StopChangeEvent = True
                    Me.numJudgeMin.Measurement = numWarningMin.Measurement
                    Me.numJudgeMin.StopChangeEvent = False
                    ''(V01.16.12) Ver.01.16.12 end

                    '(V01.21.03) Ver.01.21.03 start
                    TrackBarValueSet(trkJudgeMin, numWarningMin.Value, numJudgeMin.MinValue, numJudgeMin.MaxValue)
                    '(V01.21.03) Ver.01.21.03 end

                    Me.lblWarningMes3.Visible = True
                    Me.lblWarningMes4.Visible = True

                Else
                    numJudgeMin.Measurement = TrackBarValueGet(trkJudgeMin, numJudgeMin)
                End If
            End If

        Catch ex As Exception
        End Try

        imgMain.Refresh()
    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : 判定数値表示（上限）のトラックバー値を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.09.26 (V02.21.02) 判定トラックバーの感度仕様が変更されたため、現在
    '                       値は上下限値に係わらず全て同感度を持つよう変更
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 判定数値表示（上限）のトラックバー値を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.09.26  判定トラックバーの感度仕様が変更されたため、現在値は上下限値に係わらず全て同感度を持つよう変更
    ''' </history>
    Private Sub trkJudgeMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkJudgeMax.ValueChanged
        ' Same Tag guard as the other bars: writes made by TrackBarValueSet do not come back
        ' through here.
        If IsNothing(trkJudgeMax.Tag) = False Then
            If CBool(trkJudgeMax.Tag) = True Then
                Exit Sub
            End If
        End If

        ' Only the lower bound is enforced here: judge max may not drop below warning max. There
        ' is no crossing check against the lower judge bar.
        Try
            Dim dJudMax As Double = TrackBarValueGet(trkJudgeMax, numJudgeMax)

            'トラックバーの値が警報上限値より下回った場合スピンボックスの値に警報上限値の値を表示する。
            If dJudMax < numWarningMax.Measurement Then
                ''(V01.16.12) Ver.01.16.12 start
                Me.numJudgeMax.StopChangeEvent = True
                Me.numJudgeMax.Measurement = Me.numWarningMax.Measurement
                Me.numJudgeMax.StopChangeEvent = False
                ''(V01.16.12) Ver.01.16.12 end

                TrackBarValueSet(trkJudgeMax, numJudgeMax)
                Me.lblWarningMes3.Visible = True
                Me.lblWarningMes4.Visible = True
            Else
                numJudgeMax.Measurement = dJudMax
            End If

            imgMain.Refresh()

        Catch ex As Exception
        End Try

    End Sub
#End Region

#Region " 警報下限最大最小 "
    '----------------------------------------------------------------------------
    ' 機能     : 警報下限（上限）のトラックバー値を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.09.26 (V02.21.02) 判定トラックバーの感度仕様が変更されたため、現在
    '                       値は上下限値に係わらず全て同感度を持つよう変更(修正)
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 警報下限（上限）のトラックバー値を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.09.26  判定トラックバーの感度仕様が変更されたため、現在値は上下限値に係わらず全て同感度を持つよう変更
    ''' </history>
    Private Sub trkWarningMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkWarningMax.ValueChanged

        If IsNothing(trkWarningMax.Tag) = False Then
            If CBool(trkWarningMax.Tag) = True Then
                Exit Sub
            End If
        End If
        Try
            ' The upper warning bar may not go below the lower warning bar; the box takes warning
            ' min and the bar is snapped to it.
            If trkWarningMax.Value < trkWarningMin.Value Then

                'トラックバーの値が警報下限値より下回った場合スピンボックスの値に警報下限値の値を表示する。
                ''(V01.16.12) Ver.01.16.12 start
                Me.numWarningMax.StopChangeEvent = True
                Me.numWarningMax.Measurement = Me.numWarningMin.Value
                Me.numWarningMax.StopChangeEvent = False
                ''(V01.16.12) Ver.01.16.12 end
                Me.trkWarningMax.Value = trkWarningMin.Value
                Exit Sub
            Else
                Dim dWarningMax As Double = 0.0

                dWarningMax = TrackBarValueGet(trkWarningMax, numWarningMax)

                'トラックバーの値が警報上限値より上回った場合、警告上限値が判定上限値じゃないか？
                If dWarningMax > numJudgeMax.Measurement Then
                    ''(V01.16.12) Ver.01.16.12 start
                    Me.numWarningMax.StopChangeEvent = True
                    Me.numWarningMax.Measurement = Me.numJudgeMax.Measurement
                    Me.numWarningMax.StopChangeEvent = False
                    ''(V01.16.12) Ver.01.16.12 end

                    TrackBarValueSet(trkWarningMax, numJudgeMax.Value, numWarningMax.MinValue, numWarningMax.MaxValue)

                    Me.lblWarningMes3.Visible = True
                    Me.lblWarningMes4.Visible = True
                Else
                    numWarningMax.Measurement = TrackBarValueGet(trkWarningMax, numWarningMax)

                End If
            End If
        Catch ex As Exception
        End Try

        imgMain.Refresh()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : 警報下限（下限）のトラックバー値を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.09.26 (V02.21.02) 判定トラックバーの感度仕様が変更されたため、現在
    '                       値は上下限値に係わらず全て同感度を持つよう変更(修正)
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 警報下限（下限）のトラックバー値を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.09.26  判定トラックバーの感度仕様が変更されたため、現在値は上下限値に係わらず全て同感度を持つよう変更
    ''' </history>
    Private Sub trkWarningMin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkWarningMin.ValueChanged
        If IsNothing(trkWarningMin.Tag) = False Then
            If CBool(trkWarningMin.Tag) = True Then
                Exit Sub
            End If
        End If
        Try

            Dim dWarningMin As Double = 0.0
            ' Here the bar is snapped before the box is written. The nested ValueChanged from the
            ' snap runs first, and the box is then overwritten with warning max.
            If trkWarningMin.Value > trkWarningMax.Value Then

                'トラックバーの値が警報下限値より下回った場合スピンボックスの値に警報下限値の値を表示する。
                trkWarningMin.Value = trkWarningMax.Value

                ''(V01.16.12) Ver.01.16.12 start
                Me.numWarningMin.StopChangeEvent = True
                Me.numWarningMin.Measurement = Me.numWarningMax.Value
                Me.numWarningMin.StopChangeEvent = False
                ''(V01.16.12) Ver.01.16.12 end
                Exit Sub
            Else
                dWarningMin = TrackBarValueGet(trkWarningMin, numWarningMin)

                'トラックバーの値が警報下限値より下回った場合、警告下限値が判定下限値じゃないか？
                If dWarningMin < numJudgeMin.Measurement Then

                    ''(V01.16.12) Ver.01.16.12 start
                    Me.numWarningMin.StopChangeEvent = True
                    Me.numWarningMin.Measurement = Me.numJudgeMin.Measurement
                    Me.numWarningMin.StopChangeEvent = False
                    ''(V01.16.12) Ver.01.16.12 end

                    TrackBarValueSet(trkWarningMin, numJudgeMin.Value, numWarningMin.MinValue, numWarningMin.MaxValue)

                    Me.lblWarningMes3.Visible = True
                    Me.lblWarningMes4.Visible = True

                Else
                    numWarningMin.Measurement = TrackBarValueGet(trkWarningMin, numWarningMin)

                End If
            End If
        Catch ex As Exception
        End Try
        imgMain.Refresh()

    End Sub
#End Region

#Region "自動設定"
    '----------------------------------------------------------------------------
    ' 機能     : ユニットデータ中の表示範囲最大最小値に合わせてグラフ表示範囲を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.05.28 (V01.20.09) ScrollBar,最大,最小値を入れ替える場合の順序の
    '   　　　　　　　　　　　　　　　 変更を行い複数スピンボックス内の値が測定範囲
    '            　　　　　　           を超えないよう処理を変更
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ユニットデータ中の表示範囲最大最小値に合わせてグラフ表示範囲を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.05.28 ScrollBar,最大,最小値を入れ替える場合の順序の変更を行い複数スピンボックス内の値が測定範囲を超えないよう処理を変更
    ''' </history>
    Private Sub btnGlaphAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGlaphAuto.Click
        '2009.01.26 (V00.09.04) Ver.00.09.04
        '測定値無しの場合
        If UnitDataN("measureCount") > 1 Then
            ' autoMinMaxDiv is written before autoMax and autoMin are read. The range, judge and
            ' warning buttons use 0, 1 and 2.
            UnitDataN("autoMinMaxDiv") = 0
            Dim dAutoMax As Double = 0
            Dim dAutoMin As Double = 0
            dAutoMax = UnitDataN("autoMax")
            dAutoMin = UnitDataN("autoMin")
            '2008.05.28 (V01.20.09) Ver.01.20.09
            numAreaMin.Value = dAutoMin
            numAreaMax.Value = dAutoMax
            numAreaMax.Value = dAutoMax
            numAreaMin.Value = dAutoMin
            imgMain.Refresh()
        Else
            lblWarningMes1.Visible = True
        End If


    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ユニットデータ中の判定最大最小値に合わせて判定を変更
    '
    ' 返り値   :
    ' api名    : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.01.30 (V01.18.01) 上下限セットに上下限を範囲内に収める処理を追加
    '                       する変更
    '             2008.05.28 (V01.20.09) ScrollBar,最大,最小値を入れ替える場合の順番
    '                        の変更を行い複数スピンボックス内の値が測定範囲を超えないよう
    '                        処理を変更
    '           2009.01.26 (V00.09.04) 測定値無しとした場合に編集
    '           2009.10.20 (V02.a2.dd) messagebox廃止
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ユニットデータ中の判定最大最小値に合わせて判定を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.01.30 上下限セットに上下限を範囲内に収める処理を追加する変更
    ''' 2008.05.28 ScrollBar,最大,最小値を入れ替える場合の順番の変更を行い複数スピンボックス内の値が測定範囲を超えないよう処理を変更
    ''' 2009.01.26 測定値無しとした場合に編集
    ''' 2009.10.20 messagebox廃止
    ''' </history>
    Private Sub btnJudgeAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJudgeAuto.Click
        '2009.01.26 (V00.09.04) Ver.00.09.04
        '測定値無しの場合
        If UnitDataN("measureCount") > 1 Then
            Dim dAutoMax As Double = 0
            Dim dAutoMin As Double = 0

            UnitDataN("autoMinMaxDiv") = 1
            dAutoMax = UnitDataN("autoMax")
            dAutoMin = UnitDataN("autoMin")

            '(V01.18.01) Ver.01.18.01 start
            'スピンボックスの上下限値も更新後の判定上下限値に合わせて更新する。

            '(V01.20.09) Ver.01.20.09 start
            If dAutoMax < numWarningMax.Value Then
                numWarningMax.Value = dAutoMax
            End If

            If dAutoMin > numWarningMin.Value Then
                numWarningMin.Value = dAutoMin
            End If

            ' The boxes are written without the bar guard and the bars are set afterwards, so each
            ' bar follows its final box value.
            Me.numJudgeMax.Value = dAutoMax
            Me.numJudgeMin.Value = dAutoMin
            '(V01.20.09) Ver.01.20.09 end

            '(V01.18.01) Ver.01.18.01 end

            TrackBarValueSet(trkJudgeMax, numJudgeMax)
            TrackBarValueSet(trkJudgeMin, numJudgeMin)


            imgMain.Refresh()
        Else
            lblWarningMes2.Visible = True
        End If
    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ユニットデータ中の判定最大最小値に合わせて警報を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴   : 2008.01.30 (V01.18.01) 上下限セットに上下限を範囲内に収める処理を追加
    '                       する変更
    '          2008.05.28 (V01.20.09) ScrollBar,最大,最小値を入れ替える場合の順番
    '                       の変更を行い複数スピンボックス内の値が測定範囲を超えない
    '                       よう処理を変更
    '          2009.01.26 (V00.09.04) 測定値無しとした場合に編集
    '          2009.10.20 (V02.a2.dd) messagebox廃止
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ユニットデータ中の判定最大最小値に合わせて警報を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.01.30 上下限セットに上下限を範囲内に収める処理を追加する変更
    ''' 2008.05.28 ScrollBar,最大,最小値を入れ替える場合の順番の変更を行い複数スピンボックス内の値が測定範囲を超えないよう処理を変更
    ''' 2009.01.26 測定値無しとした場合に編集
    ''' 2009.10.20 messagebox廃止
    ''' </history>
    Private Sub btnWarningAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWarningAuto.Click
        '2009.01.26 (V00.09.04) Ver.00.09.04
        '測定値無しの場合
        If UnitDataN("measureCount") > 1 Then
            Dim dAutoMaxW As Double = 0
            Dim dAutoMinW As Double = 0

            UnitDataN("autoMinMaxDiv") = 2

            dAutoMaxW = UnitDataN("autoMax")
            dAutoMinW = UnitDataN("autoMin")

            '(V01.18.01) Ver.01.18.01 start
            'スピンボックスの上下限値も更新後の警報上下限値に合わせて更新する。
            If dAutoMaxW > numJudgeMax.Value Then
                numJudgeMax.Value = dAutoMaxW
            End If
            If dAutoMinW < numJudgeMin.Value Then
                numJudgeMin.Value = dAutoMinW
            End If
            '(V01.18.01) Ver.01.18.01 end

            numWarningMax.Value = dAutoMaxW
            numWarningMin.Value = dAutoMinW

            TrackBarValueSet(trkWarningMax, numWarningMax)
            TrackBarValueSet(trkWarningMin, numWarningMin)


            imgMain.Refresh()
        Else
            lblWarningMes2.Visible = True
        End If

    End Sub

#End Region

#Region " 座標最大最小表示トラックバー移動単位 "

    '----------------------------------------------------------------------------
    ' 機能     : 座標最大最小表示変更時のカーソル移動単位トラックバーの変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2007.01.24(V01.11.01) 移動単位の範囲表示ラベル及び範囲を持つ"dMoveUnit"
    '           変数追加。
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 座標最大最小表示変更時のカーソル移動単位トラックバーの変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2007.01.24 移動単位の範囲表示ラベル及び範囲を持つ"dMoveUnit"変数追加。
    ''' </history>
    Private Sub chkDispMaxMin1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDispMaxMin1.CheckStateChanged
        If chkDispMaxMin1.Checked Then
            ' Checked: the step follows the current display span. Unchecked: the step is a fixed
            ' 1.
            MoveUnit = GetMoveValue()
        Else
            MoveUnit = 1
        End If


        DispMaxMin1()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : 判定数値表示変更時のカーソル移動単位スクロールバーの変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2007.01.24(V01.11.01) 移動単位の範囲表示ラベル及び範囲を持つ"dMoveUnit"
    '           変数追加。
    '            2008.09.26 (V02.21.02) 判定トラックバーの感度仕様が変更されたため、現在
    '                       値は上下限値に係わらず全て同感度を持つよう変更に伴い削除
    '               01.29 (V02.09.02) 移動単位の範囲表示ラベル及び範囲を持つ
    '                    "dMoveUnit"変数を追加  
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 判定数値表示変更時のカーソル移動単位スクロールバーの変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2007.01.24 移動単位の範囲表示ラベル及び範囲を持つ"dMoveUnit"変数追加。
    ''' 2008.09.26 判定トラックバーの感度仕様が変更されたため、現在値は上下限値に係わらず全て同感度を持つよう変更に伴い削除
    ''' </history>
    Private Sub chkDispMaxMin2_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDispMaxMin2.CheckStateChanged
        If chkDispMaxMin2.Checked Then
            JudgeMoveUnit = GetMoveValue()
        Else
            JudgeMoveUnit = 1
        End If

        DispMaxMin2()

        ' Once the judge boxes are bounded by the display range, warning values are pulled back
        ' inside judge max and judge min.
        If chkDispMaxMin2.Checked Then
            If numJudgeMax.Value < numWarningMax.Value Then
                numWarningMax.Value = numJudgeMax.Value
            End If

            If numJudgeMin.Value > numWarningMin.Value Then
                numWarningMin.Value = numJudgeMin.Value
            End If
        End If


    End Sub

#End Region

#Region " ラジオボタン "

    '----------------------------------------------------------------------------
    ' 機能     : ラジオボタンがクリックされたとき、表示種別およびスクロール位置を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2009.01.26  (V00.09.03) タブを押された時にラジオボタンを初期化する
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ラジオボタンがクリックされたとき、表示種別およびスクロール位置を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.01.26   タブを押された時にラジオボタンを初期化する
    ''' </history>
    Private Sub rdoTrendGraph_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTrendGraph.CheckedChanged
        ' subNo 0 is the trend graph; page controls apply only to that view.
        Me.imgMain.subNo = 0
        Me.imgMain.Refresh()
        grpPage.Enabled = True

    End Sub

    '2009.01.26 (V00.09.03) Start
    '----------------------------------------------------------------------------
    ' 機能     : ラジオボタンがクリックされたとき、表示種別およびスクロール位置を変更
    '
    ' 返り値   :
    ' 引き数   : Object
    '            EventArgs
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2009.01.26 (V00.09.03) タブを押された時にラジオボタンを初期化する
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ラジオボタンがクリックされたとき、表示種別およびスクロール位置を変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.01.26 タブを押された時にラジオボタンを初期化する
    ''' </history>
    Private Sub rdoHistogram_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoHistogram.CheckedChanged
        ' subNo 1 is the histogram; paging is disabled while it is shown.
        Me.imgMain.subNo = 1
        Me.imgMain.Refresh()
        grpPage.Enabled = False

    End Sub
    '2009.01.26 (V00.09.03) End

#End Region

#Region " コントロール補助機能 "

    '----------------------------------------------------------------------------
    ' 機能     : 座標最大最小表示（下段）でのチェック操作時の簡易表示操作
    '
    ' 返り値   :
    ' 引き数   : なし
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.04.17 (V01.21.03) 現在値も感度を持つよう感度仕様を変更
    '               05.29 (V01.20.09) 上下限アップボタンの状態を判定値によって変化させ
    '                           ないように変更
    '           2009.04.28 以下 リニア設定で対数時に最大値が取得されていない問題に対応
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 座標最大最小表示（下段）でのチェック操作時の簡易表示操作
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.04.17 現在値も感度を持つよう感度仕様を変更
    ''' 2008.05.29 上下限アップボタンの状態を判定値によって変化させないように変更
    ''' 2009.04.28 以下 リニア設定で対数時に最大値が取得されていない問題に対応
    ''' </history>
    Private Sub DispMaxMin1()
        Dim dAreaMax As Double = 0
        Dim dAreaMin As Double = 0
        Dim dWarningMax As Double = 0
        Dim dWarningMin As Double = 0

        ' The warning values are saved before the box limits change, so they can be applied again
        ' within the new limits.
        dWarningMax = numWarningMax.Value
        dWarningMin = numWarningMin.Value

        Try
            dAreaMax = numAreaMax.Value
            dAreaMin = numAreaMin.Value

            ' Checked: both warning boxes are bounded by the current display range. Unchecked:
            ' they get the fixed ±999999999.9999 limits.
            If chkDispMaxMin1.Checked Then
                '対数のときはスピンボックスの最大値を対数スケールに修正
                numWarningMax.MaxValue = dAreaMax

                numWarningMax.MinValue = dAreaMin '(V01.14.03)

                '(V01.14.03) Ver.01.14.03 start
                numWarningMin.MaxValue = dAreaMax
                numWarningMin.MinValue = dAreaMin

                '(V01.14.03) Ver.01.14.03 end
            Else
                '非対数のときは最大値をシステム内部値に再設定
                numWarningMax.MaxValue = 999999999.9999#

                numWarningMax.MinValue = -999999999.9999#

                '(V01.14.03) Ver.01.14.03 start
                numWarningMin.MaxValue = 999999999.9999#
                numWarningMin.MinValue = -999999999.9999#

                '(V01.14.03) Ver.01.14.03 end
            End If

            ' Each value is written twice. A write limited by the other box's old limits is
            ' applied again once both boxes have their new limits.
            numWarningMax.Value = dWarningMax
            numWarningMin.Value = dWarningMin

            numWarningMax.Value = dWarningMax
            numWarningMin.Value = dWarningMin

            bWarningMax = True

            TrackBarValueSet(trkWarningMax, numWarningMax)

            bWarningMax = False

            TrackBarValueSet(trkWarningMin, numWarningMin)

        Catch ex As Exception
        End Try

        '上限ラベル移動ボタンの状態設定
        If numWarningMax.MaxValue = numWarningMax.Value Then
            btnWarningUpR.Enabled = False
        Else
            btnWarningUpR.Enabled = True
        End If

        If numWarningMax.MinValue = numWarningMax.Value Then
            btnWarningUpL.Enabled = False
        Else
            btnWarningUpL.Enabled = True
        End If

        '下限ラベル移動ボタンの状態設定
        If numWarningMin.MaxValue = numWarningMin.Value Then
            btnWarningDwnR.Enabled = False
        Else
            btnWarningDwnR.Enabled = True
        End If

        If numWarningMin.MinValue = numWarningMin.Value Then
            btnWarningDwnL.Enabled = False
        Else
            btnWarningDwnL.Enabled = True
        End If

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : 判定数値表示（下段）でのチェック操作時の簡易表示操作
    '
    ' 返り値   :
    ' 引き数   : なし
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴    : 2008.04.17 (V01.21.03) 現在値も感度を持つよう感度仕様を変更
    '             2009.04.28 以下 リニア設定で対数時に最大値が取得されていない問題に対応
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 判定数値表示（下段）でのチェック操作時の簡易表示操作
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.04.17　現在値も感度を持つよう感度仕様を変更
    ''' 2009.04.28  以下 リニア設定で対数時に最大値が取得されていない問題に対応
    ''' </history>
    Private Sub DispMaxMin2()
        Dim dAreaMax As Double = 0
        Dim dAreaMin As Double = 0

        Try

            dAreaMax = numAreaMax.Value
            dAreaMin = numAreaMin.Value

            ' Same limit scheme as DispMaxMin1, applied to the judge boxes.
            If chkDispMaxMin2.Checked Then
                '対数のときはスピンボックスの最大値を対数スケールに修正
                numJudgeMax.MaxValue = dAreaMax
                numJudgeMax.MinValue = dAreaMin

                numJudgeMin.MaxValue = dAreaMax
                numJudgeMin.MinValue = dAreaMin

            Else
                '非対数のときは最大値をシステム内部値に再設定
                numJudgeMax.MaxValue = 999999999.9999#
                numJudgeMax.MinValue = -999999999.9999#

                numJudgeMin.MaxValue = 999999999.9999#
                numJudgeMin.MinValue = -999999999.9999#
            End If

            ' The current value is written back so the box applies it again under the limits just
            ' set.
            numJudgeMax.Value = numJudgeMax.Value
            numJudgeMin.Value = numJudgeMin.Value


            TrackBarValueSet(trkJudgeMax, numJudgeMax)

            bJudgeMin = True

            TrackBarValueSet(trkJudgeMin, numJudgeMin)

            bJudgeMin = False

        Catch ex As Exception

        End Try

        '上限ラベル移動ボタンの状態設定
        If numJudgeMax.MaxValue = numJudgeMax.Value Then
            btnJudgeUpR.Enabled = False
        Else
            btnJudgeUpR.Enabled = True

        End If
        If numJudgeMax.MinValue = numJudgeMax.Value Then
            btnJudgeUpL.Enabled = False
        Else
            btnJudgeUpL.Enabled = True
        End If

        '下限ラベル移動ボタンの状態設定
        If numJudgeMin.MaxValue = numJudgeMin.Value Then
            btnJudgeDwnR.Enabled = False
        Else
            btnJudgeDwnR.Enabled = True
        End If
        If numJudgeMin.MinValue = numJudgeMin.Value Then
            btnJudgeDwnL.Enabled = False
        Else
            btnJudgeDwnL.Enabled = True
        End If

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : 座標最大最小値移動用トラックバーの現在の移動単位を取得
    '
    ' 返り値   : 移動単位
    ' 引き数   : なし
    '
    ' 機能説明 :
    ' 備考     : 座標最大最小値移動用トラックバーの現在の移動単位を取得, 移動単位を取得
    '
    '履歴     : 2008.09.19 (V02.21.01) 移動単位が現在の表示範囲の幅より大きくなることによ
    '                      ってボタンクリック時に座標位置が大きく変動する不具合を修正
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 座標最大最小値移動用トラックバーの現在の移動単位を取得
    ''' </summary>
    ''' <returns>移動単位</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.09.19 移動単位が現在の表示範囲の幅より大きくなることによってボタンクリック時に座標位置が大きく変動する不具合を修正
    ''' </history>
    Private Function GetMoveValue() As Double
        Dim dMoveUnit As Double = Me.MoveUnit

        ' For a span under 10 the step is 0.1% of the span, raised to the next of 0.0001, 0.001 or
        ' 0.01. Examples: span 5 gives 0.005 and then 0.01; span 0.5 gives 0.0005 and then 0.001.
        ' A span of 10 or more gives 1.
        If Me.numAreaMax.Value - Me.numAreaMin.Value < 10 Then
            dMoveUnit = (Me.numAreaMax.Value - Me.numAreaMin.Value) * 0.001

            If dMoveUnit < 0.0001 Then
                dMoveUnit = 0.0001
            ElseIf dMoveUnit < 0.001 Then
                dMoveUnit = 0.001
            ElseIf dMoveUnit < 0.01 Then
                dMoveUnit = 0.01
            Else
                dMoveUnit = 0.1
            End If
        Else
            dMoveUnit = 1.0#
        End If

        Return dMoveUnit

    End Function

    '----------------------------------------------------------------------------
    ' 機能     : ボタン(btnMoveUp)が押されたときの初期設定
    '
    ' 返り値   : なし
    ' 引き数   : オブジェクト，マウスクリックイベント
    '
    ' 機能説明 :   Initialization at the clicking "btnMoveUp" button
    ' 備考     :
    '
    '履歴     : 2008.06.11 (V01.20.10) ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン(btnMoveUp)が押されたときの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.06.11
    '''  ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    ''' </history>
    Private Sub btnMoveUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMoveUp.MouseDown
        '(V01.20.10)

        heldButtonCode = 12
        ' timGlaphMax fires first after 500 ms, then every 100 ms (timGlaphMax_Tick shortens the
        ' interval), until a MouseUp below disables it.
        Me.timGlaphMax.Interval = 500
        Me.timGlaphMax.Enabled = True

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ボタン(btnMoveUp)が離されたときの初期設定
    '
    ' 返り値   : なし
    ' 引き数   : オブジェクト，マウスクリックイベント
    '
    ' 機能説明 : タイマーの禁止
    ' 備考     :
    '
    '履歴     : 2008.06.11 (V01.20.10) ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン(btnMoveUp)が離されたときの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.06.11
    '''  ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    ''' </history>
    Private Sub btnMoveUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMoveUp.MouseUp
        '(V01.20.10)

        Me.timGlaphMax.Enabled = False

        ' Redraws after release so the graph shows the final range.
        Me.imgMain.Refresh()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ボタン(btnMoveDown)が押されたときの初期設定
    '
    ' 返り値   : なし
    ' 引き数   : オブジェクト，マウスクリックイベント
    '
    ' 機能説明 :   Initialization at the clicking "btnMoveDown" button
    ' 備考     :
    '
    '履歴     : 2008.06.11 (V01.20.10) ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン(btnMoveDown)が押されたときの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.06.11 ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    ''' </history>
    Private Sub btnMoveDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMoveDown.MouseDown
        '(V01.20.10)

        heldButtonCode = 13
        Me.timGlaphMax.Interval = 500
        Me.timGlaphMax.Enabled = True

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ボタン(btnMoveDown)が離されたときの初期設定
    '
    ' 返り値   : なし
    ' 引き数   : オブジェクト，マウスクリックイベント
    '
    ' 機能説明 : タイマーの禁止
    ' 備考     :
    '
    '履歴     : 2008.06.11 (V01.20.10) ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン(btnMoveDown)が離されたときの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.06.11 ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    ''' </history>
    Private Sub btnMoveDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMoveDown.MouseUp
        '(V01.20.10)

        Me.timGlaphMax.Enabled = False

        Me.imgMain.Refresh()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ボタン(btnSizeUp)が押されたときの初期設定
    '
    ' 返り値   : なし
    ' 引き数   : オブジェクト，マウスクリックイベント
    '
    ' 機能説明 :   Initialization at the clicking "btnSizeUp" button
    ' 備考     :
    '
    '履歴    : 2008.06.11 (V01.20.10) ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン(btnSizeUp)が押されたときの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.06.11 ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    ''' </history>
    Private Sub btnSizeUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSizeUp.MouseDown
        '(V01.20.10)

        heldButtonCode = 14
        Me.timGlaphMax.Interval = 500
        Me.timGlaphMax.Enabled = True

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ボタン(btnSizeUp)が離されたときの初期設定
    '
    ' 返り値   : なし
    ' 引き数   : オブジェクト，マウスクリックイベント
    '
    ' 機能説明 : タイマーの禁止
    ' 備考     :
    '
    '履歴     : 2008.06.11 (V01.20.10) ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン(btnSizeUp)が離されたときの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.06.11 ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    ''' </history>
    Private Sub btnSizeUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSizeUp.MouseUp
        '(V01.20.10)

        Me.timGlaphMax.Enabled = False

        Me.imgMain.Refresh()

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ボタン(btnSizeDowm)が押されたときの初期設定
    '
    ' 返り値   : なし
    ' 引き数   : オブジェクト，マウスクリックイベント
    '
    ' 機能説明 :   Initialization at the clicking "btnSizeDown" button
    ' 備考     :
    '
    '履歴     : 2008.06.11 (V01.20.10) ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン(btnSizeDowm)が押されたときの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.06.11 ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    ''' </history>
    Private Sub btnSizeDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSizeDown.MouseDown
        '(V01.20.10)

        heldButtonCode = 15
        Me.timGlaphMax.Interval = 500
        Me.timGlaphMax.Enabled = True

    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : ボタン(btnSizeDowm)が離されたときの初期設定
    '
    ' 返り値   : なし
    ' 引き数   : オブジェクト，マウスクリックイベント
    '
    ' 機能説明 : タイマーの禁止
    ' 備考     :
    '
    '履歴     : 2008.06.11 (V01.20.10) ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン(btnSizeDowm)が離されたときの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.06.11 ボタン連続押下時に任意の時間(0.5秒)で自動連続押同時に制御
    ''' </history>
    Private Sub btnSizeDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSizeDown.MouseUp
        '(V01.20.10)

        Me.timGlaphMax.Enabled = False

        Me.imgMain.Refresh()

    End Sub

#End Region

#Region " トラックバー処理関連 "
    '(V01.21.03) Ver.01.21.03 start
    '----------------------------------------------------------------------------
    ' 機能     : スピンボックスの値がシステム内部値の現在値であるとき、対応する
    '            トラックバーの値を設定する
    '
    ' 返り値   : なし
    ' 引き数   : pTrkBar - 対応するトラックバーの参照パス
    '            pNumBox - 対応するスピンボックスの参照パス
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.09.29 (V02.21.02) 判定値と共通化した処理を確実にするためメソッドに
    '                       パラメーター追加
    '           2009.05.26 Ver.01.00-XX FZ4.2のバグ収集のために追加          
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 現在のスピンボックス値に応じたトラックバーの値を設定する
    ''' </summary>
    ''' <param name="pTrkBar">トラックバーの参照パス</param>
    ''' <param name="pNumBox">スピンボックスの参照パス</param>
    ''' <remarks>現在の警告値設定スピンボックスの値に応じたトラックバーの値を設定する</remarks>
    ''' <history>
    ''' 2008.09.29 判定値と共通化した処理を確実にするためメソッドにパラメーター追加
    ''' </history>
    ''' <history>
    ''' 2009.05.26 FZ4.2のバグ収集のために追加
    ''' </history>
    Private Sub TrackBarValueSet(ByRef pTrkBar As TrackBar, ByRef pNumBox As NumericBox)
        TrackBarValueSet(pTrkBar, pNumBox.Value, pNumBox.MinValue, pNumBox.MaxValue)
    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : スピンボックスの値がシステム内部値の現在値であるとき、対応する
    '            トラックバーの値を設定する
    '
    ' 返り値   : なし
    ' 引き数   : pTrkBar - 対応するトラックバーの参照パス
    '            value - スピンボックスの現在値
    '            minValue - スピンボックスの最小値
    '            maxValue - スピンボックスの最大値
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.09.29 (V02.21.02) 判定値と共通化した処理を確実にするためメソッドに
    '                       パラメーター追加
    '
    '           2009.05.26 Ver.01.00-XX FZ4.2のバグ収集のために追加
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' スピンボックスの値がシステム内部値の現在値であるとき、対応する
    ''' トラックバーの値を設定する
    ''' </summary>
    ''' <param name="pTrkBar">トラックバーの参照パス</param>
    ''' <param name="value">スピンボックスの現在値</param>
    ''' <param name="minValue">スピンボックスの最小値</param>
    ''' <param name="maxValue">スピンボックスの最大値</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.09.29 判定値と共通化した処理を確実にするためメソッドにパラメーター追加
    ''' </history>
    ''' <history>
    ''' 2009.05.26 FZ4.2のバグ収集のために追加
    ''' </history>
    Private Sub TrackBarValueSet(ByRef pTrkBar As TrackBar, ByVal value As Double, _
                                ByVal minValue As Double, ByVal maxValue As Double)
        ' Maps value from minValue..maxValue onto the 0..100 bar. Example: min -50, max 150 gives
        ' 0.5 per unit and an offset of 25, so value 50 lands on 0.5*50+25 = 50. maxValue must be
        ' greater than minValue; with equal bounds the ratio is not finite and CInt raises
        ' OverflowException.
        Dim dSenstivity As Double = 100 / (maxValue - minValue)
        Dim dZeroTracCount As Double = (-minValue) * dSenstivity

        ' CInt rounds half to even, so 12.5 becomes 12 and 13.5 becomes 14. Values outside the box
        ' range are clamped to the ends of the bar.
        Dim iTrkBarValue As Integer = CInt(dSenstivity * value + dZeroTracCount)

        If iTrkBarValue > 100 Then
            iTrkBarValue = 100
        ElseIf iTrkBarValue < 0 Then
            iTrkBarValue = 0
        End If

        ' Every ValueChanged handler leaves at once while Tag is True. That keeps this write from
        ' running the crossing and clamping logic again. Tag must stay Boolean-convertible because
        ' the handlers read it with CBool.
        pTrkBar.Tag = True

        pTrkBar.Value = iTrkBarValue

        pTrkBar.Tag = False
    End Sub

    '----------------------------------------------------------------------------
    ' 機能     : スピンボックスの値がシステム内部値であるとき、対応する
    '            トラックバーの値を取得する
    '
    ' 返り値   : 取得されたシステム内部値
    ' 引き数   : pTrkBar - 対応するトラックバーの参照パス
    '            pNumBox - 対応するスピンボックスの参照パス
    '
    ' 機能説明 :
    ' 備考     :
    '
    '履歴     : 2008.09.29 (V02.21.02) 判定値と共通化した処理を確実にするためメソッドに
    '                       パラメーター追加
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' スピンボックスの値がシステム内部値であるとき、対応する
    ''' トラックバーの値を取得する
    ''' </summary>
    ''' <param name="pTrkBar">トラックバーの参照パス</param>
    ''' <param name="pNumBox">スピンボックスの参照パス</param>
    ''' <returns>取得されたシステム内部値</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2008.09.29 判定値と共通化した処理を確実にするためメソッドにパラメーター追加
    ''' </history>
    Private Function TrackBarValueGet(ByRef pTrkBar As TrackBar, ByRef pNumBox As NumericBox) As Double
        Dim dAreaAllCount As Double = 0.0
        Dim dJudgeValue As Double = 0.0

        ' This is the inverse of TrackBarValueSet. Example: min 0, max 200 and bar 25 gives 0 +
        ' 200*0.25 = 50. The bar has only 101 positions, so one step is 1/100 of the range (2
        ' units here).
        dAreaAllCount = pNumBox.MaxValue - pNumBox.MinValue

        dJudgeValue = pNumBox.MinValue + dAreaAllCount * (pTrkBar.Value / 100)

        ' With an in-range bar value the result already lies in Min..Max; the clamp only matters
        ' for a bar value outside 0..100.
        If dJudgeValue < pNumBox.MinValue Then
            dJudgeValue = pNumBox.MinValue
        ElseIf dJudgeValue > pNumBox.MaxValue Then
            dJudgeValue = pNumBox.MaxValue
        End If

        Return dJudgeValue

    End Function
    '(V01.21.03) Ver.01.21.03 end

#End Region

#Region " リストフィルターリマスター "
    '------------------------------------------------------------------------------
    '<summary>
    '    リストのフィルターとソートを設定[リマスター]
    '</summary>
    '<remarks></remarks>
    '<histories>
    '    2013.09.17 FZ5.0 作成
    '</histories>
    '------------------------------------------------------------------------------
    Private Sub rdoJudge_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoJudgeOkOnly.CheckedChanged, _
        rdoJudgeNgOnly.CheckedChanged, rdoJudgeAll.CheckedChanged

        '選択された時のみ処理
        If CType(sender, RadioButtonEx).Checked = True Then
            ' CheckedChanged fires on both the button being cleared and the one being set.
            ' Filtering only on Checked runs ListCreate once per switch.
            UnitDataN("listFilter") = CType(sender, RadioButtonEx).Value
            '表示条件別に設定する
            ListCreate(True)

        End If
    End Sub

    '------------------------------------------------------------------------------
    '<summary>
    '    リストの一覧表示ソートを設定
    '</summary>
    '<remarks></remarks>
    '<histories>
    '    2013.09.17  FZ5.0 作成
    '</histories>
    '------------------------------------------------------------------------------
    Private Sub cmbSort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSort.SelectedIndexChanged
        'ソート条件を保存
        UnitDataN("listSort") = cmbSort.SelectedIndex
        '表示条件別に設定する
        ListCreate(True)
        ' The page is reset to 1 after the list is rebuilt in the new order.
        vscPage.Value = 1
    End Sub
#End Region

End Class
