' Wraps a ModBus object over one serial port to talk to one slave device, turning each named read
' or setting into a request at a fixed register or coil number. The constructor only configures
' the port and hands it to the ModBus object. The port is opened and closed only through Open and
' Close. Writes follow a select-then-change pattern: a Select method writes the target's address,
' usually with the ColdFire value, into the first registers of a block, and that target's Change
' methods write to the registers that follow in the same block. Each request goes to the slave
' address held at the moment of the call, and 32-bit values are split into or joined from two
' 16-bit registers, high word first.
Imports System.IO
Imports System.IO.Ports

Public Class ModBusGaldalor
    ''' <summary>
    ''' Used both as the serial read and write timeout in milliseconds and as the value Logout
    ''' restores on the ModBus object after its longer wait.
    ''' </summary>
    Const DEFAULT_TIMEOUT As Integer = 500

    ''' <summary>
    ''' Protocol object that does every read and write in this class; it is given _sp in the
    ''' constructor and is also exposed through BaseProtocol.
    ''' </summary>
    Dim _mb As New ModBus

    Dim _sp As New SerialPort

    ''' <summary>
    ''' Slave address passed with every request; defaults to 1, and a new value set through
    ''' SlaveAddress applies from the next call on.
    ''' </summary>
    Dim _slaveAddr As Integer

    ''' <summary>
    ''' Appended to each sensor, relay and module Select write and read at the time of that call, so
    ''' changing ColdFire later does not alter a selection already written; defaults to 1.
    ''' </summary>
    Dim _coldfire As Integer

    ''' <summary>
    ''' Builds the port name from the number, so port 3 becomes "COM3"; the port is configured but
    ''' not opened here, and the same SerialPort instance is shared with the ModBus object.
    ''' </summary>
    Public Sub New(ByVal port As Integer, ByVal baudRate As Integer, ByVal parity As Parity, ByVal dataBits As Integer, ByVal stopBits As StopBits)
        _sp.PortName = "COM" & port
        _sp.BaudRate = baudRate
        _sp.Parity = parity
        _sp.DataBits = dataBits
        _sp.StopBits = stopBits
        _sp.ReadTimeout = DEFAULT_TIMEOUT
        _sp.WriteTimeout = DEFAULT_TIMEOUT

        _mb.SerialPort = _sp

        _coldfire = 1
        _slaveAddr = 1
    End Sub

    Public Sub Open()
        ' SerialPort.Open throws if the port is already open or does not exist.
        _sp.Open()
    End Sub

    Public Sub Close()
        _sp.Close()
    End Sub

    Public Property SlaveAddress() As Integer
        Get
            Return _slaveAddr
        End Get
        Set(ByVal value As Integer)
            _slaveAddr = value
        End Set
    End Property

    ''' <summary>
    ''' Gives callers the same ModBus instance, so raw requests made through it share this port and
    ''' its timeouts.
    ''' </summary>
    Public ReadOnly Property BaseProtocol() As ModBus
        Get
            Return _mb
        End Get
    End Property

    Public Sub EnterConfigMode()
        ' Sets coil 0 of the current slave; Logout sets coil 1 the same way.
        _mb.WriteSingleCoil(_slaveAddr, 0, ModBus.CoilStatus.CoilOn)
    End Sub

    Public Property ColdFire() As Integer
        Get
            Return _coldfire
        End Get
        Set(ByVal value As Integer)
            _coldfire = value
        End Set
    End Property

    ''' <summary>
    ''' The register value is converted to the enum without a range check, so a value outside 0 to 2
    ''' comes back as an unnamed enum value.
    ''' </summary>
    Public Function GetSensorAlarmAckStatus() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, 0)
    End Function

    Public Function GetSensorAlarmLog() As Byte()
        ' Reads 14 consecutive input registers starting at 1 and flattens them into 28 bytes; the
        ' fault log uses the same layout starting at 16, right after the fault acknowledge
        ' register at 15.
        Return BuildLogPacket(_mb.ReadInputRegisters(_slaveAddr, 1, 14))
    End Function

    Public Function GetFaultAckStatus() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, 15)
    End Function

    Public Function GetSensorFaultLog() As Byte()
        Return BuildLogPacket(_mb.ReadInputRegisters(_slaveAddr, 16, 14))
    End Function

    Public Function GetSetUnsetStatus() As ModBusGaldalor.SetUnsetStatus
        Return _mb.ReadInputRegister(_slaveAddr, &H1E)
    End Function

    Public Function GetSensorConcentration() As UInt32
        ' The high and low words come from two separate requests, at 0x1F and 0x20, so they can be
        ' read at different moments; for example hi = 1 and lo = 2 give 65536 + 2 = 65538.
        Dim hi As UInt16 = _mb.ReadInputRegister(_slaveAddr, &H1F)
        Dim lo As UInt16 = _mb.ReadInputRegister(_slaveAddr, &H20)
        ' Widening to UInt32 before shifting matters: Visual Basic masks the shift count to the
        ' operand's width, so shifting a UInt16 by 16 would shift by 0.
        Dim conc As UInt32 = CUInt(hi) << 16
        conc += lo

        Return conc
    End Function

    Public Function GetSensorStatus() As ModBusGaldalor.SensorStatus
        ' SensorStatus values are powers of two, so one register can report several conditions at
        ' once, e.g. 5 = 1 + 4 means Fault and Alarm1; test bits with And rather than equality.
        Return _mb.ReadInputRegister(_slaveAddr, &H21)
    End Function

    Public Function GetSensorValuesCount() As Integer
        Return _mb.ReadInputRegister(_slaveAddr, &H22)
    End Function

    Public Function Get_Sensor_EmerAckStatus_ValuesTooDifferent() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, &H23)
    End Function

    Public Function Get_Sensor_SysFaultStatus_ValuesTooDifferent() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, 50)
    End Function

    Public Function Get_Sensor_EmerAckStatus_FaultStatusDifferent() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, 51)
    End Function

    Public Function Get_Sensor_SysFaultStatus_FaultStatusDifferent() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, 66)
    End Function

    Public Function GetRelayFaultAckStatus() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, 100)
    End Function

    ''' <summary>
    ''' No return type is declared, so the register value comes back as Object rather than
    ''' SetUnsetStatus.
    ''' </summary>
    Public Function GetRelaySetUnsetStatus()
        Return _mb.ReadInputRegister(_slaveAddr, 115)
    End Function

    Public Function GetRelayActivationStatus() As UInt16
        Return _mb.ReadInputRegister(_slaveAddr, 116)
    End Function

    Public Function Get_Relay_EmerAckStatus_FaultStatusDifferent() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, 117)
    End Function

    Public Function Get_Relay_SysFaultStatus_FaultStatusDifferent() As ModBusGaldalor.AcknowledgeStatus
        Return _mb.ReadInputRegister(_slaveAddr, 132)
    End Function

    Public Function Get_Module_AckStatusFault(ByVal mt As ModuleType) As ModBusGaldalor.AcknowledgeStatus
        ' AimModule and LoopModule share the 2xx block, and any other type, such as RelayModule,
        ' uses the 3xx block; every module read and write below keeps the same offset within its
        ' block, e.g. 215 versus 315.
        If mt = ModuleType.AimModule OrElse mt = ModuleType.LoopModule Then
            Return _mb.ReadInputRegister(_slaveAddr, 200)
        Else
            Return _mb.ReadInputRegister(_slaveAddr, 300)
        End If
    End Function

    Public Function Get_Module_AckStatusOffline(ByVal mt As ModuleType) As ModBusGaldalor.AcknowledgeStatus
        If mt = ModuleType.AimModule OrElse mt = ModuleType.LoopModule Then
            Return _mb.ReadInputRegister(_slaveAddr, 215)
        Else
            Return _mb.ReadInputRegister(_slaveAddr, 315)
        End If
    End Function

    Public Function Get_Module_SetUnsetStatus(ByVal mt As ModuleType) As ModBusGaldalor.SetUnsetStatus
        If mt = ModuleType.AimModule OrElse mt = ModuleType.LoopModule Then
            Return _mb.ReadInputRegister(_slaveAddr, 230)
        Else
            Return _mb.ReadInputRegister(_slaveAddr, 330)
        End If
    End Function

    Public Function Get_Module_EmerAckStatus_FaultStatusDifferent(ByVal mt As ModuleType) As ModBusGaldalor.AcknowledgeStatus
        If mt = ModuleType.AimModule OrElse mt = ModuleType.LoopModule Then
            Return _mb.ReadInputRegister(_slaveAddr, 237)
        Else
            Return _mb.ReadInputRegister(_slaveAddr, 337)
        End If
    End Function

    Public Function Get_Module_SysFltStatus_FaultStatusDifferent(ByVal mt As ModuleType) As ModBusGaldalor.AcknowledgeStatus
        If mt = ModuleType.AimModule OrElse mt = ModuleType.LoopModule Then
            Return _mb.ReadInputRegister(_slaveAddr, 252)
        Else
            Return _mb.ReadInputRegister(_slaveAddr, 352)
        End If
    End Function

    Public Function Get_Module_EmerAckStatus_OfflineStatusDifferent(ByVal mt As ModuleType) As ModBusGaldalor.AcknowledgeStatus
        If mt = ModuleType.AimModule OrElse mt = ModuleType.LoopModule Then
            Return _mb.ReadInputRegister(_slaveAddr, 253)
        Else
            Return _mb.ReadInputRegister(_slaveAddr, 353)
        End If
    End Function

    Public Function Get_Module_SysFltStatus_OfflineStatusDifferent(ByVal mt As ModuleType) As ModBusGaldalor.AcknowledgeStatus
        If mt = ModuleType.AimModule OrElse mt = ModuleType.LoopModule Then
            Return _mb.ReadInputRegister(_slaveAddr, 268)
        Else
            Return _mb.ReadInputRegister(_slaveAddr, 368)
        End If
    End Function

    Public Function GetSystemStatus() As ModBusGaldalor.SystemStatus
        ' SystemStatus is also bit-coded: 129 = 128 + 1 reports Alarm1 together with Power.
        Return _mb.ReadInputRegister(_slaveAddr, 800)
    End Function

    Public Function GetEventCounter() As Integer
        Return _mb.ReadInputRegister(_slaveAddr, 801)
    End Function

    ''' <summary>
    ''' With an empty array nothing is written, and an empty byte array is returned.
    ''' </summary>
    Private Function BuildLogPacket(ByVal data As UInt16()) As Byte()
        ' Each register is written high byte first, as it comes on the line.
        Dim ms As New MemoryStream
        For Each register As UInt16 In data
            ' Shifting right by 8 leaves at most 255, so the high byte fits; masking with 255
            ' keeps the low byte, e.g. &H1234 gives &H12 then &H34.
            ms.WriteByte(register >> 8)
            ms.WriteByte(register And 255)
        Next

        ' ToArray copies the bytes out, so the returned array stays valid after the stream is
        ' closed.
        Dim packet As Byte() = ms.ToArray()

        ms.Close()

        Return packet
    End Function

    Public Sub SelectSensor(ByVal moduleAddress As Integer, ByVal channelAddress As Integer)
        ' Writes three consecutive registers starting at 0 in one request: module at 0, channel at
        ' 1, ColdFire at 2; the sensor Change methods then write registers 3 to 22. Each value is
        ' converted to UInt16 when the array is built, so one outside 0 to 65535 throws
        ' OverflowException.
        _mb.WriteMultipleRegisters(_slaveAddr, 0, New UInt16() {moduleAddress, channelAddress, _coldfire})
    End Sub

    Public Sub SelectSensorConcentrationType(ByVal conc As Integer)
        _mb.WriteSingleRegister(_slaveAddr, 3, conc)
    End Sub

    Public Sub ChangeSensorSetUnsetStatus(ByVal status As ModBusGaldalor.SetUnsetStatus)
        _mb.WriteSingleRegister(_slaveAddr, 4, status)
    End Sub

    Public Sub ChangeAckAlarmStatus(ByVal status As ModBusGaldalor.AcknowledgeStatus)
        _mb.WriteSingleRegister(_slaveAddr, 5, status)
    End Sub

    Public Sub ChangeSensorAckFaultStatus(ByVal status As ModBusGaldalor.AcknowledgeStatus)
        _mb.WriteSingleRegister(_slaveAddr, 6, status)
    End Sub

    ''' <summary>
    ''' For example 70000 is &amp;H11170, so high = 1 and low = &amp;H1170 = 4464, written to
    ''' registers 7 and 8; the other Alarm and hysteresis setters split the same way at 9, 11, 13,
    ''' 15, 17 and 19.
    ''' </summary>
    Public Sub ChangeAlarm1InstantThreshold(ByVal threshold As UInt32)
        Dim high As UInt16
        Dim low As UInt16

        ' Shift binds tighter than And in Visual Basic, so this is (threshold >> 16) And 65535,
        ' the upper 16 bits.
        high = threshold >> 16 And 65535
        low = 65535 And threshold

        _mb.WriteMultipleRegisters(_slaveAddr, 7, New UInt16() {high, low})
    End Sub

    Public Sub ChangeAlarm2InstantThreshold(ByVal threshold As UInt32)
        Dim high As UInt16
        Dim low As UInt16

        high = threshold >> 16 And 65535
        low = 65535 And threshold

        _mb.WriteMultipleRegisters(_slaveAddr, 9, New UInt16() {high, low})
    End Sub

    Public Sub ChangeAlarm3InstantThreshold(ByVal threshold As UInt32)
        Dim high As UInt16
        Dim low As UInt16

        high = threshold >> 16 And 65535
        low = 65535 And threshold

        _mb.WriteMultipleRegisters(_slaveAddr, 11, New UInt16() {high, low})
    End Sub

    Public Sub ChangeAlarm1AvgThreshold(ByVal threshold As UInt32)
        Dim high As UInt16
        Dim low As UInt16

        high = threshold >> 16 And 65535
        low = 65535 And threshold

        _mb.WriteMultipleRegisters(_slaveAddr, 13, New UInt16() {high, low})
    End Sub

    Public Sub ChangeAlarm2AvgThreshold(ByVal threshold As UInt32)
        Dim high As UInt16
        Dim low As UInt16

        high = threshold >> 16 And 65535
        low = 65535 And threshold

        _mb.WriteMultipleRegisters(_slaveAddr, 15, New UInt16() {high, low})
    End Sub

    Public Sub ChangeAlarm3AvgThreshold(ByVal threshold As UInt32)
        Dim high As UInt16
        Dim low As UInt16

        high = threshold >> 16 And 65535
        low = 65535 And threshold

        _mb.WriteMultipleRegisters(_slaveAddr, 17, New UInt16() {high, low})
    End Sub

    Public Sub ChangeHysteresis(ByVal hysteresis As UInt32)
        Dim high As UInt16
        Dim low As UInt16

        high = hysteresis >> 16 And 65535
        low = 65535 And hysteresis

        _mb.WriteMultipleRegisters(_slaveAddr, 19, New UInt16() {high, low})
    End Sub

    Public Sub ChangeValuesTooDiffAckEmerStatus(ByVal status As Integer)
        _mb.WriteSingleRegister(_slaveAddr, 21, status)
    End Sub

    Public Sub ChangeSensorFaultStatusDiffAckEmerStatus(ByVal status As Integer)
        _mb.WriteSingleRegister(_slaveAddr, 22, status)
    End Sub


    Public Sub SelectRelay(ByVal moduleAddress As Integer, ByVal channelAddress As Integer)
        ' The relay block mirrors the sensor block at 100: module, channel and ColdFire at 100 to
        ' 102, then relay settings at 103 to 110.
        _mb.WriteMultipleRegisters(_slaveAddr, 100, New UInt16() {moduleAddress, channelAddress, _coldfire})
    End Sub

    Public Sub ChangeRelaySetUnsetStatus(ByVal status As ModBusGaldalor.SetUnsetStatus)
        _mb.WriteSingleRegister(_slaveAddr, 103, status)
    End Sub

    Public Sub ChangeRelayAckFaultStatus(ByVal status As Integer)
        _mb.WriteSingleRegister(_slaveAddr, 104, status)
    End Sub

    Public Sub OperateRelay(ByVal active As Boolean)
        ' IIf yields an Object holding 1 or 0, which is then converted for the register write.
        _mb.WriteSingleRegister(_slaveAddr, 105, IIf(active, 1, 0))
    End Sub

    ''' <summary>
    ''' Takes a signed Integer but splits it the same way, high word to 106 and low word to 107;
    ''' e.g. 100000 gives high 1 and low 34464. ChangeDeactDelay uses 108 and 109.
    ''' </summary>
    Public Sub ChangeActDelay(ByVal delay As Integer)
        Dim high As UInt16
        Dim low As UInt16

        high = delay >> 16 And 65535
        low = 65535 And delay

        _mb.WriteMultipleRegisters(_slaveAddr, 106, New UInt16() {high, low})
    End Sub

    Public Sub ChangeDeactDelay(ByVal delay As Integer)
        Dim high As UInt16
        Dim low As UInt16

        high = delay >> 16 And 65535
        low = 65535 And delay

        _mb.WriteMultipleRegisters(_slaveAddr, 108, New UInt16() {high, low})
    End Sub

    Public Sub ChangeRelayFaultStatusDiffAckEmerStatus(ByVal status As Integer)
        _mb.WriteSingleRegister(_slaveAddr, 110, status)
    End Sub

    Public Sub SelectModule(ByVal moduleAddress As Integer, ByVal moduleType As ModuleType)
        ' Module selection is two registers, address then ColdFire, at 200 or 300; the module
        ' Change methods below write offsets 2 to 6 of the same block.
        If moduleType = moduleType.AimModule OrElse moduleType = moduleType.LoopModule Then
            _mb.WriteMultipleRegisters(_slaveAddr, 200, New UInt16() {moduleAddress, _coldfire})
        Else
            _mb.WriteMultipleRegisters(_slaveAddr, 300, New UInt16() {moduleAddress, _coldfire})
        End If
    End Sub

    Public Sub ChangeModuleSetUnsetStatus(ByVal status As ModBusGaldalor.SetUnsetStatus, ByVal moduleType As ModuleType)
        If moduleType = moduleType.AimModule OrElse moduleType = moduleType.LoopModule Then
            _mb.WriteSingleRegister(_slaveAddr, 202, status)
        Else
            _mb.WriteSingleRegister(_slaveAddr, 302, status)
        End If
    End Sub

    Public Sub ChangeModuleAckFaultStatus(ByVal status As ModBusGaldalor.AcknowledgeStatus, ByVal moduleType As ModuleType)
        If moduleType = moduleType.AimModule OrElse moduleType = moduleType.LoopModule Then
            _mb.WriteSingleRegister(_slaveAddr, 203, status)
        Else
            _mb.WriteSingleRegister(_slaveAddr, 303, status)
        End If
    End Sub

    Public Sub ChangeModuleAckOfflineStatus(ByVal status As ModBusGaldalor.AcknowledgeStatus, ByVal moduleType As ModuleType)
        If moduleType = moduleType.AimModule OrElse moduleType = moduleType.LoopModule Then
            _mb.WriteSingleRegister(_slaveAddr, 204, status)
        Else
            _mb.WriteSingleRegister(_slaveAddr, 304, status)
        End If
    End Sub

    Public Sub ChangeModuleFaultStatusDiffAckEmerStatus(ByVal status As ModBusGaldalor.AcknowledgeStatus, ByVal moduleType As ModuleType)
        If moduleType = moduleType.AimModule OrElse moduleType = moduleType.LoopModule Then
            _mb.WriteSingleRegister(_slaveAddr, 205, status)
        Else
            _mb.WriteSingleRegister(_slaveAddr, 305, status)
        End If
    End Sub

    Public Sub ChangeModuleOfflineStatusAckEmerStatus(ByVal status As ModBusGaldalor.AcknowledgeStatus, ByVal moduleType As ModuleType)
        If moduleType = moduleType.AimModule OrElse moduleType = moduleType.LoopModule Then
            _mb.WriteSingleRegister(_slaveAddr, 206, status)
        Else
            _mb.WriteSingleRegister(_slaveAddr, 306, status)
        End If
    End Sub

    Public Sub SelectZone(ByVal zoneId As Integer)
        ' Zone and event-log selection take one register each; the zone status goes to the
        ' register right after, at 401.
        _mb.WriteSingleRegister(_slaveAddr, 400, zoneId)
    End Sub

    Public Sub ChangeZoneSetUnsetStatus(ByVal status As ModBusGaldalor.SetUnsetStatus)
        _mb.WriteSingleRegister(_slaveAddr, 401, status)
    End Sub

    Public Sub SelectEventLogRecord(ByVal recordId As Integer)
        _mb.WriteSingleRegister(_slaveAddr, 500, recordId)
    End Sub

    Public Sub SelectSystemEmergency(ByVal emer As ModBusGaldalor.SystemEmergency)
        ' The emergency block holds the emergency code at 600, the reporting Coldfire at 601 and
        ' the acknowledge status at 602; the fault block at 700 to 702 has the same layout.
        _mb.WriteSingleRegister(_slaveAddr, 600, emer)
    End Sub

    Public Sub SelectColdfireReportingEmergency(ByVal cf As ModBusGaldalor.Coldfires)
        _mb.WriteSingleRegister(_slaveAddr, 601, cf)
    End Sub

    Public Sub ChangeSystemAckEmerStatus(ByVal status As Integer)
        _mb.WriteSingleRegister(_slaveAddr, 602, status)
    End Sub

    Public Sub SelectSystemFault(ByVal sysflt As ModBusGaldalor.SystemFaults)
        _mb.WriteSingleRegister(_slaveAddr, 700, sysflt)
    End Sub

    Public Sub SelectColdfireReportingFault(ByVal cf As ModBusGaldalor.Coldfires)
        _mb.WriteSingleRegister(_slaveAddr, 701, cf)
    End Sub

    Public Sub ChangeSystemAckFaultStatus(ByVal status As Integer)
        _mb.WriteSingleRegister(_slaveAddr, 702, status)
    End Sub

    Public Sub Login(ByVal pwd As String)
        ' CInt parses the text as a number, so a non-numeric password throws InvalidCastException
        ' before anything is sent; "1234" writes 1234 to register 800.
        _mb.WriteSingleRegister(_slaveAddr, 800, CInt(pwd))
    End Sub

    Public Sub Logout()
        ' Raises the ModBus timeout to 10 seconds just for this coil write; afterwards it is set
        ' to 500, not to the value it held before, and if the write throws, the reset line is not
        ' reached.
        _mb.Timeout = 10000
        _mb.WriteSingleCoil(_slaveAddr, 1, ModBus.CoilStatus.CoilOn)
        _mb.Timeout = DEFAULT_TIMEOUT
    End Sub

    ''' <summary>
    ''' Passed to and read from the acknowledge registers as their integer values 0 to 2.
    ''' </summary>
    Public Enum AcknowledgeStatus
        Inactive = 0
        ToBeAcknowledged = 1
        ToBeResetted = 2
    End Enum

    Public Enum SetUnsetStatus
        StatusSet = 0
        StatusUnset = 1
        StatusTest = 2
    End Enum

    Public Enum ModuleType
        AimModule = 0
        LoopModule = 1
        RelayModule = 2
    End Enum

    ''' <summary>
    ''' Taken only by the reporting selectors at 601 and 701; the ColdFire property itself is a
    ''' plain Integer.
    ''' </summary>
    Public Enum Coldfires
        Coldfire1 = 1
        Coldfire2 = 2
    End Enum

    Public Enum SensorStatus
        Fault = 1
        Underscale = 2
        Alarm1 = 4
        Alarm2 = 8
        Alarm3 = 16
        Overrange = 32
        Overscale = 64
        AlarmA = 128
        AlarmB = 256
        AlarmC = 512
    End Enum

    Public Enum SystemStatus
        Power = 1
        Test = 2
        Unset = 4
        Emergency = 8
        SystemFault = 16
        SignalFault = 32
        UnderScale = 64
        Alarm1 = 128
        Alarm2 = 256
        Alarm3 = 512
        Overrange = 1024
    End Enum

    ''' <summary>
    ''' Sequential codes rather than bits: SelectSystemEmergency writes one code at a time to
    ''' register 600.
    ''' </summary>
    Public Enum SystemEmergency
        OtherColdfireNotInitialized = 0
        OtherColdfireNotAcquiring = 1
        OtherColdfireStuckOnAcquisition = 2
        ExternalWatchdogExpired = 3
        Vcc1Low = 4
        Vcc1High = 5
        Vcc2Low = 6
        Vcc2High = 7
        RamDualportError = 8
    End Enum

    ''' <summary>
    ''' Sequential codes as well, written one at a time to register 700 by SelectSystemFault.
    ''' </summary>
    Public Enum SystemFaults
        LoopBroken = 0
        CentralRelay = 1
        SDCardErrore = 2
        RtcNotConnected = 3
        RtcSerialError = 4
        RtcBatteryKo = 5
        RtcInvalidDate = 6
        RamTmpError = 7
        InternalRamError = 8
        SDRAMError = 9
        InternalFlashError = 10
        ExternalFlashError = 11
        BackPanelError = 12
        CpldCpuError = 13
        CpldDataError = 14
    End Enum

End Class
