''' <summary>
''' エンコーダトリガ設定。システムデータ("PanDA")の EncoderTrigger(0=使わない 1=使う)と
''' EncoderPitch(トリガを出すパルス数)。OK のときだけ書く。
''' </summary>
Public Class SetEncoderDataForm

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Edits the encoder trigger settings through SystemDataManager. Load centres the form on the
    ''' primary screen and sets the texts with SetupMenuLabel, which opens the text table before its
    ''' GetText calls. It ticks the checkbox only when EncoderTrigger is exactly 1, and shows
    ''' EncoderPitch with 1 as the default. OK writes EncoderTrigger as 1 or 0, and the pitch
    ''' converted with CInt, each through SetValue so cache and core change together, then closes
    ''' with OK. Cancel closes without writing anything.
    ''' </summary>
    Private Sub SetEncoderDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        SetupMenuLabel()

        ' エンコーダトリガ設定の読込み
        chkEncoderTrigger.Checked = (SystemDataManager.Instance.GetInteger("EncoderTrigger", 0) = 1)
        numEncoderPitch.Measurement = SystemDataManager.Instance.GetInteger("EncoderPitch", 1)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' エンコーダトリガ設定の保存
        If chkEncoderTrigger.Checked Then
            SystemDataManager.Instance.SetValue("EncoderTrigger", 1)
        Else
            SystemDataManager.Instance.SetValue("EncoderTrigger", 0)
        End If
        SystemDataManager.Instance.SetValue("EncoderPitch", CInt(numEncoderPitch.Measurement))

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 各ラベルのテキスト設定
    ''' </summary>
    Friend Sub SetupMenuLabel()
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Me.Text = GetText("EncoderSettingTitle")
        chkEncoderTrigger.Text = GetText("EncoderTrigger")
        lblEncoderPitch.Text = GetText("EncoderPitch")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
