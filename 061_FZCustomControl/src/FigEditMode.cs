using System;

namespace FZ_CustomControl
{
	/// <summary>
	/// 図形編集モード: FigureSetControl.ModeChanged reports whether figure editing has started
	/// (Editing) or ended (View).
	/// </summary>
	public enum FigEditMode
	{
		View = 0,
		Editing = 1,
	}
}
