' Converts a controller event log into an encrypted XML result. Write looks at the first two bytes
' to choose between two binary record layouts and a line-by-line text format. Every path fills the
' same DataTable, which is added as table "Log" to the dataset loaded from the configuration file.
' That dataset is then written to a temporary XML file and encrypted into the result file. The
' binary readers share one FileStream and read fields big-endian in a fixed order, so the sequence
' of LogRead calls defines each record layout.
Imports DALRITRO.Encryption

Public Class MLogWriter

#Region "Public Methods"

    ''' <summary>
    ''' Returns True only when the whole chain succeeds. Any exception from reading the
    ''' configuration, profile.xml, the log, the event-code file, or from writing or encrypting
    ''' gives False with no detail.
    ''' </summary>
    Public Function Write(ByVal configFileName As String, ByVal logFileName As String, ByVal resultFileName As String) As Boolean
        Try

            '0;evtLOGON  - 1;CpuID    -2;Utente    -3;CLient AebServer 4;evento  - 5; device type    -  devicedesc - AreaID -  ;24/03/2014 11.45;A11
            '1;emergenza -52;cpuID 2 -2;utente    -3;clientAebServer  - 4 ; evento  - 5; device tyoe  - devicedesc -areaID - value ;24/03/2014 11.45;A11
            'Creazione della struttura del dataset decifrato di uscita
            Dim dtLog As New DataTable
            ' The loaders fill this schema by column name, so renaming a column here breaks them
            ' at run time. Columns a loader does not set stay DBNull.
            dtLog.Columns.Add("ID", GetType(Integer))
            dtLog.Columns.Add("EventID", GetType(Integer))
            dtLog.Columns.Add("EventDate", GetType(DateTime))
            dtLog.Columns.Add("EventDesc", GetType(String))
            dtLog.Columns.Add("Value", GetType(String))
            dtLog.Columns.Add("UM", GetType(String))
            dtLog.Columns.Add("CpuID", GetType(Integer))
            dtLog.Columns.Add("UserID", GetType(Integer))
            dtLog.Columns.Add("EventType", GetType(Integer))
            dtLog.Columns.Add("EventTypeDesc", GetType(String))
            dtLog.Columns.Add("DeviceType", GetType(Integer))
            dtLog.Columns.Add("DeviceDesc", GetType(String))
            dtLog.Columns.Add("AreaID", GetType(Integer))
            dtLog.Columns.Add("ModuleAddress", GetType(Integer))
            dtLog.Columns.Add("ChannelAddress", GetType(Integer))
            dtLog.Columns.Add("Loop", GetType(String))

            'Creazione dell'oggetto Dataset del Log
            Dim dsEvt As New obdelia.MultiSystemDataSet
            ' Table "Log" is added to this dataset later, so the configuration must not already
            ' contain a table with that name, or Tables.Add throws and Write returns False.
            dsEvt.ReadXml(configFileName)

            'Carica le impostazioni per trovare la descrizione del device
            Dim dsProfile As New DataSet
            ' Detector data from the profile is used only by the compact binary reader, to fill
            ' UM.
            dsProfile.ReadXml(Configuration.GetApplicationVariable("AppDataPath") & "\profile.xml")

            Dim xmlTempFile As String

            If Me.IsLogBinario(logFileName) Then
                ' CPU_TYPE 2 selects the compact layout with coded descriptions; any other value
                ' uses the full layout, whose device names also depend on CPU_TYPE.
                If CPU_TYPE = 2 Then
                    LoadEventLogMini(dsEvt, dsProfile, dtLog, logFileName)
                Else
                    LoadEventLog(dsEvt, dsProfile, dtLog, logFileName)
                End If
            Else
                'Lettura del contenuto in un oggetto streamreader
                Dim sr As New System.IO.StreamReader(logFileName)
                ' La lettura di un file di log scaricato da U32 (pannello evoluto) in formato testuale.
                ' E' un file di log del tipo .CSV. Va letto riga per riga e popolato nella struttura del dataset.
                Try
                    ' An exception inside this loop ends reading early, but rows already added are
                    ' kept and still written. Finally closes the reader in both cases.
                    While sr.EndOfStream = False
                        Dim Riga As String = sr.ReadLine
                        ' Alcuni campi del dataset compilati successivamente, in fase di rappresentazione del Log
                        ' Vedi ciclo FOR su righe Log per ricerca dati sensore associato (Center Zone Enabled, etc...)
                        CaricaRecordTestuale(dtLog, Riga, dsEvt, dsProfile)
                    End While
                Catch ex As Exception
                Finally
                    sr.Close()
                End Try
            End If

            dtLog.TableName = "Log"
            dsEvt.Tables.Add(dtLog)
            ' The temporary file sits beside the result with a '~' prefix. For example,
            ' C:\out\log.dat gives C:\out\~log.dat.
            xmlTempFile = System.IO.Path.GetDirectoryName(resultFileName) & "\~" & System.IO.Path.GetFileName(resultFileName)

            dsEvt.WriteXml(xmlTempFile)
            ' Only the encrypted file is written at resultFileName; the plain XML stays at the
            ' temporary path.
            DALRITRO.Encryption.Encryption.EncryptFile(xmlTempFile, resultFileName, "ENCRYPTION_KEY_PLACEHOLDER")
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The file starts with four big-endian UInt16 values (8 bytes). The second is the record count
    ''' and the fourth is the ring slot where reading starts. Records are read from consecutive
    ''' slots that wrap modulo NUM_RECORDS. A failure in one record drops only that record.
    ''' </summary>
    Private Sub LoadEventLogMini(ByVal dsCfg As DataSet, ByVal dsProf As DataSet, ByVal dtLog As DataTable, ByVal logFileName As String)
        Dim LogFile = System.IO.File.OpenRead(logFileName)

        LogReadUInt16(LogFile)
        Dim NumRecords = LogReadUInt16(LogFile)
        LogReadUInt16(LogFile)
        Dim LastRecord As Integer = LogReadUInt16(LogFile)

        ' This is loaded outside the per-record Try, so a bad line in the code file ends the whole
        ' load and Write returns False.
        Dim dterrmsg As DataTable = CaricaErroriMini()

        For index = 0 To NumRecords - 1

            Try
                Dim dr As DataRow = dtLog.NewRow

                ' Seeking to every record makes each read independent of how many bytes the
                ' previous record consumed. For example, with LastRecord 5 and index 2, the slot
                ' is 7 Mod NUM_RECORDS, at offset 8 + slot * RECORD_SIZE.
                LogFile.Seek(8 + ((LastRecord + index) Mod GALDALOR.Communication.SerialCommunicator.NUM_RECORDS) * GALDALOR.Communication.SerialCommunicator.RECORD_SIZE, IO.SeekOrigin.Begin)

                dr("EventID") = LogReadUint32(LogFile)

                dr("EventDate") = LogReadDateTime(LogFile)
                Dim errCode As Integer = LogReadUInt16(LogFile)
                ' An event code missing from the table makes (0) throw, so that record is skipped.
                Dim messageRow As DataRow = dterrmsg.Select("id = " & errCode.ToString)(0)
                Dim Lingua As String = My.Application.UICulture.Name
                ' The UI culture name must match a column exactly. "it-IT" picks the Italian text;
                ' any other name, "en-US" included, falls back to "en-EN".
                If dterrmsg.Columns.Contains(Lingua) Then
                    dr("EventDesc") = messageRow(My.Application.UICulture.Name).ToString
                Else
                    dr("EventDesc") = messageRow("en-EN").ToString
                End If
                ' These two bytes are not used. Reading them keeps the stream aligned with the
                ' 8-byte value that follows.
                LogReadByte(LogFile)
                LogReadByte(LogFile)

                ' Fixed-width ASCII field; NUL padding is removed and spaces are trimmed.
                dr("Value") = LogReadString(LogFile, 8).Trim

                dr("CpuID") = LogReadByte(LogFile)

                dr("DeviceType") = LogReadByte(LogFile)

                dr("EventType") = LogReadByte(LogFile)

                dr("UserID") = LogReadByte(LogFile)
                LogReadByte(LogFile)
                dr("ChannelAddress") = LogReadByte(LogFile)
                LogReadByte(LogFile)

                LogReadByte(LogFile)

                Select Case dr("DeviceType")
                    Case 0
                        dr("DeviceDesc") = "Central unit"
                    Case 1
                        dr("DeviceDesc") = "AIM Module"
                    Case 2
                        dr("DeviceDesc") = "LOOP Module"
                    Case 3
                        dr("DeviceDesc") = "Relay Module"
                    Case 4
                        dr("DeviceDesc") = "Local Loop"
                    Case Else
                        dr("DeviceDesc") = "Unknown Device"
                End Select

                Select Case dr("EventType")
                    Case 0
                        dr("EventTypeDesc") = "Acknowledge"
                    Case 1
                        dr("EventTypeDesc") = "Reset"
                    Case 2
                        dr("EventTypeDesc") = "Info"
                    Case 3
                        dr("EventTypeDesc") = "Config"
                    Case 4
                        dr("EventTypeDesc") = "Settings"
                    Case 5
                        dr("EventTypeDesc") = "Alarm"
                    Case 6
                        dr("EventTypeDesc") = "Fault"
                    Case 7
                        dr("EventTypeDesc") = "Emergency"
                    Case 8
                        dr("EventTypeDesc") = "Serial Trace"
                    Case Else
                        dr("EventTypeDesc") = "Unknown Event"
                End Select

                ' This layout has no module field, so ModuleAddress is fixed at 0, while AreaID
                ' and Loop stay DBNull.
                dr("ModuleAddress") = 0

                Dim channelRow As DataRow = Nothing

                ' Only AIM (1) and relay (3) devices look up their channel. If no channel row has
                ' that address, (0) throws and the record is dropped.
                Select Case dr("DeviceType")
                    Case 1
                        channelRow = dsCfg.Tables("ChannelAIM").Select("ChannelAddress = " & dr("ChannelAddress").ToString)(0)
                    Case 3
                        channelRow = dsCfg.Tables("ChannelRelay").Select("ChannelAddress = " & dr("ChannelAddress").ToString)(0)
                End Select

                If channelRow IsNot Nothing Then
                    ' The shared DefaultView gets a new RowFilter on every record, so an earlier
                    ' filter cannot carry over. UM becomes the detector's MiuFullScale, or "" when
                    ' no detector matches.
                    Dim detectorView As DataView = dsProf.Tables("dtDetector").DefaultView
                    'Carica i tipi disponibili
                    detectorView.RowFilter = String.Format("detectorID = {0}", channelRow("DetectorID"))
                    If detectorView.Count > 0 Then
                        dr("UM") = detectorView(0)("MiuFullScale").ToString
                    Else
                        dr("UM") = ""
                    End If

                End If

                ' Combines CPU and event number. For example, CpuID 2 and EventID 345 give ID
                ' 2345.
                dr("ID") = dr("CpuID") * 1000 + dr("EventID")

                dtLog.Rows.Add(dr)
            Catch ex As Exception

            End Try
        Next

        LogFile.Close()
        LogFile = Nothing
    End Sub

    ''' <summary>
    ''' Each line of CodiciEventi.txt is read as number, Italian text, English text, split on
    ''' commas. One quote is stripped from each end, so 12,"Guasto","Fault" gives 12 / Guasto /
    ''' Fault. A line with fewer than three fields, or with a non-numeric first field, throws out of
    ''' the method.
    ''' </summary>
    Private Function CaricaErroriMini() As DataTable
        Dim dt As New DataTable

        dt.Columns.Add("id", GetType(Integer))
        dt.Columns.Add("it-IT", GetType(String))
        dt.Columns.Add("en-EN", GetType(String))

        Dim rows = System.IO.File.ReadAllLines(Configuration.GetApplicationVariable("AppDataPath") & "\CodiciEventi.txt")

        For index = 0 To rows.Length - 1
            Dim values = rows(index).Split(","c)
            Dim Numero As Integer = values(0)
            Dim MsgEn As String = values(2).Trim
            Dim MsgIt As String = values(1).Trim
            If MsgEn.StartsWith("""") Then MsgEn = MsgEn.Substring(1)
            If MsgEn.EndsWith("""") Then MsgEn = MsgEn.Substring(0, MsgEn.Length - 1)
            If MsgIt.StartsWith("""") Then MsgIt = MsgIt.Substring(1)
            If MsgIt.EndsWith("""") Then MsgIt = MsgIt.Substring(0, MsgIt.Length - 1)
            dt.Rows.Add(Numero, MsgIt, MsgEn)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Full layout: 4-byte event id, 4-byte time, then 32-, 8- and 4-byte text fields, then twelve
    ''' single bytes. There is no per-record Try, so any failing record ends the whole load and
    ''' Write returns False.
    ''' </summary>
    Private Sub LoadEventLog(ByVal dsCfg As DataSet, ByVal dsProf As DataSet, ByVal dtLog As DataTable, ByVal logFileName As String)
        Dim LogFile = System.IO.File.OpenRead(logFileName)

        LogReadUInt16(LogFile)
        Dim NumRecords = LogReadUInt16(LogFile)
        LogReadUInt16(LogFile)
        Dim LastRecord As Integer = LogReadUInt16(LogFile)

        For index = 0 To NumRecords - 1
            Dim dr As DataRow = dtLog.NewRow

            ' The same ring-buffer seek as the compact reader. Starting every record from its slot
            ' offset keeps the bytes that are read and skipped in step with the layout.
            LogFile.Seek(8 + ((LastRecord + index) Mod GALDALOR.Communication.SerialCommunicator.NUM_RECORDS) * GALDALOR.Communication.SerialCommunicator.RECORD_SIZE, IO.SeekOrigin.Begin)

            dr("EventID") = LogReadUint32(LogFile)
            dr("EventDate") = LogReadDateTime(LogFile)
            dr("EventDesc") = LogReadString(LogFile, 32).Trim

            dr("Value") = LogReadString(LogFile, 8).Trim
            dr("UM") = LogReadString(LogFile, 4).Trim

            dr("CpuID") = LogReadByte(LogFile)
            dr("UserID") = LogReadByte(LogFile)
            dr("EventType") = LogReadByte(LogFile)
            dr("DeviceType") = LogReadByte(LogFile)
            dr("AreaID") = LogReadByte(LogFile)
            dr("ModuleAddress") = LogReadByte(LogFile)
            dr("ChannelAddress") = LogReadByte(LogFile)
            LogReadByte(LogFile)
            dr("Loop") = LogReadByte(LogFile)
            LogReadByte(LogFile)
            LogReadByte(LogFile)
            LogReadByte(LogFile)

            ' For example, CpuID 1 and EventID 17 give ID 1017.
            dr("ID") = dr("CpuID") * 1000 + dr("EventID")
            ' Device names depend on CPU_TYPE. With a value other than 1 or 3, DeviceDesc stays
            ' DBNull.
            If CPU_TYPE = 1 Then
                Select Case dr("DeviceType")
                    Case 0
                        dr("DeviceDesc") = "Central Unit"
                    Case 1
                        dr("DeviceDesc") = "AIM Module"
                    Case 2
                        dr("DeviceDesc") = "LOOP Module"
                    Case 3
                        dr("DeviceDesc") = "Relay Module"
                    Case 4
                        dr("DeviceDesc") = "AIM Sensor"
                    Case 5
                        dr("DeviceDesc") = "LOOP Sensor"
                    Case 6
                        dr("DeviceDesc") = "Module Relay"
                    Case 7
                        dr("DeviceDesc") = "Central Unit Relay"
                    Case 8
                        dr("DeviceDesc") = "Area"
                    Case 9
                        dr("DeviceDesc") = "A LOOP"
                    Case 10
                        dr("DeviceDesc") = "B LOOP"
                    Case Else
                        dr("DeviceDesc") = "Unknown Device"
                End Select

            ElseIf CPU_TYPE = 3 Then

                Select Case dr("DeviceType")
                    Case 0
                        dr("DeviceDesc") = "Central Unit"
                    Case 1
                        dr("DeviceDesc") = "RIO Input"
                    Case 2
                        dr("DeviceDesc") = "RIO Output"
                    Case 3
                        dr("DeviceDesc") = "Sensor"
                    Case 4
                        dr("DeviceDesc") = "Module Relay"
                    Case 5
                        dr("DeviceDesc") = "Central Unit Relay"
                    Case 6
                        dr("DeviceDesc") = "Area"
                    Case 7
                        dr("DeviceDesc") = "A LOOP"
                    Case 8
                        dr("DeviceDesc") = "B LOOP"
                    Case Else
                        dr("DeviceDesc") = "Unknown Device"
                End Select

            End If


            Select Case dr("EventType")
                Case 0
                    dr("EventTypeDesc") = "Acknowledge"
                Case 1
                    dr("EventTypeDesc") = "Reset"
                Case 2
                    dr("EventTypeDesc") = "Info"
                Case 3
                    dr("EventTypeDesc") = "Config"
                Case 4
                    dr("EventTypeDesc") = "Settings"
                Case 5
                    dr("EventTypeDesc") = "Alarm"
                Case 6
                    dr("EventTypeDesc") = "Fault"
                Case 7
                    dr("EventTypeDesc") = "Emergency"
                Case 8
                    dr("EventTypeDesc") = "Serial Trace"
                Case Else
                    dr("EventTypeDesc") = "Unknown Event"
            End Select

            dtLog.Rows.Add(dr)
        Next

        LogFile.Close()
        LogFile = Nothing
    End Sub

    ''' <summary>
    ''' Builds the first two bytes as a big-endian number: the first byte goes into the high
    ''' position of the little-endian buffer. Only three consecutive values count as a binary log. A
    ''' file shorter than two bytes makes ReadByte return -1, which cannot be stored in a Byte, so
    ''' an exception reaches Write.
    ''' </summary>
    Private Function IsLogBinario(ByVal logFileName As String) As Boolean
        Dim LogFile = System.IO.File.OpenRead(logFileName)

        Dim buff(1) As Byte
        buff(0) = 0
        buff(1) = LogFile.ReadByte
        buff(0) = LogFile.ReadByte

        LogFile.Close()

        Dim v As UInt16 = BitConverter.ToUInt16(buff, 0)
        If v >= 45956 AndAlso v <= 45958 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Big-endian decode of two bytes. For example, bytes 01 02 give 1*256 + 2 = 258.
    ''' </summary>
    Private Function LogParseInt(ByVal buff() As Byte) As Integer
        Dim v As Integer = 0
        For i = 1 To 0 Step -1
            v += buff(i) * (256 ^ (1 - i))
        Next
        Return v
    End Function

    ''' <summary>
    ''' Big-endian decode of four bytes. For example, 00 00 01 00 gives 256.
    ''' </summary>
    Private Function LogParseLong(ByVal buff() As Byte) As Long
        Dim v As Integer = 0
        For i = 3 To 0 Step -1
            v += buff(i) * (256 ^ (3 - i))
        Next
        Return v
    End Function

    ''' <summary>
    ''' At end of file Read stores nothing, so the zeroed buffer makes this return 0.
    ''' </summary>
    Private Function LogReadByte(ByVal stream As IO.FileStream) As Byte
        Dim buff(0) As Byte
        stream.Read(buff, 0, 1)

        Return buff(0)
    End Function

    Private Function LogReadBytes(ByVal stream As IO.FileStream, ByVal count As Integer) As Byte()
        Dim buff(count - 1) As Byte
        For index = 0 To count - 1
            buff(index) = LogReadByte(stream)
        Next
        Return buff
    End Function

    ''' <summary>
    ''' The log stores numbers big-endian, so the bytes are reversed on little-endian hosts. For
    ''' example, bytes 00 0A give 10.
    ''' </summary>
    Private Function LogReadUInt16(ByVal stream As IO.FileStream) As UInt16
        Dim buff(1) As Byte
        stream.Read(buff, 0, 2)
        If BitConverter.IsLittleEndian Then Array.Reverse(buff)
        Return BitConverter.ToUInt16(buff, 0)
    End Function

    ''' <summary>
    ''' The same byte order as LogReadUInt16. For example, 00 00 01 2C gives 300.
    ''' </summary>
    Private Function LogReadUint32(ByVal stream As IO.FileStream) As UInt32
        Dim buff(3) As Byte
        stream.Read(buff, 0, 4)
        If BitConverter.IsLittleEndian Then Array.Reverse(buff)
        Return BitConverter.ToUInt32(buff, 0)
    End Function

    Private Function LogReadValue(ByVal stream As IO.FileStream) As String
        Dim buff(5) As Byte
        stream.Read(buff, 0, 5)
        Return System.Text.Encoding.ASCII.GetString(buff)
    End Function

    ''' <summary>
    ''' Reads a fixed-width ASCII field and removes the NUL padding. The caller trims spaces.
    ''' </summary>
    Private Function LogReadString(ByVal stream As IO.FileStream, ByVal length As Integer) As String
        Dim buff(length - 1) As Byte
        stream.Read(buff, 0, length)
        Return System.Text.Encoding.ASCII.GetString(buff).Replace(vbNullChar, "")
    End Function

    ''' <summary>
    ''' The stored value is a count of seconds added to the code's fixed epoch base. For example,
    ''' 86400 gives one day after it.
    ''' </summary>
    Private Function LogReadDateTime(ByVal stream As IO.FileStream) As DateTime
        Dim epochStart As DateTime = #1/1/1970 00:00:00#
        Dim sec As UInt32 = LogReadUint32(stream)
        Return DateAdd(DateInterval.Second, CDbl(sec), epochStart)
    End Function

    ''' <summary>
    ''' Lines containing Chr(26), the text end-of-file marker, are ignored. A line must split into
    ''' exactly 10 comma fields, so a comma inside a description drops the line. Any parse failure
    ''' drops the line silently.
    ''' </summary>
    Private Sub CaricaRecordTestuale(ByVal dtLog As DataTable, ByVal Riga As String, ByVal dsCfg As DataSet, ByVal dsProf As DataSet)

        Dim logRow As DataRow
        Dim RigaSplit() As String
        Dim ix As Integer

        If Not Riga.Contains(Chr(26)) Then
            logRow = dtLog.NewRow
            ' Field order: 0 event, 1 CPU, 2 user, 3 event type, 4 description, 5 device type, 6
            ' area, 7 module+channel, 8 value with unit, 9 date.
            RigaSplit = Riga.Split(",")
            If RigaSplit.Length = 10 Then
                ' Text records are numbered in the order they are read: 1, 2, 3...
                ix = dtLog.Rows.Count + 1
                Try
                    logRow("ID") = ix
                    logRow("EventID") = ParseValLogTxt(RigaSplit(0))
                    logRow("EventDate") = ParseDateLogTxt(RigaSplit(9))
                    logRow("EventDesc") = ParseValLogTxt(RigaSplit(4))
                    logRow("Value") = ParseValLogTxt(RigaSplit(8))
                    logRow("UM") = ParseUMLogTxt(RigaSplit(8))

                    logRow("CpuID") = ParseValLogTxt(RigaSplit(1))
                    logRow("UserID") = ParseValLogTxt(RigaSplit(2))
                    logRow("EventType") = ParseValLogTxt(RigaSplit(3))
                    logRow("DeviceType") = ParseValLogTxt(RigaSplit(5))
                    logRow("AreaID") = ParseValLogTxt(RigaSplit(6))
                    ' The module+channel value is split by position. For example, "01203" gives
                    ' module "012" (stored as 12) and channel "03" (stored as 3). A value shorter
                    ' than five characters throws.
                    logRow("ModuleAddress") = ParseValLogTxt(RigaSplit(7)).Substring(0, 3)
                    logRow("ChannelAddress") = ParseValLogTxt(RigaSplit(7)).Substring(3, 2)

                    dtLog.Rows.Add(logRow)
                    ix = ix + 1
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the text between the first and second colon, so "CPU: 3" gives "3". A field with no
    ''' colon throws. A time such as "11:45" would be cut to "11", which is why dates and times are
    ''' parsed by other methods.
    ''' </summary>
    Private Function ParseValLogTxt(ByVal field As String) As String
        Return field.Split(":")(1).Replace(vbCr, "").Replace(vbLf, "").Replace(vbNullChar, "").Trim
    End Function
    Private Function ParseDateLogTxt(ByVal field As String) As Date
        Dim sArr() As String
        Dim format As String
        Dim provider As System.IFormatProvider

        sArr = field.Split(" ")
        format = "dd\/MM\/yyyy HH\:mm"
        provider = System.Globalization.CultureInfo.CreateSpecificCulture("it-IT").DateTimeFormat
        ' Joins the second and third space-separated tokens. The escaped separators make '/' and
        ' ':' literal, so only input in exactly dd/MM/yyyy HH:mm form parses.
        Return DateTime.ParseExact(sArr(1) & " " & sArr(2), format, provider)
    End Function

    ''' <summary>
    ''' Estrae le unità di misura dal campo [value] se il campo contiene un valore.
    ''' Se [value] contine solo stato, il campo [um] vale an empty -> stringa vuota -> ""
    ''' </summary>
    Private Function ParseUMLogTxt(ByVal field As String) As String
        Dim res As String
        Dim sArr() As String

        sArr = field.Trim.Split(" ")
        ' The split is on single spaces, so "A B C D E" gives unit "C". Any other token count,
        ' including one changed by a double space, gives "".
        If sArr.Length = 5 Then
            res = sArr(2)
        Else
            res = ""
        End If
        Return res
    End Function

    ''' <summary>
    ''' Turns "label: HH: mm" into "HH:mm:00". For example, "Ora: 11:45" gives "11:45:00".
    ''' </summary>
    Private Function ParseTimeLogTxt(ByVal field As String) As String
        Dim sArr() As String
        sArr = field.Split(":")
        Return sArr(1).Replace(vbCr, "").Replace(vbLf, "").Replace(vbNullChar, "").Trim & ":" & sArr(2).Replace(vbCr, "").Replace(vbLf, "").Replace(vbNullChar, "").Trim & ":00"
    End Function

#End Region

End Class
