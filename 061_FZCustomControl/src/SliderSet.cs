/*
 * Keeps a title label, a TrackBar and a NumericBox in step around one double value that the
 * NumericBox holds. The track bar only takes integers, so values are scaled by TrackScale: with
 * DecimalDigits 2, the value 1.25 sits at track position 125. Moving the track sets the box. Any
 * change of the box re-aligns the track and raises TextChanged, and unless StopChangeEvent is set
 * it also writes through WriteBack, shows the value that came back, marks a rejected write and
 * raises ValueChanged. holdTrack stops the track's own ValueChanged from feeding back while
 * UpdateTrack moves it.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// スライダー (タイトル・トラックバー・数値ボックス)。Measurement is the value; the track
	/// bar works in steps of 10^-DecimalDigits. SliderStyle Normal puts title, track bar and
	/// value box on one row, Horizontal gives the track bar its own row; TrackBarOnly shows the
	/// track bar alone; TextChanged follows the shown value. Each change is written back when
	/// bound and reported by ValueChanged, unless StopChangeEvent is set.
	/// </summary>
	public class SliderSet : ControlBase
	{
		private Label lblTitle;
		private TrackBar trkValue;
		private NumericBox numValue;
		private double tickFrequency = 1;
		private double smallChange = 1;
		private double largeChange = 5;
		private int interval = 100;
		private int pushMargin = 500;
		private bool trackBarOnly = false;
		private ARRAYSTYLE sliderStyle = ARRAYSTYLE.Normal;
		private bool holdTrack = false;

		public event EventHandler ValueChanged;

		public SliderSet() : base()
		{
			lblTitle = new Label();
			lblTitle.AutoSize = false;
			lblTitle.TextAlign = ContentAlignment.MiddleLeft;
			lblTitle.BackColor = Color.Transparent;
			trkValue = new TrackBar();
			trkValue.AutoSize = false;
			trkValue.ValueChanged += new EventHandler(trkValue_ValueChanged);
			numValue = new NumericBox();
			// Lets the box report its changes, which numValue_ValueChanged needs in order to move
			// the track and write back.
			numValue.StopChangeEvent = false;
			numValue.ValueChanged += new EventHandler(numValue_ValueChanged);
			Controls.Add(lblTitle);
			Controls.Add(trkValue);
			Controls.Add(numValue);
			Size = new Size(317, 45);
			// Fits the track's range and position to the box's initial limits and value.
			UpdateTrack();
		}

		#region プロパティ

		public double Measurement
		{
			get { return numValue.Value; }
			set { numValue.Value = value; }
		}

		public double MaxValue
		{
			get { return numValue.MaxValue; }
			set { numValue.MaxValue = value; UpdateTrack(); }
		}

		public double MinValue
		{
			get { return numValue.MinValue; }
			set { numValue.MinValue = value; UpdateTrack(); }
		}

		public int DecimalDigits
		{
			get { return numValue.DecimalDigits; }
			set { numValue.DecimalDigits = value; UpdateTrack(); }
		}

		public double TickFrequency
		{
			get { return tickFrequency; }
			set { tickFrequency = value; UpdateTrack(); }
		}

		public double SmallChange
		{
			get { return smallChange; }
			set { smallChange = value; UpdateTrack(); }
		}

		public double LargeChange
		{
			get { return largeChange; }
			set { largeChange = value; UpdateTrack(); }
		}

		public TickStyle TickStyle
		{
			get { return trkValue.TickStyle; }
			set { trkValue.TickStyle = value; }
		}

		public string Title
		{
			get { return lblTitle.Text; }
			set { lblTitle.Text = value; }
		}

		protected override string CaptionText
		{
			get { return Title; }
			set { Title = value; }
		}

		public bool TrackBarOnly
		{
			get { return trackBarOnly; }
			set { trackBarOnly = value; PerformLayout(); }
		}

		public ARRAYSTYLE SliderStyle
		{
			get { return sliderStyle; }
			set { sliderStyle = value; PerformLayout(); }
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

		#endregion

		private int TrackScale
		{
			// DecimalDigits is clamped to 0..6 before taking the power of ten: 3 gives 1000, -1
			// gives 1 and 9 gives 1000000.
			get { return (int)Math.Pow(10, Math.Max(0, Math.Min(6, DecimalDigits))); }
		}

		private int ToTrack(double v)
		{
			// Rounds to the nearest track step: 1.234 at scale 100 gives 123.
			return (int)Math.Round(v * TrackScale);
		}

		/// <summary>
		/// Puts range, steps and position of the track bar in line with the value.
		/// </summary>
		private void UpdateTrack()
		{
			// Returns while the child controls do not exist yet.
			if( trkValue == null || numValue == null )
				return;
			// Setting the range and value below can raise the track's ValueChanged, and holdTrack
			// keeps that from writing a rounded track position back into the box.
			holdTrack = true;
			int min = ToTrack(MinValue);
			// Keeps max at least min so SetRange gets a valid order; a MaxValue below MinValue
			// collapses the range to min.
			int max = Math.Max(min, ToTrack(MaxValue));
			trkValue.SetRange(min, max);
			// Converts each step to track units with a floor of 1: TickFrequency 0.5 with
			// DecimalDigits 0 rounds to 0 and becomes 1.
			trkValue.TickFrequency = Math.Max(1, ToTrack(tickFrequency));
			trkValue.SmallChange = Math.Max(1, ToTrack(smallChange));
			trkValue.LargeChange = Math.Max(1, ToTrack(largeChange));
			// Clamps the position into the range: 12.7 with DecimalDigits 0 and range 0..10 rounds
			// to 13 and is shown as 10.
			trkValue.Value = Math.Max(min, Math.Min(max, ToTrack(numValue.Value)));
			holdTrack = false;
		}

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			if( numValue == null )
				return;
			lblTitle.Visible = !trackBarOnly;
			numValue.Visible = !trackBarOnly;
			if( trackBarOnly )
			{
				trkValue.SetBounds(0, 0, Width, Height);
			}
			else if( sliderStyle == ARRAYSTYLE.Horizontal )
			{
				// The top row is at most 22 pixels or half the height: Height 45 gives a 22-pixel
				// row and 23 pixels for the track.
				int row = Math.Min(22, Height / 2);
				lblTitle.SetBounds(0, 0, Width - 80, row);
				numValue.SetBounds(Width - 80, 0, 80, row);
				trkValue.SetBounds(0, row, Width, Height - row);
			}
			else
			{
				// In the one-row style the title is as wide as its text plus 4, the value box is a
				// fixed 70 by 20 centred at the right, and the track fills the space between and
				// never goes below zero width.
				int titleWidth = lblTitle.Text.Length > 0 ? TextRenderer.MeasureText(lblTitle.Text, Font).Width + 4 : 0;
				lblTitle.SetBounds(0, 0, titleWidth, Height);
				numValue.SetBounds(Width - 70, (Height - 20) / 2, 70, 20);
				trkValue.SetBounds(titleWidth, 0, Math.Max(0, Width - 70 - titleWidth), Height);
			}
		}

		private void trkValue_ValueChanged(object sender, EventArgs e)
		{
			if( holdTrack )
				return;
			// Converts the track position back to a value, e.g. 125 / 100 = 1.25; setting the box
			// then runs numValue_ValueChanged, which does the write.
			numValue.Value = (double)trkValue.Value / TrackScale;
		}

		/// <summary>
		/// The value changed (track bar, typed or set by code): write back and report.
		/// </summary>
		private void numValue_ValueChanged(object sender, EventArgs e)
		{
			UpdateTrack();
			// The track and TextChanged follow every change, even when StopChangeEvent suppresses
			// the write and the event.
			OnTextChanged(EventArgs.Empty);
			if( StopChangeEvent )
				return;
			bool rejected;
			// WriteBack gives the value to show and whether the write was refused; the returned
			// value replaces the entered one.
			double stored = WriteBack(DataIdent, numValue.Value, out rejected);
			ShowHeld(stored);
			numValue.SetError(rejected);
			if( ValueChanged != null )
				ValueChanged(this, EventArgs.Empty);
		}

		private void ShowHeld(double v)
		{
			// Holds the box's events while the held value is set so this does not run
			// numValue_ValueChanged again, which is why the track and TextChanged are updated here
			// by hand.
			numValue.StopChangeEvent = true;
			numValue.Value = v;
			numValue.StopChangeEvent = false;
			UpdateTrack();
			OnTextChanged(EventArgs.Empty);
		}

		protected override void GetDataProc()
		{
			// Reads only when bound and an identifier is set; the current value is passed as the
			// default.
			if( IsBound && DataIdent.Length > 0 )
				ShowHeld(GetData(DataIdent, numValue.Value));
		}
	}
}
