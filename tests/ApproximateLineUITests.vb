Imports FZ_CustomControl

''' <summary>
''' 027 ApproximateLine: function type, its two line groups, reference point.
''' </summary>
Public Class ApproximateLineUITests

    ''' <summary>
    ''' Passed to Run as the form factory; each call returns a new form.
    ''' </summary>
    Private Shared Function Make() As ApproximateLine_UI.NormalForm
        Return New ApproximateLine_UI.NormalForm()
    End Function

    <Fact>
    Public Sub FunctionTypeIsKeptOnOkAndDroppedOnCancel()
        ' Each button runs on a unit prepared with functionType 0, so only OK should keep the 1
        ' that rdoCrossAngle selects.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("ApproximateLine", AddressOf Make, Sub(f)
                                                                            Find(Of RadioButton)(f, "rdoCrossAngle").PerformClick()
                                                                            ' The second line group is for the cross angle only.
                                                                            Assert.True(Find(Of Control)(f, "grpParamLine1").Enabled)
                                                                            ' Under cross angle the reference point group is
                                                                            ' off, the reverse of the distance case in
                                                                            ' ReferencePointIsKept.
                                                                            Assert.False(Find(Of Control)(f, "grpParamPoint").Enabled)
                                                                        End Sub, button, Sub(u) SetN(u, "functionType", 0))
            Assert.Equal(If(button = "btnOK", 1.0, 0.0), GetN(unit, "functionType"))
        Next
    End Sub

    <Fact>
    Public Sub LineGroupsTakeTheirPointsAndExpressions()
        ' functionType 1 is prepared so the second line group, which serves the cross angle only,
        ' is enabled before its controls are used.
        Dim unit As Integer = Run("ApproximateLine", AddressOf Make, Sub(f)
                                                                        Find(Of RadioButton)(f, "rdoCalc").PerformClick()
                                                                        ' With three points, calY2 is the last box enabled
                                                                        ' and calX3 stays off.
                                                                        Find(Of ValueSetControl)(f, "valPoints").Value = 3
                                                                        ' Only the boxes of the points in use can be entered.
                                                                        Assert.True(Find(Of CalculationBox)(f, "calY2").Enabled)
                                                                        Assert.False(Find(Of CalculationBox)(f, "calX3").Enabled)
                                                                        EnterExpression(Find(Of CalculationBox)(f, "calX1"), "U2.X")
                                                                        ' The same steps on the controls ending in 1 drive
                                                                        ' the second group: rdoCalc1 sets method1, rdoDo1
                                                                        ' sets noiseCancel1 and valPoints1 sets pointNum1,
                                                                        ' each checked below.
                                                                        Find(Of RadioButton)(f, "rdoCalc1").PerformClick()
                                                                        Find(Of RadioButton)(f, "rdoDo1").PerformClick()
                                                                        Find(Of ValueSetControl)(f, "valPoints1").Value = 2
                                                                        ' This text is expected in setupData19, away from
                                                                        ' the first group's keys such as setupData2 for
                                                                        ' calX1.
                                                                        EnterExpression(Find(Of CalculationBox)(f, "calY101"), "U3.Y")
                                                                    End Sub, prepare:=Sub(u) SetN(u, "functionType", 1))
        ' The two groups keep separate keys, method0 and pointNum0 against method1 and pointNum1,
        ' so a mix-up between the groups shows up as a wrong value here.
        Assert.Equal(1.0, GetN(unit, "method0"))
        Assert.Equal(3.0, GetN(unit, "pointNum0"))
        Assert.Equal("U2.X", GetS(unit, "setupData2"))
        Assert.Equal(1.0, GetN(unit, "method1"))
        Assert.Equal(1.0, GetN(unit, "noiseCancel1"))
        Assert.Equal(2.0, GetN(unit, "pointNum1"))
        Assert.Equal("U3.Y", GetS(unit, "setupData19"))
    End Sub

    <Fact>
    Public Sub ReferencePointIsKept()
        Dim unit As Integer = Run("ApproximateLine", AddressOf Make, Sub(f)
                                                                        ' rdoDistance turns functionType from the prepared 0
                                                                        ' into 2 and enables grpParamPoint.
                                                                        Find(Of RadioButton)(f, "rdoDistance").PerformClick()
                                                                        Assert.True(Find(Of Control)(f, "grpParamPoint").Enabled)
                                                                        ' One box takes a plain number and the other a unit
                                                                        ' reference; both are kept as text, in setupData32
                                                                        ' and setupData33.
                                                                        EnterExpression(Find(Of CalculationBox)(f, "calXP0"), "100")
                                                                        EnterExpression(Find(Of CalculationBox)(f, "calYP0"), "U1.Y")
                                                                    End Sub, prepare:=Sub(u) SetN(u, "functionType", 0))
        Assert.Equal(2.0, GetN(unit, "functionType"))
        Assert.Equal("100", GetS(unit, "setupData32"))
        Assert.Equal("U1.Y", GetS(unit, "setupData33"))
    End Sub

End Class
