/*
 * Ties a check box to one integer in unit data. When the parent form loads, it takes its caption
 * from TextIdent and its state from DataIdent. After that, each change writes ValueOn or ValueOff
 * back, re-reads the data on failure and refreshes RefreshWindow. Nothing is read or written
 * unless DataType is UnitData.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// CheckBox bound to unit data: checked stores ValueOn, unchecked ValueOff.
	/// </summary>
	public class CheckBoxEx : System.Windows.Forms.CheckBox
	{
		private FormLink link;
		private int unitNo = -1;
		private string dataIdent = "";
		private DATATYPE dataType;
		private string textIdent = "";
		private SetupImageWindow refreshwindow = null;
		private int valueOn = 1;
		private int valueOff = 0;
		/// <summary>
		/// Starts true so that changes made before the form's Load are not written; ParentForm_Load
		/// clears it.
		/// </summary>
		private bool StopChangeEvent = true;

		public CheckBoxEx() : base()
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
				// Setting the identifier reads it at once only at run time and only once the form
				// link has a form.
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

		public int ValueOn
		{
			get { return valueOn; }
			set { valueOn = value; }
		}

		public int ValueOff
		{
			get { return valueOff; }
			set { valueOff = value; }
		}

		/// <summary>
		/// ValueOn while checked, ValueOff otherwise.
		/// </summary>
		public int Value
		{
			get { return Checked ? valueOn : valueOff; }
		}

		private void GetDataProc()
		{
			if( dataType != DATATYPE.UnitData )
				return;
			// The flag is saved and restored so that setting Checked from the data does not write
			// it straight back.
			bool bStop = StopChangeEvent;
			StopChangeEvent = true;
			// The data is compared with ValueOn alone, so any stored value other than ValueOn
			// leaves the box unchecked.
			Checked = FZInterface.GetData(link.Form, dataType, unitNo, dataIdent, Value) == valueOn;
			StopChangeEvent = bStop;
		}

		protected override void OnCheckedChanged(EventArgs e)
		{
			if( !StopChangeEvent && dataType == DATATYPE.UnitData )
			{
				// A nonzero result re-reads the data so the box shows the stored state again.
				if( FZInterface.TrySetData(link.Form, dataType, unitNo, dataIdent, Value) != 0 )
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
