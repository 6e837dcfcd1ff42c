Imports System.IO
Imports System.Reflection
Imports FZ_PanDASupport

''' <summary>
''' Issue 8 (first half): the settings dialogs of the adjustment screen's Measure, Data and Camera
''' menus, opened modally as the screen opens them, a setting changed, OK pressed, and the stored
''' value read back through the stand-in.
''' </summary>
Public Class SettingsDialogsATests

    Private Const Pan As String = "PanDA"

    ''' <summary>
    ''' A screen an earlier test closed stays the event window of 056's components; it is dropped
    ''' so the dialogs load (as in PanDASupportTests).
    ''' </summary>
    Public Sub New()
        For Each t As Type In GetType(FZ_PanDAForm.MeasureInit).Assembly.GetTypes()
            Dim fld As FieldInfo = t.GetField("_userForm", BindingFlags.Static Or BindingFlags.NonPublic)
            If fld IsNot Nothing AndAlso TypeOf fld.GetValue(Nothing) Is Form AndAlso CType(fld.GetValue(Nothing), Form).IsDisposed Then
                fld.SetValue(Nothing, Nothing)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the dialog modally and answers it from the message loop; a dialog the answer left
    ''' open is closed, and a failure inside the answer is raised once the dialog is gone.
    ''' </summary>
    Private Shared Function Run(Of T As Form)(ByVal form As T, ByVal answer As Action(Of T)) As DialogResult
        Dim failure As Exception = Nothing
        Try
            SetupUITest.AnswerDialog(Sub() form.ShowDialog(), Sub(f)
                                                                   Try
                                                                       Application.DoEvents()
                                                                       answer(CType(f, T))
                                                                   Catch ex As Exception
                                                                       failure = ex
                                                                   End Try
                                                                   If f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Abort
                                                               End Sub)
            If failure IsNot Nothing Then Throw failure
            Return form.DialogResult
        Finally
            form.Dispose()
        End Try
    End Function

    Private Shared Function Stored(ByVal key As String) As String
        Dim value As String = ""
        FZ_FormBase.FZ_FormBase.GetSystemData(Pan, key, value)
        Return value
    End Function

    Private Shared Sub OK(ByVal form As Form)
        SetupUITest.Click(SetupUITest.Find(Of Control)(form, "btnOK"))
    End Sub

    <Fact>
    Public Sub MeasureSettingSwitchesTheMeasureOutputOn()
        FZ_PanDAForm.FZ_PanDAForm.SetMeasureOut(0)
        Dim result As DialogResult = Run(New MeasureSettingForm, Sub(f)
                                                                     Dim chk As CheckBox = SetupUITest.Find(Of CheckBox)(f, "chkMeasureOut")
                                                                     Assert.False(chk.Checked)
                                                                     chk.Checked = True
                                                                     OK(f)
                                                                 End Sub)
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal(1, FZ_PanDAForm.FZ_PanDAForm.GetMeasureOut())
    End Sub

    <Fact>
    Public Sub LoggingSettingStoresTheImageLoggingCondition()
        SystemDataManager.Instance.Clear()
        FZ_FormBase.FZ_FormBase.SetSystemData(Pan, "ImageLogging", "2")
        Run(New LoggingSettingForm, Sub(f)
                                        Assert.True(SetupUITest.Find(Of RadioButton)(f, "rdoLoggingAll").Checked)
                                        SetupUITest.Find(Of RadioButton)(f, "rdoLoggingNG").Checked = True
                                        OK(f)
                                    End Sub)
        Assert.Equal("1", Stored("ImageLogging"))
    End Sub

    <Fact>
    Public Sub SetEncoderDataStoresTheEncoderTrigger()
        Run(New SetEncoderDataForm, Sub(f)
                                        SetupUITest.Find(Of CheckBox)(f, "chkEncoderTrigger").Checked = True
                                        SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numEncoderPitch").Measurement = 250
                                        OK(f)
                                    End Sub)
        Assert.Equal("1", Stored("EncoderTrigger"))
        Assert.Equal("250", Stored("EncoderPitch"))
    End Sub

    <Fact>
    Public Sub STEPSettingStoresTheSignalFilter()
        Run(New STEPSettingForm, Sub(f)
                                     SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numSTEPFilter").Measurement = 30
                                     OK(f)
                                 End Sub)
        Assert.Equal("30", Stored("STEPSignalFilter"))
    End Sub

    <Fact>
    Public Sub FileSaveWritesTheSceneAndFileLoadReadsItBack()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "fz-dlgA-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            Dim sceneNo As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
            FZ_PanDAForm.FZ_PanDAForm.SetSceneTitle(sceneNo, "Saved scene")

            Dim save As New FileSaveForm With {.SaveFolder = folder}
            Assert.Equal(DialogResult.OK, Run(save, Sub(f)
                                                        SetupUITest.Find(Of RadioButton)(f, "rdoScene").Checked = True
                                                        OK(f)
                                                    End Sub))
            Dim file As String = Path.Combine(folder, "Scene" & sceneNo & ".scn")
            Assert.True(IO.File.Exists(file))
            Assert.Equal(folder, save.SaveFolder)

            FZ_PanDAForm.FZ_PanDAForm.SetSceneTitle(sceneNo, "Changed")
            Dim load As New FileLoadForm With {.FilePath = file}
            Assert.Equal(DialogResult.OK, Run(load, Sub(f) OK(f)))
            Assert.Equal("Saved scene", FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(sceneNo))
            Assert.Equal(FZ_SharedClass.FILE_EXT.SCN, load.Kind)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub CameraConnectAssignsAListedCamera()
        SystemDataManager.Instance.Clear()
        FZ_FormBase.FZ_FormBase.SetSystemData(Pan, "cameraID1", "")
        Run(New CameraConnectForm, Sub(f)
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
        SetupUITest.SetN(0, "pulseWidth0", 5)
        Run(New CameraSettingForm, Sub(f)
                                       Dim num As FZ_CustomControl.NumericBox = SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numPulseWidth")
                                       Assert.Equal(5.0, num.Measurement)
                                       num.Measurement = 20
                                       OK(f)
                                   End Sub)
        Assert.Equal(20.0, SetupUITest.GetN(0, "pulseWidth0"))
    End Sub

    <Fact>
    Public Sub CameraSettingCancelPutsTheCameraUnitBack()
        SetupUITest.SetN(0, "pulseWidth0", 5)
        Run(New CameraSettingForm, Sub(f)
                                       SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numPulseWidth").Measurement = 20
                                       ' the control writes at once; Cancel must undo it
                                       Assert.Equal(20.0, SetupUITest.GetN(0, "pulseWidth0"))
                                       SetupUITest.Click(SetupUITest.Find(Of Control)(f, "btnCancel"))
                                   End Sub)
        Assert.Equal(5.0, SetupUITest.GetN(0, "pulseWidth0"))
    End Sub

    <Fact>
    Public Sub CameraSettingAnalogStoresTheStepDelayOfTheChosenCamera()
        Run(New CameraSettingAnalogForm, Sub(f)
                                             SetupUITest.Find(Of ComboBox)(f, "cmbCameraNo").SelectedIndex = 1
                                             SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numStepDelay").Measurement = 10
                                             OK(f)
                                         End Sub)
        Assert.Equal(10.0, SetupUITest.GetN(0, "strobeDelay1"))
    End Sub

    <Fact>
    Public Sub CameraSettingIEEE1394StoresTheWhiteBalance()
        Run(New CameraSettingIEEE1394Form, Sub(f)
                                               SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numRed").Measurement = 120
                                               SetupUITest.Find(Of FZ_CustomControl.NumericBox)(f, "numBlue").Measurement = 95
                                               OK(f)
                                           End Sub)
        Assert.Equal("120,1,95", SetupUITest.GetS(0, "whiteBalance"))
    End Sub

End Class
