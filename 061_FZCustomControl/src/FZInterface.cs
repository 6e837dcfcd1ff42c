using System;
using System.Collections;

namespace FZ_CustomControl
{
	/// <summary>
	/// Unit data access of the controls. Every call goes through FZ_FormBase for the form the
	/// control sits on; unitNo -1 means that form's own unit (ProcItemForm.unitNo). Calls for
	/// DATATYPE.None, or without a unit to address, touch nothing and return the fallback.
	/// </summary>
	public class FZInterface
	{
		#region 対象ユニット

		/// <summary>
		/// Resolves the unit a bound control addresses; -1 when there is none.
		/// </summary>
		private static int TargetUnit(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo)
		{
			if( dataType != DATATYPE.UnitData )
				return -1;
			if( unitNo >= 0 )
				return unitNo;
			ProcItemForm.ProcItemForm item = form as ProcItemForm.ProcItemForm;
			if( item == null )
				return -1;
			return item.unitNo;
		}

		private static bool Bindable(int unit, string dataIdent)
		{
			return unit >= 0 && dataIdent != null && dataIdent.Length > 0;
		}

		#endregion

		#region データ読み書き

		public static int GetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, int data)
		{
			return (int)Math.Round(GetData(form, dataType, unitNo, dataIdent, (double)data));
		}

		public static double GetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, double data)
		{
			int unit = TargetUnit(form, dataType, unitNo);
			if( !Bindable(unit, dataIdent) )
				return data;
			double value = 0;
			if( FZ_FormBase.FZ_FormBase.GetUnitData(unit, dataIdent, ref value) != 0 )
				return data;
			return value;
		}

		public static string GetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, string data)
		{
			int unit = TargetUnit(form, dataType, unitNo);
			if( !Bindable(unit, dataIdent) )
				return data;
			string value = "";
			if( FZ_FormBase.FZ_FormBase.GetUnitData(unit, dataIdent, ref value) != 0 )
				return data;
			return value;
		}

		public static void SetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, int data)
		{
			TrySetData(form, dataType, unitNo, dataIdent, (double)data);
		}

		public static void SetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, double data)
		{
			TrySetData(form, dataType, unitNo, dataIdent, data);
		}

		public static void SetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, string data)
		{
			TrySetData(form, dataType, unitNo, dataIdent, data);
		}

		/// <summary>
		/// Writes and returns the unit's answer: 0 when it took the value, non-zero when it refused.
		/// </summary>
		public static int TrySetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, int data)
		{
			return TrySetData(form, dataType, unitNo, dataIdent, (double)data);
		}

		public static int TrySetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, double data)
		{
			int unit = TargetUnit(form, dataType, unitNo);
			if( !Bindable(unit, dataIdent) )
				return 0;
			return FZ_FormBase.FZ_FormBase.SetUnitData(unit, dataIdent, data);
		}

		public static int TrySetData(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, string dataIdent, string data)
		{
			int unit = TargetUnit(form, dataType, unitNo);
			if( !Bindable(unit, dataIdent) )
				return 0;
			return FZ_FormBase.FZ_FormBase.SetUnitData(unit, dataIdent, data == null ? "" : data);
		}

		#endregion

		#region 図形

		public static void SetFigure(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, int figureNo, ref int[] figure)
		{
			int unit = TargetUnit(form, dataType, unitNo);
			if( unit < 0 || figure == null )
				return;
			FZ_FormBase.FZ_FormBase.SetUnitFigure(unit, figureNo, ref figure);
		}

		public static void GetFigure(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, int unitNo, int figureNo, ref int type, ref int[] figure)
		{
			int unit = TargetUnit(form, dataType, unitNo);
			if( unit < 0 )
				return;
			FZ_FormBase.FZ_FormBase.GetUnitFigure(unit, figureNo, ref type, ref figure);
		}

		#endregion

		#region ユニット情報・テキスト

		public static string GetUnitIdent(FZ_FormBase.FZ_FormBase form, int unitNo)
		{
			return FZ_FormBase.FZ_FormBase.GetUnitItemIdent(unitNo);
		}

		public static string GetUnitTitle(FZ_FormBase.FZ_FormBase form, int unitNo)
		{
			return FZ_FormBase.FZ_FormBase.GetUnitTitle(unitNo);
		}

		/// <summary>
		/// Titles and idents of the processing items of one kind (FZ_FormBase.ITEM_ constants).
		/// </summary>
		public static int GetUnitList(FZ_FormBase.FZ_FormBase form, int itemKind, ref ArrayList itemTitle, ref ArrayList itemIdent)
		{
			if( itemTitle == null ) itemTitle = new ArrayList();
			if( itemIdent == null ) itemIdent = new ArrayList();
			FZ_FormBase.FZ_FormBase.GetItemList(itemKind, ref itemTitle, ref itemIdent);
			return itemIdent.Count;
		}

		/// <summary>
		/// Text of the form's text data; text when the form or the key has none.
		/// </summary>
		public static string GetText(FZ_FormBase.FZ_FormBase form, string textIdent, string text)
		{
			if( form == null || form.textHandle == IntPtr.Zero || textIdent == null || textIdent.Length == 0 )
				return text;
			string s = FZ_FormBase.FZ_FormBase.GetText(form.textHandle, textIdent);
			if( s == null || s.Length == 0 || s == textIdent )
				return text;
			return s;
		}

		#endregion

		#region パラメータリスト

		/// <summary>
		/// Name under which the parameter appears in the controller's parameter list. The core
		/// keeps no such list, so no name is given and the context menu stays empty.
		/// </summary>
		public static string GetListedParameterName(FZ_FormBase.FZ_FormBase form, string dataIdent)
		{
			return "";
		}

		public static int GetOperationDisabled(FZ_FormBase.FZ_FormBase form)
		{
			return 0;
		}

		public static void JumpToParameterList(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, string dataIdent)
		{
		}

		public static bool IsEditableParameter(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, ref string dataIdent, bool zeroPaddingIgnored)
		{
			return true;
		}

		public static bool IsEditableParameter(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, string dataIdent)
		{
			return true;
		}

		public static bool IsVariableAssigned(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, string dataIdent, bool zeroPaddingIgnored)
		{
			return false;
		}

		public static bool IsVariableAssigned(FZ_FormBase.FZ_FormBase form, DATATYPE dataType, string dataIdent)
		{
			return false;
		}

		#endregion
	}
}
