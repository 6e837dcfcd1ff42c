' A settings dialog for choosing between a color filter and a color-gray filter, with a live main
' image whose data comes from this form's unit. Radio-button handlers enable or disable the
' matching sliders and switch which filter group shows, and RefreshControlSetttings applies the
' same rules again each time the form is activated. In color-gray mode, dragging on the image
' turns the press and release points into a rectangle in image coordinates, writes it with
' SetUnitFigure, and then reads the unit's standardH value into the hue slider. OK and Cancel set
' DialogResult and close the form, which reports the choice to the caller.
Imports ProcItemForm

Public Class NormalForm

#Region " イベントプロシージャ "

    '**************************************************************************
    '*  処理概要：初期処理
    '**************************************************************************
    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//////メイン画像---------------------------------------------------/////
        Me.imgMain.subNo = 0
        ' The image control gets sub number 0 and this form's own unit number before any drawing
        ' or mouse handling uses them.
        Me.imgMain.unitNo = Me.unitNo

        '// グループバーキャプション
        Me.grpFilterKind.TitleText = GetText("FilterKind")      'フィルタ種類
        Me.grpColorFilt.TitleText = GetText("ColorFilter")      'カラーフィルタ
        ' Captions are looked up by key through GetText, and the group bar titles are set only
        ' once, at load.
        Me.grpColorGrayFilt.TitleText = GetText("ColorGrayFilter")    'カラーグレーフィルタ

        '// タブページの種類名
        Me.tabMenu1.Text = GetText("FilterSetting")             'フィルタ設定

        '// ラベルのセット
        Me.lblthrFreese.Text = GetText("lblthrFreese")      '"フリーズ画像を表示中"

        '//スイッチボタンのタブコントロール設定
        Me.tsbNormal.TabControl = Me.tcNormal

    End Sub

    '**************************************************************************
    '*  処理概要：OKボタンクリック
    '**************************************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' DialogResult is set before Close so the caller of ShowDialog receives OK. Closing a
        ' modal form without it would report Cancel.
        Me.Close()
    End Sub

    '**************************************************************************
    '*  処理概要：キャンセルボタンクリック
    '**************************************************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' The explicit Cancel gives the same result as closing the window, but it keeps the
        ' outcome clear.
        Me.Close()
    End Sub

    '**************************************************************************
    '*  処理概要：ヘルプボタンクリック
    '**************************************************************************
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' The help page name is fixed, so it opens for both filter kinds.
        ShowHelp("cmp_filter_color.html")
    End Sub

    '**************************************************************************
    '*   処理内容：タブ選択時の処理を行う
    '*   補足説明:
    '*     コントロールをタブページへ張り付ける
    '**************************************************************************
    Private Sub tcNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcNormal.SelectedIndexChanged
        Dim pageIndex As Integer

        '//////コントロールをタブページへ張り付ける
        '
        pageIndex = Me.tcNormal.SelectedIndex
        ' SelectedIndex is -1 when no page is selected, and the guard skips that case so TabPages
        ' is never indexed with -1.
        If 0 <= pageIndex Then
            ' Adding a control to a new parent takes it off its old one, so the three buttons move
            ' onto whichever page is now showing.
            Me.tcNormal.TabPages(pageIndex).Controls.Add(Me.btnOK)
            Me.tcNormal.TabPages(pageIndex).Controls.Add(Me.btnCancel)
            Me.tcNormal.TabPages(pageIndex).Controls.Add(Me.btnHelp)
        End If

    End Sub

    '**************************************************************************
    '*   処理内容:カラーグレー化フィルター(高速･高精度)　選択処理を行う
    '**************************************************************************
    Private Sub rdoCGFilter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoCGFiltLow.CheckedChanged, rdoCGFiltHigh.CheckedChanged
        '////カラーグレー化フィルター(高精度)
        '
        If Me.rdoCGFiltHigh.Checked = True Then
            ' Only the high-precision (HSV) choice uses the saturation limit and hue range. Both
            ' radio buttons route here, so either change re-evaluates the state.
            Me.limitS.Enabled = True
            Me.sldHRange.Enabled = True
        Else
            Me.limitS.Enabled = False
            Me.sldHRange.Enabled = False
        End If
    End Sub

    '**************************************************************************
    '*   処理内容:フィルタ種類　選択処理を行う
    '**************************************************************************
    Private Sub rdoFilterKind_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoFiltKindColorGray.CheckedChanged, rdoFiltKindColor.CheckedChanged

        '////フィルタ種類
        If Me.rdoFiltKindColor.Checked = True Then
            'カラーフィルタ
            Me.grpColorFilt.Visible = True
            ' Exactly one of the two groups is visible at a time, chosen by whether the
            ' color-filter button is checked.
            Me.grpColorGrayFilt.Visible = False
        Else
            'カラーグレーフィルタ
            Me.grpColorFilt.Visible = False
            Me.grpColorGrayFilt.Visible = True
        End If
    End Sub

    '**************************************************************************
    '*   処理内容:カラーフィルタ(グレー)　選択処理を行う
    '**************************************************************************
    Private Sub rdoColorFilterKind_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoColFilt6.CheckedChanged, rdoColFilt7.CheckedChanged, rdoColFilt8.CheckedChanged, rdoColFilt4.CheckedChanged, rdoColFilt5.CheckedChanged, rdoColFilt2.CheckedChanged, rdoColFilt3.CheckedChanged, rdoColFilt0.CheckedChanged, rdoColFilt1.CheckedChanged

        '////カラーフィルタ
        'グレーフィルタ(任意)
        If Me.rdoColFilt8.Checked = True Then
            ' Of the nine color-filter buttons, only rdoColFilt8 enables the R, G and B sliders. A
            ' change to any of the nine re-checks this.
            Me.sldR.Enabled = True
            Me.sldG.Enabled = True
            Me.sldB.Enabled = True
        Else
            Me.sldR.Enabled = False
            Me.sldG.Enabled = False
            Me.sldB.Enabled = False
        End If
    End Sub

    '**************************************************************************
    '*   処理内容:コントロール設定更新処理を行う
    '**************************************************************************
    Private Sub RefreshControlSetttings()

        '/////カラーグレー化フィルター
        If Me.rdoCGFiltHigh.Checked = True Then
            '高精度(HSV)
            Me.limitS.Enabled = True
            ' The same enable rules as the CheckedChanged handlers, applied here so the controls
            ' match the radio states even if no CheckedChanged event has fired.
            Me.sldHRange.Enabled = True
        Else
            '高速(RGB)
            Me.limitS.Enabled = False
            Me.sldHRange.Enabled = False
        End If

        '/////フィルタ種類
        If Me.rdoFiltKindColor.Checked = True Then
            'カラーフィルタ
            Me.grpColorFilt.BringToFront()
        Else
            'カラーグレーフィルタ
            Me.grpColorGrayFilt.BringToFront()
        End If

        '/////カラーフィルタ
        If Me.rdoColFilt8.Checked = True Then
            'グレーフィルタ(任意)
            Me.sldR.Enabled = True
            Me.sldG.Enabled = True
            Me.sldB.Enabled = True
        Else
            Me.sldR.Enabled = False
            Me.sldG.Enabled = False
            Me.sldB.Enabled = False
        End If

    End Sub

    '**************************************************************************
    '*   処理内容:フォームア活性化イベント処理を行う
    '**************************************************************************
    Private Sub NormalForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ' This runs on every activation, not just the first, so the controls are re-synced each
        ' time the form regains focus.
        Call RefreshControlSetttings()

    End Sub

    '**************************************************************************
    '*  処理概要：ダイレクト「ただいま」画像／フリーズ画像　モード切替ボタン
    '**************************************************************************
    Private Sub btnDispChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDispChange.Click
        'ダイレクト「ただいま」画像／フリーズ画像　モード切替
        Me.imgMain.throughDisp = Not Me.imgMain.throughDisp

        'ボタン上に表示されているコメントを変える
        If Me.imgMain.throughDisp = True Then
            ' The label key is chosen from the value just toggled, so the text always names the
            ' mode now in effect.
            Me.lblthrFreese.Text = GetText("lblthrThrough")       '"ダイレクトのメイン画像表示中"
        Else
            Me.lblthrFreese.Text = GetText("lblthrFreese")        '"フリーズ画像を表示中"
        End If
    End Sub

    '**************************************************************************
    '*  処理概要：画像内容変更処理
    '**************************************************************************
    Private Sub limitS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles limitS.ValueChanged
        ' Refresh forces the image to repaint, so the preview updates as the saturation limit
        ' moves.
        Me.imgMain.Refresh()
    End Sub

    '**************************************************************************
    '*  処理概要：メイン画像マウス操作
    '**************************************************************************
    Dim posX1 As Integer    'マウス押下開始X
    ''' <summary>
    ''' These hold the press point in image coordinates from MouseDown until MouseUp. They are never
    ''' reset, so a release without a press in this form reuses the last values (0 at first).
    ''' </summary>
    Dim posY1 As Integer    'マウス押下開始Y
    '
    Private Sub imgMain_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseDown
        ' Screen position minus the image origin, divided by the magnification, gives image
        ' pixels. For example, e.X 250, origin 50 and magnification 2 give 100. The Double
        ' quotient is rounded into the Integer, and the magnification must be nonzero.
        posX1 = (e.X - Me.imgMain.origin.X) / Me.imgMain.GetMagnification     'マウス押下座標変換X(++)
        posY1 = (e.Y - Me.imgMain.origin.Y) / Me.imgMain.GetMagnification     'マウス押下座標変換Y(++)
    End Sub
    '
    Private Sub imgMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseUp
        ' ReDim posData(5) gives six elements, indices 0 through 5.
        Dim posData() As Integer    'フィギュアユニットのデータを示します
        Dim posX2 As Integer        'マウス押下座標変換X(--)
        Dim posY2 As Integer        'マウス押下座標変換Y(--)

        ' A drag defines a rectangle only in color-gray mode. In color mode, releasing the mouse
        ' does nothing here.
        If Me.rdoFiltKindColorGray.Checked = True Then          'カラーグレー場合
            posX2 = (e.X - Me.imgMain.origin.X) / Me.imgMain.GetMagnification  'マウス押下座標変換X(--)
            posY2 = (e.Y - Me.imgMain.origin.Y) / Me.imgMain.GetMagnification  'マウス押下座標変換Y(--)
            '-------------------------------------------------------------------‐
            ReDim posData(5)    ''配列のサイズを確定する）
            'フィギュアユニットの種類を設定
            posData(0) = 65560
            ' Element 0 holds a fixed code and element 1 the shape code. Elements 2 to 5 then hold
            ' left, top, right and bottom.
            posData(1) = 8          '"四角"
            'フィギュアユニットの引数にマウス押下座標を設定する
            If posX1 < posX2 Then
                ' The coordinates are ordered so element 2 holds the smaller X whichever way the
                ' user dragged. For example, a press at 120 and release at 40 give 2 = 40 and 4 =
                ' 120. Equal values take the Else branch and give a zero-width rectangle.
                posData(2) = posX1    '開始X座標<=>終了X座標
                posData(4) = posX2
            Else
                posData(4) = posX1    '開始X座標<=>終了X座標
                posData(2) = posX2
            End If
            ' Same ordering for Y, so element 3 is always the top edge and element 5 the bottom
            ' edge.
            If posY1 < posY2 Then
                posData(3) = posY1    '開始Y座標<=>終了Y座標
                posData(5) = posY2
            Else
                posData(5) = posY1    '開始Y座標<=>終了Y座標
                posData(3) = posY2
            End If
            ' The rectangle is written before standardH is read, so the hue slider gets whatever
            ' value the unit data holds once this figure is in place.
            Call SetUnitFigure(0, posData)      'フィギュアユニットを書き込む
            '
            'マウス押下座標より標準色相を取得する
            Me.sldH.Measurement = (Me.UnitDataN("standardH"))
        End If

    End Sub

#End Region


End Class
