' Holds the form's index and model counters, state flags, a per-slot flag array and two shared
' fonts, and releases those fonts when the form is disposed.
Option Strict Off
Option Explicit On

Imports ProcItemForm
Imports FZ_CustomControl

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    'Windows フォーム デザイナで必要です。

    Private NumIndex As Integer = 36
    Private NumModel As Integer = 5

    Private indexNo As Integer = 0
    Private modelNo As Integer = 0

    Private bInit As Boolean = False
    Private bRegist As Boolean = False

    ''' <summary>
    ''' Instance fields initialize in declaration order, so this uses NumIndex 36 and NumModel 5,
    ''' giving 180 flags indexed 0 to 179.
    ''' </summary>
    Dim bRegistCheck(NumIndex * NumModel - 1) As Boolean

    Private bColorVGA As Boolean = False

    Private fontRegular As New System.Drawing.Font("ＭＳ ゴシック", 10, FontStyle.Regular)
    Private fontBold As New System.Drawing.Font("ＭＳ ゴシック", 10, FontStyle.Bold)

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
        ' The fonts are freed only on explicit disposal, not during finalization.
        If disposing Then
            fontRegular.Dispose()
            fontBold.Dispose()
        End If
    End Sub

End Class
