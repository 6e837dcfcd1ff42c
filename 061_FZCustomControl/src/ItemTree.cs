/*
 * A TreeView that can stop redrawing while many nodes change, and can scroll the selected node
 * into view on request.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 処理項目の一覧ツリー
	/// </summary>
	public class ItemTree : System.Windows.Forms.TreeView
	{
		private bool refreshEnabled = true;

		/// <summary>
		/// false の間は再描画しない（まとめて更新するときに使う）
		/// </summary>
		[Browsable(false)]
		public bool RefreshEnabled
		{
			get { return refreshEnabled; }
			set
			{
				// Returning on an unchanged value keeps each BeginUpdate matched by exactly one
				// EndUpdate, so setting false twice needs only one true to resume drawing.
				if( refreshEnabled == value )
				{
					return;
				}
				refreshEnabled = value;
				if( value )
				{
					EndUpdate();
				}
				else
				{
					BeginUpdate();
				}
			}
		}

		/// <summary>
		/// 選択中の項目が見えるようにスクロールする
		/// </summary>
		public void EnsureVisible()
		{
			if( SelectedNode != null )
			{
				SelectedNode.EnsureVisible();
			}
		}
	}
}
