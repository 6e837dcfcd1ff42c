Imports FZ_CustomControl

''' <summary>
''' 017 Branch: condition, expressions A and B (A is in FlowControlTests), OK and NG destinations.
''' </summary>
Public Class BranchUITests

    ''' <summary>
    ''' Passed to Run as the form factory; it returns a new form on every call, so no state is
    ''' carried between runs.
    ''' </summary>
    Private Shared Function Make() As Branch_UI.NormalForm
        Return New Branch_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Prepare receives the unit number. The Wait units inserted at positions 2 and 3 are the
    ''' destinations the tests later pick by ItemNo. Starting both destinations at -1 means that
    ''' reading 2 and 3 afterwards can only come from the form.
    ''' </summary>
    Private Shared Sub Prepare(ByVal unit As Integer)
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(2, "Wait")
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(3, "Wait")
        SetN(unit, "unitBranchOK", -1)
        SetN(unit, "unitBranchNG", -1)
    End Sub

    <Fact>
    Public Sub ConditionIsKeptOnOkAndDroppedOnCancel()
        ' Cancel is tried before OK. After Cancel the condition must still read 0.0 even though
        ' index 3 was selected. After OK it reads 3.0, which is the selected index stored as is.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("Branch", AddressOf Make, Sub(f) Find(Of ComboBox)(f, "cmbCondition").SelectedIndex = 3, button, AddressOf Prepare)
            Assert.Equal(If(button = "btnOK", 3.0, 0.0), GetN(unit, "conditionType"))
        Next
    End Sub

    <Fact>
    Public Sub ExpressionBIsKept()
        ' Run gets no button here, and the assertion expects the text typed into CalcBoxB to come
        ' back unchanged.
        Dim unit As Integer = Run("Branch", AddressOf Make, Sub(f) EnterExpression(Find(Of CalculationBox)(f, "CalcBoxB"), "U0.Y"), prepare:=AddressOf Prepare)
        Assert.Equal("U0.Y", GetS(unit, "expressionB"))
    End Sub

    <Fact>
    Public Sub DestinationsAreKept()
        Dim unit As Integer = Run("Branch", AddressOf Make, Sub(f)
                                                               Find(Of UnitComboBox)(f, "UnitcmbYes").ItemNo = 2
                                                               Find(Of UnitComboBox)(f, "UnitcmbNo").ItemNo = 3
                                                           End Sub, prepare:=AddressOf Prepare)
        ' Prepare set both destinations to -1, so 2.0 and 3.0 show that ItemNo 2 went to the OK
        ' destination and ItemNo 3 went to the NG destination.
        Assert.Equal(2.0, GetN(unit, "unitBranchOK"))
        Assert.Equal(3.0, GetN(unit, "unitBranchNG"))
    End Sub

End Class
