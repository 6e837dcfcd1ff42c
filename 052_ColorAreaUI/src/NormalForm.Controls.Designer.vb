Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Friend WithEvents tsbNormal As FZ_CustomControl.TabSwitchButtons
    Friend WithEvents tcNormal As System.Windows.Forms.TabControl
    Friend WithEvents tabMenu1 As System.Windows.Forms.TabPage
    Friend WithEvents imgMain As FZ_CustomControl.SetupImageWindow
    Friend WithEvents tabMenu2 As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As FZ_CustomControl.ImageButton
    Friend WithEvents zoomMain As FZ_CustomControl.ZoomBrowser
    Friend WithEvents btnCancel As FZ_CustomControl.ImageButton
    Friend WithEvents btnHelp As FZ_CustomControl.ImageButton
    Friend WithEvents tabMenu3 As System.Windows.Forms.TabPage
    Friend WithEvents tabMenu4 As System.Windows.Forms.TabPage
    Friend WithEvents colextColorArea As FZ_CustomControl.ColorExtractControl
    Friend WithEvents tabMenu5 As System.Windows.Forms.TabPage
    Friend WithEvents grpJudgeCond As FZ_CustomControl.GroupPanel
    Friend WithEvents limArea As FZ_CustomControl.LimitBox
    Friend WithEvents lblMeasArea As FZ_CustomControl.LabelEx
    Friend WithEvents lmtGravityX As FZ_CustomControl.LimitBox
    Friend WithEvents lmtGravityY As FZ_CustomControl.LimitBox
    Friend WithEvents lblMeasY As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx6 As FZ_CustomControl.LabelEx
    Friend WithEvents lblMeasX As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx4 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents grpMessureParam As FZ_CustomControl.GroupPanel
    Friend WithEvents figsetColorArea As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpPosSet As FZ_CustomControl.GroupPanel
    Friend WithEvents numRefArea As FZ_CustomControl.NumericBox
    Friend WithEvents lblReferenceArea As FZ_CustomControl.LabelEx
    Friend WithEvents stdsetColorArea As FZ_CustomControl.StandardSet
    Friend WithEvents lblReferencePos As FZ_CustomControl.LabelEx
    Friend WithEvents grptwoValSet As FZ_CustomControl.GroupPanel
    Friend WithEvents btnAutoSetting As FZ_CustomControl.ImageButton
    Friend WithEvents btnMonoColor As FZ_CustomControl.ImageButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents coorsetOutput As FZ_CustomControl.CoordinateSetControl
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblEdgeFill As FZ_CustomControl.LabelEx
    Friend WithEvents btnDispAllTab As FZ_CustomControl.ImageButton
    Friend WithEvents chkTwoReverse As FZ_CustomControl.CheckBoxEx
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    Friend WithEvents rdoEdgefill As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoNothing As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoStopgap As FZ_CustomControl.RadioButtonEx
    Friend WithEvents limTwoValLevel As FZ_CustomControl.GrayExtractControl

    Friend WithEvents grpDispSet As FZ_CustomControl.GroupPanel

    Friend WithEvents cmbImageKind As FZ_CustomControl.ComboBoxEx

    Friend WithEvents lblImageKind As FZ_CustomControl.LabelEx

    Friend WithEvents GroupPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents color7 As FZ_CustomControl.GroupPanel
    Friend WithEvents color5 As FZ_CustomControl.GroupPanel
    Friend WithEvents color3 As FZ_CustomControl.GroupPanel
    Friend WithEvents color1 As FZ_CustomControl.GroupPanel
    Friend WithEvents CheckBoxEx5 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx6 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx7 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx8 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx4 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx3 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents CheckBoxEx2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents color0 As FZ_CustomControl.GroupPanel
    Friend WithEvents CheckBoxEx1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents color6 As FZ_CustomControl.GroupPanel
    Friend WithEvents color4 As FZ_CustomControl.GroupPanel
    Friend WithEvents color2 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdArea7 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea6 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea5 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdArea4 As FZ_CustomControl.RadioButtonEx
End Class
