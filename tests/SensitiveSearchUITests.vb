Imports FZ_CustomControl

''' <summary>
''' 060 SensitiveSearch: model, sub-areas, search, display parameter.
''' </summary>
Public Class SensitiveSearchUITests

    Private Shared Function Make() As SensitiveSearch_UI.NormalForm
        Return New SensitiveSearch_UI.NormalForm()
    End Function

    <Fact>
    Public Sub ModelIsRegisteredOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' There is no prepare step here. Cancel must leave an upper half of 0, and OK must
            ' store the drawn region with 1.
            Dim unit As Integer = Run("SensitiveSearch", AddressOf Make,
                                      Sub(f)
                                          DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), Find(Of SetupImageWindow)(f, "imgMain"))
                                      End Sub, button)
            Assert.Equal(If(button = "btnOK", 1, 0), StoredFigure(unit, 0)(0) >> 16)
        Next
    End Sub

    <Fact>
    Public Sub TheFigureButtonsAreNotUnderTheFormsOwnControls()
        Run("SensitiveSearch", AddressOf Make,
            Sub(f)
                ' ControlAtCentre gives the control found at a button's centre. Getting back the
                ' button itself shows that nothing of the form covers it.
                Dim figset As FigureSetControl = Find(Of FigureSetControl)(f, "figsetSetting")
                ' A new unit opens in edit mode, with the form's MakeModel check box over the box.
                Dim delete As Button = Find(Of Button)(figset, "btnDelete")
                Assert.Same(delete, ControlAtCentre(delete))
                ' With a model registered the red area caution shows over it.
                DrawRegion(figset, Find(Of SetupImageWindow)(f, "imgMain"))
                ' Drawing a region registers a model. That shows lblAreaCautionMes, and btnEdit
                ' must still be topmost at its own centre.
                Assert.True(Find(Of Control)(f, "lblAreaCautionMes").Visible)
                Dim edit As Button = Find(Of Button)(figset, "btnEdit")
                Assert.Same(edit, ControlAtCentre(edit))
            End Sub)
    End Sub

    <Fact>
    Public Sub SubAreasAreSetOnTheSensitiveModelPage()
        Dim unit As Integer = Run("SensitiveSearch", AddressOf Make,
                                  Sub(f)
                                      Dim u As Integer = ProcItemForm.Initialize.unitNo
                                      ' btnSensitiveModelSetting switches to the second panel
                                      ' page, where the sub-area settings are.
                                      Click(Find(Of Control)(f, "btnSensitiveModelSetting"))
                                      Assert.True(Find(Of Control)(f, "grpPanelPage2").Visible)
                                      ' ValueSetControl1 writes separateX. With prepare's
                                      ' separateY of 3, that makes 4 x 3 = 12 sub-areas.
                                      Find(Of ValueSetControl)(f, "ValueSetControl1").Value = 4
                                      Find(Of SliderSet)(f, "trkSeido2").Measurement = 6
                                      ' Clearing the disabled sub-areas turns every item on again: the last of the
                                      ' 4 x 3 sub-areas is 12.
                                      Click(Find(Of Control)(f, "btnClearNotArea"))
                                      ' The last write to SetAreaEnabled packs sub-area 12 in the
                                      ' upper 16 bits and 1 in the lower: 12 * &H10000 + 1 =
                                      ' 786433.
                                      Assert.Equal(12.0 * &H10000 + 1, GetN(u, "SetAreaEnabled"))
                                      Assert.True(Find(Of Control)(f, "lblAreaCautionMes").Visible)
                                      ' With plain inspection one call clears them.
                                      Find(Of CheckBox)(f, "chkPlainAreaInspection").CheckState = CheckState.Checked
                                      Click(Find(Of Control)(f, "btnClearNotArea"))
                                      ' ClearAreaDisable was seeded with -1, so reading 0 shows
                                      ' that the plain-inspection path wrote it.
                                      Assert.Equal(0.0, GetN(u, "ClearAreaDisable"))
                                      ' btnReturn brings back the first panel page.
                                      Click(Find(Of Control)(f, "btnReturn"))
                                      Assert.True(Find(Of Control)(f, "grpPanelPage1").Visible)
                                  End Sub, prepare:=Sub(u)
                                                        SetN(u, "plainInspection", 0)
                                                        SetN(u, "separateY", 3)
                                                        SetN(u, "ClearAreaDisable", -1)
                                                    End Sub)
        ' After OK, the sub-area count, the inner stability from trkSeido2 and the
        ' plain-inspection flag are all kept.
        Assert.Equal(4.0, GetN(unit, "separateX"))
        Assert.Equal(6.0, GetN(unit, "innerStability"))
        Assert.Equal(1.0, GetN(unit, "plainInspection"))
    End Sub

    <Fact>
    Public Sub ASubAreaSwitchedOffFromItsMenuTakesTheCautionAway()
        Dim unit As Integer = Run("SensitiveSearch", AddressOf Make,
                                  Sub(f)
                                      Click(Find(Of Control)(f, "btnSensitiveModelSetting"))
                                      ' Clearing the disabled sub-areas first makes the caution
                                      ' show, so the menu click below has something to take away.
                                      Click(Find(Of Control)(f, "btnClearNotArea"))
                                      Assert.True(Find(Of Control)(f, "lblAreaCautionMes").Visible)
                                      ' The menu of the sub-area clicked: its title shows the number less 1.
                                      Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                                      ' MenuItemTitle and MenuItemOFF are non-public instance
                                      ' properties of the form, so they are reached through
                                      ' reflection. The title AREA:2 names sub-area 3.
                                      CType(f.GetType().GetProperty("MenuItemTitle", flags).GetValue(f), MenuItem).Text = "AREA:2"
                                      ' Clicking MenuItemOFF switches off the sub-area named in
                                      ' the title.
                                      CType(f.GetType().GetProperty("MenuItemOFF", flags).GetValue(f), MenuItem).PerformClick()
                                      Assert.False(Find(Of Control)(f, "lblAreaCautionMes").Visible)
                                  End Sub, prepare:=Sub(u)
                                                        SetN(u, "plainInspection", 0)
                                                        SetN(u, "separateX", 2)
                                                        SetN(u, "separateY", 2)
                                                    End Sub)
        ' GetAreaEnabled returns a sub-area's state. Sub-area 3, named by AREA:2, is off (0) while
        ' sub-area 4 is still on (1), so only the chosen one changed.
        Assert.Equal(0, FZ_FormBase.FZ_FormBase.SetUnitData(unit, "GetAreaEnabled", 3.0))
        Assert.Equal(1, FZ_FormBase.FZ_FormBase.SetUnitData(unit, "GetAreaEnabled", 4.0))
    End Sub

    <Fact>
    Public Sub ASubAreaIsSwitchedOffAndOnFromItsMenu()
        Run("SensitiveSearch", AddressOf Make,
            Sub(f)
                Dim img As SetupImageWindow = Find(Of SetupImageWindow)(f, "imgMain")
                DrawRegion(Find(Of FigureSetControl)(f, "figsetSetting"), img)
                ' (150, 120) lies in sub-area 1, the first of the 2 x 2 over the region.
                Assert.Equal(0, SwitchArea(f, img, 150, 120, "MenuItemOFF", 1))
                ' SwitchArea returns the sub-area's state after the menu item is chosen. OFF gave
                ' 0, and Search at the same point turns it back to 1.
                Assert.Equal(1, SwitchArea(f, img, 150, 120, "MenuItemSearch", 1))
            End Sub, prepare:=Sub(u)
                                  SetN(u, "separateX", 2)
                                  SetN(u, "separateY", 2)
                              End Sub)
    End Sub

    <Fact>
    Public Sub SearchParametersAreKept()
        Dim unit As Integer = Run("SensitiveSearch", AddressOf Make,
                                  Sub(f)
                                      ' trkSeido1 writes stability, chkTurn1 writes rotation and
                                      ' valRotdeg writes angleSkip.
                                      Find(Of SliderSet)(f, "trkSeido1").Measurement = 9
                                      Find(Of CheckBox)(f, "chkTurn1").CheckState = CheckState.Checked
                                      Find(Of ValueSetControl)(f, "valRotdeg").Value = 2
                                      Find(Of TabControl)(f, "tcNormal").SelectedIndex = 4
                                      ' limDeviation sits on page 4, so that page is selected
                                      ' before its upper value is set.
                                      Find(Of LimitBox)(f, "limDeviation").UppValue = 50
                                  End Sub)
        Assert.Equal(9.0, GetN(unit, "stability"))
        Assert.Equal(1.0, GetN(unit, "rotation"))
        Assert.Equal(2.0, GetN(unit, "angleSkip"))
        Assert.Equal(50.0, GetN(unit, "upperDeviation"))
    End Sub

    <Fact>
    Public Sub DisplayParameterFollowsTheChoiceOnItsPage()
        Dim unit As Integer = Run("SensitiveSearch", AddressOf Make,
                                  Sub(f)
                                      Dim u As Integer = ProcItemForm.Initialize.unitNo
                                      Dim tabs As TabControl = Find(Of TabControl)(f, "tcNormal")
                                      ' Page 4 is where the display choice is made.
                                      tabs.SelectedIndex = 4
                                      ' Clicking rdoDeviation sets displayParameter to 2 at once,
                                      ' while the form is still open.
                                      Find(Of RadioButton)(f, "rdoDeviation").PerformClick()
                                      Assert.Equal(2.0, GetN(u, "displayParameter"))
                                      ' Other pages show positions; coming back shows the choice again.
                                      tabs.SelectedIndex = 5
                                      Assert.Equal(0.0, GetN(u, "displayParameter"))
                                      tabs.SelectedIndex = 4
                                      Assert.Equal(2.0, GetN(u, "displayParameter"))
                                  End Sub)
        ' OK leaves the unit showing positions.
        Assert.Equal(0.0, GetN(unit, "displayParameter"))
    End Sub

End Class
