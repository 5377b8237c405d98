' Builds the relay configuration file from the dataset tables and supplies the byte-packing and
' byte-reading helpers used for the panel's binary configuration files, along with routines that
' archive the current configuration and import an older zipped one. InitRelayFile filters output
' modules, then their active channels, then the events assigned to each channel. It appends every
' field to one growing array through AddByte and the GetN helpers, and writes the array to disk
' only at the end. Multi-byte values follow the shared _isBigEndian flag, both when packed and
' when read back by MyConverter and the Int16/UInt16 stream readers. UnzipOperativeConfig2
' extracts a zip, imports it into a new data object, then overlays thresholds and delays read from
' DETECTORS.CFG and RELAY.CFG in a temp folder before saving it again.
Imports System.IO
Imports GALDALOR.Communication

Partial Public Class FormCommunication
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns Code 0 with "OK" on success; any exception inside the Try, including an unset
    ''' OperationMode, becomes Code -97 "I/O Error" and its message is not kept. Because
    ''' FileMode.Create truncates at once and bytes are written only after the whole array is built,
    ''' a failure during building leaves an empty Relay.cfg.
    ''' </summary>
    Private Function InitRelayFile(ByVal folder As String) As CommunicationReturnValue
        Dim retValue As New CommunicationReturnValue()
        ' Opened outside the Try, so a failure to create the file reaches the caller as an
        ' exception instead of a -97 return value.
        Dim fsr As New FileStream(folder & "\Relay.cfg", FileMode.Create)

        Try
            Dim bt() As Byte

            ' Starting from Nothing is allowed because both AddByte overloads treat Nothing as an
            ' empty array.
            bt = Nothing

            ' The list is seeded with "0" so the IN (...) filter below stays valid when no type
            ' matches, e.g. "0" alone or "0,5,7".
            Dim exctypes As String = "0"
            Dim DV As New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiMod"), _
                                    "ModType='OUT'", "", DataViewRowState.CurrentRows)
            For i As Integer = 0 To DV.Count - 1
                exctypes &= "," & DV.Item(i)("IDTipoMod").ToString
            Next

            ' Keeps only modules with a positive address whose type is in the list, sorted by
            ' address.
            DV = New DataView(CurrentData.DatasetConfig.Tables("tab_Moduli"), _
                                "(Address>0) and IDTipoMod in (" & exctypes & ")", "Address", DataViewRowState.CurrentRows)

            ' Seeded with "0" for the same reason as exctypes.
            Dim outModAddrs As String = "0"
            For i As Integer = 0 To DV.Count - 1
                outModAddrs &= "," & DV.Item(i)("Address").ToString
            Next

            ' Channels on those modules with Status above 1, sorted by module and then channel.
            DV = New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), _
                                "ModAddr in (" & outModAddrs & ") and Status > 1", "ModAddr, Address", DataViewRowState.CurrentRows)

            ' The flag is only ever set to True here and is never cleared by this method; one
            ' channel with ModAddr below 1000 is enough to set it.
            If DV.ToTable.Select("ModAddr < 1000").Length > 0 Then
                rs485_devices = True
            End If

            ' RealModAddr maps the stored module address to the one written to the file: up to
            ' 1000 it is unchanged, 1001 to 2999 becomes 0, 3000 to 3999 drops 3000 (3012 gives
            ' 12), and 4000 and above drops 4000 (4005 gives 5).
            Dim tmpTable As DataTable = DV.ToTable
            tmpTable.Columns.Add("RealModAddr", GetType(Integer))
            Dim r As DataRow
            For Each r In tmpTable.Rows
                r("RealModAddr") = r("ModAddr")
                If Nz(r("ModAddr"), 0) > 1000 Then
                    If Nz(r("ModAddr"), 0) < 3000 Then
                        r("RealModAddr") = 0
                    ElseIf Nz(r("ModAddr"), 0) < 4000 Then
                        r("RealModAddr") -= 3000
                    Else
                        r("RealModAddr") -= 4000
                    End If
                End If
            Next

            ' Re-sorted on the mapped address, so records appear in the file in RealModAddr order,
            ' not in stored ModAddr order.
            DV = New DataView(tmpTable, "", "RealModAddr", DataViewRowState.CurrentRows)

            ' Header: a 2-byte channel count followed by two zero bytes for configuration version
            ' and revision.
            AddByte(bt, Get2ByteInteger(DV.Count))

            AddByte(bt, CByte(0))   'Versione Configurazione
            AddByte(bt, CByte(0))   'Revisione Configurazione

            ' Each record holds an optional 4-byte zone, two 2-byte delays, four 2-byte timing
            ' words, a 2-byte voting value, a 2-byte event count, a 12-byte description, five
            ' single bytes, three spare bytes, and then MAX_NUM_EQUAZIONI 4-byte event slots. That
            ' is 36 + 4 × MAX_NUM_EQUAZIONI bytes, or 40 + 4 × MAX_NUM_EQUAZIONI with the zone
            ' field.
            For i As Integer = 0 To DV.Count - 1
                ' The zone id is included only when _protocol is 29 or higher, so the record
                ' length depends on the protocol level.
                If _protocol >= 29 Then
                    AddByte(bt, Get4ByteInteger(CInt(DV.Item(i)("IDZona"))))
                End If
                ' CUShort rejects values outside 0..65535 with an exception, which ends the whole
                ' build as -97.
                AddByte(bt, Get2ByteInteger(CUShort(Nz(DV.Item(i)("DelayAtt"), 0))))
                AddByte(bt, Get2ByteInteger(CUShort(Nz(DV.Item(i)("DelayDisatt"), 0))))

                Dim iRelayType As Integer = 0 ' Statico/Pulse/Toggle

                ' A null mode counts as "S". Each mode writes four 2-byte words: static
                ' 0,300,0,300; pulse 2,10,2,10; toggle 0,300,1,300. It also sets the mode byte
                ' written later to 0, 1 or 2.
                Select Case Nz(DV.Item(i)("OperationMode"), "S")
                    Case "S" 'Statico
                        AddByte(bt, Get2ByteInteger(0))
                        AddByte(bt, Get2ByteInteger(300))
                        AddByte(bt, Get2ByteInteger(0))
                        AddByte(bt, Get2ByteInteger(300))
                        iRelayType = 0
                    Case "P" 'Impulsivo
                        Dim N_Att As Integer = 2
                        Dim t_Att As Integer = 10
                        Dim N_Diseccitazioni As Integer = 2
                        Dim t_Diseccitazioni As Integer = 10
                        AddByte(bt, Get2ByteInteger(N_Att))
                        AddByte(bt, Get2ByteInteger(t_Att))
                        AddByte(bt, Get2ByteInteger(N_Diseccitazioni))
                        AddByte(bt, Get2ByteInteger(t_Diseccitazioni))
                        iRelayType = 1
                    Case "T" 'Toggle
                        Dim t_Impulso_On As Integer = 0
                        Dim t_Impulso_Off As Integer = 300
                        AddByte(bt, Get2ByteInteger(t_Impulso_On))
                        AddByte(bt, Get2ByteInteger(t_Impulso_Off))
                        AddByte(bt, Get2ByteInteger(1))
                        AddByte(bt, Get2ByteInteger(300))
                        iRelayType = 2
                    Case Else
                        ' Format pads the module to three digits and the channel to two, so module
                        ' 5 channel 3 reads "00503". The catch below discards this text.
                        Throw New Exception("OperationMode not set, Channel " & Format(DV.Item(i)("ModAddr"), "000") & Format(DV.Item(i)("Address"), "00"))
                End Select
                ' OR handling always writes 1; any other handling writes Voting, with null written
                ' as 0.
                If DV.Item(i)("Gestione").ToString = "OR" Then
                    AddByte(bt, Get2ByteInteger(1))
                Else
                    AddByte(bt, Get2ByteInteger(CUShort(Nz(DV.Item(i)("Voting"), 0))))
                End If

                'ricavo gli eventi da assegnare al relay..
                Dim dw As New DataView(CurrentData.DatasetConfig.Tables("tab_Eventi"), _
                                        "RelayMod = " & DV.Item(i)("ModAddr") & " AND RelayChan = " & DV.Item(i)("Address"), "IDEvt", DataViewRowState.CurrentRows)

                ' Event module addresses use their own mapping: up to 1000 unchanged, 1001 to 1999
                ' set to 0 in both ModAddr and RealModAddr, and 2000 and above drop 2000 (2007
                ' gives 7).
                Dim tmpTable1 As DataTable = dw.ToTable
                tmpTable1.Columns.Add("RealModAddr", GetType(Integer))
                Dim r1 As DataRow
                For Each r1 In tmpTable1.Rows
                    r1("RealModAddr") = r1("ModAddr")
                    If Nz(r1("ModAddr"), 0) > 1000 Then
                        If Nz(r1("ModAddr"), 0) < 2000 Then
                            ' ModAddr itself is zeroed here, so the GetModuleType lookups in the
                            ' slot loop see 0 for these events.
                            r1("ModAddr") = 0
                            r1("RealModAddr") = 0
                        Else
                            r1("RealModAddr") -= 2000
                        End If
                    End If
                Next

                ' Slots are filled in mapped module order, then by channel.
                dw = New DataView(tmpTable1, "", "RealModAddr, ChanAddr", DataViewRowState.CurrentRows)

                ' The count covers every matching event, while the slot loop below writes at most
                ' MAX_NUM_EQUAZIONI of them.
                AddByte(bt, Get2ByteInteger(dw.Count))
                ' Always contributes a fixed-width field, so the offsets of the fields after it do
                ' not depend on the description length.
                AddByte(bt, Get12ByteString(DV.Item(i)("DescChan").ToString))
                ' Get1ByteInteger keeps only one byte, so a mapped address of 1000 would be
                ' written as 232 on a little-endian machine.
                AddByte(bt, Get1ByteInteger(DV.Item(i)("RealModAddr")))
                AddByte(bt, Get1ByteInteger(DV.Item(i)("Address")))
                AddByte(bt, Get1ByteInteger(Nz(DV.Item(i)("TipoRelay"), 0)))
                AddByte(bt, Get1ByteInteger(iRelayType))
                ' Bit flags: 128 normally on, 64 CPU1 disabled, 32 CPU2 disabled, 16 latching. For
                ' example, normally on with CPU2 disabled gives 160.
                Dim setting As Integer = 0
                If Nz(DV.Item(i)("NormalmenteEccitato"), False) Then
                    setting = setting + 128 'Normally On
                Else
                    setting = setting + 0 'Normally Off
                End If
                If Nz(DV.Item(i)("DisableCpu1"), False) Then
                    setting = setting + 64
                End If
                If Nz(DV.Item(i)("DisableCpu2"), False) Then
                    setting = setting + 32
                End If
                ' The column is read only when the table has it; otherwise bit 16 stays clear.
                If DV.Table.Columns.Contains("LatchingRelay") Then
                    If CBool(Nz(DV.Item(i)("LatchingRelay"), False)) Then
                        setting = setting + 16
                    End If
                End If

                AddByte(bt, Get1ByteInteger(setting)) 'Parametri di Configurazione
                AddByte(bt, CByte(0))  'Disponibile
                AddByte(bt, CByte(0))  'Disponibile
                AddByte(bt, CByte(0))  'Disponibile

                ' Every record gets exactly MAX_NUM_EQUAZIONI slots of 4 bytes, and unused ones
                ' are zero-filled, so the record length does not depend on how many events exist.
                For idx = 0 To Globali.MAX_NUM_EQUAZIONI - 1
                    If idx < dw.Count Then
                        ' Set to 224 when the event's firmware code maps to a FAULT type on a SENS
                        ' module, or when the channel is not OR-handled and FaultAsAlarm is set;
                        ' otherwise 0.
                        Dim rTrouble As Byte = 0

                        If CurrentData.ConfigLookup("TipoEvt", "lkp_TipiEvtRelay", "CodFw = " & Nz(dw.Item(idx)("CodEvento"), 0)).ToString = "FAULT" AndAlso Not CurrentData.GetModuleType(dw.Item(idx)("ModAddr")) Is Nothing AndAlso CurrentData.GetModuleType(dw.Item(idx)("ModAddr"))("ModType").ToString = "SENS" Then
                            rTrouble = 224
                        End If

                        If DV.Item(i)("Gestione").ToString <> "OR" AndAlso CBool(Nz(DV.Item(i)("FaultAsAlarm"), False)) Then
                            rTrouble = 224
                        End If

                        Dim modAddr As Integer = dw.Item(idx)("RealModAddr")
                        Dim chanAddr As Integer = dw.Item(idx)("ChanAddr")
                        Dim mt As DataRow = CurrentData.GetModuleType(dw.Item(idx)("ModAddr"))
                        ' For a SENS module using two addresses, channel 2 is written as channel 1
                        ' of the next module, e.g. module 12 channel 2 becomes 13/1.
                        If Not mt Is Nothing AndAlso mt("ModType").ToString = "SENS" AndAlso Nz(mt("NumAddr"), 0) = 2 AndAlso chanAddr = 2 Then
                            modAddr += 1
                            chanAddr = 1
                        End If
                        AddByte(bt, Get1ByteInteger(modAddr))               'Indirizzo modulo associato al relay
                        AddByte(bt, Get1ByteInteger(chanAddr))  'Indirizzo canale assocciato al relay
                        AddByte(bt, Get1ByteInteger(dw.Item(idx)("CodEvento"))) 'Evento
                        AddByte(bt, CByte(rTrouble))   'Fault
                    Else
                        'Dati MODADDRRELAY, CHANADDRRELAY e EVENTRELAY
                        AddByte(bt, CByte(0))
                        AddByte(bt, CByte(0))
                        AddByte(bt, CByte(0))
                        AddByte(bt, CByte(0))

                    End If
                Next

            Next

            ' The file receives the finished array only after every record has been built.
            For i As Integer = 0 To bt.Length - 1
                fsr.WriteByte(bt(i))
            Next
            retValue.Code = 0
            retValue.StrVal = "OK"
            retValue.Description = "OK"
        Catch ex As Exception
            retValue.Code = -97
            retValue.StrVal = "I/O Error"
            retValue.Description = "I/O Error"
        End Try
        ' Runs after both the success and the error path, so the stream is closed in either case.
        fsr.Close()

        Return retValue
    End Function

    ''' <summary>
    ''' ByRef is needed because ReDim Preserve replaces the array with a new, larger one; each call
    ''' grows it by exactly one byte.
    ''' </summary>
    Private Sub AddByte(ByRef data() As Byte, ByVal value As Byte)
        Dim len As Integer
        If IsNothing(data) Then
            len = 0
        Else
            len = data.Length
        End If
        ReDim Preserve data(len)
        data(len) = value
    End Sub

    ''' <summary>
    ''' value must be a real array. An empty value leaves data's length unchanged, or turns Nothing
    ''' into an empty array.
    ''' </summary>
    Private Sub AddByte(ByRef data() As Byte, ByVal value() As Byte)
        Dim len As Integer
        If IsNothing(data) Then
            len = 0
        Else
            len = data.Length
        End If
        ReDim Preserve data(len + value.Length - 1)

        For i As Integer = 0 To value.Length - 1
            data(i + len) = value(i)
        Next

    End Sub

    ''' <summary>
    ''' Accented letters are first reduced by RemoveUnicode, the string is shortened until its UTF-8
    ''' form fits in 12 bytes, and then it is space-padded. For ASCII text the result is exactly 12
    ''' bytes, e.g. "Pump" plus eight spaces.
    ''' </summary>
    Private Function Get12ByteString(ByVal value As String) As Byte()
        Dim utf8 As New System.Text.UTF8Encoding
        value = RemoveUnicode(value)
        'Accorcio la stringa fino a quando non è compatibile con la lunghezza dei bytes
        'Questo controllo è fatto perche il Char() è UNICODE 16 bit per carattere
        While utf8.GetBytes(value).Length > 12
            value = value.Remove(value.Length - 1)
        End While
        'Passando ad array di bytes la stringa risultante è di un numero di caratteri variabile (conta 1 Carattere UNICODE = 1 carattere)
        'Mentre volendo 1 carattere sul LcdSide è un byte, bisogna allargare la Stringa a 12 caratteri prima della conversione
        Return utf8.GetBytes(value.PadRight(12, ChrW(&H20)).Substring(0, 12))
    End Function

    ''' <summary>
    ''' Same shortening as Get12ByteString, but padding is with leading '0' characters, so "7"
    ''' becomes "0007" and "ABCDE" becomes "ABCD".
    ''' </summary>
    Private Function Get4ByteString(ByVal value As String) As Byte()
        'Conversione di una String di max 4 caratteri in 4 Bytes
        Dim utf8 As New System.Text.UTF8Encoding
        value = RemoveUnicode(value)
        'Accorcio la stringa fino a quando non è compatibile con la lunghezza dei bytes
        'Questo controllo è fatto perche il Char() è UNICODE 16 bit per carattere
        While utf8.GetBytes(value).Length > 4
            value = value.Remove(value.Length - 1)
        End While
        'Passando ad array di bytes la stringa risultante è di un numero di caratteri variabile (conta 1 Carattere UNICODE = 1 carattere)
        Return utf8.GetBytes(value.PadLeft(4, "0"c).Substring(0, 4))
    End Function

    ''' <summary>
    ''' Uses the shared _isBigEndian flag to decide the byte order.
    ''' </summary>
    Private Function Get4ByteInteger(ByVal value As Integer) As Byte()
        'Conversione number intero in Byte()
        Return Get4ByteInteger(value, _isBigEndian)
    End Function

    ''' <summary>
    ''' BitConverter returns machine order, which is little-endian on x86. With invert set the four
    ''' bytes are fully reversed, so 1 becomes 00 00 00 01 instead of 01 00 00 00.
    ''' </summary>
    Private Function Get4ByteInteger(ByVal value As Integer, ByVal invert As Boolean) As Byte()
        'Conversione number intero in Byte()
        'E' necessario invertire l'ordine dei bytes se il processore non è di tipo intel precedeneza a destra
        Dim bArray As Byte() = BitConverter.GetBytes(value)
        If invert Then
            'Invert Order
            Array.Reverse(bArray)
        End If
        Get4ByteInteger = bArray
    End Function

    ''' <summary>
    ''' Takes the first byte of the machine-order bytes, which on a little-endian machine is the low
    ''' byte: 300 gives 44.
    ''' </summary>
    Private Function Get1ByteInteger(ByVal value As Integer) As Byte
        'Conversione number intero in Byte
        Return BitConverter.GetBytes(value)(0)
    End Function

    ''' <summary>
    ''' Integer arguments are narrowed to UShort on the call. On a little-endian machine 300 gives
    ''' 2C 01, or 01 2C when _isBigEndian is set.
    ''' </summary>
    Private Function Get2ByteInteger(ByVal value As UShort) As Byte()
        'Conversione number intero (short) 16 bit
        'E' necessario invertire l'ordine dei bytes se il processore non è di tipo intel precedeneza a destra
        Dim bArray As Byte() = BitConverter.GetBytes(value)
        If _isBigEndian Then
            'Invert Order
            Array.Reverse(bArray)
        End If
        Get2ByteInteger = bArray
    End Function

    ''' <summary>
    ''' Swaps bytes within each 16-bit half instead of reversing the whole word, so b0 b1 b2 b3
    ''' becomes b1 b0 b3 b2.
    ''' </summary>
    Private Function Get2X2ByteInteger(ByVal value As Integer, ByVal invert As Boolean) As Byte()
        'Conversione number intero (short) 16 bit
        'E' necessario invertire l'ordine dei bytes se il processore non è di tipo intel precedeneza a destra
        Dim bArray As Byte() = BitConverter.GetBytes(value)
        If invert Then
            'Invert Order
            Dim tmp As Byte = bArray(0)
            bArray(0) = bArray(1)
            bArray(1) = tmp
            tmp = bArray(2)
            bArray(2) = bArray(3)
            bArray(3) = tmp
        End If
        Get2X2ByteInteger = bArray
    End Function

    ''' <summary>
    ''' Produces exactly one output character per input character. The listed accented letters map
    ''' to plain vowels, and any other character whose ANSI code (Asc) is above 128 becomes a space,
    ''' so which characters survive depends on the system code page.
    ''' </summary>
    Private Function RemoveUnicode(ByVal s As String) As String
        Dim res As String = ""
        Dim chr() As Char = s.ToCharArray
        For i = 0 To chr.Length - 1
            Select Case chr(i)
                Case "à" : res &= "a"
                Case "è", "é" : res &= "e"
                Case "ì" : res &= "i"
                Case "ò" : res &= "o"
                Case "ù" : res &= "u"
                Case "Á" : res &= "A"
                Case "É" : res &= "E"
                Case "Í" : res &= "I"
                Case "Ó" : res &= "O"
                Case "Ú" : res &= "U"
                Case Else
                    If Asc(chr(i)) > 128 Then
                        res &= " "
                    Else
                        res &= chr(i)
                    End If
            End Select
        Next

        Return res
    End Function

    ''' <summary>
    ''' Returns the smallest i from 0 to 3 for which val × 10^i is a whole number, e.g. 1.25 gives
    ''' 2. When none qualifies the loop ends with i at 4, so 0.12345 gives 4.
    ''' </summary>
    Private Function GetNumDecimal(ByVal val As Decimal) As Integer
        Dim i As Integer
        For i = 0 To 3
            Dim d As Decimal = val * 10 ^ i
            If d = Math.Truncate(d) Then Return i
        Next

        Return i
    End Function

    ''' <summary>
    ''' Combines the first maxIndex bytes of value. When big-endian the first byte is most
    ''' significant, otherwise the last one is: bytes 01 02 give 258 or 513.
    ''' </summary>
    Private Function MyConverter(ByVal maxIndex As Integer, ByRef value() As Byte) As Integer
        Dim result As Integer
        If _isBigEndian Then
            result = value(0)

            For ii As Integer = 1 To maxIndex - 1
                result = (result << 8) + value(ii)
            Next
        Else
            result = value(maxIndex - 1)

            For ii As Integer = maxIndex - 2 To 0 Step -1
                result = (result << 8) + value(ii)
            Next
        End If

        Return result
    End Function

    ''' <summary>
    ''' Reads from index maxIndex-1 down to 0, so the text comes out reversed, and Trim drops spaces
    ''' character by character: bytes "A", " ", "B" give "BA".
    ''' </summary>
    Private Function MyConverterString(ByVal maxIndex As Integer, ByVal value() As Byte) As String
        Dim i As Integer
        Dim result As String = ""

        For i = (maxIndex - 1) To 0 Step -1
            result = result & Trim(Chr(value(i)))
        Next

        Return result
    End Function

    ''' <summary>
    ''' Reads two bytes and orders them by _isBigEndian, like MyConverter with a length of 2.
    ''' </summary>
    Private Function GaldalorReadInt16(ByVal stream As Stream) As Int16
        Dim nBytes As Integer = 2
        Dim buffer() As Byte = New Byte(nBytes - 1) {}
        stream.Read(buffer, 0, nBytes)

        Dim result As Int16
        If _isBigEndian Then
            result = buffer(0)

            For i As Integer = 1 To nBytes - 1
                result = (result << 8) + buffer(i)
            Next
        Else
            result = buffer(1)
            result = (result << 8) + buffer(0)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Same byte ordering as the Int16 reader, returned as an unsigned value.
    ''' </summary>
    Private Function GaldalorReadUInt16(ByVal stream As Stream) As UInt16
        Dim nBytes As Integer = 2
        Dim buffer() As Byte = New Byte(nBytes - 1) {}
        stream.Read(buffer, 0, nBytes)

        Dim result As UInt16
        If _isBigEndian Then
            result = buffer(0)

            For i As Integer = 1 To nBytes - 1
                result = (result << 8) + buffer(i)
            Next
        Else
            result = buffer(1)
            result = (result << 8) + buffer(0)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Combines the four bytes first-byte-most-significant whatever _isBigEndian says, so 00 00 01
    ''' 00 gives 256.
    ''' </summary>
    Private Function GaldalorReadInt32(ByRef stream As Stream) As Integer
        Dim nBytes As Integer = 4
        Dim buffer() As Byte = New Byte(nBytes - 1) {}
        stream.Read(buffer, 0, nBytes)

        Dim result As Integer = buffer(0)

        For i As Integer = 1 To nBytes - 1
            result = (result << 8) + buffer(i)
        Next

        Return result
    End Function

    ''' <summary>
    ''' The first byte is always kept, even when it is zero, while later zero bytes are skipped, so
    ''' 41 00 42 gives "AB".
    ''' </summary>
    Private Function GaldalorReadString(ByVal stream As Stream, ByVal size As Integer) As String
        Dim buffer() As Byte = New Byte(size - 1) {}
        stream.Read(buffer, 0, size)
        Dim result As String = Chr(buffer(0))
        For i As Integer = 1 To size - 1
            If buffer(i) <> 0 Then
                result &= Chr(buffer(i))
            End If
        Next
        Return result
    End Function

    Public Function ZipConfig2(ByVal dest As String) As Boolean
        AddFeedbackText(FBStatus._Warning, Label31.Text, "")
        ' Both temp files are deleted in Finally, on success and on failure alike.
        Dim tmpFile As String = My.Computer.FileSystem.GetTempFileName
        Dim tmpFile1 As String = My.Computer.FileSystem.GetTempFileName
        Try
            CurrentData.SaveConfig(tmpFile, True)
            ' The text after the "GALDALOR" prefix of SaveConfig is decrypted with SaveConfig's key,
            ' and that plain text is what gets archived.
            Dim cs As String = DALRITRO.Encryption.Encryption.DecryptString(File.ReadAllText(tmpFile).Substring(8), "YOUR_ENCRYPTION_KEY")
            File.WriteAllText(tmpFile1, cs)
            ' A non-zero exit code is turned into an exception so it goes through the same error
            ' feedback and False return as any other failure.
            Dim exitCode As Integer = SevenZip(tmpFile1, dest, True)
            If exitCode <> 0 Then Throw New IOException("7za.exe " & exitCode & ": " & dest)

            'Chiudo lo StepBar
            AddFeedbackText(FBStatus._HiOK, Label32.Text, Label2.Text)
            Return True
        Catch ex As Exception
            'Errore
            AddFeedbackText(FBStatus._HiError, Label32.Text, ex.Message)
            Return False
        Finally
            File.Delete(tmpFile)
            File.Delete(tmpFile1)
        End Try
    End Function

    ''' <summary>
    ''' Writes the whole source file as a single gzip stream; closing the GZipStream also closes the
    ''' underlying file.
    ''' </summary>
    Private Sub ZipConfig2Worker__XXX(ByVal srcFileName As String, ByVal destFileName As String)

        Dim fsWrite As IO.FileStream
        Dim gs As IO.Compression.GZipStream
        Dim buffer As Byte()

        'Creo un file Zippato con lo stesso nome
        fsWrite = IO.File.Create(destFileName)

        'Apro la connessione di Scrittura
        gs = New System.IO.Compression.GZipStream(fsWrite, IO.Compression.CompressionMode.Compress)

        'Leggo il File originale
        buffer = System.IO.File.ReadAllBytes(srcFileName)

        'Scrivo lo stream compresso
        gs.Write(buffer, 0, buffer.Length)
        gs.Close()
    End Sub

    ''' <summary>
    ''' Writes a password-protected zip holding one entry named CONFIG.TXT at maximum compression
    ''' level. Close finishes the archive and also closes the file stream.
    ''' </summary>
    Private Sub ZipConfig2Worker(ByVal srcFileName As String, ByVal destFileName As String)

        Dim fsWrite As IO.FileStream
        Dim gs As ICSharpCode.SharpZipLib.Zip.ZipOutputStream
        Dim buffer As Byte()

        fsWrite = IO.File.Create(destFileName)
        gs = New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(fsWrite)
        gs.SetLevel(9)
        gs.Password = "ZIP_PASSWORD_PLACEHOLDER"

        'Leggo il File originale
        buffer = System.IO.File.ReadAllBytes(srcFileName)

        'Scrivo lo stream compresso
        Dim entry As New ICSharpCode.SharpZipLib.Zip.ZipEntry("CONFIG.TXT")
        gs.PutNextEntry(entry)
        gs.Write(buffer, 0, buffer.Length)
        gs.Close()

    End Sub

    ''' <summary>
    ''' Returns Nothing if any step outside the per-row updates fails. A failed row update only
    ''' stops that file's loop and suppresses the OK feedback; the config is still returned.
    ''' </summary>
    Private Function UnzipOperativeConfig2(ByVal zippedFileName As String, ByVal unzippedFileName As String, tempFolder As String) As DALRITRO.GaldalorData.GaldalorData
        'Decomprimo il file ricevuto dal server
        Try
            AddFeedbackText(FBStatus._Warning, Label33.Text, "")

            Dim fzUnzipper As New ICSharpCode.SharpZipLib.Zip.FastZip()
            ' A GUID-named folder gives each call its own extraction directory.
            Dim directoryName As String = System.IO.Path.GetTempPath() + System.Guid.NewGuid().ToString()
            If System.IO.Directory.Exists(directoryName) Then
                System.IO.Directory.Delete(directoryName)
            End If
            System.IO.Directory.CreateDirectory(directoryName)
            fzUnzipper.Password = "ZIP_PASSWORD_PLACEHOLDER"
            fzUnzipper.ExtractZip(zippedFileName, directoryName, "")
            Dim di As New System.IO.DirectoryInfo(directoryName)
            ' Takes whatever file GetFiles lists first, so the archive is expected to hold a
            ' single file.
            System.IO.File.Copy(di.GetFiles()(0).FullName, unzippedFileName, True)
            Dim _lettura_ok As Boolean = True
            Dim _config As New DALRITRO.GaldalorData.GaldalorData
            _config.Init(IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_MIROZA"), "Profile.gmsp"), IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb"), Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), Globali.TIPO_CENTRALE)
            _config.ImportOldConfig(unzippedFileName, "")
            Dim daApp() As Byte
            ' Eleven bytes, enough for every 4-byte read; MyConverter looks only at the first
            ' maxIndex bytes, so leftover bytes from earlier reads are ignored.
            ReDim daApp(10)

            Dim fsP As New FileStream(Path.Combine(tempFolder, "DETECTORS.CFG"), FileMode.Open)
            ' A 2-byte record count followed by two bytes that are skipped.
            fsP.Read(daApp, 0, 2)

            Dim NumSens As Integer = MyConverter(2, daApp)
            fsP.Read(daApp, 0, 2)
            ' Each detector record is read as seven 4-byte values divided by 1000, 68 skipped
            ' bytes, a 4-byte factor, 40 skipped bytes, module and channel bytes, then 6 skipped
            ' bytes: 148 bytes in all.
            For idx = 1 To NumSens
                fsP.Read(daApp, 0, 4)
                Dim valThr1 As Single = MyConverter(4, daApp) / 1000.0
                fsP.Read(daApp, 0, 4)
                Dim valThr2 As Single = MyConverter(4, daApp) / 1000.0
                fsP.Read(daApp, 0, 4)
                Dim valThr3 As Single = MyConverter(4, daApp) / 1000.0
                fsP.Read(daApp, 0, 4)
                Dim valThr1a As Single = MyConverter(4, daApp) / 1000.0
                fsP.Read(daApp, 0, 4)
                Dim valThr2a As Single = MyConverter(4, daApp) / 1000.0
                fsP.Read(daApp, 0, 4)
                Dim valThr3a As Single = MyConverter(4, daApp) / 1000.0
                fsP.Read(daApp, 0, 4)
                Dim valHystr As Single = MyConverter(4, daApp) / 1000.0
                fsP.Position += 68
                fsP.Read(daApp, 0, 4)
                Dim valCmf As Single = MyConverter(4, daApp) / 1000.0
                ' The six thresholds are scaled by the factor as a percentage while hysteresis is
                ' not. Raw 50000 with a raw factor of 80000 gives 50 × 80 / 100 = 40.
                valThr1 = valThr1 * valCmf / 100
                valThr2 = valThr2 * valCmf / 100
                valThr3 = valThr3 * valCmf / 100
                valThr1a = valThr1a * valCmf / 100
                valThr2a = valThr2a * valCmf / 100
                valThr3a = valThr3a * valCmf / 100

                fsP.Position += 40

                Dim pModAddr As Integer = fsP.ReadByte()
                Dim pChanAddr As Integer = fsP.ReadByte()

                Try
                    ' Only the first matching row is updated; the match uses the raw one-byte
                    ' module address.
                    Dim r() As DataRow = _config.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & pModAddr & " and Address = " & pChanAddr)
                    If r.Length > 0 Then
                        r(0).Item("Thr1") = valThr1
                        r(0).Item("Thr2") = valThr2
                        r(0).Item("Thr3") = valThr3
                        r(0).Item("AveThr1") = valThr1a
                        r(0).Item("AveThr2") = valThr2a
                        r(0).Item("AveThr3") = valThr3a
                        r(0).Item("Hysteresis") = valHystr
                    End If

                Catch ex As Exception
                    ' Stops reading this file on the first failed update, leaving the remaining
                    ' records untouched.
                    AddFeedbackText(FBStatus._HiError, Label34.Text, ex.Message)
                    _lettura_ok = False
                    Exit For
                End Try
                fsP.Position += 6
            Next idx

            fsP.Close()
            ' The layout read here matches what InitRelayFile writes when _protocol is below 29.
            ' The 24 skipped bytes are the timing words, voting, event count and description, and
            ' the 6 skipped after the addresses are relay type, mode, settings and spare bytes.
            Dim fsR As New FileStream(Path.Combine(tempFolder, "RELAY.CFG"), FileMode.Open)

            fsR.Read(daApp, 0, 2)
            Dim NumRelay As Integer = MyConverter(2, daApp)
            fsR.Read(daApp, 0, 2)
            For idx = 1 To NumRelay
                fsR.Read(daApp, 0, 2)
                Dim delayOn As Integer = MyConverter(2, daApp)
                fsR.Read(daApp, 0, 2)
                Dim delayOff As Integer = MyConverter(2, daApp)
                fsR.Position += 24

                ' The module byte is the mapped RealModAddr that was written, compared directly
                ' against ModAddr in the imported table.
                Dim pdModAddr As Integer = fsR.ReadByte()
                Dim pdChanAddr As Integer = fsR.ReadByte()
                Try
                    Dim r() As DataRow = _config.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & pdModAddr & " and Address = " & pdChanAddr)
                    If r.Length > 0 Then
                        r(0).Item("DelayAtt") = delayOn
                        r(0).Item("DelayDisatt") = delayOff
                    End If

                Catch ex As Exception
                    AddFeedbackText(FBStatus._HiError, Label34.Text, ex.Message)
                    _lettura_ok = False
                    Exit For
                End Try
                fsR.Position += 6
                fsR.Position += 4 * Globali.MAX_NUM_EQUAZIONI 'queste informazioni aggiuntive del vecchio formato non sono importabili
            Next idx
            fsR.Close()

            'In shared directory c'è Config.base, non making.mdf con i lookup aggiornato.. lo cancello e ricopio Config.base..
            File.Delete(unzippedFileName)
            ' File.Copy here does not overwrite, so the delete must come first. The file then
            ' holds Config.base saved over with the imported _config.
            File.Copy(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), unzippedFileName)
            _config.SaveConfig(unzippedFileName, False)

            ' Only the feedback depends on this flag; the config is returned either way.
            If _lettura_ok Then
                'Chiudo lo StepBar
                AddFeedbackText(FBStatus._HiOK, Label34.Text, Label2.Text)
            End If
            Return _config

        Catch ex As Exception
            ' Covers failures such as a missing DETECTORS.CFG or RELAY.CFG; the caller then
            ' receives Nothing.
            AddFeedbackText(FBStatus._HiError, Label35.Text, ex.Message)
            Return Nothing
        End Try
    End Function

End Class
