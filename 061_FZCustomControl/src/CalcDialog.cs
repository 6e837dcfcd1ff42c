/*
 * Edits an expression in a fixed-size modal dialog. Twenty on-screen keys insert their text at the
 * caret or over the selection, BS and CLR delete, and ABC hands the whole text to a Keyboard
 * dialog and takes it back on OK. Callers set Text, MaxLength and CalculateStr before ShowDialog
 * and read CalculateStr after OK. OK and Cancel end the dialog only through their DialogResult.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 計算式を編集するダイアログ。数字・演算子のキーと、文字を打つキーボード画面を持つ。
	/// </summary>
	public class CalcDialog : System.Windows.Forms.Form
	{
		private TextBox txtCalc;
		private Button btnOK;
		private Button btnCancel;
		private Button btnKeyboard;
		private Button btnBS;
		private Button btnCLR;

		/// <summary>
		/// Laid out row by row, five keys to a row, so index i lands in column i % 5 and row i / 5;
		/// the last entry inserts a space.
		/// </summary>
		private static readonly string[] KEYS = {
			"7", "8", "9", "+", "(",
			"4", "5", "6", "-", ")",
			"1", "2", "3", "*", ",",
			"0", ".", "=", "/", " " };

		public CalcDialog()
		{
			Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			FormBorderStyle = FormBorderStyle.FixedDialog;
			StartPosition = FormStartPosition.CenterParent;
			MaximizeBox = false;
			MinimizeBox = false;
			ShowInTaskbar = false;
			ClientSize = new Size(400, 290);

			txtCalc = new TextBox();
			txtCalc.Name = "txtCalc";
			txtCalc.Location = new Point(10, 10);
			txtCalc.Size = new Size(380, 50);
			txtCalc.Multiline = true;
			txtCalc.MaxLength = 255;
			Controls.Add(txtCalc);

			for( int i = 0; i < KEYS.Length; i++ )
			{
				Button key = new Button();
				key.Name = "btnKey" + i.ToString();
				// The label shows SP for the space key, while Tag keeps the text that is actually
				// inserted.
				key.Text = KEYS[i] == " " ? "SP" : KEYS[i];
				key.Tag = KEYS[i];
				// For example index 7, the "6" key, is column 2 and row 1, so it sits at (110,
				// 114).
				key.Location = new Point(10 + (i % 5) * 50, 70 + (i / 5) * 44);
				key.Size = new Size(46, 40);
				key.Click += new EventHandler(key_Click);
				Controls.Add(key);
			}
			btnBS = NewButton("btnBS", "BS", new Point(270, 70), new EventHandler(btnBS_Click));
			btnCLR = NewButton("btnCLR", "CLR", new Point(270, 114), new EventHandler(btnCLR_Click));
			btnKeyboard = NewButton("btnKeyboard", "ABC", new Point(270, 158), new EventHandler(btnKeyboard_Click));
			btnOK = NewButton("btnOK", "OK", new Point(200, 245), null);
			btnOK.DialogResult = DialogResult.OK;
			btnCancel = NewButton("btnCancel", "Cancel", new Point(300, 245), null);
			btnCancel.DialogResult = DialogResult.Cancel;
			AcceptButton = btnOK;
			CancelButton = btnCancel;
		}

		private Button NewButton(string name, string text, Point location, EventHandler click)
		{
			Button btn = new Button();
			btn.Name = name;
			btn.Text = text;
			btn.Location = location;
			btn.Size = new Size(90, 40);
			// OK and Cancel pass null here because they close the dialog through DialogResult, not
			// through a handler.
			if( click != null ) btn.Click += click;
			Controls.Add(btn);
			return btn;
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
		/// 計算式の最大文字数
		/// </summary>
		public int MaxLength
		{
			get { return txtCalc.MaxLength; }
			set { txtCalc.MaxLength = value; }
		}

		protected override void OnShown(EventArgs e)
		{
			base.OnShown(e);
			txtCalc.Focus();
			// Puts the caret after the last character so that key presses append rather than
			// insert at the start.
			txtCalc.SelectionStart = txtCalc.Text.Length;
		}

		private void key_Click(object sender, EventArgs e)
		{
			string s = (string)((Button)sender).Tag;
			// Rejects a key whose text would push the length past MaxLength once the selection is
			// replaced: with a limit of 255, 254 characters and nothing selected, one more key
			// fits and the next is ignored.
			if( txtCalc.Text.Length - txtCalc.SelectionLength + s.Length > txtCalc.MaxLength )
			{
				return;
			}
			txtCalc.SelectedText = s;
			txtCalc.Focus();
		}

		private void btnBS_Click(object sender, EventArgs e)
		{
			int start = txtCalc.SelectionStart;
			int len = txtCalc.SelectionLength;
			// With no selection, the character before the caret is removed; at caret 0 with no
			// selection, Remove deletes nothing.
			if( len == 0 && start > 0 )
			{
				start--;
				len = 1;
			}
			txtCalc.Text = txtCalc.Text.Remove(start, len);
			// Setting Text moves the caret, so it is put back where the deletion happened.
			txtCalc.SelectionStart = start;
			txtCalc.Focus();
		}

		private void btnCLR_Click(object sender, EventArgs e)
		{
			txtCalc.Text = "";
			txtCalc.Focus();
		}

		/// <summary>
		/// キーボード画面で式を編集する
		/// </summary>
		private void btnKeyboard_Click(object sender, EventArgs e)
		{
			using( Keyboard key = new Keyboard() )
			{
				key.Text = Text;
				key.MultiLine = false;
				key.MaxLength = txtCalc.MaxLength;
				key.TextString = txtCalc.Text;
				if( key.ShowDialog(this) == DialogResult.OK )
				{
					txtCalc.Text = key.TextString;
				}
			}
			txtCalc.Focus();
		}
	}
}
