/*
 * A dialog for choosing a target unit: it shows one tab page with a unit combo box, an image view,
 * a zoom browser, and OK, Cancel and Help buttons. InitializeComponent builds the controls and
 * assigns them through the wrapping properties, and those setters attach the click and selection
 * handlers. When the form loads, NormalForm_Load binds the image view to the inherited unitNo,
 * fills every caption through GetText, and caps the combo box at that unit number. After that,
 * user events drive the rest: the buttons close the dialog or open help, and a tab change moves
 * the shared controls onto the selected page.
 */
using FZ_CustomControl;
using FZ_FormBase;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using ProcItemForm;
namespace MeasureImageSwitch_UI
{
	/// <summary>
	/// Only the image view and the zoom browser keep state between events. The zoom browser is
	/// always rebound to imgMain whenever the view is reset.
	/// </summary>
	[DesignerGenerated()]
	public class NormalForm : ProcItemForm.ProcItemForm
	{
		public NormalForm()
		{
			// The handler is attached before InitializeComponent runs, but Load fires only when
			// the form is first shown, so every control it touches already exists by then.
			Load += NormalForm_Load;
			InitializeComponent();
		}
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			// The designer container is released only on an explicit Dispose(true). The base class
			// handles its own cleanup in both cases.
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		private IContainer components;

