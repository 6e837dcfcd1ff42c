/*
 * Edits a text display style: alignment, bold, italic, underline and strike-out toggles, size,
 * angle, and a StyleColorPanel for color and judgement settings. Every child control's change
 * event goes to OnChange, which raises ValueChanged only for user actions. Property setters wrap
 * their writes in Set, so values assigned from code stay silent. The properties read and write the
 * child controls directly, so the children hold the state.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 文字の表示スタイル（位置・書式・大きさ・角度・色・色判定）を設定するコントロール。
	/// 値が操作で変わると ValueChanged を起こす。
	/// </summary>
	public class TextStyleSet : ControlBase
	{
		private ComboBox cmbAlign;
		private CheckBox chkBold, chkItalic, chkUnderLine, chkStrikeOut;
		private NumericUpDown numSize, numAngle;
		private StyleColorPanel pnlColor;
		/// <summary>
		/// True while Set runs; OnChange checks it to drop events caused by code.
		/// </summary>
		private bool changing = false;

		/// <summary>
		/// 値が変わった
		/// </summary>
		public event EventHandler ValueChanged;

		public TextStyleSet() : base()
		{
			cmbAlign = new ComboBox();
			cmbAlign.DropDownStyle = ComboBoxStyle.DropDownList;
			// The items are the enum names in value order, so SelectedIndex is cast to and from
			// TextAlign in the property below.
			cmbAlign.Items.AddRange(Enum.GetNames(typeof(TextAlign)));
			cmbAlign.SelectedIndex = 0;
			cmbAlign.SetBounds(5, 5, 160, 22);
			cmbAlign.SelectedIndexChanged += new EventHandler(OnChange);
			Controls.Add(cmbAlign);

			chkBold = NewCheck("B", 5);
			chkItalic = NewCheck("I", 55);
			chkUnderLine = NewCheck("U", 105);
			chkStrikeOut = NewCheck("S", 155);

			// Size runs 1..999 and starts at 10; angle runs -360..360 and starts at 0. Both sit in
			// the row at y 60, under the toggle buttons at y 32.
			numSize = NewNumber(5, 60, 1, 999, 10);
			numAngle = NewNumber(90, 60, -360, 360, 0);

			pnlColor = new StyleColorPanel();
			pnlColor.SetBounds(0, 90, 340, 320);
			pnlColor.ValueChanged += new EventHandler(OnChange);
			Controls.Add(pnlColor);
		}

		private CheckBox NewCheck(string text, int x)
		{
			CheckBox chk = new CheckBox();
			chk.Text = text;
			chk.Appearance = Appearance.Button;
			// The toggles are placed 50 px apart at x 5, 55, 105 and 155, each 45 wide, so they do
			// not overlap.
			chk.SetBounds(x, 32, 45, 24);
			chk.CheckedChanged += new EventHandler(OnChange);
			Controls.Add(chk);
			return chk;
		}

		private NumericUpDown NewNumber(int x, int y, int min, int max, int value)
		{
			NumericUpDown num = new NumericUpDown();
			num.Minimum = min;
			num.Maximum = max;
			num.Value = value;
			num.SetBounds(x, y, 80, 22);
			num.ValueChanged += new EventHandler(OnChange);
			Controls.Add(num);
			return num;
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
			// finally clears the flag even if the assignment throws; otherwise every later user
			// change would be swallowed.
			try { set(); }
			finally { changing = false; }
		}

		#region プロパティ

		public TextAlign TextAlign
		{
			get { return (TextAlign)cmbAlign.SelectedIndex; }
			set { Set(delegate { cmbAlign.SelectedIndex = (int)value; }); }
		}

		public bool TextBold
		{
			get { return chkBold.Checked; }
			set { Set(delegate { chkBold.Checked = value; }); }
		}

		public bool TextItalic
		{
			get { return chkItalic.Checked; }
			set { Set(delegate { chkItalic.Checked = value; }); }
		}

		public bool TextUnderLine
		{
			get { return chkUnderLine.Checked; }
			set { Set(delegate { chkUnderLine.Checked = value; }); }
		}

		public bool TextStrikeOut
		{
			get { return chkStrikeOut.Checked; }
			set { Set(delegate { chkStrikeOut.Checked = value; }); }
		}

		public short TextSize
		{
			get { return (short)numSize.Value; }
			// The value is clamped to the box's range before it is assigned, because
			// NumericUpDown.Value throws outside Minimum..Maximum. For example, 1500 becomes 999
			// and 0 becomes 1.
			set { Set(delegate { numSize.Value = Math.Max(numSize.Minimum, Math.Min(numSize.Maximum, value)); }); }
		}

		public short TextAngle
		{
			get { return (short)numAngle.Value; }
			// The same clamp applies to the angle, so -400 becomes -360.
			set { Set(delegate { numAngle.Value = Math.Max(numAngle.Minimum, Math.Min(numAngle.Maximum, value)); }); }
		}

		/// <summary>
		/// 表示色の種類
		/// </summary>
		public int TextColor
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

		/// <summary>
		/// 色の設定を使える
		/// </summary>
		public bool EnableColor
		{
			get { return pnlColor.Enabled; }
			// This setter does not go through Set, so changing stays false while it assigns.
			set { pnlColor.Enabled = value; }
		}

		public string JudgementString
		{
			get { return pnlColor.JudgementString; }
			set { Set(delegate { pnlColor.JudgementString = value; }); }
		}

		public double JudgementValue
		{
			get { return pnlColor.JudgementValue; }
			// Also assigned without Set, so changing stays false during this write.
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
