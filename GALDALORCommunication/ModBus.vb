Imports System.IO
Imports System.IO.Ports

''' <summary>
''' Modbus RTU master on the SerialPort it is handed. Every request is framed with the Modbus
''' CRC-16 and waits for its reply at most Timeout milliseconds. A missing or short reply throws
''' TimeoutException, a reply with a bad CRC throws InvalidDataException and a slave's exception
''' reply throws IOException naming the exception code, so ModBusGaldalor's callers see them.
''' </summary>
Public Class ModBus
    Public Enum CoilStatus
        CoilOn
        CoilOff
    End Enum

    Dim _sp As SerialPort
    Dim _timeout As Integer = 500

    Public Property SerialPort() As SerialPort
        Get
            Return _sp
        End Get
        Set(ByVal value As SerialPort)
            _sp = value
        End Set
    End Property

    ''' <summary>
    ''' Milliseconds a reply may take, counted from the end of the request.
    ''' </summary>
    Public Property Timeout() As Integer
        Get
            Return _timeout
        End Get
        Set(ByVal value As Integer)
            _timeout = value
        End Set
    End Property

    Public Function ReadInputRegister(ByVal slave As Integer, ByVal address As Integer) As UInt16
        Return ReadInputRegisters(slave, address, 1)(0)
    End Function

    Public Function ReadInputRegisters(ByVal slave As Integer, ByVal address As Integer, ByVal count As Integer) As UInt16()
        ' Function 4: the reply is slave, 4, byte count, the registers high byte first, CRC.
        Dim reply As Byte() = Transact(slave, New Byte() {4, address >> 8, address And 255, count >> 8, count And 255}, 5 + 2 * count)
        Dim regs(count - 1) As UInt16
        For i As Integer = 0 To count - 1
            regs(i) = CUShort(reply(3 + 2 * i)) << 8 Or reply(4 + 2 * i)
        Next
        Return regs
    End Function

    Public Sub WriteSingleCoil(ByVal slave As Integer, ByVal address As Integer, ByVal status As CoilStatus)
        ' Function 5: FF00 turns the coil on, 0000 off; the slave echoes the request.
        Dim value As Byte = IIf(status = CoilStatus.CoilOn, 255, 0)
        Transact(slave, New Byte() {5, address >> 8, address And 255, value, 0}, 8)
    End Sub

    Public Sub WriteSingleRegister(ByVal slave As Integer, ByVal address As Integer, ByVal value As UInt16)
        Transact(slave, New Byte() {6, address >> 8, address And 255, value >> 8, value And 255}, 8)
    End Sub

    Public Sub WriteMultipleRegisters(ByVal slave As Integer, ByVal address As Integer, ByVal values As UInt16())
        ' Function 16: address, quantity, byte count, then the values; the reply repeats
        ' address and quantity.
        Dim pdu(5 + 2 * values.Length) As Byte
        pdu(0) = 16
        pdu(1) = address >> 8
        pdu(2) = address And 255
        pdu(3) = values.Length >> 8
        pdu(4) = values.Length And 255
        pdu(5) = 2 * values.Length
        For i As Integer = 0 To values.Length - 1
            pdu(6 + 2 * i) = values(i) >> 8
            pdu(7 + 2 * i) = values(i) And 255
        Next
        Transact(slave, pdu, 8)
    End Sub

    ''' <summary>
    ''' Sends slave, pdu and CRC, then reads a reply of replyLength bytes, or the 5 bytes of an
    ''' exception reply, and checks its address, function and CRC.
    ''' </summary>
    Private Function Transact(ByVal slave As Integer, ByVal pdu As Byte(), ByVal replyLength As Integer) As Byte()
        Dim frame(pdu.Length + 2) As Byte
        frame(0) = slave
        Array.Copy(pdu, 0, frame, 1, pdu.Length)
        Dim crc As UInt16 = Crc16(frame, frame.Length - 2)
        frame(frame.Length - 2) = crc And 255
        frame(frame.Length - 1) = crc >> 8

        _sp.DiscardInBuffer()
        _sp.Write(frame, 0, frame.Length)

        Dim reply(replyLength - 1) As Byte
        Dim need As Integer = replyLength
        Dim got As Integer = 0
        Dim clock As Stopwatch = Stopwatch.StartNew()
        While got < need
            If _sp.BytesToRead > 0 Then
                got += _sp.Read(reply, got, Math.Min(need - got, _sp.BytesToRead))
                ' An exception reply has the function's top bit set and is 5 bytes long.
                If got >= 2 AndAlso (reply(1) And 128) <> 0 Then need = 5
            ElseIf clock.ElapsedMilliseconds > _timeout Then
                Throw New TimeoutException("ModBus: no reply from slave " & slave & " within " & _timeout & " ms")
            Else
                Threading.Thread.Sleep(1)
            End If
        End While

        crc = Crc16(reply, need - 2)
        If reply(need - 2) <> (crc And 255) OrElse reply(need - 1) <> (crc >> 8) Then
            Throw New InvalidDataException("ModBus: reply with a bad CRC")
        End If
        If reply(0) <> slave OrElse (reply(1) And 127) <> pdu(0) Then
            Throw New InvalidDataException("ModBus: reply from another slave or function")
        End If
        If need = 5 AndAlso need < replyLength Then
            Throw New IOException("ModBus: slave " & slave & " refused function " & pdu(0) & " with exception " & reply(2))
        End If
        Return reply
    End Function

    ''' <summary>
    ''' Modbus CRC-16: reflected polynomial A001, initial value FFFF, no final xor. It is sent low
    ''' byte first.
    ''' </summary>
    Private Shared Function Crc16(ByVal data As Byte(), ByVal length As Integer) As UInt16
        Dim c As New CRC()
        c.InitCustom(2, 16, &HA001, False, False, 0, &HFFFF)
        For i As Integer = 0 To length - 1
            c.crcNext(data(i))
        Next
        Return c.crc
    End Function
End Class
