' Defines the window message ids and event kinds shared by the notification components, and
' imports the native registration calls. Each component hooks one WM_ constant and registers its
' form handle under the matching EVENT_ constant.
Imports System.Runtime.InteropServices
Imports FZ_FormBase
'<summary>
'Use target component.
'</summary>
Public Module SharedData
	Public Const WM_COPYDATA As Int32 = &H4A
	Public Const WM_USER As Int32 = &H400
	Public Const WM_MEASUREINIT As Int32 = WM_USER + 1
	Public Const WM_MEASUREPROC As Int32 = WM_USER + 2
	Public Const WM_MEASUREOUT As Int32 = WM_USER + 3
	Public Const WM_MEASUREDISP As Int32 = WM_USER + 4
	Public Const WM_SCENECHANGE As Int32 = WM_USER + 5
	Public Const WM_ERRORPROC As Int32 = WM_USER + 6
	''' <summary>
	''' Serial commands arrive as WM_COPYDATA instead of a WM_USER offset, which matches the
	''' COPYDATASTRUCT parsing in SerialCommand.
	''' </summary>
	Public Const WM_SERIALCOMMAND As Int32 = WM_COPYDATA
	Public Const WM_PARALLELCOMMAND As Int32 = WM_USER + 8

	<DllImport("FZ-VBSupport.dll", CharSet:=CharSet.Unicode)> _
	Public Function AddEventWindow(ByVal eventKind As Int32, ByVal handle As IntPtr) As Int32
	End Function

	<DllImport("FZ-VBSupport.dll", CharSet:=CharSet.Unicode)> _
	Public Function RemoveEventWindow(ByVal eventKind As Int32, ByVal handle As IntPtr) As Int32
	End Function

	'enum EVENT_KIND
	Public Const EVENT_MEASUREINIT As Int32 = 0
	Public Const EVENT_MEASUREPROC As Int32 = 1
	Public Const EVENT_MEASUREOUT As Int32 = 2
	Public Const EVENT_MEASUREDISP As Int32 = 3
	Public Const EVENT_SCENECHANGE As Int32 = 4
	Public Const EVENT_ERRORPROC As Int32 = 5
	Public Const EVENT_SERIALCOMMAND As Int32 = 6
	Public Const EVENT_PARALLELCOMMAND As Int32 = 7
	'end enum EVENT_KIND

End Module