		// NOTE: The following procedure is required by the Windows Form Designer
		// It can be modified using the Windows Form Designer.  
		// Do not modify it using the code editor.
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
			ComponentResourceManager resources = new ComponentResourceManager(typeof(NormalForm));
			this.tsbNormal = new TabSwitchButtons();
			this.tcNormal = new TabControl();
			this.tabMenu1 = new TabPage();
			this.grpTarget = new GroupPanel();
			this.unitcmbTarget = new UnitComboBox();
			this.imgMain = new SetupImageWindow();
			this.lblTarget = new LabelEx();
			this.btnHelp = new ImageButton();
			this.btnCancel = new ImageButton();
			this.btnOK = new ImageButton();
			this.zoomMain = new ZoomBrowser();
			this.tcNormal.SuspendLayout();
			this.tabMenu1.SuspendLayout();
			this.grpTarget.SuspendLayout();
			this.SuspendLayout();
			//
			// tsbNormal
			//
			this.tsbNormal.ButtonImageDisabled = (Image)resources.GetObject("tsbNormal.ButtonImageDisabled");
			this.tsbNormal.ButtonImageOFF = (Image)resources.GetObject("tsbNormal.ButtonImageOFF");
			this.tsbNormal.ButtonImageON = (Image)resources.GetObject("tsbNormal.ButtonImageON");
			this.tsbNormal.ButtonWidth = 120;
			this.tsbNormal.Location = new Point(0, 0);
			this.tsbNormal.Name = "tsbNormal";
			this.tsbNormal.Size = new Size(1024, 40);
			this.tsbNormal.TabControl = null;
			this.tsbNormal.TabIndex = 0;
			//
			// tcNormal
			//
			this.tcNormal.Controls.Add(this.tabMenu1);
			this.tcNormal.Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			this.tcNormal.Location = new Point(0, 16);
			this.tcNormal.Name = "tcNormal";
			this.tcNormal.SelectedIndex = 0;
			this.tcNormal.Size = new Size(1024, 728);
			this.tcNormal.TabIndex = 1;
			//
			// tabMenu1
			//
			this.tabMenu1.Controls.Add(this.grpTarget);
			this.tabMenu1.Controls.Add(this.btnHelp);
			this.tabMenu1.Controls.Add(this.btnCancel);
			this.tabMenu1.Controls.Add(this.btnOK);
			this.tabMenu1.Controls.Add(this.zoomMain);
			this.tabMenu1.Controls.Add(this.imgMain);
			this.tabMenu1.Location = new Point(4, 22);
			this.tabMenu1.Name = "tabMenu1";
			this.tabMenu1.Size = new Size(1016, 702);
			this.tabMenu1.Text = "パラメータ設定";
			//
			// grpTarget
			//
			this.grpTarget.Controls.Add(this.unitcmbTarget);
			this.grpTarget.Controls.Add(this.lblTarget);
			this.grpTarget.FrameColor = Color.RoyalBlue;
			this.grpTarget.FrameWidth = 2;
			this.grpTarget.Location = new Point(13, 15);
			this.grpTarget.Name = "grpTarget";
			this.grpTarget.Size = new Size(339, 69);
			this.grpTarget.TextIdent = "";
			this.grpTarget.TitleColor = Color.Black;
			this.grpTarget.TitleFont = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			this.grpTarget.TitleText = "再設定対象";
			this.grpTarget.TransparentBackground = false;
			//
			// unitcmbTarget
			//
			this.unitcmbTarget.DataIdent = "unitNo";
			this.unitcmbTarget.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.unitcmbTarget.FilterCategories = new int[] { 2 };
			this.unitcmbTarget.FilterCategory = 0;
			this.unitcmbTarget.FilterItemName = "";
			this.unitcmbTarget.Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			this.unitcmbTarget.ItemNo = -1;
			this.unitcmbTarget.Location = new Point(124, 28);
			this.unitcmbTarget.MaxUnitNo = 9999;
			this.unitcmbTarget.MinUnitNo = 0;
			this.unitcmbTarget.Name = "unitcmbTarget";
			this.unitcmbTarget.NothingString = "";
			this.unitcmbTarget.RefreshWindow = this.imgMain;
			this.unitcmbTarget.Size = new Size(200, 20);
			this.unitcmbTarget.StopChangeEvent = true;
			this.unitcmbTarget.SupportNothing = true;
			this.unitcmbTarget.TabIndex = 1;
			this.unitcmbTarget.Text = "UnitComboBox1";
			this.unitcmbTarget.TextIdent = "";
			this.unitcmbTarget.TransparentBackground = false;
			this.unitcmbTarget.UnitNo = -1;
			//
			// imgMain
			//
			this.imgMain.BackColor = Color.Black;
			this.imgMain.DrawColor = Color.Green;
			this.imgMain.DrawWidth = 2;
			this.imgMain.FrameColor = Color.LightBlue;
			this.imgMain.FrameVisible = false;
			this.imgMain.FrameWidth = 2U;
			this.imgMain.Image = null;
			this.imgMain.ImageGraphic = null;
			this.imgMain.Location = new Point(373, 15);
			this.imgMain.magnification = 1.0;
			this.imgMain.Name = "imgMain";
			this.imgMain.origin = new Point(0, 0);
			this.imgMain.Size = new Size(640, 480);
			this.imgMain.subNo = 0;
			this.imgMain.TabIndex = 0;
			this.imgMain.throughDisp = false;
			this.imgMain.TransparentBackground = true;
			this.imgMain.unitNo = -1;
			this.imgMain.ZoomPosX = 0;
			this.imgMain.ZoomPosY = 0;
			this.imgMain.ZoomRate = 100.0;
			//
			// lblTarget
			//
			this.lblTarget.DataIdent = "";
			this.lblTarget.DataType = default(FZ_CustomControl.DATATYPE);
			this.lblTarget.Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			this.lblTarget.Location = new Point(10, 30);
			this.lblTarget.Name = "lblTarget";
			this.lblTarget.PasswordChar = '\0';
			this.lblTarget.RefreshWindow = null;
			this.lblTarget.Size = new Size(108, 18);
			this.lblTarget.StopChangeEvent = true;
			this.lblTarget.TabIndex = 0;
			this.lblTarget.Text = "対象ユニット :";
			this.lblTarget.TextAlign = ContentAlignment.TopLeft;
			this.lblTarget.TextIdent = "";
			this.lblTarget.TransparentBackground = true;
			this.lblTarget.UnitNo = -1;
			//
			// btnHelp
			//
			this.btnHelp.BorderColor = Color.Empty;
			this.btnHelp.ButtonStyle = default(FZ_CustomControl.ButtonStyle);
			this.btnHelp.DataIdent = "";
			this.btnHelp.DataType = default(FZ_CustomControl.DATATYPE);
			this.btnHelp.DropDownMenu = null;
			this.btnHelp.Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			this.btnHelp.Icon = null;
			this.btnHelp.IconDisabled = null;
			this.btnHelp.ImageDisabled = (Image)resources.GetObject("btnHelp.ImageDisabled");
			this.btnHelp.ImageEnabledOFF = (Image)resources.GetObject("btnHelp.ImageEnabledOFF");
			this.btnHelp.ImageEnabledON = (Image)resources.GetObject("btnHelp.ImageEnabledON");
			this.btnHelp.Location = new Point(3, 659);
			this.btnHelp.Name = "btnHelp";
			this.btnHelp.RefreshWindow = null;
			this.btnHelp.Size = new Size(80, 40);
			this.btnHelp.StopChangeEvent = true;
			this.btnHelp.TabIndex = 4;
			this.btnHelp.Text = "Help";
			this.btnHelp.TextAlign = ContentAlignment.TopCenter;
			this.btnHelp.TextIdent = "";
			this.btnHelp.TransparentBackground = false;
			this.btnHelp.UnitNo = -1;
			//
			// btnCancel
			//
			this.btnCancel.BorderColor = Color.Empty;
			this.btnCancel.ButtonStyle = default(FZ_CustomControl.ButtonStyle);
			this.btnCancel.DataIdent = "";
			this.btnCancel.DataType = default(FZ_CustomControl.DATATYPE);
			this.btnCancel.DropDownMenu = null;
			this.btnCancel.Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			this.btnCancel.Icon = null;
			this.btnCancel.IconDisabled = null;
			this.btnCancel.ImageDisabled = (Image)resources.GetObject("btnCancel.ImageDisabled");
			this.btnCancel.ImageEnabledOFF = (Image)resources.GetObject("btnCancel.ImageEnabledOFF");
			this.btnCancel.ImageEnabledON = (Image)resources.GetObject("btnCancel.ImageEnabledON");
			this.btnCancel.Location = new Point(287, 659);
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.RefreshWindow = null;
			this.btnCancel.Size = new Size(80, 40);
			this.btnCancel.StopChangeEvent = true;
			this.btnCancel.TabIndex = 3;
			this.btnCancel.Text = "Cancel";
			this.btnCancel.TextAlign = ContentAlignment.TopCenter;
			this.btnCancel.TextIdent = "";
			this.btnCancel.TransparentBackground = false;
			this.btnCancel.UnitNo = -1;
			//
			// btnOK
			//
			this.btnOK.BorderColor = Color.Empty;
			this.btnOK.ButtonStyle = default(FZ_CustomControl.ButtonStyle);
			this.btnOK.DataIdent = "";
			this.btnOK.DataType = default(FZ_CustomControl.DATATYPE);
			this.btnOK.DropDownMenu = null;
			this.btnOK.Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			this.btnOK.Icon = null;
			this.btnOK.IconDisabled = null;
			this.btnOK.ImageDisabled = (Image)resources.GetObject("btnOK.ImageDisabled");
			this.btnOK.ImageEnabledOFF = (Image)resources.GetObject("btnOK.ImageEnabledOFF");
			this.btnOK.ImageEnabledON = (Image)resources.GetObject("btnOK.ImageEnabledON");
			this.btnOK.Location = new Point(201, 659);
			this.btnOK.Name = "btnOK";
			this.btnOK.RefreshWindow = null;
			this.btnOK.Size = new Size(80, 40);
			this.btnOK.StopChangeEvent = true;
			this.btnOK.TabIndex = 2;
			this.btnOK.Text = "OK";
			this.btnOK.TextAlign = ContentAlignment.TopCenter;
			this.btnOK.TextIdent = "";
			this.btnOK.TransparentBackground = false;
			this.btnOK.UnitNo = -1;
			//
			// zoomMain
			//
			this.zoomMain.BackColor = Color.FromArgb(192, 192, 192);
			this.zoomMain.DataIdent = "";
			this.zoomMain.DataType = default(FZ_CustomControl.DATATYPE);
			this.zoomMain.ImageWindow = this.imgMain;
			this.zoomMain.Location = new Point(373, 505);
			this.zoomMain.Name = "zoomMain";
			this.zoomMain.RefreshWindow = null;
			this.zoomMain.Size = new Size(290, 130);
			this.zoomMain.StopChangeEvent = true;
			this.zoomMain.TabIndex = 1;
			this.zoomMain.TextIdent = "";
			this.zoomMain.TransparentBackground = true;
			this.zoomMain.UnitNo = -1;
			//
			// NormalForm
			//
			this.AutoScaleDimensions = new SizeF(96F, 96F);
			this.AutoScaleMode = AutoScaleMode.Dpi;
			this.ClientSize = new Size(1022, 743);
			this.ControlBox = false;
			this.Controls.Add(this.tcNormal);
			this.Controls.Add(this.tsbNormal);
			this.Name = "NormalForm";
			this.tcNormal.ResumeLayout(false);
			this.tabMenu1.ResumeLayout(false);
			this.grpTarget.ResumeLayout(false);
			this.ResumeLayout(false);
		}

