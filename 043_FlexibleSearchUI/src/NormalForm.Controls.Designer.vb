Partial Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " TabSwitch 操作 "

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

#End Region

#Region " 検査位置範囲変更グループ "

    Friend WithEvents grpCondition As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSerchAngle As FZ_CustomControl.LabelEx
    Friend WithEvents limSerchY As FZ_CustomControl.LimitBox
    Friend WithEvents limSerchX As FZ_CustomControl.LimitBox
    Friend WithEvents lblSerchY As FZ_CustomControl.LabelEx
    Friend WithEvents lblSerchX As FZ_CustomControl.LabelEx
    Friend WithEvents lblSoukanTitle As FZ_CustomControl.LabelEx
    Friend WithEvents lblSoukanVal As FZ_CustomControl.LabelEx
    Friend WithEvents limSerchAngle As FZ_CustomControl.LimitBox
    Friend WithEvents lblAngle As FZ_CustomControl.LabelEx
    Friend WithEvents lblY As FZ_CustomControl.LabelEx
    Friend WithEvents lblX As FZ_CustomControl.LabelEx

#End Region

#Region " モデル登録グループ "

    Friend WithEvents img000 As FZ_FormBase.ImageWindowS
    Friend WithEvents img001 As FZ_FormBase.ImageWindowS
    Friend WithEvents img002 As FZ_FormBase.ImageWindowS
    Friend WithEvents img003 As FZ_FormBase.ImageWindowS
    Friend WithEvents img004 As FZ_FormBase.ImageWindowS
    Friend WithEvents pnlView As System.Windows.Forms.Panel
    Friend WithEvents lblNo35 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo34 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo33 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo32 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo31 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo30 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo29 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo28 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo27 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo26 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo25 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo24 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo23 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo22 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo21 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo20 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo19 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo18 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo17 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo16 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo15 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo14 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo13 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo12 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo11 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo10 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo9 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo8 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo7 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo6 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo5 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo4 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo3 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblNo0 As FZ_CustomControl.LabelEx
    Friend WithEvents figsetModel As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpModelEntry As FZ_CustomControl.GroupPanel
    Friend WithEvents lstModeList As System.Windows.Forms.ListView
    Friend WithEvents btnDelete As FZ_CustomControl.ImageButton
    Friend WithEvents btnEdit As FZ_CustomControl.ImageButton
    Friend WithEvents btnEntry As FZ_CustomControl.ImageButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents coorsetParam As FZ_CustomControl.CoordinateSetControl
    Friend WithEvents grpTotalJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents limSoukanVal As FZ_CustomControl.LimitBox
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblMessage2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblMessage As FZ_CustomControl.LabelEx
    Friend WithEvents grppnlRegister As FZ_CustomControl.GroupPanel
    Friend WithEvents grppnlIndex As FZ_CustomControl.GroupPanel
    Friend WithEvents btnPage2 As FZ_CustomControl.ImageButton
    Friend WithEvents chkSerch As FZ_CustomControl.CheckBoxEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoSou As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoKei As FZ_CustomControl.RadioButtonEx
    Friend WithEvents chkSubPic As FZ_CustomControl.CheckBoxEx
    Friend WithEvents limTurnRange As FZ_CustomControl.LimitBox
    Friend WithEvents btnPage1_2 As FZ_CustomControl.ImageButton
    Friend WithEvents LabelEx11 As FZ_CustomControl.LabelEx

#End Region

    Friend WithEvents LabelEx14 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx12 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx13 As FZ_CustomControl.LabelEx
    Friend WithEvents btnPage1 As FZ_CustomControl.ImageButton
    Friend WithEvents lblSerchSpeed As FZ_CustomControl.LabelEx
    Friend WithEvents trbarSerchSpeed As FZ_CustomControl.SliderSet
End Class
