using System.Drawing;
using System.Drawing.Drawing2D;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// UnitListItem
	/// </summary>
	public class UnitListItem : System.ComponentModel.Component
	{
		private string text = string.Empty;
		private string subtext = string.Empty;
		private Font font;
		private Font subtextFont;
		private Color foreColor;
		private Color subtextColor;
		internal ImageList imageList = null;
		private UnitFlow parent;
		private bool indicator = false;
		/// <summary>
		/// Stays -1 until an image index is given by a constructor or the ImageIndex property.
		/// </summary>
		private int imageIndex = -1;
		private bool buttonState = false;

		/// <summary>
		/// UnitListItem
		/// </summary>
		public UnitListItem() : base()
		{
			// Each item creates its own fonts; the subtext font is the same face in bold.
			font = new Font("MS UI Gothic", 9, FontStyle.Regular);
			subtextFont = new Font("MS UI Gothic", 9, FontStyle.Bold);
			foreColor = SystemColors.WindowText;
			subtextColor = SystemColors.WindowText;
		}

		/// <summary>
		/// UnitListItem
		/// </summary>
		/// <param name="text">text</param>
		public UnitListItem(string text) : this()
		{
			this.text = text;
		}

		/// <summary>
		/// UnitListItem
		/// </summary>
		/// <param name="text">text</param>
		/// <param name="imageIndex">imageIndex</param>
		public UnitListItem(string text, int imageIndex) : this()
		{
			this.text = text;
			this.imageIndex = imageIndex;
		}

		/// <summary>
		/// UnitListItem
		/// </summary>
		/// <param name="text">text</param>
		/// <param name="subtext">subtext</param>
		public UnitListItem(string text, string subtext) : this()
		{
			this.text = text;
			this.subtext = subtext;
		}

		/// <summary>
		/// UnitListItem
		/// </summary>
		/// <param name="text">text</param>
		/// <param name="subtext">subtext</param>
		/// <param name="imageIndex">imageIndex</param>
		public UnitListItem(string text, string subtext, int imageIndex) : this()
		{
			this.text = text;
			this.subtext = subtext;
			this.imageIndex = imageIndex;
		}

		/// <summary>
		/// Text
		/// </summary>
		public string Text
		{
			get
			{
				return text;
			}
			set
			{
				// Every drawn property repaints the owning UnitFlow when the item has one. An item
				// that is not yet attached only stores the value.
				text = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// SubText
		/// </summary>
		public string SubText
		{
			get
			{
				return subtext;
			}
			set
			{
				subtext = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// Font
		/// </summary>
		public Font Font
		{
			get
			{
				return font;
			}
			set
			{
				font = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// SubtextFont
		/// </summary>
		public Font SubtextFont
		{
			get
			{
				return subtextFont;
			}
			set
			{
				subtextFont = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// ForeColor
		/// </summary>
		public Color ForeColor
		{
			get
			{
				return foreColor;
			}
			set
			{
				foreColor = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// SubtextColor
		/// </summary>
		public Color SubtextColor
		{
			get
			{
				return subtextColor;
			}
			set
			{
				subtextColor = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// Indicator
		/// </summary>
		public bool Indicator
		{
			get
			{
				return indicator;
			}
			set
			{
				indicator = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// ImageList
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		public ImageList ImageList
		{
			get
			{
				return imageList;
			}
			// Unlike the other properties, changing the image list does not repaint the owning
			// list.
			set
			{
				imageList = value;
			}
		}

		/// <summary>
		/// ImageIndex
		/// </summary>
		public int ImageIndex
		{
			get
			{
				return imageIndex;
			}
			set
			{
				imageIndex = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// ToString
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Advanced)]
		public override string ToString()
		{
			// Returns Text so that any place converting the item to a string shows its caption.
			return Text;
		}

		/// <summary>
		/// ButtonState
		/// </summary>
		internal bool ButtonState
		{
			get
			{
				return buttonState;
			}
			// Internal, so only code in this assembly can set it. A change repaints the owning
			// list.
			set
			{
				buttonState = value;
				if( parent != null )
				{
					parent.Invalidate();
				}
			}
		}

		/// <summary>
		/// Parent
		/// </summary>
		internal UnitFlow Parent
		{
			get
			{
				return parent;
			}
			set
			{
				// Set without repainting; a newly attached item shows on the list's next repaint.
				parent = value;
			}
		}
	}	
} // of namespace