		internal virtual TabSwitchButtons tsbNormal { get; set; }

		/// <summary>
		/// The setter detaches the handler from the old control before it stores the new one.
		/// Reassigning the control therefore never leaves the handler on two tab controls, and
		/// never attaches it twice. Synchronized locks the form instance while the swap happens.
		/// </summary>
		internal virtual TabControl tcNormal {
			get { return _tcNormal; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value_SelectedIndexChanged = tcNormal_SelectedIndexChanged;
				if (_tcNormal != null) {
					_tcNormal.SelectedIndexChanged -= value_SelectedIndexChanged;
				}
				_tcNormal = value;
				if (_tcNormal != null) {
					_tcNormal.SelectedIndexChanged += value_SelectedIndexChanged;
				}
			}
		}
		private TabControl _tcNormal;

		internal virtual TabPage tabMenu1 { get; set; }

		internal virtual SetupImageWindow imgMain { get; set; }

		internal virtual ImageButton btnOK {
			get { return _btnOK; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value_Click = btnOK_Click;
				if (_btnOK != null) {
					_btnOK.Click -= value_Click;
				}
				_btnOK = value;
				if (_btnOK != null) {
					_btnOK.Click += value_Click;
				}
			}
		}
		private ImageButton _btnOK;

		internal virtual ZoomBrowser zoomMain { get; set; }

