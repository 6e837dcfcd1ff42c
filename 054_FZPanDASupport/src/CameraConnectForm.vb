''' <summary>
''' カメラ接続。接続されているカメラ(GetCameraList)をカメラ番号 0～3 に割り当てる。
''' 割り当てはシステムデータ("PanDA" cameraID0～3、カメラID。"" は割り当てなし)。
''' OK のときだけ書く。
''' </summary>
Public Class CameraConnectForm

#Region "定数定義"
    ''' <summary>
    ''' カメラ番号の数(起動時のカメラ接続チェックと同じ 0～3)
    ''' </summary>
    Private Const CAMERA_COUNT As Integer = 4
#End Region

#Region "変数定義"
    ''' <summary>
    ''' Holds the IDs returned by GetCameraList. Combo index k&gt;0 maps to cameraIDs(k-1).
    ''' </summary>
    Private cameraIDs() As String = New String() {}
    Private cmbCamera() As FZ_CustomControl.ComboBoxEx
#End Region

#Region "フォームのイベント処理"
    Private Sub CameraConnectForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scr As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Location = New Point(CInt((scr.Width - Me.Width) / 2), CInt((scr.Height - Me.Height) / 2))
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' Lets the loops below index the combos by camera number 0 to 3.
        cmbCamera = New FZ_CustomControl.ComboBoxEx() {cmbCamera0, cmbCamera1, cmbCamera2, cmbCamera3}

        ' This has to run before the GetText calls below, because it opens the text data.
        SetupMenuLabel()

        ' 接続されているカメラの一覧
        Dim count As Integer = 0
        Dim vendor() As String = New String() {}
        Dim model() As String = New String() {}
        ' If the call fails or reports no cameras, the list is treated as empty, and each combo
        ' then offers only "none".
        If GetCameraList(count, cameraIDs, vendor, model) <> 0 Or count <= 0 Then
            cameraIDs = New String() {}
        End If

        ' 各カメラ番号の選択肢：先頭は割り当てなし
        For no As Integer = 0 To CAMERA_COUNT - 1
            ' Entry 0 is "none", which is why the IDs start at index 1.
            cmbCamera(no).Items.Add(GetText("CameraConnectNone"))
            For i As Integer = 0 To cameraIDs.Length - 1
                cmbCamera(no).Items.Add(String.Format("{0} {1} {2}", cameraIDs(i), vendor(i), model(i)))
            Next
            ' 今の割り当ての読込み(一覧に無いカメラは割り当てなし)
            cmbCamera(no).SelectedIndex = Array.IndexOf(cameraIDs, SystemDataManager.Instance.GetString("cameraID" & no, "")) + 1
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 割り当ての保存
        For no As Integer = 0 To CAMERA_COUNT - 1
            ' An index of 0, or -1 when nothing is selected, stores "" as "not assigned".
            If cmbCamera(no).SelectedIndex > 0 Then
                SystemDataManager.Instance.SetValue("cameraID" & no, cameraIDs(cmbCamera(no).SelectedIndex - 1))
            Else
                SystemDataManager.Instance.SetValue("cameraID" & no, "")
            End If
        Next

        ' This is the only path that writes system data. Cancel closes without writing anything.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' 各ラベルのテキスト設定
    ''' </summary>
    Friend Sub SetupMenuLabel()
        ' This opens the text data that every GetText call in this form reads from.
        OpenTextData(FZ_SharedClass.IDENT_FZPANDASUPPORT)

        Me.Text = GetText("CameraConnectTitle")
        lblCamera0.Text = GetText("CameraNo") & "0"
        lblCamera1.Text = GetText("CameraNo") & "1"
        lblCamera2.Text = GetText("CameraNo") & "2"
        lblCamera3.Text = GetText("CameraNo") & "3"
        btnOK.Text = GetText("MenuOK")
        btnCancel.Text = GetText("MenuCancel")
    End Sub

End Class
