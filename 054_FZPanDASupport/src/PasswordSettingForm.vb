''' <summary>
''' パスワードの設定ダイアログ。Password_SystemData(パスワード機能を使うか、保護する機能
''' PASSWORD_BIT、パスワード)を開くときに読み、OK で書く。PasswordEntry/PasswordProtected がそれを読む。
''' </summary>
Public Class PasswordSettingForm
    ''' <summary>
    ''' Holds the loaded settings. OK overwrites every field before Save, and Cancel never calls
    ''' Save.
    ''' </summary>
    Dim sysData As New Password_SystemData

#Region "フォームのイベント処理"
    Private Sub PasswordSettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' メニューに表示するラベルのテキスト設定
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
        ' The captions below depend on OpenTextData having loaded this module's text data first.
        Me.Text = GetText("PasswordSettingTitle")
        chkPasswordUsed.Text = GetText("PasswordSettingUsed")
        pnlProtect.TitleText = GetText("PasswordSettingProtect")
        chkSwitchAdjust.Text = GetText("PasswordSettingSwitchAdjust")
        chkNonStopAdjust.Text = GetText("PasswordSettingNonStopAdjust")
        chkChangeLayout.Text = GetText("PasswordSettingChangeLayout")
        chkToolBox.Text = GetText("PasswordSettingToolBox")
        lblPassword.Text = GetText("PasswordSettingPassword")
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")

        ' パスワード設定の読込み
        sysData.Load()
        ' Each checkbox mirrors one PASSWORD_BIT flag, tested with a bitwise And; bits other than
        ' these four are not shown.
        chkPasswordUsed.Checked = sysData.passwordUsed
        chkSwitchAdjust.Checked = (sysData.passwordBit And PASSWORD_BIT.SwitchAdjust) <> 0
        chkNonStopAdjust.Checked = (sysData.passwordBit And PASSWORD_BIT.NonStopAdjust) <> 0
        chkChangeLayout.Checked = (sysData.passwordBit And PASSWORD_BIT.ChangeLayout) <> 0
        chkToolBox.Checked = (sysData.passwordBit And PASSWORD_BIT.ToolBox) <> 0
        txtPassword.Text = sysData.passwordString
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' パスワード設定の保存
        sysData.passwordUsed = chkPasswordUsed.Checked
        ' The mask is rebuilt from zero, so an unchecked box clears its flag and any bit outside
        ' the four checkboxes is dropped on save. For example, checking only SwitchAdjust and
        ' ToolBox stores SwitchAdjust Or ToolBox.
        sysData.passwordBit = 0
        If chkSwitchAdjust.Checked Then sysData.passwordBit = sysData.passwordBit Or PASSWORD_BIT.SwitchAdjust
        If chkNonStopAdjust.Checked Then sysData.passwordBit = sysData.passwordBit Or PASSWORD_BIT.NonStopAdjust
        If chkChangeLayout.Checked Then sysData.passwordBit = sysData.passwordBit Or PASSWORD_BIT.ChangeLayout
        If chkToolBox.Checked Then sysData.passwordBit = sysData.passwordBit Or PASSWORD_BIT.ToolBox
        ' The text is stored as typed, with no check for an empty value. The protection flags are
        ' saved whether or not the password feature is enabled.
        sysData.passwordString = txtPassword.Text
        sysData.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
