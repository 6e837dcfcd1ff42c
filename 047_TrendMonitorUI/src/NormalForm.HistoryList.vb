' Drives the history list and page controls of the form. A display-count combo sets the range of a
' page selector, and that selector's first, previous, next and last buttons follow its bounds. A
' separate scroll control picks which slice of stored measurement history the list view shows.
' ListCreate rebuilds that list from UnitDataN by writing each row index to "dispIndex" and
' reading the disp* values back. It remembers the last page it built so that scroll changes only
' rebuild when the page really differs, while save-count changes force a full refresh.
Option Strict Off
Option Explicit On 

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private d As Boolean

    ''' <summary>
    ''' Maps the combo index to a page maximum: indices 0 to 2 give 1 page, 3 gives 2, 4 gives 10
    ''' and 5 gives 20; any other index leaves the maximum unchanged.
    ''' </summary>
    Private Sub cmbDisplayCount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDisplayCount.SelectedIndexChanged
        If cmbDisplayCount.SelectedIndex <> -1 Then
            Select Case cmbDisplayCount.SelectedIndex
                Case 0
                    numCurrentPage.MaxValue = 1
                Case 1
                    numCurrentPage.MaxValue = 1
                Case 2
                    numCurrentPage.MaxValue = 1
                Case 3
                    numCurrentPage.MaxValue = 2
                Case 4
                    numCurrentPage.MaxValue = 10
                Case 5
                    numCurrentPage.MaxValue = 20
            End Select
            ' Clamps the current page to the new maximum, e.g. page 15 becomes 10 when index 4 is
            ' chosen.
            If numCurrentPage.MaxValue < numCurrentPage.Value Then
                numCurrentPage.Value = numCurrentPage.MaxValue
            End If

            lblMaxPageCount.Text = "/ " & Format(numCurrentPage.MaxValue, "0")

            ' The enabling is recomputed here because the maximum itself changed, even when the
            ' current page did not.
            btnLL.Enabled = (numCurrentPage.Value <> numCurrentPage.MinValue)
            btnL.Enabled = (numCurrentPage.Value <> numCurrentPage.MinValue)
            btnR.Enabled = (numCurrentPage.Value <> numCurrentPage.MaxValue)
            btnRR.Enabled = (numCurrentPage.Value <> numCurrentPage.MaxValue)
        End If
    End Sub

    Private Sub btnLL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLL.Click
        numCurrentPage.Value = 1
    End Sub

    Private Sub btnL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnL.Click
        ' Relies on btnL being disabled at the minimum page, so the value is not pushed below it.
        numCurrentPage.Value = numCurrentPage.Value - 1
    End Sub

    Private Sub btnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnR.Click
        ' Relies on btnR being disabled at the maximum page.
        numCurrentPage.Value = numCurrentPage.Value + 1
    End Sub

    Private Sub btnRR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRR.Click
        numCurrentPage.Value = numCurrentPage.MaxValue
    End Sub

    Private Sub vscPage_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPage.ValueChanged
        ' ListBox再作成
        ListCreate(False)
        lblHistoryPage.Text = vscPage.Value.ToString & " / " & vscPage.MaxValue.ToString
    End Sub

    Private Sub btnMaxPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxPage.Click
        vscPage.Value = vscPage.MaxValue
    End Sub

    Private Sub btnMinPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMinPage.Click
        vscPage.Value = vscPage.MinValue
    End Sub

    ''' <summary>
    ''' Both format buttons share this handler; only the button becoming checked writes its Value,
    ''' so the unchecking event of the other is ignored.
    ''' </summary>
    Private Sub rdoFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFZ2Format.CheckedChanged, rdoFZ3Format.CheckedChanged
        Dim rdo As FZ_CustomControl.RadioButtonEx

        rdo = CType(sender, FZ_CustomControl.RadioButtonEx)

        If rdo.Checked Then
            ' データを設定
            UnitDataN("saveFormat") = rdo.Value
        End If
    End Sub

    '++++++++++++++++++++++++++++++++++++++++++++++++++
    '機能 : ListBoxを生成する
    '
    '戻り値 : なし
    '
    '引数 : bRefresh
    '同じ測定で、画面のグラフィック書き換えを行う場合、True
    '--------------------------------------------------
    Private Sub ListCreate(ByVal bRefresh As Boolean)
        ' Persists across calls and starts at 0, so the first non-refresh call with page 1 still
        ' builds the list.
        Static lastBuiltPage As Integer

        Dim i As Integer
        Dim maxIndex As Integer
        Dim minIndex As Integer
        Dim itm As Windows.Forms.ListViewItem

        ' 前回のリフレッシュ時から、更新が無ければ処理を抜ける
        If Not bRefresh And lastBuiltPage = CInt(vscPage.Value) Then
            Exit Sub
        End If

        If bRefresh Then
            ' A refresh recomputes the page count from the stored item count before building.
            UnitDataN("listCreate") = 0

            If UnitDataN("holdMaxCount") > 0 Then
                ' Rounds up so a partial last page counts, e.g. 250 items at 100 per page give 3
                ' pages.
                vscPage.MaxValue = _
                    System.Math.Ceiling(UnitDataN("holdMaxCount") / MAXITEMCOUNT)
            Else
                vscPage.MaxValue = 1 ' 1件でもデータがあれば必ず表示する
            End If

            If vscPage.Value > vscPage.MaxValue Then
                vscPage.Value = vscPage.MaxValue
            Else
                vscPage.Value = vscPage.Value ' 1件しかないとき更新がかからないので
            End If
            lblHistoryPage.Text = vscPage.Value.ToString & _
                " / " & vscPage.MaxValue.ToString
        End If

        ' Recorded before building so later calls for the same page exit early.
        lastBuiltPage = CInt(vscPage.Value)

        With lstvHistory
            ' リストビューの更新を停止する
            .BeginUpdate()

            ' リストを全削除する
            .Items.Clear()

            ' The last index is the end of this page, capped at the last stored item; with 250
            ' items, 100 per page and page 3, rows run from 200 to 249.
            If CInt(UnitDataN("holdMaxCount")) - 1 > MAXITEMCOUNT * lastBuiltPage - 1 Then
                maxIndex = MAXITEMCOUNT * lastBuiltPage - 1
            Else
                maxIndex = CInt(UnitDataN("holdMaxCount")) - 1
            End If
            minIndex = MAXITEMCOUNT * (lastBuiltPage - 1)

            ' リストビューに履歴を追加していく
            For i = minIndex To maxIndex
                itm = New Windows.Forms.ListViewItem
                ' itmをlstvHistoryに追加する
                .Items.Add(itm)
                ' Setting this index selects the record that the following disp* reads return, so
                ' it must come before them.
                UnitDataN("dispIndex") = i

                ' A judge value of 1 shows OK and every other value shows NG.
                Select Case CInt(UnitDataN("dispJudge"))
                    Case 1
                        itm.Text = "OK"
                    Case Else
                        itm.Text = "NG"
                End Select
                itm.SubItems.Add(CStr(UnitDataN("dispMeasureCount")))
                itm.SubItems.Add(Format(UnitDataN("dispMeasurement"), "0.0000"))
                itm.SubItems.Add(Format(UnitDataN("dispTime"), "00:00:00"))
            Next i

            If .Items.Count > 0 Then
                ' Selects the first row and stores its measure count column as the selected item;
                ' an empty page stores 0.
                UnitDataN("dispSelected") = CType(.Items(0).SubItems(1).Text, Integer)
                .Items(0).Focused = True
                .Items(0).Selected = True
            Else
                UnitDataN("dispSelected") = 0
            End If

            ' 表示を更新する
            imgMain.Refresh()

            ' 停止した表示を解除する
            .EndUpdate()
        End With

        ' The min and max page buttons are disabled at the respective ends.
        btnMinPage.Enabled = (vscPage.Value <> vscPage.MinValue)
        btnMaxPage.Enabled = (vscPage.Value <> vscPage.MaxValue)

    End Sub

    Private Sub chkGrouping_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGrouping.CheckStateChanged
        ' The grouping count slider is usable only while grouping is checked.
        sldGroupingCount.Enabled = chkGrouping.Checked
    End Sub

    Private Sub numCurrentPage_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCurrentPage.ValueChanged
        btnLL.Enabled = (numCurrentPage.Value <> numCurrentPage.MinValue)
        btnL.Enabled = (numCurrentPage.Value <> numCurrentPage.MinValue)
        btnR.Enabled = (numCurrentPage.Value <> numCurrentPage.MaxValue)
        btnRR.Enabled = (numCurrentPage.Value <> numCurrentPage.MaxValue)
    End Sub

    Private Sub cmbSaveCount_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSaveCount.SelectedIndexChanged
        Dim message As String

        ' 初期化処理中は、処理を行わない
        If CInt(UnitDataN("maxSaveCount")) = cmbSaveCount.SelectedIndex Then
            Exit Sub
        End If
        ' A nonzero result counts as a rejected setting: the message is shown and the combo
        ' returns to the stored count without rebuilding; on success the list is rebuilt with
        ' refresh.
        If SetUnitData("maxSaveCount", CType(cmbSaveCount.SelectedIndex, Double)) <> 0 Then
            message = GetText("SaveCountMessage1") + vbCrLf + _
                      GetText("SaveCountMessage2")
            FZ_CustomControl.MessageDialog.Show(message, GetText("MsgboxTitle"), MessageBoxButtons.OK)
            cmbSaveCount.SelectedIndex = CInt(UnitDataN("maxSaveCount"))
            Exit Sub
        End If
        ' 正常設定後処理
        ' 画面表示の初期化を行う
        ListCreate(True)
    End Sub


End Class