		internal virtual ImageButton btnCancel {
			get { return _btnCancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value_Click = btnCancel_Click;
				if (_btnCancel != null) {
					_btnCancel.Click -= value_Click;
				}
				_btnCancel = value;
				if (_btnCancel != null) {
					_btnCancel.Click += value_Click;
				}
			}
		}
		private ImageButton _btnCancel;

		internal virtual ImageButton btnHelp {
			get { return _btnHelp; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value_Click = btnHelp_Click;
				if (_btnHelp != null) {
					_btnHelp.Click -= value_Click;
				}
				_btnHelp = value;
				if (_btnHelp != null) {
					_btnHelp.Click += value_Click;
				}
			}
		}
		private ImageButton _btnHelp;

		internal virtual GroupPanel grpTarget { get; set; }

		internal virtual LabelEx lblTarget { get; set; }

		internal virtual UnitComboBox unitcmbTarget {
			get { return _unitcmbTarget; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				EventHandler value_SelectedIndexChanged = unitcmbTarget_SelectedIndexChanged;
				if (_unitcmbTarget != null) {
					_unitcmbTarget.SelectedIndexChanged -= value_SelectedIndexChanged;
				}
				_unitcmbTarget = value;
				if (_unitcmbTarget != null) {
					_unitcmbTarget.SelectedIndexChanged += value_SelectedIndexChanged;
				}
			}
		}
		private UnitComboBox _unitcmbTarget;

