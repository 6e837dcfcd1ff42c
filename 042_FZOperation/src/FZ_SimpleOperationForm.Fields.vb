' Holds this form's state fields and its constructor, which builds the designer controls, runs the
' base form's initialization and then fixes the layout sizes of five image slots.
Imports FZ_PanDAForm
Imports System.Windows.Forms
Imports FZ_FormBase.FormBase.TimerSchedule

Partial Public Class FZ_SimpleOperationForm
    Inherits FZ_Main.FZ_MainForm

    Private WithEvents btnCallExtFncEvents As FZ_CustomControl.ImageButton

#Region "オーバーライド"

    '///////////////////////////////////////////////////////////////////////////
    ' クラス用変数の宣言
    '///////////////////////////////////////////////////////////////////////////
    Private m_DisplayExecuted As Boolean = True                                             ' コンストラクタの完了フラグ
    Private m_RepeatMeasuring As Boolean = False                                            ' 自動繰り返し測定中フラグ
    ''' <summary>
    ''' Each of these arrays has five entries, indices 0 through 4, the same count as the layout
    ''' size arrays set in the constructor.
    ''' </summary>
    Private m_TempPosY(4) As Integer                                                        ' 上部ステータス退避用
    Private m_TempInitSizeY(4) As Integer                                                   ' ステータス大きさ退避用
    Private m_TempSizeY(4) As Integer                                                       ' ステータス大きさ退避用
    Private objNonstopAdjustment As Object = Nothing
    Private blnErrorVisible As Boolean = False                                              ' エラーフラッシュバックフラグ
    Private blnErrorPLCVisible As Boolean = False                                           ' エラーフラッシュバックフラグ(シーケンス)

#End Region

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer controls already exist.
        MyBase.Initialize()

        ' Nothing in a Size array gives Size.Empty for slots 0 and 4; slots 1 to 3 get equal
        ' minimum and maximum, so their sizes are fixed.
        Me.ImageLayoutSizeMin = New Size() {Nothing, New Size(640, 500), New Size(320, 260), New Size(320, 260), Nothing}
        Me.ImageLayoutSizeMax = New Size() {Nothing, New Size(640, 500), New Size(320, 260), New Size(320, 260), Nothing}
    End Sub

End Class
