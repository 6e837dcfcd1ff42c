' Shows and edits the per-part light gain values for one camera, chosen by the light type that
' GetCameraInfo reports. InitControl must run first, because it stores the parent form that
' supplies the texts and the unit data. DataLoad then picks the camera, shows or hides the
' controls, reads the stored gains and builds the list through UpdateList, and only after that
' sets bInit so the event handlers start acting. The pattern button copies rows of the fixed
' tables into the list, the slider changes the focused part, and every change is written back at
' once through SaveLightGain. The turn button cycles the picture and remembers the chosen image
' per camera in selectImageIndexTable.
Imports ProcItemForm.ProcItemForm
Imports FZ_FormBase.FZ_FormBase

Public Class LightSettingControl

#Region "定数定義"
    ''' <summary>
    ''' These values are compared with the result of GetCameraInfo for CameraInfoKind.LightType,
    ''' and any other value is treated as no adjustable light.
    ''' </summary>
    Public Enum LightKind
        None = 0
        Intel_8 = 1
        Intel_4 = 2
        MG_WAVE = 10
        LTC20 = 100
        LTC50 = 101
    End Enum
#End Region

    '--------------------------------------
    ' メンバー変数定義
    '--------------------------------------
#Region "メンバー変数定義"
    ''' <summary>
    ''' Stays False until the first DataLoad finishes, so handlers ignore events raised while that
    ''' first load fills the list and slider. Nothing sets it back to False, so it does not shield
    ''' later loads.
    ''' </summary>
    Private bInit As Boolean = False
    ''' <summary>
    ''' Camera whose data is shown; it is the suffix of the "lightGain" and "lightMgWave" unit-data
    ''' keys and the key in selectImageIndexTable.
    ''' </summary>
    Private iCameraNo As Integer = 0
    ''' <summary>
    ''' Raw value from GetCameraInfo, compared against LightKind members; unmatched values mean no
    ''' adjustable light.
    ''' </summary>
    Private iLightKind As Integer = 0
    ''' <summary>
    ''' -1 means no pattern chosen yet, so the first pattern-button press after DataLoad selects row
    ''' 0.
    ''' </summary>
    Private iSelectPattern As Integer = -1
    Private parentForm As ProcItemForm.ProcItemForm = Nothing
    ''' <summary>
    ''' Maps camera number to the image-list index last shown, kept across DataLoad calls so each
    ''' camera's picture is restored.
    ''' </summary>
    Private selectImageIndexTable As New Hashtable


#End Region

    '----------------------------------
    ' 照明種類ごとのパターン定義
    '----------------------------------
    Private PaternIntel As Integer(,) = New Integer(,) {
                                                            {&H80, &H80, &H80, &H80, &H80, &H80, &H80, &H80}, _
                                                            {&HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF, &HFF}, _
                                                            {&H80, &H80, &H80, &H80, &H00, &H00, &H00, &H00}, _
                                                            {&HFF, &HFF, &HFF, &HFF, &H00, &H00, &H00, &H00}, _
                                                            {&H00, &H00, &H00, &H00, &H80, &H80, &H80, &H80}, _
                                                            {&H00, &H00, &H00, &H00, &HFF, &HFF, &HFF, &HFF}, _
                                                            {&HFF, &H00, &HFF, &H00, &HFF, &H00, &HFF, &H00}, _
                                                            {&H00, &HFF, &H00, &HFF, &H00, &HFF, &H00, &HFF}, _
                                                            {&HFF, &H00, &H00, &H00, &H00, &H00, &H00, &H00}, _
                                                            {&H00, &HFF, &H00, &H00, &H00, &H00, &H00, &H00}, _
                                                            {&H00, &H00, &HFF, &H00, &H00, &H00, &H00, &H00}, _
                                                            {&H00, &H00, &H00, &HFF, &H00, &H00, &H00, &H00}, _
                                                            {&H00, &H00, &H00, &H00, &HFF, &H00, &H00, &H00}, _
                                                            {&H00, &H00, &H00, &H00, &H00, &HFF, &H00, &H00}, _
                                                            {&H00, &H00, &H00, &H00, &H00, &H00, &HFF, &H00}, _
                                                            {&H00, &H00, &H00, &H00, &H00, &H00, &H00, &HFF}, _
                                                            {&H00, &H00, &H00, &H00, &H00, &H00, &H00, &H00}}

    ''' <summary>
    ''' Three rows of one column, so an MG_WAVE list has a single part in the 0-255 slider range.
    ''' </summary>
    Private PaternMG As Integer(,) = New Integer(,) {
                                                            {&H80}, _
                                                            {&HFF}, _
                                                            {&H00}}

    ''' <summary>
    ''' Sixteen rows of five columns; every value lies within the 0-7 range UpdateList sets for LTC
    ''' lights.
    ''' </summary>
    Private PaternLTC20 As Integer(,) = New Integer(,) {
                                                            {5, 0, 0, 0, 0}, _
                                                            {0, 3, 3, 3, 3}, _
                                                            {0, 7, 7, 7, 7}, _
                                                            {0, 7, 0, 7, 0}, _
                                                            {2, 7, 2, 7, 2}, _
                                                            {0, 0, 7, 0, 7}, _
                                                            {2, 2, 7, 2, 7}, _
                                                            {0, 7, 0, 0, 0}, _
                                                            {0, 0, 7, 0, 0}, _
                                                            {0, 0, 0, 7, 0}, _
                                                            {0, 0, 0, 0, 7}, _
                                                            {5, 1, 1, 1, 1}, _
                                                            {5, 2, 2, 2, 2}, _
                                                            {1, 7, 7, 7, 7}, _
                                                            {2, 7, 7, 7, 7}, _
                                                            {0, 0, 0, 0, 0}}


    ''' <summary>
    ''' Sixteen rows of eight columns, with values inside the 0-7 LTC slider range.
    ''' </summary>
    Private PaternLTC50 As Integer(,) = New Integer(,) {
                                                            {&H7, &H7, &H7, &H7, &H7, &H7, &H7, &H7}, _
                                                            {&H4, &H4, &H4, &H4, &H0, &H0, &H0, &H0}, _
                                                            {&H7, &H7, &H7, &H7, &H0, &H0, &H0, &H0}, _
                                                            {&H0, &H0, &H0, &H0, &H4, &H4, &H4, &H4}, _
                                                            {&H0, &H0, &H0, &H0, &H7, &H7, &H7, &H7}, _
                                                            {&H7, &H0, &H7, &H0, &H7, &H0, &H7, &H0}, _
                                                            {&H0, &H7, &H0, &H7, &H0, &H7, &H0, &H7}, _
                                                            {&H7, &H0, &H0, &H0, &H0, &H0, &H0, &H0}, _
                                                            {&H0, &H7, &H0, &H0, &H0, &H0, &H0, &H0}, _
                                                            {&H0, &H0, &H7, &H0, &H0, &H0, &H0, &H0}, _
                                                            {&H0, &H0, &H0, &H7, &H0, &H0, &H0, &H0}, _
                                                            {&H0, &H0, &H0, &H0, &H7, &H0, &H0, &H0}, _
                                                            {&H0, &H0, &H0, &H0, &H0, &H7, &H0, &H0}, _
                                                            {&H0, &H0, &H0, &H0, &H0, &H0, &H7, &H0}, _
                                                            {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H7}, _
                                                            {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0}}





    '----------------------------------
    ' コンストラクタ
    ' 概要：インスタンス生成時に初期化処理を行う
    ' 戻値：なし
    ' 備考：なし
    '----------------------------------
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    '----------------------------------
    ' 回転ボタンクリック
    ' 概要:
    ' 戻値:
    ' 備考:なし
    '----------------------------------
    Private Sub btnTurn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurn.Click

        ' Before the first DataLoad, no light type or image list has been chosen.
        If bInit = False Then Exit Sub


        Dim iMaxNum As Integer
        Dim imgList As ImageList = Nothing

        ' Only the four supported light families have a picture list; any other type leaves the
        ' picture unchanged.
        Select Case iLightKind
            Case LightKind.Intel_4, LightKind.Intel_8
                imgList = imglstIntel
            Case LightKind.MG_WAVE
                imgList = imglstMG
            Case LightKind.LTC20
                imgList = imglstLTC20
            Case LightKind.LTC50
                imgList = imglstLTC50
            Case Else
                Exit Sub
        End Select

        iMaxNum = imgList.Images.Count

        ' With a single image there is nothing to cycle through.
        If iMaxNum > 1 Then
            Dim imageIndex As Integer = 0
            ' A camera with no entry starts at 0, so the first press shows image 1.
            If selectImageIndexTable.ContainsKey(iCameraNo) = True Then
                imageIndex = CType(selectImageIndexTable.Item(iCameraNo), Integer)
            End If
            imageIndex += 1
            ' Wraps around, for example with 3 images index 2 becomes 3 and then 0.
            If imageIndex >= iMaxNum Then imageIndex = 0
            ' Stored so DataLoad shows the same image the next time this camera is loaded.
            selectImageIndexTable.Item(iCameraNo) = imageIndex
            picImage.Image = imgList.Images(imageIndex)
        End If

    End Sub

    '----------------------------------
    ' リストビュー選択クリック
    ' 概要:
    ' 戻値:
    ' 備考:なし
    '----------------------------------
    Private Sub lstLightSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstLightSetting.SelectedIndexChanged
        ' Skips events raised while the list is empty or before the first load.
        If lstLightSetting.Items.Count = 0 Or bInit = False Then
            Exit Sub
        End If
        ' FocusedItem is Nothing when no item has focus; the resulting exception is swallowed and
        ' the label and slider stay as they were.
        Try
            Dim nowIndex As Integer = lstLightSetting.FocusedItem.Index
            '選択値を取得してコントロールにセット
            Me.lblPartsNo.Text = lstLightSetting.Items.Item(nowIndex).Text
            ' Val reads the leading number of the adjustment column, giving 0 if the text is not
            ' numeric.
            Me.sldPartsValue.Measurement = Val(lstLightSetting.Items.Item(nowIndex).SubItems(1).Text)
        Catch ex As Exception

        End Try
    End Sub

    '----------------------------------
    ' パターン選択クリック
    ' 概要:
    ' 戻値:
    ' 備考:なし
    '----------------------------------
    Private Sub btnSelectPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectPattern.Click

        '初期化されていなければ、何もしない
        If bInit = False Then Exit Sub

        ' The pattern count is the table's row count: 17 for Intel, 3 for MG_WAVE, 16 for LTC20
        ' and LTC50.
        Dim iPatternCount As Integer = 0

        '選択されているパターン番号の決定
        Select Case iLightKind
            Case LightKind.Intel_4, LightKind.Intel_8
                iPatternCount = PaternIntel.GetLength(0)
            Case LightKind.MG_WAVE
                iPatternCount = PaternMG.GetLength(0)
            Case LightKind.LTC20
                iPatternCount = PaternLTC20.GetLength(0)
            Case LightKind.LTC50
                iPatternCount = PaternLTC50.GetLength(0)
            Case Else
                Exit Sub
        End Select

        ' Advances cyclically, for example with 16 LTC20 rows pattern 15 wraps back to 0, and -1
        ' after DataLoad becomes 0.
        If iSelectPattern >= iPatternCount - 1 Then
            iSelectPattern = 0
        Else
            iSelectPattern = iSelectPattern + 1
        End If

        ' Shows the zero-based row number just chosen.
        Me.lblPatternNo.Text = iSelectPattern.ToString

        'パターンを選択されたデータからリスト変換
        With Me.lstLightSetting
            Dim i As Integer
            Select Case iLightKind
                Case LightKind.Intel_4, LightKind.Intel_8
                    ' The list has as many items as the table has columns, as built by UpdateList,
                    ' so the column index stays in range.
                    For i = 0 To Me.lstLightSetting.Items.Count - 1
                        .Items(i).SubItems(1).Text = PaternIntel(iSelectPattern, i).ToString
                    Next
                Case LightKind.MG_WAVE
                    ' MG_WAVE has only one part, so only item 0 is set.
                    .Items(0).SubItems(1).Text = PaternMG(iSelectPattern, 0).ToString
                Case LightKind.LTC20
                    For i = 0 To Me.lstLightSetting.Items.Count - 1
                        .Items(i).SubItems(1).Text = PaternLTC20(iSelectPattern, i).ToString
                    Next
                Case LightKind.LTC50
                    For i = 0 To Me.lstLightSetting.Items.Count - 1
                        .Items(i).SubItems(1).Text = PaternLTC50(iSelectPattern, i).ToString
                    Next
            End Select

            '設定ファイルへの書き込み
            SaveLightGain()

            '選択値を取得してコントロールにセット
            Try
                ' Focus is needed so FocusedItem refers to a list item before the label and slider
                ' are refreshed from it.
                .Focus()
                ' The item index is converted implicitly to text for the label.
                Me.lblPartsNo.Text = .FocusedItem.Index
                Me.sldPartsValue.Measurement = Val(lstLightSetting.Items.Item(.FocusedItem.Index).SubItems(1).Text)
            Catch ex As Exception

            End Try

        End With

    End Sub

    '----------------------------------
    ' スライダの値が変わった時に呼ばれる関数
    ' 概要:
    ' 戻値:
    ' 備考: なし
    '----------------------------------
    Private Sub sldPartsValue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sldPartsValue.ValueChanged

        ' Ignores slider changes before the first load or while the list is empty.
        If lstLightSetting.Items.Count = 0 Or bInit = False Then
            Exit Sub
        End If
        Try
            ' The slider always edits the part that currently has focus in the list.
            Dim nowIndex As Integer = lstLightSetting.FocusedItem.Index

            '設定ファイルへの書き込み
            lstLightSetting.Items.Item(nowIndex).SubItems(1).Text = sldPartsValue.Measurement.ToString()
            ' Each slider change is persisted immediately, not on closing.
            SaveLightGain()

        Catch ex As Exception

        End Try
    End Sub

    '----------------------------------
    ' コントロール初期化
    ' 概要：フォーム初期化
    ' 戻値：なし
    ' 備考：なし
    '----------------------------------
    Public Sub InitControl(ByRef parentForm As ProcItemForm.ProcItemForm)

        ' Kept for GetText here and for the UnitDataS and UnitDataN calls in DataLoad and
        ' SaveLightGain, which fail without it.
        Me.parentForm = parentForm

        'コントロール配色
        Me.BackColor = Color.FromArgb(230, 230, 225)

        'コントロール内の文字列設定
        grpLightSetting.TitleText = parentForm.GetText("LightingSet")
        Me.btnTurn.Text = parentForm.GetText("Turn")
        Me.lblPartsTitle.Text = parentForm.GetText("Part") & " : "
        Me.lblPatternTitle.Text = parentForm.GetText("PatNo")
        Me.btnSelectPattern.Text = parentForm.GetText("PatSelect")
        Me.lblNotConnected.Text = parentForm.GetText("NotConectLight")

        ' Column 0 holds the part number as the item text and column 1, SubItems(1), holds the
        ' value that every other method reads and writes.
        With lstLightSetting
            .Columns.Add(parentForm.GetText("Part"), 50, HorizontalAlignment.Center)
            .Columns.Add(parentForm.GetText("Adjustment"), 58, HorizontalAlignment.Center)
        End With

    End Sub

    '----------------------------------
    ' データ設定
    ' 概要：
    ' 戻値：なし
    ' 備考：なし
    '----------------------------------
    Public Sub DataLoad(ByVal cameraNo As Integer)
        ' The camera number also selects which unit-data keys SaveLightGain writes.
        iCameraNo = cameraNo
        ' Clears any pattern chosen for a previously loaded camera.
        iSelectPattern = -1

        Dim imgListIndex As Integer = 0
        ' A camera seen for the first time is registered with image index 0.
        If selectImageIndexTable.ContainsKey(iCameraNo) = True Then
            imgListIndex = CType(selectImageIndexTable.Item(iCameraNo), Integer)
        Else
            selectImageIndexTable.Add(iCameraNo, imgListIndex)
        End If


        '照明情報を取得
        iLightKind = FZ_FormBase.FZ_FormBase.GetCameraInfo(iCameraNo, CameraInfoKind.LightType, -1)

        Select Case iLightKind
            Case LightKind.Intel_4, LightKind.Intel_8, LightKind.LTC20, LightKind.LTC50, LightKind.MG_WAVE
                '照明の種類が設定項目可能のものになっている
                If iLightKind = LightKind.MG_WAVE Then
                    btnTurn.Visible = False
                    btnSelectPattern.Visible = False
                Else
                    btnTurn.Visible = True
                    btnSelectPattern.Visible = True
                End If
                lstLightSetting.Visible = True
                picImage.Visible = True
                lblNotConnected.Visible = False
                lblPartsNo.Visible = True
                lblPartsTitle.Visible = True
                lblPatternTitle.Visible = True
                btnSelectPattern.Visible = True
                lblPatternNo.Visible = True
                ' Blank because no pattern has been chosen since the reset above.
                lblPatternNo.Text = ""
                sldPartsValue.Visible = True

                '各照明種類に対応した最大パーツ数と画像ファイル名を求める
                Dim intMaxPartsNum As Integer = 0
                Dim paternGain As String
                ' The part count is the table's column count: 8 for Intel and LTC50, 5 for LTC20,
                ' 1 for MG_WAVE.
                Select Case iLightKind
                    Case LightKind.Intel_4, LightKind.Intel_8
                        picImage.Image = imglstIntel.Images.Item(imgListIndex)
                        intMaxPartsNum = PaternIntel.GetLength(1)
                    Case LightKind.LTC20
                        picImage.Image = imglstLTC20.Images.Item(imgListIndex)
                        intMaxPartsNum = PaternLTC20.GetLength(1)
                    Case LightKind.LTC50
                        picImage.Image = imglstLTC50.Images.Item(imgListIndex)
                        intMaxPartsNum = PaternLTC50.GetLength(1)
                    Case LightKind.MG_WAVE
                        picImage.Image = imglstMG.Images.Item(imgListIndex)
                        intMaxPartsNum = PaternMG.GetLength(1)
                End Select

                'リストの作成
                '各照明種類ごとのリストを作って表示する
                paternGain = ""

                Select Case iLightKind
                    Case LightKind.MG_WAVE
                        ' MG_WAVE stores one number, so it is formatted as two hex digits to match
                        ' the string UpdateList parses, for example 200 becomes "C8" and reads
                        ' back as 200.
                        Dim mgWaveGain As Integer = parentForm.UnitDataN("lightMgWave" & iCameraNo)
                        paternGain = mgWaveGain.ToString("X2")
                    Case Else
                        ' The other types store one string with two hex characters per part.
                        paternGain = parentForm.UnitDataS("lightGain" & iCameraNo)
                End Select

                ' UpdateList also saves the values back, so the stored data takes the padded and
                ' clamped form.
                UpdateList(paternGain, intMaxPartsNum)

            Case Else
                '接続されていない
                Me.picImage.Visible = False
                Me.btnTurn.Visible = False
                Me.lstLightSetting.Visible = False
                Me.btnSelectPattern.Visible = False
                Me.lblNotConnected.Visible = True
                Me.lblPartsNo.Visible = False
                Me.lblPartsTitle.Visible = False
                Me.lblPatternTitle.Visible = False
                Me.btnSelectPattern.Visible = False
                Me.lblPatternNo.Visible = False
                sldPartsValue.Visible = False
        End Select

        ' Set even when no light is connected; the button handlers then still exit through their
        ' Case Else.
        bInit = True

    End Sub

    '----------------------------------
    ' データからHEX文字列を作る
    ' 概要：
    ' 戻値：
    ' 備考：なし
    '----------------------------------
    Protected Function HexStr(ByVal val As Integer) As String

        ' Hex gives uppercase digits without leading zeros, so one-digit values are padded to keep
        ' each part exactly two characters wide, for example 7 becomes "07" and 255 becomes "FF".
        Dim myVal As String
        myVal = Hex(val)

        If Len(myVal) = 1 Then myVal = "0" & myVal

        Return myVal

    End Function

    '----------------------------------
    ' リストボックス更新
    ' 概要：
    ' 戻値：
    ' 備考：なし
    '----------------------------------
    Private Sub UpdateList(ByVal listString As String, ByVal maxPartsNum As Integer)

        'スライダーのレンジ設定（暫定）
        Select Case iLightKind
            ' The LTC range 0-7 matches the LTC tables, and 0-255 is what two hex digits can hold.
            Case LightKind.LTC20, LightKind.LTC50
                sldPartsValue.MinValue = 0
                sldPartsValue.MaxValue = 7
                sldPartsValue.LargeChange = 1
                sldPartsValue.TickFrequency = 1
            Case Else
                sldPartsValue.MinValue = 0
                sldPartsValue.MaxValue = 255
                sldPartsValue.LargeChange = 10
                sldPartsValue.TickFrequency = 10
        End Select


        ' Any parse failure, such as non-hex characters in the stored string, ends the build with
        ' the list only partly filled and the error swallowed.
        Try
            With Me.lstLightSetting
                Dim newItem As ListViewItem
                Dim i As Integer
                Dim hexData As Int32

                ' Rebuilt from scratch on every load, so parts from the previous camera do not
                ' remain.
                .Items.Clear()
                ' A unit with no setting yet (an empty string) shows and saves its parts at 0.
                listString = listString.PadRight(maxPartsNum * 2, "0"c)

                For i = 0 To maxPartsNum - 1
                    ' Each part is read as two hex characters at offset i*2.
                    hexData = Convert.ToInt32(listString.Substring(i * 2, 2), 16)
                    ' Clamps stored values to the slider range, for example an LTC20 part stored
                    ' as "0A" reads 10 and is shown as 7.
                    If hexData < sldPartsValue.MinValue Then
                        hexData = sldPartsValue.MinValue
                    End If
                    If hexData > sldPartsValue.MaxValue Then
                        hexData = sldPartsValue.MaxValue
                    End If
                    ' The item's own text is its first column, so the value added here becomes
                    ' SubItems(1).
                    newItem = New ListViewItem()
                    newItem.SubItems.Add(hexData.ToString())
                    .Items.Add(newItem)
                    ' The part number, starting at 0, is written as item text after the item is
                    ' added.
                    .Items(i).Text = i
                Next

                ' The first part gets focus so the slider and list handlers have a FocusedItem to
                ' work with.
                .Items(0).Focused = True
                .Items(0).Selected = True
                .Focus()
                Me.lblPartsNo.Text = "0"
                ' The slider starts on part 0's value, matching the "0" shown in the label.
                sldPartsValue.Measurement = Val(lstLightSetting.Items.Item(0).SubItems(1).Text)

                '設定ファイルへの書き込み
                SaveLightGain()

            End With
        Catch ex As Exception

        End Try
    End Sub

    '----------------------------------
    ' リストボックスの値を設定ファイルの内容に保存
    ' 概要：
    ' 戻値：なし
    ' 備考：なし
    '----------------------------------
    Private Sub SaveLightGain()
        Dim partNum As Integer
        Dim loopcnt As Integer
        Dim tmpStr As String

        ' Only the supported light types are written; for any other type nothing is saved.
        Select Case iLightKind
            Case LightKind.Intel_4, LightKind.Intel_8, LightKind.LTC20, LightKind.LTC50
                'Intel系、LTC系はListBox内から設定ファイルへ書き込み（文字列）
                partNum = 0
                Select Case iLightKind
                    Case LightKind.Intel_4, LightKind.Intel_8
                        ' The part count comes from the column count of the pattern table for this
                        ' light type.
                        partNum = PaternIntel.GetLength(1)
                    Case LightKind.LTC20
                        partNum = PaternLTC20.GetLength(1)
                    Case LightKind.LTC50
                        partNum = PaternLTC50.GetLength(1)
                End Select

                tmpStr = ""
                ' Always writes eight parts (sixteen characters), padding unused slots with "00".
                ' For example, LTC20 values 5,0,0,0,0 are written as "0500000000000000".
                For loopcnt = 0 To 7
                    If loopcnt < partNum Then
                        ' The list text is converted implicitly to the Integer that HexStr
                        ' expects.
                        tmpStr = tmpStr & HexStr(lstLightSetting.Items.Item(loopcnt).SubItems(1).Text)
                    Else
                        tmpStr = tmpStr & "00"
                    End If
                Next
                ' Stored per camera so each camera keeps its own gains.
                parentForm.UnitDataS("lightGain" & iCameraNo) = tmpStr

            Case LightKind.MG_WAVE
                ' MG_WAVE keeps its single part as a number under its own key instead of a hex
                ' string.
                parentForm.UnitDataN("lightMgWave" & iCameraNo) = Val(lstLightSetting.Items.Item(0).SubItems(1).Text)
        End Select
    End Sub


End Class
