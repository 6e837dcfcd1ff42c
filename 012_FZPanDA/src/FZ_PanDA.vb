' Prepares shared settings, loads system data, and then keeps launching FZ-Main.exe as a child
' process, alternating between the adjustment and operation screens until the child exits with
' code 0. On CoreRA 0 with no startup language set, it first writes fan control 0 and shows the
' language dialog, which may save settings to flash and reset the system.
Imports FZ_PanDASupport

Module FZ_PanDA
    Public Sub Main()
        Dim StartScreen As Integer

        '共通メモリーの初期化
        SystemDataManager.Instance.SetDefaultPanDASetting()

        'システムデータの読み込み
        Dim SystemData As New Startup_SystemData
        SystemData.Load()
        ' A value of 0 starts on the adjustment screen; any other value falls to Case Else and
        ' starts on the operation screen.
        StartScreen = CInt(SystemData.ConfigScreenSetting)

        'Panda-FZ側の処理
        Dim SubProcess As String = FZ_FormBase.FZ_FormBase.GetCoreRAPath() & "FZ-Main.exe"

        ' The fan and language steps run only when the CoreRA number is 0 and StartupLanguageSet
        ' is 0.
        If FZ_PanDAForm.FZ_PanDAForm.GetCoreRANo() = 0 Then
            Dim LanguageSytemData As New Language_SystemData
            LanguageSytemData.Load()
            If LanguageSytemData.StartupLanguageSet = 0 Then
                'システムファンコントロールの設定を保存(変更した場合の保存は万能言語設定画面で処理する)
                ChangeFanControlSetting(0)

                '言語設定
                Call ExecLanguageSetting()

            End If
        End If

        Try
            ' Not False is always True, so this loop ends only through Exit Sub or an exception.
            Do While Not False
                Select Case StartScreen
                    Case 0 'スタートアップスクリーンを調整画面とする

                        Dim TargetProc As Process = Process.Start(SubProcess, "0 CoreRA=" & FZ_PanDAForm.FZ_PanDAForm.GetCoreRANo().ToString)

                        Do While Not False
                            ' WaitForExit with no timeout blocks until the child ends, so
                            ' HasExited is true and the inner loop ends on its first pass.
                            TargetProc.WaitForExit()

                            If TargetProc.HasExited Then
                                If TargetProc.ExitCode = 0 Then
                                    Exit Sub
                                Else
                                    Exit Do
                                End If
                            End If
                        Loop

                        ' A non-zero exit from the adjustment screen reopens on the operation
                        ' screen.
                        StartScreen = 1
                    Case Else 'スタートアップスクリーンをオペレーション画面とする
                        'システムデータの読み込み
                        SystemDataManager.Instance.Clear()
                        ' Settings are re-read on each pass, because this branch runs again after
                        ' the adjustment screen returns a non-zero code.
                        SystemData.Load()

                        ' Adds 1 to the stored operation screen, so a stored 2 is passed as "3
                        ' CoreRA=n". The adjustment-screen start passes "0".
                        Dim OpScreen As Integer = SystemData.OperationScreen + 1

                        Dim TargetProc As Process = Process.Start(SubProcess, OpScreen & " CoreRA=" & FZ_PanDAForm.FZ_PanDAForm.GetCoreRANo().ToString)

                        Do While Not False
                            TargetProc.WaitForExit()

                            If TargetProc.HasExited Then
                                If TargetProc.ExitCode = 0 Then
                                    Exit Sub
                                Else
                                    Exit Do
                                End If
                            End If
                        Loop

                        ' A non-zero exit from the operation screen goes back to the adjustment
                        ' screen.
                        StartScreen = 0
                End Select
            Loop
        Catch ex As Exception
            ' Any exception, such as Process.Start failing to find FZ-Main.exe, is shown in a
            ' message box, and then Main returns.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Only FanControl is overwritten; the other loaded fields are saved back unchanged.
    ''' </summary>
    Private Sub ChangeFanControlSetting(ByVal value As Integer)
        Dim SystemData As New Fan_SystemData

        SystemData.Load()

        SystemData.FanControl = value

        SystemData.Save()
    End Sub

    'AllDataのセーブ処理
    Friend Function SaveSettingProcess(ByVal Count As Integer) As Boolean
        ' Count is ignored, and the result is True only when SaveSettingToFlash returns 0.
        Dim Rtn As Integer = SaveLoad.SaveSettingToFlash()

        If Rtn = 0 Then
            Return True
        Else
            Return False '通信エラー
        End If
    End Function

    Friend Sub ExecLanguageSetting()
        Dim Form As FZ_PanDASupport.LanguageSettingForm = New FZ_PanDASupport.LanguageSettingForm()

        Form.TopMost = True
        Dim Ret As DialogResult = Form.ShowDialog()

        Dim SaveRet As Integer = 0
        If Ret = System.Windows.Forms.DialogResult.OK Then

            'FlagLanguageChangeが2のときにはSystemReset()を実行する必要がある。
            If Form.FlagLanguageChange <> 0 Then
                ' SaveProgressForm is given SaveSettingProcess as its callback, and an ExitCode of
                ' 0 counts as success.
                Dim SaveForm As New SaveProgressForm(AddressOf SaveSettingProcess, Nothing, 1, 1)
                SaveForm.ShowDialog()
                SaveRet = SaveForm.ExitCode
                SaveForm.Dispose()
            End If

            ' A flag of 1 saves without a reset, while a flag of 2 resets only when the save
            ' returned 0.
            If Form.FlagLanguageChange = 2 And SaveRet = 0 Then
                FZ_PanDAForm.FZ_PanDAForm.SystemReset()
            End If
        End If

        ' The language form is disposed whether or not the dialog returned OK.
        Form.Dispose()

    End Sub

End Module
