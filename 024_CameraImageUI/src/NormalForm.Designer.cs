using Microsoft.VisualBasic;

namespace CameraImage_UI
{
    public partial class NormalForm : ProcItemForm.ProcItemForm
    {
        internal virtual FZ_CustomControl.GroupPanel grppnlFigureSetI
        {
            get
            {
                return _grppnlFigureSetI;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _grppnlFigureSetI = value;
            }
        }

        internal virtual FZ_CustomControl.GroupPanel grppnlImageSetI
        {
            get
            {
                return _grppnlImageSetI;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _grppnlImageSetI = value;
            }
        }

        internal virtual FZ_CustomControl.GroupPanel grppnlFigureSetC
        {
            get
            {
                return _grppnlFigureSetC;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _grppnlFigureSetC = value;
            }
        }

        internal virtual FZ_CustomControl.GroupPanel grppnlImageSetC
        {
            get
            {
                return _grppnlImageSetC;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _grppnlImageSetC = value;
            }
        }

        internal virtual FZ_CustomControl.ImageButton btnAreaSet
        {
            get
            {
                return _btnAreaSet;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = btnAreaSet_Click;
                if (_btnAreaSet != null)
                {
                    _btnAreaSet.Click -= obj;
                }

                _btnAreaSet = value;
                if (_btnAreaSet != null)
                {
                    _btnAreaSet.Click += obj;
                }
            }
        }

        internal virtual FZ_CustomControl.LabelEx lblAreaComment2
        {
            get
            {
                return _lblAreaComment2;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _lblAreaComment2 = value;
            }
        }

        internal virtual FZ_CustomControl.LabelEx lblAreaComment1
        {
            get
            {
                return _lblAreaComment1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _lblAreaComment1 = value;
            }
        }

        internal virtual FZ_CustomControl.LabelEx lblIrisDensity
        {
            get
            {
                return _lblIrisDensity;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _lblIrisDensity = value;
            }
        }

        internal virtual FZ_CustomControl.LabelEx lblAdjustArea
        {
            get
            {
                return _lblAdjustArea;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _lblAdjustArea = value;
            }
        }

        internal virtual FZ_CustomControl.ImageButton btnSampling
        {
            get
            {
                return _btnSampling;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = btnSampling_Click;
                if (_btnSampling != null)
                {
                    _btnSampling.Click -= obj;
                }

                _btnSampling = value;
                if (_btnSampling != null)
                {
                    _btnSampling.Click += obj;
                }
            }
        }

        internal virtual FZ_CustomControl.ImageButton btnModel
        {
            get
            {
                return _btnModel;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = btnModel_Click;
                if (_btnModel != null)
                {
                    _btnModel.Click -= obj;
                }

                _btnModel = value;
                if (_btnModel != null)
                {
                    _btnModel.Click += obj;
                }
            }
        }

        internal virtual FZ_CustomControl.ImageButton btnRegion
        {
            get
            {
                return _btnRegion;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = btnRegion_Click;
                if (_btnRegion != null)
                {
                    _btnRegion.Click -= obj;
                }

                _btnRegion = value;
                if (_btnRegion != null)
                {
                    _btnRegion.Click += obj;
                }
            }
        }

        internal virtual System.Windows.Forms.Timer TimerCamParaCheck
        {
            get
            {
                return _TimerCamParaCheck;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = TimerCamParaCheck_Tick;
                if (_TimerCamParaCheck != null)
                {
                    _TimerCamParaCheck.Tick -= obj;
                }

                _TimerCamParaCheck = value;
                if (_TimerCamParaCheck != null)
                {
                    _TimerCamParaCheck.Tick += obj;
                }
            }
        }

        internal virtual CameraImageSupport.LightSettingControl ctrlLightSetting
        {
            get
            {
                return _ctrlLightSetting;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ctrlLightSetting = value;
            }
        }

        internal virtual CameraImageSupport.LineBrightControl lbcLineBright
        {
            get
            {
                return _lbcLineBright;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _lbcLineBright = value;
            }
        }

        internal virtual FZ_CustomControl.LabelEx lblDensityComment2
        {
            get
            {
                return _lblDensityComment2;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _lblDensityComment2 = value;
            }
        }

