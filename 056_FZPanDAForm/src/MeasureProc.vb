' Raises MeasureProc only on components whose procNo equals the wParam of an incoming
' WM_MEASUREPROC message, so one form can host handlers for several processing numbers. Hooking
' and EVENT_MEASUREPROC registration follow the same load-order rule as the other notification
' components. Setting procNo also records the number in the shared procNoList.
Imports System.ComponentModel.Component
Imports System.ComponentModel
Imports FZ_FormBase
Imports WndProcHooker

'<summary>
'測定処理コマンド
'</summary>
Public Class MeasureProc
	Inherits System.ComponentModel.Component

	' FormLoadで呼出してください。
	Public Shared Sub OnFormLoad()

		If instance.Count > 0 AndAlso _userForm IsNot Nothing Then
			_userFormHandle = _userForm.Handle

			AddEventWindow(SharedData.EVENT_MEASUREPROC, _userFormHandle)

		End If

		loadFlag = True
	End Sub

	Public Property userForm() As Form

		Get

			Return _userForm

		End Get

		Set(ByVal Value As Form)

			_userForm = Value

			WndProcHooker.WndProcHooker.HookWndProc(_userForm, AddressOf OnMeasureProc, WM_MEASUREPROC)

			If loadFlag Then
				_userFormHandle = _userForm.Handle

				AddEventWindow(SharedData.EVENT_MEASUREPROC, _userFormHandle)
			End If

		End Set

	End Property

	Private Shared instance As New ArrayList
	Private Shared loadFlag As Boolean = False
	Private Shared _userForm As Form = Nothing
	Private Shared _userFormHandle As IntPtr = IntPtr.Zero

	'<summary>
	'処理No
	'</summary>
	Private _procNo As Int32
	'<summary>
	'処理Noをまとめた配列
	'</summary>
	Public Shared procNoList As New ArrayList

	Public Sub New()
		instance.Add(Me)
	End Sub

	Private Function OnMeasureProc(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As UInteger, ByVal lParam As Int32, ByRef handled As Boolean) As Int32
		Dim obj As MeasureProc
		For Each obj In instance
			' Components with the same procNo all fire; wParam 3 raises each component whose
			' procNo is 3 and no other, and the message is marked handled even when none match.
			If obj._procNo = wParam Then
				obj.EventFunc()
			End If
		Next
		handled = True
		Return 0
	End Function

	Public Event MeasureProc()

	Private Sub EventFunc()
		RaiseEvent MeasureProc()
	End Sub

	Public Property procNo() As Int32
		Get
			Return _procNo
		End Get

		Set(ByVal Value As Int32)
			'<summary>
			'処理Noをプロパティに入れたタイミングで、処理Noを一覧に登録。
			'</summary>
			_procNo = Value
			' Removing before adding keeps each number once and moves a re-set value to the end,
			' so setting 5, 7, then 5 leaves the list as 7, 5.
			procNoList.Remove(Value)
			procNoList.Add(Value)
		End Set
	End Property

End Class
