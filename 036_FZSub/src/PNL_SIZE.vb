''' <summary>
''' Two size states: MIN has value 0 and MAX has value 1.
''' </summary>
Friend Enum PNL_SIZE
    [MIN]
    MAX
End Enum
