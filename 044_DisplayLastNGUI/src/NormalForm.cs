/*
 * Sets up the form and moves the shared buttons between pages. On load it points the image window
 * at this form's unitNo, loads localized tab captions, turns on the comment and judge columns of
 * both calculation lists, and links the tab switch buttons to the tab control. OK and Cancel set
 * DialogResult and close.
 */
using System;
using FZ_CustomControl;
using FZ_FormBase;
using Microsoft.VisualBasic;
using System.Windows.Forms;
using ProcItemForm;
namespace DisplayLastNG_UI
{
	public partial class NormalForm : ProcItemForm.ProcItemForm
	{
		
		
		public NormalForm()
		{
			// Load fires only when the form is first shown, so the handler runs after
			// InitializeComponent has created every control.
			this.Load += NormalForm_Load;
			
			//この呼び出しはデザイナで必要です。
			InitializeComponent();
		}
		
		// 'フォームがロードされるときイベント
		private void NormalForm_Load(object sender, EventArgs e)
		{
			imgMain.magnification = -1d;
			//拡大率初期値(常に全画面を一度表示)
			imgMain.unitNo = unitNo;
			
			//ﾀﾌﾞ
			tabJudge.Text = GetText("tabJudge");
			tabImage.Text = GetText("tabImage");
			tabData.Text = GetText("tabData");
			tabOutput.Text = GetText("tabOutput");
			
			//演算式一覧
			listJudge.CommentEnabled = true;
			listJudge.JudgeEnabled = true;
			
			//ﾃﾞｰﾀ保存一覧
			clData.CommentEnabled = true;
			clData.JudgeEnabled = true;
			
			//画面遷移ﾎﾞﾀﾝ
			tsbNormal.TabControl = tcNormal;		//関連付けを行う
		}
		
		// 'OKﾎﾞﾀﾝ押下時のｲﾍﾞﾝﾄ
		private void btnOK_Click(object eventSender, EventArgs eventArgs)
		{
			// Setting DialogResult before Close lets the caller of ShowDialog see which button
			// ended the dialog.
			DialogResult = System.Windows.Forms.DialogResult.OK;
			this.Close();
		}
		
		// 'Cancelﾎﾞﾀﾝ押下時のｲﾍﾞﾝﾄ
		private void btnCancel_Click(object sender, EventArgs e)
		{
			DialogResult = System.Windows.Forms.DialogResult.Cancel;
			this.Close();
		}
		
		// 'Helpﾎﾞﾀﾝ押下時のｲﾍﾞﾝﾄ
		private void btnHelp_Click(object sender, EventArgs e)
		{
			FZ_FormBase.FZ_FormBase.ShowHelp(GetText("HelpFile"));
		}
		
		//ライブラリ：タブページ変更時
		private void tcNormal_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			int pos = tcNormal.SelectedIndex;
			if(pos >= 0){
				// A control has only one parent, so adding the buttons to the selected page moves
				// them off the previous page; the check skips pos of -1, when no tab is selected.
				tcNormal.TabPages[pos].Controls.Add(btnOK);
				tcNormal.TabPages[pos].Controls.Add(btnCancel);
				tcNormal.TabPages[pos].Controls.Add(btnHelp);
			}
		}
	}
	
}
