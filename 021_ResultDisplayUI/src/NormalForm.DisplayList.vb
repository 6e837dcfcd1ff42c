' Backs a result-display editor that keeps 100 numbered display slots (0 to 99) in the unit's
' string data under keys such as "ident"+n and "title"+n, and shows them as list rows. The
' selected row index is held in innerUnitNo, and the add, edit, delete, copy and paste buttons all
' act on that slot. Add, delete and paste write command keys back into the unit data, then rebuild
' the list and redraw the image. Edit maps the row's localized type name to a loader that relabels
' and shows or hides the shared figure or text controls before opening the matching panel.
' IdentArray links each internal ident to its localized name, in both directions.
Imports ProcItemForm
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " フォームの変数定義 "
#Region " その他 "
#End Region
#End Region

#Region " フォームロード "
    ''' <summary>
    ''' Hides every editing panel so only the list view shows at start. Paste stays disabled until a
    ''' copy source has been marked. The ident/name table and the captions are filled before the
    ''' list is built, because RefreshListView turns idents into names through that table.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        imgMain.magnification = -1      '//ズーム機能を自動計算にする
        pnlView.Visible = True
        pnlFigure.Visible = False
        pnlFigSetting.Visible = False
        pnlFigEdit.Visible = False
        pnlFigCursor.Visible = False
        pnlText.Visible = False
        btnPaste.Enabled = False

        '//単位とtitleデータ　※分岐番号は厳守のこと
        IdentArray = New String(,) {{"DisplayBox", GetText("RectangleDisp")}, _
                                    {"DisplayLine", GetText("LineDisp")}, _
                                    {"DisplayCircle", GetText("CircumDisp")}, _
                                    {"DisplayEllipse", GetText("EllipseDisp")}, _
                                    {"DisplayArc", GetText("ArcDisp")}, _
                                    {"DisplayCursor", GetText("CursorDisp")}, _
                                    {"DisplayString", GetText("OpTextDisp")}, _
                                    {"DisplayValue", GetText("MessureDisp")}, _
                                    {"DisplayItem", GetText("ProcItemDisp")}, _
                                    {"DisplayJudge", GetText("TextDisp")}, _
                                    {"DisplayDate", GetText("TimeDisp")}, _
                                    {"", ""}}

        '//Resource反映
        Me.clmTitle.Text = GetText("TitleName")
        Me.clmItem.Text = GetText("ItemName")
        btnEdit.Text = GetText("Edit")
        btnAdd.Text = GetText("Add")
        btnClear.Text = GetText("Delete")
        btnPaste.Text = GetText("Paste")
        btnCopy.Text = GetText("Copy")

        pnlView.TitleText = GetText("ResultDispView")
        lblF1.Text = GetText("LUPosX")
        lblF2.Text = GetText("LUPosY")
        lblF3.Text = GetText("RDPosX")
        lblF4.Text = GetText("RDPosY")
        lblF5.Text = GetText("RDPosY")
        lblF6.Text = GetText("RDPosY")
        LabelEx12.Text = GetText("DispPos")
        LabelEx13.Text = GetText("DispPos")
        LabelEx14.Text = GetText("CentPos")
        rbNumericF.Text = GetText("NumReserved")
        rbCalculateF.Text = GetText("ExpressRes")
        btnPanelFEdit.Text = GetText("Edit")
        btnPanelFOK.Text = GetText("OK")
        btnPanelFCancel.Text = GetText("Cancel")
        btnPanelFTitle.Text = GetText("TitleChange")

        pnlFigure.TitleText = GetText("RectangleDisp")
        skString.Caption = GetText("SetChar")
        lblTxtPosX.Text = GetText("CoordDisp")
        btnPanelSOK.Text = GetText("OK")
        btnPanelSCancel.Text = GetText("Cancel")
        btnPanelSTitle.Text = GetText("TitleChange")
        rbNumeric.Text = GetText("NumReserved")
        rbCalculate.Text = GetText("ExpressRes")
        lblS01.Text = GetText("SetChar") + " : "
        lblS03.Text = GetText("OKChar")
        lblS04.Text = GetText("NGChar")
        skStringOK.Caption = GetText("OKChar")
        skStringNG.Caption = GetText("NGChar")
        lblS02.Text = GetText("JudgeCond")
        ' The date combo is cleared first so it holds exactly the four format entries, in this
        ' order, even if the items were already filled.
        cmbDate.Items.Clear()
        cmbDate.Items.Add(GetText("MDHMS"))
        cmbDate.Items.Add(GetText("MDHM"))
        cmbDate.Items.Add(GetText("HMS"))
        cmbDate.Items.Add(GetText("HM"))
        btnDetail.Text = GetText("DetailSet")
        pnlText.TitleText = GetText("OpTextDisp")
        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        tabDisplay.Text = GetText("ResultDisp")

        clbValue.Caption = GetText("Messure")
        clbJudge.Caption = GetText("JudgEequation")

        tsbNormal.TabControl = tcNormal

        '//親フォームへのクラス作成
        imgMain.unitNo = unitNo
        zoomMain.ImageWindow = imgMain
        figsetSetting.ImageWindow = imgMain

        '**-リストビュー表示
        RefreshListView()

        ' bInit is set only at the end, after captions, the image bindings and the list have all
        ' been set up.
        bInit = True

    End Sub
