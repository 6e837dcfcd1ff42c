/*
 * Edits a figure's display style with a dash-style list, a line-width box and a StyleColorPanel
 * for colour and judgement settings. A user change in any of the three raises ValueChanged through
 * OnChange. Most property setters run inside Set, which raises the changing flag so values set
 * from code are not reported. The properties read and write the child controls directly and keep
 * no copies.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 図形の表示スタイル（線の種類・太さ・色・色判定）を設定するコントロール。
	/// 値が操作で変わると ValueChanged を起こす。
	/// </summary>
	public class DisplaySet : ControlBase
	{
		private ComboBox cmbStyle;
		private NumericUpDown numWidth;
		private StyleColorPanel pnlColor;
		/// <summary>
		/// True only while Set runs a setter; OnChange stays silent then.
		/// </summary>
		private bool changing = false;

		/// <summary>
		/// 値が変わった
		/// </summary>
		public event EventHandler ValueChanged;

		public DisplaySet() : base()
		{
			cmbStyle = new ComboBox();
			cmbStyle.DropDownStyle = ComboBoxStyle.DropDownList;
			// The items are the DashStyle names in enum order, so LineStyle's index follows that
			// order.
			cmbStyle.Items.AddRange(Enum.GetNames(typeof(System.Drawing.Drawing2D.DashStyle)));
			// This is set before the handler is hooked, so construction raises no ValueChanged.
			cmbStyle.SelectedIndex = 0;
			cmbStyle.SetBounds(5, 5, 160, 22);
			cmbStyle.SelectedIndexChanged += new EventHandler(OnChange);
			Controls.Add(cmbStyle);

			numWidth = new NumericUpDown();
			// Widths run from 1 to 99 until LineWidthMax changes the upper bound.
			numWidth.Minimum = 1;
			numWidth.Maximum = 99;
			numWidth.SetBounds(175, 5, 80, 22);
			numWidth.ValueChanged += new EventHandler(OnChange);
			Controls.Add(numWidth);

			pnlColor = new StyleColorPanel();
			pnlColor.SetBounds(0, 35, 340, 270);
			pnlColor.ValueChanged += new EventHandler(OnChange);
			Controls.Add(pnlColor);
		}

		private void OnChange(object sender, EventArgs e)
		{
			if( !changing && ValueChanged != null ) ValueChanged(this, EventArgs.Empty);
		}

		/// <summary>
		/// コードからの設定では ValueChanged を起こさない
		/// </summary>
		private void Set(MethodInvoker set)
		{
			changing = true;
			// finally clears the flag even when the setter throws, so later user changes are still
			// reported.
			try { set(); }
			finally { changing = false; }
		}

		#region プロパティ

		/// <summary>
		/// 線の種類
		/// </summary>
		public int LineStyle
		{
			get { return cmbStyle.SelectedIndex; }
			// An out-of-range index falls back to the first style: -1 and Items.Count both select
			// index 0.
			set { Set(delegate { cmbStyle.SelectedIndex = (value >= 0 && value < cmbStyle.Items.Count) ? value : 0; }); }
		}

		/// <summary>
		/// 線の種類を選べる
		/// </summary>
		public bool LineStyleEnabled
		{
			get { return cmbStyle.Enabled; }
			set { cmbStyle.Enabled = value; }
		}

		/// <summary>
		/// 線の太さ
		/// </summary>
		public int LineWidth
		{
			get { return (int)numWidth.Value; }
			// The value is clamped into the box's range: with the default bounds, 0 becomes 1 and
			// 150 becomes 99.
			set { Set(delegate { numWidth.Value = Math.Max(numWidth.Minimum, Math.Min(numWidth.Maximum, value)); }); }
		}

		/// <summary>
		/// 線の太さの上限
		/// </summary>
		public int LineWidthMax
		{
			get { return (int)numWidth.Maximum; }
			set
			{
				Set(delegate
				{
					// The bound never drops below Minimum, so 0 gives 1. A current width above the
					// new bound is lowered to it, still without raising ValueChanged.
					numWidth.Maximum = Math.Max(numWidth.Minimum, value);
					if( numWidth.Value > numWidth.Maximum ) numWidth.Value = numWidth.Maximum;
				});
			}
		}

		/// <summary>
		/// 表示色の種類
		/// </summary>
		public int LineColor
		{
			get { return pnlColor.ColorKind; }
			set { Set(delegate { pnlColor.ColorKind = value; }); }
		}

		public short ColorR
		{
			get { return pnlColor.ColorR; }
			set { Set(delegate { pnlColor.ColorR = value; }); }
		}

		public short ColorG
		{
			get { return pnlColor.ColorG; }
			set { Set(delegate { pnlColor.ColorG = value; }); }
		}

		public short ColorB
		{
			get { return pnlColor.ColorB; }
			set { Set(delegate { pnlColor.ColorB = value; }); }
		}

		public string JudgementString
		{
			get { return pnlColor.JudgementString; }
			set { Set(delegate { pnlColor.JudgementString = value; }); }
		}

		public double JudgementValue
		{
			get { return pnlColor.JudgementValue; }
			set { pnlColor.JudgementValue = value; }
		}

		public double LowJudgement
		{
			get { return pnlColor.LowJudgement; }
			set { Set(delegate { pnlColor.LowJudgement = value; }); }
		}

		public double UppJudgement
		{
			get { return pnlColor.UppJudgement; }
			set { Set(delegate { pnlColor.UppJudgement = value; }); }
		}

		#endregion
	}
}
