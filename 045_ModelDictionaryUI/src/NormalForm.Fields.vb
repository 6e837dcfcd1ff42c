' Holds the state shared by the other parts of NormalForm: table sizes, selected positions,
' startup and registration flags, colour mode, fonts and auto-numbering values. The constructor
' builds the designer controls, and Dispose releases the designer components and both fonts.
Imports FZ_CustomControl
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '■■■定数・変数の宣言 //
    'モデル、項目のインデックスデータ数
    Private NumIndex As Integer = 36   '入力項目数
    Private NumModel As Integer = 5    'モデルテーブル数

    '選択したテーブルデータの位置
    Private indexNo As Integer = 0
    Private modelNo As Integer = 0

    '初期起動フラグ（起動時1回、validate動作を無視するため）
    Private bInit As Boolean = False

    '新規登録フラグ（新規登録時1、再登録時0）
    Private bRegist As Boolean = False
    ''' <summary>
    ''' The array size comes from the two fields above, which are initialized first because they are
    ''' declared earlier: 36 * 5 = 180 flags, indexed 0 to 179. Later changes to NumIndex or
    ''' NumModel do not resize it.
    ''' </summary>
    Private bRegistCheck(0 To (NumIndex * NumModel) - 1) As Boolean  'チェックボックスの入力チェック
    Private bColorVGA As Boolean = False     '前回の色設定(FALSE=dark, TRUE=VGA)
    ''' <summary>
    ''' The form creates both fonts itself, so it disposes them in Dispose.
    ''' </summary>
    Private fontRegular As Font = New Font("ＭＳ ゴシック", 10, FontStyle.Regular)   '標準フォント
    Private fontBold As Font = New Font("ＭＳ ゴシック", 10, FontStyle.Bold)        '見出し用フォント

    '文字入力フィールドの長さ
    Private StringLength As Integer = 12

    '数値入力範囲
    Private paramIndex As Integer = 0       '本適用の最終index値（0始まり）

    '自動採番
    Private autoNo As Integer = 0
    Private editMode As Integer = 0
    Private autoModelChanged As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 使用中のリソースをすべてクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージド リソースが破棄される場合 true、破棄されない場合は false です。</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
        ' The fonts are released only on an explicit dispose, not during finalization.
        If disposing Then
            fontRegular.Dispose()
            fontBold.Dispose()
        End If
    End Sub

End Class
