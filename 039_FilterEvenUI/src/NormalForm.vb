''' <summary>
''' A two-tab settings dialog: the first tab sets two colors and the second sets one area figure,
''' both stored in unit data through inherited helpers. On load it binds the image window to this
''' unit, localizes the texts and paints the color preview panels. When the tab changes, the OK,
''' Cancel and Help buttons, the image window and the zoom control move onto the selected page. The
''' image window is attached to the color controls only on the first tab, and the area tab enters
''' edit mode when no figure exists. A figure edit that differs from the unit's figure 0 is
''' overwritten with the unit's figure, and an extracted color is saved as unit figure 1 and
''' reloaded into both color controls.
''' </summary>
Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Const HELPFILE As String = "cmp_cut_color_devi.html"

    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ユニット情報設定
        Call InitControl()
        ' The image window is tied to sub-number 0 and this form's unit number before the panels
        ' are painted.
        imgMain.subNo = 0
        imgMain.unitNo = Me.unitNo
        'タブコントロールテキスト設定
        tabMenu1.Text = GetText("FilterSetting")
        tabMenu2.Text = GetText("AreaSetting")
        lblthrFreese.Text = GetText("lblthrFreese")

        tsbNormal.TabControl = tcNormal

        ' The preview panels are painted from the stored unit colors so they are correct before
        ' any color control raises ValueChanged.
        Call setPanelColor()
    End Sub


    Private Sub InitControl()
        ' The change handler below only ever checks figure number 0.
        figsetSetting.FigureMax = 1
    End Sub

#Region "ボタンクリック処理"
    ''' <summary>
    ''' OKボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close so the caller can read OK once the dialog returns.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' ヘルプボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(HELPFILE)
    End Sub

    ''' <summary>
    ''' タブコントロール切替
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim selectedIdx As Integer = tcNormal.SelectedIndex

        ' SelectedIndex is -1 when no page is selected. Adding a control to a page's Controls
        ' removes it from its old parent, so one set of buttons and the image window follows the
        ' selected tab.
        If selectedIdx >= 0 Then
            tcNormal.TabPages(selectedIdx).Controls.Add(btnOK)
            tcNormal.TabPages(selectedIdx).Controls.Add(btnCancel)
            tcNormal.TabPages(selectedIdx).Controls.Add(btnHelp)
            tcNormal.TabPages(selectedIdx).Controls.Add(imgMain)
            tcNormal.TabPages(selectedIdx).Controls.Add(zoomMain)
        End If

        ' The color controls get the image window only on the first tab, and lose it on every
        ' other tab.
        If selectedIdx = 0 Then
            colSet1.ImageWindow = imgMain
            colSet2.ImageWindow = imgMain
        Else
            colSet1.ImageWindow = Nothing
            colSet2.ImageWindow = Nothing
        End If


        ' The area tab with no figure registered yet is switched straight into edit mode.
        If selectedIdx = 1 AndAlso figsetSetting.FigCount = 0 Then
            figsetSetting.SwitchEditMode()
        End If
    End Sub
#End Region

