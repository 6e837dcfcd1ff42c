Imports System.Windows.Forms
Imports System.Math

Public Class FZ_Application

    Public Shared Function Main(ByVal CmdArgs() As String) As Integer
        ' ExitCode is read before Using disposes the form.
        Using mainForm As New FZ_AdjustmentForm()
            Application.Run(mainForm)
            Return mainForm.ExitCode
        End Using
    End Function

End Class
