/*
 * Handles the form's button clicks and its load-time text setup: OK and Cancel set the dialog
 * result and close, Help opens a fixed help page, and loading replaces the designer's default
 * texts with ones looked up by key.
 */
namespace ElapsedTime_UI
{
    using System;
    using System.Runtime.CompilerServices;

    public partial class NormalForm : ProcItemForm.ProcItemForm
    {
        private void btnCancel_Click(object sender, EventArgs e)
        {
            // The result is set before closing so the code that showed this dialog reads it
            // afterwards.
            base.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            base.Close();
        }

        private void btnHelp_Click(object sender, EventArgs e)
        {
            FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE);
        }

        private void btnOK_Click(object sender, EventArgs e)
        {
            base.DialogResult = System.Windows.Forms.DialogResult.OK;
            base.Close();
        }

        private void InitControl()
        {
            // Load runs after InitializeComponent, so these texts replace the designer's.
            this.btnOK.Text = base.GetText("OK");
            this.btnCancel.Text = base.GetText("Cancel");
            this.btnHelp.Text = base.GetText("Help");
            this.lblNothingMes.Text = base.GetText("NothingMes");
        }

        private void NormalForm_Load(object sender, EventArgs e)
        {
            this.InitControl();
        }
    }
}
