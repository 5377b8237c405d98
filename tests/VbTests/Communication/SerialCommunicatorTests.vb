Imports System.IO
Imports GALDALOR.Communication

''' <summary>
''' SerialCommunicator as the program calls it, against the panel stand-in (stubs/panel).
''' </summary>
Public Class SerialCommunicatorTests
    ''' <summary>
    ''' Pipe-separated settings in the order Open reads them: baud rate, parity letter, data bits,
    ''' stop bits.
    ''' </summary>
    Const SETTINGS As String = "115200|N|8|1"

    Private Shared Function Connect(ByVal panel As PanelStandIn) As SerialCommunicator
        Dim sc As SerialCommunicator = SerialCommunicator.GetInstance(New DALRITRO.Logger.Logger(), 0)
        ' On failure the assert shows ReturnValue.Description, where the communicator leaves its
        ' error text.
        Assert.True(sc.Open(panel.Port, SETTINGS), sc.ReturnValue.Description)
        Return sc
    End Function

    <Fact>
    Public Sub LoginRefusesAWrongPassword()
        Using panel As New PanelStandIn("")
            Dim sc As SerialCommunicator = Connect(panel)
            ' A wrong password gives False and FAILED and leaves login at "0". The right password
            ' then succeeds, so one failed attempt does not block later ones.
            Assert.False(sc.Login("4321"))
            Assert.Equal(Return_Code.FAILED, CType(sc.ReturnValue.Code, Return_Code))
            Assert.Equal("0", panel.State("login"))
            Assert.True(sc.Login("1234"), sc.ReturnValue.Description)
            Assert.Equal(Return_Code.SUCCESS, CType(sc.ReturnValue.Code, Return_Code))
            Assert.Equal("1", panel.State("login"))
            sc.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SentFileComesBackTheSame()
        Using panel As New PanelStandIn("")
            Dim sc As SerialCommunicator = Connect(panel)
            ' An odd length over several chunks.
            Dim data(600) As Byte
            ' 601 bytes from a fixed seed, so every run sends the same data.
            Call New Random(7).NextBytes(data)
            Dim src As String = Path.GetTempFileName(), back As String = Path.GetTempFileName()
            File.WriteAllBytes(src, data)
            ' Sending before Login fails. After login, the panel stores the Zone file as
            ' files/6.bin.
            Assert.False(sc.SendFile(FileTransferMode.Zone, src))
            Assert.True(sc.Login("1234"))
            Assert.True(sc.SendFile(FileTransferMode.Zone, src), sc.ReturnValue.Description)
            Assert.Equal(data, File.ReadAllBytes(Path.Combine(panel.Dir, "files", "6.bin")))
            ' ReceiveFile returns no result, so success is read from ReturnValue.Code being 0.
            sc.ReceiveFile(FileTransferMode.Zone, back, 0)
            Assert.Equal(0, sc.ReturnValue.Code)
            Assert.Equal(data, File.ReadAllBytes(back))
            sc.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EventLogGivesThePanelsRecords()
        ' An upper bound of 3 * RECORD_SIZE - 1 gives exactly three records of bytes.
        Dim log(3 * SerialCommunicator.RECORD_SIZE - 1) As Byte
        Call New Random(3).NextBytes(log)
        ' 4660 is &H1234. With --big-endian it shows in the Log header as &H12, &H34. prepare
        ' writes eventlog.bin before the panel starts.
        Using panel As New PanelStandIn("--signature 4660 --big-endian", Sub(d) File.WriteAllBytes(Path.Combine(d, "eventlog.bin"), log))
            Dim sc As SerialCommunicator = Connect(panel)
            Assert.True(sc.Login("1234"))
            Assert.Equal(3, sc.GetEventLogSize())
            Dim path1 As String = Path.GetTempFileName()
            ' The newest two records, oldest first.
            sc.DownloadEventLog(2, path1)
            Assert.Equal(0, sc.ReturnValue.Code)
            ' Skipping the first record leaves records 2 and 3, the newest two, in the order the
            ' panel holds them.
            Assert.Equal(log.Skip(SerialCommunicator.RECORD_SIZE).ToArray(), File.ReadAllBytes(path1))
            ' The Log file: header (signature, count, 0, 0) and the records.
            sc.ReceiveFile(FileTransferMode.Log, path1, 3 * SerialCommunicator.RECORD_SIZE + 8)
            ' Header: signature &H1234, record count 3 as a big-endian 16-bit value, then four
            ' zero bytes, followed by the raw records.
            Assert.Equal(New Byte() {&H12, &H34, 0, 3, 0, 0, 0, 0}.Concat(log).ToArray(), File.ReadAllBytes(path1))
            ' After the reset the panel reports a count of 0.
            Assert.True(sc.ResetEventLog())
            Assert.Equal(0, sc.GetEventLogSize())
            sc.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ChangedPasswordIsTheOneThatLogsIn()
        Using panel As New PanelStandIn("--password 1111")
            Dim sc As SerialCommunicator = Connect(panel)
            Assert.True(sc.Login("1111"))
            ' After Logout, the old password is refused and the new one logs in, showing the
            ' change was stored by the panel.
            Assert.True(sc.ChangeSerialPwd("2468"), sc.ReturnValue.Description)
            Assert.True(sc.Logout())
            Assert.False(sc.Login("1111"))
            Assert.True(sc.Login("2468"))
            sc.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FirmwareVersionNamesThePanelsModel()
        ' This table has the columns GetFirmwareVersion reads. The panel's firmware code is
        ' matched against CodFw, and DescTipoCent gives the model name in StrVal.
        Dim tipi As New DataTable("lkp_TipiCentrale")
        tipi.Columns.Add("IDTipoCent", GetType(Integer))
        tipi.Columns.Add("DescTipoCent", GetType(String))
        tipi.Columns.Add("CodFw", GetType(String))
        tipi.Rows.Add(1, "Model A", "80")
        tipi.Rows.Add(2, "Model B", "81")
        Using panel As New PanelStandIn("--fw 81 --hw 1 --protocol 30 --version 2.5")
            Dim sc As SerialCommunicator = Connect(panel)
            Assert.True(sc.GetFirmwareVersion(tipi), sc.ReturnValue.Description)
            ' Code carries the firmware code (81) instead of a return code. HwVersion and Protocol
            ' echo --hw and --protocol.
            Assert.Equal(81, sc.ReturnValue.Code)
            Assert.Equal(1, CInt(sc.ReturnValue.HwVersion))
            Assert.Equal(30, CInt(sc.ReturnValue.Protocol))
            Assert.Equal("Model B firmware 2.5 hardware 1", sc.ReturnValue.StrVal)
            ' With the CodFw "81" row gone, the firmware code has no model, and GetFirmwareVersion
            ' returns False.
            tipi.Rows.RemoveAt(1)
            Assert.False(sc.GetFirmwareVersion(tipi))
            sc.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ReplyWithABadCrcIsRefused()
        Using panel As New PanelStandIn("--bad-crc")
            Dim sc As SerialCommunicator = Connect(panel)
            Dim retries As New List(Of Boolean)
            ' Records the retry flag of each Err event raised during the failing call.
            AddHandler sc.CommEvent, Sub(t, d, r) If t = SerialCommunicator.CommEvtType.Err Then retries.Add(r)
            Assert.False(sc.Login("1234"))
            Assert.Equal(Return_Code.BAD_CRC, CType(sc.ReturnValue.Code, Return_Code))
            ' Two Err events: the first flagged as retrying, the last not. So one retry is made
            ' before the call gives up with BAD_CRC.
            Assert.Equal(New Boolean() {True, False}, retries.ToArray())
            sc.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NoPanelIsATimeout()
        Using panel As New PanelStandIn("--no-panel")
            Dim sc As SerialCommunicator = Connect(panel)
            Dim errors As New List(Of String)
            ' Only final errors (retry flag False) are counted. Exactly one is raised, and its
            ' text is the same as ReturnValue.Description.
            AddHandler sc.CommEvent, Sub(t, d, r) If t = SerialCommunicator.CommEvtType.Err And Not r Then errors.Add(d)
            Assert.False(sc.Login("1234"))
            Assert.Equal(Return_Code.TIMEOUT, CType(sc.ReturnValue.Code, Return_Code))
            Assert.Equal(1, errors.Count)
            Assert.Equal(sc.ReturnValue.Description, errors(0))
            ' With no panel answering, GetMode gives -1.
            Assert.Equal(-1, sc.GetMode())
            sc.Close()
        End Using
    End Sub
End Class
