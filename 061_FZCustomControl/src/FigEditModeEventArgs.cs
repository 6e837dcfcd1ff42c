using System;

namespace FZ_CustomControl
{
	/// <summary>
	/// Argument of FigureSetControl.ModeChanged: the edit mode just entered.
	/// </summary>
	public class FigEditModeEventArgs : EventArgs
	{
		private FigEditMode mode;

		public FigEditModeEventArgs(FigEditMode mode)
		{
			this.mode = mode;
		}

		public FigEditMode Mode
		{
			get { return mode; }
		}
	}
}
