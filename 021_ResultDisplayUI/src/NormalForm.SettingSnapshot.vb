' Edits one display unit through panels and keeps an undo snapshot of its settings. Every setting
' of the current unit lives in UnitDataS or UnitDataN under a key built from innerUnitNo, such as
' "2.align", except the title, whose key is "title2". StoreSettingData copies all of these keys
' and the unit's figure array into storeData, and RestoreSettingData writes them back to the same
' keys. The panel Cancel buttons call RestoreSettingData, so StoreSettingData must already have
' run for the same innerUnitNo, and innerUnitNo must not change in between. The panel OK buttons
' keep the edits as they are.
Imports System.Drawing.Drawing2D
Imports FZ_CustomControl
Imports ProcItemForm.ProcItemForm
Imports Microsoft.VisualBasic.ControlChars

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " 定数定義 "
#End Region

#Region " 構造体 "
    ''' <summary>
    ''' Snapshot of one unit's settings: each field matches the setting key of the same name, and
    ''' string fields come from UnitDataS while numeric fields come from UnitDataN.
    ''' </summary>
    Structure SettingData
        Dim title As String

        Dim calcstr0 As String
        Dim calcstr1 As String
        Dim calcstr2 As String
        Dim calcstr3 As String
        Dim calcstr4 As String
        Dim calcstr5 As String

        Dim style As Double
        Dim width As Double

        Dim colorKind As Double
        Dim colorR As Double
        Dim colorG As Double
        Dim colorB As Double

        Dim colorStr As String      '2006.08.25追加
        Dim colorLow As Double      '2006.08.25追加
        Dim colorUpp As Double      '2006.08.25追加

        Dim type As Double

        Dim positionX As Double
        Dim positionY As Double

        Dim calcPositionX As String
        Dim calcPositionY As String

        Dim setString As String
        Dim calcJudge As String
        Dim calcValue As String

        Dim judgeLow As Double
        Dim judgeUpp As Double

        Dim stringOK As String
        Dim stringNG As String

        Dim typeDate As Double

        Dim align As Double
        Dim bold As Double
        Dim italic As Double
        Dim underline As Double
        Dim strikeout As Double
        Dim size As Double
        Dim angle As Double

        Dim integerDigit As Double
        Dim decimalDigit As Double

        ''' <summary>
        ''' Separate copy of the unit's figure integers, sized in StoreSettingData from the first
        ''' element that GetUnitFigure returns.
        ''' </summary>
        Dim figure() As Integer
    End Structure
#End Region

#Region " 変数定義 "
#End Region

#Region " コントロール "
#End Region

