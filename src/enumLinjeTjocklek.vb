''' <summary>
''' Three members whose underlying integers are 1, 3 and 5, not consecutive numbers.
''' </summary>
Public Enum enumLinjeTjocklek
    efin = 1
    etjock = 3
    egrov = 5
End Enum
