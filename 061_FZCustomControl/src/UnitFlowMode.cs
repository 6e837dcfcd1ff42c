using System;

namespace FZ_CustomControl
{
	/// <summary>
	/// UnitFlow の表示・操作モード（組み合わせ可）
	/// </summary>
	[Flags]
	public enum UnitFlowMode
	{
		/// <summary>ユニット名を表示する</summary>
		ShowName = 0x0001,
		/// <summary>サブテキスト（OK/NG）を表示する</summary>
		ShowSubText = 0x0002,
		/// <summary>アイコンを表示する</summary>
		ShowIcon = 0x0004,
		/// <summary>クリックでユニットを選択できる</summary>
		Select = 0x0008,
		/// <summary>ドラッグでユニットを移動できる</summary>
		Drag = 0x0010,
		/// <summary>シーンが変わっても作り直す（全シーン）</summary>
		AllScene = 0x0020,
		/// <summary>項目の選択だけを行い、項目ボタンは押せない</summary>
		Edit = 0x0040,
		/// <summary>編集用（末尾に追加位置の空項目を置く）</summary>
		Item_SelectOnly = 0x0080,
		/// <summary>名前・サブテキスト・アイコンの表示</summary>
		Display = ShowName | ShowSubText | ShowIcon,
	}
}
