' Implements a settings dialog that shows eight figure slots of a unit, lists the setting values
' of the current figure, and lets each value be edited as an expression. On load it builds a table
' that maps numeric figure type codes to a display name and field labels. It then prepares the
' controls and fills both lists from the unit data. Changing the unit, the registered figure
' number or the selected slot stores that choice in the unit data first, then rebuilds the lists
' from the stored values. Values edited through the calculator dialog are written straight into
' the unit data as strings.
Imports FZ_FormBase
Imports FZ_CommonDefine
Imports FZ_CustomControl
Imports System.Collections.Hashtable

Imports ProcItemForm

Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>フォームヘルプのファイル名。</summary>
    Private Const HELPFILE As String = "msp_figset.html"   
    ''' <summary>
    ''' Length limit passed to the calculator dialog for an edited expression.
    ''' </summary>
    Private Const EXPRESSION_MAX_STRNUM As Integer = 256
    ''' <summary>
    ''' Number of figure slots. Slot indexes run from 0 to 7, and both the slot list rows and the
    ''' figureType0 to figureType7 keys follow this count.
    ''' </summary>
    Private Const MAX_FIGURE_NUM As Integer = 8


    ''' <summary>
    ''' The order matters. The type table must exist before DataLoad looks names up in it, and
    ''' InitControl must create the eight slot rows before UpdateTargetList writes into them.
    ''' </summary>
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CreateFigureInfoTable()

        '初期動作
        InitControl()

        '主設定値データの取り込み
        DataLoad()

        'ボタン初期化
        Me.tsbNormal.TabControl = Me.tcNormal

    End Sub


    ''' <summary>
    ''' Values edited through btnEdit are already stored in the unit data when they are edited.
    ''' DataSave runs only on the OK path, before the dialog closes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        DataSave()
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        'フォームクローズ
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        Call FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)

    End Sub


