Imports FZ_CustomControl

''' <summary>
''' 029 DateVerification: the verification expression through the ExpressionForm, the code strings
''' of each date field, and the settings of the NormalForm.
''' </summary>
Public Class DateVerificationUITests

    ''' <summary>
    ''' Each call builds a new DateVerification form for Run and Open.
    ''' </summary>
    Private Shared Function Make() As DateVerification_UI.NormalForm
        Return New DateVerification_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ExpressionEditedInItsDialogIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("DateVerification", AddressOf Make,
                                      Sub(f)
                                          ' btnExpress opens the expression dialog, whose text is
                                          ' set before btnFOK closes it; the main form's
                                          ' txtStringExpress must then show the new expression
                                          ' before the form itself is closed with OK or Cancel.
                                          AnswerDialog(Sub() Click(Find(Of Control)(f, "btnExpress")),
                                                       Sub(dlg)
                                                           Find(Of TextBox)(dlg, "txtString").Text = "LOT Y#M#"
                                                           Click(Find(Of Control)(dlg, "btnFOK"))
                                                       End Sub)
                                          Assert.Equal("LOT Y#M#", Find(Of TextBox)(f, "txtStringExpress").Text)
                                      End Sub, button, Sub(u) FZ_FormBase.FZ_FormBase.SetUnitData(u, "stringExpress", "Y#"))
            ' Only OK replaces the prepared "Y#" with the edited expression.
            Assert.Equal(If(button = "btnOK", "LOT Y#M#", "Y#"), GetS(unit, "stringExpress"))
        Next
    End Sub

    <Fact>
    Public Sub EditedCodeStringIsStoredUnderItsFieldAndIndex()
        Dim unit As Integer = Run("DateVerification", AddressOf Make,
                                  Sub(f)
                                      ' Load shows the field flags of the unit: month 1 is on.
                                      Assert.True(Find(Of CheckBox)(f, "cbMonth1").Checked)
                                      ' The month-1 radio button is only expected to be enabled
                                      ' because the prepared flagMonth1 of 1 checks its box on
                                      ' load.
                                      Assert.True(Find(Of RadioButton)(f, "rbMonth1").Enabled)
                                      Find(Of RadioButton)(f, "rbMonth1").PerformClick()
                                      ' Months run from 1, so keyboard 04 is the code of May.
                                      Dim may As SoftKeyboard = Find(Of SoftKeyboard)(f, "skc04")
                                      ' The last two characters of the caption of keyboard 04 are
                                      ' expected to read 05.
                                      Assert.Equal("05", may.Caption.Substring(may.Caption.Length - 2))
                                      ' The first child of the SoftKeyboard opens a Keyboard
                                      ' dialog, whose text is set before its OK is pressed.
                                      AnswerDialog(Sub() Click(may.Controls(0)), Sub(dlg)
                                                                                   CType(dlg, Keyboard).TextString = "E"
                                                                                   Click(Find(Of Control)(dlg, "btnOK"))
                                                                               End Sub)
                                  End Sub, prepare:=Sub(u) SetN(u, "flagMonth1", 1))
        ' The keyboard's index, 4, is stored as operateStringNo, and its text goes to
        ' stringMonth1.
        Assert.Equal(4.0, GetN(unit, "operateStringNo"))
        Assert.Equal("E", GetS(unit, "stringMonth1"))
    End Sub

    ''' <summary>
    ''' Enters one code through the keyboard dialog of the named SoftKeyboard, in the same way as
    ''' the test above.
    ''' </summary>
    Private Shared Sub EnterCode(ByVal f As Form, ByVal keyboard As String, ByVal code As String)
        AnswerDialog(Sub() Click(Find(Of SoftKeyboard)(f, keyboard).Controls(0)), Sub(dlg)
                                                                                    CType(dlg, Keyboard).TextString = code
                                                                                    Click(Find(Of Control)(dlg, "btnOK"))
                                                                                End Sub)
    End Sub

    ''' <summary>
    ''' Picks code.csv in the data folder through the save or load button's file explorer.
    ''' </summary>
    Private Shared Sub CodeFile(ByVal f As Form, ByVal button As String)
        ' The file explorer's name box is filled with code.csv and its OK is pressed.
        AnswerDialog(Sub() Click(Find(Of Control)(f, button)), Sub(dlg)
                                                                  Find(Of TextBox)(dlg, "txtFile").Text = "code.csv"
                                                                  Find(Of Button)(dlg, "btnOK").PerformClick()
                                                              End Sub)
    End Sub

    <Fact>
    Public Sub CodesAreKeptPerIndexAndSavedToAndLoadedFromTheCodeFile()
        ' Any earlier code.csv is removed first, so the later load can only read what this test
        ' saved; File.Delete does not fail when the file is absent.
        IO.File.Delete(IO.Path.Combine(FZ_FormBase.FZ_FormBase.GetFzPath(FZ_FormBase.FZ_FormBase.FzPathKind.common), "code.csv"))
        Dim unit As Integer = Run("DateVerification", AddressOf Make,
                                  Sub(f)
                                      Find(Of RadioButton)(f, "rbMonth1").PerformClick()
                                      ' Codes for indexes 0 and 1 of month 1 are entered and then
                                      ' saved to code.csv.
                                      EnterCode(f, "skc00", "JA")
                                      EnterCode(f, "skc01", "FE")
                                      CodeFile(f, "btnSaveFile")
                                  End Sub, prepare:=Sub(u) SetN(u, "flagMonth1", 1))
        ' A second form on the same unit must show the two codes again under month 1.
        Dim form As DateVerification_UI.NormalForm = Open(unit, AddressOf Make)
        Find(Of RadioButton)(form, "rbMonth1").PerformClick()
        Assert.Equal({"JA", "FE"}, {Find(Of SoftKeyboard)(form, "skc00").TextString, Find(Of SoftKeyboard)(form, "skc01").TextString})
        ' Overwriting index 0 with X and then loading the file must bring back JA, so loading
        ' replaces the code shown on screen.
        EnterCode(form, "skc00", "X")
        CodeFile(form, "btnLoadFile")
        Assert.Equal("JA", Find(Of SoftKeyboard)(form, "skc00").TextString)
        Finish(form, "btnCancel")
    End Sub

    <Fact>
    Public Sub DateSettingsAreKept()
        Dim unit As Integer = Run("DateVerification", AddressOf Make,
                                  Sub(f)
                                      Find(Of CheckBox)(f, "cbDay2").CheckState = CheckState.Checked
                                      ' Each control is expected to store its value under the
                                      ' matching name, and the radio buttons store their trailing
                                      ' number, such as 2 for rbAdjust2.
                                      Find(Of ValueSetControl)(f, "vsTermMonth").Value = 6
                                      Find(Of ValueSetControl)(f, "vsBackMargin").Value = 2
                                      Find(Of RadioButton)(f, "rbAdjust2").PerformClick()
                                      Find(Of RadioButton)(f, "rbOrder1").PerformClick()
                                      Find(Of RadioButton)(f, "rbUpdate1").PerformClick()
                                  End Sub)
        Assert.Equal(1.0, GetN(unit, "flagDay2"))
        Assert.Equal(6.0, GetN(unit, "termMonth"))
        Assert.Equal(2.0, GetN(unit, "backMargin"))
        Assert.Equal(2.0, GetN(unit, "adjustMonthEnd"))
        Assert.Equal(1.0, GetN(unit, "orderMonthDay"))
        Assert.Equal(1.0, GetN(unit, "autoUpdate"))
    End Sub

End Class
