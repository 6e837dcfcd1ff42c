using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 数値入力ボックス。Value (also called Measurement) is shown with DecimalDigits; a typed
	/// value is taken on Enter, when the box loses focus or when an ImageButton is clicked, limited to MinValue..MaxValue. Each
	/// change is written back when bound (red when the unit refuses it) and reported by
	/// ValueChanged, unless StopChangeEvent is set.
	/// </summary>
	public class NumericBox : ControlBase
	{
		private TextBox txtValue;
		private double value = 0;
		private double maxValue = 100;
		private double minValue = 0;
		private int decimalDigits = 0;

		public event EventHandler ValueChanged;

		public NumericBox() : base()
		{
			txtValue = new TextBox();
			txtValue.Dock = DockStyle.Fill;
			txtValue.TextAlign = HorizontalAlignment.Right;
			txtValue.KeyDown += new KeyEventHandler(txtValue_KeyDown);
			txtValue.Leave += new EventHandler(txtValue_Leave);
			txtValue.Click += new EventHandler(txtValue_Click);
			Controls.Add(txtValue);
			Size = new Size(120, 20);
			ShowValue();
		}

		#region プロパティ

		public double Value
		{
			get { return value; }
			set
			{
				if( value == this.value )
					return;
				this.value = value;
				ShowValue();
				Changed();
			}
		}

		public double Measurement
		{
			get { return Value; }
			set { Value = value; }
		}

		public double MaxValue
		{
			get { return maxValue; }
			set { maxValue = value; }
		}

		public double MinValue
		{
			get { return minValue; }
			set { minValue = value; }
		}

		public int DecimalDigits
		{
			get { return decimalDigits; }
			set { decimalDigits = value; ShowValue(); }
		}

		public override Color BackColor
		{
			get { return base.BackColor; }
			set { base.BackColor = value; if( txtValue != null ) txtValue.BackColor = NormalBackColor; }
		}

		/// <summary>
		/// Marks a value the unit refused (red) or clears the mark.
		/// </summary>
		internal void SetError(bool rejected)
		{
			txtValue.BackColor = rejected ? Color.Red : NormalBackColor;
		}

		private Color NormalBackColor
		{
			get { return BackColor.A == 255 ? BackColor : SystemColors.Window; }
		}

		#endregion

		private void ShowValue()
		{
			txtValue.Text = FormatValue(value, decimalDigits);
		}

		/// <summary>
		/// Writes the new value back and reports it.
		/// </summary>
		private void Changed()
		{
			if( StopChangeEvent )
				return;
			bool rejected;
			value = WriteBack(DataIdent, value, out rejected);
			ShowValue();
			SetError(rejected);
			if( ValueChanged != null )
				ValueChanged(this, EventArgs.Empty);
		}

		protected override void GetDataProc()
		{
			if( IsBound && DataIdent.Length > 0 )
			{
				value = GetData(DataIdent, value);
				ShowValue();
			}
		}

		private void Commit()
		{
			double v;
			if( double.TryParse(txtValue.Text, out v) )
			{
				v = Math.Max(minValue, Math.Min(maxValue, Math.Round(v, Math.Max(0, decimalDigits))));
				Value = v;
			}
			ShowValue();
		}

		/// <summary>
		/// Takes the typed value of the focused box under parent (an ImageButton click), and what was
		/// typed into a DisplaySet or TextStyleSet (StyleColorPanel.Take).
		/// </summary>
		internal static void CommitFocused(Control parent)
		{
			foreach( Control c in parent.Controls )
			{
				NumericBox box = c as NumericBox;
				if( box != null && box.txtValue.Focused )
					box.Commit();
				else if( parent is DisplaySet || parent is TextStyleSet )
					StyleColorPanel.Take(c);
				else
					CommitFocused(c);
			}
		}

		/// <summary>
		/// Mono's NumericUpDown takes the first text change after it wrote its own text unchanged (a new
		/// box, a value set to the one shown, a value just taken) for its own, so a value typed as one
		/// character was taken neither on Tab, nor on a click elsewhere or on OK. Put in by ControlBase for
		/// the process: before a Tab or a press of the mouse button reaches its control, the focused
		/// NumericUpDown takes what is typed into it (a press inside the box itself leaves it be).
		/// </summary>
		internal class TypedUpDownFilter : IMessageFilter
		{
			public bool PreFilterMessage(ref Message m)
			{
				const int WM_KEYDOWN = 0x0100, WM_LBUTTONDOWN = 0x0201;
				bool tab = m.Msg == WM_KEYDOWN && (Keys)(int)m.WParam == Keys.Tab;
				Control c = tab || m.Msg == WM_LBUTTONDOWN ? Control.FromHandle(m.HWnd) : null;
				NumericUpDown box = c != null && c.FindForm() != null ? FocusedUpDown(c.FindForm()) : null;
				decimal v;
				if( box != null && (tab || !box.Contains(c)) && decimal.TryParse(box.Text, out v) )
					box.Value = Math.Max(box.Minimum, Math.Min(box.Maximum, v));
				return false;
			}

			private static NumericUpDown FocusedUpDown(Control parent)
			{
				foreach( Control c in parent.Controls )
					if( c.ContainsFocus )
						return c as NumericUpDown ?? FocusedUpDown(c);
				return null;
			}
		}

		private void txtValue_KeyDown(object sender, KeyEventArgs e)
		{
			if( e.KeyCode == Keys.Enter )
				Commit();
		}

		private void txtValue_Leave(object sender, EventArgs e)
		{
			Commit();
		}

		private void txtValue_Click(object sender, EventArgs e)
		{
			OnClick(e);
		}
	}
}
