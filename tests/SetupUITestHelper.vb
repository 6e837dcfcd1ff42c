Imports System.Reflection

''' <summary>
''' A setup program's form opened on a unit of its kind as its Main opens it,
''' its buttons pressed, and the unit's data read back through the stand-in.
''' </summary>
Friend Module SetupUITest

    ''' <summary>
    ''' Scene: the camera image unit 0 and, as unit 1, a unit of the kind under test.
    ''' </summary>
    Function NewUnit(ByVal ident As String) As Integer
        FZ_PanDAForm.FZ_PanDAForm.ClearScene(FZ_PanDAForm.FZ_PanDAForm.GetSceneNo())
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(1, ident)
        Return 1
    End Function

    ''' <summary>
    ''' Begins the setup of the unit as "&lt;ident&gt;_UI.exe unitNo" does, then shows the form.
    ''' </summary>
    Function Open(Of T As Form)(ByVal unitNo As Integer, ByVal make As Func(Of T)) As T
        Environment.SetEnvironmentVariable("FZSTUB_ARGS", unitNo.ToString())
        Environment.SetEnvironmentVariable("FZSTUB_PID", Process.GetCurrentProcess().Id.ToString())
        Assert.Equal(ProcItemForm.Initialize.operateNormal, ProcItemForm.Initialize.BeginSetupUnit())
        Dim form As T = make()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Opens the form on a new unit of the kind (prepare sets its data first), lets change work on
    ''' the form, presses the button and ends the setup; returns the unit.
    ''' </summary>
    Function Run(Of T As Form)(ByVal ident As String, ByVal make As Func(Of T), ByVal change As Action(Of T), _
                               Optional ByVal button As String = "btnOK", Optional ByVal prepare As Action(Of Integer) = Nothing) As Integer
        Dim unitNo As Integer = NewUnit(ident)
        If prepare IsNot Nothing Then prepare(unitNo)
        Dim form As T = Open(unitNo, make)
        change(form)
        Finish(form, button)
        Return unitNo
    End Function

    ''' <summary>
    ''' Draws a figure with the mouse on the image window through the figure control and
    ''' registers it with the control's own OK; kind is its kind button (0 rectangle, 2 line with
    ''' width, 3 circle).
    ''' </summary>
    Sub DrawRegion(ByVal figset As FZ_CustomControl.FigureSetControl, ByVal img As FZ_CustomControl.SetupImageWindow, Optional ByVal kind As Integer = 0)
        If Not Find(Of RadioButton)(figset, "rdoKind0").Enabled Then figset.SwitchEditMode()
        Find(Of RadioButton)(figset, "rdoKind" & kind).PerformClick()
        Drag(img, 100, 80, 300, 240)
        Find(Of Button)(figset, "btnOK").PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Presses, drags and releases the left button on a control (an image window, a colour pad), as
    ''' the user does.
    ''' </summary>
    Sub Drag(ByVal img As Control, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(Control).GetMethod("OnMouseDown", flags).Invoke(img, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x1, y1, 0)})
        GetType(Control).GetMethod("OnMouseMove", flags).Invoke(img, New Object() {New MouseEventArgs(MouseButtons.Left, 0, (x1 + x2) \ 2, (y1 + y2) \ 2, 0)})
        GetType(Control).GetMethod("OnMouseUp", flags).Invoke(img, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x2, y2, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Releases the button on the image window at (x, y), chooses the named item of the area menu
    ''' that opens there (Mono's popup menu runs its own message loop until it is closed) and returns
    ''' what the core answers for the area: 1 enabled, 0 disabled.
    ''' </summary>
    Function SwitchArea(ByVal form As Form, ByVal img As Control, ByVal x As Integer, ByVal y As Integer, ByVal itemName As String, ByVal area As Integer) As Integer
        Dim item As MenuItem = CType(MainScreen.Member(form, itemName), MenuItem)
        Dim failure As Exception = Nothing
        ' Runs at the first message the menu's loop takes.
        form.BeginInvoke(New MethodInvoker(Sub()
                                               Try
                                                   item.PerformClick()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                               GetType(ContextMenu).GetMethod("Hide", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item.GetContextMenu(), Nothing)
                                           End Sub))
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(img, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        If failure IsNot Nothing Then Throw New Exception("in the menu", failure)
        Return FZ_FormBase.FZ_FormBase.SetUnitData(ProcItemForm.Initialize.unitNo, "GetAreaEnabled", CDbl(area))
    End Function

    Function StoredFigure(ByVal unitNo As Integer, ByVal figureNo As Integer) As Integer()
        Dim fig(0) As Integer
        Dim type As Integer
        FZ_FormBase.FZ_FormBase.GetUnitFigure(unitNo, figureNo, type, fig)
        Return fig
    End Function

    ''' <summary>
    ''' Runs act, which opens a modal dialog, and answers the dialog from the message loop.
    ''' </summary>
    Sub AnswerDialog(ByVal act As Action, ByVal answer As Action(Of Form))
        Dim answered As Boolean = False
        Dim idle As EventHandler = Sub(s, e)
                                       If answered Then Return
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                           If f.Modal AndAlso f.Visible Then
                                               answered = True
                                               answer(f)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
        AddHandler Application.Idle, idle
        Try
            act()
        Finally
            RemoveHandler Application.Idle, idle
        End Try
        Assert.True(answered)
    End Sub

    ''' <summary>
    ''' Enters an expression in a CalculationBox through its edit dialog.
    ''' </summary>
    Sub EnterExpression(ByVal box As FZ_CustomControl.CalculationBox, ByVal expression As String)
        AnswerDialog(Sub() Click(box.Controls(0)), Sub(dlg)
                                                       CType(dlg, FZ_CustomControl.CalcDialog).CalculateStr = expression
                                                       Find(Of Button)(dlg, "btnOK").PerformClick()
                                                   End Sub)
    End Sub

    ''' <summary>
    ''' Presses the form's button (OK or Cancel) and ends the setup as Main does after the form.
    ''' </summary>
    Sub Finish(ByVal form As Form, ByVal button As String)
        ' 051's ImageWindowS keeps its live-display timer after it is disposed (its Timer is not in
        ' the components container): live display is turned off before the form goes.
        StopLiveDisplay(form)
        Click(OwnButton(form, button))
        form.Dispose()
        ProcItemForm.Initialize.EndSetupUnit()
    End Sub

    Private Sub StopLiveDisplay(ByVal parent As Control)
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is FZ_FormBase.ImageWindowS Then CType(ctl, FZ_FormBase.ImageWindowS).throughDisp = False
            StopLiveDisplay(ctl)
        Next
    End Sub

    ''' <summary>
    ''' The form's own button, not the plain Button of the same name inside a figure control.
    ''' </summary>
    Function OwnButton(ByVal form As Form, ByVal name As String) As Control
        Dim found As Control() = form.Controls.Find(name, True)
        Return If(found.FirstOrDefault(Function(c) Not TypeOf c Is Button), found(0))
    End Function

    ''' <summary>
    ''' Clicks a control the way a user does (ImageButton has no PerformClick).
    ''' </summary>
    Sub Click(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Types text into a NumericUpDown as the user does over the value shown: its edit box gets
    ''' the focus and the new text.
    ''' </summary>
    Sub TypeInto(ByVal form As Form, ByVal box As NumericUpDown, ByVal text As String)
        Dim edit As TextBox = box.Controls.OfType(Of TextBox)().First()
        form.Activate()
        edit.Focus()
        edit.Text = text
    End Sub

    ''' <summary>
    ''' Posts a mouse or key message (WM_LBUTTONDOWN &amp;H201, WM_KEYDOWN &amp;H100 ...) to the control
    ''' through Mono's message queue, where a user's press comes in, and lets it work.
    ''' </summary>
    Sub Post(ByVal ctl As Control, ByVal msg As Integer, Optional ByVal wParam As Integer = 0)
        Dim xplat As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI")
        Dim msgType As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Msg")
        xplat.GetMethod("PostMessage", BindingFlags.Static Or BindingFlags.NonPublic, Nothing, New Type() {GetType(IntPtr), msgType, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(
            Nothing, New Object() {ctl.Handle, [Enum].ToObject(msgType, msg), New IntPtr(wParam), IntPtr.Zero})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The control a click at the centre of ctl reaches: the topmost visible control of its form there.
    ''' </summary>
    Function ControlAtCentre(ByVal ctl As Control) As Control
        Dim at As Control = ctl.FindForm()
        Dim pt As Point = ctl.PointToScreen(New Point(ctl.Width \ 2, ctl.Height \ 2))
        Do
            Dim child As Control = at.GetChildAtPoint(at.PointToClient(pt), GetChildAtPointSkip.Invisible)
            If child Is Nothing Then Return at
            at = child
        Loop
    End Function

    Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Function GetN(ByVal unitNo As Integer, ByVal ident As String) As Double
        Dim value As Double
        FZ_FormBase.FZ_FormBase.GetUnitData(unitNo, ident, value)
        Return value
    End Function

    Function GetS(ByVal unitNo As Integer, ByVal ident As String) As String
        Dim value As String = ""
        FZ_FormBase.FZ_FormBase.GetUnitData(unitNo, ident, value)
        Return value
    End Function

    Sub SetN(ByVal unitNo As Integer, ByVal ident As String, ByVal value As Double)
        FZ_FormBase.FZ_FormBase.SetUnitData(unitNo, ident, value)
    End Sub

    ''' <summary>
    ''' Runs act with the stand-in reporting the device of the given state lines ("caminfo 0 10 1",
    ''' "sysinfo 5 1"); those lines are taken out again after.
    ''' </summary>
    Sub WithDevice(ByVal act As Action, ByVal ParamArray lines As String())
        Dim state As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath() & "fzstub-state.txt"
        IO.File.AppendAllLines(state, lines)
        Try
            act()
        Finally
            IO.File.WriteAllLines(state, IO.File.ReadAllLines(state).Where(Function(l) Not l.StartsWith("caminfo ") AndAlso Not l.StartsWith("sysinfo ")))
        End Try
    End Sub

End Module
