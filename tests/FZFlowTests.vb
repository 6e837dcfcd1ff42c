Imports System.IO
Imports System.Reflection
Imports FZ_Flow
Imports FZ_CustomControl
Imports FZ_Tests.MainScreen

''' <summary>
''' FZ-Flow.exe's flow editor (031 FZ_FlowForm) on the stand-in's current scene, driven
''' through its buttons, check boxes, item tree and flow lists as the user drives them, and read
''' back through the stand-in.
''' </summary>
Public Class FZFlowTests

    ''' <summary>
    ''' Instance and NonPublic together reach Control's protected OnMouseDown, OnMouseUp and
    ''' OnDragDrop, which Mouse and the drag test call through reflection.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>
    ''' Current scene: the camera image unit 0, then a unit of each ident given.
    ''' </summary>
    Private Shared Sub MakeScene(ByVal ParamArray idents As String())
        ' The current scene is emptied first, so units left by earlier tests cannot shift the
        ' numbering. InsertUnit then puts idents(i) at i + 1. MakeScene("Wait", "Wait") gives
        ' units 1 and 2, both Wait, after unit 0.
        FZ_PanDAForm.FZ_PanDAForm.ClearScene(FZ_PanDAForm.FZ_PanDAForm.GetSceneNo())
        For i As Integer = 0 To idents.Length - 1
            FZ_PanDAForm.FZ_PanDAForm.InsertUnit(i + 1, idents(i))
        Next
    End Sub

    ''' <summary>
    ''' The current scene's units as the stand-in holds them (unit 0 left out).
    ''' </summary>
    Private Shared Function Units() As String()
        ' The range starts at 1 and takes GetUnitCount() - 1 values. With units 0 to 2 it reads
        ' the idents of 1 and 2, in flow order.
        Return Enumerable.Range(1, FZ_FormBase.FZ_FormBase.GetUnitCount() - 1).Select(Function(i) FZ_FormBase.FZ_FormBase.GetUnitItemIdent(i)).ToArray()
    End Function

    Private Shared Function OpenFlow() As FZ_FlowForm
        FZSubTests.ForgetClosedForms()
        Dim form As New FZ_FlowForm()
        form.Show()
        ' Pump lets Load and the first layout run, so the lists and tree are filled before a test
        ' looks for rows or nodes.
        Pump(100)
        Return form
    End Function

    Private Shared Sub Mouse(ByVal ctl As Control, ByVal what As String, ByVal p As Point)
        ' The handler is looked up by name on Control and called with a single left click at p and
        ' no wheel delta. DoEvents then runs whatever the handler queued before the caller's next
        ' step.
        GetType(Control).GetMethod(what, Flags).Invoke(ctl, New Object() {New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A point on unit n's row of a flow list (left of its setting button), in the list's own
    ''' coordinates.
    ''' </summary>
    Private Shared Function RowPoint(ByVal flow As UnitFlow, ByVal n As Integer) As Point
        ' Row n is scrolled into view before its Bounds are read, so the point lies inside the
        ' list's visible area.
        flow.EnsureVisible(n)
        Dim row As Rectangle = flow.GetUnitFlowItem(n).Bounds
        ' A row at Top 60 with Height 30 gives the point (Left + 20, 75): its vertical middle, and
        ' far enough left to miss the setting button.
        Return New Point(row.Left + 20, row.Top + row.Height \ 2)
    End Function

    ''' <summary>
    ''' Presses the mouse on unit n of the flow list (UnitFlow1 the scene, UnitFlow2 another one).
    ''' </summary>
    Private Shared Sub PickUnit(ByVal form As Form, ByVal n As Integer, Optional ByVal list As String = "UnitFlow1")
        Dim flow As UnitFlow = Ctl(Of UnitFlow)(form, list)
        Dim p As Point = RowPoint(flow, n)
        ' The events go to flow.Controls(0), the inner control that takes the mouse, and not to
        ' the UnitFlow itself. Down then up at the same point makes a click without a move.
        Mouse(flow.Controls(0), "OnMouseDown", p)
        Mouse(flow.Controls(0), "OnMouseUp", p)
    End Sub

    ''' <summary>
    ''' Selects the processing item of that title in the item tree.
    ''' </summary>
    Private Shared Function PickItem(ByVal form As Form, ByVal title As String) As TreeNode
        Dim tree As ItemTree = Ctl(Of ItemTree)(form, "tvwItemList")
        ' The tree has two levels: the top nodes are kinds and their children are the items. First
        ' throws when no item has that title, which fails the test.
        Dim node As TreeNode = tree.Nodes.Cast(Of TreeNode)().SelectMany(Function(kind) kind.Nodes.Cast(Of TreeNode)()).First(Function(n) n.Text = title)
        ' Setting SelectedNode is how the form learns of the choice. DoEvents lets what the change
        ' queued run before buttons are checked.
        tree.SelectedNode = node
        Application.DoEvents()
        Return node
    End Function

    ''' <summary>
    ''' Presses a button the form has enabled for the selection.
    ''' </summary>
    Private Shared Sub PressEnabled(ByVal form As Form, ByVal name As String)
        Dim button As Control = Ctl(Of Control)(form, name)
        ' The button name is passed as the message, so a failure names the button the selection
        ' left disabled.
        Assert.True(button.Enabled, name)
        Press(button)
    End Sub

    Private Shared Function Selected(ByVal form As Form) As Integer
        Return Ctl(Of UnitFlow)(form, "UnitFlow1").SelectUnitNo
    End Function

    <Fact>
    Public Sub InsertPutsTheTreeItemAtTheSelection()
        MakeScene("Wait", "Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            ' Inserting at unit 2 pushes the old unit 2 down to 3. The new Search takes number 2
            ' and stays selected.
            PickUnit(form, 2)
            PickItem(form, "Search")
            PressEnabled(form, "btnInsert")
            Assert.Equal({"Wait", "Search", "Wait"}, Units())
            Assert.Equal(2, Selected(form))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub TreeItemDraggedOntoTheFlowLandsOnTheRowItIsDroppedOn()
        MakeScene("Wait", "Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            Dim tree As Control = Ctl(Of Control)(form, "tvwItemList")
            Dim flow As UnitFlow = Ctl(Of UnitFlow)(form, "UnitFlow1")
            PickItem(form, "Scroll")
            ' Scroll is selected before this press, so the drag that starts here carries that item
            ' and not a node under the point.
            Mouse(tree, "OnMouseDown", Point.Empty)
            ' Released on unit 2: after a drag out of the tree Mono reports the mouse-up at Y = -1.
            Cursor.Position = flow.PointToScreen(RowPoint(flow, 2))
            ' Any ConfirmForm the drop opens is answered with OK while this Using block is open.
            ' The timer is then disposed, so later dialogs are left alone.
            Using ok As Timer = Confirm("btnOK")
                ' X comes from the cursor, converted to the tree's client coordinates. Y is given
                ' as -1, as Mono reports it.
                Mouse(tree, "OnMouseUp", New Point(tree.PointToClient(Cursor.Position).X, -1))
            End Using
            ' Scroll lands on row 2, between the two Waits.
            Assert.Equal({"Wait", "Scroll", "Wait"}, Units())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub AddAppendsTheTreeItemAtTheEnd()
        MakeScene("Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            PickItem(form, "Search")
            ' Add ignores the row selection and appends after the last unit. Here that is unit 2,
            ' which is then selected.
            PressEnabled(form, "btnAdd")
            Assert.Equal({"Wait", "Search"}, Units())
            Assert.Equal(2, Selected(form))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub NewFolderIsMadeAtTheSelection()
        MakeScene("Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            PickUnit(form, 1)
            ' A new folder at unit 1 is a FolderStart and FolderEnd pair placed before Wait, and
            ' its start row is marked as a folder.
            PressEnabled(form, "btnNewFolder")
            Assert.Equal({"FolderStart", "FolderEnd", "Wait"}, Units())
            Assert.True(Ctl(Of UnitFlow)(form, "UnitFlow1").GetUnitFlowItem(1).isFolder)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    ''' <summary>
    ''' The unit's setup program starts through the core's Execute (here ended by the test, which
    ''' the editor reports as a failed start).
    ''' </summary>
    <Fact>
    Public Sub PropertyStartsTheSelectedUnitsSetupProgram()
        MakeScene("Search", "Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            PickUnit(form, 2)
            Dim seen As New List(Of Form)
            Using failed As Timer = Confirm("btnOK", seen)
                ' The program name is followed by the selected unit number, so unit 2 gives
                ' "Wait_UI.exe 2".
                Assert.EndsWith("Wait_UI.exe 2", FZOperationTests.StartedChild(Sub() PressEnabled(form, "btnProperty"), "Wait_UI.exe"))
            End Using
            ' seen collects the answered ConfirmForms; exactly one means one failed-start message,
            ' and no other confirmation.
            Assert.Single(seen)
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub UnitsAndFoldersMoveUpAndDownByButtonAndByDrag()
        ' The units are Search (1), FolderStart (2), Wait (3) and FolderEnd (4).
        MakeScene("Search", "FolderStart", "Wait", "FolderEnd")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            ' The folder (units 2-4) goes up past unit 1 and back down.
            PickUnit(form, 2)
            ' The whole folder moves as a block: units 2 to 4 become 1 to 3, and Search drops to
            ' 4. The selection follows the folder start to 1.
            PressEnabled(form, "btnMoveUp")
            Assert.Equal({"FolderStart", "Wait", "FolderEnd", "Search"}, Units())
            Assert.Equal(1, Selected(form))
            ' One move down with the folder still selected puts it back behind Search.
            PressEnabled(form, "btnMoveDown")
            Assert.Equal({"Search", "FolderStart", "Wait", "FolderEnd"}, Units())

            ' Unit 1 dropped on the end of the flow.
            Dim flow As UnitFlow = Ctl(Of UnitFlow)(form, "UnitFlow1")
            Dim tree As Control = flow.Controls(0)
            ' The drop point lies on row 5, one past unit 4, the last unit.
            Dim drop As Point = tree.PointToScreen(RowPoint(flow, 5))
            ' The DataObject wraps unit 1's UnitFlowItem as the dragged data, with Move both
            ' allowed and chosen. DragEventArgs takes screen coordinates, hence PointToScreen
            ' above. Calling OnDragDrop directly skips the drag loop.
            GetType(Control).GetMethod("OnDragDrop", Flags).Invoke(tree, New Object() {New DragEventArgs(New DataObject(flow.GetUnitFlowItem(1)), 0, drop.X, drop.Y, DragDropEffects.Move, DragDropEffects.Move)})
            Application.DoEvents()
            Assert.Equal({"FolderStart", "Wait", "FolderEnd", "Search"}, Units())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub RenameSetsTheTitleAndAnEmptyNameRestoresTheDefault()
        MakeScene("Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            PickUnit(form, 1)
            ' The same unit is renamed twice: first to "Pause", then with an empty name.
            For Each name As String In {"Pause", ""}
                AnswerDialog(Sub() PressEnabled(form, "btnRename"),
                             Sub(dlg)
                                 ' TextString is set directly in place of typing on the soft
                                 ' keyboard, and then OK is pressed.
                                 Ctl(Of SoftKeyboard)(dlg, "skbDestination").TextString = name
                                 Press(Ctl(Of Control)(dlg, "btnOK"))
                             End Sub)
                ' After the empty name, the title must equal the default title for the Wait ident.
                Assert.Equal(If(name = "", UnitFlowItem.GetDefaultTitle("Wait"), name), FZ_FormBase.FZ_FormBase.GetUnitTitle(1))
            Next
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesOnlyOnYes()
        MakeScene("Search", "Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            PickUnit(form, 1)
            ' No comes first, then Yes. If No also deleted, the Yes would remove Wait as well and
            ' leave an empty list, so the single check below covers both answers.
            For Each answer As String In {"btnNo", "btnYes"}
                AnswerDialog(Sub() PressEnabled(form, "btnDelete"), Sub(dlg) Press(Ctl(Of Control)(dlg, answer)))
            Next
            Assert.Equal({"Wait"}, Units())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub CopyThenPasteInsertsACopyAtTheSelection()
        MakeScene("Search", "Wait")
        ' The title is set before the form opens, so the copy must carry the title and not only
        ' the ident.
        FZ_FormBase.FZ_FormBase.SetUnitTitle(1, "Mark")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            PickUnit(form, 1)
            PressEnabled(form, "btnCopy")
            ' Row 3 lies one past Wait, unit 2, so the paste appends. The copy becomes unit 3 with
            ' title "Mark".
            PickUnit(form, 3)
            PressEnabled(form, "btnPaste")
            Assert.Equal({"Search", "Wait", "Search"}, Units())
            Assert.Equal("Mark", FZ_FormBase.FZ_FormBase.GetUnitTitle(3))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub MultiSelectLetsOneDeleteTakeSeveralUnits()
        MakeScene("Search", "Wait", "Scroll")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            ' Pressing chkSelCnt switches the scene list to multiple selection.
            Press(Ctl(Of Control)(form, "chkSelCnt"))
            Assert.True(Ctl(Of UnitFlow)(form, "UnitFlow1").MultiSelect)
            ' Unit 0 stays selected from before; a second press takes it out.
            PickUnit(form, 0)
            PickUnit(form, 1)
            ' With units 1 and 3 selected, one delete answered Yes removes both Search and Scroll
            ' and leaves Wait.
            PickUnit(form, 3)
            AnswerDialog(Sub() PressEnabled(form, "btnDelete"), Sub(dlg) Press(Ctl(Of Control)(dlg, "btnYes")))
            Assert.Equal({"Wait"}, Units())
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub NavigationSelectsFirstLastPreviousAndNext()
        MakeScene("Search", "Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            PickUnit(form, 1)
            ' The selectable rows go one past the last unit. With units 0 to 2, Bottom selects 3,
            ' Up gives 2, Top gives 0 and Down gives 1.
            PressEnabled(form, "btnBottom")
            Assert.Equal(3, Selected(form))
            PressEnabled(form, "btnUp")
            Assert.Equal(2, Selected(form))
            PressEnabled(form, "btnTop")
            Assert.Equal(0, Selected(form))
            PressEnabled(form, "btnDown")
            Assert.Equal(1, Selected(form))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub SearchFindsTheNextAndPreviousUnitOfTheTreeItemsKind()
        MakeScene("Search", "Wait", "Search")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            ' The search follows the kind of the tree item, not the selected unit.
            PickItem(form, "Search")
            PickUnit(form, 0)
            ' From row 0, searching down finds Search at 1, then skips Wait at 2 to reach 3.
            ' Searching up goes back to 1.
            PressEnabled(form, "btnSearchDown")
            Assert.Equal(1, Selected(form))
            PressEnabled(form, "btnSearchDown")
            Assert.Equal(3, Selected(form))
            PressEnabled(form, "btnSearchUp")
            Assert.Equal(1, Selected(form))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub UnitsOfAnotherSceneAreInsertedFromItsFlow()
        Dim scene As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
        ' Scene 30 or 31, chosen so that it is never the current scene.
        Dim other As Integer = If(scene = 31, 30, 31)
        MakeScene("Scroll")
        ' Scroll is built in the current scene and copied to the other scene. Only then is the
        ' current scene rebuilt with Wait.
        FZ_PanDAForm.FZ_PanDAForm.CopyScene(scene, other)
        MakeScene("Wait")
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            ' The second flow list stays hidden until chkUseOtherScene is pressed.
            Assert.False(Ctl(Of Control)(form, "UnitFlow2").Visible)
            Press(Ctl(Of Control)(form, "chkUseOtherScene"))
            Dim scenes As ComboBox = Ctl(Of ComboBox)(form, "cmbScene")
            Assert.True(scenes.Visible)
            ' The scene entries begin with their number and a dot, so "31." picks scene 31 and
            ' not, say, scene 3.
            scenes.SelectedItem = scenes.Items.Cast(Of String)().First(Function(s) s.StartsWith(other & "."))
            ' Unit 1 of the other scene is the source, and unit 1 of the current scene is where it
            ' goes. The insert therefore puts Scroll before Wait.
            PickUnit(form, 1, "UnitFlow2")
            PickUnit(form, 1)
            Using done As Timer = Confirm("btnOK")
                PressEnabled(form, "btnInsert")
            End Using
            Assert.Equal({"Scroll", "Wait"}, Units())
        Finally
            CloseScreen(form)
            ' The other scene is cleared again even if the test failed, so later tests see it
            ' empty.
            FZ_PanDAForm.FZ_PanDAForm.ClearScene(other)
        End Try
    End Sub

    <Fact>
    Public Sub GuideShowsThePictureOfTheTreeItem()
        Dim form As FZ_FlowForm = OpenFlow()
        ' The text data must be open before GetText, because the guide folder's name comes from
        ' it.
        form.OpenTextData("FZ-Flow")
        Dim guide As String = Path.Combine(FZ_FormBase.FZ_FormBase.GetCoreRAPath(), "ITEM_GUIDE", form.GetText("GuideImageFolder"))
        Directory.CreateDirectory(guide)
        ' The 12 by 8 picture exists only for Search. Wait has none, so its guide must show no
        ' image.
        Using bmp As New Bitmap(12, 8)
            bmp.Save(Path.Combine(guide, "Search.png"), Imaging.ImageFormat.Png)
        End Using
        Try
            Dim picture As ImagePanel = Ctl(Of ImagePanel)(form, "ImagePanel1")
            Assert.False(picture.Visible)
            Press(Ctl(Of Control)(form, "chkShowGuide"))
            Assert.True(picture.Visible)
            PickItem(form, "Search")
            Assert.Equal(New Size(12, 8), picture.PanelImage.Size)
            PickItem(form, "Wait")
            Assert.Null(picture.PanelImage)
        Finally
            CloseScreen(form)
            File.Delete(Path.Combine(guide, "Search.png"))
        End Try
    End Sub

    ''' <summary>
    ''' Each check box switches its size and keeps it in the system data (pressed twice, it ends
    ''' as it was).
    ''' </summary>
    <Fact>
    Public Sub ListAndIconSizesSwitchAndAreKeptInTheSystemData()
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            ' Two passes press each check box twice. Each state is checked in turn, and the box
            ' ends as it started.
            For i As Integer = 1 To 2
                Dim list As CheckBox = Ctl(Of CheckBox)(form, "chkSizeUnitlist")
                Press(list)
                ' A checked list box means 47-pixel rows; unchecked means 30.
                Assert.Equal(If(list.Checked, 47, 30), Ctl(Of UnitFlow)(form, "UnitFlow1").ItemHeight)
                Dim icons As CheckBox = Ctl(Of CheckBox)(form, "chkSizeImgProc")
                Press(icons)
                ' A checked icon box means icons 40 pixels wide; unchecked means 24.
                Assert.Equal(If(icons.Checked, 40, 24), Ctl(Of ItemTree)(form, "tvwItemList").ImageList.ImageSize.Width)
                Dim stored As String = ""
                FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "FlowUnitListSize", stored)
                ' The stored value is the Boolean's text, "True" or "False".
                Assert.Equal(list.Checked.ToString(), stored)
                FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "FlowProcListSize", stored)
                Assert.Equal(icons.Checked.ToString(), stored)
            Next
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub ShiftAllAreasMovesTheFiguresOfTheScene()
        MakeScene("Search")
        ' Unit 1 gets figure 0 with six values. The shift below changes only the last four.
        FZ_FormBase.FZ_FormBase.SetUnitFigure(1, 0, New Integer() {(1 << 16) Or 24, 8, 10, 20, 110, 120})
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            AnswerDialog(Sub() Press(Ctl(Of Control)(form, "btnChangeAllFigureLocate")),
                         Sub(dlg)
                             ' "5" typed over the 0 shown, then MenuOK pressed with the mouse.
                             SetupUITest.TypeInto(dlg, Ctl(Of NumericUpDown)(dlg, "nudMoveX"), "5")
                             ' X is typed in and Y is set directly. With X 5 and Y -3, the third
                             ' and fifth values gain 5 (10 to 15, 110 to 115), the fourth and
                             ' sixth lose 3 (20 to 17, 120 to 117), and the first two stay.
                             Ctl(Of NumericUpDown)(dlg, "nudMoveY").Value = -3
                             ' WM_LBUTTONDOWN and then WM_LBUTTONUP are posted, so OK gets a real
                             ' mouse click through its message queue.
                             SetupUITest.Post(Ctl(Of Control)(dlg, "btnOK"), &H201)
                             SetupUITest.Post(Ctl(Of Control)(dlg, "btnOK"), &H202)
                         End Sub)
            Assert.Equal({(1 << 16) Or 24, 8, 15, 17, 115, 117}, SetupUITest.StoredFigure(1, 0))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub HelpShowsTheFlowEditorsHelp()
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            Dim reply As String = Path.Combine(FZ_FormBase.FZ_FormBase.GetCoreRAPath(), "fzstub-reply.txt")
            ' The reply file is deleted first, so only this press's line is read.
            File.Delete(reply)
            Press(Ctl(Of Control)(form, "btnHelp"))
            ' The text data is opened to look up the help name that the button should have sent.
            form.OpenTextData("FZ-Flow")
            Assert.Equal({"ShowHelp " & form.GetText("HelpFlow")}, File.ReadAllLines(reply))
        Finally
            CloseScreen(form)
        End Try
    End Sub

    <Fact>
    Public Sub CloseEndsTheEditor()
        Dim form As FZ_FlowForm = OpenFlow()
        Try
            Press(Ctl(Of Control)(form, "btnClose"))
            ' Closing may either hide the form or dispose it, and both are accepted.
            Assert.True(form.IsDisposed OrElse Not form.Visible)
        Finally
            CloseScreen(form)
        End Try
    End Sub

End Class
