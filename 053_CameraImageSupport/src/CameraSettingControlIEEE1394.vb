''' <summary>
''' A camera-settings panel that takes its captions and white-balance data from a parent form.
''' InitControl must run first: it stores the parent form, colours the panel, fills captions through
''' the parent's GetText and sets the numeric ranges. DataLoad then assigns data identifiers to the
''' controls, loads the red and blue white-balance values and finally sets bInit. Until bInit is
''' True the change handlers return at once, so values filled in during loading are never written
''' back to the parent.
''' </summary>
Public Class CameraSettingControlIEEE1394

    Dim bInit As Boolean = False
    Dim parentForm As ProcItemForm.ProcItemForm = Nothing

    Private Sub numWhiteBalance_ValueChanged(ByVal sender As Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles numRed.ValueChanged, numBlue.ValueChanged
        ' Skipping while bInit is False keeps the Measurement assignments made in DataLoad from
        ' writing back.
        If bInit = False Then Exit Sub

        ' Green is always stored as the fixed 1, so red 120 and blue 80 become "120,1,80", the
        ' three-field form DataLoad expects.
        parentForm.UnitDataS("whiteBalance") = CStr(numRed.Measurement) & "," & _
                "1" & "," & _
                CStr(numBlue.Measurement)
    End Sub
    Private Sub numStepDelay_ValueChanged(ByVal sender As Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles numStepDelay.ValueChanged
        If bInit = False Then Exit Sub

    End Sub
    Private Sub numPulseWidth_ValueChanged(ByVal sender As Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles numPulseWidth.ValueChanged
        If bInit = False Then Exit Sub
    End Sub

    '------------------------------------------------------------------------------
    '　機能：コントロール初期化
    '　引数：なし
    '　戻値：なし
    '------------------------------------------------------------------------------
    Public Sub InitControl(ByRef parentForm As ProcItemForm.ProcItemForm)

        ' DataLoad and the handlers use this field, so calling them before InitControl leaves it
        ' Nothing and throws.
        Me.parentForm = parentForm
        Me.BackColor = Color.FromArgb(&HE6, &HE6, &HE1)

        Me.grpCameraSetting.TitleText = parentForm.GetText("CameraCondSetting")
        Me.lblShutterSpeedTitle.Text = parentForm.GetText("Shutterspeed")
        Me.lblCameraGainTitle.Text = parentForm.GetText("CameraGain")
        Me.grpWhiteBalance.TitleText = parentForm.GetText("WhitebalanceSet")
        Me.grpStrobeSetting.TitleText = parentForm.GetText("ElectronicflashSet")
        Me.lblStepDelay.Text = parentForm.GetText("STGOUTdelay")
        Me.lblPulseWidth.Text = parentForm.GetText("STGOUTwidth")
        Me.lblPulsePolarity.Text = parentForm.GetText("STGOUTpolarity")
        Me.rdoPulsePlus.Text = parentForm.GetText("Positive")
        Me.rdoPulseMinus.Text = parentForm.GetText("Negative")

        '数値設定
        With Me.numShutterSpeedDirect
            .DecimalDigits = 0
            ' Shutter speed takes whole numbers from 0 to 99999, while gain and both white-balance
            ' channels below are capped at 9999.
            .MaxValue = 99999
            .MinValue = 0
        End With
        With Me.numCameraGain
            .DecimalDigits = 0
            .MaxValue = 9999
            .MinValue = 0
        End With
        With Me.numRed
            .DecimalDigits = 0
            .MinValue = 0
            .MaxValue = 9999
        End With
        With Me.numBlue
            .DecimalDigits = 0
            .MinValue = 0
            .MaxValue = 9999
        End With

    End Sub

    Public Sub DataLoad(ByVal cameraNo As Integer)
        '---------------------------------
        'カメラ条件設定      
        '---------------------------------
        'シャッタースピード
        Me.numShutterSpeedDirect.DataIdent = "shutterSpeed"
        'カメラゲイン
        Me.numCameraGain.DataIdent = "gain"
        'ホワイトバランス
        Dim sData As String
        Dim sDatas() As String
        ' ※ホワイトバランスは" 取り込みデータ数.RedColor.GreenColor.BlueColor"の
        '    最初のデータをはずす
        sData = parentForm.UnitDataS("whiteBalance")
        sDatas = Split(sData, ",")
        ' Only a value with exactly three comma-separated fields is loaded; otherwise the boxes
        ' keep their current values. A non-numeric field makes CDbl throw.
        If sDatas.Length = 3 Then
            Me.numRed.Measurement = CDbl(sDatas(0))
            Me.numBlue.Measurement = CDbl(sDatas(2))
        End If

        '---------------------------------
        'ストロボ設定
        '---------------------------------
        'トリガーストロボディレイ
        Me.numStepDelay.DataIdent = "strobeDelay"
        Dim data As Double = parentForm.UnitDataN("strobeDelay")
        'ストロボパルス幅
        Me.numPulseWidth.DataIdent = "pulseWidth"
        'ストロボパルス極性
        rdoPulsePlus.DataIdent = "pulsePolarity"
        ' Both radio buttons share one identifier because they set a single polarity value.
        rdoPulseMinus.DataIdent = "pulsePolarity"

        ' This is set last so the loads above do not trigger write-back.
        bInit = True

    End Sub

End Class
