' Event handlers for the edge-position settings form: each pushes a control change into the unit's
' parameter store UnitDataN and, where needed, repaints imgMain. The measure buttons clear the
' autoReference or autoMeasure flag and copy the stored positions back into the reference control
' and the result labels. The counterclockwise check box saves the figure drawn on screen with
' SetUnitFigure. CheckModelRegister then reads the stored figure back through GetUnitFigure and
' compares the two; if they differ, it shows the stored figure and warns. The two background
' picture buttons work as a two-step toggle that only acts on tabs 3 and 4.
Imports ProcItemForm
Imports FZ_CustomControl
Imports FZ_FormBase


Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "操作ボタン"

    Private Sub btnRR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRR.Click
        ' Stores 3 in graphMove before the button states and the image are refreshed, so both see
        ' the new value.
        UnitDataN("graphMove") = 3
        ChangeButtonState()
        Me.imgMain.Refresh()
    End Sub

    Private Sub btnDispAllTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDispAllTab.Click
        dispAllTab = Not dispAllTab
        If dispAllTab Then
            Me.btnDispAllTab.Text = "全タブ表示解除"
            Me.tabMenu2.Tag = ""
            Me.tabMenu4.Tag = ""
            Me.tabMenu5.Tag = ""
        Else
            Me.btnDispAllTab.Text = "全タブ表示"
            Me.tabMenu2.Tag = "COLOR"
            Me.tabMenu4.Tag = "COLOR"
            Me.tabMenu5.Tag = "MONO"
        End If
        ' Setting TabControl to Nothing and then back makes a fresh assignment, so tsbNormal is
        ' given the tabs again after their Tag values change.
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabControl = Me.tcNormal
    End Sub
#End Region

    Private Sub CheckModelRegister()
        Dim ret As Boolean
        '図形の有無チェック
        Dim data(0) As Integer
        Me.figsetModel.GetFigureData(data)
        Dim udata(0) As Integer
        Dim figType As Integer
        GetUnitFigure(0, figType, udata)
        ret = True
        ' The low 16 bits of the first word hold the count, and Ceiling(count / 4) words are
        ' compared; a count of 10 compares words 0 to 2.
        Dim datanum As Integer = data(0) And &HFFFF
        Dim udatanum As Integer = udata(0) And &HFFFF
        If (datanum = udatanum) Then
            For i As Integer = 0 To CInt(Math.Ceiling(udatanum / 4.0)) - 1
                If (data(i) <> udata(i)) Then
                    ret = False
                    Exit For
                End If
            Next
        Else
            ret = False
        End If
        If ret = False Then
            '画面に表示のみ
            Me.figsetModel.SetFigureData(udata)
            MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If
    End Sub

#Region "マーカー操作"

#Region "操作ボタン"
    Private Sub btnMeasureRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeasureRef.Click
        UnitDataN("autoReference") = 0
        ' StopChangeEvent is raised around the two position writes so the reference control does
        ' not report these code-driven changes as user edits.
        Me.stdsetReference.StopChangeEvent = True
        Me.stdsetReference.PositionX = UnitDataN("referencePosX")
        Me.stdsetReference.PositionY = UnitDataN("referencePosY")
        Me.stdsetReference.StopChangeEvent = False
        Me.imgMain.Refresh()
    End Sub
#End Region


    Private Sub chkCounterclockwise_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.imgMain.Refresh()
    End Sub

    Private Sub chkMonoCounterclockwise_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.imgMain.Refresh()
    End Sub
#End Region

    Private Sub picBtnBG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBtnBG1.Click
        Select Case Me.tcNormal.SelectedIndex
            Case 3, 4
                ' Only arms the toggle for the second button; the flag is not cleared anywhere
                ' here.
                bBackGFlg = True
        End Select
    End Sub

    Private Sub picBtnBG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBtnBG2.Click
        Select Case Me.tcNormal.SelectedIndex
            Case 3, 4
                ' graphBackground flips between 1 and 0 only after the first button has been
                ' clicked on tab 3 or 4.
                If bBackGFlg = True Then
                    bBackGFlgOnOff = Not bBackGFlgOnOff
                    If bBackGFlgOnOff Then
                        UnitDataN("graphBackground") = 1
                    Else
                        UnitDataN("graphBackground") = 0
                    End If
                    Me.imgMain.Refresh()
                End If
        End Select

    End Sub

    Private Sub btnMeassureMono_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassureMono.Click, btnMeassure.Click
        ' Clears autoMeasure and shows the stored position with four decimals, so 12.5 becomes
        ' "12.5000", on both the color and mono labels.
        UnitDataN("autoMeasure") = 0
        Me.lblXVal.Text = UnitDataN("positionX").ToString("f4")
        Me.lblYVal.Text = UnitDataN("positionY").ToString("f4")
        ' V1.0.2
        Me.lblXValMono.Text = UnitDataN("positionX").ToString("f4")
        Me.lblYValMono.Text = UnitDataN("positionY").ToString("f4")
        ' End V1.0.2
    End Sub

    ' V1.0.2
    Private Sub chkCounterclockwise_CheckStateChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCounterclockwise.CheckStateChanged
        Dim udata(0) As Integer
        Me.figsetModel.GetFigureData(udata)       '画面上にある現在の図形
        ' Zero upper 16 bits in the first word means no figure is drawn, so nothing is saved.
        If ((udata(0) And &HFFFF0000) = 0) Then Exit Sub
        SetUnitFigure(0, udata)
        CheckModelRegister()
        Me.figsetModel.GetFigureData(udata)   '図形を更新して再抽出
        ' CheckModelRegister may have replaced the displayed figure, so it is read again; if it is
        ' still empty, the editor switches mode.
        If ((udata(0) And &HFFFF0000) = 0) Then
            Me.figsetModel.SwitchEditMode()
        End If

        Me.stdsetReference.StopChangeEvent = True
        Me.stdsetReference.PositionX = UnitDataN("referencePosX")
        Me.stdsetReference.PositionY = UnitDataN("referencePosY")
        Me.stdsetReference.StopChangeEvent = False
        UnitDataN("graphMove") = 0
    End Sub

    Private Sub figsetModel_ModeChanged(ByVal sender As Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figsetModel.ModeChanged
        ' The area parameters are locked while the figure is being edited.
        If e.Mode = FigEditMode.Editing Then
            Me.grpAreaPara.Enabled = False
        Else
            Me.grpAreaPara.Enabled = True
        End If
    End Sub

    Private Sub rdoProj_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoProj.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so switching modes runs this handler and
        ' rdoDiff's; the mono detect modes stay enabled only while rdoProj is the one being
        ' checked.
        Me.rdoMonoDetectMode1.Enabled = True
        Me.rdoMonoDetectMode2.Enabled = True
    End Sub

    Private Sub rdoDiff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoDiff.CheckedChanged
        Me.rdoMonoDetectMode1.Enabled = False
        Me.rdoMonoDetectMode2.Enabled = False
    End Sub
    ' End V1.0.2

End Class
