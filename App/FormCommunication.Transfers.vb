' Moves configuration and event-log data between the application and a panel over the serial
' communicator, each run working in its own GUID-named folder under the system temp path.
' Downloading fetches the panel's files, rebuilds a configuration, saves it under a timestamped
' name and keeps its dataset in _currentConfig. Uploading validates and prepares local files, then
' clears the panel and sends them in a fixed order. Each path checks the firmware code against the
' TipoCentrale row, polls MustAbort between steps, and turns exceptions into feedback text and a
' False result.
Imports System.IO
Imports DALRITRO
Imports CheckConfiguration

Partial Public Class FormCommunication
    Inherits System.Windows.Forms.Form

#Region "PerformDownloadConfiguration"

    ''' <summary>
    ''' Downloads the panel configuration into a new temp folder and saves it to
    ''' ConfigAutoSaveFolder. With avoidLogin the caller must already be logged in, because login,
    ''' mode and device checks are skipped. With only_zip only the Config file is fetched, and the
    ''' flag is passed on to the builders.
    ''' </summary>
    Private Function PerformDownloadConfiguration(Optional avoidLogin As Boolean = False, Optional only_zip As Boolean = False)
        uxProgress.Step = 4

        Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Start download configuration from CPU", CurrentUser.Name, "Serial-COM")
        DownloadedConfigFileName = ""

        Dim tempDir As String = Path.GetTempPath & System.Guid.NewGuid().ToString
        Try

            If Not avoidLogin Then
                If Not DoLogin() Then Return False

                If _serialComm.GetMode = 3 Then
                    AddFeedbackText(FBStatus._Error, "No Config", "")
                    MessageBox.Show(My.Resources.strNotConfigured, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                If MustAbort() Then Return False

                If Not GetFirmwareVersion() Then Return False

                If MustAbort() Then Return False


                ' The firmware code must equal CodFw of the selected TipoCentrale row, so a panel
                ' of another type is rejected before any file is read.
                If _curDeviceType <> CDbl(TipoCentrale.Item("CodFw").ToString) Then
                    MessageBox.Show(My.Resources.strInvalidDevice, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                If (TIPO_CENTRALE = 4 Or TIPO_CENTRALE = 5 Or TIPO_CENTRALE = 7) AndAlso _hwRev = 2 Then
                    MessageBox.Show(My.Resources.strInvalidDevice, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                If (TIPO_CENTRALE = 27 Or TIPO_CENTRALE = 28) AndAlso _hwRev = 1 Then
                    MessageBox.Show(My.Resources.strInvalidDevice, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If

            If Directory.Exists(tempDir) Then
                Directory.Delete(tempDir)
            End If

            Directory.CreateDirectory(tempDir)

            Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Temp folder is " & tempDir, CurrentUser.Name, "Serial-COM")

            ' Detectors and Relay are fetched only for a full download; each transfer is followed
            ' by an abort poll and a one-second pause. DownloadFile gets 0 as its size here,
            ' unlike the event-log download, which passes an expected byte count.
            If Not only_zip Then
                If Not DownloadFile(FileTransferMode.Detectors, tempDir, 0) Then Return False
                If MustAbort() Then Return False

                Threading.Thread.Sleep(1000)
            End If

            If Not only_zip Then
                If Not DownloadFile(FileTransferMode.Relay, tempDir, 0) Then Return False
                If MustAbort() Then Return False

                Threading.Thread.Sleep(1000)
            End If

            If Not DownloadFile(FileTransferMode.Config, tempDir, 0) Then Return False
            If MustAbort() Then Return False

            Threading.Thread.Sleep(1000)

            If Not DoLogout() Then Return False
            If MustAbort() Then Return False

            ' The result is not checked: if backup.<ext> is absent afterwards, the else branch
            ' rebuilds the configuration straight from cfg.zip.
            UnzipConfig2(tempDir & "\cfg.zip", tempDir & "\backup." & TipoCentrale.Item("FileExt").ToString())

            Dim config As DALRITRO.GaldalorData.GaldalorData = Nothing
            If System.IO.File.Exists(tempDir & "\backup." & TipoCentrale.Item("FileExt").ToString()) Then
                ' An empty FormatoConfig uses the standard builder and "PARK" the park variant.
                ' Any other value leaves config as Nothing, so the ConfigLookup below throws and
                ' the outer Catch reports it.
                Select Case TipoCentrale.Item("FormatoConfig").ToString()
                    Case ""
                        config = BuildOperativeConfig(tempDir & "\backup." & TipoCentrale.Item("FileExt").ToString(), tempDir & "\operative." & TipoCentrale.Item("FileExt").ToString(), tempDir, only_zip)
                    Case "PARK"
                        config = BuildOperativeConfig_Park(tempDir & "\backup." & TipoCentrale.Item("FileExt").ToString(), tempDir & "\operative." & TipoCentrale.Item("FileExt").ToString(), tempDir, only_zip)
                End Select
            Else
                Select Case TipoCentrale.Item("FormatoConfig").ToString()
                    Case ""
                        config = UnzipOperativeConfig2(tempDir & "\cfg.zip", tempDir & "\operative." & TipoCentrale.Item("FileExt").ToString(), tempDir)
                    Case "PARK"
                        config = UnzipOperativeConfig2_Park(tempDir & "\cfg.zip", tempDir & "\operative." & TipoCentrale.Item("FileExt").ToString(), tempDir)
                End Select
            End If

            Dim strT As String = ConfigAutoSaveFolder
            If Not Directory.Exists(strT) Then
                Directory.CreateDirectory(strT)
            End If

            ' Nz supplies "C" and "P" when the tab_Centrale lookups yield null. With both missing,
            ' the file is named C_P_ plus the yyyyMMdd-HHmmss timestamp and the FileExt extension.
            Dim company As String = CStr(Nz(config.ConfigLookup("Company", "tab_Centrale", "IDCent = 1"), "C"))
            Dim plant As String = CStr(Nz(config.ConfigLookup("Plant", "tab_Centrale", "IDCent = 1"), "P"))

            company = CheckFilename(company)
            plant = CheckFilename(plant)

            Dim filename As String = strT & "\" & company & "_" & plant & "_" & Format(Now, "yyyyMMdd-HHmmss") & "." & TipoCentrale.Item("FileExt").ToString
            DownloadedConfigFileName = filename
            config.SaveConfig(filename, False)
            _currentConfig = config.DatasetConfig
            config = Nothing

            ' Collecting and waiting for finalizers lets dropped objects release handles on temp
            ' files before the recursive delete. A failed delete is ignored and the download still
            ' returns True.
            Try
                System.GC.Collect()
                System.GC.WaitForPendingFinalizers()
                System.Threading.Thread.Sleep(1000)
                Directory.Delete(tempDir, True)
            Catch Ex As Exception
            End Try


            Return True
        Catch exTimeout As TimeoutException
            AddFeedbackText(FBStatus._Error, "Timeout", "")
        Catch ex As Exception
            AddFeedbackText(FBStatus._Error, My.Resources.strError, ex.Message)
        End Try

        Return False

    End Function

#End Region

#Region "PerformUploadConfiguration"
    ''' <summary>
    ''' Returns False only when the device type is one of the listed codes, _hwRev is below 2, and
    ''' the first CurrentData module with IdTipoMod = 30 has its address configured. Only that first
    ''' matching row is examined; every other case returns True.
    ''' </summary>
    Private Function CheckAnalogIO() As Boolean
        If _curDeviceType = 110 _
            Or _curDeviceType = 111 _
            Or _curDeviceType = 112 _
            Or _curDeviceType = 113 _
            Or _curDeviceType = 74 _
            Or _curDeviceType = 80 _
            Or _curDeviceType = 84 _
            Or _curDeviceType = 75 _
            Or _curDeviceType = 81 _
            Or _curDeviceType = 85 _
            Or _curDeviceType = 76 _
            Or _curDeviceType = 82 _
            Or _curDeviceType = 86 _
            Or _curDeviceType = 77 _
            Or _curDeviceType = 83 _
            Or _curDeviceType = 87 Then


            If _hwRev < 2 Then

                Dim rowz() As DataRow = CurrentData.GetModules.ToTable.Select("IdTipoMod = 30")
                If rowz.Length > 0 Then
                    Dim addr As Integer = CType(rowz(0).Item("Address"), Integer)
                    If CurrentData.IsModuleConfigured(addr) Then Return False
                End If

            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Verifies the user, can save the event log, validates with Check and writes the upload files
    ''' to a temp folder. It then logs in, repeats the device checks, clears the panel and sends the
    ''' files, returning False at the first failed step.
    ''' </summary>
    Private Function PerformUploadConfiguration() As Boolean
        Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Start download configuration to CPU", CurrentUser.Name, "Serial-COM")

        uxProgress.Step = 4

        Dim tempDir As String = Path.GetTempPath & System.Guid.NewGuid.ToString()
        Try
            Directory.CreateDirectory(tempDir)
            Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Temp folder is " & tempDir, CurrentUser.Name, "Serial-COM")

            If TipoCentrale.Item("HardwareKey") = False Then
                If Not VerifyPassword() Then Return False
            End If

            ' Choosing Yes runs the whole event-log download, with its own login and configuration
            ' download, before the upload starts. If it fails, the session is logged out and the
            ' serial port closed.
            If MessageBox.Show(My.Resources.strSaveEventLog, My.Resources.strWarning, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                If Not PerformDownloadEventLog() Then
                    DoLogout()
                    _serialComm.Close()
                    Return False
                End If
            End If

            If Not Check() Then
                AddFeedbackText(FBStatus._Error, My.Resources.strError, Me.Label18.Text & " " & ErrorString)
                Exit Try
            Else
                AddFeedbackText(FBStatus._OK, "", Me.Label19.Text)
            End If

            _serialComm.ConfigMode()
            Threading.Thread.Sleep(500)

            ' BackToSCADA is called before returning here, as it is when file preparation fails
            ' below.
            If Not GetFirmwareVersion() Then
                _serialComm.BackToSCADA()
                Return False
            End If

            AddFeedbackText(FBStatus._OK, "", Me.Label16.Text)

            ' A file that could not be written stops the upload, as a failed firmware read does.
            Dim prepared As GALDALOR.Communication.CommunicationReturnValue = PrepareFilesForUpload(tempDir)
            If prepared.Code <> 0 Then
                AddFeedbackText(FBStatus._Error, My.Resources.strError, prepared.Description)
                _serialComm.BackToSCADA()
                Return False
            End If

            AddFeedbackText(FBStatus._OK, "", Me.Label17.Text)

            _serialComm.ConfigMode()

            If Not DoLogin() Then Return False
            If MustAbort() Then Return False

            If CDbl(TipoCentrale.Item("CodFw").ToString) <> _curDeviceType Then
                MessageBox.Show(My.Resources.strInvalidDevice, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If


            If (TIPO_CENTRALE = 4 Or TIPO_CENTRALE = 5 Or TIPO_CENTRALE = 7) AndAlso _hwRev = 2 Then
                MessageBox.Show(My.Resources.strInvalidDevice, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            If (TIPO_CENTRALE = 26 Or TIPO_CENTRALE = 27 Or TIPO_CENTRALE = 28) AndAlso _hwRev = 1 Then
                MessageBox.Show(My.Resources.strInvalidDevice, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' CheckAnalogIO reads CurrentData, so a configuration it rejects is stopped before the
            ' panel is cleared below.
            If Not CheckAnalogIO Then
                MessageBox.Show(lblInvconf.Text, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' The event log, clock and flash steps run in this order, each followed by an abort
            ' poll, so an abort after any of them returns before files are sent.
            If Not DeleteEventLog() Then Return False
            Threading.Thread.Sleep(500)
            If MustAbort() Then Return False

            If Not SetDateTime() Then Return False
            Threading.Thread.Sleep(500)
            If MustAbort() Then Return False

            If Not DeleteFlash() Then Return False
            If MustAbort() Then Return False


            ' Nz defaults Zone and FlagMini to False, so a null Zone skips the zone file and a
            ' null FlagMini sends the module files. Kinetis True forces both, and it is compared
            ' without Nz.
            If (Nz(TipoCentrale.Item("Zone"), False) = True) Or TipoCentrale.Item("Kinetis") = True Then
                If Not UploadFile(FileTransferMode.Zone, tempDir) Then Return False
                If MustAbort() Then Return False
            End If

            If (Nz(TipoCentrale.Item("FlagMini"), False) = False) Or TipoCentrale.Item("Kinetis") = True Then
                If Not UploadFile(FileTransferMode.ModInput, tempDir) Then Return False
                If MustAbort() Then Return False

                If Not UploadFile(FileTransferMode.ModRelay, tempDir) Then Return False
                If MustAbort() Then Return False
            End If

            ' Detectors, Relay and Settings are sent for every panel type, and the Config file
            ' goes last, after cfg.7z is built.
            If Not UploadFile(FileTransferMode.Detectors, tempDir) Then Return False
            If MustAbort() Then Return False

            If Not UploadFile(FileTransferMode.Relay, tempDir) Then Return False
            If MustAbort() Then Return False

            If Not UploadFile(FileTransferMode.Settings, tempDir) Then Return False
            If MustAbort() Then Return False

            If Not ZipConfig2(tempDir & "\cfg.7z") Then Return False
            If Not UploadFile(FileTransferMode.Config, tempDir) Then Return False
            If MustAbort() Then Return False

            Threading.Thread.Sleep(500)
            ' Only when EndConfig and logout both succeed is the temp folder removed and True
            ' returned.
            If Not EndConfig() Then Return False

            If Not DoLogout() Then Return False
            Directory.Delete(tempDir, True)

            Return True
        Catch exTimeout As TimeoutException
            AddFeedbackText(FBStatus._Error, "Timeout", "")
        Catch ex As Exception
            AddFeedbackText(FBStatus._Error, My.Resources.strError, ex.Message)
        End Try

        Return False

    End Function
#End Region

#Region "PerformDownloadEventLog"
    ''' <summary>
    ''' Downloads the event log, copies it to LogsAutoSaveFolder as Log_&lt;timestamp&gt;.elog,
    ''' decodes it into tab_Eventlog and opens it in FormEventLog. On the way it resets
    ''' DownloadedConfigFileName and, through the configuration download, replaces _currentConfig.
    ''' </summary>
    Public Function PerformDownloadEventLog() As Boolean
        Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Start download event log from CPU", CurrentUser.Name, "Serial-COM")

        Dim tempDir As String = Path.GetTempPath & System.Guid.NewGuid().ToString

        Try

            If Not DoLogin() Then Return False
            If MustAbort() Then Return False

            If Not GetFirmwareVersion() Then Return False
            If MustAbort() Then Return False

            If CDbl(TipoCentrale.Item("CodFw").ToString) <> _curDeviceType Then
                MessageBox.Show(My.Resources.strInvalidDevice, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' Only non-Mini panels are asked for a record count; Mini panels keep 0 and get the
            ' fixed-size download.
            Dim elSize As UInt32 = 0
            If TipoCentrale.Item("FlagMini") = False Then
                elSize = _serialComm.GetEventLogSize()
            End If

            If Directory.Exists(tempDir) Then
                Directory.Delete(tempDir)
            End If

            Directory.CreateDirectory(tempDir)

            If tempDir.EndsWith("\") Then
                tempDir = tempDir.Substring(0, tempDir.Length - 1)
            End If
            Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Temp folder is " & tempDir, CurrentUser.Name, "Serial-COM")

            ' A count of 0 requests NUM_RECORDS * RECORD_SIZE + 8 bytes, and counts up to 3000
            ' request count * RECORD_SIZE + 8. Larger counts are capped, so 5000 is read as 3000
            ' records through DownloadEventLog, and the header is built here and prepended.
            If elSize = 0 Then
                If Not DownloadFile(FileTransferMode.Log, tempDir, GALDALOR.Communication.SerialCommunicator.NUM_RECORDS * GALDALOR.Communication.SerialCommunicator.RECORD_SIZE + 8) Then Return False
            Else
                If elSize <= 3000 Then
                    If Not DownloadFile(FileTransferMode.Log, tempDir, elSize * GALDALOR.Communication.SerialCommunicator.RECORD_SIZE + 8) Then Return False
                Else
                    elSize = 3000
                    DownloadEventLog(tempDir & "\log.log", elSize)

                ' The downloaded bytes are read back and rewritten after the header, so log.log
                ' has the same layout in all three cases.
                Dim ms As System.IO.MemoryStream = New IO.MemoryStream()
                Dim bw As IO.BinaryWriter = New IO.BinaryWriter(ms)
                ' The 8-byte header is signature, record count and two zero UInt16 words, matching
                ' the 8 bytes ConvertiEventLog skips, in the panel's byte order as ConvertiEventLog
                ' reads them. Where the host's order differs, each value is byte-reversed before
                ' BinaryWriter writes it: for a big-endian panel a count of 3000 (0x0BB8) is stored
                ' as 0B B8.
                If BitConverter.IsLittleEndian = _isBigEndian Then
                    Dim ar(1) As Byte
                    ar = BitConverter.GetBytes(CType(TipoCentrale.Item("EventLogSignature"), UInt16))
                    Array.Reverse(ar)
                    bw.Write(BitConverter.ToUInt16(ar, 0))
                    ar = BitConverter.GetBytes(CType(elSize, UInt16))
                    Array.Reverse(ar)
                    bw.Write(BitConverter.ToUInt16(ar, 0))
                Else
                    bw.Write(CShort(TipoCentrale.Item("EventLogSignature")))
                    bw.Write(CShort(elSize))

                End If
                bw.Write(CType(0, UShort))
                bw.Write(CType(0, UShort))
                bw.Write(System.IO.File.ReadAllBytes(tempDir & "\log.log"))
                System.IO.File.WriteAllBytes(tempDir & "\log.log", ms.ToArray)
                End If
            End If


            If MustAbort() Then Return False

            Dim strT As String = LogsAutoSaveFolder
            If Not Directory.Exists(strT) Then
                Directory.CreateDirectory(strT)
            End If

            ' The name has one-second resolution, and File.Copy does not overwrite, so a second
            ' download in the same second throws into the outer Catch.
            DownloadedLogFileName = strT & "\Log_" & Format(Now, "yyyyMMdd-HHmmss") & ".elog"
            File.Copy(tempDir & "\log.log", DownloadedLogFileName)

            DownloadedConfigFileName = ""
            ConvertiEventLog(tempDir & "\log.log")

            ' The configuration is fetched with avoidLogin and only_zip right after this login, so
            ' the viewer gets a matching configuration. For a panel in mode 3 it only logs out,
            ' and f.config receives the earlier _currentConfig.
            DoLogin()
            If _serialComm.GetMode <> 3 Then
                PerformDownloadConfiguration(True, True)
            Else
                DoLogout()
            End If

            Dim f As New FormEventLog
            f.config = _currentConfig
            AddFeedbackText(FBStatus._OK, "", My.Resources.strLogLoading)
            f.FileDaAprire = tempDir & "\log.log"
            ' The dialog is modal, so the folder holding log.log is deleted only after the viewer
            ' closes.
            f.ShowDialog()

            Try
                System.GC.Collect()
                System.GC.WaitForPendingFinalizers()
                System.Threading.Thread.Sleep(1000)
                Directory.Delete(tempDir, True)
            Catch ex As Exception
            End Try


            Return True
        Catch exTimeout As TimeoutException
            AddFeedbackText(FBStatus._Error, "Timeout", "")
        Catch ex As Exception
            AddFeedbackText(FBStatus._Error, My.Resources.strError, ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Replaces the rows of tab_Eventlog with records decoded from the file. A wrong signature
    ''' shows a message, but decoding continues. Reading stops at the header's record count or when
    ''' fewer than one record's bytes remain.
    ''' </summary>
    Public Sub ConvertiEventLog(ByVal src As String)

        Using s As New FileStream(src, FileMode.Open)

            CurrentData.DatasetConfig.Tables("tab_Eventlog").Clear()
            Dim dest As DataTable = CurrentData.DatasetConfig.Tables("tab_Eventlog")

            If GaldalorReadUInt16(s) <> TipoCentrale.Item("EventLogSignature") Then
                MessageBox.Show(lblIncorrectSign.Text)
            End If

            Dim eventLogLength As Short = GaldalorReadInt16(s)
            GaldalorReadInt16(s)
            GaldalorReadInt16(s)

            ' A full record consumes 64 bytes: 4 + 4 for id and time, 32 + 8 + 4 for strings, and
            ' twelve single bytes. Seven of those bytes are stored, one becomes Loop and four are
            ' skipped. The bounds check uses RECORD_SIZE.
            If Nz(TipoCentrale.Item("FlagMini"), False) = False Or TipoCentrale.Item("Kinetis") = True Then
                Dim elSize As Integer = GALDALOR.Communication.SerialCommunicator.RECORD_SIZE
                For i As Integer = 0 To eventLogLength - 1
                    If s.Length - s.Position < elSize Then
                        Exit For
                    End If
                    Dim rw As DataRow = dest.NewRow()
                    rw("IDCent") = 1
                    rw("IDEvento") = GaldalorReadInt32(s)
                    ' Seconds are added to the 1970 base with no time-zone conversion; 90 gives
                    ' 00:01:30 on that day.
                    rw("Data") = DateAdd(DateInterval.Second, GaldalorReadInt32(s), New DateTime(1970, 1, 1, 0, 0, 0))
                    rw("Evento") = GaldalorReadString(s, 32)
                    rw("Valore") = GaldalorReadString(s, 8)
                    rw("UM") = GaldalorReadString(s, 4)
                    rw("CPU") = s.ReadByte()
                    rw("IDUtenteCent") = s.ReadByte()
                    rw("CodTipoEvt") = s.ReadByte()
                    rw("CodTipoDev") = s.ReadByte()
                    rw("IDZona") = s.ReadByte()
                    rw("AddrMod") = s.ReadByte()
                    rw("AddrCh") = s.ReadByte()
                    s.ReadByte()
                    rw("Loop") = Chr(s.ReadByte())
                    s.ReadByte()
                    s.ReadByte()
                    s.ReadByte()
                    dest.Rows.Add(rw)
                Next
            Else
                ' Mini records are 28 bytes: 4 + 4 for id and time, 2 for the event code, 2
                ' skipped, 8 for the value, and eight single bytes of which five are stored.
                Dim elSize As Integer = 28
                For i As Integer = 0 To eventLogLength - 1
                    If s.Length - s.Position < elSize Then
                        Exit For
                    End If
                    Dim rw As DataRow = dest.NewRow()
                    rw("IDCent") = 1
                    rw("IDEvento") = GaldalorReadInt32(s)
                    rw("Data") = DateAdd(DateInterval.Second, GaldalorReadInt32(s), New DateTime(1970, 1, 1, 0, 0, 0))
                    Dim tipoEvento As Integer = GaldalorReadInt16(s)
                    ' A code missing from lkp_TipiEvtMini leaves Select empty, so the (0) index
                    ' throws and the conversion ends with an exception.
                    rw("Evento") = CurrentData.DatasetConfig.Tables("lkp_TipiEvtMini").Select("IdEventMini = " & tipoEvento)(0).Item("DescEventMini").ToString
                    s.ReadByte()
                    s.ReadByte()
                    rw("Valore") = GaldalorReadString(s, 8)
                    rw("CPU") = s.ReadByte()
                    rw("CodTipoDev") = s.ReadByte()
                    rw("CodTipoEvt") = s.ReadByte()
                    rw("IDUtenteCent") = s.ReadByte()
                    s.ReadByte()
                    rw("AddrCh") = s.ReadByte()
                    s.ReadByte()
                    s.ReadByte()
                    rw("UM") = ""
                    rw("IDZona") = 1
                    rw("AddrMod") = 1
                    rw("Loop") = 1
                    dest.Rows.Add(rw)
                    If s.Position = s.Length Then Exit For
                Next

                ' Rebuilding through a clone in DefaultView order leaves tab_Eventlog sorted by
                ' IdEvento, without "No errors" rows.
                If dest.Rows.Count > 0 Then
                    dest.DefaultView.Sort = "IdEvento"
                    Dim dest2 As DataTable = dest.Clone()
                    For Each row As DataRowView In dest.DefaultView
                        If row("Evento") <> "No errors" Then
                            dest2.ImportRow(row.Row)
                        End If
                    Next
                    dest.Clear()
                    For Each row As DataRow In dest2.Rows
                        dest.ImportRow(row)
                    Next
                End If
            End If

        End Using

    End Sub
#End Region

#Region "Zip file compress"
    ''' <summary>
    ''' Exceptions from SevenZipUnzip become a high-severity feedback line with Label20's text and a
    ''' False result instead of propagating.
    ''' </summary>
    Public Function UnzipConfig2(ByVal zippedFileName As String, ByVal unzippedFileName As String) As Boolean
        Try
            SevenZipUnzip(zippedFileName, unzippedFileName)
            Return True
        Catch ex As Exception
            AddFeedbackText(FBStatus._HiError, Me.Label20.Text, ex.Message)
            Return False
        End Try
    End Function
#End Region
End Class
