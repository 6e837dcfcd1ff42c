' Exposes native entry points from two support DLLs as members of a form class, and adds managed
' helpers that turn StringBuilder out-buffers into strings or fill in default arguments. When the
' form loads, it calls each event component's shared OnFormLoad and then, for certain titles,
' SetTopWindow. MeasureDisp and ErrorProc share one pattern: a shared list of live instances, a
' shared target form and its window handle. Setting userForm hooks one window message on that
' form, and once OnFormLoad has run, the handle is also registered with SharedData under the
' matching event id. When the hooked message arrives, the handler raises the event on every listed
' instance, so many subscribers share one registration.
Imports System.Text
Imports System.Runtime.InteropServices
Imports FZ_FormBase

Public Class FZ_PanDAForm

    ''' <summary>
    ''' SetupUnit compares operateMode only with operateNonstop, so operateNormal or any other value
    ''' launches without the extra argument.
    ''' </summary>
    Public Const operateNormal As Integer = 0
    Public Const operateNonstop As Integer = 1
    ''' <summary>
    ''' Passed as the wait argument of the Measure overloads and marshalled as its underlying
    ''' Integer, so NoWait, WaitMeasureProc and WaitMeasureDisp reach native code as 0, 1 and 2.
    ''' </summary>
    Public Enum MeasureWait
        NoWait
        WaitMeasureProc
        WaitMeasureDisp
    End Enum

    ''' <summary>
    ''' Each declaration returns the native Integer status and marshals strings as UTF-16 because of
    ''' Unicode; the Private getters that take a StringBuilder are reached through the shared
    ''' String-returning wrappers further down.
    ''' </summary>
    Declare Unicode Function ChangeSceneGroup Lib "FZ-VBSupport.dll" (ByVal sceneGroupNo As Integer, ByVal sceneNo As Integer) As Integer
    Declare Unicode Function ClearSceneGroup Lib "FZ-VBSupport.dll" (ByVal sceneGroupNo As Integer) As Integer
    Declare Unicode Function CopySceneGroup Lib "FZ-VBSupport.dll" (ByVal srcSceneGroupNo As Integer, ByVal destSceneGroupNo As Integer) As Integer
    Declare Unicode Function SetSceneGroupTitle Lib "FZ-VBSupport.dll" (ByVal sceneGroupNo As Integer, ByVal sceneGroupTitle As String) As Integer
    Private Declare Unicode Function GetSceneGroupTitle Lib "FZ-VBSupport.dll" (ByVal sceneGroupNo As Integer, ByVal sceneGroupTitle As StringBuilder) As Integer
    Declare Unicode Function GetSceneGroupCount Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function GetSceneGroupNo Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function ChangeScene Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer) As Integer
    Declare Unicode Function ClearScene Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer) As Integer
    Declare Unicode Function CopyScene Lib "FZ-VBSupport.dll" (ByVal srcSceneNo As Integer, ByVal destSceneNo As Integer) As Integer
    Declare Unicode Function SetSceneTitle Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer, ByVal sceneTitle As String) As Integer
    Private Declare Unicode Function GetSceneTitle Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer, ByVal sceneTitle As StringBuilder) As Integer
    Declare Unicode Function SetSceneMaker Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer, ByVal sceneMaker As String) As Integer
    Private Declare Unicode Function GetSceneMaker Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer, ByVal sceneMaker As StringBuilder) As Integer
    Declare Unicode Function SetSceneDescription Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer, ByVal sceneDescription As String) As Integer
    Private Declare Unicode Function GetSceneDescription Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer, ByVal sceneDescription As StringBuilder) As Integer

    Declare Unicode Function GetSceneCount Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function GetSceneNo Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function AssignUnit Lib "FZ-VBSupport.dll" (ByVal unitNo As Integer, ByVal itemIdent As String) As Integer
    Declare Unicode Function InsertUnit Lib "FZ-VBSupport.dll" (ByVal unitNo As Integer, ByVal itemIdent As String) As Integer
    Declare Unicode Function DeleteUnit Lib "FZ-VBSupport.dll" (ByVal unitNo As Integer) As Integer
    ''' <summary>
    ''' Both declarations share the managed name CopyUnit and bind to different entry points by
    ''' Alias, so overload resolution picks one by argument count: three Integers call CopyUnit and
    ''' four call CopyUnit2.
    ''' </summary>
    Declare Unicode Function CopyUnit Lib "FZ-VBSupport.dll" Alias "CopyUnit" (ByVal srcUnitNo As Integer, ByVal destUnitNo As Integer, ByVal mode As Integer) As Integer
    Declare Unicode Function CopyUnit Lib "FZ-VBSupport.dll" Alias "CopyUnit2" (ByVal srcSceneNo As Integer, ByVal srcUnitNo As Integer, ByVal destUnitNo As Integer, ByVal mode As Integer) As Integer
    Declare Unicode Function MoveUnit Lib "FZ-VBSupport.dll" (ByVal srcUnitNo As Integer, ByVal destUnitNo As Integer) As Integer
    ''' <summary>
    ''' Read from FZ-SharedData.dll instead of FZ-VBSupport.dll; SetupUnit reads it only after the
    ''' launched setup program has returned 0.
    ''' </summary>
    Private Declare Unicode Function GetSetupUnitStatus Lib "FZ-SharedData.dll" () As Integer
    Declare Unicode Function MeasureStart Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function MeasureStop Lib "FZ-VBSupport.dll" () As Integer
    ''' <summary>
    ''' Three Measure overloads bind to different entry points, chosen by the first argument: none
    ''' or a MeasureWait goes to Measure, an Integer to ReMeasure0 and a String to ReMeasure1.
    ''' </summary>
    Declare Unicode Function Measure Lib "FZ-VBSupport.dll" (Optional ByVal wait As MeasureWait = MeasureWait.NoWait) As Integer
    Declare Unicode Function Measure Lib "FZ-VBSupport.dll" Alias "ReMeasure0" (ByVal preImageNo As Integer, Optional ByVal wait As MeasureWait = MeasureWait.NoWait) As Integer
    Declare Unicode Function Measure Lib "FZ-VBSupport.dll" Alias "ReMeasure1" (ByVal fileName As String, Optional ByVal wait As MeasureWait = MeasureWait.NoWait) As Integer
    Declare Unicode Function SetMeasureOut Lib "FZ-VBSupport.dll" (ByVal mode As Integer) As Integer
    Declare Unicode Function GetMeasureOut Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function ClearMeasureData Lib "FZ-VBSupport.dll" (ByVal unitNo As Integer) As Integer
    ''' <summary>
    ''' The handle overload binds to SetImageWindow0; the long overload sets location, size, unit,
    ''' magnification, origin and flags through the unaliased entry point.
    ''' </summary>
    Declare Unicode Function SetImageWindow Lib "FZ-VBSupport.dll" Alias "SetImageWindow0" (ByVal windowNo As Integer, ByVal handle As IntPtr) As Integer
    Declare Unicode Function SetImageWindow Lib "FZ-VBSupport.dll" (ByVal windowNo As Integer, ByVal locationX As Integer, ByVal locationY As Integer, ByVal width As Integer, ByVal height As Integer, ByVal unitNo As Integer, ByVal subNo As Integer, ByVal magnification As Double, ByVal originX As Integer, ByVal originY As Integer, ByVal update As Integer, ByVal visible As Integer) As Integer
    Declare Unicode Function GetImageWindow Lib "FZ-VBSupport.dll" (ByVal windowNo As Integer, ByRef locationX As Integer, ByRef locationY As Integer, ByRef width As Integer, ByRef height As Integer, ByRef unitNo As Integer, ByRef subNo As Integer, ByRef magnification As Double, ByRef originX As Integer, ByRef originY As Integer, ByRef update As Integer, ByRef visible As Integer) As Integer
    Declare Unicode Function SetTextWindow Lib "FZ-VBSupport.dll" Alias "SetTextWindow0" (ByVal handle As IntPtr) As Integer
    Declare Unicode Function SetTextWindow Lib "FZ-VBSupport.dll" (ByVal unitNo As Integer, ByVal subNo As Integer, ByVal update As Integer, ByVal visible As Integer) As Integer
    Declare Unicode Function GetTextWindow Lib "FZ-VBSupport.dll" (ByRef unitNo As Integer, ByRef subNo As Integer, ByRef update As Integer, ByRef visible As Integer) As Integer
    Declare Unicode Function SetJudgeWindow Lib "FZ-VBSupport.dll" (ByVal handle As IntPtr, ByVal locationX As Integer, ByVal locationY As Integer, ByVal fontSize As Integer) As Integer
    Declare Unicode Function SetTimeWindow Lib "FZ-VBSupport.dll" (ByVal handle As IntPtr, ByVal locationX As Integer, ByVal locationY As Integer, ByVal fontSize As Integer) As Integer
    ''' <summary>
    ''' The parameterless overload binds to SaveSystemData0, and SaveSceneGroup below uses the same
    ''' pattern with SaveSceneGroup0.
    ''' </summary>
    Declare Unicode Function SaveSystemData Lib "FZ-VBSupport.dll" Alias "SaveSystemData0" () As Integer
    Declare Unicode Function SaveSystemData Lib "FZ-VBSupport.dll" (ByVal fileName As String) As Integer
    Declare Unicode Function LoadSystemData Lib "FZ-VBSupport.dll" (ByVal fileName As String) As Integer
    Declare Unicode Function SaveSceneGroup Lib "FZ-VBSupport.dll" Alias "SaveSceneGroup0" () As Integer
    Declare Unicode Function SaveSceneGroup Lib "FZ-VBSupport.dll" (ByVal sceneGroupNo As Integer, ByVal fileName As String) As Integer
    Declare Unicode Function LoadSceneGroup Lib "FZ-VBSupport.dll" (ByVal sceneGroupNo As Integer, ByVal fileName As String) As Integer
    Declare Unicode Function SaveScene Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer, ByVal fileName As String) As Integer
    Declare Unicode Function LoadScene Lib "FZ-VBSupport.dll" (ByVal sceneNo As Integer, ByVal fileName As String) As Integer
    Declare Unicode Function SaveBackupData Lib "FZ-VBSupport.dll" (ByVal fileName As String) As Integer
    Declare Unicode Function LoadBackupData Lib "FZ-VBSupport.dll" (ByVal fileName As String) As Integer
    Declare Unicode Function SaveData Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function ClearSettingData Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function CopyImageFile Lib "FZ-VBSupport.dll" (ByVal srcFileName As String, ByVal destFileName As String) As Integer
    Declare Unicode Function SaveImage Lib "FZ-VBSupport.dll" (ByVal preImageNo As Integer, ByVal fileName As String) As Integer
    Private Declare Unicode Function GetApplicationVersion Lib "FZ-VBSupport.dll" (ByVal kind As Integer, ByVal versionInfo As StringBuilder) As Integer
    Declare Unicode Function SetLcdBacklight Lib "FZ-VBSupport.dll" (ByVal state As Integer) As Integer
    Declare Unicode Function SystemReset Lib "FZ-VBSupport.dll" () As Integer
    ''' <summary>
    ''' The managed name GetCoreRACount differs from the native entry point GetMultiLineCount, so a
    ''' search for one name will not find the other.
    ''' </summary>
    Declare Unicode Function GetCoreRACount Lib "FZ-SharedData.dll" Alias "GetMultiLineCount" () As Integer
    Declare Unicode Function GetCoreRANo Lib "FZ-SharedData.dll" () As Integer
    Declare Unicode Function SetCurrentCoreRA Lib "FZ-VBSupport.dll" (ByVal coreRANo As Integer) As Integer
    Declare Unicode Function RefreshTextWindow Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function RefreshJudgeWindow Lib "FZ-VBSupport.dll" () As Integer
    Declare Unicode Function RefreshTimeWindow Lib "FZ-VBSupport.dll" () As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The base OnLoad runs first. For MeasureDisp and ErrorProc, OnFormLoad sets loadFlag, so any
    ''' later userForm assignment registers its handle at once instead of waiting for load.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Call MeasureInit.OnFormLoad()
        Call MeasureProc.OnFormLoad()
        Call MeasureOut.OnFormLoad()
        Call MeasureDisp.OnFormLoad()
        Call SceneChange.OnFormLoad()
        Call ErrorProc.OnFormLoad()
        Call SerialCommand.OnFormLoad()
        Call ParallelCommand.OnFormLoad()
        ' Site is Nothing at run time for a normal form, so SetTopWindow is skipped only when a
        ' designer site reports DesignMode.
        If Me.Site Is Nothing OrElse Not Me.Site.DesignMode Then
            ' The title matches if it is exactly "FZ-Main" or "FZ-Flow", or if its first eight
            ' characters equal "FZ-PanDA" ignoring case; "fz-panda test" matches, while "FZ-Pan"
            ' and "FZ-main" do not.
            If (Me.Text = "FZ-Main") Or (Me.Text = "FZ-Flow") Or (String.Compare(Me.Text, 0, "FZ-PanDA", 0, "FZ-PanDA".Length, True) = 0) Then
                SetTopWindow()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Allocates a 256-character buffer for the native call to fill and discards the native status,
    ''' so the caller gets whatever the buffer holds after the call. The three scene wrappers below
    ''' follow the same pattern.
    ''' </summary>
    Public Shared Function GetSceneGroupTitle(ByVal sceneGroupNo As Integer) As String
        Dim sceneGroupTitle As New StringBuilder(256)
        GetSceneGroupTitle(sceneGroupNo, sceneGroupTitle)
        Return sceneGroupTitle.ToString()
    End Function
    Public Shared Function GetSceneTitle(ByVal sceneNo As Integer) As String
        Dim sceneTitle As New StringBuilder(256)
        GetSceneTitle(sceneNo, sceneTitle)
        Return sceneTitle.ToString()
    End Function
    Public Shared Function GetSceneMaker(ByVal sceneNo As Integer) As String
        Dim sceneMaker As New StringBuilder(256)
        GetSceneMaker(sceneNo, sceneMaker)
        Return sceneMaker.ToString()
    End Function
    Public Shared Function GetSceneDescription(ByVal sceneNo As Integer) As String
        Dim sceneDescription As New StringBuilder(256)
        GetSceneDescription(sceneNo, sceneDescription)
        Return sceneDescription.ToString()
    End Function

    ''' <summary>
    ''' Returns -1 without launching anything if the unit has no item identifier. Otherwise it runs
    ''' "&lt;core path&gt;&lt;ident&gt;_UI.exe" with the unit number as its command line. A nonzero
    ''' Execute result is returned as is, and only on 0 is the native setup status read and
    ''' returned.
    ''' </summary>
    Public Function SetupUnit(ByVal unitNo As Integer, ByVal operateMode As Integer) As Integer
        Dim unitItemIdent As String
        Dim unitProgramName As String
        Dim unitCommandLine As String
        Dim retVal As Integer

        unitItemIdent = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(unitNo)
        If unitItemIdent.Length = 0 Then
            Return -1
        End If
        unitProgramName = FZ_FormBase.FZ_FormBase.GetCoreRAPath() & unitItemIdent & "_UI.exe"
        unitCommandLine = unitNo.ToString()
        If operateMode = operateNonstop Then
            ' With unitNo 3 in nonstop mode, the command line becomes "3 Nonstop".
            unitCommandLine = unitCommandLine + " Nonstop"
        End If
        retVal = FZ_FormBase.FZ_FormBase.Execute(unitProgramName, unitCommandLine)
        If retVal <> 0 Then
            Return retVal
        End If
        Return GetSetupUnitStatus()
    End Function

    ''' <summary>
    ''' Passes -1 as the unit number to the native ClearMeasureData.
    ''' </summary>
    Public Shared Function ClearMeasureData() As Integer
        Return ClearMeasureData(-1)
    End Function
    ''' <summary>
    ''' Fills subNo and update with 0 and forwards unitNo and visible to the four-argument native
    ''' call.
    ''' </summary>
    Public Shared Function SetTextWindow(ByVal unitNo As Integer, ByVal visible As Integer) As Integer
        Return SetTextWindow(unitNo, 0, 0, visible)
    End Function
    ''' <summary>
    ''' Local variables receive subNo and update and are then dropped, so only unitNo and visible
    ''' reach the caller.
    ''' </summary>
    Public Shared Function GetTextWindow(ByRef unitNo As Integer, ByRef visible As Integer) As Integer
        Dim subNo As Integer
        Dim update As Integer

        Return GetTextWindow(unitNo, subNo, update, visible)
    End Function
    ''' <summary>
    ''' Same 256-character buffer pattern as the scene wrappers; the native status is not returned.
    ''' </summary>
    Public Shared Function GetApplicationVersion(ByVal kind As Integer) As String
        Dim versionInfo As New StringBuilder(256)
        GetApplicationVersion(kind, versionInfo)
        Return versionInfo.ToString()
    End Function

