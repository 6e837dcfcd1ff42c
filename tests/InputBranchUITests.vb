Imports FZ_CustomControl

''' <summary>
''' 014 InputBranch: destination unit for each of the 32 input codes.
''' </summary>
Public Class InputBranchUITests

    ''' <summary>
    ''' For each button, a Wait unit is inserted at number 2, all branch entries are set to -1, and
    ''' input code 3 is pointed at unit 2. Only OK is expected to store 2 in unitBranch3.
    ''' </summary>
    <Fact>
    Public Sub DestinationOfAnInputCodeIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("InputBranch", Function() New InputBranch_UI.NormalForm(),
                                      Sub(f)
                                          Dim list As ListView = Find(Of ListView)(f, "lstvCondition")
                                          ' Row 3 is both focused and selected before the unit is
                                          ' chosen, and the assertion below expects that row's
                                          ' destination column to start with "2.".
                                          list.Items(3).Focused = True
                                          list.Items(3).Selected = True
                                          Find(Of UnitComboBox)(f, "UnitcmbUnit").ItemNo = 2
                                          Assert.StartsWith("2.", list.Items(3).SubItems(1).Text)
                                      End Sub, button,
                                      Sub(u)
                                          FZ_PanDAForm.FZ_PanDAForm.InsertUnit(2, "Wait")
                                          ' Codes 0 to 31 give each of the 32 entries a known -1
                                          ' baseline before the form opens.
                                          For i As Integer = 0 To 31
                                              SetN(u, "unitBranch" & i, -1)
                                          Next
                                      End Sub)
            Assert.Equal(If(button = "btnOK", 2.0, -1.0), GetN(unit, "unitBranch3"))
        Next
    End Sub

End Class
