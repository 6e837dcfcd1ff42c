' Drives the automatic extraction part of the form: buttons request region or model extraction
' through keyed UnitDataN values and report the outcome in a dialog, and a popup menu assigns a
' picked model to one index slot. imgMain_MouseUp converts a click into image coordinates, stores
' them, and reads "checkModel" back into the shared autoNo field. A non-negative result opens
' menuIndex, whose Popup labels its items from the "string" value, and each MenuItemN_Click writes
' autoNo together with its own fixed slot number. The region and model radio buttons switch
' figsetSetting between two figure identity numbers derived from NumIndex*NumModel, and
' btnClearModel writes the model-mode figure. Nearly every handler ends with imgMain.Refresh() so
' the image is redrawn after the unit data changes.
Imports FZ_CustomControl

Partial Public Class NormalForm
	Inherits ProcItemForm.ProcItemForm
#Region "Member"
#End Region
#Region "抽出"
	'-----------------------------------------------------------------------
	' 自動マーク抽出
	'-----------------------------------------------------------------------
	Private Sub btnAutoRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoRegion.Click
		' The value read for "autoExtract" decides the outcome: zero takes the empty branch and
		' shows nothing, and any other value shows the ErrAutoRegion message. Refresh runs in both
		' cases, so the image reflects whatever the unit now holds.
		If (Me.UnitDataN("autoExtract") = 0) Then

		Else
			MessageDialog.Show(Me.GetText("ErrAutoRegion"), Me.GetText("MsgboxTitle"), MessageBoxButtons.OK)
		End If
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 全インデックスの自動モデル抽出
	'-----------------------------------------------------------------------
	Private Sub btnAutoModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoModel.Click
		Dim modelCount As Integer
		' CInt rounds the returned value to a whole count. For example, 3 gives a dialog reading
		' "3" followed by the NormalAutoModel text, while 0 or a negative value shows ErrAutoModel
		' instead.
		modelCount = CInt(Me.UnitDataN("autoModel"))
		If (modelCount > 0) Then
			Dim strText As String
			strText = modelCount.ToString() & Me.GetText("NormalAutoModel")
			MessageDialog.Show(strText, Me.GetText("AutoModel"), MessageBoxButtons.OK)
		Else
			MessageDialog.Show(Me.GetText("ErrAutoModel"), Me.GetText("MsgboxTitle"), MessageBoxButtons.OK)
		End If
		' The flag is set after either branch, including when no model was found, so code that
		' checks it learns only that auto-model ran, not that it succeeded.
		autoModelChanged = True
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：メニュー表示
	'-----------------------------------------------------------------------
	Private Sub menuIndex_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuIndex.Popup
		Dim strIndex As String
		Dim nNo As Integer
		' The "string" value supplies one character per index. It must hold at least NumIndex
		' characters or Substring throws ArgumentOutOfRangeException, and menuIndex needs at least
		' NumIndex items; any items beyond NumIndex keep their earlier text.
		strIndex = Me.UnitDataS("string")
		For nNo = 0 To NumIndex - 1
			' In a WinForms menu an ampersand marks the next character as a mnemonic, so a literal
			' "&" has to be doubled. The index character "&" gives the text " &&", which displays
			' as " &", while "A" gives " A".
			If strIndex.Substring(nNo, 1) = "&" Then
				menuIndex.MenuItems(nNo).Text = " " & "&" & strIndex.Substring(nNo, 1)
			Else
				menuIndex.MenuItems(nNo).Text = " " & strIndex.Substring(nNo, 1)
			End If
		Next
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(0)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
		' autoNo holds the result of the latest imgMain_MouseUp that opened this menu. The handler
		' pairs that detected number with slot 0 and then redraws.
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 0
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(1)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
		' Same pattern as the first item: the slot number written is always the menu item number
		' minus one, here 1.
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 1
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(2)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 2
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(3)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 3
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(4)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 4
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(5)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 5
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(6)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 6
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(7)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 7
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(8)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 8
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(9)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 9
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(10)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 10
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(11)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
		' Item 12 writes slot 11. Only autoIndex differs between these handlers, so a change to
		' the pattern has to be repeated in every one of them.
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 11
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(12)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 12
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(13)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 13
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(14)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 14
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(15)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 15
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(16)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 16
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(17)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 17
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(18)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 18
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(19)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 19
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(20)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
		' Item 21 writes slot 20, still using the autoNo captured when the menu was opened.
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 20
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(21)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 21
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(22)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 22
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(23)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 23
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(24)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 24
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(25)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 25
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(26)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 26
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(27)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 27
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(28)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 28
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(29)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 29
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(30)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 30
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(31)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 31
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(32)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 32
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(33)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 33
		imgMain.Refresh()
	End Sub
	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(34)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 34
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：CenterをIndex(35)に登録
	'-----------------------------------------------------------------------
	Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
		' This is the last handler, so clicks can register slots 0 through 35 only.
		Me.UnitDataN("operateAutoNo") = autoNo
		Me.UnitDataN("autoIndex") = 35
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' 自動抽出：表示
	'-----------------------------------------------------------------------
	Private Sub imgMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseUp
		Dim mx As Double, my As Double
		' The menu logic runs only on tab 2, in edit mode 1, with the model radio checked. Because
		' And does not short-circuit, all three operands are evaluated, which has no side effect
		' here since each is a plain read.
		If ((tcNormal.SelectedIndex = 2) _
		  And (editMode = 1) _
		  And rbModel.Checked) Then
			' The mouse position is converted from control pixels to image coordinates by removing
			' the display origin and dividing by the magnification. For example, e.X 250, origin.X
			' 50 and magnification 2 give mx 100.
			mx = ((e.X - imgMain.origin.X) / imgMain.GetMagnification)
			my = ((e.Y - imgMain.origin.Y) / imgMain.GetMagnification)
			' Both coordinates are written before "checkModel" is read back. Keep that order when
			' editing, so the read follows this click's position being in place.
			Me.UnitDataN("checkModelX") = mx
			Me.UnitDataN("checkModelY") = my
			' The result stays in autoNo for the menu handlers. A negative value keeps the menu
			' closed, but autoNo still holds that negative number afterwards.
			autoNo = CInt(Me.UnitDataN("checkModel"))
			If (autoNo >= 0) Then
				' The menu opens at the click point, measured relative to imgMain.
				Me.menuIndex.Show(Me.imgMain, New System.Drawing.Point(e.X, e.Y))
			End If
		End If
	End Sub
