/*
 * Two ValueSetControl spinners, X above Y, each bound to its own identifier. A spinner's change
 * goes through Write: unless StopChangeEvent is set, WriteBack stores the value, and the spinner
 * shows what came back with its events held. ValueChanged is then raised once for the changed
 * axis. Setting an identifier at run time on a form re-reads the held values, and GetDataProc
 * reads each axis that has an identifier. Step, repeat timing and digit properties are given to
 * both spinners, while their getters read X only.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 基準点設定: X and Y spinners, bound to DataIdentPosX and DataIdentPosY. Each change is
	/// written back when bound and reported by ValueChanged, unless StopChangeEvent is set.
	/// </summary>
	public class StandardSet : ControlBase
	{
		private Label lblX;
		private Label lblY;
		private ValueSetControl valX;
		private ValueSetControl valY;
		private string dataIdentPosX = "";
		private string dataIdentPosY = "";
		private SetupImageWindow imageWindow = null;

		public event EventHandler ValueChanged;

		public StandardSet() : base()
		{
			lblX = new Label();
			lblX.Text = "X";
			lblY = new Label();
			lblY.Text = "Y";
			lblX.BackColor = Color.Transparent;
			lblY.BackColor = Color.Transparent;
			valX = new ValueSetControl();
			valY = new ValueSetControl();
			// The spinners must report their changes for Write to run.
			valX.StopChangeEvent = false;
			valY.StopChangeEvent = false;
			valX.ValueChanged += new EventHandler(valX_ValueChanged);
			valY.ValueChanged += new EventHandler(valY_ValueChanged);
			Controls.Add(lblX);
			Controls.Add(valX);
			Controls.Add(lblY);
			Controls.Add(valY);
			Size = new Size(300, 60);
		}

		#region プロパティ

		public double PositionX
		{
			get { return valX.Value; }
			set { valX.Value = value; }
		}

		public double PositionY
		{
			get { return valY.Value; }
			set { valY.Value = value; }
		}

		public Point Position
		{
			// Rounds each axis to the nearest integer, halves to even: 12.5 gives 12 and 13.5
			// gives 14.
			get { return new Point((int)Math.Round(PositionX), (int)Math.Round(PositionY)); }
			// Sets X and then Y; each can write back and raise ValueChanged on its own.
			set { PositionX = value.X; PositionY = value.Y; }
		}

		public double MinX
		{
			get { return valX.MinValue; }
			set { valX.MinValue = value; }
		}

		public double MinY
		{
			get { return valY.MinValue; }
			set { valY.MinValue = value; }
		}

		public double MaxX
		{
			get { return valX.MaxValue; }
			set { valX.MaxValue = value; }
		}

		public double MaxY
		{
			get { return valY.MaxValue; }
			set { valY.MaxValue = value; }
		}

		public double PushChange
		{
			// The getter reads X only, while the setter gives both spinners the same value.
			get { return valX.PushChange; }
			set { valX.PushChange = value; valY.PushChange = value; }
		}

		public int Interval
		{
			get { return valX.Interval; }
			set { valX.Interval = value; valY.Interval = value; }
		}

		public int PushMargin
		{
			get { return valX.PushMargin; }
			set { valX.PushMargin = value; valY.PushMargin = value; }
		}

		public int DecimalDigits
		{
			get { return valX.DecimalDigits; }
			set { valX.DecimalDigits = value; valY.DecimalDigits = value; }
		}

		public SetupImageWindow ImageWindow
		{
			get { return imageWindow; }
			set { imageWindow = value; }
		}

		public string DataIdentPosX
		{
			get { return dataIdentPosX; }
			set
			{
				dataIdentPosX = value == null ? "" : value;
				// Re-reads only at run time once the control sits on a form; in the Designer the
				// identifier is just stored.
				if( !SharedClass.DesignMode() && parentForm != null )
					ReadHeld();
			}
		}

		public string DataIdentPosY
		{
			get { return dataIdentPosY; }
			set
			{
				dataIdentPosY = value == null ? "" : value;
				if( !SharedClass.DesignMode() && parentForm != null )
					ReadHeld();
			}
		}

		#endregion

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			if( valY == null )
				return;
			// Rows are at most 25 pixels high or half the height, with Y 2 pixels below X: Height
			// 60 gives h 25 and puts Y at 27.
			int h = Math.Min(25, Height / 2);
			lblX.SetBounds(0, 0, 20, h);
			valX.SetBounds(20, 0, Width - 20, h);
			lblY.SetBounds(0, h + 2, 20, h);
			valY.SetBounds(20, h + 2, Width - 20, h);
		}

		protected override void GetDataProc()
		{
			if( !IsBound )
				return;
			if( dataIdentPosX.Length > 0 )
				ShowHeld(valX, GetData(dataIdentPosX, valX.Value));
			if( dataIdentPosY.Length > 0 )
				ShowHeld(valY, GetData(dataIdentPosY, valY.Value));
		}

		private void ShowHeld(ValueSetControl val, double v)
		{
			// Holds the spinner's events while it shows the value, so that the value does not come
			// back through Write as a new change.
			val.StopChangeEvent = true;
			val.Value = v;
			val.StopChangeEvent = false;
		}

		private void valX_ValueChanged(object sender, EventArgs e)
		{
			Write(valX, dataIdentPosX);
		}

		private void valY_ValueChanged(object sender, EventArgs e)
		{
			Write(valY, dataIdentPosY);
		}

		private void Write(ValueSetControl val, string ident)
		{
			if( StopChangeEvent )
				return;
			bool rejected;
			// The spinner shows the value WriteBack returns rather than the value that was
			// entered.
			ShowHeld(val, WriteBack(ident, val.Value, out rejected));
			if( ValueChanged != null )
				ValueChanged(this, EventArgs.Empty);
		}
	}
}
