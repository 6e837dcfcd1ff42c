using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// RadioButton bound to unit data: the buttons of a group share one DataIdent, each with its
	/// own Value. The checked button's Value is written; the button whose Value is stored is
	/// checked when the form loads.
	/// </summary>
	public class RadioButtonEx : System.Windows.Forms.RadioButton
	{
		private FormLink link;
		private int unitNo = -1;
		private string dataIdent = "";
		private DATATYPE dataType;
		private string textIdent = "";
		private bool transparentBackground = false;
		private SetupImageWindow refreshwindow = null;
		private int value = 0;
		private bool StopChangeEvent = true;

		public RadioButtonEx() : base()
		{
			link = new FormLink(this, new EventHandler(ParentForm_Load));
		}

		public SetupImageWindow RefreshWindow
		{
			get { return refreshwindow; }
			set { refreshwindow = value; }
		}

		public DATATYPE DataType
		{
			get { return dataType; }
			set { dataType = value; }
		}

		public int UnitNo
		{
			get { return unitNo; }
			set { unitNo = value; }
		}

		public string DataIdent
		{
			get { return dataIdent; }
			set
			{
				dataIdent = value == null ? "" : value;
				if( SharedClass.DesignMode() || link.Form == null )
					return;
				GetDataProc();
			}
		}

		public string TextIdent
		{
			get { return textIdent; }
			set { textIdent = value == null ? "" : value; }
		}

		public bool TransparentBackground
		{
			get { return transparentBackground; }
			set { transparentBackground = value; }
		}

		/// <summary>
		/// The value this button stands for.
		/// </summary>
		public int Value
		{
			get { return this.value; }
			set { this.value = value; }
		}

		private void GetDataProc()
		{
			if( dataType != DATATYPE.UnitData )
				return;
			bool bStop = StopChangeEvent;
			StopChangeEvent = true;
			int stored = FZInterface.GetData(link.Form, dataType, unitNo, dataIdent, Checked ? value : value - 1);
			if( stored == value )
				Checked = true;
			else if( Checked )
				Checked = false;
			StopChangeEvent = bStop;
		}

		protected override void OnCheckedChanged(EventArgs e)
		{
			// As in ComboBoxEx, no change is written or reported while StopChangeEvent holds (the
			// Designer building the form, the stored value being read).
			if( StopChangeEvent )
				return;
			if( Checked && dataType == DATATYPE.UnitData )
			{
				if( FZInterface.TrySetData(link.Form, dataType, unitNo, dataIdent, value) != 0 )
					GetDataProc();
				if( refreshwindow != null )
					refreshwindow.Refresh();
			}
			base.OnCheckedChanged(e);
		}

		private void ParentForm_Load(object sender, EventArgs e)
		{
			if( textIdent.Length > 0 )
				Text = FZInterface.GetText(link.Form, textIdent, Text);
			StopChangeEvent = true;
			GetDataProc();
			StopChangeEvent = false;
		}
	}
}
