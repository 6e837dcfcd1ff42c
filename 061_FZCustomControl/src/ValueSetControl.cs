/*
 * Combines a NumericBox with - and + buttons and a repeat timer. A click steps once. Holding the
 * left button starts tmrRepeat, whose first tick comes after PushMargin ms and later ticks every
 * Interval ms, each calling Step. Every change of the inner box, typed or stepped, lands in
 * numValue_ValueChanged, which writes back through the base class and then shows the stored value.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 数値設定 (スピン)。The buttons change Value by PushChange; held down, they repeat every
	/// Interval ms after PushMargin ms. The value can also be typed. Each change is written back
	/// when bound and reported by ValueChanged, unless StopChangeEvent is set.
	/// </summary>
	public class ValueSetControl : ControlBase
	{
		private NumericBox numValue;
		private Button btnDown;
		private Button btnUp;
		private Timer tmrRepeat;
		private int interval = 100;
		private int pushMargin = 500;
		private double pushChange = 1;
		private ARRAYSTYLE adjustMode = ARRAYSTYLE.Normal;
		/// <summary>
		/// The signed step for the held button, set on mouse-down.
		/// </summary>
		private double repeatStep = 0;
		/// <summary>
		/// Set by the timer, so the Click that follows releasing a held button does not add another
		/// step.
		/// </summary>
		private bool repeated = false;

		public event EventHandler ValueChanged;

		public ValueSetControl() : base()
		{
			numValue = new NumericBox();
			// ShowHeld sets this true only around its own assignment, so the inner box's other
			// changes reach numValue_ValueChanged.
			numValue.StopChangeEvent = false;
			numValue.ValueChanged += new EventHandler(numValue_ValueChanged);
			btnDown = new Button();
			btnDown.Text = "-";
			btnUp = new Button();
			btnUp.Text = "+";
			btnDown.Click += new EventHandler(btnDown_Click);
			btnUp.Click += new EventHandler(btnUp_Click);
			btnDown.MouseDown += new MouseEventHandler(btn_MouseDown);
			btnUp.MouseDown += new MouseEventHandler(btn_MouseDown);
			btnDown.MouseUp += new MouseEventHandler(btn_MouseUp);
			btnUp.MouseUp += new MouseEventHandler(btn_MouseUp);
			tmrRepeat = new Timer();
			tmrRepeat.Tick += new EventHandler(tmrRepeat_Tick);
			Controls.Add(numValue);
			Controls.Add(btnDown);
			Controls.Add(btnUp);
			Size = new Size(140, 25);
		}

		#region プロパティ

		public double Value
		{
			get { return numValue.Value; }
			set { numValue.Value = value; }
		}

		public double MaxValue
		{
			get { return numValue.MaxValue; }
			set { numValue.MaxValue = value; }
		}

		public double MinValue
		{
			get { return numValue.MinValue; }
			set { numValue.MinValue = value; }
		}

		public int DecimalDigits
		{
			get { return numValue.DecimalDigits; }
			set { numValue.DecimalDigits = value; }
		}

		public int Interval
		{
			get { return interval; }
			set { interval = value; }
		}

		public int PushMargin
		{
			get { return pushMargin; }
			set { pushMargin = value; }
		}

		public double PushChange
		{
			get { return pushChange; }
			set { pushChange = value; }
		}

		public ARRAYSTYLE AdjustMode
		{
			get { return adjustMode; }
			set { adjustMode = value; }
		}

		#endregion

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			// Layout can run before the constructor has created the buttons.
			if( btnUp == null )
				return;
			// Each button is the height plus 4, but no more than a quarter of the width. At 140 by
			// 25 that is 29, which leaves the box 82 wide.
			int w = Math.Min(Height + 4, Width / 4);
			numValue.SetBounds(0, 0, Width - 2 * w, Height);
			btnDown.SetBounds(Width - 2 * w, 0, w, Height);
			btnUp.SetBounds(Width - w, 0, w, Height);
		}

		/// <summary>
		/// The inner box changed (typed or stepped): write back and report.
		/// </summary>
		private void numValue_ValueChanged(object sender, EventArgs e)
		{
			if( StopChangeEvent )
				return;
			bool rejected;
			double stored = WriteBack(DataIdent, numValue.Value, out rejected);
			// Shows the stored value without re-entering this handler; the error mark follows
			// rejected.
			ShowHeld(stored);
			numValue.SetError(rejected);
			if( ValueChanged != null )
				ValueChanged(this, EventArgs.Empty);
		}

		private void ShowHeld(double v)
		{
			numValue.StopChangeEvent = true;
			numValue.Value = v;
			numValue.StopChangeEvent = false;
		}

		protected override void GetDataProc()
		{
			if( IsBound && DataIdent.Length > 0 )
				ShowHeld(GetData(DataIdent, numValue.Value));
		}

		private void Step(double change)
		{
			// The value is rounded to DecimalDigits, with a negative count treated as 0, and then
			// clamped. For example, at 9 with a step of 2 and a MaxValue of 10, the result is 10.
			double v = Math.Max(MinValue, Math.Min(MaxValue, Math.Round(numValue.Value + change, Math.Max(0, DecimalDigits))));
			numValue.Value = v;
		}

		#region ボタン

		private void btnDown_Click(object sender, EventArgs e)
		{
			// The step is skipped after a repeat, and the flag is cleared for the next click.
			if( !repeated ) Step(-pushChange);
			repeated = false;
		}

		private void btnUp_Click(object sender, EventArgs e)
		{
			if( !repeated ) Step(pushChange);
			repeated = false;
		}

		private void btn_MouseDown(object sender, MouseEventArgs e)
		{
			if( e.Button != MouseButtons.Left )
				return;
			repeated = false;
			repeatStep = sender == btnUp ? pushChange : -pushChange;
			// The first tick comes after PushMargin; values below 1 become 1, because
			// Timer.Interval must be positive.
			tmrRepeat.Interval = Math.Max(1, pushMargin);
			tmrRepeat.Start();
		}

		private void btn_MouseUp(object sender, MouseEventArgs e)
		{
			// Releasing any mouse button stops the repeat.
			tmrRepeat.Stop();
		}

		private void tmrRepeat_Tick(object sender, EventArgs e)
		{
			repeated = true;
			// Later ticks use Interval. With 500 and 100, the steps come at 500 ms, 600 ms, 700 ms
			// and so on.
			tmrRepeat.Interval = Math.Max(1, interval);
			Step(repeatStep);
		}

		#endregion
	}
}
