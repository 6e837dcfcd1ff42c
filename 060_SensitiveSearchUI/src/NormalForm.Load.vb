' Prepares the form on load by configuring the main image window for this unit, binding the
' setting controls to it, initializing controls and data, then setting the init flag.
Option Strict On
Imports ProcItemForm

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    Private WithEvents lblCount As FZ_CustomControl.LabelEx

    Private Sub NormalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        imgMain.magnification = -1
        UnitDataN("dispimagekind") = 0
        imgMain.subNo = 0
        imgMain.unitNo = unitNo

        figsetSetting.ImageWindow = imgMain
        figsetSetting.OrNotEnabled = True

        stdsetPos.ImageWindow = imgMain


        stdsetRefPos.ImageWindow = imgMain

        Call InitControl()

        tsbNormal.TabControl = tcNormal

        DataLoad()
        ' Set after DataLoad returns, so it becomes true only once every load step above has run.
        bInit = True
    End Sub


End Class
