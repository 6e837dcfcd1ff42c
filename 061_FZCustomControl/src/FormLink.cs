using System;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// Finds the nearest FZ_FormBase ancestor of a control that does not derive from ControlBase
	/// and hooks its Load once. Until one is found, ParentChanged of every ancestor is hooked so
	/// the search runs again when the chain grows.
	/// </summary>
	internal class FormLink
	{
		private Control owner;
		private EventHandler onLoad;
		public FZ_FormBase.FZ_FormBase Form = null;

		public FormLink(Control owner, EventHandler onLoad)
		{
			this.owner = owner;
			this.onLoad = onLoad;
			owner.ParentChanged += new EventHandler(Find);
		}

		private void Find(object sender, EventArgs e)
		{
			if( Form != null )
				return;
			for( Control wnd = owner.Parent; wnd != null; wnd = wnd.Parent )
			{
				Form = wnd as FZ_FormBase.FZ_FormBase;
				if( Form != null )
				{
					Form.Load += onLoad;
					return;
				}
			}
			for( Control wnd = owner.Parent; wnd != null; wnd = wnd.Parent )
			{
				wnd.ParentChanged -= new EventHandler(Find);
				wnd.ParentChanged += new EventHandler(Find);
			}
		}
	}
}
