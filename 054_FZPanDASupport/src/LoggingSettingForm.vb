''' <summary>
''' ロギング設定。画像ロギングの条件をシステムデータ("PanDA" ImageLogging)に置く：
''' 0=しない 1=NGのみ 2=すべて。OK のときだけ書く。
''' </summary>
Public Class LoggingSettingForm

#Region "フォームのイベント処理"
    ''' <summary>
    ''' Labels are set before the radio buttons so the form shows the current language text.
    ''' </summary>
    Private Sub LoggingSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        SetupMenuLabel()

        ' 画像ロギング条件の読込み
        Select Case SystemDataManager.Instance.GetInteger("ImageLogging", 0)
            ' 1 and 2 select NG only and All.
            Case 1
                rdoLoggingNG.Checked = True
            Case 2
                rdoLoggingAll.Checked = True
            ' Any other value, including the default 0 for a missing key, selects None.
            Case Else
                rdoLoggingNone.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Writes exactly one value. The Else branch writes 0 whenever neither NG nor All is checked.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 画像ロギング条件の保存
        If rdoLoggingNG.Checked Then
            SystemDataManager.Instance.SetValue("ImageLogging", 1)
        ElseIf rdoLoggingAll.Checked Then
            SystemDataManager.Instance.SetValue("ImageLogging", 2)
        Else
            SystemDataManager.Instance.SetValue("ImageLogging", 0)
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written on Cancel, so the stored logging condition stays as it was loaded.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 各ラベルのテキスト設定
    ''' </summary>
    Friend Sub SetupMenuLabel()
        ' Opens the text data before the GetText calls below.
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Me.Text = GetText("LoggingSettingTitle")
        pnlImageLogging.TitleText = GetText("LoggingImage")
        rdoLoggingNone.Text = GetText("LoggingNone")
        rdoLoggingNG.Text = GetText("LoggingNG")
        rdoLoggingAll.Text = GetText("LoggingAll")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
