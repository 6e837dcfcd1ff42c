/*
 * Uses two TrackBars, each ranged 0 to maxLevel, and their values are LowValue and UppValue. The
 * two ends are not ordered, so Low may exceed Upp, and painting uses their minimum and maximum.
 * Each ValueChanged updates the labels, repaints the bar and, unless events are stopped, writes
 * the moved slider's value to its own identifier. GetDataProc reads each non-empty identifier.
 * Setting an identifier after parentForm is known calls ReadHeld outside design mode.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 濃淡抽出コントロール
	/// Sets a grey-level range LowValue..UppValue within 0..MaxLevel: a grey scale bar shows the
	/// range, two sliders set its ends. A bound control reads DataIdentLow/DataIdentUpp when its
	/// form loads and writes each change back, refreshing RefreshWindow.
	/// </summary>
	public class GrayExtractControl : ControlBase
	{
		#region メンバ

		/// <summary>
		/// This starts trkUpp at the top, so the first range covers the whole scale.
		/// </summary>
		private int maxLevel = 255;
		private string dataIdentLow = "";
		private string dataIdentUpp = "";

		private PictureBox picBar;
		private Label lblLow;
		private Label lblUpp;
		private TrackBar trkLow;
		private TrackBar trkUpp;

		#endregion

		public GrayExtractControl() : base()
		{
			InitializeComponent();
		}

		#region プロパティ

		public int LowValue
		{
			get { return trkLow.Value; }
			// Clamp keeps the TrackBar setter from throwing: with MaxLevel 255, 300 becomes 255
			// and -5 becomes 0.
			set { trkLow.Value = Clamp(value); }
		}

		public int UppValue
		{
			get { return trkUpp.Value; }
			set { trkUpp.Value = Clamp(value); }
		}

		/// <summary>
		/// Highest grey level (255 for 8-bit images).
		/// </summary>
		public int MaxLevel
		{
			get { return maxLevel; }
			set
			{
				// At least 1 keeps the division in picBar_Paint away from zero.
				maxLevel = Math.Max(1, value);
				trkLow.Maximum = maxLevel;
				trkUpp.Maximum = maxLevel;
				picBar.Invalidate();
			}
		}

		public string DataIdentLow
		{
			get { return dataIdentLow; }
			set
			{
				dataIdentLow = value == null ? "" : value;
				if( !SharedClass.DesignMode() && parentForm != null )
					ReadHeld();
			}
		}

		public string DataIdentUpp
		{
			get { return dataIdentUpp; }
			set
			{
				dataIdentUpp = value == null ? "" : value;
				if( !SharedClass.DesignMode() && parentForm != null )
					ReadHeld();
			}
		}

		#endregion

		#region データ読み書き

		private int Clamp(int value)
		{
			return Math.Max(0, Math.Min(maxLevel, value));
		}

		protected override void GetDataProc()
		{
			if( !IsBound )
				return;
			// An empty identifier leaves that slider as it is.
			if( dataIdentLow.Length > 0 )
				LowValue = GetData(dataIdentLow, LowValue);
			if( dataIdentUpp.Length > 0 )
				UppValue = GetData(dataIdentUpp, UppValue);
		}

		private void trk_ValueChanged(object sender, EventArgs e)
		{
			// Labels and bar are updated before the StopChangeEvent check, so loading data still
			// refreshes the display.
			lblLow.Text = trkLow.Value.ToString();
			lblUpp.Text = trkUpp.Value.ToString();
			picBar.Invalidate();
			if( StopChangeEvent )
				return;
			// The sender chooses which identifier receives the value.
			string ident = sender == trkLow ? dataIdentLow : dataIdentUpp;
			if( IsBound && ident.Length > 0 )
			{
				// On a nonzero return ReadHeld is called; the slider is not touched here.
				if( TrySetData(ident, ((TrackBar)sender).Value) != 0 )
					ReadHeld();
			}
		}

		#endregion

		#region 画面

		private void InitializeComponent()
		{
			SuspendLayout();
			picBar = new PictureBox();
			picBar.Name = "picBar";
			picBar.BorderStyle = BorderStyle.FixedSingle;
			picBar.Paint += new PaintEventHandler(picBar_Paint);
			lblLow = new Label();
			lblLow.Name = "lblLow";
			lblUpp = new Label();
			lblUpp.Name = "lblUpp";
			trkLow = NewTrack("trkLow");
			trkUpp = NewTrack("trkUpp");
			trkUpp.Value = maxLevel;
			lblLow.Text = "0";
			lblUpp.Text = maxLevel.ToString();
			Controls.Add(picBar);
			Controls.Add(lblLow);
			Controls.Add(lblUpp);
			Controls.Add(trkLow);
			Controls.Add(trkUpp);
			Size = new Size(235, 227);
			ResumeLayout(false);
		}

		private TrackBar NewTrack(string name)
		{
			TrackBar trk = new TrackBar();
			trk.Name = name;
			trk.Minimum = 0;
			trk.Maximum = maxLevel;
			trk.TickStyle = TickStyle.None;
			trk.ValueChanged += new EventHandler(trk_ValueChanged);
			return trk;
		}

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			// Layout can run before InitializeComponent has created the controls, and trkUpp is
			// the last one created.
			if( trkUpp == null )
				return;
			// With width 235 the bar is 227 wide and the tracks start at x 48 with width 183.
			int w = ClientSize.Width, gap = 4;
			picBar.SetBounds(gap, gap, w - 2 * gap, 40);
			lblLow.SetBounds(gap, 50, 40, 20);
			trkLow.SetBounds(gap + 44, 50, w - 52, 45);
			lblUpp.SetBounds(gap, 100, 40, 20);
			trkUpp.SetBounds(gap + 44, 100, w - 52, 45);
		}

		/// <summary>
		/// Grey scale 0..MaxLevel; the range between the two levels is framed.
		/// </summary>
		private void picBar_Paint(object sender, PaintEventArgs e)
		{
			Rectangle r = picBar.ClientRectangle;
			if( r.Width <= 1 || r.Height <= 1 )
				return;
			using( LinearGradientBrush brush = new LinearGradientBrush(r, Color.Black, Color.White, LinearGradientMode.Horizontal) )
				e.Graphics.FillRectangle(brush, r);
			// With width 200, Low 64, Upp 192 and max 255, x1 is about 50.2 and x2 about 150.6.
			// The frame is at least 1 wide, so equal values still draw a line.
			float x1 = r.Width * (float)Math.Min(LowValue, UppValue) / maxLevel;
			float x2 = r.Width * (float)Math.Max(LowValue, UppValue) / maxLevel;
			using( Pen pen = new Pen(Color.Red, 2) )
				e.Graphics.DrawRectangle(pen, x1, 1, Math.Max(1, x2 - x1), r.Height - 2);
		}

		#endregion
	}
}
