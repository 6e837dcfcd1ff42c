/*
 * Drives a SetupImageWindow's magnification and origin from a navigator PictureBox, a rate label
 * and three buttons. A window pixel equals origin plus image point times magnification. Zoom and
 * ScrollTo solve that relation for origin so a chosen image point lands at the window centre,
 * while CenterPoint and the navigator paint invert it. Every change ends in UpdateView, which
 * writes ZoomRate and ZoomPos back to the window, refreshes the label and buttons, and repaints
 * the navigator.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// ズームブラウザ
	/// Zooms and pans the SetupImageWindow it is tied to (ImageWindow). The navigator on the left
	/// shows the whole image with the part the window shows framed; a click or drag there moves
	/// that part. "+" and "-" double and halve the zoom around the window's centre, "全体" fits
	/// the whole image. Whenever the window redraws, the browser follows its zoom and origin.
	/// </summary>
	public class ZoomBrowser : ControlBase
	{
		#region メンバ

		private SetupImageWindow imageWindow = null;
		/// <summary>
		/// Set by a left press on the navigator and cleared by any mouse-up; while set, each move
		/// recentres the window.
		/// </summary>
		private bool dragging = false;

		private PictureBox picNavi;
		private Button btnZoomIn;
		private Button btnZoomOut;
		private Button btnFit;
		private Label lblRate;

		/// <summary>
		/// Starting from 100%, four "+" clicks reach this cap and four "-" clicks reach the floor.
		/// </summary>
		private const double MAX_ZOOM = 16.0;
		private const double MIN_ZOOM = 1.0 / 16.0;

		#endregion

		public ZoomBrowser() : base()
		{
			InitializeComponent();
		}

		#region プロパティ・メソッド

		/// <summary>
		/// Window zoomed and panned by this browser.
		/// </summary>
		public SetupImageWindow ImageWindow
		{
			get { return imageWindow; }
			set
			{
				// Unhooks the previous window first so it no longer repaints this navigator.
				if( imageWindow != null )
					imageWindow.Invalidated -= new InvalidateEventHandler(ImageWindow_Invalidated);
				imageWindow = value;
				if( imageWindow != null )
					imageWindow.Invalidated += new InvalidateEventHandler(ImageWindow_Invalidated);
				UpdateView();
			}
		}

		/// <summary>
		/// Fits the whole image into the window.
		/// </summary>
		public void FitImage()
		{
			if( imageWindow == null )
				return;
			imageWindow.SetZoomFit();
			UpdateView();
		}

		#endregion

		#region ズーム・スクロール

		/// <summary>
		/// Sets the window's zoom, keeping the image point at the window's centre in place.
		/// </summary>
		private void Zoom(double mag)
		{
			if( imageWindow == null )
				return;
			// At 16x, "+" asks for 32, gets 16 back, and the view stays put.
			mag = Math.Max(MIN_ZOOM, Math.Min(MAX_ZOOM, mag));
			// Read before magnification changes, because CenterPoint divides by the current
			// magnification.
			PointF c = CenterPoint();
			// Example: a 400-wide window, centre image x of 100 and mag 2 give origin.X = 200 -
			// 200 = 0.
			imageWindow.origin = new Point((int)Math.Round(imageWindow.ClientSize.Width / 2.0 - c.X * mag), (int)Math.Round(imageWindow.ClientSize.Height / 2.0 - c.Y * mag));
			imageWindow.magnification = mag;
			UpdateView();
		}

		/// <summary>
		/// Moves the window so that image point p is at its centre.
		/// </summary>
		private void ScrollTo(PointF p)
		{
			if( imageWindow == null )
				return;
			// Only origin changes here; the magnification is reused as is.
			double mag = imageWindow.GetMagnification;
			imageWindow.origin = new Point((int)Math.Round(imageWindow.ClientSize.Width / 2.0 - p.X * mag), (int)Math.Round(imageWindow.ClientSize.Height / 2.0 - p.Y * mag));
			UpdateView();
		}

		/// <summary>
		/// Image point at the window's centre.
		/// </summary>
		private PointF CenterPoint()
		{
			double mag = imageWindow.GetMagnification;
			Point org = imageWindow.origin;
			// Example: width 400, origin.X -100 and mag 2 give (200 + 100) / 2 = 150.
			return new PointF((float)((imageWindow.ClientSize.Width / 2.0 - org.X) / mag), (float)((imageWindow.ClientSize.Height / 2.0 - org.Y) / mag));
		}

		/// <summary>
		/// Scale and offset that fit the image into the navigator.
		/// </summary>
		private void NaviScale(out float scale, out PointF offset)
		{
			Size img = imageWindow.GetImageSize();
			Rectangle r = picNavi.ClientRectangle;
			// The smaller ratio lets the whole image fit. A 200x100 navigator and a 400x100 image
			// give scale 0.5 and offset (0, 25).
			scale = Math.Min((float)r.Width / img.Width, (float)r.Height / img.Height);
			offset = new PointF((r.Width - img.Width * scale) / 2, (r.Height - img.Height * scale) / 2);
		}

		private void UpdateView()
		{
			if( imageWindow != null )
			{
				double mag = imageWindow.GetMagnification;
				PointF c = CenterPoint();
				imageWindow.ZoomRate = mag * 100.0;
				// The centre is truncated to whole image pixels.
				imageWindow.ZoomPosX = (int)c.X;
				imageWindow.ZoomPosY = (int)c.Y;
				lblRate.Text = ((int)Math.Round(mag * 100.0)).ToString() + "%";
			}
			else
			{
				lblRate.Text = "";
			}
			btnZoomIn.Enabled = imageWindow != null;
			btnZoomOut.Enabled = imageWindow != null;
			btnFit.Enabled = imageWindow != null;
			picNavi.Invalidate();
		}

		private void ImageWindow_Invalidated(object sender, InvalidateEventArgs e)
		{
			// Only the navigator frame is repainted here; the label and the ZoomRate and ZoomPos
			// values stay as they are.
			picNavi.Invalidate();
		}

		#endregion

		#region 画面

		private void InitializeComponent()
		{
			SuspendLayout();
			picNavi = new PictureBox();
			picNavi.Name = "picNavi";
			picNavi.BackColor = Color.Black;
			picNavi.BorderStyle = BorderStyle.FixedSingle;
			picNavi.Paint += new PaintEventHandler(picNavi_Paint);
			picNavi.MouseDown += new MouseEventHandler(picNavi_MouseDown);
			picNavi.MouseMove += new MouseEventHandler(picNavi_MouseMove);
			picNavi.MouseUp += new MouseEventHandler(picNavi_MouseUp);

			btnZoomIn = new Button();
			btnZoomIn.Name = "btnZoomIn";
			btnZoomIn.Text = "+";
			btnZoomIn.Click += new EventHandler(btnZoomIn_Click);
			btnZoomOut = new Button();
			btnZoomOut.Name = "btnZoomOut";
			btnZoomOut.Text = "-";
			btnZoomOut.Click += new EventHandler(btnZoomOut_Click);
			btnFit = new Button();
			btnFit.Name = "btnFit";
			btnFit.Text = "全体";
			btnFit.Click += new EventHandler(btnFit_Click);
			lblRate = new Label();
			lblRate.Name = "lblRate";
			lblRate.TextAlign = ContentAlignment.MiddleCenter;

			Controls.Add(picNavi);
			Controls.Add(btnZoomIn);
			Controls.Add(btnZoomOut);
			Controls.Add(btnFit);
			Controls.Add(lblRate);
			Size = new Size(290, 130);
			ResumeLayout(false);
			UpdateView();
		}

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			// lblRate is created after the other child controls, so a non-null value means all of
			// them exist.
			if( lblRate == null )
				return;
			int w = ClientSize.Width, h = ClientSize.Height, gap = 4;
			// With a 290x130 client: bw 90, navigator 188 wide, and four rows 27 high in the
			// column at x 196.
			int bw = Math.Min(90, w / 3);
			int naviW = w - bw - 3 * gap;
			picNavi.SetBounds(gap, gap, naviW, h - 2 * gap);
			int x = naviW + 2 * gap;
			int bh = (h - 5 * gap) / 4;
			lblRate.SetBounds(x, gap, bw, bh);
			btnZoomIn.SetBounds(x, gap + (bh + gap), bw, bh);
			btnZoomOut.SetBounds(x, gap + 2 * (bh + gap), bw, bh);
			btnFit.SetBounds(x, gap + 3 * (bh + gap), bw, bh);
		}

		private void picNavi_Paint(object sender, PaintEventArgs e)
		{
			if( imageWindow == null )
				return;
			float scale;
			PointF off;
			NaviScale(out scale, out off);
			Size img = imageWindow.GetImageSize();
			using( Pen pen = new Pen(Color.Gray) )
				e.Graphics.DrawRectangle(pen, off.X, off.Y, img.Width * scale, img.Height * scale);
			// ウィンドウに見えている範囲
			double mag = imageWindow.GetMagnification;
			Point org = imageWindow.origin;
			// The window's top-left corner in image coordinates is minus origin over
			// magnification.
			float x = (float)(-org.X / mag), y = (float)(-org.Y / mag);
			float vw = (float)(imageWindow.ClientSize.Width / mag), vh = (float)(imageWindow.ClientSize.Height / mag);
			using( Pen pen = new Pen(Color.Yellow, 2) )
				e.Graphics.DrawRectangle(pen, off.X + x * scale, off.Y + y * scale, vw * scale, vh * scale);
		}

		private void picNavi_MouseDown(object sender, MouseEventArgs e)
		{
			if( imageWindow == null || e.Button != MouseButtons.Left )
				return;
			dragging = true;
			// A plain click, with no drag, still recentres on the clicked point.
			picNavi_MouseMove(sender, e);
		}

		private void picNavi_MouseMove(object sender, MouseEventArgs e)
		{
			if( !dragging )
				return;
			float scale;
			PointF off;
			NaviScale(out scale, out off);
			// Guards the divisions in the next line.
			if( scale <= 0 )
				return;
			// Undoes the offset and scale from NaviScale, turning a navigator pixel into an image
			// point.
			ScrollTo(new PointF((e.X - off.X) / scale, (e.Y - off.Y) / scale));
		}

		private void picNavi_MouseUp(object sender, MouseEventArgs e)
		{
			dragging = false;
		}

		private void btnZoomIn_Click(object sender, EventArgs e)
		{
			if( imageWindow != null )
				Zoom(imageWindow.GetMagnification * 2.0);
		}

		private void btnZoomOut_Click(object sender, EventArgs e)
		{
			if( imageWindow != null )
				Zoom(imageWindow.GetMagnification / 2.0);
		}

		private void btnFit_Click(object sender, EventArgs e)
		{
			FitImage();
		}

		#endregion
	}
}