        internal virtual System.Windows.Forms.Timer tmrCalibCursor
        {
            get
            {
                return _tmrCalibCursor;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = tmrCalibCursor_Tick;
                if (_tmrCalibCursor != null)
                {
                    _tmrCalibCursor.Tick -= obj;
                }

                _tmrCalibCursor = value;
                if (_tmrCalibCursor != null)
                {
                    _tmrCalibCursor.Tick += obj;
                }
            }
        }

        internal virtual System.Windows.Forms.Timer tmrUpdateZoom
        {
            get
            {
                return _tmrUpdateZoom;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _tmrUpdateZoom = value;
            }
        }

        private void NormalForm_Load(object sender, System.EventArgs e)
        {
            imgMain.magnification = -1;
            imgMain.unitNo = unitNo;
            iSelectCameraNo = System.Convert.ToInt32(System.Math.Round(this["cameraNo"]));
            this["cameraNo"] = 0;

            // 画像ウィンドウ設定
            imgMain.throughDisp = true;
            prevCameraNo = 0;

            // 初期化
            InitControl();

            // 明るさ調整コントロールの設定
            tsbNormal.TabControl = tcNormal;
            tsbNormal2.TabControl = tcNormal2;

            DataLoad();
            // 拡大倍率および原点のデータ初期化
            int i;
            _ = this["SetupSampling"];
            for (i = 0; i < MAX_CAMERA; i++)
            {
                selectedTabIndex[i] = 0;
                bSetMagnification[i] = false;
            }
            ChangeTabDispay();
            bInit = true;
        }

        private void btnOK_Click(object sender, System.EventArgs e)
        {
            if (bInit == false)
                return;

            DataSave();
            _ = this["initialSampling"];
            lbcLineBright.VisibleChanged(false);
            DialogResult = System.Windows.Forms.DialogResult.OK;
            FZ_FormBase.FZ_FormBase.ImageUpdate();
            Close();
        }

        private void btnCancel_Click(object sender, System.EventArgs e)
        {
            if (bInit == false)
                return;

            _ = this["initialSampling"];
            lbcLineBright.VisibleChanged(false);
            DialogResult = System.Windows.Forms.DialogResult.Cancel;
            Close();
        }

        private void btnHelp_Click(object sender, System.EventArgs e)
        {
            if (bInit == false)
                return;

            FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE);
        }

        private void tcNormal_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            if (bInit == false)
                return;

            lstPointSet.Items.Clear();
            this["samplingPointNum"] = 0;
            int iPage = tcNormal.SelectedIndex;
            if (iPage >= 0 && iPage < MAX_CAMERA)
            {
                tcNormal.TabPages[iPage].Controls.Add(tsbNormal2);
                tcNormal.TabPages[iPage].Controls.Add(tcNormal2);
                tcNormal2.TabPages[tcNormal2.SelectedIndex].Controls.Add(btnOK);
                tcNormal2.TabPages[tcNormal2.SelectedIndex].Controls.Add(btnCancel);
                tcNormal2.TabPages[tcNormal2.SelectedIndex].Controls.Add(btnHelp);
                tcNormal2.TabPages[tcNormal2.SelectedIndex].Controls.Add(imgMain);
                tcNormal2.TabPages[tcNormal2.SelectedIndex].Controls.Add(zoomMain);
                btnHelp.Location = new System.Drawing.Point(3, 616);
                btnOK.Location = new System.Drawing.Point(201, 616);
                btnCancel.Location = new System.Drawing.Point(287, 616);
                iCameraNo = iPage;
                this["cameraNo"] = iPage;
                FZ_FormBase.FZ_FormBase.ImageUpdate();
                DataLoad();
                imgMain.Refresh();
                ChangeTabDispay();
                DispCommonParam();
                SelectedCameraChanged(iPage);
            }
            else
            {
                SelectedCameraChanged(iSelectCameraNo);
                tcNormal.TabPages[iPage].Controls.Add(btnOK);
                tcNormal.TabPages[iPage].Controls.Add(btnCancel);
                tcNormal.TabPages[iPage].Controls.Add(btnHelp);
                tcNormal.TabPages[iPage].Controls.Add(imgMain);
                tcNormal.TabPages[iPage].Controls.Add(zoomMain);
                btnHelp.Location = new System.Drawing.Point(3, 656);
                btnOK.Location = new System.Drawing.Point(201, 656);
                btnCancel.Location = new System.Drawing.Point(287, 656);
                lbcLineBright.VisibleChanged(false);
                DispCameraSelect();
            }

