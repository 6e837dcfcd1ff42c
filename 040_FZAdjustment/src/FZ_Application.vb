Imports System.Windows.Forms
Imports System.Math

Public Class FZ_Application

    Public Shared Function Main(ByVal CmdArgs() As String) As Integer
        ' ExitCode is read before Using disposes the form.
        ' The first argument names the screen: 0 the adjustment screen, k >= 1 operation screen k-1.
        Dim Screens() As Type = {GetType(FZ_AdjustmentForm), GetType(FZ_Operation.FZ_OperationForm), GetType(FZ_Operation.FZ_SimpleOperationForm)}
        Using mainForm As FZ_Main.FZ_MainForm = Activator.CreateInstance(Screens(CInt(CmdArgs(0))))
            Application.Run(mainForm)
            Return mainForm.ExitCode
        End Using
    End Function

End Class
