/*
 * A label that draws its own text with TextRenderer, aligned by TextAlign and wrapped at word
 * boundaries. When bound, GetDataProc replaces Text with the stored value. PasswordChar masks the
 * text only when drawn, and a disabled label draws in the system gray.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// ラベル。A bound label shows the stored text of its DataIdent; PasswordChar, when not
	/// '\0', is shown in place of each character.
	/// </summary>
	public class LabelEx : ControlBase
	{
		private ContentAlignment textAlign = ContentAlignment.TopLeft;
		private char passwordChar = '\0';

		public LabelEx() : base()
		{
			// Keeps the label out of the Tab order.
			TabStop = false;
		}

		public ContentAlignment TextAlign
		{
			get { return textAlign; }
			set { textAlign = value; Invalidate(); }
		}

		public char PasswordChar
		{
			get { return passwordChar; }
			set { passwordChar = value; Invalidate(); }
		}

		protected override void GetDataProc()
		{
			// Reads only when bound and a DataIdent is set, passing the current Text as GetData's
			// second argument.
			if( IsBound && DataIdent.Length > 0 )
				Text = GetData(DataIdent, Text);
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			string s = Text;
			// Each character becomes one PasswordChar, so "abc" draws as three copies.
			if( passwordChar != '\0' )
				s = new string(passwordChar, s.Length);
			TextFormatFlags flags = TextFormatFlags.WordBreak;
			// TopLeft, the default, adds no flag and relies on TextRenderer's top-left default.
			// Every case keeps WordBreak.
			switch( textAlign )
			{
				case ContentAlignment.TopCenter:	flags |= TextFormatFlags.HorizontalCenter; break;
				case ContentAlignment.TopRight:		flags |= TextFormatFlags.Right; break;
				case ContentAlignment.MiddleLeft:	flags |= TextFormatFlags.VerticalCenter; break;
				case ContentAlignment.MiddleCenter:	flags |= TextFormatFlags.VerticalCenter | TextFormatFlags.HorizontalCenter; break;
				case ContentAlignment.MiddleRight:	flags |= TextFormatFlags.VerticalCenter | TextFormatFlags.Right; break;
				case ContentAlignment.BottomLeft:	flags |= TextFormatFlags.Bottom; break;
				case ContentAlignment.BottomCenter:	flags |= TextFormatFlags.Bottom | TextFormatFlags.HorizontalCenter; break;
				case ContentAlignment.BottomRight:	flags |= TextFormatFlags.Bottom | TextFormatFlags.Right; break;
			}
			// The color is chosen at paint time, so a change to Enabled needs a repaint to show.
			Color fore = Enabled ? ForeColor : SystemColors.GrayText;
			TextRenderer.DrawText(e.Graphics, s, Font, ClientRectangle, fore, flags);
			base.OnPaint(e);
		}
	}
}
