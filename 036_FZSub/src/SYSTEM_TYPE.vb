''' <summary>
''' Two system kinds: LCD has value 0 and BOX has value 1.
''' </summary>
Friend Enum SYSTEM_TYPE
    LCD
    BOX

End Enum
