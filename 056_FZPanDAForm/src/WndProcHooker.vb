Imports System.Collections.Generic

Namespace Global.WndProcHooker

    ''' <summary>
    ''' Hooks window messages of a control, so that the controller's events (measure, scene change,
    ''' serial and parallel commands) reach their components. Written for Windows Forms under Mono:
    ''' a NativeWindow subclasses the control's handle, assigned when the handle is created.
    ''' </summary>
    Public Class WndProcHooker

        Public Delegate Function WndProcCallback(ByVal hWnd As IntPtr, ByVal msg As UInt32, ByVal wParam As UInt32, ByVal lParam As Int32, ByRef handled As Boolean) As Int32

        Private Shared ReadOnly windows As New Dictionary(Of Control, HookedWindow)

        ''' <summary>
        ''' One callback per window and message: hooking the same message again replaces the callback.
        ''' </summary>
        Public Shared Sub HookWndProc(ByVal ctl As Control, ByVal callback As WndProcCallback, ByVal msg As UInteger)
            If ctl Is Nothing Then Return
            Dim window As HookedWindow = Nothing
            If Not windows.TryGetValue(ctl, window) Then
                window = New HookedWindow(ctl)
                windows(ctl) = window
            End If
            window.callbacks(msg) = callback
        End Sub

        Private Class HookedWindow
            Inherits NativeWindow

            Public ReadOnly callbacks As New Dictionary(Of UInteger, WndProcCallback)

            Public Sub New(ByVal ctl As Control)
                AddHandler ctl.HandleCreated, Sub(sender As Object, e As EventArgs) AssignHandle(ctl.Handle)
                AddHandler ctl.HandleDestroyed, Sub(sender As Object, e As EventArgs) ReleaseHandle()
                If ctl.IsHandleCreated Then AssignHandle(ctl.Handle)
            End Sub

            Protected Overrides Sub WndProc(ByRef m As Message)
                Dim callback As WndProcCallback = Nothing
                If callbacks.TryGetValue(CUInt(m.Msg), callback) Then
                    Dim handled As Boolean = False
                    Dim result As Int32 = callback(m.HWnd, CUInt(m.Msg), CUInt(m.WParam.ToInt64() And &HFFFFFFFFL), BitConverter.ToInt32(BitConverter.GetBytes(m.LParam.ToInt64()), 0), handled)
                    If handled Then
                        m.Result = New IntPtr(result)
                        Return
                    End If
                End If
                MyBase.WndProc(m)
            End Sub
        End Class

    End Class

End Namespace
