/*
 * Shows the units of the current scene, or of a given scene, as a TreeView of UnitFlowItem nodes.
 * Each row is drawn here: number and title, a sub-text and a push button at the right edge.
 * MakeFlow builds the nodes, nesting the units between a FolderStart and its FolderEnd under the
 * FolderStart node, and keeps items in unit order so that a unit number indexes it. Selection
 * lives in selectedItems, not in the TreeView's own selection. Clicks change it and raise
 * SelectedItemChange, a click on the button raises ItemButtonClick, and dropping one item on
 * another raises ItemDragDrop without moving anything.
 */
using System;
using System.Collections;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// シーンのユニットをフロー（ツリー）で表示するコントロール。
	/// FolderStart から FolderEnd までのユニットはフォルダの子として並ぶ。
	/// 各項目の右端のボタンを押すと ItemButtonClick が起きる。
	/// </summary>
	public class UnitFlow : ControlBase
	{
		#region 定数・デリゲート

		/// <summary>
		/// 調整画面のパネルの種類の数
		/// </summary>
		public const int MAX_UNIT_TYPE = 5;

		/// <summary>
		/// These item idents open and close a folder.
		/// </summary>
		private const string FOLDER_ST = "FolderStart";
		private const string FOLDER_ED = "FolderEnd";
		/// <summary>
		/// Each row reserves three button widths at the right: two for the sub-text and one for the
		/// button.
		/// </summary>
		private const int BUTTON_WIDTH = 24;

		public delegate void SelectedItemChangeEventHandler(UnitFlowItem item);
		public delegate void ItemButtonClickEventHandler(UnitFlowItem item);
		public delegate void ItemDragDropEventHandler(UnitFlowItem FromNode, UnitFlowItem ToNode);

		/// <summary>
		/// ユーザーの操作で選択項目が変わった
		/// </summary>
		public event SelectedItemChangeEventHandler SelectedItemChange;
		/// <summary>
		/// 項目のボタンが押された
		/// </summary>
		public event ItemButtonClickEventHandler ItemButtonClick;
		/// <summary>
		/// 項目が別の項目の上にドロップされた
		/// </summary>
		public event ItemDragDropEventHandler ItemDragDrop;

		#endregion

		#region フィールド

		private TreeView tree;
		/// <summary>
		/// Holds every node MakeFlow builds, in unit-number order, so the index equals UnitNo;
		/// GetUnitFlowItem relies on this.
		/// </summary>
		private ArrayList items = new ArrayList();
		/// <summary>
		/// Holds the selected items in the order they were picked; the first one is SelectItem.
		/// </summary>
		private ArrayList selectedItems = new ArrayList();
		private UnitFlowMode mode = UnitFlowMode.Display | UnitFlowMode.Select;
		private bool refreshEnabled = true;
		private bool multiSelect = false;
		private bool itemDragEnabled = false;
		/// <summary>
		/// The scene of the last build, -1 for the current scene. MakeFlow keeps folder and
		/// selection state only when it is asked for the same scene again.
		/// </summary>
		private int sceneNo = -1;

		#endregion

		public UnitFlow() : base()
		{
			tree = new TreeView();
			tree.Dock = DockStyle.Fill;
			tree.HideSelection = false;
			tree.FullRowSelect = true;
			tree.ShowLines = false;
			tree.ItemHeight = 30;
			tree.DrawMode = TreeViewDrawMode.OwnerDrawText;
			tree.DrawNode += new DrawTreeNodeEventHandler(tree_DrawNode);
			tree.MouseDown += new MouseEventHandler(tree_MouseDown);
			tree.MouseUp += new MouseEventHandler(tree_MouseUp);
			tree.ItemDrag += new ItemDragEventHandler(tree_ItemDrag);
			tree.DragOver += new DragEventHandler(tree_DragOver);
			tree.DragDrop += new DragEventHandler(tree_DragDrop);
			tree.AllowDrop = true;
			Controls.Add(tree);
		}

		#region プロパティ

		/// <summary>
		/// 表示・操作モード
		/// </summary>
		public UnitFlowMode Mode
		{
			get { return mode; }
			set { mode = value; tree.Invalidate(); }
		}

		/// <summary>
		/// false の間は再描画しない（まとめて更新するときに使う）
		/// </summary>
		[Browsable(false)]
		public bool RefreshEnabled
		{
			get { return refreshEnabled; }
			set
			{
				// Returning on an unchanged value keeps the BeginUpdate and EndUpdate calls
				// paired.
				if( refreshEnabled == value )
				{
					return;
				}
				refreshEnabled = value;
				if( value )
				{
					tree.EndUpdate();
					tree.Invalidate();
				}
				else
				{
					tree.BeginUpdate();
				}
			}
		}

		/// <summary>
		/// 項目の高さ
		/// </summary>
		public int ItemHeight
		{
			get { return tree.ItemHeight; }
			set { tree.ItemHeight = value; }
		}

		/// <summary>
		/// クリックで複数の項目を選択できる
		/// </summary>
		public bool MultiSelect
		{
			get { return multiSelect; }
			set { multiSelect = value; }
		}

		/// <summary>
		/// 項目をドラッグできる
		/// </summary>
		public bool ItemDragEnabled
		{
			get { return itemDragEnabled; }
			set { itemDragEnabled = value; }
		}

		/// <summary>
		/// 選択中のユニット番号（無ければ -1）
		/// </summary>
		[Browsable(false)]
		public int SelectUnitNo
		{
			get
			{
				UnitFlowItem item = SelectItem;
				return item == null ? -1 : item.UnitNo;
			}
		}

		/// <summary>
		/// 選択中の項目（複数選択中は最初に選んだ項目）
		/// </summary>
		[Browsable(false)]
		public UnitFlowItem SelectItem
		{
			get { return selectedItems.Count > 0 ? (UnitFlowItem)selectedItems[0] : null; }
		}

		/// <summary>
		/// 選択中の項目（UnitFlowItem）
		/// </summary>
		[Browsable(false)]
		public ArrayList SelectedItemArray
		{
			// Returns the live list, so changes made through it alter the selection directly, with
			// no event and no redraw.
			get { return selectedItems; }
		}

		#endregion

		#region フローの作成

		/// <summary>
		/// 現在のシーンのフローを作り直す。フォルダの開閉状態は保つ。
		/// </summary>
		public void MakeUnitFlow()
		{
			MakeFlow(-1, false);
		}

		/// <summary>
		/// 現在のシーンのフローを作り直す。expandAll が true なら全フォルダを開く。
		/// </summary>
		public void MakeUnitFlow(bool expandAll)
		{
			MakeFlow(-1, expandAll);
		}

		/// <summary>
		/// 指定シーンのフローを作る
		/// </summary>
		public void MakeUnitFlow(int sceneNo)
		{
			MakeFlow(sceneNo, false);
		}

		private void MakeFlow(int scene, bool expandAll)
		{
			// 作り直す前の開いているフォルダと選択を覚えておく
			ArrayList expanded = new ArrayList();
			foreach( UnitFlowItem item in items )
			{
				if( item.isFolder && item.IsExpanded )
				{
					expanded.Add(item.UnitNo);
				}
			}
			ArrayList selected = new ArrayList();
			foreach( UnitFlowItem item in selectedItems )
			{
				selected.Add(item.UnitNo);
			}
			// Because sceneNo starts at -1, rebuilding the current scene keeps state from the very
			// first call on.
			bool keep = scene == sceneNo;
			sceneNo = scene;

			bool bRefresh = refreshEnabled;
			// Drawing is suspended during the rebuild, and the former state is restored at the
			// end.
			RefreshEnabled = false;
			tree.Nodes.Clear();
			items.Clear();
			selectedItems.Clear();

			int count = scene < 0 ? FZ_FormBase.FZ_FormBase.GetUnitCount() : SceneUnitCount(scene);
			TreeNodeCollection nodes = tree.Nodes;
			ArrayList folders = new ArrayList();
			// nodes is where the next item goes. For example, idents A, FolderStart, B, FolderEnd,
			// C give root nodes 0, 1 and 4, with 2 and 3 under 1, and folder 1 gets last_unitno 3.
			// The FolderEnd node sits inside its folder because it is added before the check.
			// folders works as a stack, so nested folders close innermost first. A FolderEnd with
			// no open folder stays at the current level.
			for( int unitNo = 0; unitNo < count; unitNo++ )
			{
				string ident = scene < 0 ? FZ_FormBase.FZ_FormBase.GetUnitItemIdent(unitNo) : FZ_FormBase.FZ_FormBase.GetUnitItemIdent(scene, unitNo);
				string title = scene < 0 ? FZ_FormBase.FZ_FormBase.GetUnitTitle(unitNo) : FZ_FormBase.FZ_FormBase.GetUnitTitle(scene, unitNo);
				UnitFlowItem item = new UnitFlowItem(unitNo, ident, title);
				items.Add(item);
				nodes.Add(item);
				if( ident == FOLDER_ST )
				{
					item.isFolder = true;
					item.last_unitno = count - 1;	// 終わりが無いフォルダは最後まで
					folders.Add(item);
					nodes = item.Nodes;
				}
				else if( ident == FOLDER_ED && folders.Count > 0 )
				{
					UnitFlowItem folder = (UnitFlowItem)folders[folders.Count - 1];
					folder.last_unitno = unitNo;
					folders.RemoveAt(folders.Count - 1);
					// After a folder closes, insertion returns to the level that holds the folder
					// node.
					nodes = folder.Parent == null ? tree.Nodes : folder.Parent.Nodes;
				}
			}
			// 編集画面では末尾に追加位置の空項目を置く
			if( (mode & UnitFlowMode.Item_SelectOnly) != 0 && scene < 0 )
			{
				// This trailing item has a UnitNo equal to the unit count and an empty ident. It
				// is drawn with no text or button, and it cannot be dragged or button-clicked.
				UnitFlowItem end = new UnitFlowItem(count, "", "");
				items.Add(end);
				tree.Nodes.Add(end);
			}

			// Folders are expanded only after all nodes are in place, so each folder already has
			// its children.
			foreach( UnitFlowItem item in items )
			{
				if( item.isFolder && (expandAll || (keep && expanded.Contains(item.UnitNo))) )
				{
					item.Expand();
				}
			}
			if( keep )
			{
				// Selection is restored by unit number; numbers past the new end give null and are
				// dropped.
				foreach( int unitNo in selected )
				{
					UnitFlowItem item = GetUnitFlowItem(unitNo);
					if( item != null ) selectedItems.Add(item);
				}
			}
			RefreshEnabled = bRefresh;
		}

		/// <summary>
		/// 他のシーンのユニット数（処理項目の無い番号まで）
		/// </summary>
		private static int SceneUnitCount(int scene)
		{
			// Counts unit numbers up to the first one whose ident is empty, stopping at 10000.
			int n = 0;
			while( n < 10000 && FZ_FormBase.FZ_FormBase.GetUnitItemIdent(scene, n) != "" )
			{
				n++;
			}
			return n;
		}

		#endregion

		#region 選択・表示

		/// <summary>
		/// ユニット番号の項目（無ければ null）
		/// </summary>
		public UnitFlowItem GetUnitFlowItem(int unitNo)
		{
			// The range check covers the trailing empty item as well.
			if( unitNo < 0 || unitNo >= items.Count )
			{
				return null;
			}
			return (UnitFlowItem)items[unitNo];
		}

		/// <summary>
		/// ユニットを選択する（-1 で選択解除）。SelectedItemChange は起こさない。
		/// </summary>
		public void UnitSelect(int unitNo)
		{
			// Replaces the whole selection; any number outside items leaves it empty.
			selectedItems.Clear();
			UnitFlowItem item = GetUnitFlowItem(unitNo);
			if( item != null )
			{
				selectedItems.Add(item);
			}
			tree.Invalidate();
		}

		/// <summary>
		/// ユニットの項目が見えるようにスクロールする（フォルダは開く）
		/// </summary>
		public void EnsureVisible(int unitNo)
		{
			UnitFlowItem item = GetUnitFlowItem(unitNo);
			if( item != null )
			{
				item.EnsureVisible();
			}
		}

		/// <summary>
		/// クライアント座標の位置にある項目のユニット番号（無ければ -1）
		/// </summary>
		public int MousePositionToUnitNo(Point p)
		{
			UnitFlowItem item = tree.GetNodeAt(p) as UnitFlowItem;
			return item == null ? -1 : item.UnitNo;
		}

		#endregion

		#region 描画

		private void tree_DrawNode(object sender, DrawTreeNodeEventArgs e)
		{
			UnitFlowItem item = e.Node as UnitFlowItem;
			// A node with zero-height bounds gets default drawing instead.
			if( item == null || e.Bounds.Height == 0 )
			{
				e.DrawDefault = true;
				return;
			}
			Graphics g = e.Graphics;
			bool selected = selectedItems.Contains(item);
			// The row runs from the node's left edge to the client's right edge, so its Right
			// equals ClientSize.Width at any indent. tree_MouseDown relies on this to find the
			// same button.
			Rectangle row = new Rectangle(e.Bounds.Left, e.Bounds.Top, tree.ClientSize.Width - e.Bounds.Left, e.Bounds.Height);
			using( Brush back = new SolidBrush(selected ? SystemColors.Highlight : tree.BackColor) )
			{
				g.FillRectangle(back, row);
			}
			Color fore = selected ? SystemColors.HighlightText : tree.ForeColor;
			string text = "";
			// Text is drawn when ShowName is set, or when none of the Display bits is set; the
			// default Display | Select includes ShowName.
			if( (mode & UnitFlowMode.ShowName) != 0 || (mode & UnitFlowMode.Display) == 0 )
			{
				text = item.ItemIdent == "" ? "" : item.UnitNo.ToString() + "." + item.Text;
			}
			// For example, with a client width of 300 the text ends at x 228, the sub-text takes
			// 228..276 and the button starts at 276.
			TextRenderer.DrawText(g, text, Font, new Rectangle(row.Left, row.Top, row.Width - BUTTON_WIDTH * 3, row.Height), fore,
				TextFormatFlags.Left | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
			if( (mode & UnitFlowMode.ShowSubText) != 0 && item.SubText != "" )
			{
				TextRenderer.DrawText(g, item.SubText, Font, new Rectangle(row.Right - BUTTON_WIDTH * 3, row.Top, BUTTON_WIDTH * 2, row.Height),
					selected ? fore : item.SubtextColor, TextFormatFlags.Right | TextFormatFlags.VerticalCenter);
			}
			if( item.ItemIdent != "" )
			{
				ControlPaint.DrawButton(g, ButtonRect(row), ButtonState.Normal);
			}
		}

		private Rectangle ButtonRect(Rectangle row)
		{
			// The button is inset 2 px at the top, at the bottom and on the right. For a 30 px row
			// with its right edge at 300, this gives x 276, width 22, height 26.
			return new Rectangle(row.Right - BUTTON_WIDTH, row.Top + 2, BUTTON_WIDTH - 2, row.Height - 4);
		}

		#endregion

		#region マウス・ドラッグ

		private void tree_MouseDown(object sender, MouseEventArgs e)
		{
			UnitFlowItem item = tree.GetNodeAt(e.X, e.Y) as UnitFlowItem;
			if( item != null && e.Button == MouseButtons.Left )
			{
				// The row is built from x 0 but has the same right edge as the drawn row, so
				// ButtonRect matches what tree_DrawNode drew.
				Rectangle row = new Rectangle(0, item.Bounds.Top, tree.ClientSize.Width, item.Bounds.Height);
				// The button works only for real units and only while the Edit bit is clear.
				// Pressing it selects just that item, even in multi-select, and then reports the
				// click.
				if( item.ItemIdent != "" && ButtonRect(row).Contains(e.X, e.Y) && (mode & UnitFlowMode.Edit) == 0 )
				{
					SelectByUser(item, false);
					if( ItemButtonClick != null ) ItemButtonClick(item);
				}
				else
				{
					SelectByUser(item, multiSelect);
				}
			}
			// The event is forwarded so that handlers on this control's MouseDown see clicks in
			// the tree; non-left clicks are only forwarded and do not change the selection.
			OnMouseDown(e);
		}

		private void tree_MouseUp(object sender, MouseEventArgs e)
		{
			OnMouseUp(e);
		}

		/// <summary>
		/// クリックによる選択。複数選択ではクリックした項目を選択に加える（外す）。
		/// </summary>
		private void SelectByUser(UnitFlowItem item, bool add)
		{
			if( add )
			{
				if( selectedItems.Contains(item) )
				{
					selectedItems.Remove(item);
				}
				else
				{
					selectedItems.Add(item);
				}
			}
			else
			{
				// Clicking the only selected item again does nothing and raises no event.
				if( selectedItems.Count == 1 && selectedItems[0] == item )
				{
					return;
				}
				selectedItems.Clear();
				selectedItems.Add(item);
			}
			tree.Invalidate();
			// In multi-select the event passes the clicked item, even if it was just removed.
			if( SelectedItemChange != null ) SelectedItemChange(item);
		}

		private void tree_ItemDrag(object sender, ItemDragEventArgs e)
		{
			UnitFlowItem item = e.Item as UnitFlowItem;
			// The trailing empty item is never dragged, and dragging needs ItemDragEnabled or the
			// Drag mode bit.
			if( item == null || item.ItemIdent == "" || !CanDrag() )
			{
				return;
			}
			tree.DoDragDrop(item, DragDropEffects.Move);
		}

		private bool CanDrag()
		{
			return itemDragEnabled || (mode & UnitFlowMode.Drag) != 0;
		}

		private void tree_DragOver(object sender, DragEventArgs e)
		{
			// Any UnitFlowItem payload is accepted while hovering; the source is checked at the
			// drop.
			e.Effect = e.Data.GetDataPresent(typeof(UnitFlowItem)) ? DragDropEffects.Move : DragDropEffects.None;
		}

		private void tree_DragDrop(object sender, DragEventArgs e)
		{
			UnitFlowItem from = e.Data.GetData(typeof(UnitFlowItem)) as UnitFlowItem;
			// e.X and e.Y are screen coordinates, so they are converted before hit testing.
			Point p = tree.PointToClient(new Point(e.X, e.Y));
			UnitFlowItem to = tree.GetNodeAt(p) as UnitFlowItem;
			// Only items from this tree dropped on a different item are reported; the tree itself
			// is not changed here.
			if( from != null && to != null && from != to && from.TreeView == tree )
			{
				if( ItemDragDrop != null ) ItemDragDrop(from, to);
			}
		}

		#endregion
	}
}
