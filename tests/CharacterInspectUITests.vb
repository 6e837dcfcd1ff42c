Imports FZ_CustomControl

''' <summary>
''' 050 CharacterInspect: dictionary units, per-character enables, parameters, output.
''' </summary>
Public Class CharacterInspectUITests

    ''' <summary>
    ''' Form factory passed to Open; it returns a new form on every call.
    ''' </summary>
    Private Shared Function Make() As CharacterInspect_UI.NormalForm
        Return New CharacterInspect_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Scene: camera image 0, a dictionary (ModelDictionary) 1 holding "ABC", and the inspection
    ''' as unit 2.
    ''' </summary>
    Private Shared Function NewInspection() As Integer
        ' The dictionary unit's string "ABC" decides how many character boxes the form enables.
        ' dicUnit1 starts at -1 so that a stored 1 can only come from the form.
        Dim dictionary As Integer = NewUnit("ModelDictionary")
        FZ_FormBase.FZ_FormBase.SetUnitData(dictionary, "string", "ABC")
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(2, "CharacterInspect")
        SetN(2, "dicUnit0", dictionary)
        SetN(2, "dicUnit1", -1)
        ' The inspection was inserted at position 2, so 2 is returned as its unit number.
        Return 2
    End Function

    <Fact>
    Public Sub DictionaryUnitIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = NewInspection()
            ' The form is opened with Open on the unit built by NewInspection and closed with
            ' Finish, instead of through Run.
            Dim f As CharacterInspect_UI.NormalForm = Open(unit, AddressOf Make)
            ' ItemNo 1 points at the dictionary unit. Cancel must leave the -1 set in
            ' NewInspection.
            Find(Of UnitComboBox)(f, "UnitDic1").ItemNo = 1
            Finish(f, button)
            Assert.Equal(If(button = "btnOK", 1.0, -1.0), GetN(unit, "dicUnit1"))
        Next
    End Sub

    <Fact>
    Public Sub CharactersOfTheDictionaryAreEnabledOneByOne()
        Dim unit As Integer = NewInspection()
        Dim f As CharacterInspect_UI.NormalForm = Open(unit, AddressOf Make)
        ' Selecting dictionary 0 fills the boxes from "ABC" by zero-based index: chkIndex1 shows
        ' "B", and chkIndex3 lies past the third character, so it is disabled.
        Find(Of ComboBox)(f, "cmbSelectDic").SelectedIndex = 0
        ' One box per character of the dictionary's string; the rest are off.
        Assert.Equal("B", Find(Of CheckBox)(f, "chkIndex1").Text)
        Assert.False(Find(Of CheckBox)(f, "chkIndex3").Enabled)
        ' Only box 2 ("C") is checked, so Model0Enable2 must read 1 while box 1 stays 0.
        Find(Of CheckBox)(f, "chkIndex2").CheckState = CheckState.Checked
        Finish(f, "btnOK")
        Assert.Equal(1.0, GetN(unit, "Model0Enable2"))
        Assert.Equal(0.0, GetN(unit, "Model0Enable1"))
    End Sub

    <Fact>
    Public Sub ParametersAreKept()
        Dim unit As Integer = NewInspection()
        Dim f As CharacterInspect_UI.NormalForm = Open(unit, AddressOf Make)
        ' Parameters are on page 2. The number at the end of each radio button's name is the value
        ' expected in the unit: rdoMeasMode2 gives inspectMode 2 and rdoDirection3 gives direction
        ' 3.
        Find(Of TabControl)(f, "tcNormal").SelectedIndex = 2
        ' Comparing with a string opens the string and closes the character count.
        Find(Of RadioButton)(f, "rdoMeasMode2").PerformClick()
        Assert.True(Find(Of SoftKeyboard)(f, "txtCompareString").Enabled)
        Assert.False(Find(Of LimitBox)(f, "lmtCharNum").Enabled)
        Find(Of RadioButton)(f, "rdoDirection3").PerformClick()
        ' Checking the dictionary candidate box disables the rough candidate value.
        Find(Of CheckBox)(f, "chkDicCandidate").CheckState = CheckState.Checked
        Assert.False(Find(Of ValueSetControl)(f, "valRoughCandidate").Enabled)
        Find(Of ValueSetControl)(f, "valHorizPermit").Value = 4
        Finish(f, "btnOK")
        Assert.Equal(2.0, GetN(unit, "inspectMode"))
        Assert.Equal(3.0, GetN(unit, "direction"))
        Assert.Equal(1.0, GetN(unit, "dicCandidate"))
        Assert.Equal(4.0, GetN(unit, "horizPermit"))
    End Sub

    <Fact>
    Public Sub OutputIsKept()
        Dim unit As Integer = NewInspection()
        Dim f As CharacterInspect_UI.NormalForm = Open(unit, AddressOf Make)
        ' Output settings are on page 3. RadioButtonEx1 is checked through overallJudge and
        ' rdoOutputDevice1 through outputDevice; both must read 1.
        Find(Of TabControl)(f, "tcNormal").SelectedIndex = 3
        Find(Of CheckBox)(f, "chkOutputFlag").CheckState = CheckState.Checked
        Find(Of RadioButton)(f, "rdoOutputDevice1").PerformClick()
        Find(Of RadioButton)(f, "RadioButtonEx1").PerformClick()
        Finish(f, "btnOK")
        Assert.Equal(1.0, GetN(unit, "outputFlag"))
        Assert.Equal(1.0, GetN(unit, "outputDevice"))
        Assert.Equal(1.0, GetN(unit, "overallJudge"))
    End Sub

End Class
