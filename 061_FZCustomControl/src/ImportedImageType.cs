using System;

namespace FZ_CustomControl
{
	/// <summary>
	/// Image format of a unit's measurement image, as FZ_FormBase.GetImageFormat returns it.
	/// TabSwitchButtons compares the returned value with these members; 100 and 101 are special
	/// codes handled there. Callers treat 1 as mono and 2 as colour.
	/// </summary>
	public enum ImportedImageType
	{
		BIN = 0,
		MONO = 1,
		COLOR = 2,
	}
}
