' Edits analog camera settings for one camera number. Which groups are shown depends on the camera
' type that GetCameraInfo returns. Every value is read from and written to the parent form's
' UnitDataN, under a key made of a setting name plus the camera number. InitControl must run first
' to store the parent form and set the captions. DataLoad then arranges the groups, fills the
' shutter speed and partial line lists, binds the other controls through DataIdent keys and
' finally sets bInit. Until bInit is set, every change handler exits at once, so events raised
' while DataLoad first fills the controls write nothing back.
Imports System.Math
Imports ProcItemForm

Public Class CameraSettingControlAnalog

    ''' <summary>
    ''' カメラタイプ
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum CameraKind As Integer
        ''' <summary>
        ''' These values are compared with the CameraType result of GetCameraInfo to choose the
        ''' layout, the lists and the coefficient.
        ''' </summary>
        F150_S1A = 100
        F160_S1 = 101
        F160_S2 = 102
        NORMAL_SYNC = 103
        DOUBLE_SYNC = 104
        OTHER = 105
    End Enum

    ''' <summary>
    ''' Set at the end of DataLoad and never cleared, so any later DataLoad call runs with the
    ''' change handlers active.
    ''' </summary>
    Private bInit As Boolean = False

    ''' <summary>
    ''' Appended to every UnitDataN key, so camera 1 reads and writes "shutterSpeed1", "startY1" and
    ''' so on.
    ''' </summary>
    Private iCameraNo As Integer = 0

    Private parentForm As ProcItemForm.ProcItemForm = Nothing

    ''' <summary>
    ''' Each row is {line count, startY, endY} for frame mode. Every row spans endY - startY + 1
    ''' lines and is centred so that startY + endY = 483; for example 432 gives rows 26..457. The
    ''' first row, all 484 lines, is the fallback when no stored range matches.
    ''' </summary>
    Private partialListFrame(,) As Integer = New Integer(,) _
                                 {{484, 0, 483}, _
                                  {432, 26, 457}, _
                                  {402, 41, 442}, _
                                  {372, 56, 427}, _
                                  {342, 71, 412}, _
                                  {312, 86, 397}, _
                                  {282, 101, 382}, _
                                  {252, 116, 367}, _
                                  {222, 131, 352}, _
                                  {192, 146, 337}, _
                                  {162, 161, 322}, _
                                  {132, 176, 307}, _
                                  {102, 191, 292}, _
                                  {72, 206, 277}, _
                                  {42, 221, 262}, _
                                  {12, 236, 247}}

    ''' <summary>
    ''' Same row layout as partialListFrame, used when frameMode is 1; for example 384 gives rows
    ''' 50..433. Only the full 484 row appears in both tables, so a mode switch keeps a full range
    ''' and resets any other range to the first row.
    ''' </summary>
    Private partialListField(,) As Integer = New Integer(,) _
                                 {{484, 0, 483}, _
                                  {384, 50, 433}, _
                                  {324, 80, 403}, _
                                  {264, 110, 373}, _
                                  {204, 140, 343}, _
                                  {144, 170, 313}, _
                                  {84, 200, 283}, _
                                  {60, 212, 271}, _
                                  {24, 230, 253}}

    Private Sub cmbShutterSpeedNormal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShutterSpeedNormal.SelectedIndexChanged

        If bInit = False Then Exit Sub

        ' Stores only the denominator: "1/500".Substring(2) is "500", and Val turns it into 500.
        Me.parentForm.UnitDataN("shutterSpeed" & iCameraNo) = Val(Me.cmbShutterSpeedNormal.Text.Substring(2))

    End Sub

    Private Sub rdoFrameField_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFrame.CheckedChanged, rdoField.CheckedChanged

        If bInit = False Then Exit Sub

        ' Switching between the two radio buttons raises CheckedChanged on both; reacting only to
        ' the one that became checked rebuilds the list once.
        If (sender.Equals(Me.rdoFrame) And Me.rdoFrame.Checked) Or (sender.Equals(Me.rdoField) And Me.rdoField.Checked) Then
            LoadPartialLine()
        End If

    End Sub

    Private Sub cmbPartialLineNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPartialLineNum.SelectedIndexChanged

        If bInit = False Then Exit Sub

        ' Writes the startY and endY that belong to the chosen line count.
        SavePartialLine()

    End Sub

    Private Sub numStepDelay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numStepDelay.ValueChanged

        If bInit = False Then Exit Sub

        ' Passes the control's Measurement through CalcDelay before showing it.
        Me.lblStepDelayValue.Text = CalcDelay(Me.numStepDelay.Measurement).ToString("F1")

    End Sub

    Private Sub numPulseWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPulseWidth.ValueChanged

        If bInit = False Then Exit Sub

        ' The label shows Measurement times the type coefficient, not the raw value.
        Me.lblPulseWidthValue.Text = CalcPulsWidth(Me.numPulseWidth.Measurement).ToString("F1")

    End Sub

    ''' <summary>
    ''' Must be called before DataLoad, because DataLoad reads UnitDataN through the parent form
    ''' stored here.
    ''' </summary>
    Public Sub InitControl(ByRef parentForm As ProcItemForm.ProcItemForm)

        '内部変数に利用
        Me.parentForm = parentForm

        '背景色
        Me.BackColor = Color.FromArgb(230, 230, 225)

        Me.grpCameraSetting.TitleText = parentForm.GetText("CameraCondSetting")
        Me.lblShutterSpeedTitle.Text = parentForm.GetText("Shutterspeed")
        Me.grpFrameField.TitleText = parentForm.GetText("FrameField")
        Me.rdoFrame.Text = parentForm.GetText("Frame")
        Me.rdoField.Text = parentForm.GetText("Field")
        Me.grpPartialLine.TitleText = parentForm.GetText("PartialSet")
        Me.lblPartialLineNum.Text = parentForm.GetText("NumerOfLines")
        Me.grpPartialRange.TitleText = parentForm.GetText("PartialSet")
        Me.lblPartialStart.Text = parentForm.GetText("Down")
        Me.lblPartialEnd.Text = parentForm.GetText("Up")
        Me.grpStrobeSetting.TitleText = parentForm.GetText("ElectronicflashSet")
        Me.lblStepDelay.Text = parentForm.GetText("STGOUTdelay")
        Me.lblPulseWidth.Text = parentForm.GetText("STGOUTwidth")
        Me.lblPulsePolarity.Text = parentForm.GetText("STGOUTpolarity")
        Me.rdoPulsePlus.Text = parentForm.GetText("Positive")
        Me.rdoPulseMinus.Text = parentForm.GetText("Negative")

    End Sub

    Public Sub DataLoad(ByVal cameraNo As Integer)

        Me.iCameraNo = cameraNo

        ' F160_S2 shows the partial line count list. F150_S1A and F160_S1 show no partial group.
        ' NORMAL_SYNC hides the shutter group and shows the partial range slider. Each case moves
        ' the strobe group and sets a matching control height.
        Select Case FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.CameraType, -1)
            Case CameraKind.F160_S2

                Me.grpCameraSetting.Visible = True
                Me.grpFrameField.Location = New Point(0, 80)
                Me.grpPartialLine.Visible = True
                Me.grpPartialRange.Visible = False
                Me.grpStrobeSetting.Location = New Point(0, 240)
                Me.Height = 420

            Case CameraKind.F150_S1A, CameraKind.F160_S1

                Me.grpCameraSetting.Visible = True
                Me.grpFrameField.Location = New Point(0, 80)
                Me.grpPartialLine.Visible = False
                Me.grpPartialRange.Visible = False
                Me.grpStrobeSetting.Location = New Point(0, 160)
                Me.Height = 340

            Case CameraKind.NORMAL_SYNC

                Me.grpCameraSetting.Visible = False
                Me.grpFrameField.Location = New Point(0, 0)
                Me.grpPartialLine.Visible = False
                Me.grpPartialRange.Visible = True
                Me.grpPartialRange.Location = New Point(0, 80)
                Me.grpStrobeSetting.Location = New Point(0, 210)
                Me.Height = 390

            ' Any other type keeps the positions, visibility and height it already had.
            Case Else

        End Select

        '機種情報を考える
        LoadCondition()
        ' Both radio buttons share one key, so together they edit the single frameMode value that
        ' LoadPartialLine and SavePartialLine read.
        Me.rdoFrame.DataIdent = "frameMode" & iCameraNo
        Me.rdoField.DataIdent = "frameMode" & iCameraNo
        LoadPartialLine()
        LoadPartialRange()

        Me.numStepDelay.DataIdent = "strobeDelay" & iCameraNo
        ' The delay label here is computed from the stored strobeDelay value, whereas the pulse
        ' width label below uses the control's Measurement.
        Dim stepDelay As Double = Me.parentForm.UnitDataN("strobeDelay" & iCameraNo)
        Me.lblStepDelayValue.Text = CalcDelay(stepDelay).ToString("F1")

        Me.numPulseWidth.DataIdent = "pulseWidth" & iCameraNo
        Me.lblPulseWidthValue.Text = CalcPulsWidth(Me.numPulseWidth.Measurement).ToString("F1")

        Me.rdoPulsePlus.DataIdent = "pulsePolarity" & iCameraNo
        Me.rdoPulseMinus.DataIdent = "pulsePolarity" & iCameraNo

        Me.bInit = True
    End Sub

    ''' <summary>
    ''' シャッタースピードLOAD
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadCondition()

        ' Only the three types with fixed shutter lists get a shutter selection.
        Select Case FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.CameraType, -1)
            Case CameraKind.F150_S1A, CameraKind.F160_S1, CameraKind.F160_S2
            Case Else
                Exit Sub
        End Select

        With cmbShutterSpeedNormal

            .Items.Clear()
            .BeginUpdate()

            ' Items are rebuilt on every load, so a change of camera type replaces the previous
            ' list.
            Select Case FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.CameraType, -1)
                Case CameraKind.F150_S1A

                    .Items.Add("1/100")
                    .Items.Add("1/500")
                    .Items.Add("1/2000")
                    .Items.Add("1/10000")

                Case CameraKind.F160_S1, CameraKind.F160_S2

                    .Items.Add("1/120")
                    .Items.Add("1/200")
                    .Items.Add("1/500")
                    .Items.Add("1/1000")
                    .Items.Add("1/2000")
                    .Items.Add("1/4000")
                    .Items.Add("1/8000")
                    .Items.Add("1/20000")

                Case Else
            End Select

            .EndUpdate()

        End With

        '選択したコンボボックスの項目にする
        Dim storedSpeed
        ' Declared without a type, so it holds whatever UnitDataN returns and is compared with
        ' each item's denominator.
        storedSpeed = Me.parentForm.UnitDataN("shutterSpeed" & iCameraNo)     '構造体使用でアクセスできた。
        Dim matchIndex As Integer = -1
        For i As Integer = 0 To Me.cmbShutterSpeedNormal.Items.Count - 1
            If Val(Me.cmbShutterSpeedNormal.Items(i).ToString.Substring(2)) = storedSpeed Then
                matchIndex = i
                Exit For
            End If
        Next

        ' With no match, for example a stored 120 on an F150_S1A, the code selects 1/100 and
        ' overwrites the stored value with 100.
        If matchIndex = -1 Then
            Me.cmbShutterSpeedNormal.SelectedIndex = 0
            Me.parentForm.UnitDataN("shutterSpeed" & iCameraNo) = Val(Me.cmbShutterSpeedNormal.Items(0).ToString.Substring(2))
        Else
            Me.cmbShutterSpeedNormal.SelectedIndex = matchIndex
        End If

    End Sub

    Private Sub LoadPartialRange()

        ' Runs for every type outside the three with shutter lists, such as NORMAL_SYNC,
        ' DOUBLE_SYNC and OTHER.
        Select Case FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.CameraType, -1)
            Case CameraKind.F150_S1A, CameraKind.F160_S1, CameraKind.F160_S2
                Exit Sub
            Case Else

        End Select

        Dim activeLines As Integer = FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.NORMAL_SYNC_ACTIVE_LINES, -1)

        With limsldPartial
            .MinValue = 0
            ' For example, 480 active lines gives a range of 0..479; a count of 0 or less
            ' collapses the slider to 0..0 instead of 0..-1.
            If activeLines > 0 Then
                .MaxValue = activeLines - 1
            Else
                .MaxValue = 0
            End If
            ' The slider's lower and upper handles are bound straight to the same startY and endY
            ' keys that the line-count list uses.
            .DataIdentLow = "startY" & iCameraNo
            .DataIdentUpp = "endY" & iCameraNo
        End With

    End Sub

    Private Sub LoadPartialLine()

        ' Only F160_S2 offers the fixed line-count choices.
        Select Case FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.CameraType, -1)
            Case CameraKind.F160_S2
            Case Else
                Exit Sub
        End Select

        'パターンロード

        Dim lineTable(,) As Integer = If(CInt(Me.parentForm.UnitDataN("frameMode" & iCameraNo)) = 1, partialListField, partialListFrame)

        '選択したコンボボックスの項目にする

        Dim startY As Integer = Me.parentForm.UnitDataN("startY" & iCameraNo)
        Dim endY As Integer = Me.parentForm.UnitDataN("endY" & iCameraNo)

        Dim matchIndex As Integer = -1

        With cmbPartialLineNum

            'コンボボックスに流し込み
            .Items.Clear()
            .BeginUpdate()

            For i As Integer = 0 To lineTable.GetLength(0) - 1

                .Items.Add(lineTable(i, 0).ToString)

                ' The loop does not stop at a match; the rows are distinct, so at most one index
                ' can match.
                If (lineTable(i, 1) = startY And lineTable(i, 2) = endY) Then
                    matchIndex = i
                End If

            Next

            .EndUpdate()

        End With

        '位置検索＆保存
        If matchIndex = -1 Then
            ' With no match, the full range is selected and stored, for example startY 0 and endY
            ' 483.
            Me.cmbPartialLineNum.SelectedIndex = 0
            Me.parentForm.UnitDataN("startY" & iCameraNo) = lineTable(0, 1)
            Me.parentForm.UnitDataN("endY" & iCameraNo) = lineTable(0, 2)
        Else
            Me.cmbPartialLineNum.SelectedIndex = matchIndex
        End If

    End Sub

    Public Sub SavePartialLine()

        Select Case FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.CameraType, -1)
            Case CameraKind.F160_S2
            Case Else
                Exit Sub
        End Select

        ' Uses the same table choice as LoadPartialLine, so a line count always maps to the rows
        ' of the current mode.
        Dim lineTable(,) As Integer = If(CInt(Me.parentForm.UnitDataN("frameMode" & iCameraNo)) = 1, partialListField, partialListFrame)

        ' The combo text is compared with the count column as a string; if nothing matches, the
        ' stored range is left unchanged.
        Dim lineCountText As String = Me.cmbPartialLineNum.Text
        For i As Integer = 0 To lineTable.GetLength(0) - 1
            If lineTable(i, 0).ToString = lineCountText Then
                Me.parentForm.UnitDataN("startY" & iCameraNo) = lineTable(i, 1)
                Me.parentForm.UnitDataN("endY" & iCameraNo) = lineTable(i, 2)
                Exit For
            End If
        Next

    End Sub

    Private Function GetCoefficient() As Double

        ' The default of 63.6 applies to F150_S1A, NORMAL_SYNC, OTHER and any unlisted type; the
        ' three listed types use half of it.
        Dim ret As Double = 63.6
        Select Case FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, FZ_FormBase.FZ_FormBase.CameraInfoKind.CameraType, -1)
            Case CameraKind.F160_S1, CameraKind.F160_S2, CameraKind.DOUBLE_SYNC
                ret = 31.8
        End Select
        Return ret

    End Function

    Private Function CalcDelay(ByVal value As Double) As Double
        ' For example, a value of 2 on an F160_S1 gives 2 * 31.8 + 90 = 153.6.
        Return value * GetCoefficient() + 90
    End Function

    Private Function CalcPulsWidth(ByVal value As Double) As Double
        ' For example, a value of 3 on an F150_S1A gives 3 * 63.6 = 190.8.
        Return value * GetCoefficient()
    End Function

End Class
