' Drives the circle-search settings screen of NormalForm. It switches between a model-registration
' view and an edge-extraction view, decides from the object and background colors which one is
' brighter, switches between single and multiple search panels, and keeps paired radius and width
' inputs equal. Both views set up figsetSetting for one circle under FIGURE_NO_MODEL, and
' iRegistMode records the current view so btnEdge_Click can flip it. Color handlers share one rule
' that writes UnitDataN("ObjectVal"): 0 when the background's strongest channel beats the
' object's, 1 otherwise, and 2 when color use is off. The search-mode switches write into
' UnitDataN and then run the measurement again through btnMeassure_Click.
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

#Region "---変数----------------------------------------"
#End Region
#Region "---エッジ検査表示切り替え------------------"
    ''' <summary>
    ''' Flips between the two views based on iRegistMode, which EdgeDisp and ModelDisp set; the
    ''' caption then names what a second click would do, so the edge view shows the "Return" text.
    ''' </summary>
    Private Sub btnEdge_Click( _
                        ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdge.Click
        Static iDispMode As Integer = 0
        ' Already in the edge view, so go back to model registration; any other value of
        ' iRegistMode opens the edge view.
        If iRegistMode = EDGE_MODE Then
            'モデル表示に切り替える
            iDispMode = iRegistMode
            ModelDisp()
            btnEdge.Text = GetText("Edgeextraction")
        Else
            'エッジ抽出表示に切り替える
            iDispMode = iRegistMode
            EdgeDisp()
            btnEdge.Text = GetText("Return")
        End If
        imgMain.Refresh()
    End Sub
#Region "---エッジ表示に切り替える----"
    ''' <summary>
    ''' Shows the edge panel in place of the model-registration panel; the figure settings match
    ''' ModelDisp, so both views edit the same single circle under FIGURE_NO_MODEL.
    ''' </summary>
    Private Sub EdgeDisp()
        ' subNo is 0 while the settings change and 1 at the end, whereas ModelDisp leaves it at 0.
        imgMain.subNo = 0
        iSerchFigNo = FIGURE_NO_MODEL
        figsetSetting.FigureKind = 3 '円
        figsetSetting.FigureMax = 1 '抽出数
        figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
        figsetSetting.NotOnlyFigureEnabled = False
        figsetSetting.Enabled = True
        grpModelRegist.Visible = False
        grpEdge.Visible = True

        '検査結果やエラーのクリア
        imgMain.subNo = 1
        ' Set last, so the next btnEdge click sees EDGE_MODE and returns to the model view.
        iRegistMode = EDGE_MODE
    End Sub
    ''' <summary>
    ''' Any nonzero ModelExistState counts as a stored model; only 0 returns False.
    ''' </summary>
    Private Function CheckExistModelData() As Boolean
        If UnitDataN("ModelExistState") = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
#End Region
#End Region
#Region "---ボタン・マウスダウンなど-------------------"
    ''' <summary>
    ''' Counterpart of EdgeDisp with the same circle settings, but it shows the model-registration
    ''' panel and hides the edge panel.
    ''' </summary>
    Sub ModelDisp()
        imgMain.subNo = 0
        iSerchFigNo = FIGURE_NO_MODEL
        figsetSetting.FigureKind = 3 '円
        figsetSetting.FigureMax = 1 '抽出数
        figsetSetting.DataIdentNum_Figure = FIGURE_NO_MODEL
        figsetSetting.NotOnlyFigureEnabled = False
        figsetSetting.Enabled = True
        grpModelRegist.Visible = True
        grpEdge.Visible = False

        ' Any mode other than EDGE_MODE makes the next btnEdge click open the edge view again.
        iRegistMode = MODELREG_MODE
    End Sub
#End Region
#Region "---計測-----------------------------"
    ''' <summary>
    ''' Clears the measureReference flag, reloads the stored reference position into stdsetRefPos,
    ''' then redraws.
    ''' </summary>
    Private Sub btnMeasureRef_Click( _
       ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMeasureRef.Click
        UnitDataN("measureReference") = 0
        ' StopChangeEvent stays True for both coordinate writes and is cleared only after Y is
        ' set.
        stdsetRefPos.StopChangeEvent = True
        stdsetRefPos.PositionX = UnitDataN("referencePosX")
        stdsetRefPos.PositionY = UnitDataN("referencePosY")
        stdsetRefPos.StopChangeEvent = False
        imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' Runs on click and on value change: it reloads the object color from colorObjR/G/B in
    ''' UnitDataN into the control, then recomputes ObjectVal.
    ''' </summary>
    Private Sub colsetReference_Click( _
                 ByVal sender As Object, ByVal e As System.EventArgs) Handles colsetReference.Click, colsetReference.ValueChanged
        With colsetReference
            .G = UnitDataN("colorObjG")
            .B = UnitDataN("colorObjB")
            .R = UnitDataN("colorObjR")
        End With

        '色を入力後に更新
        Dim refcolorTemp As Integer
        Dim bakcolorTemp As Integer
        refcolorTemp = 0
        bakcolorTemp = 0
        ' Each color is reduced to its largest channel and the two maxima are compared. For
        ' example, object (200,50,30) gives 200 and background (10,220,40) gives 220, so ObjectVal
        ' becomes 0; equal maxima give 1.
        If chkColorUmu.Checked = True Then
            refcolorTemp = colsetReference.R
            If refcolorTemp < colsetReference.G Then
                refcolorTemp = colsetReference.G
            End If
            If refcolorTemp < colsetReference.B Then
                refcolorTemp = colsetReference.B
            End If

            bakcolorTemp = ColorSetControl1.R
            If bakcolorTemp < ColorSetControl1.G Then
                bakcolorTemp = ColorSetControl1.G
            End If
            If bakcolorTemp < ColorSetControl1.B Then
                bakcolorTemp = ColorSetControl1.B
            End If

            If refcolorTemp < bakcolorTemp Then
                UnitDataN("ObjectVal") = 0
            Else
                UnitDataN("ObjectVal") = 1
            End If
        Else
            ' Color use is off, so ObjectVal is 2 whatever the two colors are.
            UnitDataN("ObjectVal") = 2
        End If
    End Sub
    ''' <summary>
    ''' Same as colsetReference_Click, but it reloads the background color from colorBakR/G/B before
    ''' applying the same ObjectVal rule.
    ''' </summary>
    Private Sub ColorSetControl1_Click( _
                ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorSetControl1.Click, ColorSetControl1.ValueChanged
        With ColorSetControl1
            .G = UnitDataN("colorBakG")
            .B = UnitDataN("colorBakB")
            .R = UnitDataN("colorBakR")
        End With
        '色を入力後に更新
        Dim refcolorTemp As Integer
        Dim bakcolorTemp As Integer
        refcolorTemp = 0
        bakcolorTemp = 0
        If chkColorUmu.Checked = True Then
            refcolorTemp = colsetReference.R
            If refcolorTemp < colsetReference.G Then
                refcolorTemp = colsetReference.G
            End If
            If refcolorTemp < colsetReference.B Then
                refcolorTemp = colsetReference.B
            End If

            bakcolorTemp = ColorSetControl1.R
            If bakcolorTemp < ColorSetControl1.G Then
                bakcolorTemp = ColorSetControl1.G
            End If
            If bakcolorTemp < ColorSetControl1.B Then
                bakcolorTemp = ColorSetControl1.B
            End If

            If refcolorTemp < bakcolorTemp Then
                UnitDataN("ObjectVal") = 0
            Else
                UnitDataN("ObjectVal") = 1
            End If
        Else
            UnitDataN("ObjectVal") = 2
        End If
    End Sub
    ''' <summary>
    ''' Together with chkBakColor this acts as a radio pair: the clicked box is always left checked
    ''' and the other is cleared. The choice decides which control colsetReference_ColorExtracted
    ''' fills.
    ''' </summary>
    Private Sub chkForeColor_Click( _
                ByVal sender As Object, ByVal e As System.EventArgs) Handles chkForeColor.Click
        chkForeColor.Checked = True
        chkBakColor.Checked = False
    End Sub
    ''' <summary>
    ''' Mirror of chkForeColor_Click; with this box checked, extracted colors are written into
    ''' ColorSetControl1.
    ''' </summary>
    Private Sub chkBakColor_Click( _
            ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBakColor.Click
        chkForeColor.Checked = False
        chkBakColor.Checked = True
    End Sub
    ''' <summary>
    ''' The two selector boxes and both color controls are enabled only while chkColorUmu is
    ''' checked. ObjectVal is recomputed by the shared rule and is 2 when color use is off.
    ''' </summary>
    Private Sub chkColorUmu_CheckStateChanged( _
       ByVal sender As Object, ByVal e As System.EventArgs) Handles chkColorUmu.CheckStateChanged
        Dim refcolorTemp As Integer
        Dim bakcolorTemp As Integer
        refcolorTemp = 0
        bakcolorTemp = 0
        If chkColorUmu.Checked = True Then
            chkForeColor.Enabled = True
            chkBakColor.Enabled = True
            ColorSetControl1.Enabled = True
            colsetReference.Enabled = True

            refcolorTemp = colsetReference.R
            If refcolorTemp < colsetReference.G Then
                refcolorTemp = colsetReference.G
            End If
            If refcolorTemp < colsetReference.B Then
                refcolorTemp = colsetReference.B
            End If

            bakcolorTemp = ColorSetControl1.R
            If bakcolorTemp < ColorSetControl1.G Then
                bakcolorTemp = ColorSetControl1.G
            End If
            If bakcolorTemp < ColorSetControl1.B Then
                bakcolorTemp = ColorSetControl1.B
            End If

            If refcolorTemp < bakcolorTemp Then
                UnitDataN("ObjectVal") = 0
            Else
                UnitDataN("ObjectVal") = 1
            End If
        Else
            chkForeColor.Enabled = False
            chkBakColor.Enabled = False
            ColorSetControl1.Enabled = False
            colsetReference.Enabled = False
            UnitDataN("ObjectVal") = 2
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless color use is on. It stores the color figure under FIGURE_NO_COLOR, reads
    ''' the extracted color back from UnitDataN("ColorArea"), writes it into the control chosen by
    ''' chkForeColor, redraws, and recomputes ObjectVal from the new channels.
    ''' </summary>
    Private Sub colsetReference_ColorExtracted( _
                 ByVal sender As Object, ByVal e As System.EventArgs) Handles colsetReference.ColorExtracted
        If chkColorUmu.Checked = True Then
            ' One-element buffer passed to GetFigureColor and then stored with SetUnitFigure.
            Dim colorFigure(0) As Integer
            Dim cArea As Integer
            Dim refcolorTemp As Integer
            Dim bakcolorTemp As Integer
            colsetReference.GetFigureColor(colorFigure)
            SetUnitFigure(FIGURE_NO_COLOR, colorFigure)
            '計測条件の抽出色を更新
            cArea = UnitDataN("ColorArea")
            ' ColorArea is read as 0xRRGGBB, with red in bits 16-23, green in 8-15 and blue in
            ' 0-7. For example, &H3C64C8 gives R = &H3C0000 / 65536 = 60, G = &H6400 / 256 = 100
            ' and B = 200.
            If chkForeColor.Checked = True Then
                colsetReference.R = (cArea And &HFF0000) / (256 * 256)  '上位バイト
                colsetReference.G = (cArea And &HFF00) / 256
                colsetReference.B = (cArea And &HFF)
            Else
                ColorSetControl1.R = (cArea And &HFF0000) / 65536   '上位バイト
                ColorSetControl1.G = (cArea And &HFF00) / 256
                ColorSetControl1.B = cArea And &HFF
            End If
            imgMain.Refresh()

            '色を入力後に更新
            refcolorTemp = 0
            bakcolorTemp = 0
            If chkColorUmu.Checked = True Then
                refcolorTemp = colsetReference.R
                If refcolorTemp < colsetReference.G Then
                    refcolorTemp = colsetReference.G
                End If
                If refcolorTemp < colsetReference.B Then
                    refcolorTemp = colsetReference.B
                End If

                bakcolorTemp = ColorSetControl1.R
                If bakcolorTemp < ColorSetControl1.G Then
                    bakcolorTemp = ColorSetControl1.G
                End If
                If bakcolorTemp < ColorSetControl1.B Then
                    bakcolorTemp = ColorSetControl1.B
                End If

                If refcolorTemp < bakcolorTemp Then
                    UnitDataN("ObjectVal") = 0
                Else
                    UnitDataN("ObjectVal") = 1
                End If
            Else
                UnitDataN("ObjectVal") = 2
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only redraws the image; it changes no stored setting.
    ''' </summary>
    Private Sub limCorr_ValueChanged( _
            ByVal sender As System.Object, ByVal e As System.EventArgs)
        imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' Runs on every CheckedChanged, not only when this button becomes checked. It shows the
    ''' single-search panel, copies that panel's advanced flag and grouping distance into UnitDataN,
    ''' and measures again.
    ''' </summary>
    Private Sub rdoSingleSearch_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSingleSearch.CheckedChanged
        grpMeasureCondition2.Visible = False
        grpMeasureCondition1.Visible = True
        ' The stored flag is 1 or 0 from this panel's own checkbox, taken when the panel is
        ' chosen.
        If chkAdvancedSetting1.Checked Then
            UnitDataN("advancedSetting") = 1
        Else
            UnitDataN("advancedSetting") = 0
        End If
        UnitDataN("groupingDistance") = ValgroupingDistance1.Value
        ' The stored radius goes into this panel's field; ValRadius1_ValueChanged mirrors it to
        ' ValRadius2 if the control raises ValueChanged on this write.
        ValRadius1.Value = CInt(UnitDataN("setRadius"))
        ' Measures again with the newly selected mode's settings, passing this handler's sender
        ' and arguments through.
        btnMeassure_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Multi-search counterpart of rdoSingleSearch_CheckedChanged; it reads panel 2's checkbox,
    ''' grouping distance and radius field.
    ''' </summary>
    Private Sub rdoMultiSearch_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMultiSearch.CheckedChanged
        grpMeasureCondition2.Visible = True
        grpMeasureCondition1.Visible = False
        If chkAdvancedSetting2.Checked Then
            UnitDataN("advancedSetting") = 1
        Else
            UnitDataN("advancedSetting") = 0
        End If
        UnitDataN("groupingDistance") = ValgroupingDistance2.Value
        ValRadius2.Value = CInt(UnitDataN("setRadius"))
        btnMeassure_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The grouping distance field can be edited only while the advanced setting is checked.
    ''' UnitDataN("advancedSetting") is written only by the search-mode handlers, not here.
    ''' </summary>
    Private Sub chkAdvancedSetting1_CheckStateChanged( _
    ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAdvancedSetting1.CheckStateChanged
        If chkAdvancedSetting1.Checked = True Then
            ValgroupingDistance1.Enabled = True
        Else
            ValgroupingDistance1.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule for panel 2's grouping distance field.
    ''' </summary>
    Private Sub chkAdvancedSetting2_CheckStateChanged( _
    ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAdvancedSetting2.CheckStateChanged
        If chkAdvancedSetting2.Checked = True Then
            ValgroupingDistance2.Enabled = True
        Else
            ValgroupingDistance2.Enabled = False
        End If
    End Sub
    Private Sub imgMain_MouseUp( _
    ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgMain.MouseUp

    End Sub
#End Region

#Region "---円---"
    ''' <summary>
    ''' Each field of the pair writes its value into the other, so the single and multi panels show
    ''' the same circle width, and both paths redraw.
    ''' </summary>
    Private Sub ValCirclewidth1_ValueChanged( _
        ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValCirclewidth1.ValueChanged
        ValCirclewidth2.Value = ValCirclewidth1.Value
        imgMain.Refresh()
    End Sub
    Private Sub ValCirclewidth2_ValueChanged( _
        ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValCirclewidth2.ValueChanged
        ValCirclewidth1.Value = ValCirclewidth2.Value
        imgMain.Refresh()
    End Sub
    ''' <summary>
    ''' Same two-way mirroring for the radius fields of the two panels.
    ''' </summary>
    Private Sub ValRadius1_ValueChanged( _
        ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValRadius1.ValueChanged
        ValRadius2.Value = ValRadius1.Value
        imgMain.Refresh()
    End Sub
    Private Sub ValRadius2_ValueChanged( _
        ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValRadius2.ValueChanged
        ValRadius1.Value = ValRadius2.Value
        imgMain.Refresh()
    End Sub
#End Region
End Class
