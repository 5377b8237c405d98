''' <summary>
''' Panel families as the serial side names them (FormMain's new-configuration links).
''' </summary>
Public Class cSerial
    Public Enum TIPO_CENTRALE As Integer
        GALILEO = 1
    End Enum
End Class
