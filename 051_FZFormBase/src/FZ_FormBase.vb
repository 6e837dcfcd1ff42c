' Gives Windows Forms screens a base form plus a P/Invoke bridge to native exports in
' FZ-VBSupport.DLL, ParallelAPI.dll and FZ-SharedData.dll. These cover timing, system and profile
' data, processing items and units, figures, image logs, text resources, I/O ports, histograms,
' density profiles and camera queries. Most private imports sit behind shared public functions
' that supply 256-character StringBuilder buffers, turn returned pointers into strings with
' Marshal.PtrToStringUni, or copy native blocks to and from managed arrays. For block transfers, a
' call ending in 0 yields a native pointer, the wrapper copies through it, and the same pointer
' then goes to the matching call ending in 1. The only instance state is textHandle, used by the
' instance text methods, while SetTopWindow passes this form's window handle to the native side.
Imports System.Runtime.InteropServices

''' <summary>
''' Nearly every member is Shared, so callers can use the native bridge without creating a form.
''' Only OpenTextData(ident), CloseTextData(), GetText(textIdent) and SetTopWindow need an instance,
''' because they use textHandle or Me.Handle.
''' </summary>
Public Class FZ_FormBase

    Public Sub New()
        MyBase.New()

        'Windows フォーム デザイナ 必要
		InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加
    End Sub

#Region "Windows API"

    '*INT StartTimer( DOUBLE* returnStartTimer );                                  //計測開始のタイマー値を取得
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="StartTimer", CharSet:=CharSet.Unicode)> _
	Private Shared Sub _StartTimer(ByRef start As Double)
	End Sub
    '*INT GetTimer( DOUBLE start, DOUBLE* returnCurrentTime );                     //指定されたスタート時刻からの経過を取得
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="GetTimer", CharSet:=CharSet.Unicode)> _
	Private Shared Sub _GetTimer(ByVal start As Double, ByRef time As Double)
	End Sub

    '*INT pioPutCtrl( SINT iKind, SINT pData );                                    //　※PIOの出力(go_0 iKind=GO_0 0xFF=4080
	<DllImport("ParallelAPI.dll", CharSet:=CharSet.Unicode)> _
	Public Shared Function pioPutCtrl(ByVal kind As Integer, ByVal data As Integer) As Integer
	End Function
    '*INT pioPutAll( SINT pData );                                                 //　※PIO |=exp(8086H PUTALL 00となる。
	<DllImport("ParallelAPI.dll", CharSet:=CharSet.Unicode)> _
	Public Shared Function pioPutAll(ByVal data As Integer) As Integer
	End Function

    '*INT Execute( LPCTSTR lpctszExeName, LPCTSTR lpctszArgument );                //　※実行モジュールの実行
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function Execute(ByVal exeName As String, ByVal argument As String) As Integer
    End Function

    '*LPCTSTR* GetCoreRAPath();                                                    //    FzUtil,FzTimerのパスの取得
	<DllImport("FZ-SharedData.dll", EntryPoint:="GetCoreRAPath", CharSet:=CharSet.Unicode)> _
	Private Shared Function _GetCoreRAPath() As IntPtr
	End Function
    '*INT GetFzPath( FZ_PATH_KIND kind, LPTSTR lptszPath );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetFzPath(ByVal kind As FzPathKind, ByVal pathName As System.Text.StringBuilder) As Integer
	End Function
    '*INT SetSystemData( LPCTSTR lpctszDataIdent0, LPCTSTR lpctszDataIdent1, LPCTSTR lpctszData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function SetSystemData(ByVal dataIdent0 As String, ByVal dataIdent1 As String, ByVal data As String) As Integer
	End Function
    '*INT GetSystemData( LPCTSTR lpctszDataIdent0, LPCTSTR lpctszDataIdent1, LPCTSTR lpctszData );
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetSystemData(ByVal dataIdent0 As String, ByVal dataIdent1 As String, ByVal data As System.Text.StringBuilder) As Integer
    End Function
    '*INT AddSystemData( LPCTSTR lpctszDataIdent0, LPCTSTR lpctszDataIdent1, LPCTSTR lpctszData )
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function AddSystemData(ByVal dataIdent0 As String, ByVal dataIdent1 As String, ByVal data As String) As Integer
	End Function

    '*INT SetProfileData0( LPCTSTR lpctszFileName, LPCTSTR lpctszSection, LPCTSTR lpctszKey, LPCTSTR lpctszData );
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="SetProfileData0", CharSet:=CharSet.Unicode)> _
	Public Shared Function SetProfileData(ByVal fileName As String, ByVal section As String, ByVal key As String, ByVal data As String) As Integer
	End Function
    '*INT GetProfileData0( LPCTSTR lpctszFileName, LPCTSTR lpctszSection );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetProfileData0(ByVal fileName As String, ByVal section As String) As Integer
	End Function
    '*INT GetProfileData1( LPCTSTR* lpctszKey, LPCTSTR* lpctszData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetProfileData1(ByRef keyAddress As IntPtr, ByRef dataAddress As IntPtr) As Integer
	End Function
    '*INT GetItemCount(); 
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetItemCount() As Integer
	End Function
    '*INT GetItemInfo( INT itemNo, ITEM_INFO_KIND kind ); 
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetItemInfo(ByVal itemNo As Integer, ByVal kind As ItemInfoKind) As Integer
	End Function
    '*INT GetItemTitle( INT itemNo, LPTSTR lptszItemTitle );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetItemTitle(ByVal itemNo As Integer, ByVal itemTitle As System.Text.StringBuilder) As Integer
	End Function
    '*INT GetItemIdent( INT itemNo, LPTSTR lptszItemTitle );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetItemIdent(ByVal itemNo As Integer, ByVal itemIdent As System.Text.StringBuilder) As Integer
	End Function

    '*INT SetUnitData( INT unitNo, INT dataNo, DOUBLE data );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function SetUnitDataN(ByVal unitNo As Integer, ByVal dataNo As Integer, ByVal data As Double) As Integer
	End Function
    '*INT SetUnitData( INT unitNo, LPCTSTR lpctszDataIdent, DOUBLE data );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function SetUnitDataN2(ByVal unitNo As Integer, ByVal dataIdent As String, ByVal data As Double) As Integer
	End Function
    '*INT SetUnitData( INT unitNo, INT dataNo, LPCTSTR lpctszData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function SetUnitDataS(ByVal unitNo As Integer, ByVal dataNo As Integer, ByVal data As String) As Integer
	End Function
    '*INT SetUnitData( INT unitNo, LPCTSTR lpctszDataIdent, LPCTSTR lpctszData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function SetUnitDataS2(ByVal unitNo As Integer, ByVal dataIdent As String, ByVal data As String) As Integer
	End Function
    '*INT GetUnitData( INT unitNo, INT dataNo, DOUBLE* returnData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitDataN(ByVal unitNo As Integer, ByVal dataNo As Integer, ByRef data As Double) As Integer
	End Function
    '*INT GetUnitData( INT unitNo, LPCTSTR lpctszDataIdent, DOUBLE* returnData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitDataN2(ByVal unitNo As Integer, ByVal dataIdent As String, ByRef data As Double) As Integer
	End Function
    '*INT GetUnitData( INT unitNo, INT dataNo, LPTSTR lptszData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitDataS(ByVal unitNo As Integer, ByVal dataNo As Integer, ByVal data As System.Text.StringBuilder) As Integer
	End Function
    '*INT GetUnitData( INT unitNo, LPCTSTR lpctszDataIdent, LPTSTR lptszData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitDataS2(ByVal unitNo As Integer, ByVal dataIdent As String, ByVal data As System.Text.StringBuilder) As Integer
	End Function

    '*LPVOID* SetUnitFigure0( INT* commDataOffset );                              //  図形設定準備
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function SetUnitFigure0(ByRef commDataOffset As Integer) As IntPtr
	End Function
	'*INT SetUnitFigure1( INT unitNo, INT figureNo, LPVOID commData, INT commDataOffset ); //  図形設定実行
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function SetUnitFigure1(ByVal unitNo As Integer, ByVal figureNo As Integer, ByVal commData As IntPtr, ByVal commDataOffset As Integer) As Integer
	End Function
	'*INT GetUnitFigure0( INT unitNo, INT figureNo, INT* type, INT* figureSize, LPVOID** commData ); // 図形を取得準備
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitFigure0(ByVal unitNo As Integer, ByVal figureNo As Integer, ByRef type As Integer, _
											ByRef figureSize As Integer, ByRef commData As IntPtr) As Integer
	End Function
    '*INT GetUnitFigure1( LPVOID** commData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitFigure1(ByVal commData As IntPtr) As Integer
	End Function
    '*INT CopyUnitFigure( INT srcSceneNo, INT srcUnitNo, INT srcFigureNo, INT destUnitNo, INT destFigureNo );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function CopyUnitFigure(ByVal srcSceneNo As Integer, ByVal srcUnitNo As Integer, ByVal srcFigureNo As Integer, _
											ByVal destUnitNo As Integer, ByVal destFigureNo As Integer) As Integer
	End Function
    '*INT CopyUnitModel( INT srcSceneNo, INT srcUnitNo, INT srcModelNo, INT destUnitNo, INT destModelNo );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function CopyUnitModel(ByVal srcSceneNo As Integer, ByVal srcUnitNo As Integer, ByVal srcModelNo As Integer, _
											ByVal destUnitNo As Integer, ByVal destModelNo As Integer) As Integer
	End Function
    '*INT SetUnitTitle( INT unitNo, LPCTSTR lpctszUnitTitle ); //ユニットタイトルの設定
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function SetUnitTitle(ByVal unitNo As Integer, ByVal unitTitle As String) As Integer
	End Function
    '*INT GetUnitTitle( INT unitNo, LPCTSTR lptszUnitTitle ); //ユニットタイトルの取得
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitTitle(ByVal unitNo As Integer, ByVal unitTitle As System.Text.StringBuilder) As Integer
	End Function
    '*INT GetUnitTitle2( INT sceneNo, INT unitNo, LPCTSTR lptszUnitTitle ); //指定したシーンNOからユニットタイトルの取得
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="GetUnitTitle2", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitTitle(ByVal sceneNo As Integer, ByVal unitNo As Integer, ByVal unitTitle As System.Text.StringBuilder) As Integer
	End Function
    '*INT GetUnitItemIdent( INT unitNo, LPTSTR lptszItemIdent );                      //ユニットタイプの識別名を取得
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitItemIdent(ByVal unitNo As Integer, ByVal itemIdent As System.Text.StringBuilder) As Integer
	End Function
    '*INT GetUnitItemIdent2( INT sceneNo, INT unitNo, LPTSTR lptszItemIdent );        //指定したシーンでのユニットタイプの識別名を取得
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="GetUnitItemIdent2", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetUnitItemIdent(ByVal sceneNo As Integer, ByVal unitNo As Integer, ByVal itemIdent As System.Text.StringBuilder) As Integer
	End Function
    '*INT GetUnitInfo( INT unitNo, UNIT_INFO_KIND kind );                         //ユニット情報の取得
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetUnitInfo(ByVal unitNo As Integer, ByVal kind As UnitInfoKind) As Integer
	End Function
    '*INT GetUnitCount();                                                         //  現在のシーンに含まれるユニット数を取得
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetUnitCount() As Integer
	End Function
    '*INT GetImageFormat( INT unitNo, INT measureImageNo ); 
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetImageFormat(ByVal unitNo As Integer, ByVal measureImageNo As Integer) As Integer
	End Function
    '*INT GetImageSize2( INT unitNo, INT measureImageNo, INT* returnSizeX, INT* returnSizeY ); 
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="GetImageSize2", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetImageSize(ByVal unitNo As Integer, ByVal measureImageNo As Integer, ByRef sizeX As Integer, ByRef sizeY As Integer) As Integer
	End Function
    '*INT GetUnitJudge( INT unitNo );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetUnitJudge(ByVal unitNo As Integer) As Integer
	End Function
    '*INT GetTotalJudge();
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetTotalJudge() As Integer
	End Function
    '*INT GetMeasureTime();
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetMeasureTime() As Integer
	End Function

    '*INT GetImageLogInfo( IMAGE_LOG_INFO_KIND kind );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetImageLogInfo(ByVal kind As ImageLogInfoKind) As Integer
	End Function
    '*INT ClearImageLogCount();
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function ClearImageLogCount() As Integer
	End Function
    '*INT GetImageLogFile( LPTSTR lptszFileName, INT maxLength );
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetImageLogFile(ByVal fileName As System.Text.StringBuilder, ByVal maxLength As Integer) As Integer
    End Function
    '*Int ImageLogging( LPCTSTR lpctsz )
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function ImageLogging(ByVal fileName As String) As Integer
    End Function
    '*INT ImageUpdate();
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function ImageUpdate() As Integer
    End Function


	''' <summary>
	''' Holds the text-data handle for this form instance, and IntPtr.Zero means none is held.
	''' OpenTextData(ident) closes any non-zero value before replacing it, so each form keeps at
	''' most one handle open through this field. Code that assigns the field directly bypasses that
	''' close step.
	''' </summary>
	Public textHandle As IntPtr = IntPtr.Zero
    '*TEXTDATAHANDLE* OpenTextData( STR_IDENT textDataIdent );                   //  テキストデータを開く
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="OpenTextData", CharSet:=CharSet.Unicode)> _
	Private Shared Function OpenTextDataSub(ByVal ident As String) As IntPtr
	End Function
    '*INT CloseTextData( TEXTDATAHANDLE textHandle );                            //  テキストデータを閉じる
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function CloseTextData(ByVal textHandle As IntPtr) As Integer
	End Function
    '*LPCTSTR* GetText( TEXTDATAHANDLE textHandle, LPCTSTR textIdent );          //  指定されたテキストを取得
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="GetText", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetTextSub(ByVal textHandle As IntPtr, ByVal textIdent As String) As IntPtr
	End Function


    ''' <summary>
    ''' Has no As clause, so it returns Object, and it yields 0 in every case. Whether the open
    ''' worked can be seen only through the value left in textHandle. Call it before
    ''' GetText(textIdent), which reads through that field.
    ''' </summary>
    Public Function OpenTextData(ByVal ident As String)
        If textHandle <> IntPtr.Zero Then
            CloseTextData(textHandle)
        End If

        ' The two arguments (String, Integer) select the shared OpenTextData(ident, mode)
        ' overload, not this method, so there is no recursion. That overload drops the 0 passed as
        ' mode.
        textHandle = OpenTextData(ident, 0)

        Return 0
    End Function

    ''' <summary>
    ''' Closes the handle held in textHandle. The field is reset to IntPtr.Zero after closing.
    ''' </summary>
    Public Function CloseTextData() As Integer
        ' The IntPtr argument selects the shared native import CloseTextData(IntPtr). The call
        ' happens even when textHandle is already Zero, and the native status is returned
        ' unchanged.
        Dim result As Integer = CloseTextData(textHandle)
        ' After this reset, a later OpenTextData(ident) sees Zero and does not close the same
        ' handle a second time.
        textHandle = IntPtr.Zero
        Return result
    End Function

    ''' <summary>
    ''' Reads through whatever handle textHandle holds at the moment, so OpenTextData(ident) must
    ''' have run first on this instance.
    ''' </summary>
    Public Function GetText(ByVal textIdent As String) As String
        ' The (IntPtr, String) arguments select the shared GetText overload, which converts the
        ' native pointer to a string.
        Return GetText(textHandle, textIdent)
    End Function


    '*INT IoInitialize( LPCTSTR ioIdent );                                       //  I/Oの初期化実行
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function IoInitialize(ByVal ioIdent As String) As Integer
    End Function
    '*INT SendData( LPCTSTR ioIdent, LPVOID outputData, INT outputSize, LPVOID parameter, INT parameterSize );  //  個別I/Oの実行(Data送信)
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function SendData(ByVal ioIdent As String, <MarshalAs(UnmanagedType.AsAny)> ByVal outputData As Object, ByVal outputSize As Integer, <MarshalAs(UnmanagedType.AsAny)> ByVal parameter As Object, ByVal parameterSize As Integer) As Integer
    End Function
    '*INT ReceiveData0( LPCTSTR ioIdent, LPVOID* commData, INT* dataSize, LPVOID parameter, INT parameterSize ); //  個別I/Oの実行(Data受信)
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function ReceiveData0(ByVal ioIdent As String, ByRef commData As IntPtr, ByRef inputSize As Integer, <MarshalAs(UnmanagedType.AsAny)> ByVal parameter As Object, ByVal parameterSize As Integer) As Integer
    End Function
    '*INT ReceiveData1( LPVOID* commData );
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function ReceiveData1(ByVal commData As IntPtr) As Integer
    End Function
    '*INT SendString( LPCTSTR ioIdent, LPCTSTR outputString );                   //　個別I/Oの実行(文字列の送信)
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function SendString(ByVal ioIdent As String, ByVal outputString As String) As Integer
    End Function
    '*INT PutAll( LPCTSTR ioIdent, UINT data );                                  //　全ポートの書込み
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function PutAll(ByVal ioIdent As String, ByVal data As UInteger) As Integer
    End Function
    '*UINT GetAll( LPCTSTR ioIdent );                                            //　全ポートの読込み
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function GetAll(ByVal ioIdent As String) As UInteger
    End Function
    '*INT PutPort( LPCTSTR ioIdent, INT portNo, INT data );                      //　ポートの書込み
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function PutPort(ByVal ioIdent As String, ByVal portNo As Integer, ByVal data As Integer) As Integer
    End Function
    '*INT GetPort( LPCTSTR ioIdent, INT portNo );                                //　ポートの読込み
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function GetPort(ByVal ioIdent As String, ByVal portNo As Integer) As Integer
    End Function
    '*INT RunOut( LPCTSTR ioIdent, INT state );
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Public Shared Function RunOut(ByVal ioIdent As String, ByVal state As Integer) As Integer
    End Function

    '*INT GetHistgram0( INT unitNo, INT imageNo, INT imageChannel, INT startX, INT startY, INT endX, INT endY, INT* histgramSize, LPVOID** commData ); //  ヒストグラムの取得準備
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetHistgram0(ByVal unitNo As Integer, ByVal imageNo As Integer, ByVal imageChannel As Integer, _
                                          ByVal startX As Integer, ByVal startY As Integer, ByVal endX As Integer, ByVal endY As Integer, _
                                          ByRef histgramSize As Integer, ByRef ptrHistgram As IntPtr) As Integer
    End Function
    '*INT GetHistgram1( LPVOID** commData );                                                                                                //  ヒストグラムの取得
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetHistgram1(ByVal ptrHistgram As IntPtr) As Integer
    End Function
    '*INT GetDensityProfile0( INT unitNo, INT imageNo, INT imageChannel, INT startX, INT startY, INT endX, INT endY, INT* profileSize, LPVOID** commData ); //  濃度プロファイル取得準備
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetDensityProfile0(ByVal unitNo As Integer, ByVal imageNo As Integer, ByVal imageChannel As Integer, _
                                                ByVal startX As Integer, ByVal startY As Integer, ByVal endX As Integer, ByVal endY As Integer, _
                                                ByRef profileSize As Integer, ByRef ptrProfile As IntPtr) As Integer
    End Function
    '*INT GetDensityProfile1( LPVOID** commData );                                                                                          //  濃度プロファイル情報取得
    <DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetDensityProfile1(ByVal ptrProfile As IntPtr) As Integer
    End Function
	'*INT GetCameraInfo2( INT cameraNo, INT kind, INT multiLineNo ); 
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="GetCameraInfo2", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetCameraInfo(ByVal cameraNo As Integer, ByVal kind As Integer, Optional ByVal multiLineNo As Integer = -1) As Integer
	End Function
	''' <summary>
	''' Second declaration of the same GetCameraInfo2 entry point. It lets callers pass a
	''' CameraInfoKind member instead of a raw Integer. Because the enum is As Integer, both
	''' overloads marshal the same 32-bit value, and each defaults multiLineNo to -1.
	''' </summary>
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="GetCameraInfo2", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetCameraInfo(ByVal cameraNo As Integer, ByVal kind As CameraInfoKind, Optional ByVal multiLineNo As Integer = -1) As Integer
	End Function
    '*INT GetCameraType( INT cameraNo, INT multiLineNo, LPTSTR lptszCameraType );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetCameraType(ByVal cameraNo As Integer, ByVal multiLineNo As Integer, ByVal cameraType As System.Text.StringBuilder) As Integer
	End Function
    '*INT GetCameraList0( INT* cameraCount, LPVOID** commdata );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetCameraList0(ByRef cameraCount As Integer, ByRef commData As IntPtr) As Integer
	End Function
    '*INT GetCameraList1( LPVOID** commData );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Private Shared Function GetCameraList1(ByVal commData As IntPtr) As Integer
	End Function
    '*INT GetMemoryInfo( MEMORY_INFO_KIND kind );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetMemoryInfo(ByVal kind As MemoryInfoKind) As Integer
	End Function
    '*INT GetSystemInfo2( SYSTEM_INFO_KIND kind );
	<DllImport("FZ-VBSupport.DLL", EntryPoint:="GetSystemInfo2", CharSet:=CharSet.Unicode)> _
	Public Shared Function GetSystemInfo(ByVal kind As SystemInfoKind) As Integer
	End Function
    '*INT ShowHelp( LPCTSTR lpctszFileName );                                    //　ヘルプ文書の表示
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function ShowHelp(ByVal fileName As String) As Integer
	End Function
    '*INT ScreenCapture( LPCTSTR lpctszFileName );
	<DllImport("FZ-VBSupport.DLL", CharSet:=CharSet.Unicode)> _
	Public Shared Function ScreenCapture(ByVal fileName As String) As Integer
	End Function

