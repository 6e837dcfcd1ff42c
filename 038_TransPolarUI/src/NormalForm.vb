' Runs a settings dialog for one processing unit. Loading reads the camera format and size into
' UnitDataN, sets captions, and opens the figure editor when the unit's registered figure is
' empty. Each figure edit goes through CheckModelRegister, which puts the unit's stored figure
' back when the edited data differs, before the image is redrawn. The UnitDataN values
' dispTransImage and CheckCircle decide whether figure editing is bound to imgMain and whether the
' cut-out and overlap controls are enabled, so handlers read them again after each change.
Imports FZ_CustomControl
Imports System.Math

Public Class NormalForm
    Private Const HELPFILE As String = "cmp_circle_expand.html"

    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ｵｰﾄﾌｨｯﾄ
        imgMain.magnification = -1
        '処理部ユニット番号をセット
        imgMain.unitNo = unitNo
        'コントロールの初期化を行う
        InitControl()

        '登録図形をコントロールに設定
        Dim ngate As Integer() = New Integer(0) {}
        Dim kind As Integer
        GetUnitFigure(0, kind, ngate)
        ' The mask keeps the upper 16 bits of the first word, while CheckModelRegister reads the
        ' lower 16 as the byte length. A first word of &H00000010 has zero upper bits, so editing
        ' starts with subNo 0.
        If (ngate(0) And &HFFFF0000) = 0 Then
            figsetSetting.SwitchEditMode()       'ｱｲｺﾝ個数が0の場合は図形の登録をON
            imgMain.subNo = 0                    'subNo切り替え
        Else
            imgMain.subNo = 1                    'subNo切り替え
        End If

        tsbNormal.TabControl = tcNormal
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub


    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowHelp(HELPFILE)
    End Sub


    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim index As Integer
        index = tcNormal.SelectedIndex
        If index >= 0 Then
            ' A WinForms control has only one parent, so adding the shared buttons, image window
            ' and zoom control here moves them off the previous page. An index of -1 means no page
            ' is selected, and nothing moves.
            tcNormal.TabPages.Item(index).Controls.Add(btnOK)
            tcNormal.TabPages.Item(index).Controls.Add(btnCancel)
            tcNormal.TabPages.Item(index).Controls.Add(btnHelp)
            tcNormal.TabPages.Item(index).Controls.Add(imgMain)
            tcNormal.TabPages.Item(index).Controls.Add(zoomMain)

        End If
    End Sub

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    Private Sub InitControl()
        Dim height As Integer, width As Integer

        'カメラ画像サイズ取得
        UnitDataN("cameraColor") = GetImageFormat(0)
        'アイコン登録の設定
        AttachFigureSetting()
        ' Any nonzero return counts as failure, and cameraWidth and cameraHeight are written on
        ' both paths.
        If GetImageSize(0, width, height) = 0 Then
            UnitDataN("cameraWidth") = width
            UnitDataN("cameraHeight") = height
        Else
            'エラーの場合デフォルト値
            width = 640
            height = 480
            UnitDataN("cameraWidth") = width
            UnitDataN("cameraHeight") = height
        End If

        tabAreaSetting.Text = GetText("TabAreaSetting")
        figsetSetting.CautionMessage = GetText("Message1")

        btnOK.Text = GetText("OK")
        btnCancel.Text = GetText("Cancel")
        btnHelp.Text = GetText("Help")
        SetCirclePanelEnable()
    End Sub

    Private Sub SetCirclePanelEnable()
        ' Only a value of exactly 1 enables the three controls. Any other value disables them.
        If CInt(UnitDataN("CheckCircle")) = 1 Then
            sldCutOut.Enabled = True
            vsetOverlapStart.Enabled = True
            vsetOverlapEnd.Enabled = True
        Else
            sldCutOut.Enabled = False
            vsetOverlapStart.Enabled = False
            vsetOverlapEnd.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' 図形設定が変化された時の処理
    ''' 登録された図形が変換画像処理で処理されない場合は警告メッセージを表示する
    ''' </summary>
    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged
        ' The check runs first, so the redraw and control states reflect the figure after any
        ' restore.
        Call CheckModelRegister()
        RefreshTransImage(sender, e)
        SetCirclePanelEnable()

    End Sub

    Private Sub figsetSetting_ModeChanged(ByVal sender As Object, ByVal e As FigEditModeEventArgs) Handles figsetSetting.ModeChanged
        Dim dispTransImage As Double
        ' This is read once before the branch. A value of 1 refits the zoom view after either mode
        ' switch.
        dispTransImage = UnitDataN("dispTransImage")
        ' Editing binds the figure control to imgMain, shows subNo 0 and locks the cut-out,
        ' overlap and transform controls. Leaving edit mode shows subNo 1 and may detach the
        ' figure control again through AttachFigureSetting.
        If e.Mode = FigEditMode.Editing Then
            figsetSetting.ImageWindow = imgMain
            imgMain.subNo = 0
            sldCutOut.Enabled = False
            vsetOverlapStart.Enabled = False
            vsetOverlapEnd.Enabled = False
            chkTransImage.Enabled = False
            imgMain.Refresh()

        Else
            imgMain.subNo = 1
            SetCirclePanelEnable()
            AttachFigureSetting()
            imgMain.Refresh()
            chkTransImage.Enabled = True

        End If
        If dispTransImage = 1 Then
            zoomMain.FitImage()
            zoomMain.Refresh()
        End If

    End Sub

    Private Sub AttachFigureSetting()
        ' Only a value of 0 draws the figure overlay on imgMain. Any other value detaches it.
        If UnitDataN("dispTransImage") = 0 Then
            figsetSetting.ImageWindow = imgMain
        Else
            figsetSetting.ImageWindow = Nothing
        End If

    End Sub

    Private Sub RefreshTransImage(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldCutOut.ValueChanged, vsetOverlapEnd.ValueChanged, vsetOverlapStart.ValueChanged
        ' ImageRefresh is set to 0 before each redraw. The same path serves the slider, both
        ' overlap setters, figure changes and the checkbox.
        UnitDataN("ImageRefresh") = 0
        imgMain.Refresh()

    End Sub

    Private Sub chkTransImage_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTransImage.CheckStateChanged
        AttachFigureSetting()
        RefreshTransImage(sender, e)
        zoomMain.FitImage()
        zoomMain.Refresh()

    End Sub

    Private Sub CheckModelRegister()

        '設定図形のFZ制約を破っていないかチェック 異なっていたら再設定(個数が異なっても初期値で再設定)
        Dim newFigNgate(0), nowFigNgate(0), kind, newLength, nowLength As Integer
        Dim bRes = True

        ' The editor's figure words go into newFigNgate, and the unit's registered figure and kind
        ' go into nowFigNgate.
        Call figsetSetting.GetFigureData(newFigNgate)

        ReDim nowFigNgate(0)
        Call GetUnitFigure(0, kind, nowFigNgate)

        ' Here the record's byte length is read from the lower 16 bits of the first word.
        newLength = newFigNgate(0) And &HFFFF
        nowLength = nowFigNgate(0) And &HFFFF
        If newLength = nowLength Then

            ' Compares Ceiling(length / 4) words, e.g. a length of 5 compares elements 0 and 1. With
            ' a length of 0 the loop does not run and the figures count as equal.
            For i As Integer = 0 To CInt(Ceiling(nowLength / 4)) - 1

                If newFigNgate(i) <> nowFigNgate(i) Then
                    bRes = False
                    Exit For
                End If
            Next
        Else
            bRes = False
        End If

        ' On a mismatch the edit is discarded: the editor gets back the unit's kind and stored
        ' figure, and Message2 is shown.
        If bRes = False Then
            figsetSetting.FigureKind = kind
            figsetSetting.SetFigureData(nowFigNgate)
            Call FZ_CustomControl.MessageDialog.Show(GetText("Message2"), GetText("MsgboxTitle"), MessageBoxButtons.OK)
        End If

    End Sub

End Class
