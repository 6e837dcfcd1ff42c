using System;
using System.Drawing;
using System.Collections;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// カスタムコントロール共通の基底クラス。
	/// A bound control (DataType UnitData) reads DataIdent of unit UnitNo (-1 = the unit of the
	/// form it sits on) when that form loads, and writes each change back through FZInterface,
	/// refreshing RefreshWindow afterwards. While StopChangeEvent is true, values set on the
	/// control are neither written back nor reported by ValueChanged.
	/// </summary>
	public class ControlBase : System.Windows.Forms.UserControl
	{
		private int unitNo = -1;
		private string dataIdent = "";
		private DATATYPE dataType = DATATYPE.None;
		private string textIdent = "";
		private bool transparentBackground = false;
		private SetupImageWindow refreshwindow = null;
		/// <summary>
		/// Starts true so that values set while the form is being built are not written back.
		/// ParentForm_Load clears it once the stored value has been read.
		/// </summary>
		private bool stopChangeEvent = true;
		protected FZ_FormBase.FZ_FormBase parentForm = null;

		static ControlBase()
		{
			Application.AddMessageFilter(new NumericBox.TypedUpDownFilter());
		}

		public ControlBase() : base()
		{
			SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.OptimizedDoubleBuffer
				| ControlStyles.AllPaintingInWmPaint | ControlStyles.ResizeRedraw, true);
		}

		#region 共通プロパティ

		public SetupImageWindow RefreshWindow
		{
			get { return refreshwindow; }
			set { refreshwindow = value; }
		}

		public virtual DATATYPE DataType
		{
			get { return dataType; }
			set { dataType = value; }
		}

		public virtual int UnitNo
		{
			get { return unitNo; }
			set { unitNo = value; }
		}

		/// <summary>
		/// At run time a new ident is read at once (code re-binds live controls).
		/// </summary>
		public virtual string DataIdent
		{
			get { return dataIdent; }
			set
			{
				dataIdent = value == null ? "" : value;
				if( SharedClass.DesignMode() || parentForm == null )
					return;
				ReadHeld();
			}
		}

		public bool StopChangeEvent
		{
			get { return stopChangeEvent; }
			set { stopChangeEvent = value; }
		}

		/// <summary>
		/// Text resource key of the caption; looked up when the form loads.
		/// </summary>
		public string TextIdent
		{
			get { return textIdent; }
			set { textIdent = value == null ? "" : value; }
		}

		/// <summary>
		/// When true the control shows its parent's background instead of BackColor.
		/// </summary>
		public bool TransparentBackground
		{
			get { return transparentBackground; }
			set { transparentBackground = value; Invalidate(); }
		}

		[Browsable(true)]
		[EditorBrowsable(EditorBrowsableState.Always)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)]
		public override string Text
		{
			get { return base.Text; }
			set { base.Text = value; Invalidate(); }
		}

		/// <summary>
		/// The caption TextIdent localises: Text, unless the control shows its caption elsewhere.
		/// </summary>
		protected virtual string CaptionText
		{
			get { return Text; }
			set { Text = value; }
		}

		/// <summary>
		/// Top-left position that centres form on the screen it is on.
		/// </summary>
		public static Point SetCenterScreen(Form form)
		{
			Rectangle area = Screen.FromControl(form).WorkingArea;
			return new Point(area.Left + (area.Width - form.Width) / 2, area.Top + (area.Height - form.Height) / 2);
		}

		#endregion

		#region 読み書き (派生クラス用)

		/// <summary>
		/// Shows the unit's stored value. Derived controls read their idents here.
		/// </summary>
		protected virtual void GetDataProc()
		{
		}

		/// <summary>
		/// Reads with change events held off, then restores the previous state.
		/// </summary>
		protected void ReadHeld()
		{
			bool bStop = stopChangeEvent;
			stopChangeEvent = true;
			try { GetDataProc(); }
			catch { }
			stopChangeEvent = bStop;
		}

		protected bool IsBound
		{
			get { return dataType == DATATYPE.UnitData; }
		}

		protected int GetData(string ident, int data)
		{
			return FZInterface.GetData(parentForm, dataType, unitNo, ident, data);
		}

		protected double GetData(string ident, double data)
		{
			return FZInterface.GetData(parentForm, dataType, unitNo, ident, data);
		}

		protected string GetData(string ident, string data)
		{
			return FZInterface.GetData(parentForm, dataType, unitNo, ident, data);
		}

		protected int TrySetData(string ident, double data)
		{
			int iRet = FZInterface.TrySetData(parentForm, dataType, unitNo, ident, data);
			RefreshImageWindow();
			return iRet;
		}

		protected int TrySetData(string ident, string data)
		{
			int iRet = FZInterface.TrySetData(parentForm, dataType, unitNo, ident, data);
			RefreshImageWindow();
			return iRet;
		}

		/// <summary>
		/// Writes a changed value of a bound ident and returns what the unit holds afterwards:
		/// the value itself, or the stored one when the unit refused it (rejected is then true).
		/// </summary>
		protected double WriteBack(string ident, double value, out bool rejected)
		{
			rejected = false;
			if( !IsBound || ident == null || ident.Length == 0 || parentForm == null )
				return value;
			if( TrySetData(ident, value) != 0 )
				rejected = true;
			return GetData(ident, value);
		}

		protected static string FormatValue(double value, int decimalDigits)
		{
			return value.ToString("F" + Math.Max(0, decimalDigits).ToString());
		}

		protected void SetFigure(int figureNo, ref int[] figure)
		{
			FZInterface.SetFigure(parentForm, dataType, unitNo, figureNo, ref figure);
			RefreshImageWindow();
		}

		protected void GetFigure(int figureNo, ref int type, ref int[] figure)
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

		protected string GetText(string textident, string text)
		{
			return FZInterface.GetText(parentForm, textident, text);
		}

		protected void RefreshImageWindow()
		{
			if( refreshwindow != null )
				refreshwindow.Refresh();
		}

		#endregion

		#region 親フォーム

		protected override void OnParentChanged(EventArgs e)
		{
			base.OnParentChanged(e);
			GetParentForm();
		}

		private void GetParentForm(object sender, EventArgs e)
		{
			GetParentForm();
		}

		/// <summary>
		/// Hooks Load of the nearest FZ_FormBase ancestor once; until one is found, ParentChanged
		/// of every ancestor is hooked so the search runs again when the chain grows.
		/// </summary>
		private void GetParentForm()
		{
			Control wnd = Parent;
			if( parentForm == null )
			{
				while( wnd != null )
				{
					parentForm = wnd as FZ_FormBase.FZ_FormBase;
					if( parentForm != null )
					{
						parentForm.Load += new EventHandler(this.ParentForm_Load);
						break;
					}
					wnd = wnd.Parent;
				}
			}
			wnd = Parent;
			if( parentForm == null )
			{
				while( wnd != null )
				{
					wnd.ParentChanged -= new EventHandler(this.GetParentForm);
					wnd.ParentChanged += new EventHandler(this.GetParentForm);
					wnd = wnd.Parent;
				}
			}
		}

		/// <summary>
		/// Localises the caption, reads the stored value, then enables writes.
		/// </summary>
		protected virtual void ParentForm_Load(object sender, EventArgs e)
		{
			try
			{
				if( textIdent.Length > 0 )
					CaptionText = GetText(textIdent, CaptionText);
				stopChangeEvent = true;
				try { GetDataProc(); }
				catch { }
				stopChangeEvent = false;
			}
			catch( OutOfMemoryException exp )
			{
				SharedClass.ExceptionOutOfMemory(exp);
			}
		}

		#endregion

		#region 描画

		protected override void OnPaintBackground(PaintEventArgs e)
		{
			if( transparentBackground && Parent != null )
			{
				// 親の背景をこのコントロールの位置に描く
				System.Drawing.Drawing2D.GraphicsState state = e.Graphics.Save();
				e.Graphics.TranslateTransform(-Left, -Top);
				PaintEventArgs pe = new PaintEventArgs(e.Graphics, new Rectangle(Left, Top, Width, Height));
				InvokePaintBackground(Parent, pe);
				e.Graphics.Restore(state);
				return;
			}
			base.OnPaintBackground(e);
		}

		#endregion
	}
}
