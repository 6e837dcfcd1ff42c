' Fills the operation form's captions and selectors with localized text, and keeps the
' image-window layout, capture-mode labels and side panels in step with user actions. Each method
' that reads text calls OpenTextData with IDENT_FZMAIN before its GetText lookups. ImageWindowLoad
' counts the visible image windows, picks a layout from that count and then refreshes the unit
' list, judge, text and time windows. Shortcut buttons pass through one click handler that
' dispatches on a function ID string; most actions pause measurement around a modal dialog.
' Repeated measurement is paced by a timer that only measures again after the display event has
' reset a shared flag.
Imports FZ_CustomControl
Imports FZ_Main
Imports FZ_Main.FZ_MainForm
Imports FZ_FormBase.FZ_FormBase
Imports FZ_PanDAForm.FZ_PanDAForm
Imports FZ_PanDASupport
Partial Public Class FZ_SimpleOperationForm
    Inherits FZ_Main.FZ_MainForm

#Region " Windows フォーム デザイナで生成されたコード "


#End Region


    ''' <summary>
    ''' Items are appended without clearing, so a second call would list every entry twice.
    ''' ChangeNumOfDispImages later selects entries by matching these same GetText results, so the
    ''' captions must come from the same text set.
    ''' </summary>
    Friend Sub SetupMenuLabel()
        Call OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)

        lblOperatingMsg.text = GetText("StsOperating")            '動作状況

        btnPanel0.text = GetText("OpePnlBtnPreview")              '画像プレビュー
        btnPanel1.text = GetText("OpePnlBtnFlow")                 '処理フロー
        btnPanel2.text = GetText("OpePnlBtnDetail")               '検査詳細結果
        btnPanel3.text = GetText("OpePnlBtnWndNavi")              '入力画像ナビゲーション

        lblImgLayout.text = GetText("MenuDisplayNumber")          '表示数
        ' The order of these four Add calls fixes the combo index of each layout choice.
        cmbDispNum.Items.Add(GetText("MenuOneImage"))             '1画面
        cmbDispNum.Items.Add(GetText("MenuTwoImages"))            '2画面
        cmbDispNum.Items.Add(GetText("MenuFourImages"))           '4画面
        cmbDispNum.Items.Add(GetText("MenuThumbnail"))            'サムネイル表示
        cmbDispNum.SelectedIndex = 0
        lblActiveView.text = GetText("ImageDisplayActive")        '選択状態
        lblActiveViewNo.text = GetText("ImageDisplayActive0")
        chkApplyAll.Text = GetText("ImageDisplayApplyAll")        '実行中は全てに適用
        lblImageModeMsg.text = GetText("MenuImageMode")           '画像の取り方
        lblSubImageMsg.text = GetText("ImageDisplaySubImage")     '画面切替
        lblPosition.text = GetText("MenuPositionView")            '画像表示位置
        ' The order of these additions fixes each sub-image choice's combo index; index 0 is the
        ' input image.
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo0"))   '入力画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo1"))   '反転２値画
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo2"))   '変倍画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo3"))   '移動補正画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo4"))   '抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo5"))   '変換画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo6"))   '２値画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo7"))   '色成分１画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo8"))   '色成分２画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo9"))   '色成分３画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo10"))  '[R]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo11"))  '[G]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo12"))  '[B]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo13"))  '[H]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo14"))  '[S]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo15"))  '[V]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo16"))  '[Y]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo17"))  '[I]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo18"))  '[Q]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo19"))  '[L]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo20"))  '[a]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo21"))  '[b]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo22"))  '[R-G]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo23"))  '[R-B]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo24"))  '[G-B]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo25"))  '[R-(G+B)/2]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo26"))  '[G-(R+B)/2]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo27"))  '[B-(R+G)/2]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo28"))  '[I-(R+G+B)/3]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo29"))  '[Hue-Hue]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo30"))  '[Sat-Sat]抽出画像
        cmbSubImage.Items.Add(GetText("ImageDisplaySubImgNo31"))  '[Val-Val]抽出画像
        cmbSubImage.SelectedIndex = 0

        btnPanel4.text = GetText("OpePnlBtnAdjustment")           '基本調整情報

        btnCallExt_base.text = GetText("OpePnlAdjustForm")          '基本調整情報 Addive．．．

        lblLogError.Text = GetText("ErrorLogging")                   'ログ記録処理異常
        lblPLCError.Text = GetText("ErrorPLCLink")                   'ＰＬＣ連動処理異常
    End Sub


    ''' <summary>
    ''' Shows the chosen capture mode on lblImgMode, then refreshes the per-window mode labels for
    ''' as many windows as the current layout shows.
    ''' </summary>
    Private Sub SetImageModeControl(ByVal mode As FZ_SharedClass.IMG_MODE)
        ' The starting value of 1 is always replaced by the Select below.
        Dim intCnt As Integer = 1       'カウント

        Call OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)
        '画像取込モード
        Select Case mode
            Case FZ_SharedClass.IMG_MODE.Through 'スルー(常に)
                lblImgMode.Text = GetText("MenuThrough")
            Case FZ_SharedClass.IMG_MODE.Freeze  'フリーズ
                lblImgMode.Text = GetText("MenuFreeze")
            Case Else                            'NG時のみ
                lblImgMode.Text = GetText("MenuLastNG")
        End Select

        '表示数
        Select Case ImageLayout
            ' intCnt is the last window index passed to DispImageMode: 0 shows one label, 1 shows
            ' two, and 3 shows four for any other layout.
            Case DISP_NUM.OneImage   '1画面表示
                intCnt = 0
            Case DISP_NUM.TwoImages   '2画面表示
                intCnt = 1
            Case Else
                intCnt = 3
        End Select
        Call DispImageMode(intCnt)

    End Sub

    ''' <summary>
    ''' Applies the mode to the image windows first and then updates the labels, so the labels read
    ''' back modes that are already set.
    ''' </summary>
    Friend Sub ChangeImageMode(ByVal mode As FZ_SharedClass.IMG_MODE, Optional ByVal all As Boolean = False)
        Call SetWndImageMode(mode, all)
        Call SetImageModeControl(mode)
    End Sub

    ''' <summary>
    ''' Selects the combo entry by its text, not by its index, and records the layout in
    ''' ImageLayout. Any value other than one or two images, including the thumbnail choice, is
    ''' treated as four images.
    ''' </summary>
    Friend Sub ChangeNumOfDispImages(ByVal num As DISP_NUM)
        Call OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)
        Select Case num
            Case DISP_NUM.OneImage
                cmbDispNum.SelectedItem = GetText("MenuOneImage")             '1画面
                ImageLayout = DISP_NUM.OneImage
            Case DISP_NUM.TwoImages
                cmbDispNum.SelectedItem = GetText("MenuTwoImages")            '2画面
                ImageLayout = DISP_NUM.TwoImages
            Case Else
                cmbDispNum.SelectedItem = GetText("MenuFourImages")           '4画面
                ImageLayout = DISP_NUM.FourImages
        End Select
    End Sub

    ''' <summary>
    ''' Window 0 gets the detail caption, and windows 1 to 4 get captions Active0 to Active3, one
    ''' suffix lower than the window number. A number outside 0 to 4 leaves the label unchanged.
    ''' </summary>
    Private Sub SetLblActiveViewNo(ByVal WindowNo As Integer)
        'active番号設定
        If WindowNo >= 0 And WindowNo <= 4 Then
            Call OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)
            Select Case WindowNo
                Case 0
                    lblActiveViewNo.Text = GetText("ImageDisplayActiveDetail")
                Case 1
                    lblActiveViewNo.Text = GetText("ImageDisplayActive0")
                Case 2
                    lblActiveViewNo.Text = GetText("ImageDisplayActive1")
                Case 3
                    lblActiveViewNo.Text = GetText("ImageDisplayActive2")
                Case 4
                    lblActiveViewNo.Text = GetText("ImageDisplayActive3")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Toggles the control panel, resizes the image area to match, lays the image windows out
    ''' again, and enables the detail result panel only when panel 2 and the control panel are both
    ''' open.
    ''' </summary>
    Private Sub PnlCtrlOnButton()
        Call SetPnlCtrlOpened()
        Call SwitchPnlCtrlShowed()
        Call SetSizeWndPnl()
        Call ChangeImageLayout(pnlImageWindow)
        pnlDetailResult.Enabled = m_pnlOpened(2) And m_pnlCtrlOpened
    End Sub

    ''' <summary>
    ''' Each panel button marks its own panel index (0 to 4) as opened, recalculates and rebuilds
    ''' the panel layout, and only then resizes the image area, so the size follows the new layout.
    ''' </summary>
    Private Sub PreviewOnButton()
        Call SetPnlOpened(0)
        Call CalcPnl()
        Call SetPnlRestructuredA()
        Call SetSizeWndPnl()
    End Sub

    Private Sub FlowOnButton()
        Call SetPnlOpened(1)
        Call CalcPnl()
        Call SetPnlRestructuredA()
        Call SetSizeWndPnl()
    End Sub

    Private Sub DetailOnButton()
        Call SetPnlOpened(2)
        Call CalcPnl()
        Call SetPnlRestructuredA()
        Call SetSizeWndPnl()
        ' Panel index 2 is the detail panel; its result area is usable only while it is open.
        pnlDetailResult.Enabled = m_pnlOpened(2)
    End Sub

    Private Sub WindowNaviOnButton()
        Call SetPnlOpened(3)
        Call CalcPnl()
        Call SetPnlRestructuredA()
        Call SetSizeWndPnl()
    End Sub

    Private Sub AdjustmentOnButton()
        Call SetPnlOpened(4)
        Call CalcPnl()
        Call SetPnlRestructuredA()
        Call SetSizeWndPnl()
    End Sub


    '　処理概要　：　イメージウィンドウのロード
    '　関数名称　：　ImageWindowLoad
    '　備考　　　：
    '　　① 表示数ウィンドウ数を計算する．
    '　　② 表示数ウィンドウ数にあった表示レイアウト(１，２，４)を行う．
    '　　③ 全てのウィンドウの表示制御を行う．
    Private Sub ImageWindowLoad()
        ' Receives the active unit number from GetTextWindow before MakeUnitList rebuilds the
        ' list, so focus can be restored afterwards.
        Dim activeUnitNo As Integer          'テキストウインドウのユニット番号
        Dim textWindowVisible As Integer     'テキストウインドウの表示状態
        Dim WndVisible As Integer
        Dim i As Integer
        Dim SelectNo As Integer              'select win no

        ' Counts how many of the five image windows (indexes 0 to 4) are visible after each one
        ' reloads its state.
        WndVisible = 0      '表示ウィンドウCnt
        '①  イメージウィンドウの数
        For i = 0 To 4
            wndImage(i).GetImageWindow()
            If wndImage(i).Visible Then WndVisible = WndVisible + 1
        Next i
        '前選択状態とテキスト表示ウィンドウの表示を取得する．
        Call GetTextWindow(activeUnitNo, textWindowVisible)
        'ユニットリストを作成する．
        MakeUnitList()
        '表示レイアウトの設定
        Select Case WndVisible
            ' One visible window gives the single layout with one mode label; two gives two
            ' labels; four or five gives the four-image layout with four labels.
            Case 1
                Call ChangeNumOfDispImages(DISP_NUM.OneImage)
                Call DispImageMode(0)
            Case 2
                Call ChangeNumOfDispImages(DISP_NUM.TwoImages)
                Call DispImageMode(1)
            Case 4, 5
                Call ChangeNumOfDispImages(DISP_NUM.FourImages)
                Call DispImageMode(3)
            ' Zero or three visible windows fall back to the one-image layout but still show two
            ' mode labels; for example, three windows visible gives the single layout with labels
            ' for windows 1 and 2.
            Case Else
                Call ChangeNumOfDispImages(DISP_NUM.OneImage)
                Call DispImageMode(1)
        End Select
        '②  表示数に沿ってイメージウィンドウのレイアウトの設定
        Call ChangeImageLayout(pnlImageWindow)
        ' Focus and selection are restored from the text window's active unit, read before the
        ' unit list was rebuilt.
        Call UnitListSetFocus(activeUnitNo, False, False)
        Call UnitListSelectedDisplay()
        ' Judgeウィンドウを更新する
        Call RefreshJudgeWindow()
        ' テキストウィンドウを更新する
        Call RefreshTextWindow()
        Call RefreshTimeWindow()
        'シーングループ選択状態
        SelectNo = GetSceneGroupNo()
        ' Scene group and scene labels read "number.title", for example 2 with title X gives
        ' "2.X".
        lblSceneGroup.Text = String.Format("{0}.{1}", SelectNo, GetSceneGroupTitle(SelectNo))
        SelectNo = GetSceneNo()
        lblScene.Text = String.Format("{0}.{1}", SelectNo, GetSceneTitle(SelectNo))
    End Sub


    '　処理概要　：　表示中の画像ウィンドウの画像取込モードを表示する．
    '　関数名称　：　DispImageMode
    '　引数名　 　　＜型＞　：　＜有効範囲＞：＜内容＞
    '　　display　    　Integer　　　 IN　　 : 表示する最後のウィンドウ番号
    Private Sub DispImageMode(ByVal display As Integer)
        ' Label n describes wndImage(n + 1), prefixed with n, so "0:" is the first window after
        ' index 0. display must be 3 or less, because strWndMode holds four entries.
        Dim wndCnt      As Integer      'ウィンドウカウント

        Call OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)
        ' Entries that the loop does not fill stay empty, and their labels are hidden below; with
        ' display = 1, labels 0 and 1 show and labels 2 and 3 are hidden.
        Dim strWndMode() As String = {"", "", "", ""}
        For wndCnt = 0 To display
            Select Case wndImage(wndCnt + 1).ImageMode
                Case FZ_SharedClass.IMG_MODE.Through 'スルー(常に)
                    strWndMode(wndCnt) = CStr(wndCnt) & ":" & GetText("MenuThrough")
                Case FZ_SharedClass.IMG_MODE.Freeze  'フリーズ
                    strWndMode(wndCnt) = CStr(wndCnt) & ":" & GetText("MenuFreeze")
                Case Else                            'NG時のみ
                    strWndMode(wndCnt) = CStr(wndCnt) & ":" & GetText("MenuLastNG")
            End Select
        Next
        lblImageMode.Text = strWndMode(0)
        lblImageMode.Visible = (lblImageMode.Text <> "")
        lblImageMode1.Text = strWndMode(1)
        lblImageMode1.Visible = (lblImageMode1.Text <> "")
        lblImageMode2.Text = strWndMode(2)
        lblImageMode2.Visible = (lblImageMode2.Text <> "")
        lblImageMode3.Text = strWndMode(3)
        lblImageMode3.Visible = (lblImageMode3.Text <> "")
    End Sub

    ''' <summary>
    ''' The image area always leaves 80 pixels of height; in width it gives up PNL_WIDTH while the
    ''' control panel is open, and 20 pixels while it is closed.
    ''' </summary>
    Private Sub SetSizeWndPnl()
        If m_pnlCtrlOpened Then
            pnlImageWindow.Size = New Size(pnlForm.Size.Width - PNL_WIDTH, pnlForm.Size.Height - 80)

        Else
            pnlImageWindow.Size = New Size(pnlForm.Size.Width - 20, pnlForm.Size.Height - 80)
        End If
    End Sub

    'Call External Function ImageButton Click Process
    Private Sub btnCallExtFnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCallExtFncEvents.Click
        ' Dispatches a shortcut button by reading the index at the end of its name and looking up
        ' the function ID at that index in m_FuncID.
        Dim btnCall As FZ_CustomControl.ImageButton  'Call ImageBitton object
        Dim BtnIdx As Integer                        'Button array index
        Dim FuncID As String                         'Function identify string

        'シェアリング機能処理
        If String.Compare(sender.ToString, "FZ_CustomControl.ImageButton") = 0 Then

            btnCall = CType(sender, FZ_CustomControl.ImageButton)

            'ImageButton NameからArray Indexを取得する
            BtnIdx = Val(Replace(btnCall.Name, BTN_SHORTCUT_NAME, ""))
            FuncID = m_FuncID(BtnIdx)
            Call OpenTextData(FZ_PanDASupport.FZ_SharedClass.IDENT_FZMAIN)

            'メインフォーム機能制御
            Select Case FuncID

                '終了
                Case "SC_OPERATION"
                    ' Leaving requires the SwitchAdjust password; if it is refused, nothing
                    ' changes.
                    If FZ_SharedClass.PasswordEntry(FZ_PanDASupport.FZ_SharedClass.PASSWORD_BIT.SwitchAdjust) = False Then Exit Sub

                    ' ExitCode -1 is set before Close, so whatever reads it after the form closes
                    ' sees this value.
                    Me.ExitCode = -1
                    Me.Close()

                    '単位検査
                Case "SC_MEASURE"                 '単位検査
                    ' Any exception from a single measurement is reported with the memory error
                    ' text instead of being passed to the caller.
                    Try
                        FZ_MainForm.Measure(0)
                    Catch ex As Exception
                        Dim title As String = GetText("ErrorTitle")
                        Dim msg As String = GetText("ErrorMemory1") & vbCrLf & GetText("ErrorMemory2")
                        FZ_PanDASupport.FZ_SharedClass.ShowMsg(title, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK, False)
                    End Try


                    'シーン切り替え
                Case "SC_SCNCHANGE"
                    ' Measurement is stopped and the background hidden for the whole time the
                    ' dialog is open; both are restored in reverse order after Dispose, so
                    ' measuring restarts only once the dialog has gone.
                    Dim myForm As New FZ_PanDASupport.SceneSwitchForm
                    FZ_MainForm.MeasureStop()                                 'システム停止
                    Call HideBackground(True, False)
                    myForm.ShowDialog()
                    myForm.Dispose()
                    Call HideBackground(False, False)
                    FZ_MainForm.MeasureStart()                                'システム実行

                    '煮詰/ﾊﾟﾗﾒｰﾀチェック
                Case "SC_NONSTOP"       'Btn Comment･･･
                    '行う処理が無い

                    'パラメータ保存
                Case "SC_DATASAVE"
                    ' Saving runs only on a Yes answer, through SaveProgressForm calling
                    ' SaveSettingProcess; measurement restarts whichever answer is given.
                    FZ_MainForm.MeasureStop()                                 'システム停止
                    Call HideBackground(True, False)
                    Dim title As String = GetText("SaveDataTitle")             'パラメータ保存
                    Dim msg As String = GetText("SaveDataConfirm")             'システムに記憶されている現在のパラメータを保存します。
                    If FZ_PanDASupport.FZ_SharedClass.ShowMsg(title, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.YES_NO, False) = Windows.Forms.DialogResult.Yes Then
                        Dim fm As New FZ_PanDASupport.SaveProgressForm(AddressOf SaveSettingProcess, Nothing, 1, 1)
                        fm.ShowDialog()
                        fm.Dispose()
                    End If
                    Call HideBackground(False, False)
                    FZ_MainForm.MeasureStart()                                'システム実行

                    'ﾛｸﾞ記録画像保存
                Case "SC_SAVELOGIMG"
                    ' The last logging image is saved while measurement is stopped, without hiding
                    ' the background.
                    FZ_MainForm.MeasureStop()                                 'システム停止
                    FZ_PanDASupport.SaveLastLoggingImage.SaveImage()
                    FZ_MainForm.MeasureStart()                                'システム実行

                    '画像取込モード
                Case "SC_IMAGEMODE"
                    ' Does nothing when ActiveImageNo is 0. Otherwise the dialog opens with the
                    ' active window's mode, and on OK the new mode goes only to SetWndImageMode
                    ' with all set to False.
                    If ActiveImageNo <> 0 Then
                        Dim myForm As New FZ_PanDASupport.ChangeImageModeForm(wndImage(ActiveImageNo).ImageMode)
                        If myForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                            Call SetWndImageMode(myForm.mode, False)
                            Call SetImageModeControl(myForm.mode)
                        End If
                        myForm.Dispose()
                    End If

                    '画像拡大表示
                Case "SC_IMAGEZOOM"
                    ' Windows 1 to 4 are each toggled on their own, so they stay in step only if
                    ' they started the same. The button image follows window 1.
                    Dim cn As Integer
                    For cn = 1 To 4
                        wndImage(cn).ZoomEnabled = Not wndImage(cn).ZoomEnabled
                    Next
                    If wndImage(1).ZoomEnabled Then
                        btnCall.ImageEnabledOFF = ButtonImageList.Images.Item(1)
                    Else
                        btnCall.ImageEnabledOFF = Nothing
                    End If

                    '検査データのクリア
                Case "SC_CLRMEASURE"
                    FZ_MainForm.MeasureStop()                                 'システム停止
                    Call HideBackground(True, False)
                    Dim title As String = GetText("CrearMeasurementTitle")     '検査データクリア
                    Dim msg As String = GetText("CrearMeasurementConfirm")     '全ての検査データをクリアします。
                    If FZ_PanDASupport.FZ_SharedClass.ShowMsg(title, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK_CANCEL, False) = Windows.Forms.DialogResult.OK Then
                        FZ_MainForm.ClearMeasureData()                        '検査データ削除
                        RefreshTextWindow()                                'テキストウィンドウをクリアする
                        RefreshJudgeWindow()                               'Judgeウィンドウをクリアする
                    End If
                    Call HideBackground(False, False)
                    FZ_MainForm.MeasureStart()                                'システム実行

                    'ﾛｸﾞ記録画像クリア
                Case "SC_CLRLOGIMAGE"
                    FZ_MainForm.MeasureStop()                                 'システム停止
                    Call HideBackground(True, False)
                    Dim title As String = GetText("CrearLoggingImageTitle")    '全ログ記録用画像クリア
                    Dim msg As String = GetText("CrearLoggingImageConfirm")    '全てのログ記録用画像をクリアします。
                    If FZ_PanDASupport.FZ_SharedClass.ShowMsg(title, msg, FZ_PanDASupport.ConfirmForm.BUTTON_TYPE.OK_CANCEL, False) = Windows.Forms.DialogResult.OK Then
                        ClearImageLogCount()
                    End If
                    Call HideBackground(False, False)
                    FZ_MainForm.MeasureStart()                                'システム実行

                    'システム情報
                Case "SC_SYSTEMINFO"
                    Dim myform As New FZ_PanDASupport.InformationForm
                    FZ_MainForm.MeasureStop()                                 'システム停止
                    Call HideBackground(True, False)
                    myform.ShowDialog()
                    myform.Dispose()
                    Call HideBackground(False, False)
                    FZ_MainForm.MeasureStart()                                'システム実行

                    '再起動
                Case "SC_REBOOT"
                    Dim myForm As New FZ_PanDASupport.RestartForm
                    FZ_MainForm.MeasureStop()                                 'システム停止
                    Call HideBackground(True, False)
                    myForm.ShowDialog()
                    myForm.Dispose()
                    Call HideBackground(False, False)
                    FZ_MainForm.MeasureStart()                                'システム実行

                    '繰り返し検査
                Case "SC_MEASURE_C"
                    ' Starting repeat measurement disables the other shortcut buttons and sets
                    ' m_DisplayExecuted so that the first timer tick measures at once. Stopping
                    ' turns the timer off before the flag and buttons are reset.
                    If m_RepeatMeasuring = False Then
                        m_RepeatMeasuring = True
                        SetSC_ButtonEnabled(False)
                        m_DisplayExecuted = True
                        btnCall.ImageEnabledOFF = ButtonImageList.Images.Item(1)

                        timPolling.Enabled = True
                    Else
                        timPolling.Enabled = False
                        m_RepeatMeasuring = False
                        SetSC_ButtonEnabled(True)
                        btnCall.ImageEnabledOFF = Nothing
                    End If
                Case "SC_CLRERROR"
                    ' Sets the PORT_ERROR signal of the ParallelIO port to off.
                    Call PutPort("ParallelIO", FZ_SharedClass.PORT_ERROR, FZ_SharedClass.PORT_SIGNAL_OFF)


                    '평행 I/O상태를 클리어한다.
                Case "SC_CLRPARALLEL"
                    ' All ParallelIO outputs are written as zero first, then the OR0 signal is set
                    ' to off on its own.
                    Call PutAll("ParallelIO", 0UI)
                    Call PutPort("ParallelIO", FZ_SharedClass.PORT_OR0, FZ_SharedClass.PORT_SIGNAL_OFF)


            End Select
        End If
    End Sub
    '　処理名　：　MeasureDisp1_MeasureDisp(Delegate定義
    '　関数名称　：　MeasureDisp1_MeasureDisp(Delegate定義
    '　備考　　　：  表示処理実行フラグを設定する
    Private Sub MeasureDisp1_MeasureDisp() Handles MeasureDisp1.MeasureDisp

        '表示処理実行フラグ
        m_DisplayExecuted = True

    End Sub

    ''' <summary>
    ''' Measures only when the display event has run since the last measurement. The flag is cleared
    ''' before Measure is called, so ticks that arrive while a result is still pending do nothing.
    ''' </summary>
    Private Sub timPolling_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timPolling.Tick

        '表示値毎に保持
        If m_DisplayExecuted = True Then            '前スレッド表示処理実行済 
            '表示処理実行フラグ
            m_DisplayExecuted = False

            '繰り返し検査
            FZ_MainForm.Measure(0)

        End If

    End Sub

    ''' <summary>
    ''' Called by SaveProgressForm during the data save. It saves the operation panel state first,
    ''' then returns True only when SaveSettingToFlash returns 0; any other result gives False.
    ''' </summary>
    Friend Function SaveSettingProcess(ByVal Count As Integer) As Boolean

        Call SaveOperationPnl()
        Select Case FZ_Main.FZ_MainForm.SaveSettingToFlash()
            Case 0
                '保存完了！
                Return True

        End Select

        Return False
    End Function


End Class
