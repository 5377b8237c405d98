' Panel stand-in (stubs/panel): plays the gas-detection control panel on the far end of a pty
' pair, answering Modbus RTU as slave with ModBusGaldalor's registers and the ones
' SerialCommunicator adds. Started by start-panel.sh; README.md names its options and folder.
Imports System.IO

Module Panel
    Class Refused
        Inherits Exception
        Public Code As Byte
        Sub New(ByVal c As Byte)
            Code = c
        End Sub
    End Class

    Dim dir As String
    Dim slave As Integer = 1, password As Integer = 1234, mode As Integer = -1, status As Integer = 1
    Dim fw As Integer = 110, hw As Integer = 1, protocol As Integer = 29, version As Integer = &H100, signature As Integer = &H4753
    Dim badCrc As Boolean, bigEndian As Boolean, loggedIn As Boolean, dateSet As String = ""
    Dim holding(1023) As UInt16, inputs(1023) As UInt16
    Dim events As New List(Of Byte())
    Dim readFile As Byte() = {}, readPos As Integer
    Dim upload As MemoryStream, uploadMode As Integer, uploadSize As Integer

    Sub Main(ByVal args As String())
        dir = args(1)
        For i As Integer = 2 To args.Length - 1
            Select Case args(i)
                Case "--bad-crc" : badCrc = True
                Case "--big-endian" : bigEndian = True
                Case "--password" : i += 1 : password = CInt(args(i))
                Case "--mode" : i += 1 : mode = CInt(args(i))
                Case "--status" : i += 1 : status = CInt(args(i))
                Case "--fw" : i += 1 : fw = CInt(args(i))
                Case "--hw" : i += 1 : hw = CInt(args(i))
                Case "--protocol" : i += 1 : protocol = CInt(args(i))
                Case "--version" : i += 1 : version = CInt(args(i).Split("."c)(0)) * 256 + CInt(args(i).Split("."c)(1))
                Case "--signature" : i += 1 : signature = CInt(args(i))
                Case "--slave" : i += 1 : slave = CInt(args(i))
            End Select
        Next
        Directory.CreateDirectory(Path.Combine(dir, "files"))
        Dim log As String = Path.Combine(dir, "eventlog.bin")
        If File.Exists(log) Then
            Dim b As Byte() = File.ReadAllBytes(log)
            For p As Integer = 0 To b.Length - 64 Step 64
                events.Add(b.Skip(p).Take(64).ToArray())
            Next
        End If
        If mode < 0 Then mode = IIf(File.Exists(FilePath(12)), 0, 3)
        SaveState()

        Using port As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Console.WriteLine("panel ready on " & args(0))
            Dim buf As New List(Of Byte), chunk(1023) As Byte
            Do
                Dim n As Integer = port.Read(chunk, 0, chunk.Length)
                If n <= 0 Then Exit Do
                buf.AddRange(chunk.Take(n))
                Do
                    Dim len As Integer = FrameLength(buf)
                    If len = 0 OrElse buf.Count < len Then Exit Do
                    Dim frame As Byte() = buf.GetRange(0, len).ToArray()
                    buf.RemoveRange(0, len)
                    If Crc(frame, len - 2) <> (frame(len - 2) Or CInt(frame(len - 1)) << 8) Then
                        ' A frame with a bad CRC is ignored, and what follows it with it.
                        buf.Clear()
                        Exit Do
                    End If
                    ' A frame addressed to 0 is dropped here like any other address, unlike a
                    ' Modbus RTU slave, which carries out a broadcast write without replying.
                    If frame(0) <> slave Then Continue Do
                    Dim reply As List(Of Byte) = Answer(frame)
                    SaveState()
                    Dim c As Integer = Crc(reply.ToArray(), reply.Count) Xor IIf(badCrc, &HFFFF, 0)
                    reply.Add(c And 255)
                    reply.Add(c >> 8)
                    port.Write(reply.ToArray(), 0, reply.Count)
                    port.Flush()
                Loop
            Loop
        End Using
    End Sub

    Function FrameLength(ByVal buf As List(Of Byte)) As Integer
        If buf.Count < 2 Then Return 0
        Select Case buf(1)
            Case 4, 5, 6 : Return 8
            Case 16 : Return IIf(buf.Count < 7, 0, 9 + buf(6))
            ' Any function code other than 4, 5, 6 or 16 takes the whole buffer as its frame,
            ' unlike Modbus RTU, where frames are split by the silent gap between them.
            Case Else : Return buf.Count
        End Select
    End Function

    Function Answer(ByVal f As Byte()) As List(Of Byte)
        Dim addr As Integer = f(2) * 256 + f(3)
        ' For an unsupported function code, such as 3, the reply is the frame's first six bytes
        ' echoed back, unlike a Modbus slave, which answers exception 1.
        Dim reply As New List(Of Byte)(f.Take(6))
        Try
            Select Case f(1)
                Case 4
                    Dim count As Integer = f(4) * 256 + f(5)
                    ' The count is not limited to 125 registers, unlike Modbus, which refuses a
                    ' larger count with exception 3.
                    reply = New List(Of Byte) From {f(0), 4, 2 * count}
                    For Each r As UInt16 In ReadInputs(addr, count)
                        reply.Add(r >> 8)
                        reply.Add(r And 255)
                    Next
                Case 5
                    ' Only the high byte of the value is checked: FF with any low byte sets the
                    ' coil, and any other value is echoed with no effect, whereas Modbus accepts
                    ' only FF00 or 0000 and answers any other value with exception 3.
                    If f(4) = 255 Then Coil(addr)
                Case 6
                    WriteHolding(addr, New UInt16() {f(4) * 256 + f(5)})
                Case 16
                    Dim values(f(4) * 256 + f(5) - 1) As UInt16
                    For i As Integer = 0 To values.Length - 1
                        values(i) = f(7 + 2 * i) * 256 + f(8 + 2 * i)
                    Next
                    WriteHolding(addr, values)
            End Select
        Catch ex As Refused
            reply = New List(Of Byte) From {f(0), f(1) Or 128, ex.Code}
        End Try
        Return reply
    End Function

    Sub NeedLogin()
        If Not loggedIn Then Throw New Refused(4)
    End Sub

    Sub Coil(ByVal addr As Integer)
        Select Case addr
            Case 0 : mode = 1
            Case 1 : loggedIn = False
            Case 2, 3
                If addr = 2 Then NeedLogin()
                mode = IIf(File.Exists(FilePath(12)), 0, 3)
            Case 4
                NeedLogin()
                events.Clear()
                File.WriteAllBytes(Path.Combine(dir, "eventlog.bin"), New Byte() {})
            Case 5
                NeedLogin()
                For Each f As String In Directory.GetFiles(Path.Combine(dir, "files"))
                    File.Delete(f)
                Next
                If mode <> 1 Then mode = 3
            Case Else : Throw New Refused(2)
        End Select
    End Sub

    Sub WriteHolding(ByVal addr As Integer, ByVal values As UInt16())
        If addr = 800 Then
            loggedIn = (values(0) = password)
            If Not loggedIn Then Throw New Refused(3)
            Return
        End If
        NeedLogin()
        If addr = 910 Then
            ' File data: appended to the file being written, which is stored once complete.
            If upload Is Nothing Then Throw New Refused(4)
            For i As Integer = 0 To 2 * values.Length - 1
                If upload.Length < uploadSize Then upload.WriteByte(IIf(i Mod 2 = 0, values(i \ 2) >> 8, values(i \ 2) And 255))
            Next
            If upload.Length = uploadSize Then StoreUpload()
            Return
        End If
        If addr + values.Length > holding.Length Then Throw New Refused(2)
        Array.Copy(values, 0, holding, addr, values.Length)
        Select Case addr
            Case 801 : password = values(0)
            Case 810 : dateSet = New Date(holding(810), holding(811), holding(812), holding(813), holding(814), holding(815)).ToString("yyyy-MM-dd HH:mm:ss")
            Case 900
                If values.Length = 3 Then
                    uploadMode = values(0)
                    uploadSize = CInt(values(1)) << 16 Or values(2)
                    upload = New MemoryStream
                    If uploadSize = 0 Then StoreUpload()
                Else
                    readFile = FileBytes(values(0))
                    readPos = 0
                End If
        End Select
    End Sub

    Sub StoreUpload()
        File.WriteAllBytes(FilePath(uploadMode), upload.ToArray())
        upload = Nothing
    End Sub

    Function ReadInputs(ByVal addr As Integer, ByVal count As Integer) As UInt16()
        Dim regs(count - 1) As UInt16
        If addr >= 910 Then
            ' File data: the next bytes of the file open for reading, zeros past its end.
            NeedLogin()
            For i As Integer = 0 To 2 * count - 1
                Dim b As Integer = If(readPos + i < readFile.Length, readFile(readPos + i), 0)
                regs(i \ 2) = regs(i \ 2) Or b << IIf(i Mod 2 = 0, 8, 0)
            Next
            readPos += 2 * count
            Return regs
        End If
        For i As Integer = 0 To count - 1
            Dim a As Integer = addr + i
            Select Case a
                Case 500 To 531
                    NeedLogin()
                    If holding(500) >= events.Count Then Throw New Refused(2)
                    Dim rec As Byte() = events(holding(500))
                    regs(i) = CInt(rec(2 * (a - 500))) << 8 Or rec(2 * (a - 500) + 1)
                Case 800 : regs(i) = status
                Case 801 : regs(i) = events.Count
                Case 802 : regs(i) = mode
                Case 803 : regs(i) = fw
                Case 804 : regs(i) = hw
                Case 805 : regs(i) = protocol
                Case 806 : regs(i) = version
                Case 900 : regs(i) = readFile.Length >> 16
                Case 901 : regs(i) = readFile.Length And 65535
                Case Is < inputs.Length : regs(i) = inputs(a)
                Case Else : Throw New Refused(2)
            End Select
        Next
        Return regs
    End Function

    ''' <summary>
    ''' The Log file (mode 4) is made from the event log: a header of signature, record count and
    ''' two zero words in the panel's byte order (little-endian, or big-endian with --big-endian),
    ''' then the records. The others are files/MODE.bin.
    ''' </summary>
    Function FileBytes(ByVal ftm As Integer) As Byte()
        NeedLogin()
        If ftm = 4 Then
            Dim ms As New MemoryStream
            For Each w As Integer In New Integer() {signature, events.Count, 0, 0}
                ms.WriteByte(IIf(bigEndian, w >> 8, w And 255))
                ms.WriteByte(IIf(bigEndian, w And 255, w >> 8))
            Next
            For Each r As Byte() In events
                ms.Write(r, 0, r.Length)
            Next
            Return ms.ToArray()
        End If
        If Not File.Exists(FilePath(ftm)) Then Throw New Refused(2)
        Return File.ReadAllBytes(FilePath(ftm))
    End Function

    Function FilePath(ByVal ftm As Integer) As String
        Return Path.Combine(dir, "files", ftm & ".bin")
    End Function

    Sub SaveState()
        File.WriteAllText(Path.Combine(dir, "state.txt"), "password=" & password & vbLf & "mode=" & mode & vbLf & "login=" & IIf(loggedIn, 1, 0) & vbLf & "date=" & dateSet & vbLf & "events=" & events.Count & vbLf)
    End Sub

    ''' <summary>
    ''' Modbus CRC-16 (reflected polynomial A001, initial FFFF).
    ''' </summary>
    Function Crc(ByVal data As Byte(), ByVal length As Integer) As Integer
        Dim c As Integer = &HFFFF
        For i As Integer = 0 To length - 1
            c = c Xor data(i)
            For k As Integer = 1 To 8
                c = IIf((c And 1) <> 0, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function
End Module
