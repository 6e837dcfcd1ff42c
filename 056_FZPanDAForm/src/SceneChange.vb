' Turns the scene-change message into a SceneChange event raised on every constructed component.
' Setting userForm hooks WM_SCENECHANGE on the shared form. The form handle is registered under
' EVENT_SCENECHANGE by OnFormLoad, or by the setter once OnFormLoad has run. Like MeasureInit, the
' handler calls DeleteMessage with the message id before raising any events.
Imports System.ComponentModel.Component
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports FZ_FormBase
Imports WndProcHooker
'<summary>
'シーン切り替え通知
'</summary>
'<remarks>この項目がチェックされると、シーンが完全に切り替わったとき（古いシーンが削除され新しいシーンが完全に表示された後）に通知を受けることができます。</remarks>
Public Class SceneChange
	Inherits System.ComponentModel.Component

	' FormLoadで呼出してください。
	Public Shared Sub OnFormLoad()

		' If no component was constructed or no form was set yet, nothing is registered here, but
		' loadFlag is still set so a later setter registers itself.
		If instance.Count > 0 AndAlso _userForm IsNot Nothing Then
			_userFormHandle = _userForm.Handle
			AddEventWindow(SharedData.EVENT_SCENECHANGE, _userFormHandle)

		End If

		loadFlag = True
	End Sub

	Public Property userForm() As Form

		Get

			Return _userForm

		End Get

		Set(ByVal Value As Form)

			_userForm = Value


			WndProcHooker.WndProcHooker.HookWndProc(_userForm, AddressOf OnSceneChange, WM_SCENECHANGE)

			If loadFlag Then
				_userFormHandle = _userForm.Handle
				AddEventWindow(SharedData.EVENT_SCENECHANGE, _userFormHandle)
			End If
		End Set
	End Property
	<DllImport("FZ-VBSupport.dll", CharSet:=CharSet.Unicode)> _
	Private Shared Function DeleteMessage(ByVal message As UInteger) As Integer
	End Function

	Private Shared instance As New ArrayList
	Private Shared loadFlag As Boolean = False
	Private Shared _userForm As Form = Nothing
	Private Shared _userFormHandle As IntPtr = IntPtr.Zero

	Public Sub New()
		instance.Add(Me)
	End Sub

	Private Function OnSceneChange(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As UInteger, ByVal lParam As Int32, ByRef handled As Boolean) As Int32
		DeleteMessage(msg)
		Dim obj As SceneChange
		For Each obj In instance
			obj.EventFunc()
		Next
		handled = True
		Return 0
	End Function

	Public Event SceneChange()

	Private Sub EventFunc()
		RaiseEvent SceneChange()
	End Sub

End Class
