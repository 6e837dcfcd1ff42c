Imports System.Reflection
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_SharedClass
Imports FZ_Adjustment
Imports FZ_Tests.MainScreen

''' <summary>
''' System menu: each settings dialog, opened through its menu item on the adjustment
''' screen, shows the stored settings, stores what was changed on OK where its callers read it, and
''' nothing on Cancel.
''' </summary>
Public Class SettingsDialogsBTests

    ''' <summary>
    ''' A screen that an earlier test closed stays the event window of 056's components, and every
    ''' dialog's Load would touch its handle; it is dropped so these dialogs load.
    ''' </summary>
    Public Sub New()
        ' The test framework builds a new instance of this class for each test, so this scan runs
        ' before every test. It walks each type in the assembly that holds MeasureInit and looks
        ' for a static non-public field named _userForm. It clears the field only when it holds a
        ' Form that is already disposed, so a screen that is still open is left alone.
        For Each t As Type In GetType(FZ_PanDAForm.MeasureInit).Assembly.GetTypes()
            Dim fld As FieldInfo = t.GetField("_userForm", BindingFlags.Static Or BindingFlags.NonPublic)
            ' The TypeOf check comes before the CType, so a field that holds Nothing or a non-Form
            ' value is skipped rather than throwing.
            If fld IsNot Nothing AndAlso TypeOf fld.GetValue(Nothing) Is Form AndAlso CType(fld.GetValue(Nothing), Form).IsDisposed Then
                fld.SetValue(Nothing, Nothing)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Passing True searches nested children as well. Index 0 throws when no control has the name,
    ''' and CType throws when the control is of another type, so a wrong name fails the test at this
    ''' point.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Opens the adjustment screen as FZ-Main does, chooses the menu item, lets change work on the
    ''' dialog of type T that opens, presses the button (ImageButton has no PerformClick), and
    ''' closes the screen.
    ''' </summary>
    Private Shared Sub Run(Of T As Form)(ByVal menuItem As String, ByVal change As Action(Of T), Optional ByVal button As String = "btnOK")
        ' The screen is closed in the Finally below, whatever happens while the dialog is open.
        Dim screen As FZ_AdjustmentForm = OpenScreen(Function() New FZ_AdjustmentForm())
        ' Both locals are set inside the answer callback, which runs from the message loop while
        ' the dialog is modal; they are read only after AnswerDialog returns.
        Dim failure As Exception = Nothing
        Dim shown As Form = Nothing
        Try
            ' AnswerDialog runs the menu press, and the callback receives the first visible modal
            ' form that appears. If no dialog opens, AnswerDialog's own assert fails.
            AnswerDialog(Sub() Press(Member(screen, menuItem)),
                         Sub(f)
                             shown = f
                             Try
                                 change(CType(f, T))
                                 ' Protected OnClick is called through reflection, so the named
                                 ' control raises Click as a user press would; with the default
                                 ' "btnOK", this is the dialog's OK button.
                                 GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Find(Of Control)(f, button), New Object() {EventArgs.Empty})
                             Catch ex As Exception
                                 ' A failed check closes the dialog too, so the test never hangs.
                                 failure = ex
                                 ' Setting DialogResult on a modal form ends its ShowDialog, so
                                 ' the menu press returns even after a failed check.
                                 f.DialogResult = DialogResult.Abort
                             End Try
                         End Sub)
        Finally
            ' Closing in Finally also covers the case where AnswerDialog's assert throws.
            CloseScreen(screen)
        End Try
        ' The dialog's exception is rethrown only after the screen is closed, kept as the inner
        ' exception.
        If failure IsNot Nothing Then Throw New Exception("in the dialog", failure)
        ' shown is Nothing when no dialog was answered, which fails IsType here.
        Assert.IsType(Of T)(shown)
        ' This requires that the dialog was disposed once it closed.
        Assert.True(shown.IsDisposed)
        ' The expected result is OK for "btnOK" and Cancel for any other button name. For example,
        ' Run(Of ParallelForm) with the default button expects OK.
        Assert.Equal(If(button = "btnOK", DialogResult.OK, DialogResult.Cancel), shown.DialogResult)
    End Sub

    ''' <summary>
    ''' The communication dialogs open by the I/O module chosen in the start-up settings.
    ''' </summary>
    Private Shared Sub RunWithModule(Of T As Form)(ByVal key As String, ByVal ioIdent As String, ByVal menuItem As String, ByVal change As Action(Of T))
        ' The previous ioIdent value is kept and written back in the Finally, so later tests open
        ' the dialogs of the original module.
        Dim before As String = SystemData("IoModule", key)
        FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", key, ioIdent)
        Try
            ' T is inferred from the type of change.
            Run(menuItem, change)
        Finally
            FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", key, before)
        End Try
    End Sub

    ''' <summary>
    ''' The value is handed to GetSystemData and returned as read, as text, so numeric settings are
    ''' compared as strings, for example "9610".
    ''' </summary>
    Private Shared Function SystemData(ByVal section As String, ByVal key As String) As String
        Dim value As String = ""
        FZ_FormBase.FZ_FormBase.GetSystemData(section, key, value)
        Return value
    End Function

    ''' <summary>
    ''' A new controller comes with its I/O modules fitted. The stand-in reads an empty state file
    ''' as a new controller; the state is put back after.
    ''' </summary>
    <Fact>
    Public Sub AFreshControllerOpensTheEthernetAndRS232CDialogs()
        Dim state As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath() & "fzstub-state.txt"
        Dim saved As String = IO.File.ReadAllText(state)
        IO.File.WriteAllText(state, "")
        Try
            ' The dialog is only opened and cancelled; Run's asserts check that each menu item
            ' opened the expected form type and that it closed with Cancel.
            Run(Of EthernetForm)("miSysEthernet", Sub(f) Exit Sub, "btnCancel")
            Run(Of SerialForm)("miSysRS232C", Sub(f) Exit Sub, "btnCancel")
        Finally
            IO.File.WriteAllText(state, saved)
        End Try
    End Sub

    <Fact>
    Public Sub EthernetFormStoresTheAddressesAndPorts()
        ' The port is seeded before the dialog opens, so its initial value can be checked. The
        ' assert uses 9600D because NumericUpDown.Value is a Decimal.
        FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", "outputPort", "9600")
        ' With ioIdent2 set to UdpNormal, miSysEthernet must open an EthernetForm, which Run's
        ' type check confirms.
        RunWithModule(Of EthernetForm)("ioIdent2", "UdpNormal", "miSysEthernet", Sub(f)
                                               Assert.Equal(9600D, Find(Of NumericUpDown)(f, "numOutputPort").Value)
                                               Find(Of TextBox)(f, "txtIpAddress").Text = "192.0.2.10"
                                               Find(Of TextBox)(f, "txtDestinationAddress").Text = "192.0.2.20"
                                               Find(Of NumericUpDown)(f, "numOutputPort").Value = 9700
                                           End Sub)
        ' A new object loaded after OK reads back what the dialog stored.
        Dim data As New Ethernet_SystemData
        data.Load()
        Assert.Equal("192.0.2.10", data.ipAddress)
        Assert.Equal("192.0.2.20", data.destinationAddress)
        Assert.Equal(9700, data.outputPort)
    End Sub

    <Fact>
    Public Sub EtherPLCLinkFormStoresThePlcAddressAndKeepsTheOutputDestination()
        ' The destination is seeded here, and the dialog never touches it, so the assert at the
        ' end shows that OK keeps it.
        FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", "destinationAddress", "192.0.2.20")
        RunWithModule(Of EtherPLCLinkForm)("ioIdent2", "UdpPlcLink", "miSysEthernet", Sub(f)
                                                   Find(Of TextBox)(f, "txtPlcAddress").Text = "192.0.2.30"
                                                   Find(Of NumericUpDown)(f, "numPlcPort").Value = 9610
                                               End Sub)
        Assert.Equal("192.0.2.30", SystemData("IoModule", "plcAddress"))
        Assert.Equal("9610", SystemData("IoModule", "plcPort"))
        Assert.Equal("192.0.2.20", SystemData("IoModule", "destinationAddress"))
    End Sub

    <Fact>
    Public Sub SerialFormStoresTheLineSettings()
        FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", "baudRate", "38400")
        RunWithModule(Of SerialForm)("ioIdent1", "SerialNormal", "miSysRS232C", Sub(f)
                                             ' The seeded 38400 must be what the combo box shows
                                             ' before anything is changed.
                                             Assert.Equal("38400", Find(Of ComboBox)(f, "cmbBaudRate").Text)
                                             Find(Of ComboBox)(f, "cmbBaudRate").SelectedIndex = 2
                                             Find(Of ComboBox)(f, "cmbParity").SelectedIndex = 2
                                         End Sub)
        Dim data As New Serial_SystemData
        data.Load()
        ' Index 2 of cmbBaudRate is stored as 9600, while index 2 of cmbParity is stored as the
        ' index itself, 2.
        Assert.Equal(9600, data.baudRate)
        Assert.Equal(2, data.parity)
    End Sub

    <Fact>
    Public Sub SerialPLCLinkFormStoresTheLineSettingsUnderItsOwnTitle()
        ' With stopBits seeded as "1", choosing index 1 must store "2", so the assert sees a
        ' change.
        FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", "stopBits", "1")
        RunWithModule(Of SerialPLCLinkForm)("ioIdent1", "SerialPlcLink", "miSysRS232C", Sub(f)
                                                    ' The window title must be this literal text, which
                                                    ' tells this form apart from the plain serial
                                                    ' dialog.
                                                    Assert.Equal("SerialPLCLinkTitle", f.Text)
                                                    Find(Of ComboBox)(f, "cmbStopBits").SelectedIndex = 1
                                                End Sub)
        Assert.Equal("2", SystemData("IoModule", "stopBits"))
    End Sub

    <Fact>
    Public Sub ParallelFormStoresHandshakeAndOutputTime()
        ' Handshake starts at 0 so that index 1 is a real change.
        FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", "handshake", "0")
        Run(Of ParallelForm)("miSysParallel", Sub(f)
                                               Find(Of ComboBox)(f, "cmbHandshake").SelectedIndex = 1
                                               Find(Of NumericUpDown)(f, "numOutputTime").Value = 500
                                           End Sub)
        Dim data As New Parallel_SystemData
        data.Load()
        Assert.Equal(1, data.handshake)
        Assert.Equal(500, data.outputTime)
    End Sub

    <Fact>
    Public Sub DateTimeSettingFormSetsTheControllersClock()
        ' Both pickers take this one value: the date picker supplies its date and the time picker
        ' supplies its time of day.
        Dim clock As New DateTime(2030, 5, 6, 7, 8, 9)
        Run(Of DateTimeSettingForm)("miSysDate", Sub(f)
                                                     Find(Of DateTimePicker)(f, "dtpDate").Value = clock
                                                     Find(Of DateTimePicker)(f, "dtpTime").Value = clock
                                                 End Sub)
        ' Reopened, it shows the controller's clock, gone on since.
        Run(Of DateTimeSettingForm)("miSysDate", Sub(f)
                                                     Assert.Equal(clock.Date, Find(Of DateTimePicker)(f, "dtpDate").Value.Date)
                                                     ' A window of up to one minute allows for the clock
                                                     ' running on between the first OK and reopening the
                                                     ' dialog.
                                                     Assert.InRange(Find(Of DateTimePicker)(f, "dtpTime").Value.TimeOfDay, clock.TimeOfDay, clock.AddMinutes(1).TimeOfDay)
                                                 End Sub, "btnCancel")
    End Sub

    <Fact>
    Public Sub FanControlFormStoresFanControl()
        Dim data As New Fan_SystemData
        ' Auto (0) is stored first, so the dialog must open with rdoFanAuto checked, and rdoFanOn
        ' then stores 1.
        data.FanControl = 0
        data.Save()
        Run(Of FanControlForm)("miSysFanControl", Sub(f)
                                                 Assert.True(Find(Of RadioButton)(f, "rdoFanAuto").Checked)
                                                 Find(Of RadioButton)(f, "rdoFanOn").Checked = True
                                             End Sub)
        ' Clear runs before the reload, as in the other tests that read a value back after a
        ' dialog.
        SystemDataManager.Instance.Clear()
        data = New Fan_SystemData
        data.Load()
        Assert.Equal(1, data.FanControl)
    End Sub

    <Fact>
    Public Sub InitializeFormClearsTheSettingData()
        ' The scene title is changed first; after OK, GetSceneTitle must give "Scene 0" again.
        FZ_PanDAForm.FZ_PanDAForm.SetSceneTitle(0, "Changed")
        Run(Of InitializeForm)("miSysInit", Sub(f)
                                             End Sub)
        Assert.Equal("Scene 0", FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(0))
    End Sub

    <Fact>
    Public Sub CaptureSettingFormStoresTheCaptureDirectory()
        Dim data As New Captuer_SystemData
        data.Load()
        ' The stored directory is kept so the Finally can write it back, and the dialog must first
        ' show it.
        Dim before As String = data.captureDirectory
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "capture")
        Try
            Run(Of CaptureSettingForm)("miSysCaptSet", Sub(f)
                                                           Assert.Equal(before, Find(Of TextBox)(f, "txtDirectory").Text)
                                                           Find(Of TextBox)(f, "txtDirectory").Text = folder
                                                       End Sub)
            SystemDataManager.Instance.Clear()
            data.Load()
            Assert.Equal(folder, data.captureDirectory)
        Finally
            ' The capture menu's test captures into the folder stored before.
            data.captureDirectory = before
            data.Save()
        End Try
    End Sub

    <Fact>
    Public Sub OperationSwitchFormStoresTheOperationScreenOnOkOnly()
        ' The screen is set to 0 first, so the OK run stores 1. The Cancel run, with rdoOperation
        ' checked, must then leave 1.
        Dim data As New Startup_SystemData
        data.Load()
        data.OperationScreen = 0
        data.Save()
        Run(Of OperationSwitchForm)("miSysOpeSwch", Sub(f) Find(Of RadioButton)(f, "rdoSimpleOperation").Checked = True)
        SystemDataManager.Instance.Clear()
        data.Load()
        Assert.Equal(1, data.OperationScreen)

        Run(Of OperationSwitchForm)("miSysOpeSwch", Sub(f)
                                                      Assert.True(Find(Of RadioButton)(f, "rdoSimpleOperation").Checked)
                                                      Find(Of RadioButton)(f, "rdoOperation").Checked = True
                                                  End Sub, "btnCancel")
        SystemDataManager.Instance.Clear()
        data.Load()
        Assert.Equal(1, data.OperationScreen)
        ' The setting is put back to 0 after the Cancel check.
        data.OperationScreen = 0
        data.Save()
    End Sub

    <Fact>
    Public Sub ShortCutSettingFormStoresTheCheckedFunctionsInOrder()
        Run(Of ShortCutSettingForm)("miSysCreShrtcut", Sub(f)
                                                      Dim list As CheckedListBox = Find(Of CheckedListBox)(f, "clbShortcut")
                                                      Assert.Equal(GetShortcutCount(), list.Items.Count)
                                                      For i As Integer = 0 To list.Items.Count - 1
                                                          ' Item index i is compared with the SC_FUNC values,
                                                          ' so exactly two items are checked. The stored list
                                                          ' is then a count of 2 with the names in index
                                                          ' order: SC_SCNCHANGE at position 0 and SC_REBOOT at
                                                          ' position 1.
                                                          list.SetItemChecked(i, i = SC_FUNC.SC_SCNCHANGE Or i = SC_FUNC.SC_REBOOT)
                                                      Next
                                                  End Sub)
        Assert.Equal("2", SystemData("PanDA", "SHORTCUT_COUNT"))
        Assert.Equal("SC_SCNCHANGE", SystemData("PanDA", "SHORTCUT_FUNC0"))
        Assert.Equal("SC_REBOOT", SystemData("PanDA", "SHORTCUT_FUNC1"))
    End Sub

    <Fact>
    Public Sub PasswordSettingFormStoresWhatPasswordEntryChecks()
        Try
            Run(Of PasswordSettingForm)("miSysPassword", Sub(f)
                                                          Find(Of CheckBox)(f, "chkPasswordUsed").Checked = True
                                                          Find(Of CheckBox)(f, "chkToolBox").Checked = True
                                                          Find(Of TextBox)(f, "txtPassword").Text = "abc"
                                                      End Sub)
            ' Only the function whose box was checked is protected; ChangeLayout stays open.
            Assert.True(PasswordProtected(PASSWORD_BIT.ToolBox))
            Assert.False(PasswordProtected(PASSWORD_BIT.ChangeLayout))
            Dim data As New Password_SystemData
            data.Load()
            Assert.Equal("abc", data.passwordString)
        Finally
            ' Other tests open protected functions without a password.
            Dim data As New Password_SystemData
            data.Load()
            ' Only passwordUsed is turned off; the stored password string stays as it is.
            data.passwordUsed = False
            data.Save()
        End Try
    End Sub

    <Fact>
    Public Sub OperationViewSettingFormStoresTheViewOfTheChosenOperationScreen()
        Dim startup As New Startup_SystemData
        startup.Load()
        ' OperationScreen 0 picks which screen's view the dialog edits. JudgeResultFastVisible
        ' staying True afterwards shows that hiding row 0 did not change the other screen's row.
        startup.OperationScreen = 0
        startup.Save()
        Try
            ' Row 0 is the judgement result, row 4 the scene title.
            Run(Of OperationViewSettingForm)("miSysOpeView", Sub(f)
                                                               Find(Of CheckBox)(f, "chkVisible0").Checked = False
                                                               Find(Of NumericUpDown)(f, "numLeft4").Value = 600
                                                               Find(Of ComboBox)(f, "cmbSize4").SelectedIndex = 2
                                                           End Sub)
            Dim prop As New ControlProperty
            prop.Load()
            Assert.False(prop.JudgeResultVisible)
            Assert.Equal("600", prop.SceneLeft)
            Assert.Equal("2", prop.SceneSize)
            Assert.True(prop.JudgeResultFastVisible)
        Finally
            Dim prop As New ControlProperty
            prop.Load()
            ' Fixed values are written back, not the ones read before the test.
            prop.JudgeResultVisible = True
            prop.SceneLeft = "610"
            prop.SceneSize = "1"
            prop.Save()
        End Try
    End Sub

End Class
