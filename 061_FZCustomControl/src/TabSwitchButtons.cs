/*
 * Draws a strip of image buttons that stands in for a TabControl's tab headers. Setting TabControl
 * runs Refresh2, which creates one button per tab page. It shows only pages whose Tag fits the
 * parent form's image format, lays the shown buttons out left to right and gives the selected one
 * the "on" image. Clicking a button selects and shows its page, hides the others and swaps the
 * images. The images at imageList1 slots 0, 1 and 2 serve as the off, on and disabled images for
 * the buttons. Without a TabControl, the strip paints outlined placeholders.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 表示・実行の切替タブボタン
	/// </summary>
	public class TabSwitchButtons : System.Windows.Forms.UserControl
	{
		/// <summary>
		/// The TabControl whose pages the buttons mirror; it is null until set, and most members
		/// catch the exceptions that occur while it is null.
		/// </summary>
		private System.Windows.Forms.TabControl myTabControl = null;
		/// <summary>
		/// Slots are indexed by tab page index, and Refresh2 fills them lazily; a TabControl with
		/// more than 32 pages makes Refresh2 throw, and the exception is caught and shown.
		/// </summary>
		private ImageButton[] btn;
		private int btnwidth = 120;
		/// <summary>
		/// Added at (0,0); Resize stretches it to the control and Refresh2 sets its width.
		/// </summary>
		private System.Windows.Forms.Panel pnlBlock;
		private bool _modernStyle = false;
		private System.Windows.Forms.ImageList imageList1;
		private System.ComponentModel.IContainer components;		
		/// <summary>
		/// Backs the Enabled property declared with new below, which forwards the value to each
		/// created button.
		/// </summary>
		private bool enabled = true;

		/// <summary>
		/// 画面生成
		/// </summary>
		public TabSwitchButtons() : base()
		{
			try	{
				InitializeComponent();

				btn = new ImageButton[32];

				//--- 背景取得のチェック用ラベル ---
				pnlBlock = new Panel();
				pnlBlock.Location = new Point(0, 0);
				this.Controls.Add(pnlBlock);
				//---

				ButtonImageOFF = ButtonImageOFF;
				ButtonImageON = ButtonImageON;
				ButtonImageDisabled = ButtonImageDisabled;

				Refresh2();
			}
			catch ( System.Exception exp )	{
				MessageBox.Show(exp.ToString());
			}
		}

		/// <summary>
		/// エディタ実行時 Draw かざり枠
		/// </summary>
		public System.Windows.Forms.TabControl TabControl
		{
			get
			{
				return myTabControl;
			}
			set
			{
				try{
					myTabControl = value;
					Refresh2();
					this.BringToFront();
				}
				catch ( System.Exception exp )	{
					MessageBox.Show(exp.ToString());
				}
			}
		}

		/// <summary>
		/// ボタンの横幅(pixel)
		/// </summary>
		[DefaultValue(120)]
		public int ButtonWidth
		{
			get
			{
				return btnwidth;
			}
			set
			{
				// The value is clamped to at least 5 pixels, e.g. 0 becomes 5. The loop places the
				// first ten slots by slot index, and slots that are still null throw and are
				// skipped.
				btnwidth = Math.Max(value, 5);

				for( int i = 0; i < 10; ++i )
				{	try{
						btn[i].Width=btnwidth;
						btn[i].Left=i*ButtonWidth;
					}
					catch{}
				}
			}
		}

		/// <summary>
		/// 未選択ボタン画像
		/// </summary>
		public System.Drawing.Image ButtonImageOFF
		{
			get
			{
				return imageList1.Images[0];
			}
			set
			{
				try {
					imageList1.Images[0] = value;
					for( int i=0; i<10; ++i )	{
						btn[i].ImageEnabledOFF = imageList1.Images[0];
					}
					// The selected tab's button uses the "on" image as its off-state image too, so
					// the selection stays visible.
					btn[myTabControl.SelectedIndex].ImageEnabledOFF = imageList1.Images[1];
				}
				catch {}
			}
		}

		/// <summary>
		/// 選択ボタン画像
		/// </summary>
		public System.Drawing.Image ButtonImageON
		{
			get
			{
				return imageList1.Images[1];
			}
			set
			{
				try {
					imageList1.Images[1] = value;
					for( int i=0; i<10; ++i ){
						btn[i].ImageEnabledON = imageList1.Images[1];
					}
					btn[myTabControl.SelectedIndex].ImageEnabledOFF = imageList1.Images[1];
				}
				catch {}
			}
		}

		/// <summary>
		/// 非選択ボタン画像
		/// </summary>
		public System.Drawing.Image ButtonImageDisabled
		{
			get
			{
				return imageList1.Images[2];
			}
			set
			{
				try {
					imageList1.Images[2] = value;
					for( int i=0; i<10; ++i ){
						btn[i].ImageDisabled = imageList1.Images[2];
					}
				}
				catch {}
			}
		}

		/// <summary>
		/// ボタン描画
		/// </summary>
		protected override void OnPaint(PaintEventArgs e)
		{
			try{
				// This placeholder drawing runs only without a TabControl; base.OnPaint sits in
				// finally so it runs even after an out-of-memory exception.
				if (TabControl == null ){
					Graphics g = e.Graphics;
					for( int i=0; i<10; i++)
					{
						//画像枠
						g.DrawRectangle(new Pen(Color.Brown), i*ButtonWidth, 1, i*ButtonWidth+ButtonWidth, this.Height-1);
					}
				}
			}
			catch(OutOfMemoryException exp)	{
				SharedClass.ExceptionOutOfMemory(exp);
			}
			finally { 
				base.OnPaint(e);
			}
		}

		/// <summary>
		/// TabControl->TabSwitchButtons
		/// </summary>
		private void Refresh2()
		{
			try {
				if (myTabControl != null)
				{
					//---ImageFileFormat---
					FZ_FormBase.FZ_FormBase parentform = GetParentForm();
					int imagefileformat = -1;
					if( parentform != null )
					{
						try{
							// If the parent form is not a ProcItemForm, the cast throws and is
							// caught, which leaves -1.
							imagefileformat = FZ_FormBase.FZ_FormBase.GetImageFormat(((ProcItemForm.ProcItemForm)parentform).unitNo, 0);
						}
						catch{}
					}

					string strFormat;
					switch ( imagefileformat )	{
						// Both -1 (no form or a failed lookup) and COLOR map to "COLOR"; the
						// resulting string is matched against each page's Tag.
						case -1:		strFormat="COLOR";	break;
						case (int)ImportedImageType.BIN:	strFormat="BIN";	break;
						case (int)ImportedImageType.MONO:		strFormat="MONO";	break;
						case (int)ImportedImageType.COLOR:		strFormat="COLOR";	break;
						case 100:	strFormat="UFORMAT" ;	break;
						case 101:	strFormat="UDATA" ;	break;
						default:	strFormat="ERROR" ;	break;
					}

					//---ProcItemFormの更新---
					int i, j;
					bool bHit;
					int tabcount = myTabControl.TabPages.Count;
					char[] sep = {'|'};

					//全ボタンを非表示状態にしておく
					for( i = 0; i < tabcount; ++i )	{
						// Click is attached only when a button is first created, so repeated
						// refreshes do not stack handlers.
						if( btn[i] == null )	{
							btn[i] = new ImageButton();
							btn[i].Click += new EventHandler(TabSwitchImage_Click);
						}
						btn[i].Visible = false;
					}

					j=0;
					for( i = 0; i < tabcount; ++i )
					{
						bHit = false;
						// A null or empty Tag always shows the button. Otherwise the Tag is split
						// on '|', e.g. "MONO|BIN" shows the button for either format.
						if( myTabControl.TabPages[i].Tag != null )
						{
							if( myTabControl.TabPages[i].Tag.ToString() == "" )
								bHit = true;
							foreach( string str in myTabControl.TabPages[i].Tag.ToString().Split(sep) ){
								if( strFormat == str )
									bHit = true;
							}
						}
						else
							bHit = true;

						if( bHit )	{ // いずれかのTabPageで設定されているパターンに合致している場合)
							btn[i].Visible = true;
							btn[i].Text = myTabControl.TabPages[i].Text;
							btn[i].Size = new Size(ButtonWidth, this.Height );
							// j counts only visible buttons, so hidden pages leave no gaps; Tag
							// stores the page index for the click handler.
							btn[i].Location = new Point(ButtonWidth * j, 0);
							btn[i].Tag = i;
							if( myTabControl.SelectedIndex == i )	{ // ProcItemFormのTabControlのIndexが一致している場合
								btn[i].ImageEnabledOFF = imageList1.Images[1];
								myTabControl.TabPages[i].Show();
							}
							else
							{
								btn[i].ImageEnabledOFF = imageList1.Images[0];
								myTabControl.TabPages[i].Hide();
							}

							myTabControl.TabPages[i].BackColor = Color.FromArgb(230,230,225);

							this.Controls.Add(btn[i]);
							btn[i].BringToFront();
							j++;

							// The width uses page index i rather than the visible count j.
							pnlBlock.Width = (i+1) * ButtonWidth;
						}
					}
				}
			}
			catch ( System.Exception exp )	{
				System.Windows.Forms.MessageBox.Show(exp.ToString());
			}

			// This Refresh runs even when an exception was caught above.
			Refresh();
		}

		public new bool Enabled
		{
			get
			{
				return enabled;
			}
			set
			{
				enabled = value;
				// The loop covers all 32 slots and skips those not yet created.
				for( int i=0;i<btn.Length;i++ ){
					if(btn[i]!=null){
						btn[i].Enabled=value;
					}
				}
			}
		}

		/// <summary>
		/// ボタンクリック時の処理
		/// </summary>
		private void TabSwitchImage_Click(object sender, System.EventArgs e)
		{
			if( SharedClass.verifyMouseButtons(e, System.Windows.Forms.MouseButtons.Left) == false )	{	// verify that left mouse button was clicked
				return;	// do nothing
			}

			try
			{
				int i;
				int tabCount = myTabControl.TabPages.Count;
				// Every button is reset to the "off" image; the clicked one, matched through its
				// Tag, selects its page and gets the "on" image. This relies on Refresh2 having
				// created a button for each page.
				for(i=0 ; i < tabCount ; i++ )
				{
					// 選択以外を OFF絵に(同一画像を解放しない)
					if (btn[i].ImageEnabledOFF != null){
						btn[i].ImageEnabledOFF.Dispose();	// source of memory leak; see below
					}
					btn[i].ImageEnabledOFF = imageList1.Images[0];

					//ボタンが選択されたとき
					if( (int)((ImageButton)sender).Tag == i )
					{
						myTabControl.SelectedIndex = i;
						myTabControl.TabPages[i].Show();

						if (btn[i].ImageEnabledOFF != null){
							btn[i].ImageEnabledOFF.Dispose(); // UnitList等のDeactivate内でColorClassから開放され
															  // Leakが発生しているので解放する
						}
						btn[i].ImageEnabledOFF = imageList1.Images[1];
					}
					else{
						myTabControl.TabPages[i].Hide();
					}
				}
				// Forces a collection after the images are swapped.
				System.GC.Collect();
			}
			catch ( System.Exception exp )
			{
				System.Windows.Forms.MessageBox.Show(exp.ToString());
			}
		}

		/// <summary>
		/// ParentChanged時処理(GetParentForm)
		/// </summary>
		private void GetParentForm(object sender, System.EventArgs e)
		{
			GetParentForm();
		}


		/// <summary>
		/// ParentForm取得
		/// </summary>
		private FZ_FormBase.FZ_FormBase GetParentForm()
		{
			Control wnd = Parent;
			FZ_FormBase.FZ_FormBase parentform = null;
			// The search walks up Parent to the nearest FZ_FormBase. If none is found, it
			// subscribes to ParentChanged on every current ancestor so that the search runs again
			// later.
			if( parentform == null )
			{
				while( wnd != null )
				{
					parentform = wnd as FZ_FormBase.FZ_FormBase;
					if( parentform != null )
					{
						break;
					}
					wnd = wnd.Parent;
				}
			}
			wnd = Parent;
			if( parentform == null )
			{
				while( wnd != null )
				{
					wnd.ParentChanged += new System.EventHandler(this.GetParentForm);
					wnd = wnd.Parent;
				}
			}
			return parentform;
		}

		private void TabSwitchButtons_Resize(object sender, System.EventArgs e)
		{
			if(pnlBlock!=null){
				// Keeps the panel covering the whole control whenever it resizes.
				pnlBlock.Size = this.Size;
			}
		}

		#region Windows Form

		/// <summary>
		/// 使用されているリソースに後処理を実行します。
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing && (components != null) )
			{
				components.Dispose();
			}
			base.Dispose( disposing );
		}

		#endregion

		private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(TabSwitchButtons));
			this.imageList1 = new System.Windows.Forms.ImageList();
			this.SuspendLayout();
			// 
			// imageList1
			// 
			this.imageList1.ImageSize = new System.Drawing.Size(120, 40);
			this.imageList1.Images.Clear();
			this.imageList1.Images.Add(((System.Drawing.Image)(resources.GetObject("resource"))));
			this.imageList1.Images.Add(((System.Drawing.Image)(resources.GetObject("resource1"))));
			this.imageList1.Images.Add(((System.Drawing.Image)(resources.GetObject("resource2"))));
			// 
			// TabSwitchButtons
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
			this.Name = "TabSwitchButtons";
			this.Size = new System.Drawing.Size(433, 66);
			this.Resize += new System.EventHandler(this.TabSwitchButtons_Resize);
			this.ResumeLayout(false);
		}
	}
}
