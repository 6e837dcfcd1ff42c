Imports FZ_CustomControl

''' <summary>
''' 003 SetUnitData: target unit, data number and the data to set.
''' </summary>
Public Class SetUnitDataUITests

    Private Shared Function Make() As SetUnitData_UI.NormalForm
        Return New SetUnitData_UI.NormalForm()
    End Function

    <Fact>
    Public Sub TargetUnitAndDataNumberAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("SetUnitData", AddressOf Make, Sub(f)
                                                                        ' ItemNo 0 differs from prepare's -1, so the asserts
                                                                        ' can tell OK from Cancel.
                                                                        Find(Of UnitComboBox)(f, "UnitcmbUnit").ItemNo = 0
                                                                        ' numDataNo is set in the same action, so both items
                                                                        ' are checked together.
                                                                        Find(Of NumericBox)(f, "numDataNo").Value = 12
                                                                    End Sub, button, Sub(u) SetN(u, "targetUnitNo", -1))
            Assert.Equal(If(button = "btnOK", 0.0, -1.0), GetN(unit, "targetUnitNo"))
            ' After Cancel, targetDataNo reads 0 and not 12.
            Assert.Equal(If(button = "btnOK", 12.0, 0.0), GetN(unit, "targetDataNo"))
        Next
    End Sub

    <Fact>
    Public Sub DataToSetIsKept()
        ' The expression for the data to set is stored as text, so it is read back with GetS.
        Dim unit As Integer = Run("SetUnitData", AddressOf Make, Sub(f) EnterExpression(Find(Of CalculationBox)(f, "calcboxSetData"), "U0.X*2"))
        Assert.Equal("U0.X*2", GetS(unit, "setupData"))
    End Sub

End Class
