/*
 * A WinForms dialog for editing one wait time: a single tab holds a numeric box with an "ms"
 * label, plus OK, Cancel and Help buttons. The constructor hooks Load before it builds the
 * controls. On load, the captions are replaced with text from GetText, the box is limited to whole
 * numbers from 0 to 9999, and then the tab-switch strip is linked. OK and Cancel set DialogResult
 * and close the dialog, and Help opens the HELPFILE page.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using ProcItemForm;
using FZ_CustomControl;

namespace Wait_UI
{
	public class NormalForm : ProcItemForm.ProcItemForm
	{
		private const string HELPFILE = "msp_wait.html";

		private System.ComponentModel.IContainer components;

		internal FZ_CustomControl.TabSwitchButtons tsbNormal;
		internal System.Windows.Forms.TabControl tcNormal;
		internal System.Windows.Forms.TabPage tabMenu1;
		internal FZ_CustomControl.ImageButton btnOK;
		internal FZ_CustomControl.ImageButton btnCancel;
		internal FZ_CustomControl.ImageButton btnHelp;
		internal FZ_CustomControl.GroupPanel grpWaitTime;
		internal FZ_CustomControl.LabelEx lblWaitTimeUnit;
		internal FZ_CustomControl.LabelEx lblWaitTime;
		internal FZ_CustomControl.NumericBox numWaitTime;

		public NormalForm()
			: base()
		{
			Load += NormalForm_Load;

			InitializeComponent();
		}

		protected override void Dispose( bool disposing )
		{
			// InitializeComponent never assigns components, so this check is what prevents a null
			// dereference.
			if ( disposing && components != null )
			{
				components.Dispose();
			}
			base.Dispose( disposing );
		}

		private void InitializeComponent()
		{
			this.tsbNormal = new FZ_CustomControl.TabSwitchButtons();
			this.tcNormal = new System.Windows.Forms.TabControl();
			this.tabMenu1 = new System.Windows.Forms.TabPage();
			this.grpWaitTime = new FZ_CustomControl.GroupPanel();
			this.lblWaitTimeUnit = new FZ_CustomControl.LabelEx();
			this.lblWaitTime = new FZ_CustomControl.LabelEx();
			this.numWaitTime = new FZ_CustomControl.NumericBox();
			this.btnHelp = new FZ_CustomControl.ImageButton();
			this.btnCancel = new FZ_CustomControl.ImageButton();
			this.btnOK = new FZ_CustomControl.ImageButton();
			this.tcNormal.SuspendLayout();
			this.tabMenu1.SuspendLayout();
			this.grpWaitTime.SuspendLayout();
			this.SuspendLayout();
			// 
			// tsbNormal
			// 
			this.tsbNormal.ButtonImageDisabled = null;
			this.tsbNormal.ButtonImageOFF = null;
			this.tsbNormal.ButtonImageON = null;
			this.tsbNormal.ButtonWidth = 120;
			this.tsbNormal.Font = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.tsbNormal.Location = new System.Drawing.Point( 0, 0 );
			this.tsbNormal.Name = "tsbNormal";
			this.tsbNormal.Size = new System.Drawing.Size( 1024, 40 );
			this.tsbNormal.TabControl = null;
			this.tsbNormal.TabIndex = 0;
			// 
			// tcNormal
			// 
			this.tcNormal.Controls.Add( this.tabMenu1 );
			this.tcNormal.Font = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.tcNormal.Location = new System.Drawing.Point( 0, 16 );
			this.tcNormal.Name = "tcNormal";
			this.tcNormal.SelectedIndex = 0;
			this.tcNormal.Size = new System.Drawing.Size( 1024, 728 );
			this.tcNormal.TabIndex = 1;
			this.tcNormal.SelectedIndexChanged += new System.EventHandler( this.tcNormal_SelectedIndexChanged );
			// 
			// tabMenu1
			// 
			this.tabMenu1.Controls.Add( this.grpWaitTime );
			this.tabMenu1.Controls.Add( this.btnHelp );
			this.tabMenu1.Controls.Add( this.btnCancel );
			this.tabMenu1.Controls.Add( this.btnOK );
			this.tabMenu1.Location = new System.Drawing.Point( 4, 22 );
			this.tabMenu1.Name = "tabMenu1";
			this.tabMenu1.Size = new System.Drawing.Size( 1016, 702 );
			this.tabMenu1.Text = "設定";
			// 
			// grpWaitTime
			// 
			this.grpWaitTime.Controls.Add( this.lblWaitTimeUnit );
			this.grpWaitTime.Controls.Add( this.lblWaitTime );
			this.grpWaitTime.Controls.Add( this.numWaitTime );
			this.grpWaitTime.FrameColor = System.Drawing.Color.RoyalBlue;
			this.grpWaitTime.FrameWidth = 2;
			this.grpWaitTime.Location = new System.Drawing.Point( 13, 15 );
			this.grpWaitTime.Name = "grpWaitTime";
			this.grpWaitTime.Size = new System.Drawing.Size( 341, 62 );
			this.grpWaitTime.TextIdent = "";
			this.grpWaitTime.TitleColor = System.Drawing.SystemColors.WindowText;
			this.grpWaitTime.TitleFont = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.grpWaitTime.TitleText = "待機時間";
			this.grpWaitTime.TransparentBackground = false;
			// 
			// lblWaitTimeUnit
			// 
			this.lblWaitTimeUnit.DataIdent = "";
			this.lblWaitTimeUnit.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblWaitTimeUnit.Font = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.lblWaitTimeUnit.Location = new System.Drawing.Point( 305, 31 );
			this.lblWaitTimeUnit.Name = "lblWaitTimeUnit";
			this.lblWaitTimeUnit.RefreshWindow = null;
			this.lblWaitTimeUnit.Size = new System.Drawing.Size( 20, 15 );
			this.lblWaitTimeUnit.StopChangeEvent = true;
			this.lblWaitTimeUnit.TabIndex = 3;
			this.lblWaitTimeUnit.Text = "ms";
			this.lblWaitTimeUnit.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.lblWaitTimeUnit.TextIdent = "";
			this.lblWaitTimeUnit.TransparentBackground = true;
			this.lblWaitTimeUnit.UnitNo = -1;
			// 
			// lblWaitTime
			// 
			this.lblWaitTime.DataIdent = "";
			this.lblWaitTime.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblWaitTime.Font = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.lblWaitTime.Location = new System.Drawing.Point( 9, 26 );
			this.lblWaitTime.Name = "lblWaitTime";
			this.lblWaitTime.RefreshWindow = null;
			this.lblWaitTime.Size = new System.Drawing.Size( 205, 16 );
			this.lblWaitTime.StopChangeEvent = true;
			this.lblWaitTime.TabIndex = 1;
			this.lblWaitTime.Text = "設定時間 :";
			this.lblWaitTime.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this.lblWaitTime.TextIdent = "";
			this.lblWaitTime.TransparentBackground = true;
			this.lblWaitTime.UnitNo = -1;
			// 
			// numWaitTime
			// 
			this.numWaitTime.BackColor = System.Drawing.SystemColors.Window;
			this.numWaitTime.DataIdent = "waitingTime";
			this.numWaitTime.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.numWaitTime.DecimalDigits = 0;
			this.numWaitTime.Font = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.numWaitTime.Location = new System.Drawing.Point( 220, 24 );
			this.numWaitTime.MaxValue = 9999.9D;
			this.numWaitTime.Measurement = 0D;
			this.numWaitTime.MinValue = 0D;
			this.numWaitTime.Name = "numWaitTime";
			this.numWaitTime.RefreshWindow = null;
			this.numWaitTime.Size = new System.Drawing.Size( 82, 20 );
			this.numWaitTime.StopChangeEvent = true;
			this.numWaitTime.TabIndex = 2;
			this.numWaitTime.TextIdent = "";
			this.numWaitTime.TransparentBackground = false;
			this.numWaitTime.UnitNo = -1;
			this.numWaitTime.Value = 0D;
			// 
			// btnHelp
			// 
			this.btnHelp.BorderColor = System.Drawing.Color.Empty;
			this.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnHelp.DataIdent = "";
			this.btnHelp.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnHelp.DropDownMenu = null;
			this.btnHelp.Font = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.btnHelp.Icon = null;
			this.btnHelp.IconDisabled = null;
			this.btnHelp.ImageDisabled = null;
			this.btnHelp.ImageEnabledOFF = null;
			this.btnHelp.ImageEnabledON = null;
			this.btnHelp.Location = new System.Drawing.Point( 3, 659 );
			this.btnHelp.Name = "btnHelp";
			this.btnHelp.RefreshWindow = null;
			this.btnHelp.Size = new System.Drawing.Size( 80, 40 );
			this.btnHelp.StopChangeEvent = true;
			this.btnHelp.TabIndex = 4;
			this.btnHelp.Text = "ヘルプ";
			this.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnHelp.TextIdent = "";
			this.btnHelp.TransparentBackground = false;
			this.btnHelp.UnitNo = -1;
			this.btnHelp.Click += new System.EventHandler( this.btnHelp_Click );
			// 
			// btnCancel
			// 
			this.btnCancel.BorderColor = System.Drawing.Color.Empty;
			this.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnCancel.DataIdent = "";
			this.btnCancel.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnCancel.DropDownMenu = null;
			this.btnCancel.Font = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.btnCancel.Icon = null;
			this.btnCancel.IconDisabled = null;
			this.btnCancel.ImageDisabled = null;
			this.btnCancel.ImageEnabledOFF = null;
			this.btnCancel.ImageEnabledON = null;
			this.btnCancel.Location = new System.Drawing.Point( 287, 659 );
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.RefreshWindow = null;
			this.btnCancel.Size = new System.Drawing.Size( 80, 40 );
			this.btnCancel.StopChangeEvent = true;
			this.btnCancel.TabIndex = 3;
			this.btnCancel.Text = "キャンセル";
			this.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnCancel.TextIdent = "";
			this.btnCancel.TransparentBackground = false;
			this.btnCancel.UnitNo = -1;
			this.btnCancel.Click += new System.EventHandler( this.btnCancel_Click );
			// 
			// btnOK
			// 
			this.btnOK.BorderColor = System.Drawing.Color.Empty;
			this.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnOK.DataIdent = "";
			this.btnOK.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnOK.DropDownMenu = null;
			this.btnOK.Font = new System.Drawing.Font( "ＭＳ ゴシック", 10F, System.Drawing.FontStyle.Regular );
			this.btnOK.Icon = null;
			this.btnOK.IconDisabled = null;
			this.btnOK.ImageDisabled = null;
			this.btnOK.ImageEnabledOFF = null;
			this.btnOK.ImageEnabledON = null;
			this.btnOK.Location = new System.Drawing.Point( 201, 659 );
			this.btnOK.Name = "btnOK";
			this.btnOK.RefreshWindow = null;
			this.btnOK.Size = new System.Drawing.Size( 80, 40 );
			this.btnOK.StopChangeEvent = true;
			this.btnOK.TabIndex = 2;
			this.btnOK.Text = "OK";
			this.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.btnOK.TextIdent = "";
			this.btnOK.TransparentBackground = false;
			this.btnOK.UnitNo = -1;
			this.btnOK.Click += new System.EventHandler( this.btnOK_Click );
			// 
			// NormalForm
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF( 96F, 96F );
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
			this.ClientSize = new System.Drawing.Size( 1022, 743 );
			this.ControlBox = false;
			this.Controls.Add( this.tcNormal );
			this.Controls.Add( this.tsbNormal );
			this.Name = "NormalForm";
			this.tcNormal.ResumeLayout( false );
			this.tabMenu1.ResumeLayout( false );
			this.grpWaitTime.ResumeLayout( false );
			this.ResumeLayout( false );
		}

		private void NormalForm_Load( object sender, EventArgs e )
		{
			InitControl();
			DataLoad();

			// This runs after InitControl, so the strip is linked only after the tab caption has
			// its GetText value.
			tsbNormal.TabControl = tcNormal;
		}

		private void btnOK_Click( object sender, EventArgs e )
		{
			// numWaitTime is bound and writes each edit itself; DataSave is empty. OK (exit mode 1)
			// keeps the edits.
			DataSave();

			this.DialogResult = DialogResult.OK;
			this.Close();
		}

		private void btnCancel_Click( object sender, EventArgs e )
		{
			this.DialogResult = DialogResult.Cancel;
			this.Close();
		}

		private void btnHelp_Click( object sender, EventArgs e )
		{
			FZ_FormBase.FZ_FormBase.ShowHelp( HELPFILE );
		}

		private void tcNormal_SelectedIndexChanged( object sender, EventArgs e )
		{
			int index = tcNormal.SelectedIndex;
			// SelectedIndex is -1 when no tab is selected. Adding a control to a page moves it
			// away from its old parent, so the three buttons follow the shown page.
			if ( 0 <= index )
			{
				tcNormal.TabPages [ index ].Controls.Add( btnOK );
				tcNormal.TabPages [ index ].Controls.Add( btnCancel );
				tcNormal.TabPages [ index ].Controls.Add( btnHelp );
			}
		}

		private void InitControl()
		{
			btnOK.Text = GetText( "OK" );
			btnCancel.Text = GetText( "Cancel" );
			btnHelp.Text = GetText( "Help" );

			tabMenu1.Text = GetText( "Setting" );

			grpWaitTime.TitleText = GetText( "WaitTime" );
			lblWaitTime.Text = GetText( "SetTime" );
			lblWaitTimeUnit.Text = GetText( "SetTimeUnit" );

			// This replaces the designer's 9999.9 bound with 9999, since zero decimal digits allow
			// only whole values.
			numWaitTime.DecimalDigits = 0;
			numWaitTime.MinValue = 0d;
			numWaitTime.MaxValue = 9999d;
		}

		private void DataLoad()
		{
		}

		private void DataSave()
		{
		}
	}
}
