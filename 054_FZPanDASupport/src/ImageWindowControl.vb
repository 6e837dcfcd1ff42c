Imports FZ_FormBase.FZ_FormBase

''' <summary>
''' メイン画面の画像ウィンドウ1枚分。親パネルの上にタイトルボタンと画像領域を置き、
''' 画像領域のハンドルと表示位置・ユニット・サブ画像・倍率・原点・画像モードをコアの画像ウィンドウ(windowNo)に渡す。
''' 画像モード(IMG_MODE)はコアの update 値として渡す。
''' </summary>
Public Class ImageWindowControl

#Region "定数定義"
    ''' <summary>
    ''' Height in pixels taken from the top of m_Bounds for the title button; Layout gives the image
    ''' panel whatever height is left, and never less than 0.
    ''' </summary>
    Private Const TITLE_HEIGHT As Integer = 20      ' タイトルボタンの高さ
    ''' <summary>
    ''' Upper limit for zooming in: from 4 a left click goes to 8, and from 8 the result is again 8,
    ''' so Zoom returns without changing anything or raising ZoomChanged.
    ''' </summary>
    Private Const MAX_MAGNIFICATION As Double = 8.0 ' ズームの上限
#End Region

#Region "イベント"
    ''' <summary>タイトルボタンが押された</summary>
    Public Event Button_Click(ByVal WindowNo As Integer)
    ''' <summary>画像がクリックされた</summary>
    Public Event Image_Click(ByVal WindowNo As Integer)
    ''' <summary>ズームで倍率・原点が変わった</summary>
    Public Event ZoomChanged(ByVal wnd As ImageWindowControl)
#End Region

