using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 設定画面の画像表示ウィンドウ
	/// Shows a unit's measurement image through FZ_FormBase's ImageWindowS (which hands unit, sub
	/// image, zoom and origin to the core on every change, paint and resize), and draws over it the
	/// figures of its unit, the frame and whatever the form draws in DisplayUpdate. The image is
	/// shown at magnification around origin: a point (x, y) of the image lies at
	/// (origin.X + x * magnification, origin.Y + y * magnification) of the window. Where the core
	/// draws no image the window shows its BackColor.
	/// </summary>
	public class SetupImageWindow : FZ_FormBase.ImageWindowS
	{
		#region メンバ

		private Color drawColor = Color.Green;
		private int drawWidth = 2;
		private Color frameColor = Color.LightBlue;
		private bool frameVisible = false;
		private uint frameWidth = 2;
		private bool focused = false;
		private Image image = null;
		private Image imageGraphic = null;
		private bool transparentBackground = false;
		private int zoomPosX = 0;
		private int zoomPosY = 0;
		private double zoomRate = 100.0;

		/// <summary>
		/// Graphics of the paint in progress; DrawLine draws there while DisplayUpdate runs.
		/// </summary>
		private Graphics paintGraphics = null;

		/// <summary>
		/// Figure numbers of this window's unit that are drawn over the image, with the
		/// FigureSetControl that registered each (it draws its own figure while it edits).
		/// </summary>
		private Hashtable figures = new Hashtable();

		/// <summary>
		/// Raised during each redraw after the image and the figures are drawn, so that the form
		/// can draw its own marks with DrawLine.
		/// </summary>
		public event EventHandler DisplayUpdate;

		#endregion

		public SetupImageWindow() : base()
		{
			SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
		}

		#region 表示プロパティ (ユニット・サブ画像・倍率・原点)

		/// <summary>
		/// Unit whose image and figures are shown (-1: none yet; the form sets its unit on load).
		/// </summary>
		public new int unitNo
		{
			get { return base.unitNo; }
			set { base.unitNo = value; Invalidate(); }
		}

		/// <summary>
		/// Which sub-image or setup drawing of the unit is shown.
		/// </summary>
		public new int subNo
		{
			get { return base.subNo; }
			set { base.subNo = value; Invalidate(); }
		}

		/// <summary>
		/// Zoom asked for; -1 lets the core fit the image (GetMagnification gives the zoom in use).
		/// </summary>
		public new double magnification
		{
			get { return base.magnification; }
			set { base.magnification = value; Invalidate(); }
		}

		/// <summary>
		/// Window position of the image's top-left corner.
		/// </summary>
		public new Point origin
		{
			get { return base.origin; }
			set { base.origin = value; base.Redraw(); Invalidate(); }
		}

		/// <summary>
		/// Live (through) display of the camera image.
		/// </summary>
		public new bool throughDisp
		{
			get { return base.throughDisp; }
			set { base.throughDisp = value; Invalidate(); }
		}

		/// <summary>
		/// Zoom in use: the value the core gave back for the last magnification, 1 before any.
		/// </summary>
		public new double GetMagnification
		{
			get { return base.GetMagnification(); }
		}

		#endregion

		#region 描画プロパティ

		public Color DrawColor
		{
			get { return drawColor; }
			set { drawColor = value; Invalidate(); }
		}

		public int DrawWidth
		{
			get { return drawWidth; }
			set { drawWidth = value; Invalidate(); }
		}

		public Color FrameColor
		{
			get { return frameColor; }
			set { frameColor = value; Invalidate(); }
		}

		public bool FrameVisible
		{
			get { return frameVisible; }
			set { frameVisible = value; Invalidate(); }
		}

		public uint FrameWidth
		{
			get { return frameWidth; }
			set { frameWidth = value; Invalidate(); }
		}

		/// <summary>
		/// Marks the window as the one being worked on; a focused window shows its frame.
		/// </summary>
		public new bool Focused
		{
			get { return focused; }
			set { focused = value; Invalidate(); }
		}

		/// <summary>
		/// Image drawn at the image position instead of the core's, when set.
		/// </summary>
		public Image Image
		{
			get { return image; }
			set { image = value; Invalidate(); }
		}

		/// <summary>
		/// Graphic drawn over the image at the image position, when set.
		/// </summary>
		public Image ImageGraphic
		{
			get { return imageGraphic; }
			set { imageGraphic = value; Invalidate(); }
		}

		public bool TransparentBackground
		{
			get { return transparentBackground; }
			set { transparentBackground = value; }
		}

		public int ZoomPosX
		{
			get { return zoomPosX; }
			set { zoomPosX = value; }
		}

		public int ZoomPosY
		{
			get { return zoomPosY; }
			set { zoomPosY = value; }
		}

		/// <summary>
		/// Zoom in percent.
		/// </summary>
		public double ZoomRate
		{
			get { return zoomRate; }
			set { zoomRate = value; }
		}

		#endregion

		#region メソッド

		/// <summary>
		/// Image coordinates of a window point (mouse position).
		/// </summary>
		public Point GetLawPoint(int x, int y)
		{
			double mag = GetMagnification;
			Point org = base.origin;
			return new Point((int)Math.Floor((x - org.X) / mag), (int)Math.Floor((y - org.Y) / mag));
		}

		/// <summary>
		/// Window point of an image point.
		/// </summary>
		internal PointF ToWindow(double x, double y)
		{
			double mag = GetMagnification;
			Point org = base.origin;
			return new PointF((float)(org.X + x * mag), (float)(org.Y + y * mag));
		}

		/// <summary>
		/// Size of the unit's measurement image (640 x 480 when the core gives none).
		/// </summary>
		internal Size GetImageSize()
		{
			int sx = 0, sy = 0;
			int ret = -1;
			if( base.unitNo >= 0 && !SharedClass.DesignMode() )
			{
				try{ ret = FZ_FormBase.FZ_FormBase.GetImageSize(base.unitNo, 0, ref sx, ref sy); }
				catch{ ret = -1; }
			}
			if( ret != 0 || sx <= 0 || sy <= 0 )
			{
				sx = 640;
				sy = 480;
			}
			return new Size(sx, sy);
		}

		/// <summary>
		/// Zooms so that the whole image fits the window, centred.
		/// </summary>
		public void SetZoomFit()
		{
			Size img = GetImageSize();
			if( ClientSize.Width <= 0 || ClientSize.Height <= 0 )
				return;
			double mag = Math.Min((double)ClientSize.Width / img.Width, (double)ClientSize.Height / img.Height);
			base.origin = new Point((int)((ClientSize.Width - img.Width * mag) / 2), (int)((ClientSize.Height - img.Height * mag) / 2));
			magnification = mag;
		}

		/// <summary>
		/// Draws a line between two image points in DrawColor/DrawWidth, on the redraw in
		/// progress (inside DisplayUpdate) or else straight onto the window.
		/// </summary>
		public void DrawLine(double x1, double y1, double x2, double y2)
		{
			Graphics g = paintGraphics;
			bool own = false;
			if( g == null )
			{
				if( !IsHandleCreated )
					return;
				g = CreateGraphics();
				own = true;
			}
			try
			{
				using( Pen pen = new Pen(drawColor, drawWidth) )
				{
					g.DrawLine(pen, ToWindow(x1, y1), ToWindow(x2, y2));
				}
			}
			finally
			{
				if( own )
					g.Dispose();
			}
		}

		#endregion

		#region 図形の登録

		/// <summary>
		/// Registers a figure number of this window's unit to draw; owner draws it itself while
		/// it edits.
		/// </summary>
		internal void AddFigure(int figureNo, FigureSetControl owner)
		{
			figures[figureNo] = owner;
			Invalidate();
		}

		internal void RemoveFigure(int figureNo, FigureSetControl owner)
		{
			if( figures.ContainsKey(figureNo) && figures[figureNo] == owner )
				figures.Remove(figureNo);
			Invalidate();
		}

		#endregion

		/// <summary>
		/// Live display is switched off first: its timer would otherwise go on asking for the
		/// handle of the disposed window.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if( disposing && base.throughDisp )
				base.throughDisp = false;
			base.Dispose(disposing);
		}

		#region 描画

		protected override void OnPaintBackground(PaintEventArgs e)
		{
			using( SolidBrush brush = new SolidBrush(BackColor) )
			{
				e.Graphics.FillRectangle(brush, ClientRectangle);
			}
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			// The core draws the unit's image into the window.
			base.OnPaint(e);
			if( SharedClass.DesignMode() )
				return;

			double mag = GetMagnification;
			Point org = base.origin;
			if( image != null )
				e.Graphics.DrawImage(image, org.X, org.Y, (float)(image.Width * mag), (float)(image.Height * mag));
			if( imageGraphic != null )
				e.Graphics.DrawImage(imageGraphic, org.X, org.Y, (float)(imageGraphic.Width * mag), (float)(imageGraphic.Height * mag));

			// 登録図形
			foreach( DictionaryEntry entry in figures )
			{
				FigureSetControl owner = entry.Value as FigureSetControl;
				if( owner != null && owner.DrawsOn(this) )
					continue;
				int[] data = new int[1];
				int type = 0;
				if( base.unitNo < 0 )
					continue;
				try{ FZ_FormBase.FZ_FormBase.GetUnitFigure(base.unitNo, (int)entry.Key, ref type, ref data); }
				catch{ continue; }
				FigureSetControl.DrawFigure(e.Graphics, this, FigureSetControl.ReadFigure(data), -1, drawColor, drawWidth);
			}
			// 編集中の図形
			foreach( DictionaryEntry entry in figures )
			{
				FigureSetControl owner = entry.Value as FigureSetControl;
				if( owner != null && owner.DrawsOn(this) )
					owner.DrawEditing(e.Graphics, this);
			}

			paintGraphics = e.Graphics;
			try
			{
				if( DisplayUpdate != null )
					DisplayUpdate(this, EventArgs.Empty);
			}
			finally
			{
				paintGraphics = null;
			}

			if( frameVisible || focused )
			{
				using( Pen pen = new Pen(frameColor, frameWidth) )
				{
					pen.Alignment = System.Drawing.Drawing2D.PenAlignment.Inset;
					e.Graphics.DrawRectangle(pen, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1);
				}
			}
		}

		#endregion
	}
}
