Imports FZ_CustomControl

''' <summary>
''' 061 image controls, through CircleAngle_UI's NormalForm on a CircleAngle unit of the stand-in:
''' a region drawn with the mouse on the image window is stored as the unit's figure 0 by the
''' FigureSetControl, Cancel leaves the stored figure alone, and the CoordinateSetControl writes
''' the output coordinate settings.
''' </summary>
Public Class ImageControlTests

    ''' <summary>
    ''' Closes every MessageDialog the form opens (the form warns with one when the stored figure
    ''' differs from the drawn one) and counts them, so that a fault fails the test instead of
    ''' waiting for a click.
    ''' </summary>
    Private dialogs As Integer = 0
    Private Function WatchDialogs() As Timer
        Dim tmr As New Timer() With {.Interval = 50}
        AddHandler tmr.Tick, Sub(s, e)
                                 For Each f As Form In Application.OpenForms
                                     If TypeOf f Is MessageDialog Then
                                         dialogs += 1
                                         f.Close()
                                         Exit For
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    ''' <summary>
    ''' Opens the setup form of a new CircleAngle unit whose figure 0 is given.
    ''' </summary>
    Private Shared Function OpenForm(ByRef unit As Integer, ByVal figure As Integer(), Optional ByVal prepare As Action(Of Integer) = Nothing) As Form
        unit = NewUnit("CircleAngle")
        FZ_FormBase.FZ_FormBase.SetUnitFigure(unit, 0, figure)
        If prepare IsNot Nothing Then prepare(unit)
        Return Open(unit, Function() New CircleAngle_UI.NormalForm())
    End Function

    <Fact>
    Public Sub DrawnRegionIsStoredInTheUnit()
        Dim unit As Integer
        Dim form As Form = OpenForm(unit, New Integer() {4})
        Dim figset As FigureSetControl = Find(Of FigureSetControl)(form, "figsetAria")
        Dim img As SetupImageWindow = Find(Of SetupImageWindow)(form, "imgMain")
        ' No figure registered: the form opens figure editing at once.
        Assert.True(Find(Of Button)(figset, "btnOK").Visible)

        Find(Of RadioButton)(figset, "rdoKind0").PerformClick()
        Drag(img, 100, 80, 300, 240)
        Assert.Equal(1, figset.FigCount)
        Using tmr As Timer = WatchDialogs()
            Find(Of Button)(figset, "btnOK").PerformClick()
        End Using
        Assert.Equal(0, dialogs)

        ' One rectangle (kind 8) from (100, 80) to (300, 240) in image pixels (zoom 1).
        Assert.Equal(New Integer() {(1 << 16) Or 24, 8, 100, 80, 300, 240}, StoredFigure(unit, 0))
        Assert.False(Find(Of Button)(figset, "btnOK").Visible)
        Finish(form, "btnOK")
        Assert.Equal(New Integer() {(1 << 16) Or 24, 8, 100, 80, 300, 240}, StoredFigure(unit, 0))
    End Sub

    <Fact>
    Public Sub CancelKeepsTheStoredRegion()
        Dim unit As Integer
        Dim stored As Integer() = {(1 << 16) Or 20, 32, 320, 240, 50}
        Dim form As Form = OpenForm(unit, stored)
        Dim figset As FigureSetControl = Find(Of FigureSetControl)(form, "figsetAria")
        Dim img As SetupImageWindow = Find(Of SetupImageWindow)(form, "imgMain")
        Assert.Equal(1, figset.FigCount)
        figset.SwitchEditMode()

        ' Dragging inside the circle moves it; Cancel drops the move.
        Drag(img, 320, 240, 400, 300)
        Dim moved(0) As Integer
        figset.GetFigureData(moved)
        Assert.Equal(400, moved(2))
        Find(Of Button)(figset, "btnCancel").PerformClick()

        Assert.Equal(stored, StoredFigure(unit, 0))
        figset.GetFigureData(moved)
        Assert.Equal(stored, moved)
        Finish(form, "btnOK")
    End Sub

    <Fact>
    Public Sub CoordinateSettingIsStoredInTheUnit()
        Dim unit As Integer
        Dim form As Form = OpenForm(unit, New Integer() {(1 << 16) Or 20, 32, 320, 240, 50}, Sub(u)
                                                                                                 SetN(u, "calibration", 0)
                                                                                                 SetN(u, "outputCoordinate", 1)
                                                                                             End Sub)
        Find(Of TabControl)(form, "tcNormal").SelectedIndex = 1
        Dim coord As CoordinateSetControl = Find(Of CoordinateSetControl)(form, "coorsetPoint")
        ' The stored settings are shown, not the designer's (1, 1).
        Assert.Equal(0, coord.CalibrationMode)
        Assert.True(Find(Of RadioButton)(coord, "rdoScrollBefore").Checked)

        Find(Of RadioButton)(coord, "rdoCalibOn").PerformClick()
        Find(Of RadioButton)(coord, "rdoScrollAfter").PerformClick()
        Finish(form, "btnOK")

        Assert.Equal(1.0, GetN(unit, "calibration"))
        Assert.Equal(0.0, GetN(unit, "outputCoordinate"))
    End Sub

End Class
