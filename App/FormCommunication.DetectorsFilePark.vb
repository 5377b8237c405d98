' Builds a binary Detectors.cfg file in the given folder from the shared configuration dataset,
' with one record per active input channel. Output modules are found first, and their channels are
' excluded. The remaining channels are re-addressed where needed and sorted, then encoded field by
' field into one buffer that is written at the end. Thresholds are stored as percent of full scale
' times 1000. The caller gets a CommunicationReturnValue whose Code is 0 on success or -97 for any
' exception raised inside the build.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Ports
Imports Microsoft.VisualBasic.FileIO
Imports GALDALOR.Communication
Imports GALDALOR
Imports System.Net.Sockets
Imports System.IO.Compression
Imports ICSharpCode.SharpZipLib
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports System.Runtime.CompilerServices
Imports System.Security.Claims

Partial Public Class FormCommunication
    Inherits System.Windows.Forms.Form

#Region "Direct Communication"

#Region "Initialization"


    ''' <summary>
    ''' Returns Code 0 with "OK", or Code -97 with "I/O Error" for any caught exception, including
    ''' configuration errors such as a zero FullScale or a missing module row.
    ''' </summary>
    Private Function InitDetectorsFile_Park(ByVal folder As String) As GALDALOR.Communication.CommunicationReturnValue


        Dim res As New GALDALOR.Communication.CommunicationReturnValue
        ' The file is opened before the Try, so a failure to create it propagates to the caller
        ' instead of becoming -97. FileMode.Create truncates any existing file, and bytes are
        ' written only after every record is built. A failure while building therefore leaves an
        ' empty file.
        Dim myFile As New FileStream(folder & "\Detectors.cfg", FileMode.Create)
        Try
            Dim ItemBuffer() As Byte = Nothing

            ' Seeding the list with "0" keeps the later "in (...)" filter valid when no OUT types
            ' exist. For example, types 4 and 7 give "0,4,7".
            Dim outIDTipoMods As String = "0"
            Dim rsTemp As DataView
            rsTemp = New DataView(Globali.CurrentData.DatasetConfig.Tables("lkp_TipiMod"), "ModType='OUT'", "", DataViewRowState.CurrentRows)
            For zz = 0 To rsTemp.Count - 1
                outIDTipoMods = outIDTipoMods & "," & rsTemp.Item(zz)("IDTipoMod").ToString
            Next


            ' Gathers the addresses of output modules, again seeded with "0", so their channels
            ' can be excluded next.
            rsTemp = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Moduli"), "IDTipoMod in (" & outIDTipoMods & ")", "Address", DataViewRowState.CurrentRows)
            Dim outMods As String = "0"

            For zz = 0 To rsTemp.Count - 1
                outMods = outMods & "," & rsTemp.Item(zz)("Address").ToString
            Next

            Dim rs As DataTable
            ' ToTable makes a detached copy, so the address rewrites below do not change the
            ' configuration dataset.
            rs = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr not in (" & outMods & ") and Status>1", "ModAddr, Address", DataViewRowState.CurrentRows).ToTable

            For Each r As DataRow In rs.Rows
                ' Select returns an empty array when no module or type matches, and indexing it
                ' with (0) throws, which ends in the -97 result.
                Dim mod1 As DataRow = Globali.CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address=" & Globali.Nz(r("ModAddr"), 0))(0)
                Dim tm As DataRow = Globali.CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & Globali.Nz(mod1("IDTipoMod"), 0))(0)
                ' Remaps the second address of a two-address SENS module to the first address of
                ' the next module. For example, module 5 channel 2 becomes module 6 channel 1.
                If tm("ModType").ToString = "SENS" AndAlso tm("NumAddr") = 2 AndAlso r("Address") = 2 Then
                    r("ModAddr") = r("ModAddr") + 1
                    r("Address") = 1
                End If
            Next

            ' Counter is the sort key: module addresses above 1000 collapse to 0, so those
            ' channels sort ahead of all others.
            rs.Columns.Add("Counter", GetType(Integer))

            For Each r As DataRow In rs.Rows
                If r("ModAddr") > 1000 Then
                    r("Counter") = 0
                Else
                    r("Counter") = r("ModAddr")
                End If
            Next

            ' The stable order of the earlier ModAddr, Address sort is not guaranteed through this
            ' view. The next view therefore re-sorts on all three keys.
            Dim rs2 As DataTable = New DataView(rs, "", "Counter", DataViewRowState.CurrentRows).ToTable


            rsTemp = New DataView(rs2, "Status > 1", "Counter, ModAddr, Address", DataViewRowState.CurrentRows)

            ' The header is a 2-byte record count followed by two zero bytes.
            AddByte(ItemBuffer, Get2ByteInteger(rsTemp.Count))
            AddByte(ItemBuffer, 0)
            AddByte(ItemBuffer, 0)

            For Each r As DataRowView In rsTemp
                Dim FullScale As Integer = r("FullScale")
                If FullScale = 0 Then
                    ' Thrown inside the Try, so a zero full scale yields Code -97 rather than a
                    ' division by zero.
                    Throw New Exception("FullScale is 0!")
                End If

                ' Six limit slots each for instant (soglie) and average (Amedie) thresholds. They
                ' are emitted two per threshold level, after that level's own value.
                Dim soglie As UInteger() = New UInteger(0 To 5) {}
                Dim Amedie As UInteger() = New UInteger(0 To 5) {}
                Dim isThrTypeDown As Boolean = True
                Select Case r("TipoSoglie").ToString
                    ' TipoSoglie 3 layout: the limits for the third level both come from Thr1 (or
                    ' AveThr1).
                    Case "3"
                        soglie(0) = Math.Round((Globali.Nz(r("Thr2"), 0) * 100 / FullScale) * 1000)
                        soglie(1) = Math.Round((Globali.Nz(r("Thr3"), 0) * 100 / FullScale) * 1000)
                        soglie(2) = Math.Round((Globali.Nz(r("MinThr"), 0) * 100 / FullScale) * 1000)
                        soglie(3) = Math.Round((Globali.Nz(r("Thr1"), 0) * 100 / FullScale) * 1000)
                        soglie(4) = Math.Round((Globali.Nz(r("Thr1"), 0) * 100 / FullScale) * 1000)
                        soglie(5) = Math.Round((Globali.Nz(r("MaxThr"), 0) * 100 / FullScale) * 1000)

                        Amedie(0) = Math.Round((Globali.Nz(r("AveThr2"), 0) * 100 / FullScale) * 1000)
                        Amedie(1) = Math.Round((Globali.Nz(r("AveThr3"), 0) * 100 / FullScale) * 1000)
                        Amedie(2) = Math.Round((Globali.Nz(r("MinAveThr"), 0) * 100 / FullScale) * 1000)
                        Amedie(3) = Math.Round((Globali.Nz(r("AveThr1"), 0) * 100 / FullScale) * 1000)
                        Amedie(4) = Math.Round((Globali.Nz(r("AveThr1"), 0) * 100 / FullScale) * 1000)
                        Amedie(5) = Math.Round((Globali.Nz(r("MaxAveThr"), 0) * 100 / FullScale) * 1000)
                    Case Else
                        ' TipoSoglie 3 is matched as a string above. Here isThrTypeDown is True only
                        ' for TipoSoglie 2, and every other value uses the second layout.
                        isThrTypeDown = r("TipoSoglie") = 2
                        ' TipoSoglie 2 layout: Thr2 fills both the first and the last slot.
                        If isThrTypeDown Then

                            soglie(0) = Math.Round((Globali.Nz(r("Thr2"), 0) * 100 / FullScale) * 1000)
                            soglie(1) = Math.Round((Globali.Nz(r("MaxThr"), 0) * 100 / FullScale) * 1000)
                            soglie(2) = Math.Round((Globali.Nz(r("Thr3"), 0) * 100 / FullScale) * 1000)
                            soglie(3) = Math.Round((Globali.Nz(r("Thr1"), 0) * 100 / FullScale) * 1000)
                            soglie(4) = Math.Round((Globali.Nz(r("MinThr"), 0) * 100 / FullScale) * 1000)
                            soglie(5) = Math.Round((Globali.Nz(r("Thr2"), 0) * 100 / FullScale) * 1000)

                        Else
                            ' Layout for every TipoSoglie other than 2 or 3. Thr2 appears in slots
                            ' 1 and 4.
                            soglie(0) = Math.Round((Globali.Nz(r("MinThr"), 0) * 100 / FullScale) * 1000)
                            soglie(1) = Math.Round((Globali.Nz(r("Thr2"), 0) * 100 / FullScale) * 1000)
                            soglie(2) = Math.Round((Globali.Nz(r("Thr1"), 0) * 100 / FullScale) * 1000)
                            soglie(3) = Math.Round((Globali.Nz(r("Thr3"), 0) * 100 / FullScale) * 1000)
                            soglie(4) = Math.Round((Globali.Nz(r("Thr2"), 0) * 100 / FullScale) * 1000)
                            soglie(5) = Math.Round((Globali.Nz(r("MaxThr"), 0) * 100 / FullScale) * 1000)
                        End If
                        If isThrTypeDown Then
                            Amedie(0) = Math.Round((Globali.Nz(r("AveThr2"), 0) * 100 / FullScale) * 1000)
                            Amedie(1) = Math.Round((Globali.Nz(r("MaxAveThr"), 0) * 100 / FullScale) * 1000)
                            Amedie(2) = Math.Round((Globali.Nz(r("AveThr3"), 0) * 100 / FullScale) * 1000)
                            Amedie(3) = Math.Round((Globali.Nz(r("AveThr1"), 0) * 100 / FullScale) * 1000)
                            Amedie(4) = Math.Round((Globali.Nz(r("MinAveThr"), 0) * 100 / FullScale) * 1000)
                            Amedie(5) = Math.Round((Globali.Nz(r("AveThr2"), 0) * 100 / FullScale) * 1000)

                        Else
                            Amedie(0) = Math.Round((Globali.Nz(r("MinAveThr"), 0) * 100 / FullScale) * 1000)
                            Amedie(1) = Math.Round((Globali.Nz(r("AveThr2"), 0) * 100 / FullScale) * 1000)
                            Amedie(2) = Math.Round((Globali.Nz(r("AveThr1"), 0) * 100 / FullScale) * 1000)
                            Amedie(3) = Math.Round((Globali.Nz(r("AveThr3"), 0) * 100 / FullScale) * 1000)
                            Amedie(4) = Math.Round((Globali.Nz(r("AveThr2"), 0) * 100 / FullScale) * 1000)
                            Amedie(5) = Math.Round((Globali.Nz(r("MaxAveThr"), 0) * 100 / FullScale) * 1000)

                        End If
                End Select

                ' Protocol 29 and later prefix each record with a 4-byte zone ID, so the record
                ' length depends on _protocol.
                If _protocol >= 29 Then
                    AddByte(ItemBuffer, Get4ByteInteger(r("IDZona")))
                End If

                ' Scaling is value*100/FullScale*1000. For example, Thr1 15 with FullScale 50
                ' gives 30*1000 = 30000. Math.Round uses banker's rounding by default, so an exact
                ' .5 goes to the even integer.
                AddByte(ItemBuffer, Get4ByteInteger(Math.Round((Globali.Nz(r("Thr1"), 0) * 100 / FullScale) * 1000)))

                ' Each instant level is written as its own scaled value followed by its two soglie
                ' slots: Thr1, then slots 0 and 1.
                AddByte(ItemBuffer, Get4ByteInteger(soglie(0)))
                AddByte(ItemBuffer, Get4ByteInteger(soglie(1)))

                AddByte(ItemBuffer, Get4ByteInteger(Math.Round((Globali.Nz(r("Thr2"), 0) * 100 / FullScale) * 1000)))
                AddByte(ItemBuffer, Get4ByteInteger(soglie(2)))
                AddByte(ItemBuffer, Get4ByteInteger(soglie(3)))

                AddByte(ItemBuffer, Get4ByteInteger(Math.Round((Globali.Nz(r("Thr3"), 0) * 100 / FullScale) * 1000)))
                AddByte(ItemBuffer, Get4ByteInteger(soglie(4)))
                AddByte(ItemBuffer, Get4ByteInteger(soglie(5)))

                ' Average levels follow the same pattern: AveThr1, AveThr2 and AveThr3, each
                ' followed by two Amedie slots.
                AddByte(ItemBuffer, Get4ByteInteger(Math.Round((Globali.Nz(r("AveThr1"), 0) * 100 / FullScale) * 1000)))
                AddByte(ItemBuffer, Get4ByteInteger(Amedie(0)))
                AddByte(ItemBuffer, Get4ByteInteger(Amedie(1)))
                AddByte(ItemBuffer, Get4ByteInteger(Math.Round((Globali.Nz(r("AveThr2"), 0) * 100 / FullScale) * 1000)))
                AddByte(ItemBuffer, Get4ByteInteger(Amedie(2)))
                AddByte(ItemBuffer, Get4ByteInteger(Amedie(3)))
                AddByte(ItemBuffer, Get4ByteInteger(Math.Round((Globali.Nz(r("AveThr3"), 0) * 100 / FullScale) * 1000)))
                AddByte(ItemBuffer, Get4ByteInteger(Amedie(4)))
                AddByte(ItemBuffer, Get4ByteInteger(Amedie(5)))
                AddByte(ItemBuffer, Get4ByteInteger(Math.Round(Globali.Nz(r("OverRange"), 0) * 100 / FullScale * 1000)))

                Dim underscale As Integer = r("UnderScale")
                ' A negative UnderScale is clamped to 0 before scaling.
                If underscale < 0 Then underscale = 0
                AddByte(ItemBuffer, Get4ByteInteger(Math.Round((underscale * 100 / FullScale) * 1000)))
                ' FullScale divided by itself makes this a constant 110000 (110 % of full scale)
                ' for any nonzero FullScale.
                AddByte(ItemBuffer, Get4ByteInteger(Math.Round((r("FullScale") * 110 / FullScale) * 1000)))
                AddByte(ItemBuffer, Get4ByteInteger(FullScale * 1000))

                ' One 16-bit word of option bits. TipoSoglie 2 and 3 are also flagged here, in
                ' addition to choosing the limit layouts above.
                Dim flags As UShort = 0
                If Globali.Nz(r("UseInstantThr"), False) Then flags = flags Or &H8000
                If Globali.Nz(r("UseAveThr"), False) Then flags = flags Or &H4000
                If Globali.Nz(r("LatchingAlarm2"), False) Then flags = flags Or &H2000
                If Globali.Nz(r("LatchingAlarm3"), False) Then flags = flags Or &H1000
                If Globali.Nz(r("LatchingAlarm2A"), False) Then flags = flags Or &H800
                If Globali.Nz(r("LatchingAlarm3A"), False) Then flags = flags Or &H400
                If Globali.Nz(r("LatchingOverRange"), False) Then flags = flags Or &H200
                If Globali.Nz(r("TipoSoglie") = 2, False) Then flags = flags Or &H100
                ' &H81 sets two bits at once, bit 7 and bit 0.
                If Globali.Nz(r("DisableBuzzForThr1"), False) Then flags = flags Or &H81
                If Globali.Nz(r("LatchingAlarm1"), False) Then flags = flags Or &H40
                If Globali.Nz(r("LatchingAlarm1A"), False) Then flags = flags Or &H20
                If Globali.Nz(r("TipoSoglie") = 3, False) Then flags = flags Or &H2

                AddByte(ItemBuffer, Get2ByteInteger(flags))
                ' The current hysteresis is capped at MaxHysteresis before scaling by 1000. For
                ' example, 0.5 and 0.3 give 300.
                AddByte(ItemBuffer, Get2ByteInteger(Math.Min(Globali.Nz(r("Hysteresis"), 0) * 1000, Globali.Nz(r("MaxHysteresis"), 0) * 1000)))

                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MinHysteresis"), 0) * 1000))
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MaxHysteresis"), 0) * 1000))

                ' Time fields are written unscaled, each as a 2-byte value.
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("AveAlarmTime"), 0)))

                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MinAveAlarmTime"), 0)))
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MaxAveAlarmTime"), 0)))

                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("AveSensorTime"), 0)))
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MinAveSensorTime"), 0)))
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MaxAveSensorTime"), 0)))

                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("PersistenceHyst"), 0) * 1000))
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MinPersistenceHyst"), 0) * 1000))
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MaxPersistenceHyst"), 0) * 1000))

                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("Alarm3PersistenceTime"), 0)))
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MinAlarm3PersistenceTime"), 0)))
                AddByte(ItemBuffer, Get2ByteInteger(Globali.Nz(r("MaxAlarm3PersistenceTime"), 0)))

                'Sbit[3], semaforizzato[3], stabilizzazione[3]
                AddByte(ItemBuffer, Get2ByteInteger(0))
                'Ix[3], Ix_OvrRange[3]
                AddByte(ItemBuffer, Get2ByteInteger(0))

                ' The gas name comes from DatasetProfile, not DatasetConfig. An unknown IDGas
                ' writes the "**GAS  ERR**" placeholder instead of failing.
                Dim rsGas As New DataView(Globali.CurrentData.DatasetProfile.Tables("lkp_Gas"), "IDGas= " & r("IDGas"), "", DataViewRowState.CurrentRows)
                If rsGas.Count > 0 Then AddByte(ItemBuffer, Get12ByteString(rsGas(0)("DescGas").ToString)) Else AddByte(ItemBuffer, Get12ByteString("**GAS  ERR**"))
                AddByte(ItemBuffer, Get12ByteString(r("UM").ToString))
                AddByte(ItemBuffer, Get12ByteString(r("DescChan").ToString))
                Dim modAddr As Integer = Globali.Nz(r("ModAddr"), 0)
                ' Uses the same above-1000 rule as Counter, so such channels are stored with
                ' module address 0.
                If modAddr > 1000 Then
                    modAddr = 0
                End If
                ' These fields are appended as scalars without the Get2Byte or Get4Byte
                ' conversion.
                AddByte(ItemBuffer, modAddr)

                AddByte(ItemBuffer, r("Address"))
                AddByte(ItemBuffer, r("MaintenanceInterval"))
                AddByte(ItemBuffer, r("LifeTime"))
                AddByte(ItemBuffer, Globali.Nz(r("NumDecimali"), 0))
                ' Three zero bytes close each record.
                AddByte(ItemBuffer, 0)
                AddByte(ItemBuffer, 0)
                AddByte(ItemBuffer, 0)

            Next

            ' The whole buffer is flushed in one pass only after all records succeed.
            For i = 0 To ItemBuffer.Length - 1
                myFile.WriteByte(ItemBuffer(i))
            Next

            res.Code = 0
            res.StrVal = "OK"
            res.Description = "OK"
        Catch ex As Exception
            ' Every exception type maps to the same -97 code, so the message does not tell an I/O
            ' problem from a data problem.
            res.Code = -97
            res.StrVal = "I/O Error"
            res.Description = "I/O Error"
        End Try

        ' The file is closed on both the success and the caught-failure paths.
        myFile.Close()

        Return res
    End Function



#End Region

#End Region

End Class
