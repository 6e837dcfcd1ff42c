Imports ProcItemForm
Imports FZ_CustomControl

Partial Public Class NormalForm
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

#Region "É^ÉuÇP"
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents limTurnRange1 As FZ_CustomControl.LimitBox
    Friend WithEvents figsetSetting As FZ_CustomControl.FigureSetControl
    Friend WithEvents grpPos As FZ_CustomControl.GroupPanel
    Friend WithEvents stdsetPos As FZ_CustomControl.StandardSet
    Friend WithEvents grpJudgeCondition As FZ_CustomControl.GroupPanel
    Friend WithEvents limSerchAngle As FZ_CustomControl.LimitBox
    Friend WithEvents limSerchY As FZ_CustomControl.LimitBox
    Friend WithEvents limSerchX As FZ_CustomControl.LimitBox
    Friend WithEvents lblSerchAngle As FZ_CustomControl.LabelEx
    Friend WithEvents lblSerchY As FZ_CustomControl.LabelEx
    Friend WithEvents lblSerchX As FZ_CustomControl.LabelEx
    Friend WithEvents lblSerchXVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblSerchYVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblSerchAngleVal As FZ_CustomControl.LabelEx
    Friend WithEvents lblSoukanVal As FZ_CustomControl.LabelEx
#End Region
#Region "É^ÉuÇQ"
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents grpTotalJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents coorsetpos As FZ_CustomControl.CoordinateSetControl
    Friend WithEvents limValue As FZ_CustomControl.LimitBox
    Friend WithEvents LabelEx3 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents btnModelDisp As FZ_CustomControl.ImageButton
    Friend WithEvents btnReRegist As FZ_CustomControl.ImageButton
    Friend WithEvents RadioButtonEx1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx5 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx3 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx4 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx4 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx10 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx13 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx14 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx9 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx11 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx12 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx8 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx9 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx10 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx7 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx7 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx8 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx6 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx5 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx6 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx15 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx15 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx16 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx20 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx23 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx24 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx19 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx21 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx22 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents LabelEx17 As FZ_CustomControl.LabelEx
    Friend WithEvents RadioButtonEx17 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents RadioButtonEx18 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents chkSerch As FZ_CustomControl.CheckBoxEx
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
#End Region
#Region "É^ÉuÇR"
    Friend WithEvents grpPanelPage1 As FZ_CustomControl.GroupPanel
    Friend WithEvents grpTurn1 As FZ_CustomControl.GroupPanel
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSearchMode1 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoSou1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoKei1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblAntei1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeido1 As FZ_CustomControl.LabelEx
    Friend WithEvents chkTurn1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblStab As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed1A As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSeido1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed1 As FZ_CustomControl.LabelEx
    Friend WithEvents grpPanelPage2 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblStab2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed2 As FZ_CustomControl.LabelEx
#End Region
End Class
