Imports System.IO
Imports FZ_Operation
Imports FZ_PanDASupport
Imports FZ_Tests.MainScreen

''' <summary>
''' The operation screens of FZ-Main (042), FZ_OperationForm and FZ_SimpleOperationForm,
''' driven through their panel buttons, image windows, shortcut buttons and serial commands.
''' </summary>
Public Class FZOperationTests

    ''' <summary>
    ''' Scene: the camera image unit 0 and unit 1 (a Wait unit); passwords off; Flow and Detail open.
    ''' </summary>
    Private Shared Function OpenOperation(Optional ByVal unit As String = "Wait") As FZ_OperationForm
        ' Clearing the current scene first keeps units left by earlier tests out of the flow, so
        ' the insert at position 1 always lands in a known scene.
        FZ_PanDAForm.FZ_PanDAForm.ClearScene(FZ_PanDAForm.FZ_PanDAForm.GetSceneNo())
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(1, unit)
        ' Passwords are turned off so that presses in most tests reach their action without a
        ' keyboard dialog. Tests that need a password turn it on themselves.
        SetPassword(False, 0)
        ' Panel column, Flow and Detail open; Preview, navigation and Adjustment as they were.
        Dim layout As New Main_SystemData
        ' Load comes before the assignments so that every field not set here keeps its stored
        ' value when Save writes the object back.
        layout.Load()
        layout.PanelControlOpened = True
        layout.PanelOpened_Flow = True
        layout.PanelOpened_Detail = True
        ' Fixed heights give every test the same Flow and Detail sizes, whatever an earlier test
        ' saved.
        layout.PanelSize_Flow = 200
        layout.PanelSize_Detail = 200
        ' The layout is saved before OpenScreen runs the constructor lambda, so the form is
        ' created after these values are stored.
        layout.Save()
        Return OpenScreen(Function() New FZ_OperationForm())
    End Function

    ''' <summary>
    ''' Writes the password settings: whether passwords are used, the bit mask of protected actions
    ''' (tests pass a single PASSWORD_BIT value or 0), and the fixed string "pw" that keyboard
    ''' answers type. Load first keeps the other stored fields.
    ''' </summary>
    Private Shared Sub SetPassword(ByVal used As Boolean, ByVal bits As Integer)
        Dim data As New Password_SystemData
        data.Load()
        data.passwordUsed = used
        data.passwordBit = bits
        data.passwordString = "pw"
        data.Save()
    End Sub

    ''' <summary>
    ''' The shortcut button that runs func (found by the function its slot holds).
    ''' </summary>
    Private Shared Sub Shortcut(ByVal form As Form, ByVal func As FZ_SharedClass.SC_FUNC)
        ' m_FuncID holds one shortcut ID per button slot, and the button name is "btnCallExtFnc"
        ' plus the slot index where the function's ID sits. For example, if the measure function's
        ' ID is at index 3, btnCallExtFnc3 is pressed. When a function is listed in more than one
        ' slot, IndexOf picks the first.
        Dim slots As String() = CType(Member(form, "m_FuncID"), String())
        Press(Ctl(Of Control)(form, "btnCallExtFnc" & Array.IndexOf(slots, FZ_SharedClass.GetShortcutID(func))))
    End Sub

    ''' <summary>
    ''' m_pnlOpened is indexed by panel number. The tests use 1 to 4, matching btnPanel1 to
    ''' btnPanel4. Panel 1 is compared with PanelOpened_Flow.
    ''' </summary>
    Private Shared Function Opened(ByVal form As Form, ByVal panel As Integer) As Boolean
        Return CType(Member(form, "m_pnlOpened"), Boolean())(panel)
    End Function

    <Fact>
    Public Sub PanelButtonsToggleTheColumnAndEachPanel()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' Pressing btnPanelCtrl twice must change the image width and then restore exactly the
            ' starting width.
            Dim image As Control = Ctl(Of Control)(form, "pnlImageWindow")
            Dim width As Integer = image.Width
            Press(Ctl(Of Control)(form, "btnPanelCtrl"))
            Assert.NotEqual(width, image.Width)
            Press(Ctl(Of Control)(form, "btnPanelCtrl"))
            Assert.Equal(width, image.Width)

            ' Panel 2 is left out here because the next test drives its button with raw mouse
            ' events.
            For Each p As KeyValuePair(Of String, Integer) In {New KeyValuePair(Of String, Integer)("btnPanel1", 1), New KeyValuePair(Of String, Integer)("btnPanel3", 3), New KeyValuePair(Of String, Integer)("btnPanel4", 4)}
                ' Each check compares against the state before the press, not a fixed value,
                ' because panels 3 and 4 start as the saved data left them.
                Dim before As Boolean = Opened(form, p.Value)
                Press(Ctl(Of Control)(form, p.Key))
                Assert.NotEqual(before, Opened(form, p.Value))
            Next
        Finally
            ' The form is closed before the stored data is read, since the assertion checks what
            ' closing wrote.
            CloseScreen(form)
        End Try
        ' The layout is kept in the core's system data when the screen closes.
        SystemDataManager.Instance.Clear()
        Dim data As New Main_SystemData
        data.Load()
        ' The closed form's m_pnlOpened is still readable, and panel 1 must match the stored Flow
        ' flag.
        Assert.Equal(Opened(form, 1), data.PanelOpened_Flow)
    End Sub

    <Fact>
    Public Sub DetailPanelOpensOnAClickAndResizesOnADrag()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            Dim button As Control = Ctl(Of Control)(form, "btnPanel2")
            ' Calls the protected Control.On<name> method on btnPanel2 by reflection, with a
            ' left-button event at x = 5 and the given y in button coordinates. A negative y lies
            ' above the button.
            Dim mouse As Action(Of String, Integer) = Sub(name, y) GetType(Control).GetMethod("On" & name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(button, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, y, 0)})
            Dim before As Boolean = Opened(form, 2)
            ' A down and up at the same point, with no move in between, counts as a click and
            ' toggles panel 2.
            mouse("MouseDown", 5) : mouse("MouseUp", 5)
            Assert.NotEqual(before, Opened(form, 2))
            ' Makes sure Detail is open before the drag, whichever way the click left it.
            If Not Opened(form, 2) Then mouse("MouseDown", 5) : mouse("MouseUp", 5)

            ' Navigation and Adjustment panels closed, so Flow and Detail share the column.
            If Opened(form, 3) Then Press(Ctl(Of Control)(form, "btnPanel3"))
            If Opened(form, 4) Then Press(Ctl(Of Control)(form, "btnPanel4"))
            ' A drag moves the Flow/Detail border up, or down when Flow is already at its smallest.
            Dim size As Integer = CType(Member(form, "m_pnlSizeY"), Integer())(2)
            ' The first drag goes from y = 5 to y = -35, that is 40 pixels up. If the size does
            ' not change, the second drag goes 40 pixels down, from 5 to 45.
            mouse("MouseDown", 5) : mouse("MouseMove", -35) : mouse("MouseUp", -35)
            If CType(Member(form, "m_pnlSizeY"), Integer())(2) = size Then
                mouse("MouseDown", 5) : mouse("MouseMove", 45) : mouse("MouseUp", 45)
            End If
            ' A drag must resize the panel without toggling it closed.
            Assert.True(Opened(form, 2))
            Assert.NotEqual(size, CType(Member(form, "m_pnlSizeY"), Integer())(2))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub PanelButtonAsksForThePasswordItProtects()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' The password is switched on after the form is open, so the test relies on the check
            ' being made when the button is pressed.
            SetPassword(True, FZ_SharedClass.PASSWORD_BIT.ChangeLayout)
            Dim before As Boolean = Opened(form, 1)
            ' Each Keyboard dialog takes the next queued entry, and Nothing answers Cancel. For
            ' the asserts to hold, the first press must use up both "wrong" and the cancel. So
            ' after a refused entry the keyboard must be shown again, and the refusal message is
            ' closed by the btnOK confirmation. The second press then gets "pw".
            Dim typed As New Queue(Of String)({"wrong", Nothing, "pw"})
            Using keys As Timer = Answer(Of FZ_CustomControl.Keyboard)(Sub(k)
                                                                          Dim text As String = typed.Dequeue()
                                                                          If text Is Nothing Then
                                                                              k.DialogResult = DialogResult.Cancel
                                                                          Else
                                                                              k.TextString = text
                                                                              k.DialogResult = DialogResult.OK
                                                                          End If
                                                                      End Sub),
                  wrong As Timer = Confirm("btnOK")
                ' A wrong password is refused and Cancel leaves the panel as it was.
                Press(Ctl(Of Control)(form, "btnPanel1"))
                Assert.Equal(before, Opened(form, 1))
                Press(Ctl(Of Control)(form, "btnPanel1"))
                Assert.NotEqual(before, Opened(form, 1))
            End Using
        Finally
            ' Passwords are reset in Finally so later tests start without them even when an
            ' assertion fails.
            SetPassword(False, 0)
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub DisplayCountShowsOneTwoFourImagesOrThumbnails()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            Dim count As ComboBox = Ctl(Of ComboBox)(form, "cmbDispNum")
            ' Joins element 4 of windows 0 to 4 into a string. For example, "01100" means windows
            ' 1 and 2 have 1 there and the others 0.
            Dim visible As Func(Of String) = Function() String.Join("", Enumerable.Range(0, 5).Select(Function(n) Window(n)(4).ToString()))
            ' Index 1 gives windows 1 and 2, index 2 gives windows 1 to 4, index 3 gives all five
            ' including window 0, and index 0 gives window 1 alone.
            count.SelectedIndex = 1
            Assert.Equal("01100", visible())
            count.SelectedIndex = 2
            Assert.Equal("01111", visible())
            count.SelectedIndex = 3
            Assert.Equal("11111", visible())
            count.SelectedIndex = 0
            Assert.Equal("01000", visible())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ClickedWindowBecomesActiveAndTakesPositionViewOrASubImage()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' Four windows are shown so that window 2 exists to be clicked.
            Ctl(Of ComboBox)(form, "cmbDispNum").SelectedIndex = 2
            ClickImage(form, 2)
            Assert.Equal(2, CInt(Member(form, "ActiveImageNo")))

            Dim position As RadioButton = Ctl(Of RadioButton)(form, "rdoPositionOn")
            Dim positionOff As RadioButton = Ctl(Of RadioButton)(form, "rdoPositionOff")
            ' Each radio button gets focus before it is checked, as a user click would. Checking
            ' Off and then On makes the On step a real change even if it was already on.
            positionOff.Focus()
            positionOff.Checked = True
            position.Focus()
            position.Checked = True
            ' Pump lets the queued handling run before the window values are read.
            Pump(50)
            ' Window 0 takes the same element 1 value as the active window 2, both here and after
            ' the sub-image change, while window 1 stays at 0.0.
            Assert.Equal(-1.0, Window(2)(1))
            Assert.Equal(-1.0, Window(0)(1))

            Dim subImage As ComboBox = Ctl(Of ComboBox)(form, "cmbSubImage")
            subImage.Focus()
            subImage.SelectedIndex = 3
            Pump(50)
            Assert.Equal(3.0, Window(2)(1))
            Assert.Equal(3.0, Window(0)(1))
            Assert.Equal(0.0, Window(1)(1))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ZoomShortcutLetsATouchMagnifyTheWindow()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' Math.Max treats an unset zoom of 0 as 1. A click without the zoom shortcut must
            ' leave it alone, and one click after it must double it, for example 1.0 to 2.0, on
            ' window 1 and on window 0.
            Dim before As Double = Math.Max(Window(1)(3), 1.0)
            ClickImage(form, 1, New Point(10, 10))
            Assert.Equal(before, Math.Max(Window(1)(3), 1.0))
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_IMAGEZOOM)
            ClickImage(form, 1, New Point(10, 10))
            Assert.Equal(before * 2, Window(1)(3))
            Assert.Equal(before * 2, Window(0)(3))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    ''' <summary>
    ''' Runs act and records the command line of the child program whose command line contains
    ''' match, ending that program (a setup program waits for its user) after running meanwhile.
    ''' </summary>
    Friend Shared Function StartedChild(ByVal act As Action, ByVal match As String, Optional ByVal meanwhile As Action = Nothing) As String
        ' seen stays Nothing unless the watcher finds a match, so callers can assert Null when no
        ' child program is started.
        Dim seen As String = Nothing
        Dim done As Boolean = False
        ' The watcher checks every process directory under /proc every 100 ms. Only names that
        ' parse as integers are process IDs.
        Dim watcher As New Threading.Thread(Sub()
                                                While Not done
                                                    For Each dir As String In Directory.GetDirectories("/proc")
                                                        Dim id As Integer
                                                        If Not Integer.TryParse(Path.GetFileName(dir), id) Then Continue For
                                                        Try
                                                            ' In /proc cmdline the arguments are separated by
                                                            ' NUL characters. Replacing them with spaces gives
                                                            ' one searchable line, and the trailing space is
                                                            ' removed by Trim.
                                                            Dim cmd As String = File.ReadAllText(dir & "/cmdline").Replace(ChrW(0), " ")
                                                            ' The test's own process is skipped so a match
                                                            ' against its own command line is not recorded or
                                                            ' killed.
                                                            If cmd.Contains(match) AndAlso id <> Process.GetCurrentProcess().Id Then
                                                                ' The one-second wait gives the child program time
                                                                ' to start before meanwhile runs. Note that
                                                                ' meanwhile runs on the watcher thread.
                                                                Threading.Thread.Sleep(1000)
                                                                If meanwhile IsNot Nothing Then meanwhile()
                                                                seen = cmd.Trim()
                                                                ' The child is killed because a setup program would
                                                                ' otherwise wait for its user. If several matches
                                                                ' are seen, the last one is kept.
                                                                Process.GetProcessById(id).Kill()
                                                            End If
                                                        Catch ex As Exception
                                                        End Try
                                                    Next
                                                    Threading.Thread.Sleep(100)
                                                End While
                                            End Sub)
        watcher.Start()
        Try
            act()
        Finally
            ' done is set in Finally and the watcher is joined before returning, so the scan has
            ' ended even when act throws.
            done = True
            watcher.Join()
        End Try
        Return seen
    End Function

    <Fact>
    Public Sub NonstopShortcutLetsTheFlowListOpenAUnitsSetupProgramNonstop()
        ' A unit whose setup program has a nonstop form, which stays open until it is ended.
        Dim form As FZ_OperationForm = OpenOperation("ScanEdgePosition")
        Try
            ' lstUnitList and its inner tree are private members, and the node for unit 1 is the
            ' inserted ScanEdgePosition unit.
            Dim flow As FZ_CustomControl.UnitFlow = CType(Member(form, "lstUnitList"), FZ_CustomControl.UnitFlow)
            Dim tree As Control = CType(Member(flow, "tree"), Control)
            Dim item As TreeNode = CType(flow.GetUnitFlowItem(1), TreeNode)
            ' Presses at 5 pixels inside the tree's right edge, at the vertical middle of unit 1's
            ' node, where the unit's button sits.
            Dim clickButton As Action = Sub() GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(tree, New Object() {New MouseEventArgs(MouseButtons.Left, 1, tree.ClientSize.Width - 5, item.Bounds.Top + item.Bounds.Height \ 2, 0)})

            ' Without nonstop adjustment the unit's button opens nothing.
            Assert.Null(StartedChild(clickButton, "ScanEdgePosition_UI.exe"))
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_NONSTOP)
            ' After the nonstop shortcut, the nonstop control's text must be "OpePnlQuitNonStop".
            Assert.Equal("OpePnlQuitNonStop", CType(Member(form, "objNonstopAdjustment"), Control).Text)
            ' The started command line must end with the setup program, unit number 1 and the word
            ' Nonstop.
            Assert.EndsWith("ScanEdgePosition_UI.exe 1 Nonstop", StartedChild(clickButton, "ScanEdgePosition_UI.exe"))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ScreenSwitchShortcutClosesWithExitCodeMinusOne()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' This presses slot 0 by position rather than through Shortcut, so it relies on slot 0
            ' holding the screen switch.
            Press(Ctl(Of Control)(form, "btnCallExtFnc0"))
            ' Either disposing or hiding the form is accepted as closing it.
            Assert.True(form.IsDisposed OrElse Not form.Visible)
            Assert.Equal(-1, CInt(Member(form, "ExitCode")))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub MeasureShortcutMeasuresOnce()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' LogCount is used as a measurement counter, and one measure shortcut must add exactly
            ' one entry.
            Dim before As Integer = LogCount()
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_MEASURE)
            Assert.Equal(before + 1, LogCount())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub EveryShortcutEntryGetsAButtonAlsoWhenAFunctionIsListedTwice()
        ' The 14 functions, then the measure function twice more (the simple screen leaves out SC_NONSTOP).
        For Each pair As Tuple(Of Func(Of Form), Integer) In {Tuple.Create(Of Func(Of Form), Integer)(Function() New FZ_OperationForm(), 16),
                                                              Tuple.Create(Of Func(Of Form), Integer)(Function() New FZ_SimpleOperationForm(), 15)}
            Dim make As Func(Of Form) = pair.Item1
            Dim form As Form
            ' The Confirm timer closes any message shown while the form is being built.
            Using errors As Timer = Confirm("btnOK")
                form = OpenScreen(Function()
                                      ' These settings are written inside the constructor lambda,
                                      ' so they are in place when the form is created. Slots 14
                                      ' and 15 repeat SC_MEASURE to test duplicate entries.
                                      FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "SHORTCUT_FUNC14", "SC_MEASURE")
                                      FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "SHORTCUT_FUNC15", "SC_MEASURE")
                                      FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "SHORTCUT_COUNT", "16")
                                      Return make()
                                  End Function)
            End Using
            Try
                ' searchAllChildren = True also finds buttons nested in inner containers.
                Assert.NotEmpty(form.Controls.Find("btnCallExtFnc" & pair.Item2, True))
            Finally
                CloseScreen(form)
            End Try
        Next
    End Sub

    <Fact>
    Public Sub SceneChangeShortcutSwitchesTheScene()
        Dim form As FZ_OperationForm = OpenOperation()
        ' The starting scene is kept so Finally can switch back to it after the form closes.
        Dim scene As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
        Try
            Using dialog As Timer = Answer(Of SceneSwitchForm)(Sub(f)
                                                                   ' Picks scene 2 when the current scene is 1,
                                                                   ' otherwise scene 1. For example, from scene 0 the
                                                                   ' test expects scene 1.
                                                                   Ctl(Of ComboBox)(f, "cmbScene").SelectedIndex = If(scene = 1, 2, 1)
                                                                   Press(Ctl(Of Control)(f, "btnOK"))
                                                               End Sub)
                Shortcut(form, FZ_SharedClass.SC_FUNC.SC_SCNCHANGE)
            End Using
            Assert.Equal(If(scene = 1, 2, 1), FZ_PanDAForm.FZ_PanDAForm.GetSceneNo())
        Finally
            CloseScreen(form)
            FZ_PanDAForm.FZ_PanDAForm.ChangeScene(scene)
        End Try
    End Sub

    <Fact>
    Public Sub SaveShortcutAsksThenSavesThePanelLayout()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' Flow is toggled first so the saved layout differs from the one OpenOperation stored.
            Press(Ctl(Of Control)(form, "btnPanel1"))
            Dim seen As New List(Of Form)
            Using yes As Timer = Confirm("btnYes", seen)
                Shortcut(form, FZ_SharedClass.SC_FUNC.SC_DATASAVE)
                ' PumpUntil waits until no SaveProgressForm is open, so the save has finished
                ' before the stored data is read.
                PumpUntil(Function() Not Application.OpenForms.OfType(Of SaveProgressForm)().Any())
            End Using
            ' seen collects each form the Confirm timer answered, and exactly one question must be
            ' asked.
            Assert.Equal(1, seen.Count)
            SystemDataManager.Instance.Clear()
            Dim data As New Main_SystemData
            data.Load()
            Assert.Equal(Opened(form, 1), data.PanelOpened_Flow)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SaveLoggedImageShortcutCopiesTheLastLoggedImage()
        Dim form As FZ_OperationForm = OpenOperation()
        ' The logged image goes in the core RA folder, and the copy target is the USB disk folder.
        ' The file name is appended directly to that folder path once its backslashes are turned
        ' into slashes.
        Dim logged As String = Path.Combine(FZ_FormBase.FZ_FormBase.GetCoreRAPath(), "fzmain-logged.bmp")
        Dim copy As String = FZ_SharedClass.GetFolderPath(FZ_SharedClass.FOLDERNAME.USBDisk).Replace("\", "/") & "fzmain-logged.bmp"
        Try
            ' The content is plain text, so the assertion shows the bytes are copied unchanged.
            File.WriteAllText(logged, "image")
            Directory.CreateDirectory(Path.GetDirectoryName(copy))
            ' Any old copy is deleted so it cannot satisfy the assertion.
            File.Delete(copy)
            ' ImageLogging records this file as the last logged image.
            FZ_FormBase.FZ_FormBase.ImageLogging(logged)
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_SAVELOGIMG)
            Assert.Equal("image", File.ReadAllText(copy))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ImageModeShortcutSetsTheActiveWindowsMode()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            Ctl(Of ComboBox)(form, "cmbDispNum").SelectedIndex = 2
            ClickImage(form, 2)
            Using dialog As Timer = Answer(Of ChangeImageModeForm)(Sub(f)
                                                                       Ctl(Of ComboBox)(f, "cmbImageMode").SelectedValue = CInt(FZ_SharedClass.IMG_MODE.LastNG)
                                                                       Press(Ctl(Of Control)(f, "btnOK"))
                                                                   End Sub)
                Shortcut(form, FZ_SharedClass.SC_FUNC.SC_IMAGEMODE)
            End Using
            ' The mode chosen in the dialog must appear as element 2 of the active window 2 and
            ' also of window 0.
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.LastNG), Window(2)(2))
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.LastNG), Window(0)(2))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ClearMeasurementShortcutClearsTheJudgements()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' The lower limit of 10.0 is set above the upper limit of 0.0, so the measure judges
            ' NG and the total judgement becomes -1. Clearing must bring both the total and unit
            ' 1's judgement back to 0.
            FZ_FormBase.FZ_FormBase.SetUnitData(1, "lowerX", 10.0)
            FZ_FormBase.FZ_FormBase.SetUnitData(1, "upperX", 0.0)
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_MEASURE)
            Assert.Equal(-1, FZ_FormBase.FZ_FormBase.GetTotalJudge())
            Using ok As Timer = Confirm("btnOK")
                Shortcut(form, FZ_SharedClass.SC_FUNC.SC_CLRMEASURE)
            End Using
            Assert.Equal(0, FZ_FormBase.FZ_FormBase.GetTotalJudge())
            Assert.Equal(0, FZ_FormBase.FZ_FormBase.GetUnitJudge(1))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ClearLoggedImagesShortcutEmptiesTheImageLog()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' The measure first makes the image log non-empty, so emptying it can be seen.
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_MEASURE)
            Assert.True(LogCount() > 0)
            Using ok As Timer = Confirm("btnOK")
                Shortcut(form, FZ_SharedClass.SC_FUNC.SC_CLRLOGIMAGE)
            End Using
            Assert.Equal(0, LogCount())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SystemInformationAndRestartShortcutsOpenTheirDialogs()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            Dim seen As New List(Of Form)
            Using info As Timer = Answer(Of InformationForm)(Sub(f) Press(Ctl(Of Control)(f, "btnClose")), seen),
                  restart As Timer = Answer(Of RestartForm)(Sub(f) Press(Ctl(Of Control)(f, "btnCancel")), seen)
                Shortcut(form, FZ_SharedClass.SC_FUNC.SC_SYSTEMINFO)
                Shortcut(form, FZ_SharedClass.SC_FUNC.SC_REBOOT)
            End Using
            Assert.IsType(Of InformationForm)(seen(0))
            Assert.IsType(Of RestartForm)(seen(1))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ContinuousMeasureShortcutMeasuresUntilPressedAgain()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            Dim start As Integer = LogCount()
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_MEASURE_C)
            ' Waits for at least three more log entries, capped at 100. For example, from 98 the
            ' test waits only until the count reaches 100.
            Assert.True(PumpUntil(Function() LogCount() >= Math.Min(start + 3, 100)))
            ' The other shortcut buttons are locked meanwhile.
            Assert.False(Ctl(Of Control)(form, "btnCallExtFnc1").Enabled)
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_MEASURE_C)
            ' After the second press stops the run, the log count is cleared and 300 ms pass. A
            ' count still at 0 shows no further measurements were made.
            FZ_FormBase.FZ_FormBase.ClearImageLogCount()
            Pump(300)
            Assert.Equal(0, LogCount())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ClearErrorAndClearParallelShortcutsResetTheOutputs()
        Dim form As FZ_OperationForm = OpenOperation()
        Try
            ' Ports 103 and 102 and the whole output word are set. Clear error must reset only
            ' port 103, while clear parallel must zero the word and port 102.
            FZ_FormBase.FZ_FormBase.PutPort("ParallelIO", 103, 1)
            FZ_FormBase.FZ_FormBase.PutPort("ParallelIO", 102, 1)
            FZ_FormBase.FZ_FormBase.PutAll("ParallelIO", 5UI)
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_CLRERROR)
            Assert.Equal(0, FZ_FormBase.FZ_FormBase.GetPort("ParallelIO", 103))
            Assert.Equal(1, FZ_FormBase.FZ_FormBase.GetPort("ParallelIO", 102))
            Shortcut(form, FZ_SharedClass.SC_FUNC.SC_CLRPARALLEL)
            Assert.Equal(0UI, FZ_FormBase.FZ_FormBase.GetAll("ParallelIO"))
            Assert.Equal(0, FZ_FormBase.FZ_FormBase.GetPort("ParallelIO", 102))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SerialCommandsSetAndReportTheImageModeAndSaveAndLoadFiles()
        Dim form As FZ_OperationForm = OpenOperation()
        Dim folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()
        Try
            ' Serial returns text containing the command and its result after "->". Here 0 is
            ' success and -2 is rejection, which the tests expect for value 5, for a non-numeric
            ' value, and for saves without a path.
            Assert.Contains("DISPCOND 1 -> 0", Serial("SERIAL DISPCOND 1"))
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.Freeze), Window(1)(2))
            ' Without a value, DISPCOND replies through SendString, and the reply file's text
            ' before the first "SERIAL" must contain the current mode " 1" followed by a line
            ' feed.
            Assert.Contains("SendString", Serial("SERIAL DISPCOND"))
            Assert.Contains(" 1" & vbLf, File.ReadAllText(Path.Combine(folder, "fzstub-reply.txt")).Split({"SERIAL"}, StringSplitOptions.None)(0))
            Assert.Contains("DISPCOND 5 -> -2", Serial("SERIAL DISPCOND 5"))
            Assert.Contains("DISPCOND x -> -2", Serial("SERIAL DISPCOND x"))

            ' Each entry lists a save command, its load command and a file name. The file is
            ' deleted first so its existence after the save shows the save wrote it.
            For Each pair As String() In {New String() {"SYSSAVE", "SYSLOAD", "fzmain-sys.ini"}, New String() {"BKDSAVE", "BKDLOAD", "fzmain.bkd"}}
                Dim file As String = Path.Combine(folder, pair(2))
                IO.File.Delete(file)
                Assert.Contains(pair(0) & " " & file & " -> 0", Serial("SERIAL " & pair(0) & " " & file))
                Assert.True(IO.File.Exists(file))
                Assert.Contains(pair(1) & " " & file & " -> 0", Serial("SERIAL " & pair(1) & " " & file))
                Assert.Contains(pair(0) & " -> -2", Serial("SERIAL " & pair(0)))
            Next
            Assert.Contains("DATASAVE -> 0", Serial("SERIAL DATASAVE"))

            Dim before As Integer = LogCount()
            Dim image As String = Path.Combine(folder, "fzmain-logged.bmp")
            IO.File.WriteAllText(image, "image")
            ' Measuring from an image file must add exactly one log entry.
            Assert.Contains("MEASIMAGE " & image & " -> 0", Serial("SERIAL MEASIMAGE " & image))
            Assert.Equal(before + 1, LogCount())

            Dim shot As String = Path.Combine(folder, "fzmain-capture.bmp")
            IO.File.Delete(shot)
            Assert.Contains("CAPTURE " & shot & " -> 0", Serial("SERIAL CAPTURE " & shot))
            Assert.True(IO.File.Exists(shot))

            ' SCRSWITCH must leave ExitCode at -1, the same as the screen switch shortcut.
            Assert.Contains("SCRSWITCH -> 0", Serial("SERIAL SCRSWITCH"))
            Assert.Equal(-1, CInt(Member(form, "ExitCode")))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SimpleScreenShowsItsImageWindowsAtStart()
        SetPassword(False, 0)
        Dim form As FZ_SimpleOperationForm = OpenScreen(Function() New FZ_SimpleOperationForm())
        Try
            Dim windows As ImageWindowControl() = CType(Member(form, "wndImage"), ImageWindowControl())
            ' The screen comes to the front (under Xvfb with no window manager, Activated is raised here).
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, New Object() {EventArgs.Empty})
            Assert.True(PumpUntil(Function() windows.Any(Function(w) w.Visible)))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SimpleScreenShowsEachWindowsModeAndGoesToAdjustmentBehindThePassword()
        ' The scene is cleared so the simple screen starts without units from earlier tests.
        FZ_PanDAForm.FZ_PanDAForm.ClearScene(FZ_PanDAForm.FZ_PanDAForm.GetSceneNo())
        SetPassword(False, 0)
        Dim form As FZ_SimpleOperationForm = OpenScreen(Function() New FZ_SimpleOperationForm())
        Try
            Ctl(Of ComboBox)(form, "cmbDispNum").SelectedIndex = 2
            ' Every window through (DISPCOND 0), then the last NG mode for window 3 only.
            Assert.Contains("DISPCOND 0 -> 0", Serial("SERIAL DISPCOND 0"))
            Assert.Contains("DISPCOND x -> -2", Serial("SERIAL DISPCOND x"))
            ClickImage(form, 3)
            Using dialog As Timer = Answer(Of ChangeImageModeForm)(Sub(f)
                                                                       Ctl(Of ComboBox)(f, "cmbImageMode").SelectedValue = CInt(FZ_SharedClass.IMG_MODE.LastNG)
                                                                       Press(Ctl(Of Control)(f, "btnOK"))
                                                                   End Sub)
                Shortcut(form, FZ_SharedClass.SC_FUNC.SC_IMAGEMODE)
            End Using
            ' After DISPCOND 0 and the LastNG choice for the clicked window 3, lblImageMode must
            ' show "0:MenuFreeze" and lblImageMode2 "2:MenuLastNG".
            Assert.Equal("0:MenuFreeze", Ctl(Of Control)(form, "lblImageMode").Text)
            Assert.Equal("2:MenuLastNG", Ctl(Of Control)(form, "lblImageMode2").Text)

            ' SwitchAdjust is protected, and the keyboard answer "pw" matches the stored password.
            ' So btnCallExt_base must close the screen with ExitCode -1.
            SetPassword(True, FZ_SharedClass.PASSWORD_BIT.SwitchAdjust)
            Using keys As Timer = Answer(Of FZ_CustomControl.Keyboard)(Sub(k)
                                                                          k.TextString = "pw"
                                                                          k.DialogResult = DialogResult.OK
                                                                      End Sub)
                Press(Ctl(Of Control)(form, "btnCallExt_base"))
            End Using
            Assert.Equal(-1, CInt(Member(form, "ExitCode")))
            Assert.True(form.IsDisposed OrElse Not form.Visible)
        Finally
            ' Passwords are reset in Finally so later tests start without them even if this one
            ' fails.
            SetPassword(False, 0)
            CloseScreen(form)
        End Try
    End Sub

End Class
