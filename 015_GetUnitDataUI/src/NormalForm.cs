/*
 * Defines a dialog that edits two unit-data values, a target unit number and a target data number,
 * each linked to its data by the DataIdent on its control. InitializeComponent builds the
 * controls. Because it assigns them through the event-wiring properties, that assignment also
 * subscribes the OK, Cancel, Help and tab-change handlers. On Load, the captions are replaced with
 * texts from GetText and the tab switch buttons are linked to the tab control. The OK or Cancel
 * handler sets DialogResult and closes the form, and the three buttons are moved onto whichever
 * tab page is selected.
 */
using System;
using Microsoft.VisualBasic;
using System.Windows.Forms;

namespace GetUnitData_UI
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public class NormalForm : ProcItemForm.ProcItemForm
	{
		
		//Form はコンポーネントの配下リストに後処理を行うために dispose をオーバーライドします。
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			// The designer container is disposed only on an explicit Dispose call; when disposing
			// is false, only the base class cleanup runs.
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		
		//Windows フォーム デザイナで必要です。
		private System.ComponentModel.IContainer components;
		
		//メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
		//Windows フォーム デザイナを使用して変更できます。  
		//コード エディタを使って変更しないでください。
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(NormalForm));
			this.tsbNormal = new FZ_CustomControl.TabSwitchButtons();
			this.tcNormal = new System.Windows.Forms.TabControl();
			this.tabMenu1 = new System.Windows.Forms.TabPage();
			this.grpDataSet = new FZ_CustomControl.GroupPanel();
			this.UnitcmbUnit = new FZ_CustomControl.UnitComboBox();
			this.lblDataNo = new FZ_CustomControl.LabelEx();
			this.numDataNo = new FZ_CustomControl.NumericBox();
			this.lblUnit = new FZ_CustomControl.LabelEx();
			this.btnHelp = new FZ_CustomControl.ImageButton();
			this.btnCancel = new FZ_CustomControl.ImageButton();
			this.btnOK = new FZ_CustomControl.ImageButton();
			this.tcNormal.SuspendLayout();
			this.tabMenu1.SuspendLayout();
			this.grpDataSet.SuspendLayout();
			this.SuspendLayout();
			//
			//tsbNormal
			//
			this.tsbNormal.ButtonImageDisabled = null;
			this.tsbNormal.ButtonImageOFF = null;
			this.tsbNormal.ButtonImageON = null;
			this.tsbNormal.ButtonWidth = 120;
			this.tsbNormal.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
			this.tsbNormal.Location = new System.Drawing.Point(0, 0);
			this.tsbNormal.Name = "tsbNormal";
			this.tsbNormal.Size = new System.Drawing.Size(1024, 40);
			this.tsbNormal.TabControl = null;
			this.tsbNormal.TabIndex = 0;
			//
			//tcNormal
			//
			this.tcNormal.Controls.Add(this.tabMenu1);

			this.tcNormal.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
			this.tcNormal.Location = new System.Drawing.Point(0, 16);
			this.tcNormal.Name = "tcNormal";
			this.tcNormal.SelectedIndex = 0;
			this.tcNormal.Size = new System.Drawing.Size(1024, 728);
			this.tcNormal.TabIndex = 1;
			//
			//tabMenu1
			//
			this.tabMenu1.Controls.Add(this.grpDataSet);
			this.tabMenu1.Controls.Add(this.btnHelp);
			this.tabMenu1.Controls.Add(this.btnCancel);
			this.tabMenu1.Controls.Add(this.btnOK);
			this.tabMenu1.Location = new System.Drawing.Point(4, 22);
			this.tabMenu1.Name = "tabMenu1";
			this.tabMenu1.Size = new System.Drawing.Size(1016, 702);
			this.tabMenu1.Text = "パラメータ設定";
			//
			//grpDataSet
			//
			this.grpDataSet.Controls.Add(this.UnitcmbUnit);
			this.grpDataSet.Controls.Add(this.lblDataNo);
			this.grpDataSet.Controls.Add(this.numDataNo);
			this.grpDataSet.Controls.Add(this.lblUnit);
			this.grpDataSet.FrameColor = System.Drawing.Color.RoyalBlue;
			this.grpDataSet.FrameWidth = 2;
			this.grpDataSet.Location = new System.Drawing.Point(13, 15);
			this.grpDataSet.Name = "grpDataSet";
			this.grpDataSet.Size = new System.Drawing.Size(341, 97);
			this.grpDataSet.TextIdent = "";
			this.grpDataSet.TitleColor = System.Drawing.SystemColors.WindowText;
			this.grpDataSet.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
			this.grpDataSet.TitleText = "データ設定";
			this.grpDataSet.TransparentBackground = false;
			//
			//UnitcmbUnit
			//
			this.UnitcmbUnit.DataIdent = "targetUnitNo";
			this.UnitcmbUnit.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.UnitcmbUnit.FilterCategory = 0;
			this.UnitcmbUnit.FilterItemName = "";
			this.UnitcmbUnit.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
			this.UnitcmbUnit.ItemNo = -1;
			this.UnitcmbUnit.Location = new System.Drawing.Point(116, 22);
			this.UnitcmbUnit.MaxUnitNo = 9999;
			this.UnitcmbUnit.MinUnitNo = 0;
			this.UnitcmbUnit.Name = "UnitcmbUnit";
			this.UnitcmbUnit.NothingString = "<なし>";
			this.UnitcmbUnit.RefreshWindow = null;
			this.UnitcmbUnit.Size = new System.Drawing.Size(211, 20);
			this.UnitcmbUnit.StopChangeEvent = true;
			this.UnitcmbUnit.SupportNothing = false;
			this.UnitcmbUnit.TabIndex = 5;
			this.UnitcmbUnit.TextIdent = "";
			this.UnitcmbUnit.TransparentBackground = true;
			this.UnitcmbUnit.UnitNo = -1;
			//
			//lblDataNo
			//
			this.lblDataNo.DataIdent = "";
			this.lblDataNo.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblDataNo.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
			this.lblDataNo.Location = new System.Drawing.Point(9, 57);
			this.lblDataNo.Name = "lblDataNo";
			this.lblDataNo.RefreshWindow = null;
			this.lblDataNo.Size = new System.Drawing.Size(122, 21);
			this.lblDataNo.StopChangeEvent = true;
			this.lblDataNo.TabIndex = 4;
			this.lblDataNo.Text = "対象データNo :";
			this.lblDataNo.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this.lblDataNo.TextIdent = "";
			this.lblDataNo.TransparentBackground = true;
			this.lblDataNo.UnitNo = -1;
			//
			//numDataNo
			//
			this.numDataNo.BackColor = System.Drawing.SystemColors.Window;
			this.numDataNo.DataIdent = "targetDataNo";
			this.numDataNo.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.numDataNo.DecimalDigits = 0;
			this.numDataNo.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
			this.numDataNo.Location = new System.Drawing.Point(137, 58);
			this.numDataNo.MaxValue = 99999;
			this.numDataNo.Measurement = 0;
			this.numDataNo.MinValue = 0;
			this.numDataNo.Name = "numDataNo";
			this.numDataNo.RefreshWindow = null;
			this.numDataNo.Size = new System.Drawing.Size(190, 20);
			this.numDataNo.StopChangeEvent = true;
			this.numDataNo.TabIndex = 2;
			this.numDataNo.TextIdent = "";
			this.numDataNo.TransparentBackground = false;
			this.numDataNo.UnitNo = -1;
			this.numDataNo.Value = 0;
			//
			//lblUnit
			//
			this.lblUnit.DataIdent = "";
			this.lblUnit.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblUnit.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
			this.lblUnit.Location = new System.Drawing.Point(9, 26);
			this.lblUnit.Name = "lblUnit";
			this.lblUnit.RefreshWindow = null;
			this.lblUnit.Size = new System.Drawing.Size(122, 16);
			this.lblUnit.StopChangeEvent = true;
			this.lblUnit.TabIndex = 1;
			this.lblUnit.Text = "対象ユニット :";
			this.lblUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this.lblUnit.TextIdent = "";
			this.lblUnit.TransparentBackground = true;
			this.lblUnit.UnitNo = -1;
			//
			//btnHelp
			//
			this.btnHelp.BorderColor = System.Drawing.Color.Empty;
			this.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnHelp.DataIdent = "";
			this.btnHelp.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnHelp.DropDownMenu = null;
			this.btnHelp.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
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
			this.btnCancel.BorderColor = System.Drawing.Color.Empty;
			this.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnCancel.DataIdent = "";
			this.btnCancel.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnCancel.DropDownMenu = null;
			this.btnCancel.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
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
			this.btnOK.BorderColor = System.Drawing.Color.Empty;
			this.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnOK.DataIdent = "";
			this.btnOK.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnOK.DropDownMenu = null;
			this.btnOK.Font = new System.Drawing.Font("ＭＳ ゴシック", (float) 10, System.Drawing.FontStyle.Regular);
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
			this.grpDataSet.ResumeLayout(false);
			this.ResumeLayout(false);
		}
		private FZ_CustomControl.TabSwitchButtons _tsbNormal;
		
		internal virtual FZ_CustomControl.TabSwitchButtons tsbNormal
		{
			get
			{
				return this._tsbNormal;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._tsbNormal = value;
			}
		}
		private System.Windows.Forms.TabControl _tcNormal;
		
		internal virtual System.Windows.Forms.TabControl tcNormal
		{
			get
			{
				return this._tcNormal;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Unhooks the handler from the old tab control before replacing it, so a replaced
				// control stops calling tcNormal_SelectedIndexChanged. Re-assigning the same
				// instance still leaves exactly one subscription.
				if (this._tcNormal != null)
				{
					this._tcNormal.SelectedIndexChanged -= this.tcNormal_SelectedIndexChanged;
				}
				
				this._tcNormal = value;
				// A null value leaves no handler attached.
				if (this._tcNormal != null)
				{
					this._tcNormal.SelectedIndexChanged += this.tcNormal_SelectedIndexChanged;
				}
			}
		}
		private System.Windows.Forms.TabPage _tabMenu1;
		
		internal virtual System.Windows.Forms.TabPage tabMenu1
		{
			get
			{
				return this._tabMenu1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._tabMenu1 = value;
			}
		}
		private FZ_CustomControl.ImageButton _btnOK;
		
		internal virtual FZ_CustomControl.ImageButton btnOK
		{
			get
			{
				return this._btnOK;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Same unhook-then-hook pattern as tcNormal. The assignment in InitializeComponent
				// is what connects btnOK_Click.
				if (this._btnOK != null)
				{
					this._btnOK.Click -= this.btnOK_Click;
				}
				
				this._btnOK = value;
				if (this._btnOK != null)
				{
					this._btnOK.Click += this.btnOK_Click;
				}
			}
		}
		private FZ_CustomControl.ImageButton _btnCancel;
		
		internal virtual FZ_CustomControl.ImageButton btnCancel
		{
			get
			{
				return this._btnCancel;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Same pattern: assigning btnCancel is what connects btnCancel_Click, and
				// assigning null disconnects it.
				if (this._btnCancel != null)
				{
					this._btnCancel.Click -= this.btnCancel_Click;
				}
				
				this._btnCancel = value;
				if (this._btnCancel != null)
				{
					this._btnCancel.Click += this.btnCancel_Click;
				}
			}
		}
		private FZ_CustomControl.ImageButton _btnHelp;
		
		internal virtual FZ_CustomControl.ImageButton btnHelp
		{
			get
			{
				return this._btnHelp;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Same pattern: assigning btnHelp is what connects btnHelp_Click.
				if (this._btnHelp != null)
				{
					this._btnHelp.Click -= this.btnHelp_Click;
				}
				
				this._btnHelp = value;
				if (this._btnHelp != null)
				{
					this._btnHelp.Click += this.btnHelp_Click;
				}
			}
		}
		private FZ_CustomControl.GroupPanel _grpDataSet;
		
		internal virtual FZ_CustomControl.GroupPanel grpDataSet
		{
			get
			{
				return this._grpDataSet;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._grpDataSet = value;
			}
		}
		private FZ_CustomControl.LabelEx _lblDataNo;
		
		internal virtual FZ_CustomControl.LabelEx lblDataNo
		{
			get
			{
				return this._lblDataNo;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._lblDataNo = value;
			}
		}
		private FZ_CustomControl.NumericBox _numDataNo;
		
		internal virtual FZ_CustomControl.NumericBox numDataNo
		{
			get
			{
				return this._numDataNo;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._numDataNo = value;
			}
		}
		private FZ_CustomControl.LabelEx _lblUnit;
		
		internal virtual FZ_CustomControl.LabelEx lblUnit
		{
			get
			{
				return this._lblUnit;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._lblUnit = value;
			}
		}
		private FZ_CustomControl.UnitComboBox _UnitcmbUnit;
		
		internal virtual FZ_CustomControl.UnitComboBox UnitcmbUnit
		{
			get
			{
				return this._UnitcmbUnit;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._UnitcmbUnit = value;
			}
		}

		/// <summary>
		/// Help page name passed to ShowHelp when the Help button is clicked.
		/// </summary>
		private const string HELPFILE = "msp_get.html";
		// **********************************************************************
		// * [機能]    コンストラクタ
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************		
		public NormalForm()
		{
			// Load is hooked before InitializeComponent, but NormalForm_Load only runs when the
			// form is first loaded, by which time every control exists.
			this.Load += NormalForm_Load;
			
			// この呼び出しは、Windows フォーム デザイナで必要です。
			InitializeComponent();
			
		}
		
		// **********************************************************************
		// * [機能]    フォームロード時処理
		// *
		// * [引数]    Object    sender  [IN]
		// * [引数]    EventArgs e       [IN]
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************	
		private void NormalForm_Load(System.Object sender, System.EventArgs e)
		{
			// Captions are set first. DataLoad is empty; the bound controls read their own unit data.
			InitControl();
			DataLoad();
			// Linked here, not in InitializeComponent (which sets TabControl to null), so the link
			// is made only after InitControl has set the captions.
			tsbNormal.TabControl = tcNormal;
		}
		
		// **********************************************************************
		// * [機能]    OKボタンクリック時処理
		// *
		// * [引数]    Object    sender  [IN]
		// * [引数]    EventArgs e       [IN]
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************	
		private void btnOK_Click(System.Object sender, System.EventArgs e)
		{
			// UnitcmbUnit and numDataNo are bound and write each edit themselves (DataSave is
			// empty); OK gives exit mode 1, which keeps them.
			DataSave();
			// Setting DialogResult before Close lets a caller that shows the form as a dialog read
			// OK afterwards.
			DialogResult = System.Windows.Forms.DialogResult.OK;
			this.Close();
		}
		
		// **********************************************************************
		// * [機能]    キャンセルボタンクリック時処理
		// *
		// * [引数]    Object    sender  [IN]
		// * [引数]    EventArgs e       [IN]
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************	
		private void btnCancel_Click(System.Object sender, System.EventArgs e)
		{
			// Cancel gives exit mode 0, so EndSetupUnit restores the unit's earlier values.
			DialogResult = System.Windows.Forms.DialogResult.Cancel;
			// Cancel calls no DataSave, but since DataSave is empty, OK and Cancel differ here
			// only in the DialogResult they leave.
			this.Close();
		}
		
		// **********************************************************************
		// * [機能]    ヘルプボタンクリック時処理
		// *
		// * [引数]    Object    sender  [IN]
		// * [引数]    EventArgs e       [IN]
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************	
		private void btnHelp_Click(System.Object sender, System.EventArgs e)
		{
			// The form itself does nothing else on Help; the button stays enabled and the dialog
			// stays open.
			FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE);
		}
		
		// **********************************************************************
		// * [機能]    タブ変更後処理
		// *
		// * [引数]    Object    sender  [IN]
		// * [引数]    EventArgs e       [IN]
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************		
		private void tcNormal_SelectedIndexChanged(System.Object sender, System.EventArgs e)
		{
			// SelectedIndex is -1 when no page is selected, for example when the control has no
			// pages, so the guard avoids indexing TabPages with -1.
			int nTabNo = tcNormal.SelectedIndex;
			
			if (nTabNo >= 0)
			{
				// Adding a control that already has a parent moves it, so the three buttons leave
				// the previous page and appear on the selected one. With only tabMenu1 present,
				// index 0 re-adds them to the page they already sit on.
				tcNormal.TabPages[nTabNo].Controls.Add(btnOK);
				tcNormal.TabPages[nTabNo].Controls.Add(btnCancel);
				tcNormal.TabPages[nTabNo].Controls.Add(btnHelp);
			}
		}
		
		// **********************************************************************
		// * [機能]    画面の初期化処理
		// *
		// * [引数]    なし
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************		
		private void InitControl()
		{
			// Each caption is looked up by a fixed key; the Japanese texts set in
			// InitializeComponent are overwritten here on every load.
			btnOK.Text = GetText("OK");
			btnCancel.Text = GetText("Cancel");
			btnHelp.Text = GetText("Help");
			tabMenu1.Text = GetText("ParamSet");
			// NothingString is replaced even though SupportNothing is false, so the text is only
			// used if that setting is turned on elsewhere.
			UnitcmbUnit.NothingString = GetText("Nothing");
			grpDataSet.TitleText = GetText("Setting");
			lblDataNo.Text = GetText("TargetNo");
			lblUnit.Text = GetText("TargetUnit");
		}
		
		// **********************************************************************
		// * [機能]    プロセスアイテムからデータを取得します。
		// *
		// * [引数]    なし
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************
		private void DataLoad()
		{
		}
		
		// **********************************************************************
		// * [機能]    プロセスアイテムへデータを設定します。
		// *
		// * [引数]    なし
		// *
		// * [戻り値]  なし
		// *
		// **********************************************************************
		private void DataSave()
		{
		}
	}
}
