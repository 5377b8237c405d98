''' <summary>
''' Holds a writable, shared CPU_TYPE and two fixed RS232 line speeds, 115200 and 19200.
''' </summary>
Public Module Globali

    Public CPU_TYPE As Integer
    Public Const RS232_SPEED_GALDALOR As Integer = 115200
    Public Const RS232_SPEED_MINI As Integer = 19200

End Module
