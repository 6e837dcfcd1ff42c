' Handles the flow form's view options and a few shared helpers. The guide checkbox shows or hides
' the image panel and resizes the item tree to match. The other-scene checkbox swaps the tree for
' a second unit flow and a scene combo. MakeSceneList fills that combo, and selecting an entry
' rebuilds the second flow for the scene number parsed back from the entry text. The icon-size
' checkbox swaps image lists and saves the choice as a system-data string, which GetSystemDataBool
' can read back. Losing focus on either arrow button stops the polling timer.
Imports FZ_PanDAForm
Imports FZ_PanDASupport
Imports FZ_FormBase
Imports FZ_CustomControl
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Partial Public Class FZ_FlowForm
    Inherits FZ_PanDAForm.FZ_PanDAForm

    Private Sub chkShowGuide_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowGuide.CheckStateChanged

        ' Refresh stays off while both branches change size and location, and is turned back on
        ' below.
        tvwItemList.RefreshEnabled = False

        If chkShowGuide.Checked = True Then
            Me.ImagePanel1.Visible = True
            ' Both branches keep the tree at x=730; only the height changes, 460 with the guide
            ' panel and 728 without it.
            tvwItemList.Size = New Size(294, 460)
            tvwItemList.Location = New Point(730, 0)
        Else
            Me.ImagePanel1.Visible = False
            tvwItemList.Size = New Size(294, 728)
            tvwItemList.Location = New Point(730, 0)
        End If

        tvwItemList.RefreshEnabled = True

    End Sub

    Private Sub chkUseOtherScene_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseOtherScene.CheckStateChanged


        If chkUseOtherScene.Checked = True Then
            '別シーン選択のFlowを表示
            UnitFlow2.Visible = True
            Me.tvwItemList.Visible = False
            chkShowGuide.Enabled = False    'ガイドFlowは表示しない
            chkSizeImgProc.Enabled = False
            cmbScene.Visible = True
            Me.lblRefScene.Visible = True
            ' Rebuilding the list selects its first entry, which raises SelectedIndexChanged and
            ' loads UnitFlow2 for that scene.
            MakeSceneList()
        Else
            UnitFlow2.Visible = False
            Me.tvwItemList.Visible = True
            chkShowGuide.Enabled = True
            chkSizeImgProc.Enabled = True
            cmbScene.Visible = False
            Me.lblRefScene.Visible = False
        End If

        ' Button states are recomputed after the set of visible controls has changed.
        SetButtonControl()

    End Sub

    Private Sub cmbScene_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScene.SelectedIndexChanged

        Dim txt As String

        txt = CStr(cmbScene.SelectedItem)
        ' Entries have the form "number.title" (see MakeSceneList), so the text before the first
        ' dot is the scene number, e.g. "3.Inspection" gives 3.
        SelectSceneNo = CInt(txt.Substring(0, txt.IndexOf(".")))

        UnitFlow2.RefreshEnabled = False
        UnitFlow2.MakeUnitFlow(SelectSceneNo)
        UnitFlow2.Mode = UnitFlowMode.Edit
        ' The flow is built for the chosen scene in edit mode, with -1 passed so no unit starts
        ' selected.
        UnitFlow2.UnitSelect(-1)
        UnitFlow2.RefreshEnabled = True

    End Sub

    Friend Sub MakeSceneList()

        Dim i As Integer

        cmbScene.Items.Clear()
        ' The current scene is skipped: with 4 scenes and current scene 1, the entries are "0.…",
        ' "2.…", "3.…".
        For i = 0 To GetSceneCount() - 1
            If i <> GetSceneNo() Then
                cmbScene.Items.Add(String.Format("{0}.{1}", i, GetSceneTitle(i)))
            End If
        Next
        ' With only one scene, the list stays empty, nothing is selected and UnitFlow2 keeps its
        ' previous content.
        If cmbScene.Items.Count > 0 Then cmbScene.SelectedIndex = 0

    End Sub

    Private Sub chkSizeImgProc_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSizeImgProc.CheckStateChanged

        tvwItemList.RefreshEnabled = False

        ' Checked uses the 40-size icon list; unchecked uses the 24-size one.
        If chkSizeImgProc.Checked Then
            tvwItemList.ImageList = IconList40
        Else
            tvwItemList.ImageList = IconList24
        End If

        tvwItemList.RefreshEnabled = True

        tvwItemList.EnsureVisible()

        '各種状態を保存
        FZ_FormBase.FZ_FormBase.SetSystemData("PanDA", "FlowProcListSize", chkSizeImgProc.Checked.ToString)

    End Sub

    Private Sub btnUp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.LostFocus

        ' Clearing both the timer and the function flag ensures no up/down action keeps repeating
        ' after focus leaves the button.
        timPolling.Enabled = False
        m_FlagFunc = FUNC_TIMER.None

    End Sub

    Private Sub btnDown_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.LostFocus

        timPolling.Enabled = False
        m_FlagFunc = FUNC_TIMER.None

    End Sub

    Private Sub ShowMsgExceptionErr()

        Dim title As String
        Dim msg As String

        ' Loads the main text set before looking up the error strings; the two-part message is
        ' joined with a line break.
        OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
        title = GetText("ErrorTitle")
        msg = GetText("ErrorMemory1") & vbCrLf & GetText("ErrorMemory2")
        FZ_SharedClass.ShowMsg(title, msg, ConfirmForm.BUTTON_TYPE.OK, False)

    End Sub

    Private Sub ShowMsgScreenOpenErr()

        Dim title As String
        Dim msg As String

        OpenTextData(FZ_SharedClass.IDENT_FZMAIN)
        title = GetText("ErrorTitle")
        msg = GetText("ErrorFailedExec1") & vbCrLf & GetText("ErrorFailedExec2")
        FZ_SharedClass.ShowMsg(title, msg, ConfirmForm.BUTTON_TYPE.OK, False)

    End Sub

    Protected Function GetSystemDataBool(ByVal section As String, ByVal key As String) As Boolean

        Dim str As String = ""

        FZ_FormBase.FZ_FormBase.GetSystemData(section, key, str)
        ' Only the exact string "True" counts as true; a missing key leaves str empty and yields
        ' False.
        If str = "True" Then Return True

        Return False

    End Function

    'Pickingカメラ、ToolCameraはインストールされているかどうか
    Private Function isCameraImageUnit(ByVal UnitNo As Integer) As Boolean

        ' A unit counts as a camera-image unit if its ident is exactly "PickingImage" or contains
        ' "CameraImage" anywhere.
        If GetUnitItemIdent(UnitNo) = "PickingImage" Then Return True
        If GetUnitItemIdent(UnitNo).IndexOf("CameraImage") >= 0 Then Return True

        Return False

    End Function


End Class

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The manager is created on first access and cached for later calls.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FZ_Flow.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace
