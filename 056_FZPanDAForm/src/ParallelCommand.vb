' Dispatches WM_PARALLELCOMMAND to the first component whose bit pattern matches the message's
' wParam. That component's handler writes a result, which becomes the window procedure's return
' value. Each component selects bits with bitMask and compares them with bitCommand. Form hooking
' and EVENT_PARALLELCOMMAND registration follow the shared load-order rule used by the other
' components.
Imports System.ComponentModel.Component
Imports System.ComponentModel
Imports FZ_FormBase
Imports WndProcHooker
'<summary>
'並列制御
'</summary>
'<remarks>この項目が選択されると、遅延時間なしでコマンドを起動します。</remarks>
Public Class ParallelCommand
	Inherits System.ComponentModel.Component

	' FormLoadで呼出してください。
	Public Shared Sub OnFormLoad()

		If instance.Count > 0 AndAlso _userForm IsNot Nothing Then
			_userFormHandle = _userForm.Handle
			AddEventWindow(SharedData.EVENT_PARALLELCOMMAND, _userFormHandle)

		End If


		loadFlag = True
	End Sub

	Public Property userForm() As Form

		Get

			Return _userForm

		End Get

		Set(ByVal Value As Form)

			_userForm = Value


			WndProcHooker.WndProcHooker.HookWndProc(_userForm, AddressOf OnParallelCommand, WM_PARALLELCOMMAND)

			If loadFlag Then
				_userFormHandle = _userForm.Handle
				AddEventWindow(SharedData.EVENT_PARALLELCOMMAND, _userFormHandle)
			End If
		End Set

	End Property

	Private Shared instance As New ArrayList
	Private Shared loadFlag As Boolean = False
	Private Shared _userForm As Form = Nothing
	Private Shared _userFormHandle As IntPtr = IntPtr.Zero

	Private _bitMask As UInteger
	Private _bitCommand As UInteger

	Public Sub New()
		instance.Add(Me)
	End Sub

	Private Function OnParallelCommand(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As UInteger, ByVal lParam As Int32, ByRef handled As Boolean) As Int32
		Dim obj As ParallelCommand
		Dim fFind As Boolean = False
		' Stays 0 if the event handler leaves result unchanged.
		Dim retValue As Int32 = 0
		For Each obj In instance
			' Only the masked bits are compared, and the first match in construction order wins,
			' so overlapping patterns hide later components: with mask &HF0 and command &H20,
			' wParam &H2F matches but &H3F does not.
			If (wParam And obj._bitMask) = obj._bitCommand Then
				obj.EventFunc(wParam, retValue)
				fFind = True
				Exit For
			End If
		Next

		If Not fFind Then
			Debug.Assert(False, "登録されていないコマンドです")
			handled = True
			' When no component matched, 2147483646 is returned in place of a handler result.
			Return 2147483646
		End If

		handled = True
		Return retValue
	End Function


	Public Event ParallelCommand(ByVal bitPattern As UInteger, ByRef result As Int32)

	Private Sub EventFunc(ByVal bitPattern As UInteger, ByRef result As Int32)
		RaiseEvent ParallelCommand(bitPattern, result)
	End Sub

	Public Property bitMask() As UInteger
		Get
			Return _bitMask
		End Get
		Set(ByVal Value As UInteger)
			_bitMask = Value
		End Set
	End Property

	Public Property bitCommand() As UInteger
		Get
			Return _bitCommand
		End Get
		Set(ByVal Value As UInteger)
			_bitCommand = Value
		End Set
	End Property


End Class
