''' <summary>
''' A settings dialog for a defect-inspection unit that ties a figure-region editor to an image
''' view. On load it adjusts the layout for camera color, stores the camera size in unit data, shows
''' the judgement values and puts the unit's stored figure into the editor. After each edit, the
''' editor's figure is compared with the unit's stored figure and restored from it, with a message,
''' when they differ. Changes to element parameters first write the editor's figure into the unit.
''' Image taps are stored as tapX/tapY and reset to -1 after a figure change. OK and test
''' measurement are refused while checkMemory is nonzero.
''' </summary>
Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " Windows フォーム デザイナで生成されたコード "

    Private Const HELPFILE As String = "msr_hiper_defect.html"

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region " プライベート処理 "
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With imgMain
            .magnification = -1
        End With

        ' The image view is attached to the figure editor before InitControl and DataLoad set the
        ' figure count, kind and edit mode on it.
        figRegion.ImageWindow = imgMain

        imgMain.unitNo = unitNo

        ' InitControl stores cameraColor, cameraWidth and cameraHeight in unit data before
        ' DataLoad reads the unit's figure.
        InitControl()

        tsbNormal.TabControl = tcNormal

        DataLoad()
    End Sub

    'OKボタン
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Any nonzero checkMemory keeps the dialog open with its DialogResult unchanged; only a
        ' zero value closes it with OK.
        If UnitDataN("checkMemory") <> 0 Then
            Dim msg As String = (GetText("MessageMemoryNG1_1") & vbCrLf _
                                & GetText("MessageMemoryNG1_2") & vbCrLf _
                                & GetText("MessageMemoryNG1_3") & vbCrLf _
                                & GetText("MessageMemoryNG1_4"))
            Dim title As String = GetText("MsgboxTitleWarning")
            FZ_CustomControl.MessageDialog.Show(msg, title, System.Windows.Forms.MessageBoxButtons.OK)
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub
    'キャンセルボタン
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    'ヘルプボタン
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(HELPFILE)
    End Sub
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' One set of buttons, image and zoom controls is shared by all pages: adding them to the
        ' newly selected page moves them off the previous one.
        Dim index As Integer = tcNormal.SelectedIndex

        If index >= 0 Then
            tcNormal.TabPages(index).Controls.Add(btnOK)
            tcNormal.TabPages(index).Controls.Add(btnCancel)
            tcNormal.TabPages(index).Controls.Add(btnHelp)
            tcNormal.TabPages(index).Controls.Add(imgMain)
            tcNormal.TabPages(index).Controls.Add(zoomMain)
        End If

        ' Pages 0 and 2 show sub-image 0 and page 1 shows sub-image 1; any other index keeps the
        ' previous subNo.
        If index = 0 Or index = 2 Then
            imgMain.subNo = 0
        End If

        If index = 1 Then
            imgMain.subNo = 1
        End If

        imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' データロード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataLoad()
        '単位項目読み込み
        '欠陥度判定値
        lblCondDefValue.Text = Format(UnitDataN("defect"), "0.0000")
        '面積判定値
        lblCondAreaValue.Text = Format(UnitDataN("area"), "0.0000")

        Dim figStyle() As Integer = New Integer() {0}
        Dim nFigKind As Integer
        GetUnitFigure(0, nFigKind, figStyle)
        figRegion.FigureKind = nFigKind
        ' Only the upper 16 bits of the first figure word are tested; when they are all zero,
        ' SwitchEditMode is called. The same test follows figure changes and modelReset.
        If (figStyle(0) And &HFFFF0000) = 0 Then figRegion.SwitchEditMode()
    End Sub
    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()
        ' A stored cameraColor of 1 shows the color selector; any other value hides it and closes
        ' the gap it leaves.
        UnitDataN("cameraColor") = CDbl(GetImageFormat(0))
        'カメラサイズの取得
        Dim w, h As Integer
        If CInt(UnitDataN("cameraColor")) = 1 Then
            lblcolor.Visible = True
            cmbColor.Visible = True
        Else
            lblcolor.Visible = False
            cmbColor.Visible = False
            ' The gap is the height between the color label and the area checkbox. For example,
            ' with tops of 40 and 70 the padding is 30, so a group 200 high shrinks to 170 and the
            ' slider and checkbox move up by 30.
            Dim padding As Integer = chkMeasArea.Top - lblcolor.Top
            grpMeasParam.Height = grpMeasParam.Height - padding
            sldAreaJudge.Top = sldAreaJudge.Top - padding
            chkMeasArea.Top = chkMeasArea.Top - padding

        End If
        ' This runs after the possible shrink, so the caution label always sits 10 pixels below
        ' the group's final bottom edge.
        lblMeasAreaCaution.Top = grpMeasParam.Bottom + 10

        '面積判定スライダ
        SetSldAreaJudgeEnable()

        '図形バッファ数の設定
        figRegion.FigureMax = 8
        '面積計測チェックボックス
        SetChkMeasAreaEnable()

        ' A return of 0 uses the reported size; any other return stores 640 by 480, so later code
        ' always finds a camera size in unit data.
        If (GetImageSize(0, w, h) = 0) Then
            UnitDataN("cameraWidth") = CDbl(w)
            UnitDataN("cameraHeight") = CDbl(h)
        Else
            w = 640
            h = 480
            UnitDataN("cameraWidth") = CDbl(w)
            UnitDataN("cameraHeight") = CDbl(h)
        End If
        'リソース設定
        tabRegion.Text = GetText("tabRegion")
        tabParam.Text = GetText("tabParam")
        tabOutput.Text = GetText("tabOutput")

    End Sub
    ''' <summary>
    ''' 面積計測チェックボックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetChkMeasAreaEnable()
        ' A checkMeasurementType of 0 forces the area checkbox off and disables the slider
        ' whatever measArea holds. Unchecking can raise CheckStateChanged, which sets the slider
        ' from measArea, so the slider is disabled after that.
        If UnitDataN("checkMeasurementType") = 0 Then
            chkMeasArea.Enabled = False
            chkMeasArea.Checked = False
            sldAreaJudge.Enabled = False
        Else
            chkMeasArea.Enabled = True
            SetSldAreaJudgeEnable()
        End If
    End Sub
    ''' <summary>
    ''' 面積判定スライダ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSldAreaJudgeEnable()
        '面積計測チェックボックス
        If CInt(UnitDataN("measArea")) = 1 Then
            ' CInt rounds, so a stored measArea of 0.6 enables the slider and 0.4 disables it.
            sldAreaJudge.Enabled = True
        Else
            sldAreaJudge.Enabled = False
        End If
    End Sub

    Private Sub RecordTap(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A move with no button held is ignored, so dragging updates the tap position continuously
        ' but hovering does not.
        If e.Button <> System.Windows.Forms.MouseButtons.None Then
            ' The tap is stored in the coordinates returned by GetLawPoint, not in the control's
            ' pixel coordinates.
            Dim tapPoint As Point = imgMain.GetLawPoint(e.X, e.Y)
            'タップ位置の受け渡し
            SetUnitData("tapX", CDbl(tapPoint.X))
            SetUnitData("tapY", CDbl(tapPoint.Y))
            imgMain.Refresh()
        End If
    End Sub
    Private Sub imgMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseDown
        RecordTap(sender, e)
    End Sub

    Private Sub imgMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseMove
        RecordTap(sender, e)
    End Sub

    Private Sub imgMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseUp
    End Sub
    ''' <summary>
    ''' 図形登録
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub figRegion_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figRegion.FigureChanged

        'Set if model is registered
        CheckModelRegister()
        ' The figure is read again after CheckModelRegister, because a mismatch replaces the
        ' editor's figure with the unit's figure.
        Dim figStyle() As Integer = New Integer() {0}
        figRegion.GetFigureData(figStyle)
        If (figStyle(0) And &HFFFF0000) = 0 Then figRegion.SwitchEditMode()

        '面積計測チェックボックス
        SetChkMeasAreaEnable()

        ' A figure change clears the stored tap, with -1 in both coordinates.
        SetUnitData("tapX", -1)
        SetUnitData("tapY", -1)

        imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' CheckModelRegister
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckModelRegister()
        ' Compares the editor's figure words with the unit's stored figure. On any difference it
        ' puts the unit's kind and figure back into the editor and shows Message2, so the editor
        ' cannot keep a figure the unit does not hold.
        Dim ret As Boolean
        Dim unitFigure() As Integer
        Dim formFigure() As Integer = New Integer() {0}
        figRegion.GetFigureData(formFigure)
        unitFigure = New Integer() {0}
        Dim figKind As Integer
        GetUnitFigure(0, figKind, unitFigure)
        ret = True
        ' formFigureBytes is the byte length in the low 16 bits of the control's figure data, and
        ' unitFigureBytes is the byte length of the unit's stored figure.
        Dim formFigureBytes As Integer = formFigure(0) And &HFFFF
        Dim unitFigureBytes As Integer = unitFigure(0) And &HFFFF
        ' When the lengths differ, the figures count as different without comparing any words.
        If formFigureBytes = unitFigureBytes Then
            Dim idx As Integer
            ' The count of 32-bit words compared is the byte length divided by 4, rounded up. For
            ' example, a length of 24 compares words 0 to 5, word 0 included in full.
            For idx = 0 To CInt(Math.Ceiling(unitFigureBytes / 4)) - 1
                If formFigure(idx) <> unitFigure(idx) Then
                    ret = False
                    Exit For
                End If
            Next
        Else
            ret = False
        End If
        If Not ret Then
            figRegion.FigureKind = figKind
            figRegion.SetFigureData(unitFigure)
            FZ_CustomControl.MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), System.Windows.Forms.MessageBoxButtons.OK)
        End If
    End Sub
    ''' <summary>
    ''' テスト計測ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMease.Click
        ' A nonzero checkMemory stops here and leaves the labels unchanged. Otherwise autoMeasure
        ' is reset to 0, and the judgement labels are then refreshed from the unit's current
        ' defect and area values.
        If UnitDataN("checkMemory") <> 0 Then
            Dim msg As String = GetText("MessageMemoryNG2")
            Dim title As String = GetText("MsgboxTitleWarning")
            FZ_CustomControl.MessageDialog.Show(msg, title, System.Windows.Forms.MessageBoxButtons.OK)
            Exit Sub
        Else
            UnitDataN("autoMeasure") = 0
        End If

        '単位項目読み込み
        '欠陥度判定値
        lblCondDefValue.Text = Format(UnitDataN("defect"), "0.0000")
        '面積判定値
        lblCondAreaValue.Text = Format(UnitDataN("area"), "0.0000")

    End Sub
    Private Sub SliderSet1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderSet1.ValueChanged

    End Sub
    ''' <summary>
    ''' ModelReset
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub modelReset()
        ' Writes the editor's figure into the unit, then checks the unit's figure against the
        ' editor and re-applies the edit-mode test. Nothing is written when the upper 16 bits of
        ' the first word are zero.
        Dim figInfo() As Integer = New Integer() {0}

        figRegion.GetFigureData(figInfo)

        If (figInfo(0) And &HFFFF0000) = 0 Then
            Exit Sub
        End If
        SetUnitFigure(0, figInfo)
        CheckModelRegister()

        ' This read sees any figure that CheckModelRegister restored from the unit.
        figRegion.GetFigureData(figInfo)

        If (figInfo(0) And &HFFFF0000) = 0 Then
            figRegion.SwitchEditMode()
        End If

        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' Any change to element size, element pitch, comp pitch or direction pushes the current figure
    ''' into the unit through modelReset.
    ''' </summary>
    Private Sub ElementState_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles vsxElmSize.ValueChanged, vsyElmSize.ValueChanged, vsxElmPitch.ValueChanged, vsyElmPitch.ValueChanged, vsxCompPitch.ValueChanged, vsyCompPitch.ValueChanged, cbdirectionX.CheckStateChanged, cbdirectionY.CheckStateChanged, cbdirection8.CheckStateChanged
        modelReset()
    End Sub

    Private Sub chkMeasArea_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMeasArea.CheckStateChanged
        ' The slider follows the stored measArea value, not the checkbox's new state.
        SetSldAreaJudgeEnable()
    End Sub


#End Region

End Class
