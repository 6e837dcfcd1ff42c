Imports FZ_CustomControl

''' <summary>
''' 032 DisplayImageFile: file count, files 0 to 3, camera number, preview.
''' </summary>
Public Class DisplayImageFileUITests

    ''' <summary>
    ''' Each call builds a new DisplayImageFile form for Run.
    ''' </summary>
    Private Shared Function Make() As DisplayImageFile_UI.NormalForm
        Return New DisplayImageFile_UI.NormalForm()
    End Function

    ''' <summary>
    ''' Picks a file of the image folder through the FileDialog's explorer.
    ''' </summary>
    Private Shared Sub Choose(ByVal file As FZ_CustomControl.FileDialog, ByVal name As String)
        ' An empty file with the given name is written into the image folder first, so the
        ' explorer has that file to pick.
        Dim folder As String = FZ_FormBase.FZ_FormBase.GetFzPath(FZ_FormBase.FZ_FormBase.FzPathKind.ImageFiles)
        IO.File.WriteAllText(IO.Path.Combine(folder, name), "")
        ' The FileDialog's second child is the button that opens the explorer; the explorer's name
        ' box gets the file name and its OK is pressed.
        AnswerDialog(Sub() CType(file.Controls(1), Button).PerformClick(),
                     Sub(dlg)
                         Find(Of TextBox)(dlg, "txtFile").Text = name
                         Find(Of Button)(dlg, "btnOK").PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub FileCountIsKeptOnOkAndDroppedOnCancel()
        ' Cancel runs before OK, with fileNum prepared as 1.
        For Each button As String In {"btnCancel", "btnOK"}
            Dim unit As Integer = Run("DisplayImageFile", AddressOf Make, Sub(f)
                                                                             ' With three files, panels up to pnlImage2 are
                                                                             ' enabled and pnlImage3 is not, because the panels
                                                                             ' are numbered from 0.
                                                                             Find(Of ValueSetControl)(f, "vsFileNum").Value = 3
                                                                             Assert.True(Find(Of Control)(f, "pnlImage2").Enabled)
                                                                             Assert.False(Find(Of Control)(f, "pnlImage3").Enabled)
                                                                         End Sub, button, Sub(u) SetN(u, "fileNum", 1))
            ' Only OK keeps the count of 3; Cancel leaves the prepared 1.
            Assert.Equal(If(button = "btnOK", 3.0, 1.0), GetN(unit, "fileNum"))
        Next
    End Sub

    <Fact>
    Public Sub ChosenFilesAreKept()
        Dim unit As Integer = Run("DisplayImageFile", AddressOf Make, Sub(f)
                                                                         ' fileNum is prepared as 4, so file3, the fourth
                                                                         ' file, is within the count.
                                                                         Choose(Find(Of FZ_CustomControl.FileDialog)(f, "file0"), "first.bmp")
                                                                         Choose(Find(Of FZ_CustomControl.FileDialog)(f, "file3"), "last.bmp")
                                                                         ' A camera number is for .ifz files only.
                                                                         Assert.False(Find(Of ValueSetControl)(f, "vsCameraNo0").Enabled)
                                                                     End Sub, prepare:=Sub(u) SetN(u, "fileNum", 4))
        ' Only the file name, without the folder, is expected in file0 and file3.
        Assert.Equal("first.bmp", GetS(unit, "file0"))
        Assert.Equal("last.bmp", GetS(unit, "file3"))
    End Sub

    <Fact>
    Public Sub CameraNumberOfAnIfzFileIsKept()
        Dim unit As Integer = Run("DisplayImageFile", AddressOf Make, Sub(f)
                                                                         ' The camera number starts disabled and must be
                                                                         ' enabled once an .ifz file is chosen for file1; its
                                                                         ' value of 2 is then stored in cameraNo1.
                                                                         Dim camera As ValueSetControl = Find(Of ValueSetControl)(f, "vsCameraNo1")
                                                                         Assert.False(camera.Enabled)
                                                                         Choose(Find(Of FZ_CustomControl.FileDialog)(f, "file1"), "scene.ifz")
                                                                         Assert.True(camera.Enabled)
                                                                         camera.Value = 2
                                                                     End Sub, prepare:=Sub(u) SetN(u, "fileNum", 2))
        Assert.Equal("scene.ifz", GetS(unit, "file1"))
        Assert.Equal(2.0, GetN(unit, "cameraNo1"))
    End Sub

    <Fact>
    Public Sub PreviewShowsTheChosenImage()
        Run("DisplayImageFile", AddressOf Make, Sub(f)
                                                   ' subNo starts at 0 and follows the chosen image, so
                                                   ' rdoImage2 makes it 2.
                                                   Dim img As SetupImageWindow = Find(Of SetupImageWindow)(f, "imgMain")
                                                   Assert.Equal(0, img.subNo)
                                                   Find(Of RadioButton)(f, "rdoImage2").PerformClick()
                                                   Assert.Equal(2, img.subNo)
                                               End Sub, prepare:=Sub(u) SetN(u, "fileNum", 4))
    End Sub

End Class
