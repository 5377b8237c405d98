' Rebuilds an operative configuration. A configuration object is initialised from a profile, a
' database and the Config.base template, and an older configuration file is imported into it.
' Per-channel values read from the binary DETECTORS.CFG and RELAY.CFG files in a temp folder are
' then written into its tab_Channels rows. The builders follow the same path but differ in binary
' record layout and in where the imported file comes from, and each writes its result over a fresh
' copy of Config.base while reporting through AddFeedbackText. Serial communicator events are
' turned into log entries and status text, and file names are sanitised.
Imports System.IO
Imports GALDALOR.Communication
Imports ICSharpCode.SharpZipLib.Zip

Partial Public Class FormCommunication
    Inherits System.Windows.Forms.Form

    Public Enum CommunicationTypeEnum
        Test
        LoadEventLog
        DownloadConfiguration
        UploadConfiguration
    End Enum

    ''' <summary>
    ''' Severity passed to AddFeedbackText; in this file _Warning marks the start of a build, _HiOK
    ''' a finished one and _HiError a failure.
    ''' </summary>
    Private Enum FBStatus
        _Error
        _OK
        _Warning
        _HiError
        _HiOK
    End Enum

    ''' <summary>
    ''' Values are explicit and leave 3 and 5 unassigned, so any code that stores or exchanges these
    ''' as numbers relies on each member keeping its written value.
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

    Public Enum FileTransferDirection
        toCPU
        fromCPU
    End Enum

    ''' <summary>
    ''' Returns the configuration filled from pathConfigOrig and, unless only_config is True, from
    ''' the thresholds and relay delays in tempFolder, and saves it to pathConfigDest. An exception
    ''' outside the per-row updates is reported with Label35 and yields Nothing. A row-update
    ''' failure only ends that file's loop and clears result so the success message is skipped; the
    ''' partly updated object is still saved and returned.
    ''' </summary>
    Private Function BuildOperativeConfig(ByVal pathConfigOrig As String, ByVal pathConfigDest As String, ByVal tempFolder As String, Optional ByVal only_config As Boolean = False) As DALRITRO.GaldalorData.GaldalorData
        Try
            AddFeedbackText(FBStatus._Warning, Me.Label33.Text, "")
            Dim result As Boolean = True

            Dim myGALDALORConfig As New DALRITRO.GaldalorData.GaldalorData()
            ' The same Config.base path is copied to the destination before SaveConfig, so the
            ' saved file starts from the template this object was initialised with.
            myGALDALORConfig.Init(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_MIROZA"), "Profile.gmsp"), Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb"), Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), TIPO_CENTRALE)

            ' Importing first fills tab_Channels; the loops below only update rows it already
            ' contains and never add any, so a channel absent from the import is skipped without
            ' notice.
            myGALDALORConfig.ImportOldConfig(pathConfigOrig, "")

            If Not only_config Then
                ' Scratch buffer reused for every field; each Read fills only its first 2 or 4
                ' bytes, which are what MyConverter is given.
                Dim data(10) As Byte
                Dim f As New FileStream(Path.Combine(tempFolder, "DETECTORS.CFG"), FileMode.Open)
                ' Header is a 2-byte record count followed by 2 bytes read and discarded. Each
                ' record then spans 148 bytes: seven 4-byte fields (28), 68 skipped, 4-byte
                ' sensitivity (100), 40 skipped, module and channel bytes (142) and 6 trailing
                ' bytes.
                f.Read(data, 0, 2)
                Dim numDefs As Integer = MyConverter(2, data)
                f.Read(data, 0, 2)
                ' A count of 0 skips the loop. Positions advance by fixed offsets, so a count
                ' larger than the file leaves stale buffer bytes and ReadByte returns -1, which
                ' matches no row.
                For i As Integer = 1 To numDefs
                    f.Read(data, 0, 4)
                    ' Raw values are in thousandths: a stored 25000 becomes 25.
                    Dim thr1fire As Single = MyConverter(4, data) / 1000
                    f.Read(data, 0, 4)
                    Dim thr2fire As Single = MyConverter(4, data) / 1000
                    f.Read(data, 0, 4)
                    Dim thr3fire As Single = MyConverter(4, data) / 1000
                    f.Read(data, 0, 4)

                    Dim thr1ave As Single = MyConverter(4, data) / 1000
                    f.Read(data, 0, 4)
                    Dim thr2ave As Single = MyConverter(4, data) / 1000
                    f.Read(data, 0, 4)
                    Dim thr3ave As Single = MyConverter(4, data) / 1000
                    f.Read(data, 0, 4)
                    Dim hysteresis As Single = MyConverter(4, data) / 1000
                    ' Skips to the sensitivity field at offset 96 of the record.
                    f.Position += 68
                    f.Read(data, 0, 4)
                    Dim sens As Single = MyConverter(4, data) / 1000

                    ' Treats sensitivity as a percentage: threshold 25 with a stored sensitivity
                    ' of 80000 (80) gives 25 * 80 / 100 = 20, while a sensitivity of 100 leaves it
                    ' unchanged. Hysteresis is not scaled.
                    thr1fire = thr1fire * sens / 100
                    thr2fire = thr2fire * sens / 100
                    thr3fire = thr3fire * sens / 100

                    thr1ave = thr1ave * sens / 100
                    thr2ave = thr2ave * sens / 100
                    thr3ave = thr3ave * sens / 100

                    f.Position += 40
                    ' Module and channel bytes at record offsets 140 and 141 select the
                    ' tab_Channels row.
                    Dim mod_id As Integer = f.ReadByte
                    Dim channel_id As Integer = f.ReadByte
                    Try
                        ' The numbers are concatenated into a DataTable.Select filter; if several
                        ' rows share the address only the first is updated.
                        Dim rows() As DataRow = myGALDALORConfig.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & mod_id & " and Address = " & channel_id)
                        If rows.Length > 0 Then
                            rows(0).Item("Thr1") = thr1fire
                            rows(0).Item("Thr2") = thr2fire
                            rows(0).Item("Thr3") = thr3fire

                            rows(0).Item("AveThr1") = thr1ave
                            rows(0).Item("AveThr2") = thr2ave
                            rows(0).Item("AveThr3") = thr3ave
                            rows(0).Item("Hysteresis") = hysteresis
                        End If
                    Catch ex As Exception
                        AddFeedbackText(FBStatus._HiError, Me.Label34.Text, ex.Message)
                        result = False
                        Exit For
                    End Try
                    ' Skips the 6 trailing bytes so the next record starts 148 bytes after this
                    ' one began.
                    f.Position += 6
                Next
                f.Close()

                ' RELAY.CFG has the same 4-byte header; each record is 1060 bytes: two 2-byte
                ' delays, 24 skipped, module and channel at offsets 28 and 29, then 6 and 1024
                ' skipped bytes.
                Dim r As New FileStream(Path.Combine(tempFolder, "RELAY.CFG"), FileMode.Open)
                r.Read(data, 0, 2)
                Dim numRelays As Integer = MyConverter(2, data)
                r.Read(data, 0, 2)
                For i As Integer = 1 To numRelays
                    r.Read(data, 0, 2)
                    ' Delays are stored as the raw integers, without the division by 1000 used for
                    ' detector values.
                    Dim delayAtt As Integer = MyConverter(2, data)
                    r.Read(data, 0, 2)
                    Dim delayDis As Integer = MyConverter(2, data)
                    r.Position += 24
                    Dim mod_id As Integer = r.ReadByte
                    Dim channel_id As Integer = r.ReadByte
                    Try
                        Dim rows() As DataRow = myGALDALORConfig.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & mod_id & " and Address = " & channel_id)
                        If rows.Length > 0 Then
                            rows(0).Item("DelayAtt") = delayAtt
                            rows(0).Item("DelayDisatt") = delayDis
                        End If
                    Catch ex As Exception
                        AddFeedbackText(FBStatus._HiError, Me.Label34.Text, ex.Message)
                        result = False
                        Exit For
                    End Try
                    r.Position += 6
                    r.Position += 1024
                Next
                r.Close()
            End If

            ' File.Delete does nothing when the destination is absent, and is needed because
            ' File.Copy without overwrite throws on an existing file. SaveConfig then writes into
            ' the copied template.
            File.Delete(pathConfigDest)
            File.Copy(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), pathConfigDest)
            myGALDALORConfig.SaveConfig(pathConfigDest, False)

            ' Success is reported only when no row update failed; the object is returned either
            ' way.
            If result Then
                AddFeedbackText(FBStatus._HiOK, Me.Label34.Text, Me.Label2.Text)
            End If
            Return myGALDALORConfig
        Catch ex As Exception
            AddFeedbackText(FBStatus._HiError, Me.Label35.Text, ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Extracts a password-protected archive, copies its first file to unzippedFileName, and builds
    ''' the configuration from it using the 168-byte detector layout and the relay option byte. It
    ''' then overwrites unzippedFileName with the rebuilt result. There is no only_config switch
    ''' here, so both binary files in tempFolder are always read.
    ''' </summary>
    Private Function UnzipOperativeConfig2_Park(ByVal zippedFileName As String, ByVal unzippedFileName As String, ByVal tempFolder As String) As DALRITRO.GaldalorData.GaldalorData
        Try
            AddFeedbackText(FBStatus._Warning, Me.Label33.Text, "")

            ' A new GUID gives a folder name unique under the system temp path; GetTempPath ends
            ' with a separator, so plain concatenation forms a valid path.
            Dim pathConfigTemp As String = Path.GetTempPath & Guid.NewGuid.ToString
            If Directory.Exists(pathConfigTemp) Then
                Directory.Delete(pathConfigTemp)
            End If
            Directory.CreateDirectory(pathConfigTemp)

            Dim myZip As New FastZip
            myZip.Password = "<zip-password>"
            ' FastZip extracts the archive into the new folder with an empty file filter, using
            ' the password set above.
            myZip.ExtractZip(zippedFileName, pathConfigTemp, "")

            Dim dirInfo As New DirectoryInfo(pathConfigTemp)
            ' Takes the first file GetFiles returns; an archive that extracts no files makes the
            ' index throw, which the outer handler reports. Overwrite is True, so an existing
            ' unzippedFileName is replaced.
            File.Copy(dirInfo.GetFiles()(0).FullName, unzippedFileName, True)

            Dim result As Boolean = True
            Dim myGALDALORConfig As New DALRITRO.GaldalorData.GaldalorData()
            myGALDALORConfig.Init(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_MIROZA"), "Profile.gmsp"), Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb"), Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), TIPO_CENTRALE)

            myGALDALORConfig.ImportOldConfig(unzippedFileName, "")

            Dim data(10) As Byte

            ' The binary files are read from tempFolder, not from the folder the archive was
            ' extracted to.
            Dim f As New FileStream(Path.Combine(tempFolder, "DETECTORS.CFG"), FileMode.Open)
            f.Read(data, 0, 2)
            Dim numDefs As Integer = MyConverter(2, data)
            f.Read(data, 0, 2)
            ' Each record is 168 bytes: six 4-byte thresholds, the first five followed by 8
            ' skipped bytes and the sixth by 20 (84), 4-byte sensitivity (88), 2 skipped, 2-byte
            ' hysteresis (92), 68 skipped, module and channel at offsets 160 and 161, then 6
            ' trailing bytes.
            For i As Integer = 1 To numDefs
                f.Read(data, 0, 4)
                Dim thr1fire As Single = MyConverter(4, data) / 1000
                f.Position += 8
                f.Read(data, 0, 4)
                Dim thr2fire As Single = MyConverter(4, data) / 1000
                f.Position += 8
                f.Read(data, 0, 4)
                Dim thr3fire As Single = MyConverter(4, data) / 1000
                f.Position += 8
                f.Read(data, 0, 4)
                Dim thr1ave As Single = MyConverter(4, data) / 1000
                f.Position += 8
                f.Read(data, 0, 4)

                Dim thr2ave As Single = MyConverter(4, data) / 1000
                f.Position += 8
                f.Read(data, 0, 4)
                Dim thr3ave As Single = MyConverter(4, data) / 1000
                f.Position += 20
                f.Read(data, 0, 4)
                Dim sens As Single = MyConverter(4, data) / 1000
                f.Position += 2
                f.Read(data, 0, 2)
                ' Hysteresis is a 2-byte field here, still in thousandths and, as in the other
                ' layout, not scaled by sensitivity.
                Dim hysteresis As Single = MyConverter(2, data) / 1000

                thr1fire = thr1fire * sens / 100
                thr2fire = thr2fire * sens / 100
                thr3fire = thr3fire * sens / 100

                thr1ave = thr1ave * sens / 100
                thr2ave = thr2ave * sens / 100
                thr3ave = thr3ave * sens / 100

                f.Position += 68
                Dim mod_id As Integer = f.ReadByte
                Dim channel_id As Integer = f.ReadByte
                Try
                    Dim rows() As DataRow = myGALDALORConfig.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & mod_id & " and Address = " & channel_id)
                    If rows.Length > 0 Then
                        rows(0).Item("Thr1") = thr1fire
                        rows(0).Item("Thr2") = thr2fire
                        rows(0).Item("Thr3") = thr3fire

                        rows(0).Item("AveThr1") = thr1ave
                        rows(0).Item("AveThr2") = thr2ave
                        rows(0).Item("AveThr3") = thr3ave
                        rows(0).Item("Hysteresis") = hysteresis
                    End If
                Catch ex As Exception
                    AddFeedbackText(FBStatus._HiError, Me.Label34.Text, ex.Message)
                    result = False
                    Exit For
                End Try
                f.Position += 6
            Next
            f.Close()

            Dim r As New FileStream(Path.Combine(tempFolder, "RELAY.CFG"), FileMode.Open)
            r.Read(data, 0, 2)
            Dim numRelays As Integer = MyConverter(2, data)
            r.Read(data, 0, 2)
            ' Each record is 39 bytes plus 4 per MAX_NUM_EQUAZIONI: two 2-byte delays, 24 skipped,
            ' module and channel at 28 and 29, 2 skipped, an option byte at 32, then the 6 bytes
            ' and the per-entry tail skipped at the end.
            For i As Integer = 1 To numRelays
                r.Read(data, 0, 2)
                Dim delayAtt As Integer = MyConverter(2, data)
                r.Read(data, 0, 2)
                Dim delayDis As Integer = MyConverter(2, data)
                r.Position += 24

                Dim mod_id As Integer = r.ReadByte
                ' A stored module 0 is looked up as module 1001.
                If mod_id = 0 Then mod_id = 1001
                Dim channel_id As Integer = r.ReadByte
                ' When no module exists at that address and the channel is 2, the relay is mapped
                ' to channel 1 of the preceding address: module 12 channel 2 becomes module 11
                ' channel 1, and a stored 0 ends as 1000 channel 1.
                If myGALDALORConfig.GetModule(mod_id) Is Nothing AndAlso channel_id = 2 Then
                    mod_id -= 1
                    channel_id = 1
                End If
                r.Position += 2
                ' CByte sits outside the inner Try: at end of stream ReadByte gives -1, CByte
                ' throws, and the outer handler reports Label35 and returns Nothing.
                Dim option_relay As Byte = CByte(r.ReadByte)
                Try
                    Dim rows() As DataRow = myGALDALORConfig.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & mod_id & " and Address = " & channel_id)
                    If rows.Length > 0 Then
                        rows(0).Item("DelayAtt") = delayAtt
                        rows(0).Item("DelayDisatt") = delayDis
                        ' LatchingRelay is written only when the dataset has that column, so
                        ' configurations without it still load.
                        If myGALDALORConfig.DatasetConfig.Tables("tab_Channels").Columns.Contains("LatchingRelay") Then
                            ' Bit value 16 of the option byte selects latching: 19 (16 + 3) gives
                            ' True, 15 gives False.
                            If (option_relay And 16) = 16 Then
                                rows(0).Item("LatchingRelay") = True
                            Else
                                rows(0).Item("LatchingRelay") = False
                            End If
                        End If
                    End If
                Catch ex As Exception
                    AddFeedbackText(FBStatus._HiError, Me.Label34.Text, ex.Message)
                    result = False
                    Exit For
                End Try
                r.Position += 6
                ' Skips 6 bytes plus 4 per MAX_NUM_EQUAZIONI entry to reach the next record.
                r.Position += 4 * MAX_NUM_EQUAZIONI
            Next
            r.Close()
            ' The imported copy is replaced by Config.base and SaveConfig writes over it, so
            ' unzippedFileName ends up holding the rebuilt configuration rather than the archive's
            ' file.
            File.Delete(unzippedFileName)
            File.Copy(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), unzippedFileName)
            myGALDALORConfig.SaveConfig(unzippedFileName, False)

            If result Then
                AddFeedbackText(FBStatus._HiOK, Me.Label34.Text, Me.Label2.Text)
            End If
            Return myGALDALORConfig
        Catch ex As Exception
            AddFeedbackText(FBStatus._HiError, Me.Label35.Text, ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same flow as BuildOperativeConfig, but the binary files are read with the 168-byte detector
    ''' record and the relay layout that carries module remapping and the latching option, as in
    ''' UnzipOperativeConfig2_Park. With only_config True only the imported file is rebuilt and
    ''' saved.
    ''' </summary>
    Private Function BuildOperativeConfig_Park(ByVal pathConfigOrig As String, ByVal pathConfigDest As String, ByVal tempFolder As String, Optional ByVal only_config As Boolean = False) As DALRITRO.GaldalorData.GaldalorData
        Try
            AddFeedbackText(FBStatus._Warning, Me.Label33.Text, "")

            Dim result As Boolean = True
            Dim myGALDALORConfig As New DALRITRO.GaldalorData.GaldalorData()
            myGALDALORConfig.Init(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_MIROZA"), "Profile.gmsp"), Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb"), Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), TIPO_CENTRALE)

            myGALDALORConfig.ImportOldConfig(pathConfigOrig, "")

            If Not only_config Then
                Dim data(10) As Byte

                Dim f As New FileStream(Path.Combine(tempFolder, "DETECTORS.CFG"), FileMode.Open)
                f.Read(data, 0, 2)
                Dim numDefs As Integer = MyConverter(2, data)
                f.Read(data, 0, 2)
                ' Offsets match UnzipOperativeConfig2_Park: 168 bytes per record, module and
                ' channel at offsets 160 and 161.
                For i As Integer = 1 To numDefs
                    f.Read(data, 0, 4)
                    Dim thr1fire As Single = MyConverter(4, data) / 1000
                    f.Position += 8
                    f.Read(data, 0, 4)
                    Dim thr2fire As Single = MyConverter(4, data) / 1000
                    f.Position += 8
                    f.Read(data, 0, 4)
                    Dim thr3fire As Single = MyConverter(4, data) / 1000
                    f.Position += 8
                    f.Read(data, 0, 4)
                    Dim thr1ave As Single = MyConverter(4, data) / 1000
                    f.Position += 8
                    f.Read(data, 0, 4)

                    Dim thr2ave As Single = MyConverter(4, data) / 1000
                    f.Position += 8
                    f.Read(data, 0, 4)
                    Dim thr3ave As Single = MyConverter(4, data) / 1000
                    f.Position += 20
                    f.Read(data, 0, 4)
                    Dim sens As Single = MyConverter(4, data) / 1000
                    f.Position += 2
                    f.Read(data, 0, 2)
                    Dim hysteresis As Single = MyConverter(2, data) / 1000

                    thr1fire = thr1fire * sens / 100
                    thr2fire = thr2fire * sens / 100
                    thr3fire = thr3fire * sens / 100

                    thr1ave = thr1ave * sens / 100
                    thr2ave = thr2ave * sens / 100
                    thr3ave = thr3ave * sens / 100

                    f.Position += 68
                    Dim mod_id As Integer = f.ReadByte
                    Dim channel_id As Integer = f.ReadByte
                    Try
                        Dim rows() As DataRow = myGALDALORConfig.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & mod_id & " and Address = " & channel_id)
                        If rows.Length > 0 Then
                            rows(0).Item("Thr1") = thr1fire
                            rows(0).Item("Thr2") = thr2fire
                            rows(0).Item("Thr3") = thr3fire

                            rows(0).Item("AveThr1") = thr1ave
                            rows(0).Item("AveThr2") = thr2ave
                            rows(0).Item("AveThr3") = thr3ave
                            rows(0).Item("Hysteresis") = hysteresis
                        End If
                    Catch ex As Exception
                        AddFeedbackText(FBStatus._HiError, Me.Label34.Text, ex.Message)
                        result = False
                        Exit For
                    End Try
                    f.Position += 6
                Next
                f.Close()

                Dim r As New FileStream(Path.Combine(tempFolder, "RELAY.CFG"), FileMode.Open)
                r.Read(data, 0, 2)
                Dim numRelays As Integer = MyConverter(2, data)
                r.Read(data, 0, 2)
                ' Offsets match UnzipOperativeConfig2_Park: 39 bytes plus 4 per MAX_NUM_EQUAZIONI
                ' per record, option byte at offset 32.
                For i As Integer = 1 To numRelays
                    r.Read(data, 0, 2)
                    Dim delayAtt As Integer = MyConverter(2, data)
                    r.Read(data, 0, 2)
                    Dim delayDis As Integer = MyConverter(2, data)
                    r.Position += 24

                    Dim mod_id As Integer = r.ReadByte
                    If mod_id = 0 Then mod_id = 1001
                    Dim channel_id As Integer = r.ReadByte
                    If myGALDALORConfig.GetModule(mod_id) Is Nothing AndAlso channel_id = 2 Then
                        mod_id -= 1
                        channel_id = 1
                    End If
                    r.Position += 2
                    ' As in UnzipOperativeConfig2_Park, a -1 from ReadByte at end of stream makes
                    ' CByte throw into the outer handler.
                    Dim option_relay As Byte = CByte(r.ReadByte)
                    Try
                        Dim rows() As DataRow = myGALDALORConfig.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & mod_id & " and Address = " & channel_id)
                        If rows.Length > 0 Then
                            rows(0).Item("DelayAtt") = delayAtt
                            rows(0).Item("DelayDisatt") = delayDis
                            If myGALDALORConfig.DatasetConfig.Tables("tab_Channels").Columns.Contains("LatchingRelay") Then
                                If (option_relay And 16) = 16 Then
                                    rows(0).Item("LatchingRelay") = True
                                Else
                                    rows(0).Item("LatchingRelay") = False
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        AddFeedbackText(FBStatus._HiError, Me.Label34.Text, ex.Message)
                        result = False
                        Exit For
                    End Try
                    r.Position += 6
                    r.Position += 4 * MAX_NUM_EQUAZIONI
                Next
                r.Close()
            End If

            ' Rebuilt from Config.base in the same order as BuildOperativeConfig: delete, copy
            ' template, then save into it.
            File.Delete(pathConfigDest)
            File.Copy(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), pathConfigDest)
            myGALDALORConfig.SaveConfig(pathConfigDest, False)

            If result Then
                AddFeedbackText(FBStatus._HiOK, Me.Label34.Text, Me.Label2.Text)
            End If
            Return myGALDALORConfig
        Catch ex As Exception
            AddFeedbackText(FBStatus._HiError, Me.Label35.Text, ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Replaces each character listed by Path.GetInvalidFileNameChars with an underscore and keeps
    ''' the length, so on Windows "a:b?.cfg" becomes "a_b_.cfg". Path separators count as invalid,
    ''' so the result is a single name, not a path; a Nothing fileName throws on ToCharArray.
    ''' </summary>
    Private Function CheckFilename(ByVal fileName As String) As String
        Dim invalids As Char() = Path.GetInvalidFileNameChars()
        Dim chars As Char() = fileName.ToCharArray

        For i As Integer = 0 To fileName.Length - 1
            If Array.IndexOf(invalids, chars(i)) >= 0 Then
                chars(i) = "_"c
            End If
        Next
        Return New String(chars)
    End Function

    ''' <summary>
    ''' Maps serial communicator events: errors are logged, shown in uxStatus and, when no retry
    ''' follows, set _systemAborted; OK and Info are logged as information; Warning is ignored.
    ''' </summary>
    Private Sub _serialComm_CommEvent(ByVal evtType As SerialCommunicator.CommEvtType, ByVal description As String, ByVal retry As Boolean) Handles _serialComm.CommEvent
        Select Case evtType
            Case SerialCommunicator.CommEvtType.Err
                Logger.Log(DALRITRO.Logger.LogType.LTError, description, "", "")
                Me.uxStatus.Text = description
                If Not retry Then
                    ' This handler only sets the abort flag and does not clear it.
                    _systemAborted = True
                End If
            Case SerialCommunicator.CommEvtType.OK
                Logger.Log(DALRITRO.Logger.LogType.LTInfo, description, "", "")

            Case SerialCommunicator.CommEvtType.Info
                Logger.Log(DALRITRO.Logger.LogType.LTInfo, description, "", "")

            Case SerialCommunicator.CommEvtType.Warning

        End Select
        ' Lets the form process pending messages, such as the uxStatus repaint, before control
        ' returns to the communicator.
        Application.DoEvents()
    End Sub

End Class
