''' <summary>
''' Shows images through native calls in FZ-VBSupport.dll, passing this window's handle with the
''' stored unit, sub number, magnification and origin. Setting unitNo, subNo or magnification,
''' calling Redraw, painting and resizing each reset _magnificationInUse from the requested
''' magnification and call SetupDisp with the current values. While throughDisp is True, Timer1
''' drives SetupDispThrough, and switching it off detaches with a zero handle and calls ImageUpdate.
''' In design mode the native calls are skipped.
''' </summary>
Public Class ImageWindowS

    Private Declare Unicode Function SetupDisp Lib "FZ-VBSupport.dll" _
        (ByVal handle As IntPtr, ByVal unitNo As Integer, ByVal subNo As Integer, _
         ByRef magnification As Double, ByVal originX As Integer, ByVal originY As Integer) As Integer

    Private Declare Unicode Function SetupDispThrough Lib "FZ-VBSupport.dll" _
        (ByVal handle As IntPtr, ByVal unitNo As Integer) As Integer

    Private Declare Unicode Function ImageUpdate Lib "FZ-VBSupport.dll" () As Integer

    Dim _unitNo As Integer
    Dim _subNo As Integer
    Dim _magnification As Double
    ''' <summary>
    ''' Passed ByRef to SetupDisp, so it holds whatever value the native call leaves there rather
    ''' than necessarily the requested magnification.
    ''' </summary>
    Dim _magnificationInUse As Double
    Dim _origin As Point
    Dim _throughDisp As Boolean

    '2004/12/07 リドロー抑制　ON/OFF
    Public redrawDisabled As Boolean

    Public Property unitNo() As Integer
        Get
            Return _unitNo
        End Get
        Set(ByVal Value As Integer)
            _unitNo = Value
            If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then Exit Property
            _magnificationInUse = _magnification
            SetupDisp(Me.Handle, _unitNo, _subNo, _magnificationInUse, _origin.X, _origin.Y)
        End Set
    End Property

    Public Property subNo() As Integer
        Get
            Return _subNo
        End Get
        Set(ByVal Value As Integer)
            _subNo = Value
            If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then Exit Property
            _magnificationInUse = _magnification
            SetupDisp(Me.Handle, _unitNo, _subNo, _magnificationInUse, _origin.X, _origin.Y)
        End Set
    End Property

    Public Property magnification() As Double
        Get
            Return _magnification
        End Get
        Set(ByVal Value As Double)
            _magnification = Value
            If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then Exit Property
            _magnificationInUse = _magnification
            SetupDisp(Me.Handle, _unitNo, _subNo, _magnificationInUse, _origin.X, _origin.Y)
        End Set
    End Property

    Public Property origin() As Point
        Get
            Return _origin
        End Get
        Set(ByVal Value As Point)
            ' Only stores the value, so a new origin reaches SetupDisp only on the next property
            ' change, Redraw, paint or resize.
            _origin = Value
        End Set
    End Property

    Public Property throughDisp() As Boolean
        Get
            Return _throughDisp
        End Get
        Set(ByVal Value As Boolean)
            ' At design time the native calls are skipped by jumping to P, but the flag and the
            ' timer state are still updated.
            If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then GoTo P
            ' Only a True-to-False change detaches and refreshes, so setting False twice or
            ' setting True makes no native call here.
            If _throughDisp = True And Value = False Then
                SetupDispThrough(IntPtr.Zero, _unitNo)
                ImageUpdate()
            End If
P:
            _throughDisp = Value
            ' Keeps the timer running exactly while through display is on.
            Timer1.Enabled = _throughDisp
        End Set
    End Property

    Public Sub Redraw()
        If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then Exit Sub
        _magnificationInUse = _magnification
        SetupDisp(Me.Handle, _unitNo, _subNo, _magnificationInUse, _origin.X, _origin.Y)
    End Sub

    Public Function GetMagnification() As Double
        ' Falls back to 1 when the value is zero or negative. For example, before any SetupDisp
        ' call the field is still 0, so this returns 1.
        If _magnificationInUse > 0 Then
            GetMagnification = _magnificationInUse
        Else
            GetMagnification = 1
        End If
    End Function

    '2004/11/02 Redraw
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        If redrawDisabled Then Exit Sub
        If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then Exit Sub
        _magnificationInUse = _magnification
        SetupDisp(Me.Handle, _unitNo, _subNo, _magnificationInUse, _origin.X, _origin.Y)
    End Sub

    '2004/11/02 Redraw
    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub

    '2004/10/21 自動リサイズ対応
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' The base handler runs first so the Resize event still fires when redraw is disabled or
        ' in design mode.
        MyBase.OnResize(e)
        If redrawDisabled Then Exit Sub
        If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then Exit Sub
        _magnificationInUse = _magnification
        SetupDisp(Me.Handle, _unitNo, _subNo, _magnificationInUse, _origin.X, _origin.Y)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not Me.Site Is Nothing AndAlso Me.Site.DesignMode = True Then Exit Sub
        ' Runs on every tick while throughDisp is True, passing the live handle, unlike the zero
        ' handle used when switching off.
        SetupDispThrough(Me.Handle, _unitNo)
    End Sub

End Class