#End Region

#Region " OK "
    ''' <summary>
    ''' DialogResult is set before Close so that the caller of ShowDialog receives OK here, or
    ''' Cancel in the handler below.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
#End Region

#Region " キャンセル "
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region " ヘルプ "
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Call ShowHelp(HELPFILE)
    End Sub
#End Region

#Region " タブメニュー "
    ''' <summary>
    ''' A control can have only one parent, so adding the shared OK, Cancel and Help buttons to the
    ''' newly selected page moves them there from the previous page.
    ''' </summary>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim intIndex As Integer
        intIndex = tcNormal.SelectedIndex
        ' SelectedIndex is -1 when no page is selected, and TabPages.Item would fail on it.
        If intIndex < 0 Then Exit Sub

        tcNormal.TabPages.Item(intIndex).Controls.Add(btnOK)
        tcNormal.TabPages.Item(intIndex).Controls.Add(btnCancel)
        tcNormal.TabPages.Item(intIndex).Controls.Add(btnHelp)

    End Sub
#End Region

#Region " リストビュー制御 "
    ''' <summary>
    ''' Rebuilds all 100 rows from scratch, one per slot, so a row's list index always equals its
    ''' slot number, which innerUnitNo and the edit/copy handlers rely on.
    ''' </summary>
    Private Sub RefreshListView()
        Dim intIndex As Integer
        Dim litem As ListViewItem
        Dim strIdent As String = " "
        Dim strName As String = " "
        Dim strTitle As String = " "

        listDisplay.Items.Clear()
        intIndex = 0
        Do
            ' An empty ident marks an unused slot. For a used slot, the row text becomes "n.Name"
            ' and the title is added as a second column.
            strIdent = MyClass.UnitDataS("ident" + intIndex.ToString)
            If strIdent <> "" Then
                Call IdentToName(strIdent, strName)
                strName = intIndex.ToString + "." + strName
                litem = New ListViewItem(strName)
                strTitle = MyClass.UnitDataS("title" + intIndex.ToString)
                litem.SubItems.Add(strTitle)
                listDisplay.Items.Add(litem)
            Else
                ' Empty slots still get a row with just "n." so numbering and indices stay
                ' aligned; that row's text has nothing after the dot.
                strName = intIndex.ToString + "."
                litem = New ListViewItem(strName)
                listDisplay.Items.Add(litem)
            End If
            intIndex = intIndex + 1
        Loop Until intIndex > 99
        ' Expects innerUnitNo to be a valid row index from 0 to 99. Focus and scrolling return to
        ' the current slot after the rebuild.
        listDisplay.Items.Item(innerUnitNo).Focused = True          '//フォーカスを強制移動
        listDisplay.EnsureVisible(innerUnitNo)
    End Sub

    ''' <summary>
    ''' Linear search by localized name. The {"",""} sentinel row stops the search and yields an
    ''' empty ident when the name is unknown.
    ''' </summary>
    Private Sub NameToIdent(ByVal name As String, ByRef ident As String)
        Dim intIndex As Integer
        ' Length of a two-dimensional array counts all elements (12 rows × 2 = 24), not rows, so
        ' the loop relies on reaching the sentinel row before running past row 11; the sentinel
        ' must stay last.
        For intIndex = 0 To identArray.Length - 1
            If name = identArray(intIndex, 1) Then
                ident = identArray(intIndex, 0)
                Exit Sub
            ElseIf identArray(intIndex, 1) = "" Then
                ident = ""
                Exit Sub
            End If
        Next intIndex
    End Sub

    ''' <summary>
    ''' Reverse lookup from ident to localized name, with the same sentinel rule: an unknown ident
    ''' gives an empty name.
    ''' </summary>
    Private Sub IdentToName(ByVal ident As String, ByRef name As String)
        Dim intIndex As Integer
        For intIndex = 0 To identArray.Length - 1
            If ident = identArray(intIndex, 0) Then
                name = identArray(intIndex, 1)
                Exit Sub
            ElseIf identArray(intIndex, 0) = "" Then
                name = ""
                Exit Sub
            End If
        Next
    End Sub
#End Region

#Region " 追加 "
    ''' <summary>
    ''' Opens the type chooser and, on OK, writes the chosen ident under "assign"+slot, then
    ''' refreshes the list and the image.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim win As New SelectDisplay(Me)
        Dim strIdent As String
        If win.ShowDialog() = DialogResult.OK Then

            '//全ての項目の基準になる単位面の登録
            strIdent = ""
            ' displayType is read as a localized name and converted to its ident. A name missing
            ' from the table gives an empty ident, which is still written.
            NameToIdent(MyClass.displayType, strIdent)
            If innerUnitNo >= 0 Then
                ' Assigning over the slot marked as copy source clears the mark and disables
                ' Paste, so a later paste cannot copy the replaced content.
                If innerUnitNo = copyFromUnitNo Then
                    copyFromUnitNo = -1
                    btnPaste.Enabled = False
                End If
                MyClass.UnitDataS("assign" + innerUnitNo.ToString) = strIdent
                RefreshListView()
                imgMain.Refresh()
            End If

        End If
        win.Dispose()

    End Sub
