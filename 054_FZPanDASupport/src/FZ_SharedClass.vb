' Shared constants and helpers for the support tool: identity strings, I/O port numbers, file
' extensions, folder paths, a modal message helper, shortcut ID names, the OS clock and password
' gating. Each platform-dependent call checks at run time whether the OS is Windows CE and picks
' the CoreDLL.dll entry point there, otherwise the kernel32.dll one. The two password functions
' each load a fresh Password_SystemData, so no state is kept between calls. PasswordProtected
' makes the same checks as PasswordEntry without prompting.
Imports System.IO
Imports System.Environment
Imports System.Runtime.InteropServices
Imports System.Text
Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm
Imports FZ_CustomControl

Public Class FZ_SharedClass


    '共通IDENT定数（バージョンの自動取得はIDENT_FZMAINのみ）
    Public Const IDENT_FZFLOW As String = "FZ-Flow"
    Public Const IDENT_FZSUB As String = "FZ-Sub"
    Public Const IDENT_FZPANDA As String = "FZ-PanDA"
    Public Const IDENT_FZPANDASUPPORT As String = "FZ-PanDASupport"


    ''' <summary>
    ''' Asks the OS for the full path of the running executable (module handle 0) in a 256-character
    ''' buffer, then strips folder and extension, so "C:\App\FZMain.exe" yields "FZMain". The API's
    ''' return value is not checked.
    ''' </summary>
    Public Shared ReadOnly Property IDENT_FZMAIN() As String
        Get
            Dim p As Text.StringBuilder

            p = New Text.StringBuilder(256)
            If (Environment.OSVersion.Platform() = PlatformID.WinCE) Then
                GetModuleFileName_CE(0, p, 256)
            Else
                GetModuleFileName_XP(0, p, 256)
            End If
            Return Path.GetFileNameWithoutExtension(p.ToString)
        End Get
    End Property

    '映像タイプ
    Public Enum IMG_MODE
        ''' <summary>
        ''' These values start at 1 while the SERIAL_DISPCOND values start at 0 (Through = 1 vs
        ''' SERIAL_DISPCOND_THROUGH = 0), so converting between the two needs an offset of one, not
        ''' a direct cast.
        ''' </summary>
        Through = 1
        Freeze = 2
        LastNG = 3
    End Enum

    Public Const IDENT_PARALLELIO As String = "ParallelIo" 'パラレルユニット
    Public Const IDENT_SERIALIO As String = "SerialNormal" 'シリアル通信ユニット

    'ディスプレイ
    Public Const DISPLAY_WIDTH As Integer = 1024  'ディスプレイ幅
    Public Const DISPLAY_HEIGHT As Integer = 768  'ディスプレイ高さ

    '並列I/Oポート
    Public Const PORT_DO0 As Integer = 0
    Public Const PORT_DO1 As Integer = 1
    Public Const PORT_DO2 As Integer = 2
    Public Const PORT_DO3 As Integer = 3
    Public Const PORT_DO4 As Integer = 4
    Public Const PORT_DO5 As Integer = 5
    Public Const PORT_DO6 As Integer = 6
    Public Const PORT_DO7 As Integer = 7
    Public Const PORT_DO8 As Integer = 8
    Public Const PORT_DO9 As Integer = 9
    Public Const PORT_DO10 As Integer = 10
    Public Const PORT_DO11 As Integer = 11
    Public Const PORT_DO12 As Integer = 12
    Public Const PORT_DO13 As Integer = 13
    Public Const PORT_DO14 As Integer = 14
    Public Const PORT_DO15 As Integer = 15
    ''' <summary>
    ''' Status ports start at 100, and each channel-1 port is its channel-0 port plus 8: GATE0 100
    ''' to GATE1 108, OR0 102 to OR1 110, READY0 105 to READY1 113.
    ''' </summary>
    Public Const PORT_GATE0 As Integer = 100
    Public Const PORT_BUSY As Integer = 101
    Public Const PORT_OR0 As Integer = 102
    Public Const PORT_ERROR As Integer = 103
    Public Const PORT_RUN As Integer = 104
    Public Const PORT_READY0 As Integer = 105
    Public Const PORT_GATE1 As Integer = 108
    Public Const PORT_OR1 As Integer = 110
    Public Const PORT_READY1 As Integer = 113

    '汎用シリアル通信ユニット
    Public Const PORT_DSA0 As Integer = 100
    Public Const PORT_STEP0 As Integer = 101
    Public Const PORT_DSA1 As Integer = 108
    Public Const PORT_STEP1 As Integer = 109

    '出力
    Public Const PORT_SIGNAL_OFF As Integer = 0
    Public Const PORT_SIGNAL_ON As Integer = 1

    'シリアル通信
    Public Const SERIAL_OK As Integer = 0
    Public Const SERIAL_ER_FAILED As Integer = -1
    Public Const SERIAL_ER_ARGUMENT As Integer = -2

    '画像モード
    Public Const SERIAL_DISPCOND_THROUGH As Integer = 0 'スルー
    Public Const SERIAL_DISPCOND_FREEZE As Integer = 1 'フリーズ
    Public Const SERIAL_DISPCOND_LASTNG As Integer = 2 'LastNG

    'パスとファイル名定数
    Public Const PATH_SYS_ICON As String = "ICON\"
    Public Const PATH_SYS_ICON_OK As String = "OK\"
    Public Const PATH_SYS_ICON_NG As String = "NG\"
    Public Const FILE_SYS_SYSTEM As String = "SystemData.ini"
    Public Const FILE_SYS_SCENEGROUP As String = "SceneGroup0.scg"

    '拡張子文字列定数
    Public Const EXT_EXE As String = ".exe"
    Public Const EXT_BMP As String = ".bmp"

    ''' <summary>
    ''' OP and MDL have no case in GetFileExtension, so asking for their extension returns "".
    ''' </summary>
    Public Enum FILE_EXT
        All = 0
        IFZ = 1
        BYR = 2
        BMP = 3
        CSV = 4
        SCN = 5
        SGP = 6
        INI = 7
        BKD = 8
        LOGIMG = 9
        OP = 10     '運用パネルのファイル
        MDL = 11    'モデルのファイル
    End Enum

    'ルートフォルダー
    Public Enum FOLDERNAME
        Root = 0
        RAMDisk = 1
        USBDisk = 2
        CFDisk = 3
    End Enum

    ''' <summary>
    ''' Gets the root from GetFzPath and appends a subfolder name ending in a backslash, with no
    ''' separator added between them.
    ''' </summary>
    Public Shared Function GetFolderPath(ByVal name As FOLDERNAME) As String

        Dim str As String

        str = GetFzPath(FzPathKind.Root)

        Select Case name
            Case FOLDERNAME.Root
                Return str
            Case FOLDERNAME.CFDisk
                'CEの場合はCFDISK直下 標準フォルダーをCFDISK直下にはしない
                If (Environment.OSVersion.Platform = PlatformID.WinCE) Then
                    Return str & "CFDisk\"
                Else
                    Return str & "SettingData\"
                End If
            Case FOLDERNAME.RAMDisk
                Return str & "RAMDisk\"
            Case FOLDERNAME.USBDisk
                Return str & "USBDisk\"
        End Select

        ' Only reached by an integer cast to FOLDERNAME that matches none of the four members.
        Return ""
    End Function

    '文字列にバックスラッシュが末尾に付加されているかチェックし、必要ならば付加する。
    '引数が無効なら終了する
    Public Shared Function SetTerminateBackslash(ByVal str As String) As String

        ' Nothing and "" come back unchanged, so an empty path never turns into a lone "\".
        If (str Is Nothing) Then
            Return Nothing
        End If
        If (str = "") Then
            Return ""
        End If

        'ディレクトリの末尾に「\」が存在する場合
        If ((str(str.Length - 1).ToString()) = "\") Then
            Return str
        End If

        '路末尾に「\」を付加する
        Return str & "\"

    End Function

    '拡張子取得
    Public Shared Function GetFileExtension(ByVal no As FILE_EXT) As String

        'FZ_ImportUnitクラスを使用すると、アセンブリ参照をシェアする為、両方にアセンブリ参照してしまい、重くなり、起動できない

        Select Case no
            Case FILE_EXT.All
                Return ".*"
            Case FILE_EXT.IFZ
                Return ".ifz"
            Case FILE_EXT.BYR
                Return ".byr"
            Case FILE_EXT.BMP
                Return EXT_BMP
            Case FILE_EXT.CSV
                Return ".csv"
            Case FILE_EXT.SCN
                Return ".scn"
            Case FILE_EXT.SGP
                Return ".sgp"
            Case FILE_EXT.INI
                Return ".ini"
            Case FILE_EXT.BKD
                Return ".bkd"
            Case FILE_EXT.LOGIMG
                ' Two extensions are joined by a bar, and the second already carries its asterisk,
                ' so prefixing "*" gives "*.ifz|*.byr".
                Return ".ifz|*.byr"
        End Select
        ' Reached for OP, MDL and any undefined value.
        Return ""
    End Function

    ''' <summary>
    ''' Shows the dialog modally with the message set before it opens. The form is disposed after it
    ''' closes, and the button the user chose is returned.
    ''' </summary>
    Public Shared Function ShowMsg( _
        ByVal title As String, _
        ByVal msg As String, _
        Optional ByVal type As ConfirmForm.BUTTON_TYPE = ConfirmForm.BUTTON_TYPE.OK, _
        Optional ByVal eng_mode As Boolean = False _
    ) As Windows.Forms.DialogResult

        Dim frm As New ConfirmForm(title, type, eng_mode)
        Dim ret As Windows.Forms.DialogResult
        frm.Message = msg
        ret = frm.ShowDialog()
        frm.Dispose()

        Return ret
    End Function

    '-----------------------------------------------------------
    'ショートカット関連
    '-----------------------------------------------------------
    '識別ID
    '※関数値を変更する場合、メインフォーム側で使用しているカスタムボタンのファンクション番号も変更する必要があります。
    '-----------------------------------------------------------
    Public Enum SC_FUNC
        ''' <summary>
        ''' SC_OPERATION is -1, so COUNT = 14 counts only the members 0 to 13 and leaves
        ''' SC_OPERATION out.
        ''' </summary>
        SC_OPERATION = -1
        SC_MEASURE = 0
        SC_SCNCHANGE = 1
        SC_NONSTOP = 2
        SC_DATASAVE = 3
        SC_SAVELOGIMG = 4
        SC_IMAGEMODE = 5
        SC_IMAGEZOOM = 6
        SC_CLRMEASURE = 7
        SC_CLRLOGIMAGE = 8
        SC_SYSTEMINFO = 9
        SC_REBOOT = 10
        SC_MEASURE_C = 11
        SC_CLRERROR = 12
        SC_CLRPARALLEL = 13
        COUNT = 14
    End Enum
    ''' <summary>
    ''' Takes an Integer and compares it with the enum values. COUNT and any unmatched number return
    ''' "".
    ''' </summary>
    Public Shared Function GetShortcutID(ByVal no As Integer) As String
        Select Case no
            Case SC_FUNC.SC_OPERATION
                Return "SC_OPERATION"
            Case SC_FUNC.SC_MEASURE
                Return "SC_MEASURE"
            Case SC_FUNC.SC_SCNCHANGE
                Return "SC_SCNCHANGE"
            Case SC_FUNC.SC_NONSTOP
                Return "SC_NONSTOP"
            Case SC_FUNC.SC_DATASAVE
                Return "SC_DATASAVE"
            Case SC_FUNC.SC_SAVELOGIMG
                Return "SC_SAVELOGIMG"
            Case SC_FUNC.SC_IMAGEMODE
                Return "SC_IMAGEMODE"
            Case SC_FUNC.SC_IMAGEZOOM
                Return "SC_IMAGEZOOM"
            Case SC_FUNC.SC_CLRMEASURE
                Return "SC_CLRMEASURE"
            Case SC_FUNC.SC_CLRLOGIMAGE
                Return "SC_CLRLOGIMAGE"
            Case SC_FUNC.SC_SYSTEMINFO
                Return "SC_SYSTEMINFO"
            Case SC_FUNC.SC_REBOOT
                Return "SC_REBOOT"
            Case SC_FUNC.SC_MEASURE_C
                Return "SC_MEASURE_C"
            Case SC_FUNC.SC_CLRERROR
                Return "SC_CLRERROR"
            Case SC_FUNC.SC_CLRPARALLEL
                Return "SC_CLRPARALLEL"
        End Select
        Return ""
    End Function
    '項目数
    Public Shared Function GetShortcutCount() As Integer
        Return SC_FUNC.COUNT
    End Function

    '数値型のシステムデータの読込
    Public Shared Function GetSystemDataInt(ByVal section As String, ByVal key As String, ByVal def As Integer) As Integer
        Dim buf As String, val As Integer

        buf = ""
        GetSystemData(section, key, buf)
        Try 'データに異常があった時更新されない為
            val = Integer.Parse(buf)
        Catch
            Return def
        End Try
        Return val
    End Function

    'DLL取り込み
    '32Bit OS Windows XP
    <DllImport("kernel32.dll", EntryPoint:="GetModuleFileName", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetModuleFileName_XP(ByVal hModule As Integer, ByVal pathName As Text.StringBuilder, ByVal size As Integer) As Integer
    End Function

    '32Bit OS Windows CE
    <DllImport("CoreDLL.dll", EntryPoint:="GetModuleFileName", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetModuleFileName_CE(ByVal hModule As Integer, ByVal pathName As Text.StringBuilder, ByVal size As Integer) As Integer
    End Function

    'SetLocalTime / GetLocalTime が受け渡す時刻
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure SYSTEMTIME
        Public wYear As Short
        Public wMonth As Short
        Public wDayOfWeek As Short
        Public wDay As Short
        Public wHour As Short
        Public wMinute As Short
        Public wSecond As Short
        Public wMilliseconds As Short
    End Structure

    '32Bit OS Windows XP
    <DllImport("kernel32.dll", EntryPoint:="SetLocalTime", CharSet:=CharSet.Unicode)> _
    Private Shared Function SetLocalTime_XP(ByRef systemTime As SYSTEMTIME) As Integer
    End Function
    <DllImport("kernel32.dll", EntryPoint:="GetLocalTime", CharSet:=CharSet.Unicode)> _
    Private Shared Sub GetLocalTime_XP(ByRef systemTime As SYSTEMTIME)
    End Sub

    '32Bit OS Windows CE
    <DllImport("CoreDLL.dll", EntryPoint:="SetLocalTime", CharSet:=CharSet.Unicode)> _
    Private Shared Function SetLocalTime_CE(ByRef systemTime As SYSTEMTIME) As Integer
    End Function
    <DllImport("CoreDLL.dll", EntryPoint:="GetLocalTime", CharSet:=CharSet.Unicode)> _
    Private Shared Sub GetLocalTime_CE(ByRef systemTime As SYSTEMTIME)
    End Sub

    ''' <summary>
    ''' コントローラーの時計(OS のローカル時刻)。
    ''' </summary>
    Public Shared Property LocalTime() As DateTime
        Get
            Dim st As New SYSTEMTIME
            If (Environment.OSVersion.Platform() = PlatformID.WinCE) Then
                GetLocalTime_CE(st)
            Else
                GetLocalTime_XP(st)
            End If
            ' wDayOfWeek is read but ignored, because DateTime works out the weekday itself.
            Return New DateTime(st.wYear, st.wMonth, st.wDay, st.wHour, st.wMinute, st.wSecond, st.wMilliseconds)
        End Get
        Set(ByVal value As DateTime)
            ' Milliseconds and day of week are left at 0, so setting the clock drops sub-second
            ' precision. The API's return value is not checked.
            Dim st As New SYSTEMTIME
            st.wYear = CShort(value.Year)
            st.wMonth = CShort(value.Month)
            st.wDay = CShort(value.Day)
            st.wHour = CShort(value.Hour)
            st.wMinute = CShort(value.Minute)
            st.wSecond = CShort(value.Second)
            If (Environment.OSVersion.Platform() = PlatformID.WinCE) Then
                SetLocalTime_CE(st)
            Else
                SetLocalTime_XP(st)
            End If
        End Set
    End Property

    Public Const ENCODER_ANGLE_COUNT As Integer = 6
    Public Const ENCODER_COUNT As Integer = 2

    Public Const ENCODER_FAILED As Integer = -1
    Public Const ENCODER_NORMAL As Integer = 0

