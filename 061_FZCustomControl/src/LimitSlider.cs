/*
 * Adds two track bars to LimitBox, one for each limit. Track positions are integers equal to the
 * value times 10^DecimalDigits. UpdateTrack rebuilds the ranges and positions whenever a limit,
 * step size or box value changes. holdTrack stops those updates from feeding back into the boxes.
 * Moving a track bar sets LowValue or UppValue, which then takes the usual LimitBox write path.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 上下限スライダー: LimitBox with a track bar for each limit (lower above upper, or the
	/// other way round with SliderPosReverse). The track bars work in steps of 10^-DecimalDigits.
	/// </summary>
	public class LimitSlider : LimitBox
	{
		private TrackBar trkLow;
		private TrackBar trkUpp;
		/// <summary>
		/// These steps are in value units and are converted with ToTrack when applied.
		/// </summary>
		private double tickFrequency = 1;
		private double smallChange = 1;
		private double largeChange = 5;
		private int interval = 100;
		private int pushMargin = 500;
		private bool sliderPosReverse = false;
		private ARRAYSTYLE sliderStyle = ARRAYSTYLE.Normal;
		/// <summary>
		/// True while UpdateTrack sets track positions, so the track handlers do not write those
		/// positions back into the boxes.
		/// </summary>
		private bool holdTrack = false;

		public LimitSlider() : base()
		{
			trkLow = new TrackBar();
			trkUpp = new TrackBar();
			trkLow.AutoSize = false;
			trkUpp.AutoSize = false;
			trkLow.ValueChanged += new EventHandler(trkLow_ValueChanged);
			trkUpp.ValueChanged += new EventHandler(trkUpp_ValueChanged);
			Controls.Add(trkLow);
			Controls.Add(trkUpp);
			Size = new Size(271, 80);
			UpdateTrack();
		}

		#region プロパティ

		public override double MaxValue
		{
			get { return base.MaxValue; }
			set { base.MaxValue = value; UpdateTrack(); }
		}

		public override double MinValue
		{
			get { return base.MinValue; }
			set { base.MinValue = value; UpdateTrack(); }
		}

		public override int DecimalDigits
		{
			get { return base.DecimalDigits; }
			set { base.DecimalDigits = value; UpdateTrack(); }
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
			get { return trkLow.TickStyle; }
			set { trkLow.TickStyle = value; trkUpp.TickStyle = value; }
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

		public bool SliderPosReverse
		{
			get { return sliderPosReverse; }
			set { sliderPosReverse = value; PerformLayout(); }
		}

		public ARRAYSTYLE SliderStyle
		{
			get { return sliderStyle; }
			set { sliderStyle = value; }
		}

		#endregion

		private int TrackScale
		{
			// DecimalDigits is clamped to 0..6, so 2 gives a scale of 100 and 9 gives 10^6.
			get { return (int)Math.Pow(10, Math.Max(0, Math.Min(6, DecimalDigits))); }
		}

		private int ToTrack(double v)
		{
			// Example: with 2 digits, 1.25 becomes track position 125.
			return (int)Math.Round(v * TrackScale);
		}

		private void UpdateTrack()
		{
			if( trkLow == null || trkUpp == null )
				return;
			holdTrack = true;
			int min = ToTrack(MinValue);
			// max is never below min, so SetRange gets a valid range even when MaxValue is less
			// than MinValue.
			int max = Math.Max(min, ToTrack(MaxValue));
			foreach( TrackBar trk in new TrackBar[] { trkLow, trkUpp } )
			{
				trk.SetRange(min, max);
				// Each step is at least one track unit, so a step smaller than the resolution
				// still moves the bar.
				trk.TickFrequency = Math.Max(1, ToTrack(tickFrequency));
				trk.SmallChange = Math.Max(1, ToTrack(smallChange));
				trk.LargeChange = Math.Max(1, ToTrack(largeChange));
			}
			// Positions are clamped into the range, because TrackBar rejects a Value outside
			// Minimum..Maximum.
			trkLow.Value = Math.Max(min, Math.Min(max, ToTrack(LowValue)));
			trkUpp.Value = Math.Max(min, Math.Min(max, ToTrack(UppValue)));
			holdTrack = false;
		}

		protected override void OnLayout(LayoutEventArgs e)
		{
			if( trkUpp == null )
			{
				base.OnLayout(e);
				return;
			}
			// Example: with Height 80, the boxes get row 22 and h = 29. The first bar spans 22 to
			// 51, and the second gets the remaining 29 pixels.
			int row = Math.Min(22, Height / 3);
			LayoutBoxes(row);
			int h = (Height - row) / 2;
			// SliderPosReverse puts the upper-limit bar on top.
			TrackBar first = sliderPosReverse ? trkUpp : trkLow;
			TrackBar second = sliderPosReverse ? trkLow : trkUpp;
			first.SetBounds(0, row, Width, h);
			second.SetBounds(0, row + h, Width, Height - row - h);
		}

		protected override void OnBoxChanged()
		{
			UpdateTrack();
		}

		/// <summary>
		/// Held values shown from data also move the bars.
		/// </summary>
		protected override void ShowHeld(NumericBox box, double v)
		{
			base.ShowHeld(box, v);
			UpdateTrack();
		}

		private void trkLow_ValueChanged(object sender, EventArgs e)
		{
			// Example: position 125 with scale 100 sets LowValue to 1.25. That goes through the
			// box's write-back and then Write, which calls UpdateTrack under holdTrack.
			if( !holdTrack )
				LowValue = (double)trkLow.Value / TrackScale;
		}

		private void trkUpp_ValueChanged(object sender, EventArgs e)
		{
			if( !holdTrack )
				UppValue = (double)trkUpp.Value / TrackScale;
		}
	}
}
