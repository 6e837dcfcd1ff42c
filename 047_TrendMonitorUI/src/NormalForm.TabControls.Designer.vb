Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm
#Region "Windows フォーム デザイナで生成されたコード "

    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents grpDispCount As FZ_CustomControl.GroupPanel
    Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents grpJudgeArea As FZ_CustomControl.GroupPanel
    Friend WithEvents grpWarningArea As FZ_CustomControl.GroupPanel
    Friend WithEvents lblWarningMin As FZ_CustomControl.LabelEx
    Friend WithEvents lblWarningMax As FZ_CustomControl.LabelEx
    Friend WithEvents lblJudgeMin As FZ_CustomControl.LabelEx
    Friend WithEvents lblJudgeMax As FZ_CustomControl.LabelEx
    Friend WithEvents grpDispAreaSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents numButton As FZ_CustomControl.NumericBox
    Friend WithEvents lblMoveVolume As FZ_CustomControl.LabelEx
    Friend WithEvents lblZoom As FZ_CustomControl.LabelEx
    Friend WithEvents lblMove As FZ_CustomControl.LabelEx
    Friend WithEvents grpMeasureSetting As FZ_CustomControl.GroupPanel
    Friend WithEvents grpDispHistory As FZ_CustomControl.GroupPanel
    Friend WithEvents grpDataSave As FZ_CustomControl.GroupPanel
    Friend WithEvents lblValue As FZ_CustomControl.LabelEx
    Friend WithEvents lblMeasureData As FZ_CustomControl.LabelEx
    Friend WithEvents btnSizeDown As FZ_CustomControl.ImageButton
    Friend WithEvents btnSizeUp As FZ_CustomControl.ImageButton
    Friend WithEvents btnMoveDown As FZ_CustomControl.ImageButton
    Friend WithEvents btnMoveUp As FZ_CustomControl.ImageButton
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents calclistMessure As FZ_CustomControl.CalculationBox
    Friend WithEvents trkAreaMin As System.Windows.Forms.TrackBar
    Friend WithEvents numAreaMin As FZ_CustomControl.NumericBox
    Friend WithEvents lblAreaMin As FZ_CustomControl.LabelEx
    Friend WithEvents lblAreaMax As FZ_CustomControl.LabelEx
    Friend WithEvents numAreaMax As FZ_CustomControl.NumericBox
    Friend WithEvents trkAreaMax As System.Windows.Forms.TrackBar
    Friend WithEvents numJudgeMin As FZ_CustomControl.NumericBox
    Friend WithEvents trkJudgeMin As System.Windows.Forms.TrackBar
    Friend WithEvents numJudgeMax As FZ_CustomControl.NumericBox
    Friend WithEvents trkJudgeMax As System.Windows.Forms.TrackBar
    Friend WithEvents trkWarningMax As System.Windows.Forms.TrackBar
    Friend WithEvents numWarningMax As FZ_CustomControl.NumericBox
    Friend WithEvents trkWarningMin As System.Windows.Forms.TrackBar
    Friend WithEvents numWarningMin As FZ_CustomControl.NumericBox
    Friend WithEvents btnJudgeUpL As FZ_CustomControl.ImageButton
    Friend WithEvents btnJudgeDwnR As FZ_CustomControl.ImageButton
    Friend WithEvents btnJudgeDwnL As FZ_CustomControl.ImageButton
    Friend WithEvents btnJudgeUpR As FZ_CustomControl.ImageButton
    Friend WithEvents btnWarningDwnL As FZ_CustomControl.ImageButton
    Friend WithEvents btnWarningDwnR As FZ_CustomControl.ImageButton
#End Region

End Class