#Region "メンバー変数定義"
    ''' <summary>
    ''' Index of the core image window. It is passed to every FZ_PanDAForm call and sent with
    ''' Button_Click and Image_Click, so handlers can tell the windows apart.
    ''' </summary>
    Private m_WindowNo As Integer
    ''' <summary>
    ''' May be Nothing; SetButtonImage then leaves the title button's image as it is.
    ''' </summary>
    Private m_ButtonImages As ImageList
    Private WithEvents btnTitle As FZ_CustomControl.ImageButton
    Private WithEvents pnlImage As Panel

    ''' <summary>
    ''' Whole area of this window on the parent panel, title strip included. GetImageWindow and the
    ''' position overload of SetImageWindow set it, and it goes to the core unchanged.
    ''' </summary>
    Private m_Bounds As Rectangle
    Private m_UnitNo As Integer = 0
    Private m_SubNo As Integer = 0
    Private m_ImageMode As FZ_SharedClass.IMG_MODE = FZ_SharedClass.IMG_MODE.Through
    ''' <summary>
    ''' -1 means the whole image is shown. Zoom counts any value of 0 or less as 1.0 and writes -1
    ''' back whenever zooming out reaches 1.0 or below.
    ''' </summary>
    Private m_Magnification As Double = -1
    Private m_OriginX As Integer = 0
    Private m_OriginY As Integer = 0
    ''' <summary>
    ''' Kept in step with the two controls through the Visible property, and sent to the core as 1
    ''' or 0.
    ''' </summary>
    Private m_Visible As Boolean = False
    Private m_Active As Boolean = False
    Private m_ZoomEnabled As Boolean = False
#End Region

#Region "初期処理"
    ''' <summary>
    ''' Both controls are added to the parent hidden and stay hidden until Visible is set, usually
    ''' by GetImageWindow or the position overload of SetImageWindow.
    ''' </summary>
    Public Sub New(ByVal windowNo As Integer, ByVal parent As Panel, ByVal buttons As ImageList)
        m_WindowNo = windowNo
        m_ButtonImages = buttons

        btnTitle = New FZ_CustomControl.ImageButton
        btnTitle.Visible = False
        pnlImage = New Panel
        pnlImage.BackColor = Color.Black
        pnlImage.Visible = False
        parent.Controls.Add(btnTitle)
        parent.Controls.Add(pnlImage)
        ' m_Active is still False here, so the button gets image 0.
        SetButtonImage()

        ' 画像領域のハンドルをコアに渡す
        FZ_PanDAForm.FZ_PanDAForm.SetImageWindow(m_WindowNo, pnlImage.Handle)
    End Sub

    ''' <summary>
    ''' The core draws into the window handle it was given. If WinForms recreates the panel's
    ''' handle, the old one is destroyed, so the new one must be passed again.
    ''' </summary>
    Private Sub pnlImage_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlImage.HandleCreated
        ' ハンドルが作り直されたときも渡し直す
        FZ_PanDAForm.FZ_PanDAForm.SetImageWindow(m_WindowNo, pnlImage.Handle)
    End Sub
#End Region

#Region "プロパティー"
    ''' <summary>
    ''' This setter and the others below only store the value. The core sees the change only at the
    ''' next SetImageWindow call, and the title text changes only at the next Layout.
    ''' </summary>
    Public Property UnitNo() As Integer
        Get
            Return m_UnitNo
        End Get
        Set(ByVal value As Integer)
            m_UnitNo = value
        End Set
    End Property

    ''' <summary>
    ''' サブ画像No。-1 は位置表示(カメラ画像)。
    ''' </summary>
    Public Property SubNo() As Integer
        Get
            Return m_SubNo
        End Get
        Set(ByVal value As Integer)
            m_SubNo = value
        End Set
    End Property

    Public Property ImageMode() As FZ_SharedClass.IMG_MODE
        Get
            Return m_ImageMode
        End Get
        Set(ByVal value As FZ_SharedClass.IMG_MODE)
            m_ImageMode = value
        End Set
    End Property

    Public Property Magnification() As Double
        Get
            Return m_Magnification
        End Get
        Set(ByVal value As Double)
            m_Magnification = value
        End Set
    End Property

    Public Property OriginX() As Integer
        Get
            Return m_OriginX
        End Get
        Set(ByVal value As Integer)
            m_OriginX = value
        End Set
    End Property

    Public Property OriginY() As Integer
        Get
            Return m_OriginY
        End Get
        Set(ByVal value As Integer)
            m_OriginY = value
        End Set
    End Property

    ''' <summary>
    ''' Changes only the two controls. The core receives the flag on the next SetImageWindow call.
    ''' </summary>
    Public Property Visible() As Boolean
        Get
            Return m_Visible
        End Get
        Set(ByVal value As Boolean)
            m_Visible = value
            btnTitle.Visible = value
            pnlImage.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' 選択中のウィンドウ。タイトルボタンの絵を切り替える。
    ''' </summary>
    Public Property Active() As Boolean
        Get
            Return m_Active
        End Get
        Set(ByVal value As Boolean)
            m_Active = value
            SetButtonImage()
        End Set
    End Property

    ''' <summary>
    ''' True のとき画像クリックでズーム(左：拡大、右：縮小)。
    ''' </summary>
    Public Property ZoomEnabled() As Boolean
        Get
            Return m_ZoomEnabled
        End Get
        Set(ByVal value As Boolean)
            m_ZoomEnabled = value
        End Set
    End Property
#End Region

#Region "メソッド"
    ''' <summary>
    ''' コアの画像ウィンドウの設定を読み込む。
    ''' </summary>
    Public Sub GetImageWindow()
        ' These locals receive the core's settings for m_WindowNo from the call below.
        Dim x, y, w, h, unit, subNo, orgX, orgY, update, visible As Integer
        Dim mag As Double

        ' A nonzero return counts as failure, and every member keeps its previous value.
        If FZ_PanDAForm.FZ_PanDAForm.GetImageWindow(m_WindowNo, x, y, w, h, unit, subNo, mag, orgX, orgY, update, visible) <> 0 Then
            Exit Sub
        End If
        m_Bounds = New Rectangle(x, y, w, h)
        m_UnitNo = unit
        m_SubNo = subNo
        m_Magnification = mag
        m_OriginX = orgX
        m_OriginY = orgY
        ' An update value outside Through..LastNG leaves m_ImageMode as it was, instead of casting
        ' an unknown number into the enum.
        If update >= FZ_SharedClass.IMG_MODE.Through And update <= FZ_SharedClass.IMG_MODE.LastNG Then
            m_ImageMode = CType(update, FZ_SharedClass.IMG_MODE)
        End If
        ' Set through the property, so the title button and the image panel follow the core's
        ' visible flag.
        Me.Visible = (visible <> 0)
        ' Places the controls at the new bounds and sets the title text for the new unit.
        Layout()
    End Sub

    ''' <summary>
    ''' 今の設定をコアに渡す。
    ''' </summary>
    Public Sub SetImageWindow()
        ' Every overload ends up here. Layout runs first so the controls match the bounds and unit
        ' the core is about to receive.
        Layout()
        ' ImageMode goes in the update slot as its integer value, the same slot GetImageWindow
        ' reads back.
        FZ_PanDAForm.FZ_PanDAForm.SetImageWindow(m_WindowNo, m_Bounds.X, m_Bounds.Y, m_Bounds.Width, m_Bounds.Height, _
                                                 m_UnitNo, m_SubNo, m_Magnification, m_OriginX, m_OriginY, _
                                                 CInt(m_ImageMode), If(m_Visible, 1, 0))
    End Sub

    ''' <summary>
    ''' サブ画像を変える(-1 は位置表示)。
    ''' </summary>
    Public Sub SetImageWindow(ByVal subNo As Integer)
        m_SubNo = subNo
        SetImageWindow()
    End Sub

    Public Sub SetImageWindow(ByVal unitNo As Integer, ByVal subNo As Integer)
        m_UnitNo = unitNo
        m_SubNo = subNo
        SetImageWindow()
    End Sub

    ''' <summary>
    ''' 別のウィンドウと同じ画像を映す(ウィンドウ0が選択中のウィンドウを映す)。位置と表示有無はこのウィンドウのまま。
    ''' </summary>
    Public Sub SetImageWindow(ByVal wnd As ImageWindowControl)
        ' Copies unit, sub image, mode, magnification and origin only. For example, window 0
        ' mirroring the active window keeps its own m_Bounds and m_Visible.
        m_UnitNo = wnd.UnitNo
        m_SubNo = wnd.SubNo
        m_ImageMode = wnd.ImageMode
        m_Magnification = wnd.Magnification
        m_OriginX = wnd.OriginX
        m_OriginY = wnd.OriginY
        SetImageWindow()
    End Sub

    ''' <summary>
    ''' 親パネル上の位置・大きさ・倍率・原点を決めて表示する。
    ''' </summary>
    Public Sub SetImageWindow(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal magnification As Double, ByVal originX As Integer, ByVal originY As Integer)
        ' The rectangle includes the title strip. The core receives the full height, while the
        ' image panel is TITLE_HEIGHT shorter.
        m_Bounds = New Rectangle(x, y, width, height)
        m_Magnification = magnification
        m_OriginX = originX
        m_OriginY = originY
        ' Always shows the window, whatever its state before.
        Me.Visible = True
        SetImageWindow()
    End Sub

    ''' <summary>
    ''' 表示を消す。
    ''' </summary>
    Public Sub EraseImageWindow()
        ' Bounds, unit and zoom are kept, so a later SetImageWindow(x, y, …) or Visible = True
        ' brings the window back with the same settings.
        Me.Visible = False
        SetImageWindow()
    End Sub

    ''' <summary>
    ''' unitNo から前へ、カメラ画像を取り込むユニット(画像入力)を探す。無ければ -1。
    ''' </summary>
    Public Function SearchCameraUnitNo(ByVal unitNo As Integer) As Integer
        ' The start is clamped to the last unit. A unitNo past the end searches from the last unit
        ' down. With zero units or a negative unitNo the loop does not run and the result is -1.
        For i As Integer = Math.Min(unitNo, GetUnitCount() - 1) To 0 Step -1
            ' Returns the nearest unit at or before the start whose item kind is image input.
            If GetUnitInfo(i, UnitInfoKind.ItemKind) = ITEM_IMAGEINPUT Then
                Return i
            End If
        Next
        Return -1
    End Function
