/*
 * Builds the settings dialog for the unit figure extraction step. It holds one tab with a unit
 * combo box and a figure number field, bound to unit data through DataIdent "unitNo" and
 * "figureNo", beside a 640×480 image window and a zoom browser. The constructor hooks Load before
 * calling InitializeComponent, so the Load handler runs only after every control exists. Load
 * fills in localized text through GetText and points the image window at the form's unitNo. OK and
 * Cancel set DialogResult and close; switching tabs moves the shared buttons and image windows
 * onto the page now shown.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;

using ProcItemForm;
using FZ_FormBase;
using FZ_CustomControl;

namespace GetUnitFigure_UI
{
	// "ユニット図形の抽出"用 汎用UIクラス
	[DesignerGenerated()]
	public class NormalForm : ProcItemForm.ProcItemForm
	{
		
		//Form は Dispose をオーバーライドしてコンポーネント一覧を消去します。
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			// The disposing flag is false on the finalizer path, where managed components must not
			// be touched. The components container stays null unless the designer created
			// non-visual components.
			if (disposing && components != null) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		
		//Windows フォーム デザイナで必要です。
		private System.ComponentModel.IContainer components;
		
		//メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
		//Windows フォーム デザイナを使用して変更できます。  
		//コード エディタは使用しないでください。
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(NormalForm));
			this.tsbNormal = new FZ_CustomControl.TabSwitchButtons();
			this.tcNormal = new System.Windows.Forms.TabControl();
			this.tabMenu1 = new System.Windows.Forms.TabPage();
			this.zoomMain = new FZ_CustomControl.ZoomBrowser();
			this.imgMain = new FZ_CustomControl.SetupImageWindow();
			this.grpDataSetting = new FZ_CustomControl.GroupPanel();
			this.cmbUnitNo = new FZ_CustomControl.UnitComboBox();
			this.valFigureNo = new FZ_CustomControl.ValueSetControl();
			this.lblFigureNo = new FZ_CustomControl.LabelEx();
			this.lblUnitNo = new FZ_CustomControl.LabelEx();
			this.btnHelp = new FZ_CustomControl.ImageButton();
			this.btnCancel = new FZ_CustomControl.ImageButton();
			this.btnOK = new FZ_CustomControl.ImageButton();
			this.tcNormal.SuspendLayout();
			this.tabMenu1.SuspendLayout();
			this.grpDataSetting.SuspendLayout();
			this.SuspendLayout();
			//
			//tsbNormal
			//
			this.tsbNormal.ButtonImageDisabled = (System.Drawing.Image)(resources.GetObject("tsbNormal.ButtonImageDisabled"));
			this.tsbNormal.ButtonImageOFF = (System.Drawing.Image)(resources.GetObject("tsbNormal.ButtonImageOFF"));
			this.tsbNormal.ButtonImageON = (System.Drawing.Image)(resources.GetObject("tsbNormal.ButtonImageON"));
			this.tsbNormal.ButtonWidth = 120;
			this.tsbNormal.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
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
			this.tabMenu1.Controls.Add(this.grpDataSetting);
			this.tabMenu1.Controls.Add(this.btnHelp);
			this.tabMenu1.Controls.Add(this.btnCancel);
			this.tabMenu1.Controls.Add(this.btnOK);
			this.tabMenu1.Location = new System.Drawing.Point(4, 22);
			this.tabMenu1.Name = "tabMenu1";
			this.tabMenu1.Size = new System.Drawing.Size(1016, 702);
			this.tabMenu1.Text = "パラメータ設定";
			//
			//zoomMain
			//
			this.zoomMain.BackColor = System.Drawing.Color.FromArgb(192, 192, 192);
			this.zoomMain.DataIdent = "";
			this.zoomMain.DataType = FZ_CustomControl.DATATYPE.None;
			this.zoomMain.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.zoomMain.ImageWindow = this.imgMain;
			this.zoomMain.Location = new System.Drawing.Point(373, 505);
			this.zoomMain.Name = "zoomMain";
			this.zoomMain.RefreshWindow = null;
			this.zoomMain.Size = new System.Drawing.Size(290, 130);
			this.zoomMain.StopChangeEvent = true;
			this.zoomMain.TabIndex = 8;
			this.zoomMain.TextIdent = "";
			this.zoomMain.TransparentBackground = true;
			this.zoomMain.UnitNo = -1;
			//
			//imgMain
			//
			this.imgMain.BackColor = System.Drawing.Color.Black;
			this.imgMain.DrawColor = System.Drawing.Color.Green;
			this.imgMain.DrawWidth = 2;
			this.imgMain.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.imgMain.FrameColor = System.Drawing.Color.LightBlue;
			this.imgMain.FrameVisible = false;
			this.imgMain.FrameWidth = ((uint)2);
			this.imgMain.Image = null;
			this.imgMain.ImageGraphic = null;
			this.imgMain.Location = new System.Drawing.Point(373, 15);
			this.imgMain.magnification = 1;
			this.imgMain.Name = "imgMain";
			this.imgMain.origin = new System.Drawing.Point(0, 0);
			this.imgMain.Size = new System.Drawing.Size(640, 480);
			this.imgMain.subNo = 0;
			this.imgMain.TabIndex = 7;
			this.imgMain.throughDisp = false;
			this.imgMain.TransparentBackground = true;
			this.imgMain.unitNo = -1;
			this.imgMain.ZoomPosX = 0;
			this.imgMain.ZoomPosY = 0;
			this.imgMain.ZoomRate = 100;
			//
			//grpDataSetting
			//
			this.grpDataSetting.Controls.Add(this.cmbUnitNo);
			this.grpDataSetting.Controls.Add(this.valFigureNo);
			this.grpDataSetting.Controls.Add(this.lblFigureNo);
			this.grpDataSetting.Controls.Add(this.lblUnitNo);
			this.grpDataSetting.FrameColor = System.Drawing.Color.RoyalBlue;
			this.grpDataSetting.FrameWidth = 2;
			this.grpDataSetting.Location = new System.Drawing.Point(13, 15);
			this.grpDataSetting.Name = "grpDataSetting";
			this.grpDataSetting.Size = new System.Drawing.Size(342, 130);
			this.grpDataSetting.TextIdent = "Setting";
			this.grpDataSetting.TitleColor = System.Drawing.Color.Black;
			this.grpDataSetting.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.grpDataSetting.TitleText = "データ設定";
			this.grpDataSetting.TransparentBackground = false;
			//
			//cmbUnitNo
			//
			this.cmbUnitNo.DataIdent = "unitNo";
			this.cmbUnitNo.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.cmbUnitNo.FilterCategories = null;
			this.cmbUnitNo.FilterCategory = 0;
			this.cmbUnitNo.FilterItemName = "";
			this.cmbUnitNo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.cmbUnitNo.ItemNo = -1;
			this.cmbUnitNo.Location = new System.Drawing.Point(134, 36);
			this.cmbUnitNo.MaxUnitNo = 0;
			this.cmbUnitNo.MinUnitNo = 0;
			this.cmbUnitNo.Name = "cmbUnitNo";
			this.cmbUnitNo.NothingString = "-";
			this.cmbUnitNo.RefreshWindow = this.imgMain;
			this.cmbUnitNo.Size = new System.Drawing.Size(195, 20);
			this.cmbUnitNo.StopChangeEvent = true;
			this.cmbUnitNo.SupportNothing = false;
			this.cmbUnitNo.TabIndex = 3;
			this.cmbUnitNo.Text = "UnitComboBox1";
			this.cmbUnitNo.TextIdent = "";
			this.cmbUnitNo.TransparentBackground = false;
			this.cmbUnitNo.UnitNo = -1;
			//
			//valFigureNo
			//
			this.valFigureNo.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal;
			this.valFigureNo.DataIdent = "figureNo";
			this.valFigureNo.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.valFigureNo.DecimalDigits = 0;
			this.valFigureNo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.valFigureNo.Interval = 100;
			this.valFigureNo.Location = new System.Drawing.Point(203, 80);
			this.valFigureNo.MaxValue = 999;
			this.valFigureNo.MinValue = 0;
			this.valFigureNo.Name = "valFigureNo";
			this.valFigureNo.PushChange = ((float)1);
			this.valFigureNo.PushMargin = 500;
			this.valFigureNo.RefreshWindow = this.imgMain;
			this.valFigureNo.Size = new System.Drawing.Size(126, 25);
			this.valFigureNo.StopChangeEvent = true;
			this.valFigureNo.TabIndex = 2;
			this.valFigureNo.Text = "ValueSetControl1";
			this.valFigureNo.TextIdent = "";
			this.valFigureNo.TransparentBackground = true;
			this.valFigureNo.UnitNo = -1;
			this.valFigureNo.Value = 0;
			//
			//lblFigureNo
			//
			this.lblFigureNo.DataIdent = "";
			this.lblFigureNo.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblFigureNo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.lblFigureNo.Location = new System.Drawing.Point(9, 85);
			this.lblFigureNo.Name = "lblFigureNo";
			this.lblFigureNo.PasswordChar = '\0';
			this.lblFigureNo.RefreshWindow = null;
			this.lblFigureNo.Size = new System.Drawing.Size(188, 20);
			this.lblFigureNo.StopChangeEvent = true;
			this.lblFigureNo.TabIndex = 1;
			this.lblFigureNo.Text = "対象図形No. :";
			this.lblFigureNo.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this.lblFigureNo.TextIdent = "TargetNo";
			this.lblFigureNo.TransparentBackground = true;
			this.lblFigureNo.UnitNo = -1;
			//
			//lblUnitNo
			//
			this.lblUnitNo.DataIdent = "";
			this.lblUnitNo.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblUnitNo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.lblUnitNo.Location = new System.Drawing.Point(9, 36);
			this.lblUnitNo.Name = "lblUnitNo";
			this.lblUnitNo.PasswordChar = '\0';
			this.lblUnitNo.RefreshWindow = null;
			this.lblUnitNo.Size = new System.Drawing.Size(122, 20);
			this.lblUnitNo.StopChangeEvent = true;
			this.lblUnitNo.TabIndex = 0;
			this.lblUnitNo.Text = "対象ユニット :";
			this.lblUnitNo.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this.lblUnitNo.TextIdent = "TargetUnit";
			this.lblUnitNo.TransparentBackground = true;
			this.lblUnitNo.UnitNo = -1;
			//
			//btnHelp
			//
			this.btnHelp.BorderColor = System.Drawing.Color.Empty;
			this.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnHelp.DataIdent = "";
			this.btnHelp.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnHelp.DropDownMenu = null;
			this.btnHelp.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.btnHelp.Icon = null;
			this.btnHelp.IconDisabled = null;
			this.btnHelp.ImageDisabled = (System.Drawing.Image)(resources.GetObject("btnHelp.ImageDisabled"));
			this.btnHelp.ImageEnabledOFF = (System.Drawing.Image)(resources.GetObject("btnHelp.ImageEnabledOFF"));
			this.btnHelp.ImageEnabledON = (System.Drawing.Image)(resources.GetObject("btnHelp.ImageEnabledON"));
			this.btnHelp.Location = new System.Drawing.Point(3, 659);
			this.btnHelp.Name = "btnHelp";
			this.btnHelp.RefreshWindow = null;
			this.btnHelp.Size = new System.Drawing.Size(80, 40);
			this.btnHelp.StopChangeEvent = true;
			this.btnHelp.TabIndex = 4;
			this.btnHelp.Text = "Help";
			this.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnHelp.TextIdent = "Help";
			this.btnHelp.TransparentBackground = false;
			this.btnHelp.UnitNo = -1;
			//
			//btnCancel
			//
			this.btnCancel.BorderColor = System.Drawing.Color.Empty;
			this.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnCancel.DataIdent = "";
			this.btnCancel.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnCancel.DropDownMenu = null;
			this.btnCancel.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.btnCancel.Icon = null;
			this.btnCancel.IconDisabled = null;
			this.btnCancel.ImageDisabled = (System.Drawing.Image)(resources.GetObject("btnCancel.ImageDisabled"));
			this.btnCancel.ImageEnabledOFF = (System.Drawing.Image)(resources.GetObject("btnCancel.ImageEnabledOFF"));
			this.btnCancel.ImageEnabledON = (System.Drawing.Image)(resources.GetObject("btnCancel.ImageEnabledON"));
			this.btnCancel.Location = new System.Drawing.Point(287, 659);
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.RefreshWindow = null;
			this.btnCancel.Size = new System.Drawing.Size(80, 40);
			this.btnCancel.StopChangeEvent = true;
			this.btnCancel.TabIndex = 3;
			this.btnCancel.Text = "Cancel";
			this.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnCancel.TextIdent = "Cancel";
			this.btnCancel.TransparentBackground = false;
			this.btnCancel.UnitNo = -1;
			//
			//btnOK
			//
			this.btnOK.BorderColor = System.Drawing.Color.Empty;
			this.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnOK.DataIdent = "";
			this.btnOK.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnOK.DropDownMenu = null;
			this.btnOK.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
			this.btnOK.Icon = null;
			this.btnOK.IconDisabled = null;
			this.btnOK.ImageDisabled = (System.Drawing.Image)(resources.GetObject("btnOK.ImageDisabled"));
			this.btnOK.ImageEnabledOFF = (System.Drawing.Image)(resources.GetObject("btnOK.ImageEnabledOFF"));
			this.btnOK.ImageEnabledON = (System.Drawing.Image)(resources.GetObject("btnOK.ImageEnabledON"));
			this.btnOK.Location = new System.Drawing.Point(201, 659);
			this.btnOK.Name = "btnOK";
			this.btnOK.RefreshWindow = null;
			this.btnOK.Size = new System.Drawing.Size(80, 40);
			this.btnOK.StopChangeEvent = true;
			this.btnOK.TabIndex = 2;
			this.btnOK.Text = "OK";
			this.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnOK.TextIdent = "OK";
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
			this.grpDataSetting.ResumeLayout(false);
			this.ResumeLayout(false);
		}
		internal FZ_CustomControl.TabSwitchButtons tsbNormal;
		
		private System.Windows.Forms.TabControl _tcNormal;
		
		internal System.Windows.Forms.TabControl tcNormal {
			[MethodImpl(MethodImplOptions.Synchronized)]
			get { return _tcNormal; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// The setter detaches the handler from the old control before attaching it to the
				// new one. Assigning the same instance again therefore still leaves exactly one
				// subscription. The assignment in InitializeComponent is what wires
				// SelectedIndexChanged.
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
		
		internal System.Windows.Forms.TabPage tabMenu1;
		
		private FZ_CustomControl.ImageButton _btnOK;
		
		internal FZ_CustomControl.ImageButton btnOK {
			[MethodImpl(MethodImplOptions.Synchronized)]
			get { return _btnOK; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// Same swap pattern as tcNormal: whichever ImageButton is assigned here gets
				// btnOK_Click on its Click event.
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
		
		private FZ_CustomControl.ImageButton _btnCancel;
		
		internal FZ_CustomControl.ImageButton btnCancel {
			[MethodImpl(MethodImplOptions.Synchronized)]
			get { return _btnCancel; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// Same swap pattern; the assigned button's Click runs btnCancel_Click.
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
		
		private FZ_CustomControl.ImageButton _btnHelp;
		
		internal FZ_CustomControl.ImageButton btnHelp {
			[MethodImpl(MethodImplOptions.Synchronized)]
			get { return _btnHelp; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				// Same swap pattern; the assigned button's Click runs btnHelp_Click.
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
		
		internal FZ_CustomControl.GroupPanel grpDataSetting;
		internal FZ_CustomControl.ValueSetControl valFigureNo;
		internal FZ_CustomControl.LabelEx lblFigureNo;
		internal FZ_CustomControl.LabelEx lblUnitNo;
		internal FZ_CustomControl.UnitComboBox cmbUnitNo;
		internal FZ_CustomControl.ZoomBrowser zoomMain;
		internal FZ_CustomControl.SetupImageWindow imgMain;
		public NormalForm()
		{
			// Only the subscription happens here; the handler runs once the form is shown, so the
			// controls created by InitializeComponent are already in place.
			this.Load += NormalForm_Load;
			InitializeComponent();
		}
		
		
		#region パラメータ設定
		
		//==========================================================================================
		/// <summary>
		/// Form.Load イベントハンドラ
		/// </summary>
		/// <param name="sender">TArgument sender: イベント発生オブジェクト</param>
		/// <param name="e">TArgument e: イベント引数</param>
		/// <remarks></remarks>
		//==========================================================================================
		private void NormalForm_Load(System.Object sender, System.EventArgs e)
		{
			// Designer texts are placeholders; at load time the tab caption and the combo box
			// "nothing" string are replaced by GetText lookups.
			tabMenu1.Text = GetText("PramSet");
			// ページ切り替えボタンにTabControlのプロパティを設定
			tsbNormal.TabControl = tcNormal;

			// ユニットコンボボックスの「なし」表示文字列
			cmbUnitNo.NothingString = GetText("Nothing");

			// ウインドウの倍率、ズーム倍率の設定
			imgMain.magnification = -1d;
			// This replaces the -1 set in InitializeComponent with the form's own unitNo, so the
			// image window displays the unit being edited, sub number 0.
			imgMain.unitNo = unitNo;
			imgMain.subNo = 0;
			// 拡大ウインドウに編集ウインドウのプロパティを設定
			zoomMain.ImageWindow = imgMain;
		}
		#endregion
		
		#region パラメータ設定
		
		//==========================================================================================
		/// <summary>
		/// [OK]ボタンクリック時の処理
		/// </summary>
		/// <param name="sender">TArgument sender: イベント発生オブジェクト</param>
		/// <param name="e">TArgument e: イベント引数</param>
		/// <remarks>「パラメータ設定」タブ内の[OK]ボタン</remarks>
		//==========================================================================================
		private void btnOK_Click(System.Object sender, System.EventArgs e)
		{
            // Setting DialogResult on a modal form already ends it; Close also ends a modeless
            // one, and callers read OK to accept the settings.
            DialogResult = System.Windows.Forms.DialogResult.OK;
            this.Close();
		}


		//==========================================================================================
		/// <summary>
		/// [キャンセル]ボタンクリック時の処理
		/// </summary>
		/// <param name="sender">TArgument sender: イベント発生オブジェクト</param>
		/// <param name="e">TArgument e: イベント引数</param>
		/// <remarks>「パラメータ設定」タブ内の[キャンセル]ボタン</remarks>
		//==========================================================================================
		private void btnCancel_Click(System.Object sender, System.EventArgs e)
		{
            // Cancel is returned the same way, so a caller can tell the two exits apart.
            DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.Close();
		}


		//==========================================================================================
		/// <summary>
		/// ヘルプボタンクリック時の処理
		/// </summary>
		/// <param name="sender">TArgument sender: イベント発生オブジェクト</param>
		/// <param name="e">TArgument e: イベント引数</param>
		/// <remarks>「パラメータ設定」タブ内の[Help]ボタン</remarks>
		//==========================================================================================
		private void btnHelp_Click(System.Object sender, System.EventArgs e)
		{
			// ヘルプを表示する
			FZ_FormBase.FZ_FormBase.ShowHelp(GetText("HelpFile"));
		}
		#endregion
		
		
		private void tcNormal_SelectedIndexChanged(System.Object sender, System.EventArgs e)
		{
			// SelectedIndex is -1 when no page is selected, so the guard skips that case.
			// Otherwise each Add moves a control from its current parent onto the selected page.
			// With only tabMenu1 added in InitializeComponent, index 0 simply re-adds them to that
			// page.
			int nowPage = tcNormal.SelectedIndex;
			if (nowPage >= 0) {
				tcNormal.TabPages[nowPage].Controls.Add(btnOK);
				tcNormal.TabPages[nowPage].Controls.Add(btnCancel);
				tcNormal.TabPages[nowPage].Controls.Add(btnHelp);
				tcNormal.TabPages[nowPage].Controls.Add(imgMain);
				tcNormal.TabPages[nowPage].Controls.Add(zoomMain);
			}
		}
	}
}
