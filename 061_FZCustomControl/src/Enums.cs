namespace FZ_CustomControl
{
	/// <summary>
	/// How a control is bound: None leaves unit data alone, UnitData reads and writes the
	/// DataIdent of unit UnitNo (-1 = the unit of the form the control sits on).
	/// </summary>
	public enum DATATYPE
	{
		None = 0,
		UnitData = 1,
	}

	/// <summary>
	/// Layout of a composite value control (LimitBox, ValueSetControl, SliderSet, LimitSlider).
	/// Normal puts title, value box and track bar on one row; Horizontal gives the track bar
	/// its own full-width row under the title and value box.
	/// </summary>
	public enum ARRAYSTYLE
	{
		Normal = 0,
		Horizontal = 1,
	}

	/// <summary>
	/// ImageButton のスタイル (通常ボタン)
	/// </summary>
	public enum ButtonStyle
	{
		PushButton = 0,
	}

	/// <summary>
	/// How ImagePanel draws PanelImage: Center keeps its size, Stretch fills the panel.
	/// </summary>
	public enum DrawMode
	{
		Center = 0,
		Stretch = 1,
	}

	/// <summary>
	/// Align codes of TextStyleSet: Edge 0, Left 1, Center 2, Right 3, Top 4, Bottom 5.
	/// </summary>
	public enum TextAlign
	{
		Edge = 0,
		Left = 1,
		Center = 2,
		Right = 3,
		Top = 4,
		Bottom = 5,
	}

	/// <summary>
	/// Colour space of ColorExtractControl's pad (hue/saturation/value limits).
	/// </summary>
	public enum ColorMode
	{
		HSV = 0,
	}

	/// <summary>
	/// Bits of the disabled-operations mask (FZInterface.GetOperationDisabled).
	/// </summary>
	[System.Flags]
	public enum OperationDisabled
	{
		ODF_PARAM_LIST = 0x0001,
	}

	#region 単一使用の定数 (CoordinateSetControl / FigureSetControl / UnitComboBox の数値プロパティ用)

	public enum CoordinateCalibMode
	{
		Disable = 0,
	}

	public enum CALIBMODE
	{
		NONE = 0,
	}

	public enum CalibrationMode
	{
		Pixel = 0,
	}

	public enum Calibration
	{
		FOV_ROI = 1,
	}

	public enum CoordinateType
	{
		Actual2D = 0,
	}

	public enum SetupData
	{
		BIT_OFF = 0,
	}

	public enum CoordinateData
	{
		Image = 0,
		STAGE = 3,
	}

	public enum CoordinateScrollMode
	{
		Int1 = 0,
	}

	public enum ScrollMode
	{
		ScorllOff = 0,
	}

	public enum CoordinateMode
	{
		CAMERASYSTEM = 1,
	}

	public enum FigureEditMode
	{
		Figure = 0,
	}

	public enum UMU_RECT_KIND
	{
		UMU_RECTANGLE = 0,
	}

	public enum FIGURE
	{
		RECTANGLE = 0,
	}

	public enum tag_UMU_CIRCLE_SET_KIND
	{
		UMU_CIRCLE_NORMAL_MODE = 0,
	}

	public enum DISPCIRCLE
	{
		NO = 0,
	}

	public enum MEMCATE
	{
		UNDECIDED = 0,
	}

	#endregion
}
