namespace ElapsedTime_UI
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Drawing;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    [DesignerGenerated]
    public partial class NormalForm : ProcItemForm.ProcItemForm
    {
        private IContainer components;
        [AccessedThroughProperty("btnOK")]
        private FZ_CustomControl.ImageButton _btnOK;
        [AccessedThroughProperty("btnCancel")]
        private FZ_CustomControl.ImageButton _btnCancel;
        [AccessedThroughProperty("btnHelp")]
        private FZ_CustomControl.ImageButton _btnHelp;
        [AccessedThroughProperty("lblNothingMes")]
        private FZ_CustomControl.LabelEx _lblNothingMes;
        private const string HELPFILE = "msp_time.html";

        public NormalForm()
        {
            base.Load += new EventHandler(this.NormalForm_Load);
            this.InitializeComponent();
        }

        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            if (disposing && (this.components != null))
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            ComponentResourceManager manager = new ComponentResourceManager(typeof(NormalForm));
            this.btnHelp = new FZ_CustomControl.ImageButton();
            this.btnCancel = new FZ_CustomControl.ImageButton();
            this.btnOK = new FZ_CustomControl.ImageButton();
            this.lblNothingMes = new FZ_CustomControl.LabelEx();
            base.SuspendLayout();
            this.btnHelp.BorderColor = Color.Empty;
            this.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
            this.btnHelp.DataIdent = "";
            this.btnHelp.DataType = FZ_CustomControl.DATATYPE.None;
            this.btnHelp.DropDownMenu = null;
            this.btnHelp.Font = new Font("ＭＳ ゴシック", 10f, FontStyle.Regular);
            this.btnHelp.Icon = null;
            this.btnHelp.IconDisabled = null;
            this.btnHelp.ImageDisabled = null;
            this.btnHelp.ImageEnabledOFF = null;
            this.btnHelp.ImageEnabledON = null;
            this.btnHelp.Location = new Point(3, 0x2bb);
            this.btnHelp.Name = "btnHelp";
            this.btnHelp.RefreshWindow = null;
            this.btnHelp.Size = new Size(80, 40);
            this.btnHelp.StopChangeEvent = true;
            this.btnHelp.TabIndex = 4;
            this.btnHelp.Text = "ヘルプ";
            this.btnHelp.TextAlign = ContentAlignment.TopCenter;
            this.btnHelp.TextIdent = "";
            this.btnHelp.TransparentBackground = false;
            this.btnHelp.UnitNo = -1;
            this.btnCancel.BorderColor = Color.Empty;
            this.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
            this.btnCancel.DataIdent = "";
            this.btnCancel.DataType = FZ_CustomControl.DATATYPE.None;
            this.btnCancel.DropDownMenu = null;
            this.btnCancel.Font = new Font("ＭＳ ゴシック", 10f, FontStyle.Regular);
            this.btnCancel.Icon = null;
            this.btnCancel.IconDisabled = null;
            this.btnCancel.ImageDisabled = null;
            this.btnCancel.ImageEnabledOFF = null;
            this.btnCancel.ImageEnabledON = null;
            this.btnCancel.Location = new Point(0x11f, 0x2bb);
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.RefreshWindow = null;
            this.btnCancel.Size = new Size(80, 40);
            this.btnCancel.StopChangeEvent = true;
            this.btnCancel.TabIndex = 3;
            this.btnCancel.Text = "キャンセル";
            this.btnCancel.TextAlign = ContentAlignment.TopCenter;
            this.btnCancel.TextIdent = "";
            this.btnCancel.TransparentBackground = false;
            this.btnCancel.UnitNo = -1;
            this.btnOK.BorderColor = Color.Empty;
            this.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
            this.btnOK.DataIdent = "";
            this.btnOK.DataType = FZ_CustomControl.DATATYPE.None;
            this.btnOK.DropDownMenu = null;
            this.btnOK.Font = new Font("ＭＳ ゴシック", 10f, FontStyle.Regular);
            this.btnOK.Icon = null;
            this.btnOK.IconDisabled = null;
            this.btnOK.ImageDisabled = null;
            this.btnOK.ImageEnabledOFF = null;
            this.btnOK.ImageEnabledON = null;
            this.btnOK.Location = new Point(0xc9, 0x2bb);
            this.btnOK.Name = "btnOK";
            this.btnOK.RefreshWindow = null;
            this.btnOK.Size = new Size(80, 40);
            this.btnOK.StopChangeEvent = true;
            this.btnOK.TabIndex = 2;
            this.btnOK.Text = "OK";
            this.btnOK.TextAlign = ContentAlignment.TopCenter;
            this.btnOK.TextIdent = "";
            this.btnOK.TransparentBackground = false;
            this.btnOK.UnitNo = -1;
            this.lblNothingMes.DataIdent = "";
            this.lblNothingMes.DataType = FZ_CustomControl.DATATYPE.None;
            this.lblNothingMes.Font = new Font("ＭＳ ゴシック", 14f, FontStyle.Regular);
            this.lblNothingMes.Location = new Point(0x185, 0x147);
            this.lblNothingMes.Name = "lblNothingMes";
            this.lblNothingMes.RefreshWindow = null;
            this.lblNothingMes.Size = new Size(0x10c, 0x16);
            this.lblNothingMes.StopChangeEvent = true;
            this.lblNothingMes.TabIndex = 6;
            this.lblNothingMes.Text = "設定するデータはありません";
            this.lblNothingMes.TextAlign = ContentAlignment.TopLeft;
            this.lblNothingMes.TextIdent = "";
            this.lblNothingMes.TransparentBackground = true;
            this.lblNothingMes.UnitNo = -1;
            this.AutoScaleDimensions = new SizeF(96f, 96f);
            this.AutoScaleMode = AutoScaleMode.Dpi;
            this.ClientSize = new Size(0x3fe, 0x2e7);
            this.ControlBox = false;
            this.Controls.Add(this.lblNothingMes);
            this.Controls.Add(this.btnHelp);
            this.Controls.Add(this.btnCancel);
            this.Controls.Add(this.btnOK);
            this.Name = "NormalForm";
            base.ResumeLayout(false);
        }

        internal virtual FZ_CustomControl.ImageButton btnOK
        {
            get
            {
                return this._btnOK;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._btnOK != null)
                {
                    this._btnOK.Click -= new EventHandler(this.btnOK_Click);
                }
                this._btnOK = value;
                if (this._btnOK != null)
                {
                    this._btnOK.Click += new EventHandler(this.btnOK_Click);
                }
            }
        }

        internal virtual FZ_CustomControl.ImageButton btnCancel
        {
            get
            {
                return this._btnCancel;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._btnCancel != null)
                {
                    this._btnCancel.Click -= new EventHandler(this.btnCancel_Click);
                }
                this._btnCancel = value;
                if (this._btnCancel != null)
                {
                    this._btnCancel.Click += new EventHandler(this.btnCancel_Click);
                }
            }
        }

        internal virtual FZ_CustomControl.ImageButton btnHelp
        {
            get
            {
                return this._btnHelp;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._btnHelp != null)
                {
                    this._btnHelp.Click -= new EventHandler(this.btnHelp_Click);
                }
                this._btnHelp = value;
                if (this._btnHelp != null)
                {
                    this._btnHelp.Click += new EventHandler(this.btnHelp_Click);
                }
            }
        }

        internal virtual FZ_CustomControl.LabelEx lblNothingMes
        {
            get
            {
                return this._lblNothingMes;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._lblNothingMes = value;
            }
        }
    }
}