#Region " イベント処理 "
    ''' <summary>
    ''' Writes the text style control's current values into the unit's settings, then redraws, so
    ''' the image follows every change made in the detail panel.
    ''' </summary>
    Private Sub tssText_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tssText.ValueChanged
        ' Alignment is stored as a code: Edge 0, Left 1, Center 2, Right 3, Top 4, Bottom 5; any
        ' other value leaves the stored align unchanged.
        If (tssText.TextAlign = FZ_CustomControl.TextAlign.Edge) Then
            Me.UnitDataN(innerUnitNo.ToString & ".align") = 0
        ElseIf (tssText.TextAlign = FZ_CustomControl.TextAlign.Left) Then
            Me.UnitDataN(innerUnitNo.ToString & ".align") = 1
        ElseIf (tssText.TextAlign = FZ_CustomControl.TextAlign.Center) Then
            Me.UnitDataN(innerUnitNo.ToString & ".align") = 2
        ElseIf (tssText.TextAlign = FZ_CustomControl.TextAlign.Right) Then
            Me.UnitDataN(innerUnitNo.ToString & ".align") = 3
        ElseIf (tssText.TextAlign = FZ_CustomControl.TextAlign.Top) Then
            Me.UnitDataN(innerUnitNo.ToString & ".align") = 4
        ElseIf (tssText.TextAlign = FZ_CustomControl.TextAlign.Bottom) Then
            Me.UnitDataN(innerUnitNo.ToString & ".align") = 5
        End If

        ' Each on or off style flag is stored as 1 or 0 rather than as a Boolean.
        If tssText.TextBold Then
            Me.UnitDataN(innerUnitNo.ToString & ".bold") = 1
        Else
            Me.UnitDataN(innerUnitNo.ToString & ".bold") = 0
        End If
        If tssText.TextItalic Then
            Me.UnitDataN(innerUnitNo.ToString & ".italic") = 1
        Else
            Me.UnitDataN(innerUnitNo.ToString & ".italic") = 0
        End If
        If tssText.TextUnderLine Then
            Me.UnitDataN(innerUnitNo.ToString & ".underline") = 1
        Else
            Me.UnitDataN(innerUnitNo.ToString & ".underline") = 0
        End If
        If tssText.TextStrikeOut Then
            Me.UnitDataN(innerUnitNo.ToString & ".strikeout") = 1
        Else
            Me.UnitDataN(innerUnitNo.ToString & ".strikeout") = 0
        End If

        Me.UnitDataN(innerUnitNo.ToString & ".size") = tssText.TextSize
        Me.UnitDataN(innerUnitNo.ToString & ".angle") = tssText.TextAngle

        Me.UnitDataN(innerUnitNo.ToString & ".colorKind") = tssText.TextColor
        Me.UnitDataN(innerUnitNo.ToString & ".colorR") = tssText.ColorR
        Me.UnitDataN(innerUnitNo.ToString & ".colorG") = tssText.ColorG
        Me.UnitDataN(innerUnitNo.ToString & ".colorB") = tssText.ColorB
        Me.UnitDataS(innerUnitNo.ToString & ".colorStr") = tssText.JudgementString
        Me.UnitDataN(innerUnitNo.ToString & ".colorLow") = tssText.LowJudgement
        Me.UnitDataN(innerUnitNo.ToString & ".colorUpp") = tssText.UppJudgement

        ' This is the one value read back the other way: the unit's current colorValue is handed
        ' to the control so that it can judge it against its lower and upper limits.
        tssText.JudgementValue = Me.UnitDataN(innerUnitNo.ToString & ".colorValue")

        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' The caption is compared with the localized text, so "DetailSet" shows while the style panel
    ''' is hidden and "Return" shows while it is open.
    ''' </summary>
    Private Sub btnDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetail.Click
        If (btnDetail.Text = Me.GetText("DetailSet")) Then
            btnDetail.Text = Me.GetText("Return")
        Else
            btnDetail.Text = Me.GetText("DetailSet")
        End If
        tssText.Visible = Not tssText.Visible
        ' Bringing the panel to the front keeps it from being drawn under the other controls on
        ' the form.
        If (tssText.Visible) = True Then tssText.BringToFront()
    End Sub

    ''' <summary>
    ''' Shared by both edit panels: it closes the panel that owns the clicked button and keeps the
    ''' edited settings.
    ''' </summary>
    Private Sub btnPanelOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanelFOK.Click, btnPanelSOK.Click
        Dim srcCtl As ImageButton = CType(sender, ImageButton)
        srcCtl.Parent.Visible = False
        pnlView.Visible = True
        ' Resets imgMain.subNo to 0 on leaving the panel, the same reset the Cancel handler does.
        imgMain.subNo = 0
        Me.RecoverPanelVisible(srcCtl.Parent)
        btnOK.Enabled = True
        btnCancel.Enabled = True
        ' If the unit just edited is the copy source, the copy source is cleared to -1 and Paste
        ' is disabled.
        If (innerUnitNo = copyFromUnitNo) Then
            copyFromUnitNo = -1
            btnPaste.Enabled = False
        End If
        Me.RefreshListView()
        ' Resets the caption for the next time a panel opens; tssText's visibility is not changed
        ' here.
        btnDetail.Text = Me.GetText("DetailSet")
    End Sub

    ''' <summary>
    ''' Same exit path as the OK handler, except that RestoreSettingData rolls the unit back to its
    ''' snapshot before the list is refreshed; the copy source is left as it is.
    ''' </summary>
    Private Sub btnPanelCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanelFCancel.Click, btnPanelSCancel.Click
        Dim srcCtl As ImageButton = CType(sender, ImageButton)
        srcCtl.Parent.Visible = False
        pnlView.Visible = True
        imgMain.subNo = 0
        Me.RecoverPanelVisible(srcCtl.Parent)
        btnOK.Enabled = True
        btnCancel.Enabled = True
        '2003.12.12 追加
        Me.RestoreSettingData()
        '-----------------
        Me.RefreshListView()
        btnDetail.Text = Me.GetText("DetailSet")
    End Sub

    ''' <summary>
    ''' Renames the current unit with the on-screen keyboard, limited to one line of at most 31
    ''' characters and seeded with the present title.
    ''' </summary>
    Private Sub btnPanelTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanelFTitle.Click, btnPanelSTitle.Click
        Dim keyForm As New Keyboard
        Dim srcCtl As ImageButton = CType(sender, ImageButton)
        Dim grpParent As GroupPanel = CType(srcCtl.Parent, GroupPanel)

        keyForm.MultiLine = False
        keyForm.MaxLength = 31
        keyForm.TextString = Me.UnitDataS("title" & innerUnitNo.ToString)
        keyForm.Text = Me.GetText("TitleChange")

        '2005.05.27 タイトル文字入力時に大文字・小文字を使用
        If keyForm.ShowDialog() = DialogResult.OK Then
            ' The title changes only when the dialog returns OK; on any other result the old title
            ' stays.
            Me.UnitDataS("title" & innerUnitNo.ToString) = keyForm.TextString
        End If
        keyForm.Dispose()
        '---------------------------------------------------
        grpParent.TitleText = innerUnitNo.ToString & "." & Me.UnitDataS("title" & innerUnitNo.ToString)
        grpParent.Refresh()
    End Sub
