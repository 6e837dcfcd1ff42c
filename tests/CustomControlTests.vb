Imports FZ_CustomControl

''' <summary>
''' 061: the bound controls of a setup form read their unit's data when the form loads and write
''' changes back through the stand-in; unbound controls touch nothing; MessageDialog returns the
''' button pressed.
''' </summary>
Public Class CustomControlTests

    ''' <summary>
    ''' 058's setup form opened on a Defect unit as its Main opens it; extra, if given, is placed on
    ''' the form before it loads.
    ''' </summary>
    Private Shared Function OpenDefectForm(ByRef unitNo As Integer, Optional ByVal extra As Control = Nothing) As Form
        unitNo = SetupUITest.NewUnit("Defect")
        ' A rectangle region, in which the core measures areas.
        FZ_FormBase.FZ_FormBase.SetUnitFigure(unitNo, 0, New Integer() {&H10018, 8, 100, 80, 300, 240})
        FZ_FormBase.FZ_FormBase.SetUnitData(unitNo, "criteriaValue", 120.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(unitNo, "measArea", 1.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(unitNo, "upperDefect", 3.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(unitNo, "lowerDefect", 0.0)
        Return SetupUITest.Open(unitNo, Function()
                                            Dim form As New Defect_UI.NormalForm()
                                            If extra IsNot Nothing Then form.Controls.Add(extra)
                                            Return form
                                        End Function)
    End Function

    <Fact>
    Public Sub BoundControlsReadOnLoadAndWriteBack()
        ' An unbound box on the same form, with the ident of a bound one.
        Dim free As New NumericBox() With {.DataType = DATATYPE.None, .UnitNo = -1, .DataIdent = "criteriaValue", .MaxValue = 999}
        Dim unitNo As Integer
        Dim form As Form = OpenDefectForm(unitNo, free)
        Dim numJudge As NumericBox = SetupUITest.Find(Of NumericBox)(form, "numJudge")
        Dim chkMeasArea As CheckBoxEx = SetupUITest.Find(Of CheckBoxEx)(form, "chkMeasArea")
        Dim cmbUpper As ComboBoxEx = SetupUITest.Find(Of ComboBoxEx)(form, "cmbUpper")
        Assert.Equal(120.0, numJudge.Value)
        Assert.True(chkMeasArea.Checked)
        Assert.Equal(3, cmbUpper.SelectedIndex)
        Assert.Equal(0.0, free.Value)

        numJudge.Value = 200
        chkMeasArea.Checked = False
        cmbUpper.SelectedIndex = 5
        free.Value = 55

        Assert.Equal(200.0, SetupUITest.GetN(unitNo, "criteriaValue"))
        Assert.Equal(0.0, SetupUITest.GetN(unitNo, "measArea"))
        Assert.Equal(5.0, SetupUITest.GetN(unitNo, "upperDefect"))
        Assert.Equal(0.0, SetupUITest.GetN(unitNo, "lowerDefect"))
        SetupUITest.Finish(form, "btnOK")
    End Sub

    <Fact>
    Public Sub StopChangeEventHoldsCodeWrites()
        Dim unitNo As Integer
        Dim form As Form = OpenDefectForm(unitNo)
        Dim num As NumericBox = SetupUITest.Find(Of NumericBox)(form, "numJudge")
        Dim raised As Integer = 0
        AddHandler num.ValueChanged, Sub(s, e) raised += 1

        num.StopChangeEvent = True
        num.Value = 9
        num.StopChangeEvent = False
        Assert.Equal(120.0, SetupUITest.GetN(unitNo, "criteriaValue"))
        Assert.Equal(0, raised)

        num.Value = 8
        Assert.Equal(8.0, SetupUITest.GetN(unitNo, "criteriaValue"))
        Assert.Equal(1, raised)
        SetupUITest.Finish(form, "btnOK")
    End Sub

    <Fact>
    Public Sub MessageDialogReturnsThePressedButton()
        Dim result As DialogResult
        SetupUITest.AnswerDialog(Sub() result = MessageDialog.Show("Delete?", "Caution", MessageBoxButtons.YesNo),
                                 Sub(dlg) SetupUITest.Find(Of Button)(dlg, "btnNo").PerformClick())
        Assert.Equal(DialogResult.No, result)

        Dim dontAsk As Boolean = False
        SetupUITest.AnswerDialog(Sub() result = MessageDialog.Show("Delete folder?", "Delete", MessageBoxButtons.YesNo, dontAsk),
                                 Sub(dlg)
                                     SetupUITest.Find(Of CheckBox)(dlg, "chkDontAsk").Checked = True
                                     SetupUITest.Find(Of Button)(dlg, "btnYes").PerformClick()
                                 End Sub)
        Assert.Equal(DialogResult.Yes, result)
        Assert.True(dontAsk)
    End Sub

End Class
