Imports System.Text

Public Module Initialize

#Region "Setup Module Declaration"

    ''' <summary>
    ''' These share names with the module functions below; calls passing an Int32 bind to the native
    ''' entries, calls with no arguments to the module functions.
    ''' </summary>
    Private Declare Unicode Function BeginSetupUnit Lib "FZ-VBSupport.dll" (ByVal unitNo As Int32) As Int32
    Private Declare Unicode Function EndSetupUnit Lib "FZ-VBSupport.dll" (ByVal exitMode As Int32) As Int32
    Private Declare Unicode Function SetSetupUnitStatus Lib "FZ-SharedData.dll" (ByVal setupUnitStatus As Int32) As Int32
    Private Declare Unicode Function GetCommandArg Lib "FZ-VBSupport.dll" (ByVal argNo As Int32, ByVal argv As System.Text.StringBuilder) As Int32
    Private Declare Unicode Function GetUnitTitle Lib "FZ-VBSupport.dll" (ByVal unitNo As Int32, ByVal unitTitle As System.Text.StringBuilder) As Int32
    Private Declare Unicode Function GetUnitItemIdent Lib "FZ-VBSupport.dll" (ByVal unitNo As Int32, ByVal itemIdent As System.Text.StringBuilder) As Int32
    Private Declare Unicode Function OpenTextData Lib "FZ-VBSupport.dll" (ByVal ident As String) As IntPtr

#End Region

#Region "User Declaration"

    Public Const operateNormal As Int32 = 0
    Public Const operateNonstop As Int32 = 1

    Public unitNo As Int32 = 0
    Public unitTitle As String = ""
    Public itemIdent As String = ""
    Public textHandle As IntPtr = IntPtr.Zero

    Public operateMode As Int32 = 0
    Public exitMode As Int32 = 0

#End Region

#Region "User Setup Function"

    Function BeginSetupUnit() As Int32

        Dim buffer As New StringBuilder(256)

        'Get the unit number from command line arguments
        GetCommandArg(0, buffer)
        ' CInt throws if argument 0 is not an integer string.
        unitNo = CInt(buffer.ToString)

        'Get the unit title
        GetUnitTitle(unitNo, buffer)
        ' The buffer is reused for each read; unit 3 titled Search gives "3.Search".
        unitTitle = unitNo.ToString + "." + buffer.ToString

        'Get the unit item ident
        GetUnitItemIdent(unitNo, buffer)
        itemIdent = buffer.ToString

        'Open text data
        textHandle = OpenTextData(itemIdent)

        'Get start mode from command line arguments (normal / nonstop)
        If (GetCommandArg(1, buffer) = 0) AndAlso (buffer.ToString = "Nonstop") Then
            operateMode = operateNonstop
        Else
            operateMode = operateNormal
        End If

        'Begin the setup unit
        If (operateMode <> operateNonstop) Then
            ' Nonstop runs never begin or end the unit; a failed begin returns -1, which matches
            ' neither mode.
            If (BeginSetupUnit(unitNo) <> 0) Then operateMode = -1
        End If

        'Return operate mode
        Return operateMode

    End Function

    Function EndSetupUnit() As Int32

        'End the setup unit
        If (operateMode <> operateNonstop) Then
            EndSetupUnit = EndSetupUnit(exitMode)
        Else
            EndSetupUnit = 0
        End If

        'Set setup unit status which is returned to the caller
        SetSetupUnitStatus(EndSetupUnit)

        'Return end status
        Return EndSetupUnit

    End Function

#End Region

End Module
