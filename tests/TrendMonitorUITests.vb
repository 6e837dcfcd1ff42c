Imports FZ_CustomControl

''' <summary>
''' 047 TrendMonitor: display range, judgement and warning limits, history list with its filter and
''' sort, CSV save.
''' </summary>
Public Class TrendMonitorUITests

    Private Shared Function Make() As TrendMonitor_UI.NormalForm
        Return New TrendMonitor_UI.NormalForm()
    End Function

    ''' <summary>
    ''' The limits are nested as 0 ≤ lowerJudge 10 &lt; lowerWarn 20 &lt; upperWarn 80 &lt;
    ''' upperJudge 90 ≤ 100, so both judgement limits start outside the warning limits. The limit
    ''' test depends on that order.
    ''' </summary>
    Private Shared Sub Prepare(ByVal unit As Integer)
        SetN(unit, "maxVertical", 100)
        SetN(unit, "minVertical", 0)
        SetN(unit, "upperWarn", 80)
        SetN(unit, "lowerWarn", 20)
        SetN(unit, "upperJudge", 90)
        SetN(unit, "lowerJudge", 10)
    End Sub

    <Fact>
    Public Sub DisplayRangeIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("TrendMonitor", AddressOf Make,
                                      Sub(f)
                                          ' Tab 1 is selected before the range boxes are set; the
                                          ' new range, -50 to 500, is wider on both sides than
                                          ' Prepare's 0 to 100.
                                          Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                          Find(Of NumericBox)(f, "numAreaMax").Value = 500
                                          Find(Of NumericBox)(f, "numAreaMin").Value = -50
                                      End Sub, button, AddressOf Prepare)
            Dim kept As Boolean = button = "btnOK"
            ' On Cancel the unit still holds the 100 and 0 that Prepare wrote.
            Assert.Equal(If(kept, 500.0, 100.0), GetN(unit, "maxVertical"))
            Assert.Equal(If(kept, -50.0, 0.0), GetN(unit, "minVertical"))
        Next
    End Sub

    <Fact>
    Public Sub JudgementLimitsStayOutsideTheWarningLimits()
        Dim unit As Integer = Run("TrendMonitor", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      ' The warning limits from Prepare (80 and 20) are the bounds
                                      ' that this box is checked against.
                                      Dim judgeMax As NumericBox = Find(Of NumericBox)(f, "numJudgeMax")
                                      ' An upper judgement limit below the upper warning limit is put back.
                                      judgeMax.Value = 70
                                      ' A value of 70 is below upperWarn 80, so the box snaps to
                                      ' 80 and lblWarningMes3 becomes visible.
                                      Assert.Equal(80.0, judgeMax.Value)
                                      Assert.True(Find(Of Control)(f, "lblWarningMes3").Visible)
                                      ' A value of 95 is above 80 and is accepted, and lowerWarn
                                      ' 25 still stays above lowerJudge 10, so both values reach
                                      ' the unit.
                                      judgeMax.Value = 95
                                      Find(Of NumericBox)(f, "numWarningMin").Value = 25
                                  End Sub, prepare:=AddressOf Prepare)
        Assert.Equal(95.0, GetN(unit, "upperJudge"))
        Assert.Equal(25.0, GetN(unit, "lowerWarn"))
    End Sub

    <Fact>
    Public Sub HistoryListIsFilteredAndSorted()
        Dim unit As Integer = Run("TrendMonitor", AddressOf Make,
                                  Sub(f)
                                      ' The unit number is read from Initialize.unitNo because
                                      ' unit gets its value only after Run returns.
                                      Dim u As Integer = ProcItemForm.Initialize.unitNo
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
                                      Dim history As ListView = Find(Of ListView)(f, "lstvHistory")
                                      ' Prepare set holdMaxCount to 3 and dispJudge to 1; the list
                                      ' is expected to open with three rows, the first one reading
                                      ' OK.
                                      Assert.Equal(3, history.Items.Count)
                                      Assert.Equal("OK", history.Items(0).Text)
                                      ' The core builds the list again for the filter and the order.
                                      SetN(u, "listCreate", -1)
                                      Find(Of RadioButton)(f, "rdoJudgeOkOnly").PerformClick()
                                      Assert.Equal(1.0, GetN(u, "listFilter"))
                                      Assert.Equal(0.0, GetN(u, "listCreate"))
                                      SetN(u, "listCreate", -1)
                                      Find(Of ComboBox)(f, "cmbSort").SelectedIndex = 2
                                      Assert.Equal(2.0, GetN(u, "listSort"))
                                      Assert.Equal(0.0, GetN(u, "listCreate"))
                                      ' After the sort the list still has three rows.
                                      Assert.Equal(3, history.Items.Count)
                                  End Sub, prepare:=Sub(u)
                                                        Prepare(u)
                                                        SetN(u, "holdMaxCount", 3)
                                                        SetN(u, "dispJudge", 1)
                                                    End Sub)
    End Sub

    <Fact>
    Public Sub MeasurementsAreSavedToTheChosenFile()
        ' The folder is captured inside the form code while the form is open, then used after Run
        ' returns.
        Dim folder As String = ""
        Dim unit As Integer = Run("TrendMonitor", AddressOf Make,
                                  Sub(f)
                                      folder = FZ_FormBase.FZ_FormBase.GetFzPath(FZ_FormBase.FZ_FormBase.FzPathKind.PrmDir)
                                      ' The file of an earlier run would ask to be overwritten.
                                      IO.File.Delete(IO.Path.Combine(IO.Path.GetFullPath(folder), "trend.csv"))
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                                      ' The click opens a dialog; the second delegate fills in the
                                      ' file name and confirms it.
                                      AnswerDialog(Sub() Click(Find(Of Control)(f, "btnSaveData")),
                                                   Sub(dlg)
                                                       Find(Of TextBox)(dlg, "txtFile").Text = "trend.csv"
                                                       Find(Of Button)(dlg, "btnOK").PerformClick()
                                                   End Sub)
                                  End Sub, prepare:=Sub(u)
                                                        Prepare(u)
                                                        SetN(u, "measureCount", 1)
                                                        SetN(u, "measurement", 42.5)
                                                    End Sub)
        Dim saved As String = GetS(unit, "saveData")
        Assert.EndsWith("trend.csv", saved)
        ' The trailing "/" is trimmed so the folder remains a prefix of the stored path whether or
        ' not that path repeats the separator.
        Assert.StartsWith(IO.Path.GetFullPath(folder).TrimEnd("/"c), saved)
        ' The core wrote the unit's history there.
        Dim lines() As String = IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetFullPath(folder), "trend.csv"))
        ' With measureCount 1, the file is expected to have two lines; the second ends in 1 and
        ' the 42.5 measurement set in prepare.
        Assert.Equal(2, lines.Length)
        Assert.EndsWith(",1,42.5", lines(1))
    End Sub

End Class