#End Region

#Region " 編集 "
    ''' <summary>
    ''' Saves the current settings with StoreSettingData before opening an editor. The slot type is
    ''' then recovered from the row's visible text, not from the unit data.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If innerUnitNo < 0 Then Exit Sub

        '//ユーザー設計書に戻す
        Call MyClass.StoreSettingData()

        Dim strName As String
        Dim iLastIndex As Integer
        strName = listDisplay.Items(innerUnitNo).Text

        ' Takes the text after the last dot. For "12.Line", LastIndexOf gives 2, so the substring
        ' starts at 3 with length 7 - 3 = 4, which yields "Line".
        iLastIndex = strName.LastIndexOf(".") + 1
        strName = strName.Substring(iLastIndex, strName.Length - iLastIndex)

        ' Each branch hides the list view and loads one editor. An empty slot yields "" and
        ' matches no branch, so nothing opens.
        If strName = GetText("RectangleDisp") Then
            pnlView.Visible = False
            Call LoadPanelBox()
        ElseIf strName = GetText("LineDisp") Then
            pnlView.Visible = False
            Call LoadPanelLine()
        ElseIf strName = GetText("CircumDisp") Then
            pnlView.Visible = False
            Call LoadPanelCircle()
        ElseIf strName = GetText("EllipseDisp") Then
            pnlView.Visible = False
            Call LoadPanelEllipse()
        ElseIf strName = GetText("ArcDisp") Then
            pnlView.Visible = False
            Call LoadPanelArc()
        ElseIf strName = GetText("CursorDisp") Then
            pnlView.Visible = False
            Call LoadPanelCursor()
        ElseIf strName = GetText("OpTextDisp") Then
            pnlView.Visible = False
            Call LoadPanelString()
        ElseIf strName = GetText("MessureDisp") Then
            pnlView.Visible = False
            Call LoadPanelValue()
        ElseIf strName = GetText("TextDisp") Then
            pnlView.Visible = False
            Call LoadPanelJudge()
        ElseIf strName = GetText("TimeDisp") Then
            pnlView.Visible = False
            Call LoadPanelDate()
        ElseIf strName = GetText("ProcItemDisp") Then
            pnlView.Visible = False
            Call LoadPanelProcItem()
        End If

    End Sub
#End Region

#Region " 削除 "
    ''' <summary>
    ''' Deletion is requested by writing the key "delete"+slot; the key carries the command and the
    ''' value written is empty. The copy mark is dropped first if it points at this slot.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If innerUnitNo >= 0 Then
            If innerUnitNo = copyFromUnitNo Then
                copyFromUnitNo = -1
                btnPaste.Enabled = False
            End If
            MyClass.UnitDataS("delete" + innerUnitNo.ToString) = ""
            RefreshListView()
            imgMain.Refresh()
        End If
    End Sub
#End Region

#Region " 複写 "
    ''' <summary>
    ''' Copy only records the source slot; no data moves until Paste.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim strName As String
        Dim iLastIndex As Integer
        Dim itemName As String
        If innerUnitNo >= 0 Then
            strName = listDisplay.Items(innerUnitNo).Text
            iLastIndex = strName.LastIndexOf(".") + 1
            itemName = strName.Substring(iLastIndex, strName.Length - iLastIndex)
            ' A row reading just "n." is an empty slot and cannot become a copy source.
            If itemName <> "" Then
                copyFromUnitNo = innerUnitNo
                btnPaste.Enabled = True
            End If
        End If
    End Sub
