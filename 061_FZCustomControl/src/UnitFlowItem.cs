using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// UnitFlow の項目（1ユニット、またはフォルダ）
	/// TreeNode として Level / Index / Parent / Expand / Remove を持つ。
	/// </summary>
	public class UnitFlowItem : System.Windows.Forms.TreeNode
	{
		private int unitNo = -1;
		private int lastUnitNo = -1;
		private bool folder = false;
		private string itemIdent = "";
		private int judge = 0;
		private string subtext = "";
		private Color subtextColor = Color.Black;

		/// <summary>
		/// UnitFlowItem
		/// </summary>
		/// <param name="unitNo">ユニット番号</param>
		/// <param name="itemIdent">処理項目の識別子（末尾の空項目は ""）</param>
		/// <param name="title">ユニットタイトル</param>
		public UnitFlowItem(int unitNo, string itemIdent, string title) : base(title)
		{
			this.unitNo = unitNo;
			this.lastUnitNo = unitNo;
			this.itemIdent = itemIdent;
		}

		/// <summary>
		/// ユニット番号
		/// </summary>
		public int UnitNo
		{
			get { return unitNo; }
		}

		/// <summary>
		/// フォルダの最後のユニット番号（フォルダ以外は UnitNo と同じ）
		/// </summary>
		public int last_unitno
		{
			get { return lastUnitNo; }
			set { lastUnitNo = value; }
		}

		/// <summary>
		/// フォルダ開始項目か
		/// </summary>
		public bool isFolder
		{
			get { return folder; }
			set { folder = value; }
		}

		/// <summary>
		/// 処理項目の識別子
		/// </summary>
		public string ItemIdent
		{
			get { return itemIdent; }
		}

		/// <summary>
		/// 判定（1:OK 0:未計測 -1:NG）
		/// </summary>
		public int Judge
		{
			get { return judge; }
			set { judge = value; Repaint(); }
		}

		/// <summary>
		/// サブテキスト（判定の表示）
		/// </summary>
		public string SubText
		{
			get { return subtext; }
			set { subtext = value; Repaint(); }
		}

		/// <summary>
		/// サブテキストの色
		/// </summary>
		public Color SubtextColor
		{
			get { return subtextColor; }
			set { subtextColor = value; Repaint(); }
		}

		/// <summary>
		/// この項目の処理項目の既定タイトル
		/// </summary>
		public string GetDefaultTitle()
		{
			return GetDefaultTitle(itemIdent);
		}

		/// <summary>
		/// 処理項目の既定タイトル（処理項目一覧での名前）。識別子が一覧に無ければ ""。
		/// </summary>
		public static string GetDefaultTitle(string itemIdent)
		{
			if( itemIdent == null || itemIdent == "" )
			{
				return "";
			}
			try
			{
				System.Text.StringBuilder ident = new System.Text.StringBuilder(256);
				System.Text.StringBuilder title = new System.Text.StringBuilder(256);
				int count = FZ_FormBase.FZ_FormBase.GetItemCount();
				for( int i = 0; i < count; i++ )
				{
					ident.Length = 0;
					FZ_FormBase.FZ_FormBase.GetItemIdent(i, ident);
					if( ident.ToString() == itemIdent )
					{
						title.Length = 0;
						FZ_FormBase.FZ_FormBase.GetItemTitle(i, title);
						return title.ToString();
					}
				}
			}
			catch( Exception )
			{
			}
			return "";
		}

		private void Repaint()
		{
			UnitFlow owner = TreeView == null ? null : TreeView.Parent as UnitFlow;
			if( owner != null )
			{
				owner.Invalidate(true);
			}
		}
	}
}
