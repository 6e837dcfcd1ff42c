' A form for one setup unit: its constructor copies the unit number, title, item ident and text
' handle that Initialize.BeginSetupUnit stored, so that routine must run before the form is built.
' The wrappers below call the same-named base-class data, figure, image and text methods, passing
' this form's unitNo or textHandle so callers can omit them. Setting DialogResult records the exit
' mode in Initialize.exitMode, which Initialize.EndSetupUnit later hands to the native end call.
Partial Public Class ProcItemForm

    ''' <summary>
    ''' New replaces this with Initialize.unitNo, which every wrapper below passes to the base
    ''' class.
    ''' </summary>
    Public unitNo As Int32 = 1
    Public itemIdent As String = ""

#Region "Constructor-Destructor"

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Get the unit number & title from Initialize module
        unitNo = Initialize.unitNo
        ' The title has the form number, dot, unit title; unit 3 titled "Filter" shows "3.Filter".
        Me.Text = Initialize.unitTitle
        itemIdent = Initialize.itemIdent
        textHandle = Initialize.textHandle

        'Add any initialization after the InitializeComponent() call.
        Select Case Initialize.operateMode
            ' Only a normal run on Windows CE maximizes the window; a Nonstop run changes nothing
            ' here.
            Case Initialize.operateNormal   'Normal run
                ' Wince だと FullScreen するらしい (SPL でサンプル参照)
                If Environment.OSVersion.Platform = PlatformID.WinCE Then
                    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
                End If
            Case Initialize.operateNonstop   'Nonstop run
        End Select

        GC.Collect()
    End Sub

#End Region

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        MyBase.OnLoad(e)

        'Set top window & parent window
        If Me.Site Is Nothing OrElse Me.Site.DesignMode = False Then
            SetTopWindow()
        End If

    End Sub

#Region " User Override & Property & Method "

    Public Shadows Property DialogResult() As DialogResult
        Get
            Return MyBase.DialogResult
        End Get
        Set(ByVal value As DialogResult)
            MyBase.DialogResult = value
            ' OK gives exitMode 1 and any other result gives 0; this value reaches the native
            ' EndSetupUnit unless the run is Nonstop.
            If (value = Windows.Forms.DialogResult.OK) Then
                Initialize.exitMode = 1
            Else
                Initialize.exitMode = 0
            End If
        End Set
    End Property

    ''' <summary>
    ''' As the default property, form("ident") reads or writes numeric unit data; the base call's
    ''' status is discarded, and the local starts at 0.
    ''' </summary>
    Default Public Property UnitDataN(ByVal dataIdent As String) As Double
        Get
            Dim data As Double
            MyBase.GetUnitData(Me.unitNo, dataIdent, data)
            Return data
        End Get
        Set(ByVal Value As Double)
            MyBase.SetUnitData(Me.unitNo, dataIdent, Value)
        End Set
    End Property
    ''' <summary>
    ''' String version of the default property; the local starts empty, and the base status is
    ''' likewise discarded.
    ''' </summary>
    Public Property UnitDataS(ByVal dataIdent As String) As String
        Get
            Dim data As String = ""
            MyBase.GetUnitData(Me.unitNo, dataIdent, data)
            Return data
        End Get
        Set(ByVal Value As String)
            MyBase.SetUnitData(Me.unitNo, dataIdent, Value)
        End Set
    End Property

    ''' <summary>
    ''' Each overload passes this form's unitNo and returns the base call's status unchanged.
    ''' </summary>
    Public Shadows Function SetUnitData(ByVal dataNo As Int32, ByVal data As Double) As Int32
        Return MyBase.SetUnitData(unitNo, dataNo, data)
    End Function
    Public Shadows Function SetUnitData(ByVal dataIdent As String, ByVal data As Double) As Int32
        Return MyBase.SetUnitData(unitNo, dataIdent, data)
    End Function
    Public Shadows Function SetUnitData(ByVal dataNo As Int32, ByVal data As String) As Int32
        Return MyBase.SetUnitData(unitNo, dataNo, data)
    End Function
    Public Shadows Function SetUnitData(ByVal dataIdent As String, ByVal data As String) As Int32
        Return MyBase.SetUnitData(unitNo, dataIdent, data)
    End Function
    Public Shadows Function GetUnitData(ByVal dataNo As Int32, ByRef data As Double) As Int32
        Return MyBase.GetUnitData(unitNo, dataNo, data)
    End Function
    Public Shadows Function GetUnitData(ByVal dataIdent As String, ByRef data As Double) As Int32
        Return MyBase.GetUnitData(unitNo, dataIdent, data)
    End Function
    Public Shadows Function GetUnitData(ByVal dataNo As Int32, ByRef data As String) As Int32
        Return MyBase.GetUnitData(unitNo, dataNo, data)
    End Function
    Public Shadows Function GetUnitData(ByVal dataIdent As String, ByRef data As String) As Int32
        Return MyBase.GetUnitData(unitNo, dataIdent, data)
    End Function

    Public Shadows Function SetUnitFigure(ByVal figureNo As Int32, ByRef figure() As Int32) As Int32
        Return MyBase.SetUnitFigure(unitNo, figureNo, figure)
    End Function
    Public Shadows Function GetUnitFigure(ByVal figureNo As Int32, ByRef type As Int32, ByRef figure() As Int32) As Int32
        Return MyBase.GetUnitFigure(unitNo, figureNo, type, figure)
    End Function

    Public Shadows Function GetImageFormat(ByVal measureImageNo As Int32) As Int32
        Return MyBase.GetImageFormat(unitNo, measureImageNo)
    End Function
    Public Shadows Function GetImageSize(ByVal measureImageNo As Int32, ByRef sizeX As Int32, ByRef sizeY As Int32) As Int32
        Return MyBase.GetImageSize(unitNo, measureImageNo, sizeX, sizeY)
    End Function

    ''' <summary>
    ''' Looks up text through the handle opened from the item ident in Initialize.BeginSetupUnit.
    ''' </summary>
    Public Shadows Function GetText(ByVal textIdent As String) As String
        Return MyBase.GetText(textHandle, textIdent)
    End Function

#End Region


End Class
