/*
 * Draws a panel with a coloured frame and a title set into its top edge. The frame is lowered by
 * half the title height so the text sits on the line, and the title strip is filled to hide the
 * frame behind it. FormLink finds the enclosing form and calls ParentForm_Load when it loads,
 * which replaces TitleText through TextIdent. With TransparentBackground, the parent's background
 * is painted under the panel. Most appearance setters repaint at once.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 枠とタイトル付きのパネル。TextIdent localises TitleText when the form loads.
	/// </summary>
	public class GroupPanel : System.Windows.Forms.Panel
	{
		private FormLink link;
		private string titleText = "";
		private Font titleFont = null;
		private Color titleColor = SystemColors.WindowText;
		private Color frameColor = Color.RoyalBlue;
		private int frameWidth = 2;
		private string textIdent = "";
		private bool transparentBackground = false;

		public GroupPanel() : base()
		{
			// ResizeRedraw repaints the whole frame after a resize, not just the newly exposed
			// strip.
			SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint, true);
			// FormLink keeps searching as the panel is moved into a parent chain, so it works when
			// the panel is created before its form.
			link = new FormLink(this, new EventHandler(ParentForm_Load));
		}

		public string TitleText
		{
			get { return titleText; }
			set { titleText = value == null ? "" : value; Invalidate(); }
		}

		public Font TitleFont
		{
			// With no font of its own, the title uses the panel's Font.
			get { return titleFont != null ? titleFont : Font; }
			set { titleFont = value; Invalidate(); }
		}

		public Color TitleColor
		{
			get { return titleColor; }
			set { titleColor = value; Invalidate(); }
		}

		public Color FrameColor
		{
			get { return frameColor; }
			set { frameColor = value; Invalidate(); }
		}

		public int FrameWidth
		{
			get { return frameWidth; }
			set { frameWidth = value; Invalidate(); }
		}

		public string TextIdent
		{
			get { return textIdent; }
			set { textIdent = value == null ? "" : value; }
		}

		public bool TransparentBackground
		{
			get { return transparentBackground; }
			set { transparentBackground = value; Invalidate(); }
		}

		private void ParentForm_Load(object sender, EventArgs e)
		{
			// This runs only when TextIdent is set, and the current title is passed as the second
			// argument.
			if( textIdent.Length > 0 )
				TitleText = FZInterface.GetText(link.Form, textIdent, titleText);
		}

		protected override void OnPaintBackground(PaintEventArgs e)
		{
			if( transparentBackground && Parent != null )
			{
				System.Drawing.Drawing2D.GraphicsState state = e.Graphics.Save();
				// Shifting by the panel's position lets the parent paint its background in its own
				// coordinates, clipped to the panel's bounds. The saved state is restored so the
				// frame and title are drawn normally.
				e.Graphics.TranslateTransform(-Left, -Top);
				InvokePaintBackground(Parent, new PaintEventArgs(e.Graphics, new Rectangle(Left, Top, Width, Height)));
				e.Graphics.Restore(state);
				return;
			}
			base.OnPaintBackground(e);
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			Graphics g = e.Graphics;
			Size ts = titleText.Length > 0 ? TextRenderer.MeasureText(titleText, TitleFont) : Size.Empty;
			// Half the title height: a 16-pixel title puts the frame top at 8. An empty title
			// gives 0 and the frame sits at the top edge.
			int top = ts.Height / 2;
			if( frameWidth > 0 )
			{
				using( Pen pen = new Pen(frameColor, frameWidth) )
				{
					// The pen is centred on the line, so offsetting by half its width keeps the
					// stroke inside: width 2 gives a rectangle from (1, top+1) of size (Width-2,
					// Height-top-2).
					float half = frameWidth / 2f;
					g.DrawRectangle(pen, half, top + half, Width - frameWidth, Height - top - frameWidth);
				}
			}
			if( titleText.Length > 0 )
			{
				Rectangle trc = new Rectangle(8, 0, ts.Width, ts.Height);
				// The title strip starting at x 8 is filled with BackColor, or the parent's colour
				// when BackColor is transparent, to blank out the frame behind the text.
				using( SolidBrush back = new SolidBrush(BackColor == Color.Transparent && Parent != null ? Parent.BackColor : BackColor) )
					g.FillRectangle(back, trc);
				TextRenderer.DrawText(g, titleText, TitleFont, trc, titleColor, TextFormatFlags.Left);
			}
			base.OnPaint(e);
		}
	}
}