#End Region

#Region " 設定データ一時記憶・復元 "
    ''' <summary>
    ''' Fills storeData from the current unit's keys; a later RestoreSettingData undoes every change
    ''' made after this call.
    ''' </summary>
    Private Sub StoreSettingData()
        Dim figureSize As Integer
        Dim dummyInt As Integer
        ' One element to start with; after the call, figureInt must hold at least figureSize
        ' elements, or the copy loop goes out of range.
        Dim figureInt(0) As Integer
        Dim idx As Integer

        storeData.title = Me.UnitDataS("title" & innerUnitNo.ToString)

        storeData.calcstr0 = Me.UnitDataS(innerUnitNo.ToString & ".calcstr0")
        storeData.calcstr1 = Me.UnitDataS(innerUnitNo.ToString & ".calcstr1")
        storeData.calcstr2 = Me.UnitDataS(innerUnitNo.ToString & ".calcstr2")
        storeData.calcstr3 = Me.UnitDataS(innerUnitNo.ToString & ".calcstr3")
        storeData.calcstr4 = Me.UnitDataS(innerUnitNo.ToString & ".calcstr4")
        storeData.calcstr5 = Me.UnitDataS(innerUnitNo.ToString & ".calcstr5")

        storeData.style = Me.UnitDataN(innerUnitNo.ToString & ".style")
        storeData.width = Me.UnitDataN(innerUnitNo.ToString & ".width")

        storeData.colorKind = Me.UnitDataN(innerUnitNo.ToString & ".colorKind")
        storeData.colorR = Me.UnitDataN(innerUnitNo.ToString & ".colorR")
        storeData.colorG = Me.UnitDataN(innerUnitNo.ToString & ".colorG")
        storeData.colorB = Me.UnitDataN(innerUnitNo.ToString & ".colorB")

        '2006.08.27追加

        storeData.colorStr = Me.UnitDataS(innerUnitNo.ToString & ".colorStr")
        storeData.colorLow = Me.UnitDataN(innerUnitNo.ToString & ".colorLow")
        storeData.colorUpp = Me.UnitDataN(innerUnitNo.ToString & ".colorUpp")

        storeData.type = Me.UnitDataN(innerUnitNo.ToString & ".type")

        storeData.positionX = Me.UnitDataN(innerUnitNo.ToString & ".positionX")
        storeData.positionY = Me.UnitDataN(innerUnitNo.ToString & ".positionY")

        storeData.calcPositionX = Me.UnitDataS(innerUnitNo.ToString & ".calcPositionX")
        storeData.calcPositionY = Me.UnitDataS(innerUnitNo.ToString & ".calcPositionY")

        storeData.setString = Me.UnitDataS(innerUnitNo.ToString & ".setString")
        storeData.calcJudge = Me.UnitDataS(innerUnitNo.ToString & ".calcJudge")
        storeData.calcValue = Me.UnitDataS(innerUnitNo.ToString & ".calcValue")

        storeData.judgeLow = Me.UnitDataN(innerUnitNo.ToString & ".judgeLow")
        storeData.judgeUpp = Me.UnitDataN(innerUnitNo.ToString & ".judgeUpp")

        storeData.stringOK = Me.UnitDataS(innerUnitNo.ToString & ".stringOK")
        storeData.stringNG = Me.UnitDataS(innerUnitNo.ToString & ".stringNG")

        storeData.typeDate = Me.UnitDataN(innerUnitNo.ToString & ".typeDate")

        storeData.align = Me.UnitDataN(innerUnitNo.ToString & ".align")
        storeData.bold = Me.UnitDataN(innerUnitNo.ToString & ".bold")
        storeData.italic = Me.UnitDataN(innerUnitNo.ToString & ".italic")
        storeData.underline = Me.UnitDataN(innerUnitNo.ToString & ".underline")
        storeData.strikeout = Me.UnitDataN(innerUnitNo.ToString & ".strikeout")
        storeData.size = Me.UnitDataN(innerUnitNo.ToString & ".size")
        storeData.angle = Me.UnitDataN(innerUnitNo.ToString & ".angle")

        storeData.integerDigit = Me.UnitDataN(innerUnitNo.ToString & ".integerDigit")
        storeData.decimalDigit = Me.UnitDataN(innerUnitNo.ToString & ".decimalDigit")

        'figure取得
        Call Me.GetUnitFigure((innerUnitNo + 1) * DATABOUNDARY, dummyInt, figureInt)
        ' The low 16 bits of the first element are divided by 4 and rounded up, e.g. &H0000000A
        ' gives 10 / 4 = 2.5, so 3 elements.
        figureSize = Math.Ceiling((figureInt(0) And &HFFFF) / 4)
        ' A size of 0 gives ReDim (-1), which is an empty array, and the loop below then copies
        ' nothing.
        ReDim storeData.figure(figureSize - 1)
        ' Elements are copied one by one so that storeData.figure is its own array and does not
        ' share figureInt.
        For idx = 0 To figureSize - 1
            storeData.figure(idx) = figureInt(idx)
        Next
    End Sub

    ''' <summary>
    ''' Writes every snapshot field back under the keys of the current innerUnitNo, which must be
    ''' the unit that StoreSettingData read.
    ''' </summary>
    Private Sub RestoreSettingData()
        Me.UnitDataS("title" & innerUnitNo.ToString) = storeData.title

        Me.UnitDataS(innerUnitNo.ToString & ".calcstr0") = storeData.calcstr0
        Me.UnitDataS(innerUnitNo.ToString & ".calcstr1") = storeData.calcstr1
        Me.UnitDataS(innerUnitNo.ToString & ".calcstr2") = storeData.calcstr2
        Me.UnitDataS(innerUnitNo.ToString & ".calcstr3") = storeData.calcstr3
        Me.UnitDataS(innerUnitNo.ToString & ".calcstr4") = storeData.calcstr4
        Me.UnitDataS(innerUnitNo.ToString & ".calcstr5") = storeData.calcstr5

        Me.UnitDataN(innerUnitNo.ToString & ".style") = storeData.style
        Me.UnitDataN(innerUnitNo.ToString & ".width") = storeData.width

        Me.UnitDataN(innerUnitNo.ToString & ".colorKind") = storeData.colorKind
        Me.UnitDataN(innerUnitNo.ToString & ".colorR") = storeData.colorR
        Me.UnitDataN(innerUnitNo.ToString & ".colorG") = storeData.colorG
        Me.UnitDataN(innerUnitNo.ToString & ".colorB") = storeData.colorB
        Me.UnitDataS(innerUnitNo.ToString & ".colorStr") = storeData.colorStr
        Me.UnitDataN(innerUnitNo.ToString & ".colorLow") = storeData.colorLow
        Me.UnitDataN(innerUnitNo.ToString & ".colorUpp") = storeData.colorUpp

        Me.UnitDataN(innerUnitNo.ToString & ".type") = storeData.type

        Me.UnitDataN(innerUnitNo.ToString & ".positionX") = storeData.positionX
        Me.UnitDataN(innerUnitNo.ToString & ".positionY") = storeData.positionY

        Me.UnitDataS(innerUnitNo.ToString & ".calcPositionX") = storeData.calcPositionX
        Me.UnitDataS(innerUnitNo.ToString & ".calcPositionY") = storeData.calcPositionY

        Me.UnitDataS(innerUnitNo.ToString & ".setString") = storeData.setString
        Me.UnitDataS(innerUnitNo.ToString & ".calcJudge") = storeData.calcJudge
        Me.UnitDataS(innerUnitNo.ToString & ".calcValue") = storeData.calcValue

        Me.UnitDataN(innerUnitNo.ToString & ".judgeLow") = storeData.judgeLow
        Me.UnitDataN(innerUnitNo.ToString & ".judgeUpp") = storeData.judgeUpp

        Me.UnitDataS(innerUnitNo.ToString & ".stringOK") = storeData.stringOK
        Me.UnitDataS(innerUnitNo.ToString & ".stringNG") = storeData.stringNG

        Me.UnitDataN(innerUnitNo.ToString & ".typeDate") = storeData.typeDate

        Me.UnitDataN(innerUnitNo.ToString & ".align") = storeData.align
        Me.UnitDataN(innerUnitNo.ToString & ".bold") = storeData.bold
        Me.UnitDataN(innerUnitNo.ToString & ".italic") = storeData.italic
        Me.UnitDataN(innerUnitNo.ToString & ".underline") = storeData.underline
        Me.UnitDataN(innerUnitNo.ToString & ".strikeout") = storeData.strikeout
        Me.UnitDataN(innerUnitNo.ToString & ".size") = storeData.size
        Me.UnitDataN(innerUnitNo.ToString & ".angle") = storeData.angle

        Me.UnitDataN(innerUnitNo.ToString & ".integerDigit") = storeData.integerDigit
        Me.UnitDataN(innerUnitNo.ToString & ".decimalDigit") = storeData.decimalDigit

        ' The figure goes back to the same (innerUnitNo + 1) * DATABOUNDARY address it was read
        ' from.
        Call Me.SetUnitFigure((innerUnitNo + 1) * DATABOUNDARY, storeData.figure)

        ' Redraws so the image shows the restored settings at once.
        imgMain.Refresh()
    End Sub
#End Region

End Class
