/*
 * Shows an expression in a read-only box. A click on an enabled control opens CalcDialog with
 * Caption and MaxLength; on OK, a changed text is stored, written to DataIdent when bound, and
 * reported through CalculateChanged. GetDataProc fills the box again from the bound data.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 計算式の入力欄。クリックすると CalcDialog で式を編集する。
	/// DataType が UnitData のときは DataIdent の文字列データを読み書きする。
	/// </summary>
	public class CalculationBox : ControlBase
	{
		private TextBox txtCalc;
		private string caption = "";
		private int maxLength = 255;

		/// <summary>
		/// 計算式が入力で変わった
		/// </summary>
		public event EventHandler CalculateChanged;

		public CalculationBox() : base()
		{
			txtCalc = new TextBox();
			txtCalc.Dock = DockStyle.Fill;
			txtCalc.ReadOnly = true;
			txtCalc.BackColor = Color.White;
			txtCalc.Click += new EventHandler(txtCalc_Click);
			Controls.Add(txtCalc);
		}

		/// <summary>
		/// 計算式
		/// </summary>
		public string CalculateStr
		{
			get { return txtCalc.Text; }
			set { txtCalc.Text = value == null ? "" : value; }
		}

		/// <summary>
		/// 編集ダイアログのタイトル
		/// </summary>
		public string Caption
		{
			get { return caption; }
			set { caption = value == null ? "" : value; }
		}

		/// <summary>
		/// 計算式の最大文字数
		/// </summary>
		public int MaxLength
		{
			get { return maxLength; }
			set { maxLength = value; }
		}

		private void txtCalc_Click(object sender, EventArgs e)
		{
			if( !Enabled )
			{
				return;
			}
			string calc;
			using( CalcDialog dlg = new CalcDialog() )
			{
				dlg.Text = caption;
				dlg.MaxLength = maxLength;
				dlg.CalculateStr = CalculateStr;
				if( dlg.ShowDialog() != DialogResult.OK )
				{
					return;
				}
				calc = dlg.CalculateStr;
			}
			SetCalculate(calc);
		}

		/// <summary>
		/// 入力された式を設定し、ユニットへ書き、CalculateChanged を起こす
		/// </summary>
		private void SetCalculate(string calc)
		{
			// An unchanged text, such as OK pressed without edits, writes nothing and raises no
			// event.
			if( calc == CalculateStr )
			{
				return;
			}
			CalculateStr = calc;
			// While StopChangeEvent is set, the text is only shown and is neither written nor
			// reported.
			if( StopChangeEvent )
			{
				return;
			}
			if( IsBound )
			{
				// 書けなければユニットの式に戻す
				int ret = TrySetData(DataIdent, calc);
				ReadHeld();
				// A nonzero result from TrySetData turns the box red and suppresses
				// CalculateChanged; a success clears the red.
				txtCalc.BackColor = ret != 0 ? Color.Red : Color.White;
				if( ret != 0 )
				{
					return;
				}
			}
			if( CalculateChanged != null ) CalculateChanged(this, EventArgs.Empty);
		}

		protected override void GetDataProc()
		{
			if( IsBound )
			{
				CalculateStr = GetData(DataIdent, CalculateStr);
			}
		}
	}
}
