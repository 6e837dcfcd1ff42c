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
    ''' A setup form of unit 2 (its own ProcItemForm) with controls bound to that unit (UnitNo -1)
    ''' and one unbound box.
    ''' </summary>
    Private Shared Function NewSetupForm(ByRef num As NumericBox, ByRef chk As CheckBoxEx, ByRef cmb As ComboBoxEx, ByRef free As NumericBox) As ProcItemForm.ProcItemForm
        ProcItemForm.Initialize.unitNo = UNIT
        Dim form As New ProcItemForm.ProcItemForm()
        Dim grp As New GroupPanel()
        num = New NumericBox() With {.DataType = DATATYPE.UnitData, .UnitNo = -1, .DataIdent = "gain", .MaxValue = 100, .DecimalDigits = 1}
        chk = New CheckBoxEx() With {.DataType = DATATYPE.UnitData, .UnitNo = -1, .DataIdent = "reverse", .ValueOn = 1, .ValueOff = 0}
        cmb = New ComboBoxEx() With {.DataType = DATATYPE.UnitData, .UnitNo = -1, .DataIdent = "kind"}
        cmb.Items.AddRange(New Object() {"A", "B", "C"})
        free = New NumericBox() With {.DataType = DATATYPE.None, .UnitNo = -1, .DataIdent = "gainFree", .MaxValue = 100}
        grp.Controls.Add(num)
        grp.Controls.Add(chk)
        grp.Controls.Add(cmb)
        grp.Controls.Add(free)
        form.Controls.Add(grp)
        Return form
    End Function

    <Fact>
    Public Sub BoundControlsReadOnLoadAndWriteBack()
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "gain", 12.5)
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "reverse", 1.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "kind", 2.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "gainFree", 7.0)
        Dim num As NumericBox = Nothing, chk As CheckBoxEx = Nothing, cmb As ComboBoxEx = Nothing, free As NumericBox = Nothing
        Using form As ProcItemForm.ProcItemForm = NewSetupForm(num, chk, cmb, free)
            form.Show()

            Assert.Equal(12.5, num.Value)
            Assert.True(chk.Checked)
            Assert.Equal(2, cmb.SelectedIndex)
            Assert.Equal(0.0, free.Value)

            num.Value = 40.5
            chk.Checked = False
            cmb.SelectedIndex = 1
            free.Value = 55

            Assert.Equal(40.5, GetN("gain"))
            Assert.Equal(0.0, GetN("reverse"))
            Assert.Equal(1.0, GetN("kind"))
            Assert.Equal(7.0, GetN("gainFree"))
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StopChangeEventHoldsCodeWrites()
        FZ_FormBase.FZ_FormBase.SetUnitData(UNIT, "gain", 3.0)
        Dim num As NumericBox = Nothing, chk As CheckBoxEx = Nothing, cmb As ComboBoxEx = Nothing, free As NumericBox = Nothing
        Using form As ProcItemForm.ProcItemForm = NewSetupForm(num, chk, cmb, free)
            form.Show()
            Dim raised As Integer = 0
            AddHandler num.ValueChanged, Sub(s, e) raised += 1

            num.StopChangeEvent = True
            num.Value = 9
            num.StopChangeEvent = False
            Assert.Equal(3.0, GetN("gain"))
            Assert.Equal(0, raised)

            num.Value = 8
            Assert.Equal(8.0, GetN("gain"))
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
