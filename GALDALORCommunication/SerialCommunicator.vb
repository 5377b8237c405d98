Imports System.IO
Imports System.IO.Ports
Imports DALRITRO.Logger

''' <summary>
''' Result codes of SerialCommunicator in ReturnValue.Code. GetFirmwareVersion, on success,
''' carries the device type there instead.
''' </summary>
Public Enum Return_Code
    SUCCESS = 0
    TIMEOUT = 1
    BAD_CRC = 2
    ABORTED = 3
    FAILED = 4
End Enum

''' <summary>
''' The program's link to the panel: every call goes through ModBusGaldalor and its ModBus
''' protocol object. Beside ModBusGaldalor's map it uses these registers:
''' coils 2 end configuration, 3 back to SCADA, 4 reset event log, 5 erase flash;
''' holding 801 new password, 810-815 date (year, month, day, hour, minute, second),
''' 900 file mode (one register: open that file for reading; with size high and low words at
''' 901-902: open it for writing), 910 and up file data, two bytes a register high byte first;
''' input 802 mode (3 means not configured), 803-806 firmware code, hardware version, protocol,
''' version (major * 256 + minor), 500-531 the event log record chosen at holding 500,
''' 900-901 size of the file open for reading, 910 and up its next bytes.
''' Each call reports its failure in ReturnValue and through CommEvent, and tries once more after
''' a timeout or a bad CRC.
''' </summary>
Public Class SerialCommunicator
    Public Const RECORD_SIZE As Integer = 64
    Public Const NUM_RECORDS As Integer = 4000

    Const COIL_END_CONFIG As Integer = 2
    Const COIL_BACK_TO_SCADA As Integer = 3
    Const COIL_RESET_EVENT_LOG As Integer = 4
    Const COIL_ERASE_FLASH As Integer = 5
    Const REG_NEW_PASSWORD As Integer = 801
    Const REG_MODE As Integer = 802
    Const REG_FIRMWARE As Integer = 803
    Const REG_DATE As Integer = 810
    Const REG_EVENT_RECORD As Integer = 500
    Const REG_FILE As Integer = 900
    Const REG_FILE_DATA As Integer = 910
    Const CHUNK_REGS As Integer = 120
    Const ATTEMPTS As Integer = 2

    Public Enum CommEvtType
        Err
        OK
        Info
        Warning
    End Enum

    Public Event CommEvent(ByVal evtType As CommEvtType, ByVal description As String, ByVal retry As Boolean)
    Public Event ProgressChanged(ByVal progress As Integer, ByVal total As Integer, ByRef cancel As Boolean)

    Dim _logger As Logger
    Dim _mbg As ModBusGaldalor
    Dim _retVal As New CommunicationReturnValue

    Public Shared Function GetInstance(ByVal logger As Logger, ByVal cpuType As Integer) As SerialCommunicator
        Dim sc As New SerialCommunicator
        sc._logger = logger
        Globali.CPU_TYPE = cpuType
        Return sc
    End Function

    Public ReadOnly Property ReturnValue() As CommunicationReturnValue
        Get
            Return _retVal
        End Get
    End Property

    ''' <summary>
    ''' settings is "baud|parity|databits|stopbits", for example "115200|N|8|1".
    ''' </summary>
    Public Function Open(ByVal portNumber As Integer, ByVal settings As String) As Boolean
        Return Exchange("Open COM" & portNumber, Sub()
                                                     Dim p As String() = settings.Split("|"c)
                                                     Dim par As Parity = Parity.None
                                                     Select Case p(1).ToUpper
                                                         Case "E" : par = Parity.Even
                                                         Case "O" : par = Parity.Odd
                                                         Case "M" : par = Parity.Mark
                                                         Case "S" : par = Parity.Space
                                                     End Select
                                                     Dim sb As StopBits = IIf(p(3) = "2", StopBits.Two, IIf(p(3) = "1.5", StopBits.OnePointFive, StopBits.One))
                                                     _mbg = New ModBusGaldalor(portNumber, CInt(p(0)), par, CInt(p(2)), sb)
                                                     _mbg.Open()
                                                 End Sub)
    End Function

    Public Sub Close()
        If _mbg IsNot Nothing Then _mbg.Close()
    End Sub

    Public Function Login(ByVal password As String) As Boolean
        Return Exchange("Login", Sub() _mbg.Login(password))
    End Function

    Public Function Logout() As Boolean
        Return Exchange("Logout", Sub() _mbg.Logout())
    End Function

    Public Function ChangeSerialPwd(ByVal newPassword As String) As Boolean
        Return Exchange("Change password", Sub() _mbg.BaseProtocol.WriteSingleRegister(_mbg.SlaveAddress, REG_NEW_PASSWORD, CInt(newPassword)))
    End Function

    Public Function ConfigMode() As Boolean
        Return Exchange("Config mode", Sub() _mbg.EnterConfigMode())
    End Function

    Public Function EndConfig() As Boolean
        Return Coil("End config", COIL_END_CONFIG)
    End Function

    Public Function BackToSCADA() As Boolean
        Return Coil("Back to SCADA", COIL_BACK_TO_SCADA)
    End Function

    Public Function ResetEventLog() As Boolean
        Return Coil("Reset event log", COIL_RESET_EVENT_LOG)
    End Function

    Public Function EraseFlash() As Boolean
        Return Coil("Erase flash", COIL_ERASE_FLASH)
    End Function

    ''' <summary>
    ''' The panel's mode, 3 when it holds no configuration; -1 when it could not be read.
    ''' </summary>
    Public Function GetMode() As Integer
        Dim mode As Integer = -1
        Exchange("Get mode", Sub() mode = _mbg.BaseProtocol.ReadInputRegister(_mbg.SlaveAddress, REG_MODE))
        Return mode
    End Function

    ''' <summary>
    ''' Reads the panel's firmware code and finds its row (CodFw) in lkp_TipiCentrale: Code gets
    ''' the code, HwVersion and Protocol the panel's values, StrVal the model and version.
    ''' </summary>
    Public Function GetFirmwareVersion(ByVal tipiCentrale As DataTable) As Boolean
        Dim fw As UInt16() = Nothing
        If Not Exchange("Get firmware version", Sub() fw = _mbg.BaseProtocol.ReadInputRegisters(_mbg.SlaveAddress, REG_FIRMWARE, 4)) Then Return False
        For Each row As DataRow In tipiCentrale.Rows
            If row("CodFw").ToString.Trim = fw(0).ToString Then
                _retVal.Code = fw(0)
                _retVal.HwVersion = fw(1)
                _retVal.Protocol = fw(2)
                _retVal.StrVal = row("DescTipoCent").ToString & " firmware " & (fw(3) >> 8) & "." & (fw(3) And 255) & " hardware " & fw(1)
                Return True
            End If
        Next
        Fail("Get firmware version: unknown device type " & fw(0), Return_Code.FAILED, False)
        Return False
    End Function

    Public Function SetDate(ByVal d As Date) As Boolean
        Return Exchange("Set date", Sub() _mbg.BaseProtocol.WriteMultipleRegisters(_mbg.SlaveAddress, REG_DATE, New UInt16() {d.Year, d.Month, d.Day, d.Hour, d.Minute, d.Second}))
    End Function

    Public Function SendFile(ByVal ftm As FileTransferMode, ByVal path As String) As Boolean
        Return Exchange("Send " & ftm.ToString & " file", Sub()
                                                              Dim data As Byte() = File.ReadAllBytes(path)
                                                              Dim mb As ModBus = _mbg.BaseProtocol
                                                              mb.WriteMultipleRegisters(_mbg.SlaveAddress, REG_FILE, New UInt16() {ftm, data.Length >> 16, data.Length And 65535})
                                                              For pos As Integer = 0 To data.Length - 1 Step 2 * CHUNK_REGS
                                                                  Dim n As Integer = Math.Min(2 * CHUNK_REGS, data.Length - pos)
                                                                  Dim regs((n + 1) \ 2 - 1) As UInt16
                                                                  For k As Integer = 0 To n - 1
                                                                      regs(k \ 2) = regs(k \ 2) Or CUShort(data(pos + k)) << IIf(k Mod 2 = 0, 8, 0)
                                                                  Next
                                                                  mb.WriteMultipleRegisters(_mbg.SlaveAddress, REG_FILE_DATA, regs)
                                                                  Progress(pos + n, data.Length)
                                                              Next
                                                          End Sub)
    End Function

    ''' <summary>
    ''' Writes size bytes of the panel's file to path; with size 0 the panel tells the size.
    ''' </summary>
    Public Function ReceiveFile(ByVal ftm As FileTransferMode, ByVal path As String, ByVal size As Integer) As Boolean
        Return Exchange("Receive " & ftm.ToString & " file", Sub()
                                                                 Dim mb As ModBus = _mbg.BaseProtocol
                                                                 mb.WriteSingleRegister(_mbg.SlaveAddress, REG_FILE, ftm)
                                                                 Dim total As Integer = size
                                                                 If total <= 0 Then
                                                                     Dim r As UInt16() = mb.ReadInputRegisters(_mbg.SlaveAddress, REG_FILE, 2)
                                                                     total = CInt(r(0)) << 16 Or r(1)
                                                                 End If
                                                                 Using fs As New FileStream(path, FileMode.Create)
                                                                     For pos As Integer = 0 To total - 1 Step 2 * CHUNK_REGS
                                                                         Dim n As Integer = Math.Min(2 * CHUNK_REGS, total - pos)
                                                                         WriteRegisters(fs, mb.ReadInputRegisters(_mbg.SlaveAddress, REG_FILE_DATA, (n + 1) \ 2), n)
                                                                         Progress(pos + n, total)
                                                                     Next
                                                                 End Using
                                                             End Sub)
    End Function

    ''' <summary>
    ''' The number of records in the panel's event log; 0 when it could not be read.
    ''' </summary>
    Public Function GetEventLogSize() As Integer
        Dim n As Integer = 0
        Exchange("Get event log size", Sub() n = _mbg.GetEventCounter())
        Return n
    End Function

    ''' <summary>
    ''' Writes the newest numRecords records of the event log to path, oldest first, RECORD_SIZE
    ''' bytes each and no header.
    ''' </summary>
    Public Function DownloadEventLog(ByVal numRecords As Integer, ByVal path As String) As Boolean
        Return Exchange("Download event log", Sub()
                                                  Dim count As Integer = _mbg.GetEventCounter()
                                                  Dim first As Integer = Math.Max(0, count - numRecords)
                                                  Using fs As New FileStream(path, FileMode.Create)
                                                      For id As Integer = first To count - 1
                                                          _mbg.SelectEventLogRecord(id)
                                                          WriteRegisters(fs, _mbg.BaseProtocol.ReadInputRegisters(_mbg.SlaveAddress, REG_EVENT_RECORD, RECORD_SIZE \ 2), RECORD_SIZE)
                                                          Progress((id - first + 1) * RECORD_SIZE, (count - first) * RECORD_SIZE)
                                                      Next
                                                  End Using
                                              End Sub)
    End Function

    Private Function Coil(ByVal what As String, ByVal address As Integer) As Boolean
        Return Exchange(what, Sub() _mbg.BaseProtocol.WriteSingleCoil(_mbg.SlaveAddress, address, ModBus.CoilStatus.CoilOn))
    End Function

    Private Sub WriteRegisters(ByVal fs As Stream, ByVal regs As UInt16(), ByVal count As Integer)
        For k As Integer = 0 To count - 1
            fs.WriteByte(IIf(k Mod 2 = 0, regs(k \ 2) >> 8, regs(k \ 2) And 255))
        Next
    End Sub

    Private Sub Progress(ByVal done As Integer, ByVal total As Integer)
        Dim cancel As Boolean = False
        RaiseEvent ProgressChanged(done, total, cancel)
        If cancel Then Throw New OperationCanceledException("Aborted")
    End Sub

    ''' <summary>
    ''' Runs work, once more after a timeout or a bad CRC. ReturnValue is reset first and gets
    ''' the failure; True when work succeeded.
    ''' </summary>
    Private Function Exchange(ByVal what As String, ByVal work As Action) As Boolean
        _retVal = New CommunicationReturnValue
        For attempt As Integer = 1 To ATTEMPTS
            Try
                work()
                RaiseEvent CommEvent(CommEvtType.OK, what, False)
                Return True
            Catch ex As TimeoutException
                If Not Fail(what & ": " & ex.Message, Return_Code.TIMEOUT, attempt < ATTEMPTS) Then Return False
            Catch ex As InvalidDataException
                If Not Fail(what & ": " & ex.Message, Return_Code.BAD_CRC, attempt < ATTEMPTS) Then Return False
            Catch ex As OperationCanceledException
                Return Fail(what & ": " & ex.Message, Return_Code.ABORTED, False)
            Catch ex As Exception
                Return Fail(what & ": " & ex.Message, Return_Code.FAILED, False)
            End Try
        Next
        Return False
    End Function

    ''' <summary>
    ''' Records a failure in ReturnValue, the log and CommEvent; returns retry.
    ''' </summary>
    Private Function Fail(ByVal description As String, ByVal code As Return_Code, ByVal retry As Boolean) As Boolean
        _retVal.Code = code
        _retVal.Description = description
        If _logger IsNot Nothing Then _logger.Log(LogType.LTError, description, "", "Serial-COM")
        RaiseEvent CommEvent(CommEvtType.Err, description, retry)
        Return retry
    End Function
End Class
