/*
 * Shows a file name in a read-only box with a browse button beside it. A click copies this
 * control's settings into a FileExplorer dialog and shows it modally. The chosen folder and file
 * are turned into a name relative to RootFolder when they lie beneath it. A new name goes into the
 * box. When the control is bound and change events are not stopped, the name is written under
 * DataIdent, and ValueChanged fires only if that write returns 0 or the control is unbound.
 * GetDataProc works the other way, replacing the box text from the bound data.
 */
using System;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// ファイル名の入力欄。ボタンで FileExplorer を開いてファイルを選ぶ。
	/// DataType が UnitData のときは DataIdent の文字列データ（RootFolder からの相対名）を読み書きする。
	/// </summary>
	public class FileDialog : ControlBase
	{
		private TextBox txtFile;
		private Button btnBrowse;
		private string filter = "";
		private int filterIndex = 0;
		private string rootFolder = ".\\";
		private string[] exSupportFolder = new string[0];
		private string textIdentFilter = "";
		private bool isImage = false;
		private bool isLocalPC = false;
		private bool isMem = false;
		private bool isUSBMemory = false;
		private bool modeOpen = true;
		private bool previewEnabled = false;

		/// <summary>
		/// 選んでファイル名が変わった
		/// </summary>
		public event EventHandler ValueChanged;

		public FileDialog() : base()
		{
			btnBrowse = new Button();
			btnBrowse.Text = "...";
			btnBrowse.Dock = DockStyle.Right;
			btnBrowse.Width = 30;
			btnBrowse.Click += new EventHandler(btnBrowse_Click);
			txtFile = new TextBox();
			txtFile.Dock = DockStyle.Fill;
			// The name changes only through the dialog or the FileName setter. White is set
			// because read-only boxes otherwise draw grey, and btnBrowse_Click uses red and white
			// to show whether the write failed.
			txtFile.ReadOnly = true;
			txtFile.BackColor = Color.White;
			// The box is added before the button so the button docks right first and the Fill box
			// takes only the space left over.
			Controls.Add(txtFile);
			Controls.Add(btnBrowse);
		}

		#region プロパティ

		/// <summary>
		/// ファイル名（RootFolder の下ならそこからの相対名）
		/// </summary>
		public string FileName
		{
			get { return txtFile.Text; }
			// Null is stored as "", so the comparison in btnBrowse_Click and the Path calls never
			// see null.
			set { txtFile.Text = value == null ? "" : value; }
		}

		public string Filter
		{
			get { return filter; }
			set { filter = value == null ? "" : value; }
		}

		public int FilterIndex
		{
			get { return filterIndex; }
			set { filterIndex = value; }
		}

		public string RootFolder
		{
			get { return rootFolder; }
			set { rootFolder = value == null ? "" : value; }
		}

		public string[] ExSupportFolder
		{
			get { return exSupportFolder; }
			set { exSupportFolder = value == null ? new string[0] : value; }
		}

		/// <summary>
		/// Filter のテキスト識別子
		/// </summary>
		public string TextIdentFilter
		{
			get { return textIdentFilter; }
			set { textIdentFilter = value == null ? "" : value; }
		}

		public bool IsImage
		{
			get { return isImage; }
			set { isImage = value; }
		}

		public bool IsLocalPC
		{
			get { return isLocalPC; }
			set { isLocalPC = value; }
		}

		public bool IsMem
		{
			get { return isMem; }
			set { isMem = value; }
		}

		public bool IsUSBMemory
		{
			get { return isUSBMemory; }
			set { isUSBMemory = value; }
		}

		public bool ModeOpen
		{
			get { return modeOpen; }
			set { modeOpen = value; }
		}

		public bool PreviewEnabled
		{
			get { return previewEnabled; }
			set { previewEnabled = value; }
		}

		#endregion

		private void btnBrowse_Click(object sender, EventArgs e)
		{
			string name;
			using( FileExplorer f = new FileExplorer() )
			{
				// When TextIdentFilter is set, the filter text comes through GetText, with Filter
				// passed as the second argument; otherwise Filter is passed as it is.
				f.Filter = textIdentFilter.Length > 0 ? GetText(textIdentFilter, filter) : filter;
				f.FilterIndex = filterIndex;
				f.RootFolder = rootFolder;
				f.ExSupportFolder = exSupportFolder;
				f.IsImage = isImage;
				f.IsLocalPC = isLocalPC;
				f.IsMem = isMem;
				f.IsUSBMemory = isUSBMemory;
				f.ModeOpen = modeOpen;
				// Only the last part of the stored name is preselected. Backslashes are turned
				// into the platform separator first, so "sub\a.bmp" gives "a.bmp" on any platform.
				f.SelectedFile = Path.GetFileName(FileName.Replace('\\', Path.DirectorySeparatorChar));
				// Cancel or closing the dialog leaves the name and the data untouched.
				if( f.ShowDialog() != DialogResult.OK )
				{
					return;
				}
				// The name is read inside the using block because the dialog is disposed after it.
				name = RelativeName(Path.Combine(f.SelectedFolder, f.SelectedFile));
			}
			// Choosing the same name again does nothing: no write and no event.
			if( name == FileName )
			{
				return;
			}
			FileName = name;
			// With StopChangeEvent the box still shows the new name, but nothing is written or
			// raised.
			if( StopChangeEvent )
			{
				return;
			}
			if( IsBound )
			{
				int ret = TrySetData(DataIdent, name);
				ReadHeld();
				// A nonzero return counts as failure: the box turns red and ValueChanged is
				// skipped. ReadHeld runs in either case.
				txtFile.BackColor = ret != 0 ? Color.Red : Color.White;
				if( ret != 0 )
				{
					return;
				}
			}
			// This also fires for an unbound control.
			if( ValueChanged != null ) ValueChanged(this, EventArgs.Empty);
		}

		/// <summary>
		/// RootFolder の下のファイルは RootFolder からの相対名にする
		/// </summary>
		private string RelativeName(string path)
		{
			// Any exception from GetFullPath, such as for an empty RootFolder, falls through and
			// returns the path unchanged, the same as a path outside the root.
			try
			{
				string root = Path.GetFullPath(rootFolder.Replace('\\', Path.DirectorySeparatorChar));
				// The trailing separator makes "C:\data" match only names inside that folder, not
				// "C:\data2\x.bmp". For example, root ".\" with current directory C:\app becomes
				// "C:\app\", so "C:\app\img\a.bmp" gives "img\a.bmp".
				if( !root.EndsWith(Path.DirectorySeparatorChar.ToString()) ) root += Path.DirectorySeparatorChar;
				if( path.StartsWith(root) )
				{
					return path.Substring(root.Length);
				}
			}
			catch( Exception )
			{
			}
			return path;
		}

		protected override void GetDataProc()
		{
			if( IsBound )
			{
				// The current name is passed as the second argument of GetData.
				FileName = GetData(DataIdent, FileName);
			}
		}
	}
}
