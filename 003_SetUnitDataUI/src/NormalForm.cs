/*
 * Defines a designer-built Windows Forms dialog with one tab page. The page holds a unit picker, a
 * data-number box and a setup-data calculation box, plus OK, Cancel and Help buttons. On load,
 * InitControl replaces the designer captions with GetText lookups, DataLoad runs, and the
 * switch-button bar is then linked to the tab control. Each control sits in a private field behind
 * a virtual property; the setters for the tab control and the three buttons move their event
 * handlers along with the control. OK calls DataSave before closing with DialogResult.OK, Cancel
 * closes with DialogResult.Cancel, and Help opens a fixed help page.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using ProcItemForm;
using FZ_CustomControl;
using FZ_FormBase;

namespace SetUnitData_UI
{
    /// <summary>
    /// The form derives from ProcItemForm and supplies only layout, captions and button handling;
    /// the shown code stores no data values.
    /// </summary>
    [DesignerGenerated()]
    public class NormalForm : ProcItemForm.ProcItemForm
    {
        public NormalForm()
        {
            // The handler is attached before InitializeComponent but runs only when the form is
            // first shown, so every control already exists when NormalForm_Load uses it.
            Load += new System.EventHandler(NormalForm_Load);
            //この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent();
        }

        //Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            // When disposing is false (the finalizer path), managed components are left alone and
            // only the base cleanup runs.
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        //Windows フォーム デザイナで必要です。
        //注意 : 以下のプロシージャは、Windows フォーム デザイナで必要です。
        //変更する場合は Windows フォーム デザイナを使用してください。
        //コード エディタは使わないでください。
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Each control uses the same pattern: a backing field and a virtual property whose setter
        /// is synchronized on the form instance. Controls with no handlers use a plain assignment.
        /// </summary>
        [AccessedThroughProperty("tsbNormal")]
        private FZ_CustomControl.TabSwitchButtons _tsbNormal;
        internal virtual FZ_CustomControl.TabSwitchButtons tsbNormal
        {
            get
            {
                return _tsbNormal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tsbNormal = value;
            }
        }
        [AccessedThroughProperty("tcNormal")]
        private System.Windows.Forms.TabControl _tcNormal;
        internal virtual System.Windows.Forms.TabControl tcNormal
        {
            get
            {
                return _tcNormal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The old control is unhooked before the new one is stored, so a replaced tab
                // control stops calling tcNormal_SelectedIndexChanged. Assigning null simply
                // detaches the handler.
                if (_tcNormal != null)
                {
                    _tcNormal.SelectedIndexChanged -= tcNormal_SelectedIndexChanged;
                }
                _tcNormal = value;
                if (_tcNormal != null)
                {
                    _tcNormal.SelectedIndexChanged += tcNormal_SelectedIndexChanged;
                }
            }
        }
        [AccessedThroughProperty("tabMenu1")]
        private System.Windows.Forms.TabPage _tabMenu1;
        internal virtual System.Windows.Forms.TabPage tabMenu1
        {
            get
            {
                return _tabMenu1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabMenu1 = value;
            }
        }
        [AccessedThroughProperty("btnOK")]
        private FZ_CustomControl.ImageButton _btnOK;
        internal virtual FZ_CustomControl.ImageButton btnOK
        {
            get
            {
                return _btnOK;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap as tcNormal: btnOK_Click stays attached only to the button currently
                // stored, and is never attached twice to one button.
                if (_btnOK != null)
                {
                    _btnOK.Click -= btnOK_Click;
                }
                _btnOK = value;
                if (_btnOK != null)
                {
                    _btnOK.Click += btnOK_Click;
                }
            }
        }
        [AccessedThroughProperty("btnCancel")]
        private FZ_CustomControl.ImageButton _btnCancel;
        internal virtual FZ_CustomControl.ImageButton btnCancel
        {
            get
            {
                return _btnCancel;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_btnCancel != null)
                {
                    _btnCancel.Click -= btnCancel_Click;
                }

                _btnCancel = value;
                if (_btnCancel != null)
                {
                    _btnCancel.Click += btnCancel_Click;
                }
            }
        }
        [AccessedThroughProperty("btnHelp")]
        private FZ_CustomControl.ImageButton _btnHelp;
        internal virtual FZ_CustomControl.ImageButton btnHelp
        {
            get
            {
                return _btnHelp;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_btnHelp != null)
                {
                    _btnHelp.Click -= btnHelp_Click;
                }

                _btnHelp = value;
                if (_btnHelp != null)
                {
                    _btnHelp.Click += btnHelp_Click;
                }
            }
        }
        [AccessedThroughProperty("grpDataSet")]
        private FZ_CustomControl.GroupPanel _grpDataSet;
        internal virtual FZ_CustomControl.GroupPanel grpDataSet
        {
            get
            {
                return _grpDataSet;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _grpDataSet = value;
            }
        }
        [AccessedThroughProperty("lblSetData")]
        private FZ_CustomControl.LabelEx _lblSetData;
        internal virtual FZ_CustomControl.LabelEx lblSetData
        {
            get
            {
                return _lblSetData;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblSetData = value;
            }
        }
        [AccessedThroughProperty("numDataNo")]
        private FZ_CustomControl.NumericBox _numDataNo;
        internal virtual FZ_CustomControl.NumericBox numDataNo
        {
            get
            {
                return _numDataNo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _numDataNo = value;
            }
        }
        [AccessedThroughProperty("lblDataNo")]
        private FZ_CustomControl.LabelEx _lblDataNo;
        internal virtual FZ_CustomControl.LabelEx lblDataNo
        {
            get
            {
                return _lblDataNo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblDataNo = value;
            }
        }
        [AccessedThroughProperty("lblUnit")]
        private FZ_CustomControl.LabelEx _lblUnit;
        internal virtual FZ_CustomControl.LabelEx lblUnit
        {
            get
            {
                return _lblUnit;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lblUnit = value;
            }
        }
        [AccessedThroughProperty("calcboxSetData")]
        private FZ_CustomControl.CalculationBox _calcboxSetData;
        internal virtual FZ_CustomControl.CalculationBox calcboxSetData
        {
            get
            {
                return _calcboxSetData;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _calcboxSetData = value;
            }
        }
        [AccessedThroughProperty("UnitcmbUnit")]
        private FZ_CustomControl.UnitComboBox _UnitcmbUnit;
        internal virtual FZ_CustomControl.UnitComboBox UnitcmbUnit
        {
            get
            {
                return _UnitcmbUnit;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UnitcmbUnit = value;
            }
        }
        /// <summary>
        /// Controls are created first, and then each is configured and placed in its parent inside
        /// SuspendLayout/ResumeLayout(false) pairs. Assigning through the properties here is what
        /// hooks the Click and SelectedIndexChanged handlers. The fixed captions set here are
        /// replaced by InitControl at load time.
        /// </summary>
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            var Resources = new System.ComponentModel.ComponentResourceManager(typeof(NormalForm));
            this.tsbNormal = new FZ_CustomControl.TabSwitchButtons();
            this.tcNormal = new System.Windows.Forms.TabControl();
            this.tabMenu1 = new System.Windows.Forms.TabPage();
            this.grpDataSet = new FZ_CustomControl.GroupPanel();
            this.UnitcmbUnit = new FZ_CustomControl.UnitComboBox();
            this.calcboxSetData = new FZ_CustomControl.CalculationBox();
            this.lblSetData = new FZ_CustomControl.LabelEx();
            this.numDataNo = new FZ_CustomControl.NumericBox();
            this.lblDataNo = new FZ_CustomControl.LabelEx();
            this.lblUnit = new FZ_CustomControl.LabelEx();
            this.btnHelp = new FZ_CustomControl.ImageButton();
            this.btnCancel = new FZ_CustomControl.ImageButton();
            this.btnOK = new FZ_CustomControl.ImageButton();
            this.tcNormal.SuspendLayout();
            this.tabMenu1.SuspendLayout();
            this.grpDataSet.SuspendLayout();
            this.SuspendLayout();
            //
            //tsbNormal
            //
            this.tsbNormal.ButtonImageDisabled = null;
            this.tsbNormal.ButtonImageOFF = null;
            this.tsbNormal.ButtonImageON = null;
            this.tsbNormal.ButtonWidth = 120;
            this.tsbNormal.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.tsbNormal.Location = new System.Drawing.Point(0, 0);
            this.tsbNormal.Name = "tsbNormal";
            this.tsbNormal.Size = new System.Drawing.Size(1024, 40);
            this.tsbNormal.TabControl = null;
            this.tsbNormal.TabIndex = 0;
            //
            //tcNormal
            //
            this.tcNormal.Controls.Add(this.tabMenu1);
            this.tcNormal.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.tcNormal.Location = new System.Drawing.Point(0, 16);
            this.tcNormal.Name = "tcNormal";
            this.tcNormal.SelectedIndex = 0;
            this.tcNormal.Size = new System.Drawing.Size(1024, 728);
            this.tcNormal.TabIndex = 1;
            //
            //tabMenu1
            //
            this.tabMenu1.Controls.Add(this.grpDataSet);
            this.tabMenu1.Controls.Add(this.btnHelp);
            this.tabMenu1.Controls.Add(this.btnCancel);
            this.tabMenu1.Controls.Add(this.btnOK);
            this.tabMenu1.Location = new System.Drawing.Point(4, 22);
            this.tabMenu1.Name = "tabMenu1";
            this.tabMenu1.Size = new System.Drawing.Size(1016, 702);
            this.tabMenu1.Text = "パラメータ設定";
            //
            //grpDataSet
            //
            this.grpDataSet.Controls.Add(this.UnitcmbUnit);
            this.grpDataSet.Controls.Add(this.calcboxSetData);
            this.grpDataSet.Controls.Add(this.lblSetData);
            this.grpDataSet.Controls.Add(this.numDataNo);
            this.grpDataSet.Controls.Add(this.lblDataNo);
            this.grpDataSet.Controls.Add(this.lblUnit);
            this.grpDataSet.FrameColor = System.Drawing.Color.RoyalBlue;
            this.grpDataSet.FrameWidth = 2;
            this.grpDataSet.Location = new System.Drawing.Point(13, 15);
            this.grpDataSet.Name = "grpDataSet";
            this.grpDataSet.Size = new System.Drawing.Size(341, 132);
            this.grpDataSet.TextIdent = "";
            this.grpDataSet.TitleColor = System.Drawing.SystemColors.WindowText;
            this.grpDataSet.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.grpDataSet.TitleText = "データ設定";
            this.grpDataSet.TransparentBackground = false;
            //
            //UnitcmbUnit
            //
            this.UnitcmbUnit.DataIdent = "targetUnitNo";
            this.UnitcmbUnit.DataType = FZ_CustomControl.DATATYPE.UnitData;
            this.UnitcmbUnit.FilterCategory = 0;
            this.UnitcmbUnit.FilterItemName = "";
            this.UnitcmbUnit.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.UnitcmbUnit.ItemNo = -1;
            this.UnitcmbUnit.Location = new System.Drawing.Point(120, 25);
            this.UnitcmbUnit.MaxUnitNo = 9999;
            this.UnitcmbUnit.MinUnitNo = 0;
            this.UnitcmbUnit.Name = "UnitcmbUnit";
            this.UnitcmbUnit.NothingString = "<なし>";
            this.UnitcmbUnit.RefreshWindow = null;
            this.UnitcmbUnit.Size = new System.Drawing.Size(209, 20);
            this.UnitcmbUnit.StopChangeEvent = true;
            this.UnitcmbUnit.SupportNothing = false;
            this.UnitcmbUnit.TabIndex = 10;
            this.UnitcmbUnit.TextIdent = "";
            this.UnitcmbUnit.TransparentBackground = true;
            this.UnitcmbUnit.UnitNo = -1;
            //
            //calcboxSetData
            //
            this.calcboxSetData.CalculateStr = "";
            this.calcboxSetData.DataIdent = "setupData";
            this.calcboxSetData.DataType = FZ_CustomControl.DATATYPE.UnitData;
            this.calcboxSetData.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.calcboxSetData.Location = new System.Drawing.Point(139, 94);
            this.calcboxSetData.MaxLength = 256;
            this.calcboxSetData.Name = "calcboxSetData";
            this.calcboxSetData.RefreshWindow = null;
            this.calcboxSetData.Size = new System.Drawing.Size(190, 20);
            this.calcboxSetData.StopChangeEvent = true;
            this.calcboxSetData.TabIndex = 9;
            this.calcboxSetData.TextIdent = "";
            this.calcboxSetData.TransparentBackground = true;
            this.calcboxSetData.UnitNo = -1;
            //
            //lblSetData
            //
            this.lblSetData.DataIdent = "";
            this.lblSetData.DataType = FZ_CustomControl.DATATYPE.None;
            this.lblSetData.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.lblSetData.Location = new System.Drawing.Point(9, 97);
            this.lblSetData.Name = "lblSetData";
            this.lblSetData.RefreshWindow = null;
            this.lblSetData.Size = new System.Drawing.Size(124, 17);
            this.lblSetData.StopChangeEvent = true;
            this.lblSetData.TabIndex = 8;
            this.lblSetData.Text = "設定データ :";
            this.lblSetData.TextAlign = System.Drawing.ContentAlignment.TopLeft;
            this.lblSetData.TextIdent = "";
            this.lblSetData.TransparentBackground = true;
            this.lblSetData.UnitNo = -1;
            //
            //numDataNo
            //
            this.numDataNo.BackColor = System.Drawing.SystemColors.Window;
            this.numDataNo.DataIdent = "targetDataNo";
            this.numDataNo.DataType = FZ_CustomControl.DATATYPE.UnitData;
            this.numDataNo.DecimalDigits = 0;
            this.numDataNo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.numDataNo.Location = new System.Drawing.Point(247, 58);
            this.numDataNo.MaxValue = 99999;
            this.numDataNo.Measurement = 0;
            this.numDataNo.MinValue = 0;
            this.numDataNo.Name = "numDataNo";
            this.numDataNo.RefreshWindow = null;
            this.numDataNo.Size = new System.Drawing.Size(82, 20);
            this.numDataNo.StopChangeEvent = true;
            this.numDataNo.TabIndex = 2;
            this.numDataNo.TextIdent = "";
            this.numDataNo.TransparentBackground = false;
            this.numDataNo.UnitNo = -1;
            this.numDataNo.Value = 0;
            //
            //lblDataNo
            //
            this.lblDataNo.DataIdent = "";
            this.lblDataNo.DataType = FZ_CustomControl.DATATYPE.None;
            this.lblDataNo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.lblDataNo.Location = new System.Drawing.Point(9, 62);
            this.lblDataNo.Name = "lblDataNo";
            this.lblDataNo.RefreshWindow = null;
            this.lblDataNo.Size = new System.Drawing.Size(176, 16);
            this.lblDataNo.StopChangeEvent = true;
            this.lblDataNo.TabIndex = 4;
            this.lblDataNo.Text = "対象データNo :";
            this.lblDataNo.TextAlign = System.Drawing.ContentAlignment.TopLeft;
            this.lblDataNo.TextIdent = "";
            this.lblDataNo.TransparentBackground = true;
            this.lblDataNo.UnitNo = -1;
            //
            //lblUnit
            //
            this.lblUnit.DataIdent = "";
            this.lblUnit.DataType = FZ_CustomControl.DATATYPE.None;
            this.lblUnit.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.lblUnit.Location = new System.Drawing.Point(9, 26);
            this.lblUnit.Name = "lblUnit";
            this.lblUnit.RefreshWindow = null;
            this.lblUnit.Size = new System.Drawing.Size(124, 19);
            this.lblUnit.StopChangeEvent = true;
            this.lblUnit.TabIndex = 1;
            this.lblUnit.Text = "対象ユニット :";
            this.lblUnit.TextAlign = System.Drawing.ContentAlignment.TopLeft;
            this.lblUnit.TextIdent = "";
            this.lblUnit.TransparentBackground = true;
            this.lblUnit.UnitNo = -1;
            //
            //btnHelp
            //
            this.btnHelp.BorderColor = System.Drawing.Color.Empty;
            this.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
            this.btnHelp.DataIdent = "";
            this.btnHelp.DataType = FZ_CustomControl.DATATYPE.None;
            this.btnHelp.DropDownMenu = null;
            this.btnHelp.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.btnHelp.Icon = null;
            this.btnHelp.IconDisabled = null;
            this.btnHelp.ImageDisabled = null;
            this.btnHelp.ImageEnabledOFF = null;
            this.btnHelp.ImageEnabledON = null;
            this.btnHelp.Location = new System.Drawing.Point(3, 659);
            this.btnHelp.Name = "btnHelp";
            this.btnHelp.RefreshWindow = null;
            this.btnHelp.Size = new System.Drawing.Size(80, 40);
            this.btnHelp.StopChangeEvent = true;
            this.btnHelp.TabIndex = 4;
            this.btnHelp.Text = "ヘルプ";
            this.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.btnHelp.TextIdent = "";
            this.btnHelp.TransparentBackground = false;
            this.btnHelp.UnitNo = -1;
            //
            //btnCancel
            //
            this.btnCancel.BorderColor = System.Drawing.Color.Empty;
            this.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
            this.btnCancel.DataIdent = "";
            this.btnCancel.DataType = FZ_CustomControl.DATATYPE.None;
            this.btnCancel.DropDownMenu = null;
            this.btnCancel.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.btnCancel.Icon = null;
            this.btnCancel.IconDisabled = null;
            this.btnCancel.ImageDisabled = null;
            this.btnCancel.ImageEnabledOFF = null;
            this.btnCancel.ImageEnabledON = null;
            this.btnCancel.Location = new System.Drawing.Point(287, 659);
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.RefreshWindow = null;
            this.btnCancel.Size = new System.Drawing.Size(80, 40);
            this.btnCancel.StopChangeEvent = true;
            this.btnCancel.TabIndex = 3;
            this.btnCancel.Text = "キャンセル";
            this.btnCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.btnCancel.TextIdent = "";
            this.btnCancel.TransparentBackground = false;
            this.btnCancel.UnitNo = -1;
            //
            //btnOK
            //
            this.btnOK.BorderColor = System.Drawing.Color.Empty;
            this.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
            this.btnOK.DataIdent = "";
            this.btnOK.DataType = FZ_CustomControl.DATATYPE.None;
            this.btnOK.DropDownMenu = null;
            this.btnOK.Font = new System.Drawing.Font("ＭＳ ゴシック", 10f, System.Drawing.FontStyle.Regular);
            this.btnOK.Icon = null;
            this.btnOK.IconDisabled = null;
            this.btnOK.ImageDisabled = null;
            this.btnOK.ImageEnabledOFF = null;
            this.btnOK.ImageEnabledON = null;
            this.btnOK.Location = new System.Drawing.Point(201, 659);
            this.btnOK.Name = "btnOK";
            this.btnOK.RefreshWindow = null;
            this.btnOK.Size = new System.Drawing.Size(80, 40);
            this.btnOK.StopChangeEvent = true;
            this.btnOK.TabIndex = 2;
            this.btnOK.Text = "OK";
            this.btnOK.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.btnOK.TextIdent = "";
            this.btnOK.TransparentBackground = false;
            this.btnOK.UnitNo = -1;
            //
            //NormalForm
            //
            this.AutoScaleDimensions = new System.Drawing.SizeF(96f, 96f);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.ClientSize = new System.Drawing.Size(1022, 743);
            this.ControlBox = false;
            this.Controls.Add(this.tcNormal);
            this.Controls.Add(this.tsbNormal);
            this.Name = "NormalForm";
            this.tcNormal.ResumeLayout(false);
            this.tabMenu1.ResumeLayout(false);
            this.grpDataSet.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        #region データ処理

        /// <summary>
        /// File name handed to FZ_FormBase.ShowHelp by the Help button.
        /// </summary>
        private const string HELPFILE = "msp_set.html";

        /// <summary>
        /// The order is captions first, then DataLoad, then linking the switch bar.
        /// </summary>
        private void NormalForm_Load(object sender, System.EventArgs e)
        {
            //スイッチボタンにタブを登録する
            //TabSwitchButtonコントロールを使用すると
            //各操作画面上に貼り付けることができます。

            InitControl();

            // DataLoad is empty; the bound controls read their own unit data when the form loads.
            DataLoad();

            // The designer leaves TabControl null. The link is made last, so the tab page already
            // carries its GetText caption when the bar receives the tab control.
            tsbNormal.TabControl = tcNormal;
        }

        /// <summary>
        /// DataSave runs before DialogResult is set, so anything it writes is done before the form
        /// closes.
        /// </summary>
        private void btnOK_Click(object sender, System.EventArgs e)
        {
            //OKボタンクリック処理
            DataSave();
            // On a form shown with ShowDialog, setting DialogResult already ends the modal loop.
            // Close also ends a form shown without ShowDialog.
            DialogResult = System.Windows.Forms.DialogResult.OK;
            this.Close();

        }

        /// <summary>
        /// Unlike OK, this path does not call DataSave.
        /// </summary>
        private void btnCancel_Click(object sender, System.EventArgs e)
        {
            //キャンセルボタンクリック処理
            DialogResult = System.Windows.Forms.DialogResult.Cancel;
            // Cancel gives exit mode 0, so EndSetupUnit restores the unit; the bound controls wrote
            // each edit as it was made (DataSave is empty).
            this.Close();

        }

        /// <summary>
        /// Help has no effect on the form's state or its result.
        /// </summary>
        private void btnHelp_Click(object sender, System.EventArgs e)
        {
            //ヘルプボタンクリック処理
            FZ_FormBase.FZ_FormBase.ShowHelp(HELPFILE);
        }

        /// <summary>
        /// SelectedIndex is -1 when no page is selected, and the guard below skips that case. With
        /// one page only, the index here is normally 0.
        /// </summary>
        private void tcNormal_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            //タブ移動時にボタンを移動し表示重なりを防止する
            //各操作画面上に複数のタブが有る場合に
            //表示されているタブにボタンを移動させ重なりを防止します。
            int nTabIndex = tcNormal.SelectedIndex;

            //インデックスが取得出来ない場合は何もしない
            if (nTabIndex >= 0)
            {
                // In Windows Forms, adding a control to another parent's Controls removes it from
                // its old parent, so the buttons move rather than being copied. Example: selecting
                // page 1 moves btnOK from page 0 to page 1, and it keeps its Location (201, 659)
                // relative to the new page.
                tcNormal.TabPages[nTabIndex].Controls.Add(btnOK);
                tcNormal.TabPages[nTabIndex].Controls.Add(btnCancel);
                tcNormal.TabPages[nTabIndex].Controls.Add(btnHelp);
            }
        }

        #endregion

        #region プライベート関数

        #region InitControl画面の表示文字列初期化処理
        /// <summary>
        /// 画面の表示文字列初期化処理
        /// </summary>
        private void InitControl()
        {
            //ボタンテキスト
            btnOK.Text = GetText("OK");                    //  "OK"
            // Each caption comes from GetText by key; the trailing comments give the designer's
            // default texts for OK, Cancel and Help.
            btnCancel.Text = GetText("Cancel");            //  "キャンセル"
            btnHelp.Text = GetText("Help");                //  "ヘルプ"

            //タブ
            tabMenu1.Text = GetText("PramSet");

            //ユニット選択
            UnitcmbUnit.NothingString = GetText("Nothing");

            //パラメタ設定
            grpDataSet.TitleText = GetText("Setting");
            // The key "SetData" is used twice, for this label and for calcboxSetData.Caption, so
            // both show the same text.
            lblSetData.Text = GetText("SetData");
            lblDataNo.Text = GetText("TargetNo");
            lblUnit.Text = GetText("TargetUnit");

            // Caption is assigned only here at runtime; the designer does not set it.
            calcboxSetData.Caption = GetText("SetData");

        }
        #endregion

        #region DataLoad データ読込処理
        /// <summary>
        /// データ読込処理
        /// </summary>
        private void DataLoad()
        {

        }
        #endregion

        #region DataSave データ保存処理
        /// <summary>
        /// データ保存処理
        /// </summary>
        private void DataSave()
        {

        }
        #endregion

        #endregion
    }
}
