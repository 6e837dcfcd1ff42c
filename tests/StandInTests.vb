Imports System.IO

''' <summary>
''' The stand-in for the controller's core (stubs/), reached through 051's, 028's and 056's own
''' wrappers under Mono.
''' </summary>
Public Class StandInTests

    ''' <summary>
    ''' 056's event components keep one form per kind for the whole process, so the tests here hang
    ''' their components on one form of their own and register it as the form's Load would, through
    ''' each component's OnFormLoad (Load itself would also touch forms other tests closed).
    ''' </summary>
    Private Shared host As FZ_PanDAForm.FZ_PanDAForm

    Private Shared Function HostForm() As FZ_PanDAForm.FZ_PanDAForm
        If host Is Nothing OrElse host.IsDisposed Then host = New FZ_PanDAForm.FZ_PanDAForm
        Return host
    End Function

    ''' <summary>
    ''' Runs the message loop of this thread until done() holds or 10 seconds pass.
    ''' </summary>
    Private Shared Function PumpUntil(ByVal done As Func(Of Boolean)) As Boolean
        Dim limit As DateTime = DateTime.Now.AddSeconds(10)
        While Not done() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return done()
    End Function

    ''' <summary>
    ''' A setup program started for unit 0: Cancel puts the unit back as it was, OK keeps the edit.
    ''' </summary>
    <Fact>
    Public Sub SetupProgramCancelPutsTheUnitBackAndOkKeepsIt()
        ' Execute hands a program its arguments this way; here this process stands in for a
        ' setup program started as "<ident>_UI.exe 0".
        Environment.SetEnvironmentVariable("FZSTUB_ARGS", "0")
        Environment.SetEnvironmentVariable("FZSTUB_PID", Process.GetCurrentProcess().Id.ToString())
        FZ_FormBase.FZ_FormBase.SetUnitData(0, "upperX", 100.0)

        For Each result As DialogResult In {DialogResult.Cancel, DialogResult.OK}
            Assert.Equal(ProcItemForm.Initialize.operateNormal, ProcItemForm.Initialize.BeginSetupUnit())
            Using form As New ProcItemForm.ProcItemForm
                form("upperX") = 50.0
                form.DialogResult = result
            End Using
            Assert.Equal(0, ProcItemForm.Initialize.EndSetupUnit())
            Dim upperX As Double
            FZ_FormBase.FZ_FormBase.GetUnitData(0, "upperX", upperX)
            Assert.Equal(If(result = DialogResult.OK, 50.0, 100.0), upperX)
        Next
    End Sub

    <Fact>
    Public Sub UnitDataWrittenByAProgramStartedWithExecuteIsReadByItsStarter()
        Dim folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()
        Dim child As String = Path.Combine(folder, "fzstub-child.exe")
        TestProgram.Compile(child, "class P { static void Main(string[] a) {" &
                            " FZ_FormBase.FZ_FormBase.SetUnitData(int.Parse(a[0]), ""fromChild"", 42.0); } }",
                            Path.Combine(folder, "FZ_FormBase.dll"), "System.Windows.Forms.dll", "System.dll")
        Try
            FZ_FormBase.FZ_FormBase.SetUnitData(0, "fromChild", 0.0)
            Assert.Equal(0, FZ_FormBase.FZ_FormBase.Execute(child, "0"))
            Dim value As Double
            FZ_FormBase.FZ_FormBase.GetUnitData(0, "fromChild", value)
            Assert.Equal(42.0, value)
        Finally
            File.Delete(child)
        End Try
    End Sub

    ''' <summary>
    ''' A scene change raises MeasureInit on the form that holds the component; Mono's own message
    ''' of the same number (the pointer entering the form) does not.
    ''' </summary>
    <Fact>
    Public Sub SceneChangeRaisesMeasureInitAndThePointerDoesNot()
        Dim inits As Integer = 0
        Dim init As New FZ_PanDAForm.MeasureInit
        AddHandler init.MeasureInit, Sub() inits += 1
        init.userForm = HostForm()
        FZ_PanDAForm.MeasureInit.OnFormLoad()

        Dim xplat As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI")
        Dim msgType As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Msg")
        xplat.GetMethod("SendMessage", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public, Nothing,
                        New Type() {GetType(IntPtr), msgType, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(
                            Nothing, New Object() {HostForm().Handle, [Enum].ToObject(msgType, 1025), IntPtr.Zero, IntPtr.Zero})
        Application.DoEvents()
        Assert.Equal(0, inits)

        Assert.Equal(0, FZ_PanDAForm.FZ_PanDAForm.ChangeScene(FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()))
        Assert.True(PumpUntil(Function() inits = 1))
    End Sub

    ''' <summary>
    ''' A measurement judges the units by their data and raises MeasureDisp on the form that
    ''' holds the component; an empty judgement range makes the unit and the scene NG.
    ''' </summary>
    <Fact>
    Public Sub MeasureJudgesTheUnitsAndRaisesMeasureDisp()
        Dim displayed As Integer = 0
        Dim disp As New FZ_PanDAForm.MeasureDisp
        AddHandler disp.MeasureDisp, Sub() displayed += 1
        disp.userForm = HostForm()
        FZ_PanDAForm.MeasureDisp.OnFormLoad()

        FZ_FormBase.FZ_FormBase.SetUnitData(0, "lowerX", 10.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(0, "upperX", 0.0)
        Assert.Equal(0, FZ_PanDAForm.FZ_PanDAForm.Measure())
        Assert.True(PumpUntil(Function() displayed = 1))
        Assert.Equal(-1, FZ_FormBase.FZ_FormBase.GetUnitJudge(0))
        Assert.Equal(-1, FZ_FormBase.FZ_FormBase.GetTotalJudge())

        FZ_FormBase.FZ_FormBase.SetUnitData(0, "upperX", 20.0)
        Assert.Equal(0, FZ_PanDAForm.FZ_PanDAForm.Measure())
        Assert.True(PumpUntil(Function() displayed = 2))
        Assert.Equal(1, FZ_FormBase.FZ_FormBase.GetUnitJudge(0))
    End Sub

    Private Shared serialArguments As String()

    Private Shared Sub OnDataSave(ByVal ioIdent As String, ByVal argumentCount As Int32, ByVal argumentVisual() As String, ByRef result As Int32)
        serialArguments = argumentVisual
        result = 7
    End Sub

    ''' <summary>
    ''' A serial command line written to the stand-in's input file reaches the SerialCommand
    ''' component of that command, and the handler's result reaches the reply file.
    ''' </summary>
    <Fact>
    Public Sub SerialCommandLineReachesTheSerialCommandComponent()
        Dim folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()
        Dim replyFile As String = Path.Combine(folder, "fzstub-reply.txt")
        File.Delete(replyFile)
        serialArguments = Nothing
        Dim serial As New FZ_PanDAForm.SerialCommand
        serial.command = "DATASAVE"
        AddHandler serial.SerialCommand, AddressOf OnDataSave
        serial.userForm = HostForm()
        FZ_PanDAForm.SerialCommand.OnFormLoad()

        File.WriteAllText(Path.Combine(folder, "fzstub-input.txt"), "SERIAL DATASAVE 3 abc" & vbLf)
        Assert.True(PumpUntil(Function() File.Exists(replyFile) AndAlso File.ReadAllText(replyFile).Contains("->")))
        Assert.Equal(New String() {"3", "abc", Nothing}, serialArguments)
        Assert.Contains("SERIAL DATASAVE 3 abc -> 7", File.ReadAllText(replyFile))
    End Sub

End Class
