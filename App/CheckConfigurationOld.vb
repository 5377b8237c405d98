''' <summary>
''' Validates a folder of fixed-layout binary configuration files by decoding each file's big-endian
''' records into shared DataTables. It then walks the rows, checking counts, value ranges, ordering
''' and cross-references. Check always runs the settings file first. Unless CPU_TYPE is 2, it then
''' runs zones, input modules and relay modules, and it finishes with detectors and relays, stopping
''' at the first routine that returns False. The order matters because later routines look up rows
''' loaded by earlier ones: module zone IDs are matched against the zone table, and detector module
''' addresses against the input-module table. Every failure goes through Trace, which sets IsCorrect
''' False and stores the message in ErrorString.
''' </summary>
Public Class CheckConfigurationOld

    ''' <summary>
    ''' Set True only at the end of a fully successful Check and set False by every Trace call.
    ''' Check does not reset it on entry, so it keeps the previous run's value until the current run
    ''' passes or fails.
    ''' </summary>
    Public Shared IsCorrect As Boolean
    ''' <summary>
    ''' Holds the message of the failure that ended the run, including exception text caught by a
    ''' loader, or an empty string after a full pass.
    ''' </summary>
    Public Shared ErrorString As String

    ''' <summary>
    ''' Folder every loader opens its file from, by appending a backslash and the file name; Check
    ''' sets it before any loader runs.
    ''' </summary>
    Private Shared _folder As String
    ''' <summary>
    ''' Zone rows loaded by CheckZone. CheckModInput and CheckModRelay select each module's IDZona
    ''' here, so zones must be loaded before either module file.
    ''' </summary>
    Private Shared _dtZone As DataTable
    Private Shared _dtGas As New DataTable
    ''' <summary>
    ''' Input modules from ModInput.cfg. When CPU_TYPE is not 2, detectors and equation events must
    ''' reference an Indirizzo present in this table.
    ''' </summary>
    Private Shared _dtMod As New DataTable
    ''' <summary>
    ''' Output modules from ModRelay.cfg, checked for order, type, zone and loop value.
    ''' </summary>
    Private Shared _dtModRelay As New DataTable
    ''' <summary>
    ''' Detectors from detectors.cfg. CheckEvents matches each event's module/channel pair against
    ''' the indMod and indSens columns here.
    ''' </summary>
    Private Shared _dtDetectors As New DataTable
    ''' <summary>
    ''' Equation headers from events.cfg; the events table links to them through IDEquazione.
    ''' </summary>
    Private Shared _dtEquations As New DataTable
    Private Shared _dtEvents As New DataTable
    ''' <summary>
    ''' Relay headers and their equation slots. _dtRelayEq.IDRelay holds the relay's 1-based
    ''' position in the file, not its channel byte.
    ''' </summary>
    Private Shared _dtRelay As New DataTable
    Private Shared _dtRelayEq As New DataTable

    ''' <summary>
    ''' Returns False at the first step that fails, leaving the reason in ErrorString. Returns True
    ''' only after every step for the current CPU_TYPE has passed.
    ''' </summary>
    Public Shared Function Check(ByVal folder As String) As Boolean

        _folder = folder
        ' Must run before any loader: it recreates the tables it covers with typed columns, so
        ' rows from an earlier Check call are not carried over. It also fixes the column order
        ' that the positional Rows.Add calls in the loaders depend on.
        InitTables()

        If Not CheckSettings() Then Return False

        ' With CPU_TYPE 2 no zone or module file is read. CheckDetectors and CheckEvents test
        ' CPU_TYPE themselves and skip their module-address lookups in that case.
        If (CPU_TYPE <> 2) Then
            ' Zones are loaded before both module checks because each module's zone ID is looked
            ' up in _dtZone.
            If Not CheckZone() Then Return False

            If Not CheckModInput() Then Return False
            If Not CheckModRelay() Then Return False
        End If

        ' Detectors come after the input modules because each detector's indMod is looked up in
        ' _dtMod when CPU_TYPE is not 2.
        If Not CheckDetectors() Then Return False

        If Not CheckRelay() Then Return False

        ' Reached only when every called check returned True, so this is the single place that
        ' marks the configuration as correct.
        IsCorrect = True
        ErrorString = ""

        Return True

    End Function

    ''' <summary>
    ''' Each table's column order here must match the argument order of the Rows.Add call that fills
    ''' it; adding or reordering a column means changing that call too. Typed columns convert values
    ''' on insert; for example, the Integer equation ID read in CheckEvents is stored into a Short
    ''' column.
    ''' </summary>
    Private Shared Sub InitTables()

        _dtZone = New DataTable
        _dtZone.Columns.Add("IDZona", GetType(Integer))
        _dtZone.Columns.Add("Nome", GetType(String))

        _dtRelay = New DataTable
        _dtRelay.Columns.Add("ID", GetType(Integer))
        _dtRelay.Columns.Add("DelayAttivazione", GetType(Short))
        _dtRelay.Columns.Add("DelayDisattivazione", GetType(Short))
        _dtRelay.Columns.Add("MinAtt", GetType(Short))
        _dtRelay.Columns.Add("MaxAtt", GetType(Short))
        _dtRelay.Columns.Add("MinDisatt", GetType(Short))
        _dtRelay.Columns.Add("MaxDisatt", GetType(Short))
        _dtRelay.Columns.Add("NumVoting", GetType(Short))
        _dtRelay.Columns.Add("NumEquaz", GetType(Short))
        _dtRelay.Columns.Add("Descrizione", GetType(String))
        ' IDModulo and IDRelay receive the module byte and channel byte of each relay record. The
        ' first column, ID, receives the relay's position in the file.
        _dtRelay.Columns.Add("IDModulo", GetType(Byte))
        _dtRelay.Columns.Add("IDRelay", GetType(Byte))
        _dtRelay.Columns.Add("TipoRelay", GetType(Byte))
        _dtRelay.Columns.Add("TipoAtt", GetType(Byte))
        _dtRelay.Columns.Add("Flags", GetType(Byte))

        _dtRelayEq = New DataTable
        ' Holds the owning relay's 1-based position, the same value as _dtRelay's ID column, so
        ' equation slots can be tied back to their relay.
        _dtRelayEq.Columns.Add("IDRelay", GetType(Integer))
        _dtRelayEq.Columns.Add("IndirModulo", GetType(Byte))
        _dtRelayEq.Columns.Add("IndirCanale", GetType(Byte))
        _dtRelayEq.Columns.Add("TipoEvt", GetType(Byte))
        _dtRelayEq.Columns.Add("FlagsEq", GetType(Byte))

        _dtModRelay = New DataTable
        _dtModRelay.Columns.Add("IDZona", GetType(Integer))
        _dtModRelay.Columns.Add("NumeroSerie", GetType(Integer))
        _dtModRelay.Columns.Add("Descrizione", GetType(String))
        _dtModRelay.Columns.Add("Indirizzo", GetType(Byte))
        _dtModRelay.Columns.Add("Tipo", GetType(Byte))
        _dtModRelay.Columns.Add("Loop", GetType(Byte))

        _dtMod = New DataTable
        _dtMod.Columns.Add("IDZona", GetType(Integer))
        _dtMod.Columns.Add("NumeroSerie", GetType(Integer))
        _dtMod.Columns.Add("Descrizione", GetType(String))
        _dtMod.Columns.Add("Indirizzo", GetType(Byte))
        _dtMod.Columns.Add("Tipo", GetType(Byte))
        _dtMod.Columns.Add("Loop", GetType(Byte))

        _dtDetectors = New DataTable
        _dtDetectors.Columns.Add("soglia1", GetType(Integer))
        _dtDetectors.Columns.Add("soglia2", GetType(Integer))
        _dtDetectors.Columns.Add("soglia3", GetType(Integer))
        _dtDetectors.Columns.Add("soglia1ave", GetType(Integer))
        _dtDetectors.Columns.Add("soglia2ave", GetType(Integer))
        _dtDetectors.Columns.Add("soglia3ave", GetType(Integer))
        _dtDetectors.Columns.Add("isteresi", GetType(Integer))
        _dtDetectors.Columns.Add("overrange", GetType(Integer))
        _dtDetectors.Columns.Add("underscale", GetType(Integer))
        _dtDetectors.Columns.Add("fullscale", GetType(Integer))
        _dtDetectors.Columns.Add("minA1", GetType(Integer))
        _dtDetectors.Columns.Add("maxA1", GetType(Integer))
        _dtDetectors.Columns.Add("minA2", GetType(Integer))
        _dtDetectors.Columns.Add("maxA2", GetType(Integer))
        _dtDetectors.Columns.Add("minA3", GetType(Integer))
        _dtDetectors.Columns.Add("maxA3", GetType(Integer))
        _dtDetectors.Columns.Add("minA1ave", GetType(Integer))
        _dtDetectors.Columns.Add("maxA1ave", GetType(Integer))
        _dtDetectors.Columns.Add("minA2ave", GetType(Integer))
        _dtDetectors.Columns.Add("maxA2ave", GetType(Integer))
        _dtDetectors.Columns.Add("minA3ave", GetType(Integer))
        _dtDetectors.Columns.Add("maxA3ave", GetType(Integer))
        _dtDetectors.Columns.Add("minIster", GetType(Integer))
        _dtDetectors.Columns.Add("maxIster", GetType(Integer))
        _dtDetectors.Columns.Add("fondoscala", GetType(Integer))
        ' Flag word that CheckDetectors assembles high byte first. Its bits 2, 256, 16384 and
        ' 32768 choose which threshold rules apply.
        _dtDetectors.Columns.Add("flags", GetType(UInt16))
        _dtDetectors.Columns.Add("avgTime", GetType(Short))

        _dtDetectors.Columns.Add("nomeGas", GetType(String))
        _dtDetectors.Columns.Add("um", GetType(String))
        _dtDetectors.Columns.Add("descrizione", GetType(String))
        _dtDetectors.Columns.Add("indMod", GetType(Byte))
        _dtDetectors.Columns.Add("indSens", GetType(Byte))
        _dtDetectors.Columns.Add("manutenzione", GetType(Byte))
        _dtDetectors.Columns.Add("durata", GetType(Byte))
        _dtDetectors.Columns.Add("stepTime", GetType(Byte))
        _dtDetectors.Columns.Add("fattoreConv", GetType(Byte))
        _dtDetectors.Columns.Add("numCifre", GetType(Byte))
        _dtDetectors.Columns.Add("tipoSens", GetType(Byte))

        _dtEquations = New DataTable
        _dtEquations.Columns.Add("IDEquazione", GetType(Short))
        _dtEquations.Columns.Add("Voting", GetType(Byte))
        _dtEquations.Columns.Add("Eventi", GetType(Byte))

        _dtEvents = New DataTable
        _dtEvents.Columns.Add("IDEquazione", GetType(Short))
        _dtEvents.Columns.Add("IDEvento", GetType(Short))
        _dtEvents.Columns.Add("IDModulo", GetType(Byte))
        _dtEvents.Columns.Add("IDSensore", GetType(Byte))
        _dtEvents.Columns.Add("TipoEvento", GetType(Byte))
        _dtEvents.Columns.Add("Flags", GetType(Byte))

    End Sub

    ''' <summary>
    ''' Reads detectors.cfg: a big-endian Int16 count, 2 padding bytes, then fixed 148-byte records.
    ''' Each record holds 25 Int32 values, a 2-byte flag word, an Int16, three 12-byte ASCII fields
    ''' and eight single bytes. All records are loaded before any check runs, so a truncated file
    ''' fails with the reader's end-of-stream exception, which is caught and traced.
    ''' </summary>
    Private Shared Function CheckDetectors() As Boolean

        Try
            Dim reader As New IO.BinaryReader(New IO.FileStream(_folder & "\detectors.cfg", IO.FileMode.Open, IO.FileAccess.Read))

            '' Lettura intestazione file
            Dim sensorCount As Short = ReadInt16(reader)
            ' Skips the 2 padding bytes after the count so the first record starts at offset 4. A
            ' zero or negative count makes the loop below run no iterations.
            reader.ReadBytes(2)

            For i As Integer = 1 To sensorCount

                ' Lettura struttura sensore 
                Dim soglia1 As Integer = ReadInt32(reader)
                ' Multi-byte values go through the local ReadInt32 and ReadInt16 helpers, which
                ' decode them as big-endian. Calling the BinaryReader methods directly would give
                ' byte-swapped values on little-endian machines.
                Dim soglia2 As Integer = ReadInt32(reader)
                Dim soglia3 As Integer = ReadInt32(reader)
                Dim soglia1ave As Integer = ReadInt32(reader)
                Dim soglia2ave As Integer = ReadInt32(reader)
                Dim soglia3ave As Integer = ReadInt32(reader)
                Dim isteresi As Integer = ReadInt32(reader)
                Dim overrange As Integer = ReadInt32(reader)
                Dim underscale As Integer = ReadInt32(reader)
                Dim fullscale As Integer = ReadInt32(reader)
                Dim minA1 As Integer = ReadInt32(reader)
                Dim maxA1 As Integer = ReadInt32(reader)
                Dim minA2 As Integer = ReadInt32(reader)
                Dim maxA2 As Integer = ReadInt32(reader)
                Dim minA3 As Integer = ReadInt32(reader)
                Dim maxA3 As Integer = ReadInt32(reader)
                Dim minA1ave As Integer = ReadInt32(reader)
                Dim maxA1ave As Integer = ReadInt32(reader)
                Dim minA2ave As Integer = ReadInt32(reader)
                Dim maxA2ave As Integer = ReadInt32(reader)
                Dim minA3ave As Integer = ReadInt32(reader)
                Dim maxA3ave As Integer = ReadInt32(reader)
                Dim minIste As Integer = ReadInt32(reader)
                Dim maxIste As Integer = ReadInt32(reader)
                Dim funSc As Integer = ReadInt32(reader)
                ' The flag word is built high byte first: bytes 0x80 then 0x02 give 0x8000 + 0x02
                ' = 0x8002, which has bits 32768 and 2 set.
                Dim flags As UInt16 = reader.ReadByte
                flags <<= 8
                flags += reader.ReadByte
                Dim avgTime As Short = ReadInt16(reader)
                ' Each 12-byte field is decoded as ASCII without trimming, so any padding bytes
                ' stay in the string.
                Dim nomeGas As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
                Dim um As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
                Dim descr As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
                Dim indMod As Byte = reader.ReadByte
                Dim indSens As Byte = reader.ReadByte
                Dim manut As Byte = reader.ReadByte
                Dim durata As Byte = reader.ReadByte
                Dim stepTime As Byte = reader.ReadByte
                Dim fattoreConv As Byte = reader.ReadByte
                Dim numCifre As Byte = reader.ReadByte
                Dim tipoSens As Byte = reader.ReadByte

                ' Arguments follow the column order defined for _dtDetectors in InitTables.
                _dtDetectors.Rows.Add(soglia1, soglia2, soglia3, soglia1ave, soglia2ave, soglia3ave, _
                  isteresi, overrange, underscale, fullscale, _
                  minA1, maxA1, minA2, maxA2, minA3, maxA3, _
                  minA1ave, maxA1ave, minA2ave, maxA2ave, minA3ave, maxA3ave, _
                  minIste, maxIste, funSc, flags, avgTime, _
                  nomeGas, um, descr, _
                  indMod, indSens, manut, durata, stepTime, fattoreConv, numCifre, tipoSens)
            Next
            reader.Close()

            ' The 32-detector limit for CPU_TYPE 2 is applied only after the whole file has been
            ' read. A longer file therefore still has to be complete to reach this message.
            If CPU_TYPE = 2 Then
                ' Galileo firmware can't manage more than 32 detectors
                If sensorCount > 32 Then
                    Trace("Sensor number must be between 1 and 32 for Galileo 8/32")
                    Return False
                End If
            End If

            'Verifica della coerenza dei rilevatori
            '	ordinamento per indirizzo 
            Dim lastAddress As Integer = -1
            ' Each detector's module/channel key must not be lower than the previous one. Equal
            ' keys pass, because only a strictly lower value fails.
            For i As Integer = 0 To _dtDetectors.Rows.Count - 1
                Dim row As DataRow = _dtDetectors.Rows(i)

                ' Builds one sortable key from module and channel: module 3, channel 7 gives 3007.
                ' A channel byte is at most 255, so the key orders by module first and channel
                ' second.
                Dim addr As Integer = row("indMod") * 1000 + row("indSens")

                If addr < lastAddress Then
                    Trace("Detector #" & (i + 1) & ": Invalid position. Detectors must be ordered by RS485 address and channel address")
                    Return False
                End If
                ' lastAddress only moves upward, so it always holds the highest key seen so far.
                If addr > lastAddress Then lastAddress = addr

                ' Check sensor type
                Select Case row("tipoSens")
                    ' Sensor types 0, 1 and 2 fall through; any other value ends the check.
                    Case 0, 1, 2
                    Case Else
                        Trace("Detector #" & (i + 1) & ": Invalid sensor type " & row("tipoSens").ToString)
                        Return False
                End Select

                ' L'indirizzo modulo deve esistere
                If (CPU_TYPE <> 2) AndAlso (_dtMod.Select("Indirizzo = " & row("indMod").ToString).Length = 0) Then
                    Trace("Detector #" & (i + 1) & ": Invalid module address: " & row("indMod").ToString)
                    Return False
                End If

                ' DataRow column lookup ignores case, so "Flags" reads the "flags" column. Bit 2
                ' clear with bit 256 clear selects the ascending rule, bit 2 clear with bit 256
                ' set selects the descending rule, and bit 2 set selects the mixed rule. In each
                ' rule, bit 32768 enables checking the minA/maxA set and bit 16384 the average
                ' set; with neither bit set, no threshold is checked.
                If (row("Flags") And 2) = 0 Then

                    If (row("Flags") And 256) = 0 Then

                        If (row("Flags") And 32768) = 32768 Then
                            ' Ascending rule: each range must be non-empty (min < max), and both
                            ' the lower and the upper bounds must not decrease from level 1 to 3.
                            ' Example: 10-20, 15-30, 25-40 passes, while 10-20, 5-30 fails because
                            ' minA2 < minA1. The boxed column values are compared numerically at
                            ' run time.
                            If Not (row("minA1") < row("maxA1") AndAlso row("minA2") < row("maxA2") AndAlso row("minA3") < row("maxA3") AndAlso _
                                    row("maxA1") <= row("maxA2") AndAlso row("maxA2") <= row("maxA3") AndAlso _
                                    row("minA1") <= row("minA2") AndAlso row("minA2") <= row("minA3")) Then
                                Trace("Detector #" & (i + 1) & ": Invalid thresholds")
                                Return False
                            End If
                        End If

                        If (row("Flags") And 16384) = 16384 Then
                            ' The same ascending rule applied to the average thresholds.
                            If Not (row("minA1ave") < row("maxA1ave") AndAlso row("minA2ave") < row("maxA2ave") AndAlso row("minA3ave") < row("maxA3ave") AndAlso _
                                    row("maxA1ave") <= row("maxA2ave") AndAlso row("maxA2ave") <= row("maxA3ave") AndAlso _
                                    row("minA1ave") <= row("minA2ave") AndAlso row("minA2ave") <= row("minA3ave")) Then
                                Trace("Detector #" & (i + 1) & ": Invalid average thresholds")
                                Return False
                            End If
                        End If

                    Else

                        ' la soglia1 deve essere maggiore delle altre
                        If (row("Flags") And 32768) = 32768 Then
                            ' Descending rule: each range must be non-empty, and both bounds must
                            ' not increase from level 1 to 3. Example: 25-40, 15-30, 10-20 passes.
                            If Not (row("minA1") < row("maxA1") AndAlso row("minA2") < row("maxA2") AndAlso row("minA3") < row("maxA3") AndAlso _
                                    row("minA2") <= row("minA1") AndAlso _
                                    row("minA3") <= row("minA2") AndAlso _
                                    row("maxA2") <= row("maxA1") AndAlso _
                                    row("maxA3") <= row("maxA2")) Then
                                Trace("Detector #" & (i + 1) & ": Invalid thresholds")
                                Return False
                            End If
                        End If

                        If (row("Flags") And 16384) = 16384 Then
                            ' The same descending rule applied to the average thresholds.
                            If Not (row("minA1ave") < row("maxA1ave") AndAlso row("minA2ave") < row("maxA2ave") AndAlso row("minA3ave") < row("maxA3ave") AndAlso _
                                    row("minA2ave") <= row("minA1ave") AndAlso _
                                    row("minA3ave") <= row("minA2ave") AndAlso _
                                    row("maxA2ave") <= row("maxA1ave") AndAlso _
                                    row("maxA3ave") <= row("maxA2ave")) Then
                                Trace("Detector #" & (i + 1) & ": Invalid average thresholds")
                                Return False
                            End If
                        End If

                    End If

                Else

                    ' Mixed rule: level 2 must lie at or below level 1 on both bounds, while level
                    ' 3 must start below maxA1 and end at or above it. Example: A1 20-50, A2
                    ' 10-40, A3 30-60 passes; A3 30-45 fails because maxA3 < maxA1.
                    If (row("Flags") And 32768) = 32768 Then
                        If Not (row("minA1") < row("maxA1") AndAlso _
                                row("minA2") < row("maxA2") AndAlso _
                                row("minA3") < row("maxA3") AndAlso _
                                row("minA2") <= row("minA1") AndAlso _
                                row("maxA2") <= row("maxA1") AndAlso _
                                row("minA3") < row("maxA1") AndAlso _
                                row("maxA3") >= row("maxA1")) Then
                            Trace("Detector #" & (i + 1) & ": Invalid thresholds")
                            Return False
                        End If
                    End If

                    If (row("Flags") And 16384) = 16384 Then
                        ' The same mixed rule applied to the average thresholds.
                        If Not (row("minA1ave") < row("maxA1ave") AndAlso _
                                row("minA2ave") < row("maxA2ave") AndAlso _
                                row("minA3ave") < row("maxA3ave") AndAlso _
                                row("minA2ave") <= row("minA1ave") AndAlso _
                                row("maxA2ave") <= row("maxA1ave") AndAlso _
                                row("minA3ave") < row("maxA1ave") AndAlso _
                                row("maxA3ave") >= row("maxA1ave")) Then
                            Trace("Detector #" & (i + 1) & ": Invalid average thresholds")
                            Return False
                        End If
                    End If

                End If

            Next

        Catch ex As Exception
            ' Any I/O or decoding error, such as a missing file or a truncated record, becomes the
            ' error message and fails this step.
            Trace(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads events.cfg: a big-endian Int16 equation count, 2 padding bytes, then 72-byte records.
    ''' Each record holds a big-endian Int32 ID, a voting byte, an event-count byte, 2 padding bytes
    ''' and 16 fixed 4-byte event slots. Event sensor references are checked against _dtDetectors,
    ''' so detectors must be loaded before this runs.
    ''' </summary>
    Private Shared Function CheckEvents() As Boolean

        Try
            Dim reader As New IO.BinaryReader(New IO.FileStream(_folder & "\events.cfg", IO.FileMode.Open, IO.FileAccess.Read))

            '' Lettura intestazione file
            Dim eqnCount As Short = ReadInt16(reader)
            reader.ReadBytes(2)

            For i As Integer = 1 To eqnCount

                ' This Integer ID is stored in the Short IDEquazione column of both equation
                ' tables, which converts it on insert.
                Dim eqnID As Integer = ReadInt32(reader)
                Dim eqnVoting As Byte = reader.ReadByte
                Dim eqnEvents As Byte = reader.ReadByte
                ' Skips the 2 padding bytes so the 16 event slots start on a 4-byte boundary.
                reader.ReadBytes(2)

                _dtEquations.Rows.Add(eqnID, eqnVoting, eqnEvents)

                ' All 16 slots are consumed whatever the event count, so the next record starts at
                ' the right offset. With eqnEvents = 3, slots 1-3 become rows with IDEvento 1-3
                ' and slots 4-16 are discarded. A count above 16 stores 16 rows but keeps the
                ' larger value in Eventi, where it is rejected below.
                For j As Integer = 1 To 16
                    Dim evIndMod As Byte = reader.ReadByte
                    Dim evIndSens As Byte = reader.ReadByte
                    Dim evType As Byte = reader.ReadByte
                    Dim evFlags As Byte = reader.ReadByte

                    If j <= eqnEvents Then
                        _dtEvents.Rows.Add(eqnID, j, evIndMod, evIndSens, evType, evFlags)
                    End If
                Next
            Next
            reader.Close()

            ' The limits (256 equations for CPU_TYPE 2, 8192 otherwise) are applied after reading.
            ' A negative count reads nothing and also passes this test.
            If CPU_TYPE = 2 Then
                If eqnCount > 256 Then
                    Trace("Equation number must be between 1 and 256 for Galileo 8/32")
                    Return False
                End If
            ElseIf eqnCount > 8192 Then
                Trace("Equation number must be between 1 and 8192")
                Return False
            End If

            'Verifica della coerenza delle equazioni
            'ordinamento in base all'ID equazione
            Dim LastID As Integer = -1
            ' Equation IDs must be non-decreasing: equal IDs pass, and a lower ID than the
            ' previous one fails.
            For i As Integer = 0 To _dtEquations.Rows.Count - 1

                Dim row As DataRow = _dtEquations.Rows(i)

                'Check equation ID order
                If row("IDEquazione") < LastID Then
                    Trace("Equation #" & (i + 1) & ": Invalid position. Equations must be ordered by ID")
                    Return False
                Else
                    LastID = row("IDEquazione")
                End If

                '' Check numero eventi
                If row("eventi") > 16 Then
                    ' Reached when the header's event count exceeds the 16 slots the record holds.
                    Trace("Equation #" & (i + 1) & ": Invalid number of events: " & row("eventi").ToString)
                    Return False
                End If

                'Controllo del voting minore del numero di eventi
                If row("voting") > row("eventi") Then
                    ' Voting may equal the event count; voting 3 with 2 events fails here.
                    Trace("Equation #" & (i + 1) & ": Voting must be less or equal to the number of events (voting = " & row("voting").ToString & ", events = " & row("eventi").ToString & ")")
                    Return False
                End If

                '' Controllo lista eventi
                Dim sEvents() As DataRow = _dtEvents.Select("IDEquazione = " & row("IDEquazione").ToString)

                ' The events of one equation must follow the same module*1000+channel ordering
                ' used for detectors, with equal keys allowed.
                Dim lastEvAddresses As Integer = -1

                For j As Integer = 0 To sEvents.Length - 1

                    If sEvents(j)("idmodulo") * 1000 + sEvents(j)("idsensore") < lastEvAddresses Then
                        Trace("Equation #" & (i + 1) & ": Invalid order. Events must be ordered by RS485 address and channel address")
                        Return False
                    Else
                        lastEvAddresses = sEvents(j)("idmodulo") * 1000 + sEvents(j)("idsensore")
                    End If

                    ' L'indirizzo modulo deve corrispondere con un modulo input
                    If (CPU_TYPE <> 2) AndAlso _dtMod.Select("Indirizzo = " & sEvents(j)("IDModulo").ToString).Length = 0 Then
                        ' When CPU_TYPE is not 2, the event's module byte must match an input
                        ' module's Indirizzo.
                        Trace("Equation #" & (i + 1) & ": Invalid module address: " & sEvents(j)("IDModulo").ToString)
                        Return False
                    End If

                    ' L'indirizzo sensore deve corrispondere con un rilevatore esistente
                    If _dtDetectors.Select("indMod = " & sEvents(j)("IDModulo").ToString & " and indSens = " & sEvents(j)("IDSensore").ToString).Length = 0 Then
                        ' The pair must match a loaded detector; for example, module 3 channel 7
                        ' requires a detector row with indMod 3 and indSens 7.
                        Trace("Equation #" & (i + 1) & ": Invalid sensor address: " & sEvents(j)("IDModulo").ToString & " - " & sEvents(j)("IDSensore").ToString)
                        Return False
                    End If

                    ' Verifica del tipo evento
                    If sEvents(j)("TipoEvento") > 6 Then
                        ' Event types 0-6 pass. The column is a Byte, so no negative value reaches
                        ' this test.
                        Trace("Equation #" & (i + 1) & ": Invalid event type: " & sEvents(j)("TipoEvento").ToString)
                        Return False
                    End If
                Next

            Next

        Catch ex As Exception
            Trace(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads gas.cfg: one count byte (0-255), 3 padding bytes, then 28-byte records of a big-endian
    ''' Int32 ID and two 12-byte ASCII fields. It then requires gas IDs in non-decreasing order.
    ''' </summary>
    Private Shared Function CheckGas() As Boolean

        Try

            ' Caricamento in memoria del contenuto del file gas.cfg
            Dim reader As New IO.BinaryReader(New IO.FileStream(_folder & "\gas.cfg", IO.FileMode.Open, IO.FileAccess.Read))

            ' Lettura intestazione file
            Dim gasCount As Byte = reader.ReadByte
            ' Skips the 3 padding bytes that complete the 4-byte header.
            reader.ReadBytes(3)

            For i As Integer = 1 To gasCount

                Dim gasId As Integer = ReadInt32(reader)
                Dim gasName As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
                Dim gasUM As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))

                _dtGas.Rows.Add(gasId, gasName, gasUM)
            Next
            reader.Close()

            ' Galileo firmware can't manage more than 32 gases
            If CPU_TYPE = 2 Then
                ' The 32-gas limit for CPU_TYPE 2 is applied only after the whole file has been
                ' read.
                If gasCount > 32 Then
                    Trace("Gas number must be between 1 and 32 for Galileo 8/32")
                    Return False
                End If
            End If

            'Verifica della coerenza dei gas
            'ordinamento in base al gas ID
            Dim LastID As Integer = -1
            For i As Integer = 0 To _dtGas.Rows.Count - 1
                Dim row As DataRow = _dtGas.Rows(i)
                ' Equal IDs pass; only an ID lower than the previous one fails.
                If row("IDGas") < LastID Then
                    Trace("Gas #" & (i + 1) & ": Invalid position. Gas must be ordered by ID")
                    Return False
                Else
                    LastID = row("IDGas")
                End If
            Next

        Catch ex As Exception
            Trace(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads ModInput.cfg: a count byte (so at most 255 modules), 3 padding bytes, then 24-byte
    ''' records. Each record holds a big-endian zone ID and serial number, a 12-byte description,
    ''' then address, type, an ignored byte and loop. Each module must have a non-decreasing
    ''' address, an accepted type, a zone present in _dtZone and a loop value from 0 to 3.
    ''' </summary>
    Private Shared Function CheckModInput() As Boolean

        Try

            ' Caricamento in memoria del contenuto del file ModInput.cfg
            Dim reader As New IO.BinaryReader(New IO.FileStream(_folder & "\ModInput.cfg", IO.FileMode.Open, IO.FileAccess.Read))

            ' Lettura intestazione file
            Dim number As Byte = reader.ReadByte
            reader.ReadBytes(3)

            For i As Integer = 1 To number

                Dim zoneId As Integer = ReadInt32(reader)
                Dim serialNo As Integer = ReadInt32(reader)
                Dim descr As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
                Dim address As Byte = reader.ReadByte
                Dim modType As Integer = reader.ReadByte
                ' Read only to keep the stream aligned with the 24-byte record layout.
                Dim notused As Byte = reader.ReadByte
                Dim loop_ As Integer = reader.ReadByte

                _dtMod.Rows.Add(zoneId, serialNo, descr, address, modType, loop_)

            Next
            reader.Close()

            'Verifica della coerenza dei moduli
            Dim LastAddress As Integer = -1
            Dim row As DataRow
            For i As Integer = 0 To _dtMod.Rows.Count - 1
                row = _dtMod.Rows(i)

                ' Modules are ordered by address
                If row("indirizzo") < LastAddress Then
                    Trace("Input Module #" & (i + 1) & ": Invalid address. Modules must be ordered by address")
                    Return False
                Else
                    LastAddress = row("indirizzo")
                End If

                ' Module type
                Select Case row("tipo")
                    ' Accepted input-module types are 20 to 25 and 30.
                    Case 30, 20, 21, 22, 23, 24, 25

                    Case Else
                        Trace("Input Module #" & (i + 1) & ": Invalid module type " & row("Tipo").ToString)
                        Return False
                End Select

                ' Modules ZoneID must exists
                If _dtZone.Select("IDZona = " & row("IDZona").ToString).Length = 0 Then
                    ' The zone must exist in _dtZone, which is why Check runs CheckZone before
                    ' this method.
                    Trace("Input Module #" & (i + 1) & ": Invalid ZoneID " & row("IDZona"))
                    Return False
                End If

                ' Loop must be 0-3. The message shows the rejected value in hex, so a loop value
                ' of 10 appears as A.
                If row("Loop") <> 0 AndAlso row("Loop") <> 1 AndAlso row("Loop") <> 2 AndAlso row("Loop") <> 3 Then
                    Trace("Module #" & row("indirizzo") & ": Invalid loop setting (" & CInt(row("Loop")).ToString("X") & ")")
                    Return False
                End If

            Next

        Catch ex As Exception
            Trace(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads ModRelay.cfg, which has the same header and 24-byte record layout as ModInput.cfg. It
    ''' applies the same ordering, zone and loop rules but accepts only module types 10 and 11.
    ''' </summary>
    Private Shared Function CheckModRelay() As Boolean

        Try

            'CARICAMENTO IN MEMORIA DI "ModRelay.cfg"
            Dim reader As New IO.BinaryReader(New IO.FileStream(_folder & "\ModRelay.cfg", IO.FileMode.Open, IO.FileAccess.Read))

            'LETTURA DELL'HEADER DEL FILE
            Dim numero As Byte = reader.ReadByte
            reader.ReadBytes(3)

            For i As Integer = 1 To numero

                Dim zoneId As Integer = ReadInt32(reader)
                Dim snumber As Integer = ReadInt32(reader)
                Dim descr As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
                Dim address As Byte = reader.ReadByte
                Dim modType As Integer = reader.ReadByte
                Dim notused As Byte = reader.ReadByte
                Dim loop_ As Integer = reader.ReadByte

                _dtModRelay.Rows.Add(zoneId, snumber, descr, address, modType, loop_)

            Next
            reader.Close()

            'Verifica della coerenza dei moduli
            'ordinamento in base all'indirizzo crescente
            Dim LastAddress As Integer = -1
            Dim row As DataRow
            For i As Integer = 0 To _dtModRelay.Rows.Count - 1
                row = _dtModRelay.Rows(i)

                ' Modules are ordered by address
                If row("indirizzo") < LastAddress Then
                    Trace("Output Module #" & (i + 1) & ": Invalid address. Modules must be ordered by address")
                    Return False
                Else
                    LastAddress = row("indirizzo")
                End If

                ' Modules types
                Select Case row("tipo")
                    ' Only types 10 and 11 are valid for output modules.
                    Case 10, 11

                    Case Else
                        Trace("Output Module #" & (i + 1) & ": Invalid module type " & row("Tipo").ToString)
                        Return False
                End Select

                ' Modules ZoneID must exists
                If _dtZone.Select("IDZona = " & row("IDZona").ToString).Length = 0 Then
                    ' As with input modules, the zone must already be in _dtZone.
                    Trace("Output Module #" & (i + 1) & ": Invalid ZoneID " & row("IDZona"))
                    Return False
                End If

                If row("Loop") <> 0 AndAlso row("Loop") <> 1 AndAlso row("Loop") <> 2 AndAlso row("Loop") <> 3 Then
                    ' The number shown is the row's 1-based position, the same value as i + 1.
                    Trace("Module #" & (_dtModRelay.Rows.IndexOf(row) + 1) & ": Invalid loop setting (" & CInt(row("Loop")).ToString("X") & ")")
                    Return False
                End If

            Next

        Catch ex As Exception
            Trace(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads relay.cfg: a big-endian Int16 count, 2 padding bytes, then per relay a 36-byte header
    ''' followed by 256 fixed 4-byte equation slots, 1060 bytes in all. The header holds eight
    ''' big-endian Int16 values, a 12-byte description, five single bytes and 3 padding bytes. It
    ''' checks ordering, activation type, channel range, equation count and voting.
    ''' </summary>
    Private Shared Function CheckRelay() As Boolean

        Try
            'TABELLA IN MEMORIA 
            _dtRelay.Clear()
            ' Both tables are emptied before loading so a repeated load does not append to old
            ' rows.
            _dtRelayEq.Clear()

            'CARICAMENTO IN MEMORIA DI "relay.cfg"
            Dim reader As New IO.BinaryReader(New IO.FileStream(_folder & "\relay.cfg", IO.FileMode.Open, IO.FileAccess.Read))

            'LETTURA DELL'HEADER DEL FILE
            Dim relayCount As Short = ReadInt16(reader)
            reader.ReadBytes(2)

            For i As Integer = 1 To relayCount
                ' Each relay's identity in both tables is its 1-based position in the file, not a
                ' value read from the record.
                Dim IDRelay As Integer = i

                Dim aDelayAtt As Short = ReadInt16(reader)
                Dim aDelayDis As Short = ReadInt16(reader)
                Dim minAtt As Short = ReadInt16(reader)
                Dim maxAtt As Short = ReadInt16(reader)
                Dim minDisatt As Short = ReadInt16(reader)
                Dim maxDisatt As Short = ReadInt16(reader)
                Dim NumVoting As Short = ReadInt16(reader)
                Dim NumEq As Short = ReadInt16(reader)
                Dim sDescr As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
                Dim idMod As Byte = reader.ReadByte
                ' This channel byte is stored in _dtRelay's IDRelay column, which the checks below
                ' treat as the channel number.
                Dim idSensore As Byte = reader.ReadByte
                Dim tipoRelay As Byte = reader.ReadByte
                Dim tipoAtt As Byte = reader.ReadByte
                Dim flags As Byte = reader.ReadByte
                ' Skips the 3 padding bytes that end the 36-byte header.
                reader.ReadBytes(3)

                _dtRelay.Rows.Add(IDRelay, aDelayAtt, aDelayDis, minAtt, maxAtt, minDisatt, maxDisatt, NumVoting, NumEq, sDescr, idMod, idSensore, tipoRelay, tipoAtt, flags)

                ' All 256 slots are read so the next record starts at the right offset. Only the
                ' first NumEq slots become _dtRelayEq rows: NumEq 4 stores slots 1-4 and discards
                ' the other 252.
                For w As Integer = 1 To 256
                    Dim indirMod As Byte = reader.ReadByte
                    Dim indirSens As Byte = reader.ReadByte
                    Dim tipoEvt As Byte = reader.ReadByte
                    Dim flagsEq As Byte = reader.ReadByte

                    If w <= NumEq Then
                        _dtRelayEq.Rows.Add(IDRelay, indirMod, indirSens, tipoEvt, flagsEq)
                    End If

                Next
            Next
            reader.Close()

            ' The 16-relay limit for CPU_TYPE 2 is applied only after the whole file has been
            ' read.
            If CPU_TYPE = 2 Then
                ' Galileo firmware can't handle more than 16 relays
                If relayCount > 16 Then
                    Trace("Relay number must be between 1 and 16 for Galileo 8/32")
                    Return False
                End If
            End If

            '  Verifica della coerenza dei relay
            'ordinamento in base all'indirizzo modulo e canale
            Dim LastAddress As Integer = -1
            For i As Integer = 0 To _dtRelay.Rows.Count - 1

                Dim row As DataRow = _dtRelay.Rows(i)

                ' Same module*1000+channel key as for detectors: module 2, channel 5 gives 2005.
                Dim newAddress As Integer = row("IDModulo") * 1000 + row("IDRelay")

                If newAddress < LastAddress Then
                    Trace("Relay #" & (i + 1) & ": Invalid position. Relays must be ordered by RS485 address and channel address")
                    Return False
                Else
                    ' LastAddress only rises, so two relays with the same module and channel pass
                    ' the ordering test.
                    If newAddress > LastAddress Then LastAddress = newAddress
                End If


                ' Check activation type
                Select Case row("tipoAtt")
                    ' Activation types 0, 1 and 2 fall through; any other value fails.
                    Case 0, 1, 2
                    Case Else
                        Trace("Relay #" & (i + 1) & ": Invalid activation type " & row("tipoAtt").ToString)
                        Return False
                End Select

                ' Check ID and numEquaz
                If row("IDRelay") < 1 OrElse row("IDRelay") > 16 Then
                    ' The channel byte must be 1-16.
                    Trace("Relay #" & (i + 1) & ": Invalid channel ID " & row("IDRelay").ToString)
                    Return False
                End If

                ' NumEquaz must be 1-256, matching the 256 slots each record carries.
                If row("numequaz") < 1 OrElse row("numequaz") > 256 Then
                    Trace("Relay #" & (i + 1) & ": Invalid number of equations " & row("numequaz").ToString)
                    Return False
                End If

                ' Check NumVoting
                If row("TipoRelay") <> 2 Then
                    ' For relay types other than 2, voting may not exceed the equation count;
                    ' voting 3 with 2 equations fails. Type 2 requires voting of exactly 1,
                    ' whatever the count.
                    If row("NumVoting") > row("NumEquaz") Then
                        Trace("Relay #" & (i + 1) & ": Invalid voting number: voting=" & row("numvoting").ToString & ", equations=" & row("numequaz").ToString)
                        Return False
                    End If
                Else
                    If row("NumVoting") <> 1 Then
                        Trace("Relay #" & (i + 1) & ": Invalid voting number: voting=" & row("numvoting").ToString & ", equations=" & row("numequaz").ToString)
                        Return False
                    End If
                End If

            Next

        Catch ex As Exception
            Trace(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads settings.cfg in one fixed layout. It begins with two Int16 values, two 12-byte strings
    ''' and 2 further bytes, then six single bytes: bus architecture, SCADA address, one more byte,
    ''' and the three password counts. Last come 64 four-byte ASCII passwords in three groups. Each
    ''' count selects how many leading entries of its group must be numeric.
    ''' </summary>
    Private Shared Function CheckSettings() As Boolean

        Try

            Dim reader As New IO.BinaryReader(New IO.FileStream(_folder & "\settings.cfg", IO.FileMode.Open, IO.FileAccess.Read))

            Dim nu1 As Short = ReadInt16(reader)
            Dim nu2 As Short = ReadInt16(reader)
            Dim nu3 As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
            Dim nu4 As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))
            reader.ReadBytes(2)

            Dim BusArch As Byte = reader.ReadByte
            Dim SCADAAddress As Byte = reader.ReadByte
            Dim nui As Byte = reader.ReadByte
            Dim numOperatorPwd As Byte = reader.ReadByte
            Dim numMaintenancePwd As Byte = reader.ReadByte
            Dim numEngineerPwd As Byte = reader.ReadByte

            'Tabella delle password
            Dim passwordTable As New DataTable
            ' A local table used only to index the passwords by position while checking them.
            passwordTable.Columns.Add("Password", GetType(String))
            passwordTable.Columns.Add("PasswordType", GetType(String))

            ' Rows are added in file order, so operator passwords occupy rows 0-31, maintenance
            ' rows 32-47 and engineer rows 48-63. The offsets 32 and 48 used below depend on this.
            For i As Integer = 1 To 32
                passwordTable.Rows.Add(System.Text.Encoding.ASCII.GetString(reader.ReadBytes(4)), "Operatore")
            Next
            For i As Integer = 1 To 16
                passwordTable.Rows.Add(System.Text.Encoding.ASCII.GetString(reader.ReadBytes(4)), "Maintenance")
            Next
            For i As Integer = 1 To 16
                passwordTable.Rows.Add(System.Text.Encoding.ASCII.GetString(reader.ReadBytes(4)), "Engineer")
            Next

            reader.Close()

            ' The bus architecture byte must be 0 or 1.
            If BusArch <> 0 AndAlso BusArch <> 1 Then
                Trace("Wrong BUS Architecture: " & BusArch)
                Return False
            End If

            ' Accepts addresses 1 to 247; 0 and 248-255 fail.
            If SCADAAddress < 1 OrElse SCADAAddress > 247 Then
                Trace("SCADA Slave Address must be between 1 and 247")
                Return False
            End If

            ' Counts above the group sizes are rejected before the loops below index the password
            ' rows, so each loop stays inside its own group.
            If numOperatorPwd > 32 Then
                Trace("Max 32 operator password allowed")
                Return False
            End If

            If numMaintenancePwd > 16 Then
                Trace("Max 16 maintenance password allowed")
                Return False
            End If

            If numEngineerPwd > 16 Then
                Trace("Max 16 engineer password allowed")
                Return False
            End If

            ' A count of 0 skips the loop. IsNumeric decides what passes: "1234" passes, while a
            ' password containing letters fails.
            For i As Integer = 0 To numOperatorPwd - 1
                If Not IsNumeric(passwordTable.Rows.Item(i).Item("Password")) Then
                    Trace("Operator password #" & (i + 1) & " is incorrect")
                    Return False
                End If
            Next

            For i As Integer = 0 To numMaintenancePwd - 1
                ' Row 32 + i is the i-th maintenance password.
                If Not IsNumeric(passwordTable.Rows.Item(32 + i).Item("Password")) Then
                    Trace("Maintenance password #" & (i + 1) & " is incorrect")
                    Return False
                End If
            Next

            For i As Integer = 0 To numEngineerPwd - 1
                ' Row 48 + i is the i-th engineer password.
                If Not IsNumeric(passwordTable.Rows.Item(48 + i).Item("Password")) Then
                    Trace("Engineer password #" & (i + 1) & " is incorrect")
                    Return False
                End If
            Next
        Catch ex As Exception
            ' A missing or short settings file ends the whole Check here, before any other file is
            ' read.
            Trace(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads zone.cfg: a count byte, 3 padding bytes, then 20-byte records of a big-endian Int32
    ''' zone ID, 4 skipped bytes and a 12-byte ASCII description. The zones fill _dtZone, which both
    ''' module checks use to validate each module's zone.
    ''' </summary>
    Private Shared Function CheckZone() As Boolean

        Try

            ' Caricamento in memoria del contenuto del file zone.cfg
            Dim reader As New IO.BinaryReader(New IO.FileStream(_folder & "\zone.cfg", IO.FileMode.Open, IO.FileAccess.Read))

            ' Lettura intestazione file
            Dim zoneCount As Byte = reader.ReadByte
            reader.ReadBytes(3)

            ' Lettura delle zone
            For i As Integer = 1 To zoneCount

                Dim zoneId As Integer = ReadInt32(reader)
                ' These 4 bytes are skipped to keep each record 20 bytes long.
                reader.ReadBytes(4)
                Dim descr As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(12))

                _dtZone.Rows.Add(zoneId, descr)
            Next

            reader.Close()

            'Verifica della coerenza delle zone
            'ordinamento in base allo zone ID
            If zoneCount < 1 Or zoneCount > 99 Then
                ' The count must be 1-99. It is tested after reading, so a zero count reaches this
                ' message with an empty table.
                Trace("Zone count must be between 1 and 99")
                Return False
            End If

            ' IDs must be non-decreasing and at least 1: 1, 2, 2, 5 passes, while 3 after 5 fails.
            Dim LastID As Integer = -1
            For Each row As DataRow In _dtZone.Rows

                'Check zone order
                If row("IDZona") < LastID Then
                    Trace("Zone #" & (_dtZone.Rows.IndexOf(row) + 1) & ": Invalid position. Zones must be ordered by ID")
                    Return False
                Else
                    LastID = row("IDZona")
                End If

                ' Check ZoneId
                If row("IDZona") < 1 Then
                    ' Catches an ID of 0 or a negative ID, including a first row whose ID passed
                    ' the ordering test against -1.
                    Trace("Zone #" & (_dtZone.Rows.IndexOf(row) + 1) & ": Invalid Zone ID")
                    Return False
                End If

            Next

        Catch ex As Exception
            Trace(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Records a failure without throwing. Every caller returns False right after calling it, so
    ''' ErrorString ends up holding the message of the step that stopped the run.
    ''' </summary>
    Private Shared Sub Trace(ByVal msg As String)
        IsCorrect = False
        ErrorString = msg

    End Sub


    ''' <summary>
    ''' Decodes two bytes as big-endian. BinaryReader reads little-endian, so on little-endian hosts
    ''' the bytes are reversed: bytes 00 05 first decode as 1280 and become 5 after the swap.
    ''' </summary>
    Private Shared Function ReadInt16(ByVal reader As IO.BinaryReader) As Short

        Dim value As Short = reader.ReadInt16

        If BitConverter.IsLittleEndian Then
            Dim revbuf As Byte() = BitConverter.GetBytes(value)
            Array.Reverse(revbuf)
            value = BitConverter.ToInt16(revbuf, 0)
        End If

        Return value

    End Function

    ''' <summary>
    ''' Decodes four bytes as big-endian in the same way: bytes 00 00 01 02 first decode as
    ''' 0x02010000, and after reversal give 0x0102 = 258.
    ''' </summary>
    Private Shared Function ReadInt32(ByVal reader As IO.BinaryReader) As Integer

        Dim value As Integer = reader.ReadInt32

        If BitConverter.IsLittleEndian Then
            Dim revbuf As Byte() = BitConverter.GetBytes(value)
            Array.Reverse(revbuf)
            value = BitConverter.ToInt32(revbuf, 0)
        End If

        Return value

    End Function

End Class
