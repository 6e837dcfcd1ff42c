/*
 * Shows two radio-button pairs, one for the calibration setting and one for the position mode, and
 * keeps them in step with the bound unit. Setting CalibrationMode or ScrollMode checks a button,
 * and that button's CheckedChanged handler stores its Tag and passes it to WriteData. GetDataProc
 * sets both properties from the unit, and ControlBase runs it when the form loads or an ident
 * changes. OnLayout stacks whichever groups the support flags leave visible.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace FZ_CustomControl
{
	/// <summary>
	/// 座標系設定コントロール
	/// Chooses how a unit outputs its coordinates: the calibration setting (DataIdentCalibrationMode,
	/// 0 = image pixels, 1 = calibrated) and the position mode (DataIdentPositionMode, 0 = after
	/// position compensation (scroll), 1 = before it). Each group shows only when the form declares
	/// the unit supports it (CalibrationModeSupport, ScrollModeSupport). A bound control reads both
	/// settings when its form loads and writes each choice back.
	/// </summary>
	public class CoordinateSetControl : ControlBase
	{
		#region メンバ

		/// <summary>
		/// calibrationMode and scrollMode mirror the checked buttons; the handlers set them from
		/// the button's Tag, 0 or 1.
		/// </summary>
		private int calibrationMode = 0;
		private int coordinateData = 0;
		private int scrollMode = 0;
		private bool calibrationModeSupport = false;
		private bool scrollModeSupport = false;
		private string dataIdentCalibrationMode = "";
		private string dataIdentPositionMode = "";

		private GroupBox grpCalibration;
		private RadioButton rdoCalibOff;
		private RadioButton rdoCalibOn;
		private GroupBox grpPosition;
		private RadioButton rdoScrollAfter;
		private RadioButton rdoScrollBefore;

		#endregion

		public CoordinateSetControl() : base()
		{
			InitializeComponent();
			// Both support flags start false, so both groups start hidden.
			UpdateView();
		}

		#region プロパティ

		/// <summary>
		/// Calibration setting shown: 0 image pixels, 1 calibrated coordinates.
		/// </summary>
		public int CalibrationMode
		{
			get { return calibrationMode; }
			set
			{
				calibrationMode = value;
				// Any non-zero value checks the second button; when that changes a button's state,
				// the handler writes it back unless StopChangeEvent is set.
				SetChecked(rdoCalibOff, rdoCalibOn, value);
			}
		}

		/// <summary>
		/// Coordinate data the unit outputs: 0 image coordinates, 3 image and calibrated
		/// (stage) coordinates.
		/// </summary>
		public int CoordinateData
		{
			get { return coordinateData; }
			set { coordinateData = value; }
		}

		/// <summary>
		/// Position mode shown: 0 after position compensation, 1 before.
		/// </summary>
		public int ScrollMode
		{
			get { return scrollMode; }
			set
			{
				scrollMode = value;
				SetChecked(rdoScrollAfter, rdoScrollBefore, value);
			}
		}

		public bool CalibrationModeSupport
		{
			get { return calibrationModeSupport; }
			set { calibrationModeSupport = value; UpdateView(); }
		}

		public bool ScrollModeSupport
		{
			get { return scrollModeSupport; }
			set { scrollModeSupport = value; UpdateView(); }
		}

		public string DataIdentCalibrationMode
		{
			get { return dataIdentCalibrationMode; }
			set
			{
				dataIdentCalibrationMode = value == null ? "" : value;
				// At run time, once a form has been found, the new ident is read at once.
				if( !SharedClass.DesignMode() && parentForm != null )
					ReadHeld();
			}
		}

		public string DataIdentPositionMode
		{
			get { return dataIdentPositionMode; }
			set
			{
				dataIdentPositionMode = value == null ? "" : value;
				if( !SharedClass.DesignMode() && parentForm != null )
					ReadHeld();
			}
		}

		#endregion

		#region データ読み書き

		protected override void GetDataProc()
		{
			// An empty ident is skipped, so its property keeps its value; GetData also returns
			// that value when the unit can't be read.
			if( !IsBound )
				return;
			if( dataIdentCalibrationMode.Length > 0 )
				CalibrationMode = GetData(dataIdentCalibrationMode, calibrationMode);
			if( dataIdentPositionMode.Length > 0 )
				ScrollMode = GetData(dataIdentPositionMode, scrollMode);
		}

		/// <summary>
		/// Writes a choice; a refused value is read back.
		/// </summary>
		private void WriteData(string ident, int value)
		{
			// StopChangeEvent is true during ReadHeld and ParentForm_Load, so a value being loaded
			// is not written straight back.
			if( StopChangeEvent || !IsBound || ident.Length == 0 )
				return;
			// On a refusal both settings are re-read with events held, so the buttons show what
			// the unit keeps without writing again.
			if( TrySetData(ident, value) != 0 )
				ReadHeld();
		}

		#endregion

		#region 画面

		/// <summary>
		/// The default buttons are checked before the handlers are hooked, so building the control
		/// writes nothing.
		/// </summary>
		private void InitializeComponent()
		{
			SuspendLayout();
			grpCalibration = new GroupBox();
			grpCalibration.Name = "grpCalibration";
			grpCalibration.Text = "キャリブレーション";
			rdoCalibOff = NewRadio("rdoCalibOff", "しない", grpCalibration, 0);
			rdoCalibOn = NewRadio("rdoCalibOn", "する", grpCalibration, 1);

			grpPosition = new GroupBox();
			grpPosition.Name = "grpPosition";
			grpPosition.Text = "出力座標";
			rdoScrollAfter = NewRadio("rdoScrollAfter", "位置補正後", grpPosition, 0);
			rdoScrollBefore = NewRadio("rdoScrollBefore", "位置補正前", grpPosition, 1);

			rdoCalibOff.Checked = true;
			rdoScrollAfter.Checked = true;
			rdoCalibOff.CheckedChanged += new EventHandler(rdoCalib_CheckedChanged);
			rdoCalibOn.CheckedChanged += new EventHandler(rdoCalib_CheckedChanged);
			rdoScrollAfter.CheckedChanged += new EventHandler(rdoScroll_CheckedChanged);
			rdoScrollBefore.CheckedChanged += new EventHandler(rdoScroll_CheckedChanged);

			Controls.Add(grpPosition);
			Controls.Add(grpCalibration);
			Size = new Size(341, 145);
			ResumeLayout(false);
		}

		private RadioButton NewRadio(string name, string text, GroupBox group, int value)
		{
			RadioButton rdo = new RadioButton();
			rdo.Name = name;
			rdo.Text = text;
			rdo.Tag = value;
			group.Controls.Add(rdo);
			return rdo;
		}

		protected override void OnLayout(LayoutEventArgs e)
		{
			base.OnLayout(e);
			// Layout can run before InitializeComponent has built the groups.
			if( grpCalibration == null )
				return;
			int w = ClientSize.Width - 8;
			int y = 0;
			// Position mode goes first, and a hidden group leaves no gap. At width 341, w is 333,
			// the group tops are 66 apart, and each button is (333 - 24) / 2 = 154 wide, the
			// second one at x 166.
			foreach( GroupBox grp in new GroupBox[] { grpPosition, grpCalibration } )
			{
				if( !grp.Visible )
					continue;
				grp.SetBounds(4, y, w, 60);
				grp.Controls[0].SetBounds(12, 24, (w - 24) / 2, 24);
				grp.Controls[1].SetBounds(12 + (w - 24) / 2, 24, (w - 24) / 2, 24);
				y += 66;
			}
		}

		private void UpdateView()
		{
			if( grpCalibration == null )
				return;
			grpCalibration.Visible = calibrationModeSupport;
			grpPosition.Visible = scrollModeSupport;
			PerformLayout();
		}

		private static void SetChecked(RadioButton rdo0, RadioButton rdo1, int value)
		{
			if( rdo0 == null )
				return;
			if( value == 0 )
				rdo0.Checked = true;
			else
				rdo1.Checked = true;
		}

		private void rdoCalib_CheckedChanged(object sender, EventArgs e)
		{
			RadioButton rdo = (RadioButton)sender;
			// Unchecking the other button of the pair also raises CheckedChanged; only the newly
			// checked button is handled.
			if( !rdo.Checked )
				return;
			calibrationMode = (int)rdo.Tag;
			WriteData(dataIdentCalibrationMode, calibrationMode);
		}

		private void rdoScroll_CheckedChanged(object sender, EventArgs e)
		{
			RadioButton rdo = (RadioButton)sender;
			if( !rdo.Checked )
				return;
			scrollMode = (int)rdo.Tag;
			WriteData(dataIdentPositionMode, scrollMode);
		}

		#endregion
	}
}
