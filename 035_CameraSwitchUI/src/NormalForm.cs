/*
 * A camera-selection dialog that lays out its controls in code, fills a combo box with one entry
 * per camera, and shows the live image window in through-display mode. When the combo selection
 * changes, it refreshes the image, then stores the outgoing camera's zoom magnification and origin
 * in per-camera arrays and restores the incoming camera's saved view. A camera shown for the first
 * time gets a whole-image fit instead. The OK, Cancel and Help buttons follow whichever tab is
 * selected, and OK runs DataSave before closing with an OK result.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using FZ_CustomControl;
using FZ_FormBase;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using ProcItemForm;

namespace CameraSwitch_UI
{
	[DesignerGenerated()]
	public class NormalForm : ProcItemForm.ProcItemForm
	{
		
		// フォームが Windows フォーム デザイナを使用してコードをクリーンアップ
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			// Only an explicit dispose releases the designer container; the base class handles the
			// rest in both cases.
			if (disposing && (components != null)) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		
		// Windows フォーム デザイナで必要です。
		private System.ComponentModel.IContainer components;
		// メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
		// Windows フォーム デザイナを使用して変更できます。  
		// コード エディタを使って変更しないでください。 
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(NormalForm));
			this.tsbNormal = new FZ_CustomControl.TabSwitchButtons();
			this.tcNormal = new System.Windows.Forms.TabControl();
			this.tabMenu1 = new System.Windows.Forms.TabPage();
			this.zoomMain = new FZ_CustomControl.ZoomBrowser();
			this.imgMain = new FZ_CustomControl.SetupImageWindow();
			this.grpSelectSet = new FZ_CustomControl.GroupPanel();
			this.cmbCameraNo = new FZ_CustomControl.ComboBoxEx();
			this.lblCameraNo = new FZ_CustomControl.LabelEx();
			this.btnHelp = new FZ_CustomControl.ImageButton();
			this.btnCancel = new FZ_CustomControl.ImageButton();
			this.btnOK = new FZ_CustomControl.ImageButton();
			this.tcNormal.SuspendLayout();
			this.tabMenu1.SuspendLayout();
			this.grpSelectSet.SuspendLayout();
			this.SuspendLayout();
			//tsbNormal
			//
			this.tsbNormal.ButtonImageDisabled = (Image)resources.GetObject("tsbNormal.ButtonImageDisabled");
			this.tsbNormal.ButtonImageOFF = (Image)resources.GetObject("tsbNormal.ButtonImageOFF");
			this.tsbNormal.ButtonImageON = (Image)resources.GetObject("tsbNormal.ButtonImageON");
			this.tsbNormal.ButtonWidth = 120;
			this.tsbNormal.Location = new System.Drawing.Point(0, 0);
			this.tsbNormal.Name = "tsbNormal";
			this.tsbNormal.Size = new System.Drawing.Size(1024, 40);
			this.tsbNormal.TabControl = null;
			this.tsbNormal.TabIndex = 0;
			//
			//tcNormal
			//
			this.tcNormal.Controls.Add(this.tabMenu1);
			this.tcNormal.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.tcNormal.Location = new System.Drawing.Point(0, 16);
			this.tcNormal.Name = "tcNormal";
			this.tcNormal.SelectedIndex = 0;
			this.tcNormal.Size = new System.Drawing.Size(1024, 728);
			this.tcNormal.TabIndex = 1;
			//
			//tabMenu1
			//
			this.tabMenu1.Controls.Add(this.zoomMain);
			this.tabMenu1.Controls.Add(this.imgMain);
			this.tabMenu1.Controls.Add(this.grpSelectSet);
			this.tabMenu1.Controls.Add(this.btnHelp);
			this.tabMenu1.Controls.Add(this.btnCancel);
			this.tabMenu1.Controls.Add(this.btnOK);
			this.tabMenu1.Location = new System.Drawing.Point(4, 22);
			this.tabMenu1.Name = "tabMenu1";
			this.tabMenu1.Size = new System.Drawing.Size(1016, 702);
			this.tabMenu1.Text = "カメラ選択";
			//
			//zoomMain
			//
			this.zoomMain.BackColor = Color.FromArgb(192, 192, 192);
			this.zoomMain.DataIdent = "";
			this.zoomMain.DataType = FZ_CustomControl.DATATYPE.None;
			this.zoomMain.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.zoomMain.ImageWindow = this.imgMain;
			this.zoomMain.Location = new System.Drawing.Point(373, 505);
			this.zoomMain.Name = "zoomMain";
			this.zoomMain.RefreshWindow = null;
			this.zoomMain.Size = new System.Drawing.Size(290, 130);
			this.zoomMain.StopChangeEvent = true;
			this.zoomMain.TabIndex = 14;
			this.zoomMain.TextIdent = "";
			this.zoomMain.TransparentBackground = true;
			this.zoomMain.UnitNo = -1;
			//
			//imgMain
			//
			this.imgMain.BackColor = Color.Black;
			this.imgMain.DrawColor = Color.Green;
			this.imgMain.DrawWidth = 2;
			this.imgMain.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.imgMain.FrameColor = Color.LightBlue;
			this.imgMain.FrameVisible = false;
			this.imgMain.FrameWidth = 2;
			this.imgMain.Image = null;
			this.imgMain.ImageGraphic = null;
			this.imgMain.Location = new System.Drawing.Point(373, 15);
			this.imgMain.magnification = -1.0;
			this.imgMain.Name = "imgMain";
			this.imgMain.origin = new System.Drawing.Point(0, 0);
			this.imgMain.Size = new System.Drawing.Size(640, 480);
			this.imgMain.subNo = 0;
			this.imgMain.TabIndex = 12;
			this.imgMain.throughDisp = false;
			this.imgMain.TransparentBackground = true;
			this.imgMain.unitNo = -1;
			this.imgMain.ZoomPosX = 0;
			this.imgMain.ZoomPosY = 0;
			this.imgMain.ZoomRate = 100.0;
			//
			//grpSelectSet
			//
			this.grpSelectSet.Controls.Add(this.cmbCameraNo);
			this.grpSelectSet.Controls.Add(this.lblCameraNo);
			this.grpSelectSet.FrameColor = Color.RoyalBlue;
			this.grpSelectSet.FrameWidth = 2;
			this.grpSelectSet.Location = new System.Drawing.Point(16, 15);
			this.grpSelectSet.Name = "grpSelectSet";
			this.grpSelectSet.Size = new System.Drawing.Size(341, 60);
			this.grpSelectSet.TextIdent = "";
			this.grpSelectSet.TitleColor = Color.Black;
			this.grpSelectSet.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.grpSelectSet.TitleText = "選択設定";
			this.grpSelectSet.TransparentBackground = false;
			//
			//cmbCameraNo
			//
			this.cmbCameraNo.DataIdent = "cameraNo";
			this.cmbCameraNo.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.cmbCameraNo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.cmbCameraNo.Location = new System.Drawing.Point(177, 23);
			this.cmbCameraNo.Name = "cmbCameraNo";
			this.cmbCameraNo.RefreshWindow = null;
			this.cmbCameraNo.Size = new System.Drawing.Size(147, 20);
			this.cmbCameraNo.TabIndex = 1;
			this.cmbCameraNo.UnitNo = -1;
			//
			//lblCameraNo
			//
			this.lblCameraNo.DataIdent = "";
			this.lblCameraNo.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblCameraNo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.lblCameraNo.Location = new System.Drawing.Point(9, 26);
			this.lblCameraNo.Name = "lblCameraNo";
			this.lblCameraNo.PasswordChar = '\0';
			this.lblCameraNo.RefreshWindow = null;
			this.lblCameraNo.Size = new System.Drawing.Size(162, 17);
			this.lblCameraNo.StopChangeEvent = true;
			this.lblCameraNo.TabIndex = 0;
			this.lblCameraNo.Text = "カメラNo : ";
			this.lblCameraNo.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this.lblCameraNo.TextIdent = "";
			this.lblCameraNo.TransparentBackground = true;
			this.lblCameraNo.UnitNo = -1;
			//
			//btnHelp
			//
			this.btnHelp.BorderColor = Color.Empty;
			this.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnHelp.DataIdent = "";
			this.btnHelp.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnHelp.DropDownMenu = null;
			this.btnHelp.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.btnHelp.Icon = null;
			this.btnHelp.IconDisabled = null;
			this.btnHelp.ImageDisabled = null;
			this.btnHelp.ImageEnabledOFF = null;
			this.btnHelp.ImageEnabledON = null;
			this.btnHelp.Location = new System.Drawing.Point(3, 659);
			this.btnHelp.Name = "btnHelp";
			this.btnHelp.RefreshWindow = null;
			this.btnHelp.Size = new System.Drawing.Size(80, 40);
			this.btnHelp.StopChangeEvent = true;
			this.btnHelp.TabIndex = 4;
			this.btnHelp.Text = "ヘルプ";
			this.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnHelp.TextIdent = "";
			this.btnHelp.TransparentBackground = false;
			this.btnHelp.UnitNo = -1;
			//
			//btnCancel
			//
			this.btnCancel.BorderColor = Color.Empty;
			this.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnCancel.DataIdent = "";
			this.btnCancel.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnCancel.DropDownMenu = null;
			this.btnCancel.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.btnCancel.Icon = null;
			this.btnCancel.IconDisabled = null;
			this.btnCancel.ImageDisabled = null;
			this.btnCancel.ImageEnabledOFF = null;
			this.btnCancel.ImageEnabledON = null;
			this.btnCancel.Location = new System.Drawing.Point(287, 659);
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.RefreshWindow = null;
			this.btnCancel.Size = new System.Drawing.Size(80, 40);
			this.btnCancel.StopChangeEvent = true;
			this.btnCancel.TabIndex = 3;
			this.btnCancel.Text = "キャンセル";
			this.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnCancel.TextIdent = "";
			this.btnCancel.TransparentBackground = false;
			this.btnCancel.UnitNo = -1;
			//
			//btnOK
			//
			this.btnOK.BorderColor = Color.Empty;
			this.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnOK.DataIdent = "";
			this.btnOK.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnOK.DropDownMenu = null;
			this.btnOK.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.btnOK.Icon = null;
			this.btnOK.IconDisabled = null;
			this.btnOK.ImageDisabled = null;
			this.btnOK.ImageEnabledOFF = null;
			this.btnOK.ImageEnabledON = null;
			this.btnOK.Location = new System.Drawing.Point(201, 659);
			this.btnOK.Name = "btnOK";
			this.btnOK.RefreshWindow = null;
			this.btnOK.Size = new System.Drawing.Size(80, 40);
			this.btnOK.StopChangeEvent = true;
			this.btnOK.TabIndex = 2;
			this.btnOK.Text = "OK";
			this.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnOK.TextIdent = "";
			this.btnOK.TransparentBackground = false;
			this.btnOK.UnitNo = -1;
			//
			//NormalForm
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(96f, 96f);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
			this.ClientSize = new System.Drawing.Size(1022, 743);
			this.ControlBox = false;
			this.Controls.Add(this.tcNormal);
			this.Controls.Add(this.tsbNormal);
			this.Name = "NormalForm";
			this.tcNormal.ResumeLayout(false);
			this.tabMenu1.ResumeLayout(false);
			this.grpSelectSet.ResumeLayout(false);
			this.ResumeLayout(false);
		}

		internal virtual FZ_CustomControl.TabSwitchButtons tsbNormal {
			get { return _tsbNormal; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _tsbNormal = value; }
		}
		private FZ_CustomControl.TabSwitchButtons _tsbNormal;
		public NormalForm()
		{
			// Subscribing here makes NormalForm_Load run when the form loads, and by then the
			// arrays below are allocated.
			Load += NormalForm_Load;
			// All three arrays are indexed by camera number, 0 to MAX_CAMERA_NUM - 1.
			bSetMagnification = new bool[MAX_CAMERA_NUM];
			magnification = new double[MAX_CAMERA_NUM];
			pointOrigin = new Point[MAX_CAMERA_NUM];
			InitializeComponent();
		}

		internal virtual System.Windows.Forms.TabControl tcNormal {
			get { return _tcNormal; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// Detaching from the old control and attaching to the new one keeps exactly one
				// subscription on whichever control is current; the btnOK, btnCancel, btnHelp and
				// cmbCameraNo setters follow the same pattern.
				EventHandler eventHandler = tcNormal_SelectedIndexChanged;
				if (_tcNormal != null) {
					_tcNormal.SelectedIndexChanged -= eventHandler;
				}
				_tcNormal = value;
				if (_tcNormal != null) {
					_tcNormal.SelectedIndexChanged += eventHandler;
				}
			}
		}
		private System.Windows.Forms.TabControl _tcNormal;
		internal virtual System.Windows.Forms.TabPage tabMenu1 {
			get { return _tabMenu1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _tabMenu1 = value; }
		}
		private System.Windows.Forms.TabPage _tabMenu1;
		internal virtual FZ_CustomControl.ImageButton btnOK {
			get { return _btnOK; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler eventHandler = btnOK_Click;
				if (_btnOK != null) {
					_btnOK.Click -= eventHandler;
				}
				_btnOK = value;
				if (_btnOK != null) {
					_btnOK.Click += eventHandler;
				}
			}
		}
		private FZ_CustomControl.ImageButton _btnOK;
		internal virtual FZ_CustomControl.ImageButton btnCancel {
			get { return _btnCancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler eventHandler = btnCancel_Click;
				if (_btnCancel != null) {
					_btnCancel.Click -= eventHandler;
				}
				_btnCancel = value;
				if (_btnCancel != null) {
					_btnCancel.Click += eventHandler;
				}
			}
		}
		private FZ_CustomControl.ImageButton _btnCancel;
		internal virtual FZ_CustomControl.ImageButton btnHelp {
			get { return _btnHelp; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler eventHandler = btnHelp_Click;
				if (_btnHelp != null) {
					_btnHelp.Click -= eventHandler;
				}
				_btnHelp = value;
				if (_btnHelp != null) {
					_btnHelp.Click += eventHandler;
				}
			}
		}
		private FZ_CustomControl.ImageButton _btnHelp;
		internal virtual FZ_CustomControl.SetupImageWindow imgMain {
			get { return _imgMain; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _imgMain = value; }
		}
		private FZ_CustomControl.SetupImageWindow _imgMain;
		internal virtual FZ_CustomControl.GroupPanel grpSelectSet {
			get { return _grpSelectSet; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _grpSelectSet = value; }
		}
		private FZ_CustomControl.GroupPanel _grpSelectSet;
		internal virtual FZ_CustomControl.LabelEx lblCameraNo {
			get { return _lblCameraNo; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _lblCameraNo = value; }
		}
		private FZ_CustomControl.LabelEx _lblCameraNo;
		internal virtual FZ_CustomControl.ComboBoxEx cmbCameraNo {
			get { return _cmbCameraNo; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler eventHandler = cmbCameraNo_SelectedIndexChanged;
				if (_cmbCameraNo != null) {
					_cmbCameraNo.SelectedIndexChanged -= eventHandler;
				}
				_cmbCameraNo = value;
				if (_cmbCameraNo != null) {
					_cmbCameraNo.SelectedIndexChanged += eventHandler;
				}
			}
		}
		private FZ_CustomControl.ComboBoxEx _cmbCameraNo;

		internal virtual FZ_CustomControl.ZoomBrowser zoomMain {
			get { return _zoomMain; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _zoomMain = value; }
		}
		private FZ_CustomControl.ZoomBrowser _zoomMain;
		private const string HELPFILE = "img_switch.html";

		/// <summary>
		/// Sets both the number of combo entries and the size of the per-camera arrays, so
		/// SelectedCameraChanged ignores any camera number outside 0 to 3.
		/// </summary>
		private const int MAX_CAMERA_NUM = 4;

		/// <summary>
		/// bSetMagnification[i] becomes true once camera i has a fitted or saved view, and from
		/// then on magnification[i] and pointOrigin[i] hold the view to restore.
		/// </summary>
		bool[] bSetMagnification;
		double[] magnification;
		Point[] pointOrigin;
		/// <summary>
		/// Seeded from the "cameraNo" data value in InitControl; it names the camera whose view is
		/// saved on the next switch.
		/// </summary>
		int prevCameraNo;			// 直前のカメラ番

		private void NormalForm_Load(object sender, System.EventArgs e)
		{
			imgMain.magnification = -1.0;
			imgMain.unitNo = unitNo;
			imgMain.throughDisp = true;

			// InitControl localizes the texts and resets the per-camera flags before DataLoad
			// runs, and tsbNormal is bound to tcNormal only afterwards.
			InitControl();
			DataLoad();

			tsbNormal.TabControl = tcNormal;
		}

		private void btnOK_Click(object sender, System.EventArgs e)
		{
			DataSave();
			DialogResult = DialogResult.OK;
			Close();
		}

		private void btnCancel_Click(object sender, System.EventArgs e)
		{
			DialogResult = DialogResult.Cancel;
			Close();
		}

		private void btnHelp_Click(object sender, System.EventArgs e)
		{
			ShowHelp(HELPFILE);
		}

		private void tcNormal_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			// SelectedIndex is -1 when no tab is selected, so the guard avoids indexing TabPages
			// with it.
			int tabno = tcNormal.SelectedIndex;
			if (tabno >= 0 ) {
				// Adding a control to another parent's Controls collection removes it from its
				// previous parent, so the three buttons move onto the visible tab.
				tcNormal.TabPages[tabno].Controls.Add(btnOK);
				tcNormal.TabPages[tabno].Controls.Add(btnCancel);
				tcNormal.TabPages[tabno].Controls.Add(btnHelp);
			}
		}

		//****************************************************************
		//	タイトル	：	コントロールの初期化
		//	処理内容	：	コントロールの表示名変更、初期値の格納
		//	補足		：	なし
		//	備考		：	なし
		//****************************************************************
		private void InitControl()
		{
			// ボタンの表示名
			btnOK.Text = GetText("OK");
			btnCancel.Text = GetText("Cancel");
			btnHelp.Text = GetText("Help");

			// タブの名
			tabMenu1.Text = GetText("CameraSelect");

			// GROUP
			grpSelectSet.TitleText = GetText("SelectSet");

			// 入力欄
			lblCameraNo.Text = GetText("CameraNo");

			// コンボボックスの表示名
			int i;
			FZ_CustomControl.ComboBoxEx cmb;
			cmb = cmbCameraNo;
			cmb.Items.Clear();
			for (i = 0; i <= MAX_CAMERA_NUM - 1; i++)
			{
				// Each item is the localized "Camera" text followed by the loop index, so a combo
				// index equals the camera number it names.
				cmb.Items.Add(GetText("Camera") + Conversions.ToString(i));
			}
			cmb = null;
			// The stored value is read as a number and rounded to an int, for example 2.0 becomes
			// camera 2.
			prevCameraNo = (int)Math.Round(this["cameraNo"]);
			// Clearing every flag makes each camera's first display use a whole-image fit.
			for (i = 0; i <= MAX_CAMERA_NUM - 1; i++)
			{
				bSetMagnification[i] = false;
			}
		}

		//****************************************************************
		//	タイトル	：	データを読み込む
		//	処理内容	：	画面共通データを読み込み
		//	補足		：	なし
		//	備考		：	なし
		//****************************************************************
		private void DataLoad()
		{
		}

		//****************************************************************
		//	タイトル	：	データを保存する
		//	処理内容	：	画面共通データを書き込み
		//	補足		：	なし
		//	備考		：	なし
		//****************************************************************
		private void DataSave()
		{
		}

		private void cmbCameraNo_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			// The view swap below reads imgMain's magnification and origin after this refresh has
			// run.
			ImageUpdate();
			SelectedCameraChanged(cmbCameraNo.SelectedIndex);
		}

		//********************************************************************************
		//	関数名		：	SelectedCameraChanged
		//	処理内容	：	カメラ番号が変更された時
		//********************************************************************************
		private void SelectedCameraChanged(int afterCameraNo)
		{
			int iPrevCameraNo, iAfterCameraNo;

			iPrevCameraNo = prevCameraNo;
			iAfterCameraNo = afterCameraNo;

			// A previous number of -1 or one at or above MAX_CAMERA_NUM skips the save. For
			// example, switching from camera 1 to camera 3 stores camera 1's zoom and origin and
			// marks flag 1.
			if (iPrevCameraNo >= 0 & iPrevCameraNo < MAX_CAMERA_NUM)
			{
				// カメラ座標、倍率を保存
				magnification[iPrevCameraNo] = imgMain.GetMagnification;
				pointOrigin[iPrevCameraNo] = imgMain.origin;
				bSetMagnification[iPrevCameraNo] = true;
			}

			// A SelectedIndex of -1 restores nothing and leaves prevCameraNo unchanged, so the
			// same camera's view is saved again on the next switch.
			if (iAfterCameraNo >= 0 & iAfterCameraNo < MAX_CAMERA_NUM)
			{
				// 倍率が未設定の場合は全体表示
				if (!bSetMagnification[iAfterCameraNo])
				{
					// This is the first visit to the camera, so the image is fitted and the flag
					// is set. For example, returning from camera 3 to camera 1 takes the else
					// branch and restores camera 1's stored values.
					imgMain.SetZoomFit();
					zoomMain.ImageWindow = imgMain;
					bSetMagnification[iAfterCameraNo] = true;
				}
				else
				{
					// 保存値を反映
					imgMain.magnification = magnification[iAfterCameraNo];
					imgMain.origin = pointOrigin[iAfterCameraNo];
					zoomMain.ImageWindow = imgMain;
				}
				// prevCameraNo advances only for a valid camera number, after both the save and
				// the restore are done.
				prevCameraNo = iAfterCameraNo;
			}
		}
	}
}