#Region " タブメニューアクティブ時にボタンエリアを最前面に持って来るメソッド "

    ''' <summary>
    ''' A control has only one parent, so adding the buttons to the newly selected page moves them
    ''' off the previous page. This keeps them visible whichever tab is shown. The index check skips
    ''' the case where no tab is selected (-1).
    ''' </summary>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim index As Integer

        index = Me.tcNormal.SelectedIndex
        If index >= 0 Then
            Me.tcNormal.TabPages.Item(index).Controls.Add(Me.btnOK)
            Me.tcNormal.TabPages.Item(index).Controls.Add(Me.btnCancel)
            Me.tcNormal.TabPages.Item(index).Controls.Add(Me.btnHelp)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Sets up the image window and localized captions, then creates the fixed slot rows that the
    ''' later updates fill in.
    ''' </summary>
    Private Sub InitControl()

        ' コントロールの初期化
        imgMain.magnification = -1
        imgMain.unitNo = unitNo
        imgMain.subNo = 0
        zoomMain.ImageWindow = imgMain

        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")

        tabMenu1.Text = GetText("ParamSet")

        ' コンボボックスのヌシング設定
        UnitcmbUnit.NothingString = GetText("Nothing")       ' "<なし>"

        grpDataSet.TitleText = GetText("Setting")         ' "データ設定"
        lblUnit.Text = GetText("TargetUnit")             ' "対象ユニット :"
        lblRegistNo.Text = GetText("RegistNo")          ' "登録図形No :"
        lblTargetNo.Text = GetText("TargetNo")          ' "対象図形 :"
        listTarget.Columns(0).Text = GetText("No")        ' "No"
        listTarget.Columns(1).Text = GetText("TargetFigure")      ' "対象図形"
        listSetData.Columns(0).Text = GetText("DataName")      ' "データ名"
        listSetData.Columns(1).Text = GetText("DataValue")      ' "設定値"
        btnEdit.Text = GetText("Edit")                 ' "編集"

        Dim itm As ListViewItem

        listTarget.Items.Clear()
        For i As Integer = 0 To MAX_FIGURE_NUM - 1
            ' The row text is the slot number, 0 to 7. The empty second column receives the figure
            ' name in UpdateTargetList.
            itm = New ListViewItem(i)
            itm.SubItems.Add("")
            listTarget.Items.Add(itm)
        Next

    End Sub

    Private Sub DataLoad()

        ''''データロード

        UpdateTargetList()
        ' Slot names are filled first, then the setting values of the current figure.
        UpdateSetupDataList()

    End Sub

    Private Sub DataSave()

        ''''データセーブ

    End Sub

    ''' <summary>
    ''' Each slot's name comes from figureType0 to figureType7 in the unit data. For example, a
    ''' stored 16 shows the Ellipse label, while a code missing from the table, such as 3, shows the
    ''' Undefined text. The stored target slot is then selected.
    ''' </summary>
    Private Sub UpdateTargetList()
        Dim figureType As Integer
        Dim tmpText As String
        Dim figInfo As FigureInfo

        figureType = 0
        tmpText = ""
        For i As Integer = 0 To MAX_FIGURE_NUM - 1
            figureType = UnitDataN("figureType" & i)

            If figureInfoTable.ContainsKey(figureType) = False Then
                tmpText = GetText("Undefined")
            Else
                figInfo = figureInfoTable.Item(figureType)
                tmpText = figInfo.name
            End If

            listTarget.Items(i).SubItems(1).Text = tmpText
        Next


        Dim targetFigureNo As Integer
        targetFigureNo = UnitDataN("targetFigureNo")
        ' Out-of-range slot numbers fall back to slot 0. For example, a stored -1 or 9 both select
        ' row 0.
        If targetFigureNo < 0 Or targetFigureNo > MAX_FIGURE_NUM - 1 Then
            targetFigureNo = 0
        End If

        ' With the list focused, the selection set below can pass the focus check in
        ' listTarget_SelectedIndexChanged, which may then store the slot and refresh the values.
        listTarget.Focus()
        listTarget.Items(targetFigureNo).Focused = True
        listTarget.Items(targetFigureNo).Selected = True

    End Sub

    ''' <summary>
    ''' Reads the unindexed figureType key. If that code is not in the table, the method leaves the
    ''' value list empty. Row i always shows label setdata(i) next to the string in
    ''' setupData&lt;i&gt;.
    ''' </summary>
    Private Sub UpdateSetupDataList()
        Dim figureType As Integer
        Dim figInfo As FigureInfo

        listSetData.Items.Clear()
        Me.imgMain.Refresh()

        figureType = UnitDataN("figureType")
        If figureInfoTable.ContainsKey(figureType) = False Then Exit Sub
        figInfo = figureInfoTable.Item(figureType)


        Dim itm As ListViewItem

        ' For the polygon code, the row count comes from dataNo rather than the label array. For
        ' example, dataNo 3 gives rows for vertex 1 X, vertex 1 Y and vertex 2 X, holding
        ' setupData0 to setupData2.
        If figureType = 512 Then
            'ポリゴン
            Dim datacount As Integer

            datacount = UnitDataN("dataNo")

            For i As Integer = 0 To datacount - 1
                itm = New ListViewItem(figInfo.setdata(i))
                itm.SubItems.Add(UnitDataS("setupData" & i))
                listSetData.Items.Add(itm)
            Next
        Else
            ' Other types get one row per label. For example, a circle (32) gets three rows
            ' holding setupData0 to setupData2.
            For i As Integer = 0 To figInfo.setdata.Length - 1
                itm = New ListViewItem(figInfo.setdata(i))
                itm.SubItems.Add(UnitDataS("setupData" & i))
                listSetData.Items.Add(itm)
            Next
        End If


    End Sub

    ''' <summary>
    ''' Maps each figure type code to its FigureInfo. It is filled once on load and read by both
    ''' list updates.
    ''' </summary>
    Private figureInfoTable As Hashtable

    ''' <summary>
    ''' The keys are the powers of two from 1 to 512. FigureInfo is a structure, so each store puts
    ''' a boxed copy in the table. ReDim without Preserve allocates a new array for every type, so
    ''' each entry keeps its own label array even though one variable is reused.
    ''' </summary>
    Private Sub CreateFigureInfoTable()

        figureInfoTable = New Hashtable

        Dim figInfo As FigureInfo

        '点
        ReDim figInfo.setdata(1)
        figInfo.setdata(0) = GetText("CoordinateX")
        figInfo.setdata(1) = GetText("CoordinateY")
        figInfo.name = GetText("Point")
        figureInfoTable.Item(1) = figInfo

        '線
        ReDim figInfo.setdata(3)
        figInfo.setdata(0) = GetText("StartX")
        figInfo.setdata(1) = GetText("StartY")
        figInfo.setdata(2) = GetText("EndX")
        figInfo.setdata(3) = GetText("EndY")
        figInfo.name = GetText("Line")
        figureInfoTable.Item(2) = figInfo

        '幅付線分
        ReDim figInfo.setdata(4)
        figInfo.setdata(0) = GetText("StartX")
        figInfo.setdata(1) = GetText("StartY")
        figInfo.setdata(2) = GetText("EndX")
        figInfo.setdata(3) = GetText("EndY")
        figInfo.setdata(4) = GetText("Width")
        figInfo.name = GetText("LineW")
        figureInfoTable.Item(4) = figInfo

        '矩形
        ReDim figInfo.setdata(3)
        figInfo.setdata(0) = GetText("UpperLeftX")
        figInfo.setdata(1) = GetText("UpperLeftY")
        figInfo.setdata(2) = GetText("LowerRightX")
        figInfo.setdata(3) = GetText("LowerRightY")
        figInfo.name = GetText("Box")
        figureInfoTable.Item(8) = figInfo

        '楕円
        ReDim figInfo.setdata(3)
        figInfo.setdata(0) = GetText("CenterX")
        figInfo.setdata(1) = GetText("CenterY")
        figInfo.setdata(2) = GetText("RadiusX")
        figInfo.setdata(3) = GetText("RadiusY")
        figInfo.name = GetText("Ellipse")
        figureInfoTable.Item(16) = figInfo

        '円
        ReDim figInfo.setdata(2)
        figInfo.setdata(0) = GetText("CenterX")
        figInfo.setdata(1) = GetText("CenterY")
        figInfo.setdata(2) = GetText("Radius")
        figInfo.name = GetText("Circle")
        figureInfoTable.Item(32) = figInfo

        '幅付円
        ReDim figInfo.setdata(3)
        figInfo.setdata(0) = GetText("CenterX")
        figInfo.setdata(1) = GetText("CenterY")
        figInfo.setdata(2) = GetText("Radius")
        figInfo.setdata(3) = GetText("Width")
        figInfo.name = GetText("CircleW")
        figureInfoTable.Item(64) = figInfo

        '円弧
        ReDim figInfo.setdata(4)
        figInfo.setdata(0) = GetText("CenterX")
        figInfo.setdata(1) = GetText("CenterY")
        figInfo.setdata(2) = GetText("Radius")
        figInfo.setdata(3) = GetText("StartAngle")
        figInfo.setdata(4) = GetText("EndAngle")
        figInfo.name = GetText("Arc")
        figureInfoTable.Item(128) = figInfo

        '幅付円弧
        ReDim figInfo.setdata(5)
        figInfo.setdata(0) = GetText("CenterX")
        figInfo.setdata(1) = GetText("CenterY")
        figInfo.setdata(2) = GetText("Radius")
        figInfo.setdata(3) = GetText("StartAngle")
        figInfo.setdata(4) = GetText("EndAngle")
        figInfo.setdata(5) = GetText("Width")
        figInfo.name = GetText("ArcW")
        figureInfoTable.Item(256) = figInfo

        'ポリゴン
        ReDim figInfo.setdata(19)
        ' Builds 20 labels as X/Y pairs for vertices 1 to 10, with index 2i holding X and 2i+1
        ' holding Y. For example, i = 2 puts vertex 3 X at index 4 and vertex 3 Y at index 5.
        For i As Integer = 0 To 9
            figInfo.setdata(i * 2) = GetText("Vertex") & (i + 1) & " " & GetText("CoordinateX")
            figInfo.setdata(i * 2 + 1) = GetText("Vertex") & (i + 1) & " " & GetText("CoordinateY")
        Next
        figInfo.name = GetText("Polygon")
        figureInfoTable.Item(512) = figInfo

    End Sub

    ''' <summary>
    ''' Holds a display name for the slot list and field labels whose order matches setupData0,
    ''' setupData1 and so on.
    ''' </summary>
    Private Structure FigureInfo
        Dim name As String
        Dim setdata() As String
    End Structure


    ''' <summary>
    ''' Stores the chosen unit number, then rebuilds both lists from the unit data.
    ''' </summary>
    Private Sub UnitcmbUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitcmbUnit.SelectedIndexChanged

        UnitDataN("targetUnitNo") = UnitcmbUnit.ItemNo

        UpdateTargetList()
        UpdateSetupDataList()


    End Sub

    ''' <summary>
    ''' Stores the new registered figure number, then rebuilds both lists.
    ''' </summary>
    Private Sub valRegistNo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valRegistNo.ValueChanged

        UnitDataN("registFigureNo") = valRegistNo.Value

        UpdateTargetList()
        UpdateSetupDataList()

    End Sub

    ''' <summary>
    ''' Acts only when the value list has focus and a selected row. The focused row's label becomes
    ''' the dialog title and its current value becomes the starting expression. On OK, the row and
    ''' the matching setupData key are updated together; for example, editing row 2 writes
    ''' setupData2. The dialog is disposed whether or not OK is chosen.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If listSetData.Focused = False Then Exit Sub
        If listSetData.SelectedIndices.Count = 0 Then Exit Sub

        Dim index As Integer
        Dim dlg As CalcDialog

        index = listSetData.FocusedItem.Index

        dlg = New CalcDialog
        dlg.MaxLength = EXPRESSION_MAX_STRNUM
        dlg.CalculateStr = listSetData.Items(index).SubItems(1).Text
        dlg.Text = listSetData.Items(index).Text

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            listSetData.Items(index).SubItems(1).Text = dlg.CalculateStr
            UnitDataS("setupData" & index) = dlg.CalculateStr
        End If

        dlg.Dispose()

    End Sub

    ''' <summary>
    ''' Selection changes are ignored while the slot list lacks focus or has no selection. Otherwise
    ''' the focused index, clamped to 0 to 7, is stored as targetFigureNo and the value list is
    ''' rebuilt.
    ''' </summary>
    Private Sub listTarget_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listTarget.SelectedIndexChanged

        If listTarget.Focused = False Then Exit Sub
        If listTarget.SelectedIndices.Count = 0 Then Exit Sub

        Dim index As Integer
        index = listTarget.FocusedItem.Index

        If index < 0 Or index > MAX_FIGURE_NUM - 1 Then index = 0

        UnitDataN("targetFigureNo") = index

        UpdateSetupDataList()


    End Sub
End Class
