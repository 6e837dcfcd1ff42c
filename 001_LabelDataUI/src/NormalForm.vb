''' <summary>
''' Settings dialog for a label-data item. On load it sets input ranges and localized captions, then
''' shows the area and center-of-gravity values read from UnitDataN. The measure button writes
''' "autoMeasure" and reads those same three values back into the labels. A single set of buttons,
''' the image control and the zoom control is moved onto whichever tab is selected, so it shows on
''' every tab. OK and Cancel only set DialogResult and close the form.
''' </summary>
Public Class NormalForm

#Region " 定数 "

    '*** ヘルプファイル名 ***
    Private Const HELPFILE As String = "msr_labeldata.html"

#End Region

#Region " イベントハンドラ "

    Private Sub NormalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 画面全体で使用されるコントロールの設定
        imgMain.magnification = -1
        imgMain.unitNo = unitNo
        '--- コントロール初期化 ---
        InitControl()

        ' タブスイッチボタン初期化
        tsbNormal.TabControl = tcNormal

        ' データロード
        DataLoad()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE)
    End Sub

    ''' <summary>
    ''' SelectedIndex is -1 when no tab is selected, so nothing is moved in that case.
    ''' </summary>
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged

        Dim i As Integer
        i = tcNormal.SelectedIndex
        If i >= 0 Then
            ' In WinForms, adding a control to a new parent removes it from its old parent, so
            ' these controls move to the newly selected tab rather than being copied.
            tcNormal.TabPages(i).Controls.Add(btnOK)
            tcNormal.TabPages(i).Controls.Add(btnCancel)
            tcNormal.TabPages(i).Controls.Add(btnHelp)
            tcNormal.TabPages(i).Controls.Add(imgMain)
            tcNormal.TabPages(i).Controls.Add(zoomMain)
        End If
    End Sub

#End Region

#Region " 関数 "

    Private Sub InitControl()
        ' ユニットコンボボックスの表示設定
        Me.UnitcmbUnit.SupportNothing = True

        '''' ラベル設定 ''''
        Me.numLabelNumber.MinValue = 0
        ' Label numbers are whole numbers from 0 to 2499, which is 2500 possible values.
        Me.numLabelNumber.MaxValue = 2499
        Me.numLabelNumber.DecimalDigits = 0

        '''' 判定条件 ''''
        With limArea
            ' The R suffix makes this a Double literal. The area limit has no negative range,
            ' unlike the coordinate limits below.
            .MaxValue = 999999999.9999R
            .MinValue = 0
        End With
        With limPointX
            ' The X and Y limits are symmetric: -99999.9999 to 99999.9999, with four decimals to
            ' match the display format.
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With
        With limPointY
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With

        '''' 出力パラメータ ''''
        Me.coordControl.CalibrationModeSupport = True

        Me.coordControl.ScrollModeSupport = True

        '--- 文字の設定 ---
        Me.rdoDo.Text = GetText("Do")
        Me.rdoUndo.Text = GetText("DoNot")

        Me.grpTotalJudge.TitleText = GetText("Reflect")          ' 総合判定反映(タブ２ 出力パラメータ)

        Me.TabPage1.Text = GetText("OutputParam")     ' 出力パラメータ(タブ２)

        Me.btnOK.Text = GetText("OK")                                      ' OK(ボタン)
        Me.btnCancel.Text = GetText("Cancel")                                  ' キャンセル(ボタン)
        Me.btnHelp.Text = GetText("Help")                                  ' ヘルプ(ボタン)
        Me.lblOutputData.Text = GetText("LabelNum")               ' ラベル番号：(ラベル)
        Me.UnitcmbUnit.NothingString = GetText("Nothing")                   ' <なし>(色ラベリングユニットコンボボックス)
        Me.LabelEx4.Text = GetText("LabelUnit")          ' ラベルユニット：(ラベル)
        Me.grpOutPutFormat.TitleText = GetText("LabelSet")     ' ラベル設定(グループ)
        Me.LabelEx1.Text = GetText("Area")                 ' 面積：(ラベル)
        Me.LabelEx2.Text = GetText("GravityX")                 ' 重心X：(ラベル)
        Me.LabelEx3.Text = GetText("GravityY")                 ' 重心Y：(ラベル)
        Me.GroupPanel1.TitleText = GetText("JudgeCond")           ' 判定条件(グループ)

        Me.tabMenu1.Text = GetText("Setting")         ' 設定(タブ１)
        ' ユーザプロファイル依存文字列の設定
        Me.lblMeassurement.Text = GetText("MeasureMsg")    ' この処理項目をテスト計測するには…(ラベル)
        Me.btnMeassure.Text = GetText("Measure")               ' 計測(ボタン)

    End Sub

    ''' <summary>
    ''' Each value is shown with four decimals. For example, 12.5 is shown as "12.5000".
    ''' </summary>
    Private Sub DataLoad()

        ''''''''''''''''''''''''''''''''''''''
        '' 入力データをコントロールに表示する
        ''''''''''''''''''''''''''''''''''''''

        Me.lblArea.Text = Format(UnitDataN("area"), "0.0000")                   ' 面積
        Me.lblPointX.Text = Format(UnitDataN("gravityX"), "0.0000")                   ' 重心X
        Me.lblPointY.Text = Format(UnitDataN("gravityY"), "0.0000")                   ' 重心Y

    End Sub

    ''' <summary>
    ''' The three labels are refreshed with the same formatting as DataLoad, right after
    ''' "autoMeasure" is written.
    ''' </summary>
    Private Sub btnMeassure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeassure.Click
        ' 計測実行
        UnitDataN("autoMeasure") = 0

        ' データロード
        Me.lblArea.Text = Format(UnitDataN("area"), "0.0000")
        Me.lblPointX.Text = Format(UnitDataN("gravityX"), "0.0000")
        Me.lblPointY.Text = Format(UnitDataN("gravityY"), "0.0000")

    End Sub

#End Region


End Class
