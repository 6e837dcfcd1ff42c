' Fills and maintains NormalForm's editing panels for the unit selected by innerUnitNo. These are
' a text panel, which is also reused for judge and date items, and a figure panel. The LoadPanel
' routines read the unit's settings from UnitDataN and UnitDataS under keys made of the unit
' number, a dot and a property name, and push them into the controls. The event handlers do the
' reverse: they write one or more keys back and then call imgMain.Refresh so the preview redraws.
' The figure shape goes through GetUnitFigure and SetUnitFigure under the key (innerUnitNo + 1) *
' DATABOUNDARY, the same value given to imgMain.subNo, so unit 0 maps to DATABOUNDARY rather than
' 0. Option Strict Off lets UnitDataN results be assigned to Text and Integer properties without
' explicit conversion.
Option Strict Off
Option Explicit On

Imports FZ_CustomControl
Imports System.Drawing.Drawing2D

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "デフォルトパネルの処理"
    '-----------------------------------------------------------------------------
    '   説明　：　JUDGEパネルデフォルトの作成
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub LoadPanelJudge()
        ' Sets the judge captions, turns colour choice off in tssText and hides the value, date
        ' and digit controls before LoadPanelText fills the shared text panel. Nothing is made
        ' visible here, so clbJudge, lbJudge, skStringOK, skStringNG and labels S02 to S04 keep
        ' whatever visibility they already had.
        Me.lblS01.Text = GetText("JudgEequation")
        Me.lblS02.Text = GetText("JudgeCond")
        Me.lblS03.Text = GetText("OKChar")

        ' The judge panel uses EnableColor False while LoadPanelDate sets True; either way the
        ' flag is set before LoadPanelText loads the colour values into tssText.
        tssText.EnableColor = False

        skString.Visible = False        '単位付テキストは隠す
        clbValue.Visible = False        '文字列取込コントロールは隠す
        cmbDate.Visible = False         '日時選択コンボボックスは隠す
        cmbInteger.Visible = False      '整数部桁数コンボボックスは隠す
        cmbSmallNumber.Visible = False  '小数部桁数コンボボックスは隠す
        lblS05.Visible = False          '整数部桁数表記は隠す
        lblS06.Visible = False          '小数部桁数表記は隠す

        ' LoadPanelText loads the unit's stored values and disables btnOK and btnCancel; pnlText
        ' is shown only afterwards, once its controls hold the new unit's values.
        Call LoadPanelText()            'セルの設定

        pnlText.Visible = True
    End Sub

    '-----------------------------------------------------------------------------
    '   説明　：　DATEパネルデフォルトの作成
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub LoadPanelDate()
        ' Same sequence as LoadPanelJudge, but with colour enabled and with more hidden: the
        ' process item picker, the judge formula and bounds, the OK/NG strings and labels S02 to
        ' S06. cmbDate is neither shown nor hidden here, so it keeps its current visibility.
        Me.lblS01.Text = GetText("DateKind")
        Me.lblS02.Text = GetText("JudgeCond")
        Me.lblS03.Text = GetText("OKChar")

        tssText.EnableColor = True

        '不要なものをとりあえず全部隠す
        clbProcItem.Visible = False         '文字列取込コントロールは隠す
        skString.Visible = False            '単位付テキストは隠す
        clbValue.Visible = False            '文字列取込コントロールは隠す
        clbJudge.Visible = False            '判定内容式設定コントロールは隠す
        lbJudge.Visible = False
        lblS02.Visible = False
        lblS03.Visible = False
        lblS04.Visible = False
        lblS05.Visible = False
        lblS06.Visible = False
        skStringOK.Visible = False
        skStringNG.Visible = False

        cmbInteger.Visible = False          '整数部桁数コンボボックスは隠す
        cmbSmallNumber.Visible = False      '小数部桁数コンボボックスは隠す

        Call LoadPanelText()                'セルの設定

        pnlText.Visible = True
    End Sub

    '-----------------------------------------------------------------------------
    '   説明　：　ダウンロードされたデータから、図形設定デフォルトを作成する
    '   入力　：　bArcFlg - 追加図形が円、または2辺形であればTrue
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub LoadPanelFigure(Optional ByVal bArcflg As Boolean = False)
        '編集中の場所をunitNo.0.0として表示する
        imgMain.subNo = (innerUnitNo + 1) * Me.DATABOUNDARY
        ' The caption is the unit number, a dot and the value under "title" plus the number with
        ' no dot. For example, unit 3 reads key "title3" and shows "3." followed by it, while
        ' every other key in this method does use a dot, such as "3.calcres0".
        pnlFigure.TitleText = innerUnitNo.ToString & "." & UnitDataS("title" & innerUnitNo.ToString)   '図形名の設定

        ' Result keys calcres0 to calcres5 map to the 1-based boxes txtValF1 to txtValF6; each
        ' numeric value reaches Text through implicit conversion.
        txtValF1.Text = UnitDataN(innerUnitNo.ToString & ".calcres0")
        txtValF2.Text = UnitDataN(innerUnitNo.ToString & ".calcres1")
        txtValF3.Text = UnitDataN(innerUnitNo.ToString & ".calcres2")
        txtValF4.Text = UnitDataN(innerUnitNo.ToString & ".calcres3")
        txtValF5.Text = UnitDataN(innerUnitNo.ToString & ".calcres4")
        txtValF6.Text = UnitDataN(innerUnitNo.ToString & ".calcres5")

        ' Formulas calcstr0 to calcstr5 load into clbF1 to clbF6 in the same order; the clbF1 to
        ' clbF6 CalculateChanged handlers write them back to these same keys.
        clbF1.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcstr0")
        clbF2.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcstr1")
        clbF3.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcstr2")
        clbF4.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcstr3")
        clbF5.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcstr4")
        clbF6.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcstr5")

        '配置項目の設定
        clbF1.Caption = lblF1.Text
        ' Each formula control takes its caption from the matching lblF label, so the text of
        ' lblF1 to lblF6 is what the formula controls show.
        clbF2.Caption = lblF2.Text
        clbF3.Caption = lblF3.Text
        clbF4.Caption = lblF4.Text
        clbF5.Caption = lblF5.Text
        clbF6.Caption = lblF6.Text

        'キャプション文字列の設定
        displaySetF.LineStyle = CInt(UnitDataN(innerUnitNo.ToString & ".style"))        'フォントスタイルの設定
        ' CInt rounds a fractional stored value to the nearest integer, with halves going to the
        ' even number, and throws OverflowException outside the Integer range. The judgement
        ' string and the three judgement values below are assigned without conversion.
        displaySetF.LineWidth = CInt(UnitDataN(innerUnitNo.ToString & ".width"))        'フォントサイズの設定
        displaySetF.LineColor = CInt(UnitDataN(innerUnitNo.ToString & ".colorKind"))    '文字表示色の設定
        displaySetF.ColorR = CInt(UnitDataN(innerUnitNo.ToString & ".colorR"))          '文字表示色Rの設定
        displaySetF.ColorG = CInt(UnitDataN(innerUnitNo.ToString & ".colorG"))          '文字表示色Gの設定
        displaySetF.ColorB = CInt(UnitDataN(innerUnitNo.ToString & ".colorB"))          '文字表示色Bの設定
        displaySetF.JudgementString = UnitDataS(innerUnitNo.ToString & ".colorStr")     '色判定文字列の設定
        ' colorValue is only ever read in this file, here, in LoadPanelText and in
        ' displaySetF_ValueChanged, and never written, so the panel shows whatever the store holds
        ' for it.
        displaySetF.JudgementValue = UnitDataN(innerUnitNo.ToString & ".colorValue")    '色判定実数の設定
        displaySetF.LowJudgement = UnitDataN(innerUnitNo.ToString & ".colorLow")        '色判定下限の設定
        displaySetF.UppJudgement = UnitDataN(innerUnitNo.ToString & ".colorUpp")        '色判定上限の設定
        ' Only the arc (LoadPanelArc passes True) limits the width to 2 and disables the line
        ' style. Every other figure allows widths up to MAX_INTEGER_DIGIT.
        If bArcflg Then
            displaySetF.LineWidthMax = 2        '円又は2辺タイプのときは幅の設定を2以下にする
            displaySetF.LineStyleEnabled = False        '円タイプのときはスタイルは無効
        Else
            displaySetF.LineWidthMax = MAX_INTEGER_DIGIT        '線タイプのときは幅の設定をMAX_INTEGER_DIGIT以下にする
            displaySetF.LineStyleEnabled = True
        End If

        '表示タイプの設定
        Dim TypeKind As Integer
        ' Type 0 selects numeric display; any other stored value selects calculated display.
        ' Setting Checked raises CheckedChanged only when the state actually changes, so the panel
        ' visibility is also set here directly. If rbCalculateF's handler does run, it stores 1,
        ' so a stored 2 becomes 1.
        TypeKind = CInt(UnitDataN(innerUnitNo.ToString & ".type"))
        If TypeKind = 0 Then
            rbNumericF.Checked = True
            ''フィギュアカーソルを表示する
            If IsCursorDisp() Then
                ' In numeric mode the cursor panel replaces the edit panel when IsCursorDisp finds
                ' the cursor display item in the selected list row; calculated mode hides both.
                pnlFigEdit.Visible = False
                pnlFigCursor.Visible = True
            Else
                pnlFigEdit.Visible = True
                pnlFigCursor.Visible = False
            End If
        Else
            rbCalculateF.Checked = True
            pnlFigEdit.Visible = False
            pnlFigCursor.Visible = False
        End If

        ''カーソル座標の設定
        Dim pt As Point
        ' positionX and positionY are the same keys the text panel's stsPosition writes, so both
        ' panels share one stored position per unit.
        pt.X = CInt(UnitDataN(innerUnitNo.ToString & ".positionX"))
        pt.Y = CInt(UnitDataN(innerUnitNo.ToString & ".positionY"))
        stsCursor.Position = pt

        '図形設定の初期化
        Dim kind As Integer
        Dim figureData() As Integer
        ReDim figureData(0)
        ' GetUnitFigure gets the same base key as imgMain.subNo, and the kind and figureData it
        ' leaves are handed straight to figsetSetting as its starting figure. The ReDim to one
        ' element means a non-Nothing array is passed in.
        Call GetUnitFigure((innerUnitNo + 1) * Me.DATABOUNDARY, kind, figureData)
        figsetSetting.FigureKind = kind
        figsetSetting.SetFigureData(figureData)

        ' The figure editing panel stays hidden until btnPanelFEdit switches on edit mode.
        ' OK/Cancel come back only when the panel's OK/Cancel closes it.
        pnlFigSetting.Visible = False

        btnOK.Enabled = False
        btnCancel.Enabled = False
    End Sub

