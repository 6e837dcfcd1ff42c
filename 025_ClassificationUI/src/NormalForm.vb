Imports FZ_CustomControl
Imports FZ_FormBase
Imports ProcItemForm
Imports System.Drawing.Printing

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region " Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' img354 is the only FZ_FormBase.ImageWindowS field. Like every field in this block it is
    ''' declared Friend WithEvents. Any method of the class can therefore name it in a Handles
    ''' clause, and any code in the same assembly can reach it directly.
    ''' </summary>
    Friend WithEvents img354 As FZ_FormBase.ImageWindowS
    ''' <summary>
    ''' The LabelEx14 to LabelEx21 fields, and the LabelEx fields after them, carry only numeric
    ''' suffixes that are not declared in order. Because each is WithEvents, assigning a new LabelEx
    ''' to one of them detaches its Handles-bound handlers from the old instance and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents LabelEx14 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx15 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx16 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx17 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx12 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx13 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx11 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx10 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx34 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx35 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx36 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx37 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx38 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx39 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx40 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx41 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx42 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx43 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx44 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx45 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx22 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx23 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx24 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx25 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx26 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx27 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx28 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx29 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx30 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx31 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx32 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx33 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx18 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx19 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx20 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx21 As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' tabMenu4 is the one standard Windows Forms control declared here. All the others come from
    ''' FZ_CustomControl or FZ_FormBase, so its properties and events are those of the framework
    ''' TabPage.
    ''' </summary>
    Friend WithEvents tabMenu4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' coorsetPoint is the only CoordinateSetControl field. limCorr is one of four LimitBox fields,
    ''' together with limTurnRange, limTurnRange1 and limTurnRange2.
    ''' </summary>
    Friend WithEvents coorsetPoint As FZ_CustomControl.CoordinateSetControl
    Friend WithEvents limCorr As FZ_CustomControl.LimitBox
    Friend WithEvents lblSoukanTitle As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' Radio buttons are declared in pairs: rdoUndo/rdoDo, rdoSou/rdoKei, rdoSou1/rdoKei1 and
    ''' rdoSou2/rdoKei2. Each pair sits near a GroupPanel field, but declaration order sets no
    ''' parent. Which panel holds which button depends only on how the controls are added at layout
    ''' time.
    ''' </summary>
    Friend WithEvents grpTotalJudge As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoUndo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoDo As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblMessage2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblMessage As FZ_CustomControl.LabelEx
    Friend WithEvents grppnlRegister As FZ_CustomControl.GroupPanel
    Friend WithEvents grppnlIndex As FZ_CustomControl.GroupPanel
    ''' <summary>
    ''' btnPage2, btnPage1, btnPage1_2 and btnMeassure are the ImageButton fields. Handles clauses
    ''' bind to them by field name, so renaming a field means renaming it in every such clause,
    ''' keeping spellings like Meassure exactly as they stand.
    ''' </summary>
    Friend WithEvents btnPage2 As FZ_CustomControl.ImageButton
    Friend WithEvents chkSerch As FZ_CustomControl.CheckBoxEx
    Friend WithEvents GroupPanel1 As FZ_CustomControl.GroupPanel
    Friend WithEvents LabelEx1 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoSou As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoKei As FZ_CustomControl.RadioButtonEx
    Friend WithEvents chkSubPic As FZ_CustomControl.CheckBoxEx
    Friend WithEvents limTurnRange As FZ_CustomControl.LimitBox
    Friend WithEvents btnPage1 As FZ_CustomControl.ImageButton
    Friend WithEvents lblSerchSpeed As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' trbarSerchSpeed, trkStab, trkSeido1 and trkSeido2 are the four SliderSet fields.
    ''' </summary>
    Friend WithEvents trbarSerchSpeed As FZ_CustomControl.SliderSet
    Friend WithEvents btnPage1_2 As FZ_CustomControl.ImageButton
    Friend WithEvents LabelEx5 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx6 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx7 As FZ_CustomControl.LabelEx
    Friend WithEvents LabelEx8 As FZ_CustomControl.LabelEx
    Friend WithEvents btnMeassure As FZ_CustomControl.ImageButton
    Friend WithEvents lblMeassurement As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' grpPanelPage1 opens a run of controls suffixed 1 that grpPanelPage2 mirrors with suffix 2,
    ''' with GroupPanel2 pairing with GroupPanel6. trkStab, lblStab, lblAntei1, lblHighSpeed1A and
    ''' chkSerch1 have no page 2 counterpart.
    ''' </summary>
    Friend WithEvents grpPanelPage1 As FZ_CustomControl.GroupPanel
    Friend WithEvents trkStab As FZ_CustomControl.SliderSet
    Friend WithEvents trkSeido1 As FZ_CustomControl.SliderSet
    Friend WithEvents lblStab As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed1A As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSeido1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblAntei1 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeido1 As FZ_CustomControl.LabelEx
    Friend WithEvents chkTurn1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpTurn1 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblTurnRange1 As FZ_CustomControl.LabelEx
    Friend WithEvents limTurnRange1 As FZ_CustomControl.LimitBox
    ''' <summary>
    ''' chkSerch1 has an unsuffixed twin, chkSerch, just as limTurnRange1, rdoSou1 and rdoKei1 have
    ''' limTurnRange, rdoSou and rdoKei. The two sets are separate fields, so changing one leaves
    ''' the other untouched.
    ''' </summary>
    Friend WithEvents chkSerch1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents GroupPanel2 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSearchMode1 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoSou1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoKei1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents grpPanelPage2 As FZ_CustomControl.GroupPanel
    Friend WithEvents trkSeido2 As FZ_CustomControl.SliderSet
    Friend WithEvents lblHighSeido2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblHighSpeed2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeido2 As FZ_CustomControl.LabelEx
    Friend WithEvents chkTurn2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents grpTurn2 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblTurnRange2 As FZ_CustomControl.LabelEx
    Friend WithEvents limTurnRange2 As FZ_CustomControl.LimitBox
    Friend WithEvents GroupPanel6 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblSearchMode2 As FZ_CustomControl.LabelEx
    Friend WithEvents rdoSou2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoKei2 As FZ_CustomControl.RadioButtonEx
    ''' <summary>
    ''' valCandidateLv and valRotdeg, declared after GroupPanel3, are the two ValueSetControl
    ''' fields.
    ''' </summary>
    Friend WithEvents GroupPanel3 As FZ_CustomControl.GroupPanel
    Friend WithEvents lblCandidateLv As FZ_CustomControl.LabelEx
    Friend WithEvents valCandidateLv As FZ_CustomControl.ValueSetControl
    ''' <summary>
    ''' chkSubPix and chkSubPic differ by a single letter yet are distinct CheckBoxEx fields, so a
    ''' reference to either must use the exact name.
    ''' </summary>
    Friend WithEvents chkSubPix As FZ_CustomControl.CheckBoxEx
    Friend WithEvents lblChopAngle As FZ_CustomControl.LabelEx
    Friend WithEvents valRotdeg As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblStabValue2 As FZ_CustomControl.LabelEx
    Friend WithEvents lblSeidoValue As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' lblStabValue is the last control field. The HELPFILE constant that follows has no access
    ''' modifier, so as a class-level Const it is Private and can be used only inside this class.
    ''' </summary>
    Friend WithEvents lblStabValue As FZ_CustomControl.LabelEx
#End Region

#Region "Member"

    '-------------------------------------------------------------------------
    '    カスタムメンバー
    '-------------------------------------------------------------------------
    Const HELPFILE As String = "msr_class.html"

    '-------------------------------------------------------------------------
    '    共通メンバー
    '-------------------------------------------------------------------------
#End Region

End Class
