' Turns the measurement-end message into a MeasureOut event raised on every constructed component.
' Setting userForm hooks WM_MEASUREOUT on the shared form. The handle is registered under
' EVENT_MEASUREOUT by OnFormLoad, or by a setter that runs after load. The form, handle and
' instance list are shared by all instances.
Imports System.ComponentModel.Component
Imports System.ComponentModel
Imports FZ_FormBase
Imports WndProcHooker
'<summary>
'測定終了
'</summary>
Public Class MeasureOut
	Inherits System.ComponentModel.Component

	' FormLoadで呼出してください。
	Public Shared Sub OnFormLoad()

		If instance.Count > 0 AndAlso _userForm IsNot Nothing Then
			_userFormHandle = _userForm.Handle

			AddEventWindow(SharedData.EVENT_MEASUREOUT, _userFormHandle)

		End If

		loadFlag = True
	End Sub

	Public Property userForm() As Form

		Get

			Return _userForm

		End Get

		Set(ByVal Value As Form)

			_userForm = Value

			WndProcHooker.WndProcHooker.HookWndProc(_userForm, AddressOf OnMeasureOut, WM_MEASUREOUT)

			If loadFlag Then
				_userFormHandle = _userForm.Handle

				AddEventWindow(SharedData.EVENT_MEASUREOUT, _userFormHandle)
			End If
		End Set

	End Property

	Private Shared instance As New ArrayList
	Private Shared loadFlag As Boolean = False
	'<summary>
	'イベントを通知するウィンドウのハンドル
	'</summary>
	Private Shared _userForm As Form = Nothing
	Private Shared _userFormHandle As IntPtr = IntPtr.Zero

	Public Sub New()
		instance.Add(Me)
	End Sub

	Private Function OnMeasureOut(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As UInteger, ByVal lParam As Int32, ByRef handled As Boolean) As Int32
		Dim obj As MeasureOut
		' Every registered component is raised in construction order, whichever instance's hook
		' received the message.
		For Each obj In instance
			obj.EventFunc()
		Next
		handled = True
		Return 0
	End Function

	Public Event MeasureOut()

	Private Sub EventFunc()
		RaiseEvent MeasureOut()
	End Sub


End Class
