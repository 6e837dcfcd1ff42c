' Lays out and enables the controls of the simple operation form. SetSC_ButtonEnabled turns the
' position radio buttons, the sub-image combo and the shortcut image buttons in gplPanel4 on or
' off together, using m_FuncID to look up each button's function. SetControlProperty loads a
' ControlProperty settings object and uses it to place the judgement window and size each status
' label, measuring text with a temporary Graphics. It also saves the two error-visibility settings
' in blnErrorVisible and blnErrorPLCVisible. GetSizeLabel and GetSizeGraphics turn a size code of
' 0, 1 or 2 into a font size or an image size.
Imports FZ_Main
Imports FZ_PanDAForm
Imports FZ_PanDASupport
Imports System.Drawing
Imports FZ_FormBase

Partial Public Class FZ_SimpleOperationForm
    Inherits FZ_Main.FZ_MainForm

#Region "定数・構造体・列挙体宣言"
    ' ショートカットボタン名

    ' ボタン名（ExtFnc1～）と対応する機能
    ' 0:MFC_SW_DISP_SCR
    ' 1:SC_MEASURE
    ' 2:SC_CHG_SCN
    ' 3:SC_CHG_SCN_GR
    ' 4:SC_CHG_EXTFNC
    ' 5:MFC_SCN_SAVE_U
    Private Enum BtnShortCutNum
        SwitchScreen = 0
        Measure = 1
        ChangeScene = 2
        ChangeGroup = 3
        NonstopMeasureOnOff = 4
        Save = 5
    End Enum

    ' 対応するフローコントロール名（ExtFnc1～）
    Public Enum OPE_PNLCTRL
        Preview = 0
        Flow = 1
        Detail = 2
        WindowNavi = 3
        Adjustment = 4
    End Enum

#End Region
#Region "変数宣言"
    ' ExtFnc文字列

    ' エラー表示可否フラグ
#End Region