#Region "イベントハンドラ"
    Private Sub figsetSetting_FigureChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged
        ' The refresh runs after the check, so the image shows the figure as kept, including when
        ' the check has overwritten it.
        Call CheckFigureRegister(0, figsetSetting, GetText("ErrMessage1"))
        Call imgMain.Refresh()
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' データチェッック
    ''' </summary>
    ''' <param name="figureNo">設定する図形番号</param>
    ''' <param name="figsetTarget">チェック対象の図形設定コントロール</param>
    ''' <param name="message">メッセージ</param>
    ''' <remarks></remarks>
    Private Sub CheckFigureRegister(ByVal figureNo As Integer, ByRef figsetTarget As FZ_CustomControl.FigureSetControl, ByVal message As String)
        Dim figureData(0) As Integer
        Dim figDataUnit() As Integer
        figsetTarget.GetFigureData(figureData)

        Dim unitFigKind As Integer


        ReDim figDataUnit(0)

        ' The unit's stored kind and record for figureNo are fetched to compare against what the
        ' control now holds.
        GetUnitFigure(figureNo, unitFigKind, figDataUnit)

        Dim isSameFig As Boolean = True

        ' The low 16 bits of the first element hold the record's byte length. When both lengths
        ' match, the first ceiling(length/4) elements are compared, so a length of 10 compares 3
        ' elements.
        Dim controlFigLength As Integer = figureData(0) And &HFFFF
        Dim unitFigLength As Integer = figDataUnit(0) And &HFFFF

        ' Different lengths count as a mismatch without any element comparison. With equal lengths
        ' of 8, two elements are compared.
        If controlFigLength = unitFigLength Then
            Dim wordCount As Integer = Math.Ceiling(unitFigLength / 4)
            For i As Integer = 0 To wordCount - 1
                If figureData(i) <> figDataUnit(i) Then
                    isSameFig = False
                    Exit For
                End If
            Next
        Else
            isSameFig = False
        End If

        ' On a mismatch the control is reset to the unit's kind and record, so the edit is
        ' replaced by the stored figure before the message appears.
        If Not isSameFig Then
            figsetTarget.FigureKind = unitFigKind
            figsetTarget.SetFigureData(figDataUnit)
            MsgBox(message, , Me.GetText("MsgboxTitle"))
        End If

    End Sub

    ''' <summary>
    ''' 表示モード変更処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDispChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDispChange.Click
        ' The label text follows the new state: the through text when on, the freeze text when
        ' off.
        imgMain.throughDisp = Not imgMain.throughDisp

        If imgMain.throughDisp Then
            lblthrFreese.Text = GetText("lblthrThrough")
        Else
            lblthrFreese.Text = GetText("lblthrFreese")
        End If

    End Sub
#End Region

    Private Sub limitS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' Both color controls route to one shared handler, which uses sender to tell them apart.
    ''' </summary>
    Private Sub colSet1_ColorExtracted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colSet1.ColorExtracted
        Call colSet_ColorExtracted(sender, e)
    End Sub
    Private Sub colSet2_ColorExtracted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colSet2.ColorExtracted
        Call colSet_ColorExtracted(sender, e)
    End Sub
    Private Sub colSet_ColorExtracted(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'カラーコントロール取得
        Dim colSetPic As FZ_CustomControl.ColorSetControl = DirectCast(sender, FZ_CustomControl.ColorSetControl)
        ' The sender is read for the extracted color record, so whichever control raised the event
        ' supplies the data.
        Dim figureData(0) As Integer

        '抽出色データ取得

        colSetPic.GetFigureColor(figureData)


        ' The color record is stored as unit figure 1, separate from figure 0 used for the area.
        SetUnitFigure(1, figureData)

        Dim setColor = UnitDataN("setColorTemp")

        ' Both controls are reloaded from the unit's temp values regardless of which one raised
        ' the event, so they stay consistent after the unit has processed the record.
        colSet1.R = UnitDataN("colorR1temp")
        colSet1.G = UnitDataN("colorG1temp")
        colSet1.B = UnitDataN("colorB1temp")
        colSet2.R = UnitDataN("colorR2temp")
        colSet2.G = UnitDataN("colorG2temp")
        colSet2.B = UnitDataN("colorB2temp")

    End Sub


    Private Sub colSet1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colSet1.ValueChanged
        Call setPanelColor()
    End Sub
    Private Sub colSet2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colSet2.ValueChanged
        Call setPanelColor()
    End Sub
    Private Sub setPanelColor()

        ' The panels read the non-temp keys, unlike the extraction handler, which reads the temp
        ' keys.
        Dim r1 As Integer = UnitDataN("colorR1")
        Dim g1 As Integer = UnitDataN("colorG1")
        Dim b1 As Integer = UnitDataN("colorB1")
        Dim r2 As Integer = UnitDataN("colorR2")
        Dim g2 As Integer = UnitDataN("colorG2")
        Dim b2 As Integer = UnitDataN("colorB2")

        ' Color.FromArgb throws if any component is outside 0 to 255. Each color is shown on two
        ' panels.
        ipnlSetColor1.BackColor = Color.FromArgb(r1, g1, b1)
        ipnlSetColor1_dir.BackColor = Color.FromArgb(r1, g1, b1)
        ipnlSetColor2.BackColor = Color.FromArgb(r2, g2, b2)
        ipnlSetColor2_dir.BackColor = Color.FromArgb(r2, g2, b2)


    End Sub

End Class
