/*
 * Offers a drop-down of processing units read from FZ_FormBase, filtered by number range, item
 * ident and item kind, and keeps ItemNo as the chosen unit number. unitNos runs parallel to the
 * combo items, so a list index maps to a unit number and back. GetDataProc builds the list the
 * first time; after that, each filter setter rebuilds it. A selection made by the user or through
 * ItemNo goes to Changed, which writes back through the base class and raises
 * SelectedIndexChanged.
 */
using System;
using System.Drawing;
using System.Collections;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 処理ユニット選択。Lists the units MinUnitNo..MaxUnitNo as "No.Title", only those whose
	/// item ident is FilterItemName and whose item kind is in FilterCategories where these are
	/// given, and a first "nothing" entry (NothingString, ItemNo -1) when SupportNothing is set.
	/// ItemNo is the selected unit; a bound box stores it in DataIdent.
	/// </summary>
	public class UnitComboBox : ControlBase
	{
		private ComboBox cmbUnit;
		/// <summary>
		/// Holds the unit number for the combo item at the same index, or -1 for the nothing entry.
		/// </summary>
		private ArrayList unitNos = new ArrayList();
		private int itemNo = -1;
		private bool supportNothing = false;
		private string nothingString = "";
		private int minUnitNo = 0;
		private int maxUnitNo = 9999;
		private int filterCategory = 0;
		private int[] filterCategories = null;
		private string filterItemName = "";
		/// <summary>
		/// False until MakeList first runs; Relist does nothing before that, so setting a filter
		/// only stores it.
		/// </summary>
		private bool listed = false;
		/// <summary>
		/// True while the code changes the combo's items or selection, so
		/// cmbUnit_SelectedIndexChanged ignores those changes.
		/// </summary>
		private bool holdSelect = false;

		public event EventHandler SelectedIndexChanged;

		public UnitComboBox() : base()
		{
			cmbUnit = new ComboBox();
			cmbUnit.DropDownStyle = ComboBoxStyle.DropDownList;
			cmbUnit.Dock = DockStyle.Fill;
			cmbUnit.SelectedIndexChanged += new EventHandler(cmbUnit_SelectedIndexChanged);
			Controls.Add(cmbUnit);
			Size = new Size(190, 20);
		}

		#region プロパティ

		/// <summary>
		/// Selected unit number; -1 = none.
		/// </summary>
		public int ItemNo
		{
			get { return itemNo; }
			set
			{
				// An unchanged value returns here, so it causes no write-back or event.
				if( value == itemNo )
					return;
				itemNo = value;
				ShowItem();
				Changed();
			}
		}

		public bool SupportNothing
		{
			get { return supportNothing; }
			set { supportNothing = value; Relist(); }
		}

		public string NothingString
		{
			get { return nothingString; }
			set { nothingString = value == null ? "" : value; Relist(); }
		}

		public int MinUnitNo
		{
			get { return minUnitNo; }
			set { minUnitNo = value; Relist(); }
		}

		public int MaxUnitNo
		{
			get { return maxUnitNo; }
			set { maxUnitNo = value; Relist(); }
		}

		public int FilterCategory
		{
			get { return filterCategory; }
			set { filterCategory = value; }
		}

		public int[] FilterCategories
		{
			get { return filterCategories; }
			set { filterCategories = value; Relist(); }
		}

		public string FilterItemName
		{
			get { return filterItemName; }
			set { filterItemName = value == null ? "" : value; Relist(); }
		}

		#endregion

		#region 一覧

		private void Relist()
		{
			if( listed )
				MakeList();
		}

		private bool Matches(int unit)
		{
			// An empty FilterItemName skips the ident check, and a null FilterCategories skips the
			// kind check. An empty array rejects every unit, because IndexOf finds nothing in it.
			if( filterItemName.Length > 0 && GetUnitIdent(unit) != filterItemName )
				return false;
			if( filterCategories != null )
			{
				int kind = FZ_FormBase.FZ_FormBase.GetUnitInfo(unit, FZ_FormBase.FZ_FormBase.UnitInfoKind.ItemKind);
				if( Array.IndexOf(filterCategories, kind) < 0 )
					return false;
			}
			return true;
		}

		private void MakeList()
		{
			listed = true;
			holdSelect = true;
			cmbUnit.BeginUpdate();
			cmbUnit.Items.Clear();
			unitNos.Clear();
			if( supportNothing )
			{
				cmbUnit.Items.Add(nothingString);
				unitNos.Add(-1);
			}
			// MaxUnitNo 0 is the designer's unset value: no upper bound then
			int last = FZ_FormBase.FZ_FormBase.GetUnitCount() - 1;
			if( maxUnitNo > 0 )
				last = Math.Min(maxUnitNo, last);
			// A negative MinUnitNo starts at 0. With 20 units, MaxUnitNo 5 gives the range 0..5
			// and MaxUnitNo 9999 gives 0..19.
			for( int unit = Math.Max(0, minUnitNo); unit <= last; unit++ )
			{
				if( !Matches(unit) )
					continue;
				cmbUnit.Items.Add(unit.ToString() + "." + GetUnitTitle(unit));
				unitNos.Add(unit);
			}
			cmbUnit.EndUpdate();
			holdSelect = false;
			ShowItem();
		}

		private void ShowItem()
		{
			holdSelect = true;
			// IndexOf gives -1 when ItemNo is not in the list, which clears the shown selection.
			cmbUnit.SelectedIndex = unitNos.IndexOf(itemNo);
			holdSelect = false;
		}

		#endregion

		private void cmbUnit_SelectedIndexChanged(object sender, EventArgs e)
		{
			if( holdSelect || cmbUnit.SelectedIndex < 0 )
				return;
			itemNo = (int)unitNos[cmbUnit.SelectedIndex];
			Changed();
		}

		/// <summary>
		/// Writes the selection back and reports it, unless StopChangeEvent is set.
		/// </summary>
		private void Changed()
		{
			if( StopChangeEvent )
				return;
			bool rejected;
			// ItemNo is replaced by the value WriteBack returns, rounded to an integer, and the
			// combo is reselected to match it.
			itemNo = (int)Math.Round(WriteBack(DataIdent, itemNo, out rejected));
			ShowItem();
			if( SelectedIndexChanged != null )
				SelectedIndexChanged(this, EventArgs.Empty);
		}

		protected override void GetDataProc()
		{
			if( !listed )
				MakeList();
			if( IsBound && DataIdent.Length > 0 )
			{
				// The bound value is read after the list exists, so ShowItem can find it.
				itemNo = GetData(DataIdent, itemNo);
				ShowItem();
			}
		}
	}
}
