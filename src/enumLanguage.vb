''' <summary>
''' Two selectable values with fixed underlying integers: En is 0, Sv is 1.
''' </summary>
Public Enum enumLanguage
    En = 0
    Sv = 1
End Enum
