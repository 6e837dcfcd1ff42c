Imports System.Collections.Generic

Namespace Global.WndProcHooker

    ''' <summary>
    ''' Hooks window messages of a control, so that the controller's events (measure, scene change,
    ''' serial and parallel commands) reach their components. Written for Windows Forms under Mono:
    ''' the control's window target is wrapped, so a hooked message reaches its callback before the
    ''' control and the callback's result is the message's result (under Mono, a second NativeWindow
    ''' on the same handle only runs after the control, and its result is dropped).
    ''' </summary>
    Public Class WndProcHooker

        Public Delegate Function WndProcCallback(ByVal hWnd As IntPtr, ByVal msg As UInt32, ByVal wParam As UInt32, ByVal lParam As Int32, ByRef handled As Boolean) As Int32

        Private Shared ReadOnly windows As New Dictionary(Of Control, HookedWindow)

        ''' <summary>
        ''' Mono's Windows Forms uses WM_USER+n for its own messages (1025 is its mouse enter, 1027 the
        ''' message Control.Invoke runs on), so the core's WM_USER+n events travel as WM_APP+n here
        ''' (the stand-in posts them so); a callback still gets the WM_USER+n it was hooked for.
        ''' </summary>
        Private Const WM_USER As UInteger = &H400UI
        Private Const WM_APP As UInteger = &H8000UI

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
            window.callbacks(If(msg >= WM_USER AndAlso msg < WM_APP, msg - WM_USER + WM_APP, msg)) = callback
        End Sub

        Private Class HookedWindow
            Implements IWindowTarget

            Public ReadOnly callbacks As New Dictionary(Of UInteger, WndProcCallback)
            Private ReadOnly target As IWindowTarget

            Public Sub New(ByVal ctl As Control)
                target = ctl.WindowTarget
                ctl.WindowTarget = Me
            End Sub

            Public Sub OnHandleChange(ByVal newHandle As IntPtr) Implements IWindowTarget.OnHandleChange
                target.OnHandleChange(newHandle)
            End Sub

            Public Sub OnMessage(ByRef m As Message) Implements IWindowTarget.OnMessage
                Dim callback As WndProcCallback = Nothing
                If callbacks.TryGetValue(CUInt(m.Msg), callback) Then
                    Dim handled As Boolean = False
                    Dim msg As UInteger = CUInt(m.Msg)
                    If msg >= WM_APP Then msg = msg - WM_APP + WM_USER
                    Dim result As Int32 = callback(m.HWnd, msg, CUInt(m.WParam.ToInt64() And &HFFFFFFFFL), BitConverter.ToInt32(BitConverter.GetBytes(m.LParam.ToInt64()), 0), handled)
                    If handled Then
                        m.Result = New IntPtr(result)
                        Return
                    End If
                End If
                target.OnMessage(m)
            End Sub
        End Class

    End Class

End Namespace
