/*
 * Keeps six colour values, R, G and B and their three ranges, in NumericUpDown boxes limited to
 * 0..255, each with an optional data identifier. Every box change, whether from the user or from
 * the R to GB setters, recolours the sample. Unless StopChangeEvent is set, it also writes that
 * one value, calls ReadHeld if the write fails, and raises ValueChanged. Picking uses three
 * handlers hooked onto ImageWindow: pressing starts a drag in image pixels, moving draws a rubber
 * band, and releasing stores pickArea, unchecks the toggle and raises ColorExtracted.
 */
using System;
using System.Collections;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 色設定コントロール
	/// Sets a colour (R, G, B, each 0-255) and, with ColorRangeSupport, its allowed range
	/// (GR, GG, GB). A bound control reads DataIdent_R ... DataIdent_GB when its form loads and
	/// writes each change back (ValueChanged follows). "抽出" picks the colour from the image of
	/// ImageWindow: the user clicks or drags an area there, ColorExtracted is raised and
	/// GetFigureColor gives that area as a figure record for SetUnitFigure.
	/// </summary>
	public class ColorSetControl : ControlBase
	{
		#region メンバ

		private bool colorRangeSupport = false;
		private bool compactMode = false;
		/// <summary>
		/// Indexed by the CH_ constants, in the same order as the boxes in numValue.
		/// </summary>
		private string[] idents = { "", "", "", "", "", "" };
		private SetupImageWindow imageWindow = null;

		// 抽出
		private bool picking = false;
		/// <summary>
		/// True only between a press made while picking is on and its release.
		/// </summary>
		private bool dragging = false;
		private Point pickStart;
		/// <summary>
		/// Empty until the first pick.
		/// </summary>
		private Rectangle pickArea = Rectangle.Empty;

		private Panel pnlColor;
		private Label[] lblValue;
		private NumericUpDown[] numValue;
		private CheckBox chkExtract;

		private const int CH_R = 0, CH_G = 1, CH_B = 2, CH_GR = 3, CH_GG = 4, CH_GB = 5;

		public event EventHandler ColorExtracted;
		public event EventHandler ValueChanged;

		#endregion

		public ColorSetControl() : base()
		{
			InitializeComponent();
			UpdateView();
		}

		#region プロパティ

		public int R { get { return GetValue(CH_R); } set { SetValue(CH_R, value); } }
		public int G { get { return GetValue(CH_G); } set { SetValue(CH_G, value); } }
		public int B { get { return GetValue(CH_B); } set { SetValue(CH_B, value); } }
		public int GR { get { return GetValue(CH_GR); } set { SetValue(CH_GR, value); } }
		public int GG { get { return GetValue(CH_GG); } set { SetValue(CH_GG, value); } }
		public int GB { get { return GetValue(CH_GB); } set { SetValue(CH_GB, value); } }

		public string DataIdent_R { get { return idents[CH_R]; } set { SetIdent(CH_R, value); } }
		public string DataIdent_G { get { return idents[CH_G]; } set { SetIdent(CH_G, value); } }
		public string DataIdent_B { get { return idents[CH_B]; } set { SetIdent(CH_B, value); } }
		public string DataIdent_GR { get { return idents[CH_GR]; } set { SetIdent(CH_GR, value); } }
		public string DataIdent_GG { get { return idents[CH_GG]; } set { SetIdent(CH_GG, value); } }
		public string DataIdent_GB { get { return idents[CH_GB]; } set { SetIdent(CH_GB, value); } }

		/// <summary>
		/// Shows the range values GR, GG, GB.
		/// </summary>
		public bool ColorRangeSupport
		{
			get { return colorRangeSupport; }
			set { colorRangeSupport = value; UpdateView(); }
		}

		/// <summary>
		/// Puts the colour sample beside the values instead of above them.
		/// </summary>
		public bool CompactMode
		{
			get { return compactMode; }
			set { compactMode = value; UpdateView(); }
		}

		/// <summary>
		/// Window the colour is picked from (Nothing: no picking).
		/// </summary>
		public SetupImageWindow ImageWindow
		{
			get { return imageWindow; }
			set
			{
				// Assigning the same window returns early, so the handlers are never hooked twice.
				if( imageWindow == value )
					return;
				if( imageWindow != null )
				{
					imageWindow.MouseDown -= new MouseEventHandler(ImageWindow_MouseDown);
					imageWindow.MouseMove -= new MouseEventHandler(ImageWindow_MouseMove);
					imageWindow.MouseUp -= new MouseEventHandler(ImageWindow_MouseUp);
				}
				imageWindow = value;
				// A drag in progress on the old window is dropped.
				dragging = false;
				if( imageWindow != null )
				{
					imageWindow.MouseDown += new MouseEventHandler(ImageWindow_MouseDown);
					imageWindow.MouseMove += new MouseEventHandler(ImageWindow_MouseMove);
					imageWindow.MouseUp += new MouseEventHandler(ImageWindow_MouseUp);
				}
				// With no window, the toggle is disabled and unchecked, which ends picking.
				chkExtract.Enabled = imageWindow != null;
				if( imageWindow == null )
					chkExtract.Checked = false;
			}
		}

		#endregion

		#region メソッド

		/// <summary>
		/// The area picked last, as a figure record with one rectangle (image pixels).
		/// </summary>
		public void GetFigureColor(ref int[] data)
		{
			ArrayList items = new ArrayList();
			// A stored area becomes one rectangle given by its left, top, right and bottom in
			// image pixels; with nothing picked, the record holds no figure.
			if( !pickArea.IsEmpty )
				items.Add(new FigureSetControl.FigureItem(FigureSetControl.KIND_RECT, false,
					new int[] { pickArea.Left, pickArea.Top, pickArea.Right, pickArea.Bottom }));
			data = FigureSetControl.MakeFigure(items);
		}

		#endregion

		#region データ読み書き

		private int GetValue(int ch)
		{
			return (int)numValue[ch].Value;
		}

		private void SetValue(int ch, int value)
		{
			// The value is clamped to the box's 0..255 before assignment, so R = 300 stores 255;
			// when the value differs, the box raises numValue_ValueChanged, which writes it.
			numValue[ch].Value = Math.Max(numValue[ch].Minimum, Math.Min(numValue[ch].Maximum, value));
		}

		private void SetIdent(int ch, string value)
		{
			idents[ch] = value == null ? "" : value;
			if( !SharedClass.DesignMode() && parentForm != null )
				ReadHeld();
		}

		protected override void GetDataProc()
		{
			if( !IsBound )
				return;
			// Reading goes through SetValue, so each box's change handler runs as well.
			for( int ch = 0; ch < idents.Length; ch++ )
				if( idents[ch].Length > 0 )
					SetValue(ch, GetData(idents[ch], GetValue(ch)));
		}

		private void numValue_ValueChanged(object sender, EventArgs e)
		{
			// The sample colour is updated before the StopChangeEvent check so that it also
			// follows values read from the data.
			pnlColor.BackColor = Color.FromArgb(R, G, B);
			if( StopChangeEvent )
				return;
			// Tag holds the box's channel index, set when the boxes were created.
			int ch = (int)((NumericUpDown)sender).Tag;
			if( IsBound && idents[ch].Length > 0 )
			{
				if( TrySetData(idents[ch], GetValue(ch)) != 0 )
					ReadHeld();
			}
			if( ValueChanged != null )
				ValueChanged(this, EventArgs.Empty);
		}

		#endregion

		#region 画面

		private void InitializeComponent()
		{
			SuspendLayout();
			pnlColor = new Panel();
			pnlColor.Name = "pnlColor";
			pnlColor.BorderStyle = BorderStyle.FixedSingle;
			pnlColor.BackColor = Color.Black;
			pnlColor.Click += new EventHandler(pnlColor_Click);
			Controls.Add(pnlColor);

			string[] names = { "R", "G", "B", "GR", "GG", "GB" };
			string[] texts = { "R", "G", "B", "R幅", "G幅", "B幅" };
			lblValue = new Label[names.Length];
			numValue = new NumericUpDown[names.Length];
			for( int i = 0; i < names.Length; i++ )
			{
				lblValue[i] = new Label();
				lblValue[i].Name = "lbl" + names[i];
				lblValue[i].Text = texts[i];
				lblValue[i].TextAlign = ContentAlignment.MiddleLeft;
				numValue[i] = new NumericUpDown();
				numValue[i].Name = "num" + names[i];
				numValue[i].Minimum = 0;
				numValue[i].Maximum = 255;
				numValue[i].Tag = i;
				numValue[i].ValueChanged += new EventHandler(numValue_ValueChanged);
				Controls.Add(lblValue[i]);
				Controls.Add(numValue[i]);
			}

			chkExtract = new CheckBox();
			chkExtract.Name = "chkExtract";
			chkExtract.Text = "抽出";
			chkExtract.Appearance = Appearance.Button;
			chkExtract.TextAlign = ContentAlignment.MiddleCenter;
			chkExtract.Enabled = false;
			chkExtract.CheckedChanged += new EventHandler(chkExtract_CheckedChanged);
			Controls.Add(chkExtract);
			Size = new Size(225, 175);
			ResumeLayout(false);
		}

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			// Layout can run before InitializeComponent has created the toggle; nothing is placed
			// until it exists.
			if( chkExtract == null )
				return;
			int w = ClientSize.Width, gap = 4, row = 24;
			int x0 = gap, y = gap;
			if( compactMode )
			{
				// Compact mode puts a 72 by 80 sample on the left and starts the values at x 80.
				pnlColor.SetBounds(gap, gap, 3 * row, 3 * row + 2 * gap);
				x0 = 3 * row + 2 * gap;
			}
			else
			{
				pnlColor.SetBounds(gap, gap, w - 2 * gap, row);
				y += row + gap;
			}
			// With ranges shown, the width is split into two columns, R, G and B on the left and
			// their ranges on the right; the range boxes are laid out even while hidden.
			int colW = (w - x0 - gap) / (colorRangeSupport ? 2 : 1);
			for( int i = 0; i < 3; i++ )
			{
				lblValue[i].SetBounds(x0, y + i * (row + gap), 40, row);
				numValue[i].SetBounds(x0 + 40, y + i * (row + gap), colW - 40, row);
				lblValue[i + 3].SetBounds(x0 + colW + gap, y + i * (row + gap), 40, row);
				numValue[i + 3].SetBounds(x0 + colW + gap + 40, y + i * (row + gap), colW - 40 - gap, row);
			}
			y += 3 * (row + gap);
			// The toggle goes below the value rows but never higher than y 84, the bottom of a
			// compact sample: normal mode puts it at 116 and compact mode at 88.
			chkExtract.SetBounds(gap, Math.Max(y, 3 * row + 3 * gap), w - 2 * gap, row + 4);
		}

		private void UpdateView()
		{
			if( chkExtract == null )
				return;
			for( int i = 3; i < 6; i++ )
			{
				lblValue[i].Visible = colorRangeSupport;
				numValue[i].Visible = colorRangeSupport;
			}
			PerformLayout();
		}

		private void pnlColor_Click(object sender, EventArgs e)
		{
			// A click on the sample is passed on as a click on the control itself.
			OnClick(e);
		}

		private void chkExtract_CheckedChanged(object sender, EventArgs e)
		{
			picking = chkExtract.Checked;
			dragging = false;
			// The cross cursor on the image shows that picking is on.
			if( imageWindow != null )
				imageWindow.Cursor = picking ? Cursors.Cross : Cursors.Default;
		}

		#endregion

		#region 画像上の抽出

		private void ImageWindow_MouseDown(object sender, MouseEventArgs e)
		{
			if( !picking || e.Button != MouseButtons.Left )
				return;
			pickStart = imageWindow.GetLawPoint(e.X, e.Y);
			dragging = true;
		}

		private void ImageWindow_MouseMove(object sender, MouseEventArgs e)
		{
			if( !dragging )
				return;
			Point p = imageWindow.GetLawPoint(e.X, e.Y);
			Rectangle r = Rectangle.FromLTRB(Math.Min(p.X, pickStart.X), Math.Min(p.Y, pickStart.Y), Math.Max(p.X, pickStart.X), Math.Max(p.Y, pickStart.Y));
			using( Graphics g = imageWindow.CreateGraphics() )
			{
				// The window is repainted before the band is drawn so the previous band
				// disappears; the band is drawn straight onto the window.
				imageWindow.Refresh();
				PointF a = imageWindow.ToWindow(r.Left, r.Top), b = imageWindow.ToWindow(r.Right, r.Bottom);
				using( Pen pen = new Pen(imageWindow.DrawColor) )
					g.DrawRectangle(pen, a.X, a.Y, b.X - a.X, b.Y - a.Y);
			}
		}

		/// <summary>
		/// A click picks the 5 x 5 pixels around it, a drag the rectangle dragged.
		/// </summary>
		private void ImageWindow_MouseUp(object sender, MouseEventArgs e)
		{
			if( !dragging )
				return;
			dragging = false;
			Point p = imageWindow.GetLawPoint(e.X, e.Y);
			// A release within one pixel of the press in both axes counts as a click and picks
			// from p - 2 to p + 2 around it; anything larger takes the dragged rectangle.
			if( Math.Abs(p.X - pickStart.X) < 2 && Math.Abs(p.Y - pickStart.Y) < 2 )
				pickArea = Rectangle.FromLTRB(p.X - 2, p.Y - 2, p.X + 2, p.Y + 2);
			else
				pickArea = Rectangle.FromLTRB(Math.Min(p.X, pickStart.X), Math.Min(p.Y, pickStart.Y), Math.Max(p.X, pickStart.X), Math.Max(p.Y, pickStart.Y));
			// Unchecking the toggle ends picking and restores the default cursor before listeners
			// hear of the pick.
			chkExtract.Checked = false;
			imageWindow.Refresh();
			if( ColorExtracted != null )
				ColorExtracted(this, EventArgs.Empty);
			// 抽出後の色を読み直す
			ReadHeld();
		}

		#endregion
	}
}
