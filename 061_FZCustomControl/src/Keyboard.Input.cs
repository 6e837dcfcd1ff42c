/*
 * A soft keyboard form for entering a string into txtString. The constructor wires each character
 * key on the three tab pages to btnChar_Click, which inserts the key's caption at the caret
 * through InsertText or adds a voicing mark to the kana before the caret. The toggle keys change
 * the captions of the other keys (case, hiragana or katakana, large or small kana), so the next
 * press inserts the new form. skbKeyboard must be set before the form loads, because Load and
 * typed-key filtering read its settings. OK and Cancel set DialogResult and close the form, and
 * the caller reads TextString afterwards.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	///<summary>
	///[Keyboardクラスの説明]
	///文字列を入力する為のキーボード画面です。（InitializeComponent 以外の部分）
	///</summary>
	public partial class Keyboard
	{
		#region コントロール

		private TextBox txtString;
		private TabControl tabControl;
		private TabPage tabAlpabet, tabSymbol, tabJapanese;
		private ImageButton btnUp, btnRight, btnDown, btnLeft, btnSpace, btnReturn, btnCLR, btnDEL;
		private ImageButton btnBS, btnN9, btnN8, btnNDiv, btnN0, btnN1, btnN4, btnN7;
		private ImageButton btnN2, btnN5, btnNPlus, btnNCamma, btnNDot, btnNTimes, btnN6, btnNMinus;
		private ImageButton btnN3, btnATrans, btnAR, btnAI, btnAZ, btnAQ, btnAH, btnAY;
		private ImageButton btnAP, btnAG, btnAX, btnAO, btnAF, btnAW, btnAN, btnAE;
		private ImageButton btnAV, btnAM, btnAD, btnAU, btnAL, btnAC, btnAT, btnAK;
		private ImageButton btnAB, btnAS, btnAJ, btnAA, btnS28, btnS18, btnS08, btnS27;
		private ImageButton btnS17, btnS07, btnS26, btnS16, btnS06, btnS25, btnS15, btnS05;
		private ImageButton btnS24, btnS14, btnS04, btnS32, btnS23, btnS13, btnS03, btnS22;
		private ImageButton btnS12, btnS02, btnS31, btnS21, btnS11, btnS01, btnS30, btnS20;
		private ImageButton btnS10, btnS00, btnJEnter, btnJTrans, btnJChange, btnJMaru, btnJTen, btnJPoint;
		private ImageButton btnJRo, btnJPeriod, btnJMo, btnJHo, btnJLine, btnJRe, btnJCamma, btnJMe;
		private ImageButton btnJHe, btnJNn, btnJRu, btnJYo, btnJMu, btnJHu, btnJWo, btnJRi;
		private ImageButton btnJYu, btnJMi, btnJHi, btnJWa, btnJRa, btnJYa, btnJMa, btnJHa;
		private ImageButton btnJNo, btnJTo, btnJSo, btnJKo, btnJO, btnJNe, btnJTe, btnJSe;
		private ImageButton btnJKe, btnJE, btnJNu, btnJTu, btnJSu, btnJKu, btnJU, btnJNi;
		private ImageButton btnJTi, btnJSi, btnJKi, btnJI, btnJNa, btnJTa, btnJSa, btnJKa;
		private ImageButton btnJA, btnCancel, btnOK;
		/// <summary>呼び出し元の SoftKeyboard の設定（日本語入力・ファイル名用）を受け取る</summary>
		internal SoftKeyboard skbKeyboard;
		/// <summary>
		/// Shown when the text reaches MaxLength or when an insert would go past it.
		/// </summary>
		private LabelEx lblTooLong;

		#endregion

		#region フィールド

		/// <summary>
		/// KANA_SMALL and KANA_LARGE pair by index, so ぁ at 0 matches あ at 0, and the lookups in
		/// btnJChange depend on both strings keeping the same order.
		/// </summary>
		private const string KANA_SMALL = "ぁぃぅぇぉっゃゅょゎ";
		private const string KANA_LARGE = "あいうえおつやゆよわ";
		/// <summary>
		/// KANA_VOICELESS[i] becomes KANA_VOICED[i] with ゛; for example か at 0 becomes が, and the
		/// last entry う becomes ゔ. Both strings must stay the same length.
		/// </summary>
		private const string KANA_VOICELESS = "かきくけこさしすせそたちつてとはひふへほう";
		private const string KANA_VOICED = "がぎぐげござじずぜぞだぢづでどばびぶべぼゔ";
		/// <summary>
		/// KANA_HALF[i] becomes KANA_SEMI[i] with ゜; for example ひ at 1 becomes ぴ.
		/// </summary>
		private const string KANA_HALF = "はひふへほ";
		private const string KANA_SEMI = "ぱぴぷぺぽ";

		/// <summary>
		/// Copy of the MultiLine setting, read by the Enter, KeyPress and Return handlers.
		/// </summary>
		private bool multiLine = true;

		#endregion

		/// <summary>
		/// Keyboard
		/// </summary>
		public Keyboard()
		{
			// InitializeComponent must run first, because the loop below reads the buttons it
			// places on the pages.
			InitializeComponent();

			// 文字キーには InitializeComponent で Click が付かないので、ここで付ける
			foreach( TabPage page in new TabPage[] { tabAlpabet, tabSymbol, tabJapanese } )
			{
				// Only direct children of each page are scanned; a key nested in another container
				// would not get a click handler.
				foreach( Control ctl in page.Controls )
				{
					ImageButton btn = ctl as ImageButton;
					if( btn != null && IsCharacterKey(btn.Name) )
					{
						btn.Click += new EventHandler(this.btnChar_Click);
					}
				}
			}
		}

		/// <summary>
		/// True for button names that start with btnA, btnN, btnS or btnJ, except the four toggle
		/// and enter keys. For example, btnAQ and btnNDot are true, btnATrans is false, and btnUp
		/// is false.
		/// </summary>
		private static bool IsCharacterKey(string name)
		{
			if( name == "btnATrans" || name == "btnJEnter" || name == "btnJTrans" || name == "btnJChange" )
			{
				return false;
			}
			return name.StartsWith("btnA") || name.StartsWith("btnN") || name.StartsWith("btnS") || name.StartsWith("btnJ");
		}

		#region プロパティ

		/// <summary>
		/// 入力された文字列
		/// </summary>
		public string TextString
		{
			get { return txtString.Text; }
			set
			{
				// A null value becomes an empty string, and the caret moves to the end of the
				// text.
				txtString.Text = value == null ? "" : value;
				txtString.SelectionStart = txtString.Text.Length;
			}
		}

		/// <summary>
		/// 表示を隠す文字（'\0' で隠さない）
		/// </summary>
		public char PasswordChar
		{
			get { return txtString.PasswordChar; }
			set
			{
				txtString.PasswordChar = value;
				// 複数行のテキストボックスでは文字が隠れないため、隠すときは１行にする
				if( value != '\0' )
				{
					// Turning MultiLine off also disables the Return key and Enter-to-newline.
					MultiLine = false;
				}
			}
		}

		/// <summary>
		/// 入力できる最大文字数
		/// </summary>
		public int MaxLength
		{
			get { return txtString.MaxLength; }
			set { txtString.MaxLength = value; }
		}

		/// <summary>
		/// 改行を入力できる
		/// </summary>
		public bool MultiLine
		{
			get { return multiLine; }
			set
			{
				multiLine = value;
				txtString.Multiline = value;
				txtString.AcceptsReturn = value;
				btnReturn.Enabled = value;
			}
		}

		#endregion

		#region 入力

		/// <summary>
		/// キャレット位置に文字列を入れる（選択範囲は置き換える）
		/// </summary>
		private void InsertText(string s)
		{
			int start = txtString.SelectionStart;
			string text = txtString.Text;
			// rest is the text with the selection removed. For example, with "abcdef", start 2 and
			// a selection of 2, rest is "abef".
			string rest = text.Substring(0, start) + text.Substring(start + txtString.SelectionLength);
			// The length check counts the replaced selection as freed. On overflow nothing is
			// inserted, and only the warning label appears.
			if( rest.Length + s.Length > txtString.MaxLength )
			{
				lblTooLong.Visible = true;
				txtString.Focus();
				return;
			}
			// Continuing the example, inserting "X" gives "abXef", and the caret moves to 3.
			txtString.Text = rest.Substring(0, start) + s + rest.Substring(start);
			txtString.SelectionStart = start + s.Length;
			txtString.SelectionLength = 0;
			txtString.Focus();
		}

		private void btnChar_Click(object sender, EventArgs e)
		{
			string s = ((ImageButton)sender).Text;
			// A voicing mark is merged only when a character precedes the caret and nothing is
			// selected. Otherwise the mark itself is inserted.
			if( (s == "゛" || s == "゜") && txtString.SelectionStart > 0 && txtString.SelectionLength == 0 )
			{
				// 濁点・半濁点は前の文字に付ける
				int pos = txtString.SelectionStart - 1;
				char c = txtString.Text[pos];
				char h = ToHiragana(c);
				// The previous character is mapped to hiragana for the lookup. For example, カ
				// becomes か at index 0 of KANA_VOICELESS, which gives が.
				int i = s == "゛" ? KANA_VOICELESS.IndexOf(h) : KANA_HALF.IndexOf(h);
				// If the character cannot take the mark, the code falls through and inserts the
				// mark as a separate character.
				if( i >= 0 )
				{
					char r = s == "゛" ? KANA_VOICED[i] : KANA_SEMI[i];
					// If the original was katakana, the result shifts back up by 0x60, so が
					// becomes ガ.
					if( h != c ) r = (char)(r + 0x60);
					txtString.Text = txtString.Text.Substring(0, pos) + r + txtString.Text.Substring(pos + 1);
					txtString.SelectionStart = pos + 1;
					txtString.Focus();
					return;
				}
			}
			InsertText(s);
		}

		private static char ToHiragana(char c)
		{
			// Katakana ァ to ヶ lie 0x60 above the matching hiragana. Any other character is
			// returned unchanged.
			return (c >= 'ァ' && c <= 'ヶ') ? (char)(c - 0x60) : c;
		}

		#endregion

		#region イベント

		private void Keyboard_Load(object sender, EventArgs e)
		{
			// The Japanese page is removed when skbKeyboard disables Japanese input. The Contains
			// check avoids removing a page that is already gone.
			if( !skbKeyboard.JapaneseEnabled && tabControl.TabPages.Contains(tabJapanese) )
			{
				tabControl.TabPages.Remove(tabJapanese);
			}
			lblTooLong.Visible = false;
			// The caret starts at the end of any preset text.
			txtString.SelectionStart = txtString.Text.Length;
		}

		private void Keyboard_Closed(object sender, EventArgs e)
		{
			lblTooLong.Visible = false;
		}

		private void Keyboard_Activated(object sender, EventArgs e)
		{
			txtString.Focus();
		}

		private void txtString_TextChanged(object sender, EventArgs e)
		{
			// The label also shows when the text is exactly MaxLength long, not only past it.
			lblTooLong.Visible = txtString.Text.Length >= txtString.MaxLength;
		}

		private void txtString_KeyDown(object sender, KeyEventArgs e)
		{
			// １行入力では Enter で確定する
			if( e.KeyCode == Keys.Enter && !multiLine )
			{
				e.Handled = true;
				btnOK_Click(sender, EventArgs.Empty);
			}
			else if( e.KeyCode == Keys.Escape )
			{
				e.Handled = true;
				btnCancel_Click(sender, EventArgs.Empty);
			}
		}

		private void txtString_KeyUp(object sender, KeyEventArgs e)
		{
			lblTooLong.Visible = txtString.Text.Length >= txtString.MaxLength;
		}

		private void txtString_KeyPress(object sender, KeyPressEventArgs e)
		{
			// Control characters such as backspace pass through, except carriage return in
			// single-line mode, where KeyDown has already handled Enter.
			if( char.IsControl(e.KeyChar) )
			{
				if( e.KeyChar == '\r' && !multiLine ) e.Handled = true;
				return;
			}
			// ファイル名用ではファイル名に使えない文字を受け付けない
			if( skbKeyboard.ForFileName && Array.IndexOf(System.IO.Path.GetInvalidFileNameChars(), e.KeyChar) >= 0 )
			{
				e.Handled = true;
			}
		}

		private void tabControl_SelectedIndexChanged(object sender, EventArgs e)
		{
			txtString.Focus();
		}

		private void btnUp_Click(object sender, EventArgs e)
		{
			MoveLine(-1);
		}

		private void btnDown_Click(object sender, EventArgs e)
		{
			MoveLine(1);
		}

		/// <summary>
		/// キャレットを上下の行の同じ桁へ動かす
		/// </summary>
		private void MoveLine(int delta)
		{
			int pos = txtString.SelectionStart;
			int line = txtString.GetLineFromCharIndex(pos);
			int col = pos - txtString.GetFirstCharIndexFromLine(line);
			int target = line + delta;
			// When the target line is outside the text, the caret stays where it is.
			if( target >= 0 && target < txtString.Lines.Length )
			{
				int first = txtString.GetFirstCharIndexFromLine(target);
				txtString.SelectionStart = first + Math.Min(col, txtString.Lines[target].Length);
				txtString.SelectionLength = 0;
			}
			txtString.Focus();
		}

		private void btnLeft_Click(object sender, EventArgs e)
		{
			// At position 0 the caret stays put. Any selection collapses either way.
			if( txtString.SelectionStart > 0 ) txtString.SelectionStart--;
			txtString.SelectionLength = 0;
			txtString.Focus();
		}

		private void btnRight_Click(object sender, EventArgs e)
		{
			if( txtString.SelectionStart < txtString.Text.Length ) txtString.SelectionStart++;
			txtString.SelectionLength = 0;
			txtString.Focus();
		}

		private void btnSpace_Click(object sender, EventArgs e)
		{
			InsertText(" ");
		}

		private void btnReturn_Click(object sender, EventArgs e)
		{
			// The Return key inserts CRLF only in multi-line mode.
			if( multiLine ) InsertText("\r\n");
		}

		private void btnCLR_Click(object sender, EventArgs e)
		{
			txtString.Text = "";
			txtString.Focus();
		}

		private void btnDEL_Click(object sender, EventArgs e)
		{
			int start = txtString.SelectionStart;
			int len = txtString.SelectionLength;
			// With no selection, DEL removes the character after the caret. At the end of the text
			// len stays 0, and Remove leaves the text unchanged.
			if( len == 0 && start < txtString.Text.Length ) len = 1;
			txtString.Text = txtString.Text.Remove(start, len);
			txtString.SelectionStart = start;
			txtString.Focus();
		}

		private void btnBS_Click(object sender, EventArgs e)
		{
			int start = txtString.SelectionStart;
			int len = txtString.SelectionLength;
			// With no selection, BS removes the character before the caret. At position 0 len
			// stays 0, and nothing is removed.
			if( len == 0 && start > 0 )
			{
				start--;
				len = 1;
			}
			txtString.Text = txtString.Text.Remove(start, len);
			txtString.SelectionStart = start;
			txtString.Focus();
		}

		/// <summary>
		/// 英字キーの大文字・小文字を切り替える
		/// </summary>
		private void btnATrans_Click(object sender, EventArgs e)
		{
			foreach( Control ctl in tabAlpabet.Controls )
			{
				ImageButton btn = ctl as ImageButton;
				// Only names five characters long match, so single-letter keys such as btnAQ
				// toggle, while btnATrans is excluded. The key "a" becomes "A" and back again.
				if( btn != null && btn.Name.Length == 5 && btn.Name.StartsWith("btnA") )
				{
					string s = btn.Text;
					btn.Text = s == s.ToLower() ? s.ToUpper() : s.ToLower();
				}
			}
			txtString.Focus();
		}

		/// <summary>
		/// かなキーのひらがな・カタカナを切り替える
		/// </summary>
		private void btnJTrans_Click(object sender, EventArgs e)
		{
			foreach( Control ctl in tabJapanese.Controls )
			{
				ImageButton btn = ctl as ImageButton;
				// Captions longer than one character are skipped.
				if( btn != null && IsCharacterKey(btn.Name) && btn.Text.Length == 1 )
				{
					char c = btn.Text[0];
					// Hiragana ぁ to ゖ shift up by 0x60, so あ becomes ア. Katakana shift back down.
					// Marks and punctuation stay as they are.
					if( c >= 'ぁ' && c <= 'ゖ' ) btn.Text = ((char)(c + 0x60)).ToString();
					else if( c >= 'ァ' && c <= 'ヶ' ) btn.Text = ((char)(c - 0x60)).ToString();
				}
			}
			txtString.Focus();
		}

		/// <summary>
		/// かなキーの大きい字・小さい字（ぁ、っ、ゃ…）を切り替える
		/// </summary>
		private void btnJChange_Click(object sender, EventArgs e)
		{
			foreach( Control ctl in tabJapanese.Controls )
			{
				ImageButton btn = ctl as ImageButton;
				if( btn != null && IsCharacterKey(btn.Name) && btn.Text.Length == 1 )
				{
					char c = btn.Text[0];
					// Katakana are looked up through their hiragana form and shifted back at the
					// end. For example, ア becomes ァ, ッ becomes ツ, and a kana with no small form
					// stays the same.
					bool kata = c >= 'ァ' && c <= 'ヶ';
					char h = ToHiragana(c);
					int i = KANA_LARGE.IndexOf(h);
					int j = KANA_SMALL.IndexOf(h);
					char r = i >= 0 ? KANA_SMALL[i] : (j >= 0 ? KANA_LARGE[j] : h);
					if( kata ) r = (char)(r + 0x60);
					btn.Text = r.ToString();
				}
			}
			txtString.Focus();
		}

		/// <summary>
		/// かな入力の確定（変換中の文字は無いので入力欄へ戻る）
		/// </summary>
		private void btnJEnter_Click(object sender, EventArgs e)
		{
			// Clears any selection and returns focus to the input box.
			txtString.SelectionLength = 0;
			txtString.Focus();
		}

		private void btnOK_Click(object sender, EventArgs e)
		{
			// DialogResult is set before Close, so the caller of ShowDialog receives OK.
			DialogResult = DialogResult.OK;
			Close();
		}

		private void btnCancel_Click(object sender, EventArgs e)
		{
			DialogResult = DialogResult.Cancel;
			Close();
		}

		#endregion
	}
}
