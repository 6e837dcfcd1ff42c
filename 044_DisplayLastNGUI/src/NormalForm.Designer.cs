using FZ_CustomControl;
using FZ_FormBase;
using Microsoft.VisualBasic;
using System.Drawing;
using System.Windows.Forms;
namespace DisplayLastNG_UI
{
	// Windows フォーム デザイナによって生成された 'メイン フォーム' クラス
	[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class NormalForm : ProcItemForm.ProcItemForm
	{
		//Form は Dispose を上書きして、コンポーネント一覧をクリーンアップします。
		[System.Diagnostics.DebuggerNonUserCode()]protected override void Dispose(bool disposing)
		{
			if (disposing && components != null) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		
		//Windows フォーム デザイナによって必要にされます
		private System.ComponentModel.IContainer components;
		
		//メモ : 次のプロシージャは Windows フォーム デザイナで必要です。
		//変更するには Windows フォーム デザイナを使用して行ってください。  
		//コード エディタは使用しないでください。
		[System.Diagnostics.DebuggerStepThrough()]private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(NormalForm));
			this.tsbNormal = new FZ_CustomControl.TabSwitchButtons();
			this.tcNormal = new System.Windows.Forms.TabControl();
			this.tabJudge = new System.Windows.Forms.TabPage();
			this.btnHelp = new FZ_CustomControl.ImageButton();
			this.btnCancel = new FZ_CustomControl.ImageButton();
			this.btnOK = new FZ_CustomControl.ImageButton();
			this.pnlJudge = new FZ_CustomControl.GroupPanel();
			this.GroupPanel1 = new FZ_CustomControl.GroupPanel();
			this.rbOneNG = new FZ_CustomControl.RadioButtonEx();
			this.rbAllNG = new FZ_CustomControl.RadioButtonEx();
			this.lblJudgeMode = new FZ_CustomControl.LabelEx();
			this.pnlJudgeCalc = new FZ_CustomControl.GroupPanel();
			this.listJudge = new FZ_CustomControl.CalculationList();
			this.tabImage = new System.Windows.Forms.TabPage();
			this.pnlImageMode = new FZ_CustomControl.GroupPanel();
			this.cbsetImageFlag = new FZ_CustomControl.CheckBoxEx();
			this.ucbImage = new FZ_CustomControl.UnitComboBox();
			this.LabelEx1 = new FZ_CustomControl.LabelEx();
			this.vsSaveCount = new FZ_CustomControl.ValueSetControl();
			this.lblSaveCount = new FZ_CustomControl.LabelEx();
			this.imgMain = new FZ_CustomControl.SetupImageWindow();
			this.zoomMain = new FZ_CustomControl.ZoomBrowser();
			this.tabData = new System.Windows.Forms.TabPage();
			this.pnlData = new FZ_CustomControl.GroupPanel();
			this.cbSaveData = new FZ_CustomControl.CheckBoxEx();
			this.clData = new FZ_CustomControl.CalculationList();
			this.tabOutput = new System.Windows.Forms.TabPage();
			this.grpTotalJudge = new FZ_CustomControl.GroupPanel();
			this.rdoUndo = new FZ_CustomControl.RadioButtonEx();
			this.rdoDo = new FZ_CustomControl.RadioButtonEx();
			this.tcNormal.SuspendLayout();
			this.tabJudge.SuspendLayout();
			this.pnlJudge.SuspendLayout();
			this.GroupPanel1.SuspendLayout();
			this.pnlJudgeCalc.SuspendLayout();
			this.tabImage.SuspendLayout();
			this.pnlImageMode.SuspendLayout();
			this.tabData.SuspendLayout();
			this.pnlData.SuspendLayout();
			this.tabOutput.SuspendLayout();
			this.grpTotalJudge.SuspendLayout();
			this.SuspendLayout();
			//
			//tsbNormal
			//
			this.tsbNormal.ButtonImageDisabled = (Image)resources.GetObject("tsbNormal.ButtonImageDisabled");
			this.tsbNormal.ButtonImageOFF = (Image)resources.GetObject("tsbNormal.ButtonImageOFF");
			this.tsbNormal.ButtonImageON = (Image)resources.GetObject("tsbNormal.ButtonImageON");
			this.tsbNormal.ButtonWidth = 120;
			this.tsbNormal.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.tsbNormal.Location = new System.Drawing.Point(0, 0);
			this.tsbNormal.Name = "tsbNormal";
			this.tsbNormal.Size = new System.Drawing.Size(1024, 40);
			this.tsbNormal.TabControl = null;
			this.tsbNormal.TabIndex = 0;
			//
			//tcNormal
			//
			this.tcNormal.Controls.Add(this.tabJudge);
			this.tcNormal.Controls.Add(this.tabImage);
			this.tcNormal.Controls.Add(this.tabData);
			this.tcNormal.Controls.Add(this.tabOutput);
			this.tcNormal.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.tcNormal.Location = new Point(0, 16);
			this.tcNormal.Name = "tcNormal";
			this.tcNormal.SelectedIndex = 0;
			this.tcNormal.Size = new Size(1024, 728);
			this.tcNormal.TabIndex = 1;
			//
			//tabJudge
			//
			this.tabJudge.Controls.Add(this.btnHelp);
			this.tabJudge.Controls.Add(this.btnCancel);
			this.tabJudge.Controls.Add(this.btnOK);
			this.tabJudge.Controls.Add(this.pnlJudge);
			this.tabJudge.Controls.Add(this.pnlJudgeCalc);
			this.tabJudge.Location = new Point(4, 22);
			this.tabJudge.Name = "tabJudge";
			this.tabJudge.Size = new Size(1016, 702);
			this.tabJudge.Text = "ＮＧ判定";
			//
			//btnHelp
			//
			this.btnHelp.BorderColor = Color.Empty;
			this.btnHelp.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnHelp.DataIdent = "";
			this.btnHelp.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnHelp.DropDownMenu = null;
			this.btnHelp.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.btnHelp.Icon = null;
			this.btnHelp.IconDisabled = null;
			this.btnHelp.ImageDisabled = (Image)resources.GetObject("btnHelp.ImageDisabled");
			this.btnHelp.ImageEnabledOFF = (Image)resources.GetObject("btnHelp.ImageEnabledOFF");
			this.btnHelp.ImageEnabledON = (Image)resources.GetObject("btnHelp.ImageEnabledON");
			this.btnHelp.Location = new Point(3, 659);
			this.btnHelp.Name = "btnHelp";
			this.btnHelp.RefreshWindow = null;
			this.btnHelp.Size = new Size(80, 40);
			this.btnHelp.StopChangeEvent = true;
			this.btnHelp.TabIndex = 7;
			this.btnHelp.Text = "Help";
			this.btnHelp.TextAlign = ContentAlignment.TopCenter;
			this.btnHelp.TextIdent = "btnHelp";
			this.btnHelp.TransparentBackground = false;
			this.btnHelp.UnitNo = -1;
			//
			//btnCancel
			//
			this.btnCancel.BorderColor = Color.Empty;
			this.btnCancel.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnCancel.DataIdent = "";
			this.btnCancel.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnCancel.DropDownMenu = null;
			this.btnCancel.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.btnCancel.Icon = null;
			this.btnCancel.IconDisabled = null;
			this.btnCancel.ImageDisabled = (Image)resources.GetObject("btnCancel.ImageDisabled");
			this.btnCancel.ImageEnabledOFF = (Image)resources.GetObject("btnCancel.ImageEnabledOFF");
			this.btnCancel.ImageEnabledON = (Image)resources.GetObject("btnCancel.ImageEnabledON");
			this.btnCancel.Location = new Point(287, 659);
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.RefreshWindow = null;
			this.btnCancel.Size = new Size(80, 40);
			this.btnCancel.StopChangeEvent = true;
			this.btnCancel.TabIndex = 6;
			this.btnCancel.Text = "Cancel";
			this.btnCancel.TextAlign = ContentAlignment.TopCenter;
			this.btnCancel.TextIdent = "btnCancel";
			this.btnCancel.TransparentBackground = false;
			this.btnCancel.UnitNo = -1;
			//
			//btnOK
			//
			this.btnOK.BorderColor = Color.Empty;
			this.btnOK.ButtonStyle = FZ_CustomControl.ButtonStyle.PushButton;
			this.btnOK.DataIdent = "";
			this.btnOK.DataType = FZ_CustomControl.DATATYPE.None;
			this.btnOK.DropDownMenu = null;
			this.btnOK.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.btnOK.Icon = null;
			this.btnOK.IconDisabled = null;
			this.btnOK.ImageDisabled = (Image)resources.GetObject("btnOK.ImageDisabled");
			this.btnOK.ImageEnabledOFF = (Image)resources.GetObject("btnOK.ImageEnabledOFF");
			this.btnOK.ImageEnabledON = (Image)resources.GetObject("btnOK.ImageEnabledON");
			this.btnOK.Location = new Point(201, 659);
			this.btnOK.Name = "btnOK";
			this.btnOK.RefreshWindow = null;
			this.btnOK.Size = new Size(80, 40);
			this.btnOK.StopChangeEvent = true;
			this.btnOK.TabIndex = 5;
			this.btnOK.Text = "OK";
			this.btnOK.TextAlign = ContentAlignment.TopCenter;
			this.btnOK.TextIdent = "OK";
			this.btnOK.TransparentBackground = false;
			this.btnOK.UnitNo = -1;
			//
			//pnlJudge
			//
			this.pnlJudge.Controls.Add(this.GroupPanel1);
			this.pnlJudge.Controls.Add(this.lblJudgeMode);
			this.pnlJudge.FrameColor = Color.RoyalBlue;
			this.pnlJudge.FrameWidth = 2;
			this.pnlJudge.Location = new Point(13, 15);
			this.pnlJudge.Name = "pnlJudge";
			this.pnlJudge.Size = new Size(364, 54);
			this.pnlJudge.TextIdent = "pnlJudge";
			this.pnlJudge.TitleColor = Color.Black;
			this.pnlJudge.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.pnlJudge.TitleText = "ＮＧ保存設定";
			this.pnlJudge.TransparentBackground = false;
			//
			//GroupPanel1
			//
			this.GroupPanel1.Controls.Add(this.rbOneNG);
			this.GroupPanel1.Controls.Add(this.rbAllNG);
			this.GroupPanel1.FrameColor = Color.RoyalBlue;
			this.GroupPanel1.FrameWidth = 0;
			this.GroupPanel1.Location = new Point(127, 19);
			this.GroupPanel1.Name = "GroupPanel1";
			this.GroupPanel1.Size = new Size(223, 24);
			this.GroupPanel1.TextIdent = "";
			this.GroupPanel1.TitleColor = Color.Black;
			this.GroupPanel1.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.GroupPanel1.TitleText = "";
			this.GroupPanel1.TransparentBackground = false;
			//
			//rbOneNG
			//
			this.rbOneNG.DataIdent = "judgeMode";
			this.rbOneNG.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.rbOneNG.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.rbOneNG.Location = new Point(3, 3);
			this.rbOneNG.Name = "rbOneNG";
			this.rbOneNG.RefreshWindow = null;
			this.rbOneNG.Size = new Size(109, 18);
			this.rbOneNG.TabIndex = 1;
			this.rbOneNG.Text = "いずれかNG";
			this.rbOneNG.TextIdent = "rbOneNG";
			this.rbOneNG.TransparentBackground = true;
			this.rbOneNG.UnitNo = -1;
			this.rbOneNG.Value = 0;
			//
			//rbAllNG
			//
			this.rbAllNG.DataIdent = "judgeMode";
			this.rbAllNG.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.rbAllNG.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.rbAllNG.Location = new Point(118, 3);
			this.rbAllNG.Name = "rbAllNG";
			this.rbAllNG.RefreshWindow = null;
			this.rbAllNG.Size = new Size(68, 18);
			this.rbAllNG.TabIndex = 0;
			this.rbAllNG.Text = "全てNG";
			this.rbAllNG.TextIdent = "rbAllNG";
			this.rbAllNG.TransparentBackground = true;
			this.rbAllNG.UnitNo = -1;
			this.rbAllNG.Value = 1;
			//
			//lblJudgeMode
			//
			this.lblJudgeMode.DataIdent = "";
			this.lblJudgeMode.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblJudgeMode.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.lblJudgeMode.Location = new Point(9, 22);
			this.lblJudgeMode.Name = "lblJudgeMode";
			this.lblJudgeMode.PasswordChar = '\0';
			this.lblJudgeMode.RefreshWindow = null;
			this.lblJudgeMode.Size = new Size(112, 18);
			this.lblJudgeMode.StopChangeEvent = true;
			this.lblJudgeMode.TabIndex = 0;
			this.lblJudgeMode.Text = "判定モード :";
			this.lblJudgeMode.TextAlign = ContentAlignment.TopLeft;
			this.lblJudgeMode.TextIdent = "lblJudgeMode";
			this.lblJudgeMode.TransparentBackground = true;
			this.lblJudgeMode.UnitNo = -1;
			//
			//pnlJudgeCalc
			//
			this.pnlJudgeCalc.Controls.Add(this.listJudge);
			this.pnlJudgeCalc.FrameColor = Color.RoyalBlue;
			this.pnlJudgeCalc.FrameWidth = 2;
			this.pnlJudgeCalc.Location = new Point(13, 75);
			this.pnlJudgeCalc.Name = "pnlJudgeCalc";
			this.pnlJudgeCalc.Size = new Size(984, 476);
			this.pnlJudgeCalc.TextIdent = "pnlJudgeCalc";
			this.pnlJudgeCalc.TitleColor = Color.Black;
			this.pnlJudgeCalc.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.pnlJudgeCalc.TitleText = "判定演算式";
			this.pnlJudgeCalc.TransparentBackground = true;
			//
			//listJudge
			//
			this.listJudge.BackColor = Color.FromArgb(192, 192, 192);
			this.listJudge.CalculateCount = 8;
			this.listJudge.CommentEnabled = false;
			this.listJudge.DataIdent = "";
			this.listJudge.DataIdentHeader_Calc = "judgeStr";
			this.listJudge.DataIdentHeader_Comment = "commentJudge";
			this.listJudge.DataIdentHeader_JdgLow = "lowerJudge";
			this.listJudge.DataIdentHeader_JdgUpp = "upperJudge";
			this.listJudge.DataIdentHeader_Result = "judgeData";
			this.listJudge.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.listJudge.DecimalDigits = 4;
			this.listJudge.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.listJudge.JudgeEnabled = false;
			this.listJudge.Location = new Point(18, 42);
			this.listJudge.MaxLengthCalculate = 255;
			this.listJudge.MaxLengthComment = 64;
			this.listJudge.Name = "listJudge";
			this.listJudge.RefreshWindow = null;
			this.listJudge.SelectedIndex = 0;
			this.listJudge.Size = new Size(944, 402);
			this.listJudge.StopChangeEvent = true;
			this.listJudge.TabIndex = 11;
			this.listJudge.TextIdent = "";
			this.listJudge.TransparentBackground = true;
			this.listJudge.UnitNo = -1;
			//
			//tabImage
			//
			this.tabImage.Controls.Add(this.pnlImageMode);
			this.tabImage.Controls.Add(this.imgMain);
			this.tabImage.Controls.Add(this.zoomMain);
			this.tabImage.Location = new Point(4, 22);
			this.tabImage.Name = "tabImage";
			this.tabImage.Size = new Size(1016, 702);
			this.tabImage.Text = "画像保存";
			//
			//pnlImageMode
			//
			this.pnlImageMode.Controls.Add(this.cbsetImageFlag);
			this.pnlImageMode.Controls.Add(this.ucbImage);
			this.pnlImageMode.Controls.Add(this.LabelEx1);
			this.pnlImageMode.Controls.Add(this.vsSaveCount);
			this.pnlImageMode.Controls.Add(this.lblSaveCount);
			this.pnlImageMode.FrameColor = Color.RoyalBlue;
			this.pnlImageMode.FrameWidth = 2;
			this.pnlImageMode.Location = new Point(13, 15);
			this.pnlImageMode.Name = "pnlImageMode";
			this.pnlImageMode.Size = new Size(344, 125);
			this.pnlImageMode.TextIdent = "pnlImageMode";
			this.pnlImageMode.TitleColor = Color.Black;
			this.pnlImageMode.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.pnlImageMode.TitleText = "画像保存設定";
			this.pnlImageMode.TransparentBackground = false;
			//
			//cbsetImageFlag
			//
			this.cbsetImageFlag.DataIdent = "setImageFlag";
			this.cbsetImageFlag.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.cbsetImageFlag.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.cbsetImageFlag.Location = new Point(11, 94);
			this.cbsetImageFlag.Name = "cbsetImageFlag";
			this.cbsetImageFlag.RefreshWindow = null;
			this.cbsetImageFlag.Size = new Size(291, 18);
			this.cbsetImageFlag.TabIndex = 14;
			this.cbsetImageFlag.Text = "以降の処理ユニットに画像を設定する";
			this.cbsetImageFlag.TextIdent = "cbsetImageFlag";
			this.cbsetImageFlag.UnitNo = -1;
			this.cbsetImageFlag.ValueOff = 0;
			this.cbsetImageFlag.ValueOn = 1;
			//
			//ucbImage
			//
			this.ucbImage.DataIdent = "unitNo";
			this.ucbImage.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.ucbImage.FilterCategories = null;
			this.ucbImage.FilterCategory = 0;
			this.ucbImage.FilterItemName = "";
			this.ucbImage.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.ucbImage.ItemNo = -1;
			this.ucbImage.Location = new Point(129, 59);
			this.ucbImage.MaxUnitNo = 0;
			this.ucbImage.MinUnitNo = 0;
			this.ucbImage.Name = "ucbImage";
			this.ucbImage.NothingString = "";
			this.ucbImage.RefreshWindow = null;
			this.ucbImage.Size = new Size(203, 20);
			this.ucbImage.StopChangeEvent = true;
			this.ucbImage.SupportNothing = true;
			this.ucbImage.TabIndex = 13;
			this.ucbImage.Text = "UnitComboBox1";
			this.ucbImage.TextIdent = "";
			this.ucbImage.TransparentBackground = true;
			this.ucbImage.UnitNo = -1;
			//
			//LabelEx1
			//
			this.LabelEx1.DataIdent = "";
			this.LabelEx1.DataType = FZ_CustomControl.DATATYPE.None;
			this.LabelEx1.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.LabelEx1.Location = new Point(11, 59);
			this.LabelEx1.Name = "LabelEx1";
			this.LabelEx1.PasswordChar = '\0';
			this.LabelEx1.RefreshWindow = null;
			this.LabelEx1.Size = new Size(112, 18);
			this.LabelEx1.StopChangeEvent = true;
			this.LabelEx1.TabIndex = 12;
			this.LabelEx1.Text = "処理ユニット :";
			this.LabelEx1.TextAlign = ContentAlignment.TopLeft;
			this.LabelEx1.TextIdent = "lblUnit";
			this.LabelEx1.TransparentBackground = true;
			this.LabelEx1.UnitNo = -1;
			//
			//vsSaveCount
			//
			this.vsSaveCount.AdjustMode = FZ_CustomControl.ARRAYSTYLE.Normal;
			this.vsSaveCount.DataIdent = "saveCount";
			this.vsSaveCount.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.vsSaveCount.DecimalDigits = 0;
			this.vsSaveCount.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.vsSaveCount.Interval = 100;
			this.vsSaveCount.Location = new Point(196, 25);
			this.vsSaveCount.MaxValue = 4;
			this.vsSaveCount.MinValue = 1;
			this.vsSaveCount.Name = "vsSaveCount";
			this.vsSaveCount.PushChange = 1;
			this.vsSaveCount.PushMargin = 500;
			this.vsSaveCount.RefreshWindow = null;
			this.vsSaveCount.Size = new Size(136, 25);
			this.vsSaveCount.StopChangeEvent = true;
			this.vsSaveCount.TabIndex = 11;
			this.vsSaveCount.TextIdent = "";
			this.vsSaveCount.TransparentBackground = true;
			this.vsSaveCount.UnitNo = -1;
			this.vsSaveCount.Value = 1;
			//
			//lblSaveCount
			//
			this.lblSaveCount.DataIdent = "";
			this.lblSaveCount.DataType = FZ_CustomControl.DATATYPE.None;
			this.lblSaveCount.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.lblSaveCount.Location = new Point(11, 25);
			this.lblSaveCount.Name = "lblSaveCount";
			this.lblSaveCount.PasswordChar = '\0';
			this.lblSaveCount.RefreshWindow = null;
			this.lblSaveCount.Size = new Size(158, 18);
			this.lblSaveCount.StopChangeEvent = true;
			this.lblSaveCount.TabIndex = 9;
			this.lblSaveCount.Text = "保存回数 :";
			this.lblSaveCount.TextAlign = ContentAlignment.TopLeft;
			this.lblSaveCount.TextIdent = "lblSaveCount";
			this.lblSaveCount.TransparentBackground = true;
			this.lblSaveCount.UnitNo = -1;
			//
			//imgMain
			//
			this.imgMain.BackColor = Color.Black;
			this.imgMain.DrawColor = Color.Green;
			this.imgMain.DrawWidth = 2;
			this.imgMain.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.imgMain.FrameColor = Color.LightBlue;
			this.imgMain.FrameVisible = false;
			this.imgMain.FrameWidth = (uint)2;
			this.imgMain.Image = null;
			this.imgMain.ImageGraphic = null;
			this.imgMain.Location = new Point(373, 15);
			this.imgMain.magnification = 1;
			this.imgMain.Name = "imgMain";
			this.imgMain.origin = new Point(0, 0);
			this.imgMain.Size = new Size(640, 480);
			this.imgMain.subNo = 0;
			this.imgMain.TabIndex = 0;
			this.imgMain.throughDisp = false;
			this.imgMain.TransparentBackground = true;
			this.imgMain.unitNo = -1;
			this.imgMain.ZoomPosX = 0;
			this.imgMain.ZoomPosY = 0;
			this.imgMain.ZoomRate = 100;
			//
			//zoomMain
			//
			this.zoomMain.BackColor = Color.FromArgb(192, 192, 192);
			this.zoomMain.DataIdent = "";
			this.zoomMain.DataType = FZ_CustomControl.DATATYPE.None;
			this.zoomMain.ImageWindow = this.imgMain;
			this.zoomMain.Location = new Point(373, 505);
			this.zoomMain.Name = "zoomMain";
			this.zoomMain.RefreshWindow = null;
			this.zoomMain.Size = new Size(290, 130);
			this.zoomMain.StopChangeEvent = true;
			this.zoomMain.TabIndex = 1;
			this.zoomMain.TextIdent = "";
			this.zoomMain.TransparentBackground = true;
			this.zoomMain.UnitNo = -1;
			//
			//tabData
			//
			this.tabData.Controls.Add(this.pnlData);
			this.tabData.Location = new Point(4, 22);
			this.tabData.Name = "tabData";
			this.tabData.Size = new Size(1016, 702);
			this.tabData.Text = "データ保存";
			//
			//pnlData
			//
			this.pnlData.Controls.Add(this.cbSaveData);
			this.pnlData.Controls.Add(this.clData);
			this.pnlData.FrameColor = Color.RoyalBlue;
			this.pnlData.FrameWidth = 2;
			this.pnlData.Location = new Point(13, 15);
			this.pnlData.Name = "pnlData";
			this.pnlData.Size = new Size(984, 609);
			this.pnlData.TextIdent = "pnlData";
			this.pnlData.TitleColor = Color.Black;
			this.pnlData.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.pnlData.TitleText = "保存データ";
			this.pnlData.TransparentBackground = true;
			//
			//cbSaveData
			//
			this.cbSaveData.DataIdent = "saveType";
			this.cbSaveData.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.cbSaveData.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.cbSaveData.Location = new Point(18, 29);
			this.cbSaveData.Name = "cbSaveData";
			this.cbSaveData.RefreshWindow = null;
			this.cbSaveData.Size = new Size(156, 18);
			this.cbSaveData.TabIndex = 12;
			this.cbSaveData.Text = "データを保存する";
			this.cbSaveData.TextIdent = "cbSaveData";
			this.cbSaveData.UnitNo = -1;
			this.cbSaveData.ValueOff = 0;
			this.cbSaveData.ValueOn = 1;
			//
			//clData
			//
			this.clData.BackColor = Color.FromArgb(192, 192, 192);
			this.clData.CalculateCount = 16;
			this.clData.CommentEnabled = false;
			this.clData.DataIdent = "";
			this.clData.DataIdentHeader_Calc = "setupData";
			this.clData.DataIdentHeader_Comment = "comment";
			this.clData.DataIdentHeader_JdgLow = "lowerCalc";
			this.clData.DataIdentHeader_JdgUpp = "upperCalc";
			this.clData.DataIdentHeader_Result = "resultData";
			this.clData.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.clData.DecimalDigits = 4;
			this.clData.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.clData.JudgeEnabled = false;
			this.clData.Location = new Point(18, 62);
			this.clData.MaxLengthCalculate = 255;
			this.clData.MaxLengthComment = 64;
			this.clData.Name = "clData";
			this.clData.RefreshWindow = null;
			this.clData.SelectedIndex = 0;
			this.clData.Size = new Size(944, 515);
			this.clData.StopChangeEvent = true;
			this.clData.TabIndex = 11;
			this.clData.TextIdent = "";
			this.clData.TransparentBackground = true;
			this.clData.UnitNo = -1;
			//
			//tabOutput
			//
			this.tabOutput.Controls.Add(this.grpTotalJudge);
			this.tabOutput.Location = new Point(4, 22);
			this.tabOutput.Name = "tabOutput";
			this.tabOutput.Size = new Size(1016, 702);
			this.tabOutput.Text = "出力パラメータ";
			//
			//grpTotalJudge
			//
			this.grpTotalJudge.Controls.Add(this.rdoUndo);
			this.grpTotalJudge.Controls.Add(this.rdoDo);
			this.grpTotalJudge.FrameColor = Color.RoyalBlue;
			this.grpTotalJudge.FrameWidth = 2;
			this.grpTotalJudge.Location = new Point(13, 5);
			this.grpTotalJudge.Name = "grpTotalJudge";
			this.grpTotalJudge.Size = new Size(341, 74);
			this.grpTotalJudge.TextIdent = "Reflect";
			this.grpTotalJudge.TitleColor = Color.Black;
			this.grpTotalJudge.TitleFont = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.grpTotalJudge.TitleText = "総合判定反映";
			this.grpTotalJudge.TransparentBackground = false;
			//
			//rdoUndo
			//
			this.rdoUndo.BackColor = Color.FromArgb(192, 192, 192);
			this.rdoUndo.Checked = true;
			this.rdoUndo.DataIdent = "overallJudge";
			this.rdoUndo.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.rdoUndo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.rdoUndo.Location = new Point(199, 34);
			this.rdoUndo.Name = "rdoUndo";
			this.rdoUndo.RefreshWindow = null;
			this.rdoUndo.Size = new Size(70, 18);
			this.rdoUndo.TabIndex = 6;
			this.rdoUndo.TabStop = false;
			this.rdoUndo.Text = "しない";
			this.rdoUndo.TextIdent = "DoNot";
			this.rdoUndo.TransparentBackground = true;
			this.rdoUndo.UnitNo = -1;
			this.rdoUndo.Value = 1;
			//
			//rdoDo
			//
			this.rdoDo.BackColor = Color.FromArgb(192, 192, 192);
			this.rdoDo.Checked = true;
			this.rdoDo.DataIdent = "overallJudge";
			this.rdoDo.DataType = FZ_CustomControl.DATATYPE.UnitData;
			this.rdoDo.Font = new System.Drawing.Font("ＭＳ ゴシック", 10.0F, System.Drawing.FontStyle.Regular);
			this.rdoDo.Location = new Point(15, 34);
			this.rdoDo.Name = "rdoDo";
			this.rdoDo.RefreshWindow = null;
			this.rdoDo.Size = new Size(52, 18);
			this.rdoDo.TabIndex = 5;
			this.rdoDo.TabStop = false;
			this.rdoDo.Text = "する";
			this.rdoDo.TextIdent = "Do";
			this.rdoDo.TransparentBackground = true;
			this.rdoDo.UnitNo = -1;
			this.rdoDo.Value = 0;
			//
			//NormalForm
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
			this.ClientSize = new Size(1022, 743);
			this.ControlBox = false;
			this.Controls.Add(this.tcNormal);
			this.Controls.Add(this.tsbNormal);
			this.Name = "NormalForm";
			this.tcNormal.ResumeLayout(false);
			this.tabJudge.ResumeLayout(false);
			this.pnlJudge.ResumeLayout(false);
			this.GroupPanel1.ResumeLayout(false);
			this.pnlJudgeCalc.ResumeLayout(false);
			this.tabImage.ResumeLayout(false);
			this.pnlImageMode.ResumeLayout(false);
			this.tabData.ResumeLayout(false);
			this.pnlData.ResumeLayout(false);
			this.tabOutput.ResumeLayout(false);
			this.grpTotalJudge.ResumeLayout(false);
			this.ResumeLayout(false);
			
		}

	    internal virtual TabSwitchButtons tsbNormal { get; set; }

	    private TabControl _tcNormal;

	    internal virtual TabControl tcNormal {
	        get { return _tcNormal; }
	        set
	        {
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

	    internal virtual TabPage tabImage { get; set; }

	    internal virtual TabPage tabData { get; set; }

	    internal virtual SetupImageWindow imgMain { get; set; }

	    internal virtual ZoomBrowser zoomMain { get; set; }

	    internal virtual TabPage tabJudge { get; set; }

	    internal virtual GroupPanel pnlJudgeCalc { get; set; }

	    internal virtual CalculationList listJudge { get; set; }

	    internal virtual GroupPanel pnlImageMode { get; set; }

	    internal virtual GroupPanel pnlJudge { get; set; }

	    internal virtual GroupPanel GroupPanel1 { get; set; }

	    internal virtual RadioButtonEx rbOneNG { get; set; }

	    internal virtual RadioButtonEx rbAllNG { get; set; }

	    internal virtual LabelEx lblJudgeMode { get; set; }

	    private ImageButton _btnHelp;

	    internal virtual ImageButton btnHelp {
	        get { return _btnHelp; }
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

	    private ImageButton _btnCancel;

	    internal virtual ImageButton btnCancel {
	        get { return _btnCancel; }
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

	    private ImageButton _btnOK;

	    internal virtual ImageButton btnOK {
	        get { return _btnOK; }
	        set
	        {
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

	    internal virtual LabelEx lblSaveCount { get; set; }

	    internal virtual ValueSetControl vsSaveCount { get; set; }

	    internal virtual UnitComboBox ucbImage { get; set; }

	    internal virtual LabelEx LabelEx1 { get; set; }

	    internal virtual GroupPanel pnlData { get; set; }

	    internal virtual CalculationList clData { get; set; }

	    internal virtual CheckBoxEx cbsetImageFlag { get; set; }

	    internal virtual CheckBoxEx cbSaveData { get; set; }

	    internal virtual TabPage tabOutput { get; set; }

	    internal virtual GroupPanel grpTotalJudge { get; set; }

	    internal virtual RadioButtonEx rdoUndo { get; set; }

	    internal virtual RadioButtonEx rdoDo { get; set; }
	}
	
}
