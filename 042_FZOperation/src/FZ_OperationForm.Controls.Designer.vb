Partial Class FZ_OperationForm
    Inherits FZ_Main.FZ_MainForm

    Friend WithEvents gplPanel0 As FZ_CustomControl.GroupPanel
    Friend WithEvents btnPanel0 As FZ_CustomControl.ImageButton
    Friend WithEvents gplPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents btnPanel1 As FZ_CustomControl.ImageButton
    Friend WithEvents gplPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents gplPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents gplPanel4 As FZ_CustomControl.GroupPanel
    Friend WithEvents btnPanel4 As FZ_CustomControl.ImageButton
    Friend WithEvents btnPanel2 As FZ_CustomControl.ImageButton
    Friend WithEvents btnPanelCtrl As FZ_CustomControl.ImageButton
    Friend WithEvents pnlImageWindow As FZ_CustomControl.ImagePanel
    Friend WithEvents pnlStatus As FZ_CustomControl.ImagePanel
    Friend WithEvents lblScene As FZ_CustomControl.LabelEx
    Friend WithEvents lblSceneGroup As FZ_CustomControl.LabelEx
    Friend WithEvents lblOperatingMsg As FZ_CustomControl.LabelEx
    Friend WithEvents pnlFlow As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents pnlForm As System.Windows.Forms.Panel
    Friend WithEvents MeasureInit1 As FZ_PanDAForm.MeasureInit
    Friend WithEvents lblImageModeMsg As FZ_CustomControl.LabelEx
    Friend WithEvents lblImgLayout As FZ_CustomControl.LabelEx
    Friend WithEvents btnPanel3 As FZ_CustomControl.ImageButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblActiveViewNo As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoPositionOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPositionOn As System.Windows.Forms.RadioButton
    Friend WithEvents lblPosition As FZ_CustomControl.LabelEx
    Friend WithEvents lblSubImageMsg As FZ_CustomControl.LabelEx
    Friend WithEvents cmbSubImage As FZ_Main.FZ_ComboBox
    Friend WithEvents lblActiveView As FZ_CustomControl.LabelEx
    Friend WithEvents chkApplyAll As System.Windows.Forms.CheckBox
    Friend WithEvents cmbDispNum As FZ_Main.FZ_ComboBox
    Friend WithEvents pnlDetailResult As System.Windows.Forms.Panel
    Friend WithEvents ipnlStep As FZ_CustomControl.ImagePanel
    Friend WithEvents ButtonImageList As System.Windows.Forms.ImageList
    Friend WithEvents iplPanel As FZ_CustomControl.ImagePanel
    Friend WithEvents ErrorProc1 As FZ_PanDAForm.ErrorProc
    Friend WithEvents lblLogError As FZ_CustomControl.LabelEx
    Friend WithEvents scdSYSSAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdSYSLOAD As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdBKDSAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdBKDLOAD As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdDATASAVE As FZ_PanDAForm.SerialCommand
    Friend WithEvents ImagePanel1 As FZ_CustomControl.ImagePanel
    Friend WithEvents MeasureDisp1 As FZ_PanDAForm.MeasureDisp
    Friend WithEvents scdDISPCOND As FZ_PanDAForm.SerialCommand
    Friend WithEvents scdSCRSWITCH As FZ_PanDAForm.SerialCommand
    Friend WithEvents timLogging As System.Windows.Forms.Timer
    Friend WithEvents btnCallExt_base As FZ_CustomControl.ImageButton
    Friend WithEvents timPolling As System.Windows.Forms.Timer
    Friend WithEvents lblImgMode As System.Windows.Forms.Label
    Private WithEvents btnCallExtFncEvents As FZ_CustomControl.ImageButton
    Friend WithEvents btnFocusDummy As System.Windows.Forms.Button
    Friend WithEvents lblPLCError As FZ_CustomControl.LabelEx
    Friend WithEvents timPLCLinkError As System.Windows.Forms.Timer

    Public Sub New()
        ViewSubImageCount = 31
        m_fgNonstopAdjustment = False
        m_DisplayExecuted = True
        m_RepeatMeasuring = False
        m_TempPosY = New Integer(4) {}
        m_TempInitSizeY = New Integer(4) {}
        m_TempSizeY = New Integer(4) {}
        objNonstopAdjustment = Nothing
        blnErrorVisible = False
        blnErrorPLCVisible = False

        InitializeComponent()
        MyBase.Initialize()

        Me.ImageLayoutSizeMin = New Size() {New Size(), New Size(720, 560), New Size(360, 290), New Size(360, 290), New Size(180, 155)}
        Me.ImageLayoutSizeMax = New Size() {New Size(), New Size(876, 677), New Size(500, 395), New Size(416, 332), New Size(244, 203)}
    End Sub
End Class
