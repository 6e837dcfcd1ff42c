Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm

''' <summary>
''' パスワードの設定ダイアログ(Password_SystemData)。
''' </summary>
Public Class PasswordSettingForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

End Class
