Imports System.IO
Imports System.Reflection
Imports FZ_Adjustment
Imports FZ_PanDASupport
Imports FZ_Tests.MainScreen

''' <summary>
''' The screens of FZ-Main.exe (040, 042 on 046's FZ_MainForm), opened as FZ-Main opens them,
''' driven through their own buttons, menu items, dialogs and serial commands, and read back
''' through the stand-in.
''' </summary>
Friend NotInheritable Class MainScreen

    ''' <summary>
    ''' This set includes Public, so Member finds public and non-public instance members, and Press
    ''' can reach the protected OnClick.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>
    ''' A member of the screen by name (its Friend controls, menu items and fields).
    ''' </summary>
    Shared Function Member(ByVal obj As Object, ByVal name As String) As Object
        ' The walk starts at the runtime type and goes up through each base type. DeclaredOnly at
        ' each level reaches private members of base classes that the derived type does not show.
        ' Properties are tried before fields.
        Dim t As Type = obj.GetType()
        While t IsNot Nothing
            Dim p As PropertyInfo = t.GetProperty(name, Flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return p.GetValue(obj, Nothing)
            Dim f As FieldInfo = t.GetField(name, Flags Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return f.GetValue(obj)
            t = t.BaseType
        End While
        ' A name found at no level throws, which fails the calling test.
        Throw New MissingMemberException(name)
    End Function

    Shared Function Ctl(Of T)(ByVal form As Form, ByVal name As String) As T
        ' Find with searchAllChildren True matches by Name at any depth, and only the first match
        ' is used. Things outside Controls, such as menu items, fall through to Member.
        Dim found As Control() = form.Controls.Find(name, True)
        If found.Length > 0 Then Return CType(CObj(found(0)), T)
        Return CType(Member(form, name), T)
    End Function

    ''' <summary>
    ''' Presses a button or menu item as the user does (ImageButton has no PerformClick).
    ''' </summary>
    Shared Sub Press(ByVal item As Object)
        ' MenuItem is not a Control, so its own PerformClick is used. Every other item goes
        ' through Control's OnClick.
        If TypeOf item Is MenuItem Then
            CType(item, MenuItem).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", Flags).Invoke(item, New Object() {EventArgs.Empty})
        End If
        ' A button that closed its screen leaves the message loop to that screen's end.
        If Not (TypeOf item Is Control AndAlso CType(item, Control).IsDisposed) Then Pump(50)
    End Sub

    ''' <summary>
    ''' The loop runs at least once, even when ms is 0. It keeps going until ms have passed, and the
    ''' 10 ms sleep keeps it from spinning.
    ''' </summary>
    Shared Sub Pump(Optional ByVal ms As Integer = 200)
        Dim limit As DateTime = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < limit
    End Sub

    Shared Function PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim limit As DateTime = DateTime.Now.AddSeconds(seconds)
        ' The loop stops when done is true or the time is up. done is asked once more at the end,
        ' so a condition met right at the limit still counts.
        While Not done() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return done()
    End Function

    ''' <summary>
    ''' Shows the screen (Load and the first Activated run) with every shortcut function on the
    ''' Adjustment panel: button n+1 runs SC_FUNC n, button 0 is the screen switch.
    ''' </summary>
    Shared Function OpenScreen(Of T As Form)(ByVal make As Func(Of T)) As T
        ' Fourteen shortcut slots, filled below with the ID for each position 0 to 13.
        FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "SHORTCUT_COUNT", "14")
        ' Logging all: each measurement adds its image to the image log.
        FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "ImageLogging", "2")
        For i As Integer = 0 To 13
            FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "SHORTCUT_FUNC" & i, FZ_PanDASupport.FZ_SharedClass.GetShortcutID(i))
        Next
        ' Commands of earlier screens and tests stay in 056's shared list; the new screen's own
        ' components answer from here on.
        Dim commands As ArrayList = CType(GetType(FZ_PanDAForm.SerialCommand).GetField("instance", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), ArrayList)
        For Each command As FZ_PanDAForm.SerialCommand In commands
            command._command = ""
        Next
        Dim form As T = make()
        form.Show()
        ' Activate after Show makes Activated run. Pump(300) then lets Load and Activated finish
        ' before the screen is used.
        form.Activate()
        Pump(300)
        Return form
    End Function

    ''' <summary>
    ''' Closes the screen. 056's event components are kept for the whole process, so the closed
    ''' screen's handlers are taken off them (its WithEvents set to Nothing).
    ''' </summary>
    Shared Sub CloseScreen(ByVal form As Form)
        ' A screen its own button already disposed is not closed again, and Pump lets the closing
        ' events run.
        If Not form.IsDisposed Then form.Close()
        Pump(50)
        Dim t As Type = form.GetType()
        While t IsNot Nothing
            For Each p As PropertyInfo In t.GetProperties(Flags Or BindingFlags.DeclaredOnly)
                ' Only writable properties are affected whose type comes from MeasureInit's
                ' assembly and is a Component. Setting a WithEvents property to Nothing removes
                ' its Handles handlers, so the kept components stop calling into a dead form.
                If p.CanWrite AndAlso p.PropertyType.Assembly Is GetType(FZ_PanDAForm.MeasureInit).Assembly _
                   AndAlso GetType(System.ComponentModel.Component).IsAssignableFrom(p.PropertyType) Then
                    p.SetValue(form, Nothing, Nothing)
                End If
            Next
            t = t.BaseType
        End While
        ' The form is disposed only after its handlers are off the shared components.
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Answers the dialog of type T that the next action opens: act gets it (and presses a
    ''' button). The dialogs seen are added to seen.
    ''' </summary>
    Shared Function Answer(Of T As Form)(ByVal act As Action(Of T), Optional ByVal seen As List(Of Form) = Nothing) As Timer
        ' The timer checks every 50 ms and runs until the caller disposes it, which is usually the
        ' end of a Using block.
        Dim tmr As New Timer() With {.Interval = 50}
        AddHandler tmr.Tick, Sub(s, e)
                                 Dim dialog As T = Nothing
                                 For Each f As Form In Application.OpenForms
                                     ' Only visible modal forms of type T count. When several
                                     ' match, the last in OpenForms is taken.
                                     If TypeOf f Is T AndAlso f.Visible AndAlso f.Modal Then dialog = CType(f, T)
                                 Next
                                 If dialog IsNot Nothing Then
                                     ' The timer is stopped while act runs, because act's button
                                     ' may start a nested message loop in which Tick would fire on
                                     ' the same dialog again. Restarting it afterwards lets later
                                     ' dialogs be answered too.
                                     tmr.Stop()
                                     If seen IsNot Nothing Then seen.Add(dialog)
                                     act(dialog)
                                     tmr.Start()
                                 End If
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    ''' <summary>
    ''' Presses the named button of every ConfirmForm that opens.
    ''' </summary>
    Shared Function Confirm(ByVal button As String, Optional ByVal seen As List(Of Form) = Nothing) As Timer
        ' Find(...)(0) throws when the dialog has no button of that name, so a wrong name fails
        ' loudly.
        Return Answer(Of FZ_PanDASupport.ConfirmForm)(Sub(f) Press(f.Controls.Find(button, True)(0)), seen)
    End Function

    ''' <summary>
    ''' A serial command as a PLC sends it, through the stand-in's input file; gives the reply
    ''' file's text once the command's result is there.
    ''' </summary>
    Shared Function Serial(ByVal line As String) As String
        Dim folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()
        Dim reply As String = Path.Combine(folder, "fzstub-reply.txt")
        ' The old reply is deleted first, so the wait below cannot be satisfied by an earlier
        ' command's result.
        File.Delete(reply)
        File.WriteAllText(Path.Combine(folder, "fzstub-input.txt"), line & vbLf)
        ' The reply echoes the command followed by " ->" and its result, as in "DISPCOND 2 -> 0".
        ' Its presence marks the command as done. The assert message is the command line.
        Assert.True(PumpUntil(Function() File.Exists(reply) AndAlso File.ReadAllText(reply).Contains(line & " ->")), line)
        Return File.ReadAllText(reply)
    End Function

    ''' <summary>
    ''' Window n as the core holds it: unit, sub-image (-1 position view), image mode,
    ''' magnification, visible.
    ''' </summary>
    Shared Function Window(ByVal n As Integer) As Double()
        Dim x, y, w, h, unitNo, subNo, ox, oy, update, visible As Integer
        Dim mag As Double
        ' GetImageWindow returns everything through ByRef arguments. Position, size and offsets
        ' are dropped, leaving index 0 unit, 1 sub-image, 2 image mode, 3 magnification and 4
        ' visible.
        FZ_PanDAForm.FZ_PanDAForm.GetImageWindow(n, x, y, w, h, unitNo, subNo, mag, ox, oy, update, visible)
        Return New Double() {unitNo, subNo, update, mag, visible}
    End Function

    ''' <summary>
    ''' The image area of window n clicked (MouseDown, as a touch).
    ''' </summary>
    Shared Sub ClickImage(ByVal form As Form, ByVal n As Integer, Optional ByVal at As Point = Nothing)
        ' wndImage holds the image windows as an array, and window n's panel is the control that
        ' takes the touch.
        Dim wnd As Object = CType(Member(form, "wndImage"), Array).GetValue(n)
        Dim panel As Control = CType(Member(wnd, "pnlImage"), Control)
        ' Without at, the point is Point.Empty, the panel's top-left corner.
        GetType(Control).GetMethod("OnMouseDown", Flags).Invoke(panel, New Object() {New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0)})
        Pump(50)
    End Sub

    Shared Function LogCount() As Integer
        Return FZ_FormBase.FZ_FormBase.GetImageLogInfo(FZ_FormBase.FZ_FormBase.ImageLogInfoKind.ImageLogCount)
    End Function

End Class

''' <summary>
''' FZ-Main.exe's start (FZ_Application.Main) and the adjustment screen (040), driven
''' through its buttons, menu items and dialogs.
''' </summary>
Public Class FZMainTests

    ''' <summary>
    ''' Scene: the camera image unit 0 and unit 1 of the given kind; the panel column, the test
    ''' measurement, Flow and Detail panels open.
    ''' </summary>
    Private Shared Function OpenAdjustment(Optional ByVal unit As String = "Wait") As FZ_AdjustmentForm
        ' Unit 1 is the only unit after the camera image. Its kind comes from the caller, with
        ' Wait as the default.
        FZ_PanDAForm.FZ_PanDAForm.ClearScene(FZ_PanDAForm.FZ_PanDAForm.GetSceneNo())
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(1, unit)
        Dim layout As New Main_SystemData
        ' The layout is loaded, changed and saved before the screen is made, so the screen's Load
        ' reads these panel settings.
        layout.Load()
        layout.PanelControlOpened = True
        layout.PanelOpened_TestSetting = True
        layout.PanelOpened_Flow = True
        layout.PanelOpened_Detail = True
        layout.Save()
        Return OpenScreen(Function() New FZ_AdjustmentForm())
    End Function

    ''' <summary>
    ''' FZ_Application.Main as FZ-Main.exe runs it; act gets the screen once it is up.
    ''' </summary>
    Private Shared Function RunMain(ByVal arg As String, ByVal act As Action(Of FZ_Main.FZ_MainForm)) As Integer
        Dim shown As FZ_Main.FZ_MainForm = Nothing
        ' Main blocks in its own message loop, so a 300 ms timer looks for the main form. Once it
        ' finds one it stops and hands the form to act, exactly once.
        Dim tmr As New Timer() With {.Interval = 300}
        AddHandler tmr.Tick, Sub(s, e)
                                 shown = Application.OpenForms.OfType(Of FZ_Main.FZ_MainForm)().FirstOrDefault()
                                 If shown IsNot Nothing Then
                                     tmr.Stop()
                                     act(shown)
                                 End If
                             End Sub
        tmr.Start()
        Try
            ' The second argument "CoreRA=0" goes with the screen number. Main's return value is
            ' the exit code the tests check.
            Return FZ_Application.Main(New String() {arg, "CoreRA=0"})
        Finally
            tmr.Dispose()
            ' The screen is closed through CloseScreen only if it ever appeared; a start that
            ' fails before showing leaves nothing to close.
            If shown IsNot Nothing Then CloseScreen(shown)
        End Try
    End Function

    <Fact>
    Public Sub MainOpensTheScreenItsFirstArgumentNames()
        Dim opened As New List(Of Type)
        For Each arg As String In {"0", "1", "2"}
            Assert.Equal(0, RunMain(arg, Sub(f)
                                             opened.Add(f.GetType())
                                             f.Close()
                                         End Sub))
        Next
        ' Arguments 0, 1 and 2 open the adjustment, operation and simple operation screens, in
        ' that order, and each ends with 0 when simply closed.
        Assert.Equal({GetType(FZ_AdjustmentForm), GetType(FZ_Operation.FZ_OperationForm), GetType(FZ_Operation.FZ_SimpleOperationForm)}, opened)
    End Sub

    <Fact>
    Public Sub OperationButtonEndsTheAdjustmentScreenWithMinusOne()
        ' The operation button ends the adjustment screen with -1, unlike a plain close.
        Assert.Equal(-1, RunMain("0", Sub(f) Press(Ctl(Of Control)(f, "btnOperationForm"))))
    End Sub

    <Fact>
    Public Sub RuntimeErrorsShowUntilTheNextMeasurementStarts()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()
            Dim reply As String = Path.Combine(folder, "fzstub-reply.txt")
            File.Delete(reply)
            ' The core's error report (056 ErrorKind numbers) through the stand-in's error file.
            File.WriteAllText(Path.Combine(folder, "fzstub-error.txt"), CInt(FZ_PanDAForm.ErrorProc.ErrorKind.ImageLoggingError) & vbLf & CInt(FZ_PanDAForm.ErrorProc.ErrorKind.PlcLinkError) & vbLf)
            Dim logError As Control = Ctl(Of Control)(form, "lblLogError")
            Dim plcError As Control = Ctl(Of Control)(form, "lblPLCError")
            Assert.True(PumpUntil(Function() logError.Visible AndAlso plcError.Visible))
            ' Switching to the current scene number counts as the next measurement starting, and
            ' the labels must then hide.
            FZ_PanDAForm.FZ_PanDAForm.ChangeScene(FZ_PanDAForm.FZ_PanDAForm.GetSceneNo())
            Assert.True(PumpUntil(Function() Not logError.Visible AndAlso Not plcError.Visible))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub MeasureButtonMeasuresOnceAndMarksTheFlowList()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            ' With lowerX 10 above upperX 0, the unit is judged NG, as the flow list check below
            ' confirms.
            FZ_FormBase.FZ_FormBase.SetUnitData(1, "lowerX", 10.0)
            FZ_FormBase.FZ_FormBase.SetUnitData(1, "upperX", 0.0)
            Dim before As Integer = LogCount()
            Press(Ctl(Of Control)(form, "btnMeas"))
            ' ImageLogging "2" from OpenScreen logs every measurement, so one press adds exactly
            ' one image.
            Assert.Equal(before + 1, LogCount())
            Dim flow As FZ_CustomControl.UnitFlow = CType(Member(form, "lstUnitList"), FZ_CustomControl.UnitFlow)
            ' The NG mark on unit 1's row can appear after the press returns, so it is polled.
            Assert.True(PumpUntil(Function() flow.GetUnitFlowItem(1).SubText = "NG"))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub RepeatMeasureRunsUntilTheButtonIsPressedAgain()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim button As Control = Ctl(Of Control)(form, "btnMeas")
            ' Repeat measuring is started and stopped by a mouse-down on btnMeas, called directly,
            ' and not by Press.
            Dim mouseDown As Action = Sub() GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            ' The count is cleared, so three logged images mean three measurements in this run.
            FZ_FormBase.FZ_FormBase.ClearImageLogCount()
            Ctl(Of CheckBox)(form, "chkRepeatMeas").Checked = True
            mouseDown()
            Assert.True(PumpUntil(Function() LogCount() >= 3))
            Assert.Equal("MenuStopMeasure", button.Text)
            mouseDown()
            Assert.Equal("MenuExecuteMeasure", button.Text)
            ' A count that stays the same over 300 ms shows the repeating has really stopped.
            Dim stopped As Integer = LogCount()
            Pump(300)
            Assert.Equal(stopped, LogCount())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    ''' <summary>
    ''' Three images in one folder; the first is chosen in the select-image dialog.
    ''' </summary>
    Private Shared Function ChooseImage(ByVal form As Form) As String()
        Dim folder As String = Path.Combine(FZ_FormBase.FZ_FormBase.GetCoreRAPath(), "fzmain-images")
        Directory.CreateDirectory(folder)
        Dim files As String() = {"a.bmp", "b.bmp", "c.bmp"}.Select(Function(n) Path.Combine(folder, n)).ToArray()
        For Each f As String In files
            ' The files hold only the text "image"; the tests check names, counts and moves, not
            ' pictures.
            File.WriteAllText(f, "image")
        Next
        Using dialog As Timer = Answer(Of SelectImageForm)(Sub(d)
                                                               ' The dialog's file is set to the first image before
                                                               ' OK. The timer then stops answering when the Using
                                                               ' block ends.
                                                               Ctl(Of FZ_CustomControl.FileDialog)(d, "fdlImage").FileName = files(0)
                                                               Press(Ctl(Of Control)(d, "btnOK"))
                                                           End Sub)
            Press(Ctl(Of Control)(form, "btnSelectImg"))
        End Using
        Return files
    End Function

    <Fact>
    Public Sub ReMeasureUsesTheChosenImageAndStepsThroughItsFolder()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim files As String() = ChooseImage(form)
            Dim name As Control = Ctl(Of Control)(form, "lblImgName")
            Assert.Equal(files(0), name.Text)
            Ctl(Of CheckBox)(form, "chkMeasSelectImg").Checked = True
            Ctl(Of CheckBox)(form, "chkAutoReMeasure").Checked = True
            Dim before As Integer = LogCount()
            Press(Ctl(Of Control)(form, "btnSelectImgNext"))
            ' Next steps from a.bmp to b.bmp. With auto re-measure on, it also measures once.
            Assert.Equal(files(1), name.Text)
            Assert.Equal(before + 1, LogCount())
            ' Re-measuring a stored image freezes the live windows.
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.Freeze), Window(1)(2))
            Press(Ctl(Of Control)(form, "btnSelectImgPrev"))
            Press(Ctl(Of Control)(form, "btnSelectImgPrev"))
            ' From b.bmp, Prev gives a.bmp, then wraps to c.bmp. Next, two Prevs and btnMeas make
            ' four measurements, hence before + 4 below.
            Assert.Equal(files(2), name.Text)
            Press(Ctl(Of Control)(form, "btnMeas"))
            Assert.Equal(before + 4, LogCount())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats re-measuring the chosen images with the judgement monitor on NG (every image judged
    ''' NG); respond gets each monitor opened. Gives the images.
    ''' </summary>
    Private Shared Function MonitorNGWhileReMeasuring(ByVal form As Form, ByVal respond As Action(Of JudgeMonitorForm)) As String()
        Dim files As String() = ChooseImage(form)
        FZ_FormBase.FZ_FormBase.SetUnitData(1, "lowerX", 10.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(1, "upperX", 0.0)
        Ctl(Of CheckBox)(form, "chkMeasSelectImg").Checked = True
        Ctl(Of CheckBox)(form, "chkMonitorJG").Checked = True
        ' Index 1 of the monitor type list is the NG setting this helper relies on.
        Ctl(Of ComboBox)(form, "cmbMonitorJG_Type").SelectedIndex = 1
        Ctl(Of CheckBox)(form, "chkRepeatMeas").Checked = True
        Using monitor As Timer = Answer(respond)
            Dim button As Control = Ctl(Of Control)(form, "btnMeas")
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            ' The repeat ends when the button text returns to "MenuExecuteMeasure", which happens
            ' once respond presses Adjust.
            Assert.True(PumpUntil(Function() button.Text = "MenuExecuteMeasure"))
        End Using
        Return files
    End Function

    <Fact>
    Public Sub JudgeMonitorMovesAnNGImageAwayWhileReMeasuring()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim moved As String = Path.Combine(FZ_FormBase.FZ_FormBase.GetCoreRAPath(), "fzmain-moved")
            Directory.CreateDirectory(moved)
            ' Any a.bmp left in the target from an earlier run is removed, so the check below sees
            ' only this move.
            File.Delete(Path.Combine(moved, "a.bmp"))
            Dim seen As Integer = 0
            ' The first NG image goes to the other folder; at the next the user stops to adjust.
            Dim files As String() = MonitorNGWhileReMeasuring(form, Sub(d)
                                                                        seen += 1
                                                                        If seen = 1 Then
                                                                            d.MovePath = moved
                                                                            Press(Ctl(Of Control)(d, "btnMoveImage"))
                                                                        Else
                                                                            Press(Ctl(Of Control)(d, "btnAdjust"))
                                                                        End If
                                                                    End Sub)
            ' The first image has left its folder, and its content is unchanged in the target.
            Assert.False(File.Exists(files(0)))
            Assert.Equal("image", File.ReadAllText(Path.Combine(moved, "a.bmp")))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub JudgeMonitorRefusesToMoveAnImageIntoItsOwnFolder()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim refused As New List(Of Form)
            ' Each MessageDialog is answered with its AcceptButton and collected in refused. A
            ' single one means exactly one refusal.
            Using ok As Timer = Answer(Of FZ_CustomControl.MessageDialog)(Sub(m) Press(m.AcceptButton), refused)
                ' Move into the default folder, the image's own; refused, the user stops to adjust.
                Dim files As String() = MonitorNGWhileReMeasuring(form, Sub(d)
                                                                            Press(Ctl(Of Control)(d, "btnMoveImage"))
                                                                            ' The monitor stays open after the refusal, so
                                                                            ' Adjust is pressed to stop the repeat.
                                                                            If d.Visible Then Press(Ctl(Of Control)(d, "btnAdjust"))
                                                                        End Sub)
                Assert.Equal("image", File.ReadAllText(files(0)))
            End Using
            Assert.Single(refused)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub OutputSignalCheckBoxSwitchesTheMeasureOutput()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim signal As CheckBox = Ctl(Of CheckBox)(form, "chkOutSignal")
            ' Two presses turn the output on and off. GetMeasureOut must read 1 or 0 to match the
            ' box each time.
            For Each turn As Integer In {1, 2}
                Press(signal)
                Assert.Equal(If(signal.Checked, 1, 0), FZ_PanDAForm.FZ_PanDAForm.GetMeasureOut())
            Next
            Dim stored As String = ""
            FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "OutPutEnabled", stored)
            Assert.Equal(signal.Checked.ToString(), stored)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ClearMeasurementMenuClearsTheJudgementsAfterOk()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            FZ_FormBase.FZ_FormBase.SetUnitData(1, "lowerX", 10.0)
            FZ_FormBase.FZ_FormBase.SetUnitData(1, "upperX", 0.0)
            Press(Ctl(Of Control)(form, "btnMeas"))
            ' The NG measurement leaves the total judgement at -1. After the clear is confirmed it
            ' reads 0.
            Assert.Equal(-1, FZ_FormBase.FZ_FormBase.GetTotalJudge())
            Using ok As Timer = Confirm("btnOK")
                Press(Member(form, "miMeasClear"))
            End Using
            Assert.Equal(0, FZ_FormBase.FZ_FormBase.GetTotalJudge())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ClearLoggedImagesMenuEmptiesTheImageLog()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Press(Ctl(Of Control)(form, "btnMeas"))
            Assert.True(LogCount() > 0)
            Using ok As Timer = Confirm("btnOK")
                Press(Member(form, "miLoggingImageClear"))
            End Using
            Assert.Equal(0, LogCount())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SaveLastLoggedImageMenuCopiesTheImageTheMeasurementLogged()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            ' Nothing logged yet; logging all (OpenScreen): the measurement logs its image.
            FZ_FormBase.FZ_FormBase.ImageLogging("")
            Press(Ctl(Of Control)(form, "btnMeas"))
            Dim logged As String = FZ_FormBase.FZ_FormBase.GetImageLogFile()
            ' The folder path is turned to forward slashes and the logged file's name is appended.
            ' The expected copy keeps the same name in the USB folder.
            Dim copy As String = FZ_SharedClass.GetFolderPath(FZ_SharedClass.FOLDERNAME.USBDisk).Replace("\", "/") & Path.GetFileName(logged)
            File.Delete(copy)
            Press(Member(form, "miSaveLastLoggingImage"))
            ' The copy must match the logged image byte for byte.
            Assert.Equal(File.ReadAllBytes(logged), File.ReadAllBytes(copy))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub MeasurementLogsItsImageByTheLoggingCondition()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            ' Each call sets the logging condition, clears the count, measures once and returns
            ' how many images were logged.
            Dim logged As Func(Of String, Integer) = Function(condition)
                                                         FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "ImageLogging", condition)
                                                         FZ_FormBase.FZ_FormBase.ClearImageLogCount()
                                                         Press(Ctl(Of Control)(form, "btnMeas"))
                                                         Return LogCount()
                                                     End Function
            ' Condition "0" logs nothing. Condition "1" logs nothing while the measurement is OK,
            ' and one image after the limits below make it NG.
            Assert.Equal(0, logged("0"))
            ' NG only: an OK measurement logs nothing, an NG one its image.
            Assert.Equal(0, logged("1"))
            FZ_FormBase.FZ_FormBase.SetUnitData(1, "lowerX", 10.0)
            FZ_FormBase.FZ_FormBase.SetUnitData(1, "upperX", 0.0)
            Assert.Equal(1, logged("1"))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub EditFlowButtonRunsTheFlowEditor()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Using ok As Timer = Confirm("btnOK")
                ' Any ConfirmForm shown around the start is answered with OK.
                Assert.EndsWith("FZ-Flow.exe", FZOperationTests.StartedChild(Sub() Press(Ctl(Of Control)(form, "btnEditFlow")), "FZ-Flow.exe"))
            End Using
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SceneButtonSwitchesTheScene()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Dim scene As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
        Try
            Using dialog As Timer = Answer(Of SceneSwitchForm)(Sub(f)
                                                                   ' The combo index equals the scene number: the
                                                                   ' assert below expects scene 2 after index 2, or
                                                                   ' scene 1 after index 1.
                                                                   Ctl(Of ComboBox)(f, "cmbScene").SelectedIndex = If(scene = 1, 2, 1)
                                                                   Press(Ctl(Of Control)(f, "btnOK"))
                                                               End Sub)
                Press(Ctl(Of Control)(form, "btnScnChange"))
            End Using
            Assert.Equal(If(scene = 1, 2, 1), FZ_PanDAForm.FZ_PanDAForm.GetSceneNo())
        Finally
            CloseScreen(form)
            ' The original scene is restored even on failure.
            FZ_PanDAForm.FZ_PanDAForm.ChangeScene(scene)
        End Try
    End Sub

    <Fact>
    Public Sub SceneMaintenanceMenuRenamesTheScene()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Dim scene As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
        Try
            Using keys As Timer = Answer(Of FZ_CustomControl.Keyboard)(Sub(k)
                                                                          k.TextString = "Maintained"
                                                                          k.DialogResult = DialogResult.OK
                                                                      End Sub),
                  dialog As Timer = Answer(Of SceneMaintenanceForm)(Sub(f)
                                                                        ' Pressing the text box inside skbScene opens the
                                                                        ' Keyboard. The first timer fills it and sets
                                                                        ' DialogResult OK, which ends its modal loop before
                                                                        ' the maintenance form is closed.
                                                                        Press(Ctl(Of Control)(f, "skbScene").Controls.OfType(Of TextBox)().First())
                                                                        f.Close()
                                                                    End Sub)
                Press(Member(form, "miScnMaint"))
            End Using
            Assert.Equal("Maintained", FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(scene))
            ' The new title appears at the end of the scene label.
            Assert.EndsWith("Maintained", Ctl(Of Control)(form, "lblScene").Text)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SceneMaintenanceClearEmptiesTheFlowList()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim flow As FZ_CustomControl.UnitFlow = CType(Member(form, "lstUnitList"), FZ_CustomControl.UnitFlow)
            Assert.NotNull(flow.GetUnitFlowItem(1))
            Using yes As Timer = Confirm("btnYes"),
                  dialog As Timer = Answer(Of SceneMaintenanceForm)(Sub(f)
                                                                        ' Clear asks for confirmation, and the Confirm timer
                                                                        ' answers Yes.
                                                                        Press(Ctl(Of Control)(f, "btnClear"))
                                                                        f.Close()
                                                                    End Sub)
                Press(Member(form, "miScnMaint"))
            End Using
            ' Only the camera image unit that a cleared scene holds.
            Assert.True(PumpUntil(Function() flow.GetUnitFlowItem(1) Is Nothing))
            ' A cleared scene keeps only unit 0, titled "Camera Image".
            Assert.Equal("Camera Image", flow.GetUnitFlowItem(0).Text)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub UnitSettingsOpenFromTheFlowListTheMenuAndTheImageWindow()
        ' A unit whose setup program stays open until it is ended.
        Dim form As FZ_AdjustmentForm = OpenAdjustment("ScanEdgePosition")
        Try
            Dim flow As FZ_CustomControl.UnitFlow = CType(Member(form, "lstUnitList"), FZ_CustomControl.UnitFlow)
            Dim tree As Control = CType(Member(flow, "tree"), Control)
            ' Unit 1's row as the list shows it now (the list is rebuilt when measuring restarts).
            Dim mouseDown As Action(Of Integer) = Sub(x)
                                                      ' The row is looked up on each call, because
                                                      ' measuring restarts rebuild the list. The press
                                                      ' lands at x, on the vertical middle of unit 1's
                                                      ' row.
                                                      Dim item As Rectangle = CType(flow.GetUnitFlowItem(1), TreeNode).Bounds
                                                      GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tree, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, item.Top + item.Height \ 2, 0)})
                                                  End Sub
            Dim program As String = "ScanEdgePosition_UI.exe"
            ' The ended program counts as failed: its error message is answered.
            Dim errors As Timer = Confirm("btnOK")

            ' A press 5 pixels from the right edge hits the row's setting button. The program is
            ' started with the unit number, " 1".
            Assert.EndsWith(program & " 1", FZOperationTests.StartedChild(Sub() mouseDown(tree.ClientSize.Width - 5), program))
            ' Selecting a unit (its name) shows it in the detail window and the text window.
            FZ_PanDAForm.FZ_PanDAForm.SetTextWindow(0, 1)
            ' Unit 0 is selected first, so the press at x 30 is a real change of selection to unit
            ' 1.
            flow.UnitSelect(0)
            mouseDown(30)
            Assert.Equal(1.0, Window(0)(0))
            Dim textUnit, textVisible As Integer
            FZ_PanDAForm.FZ_PanDAForm.GetTextWindow(textUnit, textVisible)
            Assert.Equal(1, textUnit)
            ' The scene property menu and the image window's title button start the same setup
            ' program for unit 1.
            Assert.EndsWith(program & " 1", FZOperationTests.StartedChild(Sub() Press(Member(form, "miScnProperty")), program))
            Dim wnd As Object = CType(Member(form, "wndImage"), Array).GetValue(1)
            Assert.EndsWith(program & " 1", FZOperationTests.StartedChild(Sub() Press(Member(wnd, "btnTitle")), program))
            errors.Dispose()
        Finally
            CloseScreen(form)
        End Try
    End Sub

    ''' <summary>
    ''' libX11 calls, used only by tryGrab to test whether another client can still take the
    ''' pointer.
    ''' </summary>
    Private Declare Function XOpenDisplay Lib "libX11" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11" (ByVal display As IntPtr) As IntPtr
    Private Declare Function XGrabPointer Lib "libX11" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal ownerEvents As Boolean, ByVal eventMask As Integer,
                                                        ByVal pointerMode As Integer, ByVal keyboardMode As Integer, ByVal confineTo As IntPtr, ByVal cursor As IntPtr, ByVal time As IntPtr) As Integer
    Private Declare Function XCloseDisplay Lib "libX11" (ByVal display As IntPtr) As Integer

    ''' <summary>
    ''' A press on the flow list's item button (Mono grabs the pointer for the pressed
    ''' list) starts the setup program with the pointer free for it, and the list holds no capture after.
    ''' </summary>
    <Fact>
    Public Sub SetupProgramStartedByAPressGetsThePointer()
        Dim form As FZ_AdjustmentForm = OpenAdjustment("ScanEdgePosition")
        Try
            Dim flow As FZ_CustomControl.UnitFlow = CType(Member(form, "lstUnitList"), FZ_CustomControl.UnitFlow)
            Dim tree As Control = CType(Member(flow, "tree"), Control)
            Dim item As Rectangle = CType(flow.GetUnitFlowItem(1), TreeNode).Bounds
            ' WM_LBUTTONDOWN with wParam 1, the left-button flag. lParam packs y into the high
            ' word and x into the low word: y is the middle of unit 1's row, and x lies 5 pixels
            ' from the right edge, on the setting button.
            Dim press As Message = Message.Create(tree.Handle, &H201, New IntPtr(1), New IntPtr((item.Top + item.Height \ 2) << 16 Or (tree.ClientSize.Width - 5)))
            ' Another client tries to take the pointer while the program runs: 0 = it could.
            Dim grab As Integer = -1
            Dim tryGrab As Action = Sub()
                                        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
                                        ' A display is opened and closed on each call, and the
                                        ' grab result is kept in grab for the check below.
                                        grab = XGrabPointer(display, XDefaultRootWindow(display), False, 4, 1, 1, IntPtr.Zero, IntPtr.Zero, IntPtr.Zero)
                                        XCloseDisplay(display)
                                    End Sub
            Using errors As Timer = Confirm("btnOK")
                ' Calling WndProc passes the press through the control's own message handling,
                ' including Mono's pointer grab, which OnMouseDown would skip.
                Assert.NotNull(FZOperationTests.StartedChild(Sub() GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tree, New Object() {press}),
                                                             "ScanEdgePosition_UI.exe", tryGrab))
            End Using
            Assert.Equal(0, grab)
            ' After the program has started, the list must hold no mouse capture.
            Assert.False(tree.Capture)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    Private Shared Function Opened(ByVal form As Form, ByVal panel As Integer) As Boolean
        ' m_pnlOpened holds one flag per panel, indexed by panel number.
        Return CType(Member(form, "m_pnlOpened"), Boolean())(panel)
    End Function

    <Fact>
    Public Sub PanelButtonsToggleTheColumnAndEachPanel()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim image As Control = Ctl(Of Control)(form, "pnlImageWindow")
            Dim width As Integer = image.Width
            Press(Ctl(Of Control)(form, "btnPanelCtrl"))
            ' Hiding the panel column widens the image area, and the View menu item restores the
            ' width.
            Assert.NotEqual(width, image.Width)
            Press(Member(form, "miViewPanelDisp"))
            Assert.Equal(width, image.Width)
            ' Panels 0, 2 and 4 toggle on a click; each press must flip its flag.
            For Each p As KeyValuePair(Of String, Integer) In {New KeyValuePair(Of String, Integer)("btnPanel0", 0), New KeyValuePair(Of String, Integer)("btnPanel2", 2), New KeyValuePair(Of String, Integer)("btnPanel4", 4)}
                Dim before As Boolean = Opened(form, p.Value)
                Press(Ctl(Of Control)(form, p.Key))
                Assert.NotEqual(before, Opened(form, p.Value))
            Next
            ' Detail: a click on its title toggles it.
            Dim detail As Control = Ctl(Of Control)(form, "btnPanel3")
            Dim wasOpen As Boolean = Opened(form, 3)
            ' The Detail title reacts to a mouse-down followed by a mouse-up, not to OnClick.
            For Each name As String In {"OnMouseDown", "OnMouseUp"}
                GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(detail, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            Next
            Assert.NotEqual(wasOpen, Opened(form, 3))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ImageLayoutMenuShowsOneTwoFourImagesOrThumbnails()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            ' The visible flags of windows 0 to 4 are joined as digits. A Double 1 prints as "1",
            ' so "01100" means only windows 1 and 2 are shown.
            Dim visible As Func(Of String) = Function() String.Join("", Enumerable.Range(0, 5).Select(Function(n) Window(n)(4).ToString()))
            Press(Member(form, "miView2Images"))
            Assert.Equal("01100", visible())
            Press(Member(form, "miView4Images"))
            Assert.Equal("01111", visible())
            Press(Member(form, "miViewThumbnail"))
            Assert.Equal("11111", visible())
            ' Index 0 of the display count combo goes back to a single image, window 1.
            Ctl(Of ComboBox)(form, "cmbDispNum").SelectedIndex = 0
            Assert.Equal("01000", visible())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ImageModeMenuSetsTheActiveWindowsMode()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            ' Touching window 1 makes it the active window, which the mode menu items act on.
            ClickImage(form, 1)
            Press(Member(form, "miViewFreeze"))
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.Freeze), Window(1)(2))
            Press(Member(form, "miViewLastNG"))
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.LastNG), Window(1)(2))
            Press(Member(form, "miViewThrough"))
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.Through), Window(1)(2))
            ' Window 0 follows the active window's mode.
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.Through), Window(0)(2))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ActiveWindowTakesPositionViewOrASubImage()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Press(Member(form, "miView4Images"))
            ClickImage(form, 3)
            Assert.Equal(3, CInt(Member(form, "ActiveImageNo")))
            Dim before As Double = Window(3)(1)
            Press(Member(form, "miViewPosDisp"))
            ' Position view changes window 3's sub-image, and window 0 mirrors it.
            Assert.NotEqual(before, Window(3)(1))
            Assert.Equal(Window(3)(1), Window(0)(1))
            Dim subImage As ComboBox = Ctl(Of ComboBox)(form, "cmbSubImage")
            ' The combo is focused first, as the user would, and then set to sub-image 2.
            subImage.Focus()
            subImage.SelectedIndex = 2
            Pump(50)
            Assert.Equal(2.0, Window(3)(1))
            Assert.Equal(2.0, Window(0)(1))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ZoomMenuLetsATouchMagnifyTheWindow()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            ' A magnification below 1 is treated as 1. The zoomed touch must then exactly double
            ' it, so 1.0 becomes 2.0.
            Dim before As Double = Math.Max(Window(1)(3), 1.0)
            ClickImage(form, 1, New Point(10, 10))
            ' Before the zoom menu is chosen, a touch does not change the magnification.
            Assert.Equal(before, Math.Max(Window(1)(3), 1.0))
            Press(Member(form, "miViewImgZoom"))
            ClickImage(form, 1, New Point(10, 10))
            Assert.Equal(before * 2, Window(1)(3))
            Assert.Equal(before * 2, Window(0)(3))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SaveButtonAsksThenSavesThePanelLayout()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Press(Ctl(Of Control)(form, "btnPanel2"))
            Dim seen As New List(Of Form)
            Using yes As Timer = Confirm("btnYes", seen)
                Press(Ctl(Of Control)(form, "btnSave"))
                ' The save runs behind a SaveProgressForm, and the wait lasts until none is open.
                PumpUntil(Function() Not Application.OpenForms.OfType(Of SaveProgressForm)().Any())
            End Using
            Assert.Equal(1, seen.Count)
            ' The held system data is cleared before loading, so the new Main_SystemData reads
            ' what was saved.
            SystemDataManager.Instance.Clear()
            Dim data As New Main_SystemData
            data.Load()
            ' Panel 2's open flag is stored as PanelOpened_Flow.
            Assert.Equal(Opened(form, 2), data.PanelOpened_Flow)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub DataMenuSavesSystemDataToAFileAndLoadsItBack()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Dim saved As String = Nothing
        Try
            FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "FZMainTestValue", "saved")
            Using dialog As Timer = Answer(Of FileSaveForm)(Sub(f)
                                                                Ctl(Of TextBox)(f, "txtFileName").Text = "fzmain-test"
                                                                ' The saved path is the chosen folder with a
                                                                ' trailing backslash, followed by the file name and
                                                                ' ".ini".
                                                                saved = FZ_SharedClass.SetTerminateBackslash(Ctl(Of FZ_CustomControl.FolderBrowser)(f, "fbrSaveFolder").FolderName) & "fzmain-test.ini"
                                                                Press(Ctl(Of Control)(f, "btnOK"))
                                                            End Sub)
                Press(Member(form, "miDataSave"))
            End Using
            ' The backslashes are turned to slashes before checking that the file exists.
            Assert.True(File.Exists(saved.Replace("\", "/")))

            ' The value is changed after saving, so only the load can bring "saved" back.
            FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "FZMainTestValue", "changed")
            Using dialog As Timer = Answer(Of FileLoadForm)(Sub(f)
                                                                Ctl(Of FZ_CustomControl.FileDialog)(f, "fdlFilePath").FileName = saved
                                                                Press(Ctl(Of Control)(f, "btnOK"))
                                                            End Sub)
                Press(Member(form, "miDataLoad"))
            End Using
            Dim value As String = ""
            FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "FZMainTestValue", value)
            Assert.Equal("saved", value)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub CaptureMenuSavesTheScreenInTheCaptureFolder()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Try
            Dim folder As String = Path.Combine(FZ_FormBase.FZ_FormBase.GetCoreRAPath(), "fzmain-capture")
            Directory.CreateDirectory(folder)
            Dim capture As New Captuer_SystemData
            capture.Load()
            ' The capture folder is pointed at a folder under the core's path, so new bitmaps can
            ' be counted there.
            capture.captureDirectory = folder
            capture.Save()
            Dim before As Integer = Directory.GetFiles(folder, "*.bmp").Length
            Dim seen As New List(Of Form)
            Using errors As Timer = Confirm("btnOK", seen)
                Press(Member(form, "miSysCaptExe"))
                Pump(200)
            End Using
            ' No error message may appear, and exactly one bitmap is added.
            Assert.Empty(seen)
            Assert.Equal(before + 1, Directory.GetFiles(folder, "*.bmp").Length)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ManualMenuOpensTheHelpNamedInTheTextData()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Dim reply As String = Path.Combine(FZ_FormBase.FZ_FormBase.GetCoreRAPath(), "fzstub-reply.txt")
        Try
            File.Delete(reply)
            Press(Member(form, "miHelpManual"))
            ' The manual menu sends ShowHelp with the text-data key HelpIndex.
            Assert.Contains("ShowHelp HelpIndex", File.ReadAllText(reply))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SerialCommandsSwitchTheScreenAndSetTheImageMode()
        Dim form As FZ_AdjustmentForm = OpenAdjustment()
        Dim folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()
        Try
            ' DISPCOND 2 replies 0 and sets window 1 to LastNG. DISPCOND without a mode then
            ' reports the current mode, 2, through SendString.
            Assert.Contains("DISPCOND 2 -> 0", Serial("SERIAL DISPCOND 2"))
            Assert.Equal(CDbl(FZ_SharedClass.IMG_MODE.LastNG), Window(1)(2))
            Assert.Contains("SendString SerialNormal 2", Serial("SERIAL DISPCOND"))
            ' A mode that is no number is refused like an unknown one.
            Assert.Contains("DISPCOND x -> -2", Serial("SERIAL DISPCOND x"))
            ' The local name file hides System.IO.File in this method, because VB names ignore
            ' case, so the existence check below spells IO.File.
            Dim file As String = Path.Combine(folder, "fzmain-adj.ini")
            Assert.Contains("SYSSAVE " & file & " -> 0", Serial("SERIAL SYSSAVE " & file))
            Assert.Contains("SYSLOAD " & file & " -> 0", Serial("SERIAL SYSLOAD " & file))
            Dim backup As String = Path.Combine(folder, "fzmain-adj.bkd")
            Assert.Contains("BKDSAVE " & backup & " -> 0", Serial("SERIAL BKDSAVE " & backup))
            ' BKDSAVE must leave the backup file on disk before BKDLOAD reads it.
            Assert.True(IO.File.Exists(backup))
            Assert.Contains("BKDLOAD " & backup & " -> 0", Serial("SERIAL BKDLOAD " & backup))
            Assert.Contains("DATASAVE -> 0", Serial("SERIAL DATASAVE"))
            Assert.Contains("SCRSWITCH -> 0", Serial("SERIAL SCRSWITCH"))
            ' SCRSWITCH sets the screen's exit code to -1, the same code the operation button
            ' gives.
            Assert.Equal(-1, CInt(Member(form, "ExitCode")))
        Finally
            CloseScreen(form)
        End Try
    End Sub

End Class
