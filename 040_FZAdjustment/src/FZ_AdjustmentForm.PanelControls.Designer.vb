Partial Class FZ_AdjustmentForm
    Inherits FZ_Main.FZ_MainForm

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents cmbImgMode As FZ_Main.FZ_ComboBox
    Friend WithEvents lblImageModeMsg As FZ_CustomControl.LabelEx
    Friend WithEvents cmbSubImage As FZ_Main.FZ_ComboBox
    Friend WithEvents lblSubImageMsg As FZ_CustomControl.LabelEx
    Friend WithEvents pnlStatus As FZ_CustomControl.ImagePanel
    Friend WithEvents btnOperationForm As FZ_CustomControl.ImageButton
    Friend WithEvents lblAdjustingMsg As FZ_CustomControl.LabelEx
    Friend WithEvents gplPanel0 As FZ_CustomControl.GroupPanel
    Friend WithEvents gplPanel4 As FZ_CustomControl.GroupPanel
    Friend WithEvents gplPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents gplPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents gplPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents btnPanel1 As FZ_CustomControl.ImageButton
    Friend WithEvents btnPanel4 As FZ_CustomControl.ImageButton
    Friend WithEvents btnPanel3 As FZ_CustomControl.ImageButton
    Friend WithEvents btnPanel2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnPanel0 As FZ_CustomControl.ImageButton
    Friend WithEvents btnPanelCtrl As FZ_CustomControl.ImageButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents chkMeasSelectImg As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepeatMeas As System.Windows.Forms.CheckBox
    Friend WithEvents chkOutSignal As System.Windows.Forms.CheckBox
    Friend WithEvents lblImgName As FZ_CustomControl.LabelEx
    Friend WithEvents btnSelectImgNext As FZ_CustomControl.ImageButton
    Friend WithEvents btnSelectImg As FZ_CustomControl.ImageButton
    Friend WithEvents btnSelectImgPrev As FZ_CustomControl.ImageButton
    Friend WithEvents lblSignalOutputMsg As FZ_CustomControl.LabelEx
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents miViewTestMeasDisp As System.Windows.Forms.MenuItem
    Friend WithEvents timPolling As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents miHelp As System.Windows.Forms.MenuItem
    Friend WithEvents miHelpManual As System.Windows.Forms.MenuItem
    Friend WithEvents lblActiveView As FZ_CustomControl.LabelEx
    Friend WithEvents lblImgLayout As FZ_CustomControl.LabelEx
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents miViewImgSelection As System.Windows.Forms.MenuItem
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoPositionOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPositionOn As System.Windows.Forms.RadioButton
    Friend WithEvents lblPosition As FZ_CustomControl.LabelEx
    Friend WithEvents lblActiveViewNo As FZ_CustomControl.LabelEx
    Friend WithEvents MeasureInit1 As FZ_PanDAForm.MeasureInit
    Friend WithEvents MeasureDisp1 As FZ_PanDAForm.MeasureDisp
    Friend WithEvents pnlDetailResult As System.Windows.Forms.Panel
    Friend WithEvents miLoggingImageClear As System.Windows.Forms.MenuItem
    Friend WithEvents miSaveLastLoggingImage As System.Windows.Forms.MenuItem
    Friend WithEvents ImagePanel1 As FZ_CustomControl.ImagePanel
    Friend WithEvents ButtonImageList As System.Windows.Forms.ImageList
    Friend WithEvents miSysOpeSwch As System.Windows.Forms.MenuItem
    Friend WithEvents iplPanel As FZ_CustomControl.ImagePanel
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miViewFlowSize As System.Windows.Forms.MenuItem
    Friend WithEvents miViewPanelDisp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents ErrorProc1 As FZ_PanDAForm.ErrorProc
    Friend WithEvents lblLogError As FZ_CustomControl.LabelEx
    Friend WithEvents scdSYSSAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdSYSLOAD As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdBKDSAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdBKDLOAD As FZ_PanDAForm.SerialCommand


#End Region

End Class
