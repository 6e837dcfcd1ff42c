' Receives serial commands as WM_COPYDATA messages and raises SerialCommand on the first component
' whose command matches the received name. The copied block holds UTF-16 strings: the command name
' followed by its arguments within the first 4096 bytes. A 32-bit argument count sits at offset
' 4096, and the I/O identifier runs from offset 4100 to the end. The handler's result is returned
' from the window procedure; malformed input or an unknown name returns 2147483646.
Imports System.ComponentModel.Component
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports FZ_FormBase
Imports WndProcHooker
'<summary>
'直列制御
'</summary>
'<remarks>この項目が選択されると、シーン移行ラインの指定時間が経過した後にコマンドを起動します。</remarks>
Public Class SerialCommand
	Inherits System.ComponentModel.Component

	' FormLoadで呼出してください。
	Public Shared Sub OnFormLoad()

		If instance.Count > 0 AndAlso _userForm IsNot Nothing Then
			_userFormHandle = _userForm.Handle
			AddEventWindow(SharedData.EVENT_SERIALCOMMAND, _userFormHandle)

		End If

		loadFlag = True
	End Sub

	Public Property userForm() As Form

		Get

			Return _userForm

		End Get

		Set(ByVal Value As Form)

			_userForm = Value


			WndProcHooker.WndProcHooker.HookWndProc(_userForm, AddressOf OnSerialCommand, WM_SERIALCOMMAND)

			If loadFlag Then
				_userFormHandle = _userForm.Handle
				AddEventWindow(SharedData.EVENT_SERIALCOMMAND, _userFormHandle)
			End If
		End Set

	End Property

	'<summary>
	'アプリケーションの独自定義データ転送
	'</summary>
	Private Structure COPYDATASTRUCT
		Public dwData As UInteger
		Public cbData As UInteger
		Public lpData As IntPtr
	End Structure

	Public _command As String
	Public Shared commandList As New ArrayList


	Private Shared instance As New ArrayList
	Private Shared loadFlag As Boolean = False
	Private Shared _userForm As Form = Nothing
	Private Shared _userFormHandle As IntPtr = IntPtr.Zero

	Public Sub New()
		instance.Add(Me)
	End Sub

	Private Shared Function OnSerialCommand(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As UInteger, ByVal lParam As Int32, ByRef handled As Boolean) As Int32
		' 引数を取得する
		Dim copyData As COPYDATASTRUCT = DirectCast(Marshal.PtrToStructure(New IntPtr(lParam), GetType(COPYDATASTRUCT)), COPYDATASTRUCT)
		' cbData is clamped to Int32.MaxValue so that converting it to a signed byte limit cannot
		' overflow.
		Dim dataSize As Int32 = CInt(Math.Min(copyData.cbData, CUInt(Int32.MaxValue)))
		' A block shorter than the name area plus the count field is rejected.
		If copyData.lpData = IntPtr.Zero OrElse dataSize < 4096 + 4 Then
			Debug.Assert(False)
			handled = True
			Return 2147483646
		End If
		' コマンド名を取得する
		Dim rawCommand As String = ReadString(copyData.lpData, 0, 4096)
		' The received name is upper-cased before it is compared with each component's command.
		Dim commandName As String = rawCommand.ToUpper()
		Dim tgtEvent As SerialCommand = Nothing
		Dim fFind As Boolean = False

		For Each obj As SerialCommand In instance
			If obj._command = commandName Then
				tgtEvent = obj
				fFind = True
				Exit For
			End If
		Next

		If Not fFind Then
			Debug.Assert(False)
			handled = True
			Return 2147483646
		End If

		' コマンド名の終端を取得する
		Dim dataOffset As Int32 = (rawCommand.Length + 1) * 2
		' 長さを取得する
		Dim argumentCount As Int32 = Marshal.ReadInt32(copyData.lpData, 4096)
		' Each argument needs at least a two-byte terminator, so the count may not exceed half the
		' bytes left after the name; with a 10-character name, dataOffset is 22 and at most 2037
		' arguments pass.
		If argumentCount < 0 OrElse argumentCount > Math.Max(0, (4096 - dataOffset) \ 2) Then
			Debug.Assert(False)
			handled = True
			Return 2147483646
		End If
		' 引数の配列を生成する
		Dim arguments(argumentCount) As String

		' The array's upper bound is argumentCount, so its last slot stays Nothing; each argument
		' starts just after the previous terminator.
		For j As Int32 = 0 To argumentCount - 1
			arguments(j) = ReadString(copyData.lpData, dataOffset, 4096)
			dataOffset += (arguments(j).Length + 1) * 2
		Next j
		Dim ioIdent As String = ReadString(copyData.lpData, 4096 + 4, dataSize)
		Dim retValue As Int32 = 0

		' イベントを発行する
		If tgtEvent IsNot Nothing Then
			tgtEvent.EventFunc(ioIdent, argumentCount, arguments, retValue)
			handled = True
			Return retValue
		End If

		Debug.Assert(False)
		handled = True
		Return 2147483646
	End Function

	Private Shared Function ReadString(ByVal data As IntPtr, ByVal offset As Int32, ByVal limit As Int32) As String
		If offset >= limit Then Return String.Empty
		' At most (limit - offset) / 2 characters are read, then cut at the first NUL; offset 4100
		' with limit 4110 reads 5 characters.
		Dim text As String = Marshal.PtrToStringUni(New IntPtr(data.ToInt64() + offset), (limit - offset) \ 2)
		Dim terminator As Int32 = text.IndexOf(ChrW(0))
		If terminator >= 0 Then Return text.Substring(0, terminator)
		Return text
	End Function

	Public Event SerialCommand(ByVal ioIdent As String, ByVal argumentCount As Int32, ByVal argumentVisual() As String, ByRef result As Int32)

	Private Sub EventFunc(ByVal ioIdent As String, ByVal argumentCount As Int32, ByVal argumentVisual() As String, ByRef result As Int32)
		RaiseEvent SerialCommand(ioIdent, argumentCount, argumentVisual, result)
	End Sub


	Public Property command() As String
		Get
			Return _command
		End Get
		Set(ByVal Value As String)
			_command = Value
			' Remove then Add keeps each command text once in commandList and moves a re-set one
			' to the end.
			commandList.Remove(Value)
			commandList.Add(Value)

		End Set
	End Property

End Class
