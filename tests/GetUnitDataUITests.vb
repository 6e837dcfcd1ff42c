Imports FZ_CustomControl

''' <summary>
''' 015 GetUnitData: target unit and data number.
''' </summary>
Public Class GetUnitDataUITests

    ''' <summary>
    ''' Runs the form twice, Cancel first and then OK, and checks that the unit keeps the chosen
    ''' target unit 0 and data number 5 only after OK.
    ''' </summary>
    <Fact>
    Public Sub TargetUnitAndDataNumberAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("GetUnitData", Function() New GetUnitData_UI.NormalForm(), Sub(f)
                                                                                                      Find(Of UnitComboBox)(f, "UnitcmbUnit").ItemNo = 0
                                                                                                      Find(Of NumericBox)(f, "numDataNo").Value = 5
                                                                                                  End Sub, button, Sub(u) SetN(u, "targetUnitNo", -1))
            ' targetUnitNo is seeded with -1, so Cancel leaves -1 while OK writes 0; targetDataNo
            ' is not seeded, so the test expects 0 there after Cancel.
            Assert.Equal(If(button = "btnOK", 0.0, -1.0), GetN(unit, "targetUnitNo"))
            Assert.Equal(If(button = "btnOK", 5.0, 0.0), GetN(unit, "targetDataNo"))
        Next
    End Sub

End Class
