''' <summary>
''' Exposes the display settings of on-screen items (judgement result, running mode, elapsed time,
''' scene group, scene number, logging error, PLC communication error and image capture modes 0 to
''' 3) as properties backed by the string-keyed store SystemDataManager.Instance.FZ_Main. Each item
''' has a visibility flag plus an X position, a Y position and a size, and most items also have a
''' second "Fast" set stored under separate keys. Visibility flags are kept as "1" or "0" and
''' converted to Boolean on read, while position and size pass through as strings with no parsing or
''' range check. SetDefaultPanDASetting hands every key and its default value to the manager. Load
''' clears the store, writes the same defaults through the setters and then calls the manager's
''' Load, and Save only delegates to the manager's Save. The class keeps no state beyond its
''' constant keys, so every read and write goes through SystemDataManager.Instance.
''' </summary>
Public Class ControlProperty
  ''' <summary>
  ''' These strings are the keys under which each setting lives in FZ_Main. The properties,
  ''' SetDefaultPanDASetting and Load all use them, so changing a value here changes which stored
  ''' entry is read and written everywhere in the class. Each element has four keys in the order
  ''' _VISIBLE, _LEFT, _TOP, _SIZE.
  ''' </summary>
  Private Const JUDGERESULT_VISIBLE As String = "OP_Disp_Judge_Visible"                '判定結果の表示有無
  Private Const JUDGERESULT_LEFT As String = "OP_Disp_Judge_LocateX"                   '判定結果の位置[X]
  Private Const JUDGERESULT_TOP As String = "OP_Disp_Judge_LocateY"                    '判定結果の位置[Y]
  Private Const JUDGERESULT_SIZE As String = "OP_Disp_Judge_Size"                      '判定結果の表示サイズ
  ''' <summary>
  ''' The Fast keys are separate entries, so writing a standard position or flag never changes the
  ''' matching Fast value, and the reverse also holds.
  ''' </summary>
  Private Const JUDGERESULT_FAST_VISIBLE As String = "OP_Disp_Judge_Fast_Visible"      '判定結果(Fast)の表示有無
  Private Const JUDGERESULT_FAST_LEFT As String = "OP_Disp_Judge_Fast_LocateX"         '判定結果(Fast)の位置[X]
  Private Const JUDGERESULT_FAST_TOP As String = "OP_Disp_Judge_Fast_LocateY"          '判定結果(Fast)の位置[Y]
  Private Const JUDGERESULT_FAST_SIZE As String = "OP_Disp_Judge_Fast_Size"            '判定結果(Fast)の表示サイズ

  Private Const TRANMODE_VISIBLE As String = "OP_Disp_Mode_Visible"                    '運転中の表示有無
  Private Const TRANMODE_LEFT As String = "OP_Disp_Mode_LocateX"                       '運転中の位置[X]
  Private Const TRANMODE_TOP As String = "OP_Disp_Mode_LocateY"                        '運転中の位置[Y]
  Private Const TRANMODE_SIZE As String = "OP_Disp_Mode_Size"                          '運転中の表示サイズ
  Private Const TRANMODE_FAST_VISIBLE As String = "OP_Disp_Mode_Fast_Visible"          '運転中(Fast)の表示有無
  Private Const TRANMODE_FAST_LEFT As String = "OP_Disp_Mode_Fast_LocateX"             '運転中(Fast)の位置[X]
  Private Const TRANMODE_FAST_TOP As String = "OP_Disp_Mode_Fast_LocateY"              '運転中(Fast)の位置[Y]
  Private Const TRANMODE_FAST_SIZE As String = "OP_Disp_Mode_Fast_Size"                '運転中(Fast)の表示サイズ

  ''' <summary>
  ''' Elapsed time has only the standard four keys, with no Fast counterparts. For that reason no
  ''' TranTimeFast properties exist and neither default routine writes any.
  ''' </summary>
  Private Const TRANTIME_VISIBLE As String = "OP_Disp_ElapseTime_Visible"              '経過時間の表示有無
  Private Const TRANTIME_LEFT As String = "OP_Disp_ElapseTime_LocateX"                 '経過時間の位置[X]
  Private Const TRANTIME_TOP As String = "OP_Disp_ElapseTime_LocateY"                  '経過時間の位置[Y]
  Private Const TRANTIME_SIZE As String = "OP_Disp_ElapseTime_Size"                    '経過時間の表示サイズ

  Private Const SCENEGROUP_VISIBLE As String = "OP_Disp_SGRTitle_Visible"              'シーングループの表示有無
  Private Const SCENEGROUP_LEFT As String = "OP_Disp_SGRTitle_LocateX"                 'シーングループの位置[X]
  Private Const SCENEGROUP_TOP As String = "OP_Disp_SGRTitle_LocateY"                  'シーングループの位置[Y]
  Private Const SCENEGROUP_SIZE As String = "OP_Disp_SGRTitle_Size"                    'シーングループの表示サイズ
  Private Const SCENEGROUP_FAST_VISIBLE As String = "OP_Disp_SGRTitle_Fast_Visible"    'シーングループ(Fast)の表示有無
  Private Const SCENEGROUP_FAST_LEFT As String = "OP_Disp_SGRTitle_Fast_LocateX"       'シーングループ(Fast)の位置[X]
  Private Const SCENEGROUP_FAST_TOP As String = "OP_Disp_SGRTitle_Fast_LocateY"        'シーングループ(Fast)の位置[Y]
  Private Const SCENEGROUP_FAST_SIZE As String = "OP_Disp_SGRTitle_Fast_Size"          'シーングループ(Fast)の表示サイズ

  Private Const SCENE_VISIBLE As String = "OP_Disp_SCNTitle_Visible"                   'シーンNoの表示有無
  Private Const SCENE_LEFT As String = "OP_Disp_SCNTitle_LocateX"                      'シーンNoの位置[X]
  Private Const SCENE_TOP As String = "OP_Disp_SCNTitle_LocateY"                       'シーンNoの位置[Y]
  Private Const SCENE_SIZE As String = "OP_Disp_SCNTitle_Size"                         'シーンNoの表示サイズ
  Private Const SCENE_FAST_VISIBLE As String = "OP_Disp_SCNTitle_Fast_Visible"         'シーンNo(Fast)の表示有無
  Private Const SCENE_FAST_LEFT As String = "OP_Disp_SCNTitle_Fast_LocateX"            'シーンNo(Fast)の位置[X]
  Private Const SCENE_FAST_TOP As String = "OP_Disp_SCNTitle_Fast_LocateY"             'シーンNo(Fast)の位置[Y]
  Private Const SCENE_FAST_SIZE As String = "OP_Disp_SCNTitle_Fast_Size"               'シーンNo(Fast)の表示サイズ

  Private Const ERROR_VISIBLE As String = "OP_Disp_LoggingError_Visible"               'ロギングエラーの表示有無
  Private Const ERROR_LEFT As String = "OP_Disp_LoggingError_LocateX"                  'ロギングエラーの位置[X]
  Private Const ERROR_TOP As String = "OP_Disp_LoggingError_LocateY"                   'ロギングエラーの位置[Y]
  Private Const ERROR_SIZE As String = "OP_Disp_LoggingError_Size"                     'ロギングエラーの表示サイズ
  ''' <summary>
  ''' The Fast keys for the logging error use the "LoggingError2" form rather than the "_Fast_"
  ''' pattern of the other groups. Anything that looks these entries up by name must use these exact
  ''' strings.
  ''' </summary>
  Private Const ERROR_FAST_VISIBLE As String = "OP_Disp_LoggingError2_Visible"         'ロギングエラー(Fast)の表示有無
  Private Const ERROR_FAST_LEFT As String = "OP_Disp_LoggingError2_LocateX"            'ロギングエラー(Fast)の位置[X]
  Private Const ERROR_FAST_TOP As String = "OP_Disp_LoggingError2_LocateY"             'ロギングエラー(Fast)の位置[Y]
  Private Const ERROR_FAST_SIZE As String = "OP_Disp_LoggingError2_Size"               'ロギングエラー(Fast)の表示サイズ

  ''' <summary>
  ''' The four image capture modes have only Fast keys, giving 16 keys in all, and there is no
  ''' standard set for them.
  ''' </summary>
  Private Const IMAGE0_FAST_VISIBLE As String = "OP_Disp_ImageMode0_Fast_Visible"     '画像取り込みモード0(Fast)の表示有無
  Private Const IMAGE0_FAST_LEFT As String = "OP_Disp_ImageMode0_Fast_LocateX"        '画像取り込みモード0(Fast)の位置[X]
  Private Const IMAGE0_FAST_TOP As String = "OP_Disp_ImageMode0_Fast_LocateY"         '画像取り込みモード0(Fast)の位置[Y]
  Private Const IMAGE0_FAST_SIZE As String = "OP_Disp_ImageMode0_Fast_Size"           '画像取り込みモード0(Fast)の表示サイズ
  Private Const IMAGE1_FAST_VISIBLE As String = "OP_Disp_ImageMode1_Fast_Visible"     '画像取り込みモード1(Fast)の表示有無
  Private Const IMAGE1_FAST_LEFT As String = "OP_Disp_ImageMode1_Fast_LocateX"        '画像取り込みモード1(Fast)の位置[X]
  Private Const IMAGE1_FAST_TOP As String = "OP_Disp_ImageMode1_Fast_LocateY"         '画像取り込みモード1(Fast)の位置[Y]
  Private Const IMAGE1_FAST_SIZE As String = "OP_Disp_ImageMode1_Fast_Size"           '画像取り込みモード1(Fast)の表示サイズ
  Private Const IMAGE2_FAST_VISIBLE As String = "OP_Disp_ImageMode2_Fast_Visible"     '画像取り込みモード2(Fast)の表示有無
  Private Const IMAGE2_FAST_LEFT As String = "OP_Disp_ImageMode2_Fast_LocateX"        '画像取り込みモード2(Fast)の位置[X]
  Private Const IMAGE2_FAST_TOP As String = "OP_Disp_ImageMode2_Fast_LocateY"         '画像取り込みモード2(Fast)の位置[Y]
  Private Const IMAGE2_FAST_SIZE As String = "OP_Disp_ImageMode2_Fast_Size"           '画像取り込みモード2(Fast)の表示サイズ
  Private Const IMAGE3_FAST_VISIBLE As String = "OP_Disp_ImageMode3_Fast_Visible"     '画像取り込みモード3(Fast)の表示有無
  Private Const IMAGE3_FAST_LEFT As String = "OP_Disp_ImageMode3_Fast_LocateX"        '画像取り込みモード3(Fast)の位置[X]
  Private Const IMAGE3_FAST_TOP As String = "OP_Disp_ImageMode3_Fast_LocateY"         '画像取り込みモード3(Fast)の位置[Y]
  Private Const IMAGE3_FAST_SIZE As String = "OP_Disp_ImageMode3_Fast_Size"           '画像取り込みモード3(Fast)の表示サイズ

  Private Const PLCERROR_VISIBLE As String = "OP_Disp_PLCError_Visible"               'PLC通信エラーの表示有無
  Private Const PLCERROR_LEFT As String = "OP_Disp_PLCError_LocateX"                  'PLC通信エラーの位置[X]
  Private Const PLCERROR_TOP As String = "OP_Disp_PLCError_LocateY"                   'PLC通信エラーの位置[Y]
  Private Const PLCERROR_SIZE As String = "OP_Disp_PLCError_Size"                     'PLC通信エラーの表示サイズ
  ''' <summary>
  ''' As with the logging error, the PLC error's Fast keys use the "PLCError2" form rather than
  ''' "_Fast_".
  ''' </summary>
  Private Const PLCERROR_FAST_VISIBLE As String = "OP_Disp_PLCError2_Visible"         'PLC通信エラー(Fast)の表示有無
  Private Const PLCERROR_FAST_LEFT As String = "OP_Disp_PLCError2_LocateX"            'PLC通信エラー(Fast)の位置[X]
  Private Const PLCERROR_FAST_TOP As String = "OP_Disp_PLCError2_LocateY"             'PLC通信エラー(Fast)の位置[Y]
  Private Const PLCERROR_FAST_SIZE As String = "OP_Disp_PLCError2_Size"               'PLC通信エラー(Fast)の表示サイズ

  ''' <summary>
  ''' The getter returns True only when the stored string is exactly "1". String.Equals(String) is
  ''' an ordinal, case-sensitive comparison, so stored values such as "True", "01" or "1 " all read
  ''' as False. The setter writes only "1" or "0", so a value written through this property reads
  ''' back unchanged.
  ''' </summary>
  Public Property JudgeResultVisible() As Boolean
    Get
      ' Equals is called on the stored value itself, so a Nothing value here would raise
      ' NullReferenceException rather than yield False. Load writes this key right after Clear,
      ' before anything else runs.
      If SystemDataManager.Instance.FZ_Main(JUDGERESULT_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      ' The Boolean is normalised to "1" or "0", which are the only two strings this class ever
      ' writes to a visibility key.
      If Value Then
        SystemDataManager.Instance.FZ_Main(JUDGERESULT_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(JUDGERESULT_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The position is returned and stored as raw text, with no numeric conversion or bounds check.
  ''' Any parsing falls to the caller, and an empty or non-numeric string is stored as given. The
  ''' default is "4" in both Load and SetDefaultPanDASetting.
  ''' </summary>
  Public Property JudgeResultLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(JUDGERESULT_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(JUDGERESULT_LEFT) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default Y position is "3", which places the judgement result just below the top of the
  ''' standard layout's coordinate range.
  ''' </summary>
  Public Property JudgeResultTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(JUDGERESULT_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(JUDGERESULT_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The judgement result's default size is "2", and it is the only standard element whose default
  ''' size is not "1".
  ''' </summary>
  Public Property JudgeResultSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(JUDGERESULT_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(JUDGERESULT_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' This flag is independent of JudgeResultVisible, so hiding the standard judgement result leaves
  ''' the Fast one as it was. Its default is True.
  ''' </summary>
  Public Property JudgeResultFastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The Fast judgement result defaults to X "6", Y "0" and size "1", compared with "4", "3" and
  ''' "2" for the standard one.
  ''' </summary>
  Public Property JudgeResultFastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_LEFT) = Value
    End Set
  End Property

  Public Property JudgeResultFastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The size is passed through as text, just like the position properties, and its default here is
  ''' "1".
  ''' </summary>
  Public Property JudgeResultFastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(JUDGERESULT_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' This property uses the same "1"/"0" conversion as the other visibility flags, and its default
  ''' is True.
  ''' </summary>
  Public Property TranModeVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(TRANMODE_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(TRANMODE_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(TRANMODE_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The running mode defaults to X "140". The logging error and PLC error standard items share
  ''' that X, so only their Y defaults tell them apart: 8, 9 and 39.
  ''' </summary>
  Public Property TranModeLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANMODE_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANMODE_LEFT) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default Y position is "8", one less than the logging error's default of "9" at the same X.
  ''' </summary>
  Public Property TranModeTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANMODE_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANMODE_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property TranModeSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANMODE_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANMODE_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' The Fast running-mode flag is stored under its own key and defaults to True.
  ''' </summary>
  Public Property TranModeFastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The Fast running mode defaults to X "60", while its Y default of "8" is the same as the
  ''' standard layout's.
  ''' </summary>
  Public Property TranModeFastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_LEFT) = Value
    End Set
  End Property

  Public Property TranModeFastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1", the same as for the standard running mode.
  ''' </summary>
  Public Property TranModeFastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANMODE_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' No Fast flag exists for elapsed time, so this single key controls elapsed-time visibility. Its
  ''' default is True.
  ''' </summary>
  Public Property TranTimeVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(TRANTIME_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(TRANTIME_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(TRANTIME_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' Elapsed time defaults to X "170" and Y "38", which is 30 to the right of and 30 below the
  ''' running mode's defaults of 140 and 8.
  ''' </summary>
  Public Property TranTimeLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANTIME_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANTIME_LEFT) = Value
    End Set
  End Property

  Public Property TranTimeTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANTIME_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANTIME_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property TranTimeSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(TRANTIME_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(TRANTIME_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' The scene group flag uses the same "1"/"0" storage as the other flags and defaults to True.
  ''' </summary>
  Public Property SceneGroupVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(SCENEGROUP_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(SCENEGROUP_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(SCENEGROUP_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The scene group defaults to X "525" and Y "9", and the Fast layout uses the same two numbers.
  ''' </summary>
  Public Property SceneGroupLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENEGROUP_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENEGROUP_LEFT) = Value
    End Set
  End Property

  Public Property SceneGroupTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENEGROUP_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENEGROUP_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property SceneGroupSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENEGROUP_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENEGROUP_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' This flag is stored separately from SceneGroupVisible under the Fast key, and its default is
  ''' True.
  ''' </summary>
  Public Property SceneGroupFastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The default X is "525", the same as the standard value, but stored under a separate key so the
  ''' two can diverge.
  ''' </summary>
  Public Property SceneGroupFastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_LEFT) = Value
    End Set
  End Property

  Public Property SceneGroupFastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property SceneGroupFastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENEGROUP_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' The scene number flag defaults to True.
  ''' </summary>
  Public Property SceneVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(SCENE_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(SCENE_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(SCENE_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The scene number defaults to X "610" and Y "42", which is 85 to the right of and 33 below the
  ''' scene group's defaults of 525 and 9.
  ''' </summary>
  Public Property SceneLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENE_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENE_LEFT) = Value
    End Set
  End Property

  Public Property SceneTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENE_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENE_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property SceneSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENE_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENE_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' The Fast scene number flag defaults to True, and its position defaults of 610 and 42 repeat
  ''' the standard ones.
  ''' </summary>
  Public Property SceneFastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(SCENE_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(SCENE_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(SCENE_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The default X is "610".
  ''' </summary>
  Public Property SceneFastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENE_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENE_FAST_LEFT) = Value
    End Set
  End Property

  Public Property SceneFastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENE_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENE_FAST_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property SceneFastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(SCENE_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(SCENE_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' This flag reads and writes the "LoggingError" visibility key and defaults to True.
  ''' </summary>
  Public Property ErrorVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(ERROR_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(ERROR_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(ERROR_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The logging error defaults to X "140" and Y "9", sharing its X with the running mode and the
  ''' PLC error.
  ''' </summary>
  Public Property ErrorLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(ERROR_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(ERROR_LEFT) = Value
    End Set
  End Property

  Public Property ErrorTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(ERROR_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(ERROR_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property ErrorSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(ERROR_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(ERROR_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' This flag is stored under the "LoggingError2" key rather than a "_Fast_" key, and its default
  ''' is True.
  ''' </summary>
  Public Property ErrorFastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(ERROR_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(ERROR_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(ERROR_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The Fast logging error defaults to X "34" and Y "41". The Fast PLC error shares X "34" but
  ''' sits at Y "13".
  ''' </summary>
  Public Property ErrorFastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(ERROR_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(ERROR_FAST_LEFT) = Value
    End Set
  End Property

  Public Property ErrorFastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(ERROR_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(ERROR_FAST_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property ErrorFastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(ERROR_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(ERROR_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' Image capture mode 0 exists only in the Fast layout, and its flag defaults to True.
  ''' </summary>
  Public Property Image0FastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' All four image-mode entries share the default X "193" and differ only in Y, with mode 0 at
  ''' "3".
  ''' </summary>
  Public Property Image0FastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_LEFT) = Value
    End Set
  End Property

  Public Property Image0FastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The image modes default to size "0", the only elements with a zero default size.
  ''' </summary>
  Public Property Image0FastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE0_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' Mode 1's flag is stored under its own key and defaults to True.
  ''' </summary>
  Public Property Image1FastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  Public Property Image1FastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_LEFT) = Value
    End Set
  End Property

  ''' <summary>
  ''' Mode 1 defaults to Y "23", which is 20 below mode 0's "3".
  ''' </summary>
  Public Property Image1FastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_TOP) = Value
    End Set
  End Property

  Public Property Image1FastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE1_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' Mode 2's flag defaults to True.
  ''' </summary>
  Public Property Image2FastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  Public Property Image2FastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_LEFT) = Value
    End Set
  End Property

  ''' <summary>
  ''' Mode 2 defaults to Y "43", another 20 below mode 1's "23".
  ''' </summary>
  Public Property Image2FastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_TOP) = Value
    End Set
  End Property

  Public Property Image2FastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE2_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' Mode 3's flag defaults to True.
  ''' </summary>
  Public Property Image3FastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  Public Property Image3FastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_LEFT) = Value
    End Set
  End Property

  ''' <summary>
  ''' Mode 3 defaults to Y "62", which is 19 below mode 2's "43", so the spacing is 20, 20, 19
  ''' rather than strictly even.
  ''' </summary>
  Public Property Image3FastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_TOP) = Value
    End Set
  End Property

  Public Property Image3FastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(IMAGE3_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' The PLC communication error flag defaults to True.
  ''' </summary>
  Public Property PLCErrorVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(PLCERROR_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(PLCERROR_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(PLCERROR_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The PLC error defaults to X "140" and Y "39", which is 30 below the logging error's "9" at the
  ''' same X.
  ''' </summary>
  Public Property PLCErrorLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(PLCERROR_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(PLCERROR_LEFT) = Value
    End Set
  End Property

  Public Property PLCErrorTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(PLCERROR_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(PLCERROR_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property PLCErrorSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(PLCERROR_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(PLCERROR_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' This flag is stored under the "PLCError2" key rather than a "_Fast_" key, and its default is
  ''' True.
  ''' </summary>
  Public Property PLCErrorFastVisible() As Boolean
    Get
      If SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_VISIBLE).Equals("1") Then
        Return True
      Else
        Return False
      End If
    End Get
    Set(ByVal Value As Boolean)
      If Value Then
        SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_VISIBLE) = "1"
      Else
        SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_VISIBLE) = "0"
      End If
    End Set
  End Property

  ''' <summary>
  ''' The Fast PLC error defaults to X "34" and Y "13", above the Fast logging error at 34 and 41.
  ''' </summary>
  Public Property PLCErrorFastLeft() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_LEFT)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_LEFT) = Value
    End Set
  End Property

  Public Property PLCErrorFastTop() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_TOP)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_TOP) = Value
    End Set
  End Property

  ''' <summary>
  ''' The default size is "1".
  ''' </summary>
  Public Property PLCErrorFastSize() As String
    Get
      Return SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_SIZE)
    End Get
    Set(ByVal Value As String)
      SystemDataManager.Instance.FZ_Main(PLCERROR_FAST_SIZE) = Value
    End Set
  End Property

  ''' <summary>
  ''' Each of the 68 keys is passed exactly once, together with its default text, to the manager's
  ''' SetDefaultPanDASetting, and what the manager does with a pair is decided there. Visibility
  ''' defaults are given as the literal "1", the same text the Boolean setters write. These values
  ''' match those in Load key for key, so changing a default means changing both lists.
  ''' </summary>
  Public Sub SetDefaultPanDASetting()
    SystemDataManager.Instance.SetDefaultPanDASetting(JUDGERESULT_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(JUDGERESULT_LEFT, "4")
    SystemDataManager.Instance.SetDefaultPanDASetting(JUDGERESULT_TOP, "3")
    SystemDataManager.Instance.SetDefaultPanDASetting(JUDGERESULT_SIZE, "2")

    SystemDataManager.Instance.SetDefaultPanDASetting(TRANMODE_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANMODE_LEFT, "140")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANMODE_TOP, "8")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANMODE_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(TRANTIME_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANTIME_LEFT, "170")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANTIME_TOP, "38")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANTIME_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(SCENEGROUP_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENEGROUP_LEFT, "525")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENEGROUP_TOP, "9")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENEGROUP_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(SCENE_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENE_LEFT, "610")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENE_TOP, "42")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENE_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(ERROR_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(ERROR_LEFT, "140")
    SystemDataManager.Instance.SetDefaultPanDASetting(ERROR_TOP, "9")
    SystemDataManager.Instance.SetDefaultPanDASetting(ERROR_SIZE, "1")


    ' The Fast defaults follow the standard ones and cover five of the same elements; elapsed time
    ' has no Fast entry.
    SystemDataManager.Instance.SetDefaultPanDASetting(JUDGERESULT_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(JUDGERESULT_FAST_LEFT, "6")
    SystemDataManager.Instance.SetDefaultPanDASetting(JUDGERESULT_FAST_TOP, "0")
    SystemDataManager.Instance.SetDefaultPanDASetting(JUDGERESULT_FAST_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(TRANMODE_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANMODE_FAST_LEFT, "60")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANMODE_FAST_TOP, "8")
    SystemDataManager.Instance.SetDefaultPanDASetting(TRANMODE_FAST_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(SCENEGROUP_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENEGROUP_FAST_LEFT, "525")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENEGROUP_FAST_TOP, "9")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENEGROUP_FAST_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(SCENE_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENE_FAST_LEFT, "610")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENE_FAST_TOP, "42")
    SystemDataManager.Instance.SetDefaultPanDASetting(SCENE_FAST_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(ERROR_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(ERROR_FAST_LEFT, "34")
    SystemDataManager.Instance.SetDefaultPanDASetting(ERROR_FAST_TOP, "41")
    SystemDataManager.Instance.SetDefaultPanDASetting(ERROR_FAST_SIZE, "1")

    ' The image-mode defaults all use X "193" and size "0", with Y stepping 3, 23, 43 and 62.
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE0_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE0_FAST_LEFT, "193")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE0_FAST_TOP, "3")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE0_FAST_SIZE, "0")

    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE1_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE1_FAST_LEFT, "193")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE1_FAST_TOP, "23")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE1_FAST_SIZE, "0")

    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE2_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE2_FAST_LEFT, "193")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE2_FAST_TOP, "43")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE2_FAST_SIZE, "0")

    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE3_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE3_FAST_LEFT, "193")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE3_FAST_TOP, "62")
    SystemDataManager.Instance.SetDefaultPanDASetting(IMAGE3_FAST_SIZE, "0")

    ' Here the PLC error pairs come last, whereas Load writes the standard PLC values right after
    ' the logging error. The order differs between the two lists even though the values are the
    ' same.
    SystemDataManager.Instance.SetDefaultPanDASetting(PLCERROR_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(PLCERROR_LEFT, "140")
    SystemDataManager.Instance.SetDefaultPanDASetting(PLCERROR_TOP, "39")
    SystemDataManager.Instance.SetDefaultPanDASetting(PLCERROR_SIZE, "1")

    SystemDataManager.Instance.SetDefaultPanDASetting(PLCERROR_FAST_VISIBLE, "1")
    SystemDataManager.Instance.SetDefaultPanDASetting(PLCERROR_FAST_LEFT, "34")
    SystemDataManager.Instance.SetDefaultPanDASetting(PLCERROR_FAST_TOP, "13")
    SystemDataManager.Instance.SetDefaultPanDASetting(PLCERROR_FAST_SIZE, "1")

  End Sub

  ''' <summary>
  ''' Load resets the store and writes all 68 keys with the same values as SetDefaultPanDASetting,
  ''' using the properties so that flags go through the Boolean setters. It then calls the manager's
  ''' own Load.
  ''' </summary>
  Public Sub Load()
    '一旦クリアする
    SystemDataManager.Instance.Clear()

    ' Assigning True through the property stores "1", the same text that SetDefaultPanDASetting
    ' passes for this key.
    Me.JudgeResultVisible = True '判定結果の表示有無
    Me.JudgeResultLeft = "4" '判定結果の位置[X]
    Me.JudgeResultTop = "3" '判定結果の位置[Y]
    Me.JudgeResultSize = "2" '判定結果の表示サイズ
    Me.TranModeVisible = True '運転中の表示有無
    Me.TranModeLeft = "140" '運転中の位置[X]
    Me.TranModeTop = "8" '運転中の位置[Y]
    Me.TranModeSize = "1" '運転中の表示サイズ
    Me.TranTimeVisible = True '経過時間の表示有無
    Me.TranTimeLeft = "170" '経過時間の位置[X]
    Me.TranTimeTop = "38" '経過時間の位置[Y]
    Me.TranTimeSize = "1" '経過時間の表示サイズ
    Me.SceneGroupVisible = True 'シーングループの表示有無
    Me.SceneGroupLeft = "525" 'シーングループの位置[X]
    Me.SceneGroupTop = "9" 'シーングループの位置[Y]
    Me.SceneGroupSize = "1" 'シーングループの表示サイズ
    Me.SceneVisible = True 'シーンNoの表示有無
    Me.SceneLeft = "610" 'シーンNoの位置[X]
    Me.SceneTop = "42" 'シーンNoの位置[Y]
    Me.SceneSize = "1" 'シーンNoの表示サイズ
    Me.ErrorVisible = True 'ロギングエラーの表示有無
    Me.ErrorLeft = "140" 'ロギングエラーの位置[X]
    Me.ErrorTop = "9" 'ロギングエラーの位置[Y]
    Me.ErrorSize = "1" 'ロギングエラーの表示サイズ
    ' The standard PLC error values are written here, in the standard block, rather than at the
    ' end as in SetDefaultPanDASetting.
    Me.PLCErrorVisible = True 'PLCエラーの表示有無
    Me.PLCErrorLeft = "140" 'PLCエラーの位置[X]
    Me.PLCErrorTop = "39" 'PLCエラーの位置[Y]
    Me.PLCErrorSize = "1" 'PLCエラーの表示サイズ

    ' The Fast values start here. Every Fast key has its own assignment, because the standard
    ' assignments above never touch the Fast entries.
    Me.JudgeResultFastVisible = True '判定結果(Fast)の表示有無
    Me.JudgeResultFastLeft = "6" '判定結果(Fast)の位置[X]
    Me.JudgeResultFastTop = "0" '判定結果(Fast)の位置[Y]
    Me.JudgeResultFastSize = "1" '判定結果(Fast)の表示サイズ

    Me.TranModeFastVisible = True '運転中(Fast)の表示有無
    Me.TranModeFastLeft = "60" '運転中(Fast)の位置[X]
    Me.TranModeFastTop = "8" '運転中(Fast)の位置[Y]
    Me.TranModeFastSize = "1" '運転中(Fast)の表示サイズ

    Me.SceneGroupFastVisible = True 'シーングループ(Fast)の表示有無
    Me.SceneGroupFastLeft = "525" 'シーングループ(Fast)の位置[X]
    Me.SceneGroupFastTop = "9" 'シーングループ(Fast)の位置[Y]
    Me.SceneGroupFastSize = "1" 'シーングループ(Fast)の表示サイズ

    Me.SceneFastVisible = True 'シーンNo(Fast)の表示有無
    Me.SceneFastLeft = "610" 'シーンNo(Fast)の位置[X]
    Me.SceneFastTop = "42" 'シーンNo(Fast)の位置[Y]
    Me.SceneFastSize = "1" 'シーンNo(Fast)の表示サイズ

    Me.ErrorFastVisible = True 'ロギングエラー(Fast)の表示有無
    Me.ErrorFastLeft = "34" 'ロギングエラー(Fast)の位置[X]
    Me.ErrorFastTop = "41" 'ロギングエラー(Fast)の位置[Y]
    Me.ErrorFastSize = "1" 'ロギングエラー(Fast)の表示サイズ

    Me.PLCErrorFastVisible = True 'PLCエラー(Fast)の表示有無
    Me.PLCErrorFastLeft = "34" 'PLCエラー(Fast)の位置[X]
    Me.PLCErrorFastTop = "13" 'PLCエラー(Fast)の位置[Y]
    Me.PLCErrorFastSize = "1" 'PLCエラー(Fast)の表示サイズ

    ' The image-mode assignments write the only entries with a default size of "0".
    Me.Image0FastVisible = True '画像取り込みモード0(Fast)の表示有無
    Me.Image0FastLeft = "193" '画像取り込みモード0(Fast)の位置[X]
    Me.Image0FastTop = "3" '画像取り込みモード0(Fast)の位置[Y]
    Me.Image0FastSize = "0" '画像取り込みモード0(Fast)の表示サイズ

    Me.Image1FastVisible = True '画像取り込みモード1(Fast)の表示有無
    Me.Image1FastLeft = "193" '画像取り込みモード1(Fast)の位置[X]
    Me.Image1FastTop = "23" '画像取り込みモード1(Fast)の位置[Y]
    Me.Image1FastSize = "0" '画像取り込みモード1(Fast)の表示サイズ

    Me.Image2FastVisible = True '画像取り込みモード2(Fast)の表示有無
    Me.Image2FastLeft = "193" '画像取り込みモード2(Fast)の位置[X]
    Me.Image2FastTop = "43" '画像取り込みモード2(Fast)の位置[Y]
    Me.Image2FastSize = "0" '画像取り込みモード2(Fast)の表示サイズ

    Me.Image3FastVisible = True '画像取り込みモード3(Fast)の表示有無
    Me.Image3FastLeft = "193" '画像取り込みモード3(Fast)の位置[X]
    Me.Image3FastTop = "62" '画像取り込みモード3(Fast)の位置[Y]
    Me.Image3FastSize = "0" '画像取り込みモード3(Fast)の表示サイズ

    ' The manager's Load runs only after every key has been given its default. How it combines
    ' stored data with those values is decided inside the manager.
    SystemDataManager.Instance.Load()
  End Sub

  ''' <summary>
  ''' Save only forwards to the manager. The properties write straight into FZ_Main, so any change
  ''' made through a setter is already there when Save runs.
  ''' </summary>
  Public Sub Save()
    SystemDataManager.Instance.Save()
  End Sub

End Class
