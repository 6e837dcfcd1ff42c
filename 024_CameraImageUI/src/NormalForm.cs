/*
 * Builds a camera setup window whose controls read and write unit data through string keys, most
 * of them suffixed with the shown camera number. The constructor reads the system camera type and
 * leaves one matching camera setting control visible. A timer writes lens zoom, focus and iris
 * only after a slider holds still, while white balance is written as one "r,g,b" string on every
 * slider change. The bInit flag gates both of these writes. A single figure editor, figSetArea, is
 * moved between pages to edit the adjustment area or the calibration model and search region.
 * Calibration sampling adds list rows and re-enables buttons from the row count and the stored
 * model figure.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace CameraImage_UI
{
    /// <summary>
    /// Designer half of NormalForm: constructor, InitializeComponent, the controls and the
    /// members that the logic in NormalForm.Designer.cs uses.
    /// Outer tabs (tcNormal): camera 0-3, then camera select. Inner tabs (tcNormal2), moved to the
    /// selected camera's page: 0 camera settings, 1 screen adjustment (lens, line brightness,
    /// common parameters), 2 white balance, 3 calibration.
    /// </summary>
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class NormalForm : ProcItemForm.ProcItemForm
    {
        #region 定数・変数定義
        private const string HELPFILE = "img_image.html";
        /// <summary>
        /// Sizes the per-camera arrays, so a camera number used as their index must stay within 0
        /// to 3.
        /// </summary>
        private const int MAX_CAMERA = 4;

        /// <summary>
        /// GetSystemInfo(SystemInfoKind.CameraType): 0 digital, 1 analog, 2 IEEE1394, as the
        /// main program's camera setting window chooses its form.
        /// </summary>
        private enum eMachineKind
        {
            MK_DIGITAL = 0,
            MK_ANALOG = 1,
            MK_IEEE1394 = 2,
        }

        /// <summary>
        /// While false, the lens timer and the white balance handler return without writing, so
        /// values loaded into the controls are not written back.
        /// </summary>
        private bool bInit = false;
        /// <summary>
        /// Camera type read in the constructor; it decides which camera setting control is visible.
        /// </summary>
        private int iMachineKind;
        /// <summary>
        /// Suffix for the per-camera data keys, e.g. camera 2 reads and writes "zoom2" and
        /// "whiteBalance2".
        /// </summary>
        private int iCameraNo = 0;
        private int iSelectCameraNo = 0;
        /// <summary>
        /// A value of 0 hides the lens slider group in DispCommonParam.
        /// </summary>
        private int iLenzkind = 0;
        private bool existCameraImage = false;
        private int prevCameraNo = 0;
        // Indexed by camera number: the inner tab last shown, and the zoom kept per camera.
        private int[] selectedTabIndex = new int[MAX_CAMERA];
        private bool[] bSetMagnification = new bool[MAX_CAMERA];
        private double[] magnification = new double[MAX_CAMERA];
        private Point[] pointOrigin = new Point[MAX_CAMERA];
        // Lens values: *_tmp is the slider value at the last check, *_set the value written.
        private double zoom_tmp, zoom_set, focus_tmp, focus_set, ailis_tmp, ailis_set;
        #endregion

        #region コントロール
        private FZ_CustomControl.GroupPanel _grppnlFigureSetI, _grppnlImageSetI, _grppnlFigureSetC, _grppnlImageSetC;
        private FZ_CustomControl.ImageButton _btnAreaSet, _btnSampling, _btnModel, _btnRegion;
        private FZ_CustomControl.LabelEx _lblAreaComment1, _lblAreaComment2, _lblIrisDensity, _lblAdjustArea, _lblDensityComment2;
        private Timer _TimerCamParaCheck, _tmrCalibCursor, _tmrUpdateZoom;
        private CameraImageSupport.LightSettingControl _ctrlLightSetting;
        private CameraImageSupport.LineBrightControl _lbcLineBright;

        internal TabControl tcNormal, tcNormal2;
        internal FZ_CustomControl.TabSwitchButtons tsbNormal, tsbNormal2;
        internal TabPage tabMenu1, tabMenu2, TabMenu3, TabMenu4, TabMenu5;
        internal TabPage TabPage1, TabPage3, TabPage4, TabPage5;
        internal FZ_CustomControl.SetupImageWindow imgMain;
        internal FZ_CustomControl.ZoomBrowser zoomMain;
        internal FZ_CustomControl.ImageButton btnOK, btnCancel, btnHelp;
        internal CameraImageSupport.CameraSettingControlAnalog ctrlCameraSettingAnalog;
        internal CameraImageSupport.CameraSettingControlDigital ctrlCameraSettingDigital;
        internal CameraImageSupport.CameraSettingControlIEEE1394 ctrlCameraSettingIEEE1394;
        internal FZ_CustomControl.FigureSetControl figSetArea;
        // カメラ選択
        internal FZ_CustomControl.GroupPanel grpSelectSet;
        internal FZ_CustomControl.LabelEx lblCameraNo;
        internal FZ_CustomControl.ComboBoxEx cmbCameraNo;
        // レンズ制御・共通設定
        internal FZ_CustomControl.GroupPanel grpLenSet2, grpLenSet3;
        internal FZ_CustomControl.SliderSet sldZoom, sldFocus, sldAilis;
        internal FZ_CustomControl.ImageButton btnAutoSetAilisC, btnAutoSetFocusC;
        internal FZ_CustomControl.LabelEx lblDensityComment1, lblAutoSetting;
        internal FZ_CustomControl.GroupPanel grpDispImage;
        internal FZ_CustomControl.RadioButtonEx rdoSru, RadioButton1;
        // ホワイトバランス
        internal FZ_CustomControl.GroupPanel GroupPanel9;
        internal FZ_CustomControl.SliderSet sldRed, sldGleen, sldBlue;
        internal FZ_CustomControl.ImageButton btnWhiteAutoSet;
        internal Timer tmrWhiteBalance;
        // キャリブレーション
        internal FZ_CustomControl.GroupPanel GroupPanel6, grpPointSet, grpCalib;
        internal FZ_CustomControl.RadioButtonEx rdoPoint, rdoVal, rdoSampling;
        internal ListView lstPointSet;
        internal FZ_CustomControl.LabelEx lblPintMemo, lblPoint, lblOriginPoint, lblBai, LabelEx1, lblSiya;
        internal FZ_CustomControl.LabelEx lblCalibAVal, lblCalibBVal, lblCalibCVal, lblCalibDVal, lblCalibEVal, lblCalibFVal;
        internal FZ_CustomControl.ComboBoxEx cmbPoint, cmbOriginPoint;
        internal ComboBox cmbUnitSelect;
        internal FZ_CustomControl.NumericBox numBai;
        internal FZ_CustomControl.ImageButton btnDelete, btnEdit, btnMakeCalib;
        #endregion

        public NormalForm()
        {
            InitializeComponent();
            // The type must be read before the visibility lines below use it.
            iMachineKind = FZ_FormBase.FZ_FormBase.GetSystemInfo(FZ_FormBase.FZ_FormBase.SystemInfoKind.CameraType);
            // カメラ設定は機種のものだけを表示
            ctrlCameraSettingAnalog.Visible = iMachineKind == (int)eMachineKind.MK_ANALOG;
            ctrlCameraSettingIEEE1394.Visible = iMachineKind == (int)eMachineKind.MK_IEEE1394;
            // Any type other than 1 or 2, such as 0 or an unexpected 5, shows the digital control,
            // so exactly one of the three controls is visible.
            ctrlCameraSettingDigital.Visible = iMachineKind != (int)eMachineKind.MK_ANALOG && iMachineKind != (int)eMachineKind.MK_IEEE1394;
        }

        /// <summary>
        /// Owns the four timers created in InitializeComponent, so disposing the form disposes them
        /// too.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
                components.Dispose();
            base.Dispose(disposing);
        }

        /// <summary>
        /// Creates every control, places each at fixed pixel bounds on its page and then wires the
        /// handlers; layout stays suspended during this and is resumed without forcing a layout
        /// pass.
        /// </summary>
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            Font font = new Font("ＭＳ ゴシック", 10.0F, FontStyle.Regular);

            tcNormal = new TabControl { Name = "tcNormal" };
            tcNormal2 = new TabControl { Name = "tcNormal2" };
            tsbNormal = new FZ_CustomControl.TabSwitchButtons { Name = "tsbNormal" };
            tsbNormal2 = new FZ_CustomControl.TabSwitchButtons { Name = "tsbNormal2" };
            tabMenu1 = new TabPage { Name = "tabMenu1" }; tabMenu2 = new TabPage { Name = "tabMenu2" }; TabMenu3 = new TabPage { Name = "TabMenu3" }; TabMenu4 = new TabPage { Name = "TabMenu4" }; TabMenu5 = new TabPage { Name = "TabMenu5" };
            TabPage1 = new TabPage { Name = "TabPage1" }; TabPage3 = new TabPage { Name = "TabPage3" }; TabPage4 = new TabPage { Name = "TabPage4" }; TabPage5 = new TabPage { Name = "TabPage5" };
            imgMain = new FZ_CustomControl.SetupImageWindow { Name = "imgMain" };
            zoomMain = new FZ_CustomControl.ZoomBrowser { Name = "zoomMain" };
            btnOK = new FZ_CustomControl.ImageButton { Name = "btnOK" };
            btnCancel = new FZ_CustomControl.ImageButton { Name = "btnCancel" };
            btnHelp = new FZ_CustomControl.ImageButton { Name = "btnHelp" };
            ctrlCameraSettingAnalog = new CameraImageSupport.CameraSettingControlAnalog { Name = "ctrlCameraSettingAnalog" };
            ctrlCameraSettingDigital = new CameraImageSupport.CameraSettingControlDigital { Name = "ctrlCameraSettingDigital" };
            ctrlCameraSettingIEEE1394 = new CameraImageSupport.CameraSettingControlIEEE1394 { Name = "ctrlCameraSettingIEEE1394" };
            ctrlLightSetting = new CameraImageSupport.LightSettingControl { Name = "ctrlLightSetting" };
            lbcLineBright = new CameraImageSupport.LineBrightControl { Name = "lbcLineBright" };
            figSetArea = new FZ_CustomControl.FigureSetControl { Name = "figSetArea" };
            grpSelectSet = new FZ_CustomControl.GroupPanel { Name = "grpSelectSet" };
            lblCameraNo = new FZ_CustomControl.LabelEx { Name = "lblCameraNo" };
            cmbCameraNo = new FZ_CustomControl.ComboBoxEx { Name = "cmbCameraNo" };
            grpLenSet2 = new FZ_CustomControl.GroupPanel { Name = "grpLenSet2" };
            grpLenSet3 = new FZ_CustomControl.GroupPanel { Name = "grpLenSet3" };
            sldZoom = new FZ_CustomControl.SliderSet { Name = "sldZoom" };
            sldFocus = new FZ_CustomControl.SliderSet { Name = "sldFocus" };
            sldAilis = new FZ_CustomControl.SliderSet { Name = "sldAilis" };
            btnAutoSetAilisC = new FZ_CustomControl.ImageButton { Name = "btnAutoSetAilisC" };
            btnAutoSetFocusC = new FZ_CustomControl.ImageButton { Name = "btnAutoSetFocusC" };
            lblDensityComment1 = new FZ_CustomControl.LabelEx { Name = "lblDensityComment1" };
            lblDensityComment2 = new FZ_CustomControl.LabelEx { Name = "lblDensityComment2" };
            lblIrisDensity = new FZ_CustomControl.LabelEx { Name = "lblIrisDensity" };
            lblAdjustArea = new FZ_CustomControl.LabelEx { Name = "lblAdjustArea" };
            lblAreaComment1 = new FZ_CustomControl.LabelEx { Name = "lblAreaComment1" };
            lblAreaComment2 = new FZ_CustomControl.LabelEx { Name = "lblAreaComment2" };
            lblAutoSetting = new FZ_CustomControl.LabelEx { Name = "lblAutoSetting" };
            btnAreaSet = new FZ_CustomControl.ImageButton { Name = "btnAreaSet" };
            grppnlFigureSetC = new FZ_CustomControl.GroupPanel { Name = "grppnlFigureSetC" };
            grppnlImageSetC = new FZ_CustomControl.GroupPanel { Name = "grppnlImageSetC" };
            grppnlFigureSetI = new FZ_CustomControl.GroupPanel { Name = "grppnlFigureSetI" };
            grppnlImageSetI = new FZ_CustomControl.GroupPanel { Name = "grppnlImageSetI" };
            grpDispImage = new FZ_CustomControl.GroupPanel { Name = "grpDispImage" };
            rdoSru = new FZ_CustomControl.RadioButtonEx { Name = "rdoSru" };
            RadioButton1 = new FZ_CustomControl.RadioButtonEx { Name = "RadioButton1" };
            GroupPanel9 = new FZ_CustomControl.GroupPanel { Name = "GroupPanel9" };
            sldRed = new FZ_CustomControl.SliderSet { Name = "sldRed" };
            sldGleen = new FZ_CustomControl.SliderSet { Name = "sldGleen" };
            sldBlue = new FZ_CustomControl.SliderSet { Name = "sldBlue" };
            btnWhiteAutoSet = new FZ_CustomControl.ImageButton { Name = "btnWhiteAutoSet" };
            GroupPanel6 = new FZ_CustomControl.GroupPanel { Name = "GroupPanel6" };
            grpPointSet = new FZ_CustomControl.GroupPanel { Name = "grpPointSet" };
            grpCalib = new FZ_CustomControl.GroupPanel { Name = "grpCalib" };
            rdoPoint = new FZ_CustomControl.RadioButtonEx { Name = "rdoPoint" };
            rdoVal = new FZ_CustomControl.RadioButtonEx { Name = "rdoVal" };
            rdoSampling = new FZ_CustomControl.RadioButtonEx { Name = "rdoSampling" };
            lstPointSet = new ListView { Name = "lstPointSet" };
            lblPintMemo = new FZ_CustomControl.LabelEx { Name = "lblPintMemo" };
            lblPoint = new FZ_CustomControl.LabelEx { Name = "lblPoint" };
            lblOriginPoint = new FZ_CustomControl.LabelEx { Name = "lblOriginPoint" };
            lblBai = new FZ_CustomControl.LabelEx { Name = "lblBai" };
            LabelEx1 = new FZ_CustomControl.LabelEx { Name = "LabelEx1" };
            lblSiya = new FZ_CustomControl.LabelEx { Name = "lblSiya" };
            lblCalibAVal = new FZ_CustomControl.LabelEx { Name = "lblCalibAVal" };
            lblCalibBVal = new FZ_CustomControl.LabelEx { Name = "lblCalibBVal" };
            lblCalibCVal = new FZ_CustomControl.LabelEx { Name = "lblCalibCVal" };
            lblCalibDVal = new FZ_CustomControl.LabelEx { Name = "lblCalibDVal" };
            lblCalibEVal = new FZ_CustomControl.LabelEx { Name = "lblCalibEVal" };
            lblCalibFVal = new FZ_CustomControl.LabelEx { Name = "lblCalibFVal" };
            cmbPoint = new FZ_CustomControl.ComboBoxEx { Name = "cmbPoint" };
            cmbOriginPoint = new FZ_CustomControl.ComboBoxEx { Name = "cmbOriginPoint" };
            cmbUnitSelect = new ComboBox { Name = "cmbUnitSelect" };
            numBai = new FZ_CustomControl.NumericBox { Name = "numBai" };
            btnDelete = new FZ_CustomControl.ImageButton { Name = "btnDelete" };
            btnEdit = new FZ_CustomControl.ImageButton { Name = "btnEdit" };
            btnMakeCalib = new FZ_CustomControl.ImageButton { Name = "btnMakeCalib" };
            btnSampling = new FZ_CustomControl.ImageButton { Name = "btnSampling" };
            btnModel = new FZ_CustomControl.ImageButton { Name = "btnModel" };
            btnRegion = new FZ_CustomControl.ImageButton { Name = "btnRegion" };
            tmrWhiteBalance = new Timer(components);
            TimerCamParaCheck = new Timer(components);
            tmrCalibCursor = new Timer(components);
            tmrUpdateZoom = new Timer(components);

            SuspendLayout();

            // 外側タブ: カメラ0～3、カメラ選択
            tcNormal.Font = font;
            tcNormal.SetBounds(0, 16, 1024, 728);
            tcNormal.TabPages.AddRange(new TabPage[] { tabMenu1, tabMenu2, TabMenu3, TabMenu4, TabMenu5 });
            tsbNormal.SetBounds(0, -2, 1024, 40);
            tsbNormal.ButtonWidth = 120;

            // 内側タブ: カメラ設定、画面調整、ホワイトバランス、キャリブレーション
            tcNormal2.Font = font;
            tcNormal2.SetBounds(0, 16, 1016, 684);
            tcNormal2.TabPages.AddRange(new TabPage[] { TabPage1, TabPage3, TabPage4, TabPage5 });
            tsbNormal2.SetBounds(0, 0, 1016, 40);
            tsbNormal2.ButtonWidth = 120;
            tabMenu1.Controls.Add(tsbNormal2);
            tabMenu1.Controls.Add(tcNormal2);

            imgMain.SetBounds(369, 15, 640, 480);
            zoomMain.SetBounds(369, 505, 290, 130);
            zoomMain.ImageWindow = imgMain;
            btnHelp.SetBounds(3, 616, 80, 40);
            btnOK.SetBounds(201, 616, 80, 40);
            btnCancel.SetBounds(287, 616, 80, 40);
            btnOK.Text = "OK";
            btnCancel.Text = "キャンセル";
            btnHelp.Text = "ヘルプ";
            TabPage1.Controls.AddRange(new Control[] { btnOK, btnCancel, btnHelp, imgMain, zoomMain });

            // カメラ設定
            foreach (Control c in new Control[] { ctrlCameraSettingAnalog, ctrlCameraSettingDigital, ctrlCameraSettingIEEE1394 })
                c.SetBounds(13, 15, 343, 570);
            ctrlLightSetting.SetBounds(668, 500, 341, 156);
            // 照明設定 (341x288) scrolls in the room left beside the zoom window.
            ctrlLightSetting.AutoScroll = true;
            TabPage1.Controls.AddRange(new Control[] { ctrlCameraSettingAnalog, ctrlCameraSettingDigital, ctrlCameraSettingIEEE1394, ctrlLightSetting });

            // 画面調整: レンズ制御、輝度ライン、共通設定 (調整領域)
            grpLenSet2.SetBounds(13, 15, 341, 200);
            sldZoom.SetBounds(8, 25, 325, 50);
            sldFocus.SetBounds(8, 80, 325, 50);
            sldAilis.SetBounds(8, 135, 240, 50);
            sldAilis.DataType = FZ_CustomControl.DATATYPE.UnitData;
            btnAutoSetFocusC.SetBounds(255, 135, 78, 28);
            btnAutoSetAilisC.SetBounds(255, 165, 78, 28);
            grpLenSet2.Controls.AddRange(new Control[] { sldZoom, sldFocus, sldAilis, btnAutoSetFocusC, btnAutoSetAilisC });
            lbcLineBright.SetBounds(13, 220, 341, 110);
            grpDispImage.SetBounds(13, 335, 341, 50);
            rdoSru.SetBounds(10, 22, 150, 22);
            RadioButton1.SetBounds(170, 22, 150, 22);
            grpDispImage.Controls.AddRange(new Control[] { rdoSru, RadioButton1 });
            grppnlImageSetC.SetBounds(13, 390, 341, 30);
            lblAutoSetting.SetBounds(5, 5, 330, 20);
            grppnlImageSetC.Controls.Add(lblAutoSetting);
            grppnlFigureSetC.SetBounds(13, 15, 341, 440);
            grppnlFigureSetC.Visible = false;
            TabPage3.Controls.AddRange(new Control[] { grpLenSet2, lbcLineBright, grpDispImage, grppnlImageSetC, grppnlFigureSetC });

            grpLenSet3.SetBounds(13, 425, 341, 170);
            lblIrisDensity.SetBounds(8, 22, 325, 20);
            lblDensityComment1.SetBounds(8, 44, 325, 20);
            lblDensityComment2.SetBounds(8, 64, 325, 20);
            lblAdjustArea.SetBounds(8, 88, 200, 20);
            btnAreaSet.SetBounds(230, 84, 100, 28);
            lblAreaComment1.SetBounds(8, 118, 325, 20);
            lblAreaComment2.SetBounds(8, 138, 325, 20);
            grpLenSet3.Controls.AddRange(new Control[] { lblIrisDensity, lblDensityComment1, lblDensityComment2, lblAdjustArea, btnAreaSet, lblAreaComment1, lblAreaComment2 });
            figSetArea.SetBounds(10, 20, 320, 410);
            figSetArea.ImageWindow = imgMain;
            figSetArea.DataType = FZ_CustomControl.DATATYPE.UnitData;
            figSetArea.Visible = false;

            // ホワイトバランス
            GroupPanel9.SetBounds(13, 15, 341, 220);
            sldRed.SetBounds(8, 25, 325, 50);
            sldGleen.SetBounds(8, 80, 325, 50);
            sldBlue.SetBounds(8, 135, 325, 50);
            btnWhiteAutoSet.SetBounds(230, 188, 100, 28);
            GroupPanel9.Controls.AddRange(new Control[] { sldRed, sldGleen, sldBlue, btnWhiteAutoSet });
            grppnlImageSetI.SetBounds(13, 240, 341, 30);
            grppnlFigureSetI.SetBounds(13, 15, 341, 440);
            grppnlFigureSetI.Visible = false;
            TabPage4.Controls.AddRange(new Control[] { GroupPanel9, grppnlImageSetI, grppnlFigureSetI });

            // キャリブレーション
            GroupPanel6.SetBounds(13, 15, 341, 81);
            rdoPoint.SetBounds(15, 22, 150, 22);
            rdoVal.SetBounds(170, 22, 150, 22);
            rdoSampling.SetBounds(15, 47, 150, 22);
            rdoSampling.Text = "サンプリング";
            rdoSampling.TextIdent = "Sampling";
            GroupPanel6.Controls.AddRange(new Control[] { rdoPoint, rdoVal, rdoSampling });
            grpPointSet.SetBounds(13, 93, 341, 298);
            lstPointSet.SetBounds(8, 23, 323, 130);
            lblPintMemo.SetBounds(8, 158, 323, 20);
            btnSampling.SetBounds(8, 180, 100, 28);
            btnModel.SetBounds(115, 180, 100, 28);
            btnRegion.SetBounds(222, 180, 100, 28);
            btnSampling.Text = "サンプリング計測";
            btnSampling.TextIdent = "btnSampling";
            btnModel.Text = "モデル登録";
            btnModel.TextIdent = "btnModel";
            btnRegion.Text = "サーチ領域";
            btnRegion.TextIdent = "btnRegion";
            btnEdit.SetBounds(8, 215, 100, 28);
            btnDelete.SetBounds(115, 215, 100, 28);
            btnMakeCalib.SetBounds(8, 255, 323, 32);
            lblPoint.SetBounds(8, 25, 120, 20);
            cmbPoint.SetBounds(130, 25, 190, 20);
            lblOriginPoint.SetBounds(8, 55, 120, 20);
            cmbOriginPoint.SetBounds(130, 55, 190, 20);
            lblBai.SetBounds(8, 85, 120, 20);
            numBai.SetBounds(130, 85, 120, 24);
            numBai.DecimalDigits = 4;
            cmbUnitSelect.SetBounds(260, 85, 70, 20);
            grpPointSet.Controls.AddRange(new Control[] { lstPointSet, lblPintMemo, btnSampling, btnModel, btnRegion, btnEdit, btnDelete, btnMakeCalib,
                lblPoint, cmbPoint, lblOriginPoint, cmbOriginPoint, lblBai, numBai, cmbUnitSelect });
            grpCalib.SetBounds(13, 390, 341, 146);
            LabelEx1.SetBounds(8, 22, 100, 20);
            lblSiya.SetBounds(110, 22, 220, 20);
            FZ_CustomControl.LabelEx[] calib = { lblCalibAVal, lblCalibBVal, lblCalibCVal, lblCalibDVal, lblCalibEVal, lblCalibFVal };
            for (int i = 0; i < calib.Length; i++)
                calib[i].SetBounds(8 + (i % 3) * 110, 50 + (i / 3) * 40, 105, 20);
            grpCalib.Controls.Add(LabelEx1);
            grpCalib.Controls.Add(lblSiya);
            grpCalib.Controls.AddRange(calib);
            TabPage5.Controls.AddRange(new Control[] { GroupPanel6, grpPointSet, grpCalib });

            // カメラ選択
            grpSelectSet.SetBounds(13, 15, 341, 70);
            lblCameraNo.SetBounds(10, 30, 100, 20);
            cmbCameraNo.SetBounds(120, 28, 200, 20);
            grpSelectSet.Controls.AddRange(new Control[] { lblCameraNo, cmbCameraNo });
            TabMenu5.Controls.Add(grpSelectSet);

            Load += NormalForm_Load;
            btnOK.Click += btnOK_Click;
            btnCancel.Click += btnCancel_Click;
            btnHelp.Click += btnHelp_Click;
            tcNormal.SelectedIndexChanged += tcNormal_SelectedIndexChanged;
            tcNormal2.SelectedIndexChanged += tcNormal2_SelectedIndexChanged;
            cmbCameraNo.SelectedIndexChanged += cmbCameraNo_SelectedIndexChanged;
            sldRed.ValueChanged += sldWhiteBalance_ValueChanged;
            sldGleen.ValueChanged += sldWhiteBalance_ValueChanged;
            sldBlue.ValueChanged += sldWhiteBalance_ValueChanged;
            figSetArea.FigureChanged += figSetArea_EditFinished;
            figSetArea.FigureCanceled += figSetArea_EditFinished;

            AutoScaleMode = AutoScaleMode.Dpi;
            ClientSize = new Size(1022, 743);
            // With its window frame the form fills a 1024x768 screen: it opens at the top left.
            StartPosition = FormStartPosition.Manual;
            Location = new Point(0, 0);
            ControlBox = false;
            Controls.Add(tcNormal);
            Controls.Add(tsbNormal);
            Name = "NormalForm";
            ResumeLayout(false);
        }

        #region 画面調整・共通設定
        /// <summary>
        /// The common parameters (reference density, adjustment area) are shared by the screen
        /// adjustment and white balance tabs; they follow the inner tab that is shown.
        /// </summary>
        private void DispCommonParam()
        {
            int i = tcNormal2.SelectedIndex;
            if (i == 1 || i == 2)
            {
                // A control has only one parent, so this Add moves grpLenSet3 off the other page;
                // e.g. switching from tab 1 to tab 2 carries it to the white balance page.
                tcNormal2.TabPages[i].Controls.Add(grpLenSet3);
                grpLenSet3.Visible = true;
            }
            else
            {
                // On tabs 0 and 3 the group stays on the page it was last added to, but hidden.
                grpLenSet3.Visible = false;
            }
            // Cameras without lens control (checkLenz 0) show no lens sliders.
            grpLenSet2.Visible = iLenzkind != 0;
        }

        /// <summary>
        /// Adjustment area: figure 0 is edited in the figure panel of the shown tab;
        /// figSetArea_EditFinished brings the panels back.
        /// </summary>
        private void btnAreaSet_Click(object sender, EventArgs e)
        {
            // figSetArea is moved into the figure panel of the shown tab, which takes the place of
            // the hidden image settings panel.
            if (tcNormal2.SelectedIndex == 1)
            {
                grppnlImageSetC.Visible = false;
                grppnlFigureSetC.Controls.Add(figSetArea);
                grppnlFigureSetC.Visible = true;
            }
            else if (tcNormal2.SelectedIndex == 2)
            {
                grppnlImageSetI.Visible = false;
                grppnlFigureSetI.Controls.Add(figSetArea);
                grppnlFigureSetI.Visible = true;
            }
            else
            {
                // Tabs 0 and 3 have no adjustment area, so nothing changes there.
                return;
            }
            figSetArea.Visible = true;
            // Tab switching and the common parameters are disabled while the figure is edited, so
            // the editor stays on this page.
            tsbNormal2.Enabled = false;
            grpLenSet3.Enabled = false;
            // Figure 0 is the adjustment area, while figures 10 and 11 are the calibration model
            // and search region.
            figSetArea.DataIdentNum_Figure = 0;
            figSetArea.SwitchEditMode();
        }

        /// <summary>
        /// Writes the lens zoom, focus and iris of the shown camera once a slider has stopped
        /// moving (the same value at two ticks in a row), so the lens is not driven on every step.
        /// </summary>
        private void TimerCamParaCheck_Tick(object sender, EventArgs e)
        {
            // Worked trace: the zoom slider moves to 5, so zoom_tmp becomes 5 and nothing is
            // written; at the next tick it still reads 5 and differs from zoom_set, so the value
            // is written and zoom_set becomes 5; later ticks write nothing until the slider moves
            // again.
            if (bInit == false)
                return;

            string no = iCameraNo.ToString();
            if (sldZoom.Measurement != zoom_tmp)
                zoom_tmp = sldZoom.Measurement;
            else if (zoom_tmp != zoom_set)
            {
                this["zoom" + no] = zoom_tmp;
                zoom_set = zoom_tmp;
            }
            if (sldFocus.Measurement != focus_tmp)
                focus_tmp = sldFocus.Measurement;
            else if (focus_tmp != focus_set)
            {
                this["focus" + no] = focus_tmp;
                focus_set = focus_tmp;
            }
            // The iris slider feeds the "iris" key, with the same two-tick check as zoom and
            // focus.
            if (sldAilis.Measurement != ailis_tmp)
                ailis_tmp = sldAilis.Measurement;
            else if (ailis_tmp != ailis_set)
            {
                this["iris" + no] = ailis_tmp;
                ailis_set = ailis_tmp;
            }
        }
        #endregion

        #region ホワイトバランス
        /// <summary>
        /// Shows the stored white balance ("r,g,b") of the shown camera.
        /// </summary>
        private void UpdateWhiteBalanceState()
        {
            // A stored value that does not split into exactly three parts, e.g. "120,100" with
            // two, leaves the sliders unchanged.
            string[] rgb = Strings.Split(get_UnitDataS("whiteBalance" + iCameraNo.ToString()), ",");
            if (rgb.Length == 3)
            {
                sldRed.Measurement = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(rgb[0]);
                sldGleen.Measurement = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(rgb[1]);
                sldBlue.Measurement = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(rgb[2]);
            }
        }

        // The white balance of the shown camera is written as "r,g,b" at each slider change.
        private void sldWhiteBalance_ValueChanged(object sender, EventArgs e)
        {
            // Each change writes all three values together, e.g. 100, 120 and 95 give
            // "100,120,95"; before bInit is set nothing is written.
            if (bInit)
                set_UnitDataS("whiteBalance" + iCameraNo.ToString(), sldRed.Measurement + "," + sldGleen.Measurement + "," + sldBlue.Measurement);
        }
        #endregion

        #region キャリブレーション
        private void tmrCalibCursor_Tick(object sender, EventArgs e)
        {
            // 十字カーソル表示
            imgMain.Refresh();
        }

        // キャリブレーションパラメータの表示
        private void UpdateCalibPara()
        {
            // Exactly six comma-separated values fill the labels A to F in order; any other count
            // leaves the labels as they were.
            string[] param = Strings.Split(get_UnitDataS("calibParameter"), ",");
            if (param.Length == 6)
            {
                lblCalibAVal.Text = param[0];
                lblCalibBVal.Text = param[1];
                lblCalibCVal.Text = param[2];
                lblCalibDVal.Text = param[3];
                lblCalibEVal.Text = param[4];
                lblCalibFVal.Text = param[5];
            }
            // The view value needs exactly two parts, and only the first is shown.
            string[] view = Strings.Split(get_UnitDataS("calibView"), ",");
            if (view.Length == 2)
                lblSiya.Text = view[0];
        }

        // モデル登録 (図形10)
        private void btnModel_Click(object sender, EventArgs e)
        {
            EditSamplingFigure(10);
        }

        // サーチ領域 (図形11)
        private void btnRegion_Click(object sender, EventArgs e)
        {
            EditSamplingFigure(11);
        }

        private void EditSamplingFigure(int figureNo)
        {
            // figSetArea moves onto the calibration page, and the three calibration groups are
            // hidden so the editor takes their place.
            TabPage5.Controls.Add(figSetArea);
            figSetArea.Visible = true;
            GroupPanel6.Visible = false;
            grpCalib.Visible = false;
            grpPointSet.Visible = false;
            // Set to -1 before the model or search region is edited, whereas btnSampling_Click
            // sets it to the new point's number.
            this["operateSamplingNo"] = -1;
            figSetArea.DataIdentNum_Figure = figureNo;
            figSetArea.SwitchEditMode();
        }

        // サンプリング: executeSampling adds a point; the row shows what the unit stored.
        private void btnSampling_Click(object sender, EventArgs e)
        {
            // The count is read before sampling runs, so it becomes the new point's number; e.g.
            // with 2 stored points the new one is 2.
            double num = this["samplingPointNum"];
            Cursor.Current = Cursors.WaitCursor;
            // The read is kept only for its effect of running the sampling; its value is
            // discarded.
            _ = this["executeSampling"];
            this["operateSamplingNo"] = num;
            // The row label is the row count before adding, e.g. the third row gets "2".
            var item = new ListViewItem(lstPointSet.Items.Count.ToString());
            item.SubItems.Add("(" + this["samplingPositionX"].ToString() + "," + this["samplingPositionY"].ToString() + ")");
            item.SubItems.Add("(" + this["realPositionX"].ToString() + "," + this["realPositionY"].ToString() + ")");
            lstPointSet.Items.Add(item);
            item.Selected = true;
            item.Focused = true;
            // The buttons are rechecked after the row is added, so adding the ninth point disables
            // further sampling.
            CheckSamplingFase();
            Cursor.Current = Cursors.Default;
        }

        // サンプリングの状態確認: sampling needs the model (figure 10); at most 9 points.
        private void CheckSamplingFase()
        {
            int[] modelFigure = new int[7];
            int iKind = 0;
            // GetUnitFigure fills the seven values of figure 10; sampling is allowed only when the
            // first of them exceeds 0x10000.
            GetUnitFigure(10, ref iKind, ref modelFigure);
            // E.g. 8 rows still allow one more sample and 9 disable it; making a calibration needs
            // at least 2 rows, while editing and deleting need one.
            btnSampling.Enabled = modelFigure[0] > 0x10000 && lstPointSet.Items.Count < 9;
            btnMakeCalib.Enabled = lstPointSet.Items.Count > 1;
            btnEdit.Enabled = lstPointSet.Items.Count > 0;
            btnDelete.Enabled = lstPointSet.Items.Count > 0;
        }
        #endregion
    }
}
