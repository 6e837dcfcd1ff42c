' Lays out a column of five collapsible side panels on the operation form, Preview, Flow, Detail,
' WindowNavi and Adjustment, and builds the shortcut buttons inside the Adjustment panel. Panel
' state lives in parallel arrays indexed by OPE_PNLCTRL: enabled, fixed and opened flags, initial,
' current and minimum heights, and X/Y positions. These arrays are loaded from and saved to
' Main_SystemData. InitOperationPnl seeds the arrays, CalcPnl turns them into heights and Y
' positions, CalcPnlMove shifts the split between the two movable panels, and SetPnlRestructuredA
' or SetPnlRestructuredB copies the arrays onto the controls. The toggle helpers only flip a flag,
' so a recompute and a reapply are needed before the change shows on screen.
Imports FZ_Main.FZ_MainForm
Imports FZ_PanDASupport.FZ_SharedClass
Imports FZ_CustomControl

Partial Public Class FZ_SimpleOperationForm
    Inherits FZ_Main.FZ_MainForm

    ''' <summary>
    ''' Copies the saved layout from a freshly loaded Main_SystemData into the member arrays, one
    ''' enabled/opened/height triple per panel. When the toolbox is password protected, the
    ''' Adjustment panel always starts closed whatever was saved, while its enabled flag and height
    ''' still come from the saved data.
    ''' </summary>
    Private Sub LoadOperationPnl()
        'パネルの有効性、開閉状態、初期状態での大きさを設定する

        Dim toolBoxProtected As Boolean = PasswordProtected(PASSWORD_BIT.ToolBox)
        Dim dataCls As FZ_PanDASupport.Main_SystemData

        dataCls = New FZ_PanDASupport.Main_SystemData
        dataCls.Load()

        m_pnlCtrlOpened = dataCls.PanelControlOpened

        m_pnlEnabled(OPE_PNLCTRL.Preview) = dataCls.PanelEnabled_Preview
        m_pnlOpened(OPE_PNLCTRL.Preview) = dataCls.PanelOpened_Preview
        m_pnlInitSizeY(OPE_PNLCTRL.Preview) = dataCls.PanelSize_Preview

        m_pnlEnabled(OPE_PNLCTRL.Flow) = dataCls.PanelEnabled_Flow
        m_pnlOpened(OPE_PNLCTRL.Flow) = dataCls.PanelOpened_Flow
        m_pnlInitSizeY(OPE_PNLCTRL.Flow) = dataCls.PanelSize_Flow

        m_pnlEnabled(OPE_PNLCTRL.Detail) = dataCls.PanelEnabled_Detail
        m_pnlOpened(OPE_PNLCTRL.Detail) = dataCls.PanelOpened_Detail
        m_pnlInitSizeY(OPE_PNLCTRL.Detail) = dataCls.PanelSize_Detail

        m_pnlEnabled(OPE_PNLCTRL.WindowNavi) = dataCls.PanelEnabled_WindowNavi
        m_pnlOpened(OPE_PNLCTRL.WindowNavi) = dataCls.PanelOpened_WindowNavi
        m_pnlInitSizeY(OPE_PNLCTRL.WindowNavi) = dataCls.PanelSize_WindowNavi

        m_pnlEnabled(OPE_PNLCTRL.Adjustment) = dataCls.PanelEnabled_Adjustment
        m_pnlInitSizeY(OPE_PNLCTRL.Adjustment) = dataCls.PanelSize_Adjustment

        If toolBoxProtected Then
            m_pnlOpened(OPE_PNLCTRL.Adjustment) = False
        Else
            m_pnlOpened(OPE_PNLCTRL.Adjustment) = dataCls.PanelOpened_Adjustment
        End If

        Call Me.UnitListSize(dataCls.FlowItemSize)

    End Sub

    ''' <summary>
    ''' The data object is loaded before the panel fields are overwritten, so any other fields it
    ''' holds keep their loaded values when Save runs. Only the panel control flag and the five
    ''' enabled/opened/height triples are replaced from the member arrays.
    ''' </summary>
    Private Sub SaveOperationPnl()
        Dim dataCls As FZ_PanDASupport.Main_SystemData

        dataCls = New FZ_PanDASupport.Main_SystemData
        dataCls.Load()

        dataCls.PanelControlOpened = m_pnlCtrlOpened

        dataCls.PanelEnabled_Preview = m_pnlEnabled(OPE_PNLCTRL.Preview)
        dataCls.PanelOpened_Preview = m_pnlOpened(OPE_PNLCTRL.Preview)
        dataCls.PanelSize_Preview = m_pnlInitSizeY(OPE_PNLCTRL.Preview)

        dataCls.PanelEnabled_Flow = m_pnlEnabled(OPE_PNLCTRL.Flow)
        dataCls.PanelOpened_Flow = m_pnlOpened(OPE_PNLCTRL.Flow)
        dataCls.PanelSize_Flow = m_pnlInitSizeY(OPE_PNLCTRL.Flow)

        dataCls.PanelEnabled_Detail = m_pnlEnabled(OPE_PNLCTRL.Detail)
        dataCls.PanelOpened_Detail = m_pnlOpened(OPE_PNLCTRL.Detail)
        dataCls.PanelSize_Detail = m_pnlInitSizeY(OPE_PNLCTRL.Detail)

        dataCls.PanelEnabled_WindowNavi = m_pnlEnabled(OPE_PNLCTRL.WindowNavi)
        dataCls.PanelOpened_WindowNavi = m_pnlOpened(OPE_PNLCTRL.WindowNavi)
        dataCls.PanelSize_WindowNavi = m_pnlInitSizeY(OPE_PNLCTRL.WindowNavi)

        dataCls.PanelEnabled_Adjustment = m_pnlEnabled(OPE_PNLCTRL.Adjustment)
        dataCls.PanelOpened_Adjustment = m_pnlOpened(OPE_PNLCTRL.Adjustment)
        dataCls.PanelSize_Adjustment = m_pnlInitSizeY(OPE_PNLCTRL.Adjustment)

        dataCls.Save()

    End Sub

    ''' <summary>
    ''' Loads the saved layout, takes the stack height as the pnlForm height minus APPMGR_HEIGHT,
    ''' then seeds every per-panel array. The enabled flags and initial heights written by
    ''' InitPnlEnabled and InitPnlHeight replace the ones LoadOperationPnl has just read.
    ''' </summary>
    Private Sub InitOperationPnl()
        'オペレーションパネル関連のオブジェクトを初期化

        'パネルに関する情報をロード
        Call LoadOperationPnl()

        'パネル全体の縦幅を初期化
        m_pnlSumHeight = pnlForm.Size.Height - APPMGR_HEIGHT - 0

        'パネルの各属性を初期化
        Call InitPnlEnabled()
        Call InitPnlFixed()
        ' Runs before InitPnlHeight, so m_pnlSizeY copies the initial heights as they stand after
        ' loading, while m_pnlInitSizeY ends with the defaults written by InitPnlHeight.
        Call InitPnlSizeVal()
        Call InitPnlHeight()
        Call InitPnlPosVal()
        Call InitPnlBtn()

        ' Places the inner Detail and Flow content panels just below their title bars; their sizes
        ' are set later by SetPnlDetailResultSize and SetPnlUnitListSize.
        Call InitDetailResultPos()
        Call InitUnitListPos()

    End Sub


    ''' <summary>
    ''' Only Detail and Adjustment start enabled, so with these defaults SearchPnlStartEnabled
    ''' returns Detail and CalcPnl stacks Detail directly above Adjustment.
    ''' </summary>
    Private Sub InitPnlEnabled()
        'パネルの有効状態を初期化
        m_pnlEnabled(OPE_PNLCTRL.Preview) = False
        m_pnlEnabled(OPE_PNLCTRL.Flow) = False
        m_pnlEnabled(OPE_PNLCTRL.Detail) = True
        m_pnlEnabled(OPE_PNLCTRL.WindowNavi) = False
        m_pnlEnabled(OPE_PNLCTRL.Adjustment) = True

    End Sub
    ''' <summary>
    ''' Flow and Detail are the only non-fixed panels. CalcPnl shares the free height between them,
    ''' and CalcPnlMove moves the splitter between them by using the panel index minus one, so both
    ''' rely on these two being adjacent in OPE_PNLCTRL.
    ''' </summary>
    Private Sub InitPnlFixed()
        'パネルの固定状態を初期化
        m_pnlFixed(OPE_PNLCTRL.Preview) = True
        m_pnlFixed(OPE_PNLCTRL.Flow) = False
        m_pnlFixed(OPE_PNLCTRL.Detail) = False
        m_pnlFixed(OPE_PNLCTRL.WindowNavi) = True
        m_pnlFixed(OPE_PNLCTRL.Adjustment) = True

    End Sub

    ''' <summary>
    ''' Every panel gets X 750, and the panels below Preview are spaced PNL_HEIGHT_INIT apart
    ''' starting from Y 0, so Adjustment ends at four times PNL_HEIGHT_INIT. The i - 1 lookup needs
    ''' the OPE_PNLCTRL members to be consecutive integers with Preview first. CalcPnl later
    ''' replaces these Y values.
    ''' </summary>
    Private Sub InitPnlPosVal()
        'パネルの位置初期値を設定
        Dim i As Integer

        m_pnlPosY(OPE_PNLCTRL.Preview) = 0
        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            m_pnlPosX(i) = 730 + 20
            If i <> OPE_PNLCTRL.Preview Then
                m_pnlPosY(i) = m_pnlPosY(i - 1) + PNL_HEIGHT_INIT
            End If
        Next
    End Sub

    ''' <summary>
    ''' These heights are used for open fixed panels and as the weights for the Flow/Detail split in
    ''' CalcPnl. With Flow and Detail both at 100, each gets half of the free height.
    ''' </summary>
    Private Sub InitPnlHeight()
        'パネルの初期Y軸サイズを設定

        m_pnlInitSizeY(OPE_PNLCTRL.Flow) = 100
        m_pnlInitSizeY(OPE_PNLCTRL.Detail) = 100
        m_pnlInitSizeY(OPE_PNLCTRL.Preview) = 150
        m_pnlInitSizeY(OPE_PNLCTRL.WindowNavi) = 200
        m_pnlInitSizeY(OPE_PNLCTRL.Adjustment) = 100

    End Sub


    ''' <summary>
    ''' All panels are 274 wide and share PNL_HEIGHT_INIT as their minimum height; the current
    ''' height starts equal to the initial height at this point.
    ''' </summary>
    Private Sub InitPnlSizeVal()
        'パネルのサイズ値を設定
        Dim i As Integer

        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            m_pnlSizeX(i) = 274
            m_pnlSizeY(i) = m_pnlInitSizeY(i)
            m_pnlMinSizeY(i) = PNL_HEIGHT_INIT
        Next
    End Sub

    ''' <summary>
    ''' Every panel's title button gets the same 274 × 20 rectangle at (0, 0) and takes its caption
    ''' from the text resources.
    ''' </summary>
    Private Sub InitPnlBtn()
        Dim i As Integer
        Dim pnlSiz As Size
        Dim pnlPos As Point

        pnlSiz = New Size()
        pnlPos = New Point()

        pnlPos.X = 0
        pnlPos.Y = 0
        pnlSiz.Height = 20
        pnlSiz.Width = 274

        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            Call SetPnlBtnPosAndSize(i, pnlPos, pnlSiz)
        Next

        btnPanel0.Text = GetPnlBtnString(OPE_PNLCTRL.Preview)
        btnPanel1.Text = GetPnlBtnString(OPE_PNLCTRL.Flow)
        btnPanel2.Text = GetPnlBtnString(OPE_PNLCTRL.Detail)
        btnPanel3.Text = GetPnlBtnString(OPE_PNLCTRL.WindowNavi)
        btnPanel4.Text = GetPnlBtnString(OPE_PNLCTRL.Adjustment)

    End Sub

    ''' <summary>
    ''' Valid panel numbers are 0 to 4 inclusive. The Set, Search and icon helpers use this check to
    ''' ignore or reject anything else.
    ''' </summary>
    Private Function ChkPnlNo(ByVal pnlNo As Integer) As Boolean
        'ﾊﾟﾈﾙ番号の妥当性を確認
        If pnlNo < 0 Or pnlNo > 4 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' An out-of-range panel number is ignored without any error, and no layout is reapplied here.
    ''' </summary>
    Private Sub SetPnlPos(ByVal x As Integer, ByVal y As Integer, ByVal pnlNo As Integer)
        'パネル位置を設定
        If Not ChkPnlNo(pnlNo) Then
            'ﾊﾟﾈﾙ番号の確認
            Exit Sub
        End If

        m_pnlPosX(pnlNo) = x
        m_pnlPosY(pnlNo) = y

    End Sub

    Private Sub SetPnlSize(ByVal x As Integer, ByVal y As Integer, ByVal pnlNo As Integer)
        'パネルサイズを設定
        If Not ChkPnlNo(pnlNo) Then
            'ﾊﾟﾈﾙ番号の確認
            Exit Sub
        End If

        m_pnlSizeX(pnlNo) = x
        m_pnlSizeY(pnlNo) = y

    End Sub

    ''' <summary>
    ''' Flips the open state of the whole panel column; SwitchPnlCtrlShowed reads the new value to
    ''' show or hide the panels.
    ''' </summary>
    Private Sub SetPnlCtrlOpened()
        'コントロールパネルの状態を設定
        If m_pnlCtrlOpened Then
            m_pnlCtrlOpened = False
        Else
            m_pnlCtrlOpened = True
        End If

    End Sub


    ''' <summary>
    ''' Toggles the enabled flag rather than setting a given value, so calling it twice restores the
    ''' original state.
    ''' </summary>
    Private Sub SetPnlEnabled(ByVal pnlNo As Integer)
        'パネルの有効状態を取得
        If Not ChkPnlNo(pnlNo) Then
            'ﾊﾟﾈﾙ番号の確認
            Exit Sub
        End If

        If m_pnlEnabled(pnlNo) Then
            m_pnlEnabled(pnlNo) = False
        Else
            m_pnlEnabled(pnlNo) = True
        End If

    End Sub

    ''' <summary>
    ''' Toggles one panel's open flag. After the next CalcPnl, a closed panel occupies only
    ''' PNL_TITLE_HEIGHT.
    ''' </summary>
    Private Sub SetPnlOpened(ByVal pnlNo As Integer)
        'パネルの開閉状態を設定
        If Not ChkPnlNo(pnlNo) Then
            'ﾊﾟﾈﾙ番号の確認
            Exit Sub
        End If

        If m_pnlOpened(pnlNo) Then
            m_pnlOpened(pnlNo) = False
        Else
            m_pnlOpened(pnlNo) = True
        End If

    End Sub


    ''' <summary>
    ''' Returns the topmost enabled panel, or -1 when no panel is enabled.
    ''' </summary>
    Private Function SearchPnlStartEnabled() As Integer
        Dim i As Integer

        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            If m_pnlEnabled(i) Then
                Return i
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Returns the nearest enabled panel above pnlNo, or -1 when there is none or pnlNo is invalid.
    ''' With the default flags, the panel above Adjustment is Detail, and for Detail the result is
    ''' -1.
    ''' </summary>
    Private Function SearchPnlPrevEnabled(ByVal pnlNo As Integer) As Integer
        'パネル番号に対する１つ上の有効パネルの番号を探索
        Dim i As Integer

        If Not ChkPnlNo(pnlNo) Then
            'ﾊﾟﾈﾙ番号の確認
            Return -1
        End If

        ' For Preview the range runs from -1 down to 0, which is empty, so the result is -1.
        For i = pnlNo - 1 To OPE_PNLCTRL.Preview Step -1
            If m_pnlEnabled(i) Then
                Return i
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Mirror of SearchPnlPrevEnabled that walks downward; with the default flags, Detail's next
    ''' enabled panel is Adjustment.
    ''' </summary>
    Private Function SearchPnlNextEnabled(ByVal pnlNo As Integer) As Integer
        'パネル番号に対する１つ下の有功パネルの番号を探索
        Dim i As Integer

        If Not ChkPnlNo(pnlNo) Then
            'ﾊﾟﾈﾙ番号の確認
            Return -1
        End If

        ' For Adjustment the range is empty, so the result is -1.
        For i = pnlNo + 1 To OPE_PNLCTRL.Adjustment
            If m_pnlEnabled(i) Then
                Return i
            End If
        Next

        Return -1
    End Function


    ''' <summary>
    ''' Works in three stages. Closed and fixed panels take their set heights. Adjustment takes its
    ''' initial height, clamped to what is left after the other panels' reserved room. The movable
    ''' open panels share the rest. Example with the defaults and a 600 stack: Detail is the only
    ''' movable panel and Adjustment keeps 100, so Detail gets 500 at Y 0 and Adjustment sits at Y
    ''' 500.
    ''' </summary>
    Private Sub CalcPnl()
        'フォームのリサイズ時に呼び出し、パネルの座標を更新する
        '設定の都合上、パネルはトップにあるコントロールパネルを除き下に配置されているとする

        Dim moveableCnt As Integer      '表示中の移動可能なﾊﾟﾈﾙ数
        Dim moveablePnl As Integer      '表示中の移動可能なパネル
        Dim sumMIN As Integer           '移動可能なパネルの最小サイズの合計
        Dim sumINIT As Integer          '移動可能なパネルの初期サイズの合計
        Dim Flw_Dtl_ratio As Double     'FlowパネルとDetail Resultパネルの割合
        Dim calcAry() As Integer        '一時的なパネルサイズの計算用配列
        Dim fixedSize As Integer        '固定サイズパネルの高さの計算用変数
        Dim tempSize As Integer         '一時的な計算用変数
        Dim wkiPos As Integer           '一時的な座標計算用変数(パネル内部座標)
        Dim i As Integer

        moveableCnt = 0
        moveablePnl = 0
        sumMIN = 0
        sumINIT = 0

        '初期化
        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            ' A panel counts as movable only when it is enabled, not fixed and open. moveablePnl
            ' ends as the last such panel and is used only when exactly one is found, and sumINIT
            ' adds up their initial heights as weights.
            If m_pnlEnabled(i) And Not m_pnlFixed(i) Then
                If m_pnlOpened(i) Then
                    moveableCnt += 1
                    moveablePnl = i
                    sumINIT += m_pnlInitSizeY(i)
                End If
            End If
        Next

        Flw_Dtl_ratio = 0
        ' Flow's share of the movable panels' initial heights; for example, Flow 120 and Detail 80
        ' give 0.6. With the fixed flags from InitPnlFixed, two movable panels can only mean that
        ' Flow and Detail are both open.
        If moveableCnt > 1 Then
            Flw_Dtl_ratio = m_pnlInitSizeY(OPE_PNLCTRL.Flow) / sumINIT
        End If

        '計算用配列を設定
        ReDim calcAry(OPE_PNLCTRL.Adjustment)

        'パネルサイズ一時計算（固定パネルを含む）
        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.WindowNavi
            ' A disabled panel takes no height and a closed one takes its title bar height. An
            ' open fixed panel takes its initial height, and an open movable one gets 0 here and
            ' is filled in below. fixedSize starts at 0 as a VB local and sums the enabled panels.
            If m_pnlEnabled(i) Then
                If Not m_pnlOpened(i) Then
                    calcAry(i) = PNL_TITLE_HEIGHT
                Else
                    If m_pnlFixed(i) Then
                        calcAry(i) = m_pnlInitSizeY(i)
                    Else
                        calcAry(i) = 0
                    End If
                End If
                fixedSize = fixedSize + calcAry(i)
            Else
                calcAry(i) = 0
            End If
        Next

        'スプリッタによって動かされる上限値を設定
        tempSize = m_pnlSumHeight - calcAry(OPE_PNLCTRL.WindowNavi)

        '設定後固定されるパネルを考慮してスプリッタが動く可用範囲を設定
        If m_pnlEnabled(OPE_PNLCTRL.Flow) Then
            If m_pnlOpened(OPE_PNLCTRL.Flow) Then
                tempSize = tempSize - m_pnlMinSizeY(OPE_PNLCTRL.Flow)
            Else
                tempSize = tempSize - PNL_TITLE_HEIGHT
            End If
        End If
        If m_pnlEnabled(OPE_PNLCTRL.Detail) Then
            If m_pnlOpened(OPE_PNLCTRL.Detail) Then
                tempSize = tempSize - m_pnlMinSizeY(OPE_PNLCTRL.Detail)
            Else
                tempSize = tempSize - PNL_TITLE_HEIGHT
            End If
        End If

        'パネルサイズ一時計算（可変パネルを含む）
        If m_pnlOpened(OPE_PNLCTRL.Adjustment) Then
            ' tempSize is now the stack height minus WindowNavi's height and minus the room Flow
            ' and Detail must keep: their minimum height if open, a title bar if closed. An open
            ' Adjustment panel is cut down to tempSize; for example, with a 600 stack, WindowNavi
            ' disabled, Flow closed and Detail open, Adjustment gets at most 600 -
            ' PNL_TITLE_HEIGHT - Detail's minimum.
            If m_pnlInitSizeY(OPE_PNLCTRL.Adjustment) > tempSize Then
                calcAry(OPE_PNLCTRL.Adjustment) = tempSize
            Else
                calcAry(OPE_PNLCTRL.Adjustment) = m_pnlInitSizeY(OPE_PNLCTRL.Adjustment)
            End If
        Else
            calcAry(OPE_PNLCTRL.Adjustment) = PNL_TITLE_HEIGHT
        End If
        fixedSize = fixedSize + calcAry(OPE_PNLCTRL.Adjustment)

        '展開対象パネルの張りの高さを計算
        tempSize = m_pnlSumHeight - fixedSize

        '移動可能パネルが１つの場合
        If moveableCnt = 1 Then
            '移動可能パネルの高さを設定
            calcAry(moveablePnl) = tempSize

            '2つの場合
        ElseIf moveableCnt > 1 Then
            ' A single movable panel has just taken all the free height. With two, Flow takes its
            ' weighted share and Detail the remainder, each raised to its minimum if needed; for
            ' example, 400 free with ratio 0.25 gives Flow 100 and Detail 300. Each panel is
            ' clamped on its own, so the pair can exceed the free height when that height is below
            ' their combined minimums.
            wkiPos = 0

            'Flowパネルの設定
            If m_pnlOpened(OPE_PNLCTRL.Flow) Then
                ' A Double assigned to an Integer is rounded to the nearest whole pixel, with
                ' halves going to the even value.
                wkiPos = tempSize * Flw_Dtl_ratio
                '移動可能サイズの最小値を下回らない時
                If wkiPos >= m_pnlMinSizeY(OPE_PNLCTRL.Flow) Then
                    calcAry(OPE_PNLCTRL.Flow) = wkiPos

                    '下回る時
                Else
                    calcAry(OPE_PNLCTRL.Flow) = m_pnlMinSizeY(OPE_PNLCTRL.Flow)
                End If
            Else
                calcAry(OPE_PNLCTRL.Flow) = PNL_TITLE_HEIGHT
            End If

            'Detail Resultパネルの設定
            If m_pnlOpened(OPE_PNLCTRL.Detail) Then
                wkiPos = tempSize - calcAry(OPE_PNLCTRL.Flow)
                '移動可能サイズの最小値を下回らない時
                If wkiPos >= m_pnlMinSizeY(OPE_PNLCTRL.Detail) Then
                    calcAry(OPE_PNLCTRL.Detail) = wkiPos

                    '下回る時
                Else
                    calcAry(OPE_PNLCTRL.Detail) = m_pnlMinSizeY(OPE_PNLCTRL.Detail)
                End If
            Else
                calcAry(OPE_PNLCTRL.Detail) = PNL_TITLE_HEIGHT
            End If
        End If

        ' Stacks the enabled panels top to bottom. Each starts where the nearest enabled panel
        ' above it ends, using that panel's Y already set earlier in this loop. A disabled panel
        ' goes to Y 0 and keeps its old height.
        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            If m_pnlEnabled(i) Then
                wkiPos = SearchPnlPrevEnabled(i)
                If wkiPos >= 0 Then
                    'パネルが有効の場合、上にある有効パネルの高さを参照
                    m_pnlPosY(i) = m_pnlPosY(wkiPos) + calcAry(wkiPos)
                Else
                    m_pnlPosY(i) = 0
                End If
                m_pnlSizeY(i) = calcAry(i)
            Else
                '無効時は(0,0)へ
                m_pnlPosY(i) = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Moves the splitter between the last movable open panel and the panel just above it by Ypos
    ''' pixels, keeping their combined height. Nothing happens unless at least two panels are
    ''' movable and open. Both the initial and current heights are updated, so the next CalcPnl
    ''' keeps the new split through its ratio.
    ''' </summary>
    Private Sub CalcPnlMove(ByVal Ypos As Integer)
        'パネルスプリッタ閉時のパネル座標設定

        Dim moveableCnt As Integer
        Dim moveablePnl As Integer
        Dim prevHeight As Integer
        Dim nextHeight As Integer
        Dim sumHeight As Integer
        Dim adjPrevHeight As Integer
        Dim adjNextHeight As Integer
        Dim topPos As Integer
        Dim i As Integer

        '上下に開かれたパネルが存在するか調べる
        moveableCnt = 0
        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            If m_pnlEnabled(i) And Not m_pnlFixed(i) And m_pnlOpened(i) Then
                moveableCnt += 1
                moveablePnl = i
            End If
        Next

        If moveableCnt >= 2 Then
            '調整するサイズを求める
            prevHeight = m_pnlSizeY(moveablePnl - 1)
            nextHeight = m_pnlSizeY(moveablePnl)
            sumHeight = prevHeight + nextHeight

            ' For example, heights 200 and 200 with Ypos 50 become 250 and 150. With Ypos -190 the
            ' upper panel would be 10, so it is raised to its minimum and the lower panel takes
            ' 400 minus that.
            adjPrevHeight = prevHeight + Ypos
            adjNextHeight = nextHeight - Ypos

            '最小サイズを下回る時の処理
            If adjPrevHeight < m_pnlMinSizeY(moveablePnl - 1) Then
                ' Only one side is raised, and the sum is kept, so when both sides would fall
                ' below their minimums the other side can still end under its own minimum.
                adjPrevHeight = m_pnlMinSizeY(moveablePnl - 1)
                adjNextHeight = sumHeight - adjPrevHeight
            ElseIf adjNextHeight < m_pnlMinSizeY(moveablePnl) Then
                adjNextHeight = m_pnlMinSizeY(moveablePnl)
                adjPrevHeight = sumHeight - adjNextHeight
            End If

            '変更後のサイズを設定
            m_pnlInitSizeY(moveablePnl - 1) = adjPrevHeight
            m_pnlInitSizeY(moveablePnl) = adjNextHeight
            m_pnlSizeY(moveablePnl - 1) = adjPrevHeight
            m_pnlSizeY(moveablePnl) = adjNextHeight

            '変更後の位置を設定
            topPos = m_pnlPosY(moveablePnl - 1)
            ' Only the lower panel of the pair gets a new Y; the upper panel and any panels
            ' further down keep their positions.
            m_pnlPosY(moveablePnl) = topPos + adjPrevHeight

        End If

    End Sub


    ''' <summary>
    ''' The control button becomes a strip PNL_TITLE_HEIGHT wide and as tall as pnlForm. It sits at
    ''' X PNL_OFFSET_X while the panels are shown and at X 1004 while they are hidden. It reads
    ''' m_pnlCtrlOpened, so a toggle needs SetPnlCtrlOpened to run first.
    ''' </summary>
    Private Sub SwitchPnlCtrlShowed()
        'パネルコントロールの開閉
        Dim pos As Point
        Dim siz As Size

        siz.Width = PNL_TITLE_HEIGHT
        siz.Height = pnlForm.Size.Height - 0
        pos.Y = 0

        If m_pnlCtrlOpened Then
            pos.X = PNL_OFFSET_X
        Else
            pos.X = 1004
        End If

        Call SwitchPnlVisible(m_pnlCtrlOpened)
        Call SetCtrlBtnSizeAndPos(pos, siz)
        Call SetPnlCtrlIcon(m_pnlCtrlOpened)
    End Sub


    ''' <summary>
    ''' Only enabled panels are shown or hidden, and a disabled panel keeps whatever visibility it
    ''' had. iplPanel follows fg in every case.
    ''' </summary>
    Private Sub SwitchPnlVisible(ByVal fg As Boolean)
        If m_pnlEnabled(OPE_PNLCTRL.Preview) Then gplPanel0.Visible = fg
        If m_pnlEnabled(OPE_PNLCTRL.Flow) Then gplPanel1.Visible = fg
        If m_pnlEnabled(OPE_PNLCTRL.Detail) Then gplPanel2.Visible = fg
        ' In a single-line If, every statement after Then belongs to the condition, so
        ' pnlDetailResult is enabled or disabled only when WindowNavi is enabled.
        If m_pnlEnabled(OPE_PNLCTRL.WindowNavi) Then gplPanel3.Visible = fg : Me.pnlDetailResult.Enabled = fg
        If m_pnlEnabled(OPE_PNLCTRL.Adjustment) Then gplPanel4.Visible = fg
        iplPanel.Visible = fg     'iplPanelはトグルコントロールのため

    End Sub

    ''' <summary>
    ''' Applies the computed arrays to every panel control and icon, sizes the Flow and Detail
    ''' contents, and places iplPanel under the stack. wkHeight adds up the enabled heights, which
    ''' equals the stack bottom when CalcPnl has placed the enabled panels back to back from Y 0.
    ''' </summary>
    Private Sub SetPnlRestructuredA()
        'パネルの再構築を行う

        Dim pnlPos As Point
        Dim pnlSiz As Size
        Dim wkHeight As Integer
        Dim i As Integer

        i = 0
        wkHeight = 0

        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            If m_pnlEnabled(i) Then
                pnlPos.X = m_pnlPosX(i)
                pnlPos.Y = m_pnlPosY(i)
                pnlSiz.Width = m_pnlSizeX(i)
                pnlSiz.Height = m_pnlSizeY(i)
                wkHeight = wkHeight + m_pnlSizeY(i)
            End If
            ' For a disabled panel, pnlPos and pnlSiz still hold the previous panel's values, but
            ' SetPnlSizeAndPos only changes Visible for disabled panels, so those values are not
            ' applied.
            Call SetPnlSizeAndPos(i, m_pnlEnabled(i), pnlPos, pnlSiz)
            Call SetPnlIcon(i, m_pnlOpened(i))
        Next

        Call SetPnlUnitListSize()
        Call SetPnlDetailResultSize()
        Call SetPnlBottomSize(wkHeight)

    End Sub
    ''' <summary>
    ''' Reapplies only the first movable open panel and the panel after it, plus the Flow and Detail
    ''' contents. With Flow and Detail both open, this is the same pair that CalcPnlMove resizes. If
    ''' no panel qualifies, wkiPos stays 0 and Preview and Flow are reapplied.
    ''' </summary>
    Private Sub SetPnlRestructuredB()

        Dim pnlPos As Point
        Dim pnlSiz As Size
        Dim wkiPos As Integer
        Dim i As Integer

        i = 0
        wkiPos = 0

        For i = OPE_PNLCTRL.Preview To OPE_PNLCTRL.Adjustment
            If m_pnlEnabled(i) And Not m_pnlFixed(i) And m_pnlOpened(i) Then
                wkiPos = i
                Exit For
            End If
        Next

        For i = wkiPos To wkiPos + 1
            If m_pnlEnabled(i) Then
                pnlPos.X = m_pnlPosX(i)
                pnlPos.Y = m_pnlPosY(i)
                pnlSiz.Width = m_pnlSizeX(i)
                pnlSiz.Height = m_pnlSizeY(i)
            End If
            Call SetPnlSizeAndPos(i, m_pnlEnabled(i), pnlPos, pnlSiz)
        Next i
        Call SetPnlUnitListSize()
        Call SetPnlDetailResultSize()

    End Sub

    ''' <summary>
    ''' iplPanel fills the column from the bottom of the panel stack to the bottom of pnlForm, at
    ''' the same X as the panels. For example, a 600-high form and a 450-high stack give a 150-high
    ''' panel at Y 450.
    ''' </summary>
    Private Sub SetPnlBottomSize(ByVal height As Integer)
        Dim pos As Point
        Dim siz As Size

        'iplPanelの位置とサイズを変更
        pos = New Point(730 + 20, 0 + height)
        siz = New Size(PNL_WIDTH, pnlForm.Size.Height - 0 - height)
        iplPanel.Location = pos
        iplPanel.Size = siz

    End Sub

    ''' <summary>
    ''' Numbers 0 and 1 come from ImageList1, 2 from ImageList2 slot 0, and both 3 and 4 from
    ''' ImageList2 slot 1; anything else yields Nothing. Panels use 0 when closed and 1 when open,
    ''' and the control strip uses 2 when shown and 3 when hidden.
    ''' </summary>
    Private Function GetTmpTriangleIcon(ByVal iconNo As Integer) As Image
        '仮の三角icon
        If iconNo >= 0 And iconNo <= 4 Then
            Select Case iconNo
                Case 0
                    Return ImageList1.Images(0)
                Case 1
                    Return ImageList1.Images(1)
                Case 2
                    Return ImageList2.Images(0)
                Case Else
                    Return ImageList2.Images(1)
            End Select
        End If
        Return Nothing

    End Function

    ''' <summary>
    ''' The icon follows m_pnlOpened for the panel; an invalid or disabled panel keeps its current
    ''' icon.
    ''' </summary>
    Private Sub SetPnlIcon(ByVal pnlNo As Integer, ByVal stateOpened As Boolean)
        'パネル開閉時のアイコンセット

        If ChkPnlNo(pnlNo) And m_pnlEnabled(pnlNo) Then
            Select Case pnlNo
                Case OPE_PNLCTRL.Preview
                    If m_pnlOpened(OPE_PNLCTRL.Preview) Then
                        Me.btnPanel0.Icon = GetTmpTriangleIcon(1)
                    Else
                        Me.btnPanel0.Icon = GetTmpTriangleIcon(0)
                    End If
                    Exit Select
                Case OPE_PNLCTRL.Flow
                    If m_pnlOpened(OPE_PNLCTRL.Flow) Then
                        Me.btnPanel1.Icon = GetTmpTriangleIcon(1)
                    Else
                        Me.btnPanel1.Icon = GetTmpTriangleIcon(0)
                    End If
                    Exit Select
                Case OPE_PNLCTRL.Detail
                    If m_pnlOpened(OPE_PNLCTRL.Detail) Then
                        Me.btnPanel2.Icon = GetTmpTriangleIcon(1)
                    Else
                        Me.btnPanel2.Icon = GetTmpTriangleIcon(0)
                    End If
                    Exit Select
                Case OPE_PNLCTRL.WindowNavi
                    If m_pnlOpened(OPE_PNLCTRL.WindowNavi) Then
                        Me.btnPanel3.Icon = GetTmpTriangleIcon(1)
                    Else
                        Me.btnPanel3.Icon = GetTmpTriangleIcon(0)
                    End If
                    Exit Select
                Case OPE_PNLCTRL.Adjustment
                    If m_pnlOpened(OPE_PNLCTRL.Adjustment) Then
                        Me.btnPanel4.Icon = GetTmpTriangleIcon(1)
                    Else
                        Me.btnPanel4.Icon = GetTmpTriangleIcon(0)
                    End If
            End Select
        End If

    End Sub


    ''' <summary>
    ''' The icon choice follows m_pnlCtrlOpened.
    ''' </summary>
    Private Sub SetPnlCtrlIcon(ByVal stateOpened As Boolean)
        'パネルコントロール開閉時のアイコンセット
        If m_pnlCtrlOpened Then
            Me.btnPanelCtrl.Icon = GetTmpTriangleIcon(2)
        Else
            Me.btnPanelCtrl.Icon = GetTmpTriangleIcon(3)
        End If
    End Sub


    ''' <summary>
    ''' Opens the main text resource before each lookup. An invalid number returns Nothing, and
    ''' panel 4 falls to Case Else and gets the Adjustment caption.
    ''' </summary>
    Private Function GetPnlBtnString(ByVal pnlNo As Integer) As String
        'パネルボタンの表示文字列を返す

        OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)

        If Not ChkPnlNo(pnlNo) Then
            'ﾊﾟﾈﾙ番号の確認
            Return Nothing
        End If

        Select Case pnlNo
            Case OPE_PNLCTRL.Preview
                Return GetText("OpePnlBtnPreview")

            Case OPE_PNLCTRL.Flow
                Return GetText("OpePnlBtnFlow")

            Case OPE_PNLCTRL.Detail
                Return GetText("OpePnlBtnDetail")

            Case OPE_PNLCTRL.WindowNavi
                Return GetText("OpePnlBtnWndNavi")

            Case Else
                Return GetText("OpePnlBtnAdjustment")
        End Select


    End Function

    Private Sub SetCtrlBtnSizeAndPos(ByVal pos As Point, ByVal siz As Size)
        'コントロールボタンの場所と大きさをセット
        Me.btnPanelCtrl.Location = pos
        Me.btnPanelCtrl.Size = siz
    End Sub

    ''' <summary>
    ''' Visibility follows the enabled argument, while location and size are applied only when
    ''' m_pnlEnabled marks the panel as enabled. Case Else covers Adjustment and any number outside
    ''' the four named cases.
    ''' </summary>
    Private Sub SetPnlSizeAndPos(ByVal pnlNo As Integer, ByVal enabled As Boolean, _
                             ByVal pos As Point, ByVal siz As Size)
        'パネルの場所と大きさをセット
        Select Case pnlNo
            Case OPE_PNLCTRL.Preview
                gplPanel0.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.Preview) Then
                    gplPanel0.Location = pos
                    gplPanel0.Size = siz
                End If
            Case OPE_PNLCTRL.Flow
                gplPanel1.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.Flow) Then
                    gplPanel1.Location = pos
                    gplPanel1.Size = siz
                End If
            Case OPE_PNLCTRL.Detail
                gplPanel2.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.Detail) Then
                    gplPanel2.Location = pos
                    gplPanel2.Size = siz
                End If
            Case OPE_PNLCTRL.WindowNavi
                gplPanel3.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.WindowNavi) Then
                    gplPanel3.Location = pos
                    gplPanel3.Size = siz
                End If
            Case Else
                gplPanel4.Visible = enabled
                If m_pnlEnabled(OPE_PNLCTRL.Adjustment) Then
                    gplPanel4.Location = pos
                    gplPanel4.Size = siz
                End If
        End Select


    End Sub

    ''' <summary>
    ''' Invalid panel numbers are ignored, so Case Else here only ever receives Adjustment.
    ''' </summary>
    Private Sub SetPnlBtnPosAndSize(ByVal pnlNo As Integer, ByVal pos As Point, ByVal siz As Size)
        'パネルボタンの場所と大きさをセット
        If ChkPnlNo(pnlNo) Then
            Select Case pnlNo
                Case OPE_PNLCTRL.Preview
                    Me.btnPanel0.Location = pos
                    Me.btnPanel0.Size = siz
                Case OPE_PNLCTRL.Flow
                    Me.btnPanel1.Location = pos
                    Me.btnPanel1.Size = siz
                Case OPE_PNLCTRL.Detail
                    Me.btnPanel2.Location = pos
                    Me.btnPanel2.Size = siz
                Case OPE_PNLCTRL.WindowNavi
                    Me.btnPanel3.Location = pos
                    Me.btnPanel3.Size = siz
                Case Else
                    Me.btnPanel4.Location = pos
                    Me.btnPanel4.Size = siz
            End Select

        End If
    End Sub

    Private Sub InitUnitListPos()
        '　ユニットリストの位置を設定
        Me.lstUnitList.Location = New Point(0, 0)
        Me.pnlFlow.Location = New Point(0, PNL_TITLE_HEIGHT)

    End Sub

    Private Sub InitDetailResultPos()
        '　ディテイル＆リザルトの位置を設定
        Me.pnlDetailResult.Location = New Point(0, PNL_TITLE_HEIGHT)

    End Sub

    ''' <summary>
    ''' Hides the Flow contents when the Flow panel is exactly title height, which is its closed
    ''' height. Otherwise pnlFlow is repositioned, and both pnlFlow and the unit list are sized to
    ''' the panel minus its title bar: a Flow panel of height H gives a 274 by H - PNL_TITLE_HEIGHT
    ''' list.
    ''' </summary>
    Private Sub SetPnlUnitListSize()
        'ユニットリストの大きさを設定

        If (m_pnlSizeY(OPE_PNLCTRL.Flow) - PNL_TITLE_HEIGHT) = 0 Then
            pnlFlow.Visible = False
        Else
            Call InitUnitListPos()
            Me.pnlFlow.Visible = True

            Me.pnlFlow.Size = New Size(m_pnlSizeX(OPE_PNLCTRL.Flow), m_pnlSizeY(OPE_PNLCTRL.Flow) - PNL_TITLE_HEIGHT)
            Me.lstUnitList.Size = Me.pnlFlow.Size
            Me.lstUnitList.Refresh()
        End If

    End Sub


    ''' <summary>
    ''' A closed Detail panel, whose height equals PNL_TITLE_HEIGHT, gives pnlDetailResult a height
    ''' of 0 while it stays visible.
    ''' </summary>
    Private Sub SetPnlDetailResultSize()
        'ディテイル＆リザルトの大きさを設定
        Call InitDetailResultPos()

        Me.pnlDetailResult.Size = New Size(m_pnlSizeX(OPE_PNLCTRL.Detail), m_pnlSizeY(OPE_PNLCTRL.Detail) - PNL_TITLE_HEIGHT)

    End Sub

    ''' <summary>
    ''' Snapshots the Y of panel index and the initial and current heights of it and the panel
    ''' above. index must be above Preview because index - 1 is read, and other values are ignored.
    ''' RestorePanelSize copies the same five values back, which undoes a CalcPnlMove on that pair.
    ''' </summary>
    Private Sub StorePanelSize(ByVal index As Integer)

        If index > OPE_PNLCTRL.Preview And index <= OPE_PNLCTRL.Adjustment Then
            m_TempPosY(index) = m_pnlPosY(index)
            m_TempInitSizeY(index - 1) = m_pnlInitSizeY(index - 1)
            m_TempInitSizeY(index) = m_pnlInitSizeY(index)
            m_TempSizeY(index - 1) = m_pnlSizeY(index - 1)
            m_TempSizeY(index) = m_pnlSizeY(index)
        End If

    End Sub

    Private Sub RestorePanelSize(ByVal index As Integer)

        If index > OPE_PNLCTRL.Preview And index <= OPE_PNLCTRL.Adjustment Then
            m_pnlPosY(index) = m_TempPosY(index)
            m_pnlInitSizeY(index - 1) = m_TempInitSizeY(index - 1)
            m_pnlInitSizeY(index) = m_TempInitSizeY(index)
            m_pnlSizeY(index - 1) = m_TempSizeY(index - 1)
            m_pnlSizeY(index) = m_TempSizeY(index)
        End If

    End Sub

    '----------------------------- ショートカットボタンの追加
    Private Sub SetShortcutButtons()
        ' Reads optional overrides for the base button's height, width, top, left and spacing from
        ' the PanDA settings, then creates one ImageButton per shortcut inside gplPanel4. A
        ' setting applies only when Val gives a positive number, so missing or non-numeric text
        ' keeps the designer value. Convert.ToInt16 rounds the value and throws for values above
        ' 32767.
        Dim i As Integer
        Dim settingText As String = ""
        Dim buttonPos As Point
        Dim buttonPitch As Integer

        buttonPos = btnCallExt_base.Location

        buttonPitch = 5 'ボタン間隔の既定値

        'ボタン高さの設定
        FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "SC_Button_Height", settingText)
        If Val(settingText) > 0 Then
            btnCallExt_base.Height = System.Convert.ToInt16(Val(settingText))
        End If

        'ボタン幅の設定
        FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "SC_Button_Width", settingText)
        If Val(settingText) > 0 Then
            btnCallExt_base.Width = System.Convert.ToInt16(Val(settingText))
        End If

        'ボタン位置の設定(V)
        FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "SC_Button_Top", settingText)
        If Val(settingText) > 0 Then
            buttonPos.Y = System.Convert.ToInt16(Val(settingText))
        End If

        'ボタン位置の設定(H)
        FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "SC_Button_Left", settingText)
        If Val(settingText) > 0 Then
            buttonPos.X = System.Convert.ToInt16(Val(settingText))
        End If

        btnCallExt_base.Location = buttonPos

        FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "SC_Button_Pitch", settingText)
        If Val(settingText) > 0 Then
            buttonPitch = System.Convert.ToInt16(Val(settingText))
        End If

        Call GetShortCutSetting()

        ' Button i goes to base Y + (height + pitch) × i; base Y 10, height 30 and pitch 5 put
        ' buttons at 10, 45 and 80. btnCallExtFnc is reused, so afterwards it refers only to the
        ' last button, and all buttons share one click handler. The Adjustment height is then set
        ' one slot past the last button: 10 + 35 × 4 = 150 in this example.
        For i = 0 To m_FuncCount - 1
            btnCallExtFnc = New ImageButton()
            btnCallExtFnc.Name = BTN_SHORTCUT_NAME & i.ToString
            btnCallExtFnc.Text = m_FuncName(i)
            buttonPos.X = btnCallExt_base.Location.X
            buttonPos.Y = btnCallExt_base.Location.Y + (btnCallExt_base.Height + buttonPitch) * i
            btnCallExtFnc.Location = buttonPos
            btnCallExtFnc.Height = btnCallExt_base.Height
            btnCallExtFnc.Width = btnCallExt_base.Width
            btnCallExtFnc.ButtonStyle = btnCallExt_base.ButtonStyle
            btnCallExtFnc.Visible = True
            btnCallExtFnc.BackColor = btnCallExt_base.BackColor
            btnCallExtFnc.ForeColor = btnCallExt_base.ForeColor
            btnCallExtFnc.TextAlign = btnCallExt_base.TextAlign
            btnCallExtFnc.TransparentBackground = False
            btnCallExtFnc.Enabled = True
            btnCallExtFnc.Font = btnCallExt_base.Font
            AddHandler btnCallExtFnc.Click, AddressOf btnCallExtFnc_Click
            gplPanel4.Controls.Add(btnCallExtFnc)
        Next

        '最終位置をセット
        m_pnlInitSizeY(OPE_PNLCTRL.Adjustment) = (btnCallExt_base.Location.Y + (btnCallExt_base.Height + buttonPitch) * (m_FuncCount + 1))

    End Sub

    ''' <summary>
    ''' Fills m_FuncID and m_FuncName with the favourite shortcut in slot 0, followed by each
    ''' configured SHORTCUT_FUNC entry that matches a known shortcut ID. m_FuncCount is left as the
    ''' number of filled slots. Empty, SC_NONSTOP or unknown entries are skipped without leaving a
    ''' gap, and a key listed twice yields two buttons.
    ''' </summary>
    Private Sub GetShortCutSetting()
        '１．登録数と設定ファイルの値を取得(迷ったら帰還ボタンのID "BTN_SYSTEM_RTN" を設定に追加)
        m_FuncCount = GetShortcutCount()
        ' Both m_FuncCount and this first array size are replaced further down once SHORTCUT_COUNT
        ' has been read.
        ReDim m_FuncName(m_FuncCount)
        OpenTextData("FZ-PanDASupport")

        Dim i As Integer, j As Integer
        Dim configuredCount As Integer = 0
        Dim funcKey As String
        Dim countText As String = ""

        FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "SHORTCUT_COUNT", countText)
        If countText <> "" Then
            ' Val keeps only a leading number, so text that does not start with one counts as 0.
            configuredCount = Val(countText)
        End If

        ' Slot 0 plus up to configuredCount entries fit in configuredCount + 1 slots. An empty
        ' SHORTCUT_COUNT gives configuredCount 0, leaving only the favourite.
        ReDim m_FuncID(configuredCount)
        ReDim m_FuncName(configuredCount)

        ' Slot 0 is always filled, so at least one shortcut button is created even when no entries
        ' are configured.
        m_FuncID(0) = GetShortcutID(-1)       '←お気に入り機能を割り当てておく。
        m_FuncName(0) = GetText(m_FuncID(0))  '←表示用テキストの取得
        m_FuncCount = 1

        For i = 0 To configuredCount - 1

            funcKey = ""
            FZ_FormBase.FZ_FormBase.GetSystemData("PanDA", "SHORTCUT_FUNC" & Format(i, ""), funcKey)

            If funcKey = "SC_NONSTOP" Then
                Continue For
            End If

            If funcKey <> "" Then
                ' Each key is compared against every known shortcut ID; the first match is kept
                ' and the inner loop stops there.
                For j = 0 To GetShortcutCount() - 1
                    If funcKey = GetShortcutID(j) Then
                        m_FuncID(m_FuncCount) = funcKey
                        m_FuncName(m_FuncCount) = GetText(funcKey)     '←表示用テキストの取得
                        m_FuncCount += 1
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    '--------------------------

#Region " ポータル用"
#End Region

End Class
