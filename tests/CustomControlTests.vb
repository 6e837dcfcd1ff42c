Imports FZ_CustomControl

''' <summary>
''' 061: bound controls read their unit data when the form loads and write changes back through
''' the stand-in; unbound controls touch nothing; MessageDialog returns the button pressed.
''' </summary>
Public Class CustomControlTests

    Private Const UNIT As Integer = 2

    Private Shared Function GetN(ByVal ident As String) As Double
        Dim value As Double
        FZ_FormBase.FZ_FormBase.GetUnitData(UNIT, ident, value)
        Return value
    End Function

    ''' <summary>
    ''' 058's setup form for unit 2, opened as its Main opens it (through its own ProcItemForm).
    ''' </summary>
    Private Shared Function OpenDefectForm(Optional ByVal extra As Control = Nothing) As Defect_UI.NormalForm
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "checkMeasurementType", 1.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "criteriaValue", 120.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "measArea", 1.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "upperDefect", 3.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "lowerDefect", 0.0)
        ProcItemForm.Initialize.unitNo = UNIT
        Dim form As New Defect_UI.NormalForm()
        If extra IsNot Nothing Then form.Controls.Add(extra)
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub BoundControlsReadOnLoadAndWriteBack()
        ' An unbound box on the same form, with the ident of a bound one.
        Dim free As New NumericBox() With {.DataType = DATATYPE.None, .UnitNo = -1, .DataIdent = "criteriaValue", .MaxValue = 999}
        Using form As Defect_UI.NormalForm = OpenDefectForm(free)
            Dim numJudge As NumericBox = Find(Of NumericBox)(form, "numJudge")
            Dim chkMeasArea As CheckBoxEx = Find(Of CheckBoxEx)(form, "chkMeasArea")
            Dim cmbUpper As ComboBoxEx = Find(Of ComboBoxEx)(form, "cmbUpper")
            Assert.Equal(120.0, numJudge.Value)
            Assert.True(chkMeasArea.Checked)
            Assert.Equal(3, cmbUpper.SelectedIndex)
            Assert.Equal(0.0, free.Value)

            numJudge.Value = 200
            chkMeasArea.Checked = False
            cmbUpper.SelectedIndex = 5
            free.Value = 55

            Assert.Equal(200.0, GetN("criteriaValue"))
            Assert.Equal(0.0, GetN("measArea"))
            Assert.Equal(5.0, GetN("upperDefect"))
            Assert.Equal(0.0, GetN("lowerDefect"))
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StopChangeEventHoldsCodeWrites()
        Using form As Defect_UI.NormalForm = OpenDefectForm()
            Dim num As NumericBox = Find(Of NumericBox)(form, "numJudge")
            Dim raised As Integer = 0
            AddHandler num.ValueChanged, Sub(s, e) raised += 1

            num.StopChangeEvent = True
            num.Value = 9
            num.StopChangeEvent = False
            Assert.Equal(120.0, GetN("criteriaValue"))
            Assert.Equal(0, raised)

            num.Value = 8
            Assert.Equal(8.0, GetN("criteriaValue"))
            Assert.Equal(1, raised)
            form.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Presses a button of the open MessageDialog once its modal loop runs.
    ''' </summary>
    Private Shared Function PressLater(ByVal buttonName As String, ByVal tick As Boolean) As Timer
        Dim tmr As New Timer() With {.Interval = 50}
        AddHandler tmr.Tick, Sub(s, e)
                                 For Each f As Form In Application.OpenForms
                                     If TypeOf f Is MessageDialog Then
                                         tmr.Stop()
                                         If tick Then CType(f.Controls.Find("chkDontAsk", True)(0), CheckBox).Checked = True
                                         CType(f.Controls.Find(buttonName, True)(0), Button).PerformClick()
                                         Exit For
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    <Fact>
    Public Sub MessageDialogReturnsThePressedButton()
        Using tmr As Timer = PressLater("btnNo", False)
            Assert.Equal(DialogResult.No, MessageDialog.Show("Delete?", "Caution", MessageBoxButtons.YesNo))
        End Using
        Dim dontAsk As Boolean = False
        Using tmr As Timer = PressLater("btnYes", True)
            Assert.Equal(DialogResult.Yes, MessageDialog.Show("Delete folder?", "Delete", MessageBoxButtons.YesNo, dontAsk))
        End Using
        Assert.True(dontAsk)
    End Sub

End Class
