''' <summary>
''' Identifies the repeated up/down action the polling timer performs; None means idle.
''' </summary>
Friend Enum FUNC_TIMER As Integer
    None = 0
    SelectUp = 1
    SelectDown = 2
    SearchUp = 3
    SearchDown = 4
    MoveUp = 5
    MoveDown = 6
End Enum
