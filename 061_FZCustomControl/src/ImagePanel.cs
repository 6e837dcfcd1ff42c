using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 画像付きパネル
	/// A container panel that draws PanelImage as its background (ImageDrawMode: Center keeps the
	/// image's size in the middle, Stretch fills the panel) and a one-pixel border in BorderColor
	/// (none when Empty).
	/// </summary>
	public class ImagePanel : System.Windows.Forms.Panel
	{
		private Image panelImage = null;
		private DrawMode imageDrawMode = DrawMode.Center;
		private Color borderColor = Color.Empty;
		private bool transparentBackground = false;

		public ImagePanel() : base()
		{
			SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.OptimizedDoubleBuffer
				| ControlStyles.AllPaintingInWmPaint | ControlStyles.ResizeRedraw, true);
		}

		public Image PanelImage
		{
			get { return panelImage; }
			set { panelImage = value; Invalidate(); }
		}

		public DrawMode ImageDrawMode
		{
			get { return imageDrawMode; }
			set { imageDrawMode = value; Invalidate(); }
		}

		public Color BorderColor
		{
			get { return borderColor; }
			set { borderColor = value; Invalidate(); }
		}

		/// <summary>
		/// When true the panel shows its parent's background instead of BackColor.
		/// </summary>
		public bool TransparentBackground
		{
			get { return transparentBackground; }
			set
			{
				transparentBackground = value;
				if( value )
					BackColor = Color.Transparent;
				Invalidate();
			}
		}

		protected override void OnPaintBackground(PaintEventArgs e)
		{
			base.OnPaintBackground(e);
			if( panelImage != null )
			{
				if( imageDrawMode == DrawMode.Stretch )
					e.Graphics.DrawImage(panelImage, ClientRectangle);
				else
					e.Graphics.DrawImage(panelImage, (ClientSize.Width - panelImage.Width) / 2, (ClientSize.Height - panelImage.Height) / 2, panelImage.Width, panelImage.Height);
			}
			if( !borderColor.IsEmpty )
			{
				using( Pen pen = new Pen(borderColor) )
					e.Graphics.DrawRectangle(pen, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1);
			}
		}
	}
}