#End Region
#Region "初期化・エラー表示、入力チェック"
	'-----------------------------------------------------------------------
	' 入力チェックボタン押下時の処理
	'-----------------------------------------------------------------------
	Private Sub rbRegion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbModel.CheckedChanged, rbRegion.CheckedChanged
		' The handler is bound to both radio buttons, so a single switch can run it twice. The
		' result depends only on rbRegion.Checked, so a repeated call sets the same state.
		If rbRegion.Checked Then
			' Region mode allows one figure with identity NumIndex*NumModel and sets subNo one
			' higher. For example, NumIndex 4 and NumModel 2 give identity 8 and subNo 9.
			figsetSetting.FigureMax = 1
			figsetSetting.DataIdentNum_Figure = NumIndex * NumModel
			' In region mode only the region button can be enabled, and only once a figure exists;
			' the model buttons are always disabled.
			If (figsetSetting.FigCount > 0) Then
				btnAutoRegion.Enabled = True
			Else
				btnAutoRegion.Enabled = False
			End If
			btnAutoModel.Enabled = False
			btnClearModel.Enabled = False
			imgMain.subNo = (NumIndex * NumModel) + 1
		Else
			' Model mode allows one figure per index, with identity NumIndex*NumModel+1 and subNo
			' two above the product. With 4 and 2 that is 9 and 10, so the two modes never share
			' an identity or a subNo.
			figsetSetting.FigureMax = NumIndex
			figsetSetting.DataIdentNum_Figure = NumIndex * NumModel + 1
			btnAutoRegion.Enabled = False
			' Auto-model and clear are both gated on FigCount > 0, so neither can run on an empty
			' figure set.
			If (figsetSetting.FigCount > 0) Then
				btnAutoModel.Enabled = True
				btnClearModel.Enabled = True
			Else
				btnAutoModel.Enabled = False
				btnClearModel.Enabled = False
			End If
			imgMain.subNo = (NumIndex * NumModel) + 2
		End If
		imgMain.Refresh()
	End Sub

	'------------------------------------------------------------------------------------------
	' Setup wizard以外console起動時
	' Figureを登録する
	' 入力値:
	'           flag    =   true : 描画する
	'                       false : 描画しない
	' 返り値:
	'			なし
	'------------------------------------------------------------------------------------------
	Private Sub SetWindowToFigure(ByVal flag As Boolean)
		' True attaches imgMain so figsetSetting can draw on it, and False detaches it by passing
		' Nothing.
		If flag Then
			figsetSetting.ImageWindow = imgMain
		Else
			figsetSetting.ImageWindow = Nothing
		End If
	End Sub

	'-----------------------------------------------------------------------
	' モデル削除
	'-----------------------------------------------------------------------
	Private Sub btnClearModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearModel.Click
		' Figures(0) declares a one-element array (upper bound 0) whose only entry is 0.
		Dim Figures(0) As Integer
		' The target identity NumIndex*NumModel+1 is the one model mode assigns to
		' DataIdentNum_Figure, so this overwrites the model-mode figure data with the single-entry
		' array.
		SetUnitFigure((NumIndex * NumModel) + 1, Figures)
		' The self-assignment hands the current identity back to figsetSetting after SetUnitFigure
		' has changed the data. Removing it as a no-op is harmless only if DataIdentNum_Figure is
		' a plain field and not a property with a setter.
		figsetSetting.DataIdentNum_Figure = figsetSetting.DataIdentNum_Figure
		imgMain.Refresh()
	End Sub

	'-----------------------------------------------------------------------
	' OCRの一文字目をセットしない
	'-----------------------------------------------------------------------
	Private Sub chkSerch1_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSerch1.CheckStateChanged
		Dim nNo As Integer

		' Both flags must be true. During initialization, or before registration, a state change
		' leaves the message and the check flags untouched.
		If bInit = False Then Exit Sub
		If bRegist = False Then Exit Sub
		' The red, bold Message5 text replaces the normal message and the second label is hidden,
		' so only the warning stays visible.
		lblMessage.ForeColor = System.Drawing.Color.Red
		lblMessage.Text = GetText("Message5")
		lblMessage.Font = fontBold
		lblMessage2.Visible = False
		' Every index and model pair is marked for re-checking, so bRegistCheck needs at least
		' NumIndex*NumModel entries. For example, 4 indexes by 2 models marks entries 0 through 7.
		For nNo = 0 To NumIndex * NumModel - 1
			bRegistCheck(nNo) = True
		Next
	End Sub
#End Region
End Class