#Region "パスワード機能"

    ''' <summary>
    ''' The values are powers of two so several can be combined in one passwordBit mask and tested
    ''' with And.
    ''' </summary>
    Public Enum PASSWORD_BIT
        SwitchAdjust = 1 '電子SW調整
        NonStopAdjust = 2 'NonStop調整
        ChangeLayout = 4 '出力レイアウト変更
        ToolBox = 8 'ToolBox
    End Enum

    ''' <summary>
    ''' Returns True without prompting when passwords are off or the kind's bit is clear. For
    ''' example, passwordBit 5 (SwitchAdjust + ChangeLayout) with kind NonStopAdjust (2) gives 5 And
    ''' 2 = 0. Otherwise it keeps prompting until the text matches (True) or the dialog closes with
    ''' a result other than OK (False).
    ''' </summary>
    Public Shared Function PasswordEntry(ByVal kind As PASSWORD_BIT) As Boolean

        Dim sys As New Password_SystemData

        '===============================================================================================================================

        sys.Load()
        If (sys.passwordUsed = False) Then Return True
        If (sys.passwordBit And kind) = 0 Then Return True

        'パスワードチェック(システムファイルが正常の場合)
        '==========================================================
        Using textForm As New FZ_PanDAForm.FZ_PanDAForm
            Using form As New Keyboard
                ' The text table has to be opened before the GetText calls that follow.
                textForm.OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)
                form.Text = textForm.GetText("PasswordEntry")
                form.PasswordChar = "*"c
                form.MaxLength = 16
                form.MultiLine = False

                Do While form.ShowDialog() = Windows.Forms.DialogResult.OK
                    ' String.Equals compares exactly, so case and length must match the stored
                    ' password.
                    If (sys.passwordString.Equals(form.TextString)) Then
                        Return True
                    Else
                        FZ_SharedClass.ShowMsg(textForm.GetText("PasswordEntry"), textForm.GetText("PasswordIncorrect"))
                        ' The field is cleared so the next prompt starts empty.
                        form.TextString = ""
                    End If
                Loop
            End Using
        End Using

        Return False

    End Function

    ''' <summary>
    ''' Returns True exactly when PasswordEntry would show a prompt for this kind, letting callers
    ''' check the protection without asking for the password.
    ''' </summary>
    Public Shared Function PasswordProtected(ByVal kind As PASSWORD_BIT) As Boolean

        Dim sys As New Password_SystemData

        '===============================================================================================================================

        sys.Load()
        If (sys.passwordUsed = False) Then Return False
        If (sys.passwordBit And kind) = 0 Then Return False

        Return True

    End Function

#End Region

End Class
