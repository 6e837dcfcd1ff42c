/*
 * Shows a string in a read-only TextBox. A click opens the Keyboard dialog, set up from this
 * control's caption, length, line, password, file-name and kana options. The dialog's result is
 * checked against MinLength and, for file names, against invalid characters, then stored by
 * SetValue. SetValue writes to the bound unit data and reads the held string back, turns the box
 * red when the write is refused, and raises ValueChanged. GetDataProc loads the stored string.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 文字列の入力欄。クリックするとキーボード画面（Keyboard）を開いて文字列を入力する。
	/// DataType が UnitData のときは DataIdent の文字列データを読み書きする。
	/// </summary>
	public class SoftKeyboard : ControlBase
	{
		private TextBox txtValue;
		private string caption = "";
		private string textIdentCaption = "";
		private int maxLength = 255;
		private int minLength = 0;
		private bool multiLine = false;
		private bool readOnly = false;
		private bool forFileName = false;
		private bool japaneseEnabled = true;

		/// <summary>
		/// 入力で文字列が変わった
		/// </summary>
		public event EventHandler ValueChanged;

		public SoftKeyboard() : base()
		{
			txtValue = new TextBox();
			txtValue.Dock = DockStyle.Fill;
			// Typing into the box is shut off so that input only comes through the Keyboard
			// dialog.
			txtValue.ReadOnly = true;
			txtValue.BackColor = Color.White;
			txtValue.Click += new EventHandler(txtValue_Click);
			Controls.Add(txtValue);
		}

		#region プロパティ

		/// <summary>
		/// 文字列
		/// </summary>
		public string TextString
		{
			get { return txtValue.Text; }
			set { txtValue.Text = value == null ? "" : value; }
		}

		/// <summary>
		/// キーボード画面のタイトル
		/// </summary>
		public string Caption
		{
			get { return caption; }
			set { caption = value == null ? "" : value; }
		}

		/// <summary>
		/// キーボード画面のタイトルのテキスト識別子
		/// </summary>
		public string TextIdentCaption
		{
			get { return textIdentCaption; }
			set { textIdentCaption = value == null ? "" : value; }
		}

		/// <summary>
		/// 最大文字数
		/// </summary>
		public int MaxLength
		{
			get { return maxLength; }
			set { maxLength = value; }
		}

		/// <summary>
		/// 最小文字数（これより短い文字列は受け付けない）
		/// </summary>
		public int MinLength
		{
			get { return minLength; }
			set { minLength = value; }
		}

		/// <summary>
		/// 改行を入力できる
		/// </summary>
		public bool MultiLine
		{
			get { return multiLine; }
			set { multiLine = value; }
		}

		/// <summary>
		/// 入力できない（表示だけ）
		/// </summary>
		public bool ReadOnly
		{
			get { return readOnly; }
			set { readOnly = value; }
		}

		/// <summary>
		/// 表示を隠す文字
		/// </summary>
		public char PasswordChar
		{
			get { return txtValue.PasswordChar; }
			set { txtValue.PasswordChar = value; }
		}

		/// <summary>
		/// ファイル名用（ファイル名に使えない文字を受け付けない）
		/// </summary>
		public bool ForFileName
		{
			get { return forFileName; }
			set { forFileName = value; }
		}

		/// <summary>
		/// かな入力を使える
		/// </summary>
		public bool JapaneseEnabled
		{
			get { return japaneseEnabled; }
			set { japaneseEnabled = value; }
		}

		#endregion

		#region 入力

		private void txtValue_Click(object sender, EventArgs e)
		{
			// A read-only or disabled control ignores the click entirely.
			if( readOnly || !Enabled )
			{
				return;
			}
			string text;
			using( Keyboard key = new Keyboard() )
			{
				// The dialog title is the text looked up for TextIdentCaption with Caption as its
				// default, or Caption alone when no identifier is set.
				key.Text = textIdentCaption.Length > 0 ? GetText(textIdentCaption, caption) : caption;
				key.MultiLine = multiLine;
				key.MaxLength = maxLength;
				key.PasswordChar = PasswordChar;
				key.skbKeyboard.ForFileName = forFileName;
				key.skbKeyboard.JapaneseEnabled = japaneseEnabled;
				key.TextString = TextString;
				// Cancelling or closing the dialog leaves the string as it was.
				if( key.ShowDialog() != DialogResult.OK )
				{
					return;
				}
				text = key.TextString;
			}
			// A too-short entry is dropped without notice: with MinLength 3, entering "ab" keeps
			// the old text.
			if( text.Length < minLength )
			{
				return;
			}
			// Any character listed by Path.GetInvalidFileNameChars rejects the whole entry
			// silently.
			if( forFileName && text.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) >= 0 )
			{
				return;
			}
			SetValue(text);
		}

		/// <summary>
		/// 入力された文字列を設定し、ユニットへ書き、ValueChanged を起こす
		/// </summary>
		private void SetValue(string text)
		{
			// An unchanged string causes no write and no event.
			if( text == TextString )
			{
				return;
			}
			// The text is shown before the StopChangeEvent check, so while events are stopped an
			// entry is only displayed.
			TextString = text;
			if( StopChangeEvent )
			{
				return;
			}
			if( IsBound )
			{
				// 書けなければユニットの値に戻す
				if( TrySetData(DataIdent, text) != 0 )
				{
					ReadHeld();
					txtValue.BackColor = Color.Red;
					return;
				}
				// After an accepted write the box is also refreshed from the unit, so it shows the
				// string the unit holds.
				ReadHeld();
			}
			// White clears the red mark left by an earlier refused write.
			txtValue.BackColor = Color.White;
			if( ValueChanged != null ) ValueChanged(this, EventArgs.Empty);
		}

		protected override void GetDataProc()
		{
			if( IsBound )
			{
				// The current text is passed as the default.
				TextString = GetData(DataIdent, TextString);
			}
		}

		#endregion
	}
}
