Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'CoordinateSetControl1
        '
        Me.CoordinateSetControl1.Name = "CoordinateSetControl1"
        Me.CoordinateSetControl1.RefreshWindow = Nothing
        Me.CoordinateSetControl1.ScrollMode = 1
        Me.CoordinateSetControl1.ScrollModeSupport = False
        Me.CoordinateSetControl1.Size = New System.Drawing.Size(341, 145)
        Me.CoordinateSetControl1.StopChangeEvent = True
        Me.CoordinateSetControl1.TabIndex = 4
        Me.CoordinateSetControl1.TextIdent = ""
        Me.CoordinateSetControl1.TransparentBackground = True
        Me.CoordinateSetControl1.UnitNo = -1
        '
        'CheckBoxEx6
        '
        Me.CheckBoxEx6.DataIdent = "smartMode"
        Me.CheckBoxEx6.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx6.Location = New System.Drawing.Point(199, 24)
        Me.CheckBoxEx6.Name = "CheckBoxEx6"
        Me.CheckBoxEx6.RefreshWindow = Nothing
        Me.CheckBoxEx6.Size = New System.Drawing.Size(125, 18)
        Me.CheckBoxEx6.TabIndex = 30
        Me.CheckBoxEx6.Text = "検出点"
        Me.CheckBoxEx6.TextIdent = ""
        Me.CheckBoxEx6.UnitNo = -1
        Me.CheckBoxEx6.ValueOff = 0
        Me.CheckBoxEx6.ValueOn = 1
        '
        'CheckBoxEx7
        '
        Me.CheckBoxEx7.DataIdent = "smartMode"
        Me.CheckBoxEx7.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CheckBoxEx7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBoxEx7.Location = New System.Drawing.Point(68, 24)
        Me.CheckBoxEx7.Name = "CheckBoxEx7"
        Me.CheckBoxEx7.RefreshWindow = Nothing
        Me.CheckBoxEx7.Size = New System.Drawing.Size(125, 18)
        Me.CheckBoxEx7.TabIndex = 29
        Me.CheckBoxEx7.Text = "分割領域中心"
        Me.CheckBoxEx7.TextIdent = ""
        Me.CheckBoxEx7.UnitNo = -1
        Me.CheckBoxEx7.ValueOff = 0
        Me.CheckBoxEx7.ValueOn = 1
        '
        'GroupPanel5
        '
        Me.GroupPanel5.Controls.Add(Me.CheckBoxEx6)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxEx7)
        Me.GroupPanel5.Controls.Add(Me.LabelEx22)
        Me.GroupPanel5.Controls.Add(Me.LabelEx23)
        Me.GroupPanel5.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel5.FrameWidth = 2
        Me.GroupPanel5.Location = New System.Drawing.Point(13, 256)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(341, 74)
        Me.GroupPanel5.TextIdent = ""
        Me.GroupPanel5.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel5.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel5.TitleText = "計測位置表示設定"
        Me.GroupPanel5.TransparentBackground = False
        '
        'LabelEx22
        '
        Me.LabelEx22.DataIdent = ""
        Me.LabelEx22.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx22.Location = New System.Drawing.Point(12, 49)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx22.RefreshWindow = Nothing
        Me.LabelEx22.Size = New System.Drawing.Size(52, 18)
        Me.LabelEx22.StopChangeEvent = True
        Me.LabelEx22.TabIndex = 28
        Me.LabelEx22.Text = "NG時 : "
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx22.TextIdent = ""
        Me.LabelEx22.TransparentBackground = True
        Me.LabelEx22.UnitNo = -1
        '
        'LabelEx23
        '
        Me.LabelEx23.DataIdent = ""
        Me.LabelEx23.DataType = FZ_CustomControl.DATATYPE.None
        Me.LabelEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.LabelEx23.Location = New System.Drawing.Point(12, 26)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LabelEx23.RefreshWindow = Nothing
        Me.LabelEx23.Size = New System.Drawing.Size(52, 18)
        Me.LabelEx23.StopChangeEvent = True
        Me.LabelEx23.TabIndex = 25
        Me.LabelEx23.Text = "OK時 : "
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LabelEx23.TextIdent = ""
        Me.LabelEx23.TransparentBackground = True
        Me.LabelEx23.UnitNo = -1
        '
        'GroupPanel6
        '
        Me.GroupPanel6.Controls.Add(Me.RadioButtonEx27)
        Me.GroupPanel6.Controls.Add(Me.RadioButtonEx28)
        Me.GroupPanel6.FrameColor = System.Drawing.Color.RoyalBlue
        Me.GroupPanel6.FrameWidth = 2
        Me.GroupPanel6.Location = New System.Drawing.Point(13, 156)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(341, 74)
        Me.GroupPanel6.TextIdent = ""
        Me.GroupPanel6.TitleColor = System.Drawing.Color.Black
        Me.GroupPanel6.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.GroupPanel6.TitleText = "総合判定反映"
        Me.GroupPanel6.TransparentBackground = False
        '
        'RadioButtonEx27
        '
        Me.RadioButtonEx27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButtonEx27.Checked = True
        Me.RadioButtonEx27.DataIdent = "overallJudge"
        Me.RadioButtonEx27.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx27.Location = New System.Drawing.Point(199, 34)
        Me.RadioButtonEx27.Name = "RadioButtonEx27"
        Me.RadioButtonEx27.RefreshWindow = Nothing
        Me.RadioButtonEx27.Size = New System.Drawing.Size(70, 18)
        Me.RadioButtonEx27.TabIndex = 6
        Me.RadioButtonEx27.TabStop = False
        Me.RadioButtonEx27.Text = "しない"
        Me.RadioButtonEx27.TextIdent = ""
        Me.RadioButtonEx27.TransparentBackground = True
        Me.RadioButtonEx27.UnitNo = -1
        Me.RadioButtonEx27.Value = 1
        '
        'RadioButtonEx28
        '
        Me.RadioButtonEx28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButtonEx28.Checked = True
        Me.RadioButtonEx28.DataIdent = "overallJudge"
        Me.RadioButtonEx28.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.RadioButtonEx28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonEx28.Location = New System.Drawing.Point(15, 34)
        Me.RadioButtonEx28.Name = "RadioButtonEx28"
        Me.RadioButtonEx28.RefreshWindow = Nothing
        Me.RadioButtonEx28.Size = New System.Drawing.Size(52, 18)
        Me.RadioButtonEx28.TabIndex = 5
        Me.RadioButtonEx28.TabStop = False
        Me.RadioButtonEx28.Text = "する"
        Me.RadioButtonEx28.TextIdent = ""
        Me.RadioButtonEx28.TransparentBackground = True
        Me.RadioButtonEx28.UnitNo = -1
        Me.RadioButtonEx28.Value = 0
        '
        'CoordinateSetControl2
        '
        Me.CoordinateSetControl2.CalibrationMode = 1
        Me.CoordinateSetControl2.CalibrationModeSupport = False
        Me.CoordinateSetControl2.CoordinateData = 3
        Me.CoordinateSetControl2.DataIdent = ""
        Me.CoordinateSetControl2.DataIdentCalibrationMode = "calibration"
        Me.CoordinateSetControl2.DataIdentPositionMode = "outputCoordinate"
        Me.CoordinateSetControl2.DataType = FZ_CustomControl.DATATYPE.UnitData
        Me.CoordinateSetControl2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular)
        Me.CoordinateSetControl2.Location = New System.Drawing.Point(13, 5)
        Me.CoordinateSetControl2.Name = "CoordinateSetControl2"
        Me.CoordinateSetControl2.RefreshWindow = Nothing
        Me.CoordinateSetControl2.ScrollMode = 1
        Me.CoordinateSetControl2.ScrollModeSupport = False
        Me.CoordinateSetControl2.Size = New System.Drawing.Size(341, 145)
        Me.CoordinateSetControl2.StopChangeEvent = True
        Me.CoordinateSetControl2.TabIndex = 4
        Me.CoordinateSetControl2.TextIdent = ""
        Me.CoordinateSetControl2.TransparentBackground = True
        Me.CoordinateSetControl2.UnitNo = -1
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
        Me.tabMenu3.ResumeLayout(False)
        Me.grpPos.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.grpTotalJudge.ResumeLayout(False)
        Me.grpOutputPosition.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.grpDisplaySetting.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.grpSeparateArea.ResumeLayout(False)
        Me.grpJudgeCondition.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.grpRefPos.ResumeLayout(False)
        Me.tabMenu1.ResumeLayout(False)
        Me.grpImageRegist.ResumeLayout(False)
        Me.grpPanelPage2.ResumeLayout(False)
        Me.grpPanelPage1.ResumeLayout(False)
        Me.grpTurn1.ResumeLayout(False)
        Me.tcNormal.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
