Imports System.Reflection
Imports FZ_CustomControl

''' <summary>
''' 061: the flow list made from the stand-in's scene, typing on the keyboard screen, and
''' an expression entered in a CalculationBox stored in the unit.
''' </summary>
Public Class FlowControlTests

    ''' <summary>
    ''' Clicks a control the way a user does (ImageButton and TextBox have no PerformClick).
    ''' </summary>
    Private Shared Sub ClickOn(ByVal ctl As Control)
        ' Control.OnClick is protected, so it is invoked through reflection with empty event args.
        ' This raises Click on any control, including ones with no PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Finds the named control anywhere under the form, searching child containers too, and clicks
    ''' the first match. With no match, the index 0 throws.
    ''' </summary>
    Private Shared Sub ClickKey(ByVal form As Form, ByVal name As String)
        ClickOn(form.Controls.Find(name, True)(0))
    End Sub

    ''' <summary>
    ''' Scene: camera, a folder holding one search, then a unit after the folder.
    ''' </summary>
    Private Shared Sub MakeScene()
        ' The number of the current scene, which is cleared next.
        Dim sceneNo As Integer = FZ_PanDAForm.FZ_PanDAForm.GetSceneNo()
        ' A cleared scene holds one camera unit (unit 0).
        FZ_PanDAForm.FZ_PanDAForm.ClearScene(sceneNo)
        ' Inserting at 1 to 4 after the camera unit gives five units: camera, folder start,
        ' search, folder end, search.
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(1, "FolderStart")
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(2, "Search")
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(3, "FolderEnd")
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(4, "Search")
        ' Titles are set so the flow items' texts can be checked against them.
        FZ_FormBase.FZ_FormBase.SetUnitTitle(2, "Mark")
        FZ_FormBase.FZ_FormBase.SetUnitTitle(4, "Edge")
    End Sub

    <Fact>
    Public Sub MakeUnitFlowListsTheSceneWithTitlesAndFolders()
        MakeScene()
        ' The flow control is hosted on a shown form before MakeUnitFlow builds its items.
        Using form As New Form()
            Dim flow As New UnitFlow()
            form.Controls.Add(flow)
            form.Show()
            flow.MakeUnitFlow()

            Dim count As Integer = FZ_FormBase.FZ_FormBase.GetUnitCount()
            Assert.Equal(5, count)
            ' Each item's text and unit number must match the unit's title and index.
            For i As Integer = 0 To count - 1
                Assert.Equal(FZ_FormBase.FZ_FormBase.GetUnitTitle(i), flow.GetUnitFlowItem(i).Text)
                Assert.Equal(i, flow.GetUnitFlowItem(i).UnitNo)
            Next
            Assert.Equal("Mark", flow.GetUnitFlowItem(2).Text)
            ' Asking for an item one past the last unit returns Nothing.
            Assert.Null(flow.GetUnitFlowItem(count))

            ' The search inside the folder hangs under the folder start, which knows its end.
            Dim folder As UnitFlowItem = flow.GetUnitFlowItem(1)
            Assert.True(folder.isFolder)
            ' The folder start records unit 3, where its folder ends.
            Assert.Equal(3, folder.last_unitno)
            Assert.Equal(1, flow.GetUnitFlowItem(2).Level)
            Assert.Same(folder, flow.GetUnitFlowItem(2).Parent)
            ' The search after the folder end is back at level 0, with no folder above it.
            Assert.Equal(0, flow.GetUnitFlowItem(4).Level)

            ' Selecting unit 4 makes it the first selected item, and selecting -1 clears the
            ' selection.
            flow.UnitSelect(4)
            Assert.Equal(4, flow.SelectUnitNo)
            Assert.Same(flow.GetUnitFlowItem(4), flow.SelectedItemArray(0))
            flow.UnitSelect(-1)
            Assert.Equal(-1, flow.SelectUnitNo)
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub KeyboardTypesAWordIntoTextString()
        Using key As New Keyboard()
            ' Single-line input of at most 16 characters.
            key.MultiLine = False
            key.MaxLength = 16
            key.Show()
            ' The key buttons W, O, R and D, clicked in order, build "word". The keyboard's OK
            ' then sets DialogResult.OK.
            For Each name As String In New String() {"btnAW", "btnAO", "btnAR", "btnAD"}
                ClickKey(key, name)
            Next
            ClickKey(key, "btnOK")

            Assert.Equal("word", key.TextString)
            Assert.Equal(DialogResult.OK, key.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub KeyboardRefusesKeysBeyondMaxLength()
        Using key As New Keyboard()
            ' Starting from "ab" with a limit of 3, the C key fits to give "abc". The D key is
            ' refused and shows lblTooLong.
            key.MaxLength = 3
            key.TextString = "ab"
            key.Show()
            ClickKey(key, "btnAC")
            ClickKey(key, "btnAD")

            Assert.Equal("abc", key.TextString)
            Assert.True(key.Controls.Find("lblTooLong", True)(0).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CalculationBoxOfTheBranchSetupStoresTheEnteredExpression()
        MakeScene()
        ' The Branch unit goes at 5, after the scene's five units. Its expression starts empty and
        ' both branch targets at -1.
        FZ_PanDAForm.FZ_PanDAForm.InsertUnit(5, "Branch")
        FZ_FormBase.FZ_FormBase.SetUnitData(5, "expressionA", "")
        FZ_FormBase.FZ_FormBase.SetUnitData(5, "unitBranchOK", -1.0)
        FZ_FormBase.FZ_FormBase.SetUnitData(5, "unitBranchNG", -1.0)
        ' Set before the form is built, so the form edits unit 5.
        ProcItemForm.Initialize.unitNo = 5
        Using form As New Branch_UI.NormalForm()
            form.Show()
            Dim box As CalculationBox = CType(form.Controls.Find("CalcBoxA", True)(0), CalculationBox)

            ' The edit dialog is modal: answer it from the message loop while it is open.
            Dim answer As EventHandler = Sub(s, e)
                                             ' Only a visible CalcDialog is answered. Its
                                             ' expression is written before its OK is clicked.
                                             For Each f As Form In Application.OpenForms
                                                 Dim dlg As CalcDialog = TryCast(f, CalcDialog)
                                                 If dlg IsNot Nothing AndAlso dlg.Visible Then
                                                     dlg.CalculateStr = "(U2.X+U4.X)/2"
                                                     CType(dlg.Controls.Find("btnOK", True)(0), Button).PerformClick()
                                                     Exit For
                                                 End If
                                             Next
                                         End Sub
            ' ClickOn on the box's first child opens the modal dialog and blocks until it closes.
            ' The Idle handler is what closes it, and it is removed right after so later idle
            ' events do nothing.
            AddHandler Application.Idle, answer
            ClickOn(box.Controls(0))
            RemoveHandler Application.Idle, answer
            ' The form's OK stores the entered expression in unit 5.
            ClickKey(form, "btnOK")

            Dim stored As String = ""
            ' stored is filled by reference with unit 5's expressionA.
            FZ_FormBase.FZ_FormBase.GetUnitData(5, "expressionA", stored)
            Assert.Equal("(U2.X+U4.X)/2", stored)
        End Using
    End Sub

End Class
