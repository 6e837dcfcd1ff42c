/*
 * A modal message box built in code. It shows wrapped text, an optional "Do not ask again" check
 * box and a row of buttons chosen from MessageBoxButtons. The constructor stacks these controls
 * top to bottom, sizes the form to fit, and sets each button's DialogResult, so a click closes the
 * dialog with that result. The static Show overloads create, show and dispose the dialog, and the
 * ref overload also reports the check box state.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// メッセージダイアログ。Show returns the button pressed. The overload with dontAskAgain adds
	/// a check box; once it is ticked the caller stops asking and keeps the last answer.
	/// </summary>
	public class MessageDialog : System.Windows.Forms.Form
	{
		private Label lblMessage;
		private CheckBox chkDontAsk;
		private FlowLayoutPanel pnlButtons;

		/// <summary>
		/// Private, so dialogs are created only through Show.
		/// </summary>
		private MessageDialog(string text, string caption, MessageBoxButtons buttons, bool askAgainBox)
		{
			Text = caption;
			FormBorderStyle = FormBorderStyle.FixedDialog;
			StartPosition = FormStartPosition.CenterScreen;
			MaximizeBox = false;
			MinimizeBox = false;
			ShowInTaskbar = false;
			Font = new Font("ＭＳ ゴシック", 10F, FontStyle.Regular);

			lblMessage = new Label();
			lblMessage.Name = "lblMessage";
			lblMessage.Text = text;
			lblMessage.AutoSize = true;
			// The 480-pixel maximum wraps long text. GetPreferredSize with the same width gives
			// the wrapped height used to place the controls below.
			lblMessage.MaximumSize = new Size(480, 0);
			lblMessage.Location = new Point(16, 16);
			Controls.Add(lblMessage);
			Size textSize = lblMessage.GetPreferredSize(new Size(480, 0));

			// y is the top margin plus the text height plus a 16-pixel gap.
			int y = 16 + textSize.Height + 16;
			if( askAgainBox )
			{
				chkDontAsk = new CheckBox();
				chkDontAsk.Name = "chkDontAsk";
				chkDontAsk.Text = "Do not ask again";
				chkDontAsk.AutoSize = true;
				chkDontAsk.Location = new Point(16, y);
				Controls.Add(chkDontAsk);
				// Reserves a 28-pixel row for the check box.
				y += 28;
			}

			pnlButtons = new FlowLayoutPanel();
			// Right-to-left flow makes the first button in each list the rightmost. For OKCancel,
			// Cancel sits at the right with OK to its left.
			pnlButtons.FlowDirection = FlowDirection.RightToLeft;
			pnlButtons.Location = new Point(8, y);
			// The panel is at least 260 wide, or the text width plus 16 when that is larger.
			pnlButtons.Size = new Size(Math.Max(textSize.Width + 16, 260), 44);
			Controls.Add(pnlButtons);

			switch( buttons )
			{
				case MessageBoxButtons.OKCancel:
					AddButtons(new string[] { "btnCancel", "btnOK" }, new DialogResult[] { DialogResult.Cancel, DialogResult.OK });
					break;
				case MessageBoxButtons.YesNo:
					AddButtons(new string[] { "btnNo", "btnYes" }, new DialogResult[] { DialogResult.No, DialogResult.Yes });
					break;
				case MessageBoxButtons.YesNoCancel:
					AddButtons(new string[] { "btnCancel", "btnNo", "btnYes" }, new DialogResult[] { DialogResult.Cancel, DialogResult.No, DialogResult.Yes });
					break;
				case MessageBoxButtons.RetryCancel:
					AddButtons(new string[] { "btnCancel", "btnRetry" }, new DialogResult[] { DialogResult.Cancel, DialogResult.Retry });
					break;
				case MessageBoxButtons.AbortRetryIgnore:
					AddButtons(new string[] { "btnIgnore", "btnRetry", "btnAbort" }, new DialogResult[] { DialogResult.Ignore, DialogResult.Retry, DialogResult.Abort });
					break;
				default:
					AddButtons(new string[] { "btnOK" }, new DialogResult[] { DialogResult.OK });
					break;
			}
			// The client area ends 8 pixels past the button panel on the right and bottom.
			ClientSize = new Size(pnlButtons.Right + 8, pnlButtons.Bottom + 8);
		}

		private void AddButtons(string[] names, DialogResult[] results)
		{
			for( int i = 0; i < names.Length; i++ )
			{
				Button btn = new Button();
				btn.Name = names[i];
				// The caption is the enum name, for example "OK" or "Retry".
				btn.Text = results[i].ToString();
				btn.DialogResult = results[i];
				btn.Size = new Size(80, 32);
				pnlButtons.Controls.Add(btn);
				// A later match replaces an earlier one, so for YesNoCancel the No button ends up
				// as CancelButton.
				if( results[i] == DialogResult.Cancel || results[i] == DialogResult.No )
					CancelButton = btn;
				// The last button in the list, which is the leftmost, becomes AcceptButton: OK,
				// Yes, Retry or Abort.
				if( i == names.Length - 1 )
					AcceptButton = btn;
			}
		}

		public static DialogResult Show(string text, string caption)
		{
			return Show(text, caption, MessageBoxButtons.OK);
		}

		public static DialogResult Show(string text, string caption, MessageBoxButtons buttons)
		{
			using( MessageDialog dlg = new MessageDialog(text, caption, buttons, false) )
			{
				// The using block disposes the dialog after ShowDialog returns its result.
				return dlg.ShowDialog();
			}
		}

		public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, ref bool dontAskAgain)
		{
			using( MessageDialog dlg = new MessageDialog(text, caption, buttons, true) )
			{
				DialogResult result = dlg.ShowDialog();
				// The check box is read after the dialog closes but before disposal. It always
				// exists here, because this overload passes true.
				dontAskAgain = dlg.chkDontAsk.Checked;
				return result;
			}
		}
	}
}