#Region "FZ Parts"

    '*INT GetCoreRANo();                                                          //  CoreRANo情報の取得
    <DllImport("FZ-SharedData.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function GetCoreRANo() As Integer
    End Function
    '*INT SetCoreRATopWindow( INT coreRANo, HWND hWnd );                          //  CoreRA のトップウィンドウハンドルを設定
    <DllImport("FZ-SharedData.DLL", CharSet:=CharSet.Unicode)> _
    Private Shared Function SetCoreRATopWindow(ByVal coreRANo As Integer, ByVal hWnd As IntPtr) As Integer
    End Function

#End Region

#End Region

#Region "VBサポート"

    ''' <summary>
    ''' Inside a VB function, its own name acts as the return variable. Passing StartTimer ByRef
    ''' lets the native call write the start value straight into the result. The INT status noted
    ''' for the native function is not observed, because the import is declared as a Sub.
    ''' </summary>
    Public Shared Function StartTimer() As Double
        _StartTimer(StartTimer)
    End Function

    ''' <summary>
    ''' Uses the same return-variable technique as StartTimer, with the elapsed value written into
    ''' GetTimer. The intended pairing is t = StartTimer() followed later by GetTimer(t). The start
    ''' argument is passed by value and is not changed.
    ''' </summary>
    Public Shared Function GetTimer(ByVal start As Double) As Double
        _GetTimer(start, GetTimer)
    End Function

    ''' <summary>
    ''' PtrToStringUni copies UTF-16 characters up to the first null into a new managed string. It
    ''' returns Nothing when the native side hands back IntPtr.Zero.
    ''' </summary>
    Public Shared Function GetCoreRAPath() As String
        Return Marshal.PtrToStringUni(_GetCoreRAPath)
    End Function

    ''' <summary>
    ''' The private import of the same name takes a StringBuilder, so this one-argument overload
    ''' never calls itself. The native status is discarded, and on failure the result is whatever
    ''' the buffer holds, possibly an empty string.
    ''' </summary>
    Public Shared Function GetFzPath(ByVal kind As FzPathKind) As String
        Dim pathName As New System.Text.StringBuilder(256)
        GetFzPath(kind, pathName)
        Return pathName.ToString
    End Function

    ''' <summary>
    ''' Shadows the private three-argument import by making its third parameter ByRef String. It
    ''' fills data from a 256-character buffer and returns the native status unchanged.
    ''' </summary>
    Public Shared Function GetSystemData(ByVal dataIdent0 As String, ByVal dataIdent1 As String, ByRef data As String) As Integer
        Dim datavalue As New System.Text.StringBuilder(256)
        Dim result As Integer = GetSystemData(dataIdent0, dataIdent1, datavalue)
        data = datavalue.ToString

        Return result
    End Function

    ''' <summary>
    ''' Three-argument form that forwards an empty file name to the four-argument SetProfileData0
    ''' entry. Callers pass only section, key and data.
    ''' </summary>
    Public Shared Function SetProfileData(ByVal section As String, ByVal key As String, ByVal data As String) As Integer
        Return SetProfileData("", section, key, data)
    End Function

    ''' <summary>
    ''' Enumerates one section as parallel key and value lists. keyList and dataList must already
    ''' exist, since Clear is called on them first and Nothing would throw. GetProfileData0 must run
    ''' before the GetProfileData1 calls, because each later call returns the next pair. It returns
    ''' 0 whatever happens, so the real outcome is the count left in count.
    ''' </summary>
    Public Shared Function GetProfileData(ByVal fileName As String, ByVal section As String, ByRef keyList As System.Collections.ArrayList, ByRef dataList As System.Collections.ArrayList, ByRef count As Integer) As Integer
		Dim pDataKey As IntPtr
		Dim pDataValue As IntPtr
		Dim i As Integer

		keyList.Clear()
		dataList.Clear()

		' count is also the loop bound. A value of 0 or below skips the loop, leaving both lists
		' empty, and the value is still passed back to the caller.
		count = GetProfileData0(fileName, section)
		For i = 0 To count - 1
			' Each call yields pointers to the next key and value strings, both converted to
			' managed strings at once. For example, with count = 3 there are three calls and each
			' list ends with three entries in the same order.
			GetProfileData1(pDataKey, pDataValue)
			keyList.Add(Marshal.PtrToStringUni(pDataKey))
			dataList.Add(Marshal.PtrToStringUni(pDataValue))
		Next

		Return 0
    End Function

    Public Shared Function GetProfileData(ByVal section As String, ByRef keyList As System.Collections.ArrayList, ByRef dataList As System.Collections.ArrayList, ByRef count As Integer) As Integer
		Return GetProfileData("", section, keyList, dataList, count)
    End Function

    ''' <summary>
    ''' Collects the title and ident of every processing item whose kind equals itemKind, usually
    ''' one of the ITEM_* constants. For example, ITEM_MEASURE (0) keeps only items whose
    ''' GetItemInfo(itemNo, ItemKind) returns 0. Both lists are cleared first and must not be
    ''' Nothing. There is no Return statement, so the Integer result is always 0.
    ''' </summary>
    Public Shared Function GetItemList(ByVal itemKind As Integer, ByRef itemTitle As System.Collections.ArrayList, ByRef itemIdent As System.Collections.ArrayList) As Integer
		Dim itemNo As Integer
		Dim itemName As System.Text.StringBuilder

		itemTitle.Clear()
		itemIdent.Clear()

		' VB evaluates the For bound once, so GetItemCount is called a single time per listing.
		For itemNo = 0 To GetItemCount() - 1
			itemName = New System.Text.StringBuilder(256)

			If (GetItemInfo(itemNo, FZ_FormBase.ItemInfoKind.ItemKind) = itemKind) Then
				GetItemTitle(itemNo, itemName)
				itemTitle.Add(itemName.ToString)
				' The same builder is reused for the ident, which is safe because the title was
				' already copied out by ToString on the previous line.
				GetItemIdent(itemNo, itemName)
				itemIdent.Add(itemName.ToString)
			End If
		Next
    End Function

    ''' <summary>
    ''' These eight SetUnitData and GetUnitData overloads choose a native entry by argument types.
    ''' An Integer second argument addresses data by number, and a String addresses it by ident. A
    ''' Double value maps to the N entries and a String value to the S entries.
    ''' </summary>
    Public Shared Function SetUnitData(ByVal unitNo As Integer, ByVal dataNo As Integer, ByVal data As Double) As Integer
		Return SetUnitDataN(unitNo, dataNo, data)
    End Function
    Public Shared Function SetUnitData(ByVal unitNo As Integer, ByVal dataIdent As String, ByVal data As Double) As Integer
		Return SetUnitDataN2(unitNo, dataIdent, data)
    End Function
    Public Shared Function SetUnitData(ByVal unitNo As Integer, ByVal dataNo As Integer, ByVal data As String) As Integer
		Return SetUnitDataS(unitNo, dataNo, data)
    End Function
    Public Shared Function SetUnitData(ByVal unitNo As Integer, ByVal dataIdent As String, ByVal data As String) As Integer
		Return SetUnitDataS2(unitNo, dataIdent, data)
    End Function
    Public Shared Function GetUnitData(ByVal unitNo As Integer, ByVal dataNo As Integer, ByRef data As Double) As Integer
		Return GetUnitDataN(unitNo, dataNo, data)
    End Function
    Public Shared Function GetUnitData(ByVal unitNo As Integer, ByVal dataIdent As String, ByRef data As Double) As Integer
		Return GetUnitDataN2(unitNo, dataIdent, data)
    End Function
    ''' <summary>
    ''' String reads go through a 256-character buffer, and data receives its contents even when the
    ''' returned status reports a failure.
    ''' </summary>
    Public Shared Function GetUnitData(ByVal unitNo As Integer, ByVal dataNo As Integer, ByRef data As String) As Integer
		Dim dataValue As New System.Text.StringBuilder(256)

		Dim result As Integer = GetUnitDataS(unitNo, dataNo, dataValue)
		data = dataValue.ToString

		Return result
    End Function
    Public Shared Function GetUnitData(ByVal unitNo As Integer, ByVal dataIdent As String, ByRef data As String) As Integer
		Dim dataValue As New System.Text.StringBuilder(256)

		Dim result As Integer = GetUnitDataS2(unitNo, dataIdent, dataValue)
		data = dataValue.ToString

		Return result
    End Function

    ''' <summary>
    ''' SetUnitFigure0 supplies a native buffer and an offset, figure's Int32 values are copied into
    ''' that buffer, and SetUnitFigure1 receives the same pointer and offset. figure.Length sets how
    ''' many elements are written, at 4 bytes each. For example, a 10-element array writes 40 bytes.
    ''' </summary>
    Public Shared Function SetUnitFigure(ByVal unitNo As Integer, ByVal figureNo As Integer, ByRef figure() As Integer) As Integer
		Dim ptrCommData As IntPtr
		Dim commDataOffset As Integer
		Dim figureSize As Integer

		ptrCommData = SetUnitFigure0(commDataOffset)
		' If no buffer is returned, nothing is copied, but SetUnitFigure1 still runs with
		' IntPtr.Zero and its status is what the caller gets.
		If (ptrCommData <> IntPtr.Zero) Then
			figureSize = figure.Length
			Marshal.Copy(figure, 0, ptrCommData, figureSize)
		End If

		Return SetUnitFigure1(unitNo, figureNo, ptrCommData, commDataOffset)
    End Function

    ''' <summary>
    ''' GetUnitFigure0 returns the figure type, a size in bytes and a pointer. The data is copied
    ''' into figure, which is reallocated to fit, and the pointer then goes to GetUnitFigure1
    ''' whether or not anything was copied. When the pointer is Zero or the size is 0, figure keeps
    ''' whatever the caller passed in.
    ''' </summary>
    Public Shared Function GetUnitFigure(ByVal unitNo As Integer, ByVal figureNo As Integer, ByRef type As Integer, ByRef figure() As Integer) As Integer
		Dim ptrCommData As IntPtr
		Dim figureSize As Integer

		Dim result As Integer = GetUnitFigure0(unitNo, figureNo, type, figureSize, ptrCommData)
		If ((ptrCommData <> IntPtr.Zero) And (figureSize > 0)) Then
			' The size is in bytes and each element is 4 bytes. For example, figureSize 40 gives
			' size 10 and figure(0..9). The / operator yields a Double that is rounded when it is
			' stored in the Integer.
			Dim size As Integer = figureSize / Marshal.SizeOf(GetType(Integer))
			ReDim figure(size - 1)
			Marshal.Copy(ptrCommData, figure, 0, size)
		End If
		GetUnitFigure1(ptrCommData)

		Return result
    End Function

    ''' <summary>
    ''' The one-argument form addresses the current scene. The (Integer, StringBuilder) import it
    ''' calls is a different overload, chosen by argument types.
    ''' </summary>
    Public Shared Function GetUnitTitle(ByVal unitNo As Integer) As String
		Dim title As New System.Text.StringBuilder(256)
		GetUnitTitle(unitNo, title)
		Return title.ToString
    End Function

    ''' <summary>
    ''' Takes a scene number as well and reaches the GetUnitTitle2 entry through the private
    ''' three-argument import. It is told apart from the (unitNo, StringBuilder) import by the type
    ''' of its second argument.
    ''' </summary>
    Public Shared Function GetUnitTitle(ByVal sceneNo As Integer, ByVal unitNo As Integer) As String
		Dim title As New System.Text.StringBuilder(256)
		GetUnitTitle(sceneNo, unitNo, title)
		Return title.ToString
    End Function

    ''' <summary>
    ''' Works like GetUnitTitle, with one-argument and two-argument forms that reach
    ''' GetUnitItemIdent and GetUnitItemIdent2.
    ''' </summary>
    Public Shared Function GetUnitItemIdent(ByVal unitNo As Integer) As String
		Dim ident As New System.Text.StringBuilder(256)
		GetUnitItemIdent(unitNo, ident)
		Return ident.ToString
    End Function
    Public Shared Function GetUnitItemIdent(ByVal sceneNo As Integer, ByVal unitNo As Integer) As String
		Dim ident As New System.Text.StringBuilder(256)
		GetUnitItemIdent(sceneNo, unitNo, ident)
		Return ident.ToString
    End Function

    Public Shared Function GetImageLogFile() As String
		Dim fileName As New System.Text.StringBuilder(256)
		' The maxLength passed here matches the builder's 256-character capacity, so both values
		' must change together.
		GetImageLogFile(fileName, 256)
		Return fileName.ToString
    End Function

    ''' <summary>
    ''' mode is accepted but not passed on, because OpenTextDataSub takes only the ident.
    ''' </summary>
    Public Shared Function OpenTextData(ByVal ident As String, ByVal mode As Integer) As IntPtr
		Return OpenTextDataSub(ident)
    End Function

    Public Shared Function GetText(ByVal textHandle As IntPtr, ByVal textIdent As String) As String
		' A Zero pointer from GetTextSub becomes Nothing instead of a string.
		Return Marshal.PtrToStringUni(GetTextSub(textHandle, textIdent))
    End Function

    ''' <summary>
    ''' ReceiveData0 reports a pointer and a byte count. Bytes are copied only when the status is 0
    ''' and the count is positive, and ReceiveData1 gets the pointer back in every case. inputData
    ''' is left as the caller passed it when nothing is copied.
    ''' </summary>
    Public Shared Function ReceiveData(ByVal ioIdent As String, ByRef inputData() As Byte, ByRef inputSize As Integer, <MarshalAs(UnmanagedType.AsAny)> ByVal parameter As Object, ByVal parameterSize As Integer) As Integer
        Dim commData As IntPtr
        Dim result As Integer = ReceiveData0(ioIdent, commData, inputSize, parameter, parameterSize)
        If (result = 0) AndAlso (inputSize > 0) Then
            ReDim inputData(inputSize - 1)
            ' The payload starts 4 bytes after the returned address. For example, inputSize 10
            ' copies the bytes at commData+4 through commData+13 into inputData(0..9). The address
            ' arithmetic is done on the pointer's Int32 value.
            Marshal.Copy(CType(commData.ToInt32 + 4, IntPtr), inputData, 0, inputSize)
        End If
        ReceiveData1(commData)
        Return result
    End Function

    ''' <summary>
    ''' Returns the histogram of one channel over a rectangle. It makes the same 0/copy/1 sequence
    ''' of native calls as the other block reads, and histgram is replaced only when data came back.
    ''' </summary>
    Public Shared Function GetHistgram(ByVal unitNo As Integer, ByVal imageNo As Integer, ByVal imageChannel As Integer, ByVal rectangle As Rectangle, ByRef histgram() As Integer) As Integer
		Dim startX As Integer
		Dim startY As Integer
		Dim endX As Integer
		Dim endY As Integer
		Dim histgramSize As Integer
		Dim ptrHistgram As IntPtr
		Dim result As Integer

		startX = rectangle.Left
		startY = rectangle.Top
		' Rectangle.Right and Bottom are exclusive, while the native call takes inclusive end
		' coordinates. For example, Rectangle(10, 20, 100, 50) gives start (10, 20) and end (109,
		' 69).
		endX = rectangle.Right - 1
		endY = rectangle.Bottom - 1

		result = GetHistgram0(unitNo, imageNo, imageChannel, _
								startX, startY, endX, endY, histgramSize, ptrHistgram)
		If (ptrHistgram <> IntPtr.Zero) And (histgramSize > 0) Then
			ReDim histgram(histgramSize - 1)
			' The native block holds histgramSize Int32 entries per channel, and this offset skips
			' to the requested channel. For example, histgramSize 256 with imageChannel 2 starts 2
			' × 256 × 4 = 2048 bytes in.
			Dim offset As Integer = imageChannel * histgramSize * Marshal.SizeOf(GetType(Integer))
			Marshal.Copy(CType(ptrHistgram.ToInt32 + offset, IntPtr), histgram, 0, histgramSize)
		End If

		GetHistgram1(ptrHistgram)
		Return result
    End Function

    ''' <summary>
    ''' Uses the same rectangle-to-inclusive conversion and 0/copy/1 sequence as GetHistgram. No
    ''' channel offset is applied here, and each profile entry is a single byte.
    ''' </summary>
    Public Shared Function GetDensityProfile(ByVal unitNo As Integer, ByVal imageNo As Integer, ByVal imageChannel As Integer, ByVal rectangle As Rectangle, ByRef profile() As Integer) As Integer
		Dim startX As Integer
		Dim startY As Integer
		Dim endX As Integer
		Dim endY As Integer
		Dim profileSize As Integer
		Dim ptrProfile As IntPtr
		Dim result As Integer

		startX = rectangle.Left
		startY = rectangle.Top
		endX = rectangle.Right - 1
		endY = rectangle.Bottom - 1

		result = GetDensityProfile0(unitNo, imageNo, imageChannel, _
									startX, startY, endX, endY, profileSize, ptrProfile)
		If (ptrProfile <> IntPtr.Zero) And (profileSize > 0) Then
			ReDim profile(profileSize - 1)

			Dim no As Integer
			For no = 0 To profileSize - 1
				' Each byte read is widened to an Integer in the range 0 to 255. For example,
				' profileSize 5 reads the bytes at ptrProfile+0 through ptrProfile+4.
				profile(no) = Marshal.ReadByte(CType(ptrProfile.ToInt32 + no, IntPtr))
			Next no
		End If
		GetDensityProfile1(ptrProfile)

		Return result
    End Function

    ''' <summary>
    ''' The default of -1 for multiLineNo matches the default in GetCameraInfo.
    ''' </summary>
    Public Shared Function GetCameraType(ByVal cameraNo As Integer, Optional ByVal multiLineNo As Integer = -1) As String
		Dim cameraType As New System.Text.StringBuilder(256)
		GetCameraType(cameraNo, multiLineNo, cameraType)
		Return cameraType.ToString
    End Function

    ''' <summary>
    ''' GetCameraList0 fills cameraCount and a pointer. The three output arrays are resized to
    ''' cameraCount and filled from three string tables in the native block. GetCameraList1 gets the
    ''' pointer back in every case, and the arrays stay as passed when the pointer is Zero or the
    ''' count is not positive.
    ''' </summary>
    Public Shared Function GetCameraList(ByRef cameraCount As Integer, ByRef cameraID() As String, ByRef vendor() As String, ByRef model() As String) As Integer
		Dim commData As IntPtr
		Dim cameraIdent As IntPtr
		Dim vendorName As IntPtr
		Dim modelName As IntPtr
		Dim no As Integer
		Dim result As Integer

		result = GetCameraList0(cameraCount, commData)
		If (commData <> IntPtr.Zero) And (cameraCount > 0) Then
			' The first table begins 4 bytes after the block start. The vendor table begins 32 × 3
			' × 32 = 3072 bytes after that, and the model table another 3072 bytes later. The
			' Integer sums are converted back to IntPtr.
			cameraIdent = commData.ToInt32 + 4
			vendorName = (cameraIdent.ToInt32 + 32 * 3 * 32)
			modelName = (vendorName.ToInt32 + 32 * 3 * 32)
			ReDim cameraID(cameraCount - 1)
			ReDim vendor(cameraCount - 1)
			ReDim model(cameraCount - 1)

			For no = 0 To cameraCount - 1
				cameraID(no) = Marshal.PtrToStringUni(cameraIdent)
				vendor(no) = Marshal.PtrToStringUni(vendorName)
				model(no) = Marshal.PtrToStringUni(modelName)
				' Each camera's entries are 32 × 2 × 8 = 512 bytes apart within a table. For
				' example, camera 1's vendor string is read at commData + 4 + 3072 + 512 =
				' commData + 3588.
				cameraIdent = cameraIdent.ToInt32 + (32 * 2 * 8)
				vendorName = vendorName.ToInt32 + (32 * 2 * 8)
				modelName = modelName.ToInt32 + (32 * 2 * 8)
			Next no
		End If
		GetCameraList1(commData)

		Return result
    End Function


    ''' <summary>
    ''' Passed to GetFzPath as a 32-bit Integer, so the explicit member values are what the native
    ''' side receives.
    ''' </summary>
    Public Enum FzPathKind As Integer
        Root = 0
        common = 1
        ImageFiles = 2
        PrmDir = 3
    End Enum

    ''' <summary>
    ''' Selectors for GetItemInfo. GetItemList compares the value returned for ItemKind against the
    ''' ITEM_* constants.
    ''' </summary>
    Public Enum ItemInfoKind As Integer
        ItemKind = 0
        SetupDataSize = 1
        MeasureDataSize = 2
        ControlDataSize = 3
        FigureDataCount = 4
        ModelDataCount = 5
        ImageDataCount = 6
        InnerUnitCount = 7
    End Enum

    ''' <summary>
    ''' Selectors for GetUnitInfo, numbered the same as ItemInfoKind for 0 to 7, with CameraSetting
    ''' added as 8.
    ''' </summary>
    Public Enum UnitInfoKind As Integer
        ItemKind = 0
        SetupDataSize = 1
        MeasureDataSize = 2
        ControlDataSize = 3
        FigureDataCount = 4
        ModelDataCount = 5
        ImageDataCount = 6
        InnerUnitCount = 7
        CameraSetting = 8
    End Enum

    ''' <summary>
    ''' Selectors for GetImageLogInfo. The log count it reports can be reset with
    ''' ClearImageLogCount.
    ''' </summary>
    Public Enum ImageLogInfoKind As Integer
        ImageLogMaxCount = 0
        ImageLogCount = 1
    End Enum

    ''' <summary>
    ''' Signal number constants. The values are not contiguous (&amp;H0 to &amp;H5, &amp;H8,
    ''' &amp;HA, &amp;HD), so only the listed names are defined.
    ''' </summary>
    Public Const S_GATE0 As Integer = &H0
    Public Const S_BUSY As Integer = &H1
    Public Const S_OR0 As Integer = &H2
    Public Const S_ERROR As Integer = &H3
    Public Const S_RUN As Integer = &H4
    Public Const S_READY0 As Integer = &H5
    Public Const S_GATE1 As Integer = &H8
    Public Const S_OR1 As Integer = &HA
    Public Const S_READY1 As Integer = &HD

    ''' <summary>
    ''' The on and off values as plain Integers.
    ''' </summary>
    Public Const SIGNAL_ON As Integer = 1
    Public Const SIGNAL_OFF As Integer = 0

    ''' <summary>
    ''' Selectors for the CameraInfoKind overload of GetCameraInfo. The numbering leaves gaps (3 to
    ''' 9 and 15 to 99), so the listed members are the only defined values.
    ''' </summary>
    Public Enum CameraInfoKind As Integer
        CameraType = 0
        HardwareVersion = 1
        FirmwareVersion = 2
        ColorMode = 10
        ResolutionX = 11
        ResolutionY = 12
        ' 0 when the camera offers the frame/field choice (053 CameraSettingControlDigital shows that group).
        iCamFrameField = 13
        ' Active lines of the normal sync (053 CameraSettingControlAnalog bounds the partial-scan lines by it).
        NORMAL_SYNC_ACTIVE_LINES = 14
		LightType = 100
		LenzType = 101
        ' Non-zero when the white balance of the camera can be changed (024 shows its white balance tab).
        CI_CONTROL_WB_MODIFY = 102
    End Enum

    ''' <summary>
    ''' Selectors for GetSystemInfo, which maps to the GetSystemInfo2 entry point. Members 0 to 6
    ''' and 10 to 11 are defined.
    ''' </summary>
    Public Enum SystemInfoKind As Integer
        SystemType = 0
        CpuType = 1
        SystemMemorySize = 2
        PioType = 3
        ControllerModel = 4
        CameraType = 5
        IlluminationType = 6
        bspVersion = 10
        fpgaVersion = 11
    End Enum

    ''' <summary>
    ''' Selectors for GetMemoryInfo, arranged as a total and an available value for each memory
    ''' area, with even and odd numbers alternating.
    ''' </summary>
    Public Enum MemoryInfoKind As Integer
		StandardTotal = 0
		StandardAvailable = 1
		ExtendedTotal = 2
		ExtendedAvailable = 3
		VirrualTotal = 4
		VirrualAvailable = 5
		ProcUnitTotal = 6
		ProcUnitAvailable = 7
    End Enum

    ''' <summary>
    ''' Item kind values compared against GetItemInfo(itemNo, ItemInfoKind.ItemKind) in GetItemList.
    ''' </summary>
    Public Const ITEM_MEASURE As Integer = 0
    Public Const ITEM_IMAGEINPUT As Integer = 1
    Public Const ITEM_IMAGEPROCESS As Integer = 2
    Public Const ITEM_SUPPORT As Integer = 3
    Public Const ITEM_BRANCH As Integer = 4
    Public Const ITEM_OUTPUT As Integer = 5
    Public Const ITEM_DISPLAY As Integer = 6

    ''' <summary>
    ''' Registers this form's window with the native side under the number returned by GetCoreRANo.
    ''' Reading Me.Handle creates the window handle if it does not exist yet. There is no Return
    ''' statement, so the Integer result is always 0.
    ''' </summary>
    Public Function SetTopWindow() As Integer
        SetCoreRATopWindow(GetCoreRANo, Me.Handle)
    End Function

#End Region

End Class
