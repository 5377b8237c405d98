''' <summary>
''' Names the kinds of file transfer with fixed numbers; 3 and 5 are skipped, so existing values
''' must not shift.
''' </summary>
Public Enum FileTransferMode
    ToDefine = 0
    ModRelay = 1
    Settings = 2
    Log = 4
    Zone = 6
    Gas = 7
    ModInput = 8
    Detectors = 9
    Events = 10
    Relay = 11
    Config = 12
End Enum