#End Region

#Region " 貼付 "
    ''' <summary>
    ''' Paste is skipped with no selection, with no marked source, or when the source is the
    ''' selected slot itself.
    ''' </summary>
    Private Sub btnPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        If innerUnitNo < 0 _
            Or copyFromUnitNo = -1 _
            Or copyFromUnitNo = innerUnitNo Then Exit Sub
        ' Source and target are packed into one number as source × 10000 + target. For example,
        ' copying slot 3 onto slot 12 writes 30012.
        MyClass.UnitDataN("copy") = copyFromUnitNo * 10000 + innerUnitNo
        RefreshListView()
        imgMain.Refresh()
    End Sub
#End Region

#Region " リストボックスの選択index "
    ''' <summary>
    ''' innerUnitNo changes only while the list has focus. When the selection is cleared, the last
    ''' slot is kept, so the buttons still act on it.
    ''' </summary>
    Private Sub listDisplay_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listDisplay.SelectedIndexChanged
        If listDisplay.Focused = True Then
            If listDisplay.SelectedIndices.Count > 0 Then
                innerUnitNo = listDisplay.FocusedItem.Index
            Else
                '//フォーカスが解除されたときは何もしない（マウス操作空間の排除）
            End If

        End If
    End Sub
#End Region

#Region " Loadパネル（BOX） "
    ''' <summary>
    ''' Rectangle uses four coordinate fields, the two corners. Fields 5 and 6, with their text
    ''' boxes and the matching clb controls, are hidden.
    ''' </summary>
    Private Sub LoadPanelBox()
        lblF1.Text = GetText("LUPosX")
        lblF2.Text = GetText("LUPosY")
        lblF3.Text = GetText("RDPosX")
        lblF4.Text = GetText("RDPosY")
        rbNumericF.Text = GetText("FigReserved")
        lblF5.Visible = False
        lblF6.Visible = False
        txtValF5.Visible = False
        txtValF6.Visible = False
        clbF5.Visible = False
        clbF6.Visible = False

        Me.LoadPanelFigure()

        pnlFigure.Visible = True
    End Sub
#End Region
#Region " Loadパネル（線） "
    ''' <summary>
    ''' Line uses start and end points plus a width in field 5. Only field 6 is hidden.
    ''' </summary>
    Private Sub LoadPanelLine()
        lblF1.Text = GetText("StartPosX")
        lblF2.Text = GetText("StartPosY")
        lblF3.Text = GetText("EndPosX")
        lblF4.Text = GetText("EndPosY")
        lblF5.Text = GetText("Width")
        rbNumericF.Text = GetText("FigReserved")
        lblF6.Visible = False
        txtValF6.Visible = False
        clbF6.Visible = False

        Me.LoadPanelFigure()

        pnlFigure.Visible = True
    End Sub
#End Region
#Region " Loadパネル（円） "
    ''' <summary>
    ''' Circle uses the center, the radius and a width in fields 1 to 4. Fields 5 and 6 are hidden.
    ''' </summary>
    Private Sub LoadPanelCircle()
        lblF1.Text = GetText("CentPosX")
        lblF2.Text = GetText("CentPosY")
        lblF3.Text = GetText("Radius")
        lblF4.Text = GetText("Width")
        rbNumericF.Text = GetText("FigReserved")
        lblF5.Visible = False
        lblF6.Visible = False
        txtValF5.Visible = False
        txtValF6.Visible = False
        clbF5.Visible = False
        clbF6.Visible = False

        Me.LoadPanelFigure()

        pnlFigure.Visible = True

    End Sub
