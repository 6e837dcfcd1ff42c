''' <summary>
''' カメラ設定。053 のカメラの種類ごとの設定コントロール(この画面はデジタルカメラの CameraSettingControlDigital、
''' CameraSettingAnalogForm と CameraSettingIEEE1394Form はそれぞれのコントロール)で、シーンのカメラ画像入力ユニット
''' (ユニット0)のカメラ番号ごとの設定を編集する。コントロールは編集のたびにユニットデータへ書くので、
''' 開いたときにコアのユニット設定を始め(BeginSetupUnit)、OK で確定、キャンセルで元に戻す
''' (EndSetupUnit)。
''' </summary>
Public Class CameraSettingForm

#Region "定数定義"
    ''' <summary>
    ''' カメラ画像入力ユニット(シーンの先頭のユニット)
    ''' </summary>
    Private Const CAMERA_UNIT_NO As Integer = 0
    ''' <summary>
    ''' カメラ番号の数(起動時のカメラ接続チェックと同じ 0～3)
    ''' </summary>
    Private Const CAMERA_COUNT As Integer = 4
#End Region

#Region "API定義"
    ''' <summary>
    ''' Declared from FZ-VBSupport.dll; Load calls it with the camera unit number before the control
    ''' touches any unit data, and each way of closing the form through OK or Cancel pairs it with
    ''' one EndSetupUnit call.
    ''' </summary>
    Private Declare Unicode Function BeginSetupUnit Lib "FZ-VBSupport.dll" (ByVal unitNo As Integer) As Integer
    ''' <summary>
    ''' The exit mode decides what happens to the edits made since BeginSetupUnit: OK passes 1 to
    ''' keep them and Cancel passes 0 to roll them back.
    ''' </summary>
    Private Declare Unicode Function EndSetupUnit Lib "FZ-VBSupport.dll" (ByVal exitMode As Integer) As Integer
#End Region

    ''' <summary>
    ''' カメラの種類の設定コントロール(InitControl, DataLoad を持つ 053 のコントロール)
    ''' </summary>
    Private ReadOnly cameraControl As Object

    ''' <summary>
    ''' The digital camera control is the default; the analog and IEEE1394 subclasses pass their own
    ''' controls to the protected constructor instead.
    ''' </summary>
    Public Sub New()
        Me.New(New CameraImageSupport.CameraSettingControlDigital)
    End Sub

    ''' <summary>
    ''' Places the given camera-type control at (10,40) with size 460x450 and keeps it in
    ''' cameraControl, which is typed Object, so InitControl and DataLoad are resolved late-bound at
    ''' run time.
    ''' </summary>
    Protected Sub New(ByVal control As UserControl)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        control.Location = New System.Drawing.Point(10, 40)
        control.Size = New System.Drawing.Size(460, 450)
        ' グループがこの高さを超える(デジタルカメラの閃光設定は 570 まで)ときはスクロールで届かせる
        control.AutoScroll = True
        control.TabIndex = 2
        ' The control must be on the form before Load runs, because Load calls InitControl with
        ' this form.
        Me.Controls.Add(control)
        cameraControl = control

        ' コントロールはフォームのユニットのデータを読み書きする
        Me.unitNo = CAMERA_UNIT_NO
    End Sub

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Centers the form on the primary screen, opens the unit setup, sets the label texts,
    ''' initialises the control, then fills the camera combo and shows camera 0.
    ''' </summary>
    Private Sub CameraSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' ここからの変更はキャンセルで元に戻る
        BeginSetupUnit(CAMERA_UNIT_NO)

        SetupMenuLabel()

        cameraControl.InitControl(Me)
        ' Items are added in order "0" to "3", so a combo index always equals its camera number.
        For no As Integer = 0 To CAMERA_COUNT - 1
            cmbCameraNo.Items.Add(no.ToString())
        Next
        ' カメラ0の設定を読む(読込み中のコンボは SelectedIndexChanged を出さないのでここで読む)
        cmbCameraNo.SelectedIndex = 0
        cameraControl.DataLoad(0)
    End Sub

    ''' <summary>
    ''' Reloads the control from the unit data for the chosen camera; edits to the previous camera
    ''' are already written to the unit data, so switching cameras keeps them.
    ''' </summary>
    Private Sub cmbCameraNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCameraNo.SelectedIndexChanged
        cameraControl.DataLoad(cmbCameraNo.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The setup is closed with mode 1 before the form closes, so every camera's edits are kept.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 変更を確定する
        EndSetupUnit(1)

        ' ProcItemForm.DialogResult はユニット設定プログラムの終了モードも変えるので Form のものを使う
        CType(Me, Form).DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' 開いたときの設定に戻す
        EndSetupUnit(0)

        ' Cancel sets the result through Form as OK does, after the setup has already been rolled
        ' back.
        CType(Me, Form).DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 各ラベルのテキスト設定
    ''' </summary>
    Friend Sub SetupMenuLabel()
        ' Loads this assembly's text data before any GetText lookup below.
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Me.Text = GetText("CameraSettingTitle")
        lblCameraNo.Text = GetText("CameraNo")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
