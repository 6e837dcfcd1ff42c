Imports FZ_CustomControl

''' <summary>
''' 023 DataLogging: logging expressions, output format, file name with its check.
''' </summary>
Public Class DataLoggingUITests

    Private Shared Function Make() As DataLogging_UI.NormalForm
        Return New DataLogging_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Stores a valid file name, so OK is not refused by the name check the last test shows, and an
    ''' empty first expression, which Cancel is expected to leave unchanged.
    ''' </summary>
    Private Shared Sub Prepare(ByVal unit As Integer)
        FZ_FormBase.FZ_FormBase.SetUnitData(unit, "fileName", "log.csv")
        FZ_FormBase.FZ_FormBase.SetUnitData(unit, "setupData0", "")
    End Sub

    <Fact>
    Public Sub LoggingExpressionsAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("DataLogging", AddressOf Make, Sub(f)
                                                                        ' The expression list is the first ListView inside
                                                                        ' the CalculationList; sub item 1 of row 0 holds the
                                                                        ' expression text that is expected in setupData0.
                                                                        Dim list As ListView = Find(Of CalculationList)(f, "calclist").Controls.OfType(Of ListView)().First()
                                                                        list.Items(0).SubItems(1).Text = "U0.X"
                                                                    End Sub, button, AddressOf Prepare)
            Assert.Equal(If(button = "btnOK", "U0.X", ""), GetS(unit, "setupData0"))
        Next
    End Sub

    <Fact>
    Public Sub OutputFormatIsKept()
        Dim unit As Integer = Run("DataLogging", AddressOf Make, Sub(f)
                                                                    ' The digit count is stored as the index plus one,
                                                                    ' so index 4 gives integerDigit 5, while cmbField
                                                                    ' index 1 is stored as 1.
                                                                    Find(Of ComboBox)(f, "cmbInteger").SelectedIndex = 4
                                                                    Find(Of ComboBox)(f, "cmbField").SelectedIndex = 1
                                                                    Find(Of RadioButton)(f, "rdoMessureIdOn").PerformClick()
                                                                End Sub, prepare:=AddressOf Prepare)
        Assert.Equal(5.0, GetN(unit, "integerDigit"))
        Assert.Equal(1.0, GetN(unit, "fieldSeparator"))
        Assert.Equal(1.0, GetN(unit, "measID"))
    End Sub

    <Fact>
    Public Sub FileNameIsCheckedAndKept()
        Dim unit As Integer = NewUnit("DataLogging")
        Prepare(unit)
        Dim form As DataLogging_UI.NormalForm = Open(unit, AddressOf Make)
        Dim name As SoftKeyboard = Find(Of SoftKeyboard)(form, "txtOutPutData")
        ' A name with a character a file name cannot hold is refused with a message.
        name.TextString = "a?b.csv"
        ' With an invalid name, OK brings up a message, which is closed; the form staying visible
        ' shows that OK was refused.
        AnswerDialog(Sub() Click(Find(Of Control)(form, "btnOK")), Sub(dlg) dlg.Close())
        Assert.True(form.Visible)
        ' With a valid name, the second OK closes the form and stores the name in fileName.
        name.TextString = "data.csv"
        Finish(form, "btnOK")
        Assert.Equal("data.csv", GetS(unit, "fileName"))
    End Sub

End Class