#End Region

#Region "内部処理"
    ''' <summary>
    ''' タイトルボタンを上に、画像領域をその下に置く。
    ''' </summary>
    Private Sub Layout()
        btnTitle.Bounds = New Rectangle(m_Bounds.X, m_Bounds.Y, m_Bounds.Width, TITLE_HEIGHT)
        ' Example: a bounds height of 15 gives a panel height of Max(15 - 20, 0) = 0.
        pnlImage.Bounds = New Rectangle(m_Bounds.X, m_Bounds.Y + TITLE_HEIGHT, m_Bounds.Width, Math.Max(m_Bounds.Height - TITLE_HEIGHT, 0))
        ' Unit 3 gives a title like "3.<unit title>". A unit of -1 or one past the unit count
        ' leaves the title empty.
        If m_UnitNo >= 0 And m_UnitNo < GetUnitCount() Then
            btnTitle.Text = String.Format("{0}.{1}", m_UnitNo, GetUnitTitle(m_UnitNo))
        Else
            btnTitle.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' ボタン画像 0:通常 1:選択中
    ''' </summary>
    Private Sub SetButtonImage()
        Dim index As Integer = If(m_Active, 1, 0)
        ' If the list is missing or has too few images, nothing changes. For example, a list with
        ' one image keeps the normal image while Active is True.
        If m_ButtonImages IsNot Nothing AndAlso index < m_ButtonImages.Images.Count Then
            btnTitle.ImageEnabledOFF = m_ButtonImages.Images(index)
        End If
    End Sub

    Private Sub btnTitle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTitle.Click
        RaiseEvent Button_Click(m_WindowNo)
    End Sub

    ''' <summary>
    ''' Zoom runs before Image_Click is raised, so Image_Click handlers already see the new
    ''' magnification. Every button other than the left one zooms out.
    ''' </summary>
    Private Sub pnlImage_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlImage.MouseDown
        If m_ZoomEnabled Then
            Zoom(e.Location, e.Button = MouseButtons.Left)
        End If
        RaiseEvent Image_Click(m_WindowNo)
    End Sub

    ''' <summary>
    ''' クリックした点を中心に2倍(拡大)または1/2(縮小)。等倍以下は全体表示(-1)に戻す。
    ''' </summary>
    Private Sub Zoom(ByVal pos As Point, ByVal zoomIn As Boolean)
        ' Whole-image view (-1) counts as 1.0 here, so the first left click gives 2.
        Dim mag As Double = If(m_Magnification > 0, m_Magnification, 1.0)
        ' Examples: 2 → 4 when zooming in, 4 → 8 at the cap, 2 → 1 when zooming out.
        Dim newMag As Double = If(zoomIn, Math.Min(mag * 2, MAX_MAGNIFICATION), mag / 2)
        ' Only reached by zooming in at MAX_MAGNIFICATION. Zooming out always halves, so it never
        ' returns here.
        If newMag = mag Then
            Exit Sub
        End If

        ' Zooming out from 2 gives 1, and from whole view gives 0.5. Both reset to whole view with
        ' origin (0,0), then still push to the core and raise ZoomChanged.
        If newMag <= 1.0 Then
            m_Magnification = -1
            m_OriginX = 0
            m_OriginY = 0
        Else
            ' クリックした画像上の点が表示の中心に来るように原点を決める
            Dim imgX As Double = m_OriginX + pos.X / mag
            Dim imgY As Double = m_OriginY + pos.Y / mag
            m_Magnification = newMag
            ' Centres that point in the panel at the new zoom. Continuing the example with newMag
            ' 4 and a 640x480 panel: X = 200 − 640/4/2 = 120, Y = 150 − 480/4/2 = 90. Only
            ' negative origins are clamped, to 0.
            m_OriginX = Math.Max(CInt(imgX - pnlImage.Width / newMag / 2), 0)
            m_OriginY = Math.Max(CInt(imgY - pnlImage.Height / newMag / 2), 0)
        End If
        ' Sends the new zoom to the core before raising ZoomChanged, so a listener that copies
        ' this window with SetImageWindow(wnd) gets the new values.
        SetImageWindow()
        RaiseEvent ZoomChanged(Me)
    End Sub
#End Region

End Class