#End Region
#Region "図形設定パネルの処理"

    '-----------------------------------------------------------------------------
    '   説明　：　計算内容式設定コントロールでテキストが変化（入力完了）した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub clbF1_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbF1.CalculateChanged
        ' The formula is stored first and calcres0 is read only afterwards, so the box shows the
        ' result the store holds once the new formula is in place. The other five handlers follow
        ' the same order.
        UnitDataS(innerUnitNo.ToString & ".calcstr0") = clbF1.CalculateStr   '計算式の設定

        'すべての係数を計算し、画面上のstsValueの値を更新
        txtValF1.Text = UnitDataN(innerUnitNo.ToString & ".calcres0")

        imgMain.Refresh()
    End Sub


    Private Sub clbF2_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbF2.CalculateChanged
        ' Each control number is one above its key index: clbF2 pairs with calcstr1 and calcres1.
        UnitDataS(innerUnitNo.ToString & ".calcstr1") = clbF2.CalculateStr   '計算式の設定

        'すべての係数を計算し、画面上のstsValueの値を更新
        txtValF2.Text = UnitDataN(innerUnitNo.ToString & ".calcres1")

        imgMain.Refresh()
    End Sub

    Private Sub clbF3_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbF3.CalculateChanged
        ' clbF3 pairs with calcstr2 and calcres2.
        UnitDataS(innerUnitNo.ToString & ".calcstr2") = clbF3.CalculateStr   '計算式の設定

        'すべての係数を計算し、画面上のstsValueの値を更新
        txtValF3.Text = UnitDataN(innerUnitNo.ToString & ".calcres2")

        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' clbF4 pairs with calcstr3 and calcres3.
    ''' </summary>
    Private Sub clbF4_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbF4.CalculateChanged
        UnitDataS(innerUnitNo.ToString & ".calcstr3") = clbF4.CalculateStr   '計算式の設定

        'すべての係数を計算し、画面上のstsValueの値を更新
        txtValF4.Text = UnitDataN(innerUnitNo.ToString & ".calcres3")

        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' clbF5 pairs with calcstr4 and calcres4.
    ''' </summary>
    Private Sub clbF5_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbF5.CalculateChanged
        UnitDataS(innerUnitNo.ToString & ".calcstr4") = clbF5.CalculateStr   '計算式の設定

        'すべての係数を計算し、画面上のstsValueの値を更新
        txtValF5.Text = UnitDataN(innerUnitNo.ToString & ".calcres4")

        imgMain.Refresh()
    End Sub

    ''' <summary>
    ''' clbF6, the last of the six, pairs with calcstr5 and calcres5.
    ''' </summary>
    Private Sub clbF6_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbF6.CalculateChanged
        UnitDataS(innerUnitNo.ToString & ".calcstr5") = clbF6.CalculateStr   '計算式の設定

        'すべての係数を計算し、画面上のstsValueの値を更新
        txtValF6.Text = UnitDataN(innerUnitNo.ToString & ".calcres5")

        imgMain.Refresh()
    End Sub

    '-----------------------------------------------------------------------------
    '   説明　：　表示設定が変化した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub displaySetF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles displaySetF.ValueChanged
        ' Every display setting is written back except colorValue and the LineWidthMax limit. The
        ' integer fields go back without conversion, and LoadPanelFigure passes them through CInt
        ' again on the next load.
        UnitDataN(innerUnitNo.ToString & ".style") = displaySetF.LineStyle                 'フォントスタイル
        UnitDataN(innerUnitNo.ToString & ".width") = displaySetF.LineWidth                 'フォントサイズ
        UnitDataN(innerUnitNo.ToString & ".colorKind") = displaySetF.LineColor             '文字表示色
        UnitDataN(innerUnitNo.ToString & ".colorR") = displaySetF.ColorR                   '文字表示色R
        UnitDataN(innerUnitNo.ToString & ".colorG") = displaySetF.ColorG                   '文字表示色G
        UnitDataN(innerUnitNo.ToString & ".colorB") = displaySetF.ColorB                   '文字表示色B
        UnitDataS(innerUnitNo.ToString & ".colorStr") = displaySetF.JudgementString        '色判定文字列
        UnitDataN(innerUnitNo.ToString & ".colorLow") = displaySetF.LowJudgement           '色判定下限値
        UnitDataN(innerUnitNo.ToString & ".colorUpp") = displaySetF.UppJudgement           '色判定上限値
        'ディストリビュータから色判定値を再計算し、表示する
        displaySetF.JudgementValue = UnitDataN(innerUnitNo.ToString & ".colorValue")      '色判定計算結果値
        ' colorValue is read only after colorStr, colorLow and colorUpp are stored, so the
        ' displayed judgement value matches the settings just written; the redraw comes last.
        imgMain.Refresh()
    End Sub


    ''-----------------------------------------------------------------------------
    ''   説明　：　再度表示設定コントロールを有効にする
    ''   入力　：　panel - 有効にするパネル
    ''   出力　：　なし
    ''-----------------------------------------------------------------------------
    Private Sub RecoverPanelVisible(ByRef panel As FZ_CustomControl.GroupPanel)
        ' Sets Visible on each direct child of panel, not on controls nested deeper inside those
        ' children. This restores every child at once, including ones hidden individually.
        Dim ctrl As System.Windows.Forms.Control
        For Each ctrl In panel.Controls
            ctrl.Visible = True
        Next
    End Sub

    Private Sub btnPanelFEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPanelFEdit.Click
        'まず図形編集モードのスイッチを行う
        figsetSetting.SwitchEditMode()
        ' Edit mode is switched on before the setting panel appears. The panel stays up until
        ' FigureChanged or FigureCanceled hides it again.
        pnlFigSetting.Visible = True
        imgMain.Refresh()
    End Sub


    Private Sub rbNumericF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNumericF.CheckedChanged
        ' Acts only for the button that became checked, because unchecking also raises
        ' CheckedChanged. It repeats LoadPanelFigure's visibility rule and stores type 0.
        If rbNumericF.Checked Then
            ''フィギュアカーソルを表示する
            If IsCursorDisp() Then
                pnlFigEdit.Visible = False
                pnlFigCursor.Visible = True
            Else
                pnlFigEdit.Visible = True
                pnlFigCursor.Visible = False
            End If
            UnitDataN(innerUnitNo.ToString & ".type") = 0                 '表示タイプ
            imgMain.Refresh()
        End If
    End Sub

    Private Sub rbCalculateF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCalculateF.CheckedChanged
        ' Calculated mode hides both the edit and cursor panels and stores type 1, whatever type
        ' was stored before.
        If rbCalculateF.Checked Then
            pnlFigEdit.Visible = False
            pnlFigCursor.Visible = False
            UnitDataN(innerUnitNo.ToString & ".type") = 1                 '表示タイプ
            imgMain.Refresh()
        End If
    End Sub

    Private Sub figsetSetting_FigureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureChanged
        ' Reads the edited figure into a fresh array and stores it under the same base key
        ' LoadPanelFigure read it from. It then closes the setting panel with OK and Cancel
        ' disabled, just as FigureCanceled does.
        Dim figureData() As Integer
        ReDim figureData(0)
        figsetSetting.GetFigureData(figureData)
        Call SetUnitFigure((innerUnitNo + 1) * Me.DATABOUNDARY, figureData)

        btnOK.Enabled = False
        btnCancel.Enabled = False
        pnlFigSetting.Visible = False
        imgMain.Refresh()
    End Sub

    Private Sub figsetSetting_FigureCanceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles figsetSetting.FigureCanceled
        ' Nothing is written to the unit data here, so the stored figure stays as it was before
        ' editing began; only the panel closes and the image redraws.
        btnOK.Enabled = False
        btnCancel.Enabled = False

        pnlFigSetting.Visible = False
        imgMain.Refresh()
    End Sub

    Private Sub figsetSetting_ModeChanged(ByVal sender As Object, ByVal e As FZ_CustomControl.FigEditModeEventArgs) Handles figsetSetting.ModeChanged
        '編集中の座標を表示する
        'unitNo.0.1 - 放物線の頂点座標
        'unitNo.0.2 - 放物線の開始点座標
        'unitNo.0.3 - 放物線の終了点座標
        If e.Mode = FigEditMode.Editing Then
            ' Only FigEditMode.Editing moves the highlighted sub number to base plus 2. View
            ' returns to the base key.
            imgMain.subNo = (innerUnitNo + 1) * Me.DATABOUNDARY + 2
        Else
            '編集中の場所をunitNo.0.0として表示する
            imgMain.subNo = (innerUnitNo + 1) * Me.DATABOUNDARY
        End If
        ' The redraw follows either branch, so the highlighted sub number tracks the mode
        ' immediately.
        imgMain.Refresh()
    End Sub

    Private Sub stsCursor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stsCursor.ValueChanged
        ' Writes the same positionX and positionY keys as stsPosition_ValueChanged, so a change
        ' here also moves the text panel's position for this unit.
        UnitDataN(innerUnitNo.ToString & ".positionX") = stsCursor.PositionX  'X座標の設定
        UnitDataN(innerUnitNo.ToString & ".positionY") = stsCursor.PositionY  'Y座標の設定
        imgMain.Refresh()
    End Sub


    Private Function IsCursorDisp() As Boolean
        ' Returns True when the text after the last dot of the selected list row equals the
        ' localized "CursorDisp" text; a negative innerUnitNo gives False. For example, "a.b.c"
        ' yields "c". A row with no dot gives LastIndexOf -1, so nameStart is 0 and the whole text
        ' is compared.
        Dim bRet As Boolean
        Dim rowText As String
        Dim itemName As String
        Dim nameStart As Integer
        bRet = False
        If innerUnitNo >= 0 Then

            rowText = Me.listDisplay.Items(innerUnitNo).Text
            nameStart = rowText.LastIndexOf(".") + 1
            itemName = rowText.Substring(nameStart, rowText.Length - nameStart)
            If itemName = GetText("CursorDisp") Then bRet = True
        End If

        Return bRet

    End Function
#End Region
#Region "文字設定パネルの処理"
    '-----------------------------------------------------------------------------
    '   説明　：　ダウンロードされたデータから、文字設定デフォルトを作成する
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Overloads Sub LoadPanelText()
        Dim align As Integer '表示位置

        ' LoadPanelJudge and LoadPanelDate call this after hiding the controls they do not use. It
        ' only sets visibility for the position controls and tssText, so that hiding survives. It
        ' ends by disabling btnOK and btnCancel.
        imgMain.subNo = (innerUnitNo + 1) * Me.DATABOUNDARY

        pnlText.TitleText = innerUnitNo.ToString & "." & UnitDataS("title" & innerUnitNo.ToString)

        '文字座標の設定
        txtValTX.Text = UnitDataN(innerUnitNo.ToString & ".displayX").ToString
        txtValTY.Text = UnitDataN(innerUnitNo.ToString & ".displayY").ToString

        Dim pt As System.Drawing.Point
        ' The stored values reach the Point fields through implicit conversion; the figure panel's
        ' cursor uses these same keys.
        pt.X = UnitDataN(innerUnitNo.ToString & ".positionX")
        pt.Y = UnitDataN(innerUnitNo.ToString & ".positionY")
        stsPosition.Position = pt

        '文字座標の計算方法の設定
        clbT1.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcPositionX")
        clbT2.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcPositionY")

        '配置項目の設定
        clbT1.Caption = GetText("LUPosX")
        clbT2.Caption = GetText("LUPosY")

        skString.TextString = UnitDataS(innerUnitNo.ToString & ".setString")        '値を表す文字列を初期化します
        clbValue.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcValue")              '計算内容式を初期化します
        clbJudge.CalculateStr = UnitDataS(innerUnitNo.ToString & ".calcJudge")              '計算内容式を初期化します
        lbJudge.LowValue = UnitDataN(innerUnitNo.ToString & ".judgeLow")                    '文字判定下限値の設定
        lbJudge.UppValue = UnitDataN(innerUnitNo.ToString & ".judgeUpp")                    '文字判定上限値の設定
        skStringOK.TextString = UnitDataS(innerUnitNo.ToString & ".stringOK")               'ＯＫ判定時表示文字列の設定
        skStringNG.TextString = UnitDataS(innerUnitNo.ToString & ".stringNG")               'ＮＧ判定時表示文字列の設定

        Dim typeDate As Integer
        ' Only 0 to 3 are kept; anything else, such as 5 or -1, becomes index 0. If that changes
        ' the combo's index, cmbDate_SelectedIndexChanged, which has no bInit check, writes 0 back
        ' to typeDate.
        typeDate = UnitDataN(innerUnitNo.ToString & ".typeDate")
        If typeDate >= 0 And typeDate <= 3 Then
            typeDate = UnitDataN(innerUnitNo.ToString & ".typeDate")       '表示文字列種類の設定
        Else
            typeDate = 0
        End If
        cmbDate.SelectedIndex = typeDate                                                       '表示文字列種類の設定

        '表示タイプの設定
        Dim TypeKind As Integer
        ' Type 0 shows the numeric position control, and any other value shows the X and Y
        ' formulas with their results. rbNumeric_CheckedChanged and rbCalculate_CheckedChanged
        ' apply the same split later.
        TypeKind = UnitDataN(innerUnitNo.ToString & ".type")
        '表示タイプ()が0の時（"数値"設定） 1の時（"計算"設定）
        If TypeKind = 0 Then
            rbNumeric.Checked = True                                                        '数値ボタンをクリック
            stsPosition.Visible = True                                                      'X座標・Y座標数値表示コントロールは見せる
            clbT1.Visible = False                                                           'X座標計算式設定コントロールは隠す
            clbT2.Visible = False                                                           'Y座標計算式設定コントロールは隠す
            txtValTX.Visible = False                                                            '計算結果X値コントロールは隠す
            txtValTY.Visible = False                                                            '計算結果Y値コントロールは隠す
        Else
            rbCalculate.Checked = True                                                      '計算ボタンをクリック
            stsPosition.Visible = False                                                     'X座標・Y座標数値表示コントロールは隠す
            clbT1.Visible = True                                                            'X座標計算式設定コントロールは表示
            clbT2.Visible = True                                                            'Y座標計算式設定コントロールは表示
            txtValTX.Visible = True                                                             '計算結果X値コントロールは表示
            txtValTY.Visible = True                                                             '計算結果Y値コントロールは表示
        End If

        tssText.Visible = False
        '文字設定
        align = UnitDataN(innerUnitNo.ToString & ".align")                  '表示位置
        ' Values 0 to 5 map to Edge, Left, Center, Right, Top and Bottom in that order. Any other
        ' stored value leaves TextAlign as it was before this call.
        Select Case align
            Case 0
                tssText.TextAlign = TextAlign.Edge
            Case 1
                tssText.TextAlign = TextAlign.Left
            Case 2
                tssText.TextAlign = TextAlign.Center
            Case 3
                tssText.TextAlign = TextAlign.Right
            Case 4
                tssText.TextAlign = TextAlign.Top
            Case 5
                tssText.TextAlign = TextAlign.Bottom
        End Select

        ' Each style flag is on only for a stored 1; a 0, a 2 or a negative value all turn it off.
        If UnitDataN(innerUnitNo.ToString & ".bold") = 1 Then
            tssText.TextBold = True                                     'フォントスタイル
        Else
            tssText.TextBold = False                                    'フォントスタイル
        End If

        If UnitDataN(innerUnitNo.ToString & ".italic") = 1 Then
            tssText.TextItalic = True                                     'フォントスタイル
        Else
            tssText.TextItalic = False                                    'フォントスタイル
        End If

        If UnitDataN(innerUnitNo.ToString & ".underline") = 1 Then
            tssText.TextUnderLine = True                                     'フォントスタイル
        Else
            tssText.TextUnderLine = False                                    'フォントスタイル
        End If

        If UnitDataN(innerUnitNo.ToString & ".strikeout") = 1 Then
            tssText.TextStrikeOut = True                                     'フォントスタイル
        Else
            tssText.TextStrikeOut = False                                    'フォントスタイル
        End If

        ' Size, angle, colour and judgement fields go to tssText as stored, with no range checks
        ' in this method.
        tssText.TextSize = UnitDataN(innerUnitNo.ToString & ".size")                '文字サイズ
        tssText.TextAngle = UnitDataN(innerUnitNo.ToString & ".angle")
        tssText.TextColor = UnitDataN(innerUnitNo.ToString & ".colorKind")          '文字表示色
        tssText.ColorR = UnitDataN(innerUnitNo.ToString & ".colorR")                '文字表示色R
        tssText.ColorG = UnitDataN(innerUnitNo.ToString & ".colorG")                '文字表示色G
        tssText.ColorB = UnitDataN(innerUnitNo.ToString & ".colorB")                '文字表示色B
        tssText.JudgementString = UnitDataS(innerUnitNo.ToString & ".colorStr")     '色判定文字列
        tssText.JudgementValue = UnitDataN(innerUnitNo.ToString & ".colorValue")    '色判定計算結果値
        tssText.LowJudgement = UnitDataN(innerUnitNo.ToString & ".colorLow")        '色判定下限値
        tssText.UppJudgement = UnitDataN(innerUnitNo.ToString & ".colorUpp")        '色判定上限値

        Dim intNo As Integer                                                    '数値の整数部桁数
        ' Digits 1 to MAX_INTEGER_DIGIT map to index digit - 1, so 3 digits select index 2, which
        ' cmbInteger_SelectedIndexChanged turns back into 3. Larger values select index 9, and
        ' zero or negative values select index 0, which a later edit would store as 1.
        intNo = UnitDataN(innerUnitNo.ToString & ".integerDigit")                '表示文字列の整数部桁数
        If intNo >= 1 And intNo <= MAX_INTEGER_DIGIT Then
            cmbInteger.SelectedIndex = intNo - 1                                               '表示文字列の整数部桁数コンボボックスの設定
        ElseIf intNo > MAX_INTEGER_DIGIT Then
            cmbInteger.SelectedIndex = 9           'MAX_INTEGER_DIGITより大きければ9にする
        Else
            cmbInteger.SelectedIndex = 0                                                       '桁数がマイナス値ならば表示しない
        End If

        ' decimalDigit is used directly as the index with no clamping, unlike integerDigit, so it
        ' must be a valid item index; the ComboBox throws ArgumentOutOfRangeException otherwise.
        ' Index and digit count are equal, so index 2 means 2 decimals.
        cmbSmallNumber.SelectedIndex = UnitDataN(innerUnitNo.ToString & ".decimalDigit")       '表示文字列の小数部桁数コンボボックスの設定
        ' ItemNo comes from unitNo; clbProcItem_SelectedIndexChanged writes it back only while
        ' bInit is True.
        clbProcItem.ItemNo = UnitDataN(innerUnitNo.ToString & ".unitNo")

        btnOK.Enabled = False
        btnCancel.Enabled = False
    End Sub

    Private Sub cmbInteger_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbInteger.SelectedIndexChanged
        ' Ignored while bInit is False, so index changes raised then are neither stored nor
        ' redrawn. The stored digit count is the index plus 1, so index 4 stores 5.
        If Not bInit Then Return

        UnitDataN(innerUnitNo.ToString & ".integerDigit") = cmbInteger.SelectedIndex + 1 '値を表す文字列の整数部桁数表示設定の初期化します

        imgMain.Refresh()
    End Sub

    Private Sub cmbSmallNumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSmallNumber.SelectedIndexChanged
        If Not bInit Then Return

        ' Unlike the integer combo, the index is stored unchanged as the decimal digit count, with
        ' the same bInit guard.
        UnitDataN(innerUnitNo.ToString & ".decimalDigit") = cmbSmallNumber.SelectedIndex      '値を表す文字列の小数部桁数表示設定を初期化します

        imgMain.Refresh()
    End Sub


    Private Sub stsPosition_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stsPosition.ValueChanged
        ' Uses the same keys as stsCursor_ValueChanged in the figure panel, so whichever panel
        ' changes the position last sets it for this unit.
        UnitDataN(innerUnitNo.ToString & ".positionX") = stsPosition.PositionX  'X座標の設定
        UnitDataN(innerUnitNo.ToString & ".positionY") = stsPosition.PositionY  'Y座標の設定
        imgMain.Refresh()
    End Sub


    Private Sub rbNumeric_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNumeric.CheckedChanged
        ' Runs only for the newly checked button and mirrors the type-0 branch of LoadPanelText
        ' before storing type 0.
        If rbNumeric.Checked Then
            stsPosition.Visible = True                                                          'X座標・Y座標数値表示コントロールは表示
            clbT1.Visible = False                                                               'X座標計算式設定コントロールは隠す
            clbT2.Visible = False                                                               'Y座標計算式設定コントロールは隠す
            txtValTX.Visible = False                                                            '計算結果X値コントロールは隠す
            txtValTY.Visible = False                                                            '計算結果Y値コントロールは隠す
            UnitDataN(innerUnitNo.ToString & ".type") = 0                                 '表示タイプを"数値"設定にする
            imgMain.Refresh()
        End If
    End Sub


    Private Sub rbCalculate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCalculate.CheckedChanged
        ' Mirrors the non-zero branch of LoadPanelText and stores exactly 1, whatever non-zero
        ' type was stored before.
        If rbCalculate.Checked Then
            stsPosition.Visible = False                                                     'X座標・Y座標数値表示コントロールは隠す
            clbT1.Visible = True                                                            'X座標計算式設定コントロールは表示
            clbT2.Visible = True                                                            'Y座標計算式設定コントロールは表示
            txtValTX.Visible = True                                                             '計算結果X値コントロールは表示
            txtValTY.Visible = True                                                             '計算結果Y値コントロールは表示
            UnitDataN(innerUnitNo.ToString & ".type") = 1                                 '表示タイプを"計算"設定にする
            imgMain.Refresh()
        End If
    End Sub

    Private Sub clbT1_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbT1.CalculateChanged
        ' The X formula is stored before displayX is read, so the box shows the value the store
        ' holds with the new formula in place; clbT2 does the same for Y.
        UnitDataS(innerUnitNo.ToString & ".calcPositionX") = clbT1.CalculateStr   'X座標計算式設定コントロールの設定

        'X方向座標を計算し、画面上のtxtValTXの値を更新
        txtValTX.Text = ((UnitDataN(innerUnitNo.ToString & ".displayX")))

        imgMain.Refresh()
    End Sub

    Private Sub clbT2_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbT2.CalculateChanged
        ' Y counterpart of clbT1: calcPositionY is stored, then displayY is read into txtValTY.
        UnitDataS(innerUnitNo.ToString & ".calcPositionY") = clbT2.CalculateStr   'Y座標計算式設定コントロールの設定

        'Y方向座標を計算し、画面上のtxtValTYの値を更新
        txtValTY.Text = ((UnitDataN(innerUnitNo.ToString & ".displayY")))

        imgMain.Refresh()
    End Sub


    '-----------------------------------------------------------------------------
    '   説明　：　表示文字列設定コントロールでテキストが変化（入力完了）した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub skString_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles skString.ValueChanged
        ' Stores the text unchanged and redraws; unlike the combo handlers, there is no bInit
        ' check here.
        UnitDataS(innerUnitNo.ToString & ".setString") = skString.TextString '値を表す文字列を初期化します
        imgMain.Refresh()
    End Sub

    '-----------------------------------------------------------------------------
    '   説明　：　値を取り込む工程・単位を指定するチェックブロックで値を選択変化した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub clbProcItem_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbProcItem.SelectedIndexChanged
        If Not bInit Then Return
        ' What is stored as unitNo is the control's ItemNo, not its list index.
        UnitDataN(innerUnitNo.ToString & ".unitNo") = clbProcItem.ItemNo '値の工程番号を初期化します
        imgMain.Refresh()
    End Sub


    '-----------------------------------------------------------------------------
    '   説明　：　判定条件設定コントロールでテキストが変化（入力完了）した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub clbJudge_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbJudge.CalculateChanged
        ' Only the judge formula is stored; unlike clbValue_CalculateChanged, no updatevalue flag
        ' is set.
        UnitDataS(innerUnitNo.ToString & ".calcJudge") = clbJudge.CalculateStr

        imgMain.Refresh()
    End Sub


    '-----------------------------------------------------------------------------
    '   説明　：　判定条件設定コントロールでテキストが変化（入力完了）した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub clbValue_CalculateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbValue.CalculateChanged
        UnitDataS(innerUnitNo.ToString & ".calcValue") = clbValue.CalculateStr
        ' updatevalue is set to 1 with each new value formula, and nothing in this file sets it
        ' back to 0.
        UnitDataN(innerUnitNo.ToString & ".updatevalue") = 1         '新しい値を取り込んだ時、選択されたデータに対し、判定値を取得する


        imgMain.Refresh()
    End Sub


    '-----------------------------------------------------------------------------
    '   説明　：　文字判定下限値設定コントロールで数値変化（入力完了）した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub lbJudge_ValueChangedLow(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbJudge.ValueChangedLow
        ' Each bound has its own event, so only the bound that changed is written; low and upper
        ' values are not compared with each other here.
        UnitDataN(innerUnitNo.ToString & ".judgeLow") = lbJudge.LowValue        '文字判定下限値の設定
        imgMain.Refresh()
    End Sub

    '-----------------------------------------------------------------------------
    '   説明　：　文字判定上限値設定コントロールで数値変化（入力完了）した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub lbJudge_ValueChangedUpp(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbJudge.ValueChangedUpp
        ' Writes only judgeUpp; judgeLow is left as stored.
        UnitDataN(innerUnitNo.ToString & ".judgeUpp") = lbJudge.UppValue        '文字判定上限値の設定
        imgMain.Refresh()
    End Sub

    '-----------------------------------------------------------------------------
    '   説明　：　ＯＫ判定時表示文字列設定コントロールでテキストが変化（入力完了）した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub skStringOK_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles skStringOK.ValueChanged
        ' Stored as entered; the NG string goes to its own key, stringNG, through the handler
        ' below.
        UnitDataS(innerUnitNo.ToString & ".stringOK") = skStringOK.TextString        'ＯＫ判定時表示文字列の設定

        imgMain.Refresh()
    End Sub

    '-----------------------------------------------------------------------------
    '   説明　：　ＮＧ判定時表示文字列設定文字列設定コントロールでテキストが変化（入力完了）した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub skStringNG_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles skStringNG.ValueChanged
        ' Mirror of the OK handler for the NG string, also with no bInit check.
        UnitDataS(innerUnitNo.ToString & ".stringNG") = skStringNG.TextString        'NG判定表示文字列の設定

        imgMain.Refresh()
    End Sub

    '-----------------------------------------------------------------------------
    '   説明　：　日時選択コンボボックスの選択が変化した時の処理
    '   入力　：　なし
    '   出力　：　なし
    '-----------------------------------------------------------------------------
    Private Sub cmbDate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDate.SelectedIndexChanged
        ' The index is stored directly as typeDate, so indices 0 to 3 match the range
        ' LoadPanelText accepts. There is no bInit check, so index changes made while loading are
        ' written back too.
        UnitDataN(innerUnitNo.ToString & ".typeDate") = cmbDate.SelectedIndex   '表示文字列種類の設定

        imgMain.Refresh()
    End Sub

#End Region
End Class