#Region "機能ボタン操作"
    ''' <summary>
    ''' 機能ボタンの有効／無効設定
    ''' </summary>
    ''' <param name="isEnabled">True：有効/False：無効</param>
    ''' <remarks></remarks>
    Private Sub SetSC_ButtonEnabled(ByVal isEnabled As Boolean)

        ' The two position radio buttons and the sub-image combo take the same flag as the
        ' shortcut buttons, with no per-control exception.
        rdoPositionOn.Enabled = isEnabled
        rdoPositionOff.Enabled = isEnabled
        cmbSubImage.Enabled = isEnabled

        Dim ctrl As Control
        Dim FuncID As String
        ' 1..9 ボタン有効／無効設定
        For Each ctrl In gplPanel4.Controls
            ' Only children whose ToString is exactly the ImageButton type name are changed, so
            ' labels and other controls in the panel keep their state. The button's index into
            ' m_FuncID is the number left after removing BTN_SHORTCUT_NAME from its name: a name
            ' ending in 3 gives m_FuncID(3). If no number is left, Val returns 0 and the first
            ' entry is used.
            If 0 = String.Compare(ctrl.ToString(), "FZ_CustomControl.ImageButton") Then

                ' ExtFunc名取得
                FuncID = m_FuncID(Val(Replace(ctrl.Name, BTN_SHORTCUT_NAME, "")))

                ' 無効に設定されていた場合は更新しない
                If FuncID = "SC_MEASURE_C" Then
                    ' Buttons bound to SC_MEASURE_C keep their current Enabled state whatever
                    ' isEnabled is.
                    Continue For
                End If

                ' ボタン有効／無効設定
                ctrl.Enabled = isEnabled

            End If
        Next
    End Sub
#End Region

#Region "コントロール表示設定"
    ''' <summary>
    ''' コントロール表示設定
    ''' </summary>
    ''' <remarks>環境設定ファイル読込・判定結果・操作モード・シーン・エラー・画像モード</remarks>
    Private Sub SetControlProperty()

        Dim ctlProperty As ControlProperty
        Dim pntCtl As Point
        Dim intLblWid As Integer
        Dim textSize As SizeF
        textSize = New SizeF

        ' The settings are read again on every call, so each call to this routine picks up the
        ' current saved layout.
        ctlProperty = New ControlProperty
        ctlProperty.Load()
        Dim DGraph As Graphics
        ' This Graphics is used only for MeasureString and is disposed after the last label has
        ' been measured.
        DGraph = Me.CreateGraphics
        ' 判定結果表示
        If ctlProperty.JudgeResultFastVisible Then
            ' The window's top is raised by five pixels per size step. For example, top 100 with
            ' size code 2 gives y = 100 - 10 = 90, and GetSizeGraphics(2) gives a size of 90.
            FZ_PanDAForm.FZ_PanDAForm.SetJudgeWindow(pnlStatus.Handle,
                           CInt(ctlProperty.JudgeResultFastLeft),
                           CInt(ctlProperty.JudgeResultFastTop) - (CInt(ctlProperty.JudgeResultFastSize) * 5), GetSizeGraphics(ctlProperty.JudgeResultFastSize))
        Else
            ' When the window is hidden, no parent handle is passed, and it gets the fixed
            ' position 6, -5 and size 90.
            FZ_PanDAForm.FZ_PanDAForm.SetJudgeWindow(Nothing, 6, -5, 90)
        End If
        ' 操作モード
        lblOperatingMsg.Visible = ctlProperty.TranModeFastVisible
        pntCtl = New Point(ctlProperty.TranModeFastLeft, ctlProperty.TranModeFastTop)
        lblOperatingMsg.Location = pntCtl
        lblOperatingMsg.Font = New Font("Arial", GetSizeLabel(ctlProperty.TranModeFastSize), FontStyle.Regular)
        ' The label is fitted to its current text. The Single width and height are converted to
        ' whole pixels when they are assigned.
        textSize = DGraph.MeasureString(lblOperatingMsg.Text, lblOperatingMsg.Font)
        lblOperatingMsg.Width = textSize.Width
        lblOperatingMsg.Height = textSize.Height
        ' シーングループ
        lblSceneGroup.Font = New Font("Arial", GetSizeLabel(ctlProperty.SceneGroupFastSize), FontStyle.Regular)
        ' The label is right-aligned against a fixed sample text. Its left edge is the configured
        ' left plus the sample's width minus its own text's width. For example, left 10, sample
        ' 120 and text 80 give x = 50 and width 80, so the right edge stays at 130 whatever the
        ' text is. The height comes from the sample.
        textSize = DGraph.MeasureString("0.シーングループ 0", lblSceneGroup.Font)
        intLblWid = DGraph.MeasureString(lblSceneGroup.Text, lblSceneGroup.Font).Width
        lblSceneGroup.Visible = ctlProperty.SceneGroupFastVisible
        pntCtl = New Point(CInt(ctlProperty.SceneGroupFastLeft) + CInt(textSize.Width) - intLblWid, ctlProperty.SceneGroupFastTop)
        lblSceneGroup.Location = pntCtl
        lblSceneGroup.Width = intLblWid
        lblSceneGroup.Height = textSize.Height
        ' シーン
        lblScene.Font = New Font("Arial", GetSizeLabel(ctlProperty.SceneFastSize), FontStyle.Regular)
        ' Same right-alignment as the scene-group label, measured against the sample "1.シーン 0".
        textSize = DGraph.MeasureString("1.シーン 0", lblScene.Font)
        intLblWid = DGraph.MeasureString(lblScene.Text, lblScene.Font).Width
        lblScene.Visible = ctlProperty.SceneFastVisible
        pntCtl = New Point(CInt(ctlProperty.SceneFastLeft) + CInt(textSize.Width) - intLblWid, ctlProperty.SceneFastTop)
        lblScene.Location = pntCtl
        lblScene.Width = intLblWid
        lblScene.Height = textSize.Height

        ' エラー表示
        lblLogError.Visible = ctlProperty.ErrorFastVisible
        pntCtl = New Point(ctlProperty.ErrorFastLeft, ctlProperty.ErrorFastTop)
        lblLogError.Location = pntCtl
        lblLogError.Font = New Font("Arial", GetSizeLabel(ctlProperty.ErrorFastSize), FontStyle.Regular)
        textSize = DGraph.MeasureString(lblLogError.Text, lblLogError.Font)
        lblLogError.Width = textSize.Width
        lblLogError.Height = textSize.Height
        ' 応答エラー表示
        lblPLCError.Visible = False
        pntCtl = New Point(ctlProperty.PLCErrorFastLeft, ctlProperty.PLCErrorFastTop)
        lblPLCError.Location = pntCtl
        lblPLCError.Font = New Font("Arial", GetSizeLabel(ctlProperty.PLCErrorFastSize), FontStyle.Regular)
        textSize = DGraph.MeasureString(lblPLCError.Text, lblPLCError.Font)
        lblPLCError.Width = textSize.Width
        lblPLCError.Height = textSize.Height

        '画像モード
        lblImageMode.Visible = ctlProperty.Image0FastVisible

        pntCtl = New Point(ctlProperty.Image0FastLeft, ctlProperty.Image0FastTop)
        lblImageMode.Location = pntCtl
        lblImageMode.Font = New Font("Arial", GetSizeLabel(ctlProperty.Image0FastSize), FontStyle.Regular)
        ' The width comes from a fixed sample string rather than the label's own text, so the
        ' label keeps the same size when the mode text changes. The other three image-mode labels
        ' do the same.
        textSize = DGraph.MeasureString("9:カメラ画像 フリーズ", lblImageMode.Font)
        lblImageMode.Width = textSize.Width
        lblImageMode.Height = textSize.Height

        lblImageMode1.Visible = ctlProperty.Image1FastVisible

        pntCtl = New Point(ctlProperty.Image1FastLeft, ctlProperty.Image1FastTop)
        lblImageMode1.Location = pntCtl
        lblImageMode1.Font = New Font("Arial", GetSizeLabel(ctlProperty.Image1FastSize), FontStyle.Regular)
        textSize = DGraph.MeasureString("9:カメラ画像 フリーズ", lblImageMode1.Font)
        lblImageMode1.Width = textSize.Width
        lblImageMode1.Height = textSize.Height

        lblImageMode2.Visible = ctlProperty.Image2FastVisible
        pntCtl = New Point(ctlProperty.Image2FastLeft, ctlProperty.Image2FastTop)
        lblImageMode2.Location = pntCtl
        lblImageMode2.Font = New Font("Arial", GetSizeLabel(ctlProperty.Image2FastSize), FontStyle.Regular)
        textSize = DGraph.MeasureString("9:カメラ画像 フリーズ", lblImageMode2.Font)
        lblImageMode2.Width = textSize.Width
        lblImageMode2.Height = textSize.Height

        lblImageMode3.Visible = ctlProperty.Image3FastVisible
        pntCtl = New Point(ctlProperty.Image3FastLeft, ctlProperty.Image3FastTop)
        lblImageMode3.Location = pntCtl
        lblImageMode3.Font = New Font("Arial", GetSizeLabel(ctlProperty.Image3FastSize), FontStyle.Regular)
        textSize = DGraph.MeasureString("9:カメラ画像 フリーズ", lblImageMode3.Font)
        lblImageMode3.Width = textSize.Width
        lblImageMode3.Height = textSize.Height
        DGraph.Dispose()

        'エラー表示フラグ
        blnErrorVisible = ctlProperty.ErrorFastVisible

        '応答エラー表示フラグ
        blnErrorPLCVisible = ctlProperty.PLCErrorFastVisible
    End Sub

    ''' <summary>
    ''' Maps a size code to a font point size: 0 gives 10, 1 gives 18 and 2 gives 50. Any other
    ''' code, including negative ones, falls back to 18, the same as 1.
    ''' </summary>
    Private Function GetSizeLabel(ByVal code As Integer) As Integer

        Dim FontSize As Integer
        Select Case code
            Case 2
                FontSize = 50
            Case 1
                FontSize = 18
            Case 0
                FontSize = 10
            Case Else
                FontSize = 18

        End Select
        Return FontSize
    End Function

    ''' <summary>
    ''' Maps a size code to the judgement window size: 0 gives 13, 1 gives 30 and 2 gives 90. Any
    ''' other code gives 30, the same as 1.
    ''' </summary>
    Private Function GetSizeGraphics(ByVal code As Integer) As Integer

        Dim ImageSize As Integer
        Select Case code
            Case 2
                ImageSize = 90
            Case 1
                ImageSize = 30
            Case 0
                ImageSize = 13
            Case Else
                ImageSize = 30

        End Select
        Return ImageSize
    End Function
#End Region

End Class
