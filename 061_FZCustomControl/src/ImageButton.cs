using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 画像ボタン。Draws ImageEnabledOFF normally, ImageEnabledON while pressed and
	/// ImageDisabled when disabled (a plain raised/sunk face where no image is set), then the
	/// icon and the text.
	/// </summary>
	public class ImageButton : ControlBase
	{
		private ButtonStyle buttonStyle = ButtonStyle.PushButton;
		private ContentAlignment textAlign = ContentAlignment.MiddleCenter;
		private Color borderColor = Color.Empty;
		private ContextMenu dropDownMenu = null;
		private Image icon = null;
		private Image iconDisabled = null;
		private Image imageEnabledON = null;
		private Image imageEnabledOFF = null;
		private Image imageDisabled = null;
		private bool pressed = false;

		public ImageButton() : base()
		{
			// A click leaves the focus where it is (keys of the on-screen keyboards type into
			// the focused text box).
			SetStyle(ControlStyles.Selectable, false);
		}

		#region プロパティ

		public ButtonStyle ButtonStyle
		{
			get { return buttonStyle; }
			set { buttonStyle = value; Invalidate(); }
		}

		public ContentAlignment TextAlign
		{
			get { return textAlign; }
			set { textAlign = value; Invalidate(); }
		}

		public Color BorderColor
		{
			get { return borderColor; }
			set { borderColor = value; Invalidate(); }
		}

		/// <summary>
		/// Menu shown under the button when it is clicked.
		/// </summary>
		public ContextMenu DropDownMenu
		{
			get { return dropDownMenu; }
			set { dropDownMenu = value; }
		}

		public Image Icon
		{
			get { return icon; }
			set { icon = value; Invalidate(); }
		}

		public Image IconDisabled
		{
			get { return iconDisabled; }
			set { iconDisabled = value; Invalidate(); }
		}

		public Image ImageEnabledON
		{
			get { return imageEnabledON; }
			set { imageEnabledON = value; Invalidate(); }
		}

		public Image ImageEnabledOFF
		{
			get { return imageEnabledOFF; }
			set { imageEnabledOFF = value; Invalidate(); }
		}

		public Image ImageDisabled
		{
			get { return imageDisabled; }
			set { imageDisabled = value; Invalidate(); }
		}

		#endregion

		/// <summary>
		/// Callers identify these buttons by this string (sender.ToString).
		/// </summary>
		public override string ToString()
		{
			return "FZ_CustomControl.ImageButton";
		}

		#region マウス

		protected override void OnMouseDown(MouseEventArgs e)
		{
			if( e.Button == MouseButtons.Left )
			{
				pressed = true;
				Invalidate();
			}
			base.OnMouseDown(e);
		}

		protected override void OnMouseUp(MouseEventArgs e)
		{
			if( pressed )
			{
				pressed = false;
				Invalidate();
			}
			base.OnMouseUp(e);
		}

		protected override void OnClick(EventArgs e)
		{
			// The click leaves the focus in a box being typed into, so its value is taken here,
			// before the button's handler reads it.
			Form form = FindForm();
			if( form != null )
				NumericBox.CommitFocused(form);
			base.OnClick(e);
			if( dropDownMenu != null )
				dropDownMenu.Show(this, new Point(0, Height));
		}

		#endregion

		protected override void OnPaint(PaintEventArgs e)
		{
			Graphics g = e.Graphics;
			Rectangle rc = ClientRectangle;
			Image face = !Enabled ? imageDisabled : (pressed ? imageEnabledON : imageEnabledOFF);
			if( face != null )
				g.DrawImage(face, rc);
			else
				ControlPaint.DrawButton(g, rc, !Enabled ? System.Windows.Forms.ButtonState.Inactive
					: (pressed ? System.Windows.Forms.ButtonState.Pushed : System.Windows.Forms.ButtonState.Normal));

			Image ic = Enabled ? icon : (iconDisabled != null ? iconDisabled : icon);
			if( ic != null )
				g.DrawImage(ic, (Width - ic.Width) / 2, (Height - ic.Height) / 2, ic.Width, ic.Height);

			TextFormatFlags flags = TextFormatFlags.WordBreak;
			switch( textAlign )
			{
				case ContentAlignment.TopLeft:		break;
				case ContentAlignment.TopCenter:	flags |= TextFormatFlags.HorizontalCenter; break;
				case ContentAlignment.TopRight:		flags |= TextFormatFlags.Right; break;
				case ContentAlignment.MiddleLeft:	flags |= TextFormatFlags.VerticalCenter; break;
				case ContentAlignment.MiddleRight:	flags |= TextFormatFlags.VerticalCenter | TextFormatFlags.Right; break;
				case ContentAlignment.BottomLeft:	flags |= TextFormatFlags.Bottom; break;
				case ContentAlignment.BottomCenter:	flags |= TextFormatFlags.Bottom | TextFormatFlags.HorizontalCenter; break;
				case ContentAlignment.BottomRight:	flags |= TextFormatFlags.Bottom | TextFormatFlags.Right; break;
				default:	flags |= TextFormatFlags.VerticalCenter | TextFormatFlags.HorizontalCenter; break;
			}
			Rectangle trc = rc;
			if( pressed ) trc.Offset(1, 1);
			TextRenderer.DrawText(g, Text, Font, trc, Enabled ? ForeColor : SystemColors.GrayText, flags);

			if( borderColor != Color.Empty )
			{
				using( Pen pen = new Pen(borderColor) )
					g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1);
			}
			base.OnPaint(e);
		}
	}
}
