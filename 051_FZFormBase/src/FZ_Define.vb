''' <summary>
''' Values the setup programs' designers assign to control properties.
''' </summary>
Public Class FZ_Define

    ''' <summary>
    ''' Unit category a UnitComboBox lists; the other designers assign 0 for a list of every unit.
    ''' </summary>
    Public Enum CATEGORY As Integer
        CATEGORY_ALL = 0
    End Enum

End Class

''' <summary>
''' How a FigureSetControl draws a circle; the other designers assign 0 for the plain circle line.
''' </summary>
Public Enum ImageCircleMode As Integer
    LineCircle = 0
End Enum
