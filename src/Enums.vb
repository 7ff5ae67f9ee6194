''' <summary>
''' Button-set choices, OK only or OK and Cancel, plus a double-or-integer number type.
''' </summary>
Public Enum ValidateBaseButtons
    OKOnly = 1
    OKCancel = 2
End Enum

Public Enum enmNumberTextValueType
    nmDouble
    nmInteger
End Enum
