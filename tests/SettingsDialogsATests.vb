Imports System.IO
Imports System.Reflection
Imports FZ_PanDASupport

''' <summary>
''' The settings dialogs of the adjustment screen's Measure, Data and System
''' (camera) menus, opened from their menu items on the adjustment screen, a setting changed, OK
''' pressed, and the stored value read back through the stand-in. The IEEE1394 camera dialog is
''' opened modally on its own.
''' </summary>
Public Class SettingsDialogsATests

    ''' <summary>
    ''' Pan is the system-data group that the dialogs store into and that Stored reads from.
    ''' </summary>
    Private Const Pan As String = "PanDA"

    ''' <summary>
    ''' A screen an earlier test closed stays the event window of 056's components; it is dropped
    ''' so the dialogs load (as in PanDASupportTests).
    ''' </summary>
    Public Sub New()
        ' Each type of the FZ_PanDAForm assembly is searched for a private static _userForm. Only
        ' a form that is already disposed is cleared, so a live one is left alone.
        For Each t As Type In GetType(FZ_PanDAForm.MeasureInit).Assembly.GetTypes()
            Dim fld As FieldInfo = t.GetField("_userForm", BindingFlags.Static Or BindingFlags.NonPublic)
            If fld IsNot Nothing AndAlso TypeOf fld.GetValue(Nothing) Is Form AndAlso CType(fld.GetValue(Nothing), Form).IsDisposed Then
                fld.SetValue(Nothing, Nothing)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs open, which shows a dialog modally, and answers the dialog from the message loop; a
    ''' dialog the answer left open is closed, and a failure inside the answer is raised once the
    ''' dialog is gone.
    ''' </summary>
    Private Shared Function Answer(Of T As Form)(ByVal open As Action, ByVal change As Action(Of T)) As DialogResult
        ' failure holds an exception from change so that it is thrown only after the modal dialog
        ' has closed. That way it is not raised inside the dialog's message loop.
        Dim failure As Exception = Nothing
        Dim result As DialogResult = DialogResult.None
        SetupUITest.AnswerDialog(open, Sub(f)
                                           Try
                                               ' Pending messages are processed before change
                                               ' touches the dialog's controls.
                                               Application.DoEvents()
                                               change(CType(f, T))
                                           Catch ex As Exception
                                               failure = ex
                                           End Try
                                           ' Setting DialogResult on a modal form closes it. A
                                           ' dialog that change left open is therefore closed with
                                           ' Abort, and the caller sees Abort instead of hanging.
                                           If f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Abort
                                           result = f.DialogResult
                                       End Sub)
        ' The exception is thrown only now, after AnswerDialog has returned and the dialog is
        ' gone.
        If failure IsNot Nothing Then Throw failure
        Return result
    End Function

    ''' <summary>
    ''' Opens the adjustment screen as FZ-Main does, presses the menu item and answers the dialog
    ''' it opens; check then looks at the screen.
    ''' </summary>
    Private Shared Function ViaMenu(Of T As Form)(ByVal item As String, ByVal change As Action(Of T), _
                                                  Optional ByVal check As Action(Of Form) = Nothing) As DialogResult
        ' The adjustment screen is closed in Finally, so a failing answer or check still tears it
        ' down before the next test.
        Dim screen As Form = MainScreen.OpenScreen(Function() New FZ_Adjustment.FZ_AdjustmentForm())
        Try
            ' Press clicks the menu item found by name, which shows the dialog modally, and Answer
            ' runs inside that call.
            Dim result As DialogResult = Answer(Sub() MainScreen.Press(MainScreen.Member(screen, item)), change)
            ' check runs after the dialog has closed but before CloseScreen, so it sees the screen
            ' as OK left it.
            If check IsNot Nothing Then check(screen)
            Return result
        Finally
            MainScreen.CloseScreen(screen)
        End Try
    End Function

    ''' <summary>
    ''' Shows the dialog modally on its own and answers it.
    ''' </summary>
    Private Shared Function Run(Of T As Form)(ByVal form As T, ByVal change As Action(Of T)) As DialogResult
        Try
            ' Answer wraps ShowDialog. The form is disposed whether the answer succeeds or throws.
            Return Answer(Sub() form.ShowDialog(), change)
        Finally
            form.Dispose()
        End Try
    End Function

    Private Shared Function Stored(ByVal key As String) As String
        Dim value As String = ""
        ' The result is whatever GetSystemData writes into value for the key under Pan.
        FZ_FormBase.FZ_FormBase.GetSystemData(Pan, key, value)
        Return value
    End Function

    Private Shared Sub OK(ByVal form As Form)
        ' OK presses the dialog's btnOK through the click helper, found by its name.
        SetupUITest.Click(SetupUITest.Find(Of Control)(form, "btnOK"))
    End Sub

    <Fact>
    Public Sub MeasureSettingSwitchesTheMeasureOutputOn()
        Dim shown As Boolean = False
        ' the screen starts with the output off
        FZ_FormBase.FZ_FormBase.SetSystemData(Pan, "OutPutEnabled", "False")
        FZ_PanDAForm.FZ_PanDAForm.SetMeasureOut(0)
        Assert.Equal(DialogResult.OK, ViaMenu(Of MeasureSettingForm)("miMeasSetting", _
            Sub(f)
                Dim chk As CheckBox = SetupUITest.Find(Of CheckBox)(f, "chkMeasureOut")
                Assert.False(chk.Checked)
                chk.Checked = True
                OK(f)
            End Sub, _
            Sub(screen) shown = MainScreen.Ctl(Of CheckBox)(screen, "chkOutSignal").Checked))
        ' After OK, the measure output reads 1.
        Assert.Equal(1, FZ_PanDAForm.FZ_PanDAForm.GetMeasureOut())
        ' the screen reloads the output signal after OK
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub LoggingSettingStoresTheImageLoggingCondition()
        ' The system data is cleared and ImageLogging is set to 2, which the dialog shows as
        ' rdoLoggingAll. Choosing rdoLoggingNG then stores 1.
        SystemDataManager.Instance.Clear()
        FZ_FormBase.FZ_FormBase.SetSystemData(Pan, "ImageLogging", "2")
        ViaMenu(Of LoggingSettingForm)("miMeasLogging", Sub(f)
                                                            Assert.True(SetupUITest.Find(Of RadioButton)(f, "rdoLoggingAll").Checked)
                                                            SetupUITest.Find(Of RadioButton)(f, "rdoLoggingNG").Checked = True
                                                            OK(f)
                                                        End Sub)
        Assert.Equal("1", Stored("ImageLogging"))
    End Sub

    <Fact>
    Public Sub SetEncoderDataStoresTheEncoderTrigger()
        ViaMenu(Of SetEncoderDataForm)("miEncTriggerSetting", Sub(f)
                                                                  ' The checked encoder trigger is stored as "1", and
                                                                  ' the pitch as the text "250".
                                                                  SetupUITest.Find(Of CheckBox)(f, "chkEncoderTrigger").Checked = True
                                                                  SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numEncoderPitch").Measurement = 250
                                                                  OK(f)
                                                              End Sub)
        Assert.Equal("1", Stored("EncoderTrigger"))
        Assert.Equal("250", Stored("EncoderPitch"))
    End Sub

    ''' <summary>
    ''' The controller has the STEP input (FPGA version 200 or more), so the item stays on the menu.
    ''' </summary>
    <Fact>
    Public Sub STEPSettingStoresTheSignalFilter()
        ' check asserts that the STEP filter item is still a child of miSysCont after the dialog
        ' has closed.
        ViaMenu(Of STEPSettingForm)("miSTEPSignalFilterSetting", Sub(f)
                                                                     SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numSTEPFilter").Measurement = 30
                                                                     OK(f)
                                                                 End Sub, _
            Sub(screen) Assert.True(CType(MainScreen.Member(screen, "miSysCont"), MenuItem).MenuItems.Contains(CType(MainScreen.Member(screen, "miSTEPSignalFilterSetting"), MenuItem))))
        Assert.Equal("30", Stored("STEPSignalFilter"))
    End Sub

    <Fact>
    Public Sub FileSaveWritesTheSceneAndFileLoadReadsItBack()
        ' A fresh GUID in the folder name keeps runs apart, and Finally deletes the folder with
        ' its contents.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "fz-dlgA-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            Dim sceneNo As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
            ' The expected file is Scene plus the current scene number plus .scn, for example
            ' Scene3.scn for scene 3.
            Dim file As String = Path.Combine(folder, "Scene" & sceneNo & ".scn")
            FZ_PanDAForm.FZ_PanDAForm.SetSceneTitle(sceneNo, "Saved scene")
            Dim savePath As String = ""
            Assert.Equal(DialogResult.OK, ViaMenu(Of FileSaveForm)("miDataSave", _
                Sub(f)
                    SetupUITest.Find(Of FZ_CustomControl.FolderBrowser)(f, "fbrSaveFolder").FolderName = folder
                    ' rdoScene makes the dialog save the scene into the folder set just above.
                    SetupUITest.Find(Of RadioButton)(f, "rdoScene").Checked = True
                    OK(f)
                End Sub, _
                Sub(screen) savePath = CStr(MainScreen.Member(screen, "fileSavePath"))))
            Assert.True(IO.File.Exists(file))
            ' the screen offers the folder again next time
            Assert.Equal(folder, savePath)

            ' The title is changed after saving, so only loading the file can bring back Saved
            ' scene.
            FZ_PanDAForm.FZ_PanDAForm.SetSceneTitle(sceneNo, "Changed")
            Assert.Equal(DialogResult.OK, ViaMenu(Of FileLoadForm)("miDataLoad", _
                Sub(f)
                    SetupUITest.Find(Of FZ_CustomControl.FileDialog)(f, "fdlFilePath").FileName = file
                    OK(f)
                    ' Kind is read after OK to check that the file was taken as a scene file.
                    Assert.Equal(FZ_SharedClass.FILE_EXT.SCN, f.Kind)
                End Sub))
            Assert.Equal("Saved scene", FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(sceneNo))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub CameraConnectAssignsAListedCamera()
        SystemDataManager.Instance.Clear()
        ' cameraID1 is cleared, and the dialog opens with index 0 selected. Choosing index 1
        ' stores the listed camera's ID.
        FZ_FormBase.FZ_FormBase.SetSystemData(Pan, "cameraID1", "")
        ViaMenu(Of CameraConnectForm)("miSysCameraConnect", Sub(f)
                                                                Dim cmb As ComboBox = SetupUITest.Find(Of ComboBox)(f, "cmbCamera1")
                                                                Assert.Equal(0, cmb.SelectedIndex)
                                                                cmb.SelectedIndex = 1
                                                                OK(f)
                                                            End Sub)
        ' The stand-in lists one camera, ID "0".
        Assert.Equal("0", Stored("cameraID1"))
    End Sub

    <Fact>
    Public Sub CameraSettingStoresTheStrobeWidthOfTheCameraUnit()
        ' pulseWidth0 of unit 0 is seeded with 5, so the dialog's starting value is known.
        SetupUITest.SetN(0, "pulseWidth0", 5)
        ViaMenu(Of CameraSettingForm)("miSysCameraSetting", Sub(f)
                                                                Dim num As FZ_CustomControl.NumericBox = SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numPulseWidth")
                                                                Assert.Equal(5.0, num.Measurement)
                                                                num.Measurement = 20
                                                                OK(f)
                                                            End Sub)
        Assert.Equal(20.0, SetupUITest.GetN(0, "pulseWidth0"))
    End Sub

    <Fact>
    Public Sub CameraSettingCancelPutsTheCameraUnitBack()
        ' The value starts at 5. It must read 20 while the dialog is open and 5 again after
        ' Cancel.
        SetupUITest.SetN(0, "pulseWidth0", 5)
        ViaMenu(Of CameraSettingForm)("miSysCameraSetting", Sub(f)
                                                                SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numPulseWidth").Measurement = 20
                                                                ' the control writes at once; Cancel must undo it
                                                                Assert.Equal(20.0, SetupUITest.GetN(0, "pulseWidth0"))
                                                                SetupUITest.Click(SetupUITest.Find(Of Control)(f, "btnCancel"))
                                                            End Sub)
        Assert.Equal(5.0, SetupUITest.GetN(0, "pulseWidth0"))
    End Sub

    <Fact>
    Public Sub CameraSettingScrollsToTheStrobeSettingBelowItsHeight()
        ' the digital camera's groups (570 px) are taller than the place the dialog gives them (450)
        ViaMenu(Of CameraSettingForm)("miSysCameraSetting", Sub(f)
                                                                Dim grp As Control = SetupUITest.Find(Of Control)(f, "grpStrobeSetting")
                                                                Dim ctl As ScrollableControl = CType(grp.Parent, ScrollableControl)
                                                                ' ScrollControlIntoView scrolls the parent so that
                                                                ' grp's bottom lies between 0 and the client height.
                                                                ' That cannot happen if the parent does not scroll.
                                                                ctl.ScrollControlIntoView(grp)
                                                                Assert.InRange(grp.Bottom, 0, ctl.ClientSize.Height)
                                                                OK(f)
                                                            End Sub)
    End Sub

    <Fact>
    Public Sub CameraSettingAnalogStoresTheStepDelayOfTheChosenCamera()
        ' an analog camera module (system information 5, CameraType, 1) opens the analog dialog
        SetupUITest.WithDevice(Sub() ViaMenu(Of CameraSettingAnalogForm)("miSysCameraSetting", Sub(f)
                                             ' Camera index 1 is chosen, so the step delay must
                                             ' land in strobeDelay1 and not in strobeDelay0.
                                             SetupUITest.Find(Of ComboBox)(f, "cmbCameraNo").SelectedIndex = 1
                                             SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numStepDelay").Measurement = 10
                                             OK(f)
                                         End Sub), "sysinfo 5 1")
        Assert.Equal(10.0, SetupUITest.GetN(0, "strobeDelay1"))
    End Sub

    <Fact>
    Public Sub CameraSettingIEEE1394StoresTheWhiteBalance()
        ' The IEEE1394 dialog is not opened from a menu here. Run shows it modally on its own and
        ' disposes it.
        Run(New CameraSettingIEEE1394Form, Sub(f)
                                               SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numRed").Measurement = 120
                                               SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numBlue").Measurement = 95
                                               OK(f)
                                           End Sub)
        ' Red and blue are stored together in one whiteBalance string, with 1 between them:
        ' 120,1,95.
        Assert.Equal("120,1,95", SetupUITest.GetS(0, "whiteBalance"))
    End Sub

End Class