End Class

''' <summary>
''' Component whose MeasureDisp event fires on every live instance whenever the shared hooked form
''' receives WM_MEASUREDISP.
''' </summary>
Public Class MeasureDisp
    Inherits System.ComponentModel.Component

    Private Declare Unicode Function GetMemoryInfo2 Lib "FZ-VBSupport.dll" (ByVal kind As Integer) As Integer
    Public Event MeasureDisp()
    '多数のインスタンスが生成されても正しく動作するよう配列で取得
    Private Shared instance As New ArrayList
    'OnFormLoad 実行後にインスタンスを生成すると例外が発生する
    'この問題を回避する
    Private Shared loadFlag As Boolean = False

    Public Sub New()
        ' Instances are added to a shared list and stay there, receiving events, until they are
        ' disposed.
        instance.Add(Me)
    End Sub

    ''' <summary>
    ''' Only explicit disposal with disposing True takes the instance off the shared list; until
    ''' then the list keeps it referenced and it keeps receiving events.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            instance.Remove(Me)
        End If
        MyBase.Dispose(disposing)
    End Sub


    ''' <summary>
    ''' Registers the handle only when at least one instance exists and a form has been assigned,
    ''' but sets loadFlag in every case so that later userForm assignments register themselves.
    ''' </summary>
    Public Shared Sub OnFormLoad()
        If instance.Count > 0 AndAlso _userForm IsNot Nothing Then
            _userFormHandle = _userForm.Handle
            SharedData.AddEventWindow(SharedData.EVENT_MEASUREDISP, _userFormHandle)
        End If
        loadFlag = True
    End Sub
    ''' <summary>
    ''' Shared by all instances, so the last userForm assignment from any instance sets the single
    ''' form and handle.
    ''' </summary>
    Private Shared _userForm As Form = Nothing
    Private Shared _userFormHandle As IntPtr = IntPtr.Zero
    Public Property userForm() As Form
        Get
            Return _userForm
        End Get
        Set(ByVal value As Form)
            _userForm = value
            ' The hook is set on each assignment, whether or not OnFormLoad has run; only the
            ' SharedData registration depends on loadFlag.
            WndProcHooker.WndProcHooker.HookWndProc(_userForm, AddressOf OnMeasureDisp, WM_MEASUREDISP)
            '通常は運用開始時にhWndは設定できるが、
            'コントロール追加時実行が必要
            If loadFlag Then
                _userFormHandle = _userForm.Handle
                SharedData.AddEventWindow(SharedData.EVENT_MEASUREDISP, _userFormHandle)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Runs on the form's message thread. It raises the event on each listed instance in insertion
    ''' order, then checks memory, then sets handled to True and returns 0 so the message is treated
    ''' as processed.
    ''' </summary>
    Private Function OnMeasureDisp(ByVal hWnd As System.IntPtr, ByVal msg As UInt32, ByVal wParam As UInt32, ByVal lParam As Int32, ByRef handled As Boolean) As Int32
        For Each measureDispObj As MeasureDisp In instance
            measureDispObj.EventFunc()
        Next
        'メモリが枯渇のため対策を試行
        If GetMemoryInfo2(-1) < 1048576 Then
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
        End If
        handled = True
        Return 0
    End Function
    ''' <summary>
    ''' RaiseEvent can only raise the current object's event, so the shared loop calls this on each
    ''' instance.
    ''' </summary>
    Private Sub EventFunc()
        RaiseEvent MeasureDisp()
    End Sub
