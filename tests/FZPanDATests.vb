Imports System.IO
Imports System.Reflection

''' <summary>
''' The launcher FZ-PanDA.exe (012): which screen it starts FZ-Main on, and the switch on a non-zero
''' exit. Its Main runs here; FZ-Main.exe, the program it starts, is for the test a small program that
''' notes its arguments and exits with the codes the test gives it (the real one is put back after).
''' </summary>
Public Class FZPanDATests

    Private Shared ReadOnly binDir As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()

    ''' <summary>
    ''' Runs the launcher's Main against a program that logs each call's arguments as a line in
    ''' fake-main.log. On its nth run, that program returns the nth entry of fake-main.codes, so
    ''' {-1, 0} makes the first run return -1 and the second return 0. The returned lines are the
    ''' arguments of each start, in order.
    ''' </summary>
    Private Shared Function RunLauncher(ByVal exitCodes As Integer(), Optional ByVal answerLanguage As Boolean = False) As String()
        Dim fake As String = binDir & "FZ-Main.exe"
        Dim log As String = binDir & "fake-main.log"
        File.WriteAllLines(binDir & "fake-main.codes", exitCodes.Select(Function(c) c.ToString()).ToArray())
        File.Delete(log)
        ' The real FZ-Main.exe is moved aside before compiling over its path; the Finally block
        ' deletes the compiled program and moves the real one back.
        File.Move(fake, fake & ".real")
        Try
            TestProgram.Compile(fake, "class P { static int Main(string[] a) { string d = System.AppDomain.CurrentDomain.BaseDirectory;" &
                " System.IO.File.AppendAllText(d + ""fake-main.log"", string.Join("" "", a) + ""\n"");" &
                " int n = System.IO.File.ReadAllLines(d + ""fake-main.log"").Length;" &
                " return int.Parse(System.IO.File.ReadAllLines(d + ""fake-main.codes"")[n - 1]); } }")
            Dim main As MethodInfo = Assembly.Load("FZ-PanDA").GetType("FZ_PanDA.FZ_PanDA").GetMethod("Main")
            If answerLanguage Then
                ' The launcher shows a dialog on this path; AnswerDialog runs Main and clicks that
                ' dialog's btnOK.
                SetupUITest.AnswerDialog(Sub() main.Invoke(Nothing, Nothing),
                                         Sub(dlg) SetupUITest.Click(SetupUITest.OwnButton(dlg, "btnOK")))
            Else
                main.Invoke(Nothing, Nothing)
            End If
            ' The log is read here, before Finally deletes it.
            Return File.ReadAllLines(log)
        Finally
            File.Delete(fake)
            File.Move(fake & ".real", fake)
            File.Delete(log)
            File.Delete(binDir & "fake-main.codes")
        End Try
    End Function

    ''' <summary>
    ''' Saves the startup screen fields and StartupLanguageSet that the launcher's Main reads,
    ''' clearing SystemDataManager.Instance before loading.
    ''' </summary>
    Private Shared Sub SetStart(ByVal configScreen As String, ByVal operationScreen As Integer, ByVal languageSet As Integer)
        FZ_PanDASupport.SystemDataManager.Instance.Clear()
        Dim startup As New FZ_PanDASupport.Startup_SystemData
        startup.Load()
        startup.ConfigScreenSetting = configScreen
        startup.OperationScreen = operationScreen
        startup.Save()
        Dim language As New FZ_PanDASupport.Language_SystemData
        language.Load()
        language.StartupLanguageSet = languageSet
        language.Save()
    End Sub

    <Fact>
    Public Sub AdjustmentStartSwitchesToTheOperationScreenOnNonZeroExit()
        SetStart("0", 0, 1)
        ' Screen setting "0" starts with argument 0; the exit code -1 is non-zero, so a second
        ' start with argument 1 follows, and its exit code 0 ends the loop.
        Assert.Equal(New String() {"0 CoreRA=0", "1 CoreRA=0"}, RunLauncher(New Integer() {-1, 0}))
    End Sub

    <Fact>
    Public Sub OperationStartOpensTheChosenOperationScreenAndSwitchesBack()
        SetStart("1", 1, 1)
        ' Screen setting "1" with operation screen 1 starts on 2; -1 switches to 0, 1 switches
        ' back to 2, and 0 stops.
        Assert.Equal(New String() {"2 CoreRA=0", "0 CoreRA=0", "2 CoreRA=0"}, RunLauncher(New Integer() {-1, 1, 0}))
    End Sub

    <Fact>
    Public Sub FirstStartAsksTheLanguageAndMarksItSet()
        SetStart("0", 0, 0)
        ' StartupLanguageSet 0 makes Main ask for the language before its single start.
        Assert.Equal(New String() {"0 CoreRA=0"}, RunLauncher(New Integer() {0}, True))
        Dim language As New FZ_PanDASupport.Language_SystemData
        FZ_PanDASupport.SystemDataManager.Instance.Clear()
        language.Load()
        Assert.Equal(1, language.StartupLanguageSet)
    End Sub

End Class
