''' <summary>
''' 運用画面の表示設定ダイアログ。運用画面に出す表示(判定結果、運転中、経過時間、シーングループ、シーン、
''' エラー…)ごとの表示有無・位置・サイズ(ControlProperty、キー OP_Disp_*)を開くときに読み、OK で書く。
''' 扱うのは Startup_SystemData.OperationScreen で選ばれている運用画面の設定:0=運用画面は通常の項目、
''' 1=シンプル運用画面は Fast の項目(どちらも運用画面が SetControlProperty で読む)。
''' </summary>
Public Class OperationViewSettingForm
    ''' <summary>
    ''' Loaded once on open. OK changes only the listed items' properties, then saves the whole
    ''' object.
    ''' </summary>
    Dim prop As New ControlProperty

#Region "定数定義"
    ' ControlProperty のプロパティ名の前半。後ろに Visible/Left/Top/Size が付く。
    Private ReadOnly ITEMS_OPERATION() As String = {"JudgeResult", "TranMode", "TranTime", "SceneGroup", "Scene", "Error", "PLCError"}
    ''' <summary>
    ''' The Fast list has no TranTime item but adds four image items, so the form shows 7 or 10
    ''' rows.
    ''' </summary>
    Private ReadOnly ITEMS_SIMPLE() As String = {"JudgeResultFast", "TranModeFast", "SceneGroupFast", "SceneFast", "ErrorFast", "PLCErrorFast", _
                                                 "Image0Fast", "Image1Fast", "Image2Fast", "Image3Fast"}
    ''' <summary>
    ''' Row i sits at y = 40 + 30 × i; for example, row 3 is at y = 130.
    ''' </summary>
    Private Const ROW_TOP As Integer = 40
    Private Const ROW_PITCH As Integer = 30
#End Region

#Region "メンバー変数定義"
    ''' <summary>
    ''' Points to one of the two arrays. Index i here matches index i in the four control lists
    ''' below.
    ''' </summary>
    Private items() As String
    ''' <summary>
    ''' Filled in AddRow order, and btnOK reads them by the same index.
    ''' </summary>
    Private chkVisible As New List(Of CheckBox)
    Private numLeft As New List(Of NumericUpDown)
    Private numTop As New List(Of NumericUpDown)
    Private cmbSize As New List(Of FZ_CustomControl.ComboBoxEx)
#End Region

#Region "フォームのイベント処理"
    Private Sub OperationViewSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        Me.Text = GetText("OperationViewTitle")
        lblItem.Text = GetText("OperationViewItem")
        lblLeft.Text = GetText("OperationViewLeft")
        lblTop.Text = GetText("OperationViewTop")
        lblSize.Text = GetText("OperationViewSize")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' 選ばれている運用画面の項目
        Dim startup As New Startup_SystemData
        startup.Load()
        ' Chosen once on open, so a later change to OperationScreen only shows after the form is
        ' reopened.
        If startup.OperationScreen = 1 Then items = ITEMS_SIMPLE Else items = ITEMS_OPERATION

        ' 表示設定の読込み
        prop.Load()
        For i As Integer = 0 To items.Length - 1
            AddRow(i)
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 表示設定の保存
        For i As Integer = 0 To items.Length - 1
            ' CallByName finds the property by its name at run time. A name that does not match
            ' ControlProperty fails only when this line runs.
            CallByName(prop, items(i) & "Visible", CallType.Let, chkVisible(i).Checked)
            ' Left, Top and Size are stored as strings; Visible is stored as a Boolean.
            CallByName(prop, items(i) & "Left", CallType.Let, CInt(numLeft(i).Value).ToString())
            CallByName(prop, items(i) & "Top", CallType.Let, CInt(numTop(i).Value).ToString())
            ' The size index 0/1/2 is the combo position: small, medium, large.
            CallByName(prop, items(i) & "Size", CallType.Let, cmbSize(i).SelectedIndex.ToString())
        Next
        ' Written only on OK; Cancel leaves the stored settings as they were.
        prop.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 1項目の行(表示有無、位置X、位置Y、サイズ 0/1/2)を作り、ControlProperty の値を入れる。
    ''' </summary>
    Private Sub AddRow(ByVal i As Integer)
        ' Rows are placed by index only, so the form's height decides whether all 10 Fast rows
        ' fit.
        Dim y As Integer = ROW_TOP + ROW_PITCH * i

        Dim chk As New CheckBox
        chk.Name = "chkVisible" & i.ToString()
        chk.Location = New Point(20, y)
        chk.Size = New Size(200, 24)
        ' 項目名のテキストは通常/Fast で共通
        chk.Text = GetText("OperationView" & items(i).Replace("Fast", ""))
        ' CBool converts whatever the property returns.
        chk.Checked = CBool(CallByName(prop, items(i) & "Visible", CallType.Get))
        chkVisible.Add(chk)

        Dim numX As New NumericUpDown
        numX.Name = "numLeft" & i.ToString()
        numX.Location = New Point(230, y)
        numX.Size = New Size(70, 22)
        ' Maximum is set before Value so that the clamped value is always inside the control's
        ' range.
        numX.Maximum = FZ_SharedClass.DISPLAY_WIDTH
        ' Val reads the leading number, and text with no number becomes 0. The result is clamped
        ' to 0..DISPLAY_WIDTH, so "-5" shows as 0.
        numX.Value = Math.Min(Math.Max(CInt(Val(CallByName(prop, items(i) & "Left", CallType.Get))), 0), FZ_SharedClass.DISPLAY_WIDTH)
        numLeft.Add(numX)

        Dim numY As New NumericUpDown
        numY.Name = "numTop" & i.ToString()
        numY.Location = New Point(310, y)
        numY.Size = New Size(70, 22)
        numY.Maximum = FZ_SharedClass.DISPLAY_HEIGHT
        ' Same handling as Left, clamped to 0..DISPLAY_HEIGHT.
        numY.Value = Math.Min(Math.Max(CInt(Val(CallByName(prop, items(i) & "Top", CallType.Get))), 0), FZ_SharedClass.DISPLAY_HEIGHT)
        numTop.Add(numY)

        Dim cmb As New FZ_CustomControl.ComboBoxEx
        cmb.Name = "cmbSize" & i.ToString()
        cmb.DropDownStyle = ComboBoxStyle.DropDownList
        cmb.Location = New Point(390, y)
        cmb.Size = New Size(100, 22)
        cmb.Items.Add(GetText("OperationViewSizeSmall"))
        cmb.Items.Add(GetText("OperationViewSizeMedium"))
        cmb.Items.Add(GetText("OperationViewSizeLarge"))
        ' 運用画面は 0/1/2 以外を 1 として描く
        Dim code As Integer = CInt(Val(CallByName(prop, items(i) & "Size", CallType.Get)))
        ' A stored "5" or "-1" shows as medium (1). Saving then writes 1 back.
        If code < 0 Or code > 2 Then code = 1
        ' Combo items were added in 0/1/2 order, so the index is the stored size code.
        cmb.SelectedIndex = code
        cmbSize.Add(cmb)

        ' The controls go onto the form only after their values are set. Each call adds four new
        ' controls.
        Me.Controls.AddRange(New Control() {chk, numX, numY, cmb})
    End Sub

End Class
