/*
 * Shows a unit-data string from the parent form and writes each later edit back through
 * FZInterface. StopChangeEvent starts true, so text set during construction and loading is not
 * written. ParentForm_Load, handed to FormLink, reads the stored text and then turns write-back
 * on.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// TextBox bound to string unit data: the stored text is shown when the form loads and each
	/// change is written back.
	/// </summary>
	public class TextBoxEx : System.Windows.Forms.TextBox
	{
		private FormLink link;
		private int unitNo = -1;
		private string dataIdent = "";
		private DATATYPE dataType;
		private string textIdent = "";
		private SetupImageWindow refreshwindow = null;
		/// <summary>
		/// True blocks OnTextChanged from writing back.
		/// </summary>
		private bool StopChangeEvent = true;

		public TextBoxEx() : base()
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

		private void GetDataProc()
		{
			if( dataType != DATATYPE.UnitData )
				return;
			// Assigning Text below raises OnTextChanged; holding the flag true stops the just-read
			// value from being written back, and the earlier state is restored afterwards.
			bool bStop = StopChangeEvent;
			StopChangeEvent = true;
			Text = FZInterface.GetData(link.Form, dataType, unitNo, dataIdent, Text);
			StopChangeEvent = bStop;
		}

		protected override void OnTextChanged(EventArgs e)
		{
			if( !StopChangeEvent && dataType == DATATYPE.UnitData )
			{
				// A nonzero result re-reads the stored value, so the box shows what is held rather
				// than the typed text.
				if( FZInterface.TrySetData(link.Form, dataType, unitNo, dataIdent, Text) != 0 )
					GetDataProc();
				if( refreshwindow != null )
					refreshwindow.Refresh();
			}
			base.OnTextChanged(e);
		}

		private void ParentForm_Load(object sender, EventArgs e)
		{
			StopChangeEvent = true;
			GetDataProc();
			StopChangeEvent = false;
		}
	}
}
