''' <summary>
''' Two-state integer enum; LatchOn is 0, so a zero-initialized value reads as LatchOn.
''' </summary>
Public Enum LatchState As Integer
    LatchOn = 0
    LatchOff = 1
End Enum
