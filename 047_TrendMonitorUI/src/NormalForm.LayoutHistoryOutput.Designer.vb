Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormalForm))
        '
        'lblJudgeMin
        '
        Me.lblJudgeMin.Size = New System.Drawing.Size(198, 18)
        Me.lblJudgeMin.StopChangeEvent = True
        Me.lblJudgeMin.TabIndex = 6
        Me.lblJudgeMin.Text = "下限値："
        Me.lblJudgeMin.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblJudgeMin.TextIdent = "Lower"
        Me.lblJudgeMin.TransparentBackground = True
        Me.lblJudgeMin.UnitNo = -1
        '
        'lblJudgeMax
        '
        Me.lblJudgeMax.DataIdent = ""
        Me.lblJudgeMax.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblJudgeMax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblJudgeMax.Location = New System.Drawing.Point(9, 26)
        Me.lblJudgeMax.Name = "lblJudgeMax"
        Me.lblJudgeMax.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblJudgeMax.RefreshWindow = Nothing
        Me.lblJudgeMax.Size = New System.Drawing.Size(198, 20)
        Me.lblJudgeMax.StopChangeEvent = True
        Me.lblJudgeMax.TabIndex = 5
        Me.lblJudgeMax.Text = "上限値："
        Me.lblJudgeMax.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblJudgeMax.TextIdent = "Upper"
        Me.lblJudgeMax.TransparentBackground = True
        Me.lblJudgeMax.UnitNo = -1
        '
        'tabPage3
        '
        Me.tabPage3.Controls.Add(Me.grpFilter)
        Me.tabPage3.Controls.Add(Me.grpDispHistory)
        Me.tabPage3.Location = New System.Drawing.Point(4, 22)
        Me.tabPage3.Name = "tabPage3"
        Me.tabPage3.Size = New System.Drawing.Size(1016, 702)
        Me.tabPage3.Text = "NG表示"
        '
        'grpFilter
        '
        Me.grpFilter.Controls.Add(Me.rdoJudgeAll)
        Me.grpFilter.Controls.Add(Me.rdoJudgeOkOnly)
        Me.grpFilter.Controls.Add(Me.rdoJudgeNgOnly)
        Me.grpFilter.Controls.Add(Me.lblJudgment)
        Me.grpFilter.Controls.Add(Me.cmbSort)
        Me.grpFilter.Controls.Add(Me.lblSort)
        Me.grpFilter.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpFilter.FrameWidth = 2
        Me.grpFilter.Location = New System.Drawing.Point(13, 569)
        Me.grpFilter.Name = "grpFilter"
        Me.grpFilter.Size = New System.Drawing.Size(341, 85)
        Me.grpFilter.TextIdent = "Filter"
        Me.grpFilter.TitleColor = System.Drawing.Color.Black
        Me.grpFilter.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpFilter.TitleText = "フィルタ"
        Me.grpFilter.TransparentBackground = False
        '
        'rdoJudgeAll
        '
        Me.rdoJudgeAll.Checked = True
        Me.rdoJudgeAll.DataIdent = ""
        Me.rdoJudgeAll.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoJudgeAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoJudgeAll.Location = New System.Drawing.Point(94, 26)
        Me.rdoJudgeAll.Name = "rdoJudgeAll"
        Me.rdoJudgeAll.RefreshWindow = Nothing
        Me.rdoJudgeAll.Size = New System.Drawing.Size(66, 18)
        Me.rdoJudgeAll.TabIndex = 23
        Me.rdoJudgeAll.TabStop = False
        Me.rdoJudgeAll.Text = "All"
        Me.rdoJudgeAll.TextIdent = "JudgeAll"
        Me.rdoJudgeAll.TransparentBackground = True
        Me.rdoJudgeAll.UnitNo = -1
        Me.rdoJudgeAll.Value = 0
        '
        'rdoJudgeOkOnly
        '
        Me.rdoJudgeOkOnly.DataIdent = ""
        Me.rdoJudgeOkOnly.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoJudgeOkOnly.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoJudgeOkOnly.Location = New System.Drawing.Point(166, 26)
        Me.rdoJudgeOkOnly.Name = "rdoJudgeOkOnly"
        Me.rdoJudgeOkOnly.RefreshWindow = Nothing
        Me.rdoJudgeOkOnly.Size = New System.Drawing.Size(82, 18)
        Me.rdoJudgeOkOnly.TabIndex = 24
        Me.rdoJudgeOkOnly.TabStop = False
        Me.rdoJudgeOkOnly.Text = "OK only"
        Me.rdoJudgeOkOnly.TextIdent = "JudgeOkOnly"
        Me.rdoJudgeOkOnly.TransparentBackground = True
        Me.rdoJudgeOkOnly.UnitNo = -1
        Me.rdoJudgeOkOnly.Value = 1
        '
        'rdoJudgeNgOnly
        '
        Me.rdoJudgeNgOnly.DataIdent = ""
        Me.rdoJudgeNgOnly.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoJudgeNgOnly.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoJudgeNgOnly.Location = New System.Drawing.Point(250, 26)
        Me.rdoJudgeNgOnly.Name = "rdoJudgeNgOnly"
        Me.rdoJudgeNgOnly.RefreshWindow = Nothing
        Me.rdoJudgeNgOnly.Size = New System.Drawing.Size(79, 18)
        Me.rdoJudgeNgOnly.TabIndex = 25
        Me.rdoJudgeNgOnly.TabStop = False
        Me.rdoJudgeNgOnly.Text = "NG only"
        Me.rdoJudgeNgOnly.TextIdent = "JudgeNgOnly"
        Me.rdoJudgeNgOnly.TransparentBackground = True
        Me.rdoJudgeNgOnly.UnitNo = -1
        Me.rdoJudgeNgOnly.Value = 2
        '
        'lblJudgment
        '
        Me.lblJudgment.DataIdent = ""
        Me.lblJudgment.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblJudgment.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblJudgment.Location = New System.Drawing.Point(9, 27)
        Me.lblJudgment.Name = "lblJudgment"
        Me.lblJudgment.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblJudgment.RefreshWindow = Nothing
        Me.lblJudgment.Size = New System.Drawing.Size(54, 18)
        Me.lblJudgment.StopChangeEvent = True
        Me.lblJudgment.TabIndex = 22
        Me.lblJudgment.Text = "判定 :"
        Me.lblJudgment.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblJudgment.TextIdent = "Judge"
        Me.lblJudgment.TransparentBackground = True
        Me.lblJudgment.UnitNo = -1
        '
        'cmbSort
        '
        Me.cmbSort.DataIdent = ""
        Me.cmbSort.DataType = FZ_CustomControl.DATATYPE.None
        Me.cmbSort.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.cmbSort.Items.Add("##CountAsc")
        Me.cmbSort.Items.Add("##CountDesc")
        Me.cmbSort.Items.Add("##DataAsc")
        Me.cmbSort.Items.Add("##DataDesc")
        Me.cmbSort.Location = New System.Drawing.Point(133, 50)
        Me.cmbSort.Name = "cmbSort"
        Me.cmbSort.RefreshWindow = Nothing
        Me.cmbSort.Size = New System.Drawing.Size(199, 20)
        Me.cmbSort.TabIndex = 14
        Me.cmbSort.UnitNo = -1
        '
        'lblSort
        '
        Me.lblSort.DataIdent = ""
        Me.lblSort.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblSort.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblSort.Location = New System.Drawing.Point(9, 52)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSort.RefreshWindow = Nothing
        Me.lblSort.Size = New System.Drawing.Size(84, 18)
        Me.lblSort.StopChangeEvent = True
        Me.lblSort.TabIndex = 13
        Me.lblSort.Text = "ソート方法 :"
        Me.lblSort.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSort.TextIdent = "Sort"
        Me.lblSort.TransparentBackground = True
        Me.lblSort.UnitNo = -1
        '
        'grpDispHistory
        '
        Me.grpDispHistory.Controls.Add(Me.lblHistoryPage)
        Me.grpDispHistory.Controls.Add(Me.btnMaxPage)
        Me.grpDispHistory.Controls.Add(Me.btnMinPage)
        Me.grpDispHistory.Controls.Add(Me.vscPage)
        Me.grpDispHistory.Controls.Add(Me.lstvHistory)
        Me.grpDispHistory.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDispHistory.FrameWidth = 2
        Me.grpDispHistory.Location = New System.Drawing.Point(13, 15)
        Me.grpDispHistory.Name = "grpDispHistory"
        Me.grpDispHistory.Size = New System.Drawing.Size(341, 548)
        Me.grpDispHistory.TextIdent = "History"
        Me.grpDispHistory.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDispHistory.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDispHistory.TitleText = "NG表示"
        Me.grpDispHistory.TransparentBackground = False
        '
        'lblHistoryPage
        '
        Me.lblHistoryPage.DataIdent = ""
        Me.lblHistoryPage.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblHistoryPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblHistoryPage.Location = New System.Drawing.Point(9, 521)
        Me.lblHistoryPage.Name = "lblHistoryPage"
        Me.lblHistoryPage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblHistoryPage.RefreshWindow = Nothing
        Me.lblHistoryPage.Size = New System.Drawing.Size(135, 17)
        Me.lblHistoryPage.StopChangeEvent = True
        Me.lblHistoryPage.TabIndex = 10
        Me.lblHistoryPage.Text = "100/100"
        Me.lblHistoryPage.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblHistoryPage.TextIdent = ""
        Me.lblHistoryPage.TransparentBackground = True
        Me.lblHistoryPage.UnitNo = -1
        '
        'btnMaxPage
        '
        Me.btnMaxPage.BorderColor = System.Drawing.Color.Empty
        Me.btnMaxPage.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMaxPage.DataIdent = ""
        Me.btnMaxPage.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMaxPage.DropDownMenu = Nothing
        Me.btnMaxPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMaxPage.Icon = Nothing
        Me.btnMaxPage.IconDisabled = Nothing
        Me.btnMaxPage.ImageDisabled = Nothing
        Me.btnMaxPage.ImageEnabledOFF = Nothing
        Me.btnMaxPage.ImageEnabledON = Nothing
        Me.btnMaxPage.Location = New System.Drawing.Point(297, 515)
        Me.btnMaxPage.Name = "btnMaxPage"
        Me.btnMaxPage.RefreshWindow = Nothing
        Me.btnMaxPage.Size = New System.Drawing.Size(27, 25)
        Me.btnMaxPage.StopChangeEvent = True
        Me.btnMaxPage.TabIndex = 9
        Me.btnMaxPage.Text = ">|"
        Me.btnMaxPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMaxPage.TextIdent = ""
        Me.btnMaxPage.TransparentBackground = False
        Me.btnMaxPage.UnitNo = -1
        '
        'btnMinPage
        '
        Me.btnMinPage.BorderColor = System.Drawing.Color.Empty
        Me.btnMinPage.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnMinPage.DataIdent = ""
        Me.btnMinPage.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnMinPage.DropDownMenu = Nothing
        Me.btnMinPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnMinPage.Icon = Nothing
        Me.btnMinPage.IconDisabled = Nothing
        Me.btnMinPage.ImageDisabled = Nothing
        Me.btnMinPage.ImageEnabledOFF = Nothing
        Me.btnMinPage.ImageEnabledON = Nothing
        Me.btnMinPage.Location = New System.Drawing.Point(150, 515)
        Me.btnMinPage.Name = "btnMinPage"
        Me.btnMinPage.RefreshWindow = Nothing
        Me.btnMinPage.Size = New System.Drawing.Size(27, 25)
        Me.btnMinPage.StopChangeEvent = True
        Me.btnMinPage.TabIndex = 8
        Me.btnMinPage.Text = "|<"
        Me.btnMinPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMinPage.TextIdent = ""
        Me.btnMinPage.TransparentBackground = False
        Me.btnMinPage.UnitNo = -1
        '
        'vscPage
        '
        Me.vscPage.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal
        Me.vscPage.DataIdent = ""
        Me.vscPage.DataType = FZ_CustomControl.DATATYPE.None
        Me.vscPage.DecimalDigits = 0
        Me.vscPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.vscPage.Interval = 100
        Me.vscPage.Location = New System.Drawing.Point(183, 515)
        Me.vscPage.MaxValue = 100.0R
        Me.vscPage.MinValue = 1.0R
        Me.vscPage.Name = "vscPage"
        Me.vscPage.PushChange = 1.0R
        Me.vscPage.PushMargin = 500
        Me.vscPage.RefreshWindow = Nothing
        Me.vscPage.Size = New System.Drawing.Size(108, 25)
        Me.vscPage.StopChangeEvent = True
        Me.vscPage.TabIndex = 3
        Me.vscPage.TextIdent = ""
        Me.vscPage.TransparentBackground = True
        Me.vscPage.UnitNo = -1
        Me.vscPage.Value = 1.0R
        '
        'lstvHistory
        '
        Me.lstvHistory.Columns.Add(Me.clmJudge)
        Me.lstvHistory.Columns.Add(Me.clmCount)
        Me.lstvHistory.Columns.Add(Me.clmData)
        Me.lstvHistory.Columns.Add(Me.clmTime)
        Me.lstvHistory.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lstvHistory.FullRowSelect = True
        Me.lstvHistory.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstvHistory.Location = New System.Drawing.Point(9, 26)
        Me.lstvHistory.Name = "lstvHistory"
        Me.lstvHistory.Size = New System.Drawing.Size(315, 478)
        Me.lstvHistory.TabIndex = 2
        Me.lstvHistory.View = System.Windows.Forms.View.Details
        '
        'clmJudge
        '
        Me.clmJudge.Text = "Judge"
        Me.clmJudge.Width = 60
        '
        'clmCount
        '
        Me.clmCount.Text = "Count"
        Me.clmCount.Width = 60
        '
        'clmData
        '
        Me.clmData.Text = "Data"
        Me.clmData.Width = 60
        '
        'clmTime
        '
        Me.clmTime.Text = "Time"
        Me.clmTime.Width = 60
        '
        'tabPage4
        '
        Me.tabPage4.Controls.Add(Me.grpDataSave)
        Me.tabPage4.Location = New System.Drawing.Point(4, 22)
        Me.tabPage4.Name = "tabPage4"
        Me.tabPage4.Size = New System.Drawing.Size(1016, 702)
        Me.tabPage4.Text = "データセーブ"
        '
        'grpDataSave
        '
        Me.grpDataSave.Controls.Add(Me.rdoFZ3Format)
        Me.grpDataSave.Controls.Add(Me.rdoFZ2Format)
        Me.grpDataSave.Controls.Add(Me.lblFileFormat)
        Me.grpDataSave.Controls.Add(Me.btnSaveData)
        Me.grpDataSave.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpDataSave.FrameWidth = 2
        Me.grpDataSave.Location = New System.Drawing.Point(13, 15)
        Me.grpDataSave.Name = "grpDataSave"
        Me.grpDataSave.Size = New System.Drawing.Size(341, 139)
        Me.grpDataSave.TextIdent = "SaveSet"
        Me.grpDataSave.TitleColor = System.Drawing.SystemColors.WindowText
        Me.grpDataSave.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpDataSave.TitleText = "保存設定"
        Me.grpDataSave.TransparentBackground = False
        '
        'rdoFZ3Format
        '
        Me.rdoFZ3Format.DataIdent = ""
        Me.rdoFZ3Format.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoFZ3Format.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoFZ3Format.Location = New System.Drawing.Point(134, 49)
        Me.rdoFZ3Format.Name = "rdoFZ3Format"
        Me.rdoFZ3Format.RefreshWindow = Nothing
        Me.rdoFZ3Format.Size = New System.Drawing.Size(136, 18)
        Me.rdoFZ3Format.TabIndex = 6
        Me.rdoFZ3Format.TabStop = False
        Me.rdoFZ3Format.Text = "FZ3 フォーマット"
        Me.rdoFZ3Format.TextIdent = "FZ3Format"
        Me.rdoFZ3Format.TransparentBackground = True
        Me.rdoFZ3Format.UnitNo = -1
        Me.rdoFZ3Format.Value = 1
        '
        'rdoFZ2Format
        '
        Me.rdoFZ2Format.Checked = True
        Me.rdoFZ2Format.DataIdent = ""
        Me.rdoFZ2Format.DataType = FZ_CustomControl.DATATYPE.None
        Me.rdoFZ2Format.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoFZ2Format.Location = New System.Drawing.Point(134, 25)
        Me.rdoFZ2Format.Name = "rdoFZ2Format"
        Me.rdoFZ2Format.RefreshWindow = Nothing
        Me.rdoFZ2Format.Size = New System.Drawing.Size(136, 18)
        Me.rdoFZ2Format.TabIndex = 5
        Me.rdoFZ2Format.Text = "FZ2 フォーマット"
        Me.rdoFZ2Format.TextIdent = "FZ2Format"
        Me.rdoFZ2Format.TransparentBackground = True
        Me.rdoFZ2Format.UnitNo = -1
        Me.rdoFZ2Format.Value = 0
        '
        'lblFileFormat
        '
        Me.lblFileFormat.DataIdent = ""
        Me.lblFileFormat.DataType = FZ_CustomControl.DATATYPE.None
        Me.lblFileFormat.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblFileFormat.Location = New System.Drawing.Point(9, 26)
        Me.lblFileFormat.Name = "lblFileFormat"
        Me.lblFileFormat.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFileFormat.RefreshWindow = Nothing
        Me.lblFileFormat.Size = New System.Drawing.Size(119, 19)
        Me.lblFileFormat.StopChangeEvent = True
        Me.lblFileFormat.TabIndex = 4
        Me.lblFileFormat.Text = "ファイルの形式 :"
        Me.lblFileFormat.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFileFormat.TextIdent = "FileFormat"
        Me.lblFileFormat.TransparentBackground = True
        Me.lblFileFormat.UnitNo = -1
        '
        'btnSaveData
        '
        Me.btnSaveData.BorderColor = System.Drawing.Color.Empty
        Me.btnSaveData.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton
        Me.btnSaveData.DataIdent = ""
        Me.btnSaveData.DataType = FZ_CustomControl.DATATYPE.None
        Me.btnSaveData.DropDownMenu = Nothing
        Me.btnSaveData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.btnSaveData.Icon = Nothing
        Me.btnSaveData.IconDisabled = Nothing
        Me.btnSaveData.ImageDisabled = Nothing
        Me.btnSaveData.ImageEnabledOFF = Nothing
        Me.btnSaveData.ImageEnabledON = Nothing
        Me.btnSaveData.Location = New System.Drawing.Point(231, 82)
        Me.btnSaveData.Name = "btnSaveData"
        Me.btnSaveData.RefreshWindow = Nothing
        Me.btnSaveData.Size = New System.Drawing.Size(93, 40)
        Me.btnSaveData.StopChangeEvent = True
        Me.btnSaveData.TabIndex = 0
        Me.btnSaveData.Text = "データセーブ"
        Me.btnSaveData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSaveData.TextIdent = "SaveData"
        Me.btnSaveData.TransparentBackground = False
        Me.btnSaveData.UnitNo = -1
        '
        'tabPage5
        '
        Me.tabPage5.Controls.Add(Me.grpTotalJudge)
        Me.tabPage5.Location = New System.Drawing.Point(4, 22)
        Me.tabPage5.Name = "tabPage5"
        Me.tabPage5.Size = New System.Drawing.Size(1016, 702)
        Me.tabPage5.Text = "出力パラメータ"
        '
        'grpTotalJudge
        '
        Me.grpTotalJudge.Controls.Add(Me.rdoUndo)
        Me.grpTotalJudge.Controls.Add(Me.rdoDo)
        Me.grpTotalJudge.FrameColor = System.Drawing.Color.RoyalBlue
        Me.grpTotalJudge.FrameWidth = 2
        Me.grpTotalJudge.Location = New System.Drawing.Point(13, 15)
        Me.grpTotalJudge.Name = "grpTotalJudge"
        Me.grpTotalJudge.Size = New System.Drawing.Size(341, 74)
        Me.grpTotalJudge.TextIdent = "Reflect"
        Me.grpTotalJudge.TitleColor = System.Drawing.Color.Black
        Me.grpTotalJudge.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.grpTotalJudge.TitleText = "総合判定反映"
        Me.grpTotalJudge.TransparentBackground = False
        '
        'rdoUndo
        '
        Me.rdoUndo.Checked = True
        Me.rdoUndo.DataIdent = "overallJudge"
        Me.rdoUndo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoUndo.Location = New System.Drawing.Point(199, 34)
        Me.rdoUndo.Name = "rdoUndo"
        Me.rdoUndo.RefreshWindow = Nothing
        Me.rdoUndo.Size = New System.Drawing.Size(91, 23)
        Me.rdoUndo.TabIndex = 12
        Me.rdoUndo.TabStop = False
        Me.rdoUndo.Text = "しない"
        Me.rdoUndo.TextIdent = "DoNot"
        Me.rdoUndo.TransparentBackground = True
        Me.rdoUndo.UnitNo = -1
        Me.rdoUndo.Value = 1
        '
        'rdoDo
        '
        Me.rdoDo.Checked = True
        Me.rdoDo.DataIdent = "overallJudge"
        Me.rdoDo.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.rdoDo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.rdoDo.Location = New System.Drawing.Point(15, 34)
        Me.rdoDo.Name = "rdoDo"
        Me.rdoDo.RefreshWindow = Nothing
        Me.rdoDo.Size = New System.Drawing.Size(66, 23)
        Me.rdoDo.TabIndex = 11
        Me.rdoDo.TabStop = False
        Me.rdoDo.Text = "する"
        Me.rdoDo.TextIdent = "Do"
        Me.rdoDo.TransparentBackground = True
        Me.rdoDo.UnitNo = -1
        Me.rdoDo.Value = 0
        '
        'timGlaphMax
        '
        Me.timGlaphMax.Interval = 500
        '
        'tsbNormal
        '
        Me.tsbNormal.ButtonImageDisabled = CType(resources.GetObject("tsbNormal.ButtonImageDisabled"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageOFF = CType(resources.GetObject("tsbNormal.ButtonImageOFF"), System.Drawing.Image)
        Me.tsbNormal.ButtonImageON = CType(resources.GetObject("tsbNormal.ButtonImageON"), System.Drawing.Image)
        Me.tsbNormal.ButtonWidth = 120
        Me.tsbNormal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.tsbNormal.Location = New System.Drawing.Point(0, 0)
        Me.tsbNormal.Name = "tsbNormal"
        Me.tsbNormal.Size = New System.Drawing.Size(1024, 40)
        Me.tsbNormal.TabControl = Nothing
        Me.tsbNormal.TabIndex = 0
        '
        'NormalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1022, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.tcNormal)
        Me.Controls.Add(Me.tsbNormal)
        Me.Name = "NormalForm"
        Me.tcNormal.ResumeLayout(False)
        Me.tabPage0.ResumeLayout(False)
        Me.grpPage.ResumeLayout(False)
        Me.grpSaveCountSetting.ResumeLayout(False)
        Me.grpMeasureData.ResumeLayout(False)
        Me.grpSelectGraph.ResumeLayout(False)
        Me.grpMeasureSetting.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.grpGrouping.ResumeLayout(False)
        Me.grpDispAreaSetting.ResumeLayout(False)
        Me.grpDispCount.ResumeLayout(False)
        Me.tabPage2.ResumeLayout(False)
        Me.grpWarningArea.ResumeLayout(False)
        Me.grpJudgeArea.ResumeLayout(False)
        Me.tabPage3.ResumeLayout(False)
        Me.grpFilter.ResumeLayout(False)
        Me.grpDispHistory.ResumeLayout(False)
        Me.tabPage4.ResumeLayout(False)
        Me.grpDataSave.ResumeLayout(False)
        Me.tabPage5.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
