Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    '        メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    '               Windows フォーム デザイナーを使用して変更できます。  
    '               コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart3()
        '
        'limSerchY
        '
        Me.limSerchY.Location = New System.Drawing.Point(111, 105)
        Me.limSerchY.LowValue = -99999.9999
        Me.limSerchY.MaxValue = 99999.9999
        Me.limSerchY.MinValue = -99999.9999
        Me.limSerchY.Name = "limSerchY"
        Me.limSerchY.RefreshWindow = Nothing
        Me.limSerchY.Size = New System.Drawing.Size(217, 20)
        Me.limSerchY.StopChangeEvent = True
        Me.limSerchY.TabIndex = 5
        Me.limSerchY.Text = "LimitBox2"
        Me.limSerchY.TextIdent = ""
        Me.limSerchY.TransparentBackground = True
        Me.limSerchY.UnitNo = -1
        Me.limSerchY.UppValue = 99999.9999
        '
        'limSerchX
        '
        Me.limSerchX.ArrayMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.limSerchX.BackColor = System.Drawing.SystemColors.Window
        Me.limSerchX.DataIdent = ""
        Me.limSerchX.DataIdentLow = "lowerX"
        Me.limSerchX.DataIdentUpp = "upperX"
        Me.limSerchX.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.limSerchX.DecimalDigits = 4
        Me.limSerchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.limSerchX.Location = New System.Drawing.Point(111, 48)
        Me.limSerchX.LowValue = -99999.9999
        Me.limSerchX.MaxValue = 99999.9999
        Me.limSerchX.MinValue = -99999.9999
        Me.limSerchX.Name = "limSerchX"
        Me.limSerchX.RefreshWindow = Nothing
        Me.limSerchX.Size = New System.Drawing.Size(217, 20)
        Me.limSerchX.StopChangeEvent = True
        Me.limSerchX.TabIndex = 4
        Me.limSerchX.Text = "LimitBox1"
        Me.limSerchX.TextIdent = ""
        Me.limSerchX.TransparentBackground = True
        Me.limSerchX.UnitNo = -1
        Me.limSerchX.UppValue = 99999.9999
        '
        'lblSerchAngle
        '
        Me.lblSerchAngle.DataIdent = ""
        Me.lblSerchAngle.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchAngle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchAngle.Location = New System.Drawing.Point(9, 140)
        Me.lblSerchAngle.Name = "lblSerchAngle"
        Me.lblSerchAngle.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchAngle.RefreshWindow = Nothing
        Me.lblSerchAngle.Size = New System.Drawing.Size(117, 16)
        Me.lblSerchAngle.StopChangeEvent = True
        Me.lblSerchAngle.TabIndex = 3
        Me.lblSerchAngle.Text = "検出角度 : "
        Me.lblSerchAngle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchAngle.TextIdent = ""
        Me.lblSerchAngle.TransparentBackground = True
        Me.lblSerchAngle.UnitNo = -1
        '
        'lblSerchY
        '
        Me.lblSerchY.DataIdent = ""
        Me.lblSerchY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchY.Location = New System.Drawing.Point(9, 83)
        Me.lblSerchY.Name = "lblSerchY"
        Me.lblSerchY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchY.RefreshWindow = Nothing
        Me.lblSerchY.Size = New System.Drawing.Size(117, 16)
        Me.lblSerchY.StopChangeEvent = True
        Me.lblSerchY.TabIndex = 2
        Me.lblSerchY.Text = "検出点座標Y : "
        Me.lblSerchY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchY.TextIdent = ""
        Me.lblSerchY.TransparentBackground = True
        Me.lblSerchY.UnitNo = -1
        '
        'lblSerchX
        '
        Me.lblSerchX.DataIdent = ""
        Me.lblSerchX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSerchX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSerchX.Location = New System.Drawing.Point(9, 26)
        Me.lblSerchX.Name = "lblSerchX"
        Me.lblSerchX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSerchX.RefreshWindow = Nothing
        Me.lblSerchX.Size = New System.Drawing.Size(117, 16)
        Me.lblSerchX.StopChangeEvent = True
        Me.lblSerchX.TabIndex = 1
        Me.lblSerchX.Text = "検出点座標X : "
        Me.lblSerchX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSerchX.TextIdent = ""
        Me.lblSerchX.TransparentBackground = True
        Me.lblSerchX.UnitNo = -1
        '
        'btnMeassure
        '
        Me.btnMeassure.BorderColor = System.Drawing.Color.Empty
        Me.btnMeassure.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeassure.DataIdent = ""
        Me.btnMeassure.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeassure.DropDownMenu = Nothing
        Me.btnMeassure.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeassure.Icon = Nothing
        Me.btnMeassure.IconDisabled = Nothing
        Me.btnMeassure.ImageDisabled = Nothing
        Me.btnMeassure.ImageEnabledOFF = Nothing
        Me.btnMeassure.ImageEnabledON = Nothing
        Me.btnMeassure.Location = New System.Drawing.Point(248, 257)
        Me.btnMeassure.Name = "btnMeassure"
        Me.btnMeassure.RefreshWindow = Nothing
        Me.btnMeassure.Size = New System.Drawing.Size(94, 24)
        Me.btnMeassure.StopChangeEvent = True
        Me.btnMeassure.TabIndex = 54
        Me.btnMeassure.Text = "計測"
        Me.btnMeassure.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeassure.TextIdent = ""
        Me.btnMeassure.TransparentBackground = False
        Me.btnMeassure.UnitNo = -1
        '
        'lblMeassurement
        '
        Me.lblMeassurement.DataIdent = ""
        Me.lblMeassurement.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblMeassurement.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblMeassurement.Location = New System.Drawing.Point(22, 264)
        Me.lblMeassurement.Name = "lblMeassurement"
        Me.lblMeassurement.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblMeassurement.RefreshWindow = Nothing
        Me.lblMeassurement.Size = New System.Drawing.Size(241, 18)
        Me.lblMeassurement.StopChangeEvent = True
        Me.lblMeassurement.TabIndex = 53
        Me.lblMeassurement.Text = "この処理項目をテスト計測する"
        Me.lblMeassurement.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblMeassurement.TextIdent = ""
        Me.lblMeassurement.TransparentBackground = True
        Me.lblMeassurement.UnitNo = -1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnMeasureRef)
        Me.TabPage3.Controls.Add(Me.grpRefPos)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1016, 702)
        Me.TabPage3.Text = "基準位置"
        '
        'btnMeasureRef
        '
        Me.btnMeasureRef.BorderColor = System.Drawing.Color.Empty
        Me.btnMeasureRef.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMeasureRef.DataIdent = ""
        Me.btnMeasureRef.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMeasureRef.DropDownMenu = Nothing
        Me.btnMeasureRef.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMeasureRef.Icon = Nothing
        Me.btnMeasureRef.IconDisabled = Nothing
        Me.btnMeasureRef.ImageDisabled = Nothing
        Me.btnMeasureRef.ImageEnabledOFF = Nothing
        Me.btnMeasureRef.ImageEnabledON = Nothing
        Me.btnMeasureRef.Location = New System.Drawing.Point(245, 150)
        Me.btnMeasureRef.Name = "btnMeasureRef"
        Me.btnMeasureRef.RefreshWindow = Nothing
        Me.btnMeasureRef.Size = New System.Drawing.Size(94, 24)
        Me.btnMeasureRef.StopChangeEvent = True
        Me.btnMeasureRef.TabIndex = 55
        Me.btnMeasureRef.Text = "基準計測"
        Me.btnMeasureRef.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMeasureRef.TextIdent = ""
        Me.btnMeasureRef.TransparentBackground = False
        Me.btnMeasureRef.UnitNo = -1
        '
        'grpRefPos
        '
        Me.grpRefPos.Controls.Add(Me.stdsetRefPos)
        Me.grpRefPos.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpRefPos.FrameWidth = 2
        Me.grpRefPos.Location = New System.Drawing.Point(13, 5)
        Me.grpRefPos.Name = "grpRefPos"
        Me.grpRefPos.Size = New System.Drawing.Size(341, 129)
        Me.grpRefPos.TextIdent = ""
        Me.grpRefPos.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpRefPos.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpRefPos.TitleText = "基準座標設定"
        Me.grpRefPos.TransparentBackground = False
        '
        'stdsetRefPos
        '
        Me.stdsetRefPos.DataIdent = ""
        Me.stdsetRefPos.DataIdentPosX = "referencePosX"
        Me.stdsetRefPos.DataIdentPosY = "referencePosY"
        Me.stdsetRefPos.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.stdsetRefPos.DecimalDigits = 0
        Me.stdsetRefPos.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.stdsetRefPos.ImageWindow = Nothing
        Me.stdsetRefPos.Interval = 100
        Me.stdsetRefPos.Location = New System.Drawing.Point(9, 24)
        Me.stdsetRefPos.MaxX = 9999.0R
        Me.stdsetRefPos.MaxY = 9999.0R
        Me.stdsetRefPos.MinX = 0.0R
        Me.stdsetRefPos.MinY = 0.0R
        Me.stdsetRefPos.Name = "stdsetRefPos"
        Me.stdsetRefPos.Position = New System.Drawing.Point(510, 80)
        Me.stdsetRefPos.PositionX = 510.0R
        Me.stdsetRefPos.PositionY = 80.0R
        Me.stdsetRefPos.PushChange = 1.0R
        Me.stdsetRefPos.PushMargin = 500
        Me.stdsetRefPos.RefreshWindow = Nothing
        Me.stdsetRefPos.Size = New System.Drawing.Size(317, 90)
        Me.stdsetRefPos.StopChangeEvent = False
        Me.stdsetRefPos.TabIndex = 0
        Me.stdsetRefPos.TextIdent = ""
        Me.stdsetRefPos.TransparentBackground = True
        Me.stdsetRefPos.UnitNo = -1
        '
        'tabMenu2
        '
        Me.tabMenu2.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu2.Name = "tabMenu2"
        Me.tabMenu2.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu2.Text = "領域設定"
        '
        'tabMenu1
        '
        Me.tabMenu1.Controls.Add(Me.lblAreaCautionMes)
        Me.tabMenu1.Controls.Add(Me.chkDisableKeep)
        Me.tabMenu1.Controls.Add(Me.chkMakeModel)
        Me.tabMenu1.Controls.Add(Me.grpImageRegist)
        Me.tabMenu1.Controls.Add(Me.grpPanelPage2)
        Me.tabMenu1.Controls.Add(Me.imgMain)
        Me.tabMenu1.Controls.Add(Me.grpPanelPage1)
        Me.tabMenu1.Controls.Add(Me.figsetSetting)
        Me.tabMenu1.Controls.Add(Me.btnHelp)
        Me.tabMenu1.Controls.Add(Me.btnCancel)
        Me.tabMenu1.Controls.Add(Me.btnOK)
        Me.tabMenu1.Controls.Add(Me.zoomMain)
        Me.tabMenu1.Location = New System.Drawing.Point(4, 22)
        Me.tabMenu1.Name = "tabMenu1"
        Me.tabMenu1.Size = New System.Drawing.Size(1016, 702)
        Me.tabMenu1.Text = "モデル登録"
        '
        'lblAreaCautionMes
        '
        Me.lblAreaCautionMes.DataIdent = ""
        Me.lblAreaCautionMes.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAreaCautionMes.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAreaCautionMes.ForeColor = System.Drawing.Color.Red
        Me.lblAreaCautionMes.Location = New System.Drawing.Point(15, 636)
        Me.lblAreaCautionMes.Name = "lblAreaCautionMes"
        Me.lblAreaCautionMes.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAreaCautionMes.RefreshWindow = Nothing
        Me.lblAreaCautionMes.Size = New System.Drawing.Size(297, 15)
        Me.lblAreaCautionMes.StopChangeEvent = True
        Me.lblAreaCautionMes.TabIndex = 25
        Me.lblAreaCautionMes.Text = "分割領域が全て無効です"
        Me.lblAreaCautionMes.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAreaCautionMes.TextIdent = ""
        Me.lblAreaCautionMes.TransparentBackground = True
        Me.lblAreaCautionMes.UnitNo = -1
        '
        'chkDisableKeep
        '
        Me.chkDisableKeep.DataIdent = "disableKeepFlag"
        Me.chkDisableKeep.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkDisableKeep.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkDisableKeep.Location = New System.Drawing.Point(0, 615)
        Me.chkDisableKeep.Name = "chkDisableKeep"
        Me.chkDisableKeep.RefreshWindow = Nothing
        Me.chkDisableKeep.Size = New System.Drawing.Size(166, 18)
        Me.chkDisableKeep.TabIndex = 29
        Me.chkDisableKeep.Text = "無効領域設定を保持"
        Me.chkDisableKeep.TextIdent = ""
        Me.chkDisableKeep.UnitNo = -1
        Me.chkDisableKeep.ValueOff = 0
        Me.chkDisableKeep.ValueOn = 1
        '
        'chkMakeModel
        '
        Me.chkMakeModel.DataIdent = "savemdlimg"
        Me.chkMakeModel.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkMakeModel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkMakeModel.Location = New System.Drawing.Point(0, 635)
        Me.chkMakeModel.Name = "chkMakeModel"
        Me.chkMakeModel.RefreshWindow = Nothing
        Me.chkMakeModel.Size = New System.Drawing.Size(166, 18)
        Me.chkMakeModel.TabIndex = 10
        Me.chkMakeModel.Text = "モデル登録画像を保存"
        Me.chkMakeModel.TextIdent = ""
        Me.chkMakeModel.UnitNo = -1
        Me.chkMakeModel.ValueOff = 0
        Me.chkMakeModel.ValueOn = 1
        '
        'grpImageRegist
        '
        Me.grpImageRegist.Controls.Add(Me.lblModelRegMes)
        Me.grpImageRegist.Controls.Add(Me.btnDel)
        Me.grpImageRegist.Controls.Add(Me.btnReRegist)
        Me.grpImageRegist.Controls.Add(Me.btnModelDisp)
        Me.grpImageRegist.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpImageRegist.FrameWidth = 2
        Me.grpImageRegist.Location = New System.Drawing.Point(13, 513)
        Me.grpImageRegist.Name = "grpImageRegist"
        Me.grpImageRegist.Size = New System.Drawing.Size(320, 95)
        Me.grpImageRegist.TextIdent = ""
        Me.grpImageRegist.TitleColor = System.Drawing.Color.Black
        Me.grpImageRegist.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpImageRegist.TitleText = "モデル登録画像"
        Me.grpImageRegist.TransparentBackground = True
        '
        'lblModelRegMes
        '
        Me.lblModelRegMes.DataIdent = ""
        Me.lblModelRegMes.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblModelRegMes.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblModelRegMes.ForeColor = System.Drawing.Color.Red
        Me.lblModelRegMes.Location = New System.Drawing.Point(9, 64)
        Me.lblModelRegMes.Name = "lblModelRegMes"
        Me.lblModelRegMes.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblModelRegMes.RefreshWindow = Nothing
        Me.lblModelRegMes.Size = New System.Drawing.Size(297, 15)
        Me.lblModelRegMes.StopChangeEvent = True
        Me.lblModelRegMes.TabIndex = 24
        Me.lblModelRegMes.Text = "モデル登録画像が保存されていません"
        Me.lblModelRegMes.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblModelRegMes.TextIdent = ""
        Me.lblModelRegMes.TransparentBackground = True
        Me.lblModelRegMes.UnitNo = -1
        '
        'btnDel
        '
        Me.btnDel.BorderColor = System.Drawing.Color.Empty
        Me.btnDel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnDel.DataIdent = ""
        Me.btnDel.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnDel.DropDownMenu = Nothing
        Me.btnDel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnDel.Icon = Nothing
        Me.btnDel.IconDisabled = Nothing
        Me.btnDel.ImageDisabled = Nothing
        Me.btnDel.ImageEnabledOFF = Nothing
        Me.btnDel.ImageEnabledON = Nothing
        Me.btnDel.Location = New System.Drawing.Point(239, 29)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.RefreshWindow = Nothing
        Me.btnDel.Size = New System.Drawing.Size(67, 29)
        Me.btnDel.StopChangeEvent = True
        Me.btnDel.TabIndex = 10
        Me.btnDel.Text = "削除"
        Me.btnDel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDel.TextIdent = ""
        Me.btnDel.TransparentBackground = True
        Me.btnDel.UnitNo = -1
        '
        'btnReRegist
        '
        Me.btnReRegist.BorderColor = System.Drawing.Color.Empty
        Me.btnReRegist.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnReRegist.DataIdent = ""
        Me.btnReRegist.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnReRegist.DropDownMenu = Nothing
        Me.btnReRegist.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnReRegist.Icon = Nothing
        Me.btnReRegist.IconDisabled = Nothing
        Me.btnReRegist.ImageDisabled = Nothing
        Me.btnReRegist.ImageEnabledOFF = Nothing
        Me.btnReRegist.ImageEnabledON = Nothing
        Me.btnReRegist.Location = New System.Drawing.Point(124, 29)
        Me.btnReRegist.Name = "btnReRegist"
        Me.btnReRegist.RefreshWindow = Nothing
        Me.btnReRegist.Size = New System.Drawing.Size(97, 29)
        Me.btnReRegist.StopChangeEvent = True
        Me.btnReRegist.TabIndex = 9
        Me.btnReRegist.Text = "モデル再登録"
        Me.btnReRegist.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReRegist.TextIdent = ""
        Me.btnReRegist.TransparentBackground = True
        Me.btnReRegist.UnitNo = -1
        '
        'btnModelDisp
        '
        Me.btnModelDisp.BorderColor = System.Drawing.Color.Empty
        Me.btnModelDisp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnModelDisp.DataIdent = ""
        Me.btnModelDisp.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnModelDisp.DropDownMenu = Nothing
        Me.btnModelDisp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnModelDisp.Icon = Nothing
        Me.btnModelDisp.IconDisabled = Nothing
        Me.btnModelDisp.ImageDisabled = Nothing
        Me.btnModelDisp.ImageEnabledOFF = Nothing
        Me.btnModelDisp.ImageEnabledON = Nothing
        Me.btnModelDisp.Location = New System.Drawing.Point(9, 29)
        Me.btnModelDisp.Name = "btnModelDisp"
        Me.btnModelDisp.RefreshWindow = Nothing
        Me.btnModelDisp.Size = New System.Drawing.Size(97, 29)
        Me.btnModelDisp.StopChangeEvent = True
        Me.btnModelDisp.TabIndex = 7
        Me.btnModelDisp.Text = "登録画像表示"
        Me.btnModelDisp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnModelDisp.TextIdent = ""
        Me.btnModelDisp.TransparentBackground = True
        Me.btnModelDisp.UnitNo = -1
        '
        'grpPanelPage2
        '
        Me.grpPanelPage2.Controls.Add(Me.lblSeidoValue2)
        Me.grpPanelPage2.Controls.Add(Me.lblStabValue2)
        Me.grpPanelPage2.Controls.Add(Me.trkStab2)
        Me.grpPanelPage2.Controls.Add(Me.trkSeido2)
        Me.grpPanelPage2.Controls.Add(Me.lblStab2)
        Me.grpPanelPage2.Controls.Add(Me.lblHighSpeed2A)
        Me.grpPanelPage2.Controls.Add(Me.lblHighSeido2)
        Me.grpPanelPage2.Controls.Add(Me.lblHighSpeed2)
        Me.grpPanelPage2.Controls.Add(Me.lblAntei2)
        Me.grpPanelPage2.Controls.Add(Me.lblSeido2)
        Me.grpPanelPage2.Controls.Add(Me.btnClearNotArea)
        Me.grpPanelPage2.Controls.Add(Me.btnReturn)
        Me.grpPanelPage2.Controls.Add(Me.lblDivisionNumberY)
        Me.grpPanelPage2.Controls.Add(Me.lblDivisionNumberX)
        Me.grpPanelPage2.Controls.Add(Me.chkPlainAreaInspection)
        Me.grpPanelPage2.Controls.Add(Me.ValueSetControl2)
        Me.grpPanelPage2.Controls.Add(Me.ValueSetControl1)
        Me.grpPanelPage2.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpPanelPage2.FrameWidth = 2
        Me.grpPanelPage2.Location = New System.Drawing.Point(612, 161)
        Me.grpPanelPage2.Name = "grpPanelPage2"
        Me.grpPanelPage2.Size = New System.Drawing.Size(320, 223)
        Me.grpPanelPage2.TextIdent = ""
        Me.grpPanelPage2.TitleColor = System.Drawing.Color.Black
        Me.grpPanelPage2.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpPanelPage2.TitleText = "計測条件"
        Me.grpPanelPage2.TransparentBackground = True
        '
        'lblSeidoValue2
        '
        Me.lblSeidoValue2.DataIdent = "innerAccuracy"
        Me.lblSeidoValue2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblSeidoValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSeidoValue2.Location = New System.Drawing.Point(69, 126)
        Me.lblSeidoValue2.Name = "lblSeidoValue2"
        Me.lblSeidoValue2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSeidoValue2.RefreshWindow = Nothing
        Me.lblSeidoValue2.Size = New System.Drawing.Size(20, 20)
        Me.lblSeidoValue2.StopChangeEvent = True
        Me.lblSeidoValue2.TabIndex = 55
        Me.lblSeidoValue2.Text = "00"
        Me.lblSeidoValue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSeidoValue2.TextIdent = ""
        Me.lblSeidoValue2.TransparentBackground = True
        Me.lblSeidoValue2.UnitNo = -1
        '
        'lblStabValue2
        '
        Me.lblStabValue2.DataIdent = "innerStability"
        Me.lblStabValue2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.lblStabValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStabValue2.Location = New System.Drawing.Point(69, 89)
        Me.lblStabValue2.Name = "lblStabValue2"
        Me.lblStabValue2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStabValue2.RefreshWindow = Nothing
        Me.lblStabValue2.Size = New System.Drawing.Size(20, 18)
        Me.lblStabValue2.StopChangeEvent = True
        Me.lblStabValue2.TabIndex = 54
        Me.lblStabValue2.Text = "00"
        Me.lblStabValue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblStabValue2.TextIdent = ""
        Me.lblStabValue2.TransparentBackground = True
        Me.lblStabValue2.UnitNo = -1
        '
        'trkStab2
        '
        Me.trkStab2.DataIdent = "innerAccuracy"
        Me.trkStab2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trkStab2.DecimalDigits = 0
        Me.trkStab2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trkStab2.Interval = 100
        Me.trkStab2.LargeChange = 1.0R
        Me.trkStab2.Location = New System.Drawing.Point(133, 120)
        Me.trkStab2.MaxValue = 3.0R
        Me.trkStab2.Measurement = 2.0R
        Me.trkStab2.MinValue = 1.0R
        Me.trkStab2.Name = "trkStab2"
        Me.trkStab2.PushMargin = 500
        Me.trkStab2.RefreshWindow = Nothing
        Me.trkStab2.Size = New System.Drawing.Size(131, 45)
        Me.trkStab2.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkStab2.SmallChange = 1.0R
        Me.trkStab2.StopChangeEvent = True
        Me.trkStab2.TabIndex = 53
        Me.trkStab2.TabStop = False
        Me.trkStab2.TextIdent = ""
        Me.trkStab2.TickFrequency = 1.0R
        Me.trkStab2.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trkStab2.Title = "label"
        Me.trkStab2.TrackBarOnly = True
        Me.trkStab2.TransparentBackground = True
        Me.trkStab2.UnitNo = -1
        '
        'trkSeido2
        '
        Me.trkSeido2.DataIdent = "innerStability"
        Me.trkSeido2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.trkSeido2.DecimalDigits = 0
        Me.trkSeido2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.trkSeido2.Interval = 100
        Me.trkSeido2.LargeChange = 1.0R
        Me.trkSeido2.Location = New System.Drawing.Point(133, 83)
        Me.trkSeido2.MaxValue = 15.0R
        Me.trkSeido2.Measurement = 13.0R
        Me.trkSeido2.MinValue = 1.0R
        Me.trkSeido2.Name = "trkSeido2"
        Me.trkSeido2.PushMargin = 500
        Me.trkSeido2.RefreshWindow = Nothing
        Me.trkSeido2.Size = New System.Drawing.Size(131, 45)
        Me.trkSeido2.SliderStyle = FZ_CustomControl.ARRAYSTYLE.Horizontal
        Me.trkSeido2.SmallChange = 1.0R
        Me.trkSeido2.StopChangeEvent = True
        Me.trkSeido2.TabIndex = 46
        Me.trkSeido2.TabStop = False
        Me.trkSeido2.TextIdent = ""
        Me.trkSeido2.TickFrequency = 1.0R
        Me.trkSeido2.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.trkSeido2.Title = "label"
        Me.trkSeido2.TrackBarOnly = True
        Me.trkSeido2.TransparentBackground = True
        Me.trkSeido2.UnitNo = -1
        '
        'lblStab2
        '
        Me.lblStab2.DataIdent = ""
        Me.lblStab2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblStab2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblStab2.Location = New System.Drawing.Point(266, 89)
        Me.lblStab2.Name = "lblStab2"
        Me.lblStab2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblStab2.RefreshWindow = Nothing
        Me.lblStab2.Size = New System.Drawing.Size(45, 18)
        Me.lblStab2.StopChangeEvent = True
        Me.lblStab2.TabIndex = 52
        Me.lblStab2.Text = "安定"
        Me.lblStab2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblStab2.TextIdent = ""
        Me.lblStab2.TransparentBackground = True
        Me.lblStab2.UnitNo = -1
        '
        'lblHighSpeed2A
        '
        Me.lblHighSpeed2A.DataIdent = ""
        Me.lblHighSpeed2A.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSpeed2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSpeed2A.Location = New System.Drawing.Point(95, 89)
        Me.lblHighSpeed2A.Name = "lblHighSpeed2A"
        Me.lblHighSpeed2A.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSpeed2A.RefreshWindow = Nothing
        Me.lblHighSpeed2A.Size = New System.Drawing.Size(32, 18)
        Me.lblHighSpeed2A.StopChangeEvent = True
        Me.lblHighSpeed2A.TabIndex = 51
        Me.lblHighSpeed2A.Text = "高速"
        Me.lblHighSpeed2A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSpeed2A.TextIdent = ""
        Me.lblHighSpeed2A.TransparentBackground = True
        Me.lblHighSpeed2A.UnitNo = -1
        '
        'lblHighSeido2
        '
        Me.lblHighSeido2.DataIdent = ""
        Me.lblHighSeido2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSeido2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSeido2.Location = New System.Drawing.Point(266, 126)
        Me.lblHighSeido2.Name = "lblHighSeido2"
        Me.lblHighSeido2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSeido2.RefreshWindow = Nothing
        Me.lblHighSeido2.Size = New System.Drawing.Size(48, 18)
        Me.lblHighSeido2.StopChangeEvent = True
        Me.lblHighSeido2.TabIndex = 50
        Me.lblHighSeido2.Text = "高精度"
        Me.lblHighSeido2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSeido2.TextIdent = ""
        Me.lblHighSeido2.TransparentBackground = True
        Me.lblHighSeido2.UnitNo = -1
        '
        'lblHighSpeed2
        '
        Me.lblHighSpeed2.DataIdent = ""
        Me.lblHighSpeed2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHighSpeed2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHighSpeed2.Location = New System.Drawing.Point(95, 126)
        Me.lblHighSpeed2.Name = "lblHighSpeed2"
        Me.lblHighSpeed2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHighSpeed2.RefreshWindow = Nothing
        Me.lblHighSpeed2.Size = New System.Drawing.Size(32, 18)
        Me.lblHighSpeed2.StopChangeEvent = True
        Me.lblHighSpeed2.TabIndex = 49
        Me.lblHighSpeed2.Text = "高速"
        Me.lblHighSpeed2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblHighSpeed2.TextIdent = ""
        Me.lblHighSpeed2.TransparentBackground = True
        Me.lblHighSpeed2.UnitNo = -1
        '
        'lblAntei2
        '
        Me.lblAntei2.DataIdent = ""
        Me.lblAntei2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblAntei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblAntei2.Location = New System.Drawing.Point(8, 89)
        Me.lblAntei2.Name = "lblAntei2"
        Me.lblAntei2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAntei2.RefreshWindow = Nothing
        Me.lblAntei2.Size = New System.Drawing.Size(58, 18)
        Me.lblAntei2.StopChangeEvent = True
        Me.lblAntei2.TabIndex = 48
        Me.lblAntei2.Text = "安定度 : "
        Me.lblAntei2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAntei2.TextIdent = ""
        Me.lblAntei2.TransparentBackground = True
        Me.lblAntei2.UnitNo = -1
        '
        'lblSeido2
        '
        Me.lblSeido2.DataIdent = ""
        Me.lblSeido2.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSeido2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSeido2.Location = New System.Drawing.Point(8, 126)
        Me.lblSeido2.Name = "lblSeido2"
        Me.lblSeido2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSeido2.RefreshWindow = Nothing
        Me.lblSeido2.Size = New System.Drawing.Size(58, 18)
        Me.lblSeido2.StopChangeEvent = True
        Me.lblSeido2.TabIndex = 47
        Me.lblSeido2.Text = "精度 : "
        Me.lblSeido2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSeido2.TextIdent = ""
        Me.lblSeido2.TransparentBackground = True
        Me.lblSeido2.UnitNo = -1
        '
        'btnClearNotArea
        '
        Me.btnClearNotArea.BorderColor = System.Drawing.Color.Empty
        Me.btnClearNotArea.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnClearNotArea.DataIdent = ""
        Me.btnClearNotArea.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnClearNotArea.DropDownMenu = Nothing
        Me.btnClearNotArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnClearNotArea.Icon = Nothing
        Me.btnClearNotArea.IconDisabled = Nothing
        Me.btnClearNotArea.ImageDisabled = Nothing
        Me.btnClearNotArea.ImageEnabledOFF = Nothing
        Me.btnClearNotArea.ImageEnabledON = Nothing
        Me.btnClearNotArea.Location = New System.Drawing.Point(10, 189)
        Me.btnClearNotArea.Name = "btnClearNotArea"
        Me.btnClearNotArea.RefreshWindow = Nothing
        Me.btnClearNotArea.Size = New System.Drawing.Size(122, 29)
        Me.btnClearNotArea.StopChangeEvent = True
        Me.btnClearNotArea.TabIndex = 45
        Me.btnClearNotArea.Text = "全領域無効解除"
        Me.btnClearNotArea.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClearNotArea.TextIdent = ""
        Me.btnClearNotArea.TransparentBackground = False
        Me.btnClearNotArea.UnitNo = -1
        '
        'btnReturn
        '
        Me.btnReturn.BorderColor = System.Drawing.Color.Empty
        Me.btnReturn.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnReturn.DataIdent = ""
        Me.btnReturn.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnReturn.DropDownMenu = Nothing
        Me.btnReturn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnReturn.Icon = Nothing
        Me.btnReturn.IconDisabled = Nothing
        Me.btnReturn.ImageDisabled = Nothing
        Me.btnReturn.ImageEnabledOFF = Nothing
        Me.btnReturn.ImageEnabledON = Nothing
        Me.btnReturn.Location = New System.Drawing.Point(138, 189)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.RefreshWindow = Nothing
        Me.btnReturn.Size = New System.Drawing.Size(166, 29)
        Me.btnReturn.StopChangeEvent = True
        Me.btnReturn.TabIndex = 40
        Me.btnReturn.Text = "通常設定に戻る"
        Me.btnReturn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReturn.TextIdent = ""
        Me.btnReturn.TransparentBackground = False
        Me.btnReturn.UnitNo = -1
        '
        'lblDivisionNumberY
        '
        Me.lblDivisionNumberY.DataIdent = ""
        Me.lblDivisionNumberY.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDivisionNumberY.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDivisionNumberY.Location = New System.Drawing.Point(8, 58)
        Me.lblDivisionNumberY.Name = "lblDivisionNumberY"
        Me.lblDivisionNumberY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDivisionNumberY.RefreshWindow = Nothing
        Me.lblDivisionNumberY.Size = New System.Drawing.Size(152, 18)
        Me.lblDivisionNumberY.StopChangeEvent = True
        Me.lblDivisionNumberY.TabIndex = 30
        Me.lblDivisionNumberY.Text = "Y方向分割数 : "
        Me.lblDivisionNumberY.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDivisionNumberY.TextIdent = ""
        Me.lblDivisionNumberY.TransparentBackground = True
        Me.lblDivisionNumberY.UnitNo = -1
        '
        'lblDivisionNumberX
        '
        Me.lblDivisionNumberX.DataIdent = ""
        Me.lblDivisionNumberX.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblDivisionNumberX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblDivisionNumberX.Location = New System.Drawing.Point(8, 27)
        Me.lblDivisionNumberX.Name = "lblDivisionNumberX"
        Me.lblDivisionNumberX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDivisionNumberX.RefreshWindow = Nothing
        Me.lblDivisionNumberX.Size = New System.Drawing.Size(152, 18)
        Me.lblDivisionNumberX.StopChangeEvent = True
        Me.lblDivisionNumberX.TabIndex = 31
        Me.lblDivisionNumberX.Text = "X方向分割数 : "
        Me.lblDivisionNumberX.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDivisionNumberX.TextIdent = ""
        Me.lblDivisionNumberX.TransparentBackground = True
        Me.lblDivisionNumberX.UnitNo = -1
        '
        'chkPlainAreaInspection
        '
        Me.chkPlainAreaInspection.DataIdent = "plainInspection"
        Me.chkPlainAreaInspection.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.chkPlainAreaInspection.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkPlainAreaInspection.Location = New System.Drawing.Point(130, 165)
        Me.chkPlainAreaInspection.Name = "chkPlainAreaInspection"
        Me.chkPlainAreaInspection.RefreshWindow = Me.imgMain
        Me.chkPlainAreaInspection.Size = New System.Drawing.Size(181, 18)
        Me.chkPlainAreaInspection.TabIndex = 32
        Me.chkPlainAreaInspection.Text = "無地領域検査"
        Me.chkPlainAreaInspection.TextIdent = ""
        Me.chkPlainAreaInspection.UnitNo = -1
        Me.chkPlainAreaInspection.ValueOff = 0
        Me.chkPlainAreaInspection.ValueOn = 1
        '
        'ValueSetControl2
        '
        Me.ValueSetControl2.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl2.DataIdent = "separateY"
        Me.ValueSetControl2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl2.DecimalDigits = 0
        Me.ValueSetControl2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValueSetControl2.Interval = 100
        Me.ValueSetControl2.Location = New System.Drawing.Point(180, 51)
        Me.ValueSetControl2.MaxValue = 10.0R
        Me.ValueSetControl2.MinValue = 1.0R
        Me.ValueSetControl2.Name = "ValueSetControl2"
        Me.ValueSetControl2.PushChange = 1.0R
        Me.ValueSetControl2.PushMargin = 500
        Me.ValueSetControl2.RefreshWindow = Me.imgMain
        Me.ValueSetControl2.Size = New System.Drawing.Size(123, 25)
        Me.ValueSetControl2.StopChangeEvent = True
        Me.ValueSetControl2.TabIndex = 29
        Me.ValueSetControl2.Text = "ValueSetControl2"
        Me.ValueSetControl2.TextIdent = ""
        Me.ValueSetControl2.TransparentBackground = True
        Me.ValueSetControl2.UnitNo = -1
        Me.ValueSetControl2.Value = 1.0R
        '
        'ValueSetControl1
        '
        Me.ValueSetControl1.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.ValueSetControl1.DataIdent = "separateX"
        Me.ValueSetControl1.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.ValueSetControl1.DecimalDigits = 0
        Me.ValueSetControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ValueSetControl1.Interval = 100
        Me.ValueSetControl1.Location = New System.Drawing.Point(180, 20)
        Me.ValueSetControl1.MaxValue = 10.0R
        Me.ValueSetControl1.MinValue = 1.0R
        Me.ValueSetControl1.Name = "ValueSetControl1"
        Me.ValueSetControl1.PushChange = 1.0R
        Me.ValueSetControl1.PushMargin = 500
        Me.ValueSetControl1.RefreshWindow = Me.imgMain
        Me.ValueSetControl1.Size = New System.Drawing.Size(123, 25)
        Me.ValueSetControl1.StopChangeEvent = True
        Me.ValueSetControl1.TabIndex = 28
        Me.ValueSetControl1.Text = "ValueSetControl1"
        Me.ValueSetControl1.TextIdent = ""
        Me.ValueSetControl1.TransparentBackground = True
    End Sub

End Class
