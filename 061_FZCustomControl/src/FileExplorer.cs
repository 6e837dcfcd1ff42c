/*
 * Implements a modal dialog that picks a file or a folder. OnLoad turns Filter into combo entries
 * and adds a tree root for RootFolder and for each ExSupportFolder entry that resolves to an
 * existing folder. Each node's Tag holds the node's full path. Subfolders are read lazily: a node
 * that has subfolders gets a placeholder child, and BeforeExpand replaces it with the real ones.
 * Choosing a folder or a filter refills the file list through ListFiles, and choosing a list item
 * copies its name into the text box. OK checks the entry and only then sets SelectedFolder and
 * SelectedFile and closes with OK. Properties are read in OnLoad, so they must be set before
 * ShowDialog.
 */
using System;
using System.Collections;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// ファイル（またはフォルダ）を選ぶダイアログ。
	/// RootFolder と、ExSupportFolder のうち在るフォルダの下を左のツリーに、選んだフォルダの
	/// Filter に合うファイルを右の一覧に出す。ModeOpen では在るファイルしか選べない。
	/// </summary>
	public class FileExplorer : System.Windows.Forms.Form
	{
		private TreeView tvwFolder;
		private ListBox lstFile;
		private TextBox txtFile;
		private ComboBox cmbFilter;
		private Button btnNewFolder;
		private Button btnOK;
		private Button btnCancel;

		private string rootFolder = ".\\";
		private string[] exSupportFolder = new string[0];
		private string filter = "";
		private int filterIndex = 0;
		private string selectedFile = "";
		private string selectedFolder = "";
		private bool modeOpen = false;
		private bool isImage = false;
		private bool isMem = false;
		private bool isLocalPC = false;
		private bool isUSBMemory = false;
		private bool folderOnly = false;

		public FileExplorer()
		{
			Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);
			FormBorderStyle = FormBorderStyle.FixedDialog;
			StartPosition = FormStartPosition.CenterParent;
			MaximizeBox = false;
			MinimizeBox = false;
			ShowInTaskbar = false;
			ClientSize = new Size(600, 400);

			tvwFolder = new TreeView();
			tvwFolder.Name = "tvwFolder";
			tvwFolder.HideSelection = false;
			tvwFolder.SetBounds(10, 10, 250, 300);
			tvwFolder.AfterSelect += new TreeViewEventHandler(tvwFolder_AfterSelect);
			tvwFolder.BeforeExpand += new TreeViewCancelEventHandler(tvwFolder_BeforeExpand);
			Controls.Add(tvwFolder);

			lstFile = new ListBox();
			lstFile.Name = "lstFile";
			lstFile.SetBounds(270, 10, 320, 270);
			lstFile.SelectedIndexChanged += new EventHandler(lstFile_SelectedIndexChanged);
			// A double-click on the list goes through the same checks as the OK button.
			lstFile.DoubleClick += new EventHandler(btnOK_Click);
			Controls.Add(lstFile);

			cmbFilter = new ComboBox();
			cmbFilter.Name = "cmbFilter";
			cmbFilter.DropDownStyle = ComboBoxStyle.DropDownList;
			cmbFilter.SetBounds(270, 285, 320, 22);
			cmbFilter.SelectedIndexChanged += new EventHandler(cmbFilter_SelectedIndexChanged);
			Controls.Add(cmbFilter);

			txtFile = new TextBox();
			txtFile.Name = "txtFile";
			txtFile.SetBounds(10, 320, 580, 22);
			Controls.Add(txtFile);

			btnNewFolder = NewButton("btnNewFolder", "New Folder", new Point(10, 352));
			btnNewFolder.Click += new EventHandler(btnNewFolder_Click);
			// The button stays hidden unless VisibleNewFolder shows it.
			btnNewFolder.Visible = false;
			btnOK = NewButton("btnOK", "OK", new Point(400, 352));
			btnOK.Click += new EventHandler(btnOK_Click);
			btnCancel = NewButton("btnCancel", "Cancel", new Point(500, 352));
			btnCancel.DialogResult = DialogResult.Cancel;
			// Cancel closes with Cancel through its DialogResult, and Esc does the same through
			// CancelButton. OK has no DialogResult of its own: btnOK_Click sets it only after its
			// checks pass, so a rejected entry keeps the dialog open.
			CancelButton = btnCancel;
		}

		private Button NewButton(string name, string text, Point location)
		{
			Button btn = new Button();
			btn.Name = name;
			btn.Text = text;
			btn.Location = location;
			btn.Size = new Size(90, 40);
			Controls.Add(btn);
			return btn;
		}

		#region プロパティ

		/// <summary>
		/// 最初に開くフォルダ（ツリーの根）
		/// </summary>
		public string RootFolder
		{
			get { return rootFolder; }
			set { rootFolder = value == null ? "" : value; }
		}

		/// <summary>
		/// 根として加えるフォルダ（在るものだけ出す）
		/// </summary>
		public string[] ExSupportFolder
		{
			get { return exSupportFolder; }
			set { exSupportFolder = value == null ? new string[0] : value; }
		}

		/// <summary>
		/// "説明|*.a;*.b|説明|*.c" の形のファイルの種類
		/// </summary>
		public string Filter
		{
			get { return filter; }
			set { filter = value == null ? "" : value; }
		}

		/// <summary>
		/// 最初に選ぶファイルの種類（0 から）
		/// </summary>
		public int FilterIndex
		{
			get { return filterIndex; }
			set { filterIndex = value; }
		}

		/// <summary>
		/// 選んだファイル名（フォルダを含まない）
		/// </summary>
		public string SelectedFile
		{
			get { return selectedFile; }
			set { selectedFile = value == null ? "" : value; }
		}

		/// <summary>
		/// 選んだフォルダ
		/// </summary>
		public string SelectedFolder
		{
			get { return selectedFolder; }
		}

		/// <summary>
		/// 開く（在るファイルを選ぶ）。false なら保存（新しい名前も入力できる）。
		/// </summary>
		public bool ModeOpen
		{
			get { return modeOpen; }
			set { modeOpen = value; }
		}

		public bool IsImage
		{
			get { return isImage; }
			set { isImage = value; }
		}

		public bool IsMem
		{
			get { return isMem; }
			set { isMem = value; }
		}

		public bool IsLocalPC
		{
			get { return isLocalPC; }
			set { isLocalPC = value; }
		}

		public bool IsUSBMemory
		{
			get { return isUSBMemory; }
			set { isUSBMemory = value; }
		}

		/// <summary>
		/// フォルダだけを選ぶ（FolderBrowser から使う）
		/// </summary>
		internal bool FolderOnly
		{
			get { return folderOnly; }
			set { folderOnly = value; }
		}

		/// <summary>
		/// 新しいフォルダのボタンを出す
		/// </summary>
		internal bool VisibleNewFolder
		{
			get { return btnNewFolder.Visible; }
			set { btnNewFolder.Visible = value; }
		}

		#endregion

		#region 表示

		protected override void OnLoad(EventArgs e)
		{
			base.OnLoad(e);
			lstFile.Visible = !folderOnly;
			cmbFilter.Visible = !folderOnly;
			txtFile.Visible = !folderOnly;

			// Filter is read as text/pattern pairs: "Bitmap|*.bmp|All|*.*" splits into 4 parts and
			// gives two entries. A trailing odd part is dropped. An empty Filter gives one part
			// and no entries, so ListFiles then shows every file.
			string[] parts = filter.Split('|');
			for( int i = 0; i + 1 < parts.Length; i += 2 )
			{
				cmbFilter.Items.Add(new FilterItem(parts[i], parts[i + 1]));
			}
			if( cmbFilter.Items.Count > 0 )
			{
				// An out-of-range FilterIndex falls back to the first entry. The resulting
				// SelectedIndexChanged calls ListFiles, which returns early because no folder is
				// selected yet.
				cmbFilter.SelectedIndex = (filterIndex >= 0 && filterIndex < cmbFilter.Items.Count) ? filterIndex : 0;
			}
			txtFile.Text = selectedFile;

			ArrayList roots = new ArrayList();
			roots.Add(rootFolder);
			foreach( string ex in exSupportFolder )
			{
				roots.Add(ex);
			}
			foreach( string root in roots )
			{
				// The node shows the root string as given, while its Tag holds the full path.
				// Roots that cannot be resolved or do not exist are skipped, and duplicates are
				// kept.
				string path = FullPath(root);
				if( path != null && Directory.Exists(path) )
				{
					TreeNode node = NewFolderNode(path, root);
					tvwFolder.Nodes.Add(node);
				}
			}
			if( tvwFolder.Nodes.Count > 0 )
			{
				// Selecting the first root raises AfterSelect, so the list shows that root's files
				// under the filter chosen above. If no root exists the tree stays empty and OK
				// does nothing.
				tvwFolder.SelectedNode = tvwFolder.Nodes[0];
				tvwFolder.Nodes[0].Expand();
			}
		}

		private static string FullPath(string folder)
		{
			try
			{
				// Returns null for names that GetFullPath rejects, so OnLoad skips them.
				return Path.GetFullPath(folder.Replace('\\', Path.DirectorySeparatorChar));
			}
			catch( Exception )
			{
				return null;
			}
		}

		private static TreeNode NewFolderNode(string path, string text)
		{
			TreeNode node = new TreeNode(text);
			node.Tag = path;
			try
			{
				if( Directory.GetDirectories(path).Length > 0 )
				{
					// An unreadable folder gets no placeholder and shows as a leaf.
					node.Nodes.Add(new TreeNode());	// 開くと中を読む
				}
			}
			catch( Exception )
			{
			}
			return node;
		}

		private void tvwFolder_BeforeExpand(object sender, TreeViewCancelEventArgs e)
		{
			// This clears the placeholder or the children loaded earlier, so subfolders are read
			// again from disk on every expand. If reading fails, the node is left empty.
			e.Node.Nodes.Clear();
			try
			{
				string[] dirs = Directory.GetDirectories((string)e.Node.Tag);
				Array.Sort(dirs);
				foreach( string dir in dirs )
				{
					e.Node.Nodes.Add(NewFolderNode(dir, Path.GetFileName(dir)));
				}
			}
			catch( Exception )
			{
			}
		}

		private void tvwFolder_AfterSelect(object sender, TreeViewEventArgs e)
		{
			ListFiles();
		}

		private void cmbFilter_SelectedIndexChanged(object sender, EventArgs e)
		{
			ListFiles();
		}

		private void ListFiles()
		{
			lstFile.Items.Clear();
			// In FolderOnly mode the list stays empty.
			if( tvwFolder.SelectedNode == null || folderOnly )
			{
				return;
			}
			string folder = (string)tvwFolder.SelectedNode.Tag;
			// With no filter entry, every file is listed.
			string[] patterns = cmbFilter.SelectedItem == null ? new string[] { "*" } : ((FilterItem)cmbFilter.SelectedItem).Patterns;
			ArrayList files = new ArrayList();
			try
			{
				foreach( string file in Directory.GetFiles(folder) )
				{
					string name = Path.GetFileName(file);
					foreach( string pattern in patterns )
					{
						if( Matches(name, pattern) )
						{
							files.Add(name);
							// The break adds a file only once, even when several patterns match
							// it.
							break;
						}
					}
				}
			}
			catch( Exception )
			{
			}
			// The list is sorted by name; a folder that cannot be read gives an empty list.
			files.Sort();
			lstFile.Items.AddRange(files.ToArray());
		}

		/// <summary>
		/// "*" と "*.ext" の形のパターンに名前が合うか（大文字小文字は区別しない）
		/// </summary>
		private static bool Matches(string name, string pattern)
		{
			// Trimming lets "*.bmp; *.jpg" work. Only a leading "*" is a wildcard: "*.bmp" matches
			// "A.BMP", while "img*.bmp" or "a?.bmp" match only that exact name.
			pattern = pattern.Trim();
			if( pattern == "*" || pattern == "*.*" )
			{
				return true;
			}
			if( pattern.StartsWith("*") )
			{
				return name.EndsWith(pattern.Substring(1), StringComparison.OrdinalIgnoreCase);
			}
			return string.Equals(name, pattern, StringComparison.OrdinalIgnoreCase);
		}

		private void lstFile_SelectedIndexChanged(object sender, EventArgs e)
		{
			if( lstFile.SelectedItem != null )
			{
				// This only fills the box, and the user can still edit the name before OK.
				txtFile.Text = (string)lstFile.SelectedItem;
			}
		}

		#endregion

		#region ボタン

		private void btnNewFolder_Click(object sender, EventArgs e)
		{
			if( tvwFolder.SelectedNode == null )
			{
				return;
			}
			using( Keyboard key = new Keyboard() )
			{
				key.Text = btnNewFolder.Text;
				key.MultiLine = false;
				// An empty name or a cancelled keyboard creates nothing.
				key.MaxLength = 64;
				if( key.ShowDialog(this) != DialogResult.OK || key.TextString.Length == 0 )
				{
					return;
				}
				try
				{
					Directory.CreateDirectory(Path.Combine((string)tvwFolder.SelectedNode.Tag, key.TextString));
				}
				catch( Exception )
				{
					// If creation fails, the dialog returns quietly and the tree is left as it
					// was.
					return;
				}
			}
			TreeNode node = tvwFolder.SelectedNode;
			node.Collapse();
			node.Nodes.Clear();
			node.Nodes.Add(new TreeNode());
			// Resetting to one placeholder and expanding makes BeforeExpand read the folder again,
			// so the new folder appears even under a node that had no children before.
			node.Expand();
		}

		private void btnOK_Click(object sender, EventArgs e)
		{
			if( tvwFolder.SelectedNode == null )
			{
				return;
			}
			string folder = (string)tvwFolder.SelectedNode.Tag;
			if( !folderOnly )
			{
				string file = txtFile.Text.Trim();
				// The name is trimmed and must be non-empty, and it cannot contain characters
				// invalid in a file name, such as separators. Only a bare name in the selected
				// folder is accepted.
				if( file.Length == 0 || file.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 )
				{
					return;
				}
				// In open mode the file must already exist; in save mode any valid new name is
				// accepted.
				if( modeOpen && !File.Exists(Path.Combine(folder, file)) )
				{
					return;
				}
				selectedFile = file;
			}
			// SelectedFolder is the node's full path. In FolderOnly mode SelectedFile keeps
			// whatever value it was given.
			selectedFolder = folder;
			DialogResult = DialogResult.OK;
			Close();
		}

		#endregion

		/// <summary>
		/// ファイルの種類の１項目
		/// </summary>
		private class FilterItem
		{
			public string Text;
			public string[] Patterns;

			public FilterItem(string text, string patterns)
			{
				Text = text;
				// Each pattern in "*.bmp;*.jpg" becomes its own entry. ToString below supplies the
				// text shown in the combo box.
				Patterns = patterns.Split(';');
			}

			public override string ToString()
			{
				return Text;
			}
		}
	}
}
