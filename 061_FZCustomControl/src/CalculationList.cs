/*
 * Shows CalculateCount rows of expression, comment, lower limit, upper limit and result, each cell
 * tied to the unit data named by a header plus the row number. CalculationListRefresh, which
 * GetDataProc also runs, reads every column whose header is set; REC_DATA writes expressions,
 * comments and limits back. A click on an editable cell opens CalcDialog or Keyboard, and on OK
 * the cell is written at once and the whole list is re-read. Columns turned off through
 * CommentEnabled or JudgeEnabled are hidden by zero width and are neither edited nor written by
 * REC_DATA.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 計算式の一覧。行 i は DataIdentHeader_* に i を付けた識別子のユニットデータ
	/// （式・コメント・判定下限・判定上限・結果）を表示する。
	/// 式の列を押すと CalcDialog、コメントの列はキーボード画面で編集し、すぐユニットへ書く。
	/// </summary>
	public class CalculationList : ControlBase
	{
		/// <summary>
		/// These are sub-item indexes, matching the order in which the constructor adds the
		/// columns; MakeRows relies on COL_CALC through COL_RESULT being contiguous.
		/// </summary>
		private const int COL_NO = 0;
		private const int COL_CALC = 1;
		private const int COL_COMMENT = 2;
		private const int COL_LOW = 3;
		private const int COL_UPP = 4;
		private const int COL_RESULT = 5;

		private ListView lvwCalc;
		private int calculateCount = 8;
		private bool commentEnabled = true;
		private bool judgeEnabled = true;
		private int maxLengthCalculate = 255;
		private int maxLengthComment = 64;
		private int decimalDigits = 4;
		private string headerCalc = "";
		private string headerComment = "";
		private string headerJdgLow = "";
		private string headerJdgUpp = "";
		private string headerResult = "";

		public CalculationList() : base()
		{
			lvwCalc = new ListView();
			lvwCalc.Dock = DockStyle.Fill;
			lvwCalc.View = View.Details;
			lvwCalc.FullRowSelect = true;
			lvwCalc.GridLines = true;
			lvwCalc.MultiSelect = false;
			lvwCalc.HideSelection = false;
			lvwCalc.Columns.Add("No.", 40);
			lvwCalc.Columns.Add("Expression", 300);
			lvwCalc.Columns.Add("Comment", 160);
			lvwCalc.Columns.Add("Lower", 100);
			lvwCalc.Columns.Add("Upper", 100);
			lvwCalc.Columns.Add("Result", 120);
			lvwCalc.MouseClick += new MouseEventHandler(lvwCalc_MouseClick);
			Controls.Add(lvwCalc);
			// Rows exist before any data is bound, so by default the list shows eight empty rows.
			MakeRows();
		}

		#region プロパティ

		/// <summary>
		/// 行の数
		/// </summary>
		public int CalculateCount
		{
			get { return calculateCount; }
			// Negative counts become zero, and every change rebuilds the rows, dropping the texts
			// they held until the next refresh.
			set { calculateCount = Math.Max(0, value); MakeRows(); }
		}

		public bool CommentEnabled
		{
			get { return commentEnabled; }
			// Hiding works by width alone; a refresh still reads the comment data whenever a
			// header is set.
			set { commentEnabled = value; lvwCalc.Columns[COL_COMMENT].Width = value ? 160 : 0; }
		}

		public bool JudgeEnabled
		{
			get { return judgeEnabled; }
			set
			{
				judgeEnabled = value;
				lvwCalc.Columns[COL_LOW].Width = value ? 100 : 0;
				lvwCalc.Columns[COL_UPP].Width = value ? 100 : 0;
			}
		}

		public int MaxLengthCalculate
		{
			get { return maxLengthCalculate; }
			set { maxLengthCalculate = value; }
		}

		public int MaxLengthComment
		{
			get { return maxLengthComment; }
			set { maxLengthComment = value; }
		}

		/// <summary>
		/// 数値の小数点以下の桁数
		/// </summary>
		public int DecimalDigits
		{
			get { return decimalDigits; }
			set { decimalDigits = value; }
		}

		public int SelectedIndex
		{
			get { return lvwCalc.SelectedIndices.Count > 0 ? lvwCalc.SelectedIndices[0] : -1; }
			set
			{
				lvwCalc.SelectedIndices.Clear();
				// An out-of-range index, -1 included, simply leaves nothing selected.
				if( value >= 0 && value < lvwCalc.Items.Count ) lvwCalc.Items[value].Selected = true;
			}
		}

		public string DataIdentHeader_Calc
		{
			get { return headerCalc; }
			set { headerCalc = value == null ? "" : value; }
		}

		public string DataIdentHeader_Comment
		{
			get { return headerComment; }
			set { headerComment = value == null ? "" : value; }
		}

		public string DataIdentHeader_JdgLow
		{
			get { return headerJdgLow; }
			set { headerJdgLow = value == null ? "" : value; }
		}

		public string DataIdentHeader_JdgUpp
		{
			get { return headerJdgUpp; }
			set { headerJdgUpp = value == null ? "" : value; }
		}

		public string DataIdentHeader_Result
		{
			get { return headerResult; }
			set { headerResult = value == null ? "" : value; }
		}

		#endregion

		#region 読み書き

		private void MakeRows()
		{
			lvwCalc.Items.Clear();
			for( int i = 0; i < calculateCount; i++ )
			{
				ListViewItem row = new ListViewItem(i.ToString());
				for( int c = COL_CALC; c <= COL_RESULT; c++ )
				{
					row.SubItems.Add("");
				}
				lvwCalc.Items.Add(row);
			}
		}

		/// <summary>
		/// Builds a row's identifier: header "Calc" and row 3 give "Calc3", while an empty header
		/// gives an empty identifier.
		/// </summary>
		private static string Ident(string header, int row)
		{
			return header.Length == 0 ? "" : header + row.ToString();
		}

		/// <summary>
		/// ユニットデータを読んで一覧を表示し直す
		/// </summary>
		public void CalculationListRefresh()
		{
			if( !IsBound )
			{
				return;
			}
			// Negative digit counts clamp to zero; with 4 digits, a stored 1.5 is shown as
			// "1.5000".
			string format = "F" + Math.Max(0, decimalDigits).ToString();
			for( int i = 0; i < lvwCalc.Items.Count; i++ )
			{
				ListViewItem row = lvwCalc.Items[i];
				// Text cells read strings and the three numeric cells read doubles and format
				// them; a column with an empty header keeps whatever it already shows.
				if( headerCalc.Length > 0 ) row.SubItems[COL_CALC].Text = GetData(Ident(headerCalc, i), row.SubItems[COL_CALC].Text);
				if( headerComment.Length > 0 ) row.SubItems[COL_COMMENT].Text = GetData(Ident(headerComment, i), row.SubItems[COL_COMMENT].Text);
				if( headerJdgLow.Length > 0 ) row.SubItems[COL_LOW].Text = GetData(Ident(headerJdgLow, i), 0.0).ToString(format);
				if( headerJdgUpp.Length > 0 ) row.SubItems[COL_UPP].Text = GetData(Ident(headerJdgUpp, i), 0.0).ToString(format);
				if( headerResult.Length > 0 ) row.SubItems[COL_RESULT].Text = GetData(Ident(headerResult, i), 0.0).ToString(format);
			}
		}

		/// <summary>
		/// 一覧の式・コメント・判定値をユニットへ書く
		/// </summary>
		public void REC_DATA()
		{
			if( !IsBound )
			{
				return;
			}
			for( int i = 0; i < lvwCalc.Items.Count; i++ )
			{
				ListViewItem row = lvwCalc.Items[i];
				if( headerCalc.Length > 0 ) TrySetData(Ident(headerCalc, i), row.SubItems[COL_CALC].Text);
				if( commentEnabled && headerComment.Length > 0 ) TrySetData(Ident(headerComment, i), row.SubItems[COL_COMMENT].Text);
				double value;
				// Limits are written only when their text parses as a double, so an unparsable
				// entry leaves the stored value untouched; results are never written.
				if( judgeEnabled && headerJdgLow.Length > 0 && double.TryParse(row.SubItems[COL_LOW].Text, out value) ) TrySetData(Ident(headerJdgLow, i), value);
				if( judgeEnabled && headerJdgUpp.Length > 0 && double.TryParse(row.SubItems[COL_UPP].Text, out value) ) TrySetData(Ident(headerJdgUpp, i), value);
			}
		}

		protected override void GetDataProc()
		{
			CalculationListRefresh();
		}

		#endregion

		#region 編集

		private void lvwCalc_MouseClick(object sender, MouseEventArgs e)
		{
			ListViewHitTestInfo hit = lvwCalc.HitTest(e.X, e.Y);
			if( hit.Item == null || hit.SubItem == null || !Enabled )
			{
				return;
			}
			int row = hit.Item.Index;
			// The clicked column is found from the sub-item's position in its row, because HitTest
			// returns the sub-item itself.
			int col = hit.Item.SubItems.IndexOf(hit.SubItem);
			string text = hit.SubItem.Text;
			string header;
			if( col == COL_CALC )
			{
				using( CalcDialog dlg = new CalcDialog() )
				{
					// The dialog is titled with the row's number text.
					dlg.Text = hit.Item.Text;
					dlg.MaxLength = maxLengthCalculate;
					dlg.CalculateStr = text;
					if( dlg.ShowDialog() != DialogResult.OK ) return;
					text = dlg.CalculateStr;
				}
				header = headerCalc;
			}
			else if( (col == COL_COMMENT && commentEnabled) || ((col == COL_LOW || col == COL_UPP) && judgeEnabled) )
			{
				using( Keyboard key = new Keyboard() )
				{
					key.Text = lvwCalc.Columns[col].Text;
					key.MultiLine = false;
					// Limit values get a fixed cap of 32 characters.
					key.MaxLength = col == COL_COMMENT ? maxLengthComment : 32;
					key.TextString = text;
					if( key.ShowDialog() != DialogResult.OK ) return;
					text = key.TextString;
				}
				header = col == COL_COMMENT ? headerComment : (col == COL_LOW ? headerJdgLow : headerJdgUpp);
			}
			else
			{
				return;
			}
			// The cell shows the edited text even when nothing is written below.
			hit.SubItem.Text = text;
			if( IsBound && !StopChangeEvent && header.Length > 0 )
			{
				double value;
				if( col == COL_LOW || col == COL_UPP )
				{
					// An edited limit that does not parse is not written, and the refresh that
					// follows puts the stored value back into the cell.
					if( double.TryParse(text, out value) ) TrySetData(Ident(header, row), value);
				}
				else
				{
					TrySetData(Ident(header, row), text);
				}
				// Re-reads every row so the list shows what the unit holds after the write.
				CalculationListRefresh();
			}
		}

		#endregion
	}
}
