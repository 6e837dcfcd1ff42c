Imports FZ_CustomControl

''' <summary>
''' 025 Classification: models taught in its grid, region, parameters, limits, test measurement.
''' </summary>
Public Class ClassificationUITests

    ''' <summary>
    ''' Form factory passed to Run and Open; it returns a new form on every call.
    ''' </summary>
    Private Shared Function Make() As Classification_UI.NormalForm
        Return New Classification_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Figures 0 and 180 are reset to {4}, whose &gt;&gt; 16 is 0, and autoReference is set to -1.
    ''' That way the values 1 and 0 read afterwards can only come from the form.
    ''' </summary>
    Private Shared Sub NoFigures(ByVal unit As Integer)
        FZ_FormBase.FZ_FormBase.SetUnitFigure(unit, 0, New Integer() {4})
        FZ_FormBase.FZ_FormBase.SetUnitFigure(unit, 180, New Integer() {4})
        SetN(unit, "autoReference", -1)
    End Sub

    <Fact>
    Public Sub ModelIsTaughtInTheGrid()
        ' The model is registered by clicking btnEntry and then drawing on the image. The grid's
        ' second column for row 0 must no longer be empty.
        Dim unit As Integer = Run("Classification", AddressOf Make, Sub(f)
                                                                       Click(Find(Of Control)(f, "btnEntry"))
                                                                       DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                                                       ' The grid lists the model as registered.
                                                                       Assert.NotEqual("", Find(Of ListView)(f, "listModel").Items(0).SubItems(1).Text)
                                                                   End Sub, prepare:=AddressOf NoFigures)
        ' Index 0, model 0 is figure 0; the core is told to take it as the reference.
        Assert.Equal(1, StoredFigure(unit, 0)(0) >> 16)
        Assert.Equal(0.0, GetN(unit, "autoReference"))
    End Sub

    <Fact>
    Public Sub RegionIsKept()
        ' The region is drawn on page 1. Figure 180 must take it, and figure 0 must keep the 4
        ' from NoFigures, so drawing the region does not touch the model.
        Dim unit As Integer = Run("Classification", AddressOf Make, Sub(f)
                                                                       Find(Of TabControl)(f, "tcNormal").SelectedIndex = 1
                                                                       DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                                                   End Sub, prepare:=AddressOf NoFigures)
        ' The search region follows the 36 x 5 model figures.
        Assert.Equal(1, StoredFigure(unit, 180)(0) >> 16)
        Assert.Equal(4, StoredFigure(unit, 0)(0))
    End Sub

    <Fact>
    Public Sub ParametersAreKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' rdoKei1 is checked as searchMode, chkTurn1 as rotation and valCandidateLv as
            ' candidateLevel. Prepare starts the first two at 0.
            Dim unit As Integer = Run("Classification", AddressOf Make, Sub(f)
                                                                           Find(Of RadioButton)(f, "rdoKei1").PerformClick()
                                                                           Find(Of CheckBox)(f, "chkTurn1").CheckState = CheckState.Checked
                                                                           Find(Of ValueSetControl)(f, "valCandidateLv").Value = 40
                                                                       End Sub, button,
                                      Sub(u)
                                          SetN(u, "searchMode", 0)
                                          SetN(u, "rotation", 0)
                                      End Sub)
            ' kept is 1 or 0, so candidateLevel is expected as 40 * 1 = 40 after OK and 40 * 0 = 0
            ' after Cancel.
            Dim kept As Double = If(button = "btnOK", 1.0, 0.0)
            Assert.Equal(kept, GetN(unit, "searchMode"))
            Assert.Equal(kept, GetN(unit, "rotation"))
            Assert.Equal(40.0 * kept, GetN(unit, "candidateLevel"))
        Next
    End Sub

    <Fact>
    Public Sub LimitsAreKept()
        Dim unit As Integer = Run("Classification", AddressOf Make, Sub(f)
                                                                       ' The lower correlation limit goes to
                                                                       ' lowerCorrelation, and the upper search angle limit
                                                                       ' goes to upperAngle.
                                                                       Find(Of LimitBox)(f, "limCorr").LowValue = 65
                                                                       Find(Of LimitBox)(f, "limSerchAngle").UppValue = 30
                                                                   End Sub)
        Assert.Equal(65.0, GetN(unit, "lowerCorrelation"))
        Assert.Equal(30.0, GetN(unit, "upperAngle"))
    End Sub

    <Fact>
    Public Sub TestMeasurementShowsTheResults()
        ' Results are written into the unit before btnMeassure is clicked. The labels must show
        ' them with four decimals: 88.25 becomes "88.2500" and -3 becomes "-3.0000".
        Dim unit As Integer = NewUnit("Classification")
        Dim form As Classification_UI.NormalForm = Open(unit, AddressOf Make)
        SetN(unit, "correlation", 88.25)
        SetN(unit, "y", -3)
        Click(Find(Of Control)(form, "btnMeassure"))
        Assert.Equal("88.2500", Find(Of Control)(form, "lblMeasCorr").Text)
        Assert.Equal("-3.0000", Find(Of Control)(form, "lblMeasY").Text)
        ' The form closes with Cancel, so the test stores nothing.
        Finish(form, "btnCancel")
    End Sub

End Class
