/*
 * Two NumericBoxes separated by a "～" label hold a lower and an upper limit, each bound to its own
 * data ident. A change in either box passes through Write, which calls OnBoxChanged, writes the
 * value back unless StopChangeEvent is set, shows the stored value without raising the change
 * again, and marks the box red when the value is rejected. Only then are the side-specific event
 * and ValueChanged raised. GetDataProc fills both boxes from the held data through ShowHeld.
 * Derived classes hook in through LayoutBoxes, ShowHeld, Write and OnBoxChanged.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 上下限設定。Two value boxes, LowValue and UppValue, bound to DataIdentLow and
	/// DataIdentUpp. Each change is written back when bound and reported by ValueChangedLow or
	/// ValueChangedUpp and by ValueChanged, unless StopChangeEvent is set.
	/// </summary>
	public class LimitBox : ControlBase
	{
		protected NumericBox numLow;
		protected NumericBox numUpp;
		private Label lblSeparator;
		private string dataIdentLow = "";
		private string dataIdentUpp = "";
		private ARRAYSTYLE arrayMode = ARRAYSTYLE.Normal;

		public event EventHandler ValueChanged;
		public event EventHandler ValueChangedLow;
		public event EventHandler ValueChangedUpp;

		public LimitBox() : base()
		{
			numLow = new NumericBox();
			numUpp = new NumericBox();
			// The child boxes keep raising their own changes, and the LimitBox's StopChangeEvent
			// is checked later, in Write.
			numLow.StopChangeEvent = false;
			numUpp.StopChangeEvent = false;
			numLow.ValueChanged += new EventHandler(numLow_ValueChanged);
			numUpp.ValueChanged += new EventHandler(numUpp_ValueChanged);
			lblSeparator = new Label();
			lblSeparator.Text = "～";
			lblSeparator.TextAlign = ContentAlignment.MiddleCenter;
			lblSeparator.BackColor = Color.Transparent;
			Controls.Add(numLow);
			Controls.Add(lblSeparator);
			Controls.Add(numUpp);
			Size = new Size(256, 20);
		}

		#region プロパティ

		public double LowValue
		{
			get { return numLow.Value; }
			set { numLow.Value = value; }
		}

		public double UppValue
		{
			get { return numUpp.Value; }
			set { numUpp.Value = value; }
		}

		/// <summary>
		/// The getter reads the lower box only. The setter sets both boxes, so the two stay equal.
		/// </summary>
		public virtual double MaxValue
		{
			get { return numLow.MaxValue; }
			set { numLow.MaxValue = value; numUpp.MaxValue = value; }
		}

		public virtual double MinValue
		{
			get { return numLow.MinValue; }
			set { numLow.MinValue = value; numUpp.MinValue = value; }
		}

		public virtual int DecimalDigits
		{
			get { return numLow.DecimalDigits; }
			set { numLow.DecimalDigits = value; numUpp.DecimalDigits = value; }
		}

		public string DataIdentLow
		{
			get { return dataIdentLow; }
			set
			{
				dataIdentLow = value == null ? "" : value;
				// At run time, once a parent form is known, changing the ident reads the held
				// value again at once.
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

		public ARRAYSTYLE ArrayMode
		{
			get { return arrayMode; }
			set { arrayMode = value; }
		}

		#endregion

		/// <summary>
		/// Lays out the value boxes in the given height from the top.
		/// </summary>
		protected void LayoutBoxes(int height)
		{
			// Example: with Width 256, w = 116; numLow takes 0 to 116, the separator 116 to 140,
			// and numUpp the remaining 116. An odd width gives the extra pixel to numUpp, and
			// Math.Max keeps w from going negative.
			int sep = 24;
			int w = Math.Max(0, (Width - sep) / 2);
			numLow.SetBounds(0, 0, w, height);
			lblSeparator.SetBounds(w, 0, sep, height);
			numUpp.SetBounds(w + sep, 0, Width - w - sep, height);
		}

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			// Skips laying out the boxes while numUpp is not yet created. The row height is capped
			// at 22.
			if( numUpp != null )
				LayoutBoxes(Math.Min(Height, 22));
		}

		protected override void GetDataProc()
		{
			if( !IsBound )
				return;
			// Each side is read only when its ident is non-empty, with the box's current value
			// passed as GetData's second argument.
			if( dataIdentLow.Length > 0 )
				ShowHeld(numLow, GetData(dataIdentLow, numLow.Value));
			if( dataIdentUpp.Length > 0 )
				ShowHeld(numUpp, GetData(dataIdentUpp, numUpp.Value));
		}

		protected virtual void ShowHeld(NumericBox box, double v)
		{
			// With the box's StopChangeEvent set, setting Value does not write back or raise
			// ValueChanged, so showing a stored value cannot loop through Write.
			box.StopChangeEvent = true;
			box.Value = v;
			box.StopChangeEvent = false;
		}

		private void numLow_ValueChanged(object sender, EventArgs e)
		{
			// Events fire only when Write returns true: the side-specific event first, then
			// ValueChanged.
			if( Write(numLow, dataIdentLow) )
			{
				if( ValueChangedLow != null ) ValueChangedLow(this, EventArgs.Empty);
				if( ValueChanged != null ) ValueChanged(this, EventArgs.Empty);
			}
		}

		private void numUpp_ValueChanged(object sender, EventArgs e)
		{
			if( Write(numUpp, dataIdentUpp) )
			{
				if( ValueChangedUpp != null ) ValueChangedUpp(this, EventArgs.Empty);
				if( ValueChanged != null ) ValueChanged(this, EventArgs.Empty);
			}
		}

		/// <summary>
		/// Writes one box back; false while StopChangeEvent holds changes.
		/// </summary>
		protected virtual bool Write(NumericBox box, string ident)
		{
			// OnBoxChanged runs before the StopChangeEvent check, so derived views follow every
			// change, including held ones.
			OnBoxChanged();
			if( StopChangeEvent )
				return false;
			bool rejected;
			// The stored value, which may differ from the typed one, is shown through ShowHeld.
			// The box is then colored by whether the unit rejected the value.
			double stored = WriteBack(ident, box.Value, out rejected);
			ShowHeld(box, stored);
			box.SetError(rejected);
			return true;
		}

		/// <summary>
		/// Called whenever one of the values changed, also while StopChangeEvent is set.
		/// </summary>
		protected virtual void OnBoxChanged()
		{
		}
	}
}
