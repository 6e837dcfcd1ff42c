Imports System.Reflection
Imports FZ_PanDASupport
Imports FZ_PanDASupport.FZ_SharedClass

''' <summary>
''' 054: the start-up dialog stores the start screen where the launcher reads it, the scene
''' maintenance dialog renames a scene in the core, ConfirmForm answers with the button pressed,
''' SaveProgressForm runs its save callback and reports the result, the launcher's reload sees what
''' another process stored, and an image window hands its view to the core.
''' </summary>
Public Class PanDASupportTests

    ''' <summary>
    ''' A screen that an earlier test closed stays the event window of 056's components (a running
    ''' program keeps its main form open), and every dialog's Load would touch its handle; it is
    ''' dropped so these dialogs load.
    ''' </summary>
    Public Sub New()
        For Each t As Type In GetType(FZ_PanDAForm.MeasureInit).Assembly.GetTypes()
            Dim fld As FieldInfo = t.GetField("_userForm", BindingFlags.Static Or BindingFlags.NonPublic)
            If fld IsNot Nothing AndAlso TypeOf fld.GetValue(Nothing) Is Form AndAlso CType(fld.GetValue(Nothing), Form).IsDisposed Then
                fld.SetValue(Nothing, Nothing)
            End If
        Next
    End Sub

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' A click as the user makes it (ImageButton and the keyboard field have no PerformClick).
    ''' </summary>
    Private Shared Sub Click(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Answers every ConfirmForm that opens with the named button and keeps its message; a form
    ''' without that button visible is closed with Abort.
    ''' </summary>
    Private Shared Function AnswerConfirm(ByVal buttonName As String, ByVal shown As List(Of String)) As Timer
        Dim tmr As New Timer() With {.Interval = 50}
        AddHandler tmr.Tick, Sub(s, e)
                                 For Each f As Form In Application.OpenForms
                                     If TypeOf f Is ConfirmForm AndAlso f.Visible Then
                                         shown.Add(CType(f, ConfirmForm).Message)
                                         Dim btn As Control = Find(f, buttonName)
                                         If btn.Visible Then Click(btn) Else f.DialogResult = DialogResult.Abort
                                         Exit For
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    <Fact>
    Public Sub StartupFormSavesTheStartScreenThatStartupSystemDataLoads()
        Dim data As New Startup_SystemData
        data.Load()
        data.ConfigScreenSetting = "0"
        data.Save()

        Dim shown As New List(Of String)
        Using tmr As Timer = AnswerConfirm("btnOK", shown)
            Using form As New StartupForm("FZ2")
                form.Show()
                CType(Find(form, "rdoOperation"), RadioButton).Checked = True
                Click(Find(form, "btnOK"))
            End Using
        End Using
        ' Only the save confirmation, no error from loading the dialog.
        Assert.Equal(1, shown.Count)

        SystemDataManager.Instance.Clear()
        data = New Startup_SystemData
        data.Load()
        Assert.Equal("1", data.ConfigScreenSetting)
        Assert.Equal(1, data.execMeasureOut)
    End Sub

    <Fact>
    Public Sub StartupFormThatCannotLoadTheStoredSettingsClosesAfterTheError()
        Dim data As New Startup_SystemData
        data.Load()
        Dim scene As Integer = data.InitialSceneNo
        data.InitialSceneNo = 999
        data.Save()
        Dim shown As New List(Of String)
        Dim leftOpen As Boolean = False
        Try
            Using tmr As Timer = AnswerConfirm("btnOK", shown), form As New StartupForm("FZ2"), late As New Timer() With {.Interval = 2000}
                AddHandler late.Tick, Sub()
                                          late.Stop()
                                          leftOpen = form.Visible
                                          form.Close()
                                      End Sub
                late.Start()
                form.ShowDialog()
            End Using
        Finally
            data.InitialSceneNo = scene
            data.Save()
        End Try
        Assert.Equal(1, shown.Count)
        Assert.False(leftOpen)
    End Sub

    <Fact>
    Public Sub StartupFormListsTheModulesAndStoresTheOneChosen()
        FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", "ioIdent2", "UdpNormal")
        Using tmr As Timer = AnswerConfirm("btnOK", New List(Of String))
            Using form As New StartupForm("FZ2")
                form.Show()
                Dim ether As ComboBox = CType(Find(form, "cmbModuleEther"), ComboBox)
                Assert.Equal(New Object() {"UdpNormal", "UdpNormal2", "UdpPlcLink"}, ether.Items.Cast(Of Object)().ToArray())
                ether.SelectedIndex = 2
                Click(Find(form, "btnOK"))
            End Using
        End Using
        Dim stored As String = ""
        FZ_FormBase.FZ_FormBase.GetSystemData("IoModule", "ioIdent2", stored)
        ' Setup programs (055) read the module too: the fitted one is put back.
        FZ_FormBase.FZ_FormBase.SetSystemData("IoModule", "ioIdent2", "UdpNormal")
        Assert.Equal("UdpPlcLink", stored)
    End Sub

    <Fact>
    Public Sub LanguageSettingFormListsTheLanguagesAndStoresTheOneChosen()
        Using form As New LanguageSettingForm()
            form.Show()
            Dim languages As ComboBox = CType(Find(form, "cmbLanguage"), ComboBox)
            Assert.Equal(New Object() {"Japanese", "English"}, languages.Items.Cast(Of Object)().ToArray())
            languages.SelectedIndex = 1
            Click(Find(form, "btnOK"))
        End Using
        SystemDataManager.Instance.Clear()
        Dim data As New Language_SystemData
        data.Load()
        Assert.Equal(1, data.Language)
    End Sub

    <Fact>
    Public Sub SceneMaintenanceFormRenamesTheScene()
        Dim sceneNo As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
        FZ_PanDAForm.FZ_PanDAForm.SetSceneTitle(sceneNo, "Before")

        ' The on-screen keyboard the name field opens gets the new name and OK.
        Dim tmr As New Timer() With {.Interval = 50}
        AddHandler tmr.Tick, Sub(s, e)
                                 For Each f As Form In Application.OpenForms
                                     If TypeOf f Is FZ_CustomControl.Keyboard AndAlso f.Visible Then
                                         CType(f, FZ_CustomControl.Keyboard).TextString = "Renamed"
                                         f.DialogResult = DialogResult.OK
                                         Exit For
                                     End If
                                 Next
                             End Sub
        Using form As New SceneMaintenanceForm
            form.Show()
            Dim lst As ListBox = CType(Find(form, "lstScene"), ListBox)
            Assert.Equal(sceneNo, lst.SelectedIndex)

            tmr.Start()
            Dim field As Control = Find(form, "skbScene")
            Click(field.Controls.OfType(Of TextBox)().First())
            tmr.Dispose()

            Assert.Equal("Renamed", FZ_PanDAForm.FZ_PanDAForm.GetSceneTitle(sceneNo))
            Assert.Equal(sceneNo & ".Renamed", lst.Items(sceneNo))
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ConfirmFormReturnsThePressedButton()
        Dim shown As New List(Of String)
        Using tmr As Timer = AnswerConfirm("btnNo", shown)
            Assert.Equal(DialogResult.No, ShowMsg("Delete", "Delete the scene?", ConfirmForm.BUTTON_TYPE.YES_NO))
        End Using
        Using tmr As Timer = AnswerConfirm("btnCancel", shown)
            Assert.Equal(DialogResult.Cancel, ShowMsg("Clear", "Clear the data?", ConfirmForm.BUTTON_TYPE.OK_CANCEL))
        End Using
        Using tmr As Timer = AnswerConfirm("btnOK", shown)
            Assert.Equal(DialogResult.OK, ShowMsg("Error", "Failed.", ConfirmForm.BUTTON_TYPE.OK, True))
        End Using
        Assert.Equal(New String() {"Delete the scene?", "Clear the data?", "Failed."}, shown.ToArray())
    End Sub

    <Fact>
    Public Sub SaveProgressFormRunsItsCallbackAndGivesItsExitCode()
        Dim counts As New List(Of Integer)
        Using frm As New SaveProgressForm(Function(count As Integer)
                                              counts.Add(count)
                                              Return SaveLoad.SaveSettingToFlash() = 0
                                          End Function, Nothing, 1, 3)
            frm.ShowDialog()
            Assert.Equal(0, frm.ExitCode)
        End Using
        Assert.Equal(New Integer() {1, 2, 3}, counts.ToArray())

        ' A step that fails ends the run with ExitCode -1.
        counts.Clear()
        Using frm As New SaveProgressForm(Function(count As Integer)
                                              counts.Add(count)
                                              Return count < 2
                                          End Function, Nothing, 1, 3)
            frm.ShowDialog()
            Assert.Equal(-1, frm.ExitCode)
        End Using
        Assert.Equal(New Integer() {1, 2}, counts.ToArray())
    End Sub

    ''' <summary>
    ''' The launcher clears the shared memory before it reads the start-up data again, so it sees
    ''' what the main program stored in the meantime.
    ''' </summary>
    <Fact>
    Public Sub ClearedManagerReadsWhatAnotherProcessStored()
        Dim data As New Startup_SystemData
        data.Load()
        data.OperationScreen = 0
        data.Save()

        FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "OperationScreen", "1")
        SystemDataManager.Instance.Clear()
        data = New Startup_SystemData
        data.Load()
        Assert.Equal(1, data.OperationScreen)
    End Sub

    <Fact>
    Public Sub ImageWindowHandsItsViewToTheCoreAndReadsItBack()
        Using pnl As New Panel, buttons As New ImageList
            Dim wnd As New ImageWindowControl(3, pnl, buttons)
            wnd.UnitNo = 0
            wnd.ImageMode = IMG_MODE.LastNG
            wnd.SetImageWindow(10, 20, 320, 240, 2.0, 5, 6)

            Dim other As New ImageWindowControl(3, pnl, buttons)
            other.GetImageWindow()
            Assert.True(other.Visible)
            Assert.Equal(IMG_MODE.LastNG, other.ImageMode)
            Assert.Equal(2.0, other.Magnification)
            Assert.Equal(5, other.OriginX)

            wnd.EraseImageWindow()
            other.GetImageWindow()
            Assert.False(other.Visible)
        End Using
    End Sub

End Class
