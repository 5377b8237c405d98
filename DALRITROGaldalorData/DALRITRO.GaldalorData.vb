''' <summary>
''' Lists three relay kinds, numbered implicitly 0 to 2 in declaration order, so reordering them
''' changes their numeric values.
''' </summary>
Public Enum TipoRelayEnum
    RelayDiSensore          ' 0
    RelayDiModulo           ' 1
    RelayGenerico           ' 2
End Enum
