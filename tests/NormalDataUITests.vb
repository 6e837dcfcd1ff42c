Imports System.Reflection
Imports FZ_CustomControl

''' <summary>
''' 055 NormalData: output expressions, format, communication path and address.
''' </summary>
Public Class NormalDataUITests

    ''' <summary>
    ''' Passed to Run by address, so each test builds a fresh form.
    ''' </summary>
    Private Shared Function Make() As NormalData_UI.NormalForm
        Return New NormalData_UI.NormalForm()
    End Function

    ''' <summary>
    ''' setupData2 is emptied beforehand, so Cancel expects an empty string and OK expects the
    ''' expression U1.X*2.
    ''' </summary>
    <Fact>
    Public Sub OutputExpressionIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("NormalData", AddressOf Make,
                                      Sub(f)
                                          ' The expression cell of row 2 opens the expression dialog.
                                          Dim lvw As ListView = Find(Of CalculationList)(f, "calclist").Controls.OfType(Of ListView)().First()
                                          ' The click point lies 5 and 3 pixels inside the
                                          ' top-left corner of row 2's expression cell, so it
                                          ' falls within that cell.
                                          Dim cell As Rectangle = lvw.Items(2).SubItems(1).Bounds
                                          ' OnMouseClick is protected, so it is invoked by
                                          ' reflection on the ListView to raise the same
                                          ' MouseClick that a user's click would.
                                          AnswerDialog(Sub() GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lvw, New Object() {New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 3, 0)}),
                                                       Sub(dlg)
                                                           CType(dlg, CalcDialog).CalculateStr = "U1.X*2"
                                                           Find(Of Button)(dlg, "btnOK").PerformClick()
                                                       End Sub)
                                      End Sub, button, Sub(u) FZ_FormBase.FZ_FormBase.SetUnitData(u, "setupData2", ""))
            ' The test expects row 2's expression to be stored under setupData2.
            Assert.Equal(If(button = "btnOK", "U1.X*2", ""), GetS(unit, "setupData2"))
        Next
    End Sub

    ''' <summary>
    ''' integerDigit is seeded with 10. Index 4 of the integer list is then expected to store 5,
    ''' index 2 of the decimal list to store 2, and index 1 of the separator list to store 1.
    ''' </summary>
    <Fact>
    Public Sub FormatIsKept()
        Dim unit As Integer = Run("NormalData", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Find(Of ComboBox)(f, "cmbInteger").SelectedIndex = 4
                                      Find(Of ComboBox)(f, "cmbSmallNumber").SelectedIndex = 2
                                      Find(Of ComboBox)(f, "cmbField").SelectedIndex = 1
                                      Find(Of RadioButton)(f, "rdo0SupOn").PerformClick()
                                      ' Binary output has no digits or separators.
                                      Find(Of RadioButton)(f, "rdoBinary").PerformClick()
                                      ' Binary output disables the digit combo box. Switching back
                                      ' to ASCII enables it again and is expected to leave
                                      ' dataFormat at 0.
                                      Assert.False(Find(Of ComboBox)(f, "cmbInteger").Enabled)
                                      Find(Of RadioButton)(f, "rdoAscii").PerformClick()
                                      Assert.True(Find(Of ComboBox)(f, "cmbInteger").Enabled)
                                  End Sub, prepare:=Sub(u) SetN(u, "integerDigit", 10))
        Assert.Equal(5.0, GetN(unit, "integerDigit"))
        Assert.Equal(2.0, GetN(unit, "decimalDigit"))
        Assert.Equal(1.0, GetN(unit, "fieldSeparator"))
        Assert.Equal(0.0, GetN(unit, "dataFormat"))
    End Sub

    ''' <summary>
    ''' comSelect is seeded with 1, and choosing Ethernet is expected to store 0 there.
    ''' </summary>
    <Fact>
    Public Sub EthernetPathTakesItsOwnAddress()
        Dim unit As Integer = Run("NormalData", AddressOf Make,
                                  Sub(f)
                                      Find(Of RadioButton)(f, "rdoEthernet").PerformClick()
                                      Assert.True(Find(Of Control)(f, "grppnlEternet").Enabled)
                                      ' Choosing the entered-address option enables the address
                                      ' group and is expected to store iPAddressDiv 1, so the
                                      ' octets typed next are kept.
                                      Find(Of RadioButton)(f, "rdoIpAdressDivInputIp").PerformClick()
                                      Assert.True(Find(Of Control)(f, "grppnlIPAdress").Enabled)
                                      Find(Of NumericBox)(f, "numIpadress1").Value = 10
                                      Find(Of NumericBox)(f, "numIpadress4").Value = 7
                                  End Sub, prepare:=Sub(u) SetN(u, "comSelect", 1))
        ' The address octets not set here are not checked; only octets 1 and 4 are expected to
        ' read 10 and 7.
        Assert.Equal(0.0, GetN(unit, "comSelect"))
        Assert.Equal(1.0, GetN(unit, "iPAddressDiv"))
        Assert.Equal(10.0, GetN(unit, "iPAddress1"))
        Assert.Equal(7.0, GetN(unit, "iPAddress4"))
    End Sub

End Class
