/*
 * A panel of fixed-position children. It holds a colour-kind list, R/G/B boxes enabled only for
 * the last kind, a judgement string box, lower and upper judgement limits, and a label showing the
 * computed value. User changes of any of these raise ValueChanged through OnChange. Property
 * setters run inside Set, whose changing flag keeps those code-made changes from raising it. The
 * judgement string counts only when it is taken, on leaving the box or through Take, and
 * judgeTaken remembers the last string taken or set so that an unchanged string is not reported.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// TextStyleSet と DisplaySet が共有する表示色と色判定の設定欄。
	/// 色の種類で「任意色」を選ぶと R/G/B を使う。色判定文字列の値が下限～上限のとき判定色になる。
	/// </summary>
	internal class StyleColorPanel : Panel
	{
		/// <summary>
		/// The list order is the ColorKind value, so KIND_RGB must stay the index of "RGB".
		/// </summary>
		private static readonly string[] COLOR_KINDS = { "Judge", "Black", "White", "Red", "Green", "Blue", "Yellow", "RGB" };
		private const int KIND_RGB = 7;

		private ComboBox cmbKind;
		private NumericUpDown numR, numG, numB;
		private TextBox txtJudge;
		private NumericUpDown numLow, numUpp;
		private Label lblValue;
		private double judgementValue = 0;
		private string judgeTaken = "";
		private bool changing = false;

		public event EventHandler ValueChanged;

		public StyleColorPanel()
		{
			cmbKind = new ComboBox();
			cmbKind.DropDownStyle = ComboBoxStyle.DropDownList;
			cmbKind.Items.AddRange(COLOR_KINDS);
			cmbKind.SelectedIndex = 0;
			cmbKind.SetBounds(5, 5, 160, 22);
			// OnChange also re-enables or disables R/G/B when the kind changes.
			cmbKind.SelectedIndexChanged += new EventHandler(OnChange);
			Controls.Add(cmbKind);

			numR = NewNumber(5, 32, 0, 255, 0);
			numG = NewNumber(90, 32, 0, 255, 0);
			numB = NewNumber(175, 32, 0, 255, 0);

			txtJudge = new TextBox();
			txtJudge.SetBounds(5, 60, 250, 22);
			// Keystrokes are not tracked; the string is taken only on Leave or through Take.
			txtJudge.Leave += new EventHandler(TakeJudge);
			Controls.Add(txtJudge);
			// The limits take values up to ±999999999 with four decimals.
			numLow = NewNumber(5, 88, -999999999, 999999999, 0);
			numUpp = NewNumber(90, 88, -999999999, 999999999, 0);
			numLow.DecimalPlaces = 4;
			numUpp.DecimalPlaces = 4;
			lblValue = new Label();
			lblValue.SetBounds(175, 88, 120, 22);
			Controls.Add(lblValue);
			// Starts with kind 0, so R/G/B begin disabled.
			RefreshEnabled();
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
			RefreshEnabled();
			// RefreshEnabled runs even for code-made changes, but the event is held while changing
			// is set.
			if( !changing && ValueChanged != null ) ValueChanged(this, EventArgs.Empty);
		}

		/// <summary>
		/// 入力された色判定文字列を取る。取ったとき・コードから設定したときのままなら何もしない
		/// （パネルの Cancel で戻したあとの Leave が、入力を書き戻さないように）。
		/// </summary>
		private void TakeJudge(object sender, EventArgs e)
		{
			// Returns when nothing was typed since the last take or set.
			if( txtJudge.Text == judgeTaken ) return;
			judgeTaken = txtJudge.Text;
			OnChange(sender, e);
		}

		/// <summary>
		/// DisplaySet・TextStyleSet の子 c が色判定パネルなら、入力された色判定文字列を取る（ImageButton のクリック、
		/// NumericBox.CommitFocused）。NumericUpDown に入力された値はマウスのボタンを押したときに取られる
		/// （NumericBox.TypedUpDownFilter）。
		/// </summary>
		internal static void Take(Control c)
		{
			StyleColorPanel panel = c as StyleColorPanel;
			if( panel != null )
				panel.TakeJudge(panel, EventArgs.Empty);
		}

		private void RefreshEnabled()
		{
			bool rgb = cmbKind.SelectedIndex == KIND_RGB;
			numR.Enabled = rgb;
			numG.Enabled = rgb;
			numB.Enabled = rgb;
		}

		private void Set(MethodInvoker set)
		{
			changing = true;
			// The flag is reset even if the setter throws, so later user changes still report.
			try { set(); }
			finally { changing = false; }
		}

		private static decimal Clamp(NumericUpDown num, double value)
		{
			// Clamps to the box's limits instead of letting NumericUpDown throw: ColorR 300 gives
			// 255 and -5 gives 0.
			return (decimal)Math.Max((double)num.Minimum, Math.Min((double)num.Maximum, value));
		}

		public int ColorKind
		{
			get { return cmbKind.SelectedIndex; }
			// An out-of-range kind falls back to 0, e.g. 8 gives 0. RefreshEnabled is called here
			// because setting the same index raises no SelectedIndexChanged.
			set { Set(delegate { cmbKind.SelectedIndex = (value >= 0 && value < COLOR_KINDS.Length) ? value : 0; RefreshEnabled(); }); }
		}

		public short ColorR
		{
			get { return (short)numR.Value; }
			set { Set(delegate { numR.Value = Clamp(numR, value); }); }
		}

		public short ColorG
		{
			get { return (short)numG.Value; }
			set { Set(delegate { numG.Value = Clamp(numG, value); }); }
		}

		public short ColorB
		{
			get { return (short)numB.Value; }
			set { Set(delegate { numB.Value = Clamp(numB, value); }); }
		}

		public string JudgementString
		{
			get { return txtJudge.Text; }
			// judgeTaken is set as well, so a later Leave without edits does not report the string
			// that code set.
			set { Set(delegate { txtJudge.Text = judgeTaken = value == null ? "" : value; }); }
		}

		/// <summary>
		/// 色判定文字列の計算結果（表示だけ）
		/// </summary>
		public double JudgementValue
		{
			get { return judgementValue; }
			// For display only: the value is shown with four decimals, raises no event and needs
			// no Set.
			set { judgementValue = value; lblValue.Text = value.ToString("0.0000"); }
		}

		public double LowJudgement
		{
			get { return (double)numLow.Value; }
			set { Set(delegate { numLow.Value = Clamp(numLow, value); }); }
		}

		public double UppJudgement
		{
			get { return (double)numUpp.Value; }
			set { Set(delegate { numUpp.Value = Clamp(numUpp, value); }); }
		}
	}
}
