' A settings dialog for one processing unit that lets the user register a single region figure on
' an image window, pick one of three detection modes, set an angle step and an edge pitch, and
' configure output coordinates. On load, InitControl fills the controls and unit data before
' DataLoad restores state from the unit. Editing the figure runs CheckModelRegister, which
' compares the figure being edited with the one last stored for the unit and reverts it with a
' message if they differ. Changing any detection parameter raises a caution asking for the figure
' to be registered again.
Imports FZ_FormBase
Imports FZ_CustomControl

Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private Const HELPFILE As String = "msr_angle.html"  '== ヘルプファイル名 

    ''' <summary>
    ''' Set only at the end of the Load handler, so tab-change events raised during setup are
    ''' ignored.
    ''' </summary>
    Private bInit As Boolean = False

    '== ロード時 == 
    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        imgMain.magnification = -1
        imgMain.unitNo = unitNo    '== ユニット番号の設定 

        ' The figure control draws on the same image window as the main view.
        figsetAria.ImageWindow = imgMain '== 対象ウィンドウをコントロールにも設定する	   

        ' InitControl must run before DataLoad, because DataLoad relies on the combo contents and
        ' value ranges being in place.
        Call InitControl()         '== コントロールの設定 

        tsbNormal.TabControl = tcNormal

        '== データロード == 
        Call DataLoad()     '== データロード 

        bInit = True

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        '== ダイアログの終了 == 
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        '== ダイアログの終了 == 
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)

    End Sub

    Private Sub tcNormal_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        ' During load the tab pages may still be incomplete, so shared controls are not moved yet.
        If Not (bInit) Then Return

        Dim pageindex As Integer = tcNormal.SelectedIndex
        If pageindex >= 0 Then
            ' A WinForms control has only one parent, so adding these shared buttons and image
            ' views to the selected page takes them off the page they were on.
            tcNormal.TabPages(pageindex).Controls.Add(btnOK)
            tcNormal.TabPages(pageindex).Controls.Add(btnCancel)
            tcNormal.TabPages(pageindex).Controls.Add(btnHelp)

            tcNormal.TabPages(pageindex).Controls.Add(imgMain)
            tcNormal.TabPages(pageindex).Controls.Add(zoomMain)
        End If

        If pageindex = 0 Then
            ' Returning to the first page with no figure registered puts the figure control
            ' straight into edit mode.
            If figsetAria.FigCount = 0 Then figsetAria.SwitchEditMode()
        End If

    End Sub

    '== コントロール設定 == 
    Private Sub InitControl()

        '== モデル登録用の変数 == 
        UnitDataN("cameraColor") = GetImageFormat(0)   '== カラー・モノクロ設定 

        ' Only one figure can be registered, which is why CheckModelRegister compares a single
        ' figure.
        figsetAria.FigureMax = 1                     '== 図形の登録数を設定 

        '== 検出モードコンボボックスの設定 == 
        With cmbMode
            ' The list is cleared before filling so that the item order matches the mode index: 0
            ' is Search, 1 is Edge and 2 is Defect.
            .Items.Clear()
            .BeginUpdate()
            .Items.Add(GetText("Search"))
            .Items.Add(GetText("Edge"))
            .Items.Add(GetText("Defect"))
            .EndUpdate()
        End With

        '== ボックスカーの角度の設定 == 
        With valAngle
            ' The angle step accepts 0.1 to 10 in steps of one decimal place, so 0.05 cannot be
            ' entered.
            .DecimalDigits = 1
            .MaxValue = 10
            .MinValue = 0.1
        End With

        '== ボックスカーの間隔の設定 == 
        With valAdgeInterval
            .DecimalDigits = 0
            .MaxValue = 99
            .MinValue = 1
        End With

        '== 出力パラメータ == 
        With coorsetPoint
            .CalibrationModeSupport = True
            .ScrollModeSupport = True
        End With

        '== 領域画面 == 
        Me.tabMenu1.Text = GetText("RegionSet")    '== "領域設定" 
        Me.tabMenu3.Text = GetText("OutputParam")  '== "出力パラメータ" 

        Me.lblMode.Text = GetText("Mode") & " : "           '== "検出モード" & " : " 
        Me.grpParam.TitleText = GetText("DetectCond")       '== "検出条件" 
        Me.lblCutAngle.Text = GetText("cull") & " : "       '== "刻み角度" & " : " 
        Me.LabelEx2.Text = GetText("Edgepitch") & " : "     '== "Edgepitch" 
        Me.btnOK.Text = GetText("OK")                       '== "OK" 

        Me.btnCancel.Text = GetText("Cancel")               '== "キャンセル" 
        Me.btnHelp.Text = GetText("Help")                   '== "ヘルプ" 

        Me.figsetAria.CautionMessage = GetText("Message1")  '== "図形を登録してください" 

        '== カメラサイズ == 
        Dim CmrW As Integer
        Dim CmrH As Integer

        ' A nonzero return means the size could not be read, so the unit falls back to 640 x 480.
        If GetImageSize(0, CmrW, CmrH) = 0 Then
            UnitDataN("cameraWidth") = CmrW    '== カメラ幅の設定 
            UnitDataN("cameraHeight") = CmrH   '== カメラ高さの設定 
        Else
            CmrW = 640
            CmrH = 480
            UnitDataN("cameraWidth") = CmrW    '== カメラ幅の設定 
            UnitDataN("cameraHeight") = CmrH   '== カメラ高さの設定 
        End If

    End Sub

    '== データロード == 
    Private Sub DataLoad()

        ' Mode 0 is the first combo item, and the edge pitch does not apply to it.
        If UnitDataN("mode") = 0 Then
            valAdgeInterval.Enabled = False
        Else
            valAdgeInterval.Enabled = True
        End If

        Dim Figure(0) As Integer
        Call GetUnitFigure(0, 0, Figure)

        ' If the upper 16 bits of the stored figure's first word are zero, the figure control
        ' opens in edit mode.
        If (Figure(0) And &HFFFF0000) = 0 Then figsetAria.SwitchEditMode()

    End Sub

    Private Sub figsetAria_FigureChanged(sender As System.Object, e As System.EventArgs) Handles figsetAria.FigureChanged
        ' The check runs first because it may overwrite the control's figure data, and the
        ' edit-mode test below should see the result.
        Call CheckModelRegister()

        Dim Figure(0) As Integer
        figsetAria.GetFigureData(Figure)

        If (Figure(0) And &HFFFF0000) = 0 Then figsetAria.SwitchEditMode()

    End Sub

    '== データ変更通知 == 
    Private Sub cmbMode_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMode.SelectedIndexChanged

        ' Any parameter change asks for the figure to be registered again.
        figsetAria.CautionMessage = GetText("Message1")  '== "図形を登録してください" 
        figsetAria.Caution()

        If cmbMode.SelectedIndex = 0 Then
            valAdgeInterval.Enabled = False
        Else
            valAdgeInterval.Enabled = True
        End If

    End Sub

    Private Sub valAngle_ValueChanged(sender As System.Object, e As System.EventArgs) Handles valAngle.ValueChanged
        figsetAria.CautionMessage = GetText("Message1")  '== "図形を登録してください" 
        figsetAria.Caution()
    End Sub

    Private Sub valAdgeInterval_ValueChanged(sender As System.Object, e As System.EventArgs) Handles valAdgeInterval.ValueChanged
        figsetAria.CautionMessage = GetText("Message1")  '== "図形を登録してください" 
        figsetAria.Caution()
    End Sub

    '== モデル登録タイミングコントロール == 
    Private Sub CheckModelRegister()

        Dim bSame As Boolean
        Dim Figure(0) As Integer, Fig(0) As Integer
        Call figsetAria.GetFigureData(Figure)    '== まだ登録されていないもの 
        Dim type As Integer, Cnt As Integer

        Call GetUnitFigure(0, type, Fig)         '== 最後に登録された図形 

        bSame = True

        ' The low 16 bits of the first word are compared first. If they differ, the figures count
        ' as different without checking the remaining words.
        Dim No1 As Integer = Figure(0) And &HFFFF&
        Dim No2 As Integer = Fig(0) And &HFFFF&

        If No1 = No2 Then

            ' When the counts match, Ceiling(No2 / 4) words are compared. For example, 10 gives
            ' Ceiling(2.5) = 3, so Figure(0) to Figure(2) are checked.
            Cnt = CInt(Math.Ceiling(No2 / 4))

            Dim i As Integer
            For i = 0 To Cnt - 1

                If Figure(i) <> Fig(i) Then
                    bSame = False
                    Exit For
                End If

            Next
        Else
            bSame = False
        End If

        If bSame = False Then

            ' The edited figure is discarded, and the type and data passed through GetUnitFigure
            ' are put back into the figure control.
            figsetAria.FigureKind = type
            figsetAria.SetFigureData(Fig)

            MessageDialog.Show(GetText("Message2"), _
                   GetText("MsgboxTitle"), MessageBoxButtons.OK)

        End If
    End Sub
End Class