#End Region
#Region " Loadパネル(楕円) "
    ''' <summary>
    ''' Ellipse uses the center and the X and Y radii. Fields 5 and 6 are hidden.
    ''' </summary>
    Private Sub LoadPanelEllipse()
        lblF1.Text = GetText("CentPosX")
        lblF2.Text = GetText("CentPosY")
        lblF3.Text = GetText("RadiusX")
        lblF4.Text = GetText("RadiusY")
        rbNumericF.Text = GetText("FigReserved")
        lblF5.Visible = False
        lblF6.Visible = False
        txtValF5.Visible = False
        txtValF6.Visible = False
        clbF5.Visible = False
        clbF6.Visible = False

        Me.LoadPanelFigure()

        pnlFigure.Visible = True

    End Sub
#End Region
#Region " Loadパネル（円弧） "
    ''' <summary>
    ''' Arc is the only figure using all six fields, with start and end angles in 5 and 6. It is
    ''' also the only one that calls LoadPanelFigure with True.
    ''' </summary>
    Private Sub LoadPanelArc()
        lblF1.Text = GetText("CentPosX")
        lblF2.Text = GetText("CentPosY")
        lblF3.Text = GetText("Radius")
        lblF4.Text = GetText("Width")
        lblF5.Text = GetText("StartAngle")
        lblF6.Text = GetText("EndAngle")
        rbNumericF.Text = GetText("FigReserved")

        Me.LoadPanelFigure(True)

        pnlFigure.Visible = True

    End Sub
#End Region
#Region " Loadパネル（カーソル） "
    ''' <summary>
    ''' Cursor needs only the center, so fields 3 to 6 are hidden, and the reserved-value option is
    ''' labeled as numeric rather than figure.
    ''' </summary>
    Private Sub LoadPanelCursor()
        lblF1.Text = GetText("CentPosX")
        lblF2.Text = GetText("CentPosY")
        rbNumericF.Text = GetText("NumReserved")
        lblF3.Visible = False
        lblF4.Visible = False
        lblF5.Visible = False
        lblF6.Visible = False
        txtValF3.Visible = False
        txtValF4.Visible = False
        txtValF5.Visible = False
        txtValF6.Visible = False
        clbF3.Visible = False
        clbF4.Visible = False
        clbF5.Visible = False
        clbF6.Visible = False

        Me.LoadPanelFigure()

        pnlFigure.Visible = True

    End Sub
#End Region
#Region " Loadパネル（文字列） "
    ''' <summary>
    ''' Text display keeps only the set-string label and the skString input. The measurement,
    ''' process-item and judge controls, the OK/NG strings, the date combo and the digit combos are
    ''' hidden.
    ''' </summary>
    Private Sub LoadPanelString()
        lblS01.Text = GetText("SetChar") + " :"
        lblS02.Text = GetText("JudgeCond")
        lblS03.Text = GetText("OKChar")
        tssText.EnableColor = True
        clbValue.Visible = False
        clbProcItem.Visible = False
        clbJudge.Visible = False
        lbJudge.Visible = False
        lblS02.Visible = False
        lblS03.Visible = False
        lblS04.Visible = False
        lblS05.Visible = False
        lblS06.Visible = False
        skStringOK.Visible = False
        skStringNG.Visible = False
        cmbDate.Visible = False
        cmbInteger.Visible = False
        cmbSmallNumber.Visible = False


        Me.LoadPanelText()
        pnlText.Visible = True

    End Sub
#End Region
#Region "Loadパネル（計測値)"
    ''' <summary>
    ''' Measured-value display shows the integer-digit and decimal-digit combos with their labels.
    ''' The string, process-item and judge inputs are hidden.
    ''' </summary>
    Private Sub LoadPanelValue()
        lblS01.Text = GetText("Messure")
        lblS02.Text = GetText("IntDigits") + " :"
        lblS03.Text = GetText("DecimalDigits") + " :"
        lblS05.Text = GetText("Digits")
        lblS06.Text = GetText("Digits")
        tssText.EnableColor = True
        skString.Visible = False
        clbProcItem.Visible = False
        clbJudge.Visible = False
        lbJudge.Visible = False
        lblS02.Visible = True
        lblS03.Visible = True
        lblS04.Visible = False
        lblS05.Visible = True
        lblS06.Visible = True
        skStringOK.Visible = False
        skStringNG.Visible = False
        cmbDate.Visible = False
        cmbInteger.Visible = True
        cmbSmallNumber.Visible = True

        Me.LoadPanelText()
        pnlText.Visible = True

    End Sub
#End Region
#Region " Loadパネル（プロシージャアイテム値） "
    ''' <summary>
    ''' Process-item display keeps only its label and the process-item input. The string,
    ''' measurement and judge inputs, the date combo and the digit combos are hidden.
    ''' </summary>
    Private Sub LoadPanelProcItem()
        lblS01.Text = GetText("ProcItem") + " :"
        lblS02.Text = GetText("JudgeCond")
        lblS03.Text = GetText("OKChar")
        tssText.EnableColor = True
        skString.Visible = False
        clbValue.Visible = False
        clbJudge.Visible = False
        lbJudge.Visible = False
        lblS02.Visible = False
        lblS03.Visible = False
        lblS04.Visible = False
        lblS05.Visible = False
        lblS06.Visible = False
        skStringOK.Visible = False
        skStringNG.Visible = False
        cmbDate.Visible = False
        cmbInteger.Visible = False
        cmbSmallNumber.Visible = False

        Me.LoadPanelText()

        pnlText.Visible = True

    End Sub
#End Region

End Class
