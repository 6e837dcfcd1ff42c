' Turns the measurement-start window message into a MeasureInit event raised on every constructed
' component. Setting userForm hooks that form's window procedure for WM_MEASUREINIT. The form
' handle is registered under EVENT_MEASUREINIT either by OnFormLoad or, if loading has already
' happened, by the setter itself. Form, handle and instance list are shared by all instances, so
' one message reaches every component.
Imports System.ComponentModel.Component
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports FZ_FormBase
Imports WndProcHooker
'<summary>
'測定開始
'</summary>
'<remarks>この項目を選択すると、測定を開始します。</remarks>
Public Class MeasureInit
	Inherits System.ComponentModel.Component

	' FormLoadで呼出してください。
	Public Shared Sub OnFormLoad()

		' Registration waits until a component exists and a form has been assigned; reading Handle
		' forces the window handle to be created.
		If instance.Count > 0 AndAlso _userForm IsNot Nothing Then
			_userFormHandle = _userForm.Handle

			AddEventWindow(SharedData.EVENT_MEASUREINIT, _userFormHandle)

		End If

		loadFlag = True
	End Sub

	Public Property userForm() As Form

		Get

			Return _userForm

		End Get

		Set(ByVal Value As Form)

			_userForm = Value

			WndProcHooker.WndProcHooker.HookWndProc(_userForm, AddressOf OnMeasureInit, WM_MEASUREINIT)

			' Before OnFormLoad runs, registration is left to it; after that, the setter must
			' register on its own.
			If loadFlag Then
				_userFormHandle = _userForm.Handle

				AddEventWindow(SharedData.EVENT_MEASUREINIT, _userFormHandle)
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

	Private Function OnMeasureInit(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As UInteger, ByVal lParam As Int32, ByRef handled As Boolean) As Int32
		DeleteMessage(msg)
		Dim obj As MeasureInit
		For Each obj In instance
			obj.EventFunc()
		Next
		handled = True
		Return 0
	End Function

	Public Event MeasureInit()

	Private Sub EventFunc()
		RaiseEvent MeasureInit()
	End Sub

End Class
