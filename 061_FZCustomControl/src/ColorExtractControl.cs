/*
 * Holds the six range limits in one array, hue at indexes 0 and 1, saturation at 2 and 3 and value
 * at 4 and 5, with a matching array of data identifiers. Setters used from code clamp, repaint and
 * write through WriteRange at once. A mouse drag only changes the array and repaints until the
 * button is released, when the whole pad or bar range is written in one call. GetDataProc reads
 * each identified limit back through the same setter path. The pad picture is built once per size
 * and dropped on each layout.
 */
using System;
using System.Collections;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 色抽出コントロール
	/// Sets the hue/saturation/value range a colour is extracted with: the colour pad shows hue
	/// (0-359, left to right) against saturation (0-255, bottom to top), the bar beside it the
	/// value (0-255). Dragging on the pad sets H_Low..H_Upp and S_Low..S_Upp, dragging on the bar
	/// V_Low..V_Upp; a bound control writes them to DataIdent_HLow ... DataIdent_VUpp and raises
	/// ValueChanged. The form draws its other areas on the pad in PaintColorPad with
	/// DrawOtherColorArea. A click on the image of ImageWindow marks that pixel's colour on the
	/// pad (a "prot point"); with AutoSetting the range is set to enclose the marked colours.
	/// </summary>
	public class ColorExtractControl : ControlBase
	{
		#region メンバ

		/// <summary>
		/// Hue spans 0 to 359, saturation and value 0 to 255; SetValue and the drag handlers clamp
		/// to these limits.
		/// </summary>
		private const int H_MAX = 359;
		private const int SV_MAX = 255;
		private const int H_LOW = 0, H_UPP = 1, S_LOW = 2, S_UPP = 3, V_LOW = 4, V_UPP = 5;

		/// <summary>
		/// Starts at the full range, so with nothing bound every colour lies inside it.
		/// </summary>
		private int[] values = { 0, H_MAX, 0, SV_MAX, 0, SV_MAX };
		private string[] idents = { "", "", "", "", "", "" };
		private bool autoSetting = false;
		private ColorMode colorMode = ColorMode.HSV;
		private SetupImageWindow imageWindow = null;
		/// <summary>
		/// Each entry is an int[3] of hue, saturation and value taken from one image click.
		/// </summary>
		private ArrayList protPoints = new ArrayList();

		private PictureBox picPad;
		private PictureBox picValue;
		private Bitmap padImage = null;
		private Point dragStart;
		private PictureBox dragTarget = null;

		public event PaintEventHandler PaintColorPad;
		public event EventHandler ValueChanged;

		#endregion

		public ColorExtractControl() : base()
		{
			InitializeComponent();
		}

		#region プロパティ

		public int H_Low { get { return values[H_LOW]; } set { SetValue(H_LOW, value); } }
		public int H_Upp { get { return values[H_UPP]; } set { SetValue(H_UPP, value); } }
		public int S_Low { get { return values[S_LOW]; } set { SetValue(S_LOW, value); } }
		public int S_Upp { get { return values[S_UPP]; } set { SetValue(S_UPP, value); } }
		public int V_Low { get { return values[V_LOW]; } set { SetValue(V_LOW, value); } }
		public int V_Upp { get { return values[V_UPP]; } set { SetValue(V_UPP, value); } }

		public string DataIdent_HLow { get { return idents[H_LOW]; } set { SetIdent(H_LOW, value); } }
		public string DataIdent_HUpp { get { return idents[H_UPP]; } set { SetIdent(H_UPP, value); } }
		public string DataIdent_SLow { get { return idents[S_LOW]; } set { SetIdent(S_LOW, value); } }
		public string DataIdent_SUpp { get { return idents[S_UPP]; } set { SetIdent(S_UPP, value); } }
		public string DataIdent_VLow { get { return idents[V_LOW]; } set { SetIdent(V_LOW, value); } }
		public string DataIdent_VUpp { get { return idents[V_UPP]; } set { SetIdent(V_UPP, value); } }

		/// <summary>
		/// The range follows the colours marked on the image.
		/// </summary>
		public bool AutoSetting
		{
			get { return autoSetting; }
			set { autoSetting = value; }
		}

		public ColorMode GetColorMode
		{
			get { return colorMode; }
			set { colorMode = value; }
		}

		/// <summary>
		/// Window whose image colours are marked (Nothing: none).
		/// </summary>
		public SetupImageWindow ImageWindow
		{
			get { return imageWindow; }
			set
			{
				if( imageWindow != null )
					imageWindow.MouseDown -= new MouseEventHandler(ImageWindow_MouseDown);
				imageWindow = value;
				if( imageWindow != null )
					imageWindow.MouseDown += new MouseEventHandler(ImageWindow_MouseDown);
			}
		}

		#endregion

		#region メソッド

		/// <summary>
		/// Colour in the middle of an H/S/V range.
		/// </summary>
		public Color GetAverageColor(double lowH, double uppH, double lowS, double uppS, double lowV, double uppV)
		{
			// Each component is the plain midpoint of its pair: H 100 to 140 with S and V both at
			// 255 gives (0, 255, 0).
			return HsvToColor((lowH + uppH) / 2.0, (lowS + uppS) / 2.0, (lowV + uppV) / 2.0);
		}

		/// <summary>
		/// Frames another H/S range on the pad (called from PaintColorPad with its Graphics).
		/// </summary>
		public void DrawOtherColorArea(double lowH, double uppH, double lowS, double uppS, Color color, Graphics g)
		{
			using( Pen pen = new Pen(color, 1) )
				g.DrawRectangle(pen, PadRect(lowH, uppH, lowS, uppS));
		}

		/// <summary>
		/// Forgets the colours marked on the image.
		/// </summary>
		public void ClearProtPoint()
		{
			protPoints.Clear();
			picPad.Invalidate();
			picValue.Invalidate();
		}

		public override void Refresh()
		{
			picPad.Invalidate();
			picValue.Invalidate();
			base.Refresh();
		}

		#endregion

		#region データ読み書き

		/// <summary>
		/// A value set from code is written and reported like one set with the mouse.
		/// </summary>
		private void SetValue(int index, int value)
		{
			// Indexes 0 and 1 are hue and the rest are saturation or value; out-of-range values
			// are clamped, so H_Low = 400 stores 359.
			int max = index <= H_UPP ? H_MAX : SV_MAX;
			value = Math.Max(0, Math.Min(max, value));
			bool changed = values[index] != value;
			values[index] = value;
			picPad.Invalidate();
			picValue.Invalidate();
			// Only a real change is written, but the repaint happens in either case.
			if( changed )
				WriteRange(index, index);
		}

		private void SetIdent(int index, string value)
		{
			idents[index] = value == null ? "" : value;
			// A new identifier is read at once, but only at run time and with a parent form.
			if( !SharedClass.DesignMode() && parentForm != null )
				ReadHeld();
		}

		protected override void GetDataProc()
		{
			if( !IsBound )
				return;
			// Reading goes through SetValue, so each value is clamped as it arrives.
			for( int i = 0; i < idents.Length; i++ )
				if( idents[i].Length > 0 )
					SetValue(i, GetData(idents[i], values[i]));
		}

		/// <summary>
		/// Writes the changed range and reports it.
		/// </summary>
		private void WriteRange(int first, int last)
		{
			if( StopChangeEvent )
				return;
			bool refused = false;
			if( IsBound )
			{
				// Every limit from first to last that has an identifier is tried, even after one
				// fails; any failure calls ReadHeld once after the loop.
				for( int i = first; i <= last; i++ )
					if( idents[i].Length > 0 && TrySetData(idents[i], values[i]) != 0 )
						refused = true;
			}
			if( refused )
				ReadHeld();
			// ValueChanged is raised even when a write failed.
			if( ValueChanged != null )
				ValueChanged(this, EventArgs.Empty);
		}

		#endregion

		#region 色変換

		internal static Color HsvToColor(double h, double s, double v)
		{
			// Folds any hue into 0..360, negatives included: -30 becomes 330.
			h = ((h % 360) + 360) % 360;
			double sf = s / SV_MAX, vf = v / SV_MAX;
			double c = vf * sf;
			// This is HSV to RGB with S and V scaled from 0..255 to 0..1: for H 120, S 255 and V
			// 255, c is 1, x is 0 and m is 0, which gives (0, 255, 0).
			double x = c * (1 - Math.Abs((h / 60.0) % 2 - 1));
			double m = vf - c;
			double r = 0, g = 0, b = 0;
			if( h < 60 ) { r = c; g = x; }
			else if( h < 120 ) { r = x; g = c; }
			else if( h < 180 ) { g = c; b = x; }
			else if( h < 240 ) { g = x; b = c; }
			else if( h < 300 ) { r = x; b = c; }
			else { r = c; b = x; }
			return Color.FromArgb((int)Math.Round((r + m) * 255), (int)Math.Round((g + m) * 255), (int)Math.Round((b + m) * 255));
		}

		#endregion

		#region 画面

		private void InitializeComponent()
		{
			SuspendLayout();
			picPad = new PictureBox();
			picPad.Name = "picPad";
			picPad.BorderStyle = BorderStyle.FixedSingle;
			picPad.Paint += new PaintEventHandler(picPad_Paint);
			picValue = new PictureBox();
			picValue.Name = "picValue";
			picValue.BorderStyle = BorderStyle.FixedSingle;
			picValue.Paint += new PaintEventHandler(picValue_Paint);
			foreach( PictureBox pic in new PictureBox[] { picPad, picValue } )
			{
				pic.MouseDown += new MouseEventHandler(pic_MouseDown);
				pic.MouseMove += new MouseEventHandler(pic_MouseMove);
				pic.MouseUp += new MouseEventHandler(pic_MouseUp);
				Controls.Add(pic);
			}
			Size = new Size(300, 280);
			ResumeLayout(false);
		}

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			if( picValue == null )
				return;
			int w = ClientSize.Width, h = ClientSize.Height, gap = 4, barW = 30;
			picPad.SetBounds(gap, gap, Math.Max(1, w - barW - 3 * gap), Math.Max(1, h - 2 * gap));
			picValue.SetBounds(w - barW - gap, gap, barW, Math.Max(1, h - 2 * gap));
			// The cached pad picture no longer matches the new size, so it is dropped and rebuilt
			// on the next paint.
			if( padImage != null )
			{
				padImage.Dispose();
				padImage = null;
			}
		}

		/// <summary>
		/// Pad rectangle of an H/S range.
		/// </summary>
		private Rectangle PadRect(double lowH, double uppH, double lowS, double uppS)
		{
			Size sz = picPad.ClientSize;
			// Hue maps onto x and saturation onto y, with high saturation at the top: on a 360 by
			// 256 pad, H 180 is x 180 and S 255 is y 0.
			int x1 = (int)Math.Round(Math.Min(lowH, uppH) * (sz.Width - 1) / H_MAX);
			int x2 = (int)Math.Round(Math.Max(lowH, uppH) * (sz.Width - 1) / H_MAX);
			int y1 = (int)Math.Round((SV_MAX - Math.Max(lowS, uppS)) * (sz.Height - 1) / SV_MAX);
			int y2 = (int)Math.Round((SV_MAX - Math.Min(lowS, uppS)) * (sz.Height - 1) / SV_MAX);
			return Rectangle.FromLTRB(x1, y1, x2, y2);
		}

		private void picPad_Paint(object sender, PaintEventArgs e)
		{
			Size sz = picPad.ClientSize;
			if( sz.Width <= 1 || sz.Height <= 1 )
				return;
			if( padImage == null )
			{
				// Built once per size with value fixed at 255, so the pad shows hue and saturation
				// only.
				padImage = new Bitmap(sz.Width, sz.Height);
				for( int y = 0; y < sz.Height; y++ )
					for( int x = 0; x < sz.Width; x++ )
						padImage.SetPixel(x, y, HsvToColor((double)x * H_MAX / (sz.Width - 1), SV_MAX - (double)y * SV_MAX / (sz.Height - 1), SV_MAX));
			}
			e.Graphics.DrawImage(padImage, 0, 0);
			// Drawing order is the pad, then the form's other areas, then this range in white,
			// then the marked colours as small black crosses on top.
			if( PaintColorPad != null )
				PaintColorPad(this, e);
			using( Pen pen = new Pen(Color.White, 2) )
				e.Graphics.DrawRectangle(pen, PadRect(values[H_LOW], values[H_UPP], values[S_LOW], values[S_UPP]));
			foreach( int[] p in protPoints )
			{
				Rectangle r = PadRect(p[0], p[0], p[1], p[1]);
				e.Graphics.DrawLine(Pens.Black, r.X - 3, r.Y, r.X + 3, r.Y);
				e.Graphics.DrawLine(Pens.Black, r.X, r.Y - 3, r.X, r.Y + 3);
			}
		}

		private void picValue_Paint(object sender, PaintEventArgs e)
		{
			Rectangle r = picValue.ClientRectangle;
			if( r.Width <= 1 || r.Height <= 1 )
				return;
			using( LinearGradientBrush brush = new LinearGradientBrush(r, Color.White, Color.Black, LinearGradientMode.Vertical) )
				e.Graphics.FillRectangle(brush, r);
			// Value 255 is at the top of the bar and 0 at the bottom, matching the white-to-black
			// gradient.
			int y1 = (SV_MAX - values[V_UPP]) * (r.Height - 1) / SV_MAX;
			int y2 = (SV_MAX - values[V_LOW]) * (r.Height - 1) / SV_MAX;
			using( Pen pen = new Pen(Color.Red, 2) )
				e.Graphics.DrawRectangle(pen, 1, y1, r.Width - 3, Math.Max(1, y2 - y1));
			foreach( int[] p in protPoints )
			{
				int y = (SV_MAX - p[2]) * (r.Height - 1) / SV_MAX;
				// Each marked colour's value is shown as a blue line across the bar.
				e.Graphics.DrawLine(Pens.Blue, 0, y, r.Width, y);
			}
		}

		private void pic_MouseDown(object sender, MouseEventArgs e)
		{
			if( e.Button != MouseButtons.Left )
				return;
			dragTarget = (PictureBox)sender;
			dragStart = e.Location;
			// Running the move handler at once gives a press without movement a single-point
			// range.
			pic_MouseMove(sender, e);
		}

		private void pic_MouseMove(object sender, MouseEventArgs e)
		{
			if( dragTarget != sender )
				return;
			Size sz = dragTarget.ClientSize;
			if( dragTarget == picPad )
			{
				// This uses integer arithmetic: on a 360-pixel-wide pad, x 100 gives hue 100 * 359
				// / 359 = 100. The two ends of the drag are ordered so that Low never exceeds Upp,
				// and y is inverted so the higher point of the drag sets the upper saturation.
				values[H_LOW] = Math.Max(0, Math.Min(H_MAX, Math.Min(dragStart.X, e.X) * H_MAX / Math.Max(1, sz.Width - 1)));
				values[H_UPP] = Math.Max(0, Math.Min(H_MAX, Math.Max(dragStart.X, e.X) * H_MAX / Math.Max(1, sz.Width - 1)));
				values[S_UPP] = Math.Max(0, Math.Min(SV_MAX, SV_MAX - Math.Min(dragStart.Y, e.Y) * SV_MAX / Math.Max(1, sz.Height - 1)));
				values[S_LOW] = Math.Max(0, Math.Min(SV_MAX, SV_MAX - Math.Max(dragStart.Y, e.Y) * SV_MAX / Math.Max(1, sz.Height - 1)));
			}
			else
			{
				values[V_UPP] = Math.Max(0, Math.Min(SV_MAX, SV_MAX - Math.Min(dragStart.Y, e.Y) * SV_MAX / Math.Max(1, sz.Height - 1)));
				values[V_LOW] = Math.Max(0, Math.Min(SV_MAX, SV_MAX - Math.Max(dragStart.Y, e.Y) * SV_MAX / Math.Max(1, sz.Height - 1)));
			}
			// Nothing is written while dragging; only the dragged picture is repainted.
			dragTarget.Invalidate();
		}

		private void pic_MouseUp(object sender, MouseEventArgs e)
		{
			if( dragTarget != sender )
				return;
			pic_MouseMove(sender, e);
			PictureBox target = dragTarget;
			dragTarget = null;
			// Indexes H_LOW through S_UPP cover both hue and saturation limits, so the pad writes
			// four values in one call.
			if( target == picPad )
				WriteRange(H_LOW, S_UPP);
			else
				WriteRange(V_LOW, V_UPP);
		}

		/// <summary>
		/// Marks the colour of the clicked pixel of the window's image. The image is the core's: it
		/// answers DataIdent written with the pixel (x * 65536 + y) with its colour, H * 65536 +
		/// S * 256 + V.
		/// </summary>
		private void ImageWindow_MouseDown(object sender, MouseEventArgs e)
		{
			if( e.Button != MouseButtons.Left || !IsBound || DataIdent.Length == 0 )
				return;
			Size size = imageWindow.GetImageSize();
			Point p = imageWindow.GetLawPoint(e.X, e.Y);
			// Clicks outside the image are ignored.
			if( p.X < 0 || p.Y < 0 || p.X >= size.Width || p.Y >= size.Height )
				return;
			// The pixel goes in as x * 65536 + y, so (10, 20) becomes 655380. The returned integer
			// is split into bytes for the mark: 120 * 65536 + 200 * 256 + 100 gives H 120, S 200,
			// V 100.
			int c = TrySetData(DataIdent, p.X * 65536 + p.Y);
			protPoints.Add(new int[] { c >> 16, (c >> 8) & 0xFF, c & 0xFF });
			if( autoSetting )
			{
				// Minimum and maximum start at opposite ends so the first mark sets both; entry i
				// of lo and hi becomes limits 2i and 2i + 1.
				int[] lo = { H_MAX, SV_MAX, SV_MAX }, hi = { 0, 0, 0 };
				foreach( int[] q in protPoints )
					for( int i = 0; i < 3; i++ )
					{
						lo[i] = Math.Min(lo[i], q[i]);
						hi[i] = Math.Max(hi[i], q[i]);
					}
				for( int i = 0; i < 3; i++ )
				{
					values[i * 2] = lo[i];
					values[i * 2 + 1] = hi[i];
				}
				WriteRange(H_LOW, V_UPP);
			}
			Refresh();
		}

		#endregion
	}
}