End Class

''' <summary>
''' Same shared-list and hooked-form structure as MeasureDisp, with an ErrorKind argument taken from
''' wParam; this class only adds to the list, and nothing here removes an instance.
''' </summary>
Public Class ErrorProc
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Values are grouped by tens; since the handler casts wParam directly, a number with no named
    ''' member still arrives as that numeric ErrorKind.
    ''' </summary>
    Public Enum ErrorKind
        SystemError = 0
        FanError = 1
        CoreRAStartError = 2
        CoreRAInternalError = 3
        CameraError = 10
        CameraChanged = 11
        ImageLoggingError = 20
        ParallelIoTimeout = 30
        PlcLinkError = 31
        IllumConError = 32
        DataLoadError = 40
    End Enum
    Public Event ErrorProc(ByVal errorKind As ErrorKind)
    '多数のインスタンスが生成されても正しく動作するよう配列で取得
    Private Shared instance As New ArrayList
    'OnFormLoad 実行後にインスタンスを生成すると例外が発生する
    'この問題を回避する
    Private Shared loadFlag As Boolean = False

    Public Sub New()
        instance.Add(Me)
    End Sub


    ''' <summary>
    ''' Same registration rule as MeasureDisp.OnFormLoad, but for EVENT_ERRORPROC.
    ''' </summary>
    Public Shared Sub OnFormLoad()
        If instance.Count > 0 AndAlso _userForm IsNot Nothing Then
            _userFormHandle = _userForm.Handle
            SharedData.AddEventWindow(SharedData.EVENT_ERRORPROC, _userFormHandle)
        End If
        loadFlag = True
    End Sub
    Private Shared _userForm As Form = Nothing
    Private Shared _userFormHandle As IntPtr = IntPtr.Zero
    ''' <summary>
    ''' The form and handle are shared across instances, as in MeasureDisp; EVENT_ERRORPROC and
    ''' WM_ERRORPROC take the place of EVENT_MEASUREDISP and WM_MEASUREDISP.
    ''' </summary>
    Public Property userForm() As Form
        Get
            Return _userForm
        End Get
        Set(ByVal value As Form)
            _userForm = value
            WndProcHooker.WndProcHooker.HookWndProc(_userForm, AddressOf OnErrorProc, WM_ERRORPROC)
            '通常は運用開始時にhWndは設定できるが、
            'コントロール追加時実行が必要
            If loadFlag Then
                _userFormHandle = _userForm.Handle
                SharedData.AddEventWindow(SharedData.EVENT_ERRORPROC, _userFormHandle)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Converts wParam with CInt before casting to ErrorKind, so a wParam above Integer.MaxValue
    ''' throws OverflowException before any event is raised. Unlike MeasureDisp, this handler does
    ''' no memory check.
    ''' </summary>
    Private Function OnErrorProc(ByVal hWnd As System.IntPtr, ByVal msg As UInt32, ByVal wParam As UInt32, ByVal lParam As Int32, ByRef handled As Boolean) As Int32
        For Each errorProcObj As ErrorProc In instance
            errorProcObj.EventFunc(CType(CInt(wParam), ErrorKind))
        Next

        handled = True
        Return 0
    End Function
    Private Sub EventFunc(ByVal errorKind As ErrorKind)
        RaiseEvent ErrorProc(errorKind)
    End Sub
End Class
