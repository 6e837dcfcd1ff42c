using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// コントロール共通の補助処理
	/// </summary>
	public class SharedClass
	{
		/// <summary>
		/// True while the controls are being edited in the forms designer, where no unit is reachable.
		/// </summary>
		public static bool DesignMode()
		{
			return LicenseManager.UsageMode == LicenseUsageMode.Designtime;
		}

		/// <summary>
		/// Frees what can be freed and tells the user that the screen ran out of memory.
		/// </summary>
		public static void ExceptionOutOfMemory(OutOfMemoryException exp)
		{
			GC.Collect();
			MessageBox.Show(exp.Message);
		}

		/// <summary>
		/// A mouse event counts only for the given button; any other event (a key press,
		/// PerformClick) counts as that button.
		/// </summary>
		public static bool verifyMouseButtons(EventArgs e, MouseButtons button)
		{
			MouseEventArgs me = e as MouseEventArgs;
			if( me == null )
				return true;
			return me.Button == button;
		}
	}

	/// <summary>
	/// Context-menu item that names the parameter a control is bound to.
	/// </summary>
	public class UnitDataMenuItem : System.Windows.Forms.MenuItem
	{
		private string dataIdent = "";

		public string DataIdent
		{
			get { return dataIdent; }
			set { dataIdent = value; }
		}
	}
}
