using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 図形登録コントロール
	/// Edits figure DataIdentNum_Figure of the unit on the image of ImageWindow: SwitchEditMode
	/// opens editing (ModeChanged Editing); the user then draws figures with the mouse on the
	/// image (press and drag), moves them (drag inside) and resizes them (drag a handle); OK
	/// stores the figure with SetUnitFigure and raises FigureChanged, Cancel drops the edits and
	/// raises FigureCanceled; both end editing (ModeChanged View).
	///
	/// Figure record (int words, image pixels):
	///   word 0 = (item count &lt;&lt; 16) | (byte length of the record &amp; 0xFFFF); {4} is an empty figure.
	///   each item = header (kind | 0x10000 for a NOT item), then its values:
	///     8  rectangle        left, top, right, bottom
	///     16 ellipse          centerX, centerY, radiusX, radiusY
	///     32 circle           centerX, centerY, radius
	///     64 circle w/ width  centerX, centerY, radius, width
	///     4  line w/ width    startX, startY, endX, endY, width
	/// (the kind codes are those of the figure types of SetUnitFigure_UI).
	/// </summary>
	public class FigureSetControl : ControlBase
	{
		#region 図形の種類

		internal const int KIND_LINEW = 4;
		internal const int KIND_RECT = 8;
		internal const int KIND_ELLIPSE = 16;
		internal const int KIND_CIRCLE = 32;
		internal const int KIND_CIRCLEW = 64;
		private const int NOT_FLAG = 0x10000;
		private const int HANDLE = 4;

		/// <summary>
		/// Height the buttons, rows and list are laid out in: 059 and 060 put their own controls
		/// over the box from 276 px down.
		/// </summary>
		private const int LAYOUT_HEIGHT = 272;

		/// <summary>
		/// Kinds offered by the kind buttons, in FigureKind order (0 rectangle, 1 ellipse, 2 line,
		/// 3 circle).
		/// </summary>
		private static readonly int[] kindOrder = { KIND_RECT, KIND_ELLIPSE, KIND_LINEW, KIND_CIRCLE };

		/// <summary>
		/// One figure item: its kind, NOT flag and values.
		/// </summary>
		internal class FigureItem
		{
			public int Kind;
			public bool Not;
			public int[] P;

			public FigureItem(int kind, bool not, int[] p)
			{
				Kind = kind;
				Not = not;
				P = p;
			}

			public FigureItem Clone()
			{
				return new FigureItem(Kind, Not, (int[])P.Clone());
			}
		}

		internal static int ValueCount(int kind)
		{
			switch( kind )
			{
				case KIND_RECT:		return 4;
				case KIND_ELLIPSE:	return 4;
				case KIND_CIRCLE:	return 3;
				case KIND_CIRCLEW:	return 4;
				case KIND_LINEW:	return 5;
			}
			return -1;
		}

		/// <summary>
		/// Items of a figure record; reading stops at the first word that is not an item.
		/// </summary>
		internal static ArrayList ReadFigure(int[] data)
		{
			ArrayList items = new ArrayList();
			if( data == null || data.Length == 0 )
				return items;
			int count = (data[0] >> 16) & 0xFFFF;
			int pos = 1;
			for( int i = 0; i < count && pos < data.Length; i++ )
			{
				int kind = data[pos] & 0xFFFF;
				int n = ValueCount(kind);
				if( n < 0 || pos + n >= data.Length )
					break;
				int[] p = new int[n];
				Array.Copy(data, pos + 1, p, 0, n);
				items.Add(new FigureItem(kind, (data[pos] & NOT_FLAG) != 0, p));
				pos += n + 1;
			}
			return items;
		}

		internal static int[] MakeFigure(ArrayList items)
		{
			int words = 1;
			foreach( FigureItem item in items )
				words += 1 + item.P.Length;
			int[] data = new int[words];
			data[0] = (items.Count << 16) | ((words * 4) & 0xFFFF);
			int pos = 1;
			foreach( FigureItem item in items )
			{
				data[pos] = item.Kind | (item.Not ? NOT_FLAG : 0);
				Array.Copy(item.P, 0, data, pos + 1, item.P.Length);
				pos += 1 + item.P.Length;
			}
			return data;
		}

		#endregion

		#region メンバ

		private int figureNo = 0;
		private int figureKind = 0;
		private int figureMax = 1;
		private int circleMode = 0;
		private bool lineArrowMode = false;
		private bool deleteDisable = false;
		private bool orNotEnabled = false;
		private bool notOnlyFigureEnabled = false;
		private string cautionMessage = "";
		private int selectedIndex = -1;
		private int newKind = KIND_RECT;
		private SetupImageWindow imageWindow = null;
		private SetupImageWindow registeredWindow = null;
		private Control layoutParent = null;

		/// <summary>
		/// Items shown and edited; backup holds them as they were when editing started.
		/// </summary>
		private ArrayList items = new ArrayList();
		private ArrayList backup = new ArrayList();
		private bool editing = false;

		// マウス操作
		private enum DragMode { None, Create, Move, Handle }
		private DragMode drag = DragMode.None;
		private int dragHandle = -1;
		private Point dragStart;
		private FigureItem dragOrigin = null;

		private Label lblCaution;
		private ListBox lstFigure;
		private RadioButton[] rdoKind;
		private CheckBox chkNot;
		private Button btnDelete;
		private Button btnEdit;
		private Button btnOK;
		private Button btnCancel;

		public event EventHandler FigureChanged;
		public event EventHandler FigureCanceled;
		public event EventHandler<FigEditModeEventArgs> ModeChanged;

		#endregion

		public FigureSetControl() : base()
		{
			InitializeComponent();
			UpdateButtons();
		}

		#region プロパティ

		/// <summary>
		/// Figure number of the unit this control edits; a new number is read at once.
		/// </summary>
		public int DataIdentNum_Figure
		{
			get { return figureNo; }
			set
			{
				if( registeredWindow != null )
					registeredWindow.RemoveFigure(figureNo, this);
				figureNo = value;
				if( registeredWindow != null )
					registeredWindow.AddFigure(figureNo, this);
				if( SharedClass.DesignMode() || parentForm == null )
					return;
				ReadHeld();
			}
		}

		/// <summary>
		/// Kind drawn by a new figure: 0 rectangle, 1 ellipse, 2 line with width, 3 circle (with
		/// width when CircleMode is 1), or one of the record's kind codes.
		/// </summary>
		public int FigureKind
		{
			get { return figureKind; }
			set
			{
				figureKind = value;
				int kind = KIND_RECT;
				if( value >= 0 && value < kindOrder.Length )
					kind = kindOrder[value];
				else if( ValueCount(value) > 0 )
					kind = value == KIND_CIRCLEW ? KIND_CIRCLE : value;
				SelectKind(kind);
			}
		}

		/// <summary>
		/// Most items a figure may hold; drawing on a full figure replaces the selected item.
		/// </summary>
		public int FigureMax
		{
			get { return figureMax; }
			set { figureMax = value < 1 ? 1 : value; }
		}

		/// <summary>
		/// 1: circles are drawn as rings (circle with width).
		/// </summary>
		public int CircleMode
		{
			get { return circleMode; }
			set { circleMode = value; }
		}

		/// <summary>
		/// Lines show their direction with an arrow head.
		/// </summary>
		public bool LineArrowMode
		{
			get { return lineArrowMode; }
			set { lineArrowMode = value; RefreshWindow2(); }
		}

		public bool DeleteDisable
		{
			get { return deleteDisable; }
			set { deleteDisable = value; UpdateButtons(); }
		}

		/// <summary>
		/// Items may be NOT items (cut out of the region).
		/// </summary>
		public bool OrNotEnabled
		{
			get { return orNotEnabled; }
			set { orNotEnabled = value; UpdateButtons(); }
		}

		/// <summary>
		/// A figure made of NOT items only may be registered.
		/// </summary>
		public bool NotOnlyFigureEnabled
		{
			get { return notOnlyFigureEnabled; }
			set { notOnlyFigureEnabled = value; }
		}

		public string CautionMessage
		{
			get { return cautionMessage; }
			set { cautionMessage = value == null ? "" : value; }
		}

		public Font CautionMessageFont
		{
			get { return lblCaution.Font; }
			set { lblCaution.Font = value; }
		}

		public int SelectedIndex
		{
			get { return selectedIndex; }
			set
			{
				selectedIndex = (value >= 0 && value < items.Count) ? value : -1;
				if( lstFigure.SelectedIndex != selectedIndex )
					lstFigure.SelectedIndex = selectedIndex;
				UpdateButtons();
				RefreshWindow2();
			}
		}

		/// <summary>
		/// Window the figures are drawn and edited on (Nothing: none).
		/// </summary>
		public SetupImageWindow ImageWindow
		{
			get { return imageWindow; }
			set
			{
				if( imageWindow == value )
					return;
				if( imageWindow != null )
				{
					imageWindow.MouseDown -= new MouseEventHandler(ImageWindow_MouseDown);
					imageWindow.MouseMove -= new MouseEventHandler(ImageWindow_MouseMove);
					imageWindow.MouseUp -= new MouseEventHandler(ImageWindow_MouseUp);
					imageWindow.Invalidate();
				}
				imageWindow = value;
				drag = DragMode.None;
				if( imageWindow != null )
				{
					imageWindow.MouseDown += new MouseEventHandler(ImageWindow_MouseDown);
					imageWindow.MouseMove += new MouseEventHandler(ImageWindow_MouseMove);
					imageWindow.MouseUp += new MouseEventHandler(ImageWindow_MouseUp);
					if( registeredWindow != null && registeredWindow != imageWindow )
						registeredWindow.RemoveFigure(figureNo, this);
					registeredWindow = imageWindow;
					imageWindow.AddFigure(figureNo, this);
				}
			}
		}

		/// <summary>
		/// Number of items of the figure shown.
		/// </summary>
		public int FigCount
		{
			get { return items.Count; }
		}

		#endregion

		#region メソッド

		/// <summary>
		/// Current figure of the control (the edited one while editing) as a figure record.
		/// </summary>
		public void GetFigureData(ref int[] data)
		{
			data = MakeFigure(items);
		}

		/// <summary>
		/// Shows a figure record in the control (the unit is not written).
		/// </summary>
		public void SetFigureData(int[] data)
		{
			items = ReadFigure(data);
			if( !editing )
				backup = CloneItems(items);
			RefreshList();
			RefreshWindow2();
		}

		/// <summary>
		/// Opens figure editing, or ends it as Cancel does when it is open.
		/// </summary>
		public void SwitchEditMode()
		{
			if( editing )
			{
				EndEdit(false);
				return;
			}
			backup = CloneItems(items);
			editing = true;
			UpdateButtons();
			OnModeChanged(new FigEditModeEventArgs(FigEditMode.Editing));
			RefreshWindow2();
		}

		/// <summary>
		/// Shows CautionMessage until the figure is registered again.
		/// </summary>
		public void Caution()
		{
			lblCaution.Text = cautionMessage;
			lblCaution.Visible = cautionMessage.Length > 0;
		}

		internal bool DrawsOn(SetupImageWindow window)
		{
			return editing && imageWindow == window;
		}

		#endregion

		#region データ読み込み・登録

		protected override void GetDataProc()
		{
			if( !IsBound )
				return;
			int[] data = new int[1];
			int type = 0;
			GetFigure(figureNo, ref type, ref data);
			items = ReadFigure(data);
			backup = CloneItems(items);
			RefreshList();
			RefreshWindow2();
		}

		/// <summary>
		/// OK stores the edited figure and raises FigureChanged; Cancel restores the figure as it
		/// was and raises FigureCanceled. ModeChanged (View) comes first in both cases.
		/// </summary>
		private void EndEdit(bool accept)
		{
			if( accept )
			{
				if( !notOnlyFigureEnabled && items.Count > 0 && !HasOrItem() )
				{
					Caution();
					return;
				}
				int[] data = MakeFigure(items);
				SetFigure(figureNo, ref data);
				backup = CloneItems(items);
				lblCaution.Visible = false;
			}
			else
			{
				items = CloneItems(backup);
			}
			editing = false;
			drag = DragMode.None;
			RefreshList();
			UpdateButtons();
			OnModeChanged(new FigEditModeEventArgs(FigEditMode.View));
			RefreshWindow2();
			if( accept )
			{
				if( FigureChanged != null )
					FigureChanged(this, EventArgs.Empty);
			}
			else
			{
				if( FigureCanceled != null )
					FigureCanceled(this, EventArgs.Empty);
			}
		}

		private bool HasOrItem()
		{
			foreach( FigureItem item in items )
				if( !item.Not )
					return true;
			return false;
		}

		protected virtual void OnModeChanged(FigEditModeEventArgs e)
		{
			if( ModeChanged != null )
				ModeChanged(this, e);
		}

		private static ArrayList CloneItems(ArrayList src)
		{
			ArrayList dst = new ArrayList();
			foreach( FigureItem item in src )
				dst.Add(item.Clone());
			return dst;
		}

		#endregion

		#region 画面

		private void InitializeComponent()
		{
			SuspendLayout();
			lblCaution = new Label();
			lblCaution.Name = "lblCaution";
			lblCaution.ForeColor = Color.Red;
			lblCaution.Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Bold);
			lblCaution.Dock = DockStyle.Top;
			lblCaution.Height = 36;
			lblCaution.Visible = false;

			lstFigure = new ListBox();
			lstFigure.Name = "lstFigure";
			lstFigure.IntegralHeight = false;
			lstFigure.SelectedIndexChanged += new EventHandler(lstFigure_SelectedIndexChanged);

			string[] kindText = { "矩形", "楕円", "線", "円" };
			rdoKind = new RadioButton[kindOrder.Length];
			for( int i = 0; i < kindOrder.Length; i++ )
			{
				rdoKind[i] = new RadioButton();
				rdoKind[i].Name = "rdoKind" + i;
				rdoKind[i].Text = kindText[i];
				rdoKind[i].Appearance = Appearance.Button;
				rdoKind[i].TextAlign = ContentAlignment.MiddleCenter;
				rdoKind[i].Tag = kindOrder[i];
				rdoKind[i].CheckedChanged += new EventHandler(rdoKind_CheckedChanged);
				Controls.Add(rdoKind[i]);
			}
			rdoKind[0].Checked = true;

			chkNot = new CheckBox();
			chkNot.Name = "chkNot";
			chkNot.Text = "NOT";
			chkNot.Appearance = Appearance.Button;
			chkNot.TextAlign = ContentAlignment.MiddleCenter;
			chkNot.CheckedChanged += new EventHandler(chkNot_CheckedChanged);

			btnDelete = NewButton("btnDelete", "削除");
			btnEdit = NewButton("btnEdit", "編集");
			btnOK = NewButton("btnOK", "OK");
			btnCancel = NewButton("btnCancel", "キャンセル");
			btnDelete.Click += new EventHandler(btnDelete_Click);
			btnEdit.Click += new EventHandler(btnEdit_Click);
			btnOK.Click += new EventHandler(btnOK_Click);
			btnCancel.Click += new EventHandler(btnCancel_Click);

			Controls.Add(lstFigure);
			Controls.Add(chkNot);
			Controls.Add(btnDelete);
			Controls.Add(btnEdit);
			Controls.Add(btnOK);
			Controls.Add(btnCancel);
			Controls.Add(lblCaution);
			Size = new Size(320, 420);
			ResumeLayout(false);
		}

		private Button NewButton(string name, string text)
		{
			Button btn = new Button();
			btn.Name = name;
			btn.Text = text;
			btn.UseVisualStyleBackColor = true;
			return btn;
		}

		/// <summary>
		/// Caution on top, then Delete / Edit or OK / Cancel and the row of kind buttons and NOT,
		/// below what the host form shows over the box there, then the item list, all within the
		/// upper LAYOUT_HEIGHT pixels.
		/// </summary>
		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			if( lstFigure == null )
				return;
			int w = ClientSize.Width, h = Math.Min(ClientSize.Height, LAYOUT_HEIGHT);
			int top = lblCaution.Visible ? lblCaution.Height : 0;
			int row = 32, gap = 4;
			int y = ClearTop(top + gap, 2 * row + gap);
			int bw2 = (w - gap * 4) / 3;
			btnDelete.SetBounds(gap, y, bw2, row);
			btnEdit.SetBounds(gap + 2 * (bw2 + gap), y, bw2, row);
			btnOK.SetBounds(gap + (bw2 + gap), y, bw2, row);
			btnCancel.SetBounds(gap + 2 * (bw2 + gap), y, bw2, row);
			y += row + gap;
			int n = rdoKind.Length + 1;
			int bw = (w - gap * (n + 1)) / n;
			for( int i = 0; i < rdoKind.Length; i++ )
				rdoKind[i].SetBounds(gap + i * (bw + gap), y, bw, row);
			chkNot.SetBounds(gap + rdoKind.Length * (bw + gap), y, bw, row);
			y += row + gap;
			lstFigure.SetBounds(gap, y, w - 2 * gap, Math.Max(row, h - y - gap));
		}

		/// <summary>
		/// First y from y on where a band of the height lies clear of the visible controls the
		/// parent shows over the box (010's and 045's buttons beside it, 059's and 060's below
		/// it). Controls reaching below LAYOUT_HEIGHT are left out: those over the whole box are
		/// shown in its place (002), and the rest lie below the band.
		/// </summary>
		private int ClearTop(int y, int height)
		{
			if( Parent == null )
				return y;
			int index = Parent.Controls.GetChildIndex(this);
			for( int i = 0; i < index; i++ )
			{
				Control c = Parent.Controls[i];
				Rectangle r = new Rectangle(c.Left - Left, c.Top - Top, c.Width, c.Height);
				if( c.Visible && r.Bottom < LAYOUT_HEIGHT && r.IntersectsWith(new Rectangle(0, y, Width, height)) )
				{
					y = r.Bottom + 4;
					i = -1;
				}
			}
			return y;
		}

		/// <summary>
		/// The host shows, hides or moves its own controls over the box: the rows follow.
		/// </summary>
		private void Parent_Layout(object sender, LayoutEventArgs e)
		{
			PerformLayout();
		}

		protected override void OnParentChanged(EventArgs e)
		{
			base.OnParentChanged(e);
			if( layoutParent != null )
				layoutParent.Layout -= new LayoutEventHandler(Parent_Layout);
			layoutParent = Parent;
			if( layoutParent != null )
				layoutParent.Layout += new LayoutEventHandler(Parent_Layout);
		}

		private void UpdateButtons()
		{
			if( btnOK == null )
				return;
			foreach( RadioButton rdo in rdoKind )
				rdo.Enabled = editing;
			chkNot.Visible = orNotEnabled;
			chkNot.Enabled = editing && selectedIndex >= 0;
			btnDelete.Visible = !deleteDisable;
			btnDelete.Enabled = editing && selectedIndex >= 0;
			btnEdit.Visible = !editing;
			btnOK.Visible = editing;
			btnCancel.Visible = editing;
			PerformLayout();
		}

		private static string KindName(int kind)
		{
			switch( kind )
			{
				case KIND_RECT:		return "矩形";
				case KIND_ELLIPSE:	return "楕円";
				case KIND_CIRCLE:	return "円";
				case KIND_CIRCLEW:	return "円(幅)";
				case KIND_LINEW:	return "線";
			}
			return kind.ToString();
		}

		private void RefreshList()
		{
			lstFigure.BeginUpdate();
			lstFigure.Items.Clear();
			for( int i = 0; i < items.Count; i++ )
			{
				FigureItem item = (FigureItem)items[i];
				lstFigure.Items.Add((i + 1).ToString() + ": " + KindName(item.Kind) + (item.Not ? " (NOT)" : " (OR)"));
			}
			lstFigure.EndUpdate();
			if( selectedIndex >= items.Count )
				selectedIndex = items.Count - 1;
			lstFigure.SelectedIndex = selectedIndex;
			UpdateButtons();
		}

		private void SelectKind(int kind)
		{
			newKind = kind;
			foreach( RadioButton rdo in rdoKind )
				if( (int)rdo.Tag == kind && !rdo.Checked )
					rdo.Checked = true;
		}

		private void RefreshWindow2()
		{
			if( registeredWindow != null )
				registeredWindow.Invalidate();
		}

		private void lstFigure_SelectedIndexChanged(object sender, EventArgs e)
		{
			if( lstFigure.SelectedIndex != selectedIndex )
				SelectedIndex = lstFigure.SelectedIndex;
			if( selectedIndex >= 0 )
				chkNot.Checked = ((FigureItem)items[selectedIndex]).Not;
		}

		private void rdoKind_CheckedChanged(object sender, EventArgs e)
		{
			RadioButton rdo = (RadioButton)sender;
			if( rdo.Checked )
				newKind = (int)rdo.Tag;
		}

		private void chkNot_CheckedChanged(object sender, EventArgs e)
		{
			if( !editing || selectedIndex < 0 )
				return;
			FigureItem item = (FigureItem)items[selectedIndex];
			if( item.Not != chkNot.Checked )
			{
				item.Not = chkNot.Checked;
				RefreshList();
				RefreshWindow2();
			}
		}

		private void btnDelete_Click(object sender, EventArgs e)
		{
			if( !editing || selectedIndex < 0 )
				return;
			items.RemoveAt(selectedIndex);
			RefreshList();
			RefreshWindow2();
		}

		private void btnEdit_Click(object sender, EventArgs e)
		{
			if( !editing )
				SwitchEditMode();
		}

		private void btnOK_Click(object sender, EventArgs e)
		{
			if( editing )
				EndEdit(true);
		}

		private void btnCancel_Click(object sender, EventArgs e)
		{
			if( editing )
				EndEdit(false);
		}

		#endregion

		#region 画像上のマウス操作

		private void ImageWindow_MouseDown(object sender, MouseEventArgs e)
		{
			if( !editing || e.Button != MouseButtons.Left )
				return;
			Point p = imageWindow.GetLawPoint(e.X, e.Y);
			dragStart = p;
			// 選択中の図形のハンドル
			if( selectedIndex >= 0 )
			{
				int h = HitHandle((FigureItem)items[selectedIndex], e.Location);
				if( h >= 0 )
				{
					drag = DragMode.Handle;
					dragHandle = h;
					dragOrigin = ((FigureItem)items[selectedIndex]).Clone();
					return;
				}
			}
			// 図形の内側 (後に描いたものが上)
			for( int i = items.Count - 1; i >= 0; i-- )
			{
				if( Contains((FigureItem)items[i], p) )
				{
					SelectedIndex = i;
					drag = DragMode.Move;
					dragOrigin = ((FigureItem)items[i]).Clone();
					return;
				}
			}
			// 新しい図形 (一杯なら選択中の図形を置き換える)
			int kind = newKind;
			if( kind == KIND_CIRCLE && circleMode == 1 )
				kind = KIND_CIRCLEW;
			FigureItem item = NewItem(kind, p);
			if( items.Count >= figureMax )
			{
				int index = selectedIndex >= 0 ? selectedIndex : items.Count - 1;
				item.Not = ((FigureItem)items[index]).Not;
				items[index] = item;
				selectedIndex = index;
			}
			else
			{
				item.Not = orNotEnabled && chkNot.Checked && selectedIndex >= 0 && ((FigureItem)items[selectedIndex]).Not;
				items.Add(item);
				selectedIndex = items.Count - 1;
			}
			drag = DragMode.Create;
			dragOrigin = item.Clone();
			RefreshList();
			RefreshWindow2();
		}

		private void ImageWindow_MouseMove(object sender, MouseEventArgs e)
		{
			if( drag == DragMode.None || selectedIndex < 0 )
				return;
			Point p = imageWindow.GetLawPoint(e.X, e.Y);
			FigureItem item = (FigureItem)items[selectedIndex];
			switch( drag )
			{
				case DragMode.Create:	Stretch(item, dragStart, p);	break;
				case DragMode.Move:		MoveItem(item, dragOrigin, p.X - dragStart.X, p.Y - dragStart.Y);	break;
				case DragMode.Handle:	MoveHandle(item, dragOrigin, dragHandle, p);	break;
			}
			RefreshWindow2();
		}

		private void ImageWindow_MouseUp(object sender, MouseEventArgs e)
		{
			if( drag == DragMode.None )
				return;
			ImageWindow_MouseMove(sender, e);
			if( selectedIndex >= 0 )
			{
				FigureItem item = (FigureItem)items[selectedIndex];
				Normalize(item);
				// 大きさのない新しい図形は取り消す
				if( drag == DragMode.Create && IsEmpty(item) )
				{
					items.RemoveAt(selectedIndex);
					selectedIndex = items.Count - 1;
				}
			}
			drag = DragMode.None;
			RefreshList();
			RefreshWindow2();
		}

		private static FigureItem NewItem(int kind, Point p)
		{
			int[] v;
			switch( kind )
			{
				case KIND_ELLIPSE:	v = new int[] { p.X, p.Y, 0, 0 };	break;
				case KIND_CIRCLE:	v = new int[] { p.X, p.Y, 0 };	break;
				case KIND_CIRCLEW:	v = new int[] { p.X, p.Y, 0, 20 };	break;
				case KIND_LINEW:	v = new int[] { p.X, p.Y, p.X, p.Y, 20 };	break;
				default:			v = new int[] { p.X, p.Y, p.X, p.Y };	kind = KIND_RECT;	break;
			}
			return new FigureItem(kind, false, v);
		}

		/// <summary>
		/// Shape of a new figure dragged from a to b.
		/// </summary>
		private static void Stretch(FigureItem item, Point a, Point b)
		{
			switch( item.Kind )
			{
				case KIND_RECT:
					item.P[0] = a.X; item.P[1] = a.Y; item.P[2] = b.X; item.P[3] = b.Y;
					break;
				case KIND_ELLIPSE:
					item.P[0] = (a.X + b.X) / 2; item.P[1] = (a.Y + b.Y) / 2;
					item.P[2] = Math.Abs(b.X - a.X) / 2; item.P[3] = Math.Abs(b.Y - a.Y) / 2;
					break;
				case KIND_CIRCLE:
				case KIND_CIRCLEW:
					item.P[0] = a.X; item.P[1] = a.Y;
					item.P[2] = (int)Math.Round(Distance(a, b));
					break;
				case KIND_LINEW:
					item.P[0] = a.X; item.P[1] = a.Y; item.P[2] = b.X; item.P[3] = b.Y;
					break;
			}
		}

		private static void MoveItem(FigureItem item, FigureItem from, int dx, int dy)
		{
			item.P[0] = from.P[0] + dx;
			item.P[1] = from.P[1] + dy;
			if( item.Kind == KIND_RECT || item.Kind == KIND_LINEW )
			{
				item.P[2] = from.P[2] + dx;
				item.P[3] = from.P[3] + dy;
			}
		}

		/// <summary>
		/// Handles: rectangle and ellipse 0-3 = corners of the bounding box (clockwise from
		/// top-left); circle 0 = radius; ring 0 = radius, 1 = width; line 0 = start, 1 = end,
		/// 2 = width.
		/// </summary>
		private static Point[] Handles(FigureItem item)
		{
			int[] v = item.P;
			switch( item.Kind )
			{
				case KIND_RECT:
					return new Point[] { new Point(v[0], v[1]), new Point(v[2], v[1]), new Point(v[2], v[3]), new Point(v[0], v[3]) };
				case KIND_ELLIPSE:
					return new Point[] { new Point(v[0] - v[2], v[1] - v[3]), new Point(v[0] + v[2], v[1] - v[3]), new Point(v[0] + v[2], v[1] + v[3]), new Point(v[0] - v[2], v[1] + v[3]) };
				case KIND_CIRCLE:
					return new Point[] { new Point(v[0] + v[2], v[1]) };
				case KIND_CIRCLEW:
					return new Point[] { new Point(v[0] + v[2], v[1]), new Point(v[0], v[1] - v[2] - v[3] / 2) };
				case KIND_LINEW:
				{
					PointF n = Normal(v);
					return new Point[] { new Point(v[0], v[1]), new Point(v[2], v[3]),
						new Point((int)Math.Round((v[0] + v[2]) / 2.0 + n.X * v[4] / 2.0), (int)Math.Round((v[1] + v[3]) / 2.0 + n.Y * v[4] / 2.0)) };
				}
			}
			return new Point[0];
		}

		private static void MoveHandle(FigureItem item, FigureItem from, int handle, Point p)
		{
			int[] v = item.P;
			int[] f = from.P;
			switch( item.Kind )
			{
				case KIND_RECT:
				{
					// 対角の頂点を固定する
					Point[] h = Handles(from);
					Point fixedPt = h[(handle + 2) % 4];
					v[0] = fixedPt.X; v[1] = fixedPt.Y; v[2] = p.X; v[3] = p.Y;
					break;
				}
				case KIND_ELLIPSE:
				{
					Point[] h = Handles(from);
					Point fixedPt = h[(handle + 2) % 4];
					v[0] = (fixedPt.X + p.X) / 2; v[1] = (fixedPt.Y + p.Y) / 2;
					v[2] = Math.Abs(p.X - fixedPt.X) / 2; v[3] = Math.Abs(p.Y - fixedPt.Y) / 2;
					break;
				}
				case KIND_CIRCLE:
					v[2] = (int)Math.Round(Distance(new Point(f[0], f[1]), p));
					break;
				case KIND_CIRCLEW:
					if( handle == 0 )
						v[2] = (int)Math.Round(Distance(new Point(f[0], f[1]), p));
					else
						v[3] = Math.Max(0, 2 * (int)Math.Round(Distance(new Point(f[0], f[1]), p) - f[2]));
					break;
				case KIND_LINEW:
					if( handle == 0 ) { v[0] = p.X; v[1] = p.Y; }
					else if( handle == 1 ) { v[2] = p.X; v[3] = p.Y; }
					else
					{
						PointF n = Normal(f);
						double d = (p.X - (f[0] + f[2]) / 2.0) * n.X + (p.Y - (f[1] + f[3]) / 2.0) * n.Y;
						v[4] = Math.Max(1, (int)Math.Round(Math.Abs(d) * 2));
					}
					break;
			}
		}

		private static void Normalize(FigureItem item)
		{
			if( item.Kind == KIND_RECT )
			{
				int l = Math.Min(item.P[0], item.P[2]), r = Math.Max(item.P[0], item.P[2]);
				int t = Math.Min(item.P[1], item.P[3]), b = Math.Max(item.P[1], item.P[3]);
				item.P[0] = l; item.P[1] = t; item.P[2] = r; item.P[3] = b;
			}
		}

		private static bool IsEmpty(FigureItem item)
		{
			int[] v = item.P;
			switch( item.Kind )
			{
				case KIND_RECT:		return v[0] == v[2] || v[1] == v[3];
				case KIND_ELLIPSE:	return v[2] == 0 || v[3] == 0;
				case KIND_CIRCLE:
				case KIND_CIRCLEW:	return v[2] == 0;
				case KIND_LINEW:	return v[0] == v[2] && v[1] == v[3];
			}
			return true;
		}

		private static bool Contains(FigureItem item, Point p)
		{
			int[] v = item.P;
			switch( item.Kind )
			{
				case KIND_RECT:
					return p.X >= Math.Min(v[0], v[2]) && p.X <= Math.Max(v[0], v[2]) && p.Y >= Math.Min(v[1], v[3]) && p.Y <= Math.Max(v[1], v[3]);
				case KIND_ELLIPSE:
				{
					if( v[2] == 0 || v[3] == 0 ) return false;
					double dx = (p.X - v[0]) / (double)v[2], dy = (p.Y - v[1]) / (double)v[3];
					return dx * dx + dy * dy <= 1.0;
				}
				case KIND_CIRCLE:
					return Distance(new Point(v[0], v[1]), p) <= v[2];
				case KIND_CIRCLEW:
					return Distance(new Point(v[0], v[1]), p) <= v[2] + v[3] / 2.0;
				case KIND_LINEW:
				{
					double lx = v[2] - v[0], ly = v[3] - v[1];
					double len = Math.Sqrt(lx * lx + ly * ly);
					if( len == 0 ) return false;
					double t = ((p.X - v[0]) * lx + (p.Y - v[1]) * ly) / len;
					double d = Math.Abs((p.X - v[0]) * ly - (p.Y - v[1]) * lx) / len;
					return t >= 0 && t <= len && d <= v[4] / 2.0;
				}
			}
			return false;
		}

		private int HitHandle(FigureItem item, Point windowPt)
		{
			Point[] h = Handles(item);
			for( int i = 0; i < h.Length; i++ )
			{
				PointF w = imageWindow.ToWindow(h[i].X, h[i].Y);
				if( Math.Abs(w.X - windowPt.X) <= HANDLE + 1 && Math.Abs(w.Y - windowPt.Y) <= HANDLE + 1 )
					return i;
			}
			return -1;
		}

		private static double Distance(Point a, Point b)
		{
			double dx = b.X - a.X, dy = b.Y - a.Y;
			return Math.Sqrt(dx * dx + dy * dy);
		}

		/// <summary>
		/// Unit normal of a line (left of its direction).
		/// </summary>
		private static PointF Normal(int[] v)
		{
			double lx = v[2] - v[0], ly = v[3] - v[1];
			double len = Math.Sqrt(lx * lx + ly * ly);
			if( len == 0 ) return new PointF(0, -1);
			return new PointF((float)(ly / len), (float)(-lx / len));
		}

		#endregion

		#region 図形の描画

		/// <summary>
		/// Draws the items on window; NOT items dashed, item selected (or -1) with handles.
		/// </summary>
		internal static void DrawFigure(Graphics g, SetupImageWindow window, ArrayList figure, int selected, Color color, int width, bool arrow)
		{
			for( int i = 0; i < figure.Count; i++ )
			{
				FigureItem item = (FigureItem)figure[i];
				using( Pen pen = new Pen(i == selected ? Color.Yellow : color, width < 1 ? 1 : width) )
				{
					if( item.Not )
						pen.DashStyle = DashStyle.Dash;
					DrawItem(g, window, item, pen, arrow);
				}
				if( i == selected )
				{
					foreach( Point h in Handles(item) )
					{
						PointF w = window.ToWindow(h.X, h.Y);
						g.FillRectangle(Brushes.Yellow, w.X - HANDLE, w.Y - HANDLE, HANDLE * 2, HANDLE * 2);
					}
				}
			}
		}

		internal static void DrawFigure(Graphics g, SetupImageWindow window, ArrayList figure, int selected, Color color, int width)
		{
			DrawFigure(g, window, figure, selected, color, width, false);
		}

		private static void DrawItem(Graphics g, SetupImageWindow window, FigureItem item, Pen pen, bool arrow)
		{
			int[] v = item.P;
			double mag = window.GetMagnification;
			switch( item.Kind )
			{
				case KIND_RECT:
				{
					PointF a = window.ToWindow(Math.Min(v[0], v[2]), Math.Min(v[1], v[3]));
					PointF b = window.ToWindow(Math.Max(v[0], v[2]), Math.Max(v[1], v[3]));
					g.DrawRectangle(pen, a.X, a.Y, b.X - a.X, b.Y - a.Y);
					break;
				}
				case KIND_ELLIPSE:
				{
					PointF a = window.ToWindow(v[0] - v[2], v[1] - v[3]);
					g.DrawEllipse(pen, a.X, a.Y, (float)(2 * v[2] * mag), (float)(2 * v[3] * mag));
					break;
				}
				case KIND_CIRCLE:
				{
					PointF a = window.ToWindow(v[0] - v[2], v[1] - v[2]);
					g.DrawEllipse(pen, a.X, a.Y, (float)(2 * v[2] * mag), (float)(2 * v[2] * mag));
					break;
				}
				case KIND_CIRCLEW:
				{
					double r1 = Math.Max(0, v[2] - v[3] / 2.0), r2 = v[2] + v[3] / 2.0;
					PointF a = window.ToWindow(v[0] - r1, v[1] - r1);
					g.DrawEllipse(pen, a.X, a.Y, (float)(2 * r1 * mag), (float)(2 * r1 * mag));
					a = window.ToWindow(v[0] - r2, v[1] - r2);
					g.DrawEllipse(pen, a.X, a.Y, (float)(2 * r2 * mag), (float)(2 * r2 * mag));
					break;
				}
				case KIND_LINEW:
				{
					PointF n = Normal(v);
					float hx = n.X * v[4] / 2f, hy = n.Y * v[4] / 2f;
					PointF[] poly = {
						window.ToWindow(v[0] + hx, v[1] + hy), window.ToWindow(v[2] + hx, v[3] + hy),
						window.ToWindow(v[2] - hx, v[3] - hy), window.ToWindow(v[0] - hx, v[1] - hy) };
					g.DrawPolygon(pen, poly);
					PointF s = window.ToWindow(v[0], v[1]), t = window.ToWindow(v[2], v[3]);
					using( Pen center = (Pen)pen.Clone() )
					{
						if( arrow )
							center.CustomEndCap = new AdjustableArrowCap(4, 4);
						g.DrawLine(center, s, t);
					}
					break;
				}
			}
		}

		/// <summary>
		/// Draws the figure being edited on window (called by the window while it redraws).
		/// </summary>
		internal void DrawEditing(Graphics g, SetupImageWindow window)
		{
			DrawFigure(g, window, items, selectedIndex, window.DrawColor, window.DrawWidth, lineArrowMode);
		}

		#endregion
	}
}