		private void NormalForm_Load(object sender, System.EventArgs e)
		{
			//-------------------------
			//コントロール変数　初期化
			//-------------------------
			// 編集画面初期化
			imgMain.magnification = -1;
			// unitNo comes from the base form. The designer value of -1 is replaced here so the
			// view targets this item's unit.
			imgMain.unitNo = unitNo;
			zoomMain.ImageWindow = imgMain;

			// ボタンテキストの変更
			btnOK.Text = GetText("OK");
			btnCancel.Text = GetText("Cancel");
			btnHelp.Text = GetText("Help");

			// タブ項目名
			tabMenu1.Text = GetText("PramSet");

			// パラメータグループテキストの変更
			grpTarget.TitleText = GetText("ResetTarget");

			// 設定項目テキストの変更
			unitcmbTarget.NothingString = GetText("Nothing");
			lblTarget.Text = GetText("TargetUnit");
			// This replaces the designer's limit of 9999, so the highest unit number offered is
			// this item's own unitNo.
			unitcmbTarget.MaxUnitNo = unitNo;

			// TabSwichButtonsの表示
			tsbNormal.TabControl = tcNormal;
		}

		#region "OK"ボタンのClickイベントハンドラ
		// 概要　：「OK」ボタンを押されたときの処理
		// 　   　ダイアログの戻り値に[OK]を入れてフォームを閉じる
		// 戻り値：無し
		//-----------------------------------------------------------
		private void btnOK_Click(object sender, System.EventArgs e)
		{
			// The result is set before Close so that a caller of ShowDialog reads OK.
			DialogResult = DialogResult.OK;
			this.Close();
		}
		#endregion


		#region "Cancel"ボタンのClickイベントハンドラ
		// 概要　：「Cancel」ボタンを押されたときの処理
		// 　   　ダイアログの戻り値に[Cancel]を入れてフォームを閉じる
		// 戻り値：無し
		//-----------------------------------------------------------
		private void btnCancel_Click(object sender, System.EventArgs e)
		{
			// Setting Cancel explicitly makes the result clear even if the form's default has
			// changed.
			DialogResult = DialogResult.Cancel;
			this.Close();
		}
		#endregion


		#region "Help"ボタンのClickイベントハンドラ
		//概要　：「ヘルプ」ボタンを押されたときの処理
		//戻り値：無し
		//-----------------------------------------------------------
		private void btnHelp_Click(object sender, System.EventArgs e)
		{
			// The help file name is itself looked up through GetText, like the captions.
			FZ_FormBase.FZ_FormBase.ShowHelp(GetText("HelpFile"));
		}
		#endregion


		#region "tcNormal"の状態変更イベントハンドラ
		// 概要　：「tcNormal・ビューのページ切り替え」が発生したときの処理
		// 　   　コントロール配置を、選択されたページへ移動させる
		//戻り値：無し
		//-----------------------------------------------------------
		private void tcNormal_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			int selIdx = tcNormal.SelectedIndex;
			// SelectedIndex is -1 when no page is selected, and this check prevents an
			// out-of-range TabPages lookup.
			if (selIdx >= 0)
			{
				//---------------------------------------------------------
				//コントロールのボタンや表示オブジェクトを重ねて表示させる
				//---------------------------------------------------------
				tcNormal.TabPages[selIdx].Controls.Add(btnOK);
				tcNormal.TabPages[selIdx].Controls.Add(btnCancel);
				tcNormal.TabPages[selIdx].Controls.Add(btnHelp);
				tcNormal.TabPages[selIdx].Controls.Add(imgMain);
				tcNormal.TabPages[selIdx].Controls.Add(zoomMain);
			}
		}
		#endregion


		#region "unitcmbTarget"の状態変更イベントハンドラ
		// 概要　：「unitcmbTarget・選択状態」が変更された時の処理
		//戻り値：無し
		//-----------------------------------------------------------
		private void unitcmbTarget_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			//画像ビュー表示基準位置・倍率調整
			imgMain.SetZoomFit();
			// The browser is rebound to imgMain after SetZoomFit resets the view's scale and
			// origin, just as NormalForm_Load binds it.
			zoomMain.ImageWindow = imgMain;
		}
		#endregion

	}
}
