''' <summary>
''' 画像表示レイアウト(ImageLayoutSizeMin/Max の添字。0 は未使用)
''' </summary>
Public Enum DISP_NUM
    OneImage = 1    '単画像
    TwoImages = 2   '画像２分割
    FourImages = 3  '画像４分割
    Thumbnail = 4   'サムネイル
End Enum
