/*
 * Binds the combo box's selected index to a stored parameter reached through FZInterface,
 * addressed by the owning form, data type, unit number and identifier. When the control gains a
 * parent it searches up for an FZ_FormBase ancestor. If none exists yet, it listens to each
 * ancestor's ParentChanged to search again later. On that form's Load it replaces "##"-prefixed
 * items with looked-up text, reads the stored value into SelectedIndex and turns on write-back. A
 * user selection then goes through TrySetData; a rejected value is re-read and painted red.
 * StopChangeEvent keeps the control's own SelectedIndex writes from looping back into
 * OnSelectedIndexChanged.
 */
using System;
using System.Drawing;
using System.Collections;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// Summary description for ComboBoxEx.
	/// </summary>
	public class ComboBoxEx : System.Windows.Forms.ComboBox
	{
		/// <summary>
		/// 必要なデザイナ変数です。
		/// </summary>
		private System.ComponentModel.IContainer components;
		/// <summary>
		/// Context menu that is rebuilt on each popup and holds menuDataIdent at most.
		/// </summary>
		private System.Windows.Forms.ContextMenu menu;
		private UnitDataMenuItem menuDataIdent;
		private int unitNo = -1;
		private string dataIdent = "";
		private DATATYPE dataType;
		/// <summary>
		/// Nearest FZ_FormBase ancestor, found by GetParentForm and passed to every FZInterface
		/// call; it stays null until found.
		/// </summary>
		private FZ_FormBase.FZ_FormBase parentForm = null;

		/// <summary>
		/// Starts true so selections made while items are filled and loaded are not written back;
		/// ParentForm_Load and the first UpdateTargetData set it false.
		/// </summary>
		private bool StopChangeEvent = true;

		/// <summary>
		/// RefreshStateBackColor sets this to White; Gold and Cyan are checked below, but this file
		/// assigns neither.
		/// </summary>
		private Color defaultColor = Color.Empty;
		private SetupImageWindow refreshwindow = null;
		/// <summary>
		/// When true, IsEditableParameter and IsVariableAssigned call the FZInterface overloads
		/// that take this flag.
		/// </summary>
		public bool ZeroPaddingIgnored = false;
		/// <summary>
		/// Stays 0 until UpdateTargetData first runs; only that first run suppresses change events
		/// and then enables them.
		/// </summary>
		private int runOnce = 0;


		public ComboBoxEx() : base()
		{
			// この呼び出しは、Windows.Forms フォーム デザイナで必要です。
			InitializeComponent();

			Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);

			// Set up contextmenu for accessing parent parameter list unit
			menu = new System.Windows.Forms.ContextMenu();
			menu.Popup += new System.EventHandler(menu_Popup);
			menuDataIdent = new UnitDataMenuItem();
			menuDataIdent.Enabled = true;
			menuDataIdent.Click += new System.EventHandler(menuDataIdent_Click);
			menu.MenuItems.Add(menuDataIdent);
			ContextMenu = menu;
		}

		private void menu_Popup(object sender, System.EventArgs e)
		{
			// Clearing first means the item appears only when a listed parameter name exists;
			// otherwise the menu opens empty.
			menu.MenuItems.Clear();

			string fromlist = FZInterface.GetListedParameterName(parentForm, menuDataIdent.DataIdent);
			if ( fromlist != null && fromlist.Length > 0 )	{
				int disabled = FZInterface.GetOperationDisabled(parentForm);
				// Bit test, e.g. if the ODF_PARAM_LIST bit is set in the result, the item is shown
				// greyed out.
				if ( (disabled & (int)OperationDisabled.ODF_PARAM_LIST) == (int)OperationDisabled.ODF_PARAM_LIST )	{
					menuDataIdent.Enabled = false;
				}
				else	{
					menuDataIdent.Enabled = true;
				}
			}

			if ( fromlist != null && fromlist.Length>0 )	{
				menuDataIdent.Text = fromlist;
				menu.MenuItems.Add(menuDataIdent);
			}
		}

		private void menuDataIdent_Click(object sender, System.EventArgs e)
		{
			// Outside design mode, dataIdent equals menuDataIdent.DataIdent because the DataIdent
			// setter copies it there.
			FZInterface.JumpToParameterList(parentForm, dataType, dataIdent);
		}

		public SetupImageWindow RefreshWindow
		{
			get
			{
				return refreshwindow;
			}
			set
			{
				refreshwindow = value;
			}
		}

		/// <summary>
		/// Set this and UnitNo before DataIdent, because the DataIdent setter reads the stored
		/// value at once using the current values.
		/// </summary>
		public virtual DATATYPE DataType
		{
			set
			{
				dataType = value;
			}
			get
			{
				return dataType;
			}
		}

		public virtual int UnitNo
		{
			set
			{
				unitNo = value;
			}
			get
			{
				return unitNo;
			}
		}

		public virtual string DataIdent
		{
			set
			{
				dataIdent = value;
				// In design mode the identifier is only stored: there is no read, and the menu
				// item gets no identifier.
				if( SharedClass.DesignMode() )
					return;

				GetDataProc();

				menuDataIdent.DataIdent = dataIdent;
			}

			get
			{
				return dataIdent;
			}
		}

		protected void GetDataProc()
		{
			if( dataType == DATATYPE.UnitData )
			{
				// Only UnitData values are read. The current SelectedIndex is passed as the int
				// argument of GetData, and any exception (such as an index out of range) is
				// swallowed, which keeps the old selection.
				try{ SelectedIndex = GetData(SelectedIndex); }
				catch{}
			}
			RefreshStateBackColor();
			RefreshDefaultBackColor(false);
		}

		private void RestoreDataProc()
		{
			if( dataType == DATATYPE.UnitData )
			{
				// Same as GetDataProc, but passes 0 instead of the current index.
				try{ SelectedIndex = GetData(0); }
				catch{}
			}
			RefreshStateBackColor();
			RefreshDefaultBackColor(false);
		}

		private void RefreshStateBackColor()
		{
			defaultColor = Color.White;
		}

		private void RefreshDefaultBackColor(bool bError)
		{
			// Precedence: error red first, then the default colour when enabled; a disabled box
			// keeps Gold or Cyan, otherwise it is painted grey.
			if( bError ){
				BackColor = Color.Red;
			}
			else if( Enabled ){
				BackColor = defaultColor;
			}
			else if( defaultColor == Color.Gold || defaultColor == Color.Cyan ){
				BackColor = defaultColor;
			}
			else{
				BackColor= Color.FromArgb(195,195,195);
			}
			Invalidate();
		}

		protected bool IsEditableParameter()
		{
			bool bRet;
			if (ZeroPaddingIgnored){
                bRet = FZInterface.IsEditableParameter(parentForm, dataType, ref dataIdent, ZeroPaddingIgnored);
			}
			else{
                bRet = FZInterface.IsEditableParameter(parentForm, dataType, dataIdent);
			}
			return bRet;
		}
		protected bool IsVariableAssigned()
		{
			bool bRet;
			if (ZeroPaddingIgnored){
                bRet = FZInterface.IsVariableAssigned(parentForm, dataType, dataIdent, ZeroPaddingIgnored);
			}
			else{
                bRet = FZInterface.IsVariableAssigned(parentForm, dataType, dataIdent);
			}
			return bRet;
		}

		protected override void OnSelectedIndexChanged(System.EventArgs e)
		{
			// Returning before the base call means SelectedIndexChanged subscribers are not raised
			// for suppressed changes.
			if( StopChangeEvent ){
				return;
			}

			// A nonzero result is treated as a rejected value.
			if( TrySetData(SelectedIndex) != 0 )
			{
				// The flag is saved and restored so that the SelectedIndex write inside
				// RestoreDataProc does not re-enter this method.
				bool bStopChange = StopChangeEvent;
				StopChangeEvent = true;
				RestoreDataProc();
				// This must follow RestoreDataProc, which itself ends with
				// RefreshDefaultBackColor(false); the red would otherwise be overwritten.
				RefreshDefaultBackColor(true);
				StopChangeEvent = bStopChange;
			}
			else
			{
				bool bStopChange = StopChangeEvent;
				StopChangeEvent = true;
				GetDataProc();
				RefreshDefaultBackColor(false);
				StopChangeEvent = bStopChange;
			}
			base.OnSelectedIndexChanged(e);
		}

		protected override void OnParentChanged(System.EventArgs e)
		{
			base.OnParentChanged(e);

			GetParentForm();
		}

		protected override void OnEnabledChanged(System.EventArgs e)
		{
			// A Gold control cannot become enabled; setting Enabled false here re-enters this
			// method once with Enabled false.
			if( Enabled && defaultColor == Color.Gold )	{
				Enabled = false;
			}
			RefreshDefaultBackColor(false);
			base.OnEnabledChanged(e);
		}

		protected virtual void ParentForm_Load(object sender, System.EventArgs e)
		{
			try{
				string item;
				for( int i=0; i<this.Items.Count; i++)	{
					item = this.Items[i].ToString();

					// For example, "##ABC" is replaced by GetText("ABC", "ABC"), with the
					// remainder used as both identifier and fallback. An item that is exactly "##"
					// is left as is.
					if( item.Length > 2 && item.Substring(0, 2) == "##" )	{
						this.Items.RemoveAt(i);
						this.Items.Insert(i, GetText(item.Substring(2, (item.Length-2)), item.Substring(2, (item.Length - 2))));
					}
				}

				ProcItemForm.ProcItemForm wnd = parentForm as ProcItemForm.ProcItemForm;
				// Outside a ProcItemForm the initial read always runs with write-back off. Inside
				// one the flag keeps its current value, which is false if UpdateTargetData already
				// ran, so the read can be written back.
				if( wnd == null )
				{
					StopChangeEvent = true;
				}

				try{ SelectedIndex = GetData(SelectedIndex); }
				catch{}

				// From here on, user selections are written through TrySetData.
				StopChangeEvent = false;
			}
			catch(OutOfMemoryException exp)	{
				SharedClass.ExceptionOutOfMemory(exp);
			}
		}

		public void UpdateTargetData()
		{
			try	{
				// The first call reads with change events suppressed and then enables them;
				// exceptions from the read are swallowed.
				if( runOnce == 0 )	{
					StopChangeEvent = true;
					GetDataProc();
					StopChangeEvent = false;
					runOnce = 1;
				}else{
					GetDataProc();
				}
			}
			catch	{
			}
		}

		private void RefreshImageWindow()
		{
			if( refreshwindow != null )	{
				refreshwindow.Refresh();
			}
		}

		protected void SetData(int data)
		{
			FZInterface.SetData(parentForm, dataType, unitNo, dataIdent, data);
			// Each setter repaints the attached image window after writing; the getters do not.
			RefreshImageWindow();
		}

		protected int TrySetData(int data)
		{
			int iRet = FZInterface.TrySetData(parentForm, dataType, unitNo, dataIdent, data);
			RefreshImageWindow();
			return iRet;
		}

		protected void SetData(double data)
		{
			FZInterface.SetData(parentForm, dataType, unitNo, dataIdent, data);
			RefreshImageWindow();
		}

		protected void SetData(string data)
		{
			FZInterface.SetData(parentForm, dataType, unitNo, dataIdent, data);
			RefreshImageWindow();
		}

		protected int GetData(int data)
		{
			return FZInterface.GetData(parentForm, dataType, unitNo, dataIdent, data);
		}

		protected double GetData(double data)
		{
			return FZInterface.GetData(parentForm, dataType, unitNo, dataIdent, data);
		}

		protected string GetData(string data)
		{
			return FZInterface.GetData(parentForm, dataType, unitNo, dataIdent, data);
		}

		protected void SetFigure(int figureNo, ref int[] figure)
		{
			FZInterface.SetFigure(parentForm, dataType, unitNo, figureNo, ref figure);
			RefreshImageWindow();
		}

		protected void GetFigure(int figureNo, int type, ref int[] figure)
		{
			FZInterface.GetFigure(parentForm, dataType, unitNo, figureNo, ref type, ref figure);
		}

		protected string GetUnitIdent(int unitno)
		{
			return FZInterface.GetUnitIdent(parentForm, unitno);
		}

		protected string GetUnitTitle(int unitno)
		{
			return FZInterface.GetUnitTitle(parentForm, unitno);
		}

		protected int GetUnitList(int itemKind, ref ArrayList itemTitle, ref ArrayList itemIdent)
		{
			return FZInterface.GetUnitList(parentForm, itemKind, ref itemTitle, ref itemIdent);
		}

		protected string GetText(string textident, string text)
		{
			return FZInterface.GetText(parentForm, textident, text);
		}

		private void GetParentForm(object sender, System.EventArgs e)
		{
			GetParentForm();
		}

		private void GetParentForm()
		{
			// The Load handler is attached only on the search that first finds the form, because
			// the search runs only while parentForm is null.
			Control wnd = Parent;
			if( parentForm == null )
			{
				while( wnd != null )
				{
					parentForm = wnd as FZ_FormBase.FZ_FormBase;
					if( parentForm != null )
					{
						parentForm.Load += new System.EventHandler(this.ParentForm_Load);
						break;
					}
					wnd = wnd.Parent;
				}
			}
			wnd = Parent;
			// With no FZ_FormBase ancestor yet, it subscribes to ParentChanged on each current
			// ancestor, so attaching the chain to a form later reruns the search.
			if( parentForm == null )
			{
				while( wnd != null )
				{
					wnd.ParentChanged += new System.EventHandler(this.GetParentForm);
					wnd = wnd.Parent;
				}
			}
		}

		#region Windows Form

		/// <summary>
		/// 使用されているリソースに後処理を実行します。
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing && (components != null) )
			{
				components.Dispose();
			}
			base.Dispose( disposing );
		}

		/// <summary>
		/// デザイナ サポートに必要なメソッドです。
		/// </summary>
		private void InitializeComponent()
		{
			components = new System.ComponentModel.Container();
		}

		#endregion
	}
}
