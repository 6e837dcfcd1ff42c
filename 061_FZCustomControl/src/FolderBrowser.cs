/*
 * Shows a folder in a read-only box with a browse button. It opens FileExplorer in FolderOnly mode
 * and passes its settings, including whether the New Folder button shows. The chosen
 * SelectedFolder, a full path with no relative conversion, goes into the box. When the control is
 * bound and StopChangeEvent is off, the folder is written under DataIdent and the box turns red on
 * a nonzero return. Unlike FileDialog, it has no change event and no same-value check. GetDataProc
 * reads the bound string back into the box.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// フォルダ名の入力欄。ボタンで FileExplorer をフォルダ選択で開く。
	/// DataType が UnitData のときは DataIdent の文字列データを読み書きする。
	/// </summary>
	public class FolderBrowser : ControlBase
	{
		private TextBox txtFolder;
		private Button btnBrowse;
		private string rootFolder = ".\\";
		private string[] exSupportFolder = new string[0];
		private bool isImageFolder = false;
		private bool isMemFolder = false;
		private bool isLocalPC = false;
		private bool isUSBMemory = false;
		private bool connectionSelectEnable = false;
		private bool visibleNewFolder = false;

		public FolderBrowser() : base()
		{
			btnBrowse = new Button();
			btnBrowse.Text = "...";
			btnBrowse.Dock = DockStyle.Right;
			btnBrowse.Width = 30;
			btnBrowse.Click += new EventHandler(btnBrowse_Click);
			txtFolder = new TextBox();
			txtFolder.Dock = DockStyle.Fill;
			txtFolder.ReadOnly = true;
			txtFolder.BackColor = Color.White;
			Controls.Add(txtFolder);
			// The box is added before the button so the button docks right first and the Fill box
			// takes the rest.
			Controls.Add(btnBrowse);
		}

		#region プロパティ

		/// <summary>
		/// 選んだフォルダ
		/// </summary>
		public string FolderName
		{
			get { return txtFolder.Text; }
			set { txtFolder.Text = value == null ? "" : value; }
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

		public bool IsImageFolder
		{
			get { return isImageFolder; }
			set { isImageFolder = value; }
		}

		public bool IsMemFolder
		{
			get { return isMemFolder; }
			set { isMemFolder = value; }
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

		public bool ConnectionSelectEnable
		{
			get { return connectionSelectEnable; }
			set { connectionSelectEnable = value; }
		}

		/// <summary>
		/// 新しいフォルダを作るボタンを出す
		/// </summary>
		public bool VisibleNewFolder
		{
			get { return visibleNewFolder; }
			set { visibleNewFolder = value; }
		}

		#endregion

		private void btnBrowse_Click(object sender, EventArgs e)
		{
			string folder;
			using( FileExplorer f = new FileExplorer() )
			{
				// FolderOnly must be set before ShowDialog, because OnLoad reads it to hide the
				// file list, the filter and the name box.
				f.FolderOnly = true;
				f.VisibleNewFolder = visibleNewFolder;
				f.RootFolder = rootFolder;
				f.ExSupportFolder = exSupportFolder;
				f.IsImage = isImageFolder;
				f.IsMem = isMemFolder;
				f.IsLocalPC = isLocalPC;
				f.IsUSBMemory = isUSBMemory;
				if( f.ShowDialog() != DialogResult.OK )
				{
					return;
				}
				// The folder is read before the using block disposes the dialog.
				folder = f.SelectedFolder;
			}
			// The box shows the folder even when StopChangeEvent stops the write.
			FolderName = folder;
			if( IsBound && !StopChangeEvent )
			{
				// Choosing the same folder again still writes it.
				int ret = TrySetData(DataIdent, folder);
				ReadHeld();
				// Nonzero counts as failure and turns the box red; ReadHeld runs in either case.
				txtFolder.BackColor = ret != 0 ? Color.Red : Color.White;
			}
		}

		protected override void GetDataProc()
		{
			if( IsBound )
			{
				// The current folder is passed as GetData's second argument.
				FolderName = GetData(DataIdent, FolderName);
			}
		}
	}
}
