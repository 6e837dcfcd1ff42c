Imports System.IO
Imports System.Reflection

''' <summary>
''' The screens of FZ-Main.exe (040, 042 on 046's FZ_MainForm), opened as FZ-Main opens them,
''' driven through their own buttons, menu items, dialogs and serial commands, and read back
''' through the stand-in.
''' </summary>
Friend NotInheritable Class MainScreen

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>
    ''' A member of the screen by name (its Friend controls, menu items and fields).
    ''' </summary>
    Shared Function Member(ByVal obj As Object, ByVal name As String) As Object
        Dim t As Type = obj.GetType()
        While t IsNot Nothing
            Dim p As PropertyInfo = t.GetProperty(name, Flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return p.GetValue(obj, Nothing)
            Dim f As FieldInfo = t.GetField(name, Flags Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return f.GetValue(obj)
            t = t.BaseType
        End While
        Throw New MissingMemberException(name)
    End Function

    Shared Function Ctl(Of T)(ByVal form As Form, ByVal name As String) As T
        Dim found As Control() = form.Controls.Find(name, True)
        If found.Length > 0 Then Return CType(CObj(found(0)), T)
        Return CType(Member(form, name), T)
    End Function

    ''' <summary>
    ''' Presses a button or menu item as the user does (ImageButton has no PerformClick).
    ''' </summary>
    Shared Sub Press(ByVal item As Object)
        If TypeOf item Is MenuItem Then
            CType(item, MenuItem).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", Flags).Invoke(item, New Object() {EventArgs.Empty})
        End If
        Pump(50)
    End Sub

    Shared Sub Pump(Optional ByVal ms As Integer = 200)
        Dim limit As DateTime = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < limit
    End Sub

    Shared Function PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim limit As DateTime = DateTime.Now.AddSeconds(seconds)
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
        FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "SHORTCUT_COUNT", "14")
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
        form.Activate()
        Pump(300)
        Return form
    End Function

    ''' <summary>
    ''' Closes the screen. 056's event components are kept for the whole process, so the closed
    ''' screen's handlers are taken off them (its WithEvents set to Nothing).
    ''' </summary>
    Shared Sub CloseScreen(ByVal form As Form)
        If Not form.IsDisposed Then form.Close()
        Pump(50)
        Dim t As Type = form.GetType()
        While t IsNot Nothing
            For Each p As PropertyInfo In t.GetProperties(Flags Or BindingFlags.DeclaredOnly)
                If p.CanWrite AndAlso p.PropertyType.Assembly Is GetType(FZ_PanDAForm.MeasureInit).Assembly _
                   AndAlso GetType(System.ComponentModel.Component).IsAssignableFrom(p.PropertyType) Then
                    p.SetValue(form, Nothing, Nothing)
                End If
            Next
            t = t.BaseType
        End While
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Answers the dialog of type T that the next action opens: act gets it (and presses a
    ''' button). The dialogs seen are added to seen.
    ''' </summary>
    Shared Function Answer(Of T As Form)(ByVal act As Action(Of T), Optional ByVal seen As List(Of Form) = Nothing) As Timer
        Dim tmr As New Timer() With {.Interval = 50}
        AddHandler tmr.Tick, Sub(s, e)
                                 Dim dialog As T = Nothing
                                 For Each f As Form In Application.OpenForms
                                     If TypeOf f Is T AndAlso f.Visible AndAlso f.Modal Then dialog = CType(f, T)
                                 Next
                                 If dialog IsNot Nothing Then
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
        Return Answer(Of FZ_PanDASupport.ConfirmForm)(Sub(f) Press(f.Controls.Find(button, True)(0)), seen)
    End Function

    ''' <summary>
    ''' A serial command as a PLC sends it, through the stand-in's input file; gives the reply
    ''' file's text once the command's result is there.
    ''' </summary>
    Shared Function Serial(ByVal line As String) As String
        Dim folder As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath()
        Dim reply As String = Path.Combine(folder, "fzstub-reply.txt")
        File.Delete(reply)
        File.WriteAllText(Path.Combine(folder, "fzstub-input.txt"), line & vbLf)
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
        FZ_PanDAForm.FZ_PanDAForm.GetImageWindow(n, x, y, w, h, unitNo, subNo, mag, ox, oy, update, visible)
        Return New Double() {unitNo, subNo, update, mag, visible}
    End Function

    ''' <summary>
    ''' The image area of window n clicked (MouseDown, as a touch).
    ''' </summary>
    Shared Sub ClickImage(ByVal form As Form, ByVal n As Integer, Optional ByVal at As Point = Nothing)
        Dim wnd As Object = CType(Member(form, "wndImage"), Array).GetValue(n)
        Dim panel As Control = CType(Member(wnd, "pnlImage"), Control)
        GetType(Control).GetMethod("OnMouseDown", Flags).Invoke(panel, New Object() {New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0)})
        Pump(50)
    End Sub

    Shared Function LogCount() As Integer
        Return FZ_FormBase.FZ_FormBase.GetImageLogInfo(FZ_FormBase.FZ_FormBase.ImageLogInfoKind.ImageLogCount)
    End Function

End Class
