Imports System.IO
Imports System.Reflection
Imports FZ_Sub
Imports FZ_PanDASupport
Imports FZ_Tests.MainScreen

''' <summary>
''' FZ-Sub.exe's bar (036 FZ_AppMgrForm) driven through its buttons and through an error
''' the stand-in reports, read back through the stand-in (system data, ports, capture folder, and
''' the device calls it notes in fzstub-reply.txt).
''' </summary>
Public Class FZSubTests

    Private Shared ReadOnly Folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()
    Private Shared ReadOnly ReplyFile As String = Path.Combine(Folder, "fzstub-reply.txt")

    ''' <summary>
    ''' 056's event components keep one form per kind (their shared userForm) for the whole
    ''' process, and every FZ_PanDAForm's load reads its Handle: once that form is closed, each
    ''' later load throws ObjectDisposedException, so a later dialog is disposed in its load and
    ''' its modal loop ends at once. Closed forms are forgotten before a screen opens and after
    ''' one closes.
    ''' </summary>
    Friend Shared Sub ForgetClosedForms()
        For Each kind As Type In GetType(FZ_PanDAForm.ErrorProc).Assembly.GetTypes()
            Dim field As FieldInfo = kind.GetField("_userForm", BindingFlags.Static Or BindingFlags.NonPublic)
            Dim form As Form = If(field Is Nothing, Nothing, TryCast(field.GetValue(Nothing), Form))
            If form IsNot Nothing AndAlso form.IsDisposed Then field.SetValue(Nothing, Nothing)
        Next
    End Sub

    Friend Shared Sub CloseAndForget(ByVal form As Form)
        CloseScreen(form)
        ForgetClosedForms()
    End Sub

    Private Shared Function OpenBar() As FZ_AppMgrForm
        ForgetClosedForms()
        Dim form As New FZ_AppMgrForm()
        form.Show()
        Pump(100)
        Return form
    End Function

    ''' <summary>
    ''' The device calls noted by the stand-in since the reply file was last deleted.
    ''' </summary>
    Private Shared Function Noted() As String()
        If Not File.Exists(ReplyFile) Then Return New String() {}
        Return File.ReadAllLines(ReplyFile)
    End Function

    Private Shared Sub SetBarState(ByVal state As Integer)
        Dim startup As New Startup_SystemData
        startup.Load()
        startup.MeasureManagerState = state
        startup.Save()
    End Sub

    <Fact>
    Public Sub BarStartsAsTheStartupDataSaysAndItsButtonCollapsesAndExpandsIt()
        SetBarState(0)
        Dim form As FZ_AppMgrForm = OpenBar()
        Try
            Dim sizeButton As Control = Ctl(Of Control)(form, "btnPnlSizeChange")
            Assert.Equal(New Rectangle(1004, 728, 20, 40), form.Bounds)
            Assert.False(Ctl(Of Control)(form, "btnCapture").Visible)
            Press(sizeButton)
            Assert.Equal(New Rectangle(730, 728, 294, 40), form.Bounds)
            Assert.True(Ctl(Of Control)(form, "btnCapture").Visible)
            Assert.Equal(">", sizeButton.Text)
            Press(sizeButton)
            Assert.Equal(20, form.Width)
        Finally
            CloseAndForget(form)
            SetBarState(1)
        End Try
    End Sub

    <Fact>
    Public Sub CaptureSavesTheScreenInTheCaptureFolderAndSaysWhenItCannot()
        Dim capture As New Captuer_SystemData
        capture.Load()
        Dim before As String = capture.captureDirectory
        Dim dir As String = Path.Combine(Path.GetTempPath(), "fzsub-capture-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        capture.captureDirectory = dir
        capture.Save()
        Dim form As FZ_AppMgrForm = OpenBar()
        Try
            Press(Ctl(Of Control)(form, "btnCapture"))
            Dim files As String() = Directory.GetFiles(dir)
            Assert.Single(files)
            Assert.Matches("^\d{4}-\d\d-\d\d_\d\d-\d\d-\d\d-\d{3}\.bmp$", Path.GetFileName(files(0)))
            Assert.Equal(CByte(AscW("B"c)), File.ReadAllBytes(files(0))(0))

            ' With the folder gone (the USB disk pulled) the error dialog says so.
            Directory.Delete(dir, True)
            AnswerDialog(Sub() Press(Ctl(Of Control)(form, "btnCapture")),
                         Sub(dlg)
                             Assert.IsType(Of SubConfirmForm)(dlg)
                             Press(Ctl(Of Control)(dlg, "btnOK"))
                         End Sub)
            Assert.False(Directory.Exists(dir))
        Finally
            CloseAndForget(form)
            capture.captureDirectory = before
            capture.Save()
        End Try
    End Sub

    <Fact>
    Public Sub LcdOffDarkensTheScreenUntilTheBarIsTouched()
        Dim form As FZ_AppMgrForm = OpenBar()
        Try
            File.Delete(ReplyFile)
            Dim whileDark As String() = Nothing
            Using confirm As Timer = Answer(Of PowerOffLDCForm)(Sub(f) Press(Ctl(Of Control)(f, "btnOK")))
                Using touch As Timer = Answer(Of BackLightForm)(Sub(f)
                                                                    whileDark = Noted()
                                                                    Assert.True(Application.OpenForms.OfType(Of BackLightSubForm)().Single().Visible)
                                                                    Press(f)
                                                                End Sub)
                    Press(Ctl(Of Control)(form, "btnLcdOff"))
                End Using
            End Using
            Assert.Equal({"SetLcdBacklight 0"}, whileDark)
            Assert.Equal({"SetLcdBacklight 0", "SetLcdBacklight 1"}, Noted())
            Assert.Empty(Application.OpenForms.OfType(Of BackLightSubForm)())
        Finally
            CloseAndForget(form)
        End Try
    End Sub

    <Fact>
    Public Sub LineButtonSwitchesTheMonitoredLineWhenThereAreTwo()
        Environment.SetEnvironmentVariable("FZSTUB_LINES", "2")
        Dim form As FZ_AppMgrForm = OpenBar()
        Try
            Dim line As Control = Ctl(Of Control)(form, "btnLine")
            Assert.True(line.Visible)
            File.Delete(ReplyFile)
            Press(line)
            Press(line)
            Assert.Equal({"SetCurrentCoreRA 0", "SetCurrentCoreRA 1"}, Noted())
        Finally
            CloseAndForget(form)
            Environment.SetEnvironmentVariable("FZSTUB_LINES", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' An illumination controller error from the core: measuring stops and the error output (port
    ''' 103) is on while the message shows; then the illumination is switched off and measuring
    ''' restarts.
    ''' </summary>
    <Fact>
    Public Sub CoreErrorIsShownWithTheErrorOutputThenIlluminationOffAndMeasuringRestarts()
        Dim form As FZ_AppMgrForm = OpenBar()
        Try
            FZ_FormBase.FZ_FormBase.PutPort("ParallelIo", 103, 0)
            FZ_PanDAForm.FZ_PanDAForm.MeasureStart()
            File.Delete(ReplyFile)
            Dim whileShown As Integer() = Nothing
            Using ok As Timer = Answer(Of SubConfirmForm)(Sub(f)
                                                              whileShown = {FZ_FormBase.FZ_FormBase.GetPort("ParallelIo", 103), Measuring()}
                                                              Press(Ctl(Of Control)(f, "btnOK"))
                                                          End Sub)
                File.WriteAllText(Path.Combine(Folder, "fzstub-error.txt"), CInt(FZ_PanDAForm.ErrorProc.ErrorKind.IllumConError) & vbLf)
                Assert.True(PumpUntil(Function() Noted().Any(Function(l) l.StartsWith("ERROR 32 -> "))))
            End Using
            Assert.Equal({1, 0}, whileShown)
            Assert.Equal(0, FZ_FormBase.FZ_FormBase.GetPort("ParallelIo", 103))
            Assert.Equal(1, Measuring())
        Finally
            CloseAndForget(form)
        End Try
    End Sub

    ''' <summary>
    ''' The core reports an error to every running program with an error window, not only
    ''' to the first that reads it: with a second FZ-Sub.exe running, one error line is answered twice.
    ''' </summary>
    <Fact>
    Public Sub CoreErrorReachesEveryRunningProgram()
        Dim form As FZ_AppMgrForm = OpenBar()
        Dim other As Process = Process.Start("mono", Path.Combine(Folder, "FZ-Sub.exe"))
        Try
            Dim twice As Boolean = False
            For attempt As Integer = 1 To 30
                File.Delete(ReplyFile)
                ' A start error: both bars answer it without a dialog.
                File.WriteAllText(Path.Combine(Folder, "fzstub-error.txt"), CInt(FZ_PanDAForm.ErrorProc.ErrorKind.CoreRAStartError) & vbLf)
                twice = PumpUntil(Function() Noted().Count(Function(l) l.StartsWith("ERROR 2 -> ")) = 2, 2)
                If twice Then Exit For
            Next
            Assert.True(twice)
        Finally
            other.Kill()
            CloseAndForget(form)
        End Try
    End Sub

    ''' <summary>
    ''' Whether the stand-in measures (MeasureStart/MeasureStop), from its state file.
    ''' </summary>
    Private Shared Function Measuring() As Integer
        Dim status As String = File.ReadAllLines(Path.Combine(Folder, "fzstub-state.txt")).First(Function(l) l.StartsWith("status "))
        Return CInt(status.Split(" "c)(6))
    End Function

End Class
