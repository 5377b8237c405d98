''' <summary>
''' Chooses between Unicast (0) and Multicast (1) as the mode of a SCADA request.
''' </summary>
Public Enum ScadaRequestMode
    Unicast = 0
    Multicast = 1
End Enum
