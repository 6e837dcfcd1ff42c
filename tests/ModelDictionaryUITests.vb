Imports FZ_CustomControl

''' <summary>
''' 045 ModelDictionary: dictionary string, models per character (five each), per-character
''' correlation, automatic extraction.
''' </summary>
Public Class ModelDictionaryUITests

    ''' <summary>
    ''' The 36 characters in order: Prepare stores this string, and the Cancel case expects it back
    ''' unchanged.
    ''' </summary>
    Private Const Chars As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"

    ''' <summary>
    ''' Passed to Run by address, so each test builds a fresh form.
    ''' </summary>
    Private Shared Function Make() As ModelDictionary_UI.NormalForm
        Return New ModelDictionary_UI.NormalForm()
    End Function

    ''' <summary>
    ''' The core keeps the dictionary string at its full 36 characters (three keyboards of 12).
    ''' </summary>
    Private Shared Sub Prepare(ByVal unit As Integer)
        ' This is stored before the form opens, so the three 12-character keyboards read
        ' 0123456789AB, CDEFGHIJKLMN and OPQRSTUVWXYZ.
        FZ_FormBase.FZ_FormBase.SetUnitData(unit, "string", Chars)
    End Sub

    ''' <summary>
    ''' Focuses the list, marks the row as focused and selected, and then pumps the message loop so
    ''' that the pending messages for the selection are processed before the caller goes on.
    ''' </summary>
    Private Shared Sub SelectRow(ByVal list As ListView, ByVal row As Integer)
        list.Focus()
        list.Items(row).Focused = True
        list.Items(row).Selected = True
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub DictionaryStringIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("ModelDictionary", AddressOf Make,
                                      Sub(f)
                                          ' string2 is the second keyboard, and it holds
                                          ' characters 12 to 23 of the dictionary string.
                                          Dim second As SoftKeyboard = Find(Of SoftKeyboard)(f, "string2")
                                          Assert.Equal("CDEFGHIJKLMN", second.TextString)
                                          ' Clicking the keyboard's first child opens a Keyboard
                                          ' dialog; the answer types twelve lower-case letters and
                                          ' presses its OK.
                                          AnswerDialog(Sub() Click(second.Controls(0)), Sub(dlg)
                                                                                            CType(dlg, Keyboard).TextString = "abcdefghijkl"
                                                                                            Click(Find(Of Control)(dlg, "btnOK"))
                                                                                        End Sub)
                                          ' The character list follows the new string.
                                          Assert.Equal("a", Find(Of ListView)(f, "listIndex").Items(12).Text)
                                      End Sub, button, AddressOf Prepare)
            ' After OK only the middle third is replaced, giving 0123456789AB + abcdefghijkl +
            ' OPQRSTUVWXYZ; after Cancel the stored string is still Chars.
            Assert.Equal(If(button = "btnOK", "0123456789ABabcdefghijklOPQRSTUVWXYZ", Chars), GetS(unit, "string"))
        Next
    End Sub

    <Fact>
    Public Sub ModelOfACharacterIsRegisteredInItsSlot()
        Dim unit As Integer = Run("ModelDictionary", AddressOf Make,
                                  Sub(f)
                                      ' Character 2, its second model: slot 2 * 5 + 1.
                                      SelectRow(Find(Of ListView)(f, "listIndex"), 2)
                                      SelectRow(Find(Of ListView)(f, "listModel"), 1)
                                      ' btnEntry starts the registration and a region is drawn;
                                      ' after that, the character's row is expected to show a
                                      ' model count of 1.
                                      Click(Find(Of Control)(f, "btnEntry"))
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                      Assert.Equal("1", Find(Of ListView)(f, "listIndex").Items(2).SubItems(1).Text)
                                  End Sub, prepare:=AddressOf Prepare)
        ' Shifting the first word right by 16 reads its upper half. The test expects 1 there for
        ' slot 11 and 0 for slot 10, which is the character's first model.
        Assert.Equal(1, StoredFigure(unit, 11)(0) >> 16)
        Assert.Equal(0, StoredFigure(unit, 10)(0) >> 16)
    End Sub

    ''' <summary>
    ''' On the correlation tab the list starts out locked. Unchecking cbAllSet frees it so that row
    ''' 4 alone can be chosen and given 75.
    ''' </summary>
    <Fact>
    Public Sub CorrelationIsSetForTheChosenCharacter()
        Dim unit As Integer = Run("ModelDictionary", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                      Dim params As ListView = Find(Of ListView)(f, "listParam")
                                      ' Setting all characters at once locks the list.
                                      Assert.False(params.Enabled)
                                      ' The list stays disabled while this box is checked, so it
                                      ' has to be cleared before a row can be selected.
                                      Find(Of CheckBox)(f, "cbAllSet").CheckState = CheckState.Unchecked
                                      SelectRow(params, 4)
                                      Find(Of ValueSetControl)(f, "vsCorr").Value = 75
                                      Assert.Equal("75", params.Items(4).SubItems(1).Text)
                                      ' The core keeps the value under the character operateIndexNo names.
                                      Assert.Equal(4.0, GetN(ProcItemForm.Initialize.unitNo, "operateIndexNo"))
                                      ' Row 5 still shows 0, so the value reached character 4
                                      ' only.
                                      Assert.Equal("0", params.Items(5).SubItems(1).Text)
                                  End Sub, prepare:=AddressOf Prepare)
        ' After the form closes, the unit is expected to hold 75 as its lower correlation.
        Assert.Equal(75.0, GetN(unit, "lowerCorrelation"))
    End Sub

    ''' <summary>
    ''' In region mode, a drawn region must enable btnAutoRegion. Model mode then draws a second
    ''' region, and btnAutoModel reports the model count that the unit holds.
    ''' </summary>
    <Fact>
    Public Sub AutomaticExtractionWorksOnTheDrawnRegion()
        Dim unit As Integer = Run("ModelDictionary", AddressOf Make,
                                  Sub(f)
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
                                      Find(Of RadioButton)(f, "rbRegion").PerformClick()
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                      Assert.True(Find(Of Control)(f, "btnAutoRegion").Enabled)
                                      ' The core found three models: the count is reported.
                                      SetN(ProcItemForm.Initialize.unitNo, "autoModel", 3)
                                      Find(Of RadioButton)(f, "rbModel").PerformClick()
                                      DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                      Dim report As String = ""
                                      ' The texts of all the dialog's controls are joined so that
                                      ' the count can be found anywhere in the message.
                                      AnswerDialog(Sub() Click(Find(Of Control)(f, "btnAutoModel")), Sub(dlg)
                                                                                                         report = String.Join(" ", dlg.Controls.Cast(Of Control)().Select(Function(c) c.Text))
                                                                                                         dlg.Close()
                                                                                                     End Sub)
                                      Assert.Contains("3", report)
                                  End Sub, prepare:=AddressOf Prepare)
        ' The region is slot 36 * 5, the models slot 36 * 5 + 1.
        Assert.Equal(1, StoredFigure(unit, 180)(0) >> 16)
        ' Both the region slot (180) and the model slot (181) are expected to hold one stored
        ' figure.
        Assert.Equal(1, StoredFigure(unit, 181)(0) >> 16)
    End Sub

End Class
