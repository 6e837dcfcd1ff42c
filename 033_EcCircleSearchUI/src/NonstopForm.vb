' A settings dialog for the limits of a circle search. On load it labels the controls with text
' from GetText, copies each lower and upper bound out of UnitDataN into a limit box, and shows the
' last measured values. It then sets the allowed digits and range for each box. OK writes the
' bounds back under the same keys and closes with DialogResult.OK, while Cancel closes without
' writing anything.
Imports FZ_CustomControl
Public Class NonstopForm
#Region "フォームロード"
    ''' <summary>
    ''' デザイナー用テキストの読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NonstopForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '中心位置X
        lblSerchX.Text = GetText("SearchX")
        '中心位置Y
        lblSerchY.Text = GetText("SearchY")
        '円評価値
        lblCorr.Text = GetText("Evaluation1")
        'サーチ個数
        lblSearchNum.Text = GetText("SearchCount")
        '判定条件
        tabMenu1.Text = GetText("JudgeCondition")
        'キャンセル
        btnCancel.Text = GetText("Cancel")
        'OK
        btnOK.Text = GetText("OK")
        '半径
        lblMessureAngleTitle.Text = GetText("SearchAngle")

        'タブ制御関連
        tsbNonstop.TabControl = tcNonstop

        ' Each key pair is read back under the same name in btnOK_Click. The range and digit
        ' settings further down are applied after these values are assigned.
        limCorr.LowValue = UnitDataN("lowerEvolution")
        limCorr.UppValue = UnitDataN("upperEvolution")
        limSerchX.UppValue = UnitDataN("upperX")
        limSerchX.LowValue = UnitDataN("lowerX")
        limSerchY.UppValue = UnitDataN("upperY")
        limSerchY.LowValue = UnitDataN("lowerY")
        limAngle.LowValue = UnitDataN("lowerRadius")
        limAngle.UppValue = UnitDataN("upperRadius")
        limNum.UppValue = UnitDataN("upperSearchNum")
        limNum.LowValue = UnitDataN("lowerSearchNum")

        '計測半径
        lblMeassureAngle.Text = Format(UnitDataN("radius"), "0.0000")
        '計測評価値
        lblMeasCorr.Text = Format(UnitDataN("evoluation"), "0.0000")
        '計測X
        lblMeasSearchX.Text = Format(UnitDataN("positionX"), "0.0000")
        '計測Y
        lblMeasSearchY.Text = Format(UnitDataN("positionY"), "0.0000")
        '検出個数
        lblMeasureSearchNum.Text = Format(UnitDataN("searchCount"), "0")


        'リミットボックス：設定
        ' 中心座標X
        With limSerchX
            ' Four decimal places matches the "0.0000" format used for the measured labels, so a
            ' value of up to ±99999.9999 fits.
            .DecimalDigits = 4
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With
        ' 中心座標Y
        With limSerchY
            .DecimalDigits = 4
            .MaxValue = 99999.9999
            .MinValue = -99999.9999
        End With
        ' 評価値
        With limCorr
            ' The evaluation bounds take whole numbers from 0 to 100.
            .DecimalDigits = 0
            .MaxValue = 100
            .MinValue = 0
        End With
        'サーチ半径
        With limAngle
            ' The radius bounds share the coordinate precision but cannot go below 0.
            .DecimalDigits = 4
            .MaxValue = 99999.9999
            .MinValue = 0
        End With
        '検索個数
        With limNum
            ' The count bounds take whole numbers from 0 to 256.
            .DecimalDigits = 0
            .MaxValue = 256
            .MinValue = 0
        End With
    End Sub
#End Region


#Region "ボタンクリック"
    ''' <summary>
    ''' OKボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK

        ' Only the bounds are stored. The measured values shown on load are display-only and are
        ' never written back.
        UnitDataN("lowerEvolution") = limCorr.LowValue
        UnitDataN("upperEvolution") = limCorr.UppValue
        UnitDataN("lowerRadius") = limAngle.LowValue
        UnitDataN("upperRadius") = limAngle.UppValue
        UnitDataN("upperX") = limSerchX.UppValue
        UnitDataN("lowerX") = limSerchX.LowValue
        UnitDataN("upperY") = limSerchY.UppValue
        UnitDataN("lowerY") = limSerchY.LowValue
        UnitDataN("upperSearchNum") = limNum.UppValue
        UnitDataN("lowerSearchNum") = limNum.LowValue

        Me.Close()
    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' UnitDataN is not touched here, so any edits in the limit boxes are discarded.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    Private Sub tcNonstop_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcNonstop.SelectedIndexChanged
        Dim index As Integer = tcNonstop.SelectedIndex
        If index >= 0 Then
            ' Adding a control to a new container removes it from its old one. The single OK and
            ' Cancel pair therefore follows the user onto the selected tab, and index -1 (no tab
            ' selected) is skipped.
            tcNonstop.TabPages(index).Controls.Add(btnOK)
            tcNonstop.TabPages(index).Controls.Add(btnCancel)
        End If
    End Sub

End Class