            if (tcNormal2.SelectedIndex == 1)
            {
                TimerCamParaCheck.Enabled = true;
            }
            else
            {
                TimerCamParaCheck.Enabled = false;
            }
        }

        private void tcNormal2_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            if (bInit == false)
                return;

            int i = tcNormal2.SelectedIndex;

            tcNormal2.TabPages[i].Controls.Add(btnOK);
            tcNormal2.TabPages[i].Controls.Add(btnCancel);
            tcNormal2.TabPages[i].Controls.Add(btnHelp);
            tcNormal2.TabPages[i].Controls.Add(imgMain);
            tcNormal2.TabPages[i].Controls.Add(zoomMain);
            btnHelp.Location = new System.Drawing.Point(3, 616);
            btnOK.Location = new System.Drawing.Point(201, 616);
            btnCancel.Location = new System.Drawing.Point(287, 616);

            selectedTabIndex[System.Convert.ToInt32(System.Math.Round(this["cameraNo"]))] = i;

            if (i == 2)
            {
                UpdateWhiteBalanceState();
                tmrWhiteBalance.Enabled = true;
            }
            else
            {
                tmrWhiteBalance.Enabled = false;
            }
            // 校正タブチェック用
            if (i == 3 && rdoPoint.Checked == true)
            {
                tmrCalibCursor.Interval = 100;
                tmrCalibCursor.Enabled = true;
            }
            else
            {
                tmrCalibCursor.Enabled = false;
            }

            // カメラ設定の時も表示するようにする。
            if (i == 1)
            {
                tmrUpdateZoom.Interval = 100;
                tmrUpdateZoom.Enabled = true;
                TimerCamParaCheck.Enabled = true;

                lbcLineBright.VisibleChanged(true);
            }
            else
            {
                tmrUpdateZoom.Enabled = false;
                TimerCamParaCheck.Enabled = false;

                lbcLineBright.VisibleChanged(false);
            }
            DispCommonParam();

            // サンプリングポイントの操作を可能にする
            if (i == 3)
            {
                if (rdoSampling.Checked == true)
                {
                    this["operateSamplingNo"] = 0;
                }
                else
                {
                    this["operateSamplingNo"] = -1;
                }
            }
            else
            {
                this["operateSamplingNo"] = -1;
            }
        }

        private void InitControl()
        {
            try
            {
                ProcItemForm.ProcItemForm ownerForm = this;
                // 画像関係
                switch (iMachineKind)
                {
                    case (int)eMachineKind.MK_ANALOG:
                        {
                            ctrlCameraSettingAnalog.InitControl(ref ownerForm);
                            break;
                        }
                    case (int)eMachineKind.MK_IEEE1394:
                        {
                            ctrlCameraSettingIEEE1394.InitControl(ref ownerForm);
                            break;
                        }

                    default:
                        {
                            ctrlCameraSettingDigital.InitControl(ref ownerForm);
                            break;
                        }
                }
                // 照明
                ctrlLightSetting.InitControl(ref ownerForm);

                // 輝度ライン
                lbcLineBright.InitControl(ref ownerForm, ref imgMain);

                // カメラ選択
                TabMenu5.Text = GetText("SelectCamera");

                // 第3セットアップ - カメラ設定
                TabMenu4.Text = GetText("Camera") + "3";
                TabMenu3.Text = GetText("Camera") + "2";
                tabMenu2.Text = GetText("Camera") + "1";
                tabMenu1.Text = GetText("Camera") + "0";
                TabPage1.Text = GetText("CameraSet");
                TabPage3.Text = GetText("Screenadjust");
                TabPage4.Text = GetText("Whitebalance");
                TabPage5.Text = GetText("Calibration");
                btnOK.Text = GetText("OK");
                btnCancel.Text = GetText("Cancel");
                btnHelp.Text = GetText("Help");

                // カメラ選択
                grpSelectSet.TitleText = GetText("SelectSet");
                lblCameraNo.Text = GetText("CameraNo");

                // 選択カメラ変更
                var withBlock1 = cmbCameraNo;
                withBlock1.Items.Clear();
                for (int i = 0, loopTo = 3; i <= loopTo; i++)
                    withBlock1.Items.Add(GetText("Camera") + i.ToString());

                // WB設定
                GroupPanel9.TitleText = GetText("WhitebalanceSet");

                // レンズ制御
                grpLenSet2.TitleText = GetText("LensSet");
                sldZoom.Title = GetText("Zoom");
                sldFocus.Title = GetText("Focus");
                sldAilis.Title = GetText("Iris");
                btnAutoSetAilisC.Text = GetText("AutoSet");
                btnAutoSetFocusC.Text = GetText("AutoSet");

                // 共通設定
                grpLenSet3.TitleText = GetText("CommonParameter");
                lblDensityComment1.Text = GetText("DensityComment1");
                lblDensityComment2.Text = GetText("DensityComment2");
                lblIrisDensity.Text = GetText("ReferenceDensity");
                lblAdjustArea.Text = GetText("AdjustArea");
                btnAreaSet.Text = GetText("AriaSet");
                lblAreaComment1.Text = GetText("AreaComment1");
                lblAreaComment2.Text = GetText("AreaComment2");
                btnWhiteAutoSet.Text = GetText("AutoSet");
                GroupPanel6.TitleText = GetText("calibappointMethod");
                rdoPoint.Text = GetText("PointAppointment");
                rdoVal.Text = GetText("ValueAppointment");
                var _with = lstPointSet;
                _with.View = System.Windows.Forms.View.Details;
                _with.Columns.Add(GetText("No"), 37, System.Windows.Forms.HorizontalAlignment.Center);
                _with.Columns.Add(GetText("Point"), 125, System.Windows.Forms.HorizontalAlignment.Center);
                _with.Columns.Add(GetText("Actual"), 125, System.Windows.Forms.HorizontalAlignment.Center);
                _with.FullRowSelect = true;

                // 校正点登録
                btnDelete.Text = GetText("Delete");
                btnEdit.Text = GetText("Edit");
                btnMakeCalib.Text = GetText("MakeCalib");
                grpCalib.TitleText = GetText("CalibParam");
                grpDispImage.TitleText = GetText("Disp");
                LabelEx1.Text = GetText("Sight");
                rdoSru.Text = GetText("Through");
                RadioButton1.Text = GetText("SaveImg");
                lblPoint.Text = GetText("Coordinate");
                lblOriginPoint.Text = GetText("Origin");
                lblBai.Text = GetText("Magnification");
                lblAutoSetting.Text = GetText("AutoSetPossible");
                grpDispImage.Visible = false;
                var withBlock2 = cmbPoint;
                withBlock2.Items.Clear();
                withBlock2.BeginUpdate();
                withBlock2.Items.Add(GetText("Righthand"));
                withBlock2.Items.Add(GetText("Lefthand"));
                withBlock2.EndUpdate();
                withBlock2.Text = GetText("Lefthand");
                var withBlock3 = cmbOriginPoint;
                withBlock3.Items.Clear();
                withBlock3.BeginUpdate();
                withBlock3.Items.Add(GetText("Upperleft"));
                withBlock3.Items.Add(GetText("Lowerleft"));
                withBlock3.Items.Add(GetText("Center"));
                withBlock3.EndUpdate();
                withBlock3.Text = GetText("Upperleft");
                var withBlock4 = sldRed;
                withBlock4.DecimalDigits = 3;
                withBlock4.MinValue = 0.001d;
                withBlock4.MaxValue = 7.999d;
                var withBlock5 = sldGleen;
                withBlock5.DecimalDigits = 3;
                withBlock5.MinValue = 0.001d;
                withBlock5.MaxValue = 7.999d;
                var withBlock6 = sldBlue;
                withBlock6.DecimalDigits = 3;
                withBlock6.MinValue = 0.001d;
                withBlock6.MaxValue = 7.999d;
                var withBlock7 = sldZoom;
                withBlock7.DecimalDigits = 0;
                withBlock7.MinValue = 0d;
                withBlock7.MaxValue = 1023d;
                var withBlock8 = sldFocus;
                withBlock8.DecimalDigits = 0;
                withBlock8.MinValue = 0d;
                withBlock8.MaxValue = 1023d;
                var withBlock9 = sldAilis;
                withBlock9.DecimalDigits = 0;
                withBlock9.MinValue = 0d;
                withBlock9.MaxValue = 31d;
                var withBlock10 = cmbUnitSelect;
                withBlock10.Items.Clear();
                withBlock10.BeginUpdate();
                withBlock10.Items.Add("μm");
                withBlock10.Items.Add("mm");
                withBlock10.Items.Add("cm");
                withBlock10.Items.Add("m");
                withBlock10.EndUpdate();
                withBlock10.Text = "mm";
                cmbUnitSelect.Visible = false;
                btnMakeCalib.Enabled = false;
                grppnlFigureSetC.Visible = false;
                grppnlImageSetC.Visible = true;
                grppnlFigureSetI.Visible = false;
                grppnlImageSetI.Visible = true;
                existCameraImage = false;
                string ownItemIdent = FZ_FormBase.FZ_FormBase.GetUnitItemIdent(unitNo);
                int loopTo1 = unitNo - 1;
                for (int iNo = 0; iNo <= loopTo1; iNo++)
                {
                    if ((FZ_FormBase.FZ_FormBase.GetUnitItemIdent(iNo) ?? "") == (ownItemIdent ?? ""))
                    {
                        existCameraImage = true;
                        break;
                    }
                }
            }
            catch (System.Exception ex)
            {
            }
        }

        private void DataSave()
        {
            this["cameraNo"] = iSelectCameraNo;
        }

        private void DataLoad()
        {
            var figParam = new int[] { 4 };
            try
            {
                // フィギュアパラメータ設定
                SetUnitFigure(0, ref figParam);

                // 画像関係
                switch (iMachineKind)
                {
                    case (int)eMachineKind.MK_ANALOG:
                        {
                            ctrlCameraSettingAnalog.DataLoad(iCameraNo);
                            break;
                        }
                    case (int)eMachineKind.MK_IEEE1394:
                        {
                            ctrlCameraSettingIEEE1394.DataLoad(iCameraNo);
                            break;
                        }

                    default:
                        {
                            ctrlCameraSettingDigital.DataLoad(iCameraNo);
                            break;
                        }
                }

                // 照明
                ctrlLightSetting.DataLoad(iCameraNo);

                // 輝度ライン
                lbcLineBright.DataLoad(iCameraNo);
                iLenzkind = System.Convert.ToInt32(System.Math.Round(this["checkLenz" + iCameraNo.ToString()]));
                var s2Array = Strings.Split(get_UnitDataS("whiteBalance" + iCameraNo.ToString()), ",");
                if (s2Array.Length == 3)
                {
                    sldRed.Measurement = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(s2Array[0]);
                    sldGleen.Measurement = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(s2Array[1]);
                    sldBlue.Measurement = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(s2Array[2]);
                }

                sldZoom.Measurement = (int)System.Math.Round(this["zoom" + iCameraNo.ToString()]);
                sldFocus.Measurement = (int)System.Math.Round(this["focus" + iCameraNo.ToString()]);
                sldAilis.DataIdent = "iris" + iCameraNo.ToString();
                rdoPoint.Checked = true;
                grpPointSet.TitleText = GetText("PointAppointment");
                lblPintMemo.Visible = true;
                btnDelete.Visible = true;
                lstPointSet.Visible = true;
                lblPoint.Visible = false;
                lblOriginPoint.Visible = false;
                lblBai.Visible = false;
                cmbPoint.Visible = false;
                cmbOriginPoint.Visible = false;
                numBai.Visible = false;
                UpdateCalibPara();
                zoom_tmp = sldZoom.Measurement;
                zoom_set = sldZoom.Measurement;
                focus_tmp = sldFocus.Measurement;
                focus_set = sldFocus.Measurement;
                ailis_tmp = sldAilis.Measurement;
                ailis_set = sldAilis.Measurement;
            }
            catch (System.Exception ex)
            {
            }
        }

        private void ChangeTabDispay()
        {
            int curno = System.Convert.ToInt32(System.Math.Round(this["cameraNo"]));
            int i = selectedTabIndex[curno];

            tcNormal2.TabPages[0].Tag = "";
            tcNormal2.TabPages[1].Tag = "";
            tcNormal2.TabPages[2].Tag = "";
            tcNormal2.TabPages[3].Tag = "";

            // ---------------------
            // 表示状態を調整
            // ---------------------
            // アナログの場合は、WB非表示
            switch (iMachineKind)
            {
                // ---------------------
                // アナログ用処理
                // ---------------------
                case (int)eMachineKind.MK_ANALOG:
                    {
                        tcNormal2.TabPages[2].Tag = "NODISP";
                        if (i == 2)
                        {
                            i = 0;
                        }

                        break;
                    }
                case (int)eMachineKind.MK_IEEE1394:
                    {
                        tcNormal2.TabPages[1].Tag = "NODISP";
                        if (i == 1)
                        {
                            i = 0;
                        }

                        if (FZ_FormBase.FZ_FormBase.GetCameraInfo(curno, FZ_FormBase.FZ_FormBase.CameraInfoKind.CI_CONTROL_WB_MODIFY) == 0)
                        {
                            tcNormal2.TabPages[2].Tag = "NODISP";
                            if (i == 2)
                            {
                                i = 0;
                            }
                        }

                        break;
                    }

                // ---------------------
                // デジタル用処理
                // ---------------------
                default:
                    {
                        if (FZ_FormBase.FZ_FormBase.GetCameraInfo(curno, FZ_FormBase.FZ_FormBase.CameraInfoKind.CI_CONTROL_WB_MODIFY) == 0)
                        {
                            tcNormal2.TabPages[2].Tag = "NODISP";
                            if (i == 2)
                            {
                                i = 0;
                            }
                        }

                        break;
                    }
            }
            tcNormal2.SelectedIndex = i;
            tsbNormal2.TabControl = tcNormal2;
        }

        private void DispCameraSelect()
        {
            cmbCameraNo.SelectedIndex = iSelectCameraNo;
            this["cameraNo"] = iSelectCameraNo;
        }

        private void cmbCameraNo_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            iSelectCameraNo = cmbCameraNo.SelectedIndex;
            this["cameraNo"] = iSelectCameraNo;
            SelectedCameraChanged(cmbCameraNo.SelectedIndex);
        }

        private void SelectedCameraChanged(int afterCameraNo)
        {
            int iSelNo = afterCameraNo;
            int i = prevCameraNo;
            switch (i)
            {
                case var @case when @case >= 0 && @case < MAX_CAMERA:
                    {
                        magnification[i] = imgMain.GetMagnification;
                        pointOrigin[i] = imgMain.origin;
                        bSetMagnification[i] = true;
                        break;
                    }
            }
            switch (iSelNo)
            {
                case var case1 when case1 >= 0 && case1 < MAX_CAMERA:
                    {
                        if (bSetMagnification[iSelNo] == false)
                        {
                            imgMain.SetZoomFit();
                            zoomMain.ImageWindow = imgMain;
                            bSetMagnification[iSelNo] = true;
                        }
                        else
                        {
                            imgMain.magnification = magnification[iSelNo];
                            imgMain.origin = pointOrigin[iSelNo];
                            zoomMain.ImageWindow = imgMain;
                        }

                        prevCameraNo = iSelNo;
                        break;
                    }
            }
        }

        private void figSetArea_EditFinished(object sender, System.EventArgs e)
        {
            if (bInit == false)
                return;

            if (tcNormal2.SelectedIndex == 1)
            {
                grppnlFigureSetC.Visible = false;
                grppnlImageSetC.Visible = true;
            }

            if (tcNormal2.SelectedIndex == 2)
            {
                grppnlFigureSetI.Visible = false;
                grppnlImageSetI.Visible = true;
            }

            if (tcNormal2.SelectedIndex == 3)
            {
                GroupPanel6.Visible = true;
                grpCalib.Visible = true;
                grpPointSet.Visible = true;
                if (rdoSampling.Checked == true)
                {
                    // 登録サンプリング位置が選択状態を保持するため
                    lstPointSet.Focus();
                    CheckSamplingFase();
                }

                this["operateSamplingNo"] = 0;
            }

            tsbNormal2.Enabled = true;
            grpLenSet3.Enabled = true;
        }
    }
}
