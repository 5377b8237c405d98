' Builds device configuration files from the in-memory configuration dataset and moves files and
' the event log between the PC and the device through `_serialComm`. Each transfer method follows
' the same pattern: it attaches `OnProgressChanged`, shows `uxPbDownload`, makes one blocking
' call, detaches the handler, hides the bar, and reports the outcome read from
' `_serialComm.ReturnValue`. `PrepareFilesForUpload` writes the binary `.cfg` files into a folder
' before `UploadFile` sends them one by one. The `_abort` flag is the shared cancellation signal.
' `OnProgressChanged` turns it into the transfer's cancel flag, and `MustAbort` polls it between
' steps.
Imports System.IO
Imports GALDALOR.Communication

Partial Public Class FormCommunication
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Receives one file of the given mode into `folder` under a fixed name and returns whether the
    ''' transfer succeeded. `fileSize` is passed straight through to `ReceiveFile`. The outcome is
    ''' taken from `_serialComm.ReturnValue` after `ReceiveFile` returns, so the call is expected to
    ''' block until the transfer ends.
    ''' </summary>
    Private Function DownloadFile(ByVal ftm As FileTransferMode, ByVal folder As String, Optional ByVal fileSize As Integer = 0) As Boolean
        Dim FileTypeToDownload As String = ""
        Dim retVal As Boolean = True

        ' Attached only for the duration of this transfer and removed straight after, so progress
        ' callbacks never reach the bar between transfers.
        AddHandler _serialComm.ProgressChanged, AddressOf OnProgressChanged

        uxPbDownload.Visible = True
        uxPbDownload.Minimum = 0
        ' 30 is only a starting range for step-wise progress; `OnProgressChanged` replaces
        ' `Maximum` as soon as a callback reports a positive total.
        uxPbDownload.Maximum = 30
        uxPbDownload.Value = 0

        Select Case ftm
            Case FileTransferMode.Events
                FileTypeToDownload = "Events"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                _serialComm.ReceiveFile(ftm, folder & "\Events.cfg", fileSize)
            Case FileTransferMode.Log
                FileTypeToDownload = "Log"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File " & Label22.Text, "")
                _serialComm.ReceiveFile(ftm, folder & "\log.log", fileSize)
            Case FileTransferMode.Config
                FileTypeToDownload = "Configuration"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                ' The configuration archive is received as `cfg.zip`, while `UploadFile` sends
                ' `cfg.7z` for the same mode.
                _serialComm.ReceiveFile(ftm, folder & "\cfg.zip", fileSize)
            Case FileTransferMode.Zone
                FileTypeToDownload = "Zone"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                _serialComm.ReceiveFile(ftm, folder & "\Zone.cfg", fileSize)
            Case FileTransferMode.Gas
                FileTypeToDownload = "Gas"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                _serialComm.ReceiveFile(ftm, folder & "\Gas.cfg", fileSize)
            Case FileTransferMode.ModInput
                FileTypeToDownload = "ModInput"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                _serialComm.ReceiveFile(ftm, folder & "\ModInput.cfg", fileSize)
            Case FileTransferMode.ModRelay
                FileTypeToDownload = "ModRelay"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                _serialComm.ReceiveFile(ftm, folder & "\ModRelay.cfg", fileSize)
            Case FileTransferMode.Detectors
                FileTypeToDownload = "Detectors"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                _serialComm.ReceiveFile(ftm, folder & "\Detectors.cfg", fileSize)
            Case FileTransferMode.Relay
                FileTypeToDownload = "Relay"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                _serialComm.ReceiveFile(ftm, folder & "\Relay.cfg", fileSize)
            Case FileTransferMode.Settings
                FileTypeToDownload = "Settings"
                AddFeedbackText(FBStatus._Warning, Label21.Text & " " & FileTypeToDownload & " File", "")
                _serialComm.ReceiveFile(ftm, folder & "\Settings.cfg", fileSize)
        End Select

        RemoveHandler _serialComm.ProgressChanged, AddressOf OnProgressChanged
        uxPbDownload.Visible = False

        ' Any code other than `SUCCESS` counts as a failure, and the driver's description is shown
        ' next to the file type.
        If _serialComm.ReturnValue.Code <> Return_Code.SUCCESS Then
            AddFeedbackText(FBStatus._Error, Label23.Text & " " & FileTypeToDownload & " File", _serialComm.ReturnValue.Description)
            retVal = False
        Else
            AddFeedbackText(FBStatus._OK, Label23.Text & " " & FileTypeToDownload & " File", "Received!")
            retVal = True
        End If

        Return retVal
    End Function

    ''' <summary>
    ''' Downloads `numRecords` event records into `filename`. It reports start and outcome in the
    ''' feedback list and returns `True` only when the driver ends with `SUCCESS`.
    ''' </summary>
    Private Function DownloadEventLog(ByVal filename As String, ByVal numRecords As Long) As Boolean
        Dim retVal As Boolean = True

        AddHandler _serialComm.ProgressChanged, AddressOf OnProgressChanged

        uxPbDownload.Visible = True
        uxPbDownload.Minimum = 0
        ' The bar is sized to the expected byte count. For example, 100 records give `100 *
        ' RECORD_SIZE`. A positive total from the driver overrides this value on the first
        ' callback.
        uxPbDownload.Maximum = numRecords * SerialCommunicator.RECORD_SIZE
        uxPbDownload.Value = 0

        AddFeedbackText(FBStatus._Warning, Label24.Text, "")

        _serialComm.DownloadEventLog(numRecords, filename)

        RemoveHandler _serialComm.ProgressChanged, AddressOf OnProgressChanged
        uxPbDownload.Visible = False

        If _serialComm.ReturnValue.Code <> Return_Code.SUCCESS Then
            AddFeedbackText(FBStatus._Error, Label25.Text, _serialComm.ReturnValue.Description)
            retVal = False
        Else
            AddFeedbackText(FBStatus._OK, Label25.Text, Label36.Text)
            retVal = True
        End If

        Return retVal
    End Function

    ''' <summary>
    ''' Progress callback from `_serialComm`. A positive `total` gives determinate progress, and a
    ''' zero or negative `total` just advances the bar one step. `cancel` is `ByRef` so the driver
    ''' can see a stop request.
    ''' </summary>
    Private Sub OnProgressChanged(progress As Integer, total As Integer, ByRef cancel As Boolean)
        If total > 0 Then
            ' Clamping keeps `Value` within `Maximum`; assigning a value above `Maximum` to a
            ' ProgressBar throws.
            If progress > total Then
                progress = total
            End If
            uxPbDownload.Maximum = total
            uxPbDownload.Value = progress
        Else
            ' Indeterminate mode wraps around. With `Maximum` 30, a value of 29 becomes 30, and
            ' the next call resets it to 0 instead of going past the end.
            If uxPbDownload.Value = uxPbDownload.Maximum Then
                uxPbDownload.Value = uxPbDownload.Minimum
            Else
                uxPbDownload.Value += 1
            End If
        End If

        ' Only ever sets `cancel`, never clears it, so a stop request made earlier by the driver
        ' or another handler is kept.
        If _abort Then cancel = True
    End Sub

    ''' <summary>
    ''' Stops at the first file that could not be written and returns its result; else the result
    ''' of the last file (code 0).
    ''' </summary>
    Public Function PrepareFilesForUpload(ByVal folder As String) As CommunicationReturnValue
        ' Files are built in a fixed order, and the first nonzero code stops the sequence, so
        ' files later in the order keep whatever content they already had.
        Dim retVal As New CommunicationReturnValue()

        'Zone
        retVal = InitZoneFile(folder)
        If retVal.Code <> 0 Then Return retVal

        'ModRelay
        retVal = InitModRelayFile(folder)
        If retVal.Code <> 0 Then Return retVal

        'ModInput
        retVal = InitModInputFile(folder)
        If retVal.Code <> 0 Then Return retVal

        'Detectors
        Select Case Globali.TipoCentrale("FormatoConfig").ToString
            ' An empty `FormatoConfig` selects the standard detectors layout and `"PARK"` selects
            ' the park layout. Any other value builds no detectors file, and `retVal` still holds
            ' the ModInput result, which is zero at this point.
            Case ""
                retVal = InitDetectorsFile(folder)
            Case "PARK"
                retVal = InitDetectorsFile_Park(folder)
        End Select
        If retVal.Code <> 0 Then Return retVal

        'Relay
        retVal = InitRelayFile(folder)
        If retVal.Code <> 0 Then Return retVal

        'Settings
        retVal = InitSettingsFile(folder)

        Return retVal
    End Function

    ''' <summary>
    ''' Sends the `.cfg` file for the given mode from `folder`, and for `Config` the `cfg.7z`
    ''' archive, then returns whether the send succeeded. `FileTypeToUpload` only labels the
    ''' feedback lines.
    ''' </summary>
    Private Function UploadFile(ByVal ftm As FileTransferMode, ByVal folder As String) As Boolean
        Dim retVal As Boolean = True
        Dim FileTypeToUpload As String
        Dim FileName As String
        ' Created with default values and checked after the Select. No step in this method assigns
        ' it.
        Dim initComms As CommunicationReturnValue

        'Initialize
        initComms = New CommunicationReturnValue()
        FileTypeToUpload = ""
        FileName = ""

        Select Case ftm
            Case FileTransferMode.Zone
                FileTypeToUpload = "Zone"
                FileName = "Zone.cfg"
            Case FileTransferMode.ModRelay
                FileTypeToUpload = "ModRelay"
                FileName = "ModRelay.cfg"
            Case FileTransferMode.Settings
                FileTypeToUpload = "Settings"
                FileName = "Settings.cfg"
            Case FileTransferMode.Gas
                FileTypeToUpload = "Gas"
                FileName = "Gas.cfg"
            Case FileTransferMode.ModInput
                FileTypeToUpload = "ModInput"
                FileName = "ModInput.cfg"
            Case FileTransferMode.Detectors
                FileTypeToUpload = "Detectors"
                FileName = "Detectors.cfg"
            Case FileTransferMode.Events
                FileTypeToUpload = "Events"
                FileName = "Events.cfg"
            Case FileTransferMode.Relay
                FileTypeToUpload = "Relay"
                FileName = "Relay.cfg"
            Case FileTransferMode.Config
                FileTypeToUpload = "Config"
                FileName = "cfg.7z"

                ' The archive size is checked before anything is sent. `FileInfo.Length` throws if
                ' `cfg.7z` does not exist.
                Dim objFi As New FileInfo(Path.Combine(folder, FileName))
                ' The limit comes from `MaxConfigSize` of the current device type, with `Nz`
                ' falling back to 256 * 1024 = 262144 bytes. A 300000-byte archive with no
                ' configured limit shows the message and returns `True` without sending anything.
                If objFi.Length > Globali.Nz(Globali.TipoCentrale("MaxConfigSize"), 256 * 1024) Then
                    MessageBox.Show(lblMaxSizeConfig.Text & Globali.Nz(Globali.TipoCentrale("MaxConfigSize"), 256 * 1024) & ", " & lblConfSize.Text & objFi.Length, Me.Text)
                    Return True
                End If

        End Select

        AddFeedbackText(FBStatus._Warning, Label26.Text & " " & FileTypeToUpload & " File", "")

        If initComms.Code <> 0 Then
            AddFeedbackText(FBStatus._Error, Label27.Text & " " & FileTypeToUpload & " " & Label28.Text, initComms.Description)
            Return False
        End If

        AddHandler _serialComm.ProgressChanged, AddressOf OnProgressChanged

        uxPbDownload.Visible = True
        uxPbDownload.Minimum = 0
        uxPbDownload.Maximum = 30
        uxPbDownload.Value = 0

        ' `SendFile`'s Boolean result decides success here, unlike the download methods, which
        ' inspect `ReturnValue.Code`. Both branches detach the handler and hide the bar.
        If Not _serialComm.SendFile(ftm, folder & "\" & FileName) Then
            RemoveHandler _serialComm.ProgressChanged, AddressOf OnProgressChanged
            uxPbDownload.Visible = False
            AddFeedbackText(FBStatus._Error, "Send " & FileTypeToUpload & " File", _serialComm.ReturnValue.Description)
            retVal = False
        Else
            AddFeedbackText(FBStatus._OK, Label37.Text & " " & FileTypeToUpload & " File", Label38.Text)
            RemoveHandler _serialComm.ProgressChanged, AddressOf OnProgressChanged
            uxPbDownload.Visible = False
            retVal = True
        End If

        Return retVal
    End Function

    ''' <summary>
    ''' Pumps pending window messages so an abort click can be processed and set `_abort`, then
    ''' reports whether work should stop. `_userAborted` records that the stop came from the user,
    ''' while `_systemAborted` stops without setting it.
    ''' </summary>
    Private Function MustAbort() As Boolean
        Application.DoEvents()
        If _abort Then
            _userAborted = True
            Return True
        ElseIf _systemAborted Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Queries the device firmware, passing the `lkp_TipiCentrale` table to the driver. On success
    ''' it stores device type, hardware revision and protocol in form fields for later steps.
    ''' </summary>
    Private Function GetFirmwareVersion() As Boolean
        Dim retVal As Boolean = True

        AddFeedbackText(FBStatus._Warning, Label29.Text, "")

        If Not _serialComm.GetFirmwareVersion(Globali.CurrentData.DatasetConfig.Tables("lkp_TipiCentrale")) Then
            AddFeedbackText(FBStatus._Error, Label30.Text, _serialComm.ReturnValue.Description)
            retVal = False
        Else
            Try
                ' On a successful query `ReturnValue.Code` carries the device type, not a status.
                _curDeviceType = _serialComm.ReturnValue.Code
                _hwRev = _serialComm.ReturnValue.HwVersion
                _protocol = _serialComm.ReturnValue.Protocol
            Catch ex As Exception
                _curDeviceType = 50
            End Try
            ' CR and LF are stripped so the version string fits on one feedback line.
            AddFeedbackText(FBStatus._OK, Label30.Text, _serialComm.ReturnValue.StrVal.Replace(vbCr, "").Replace(vbLf, ""))
            retVal = True
        End If

        Return retVal
    End Function

    ''' <summary>
    ''' Writes `Zone.cfg`: a header with the zone count, then one record per zone that has at least
    ''' one module in `tab_Moduli`. Zones are ordered by `IDZona`. Returns code 0, or -97 if
    ''' building or writing fails.
    ''' </summary>
    Private Function InitZoneFile(ByVal folder As String) As CommunicationReturnValue
        Dim retVal As New CommunicationReturnValue()
        Dim file As FileStream
        Dim dv As DataView
        Dim dr As DataRowView
        Dim zonesWithModules As List(Of DataRowView)
        Dim data As Byte()

        ' `FileMode.Create` truncates an existing file. It is opened outside the `Try`, so an open
        ' failure propagates to the caller instead of becoming -97.
        file = New FileStream(folder & "\Zone.cfg", IO.FileMode.Create)

        'Numero di zone
        dv = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Zone"), "", "IDZona", DataViewRowState.CurrentRows)

        zonesWithModules = New List(Of DataRowView)

        Try
            For Each dr In dv
                ' Zones with no modules are left out, so the count byte and the records agree. For
                ' example, zones 1, 2 and 3 with modules only in 1 and 3 give a count of 2 and two
                ' records.
                If Globali.CurrentData.DatasetConfig.Tables("tab_Moduli").Select("IDZona = " & dr("IDZona"), "IDZona").Length > 0 Then
                    zonesWithModules.Add(dr)
                End If
            Next

            ' `CByte` throws for more than 255 zones, and the `Catch` turns that into -97.
            AddByte(data, CByte(zonesWithModules.Count))

            ' Three zero bytes follow the count byte in the header; `InitModRelayFile` writes the
            ' same header shape.
            AddByte(data, CByte(0))
            AddByte(data, CByte(0))
            AddByte(data, CByte(0))

            For Each dr In zonesWithModules
                AddByte(data, Get4ByteInteger(CInt(dr("IDZona"))))
                AddByte(data, CByte(0))
                AddByte(data, CByte(0))
                AddByte(data, CByte(0))
                AddByte(data, CByte(0))
                AddByte(data, Get12ByteString(CStr(dr("DescZona"))))
            Next

            file.Write(data, 0, data.Length)

            retVal.Code = 0
            retVal.StrVal = "OK"
            retVal.Description = "OK"
        Catch
            retVal.Code = -97
            retVal.StrVal = "I/O Error"
            retVal.Description = "I/O Error"
        End Try

        file.Close()

        Return retVal
    End Function

    ''' <summary>
    ''' Writes `ModRelay.cfg` for output modules that have used channels. The modules are ordered so
    ''' the internal module comes first, followed by external ones by bus address. Returns 0 on
    ''' success, -1 when more than one internal output module exists, and -97 when building or
    ''' writing fails.
    ''' </summary>
    Private Function InitModRelayFile(ByVal folder As String) As CommunicationReturnValue
        Dim retVal As New CommunicationReturnValue()
        Dim file As FileStream
        Dim dv As DataView
        Dim dt As DataTable
        Dim dr As DataRow
        Dim dataRowV As DataRowView
        Dim data As Byte()
        Dim numMod As Integer
        Dim strItem As String
        Dim tempSet As String

        file = New FileStream(folder & "\ModRelay.cfg", IO.FileMode.Create)

        Try
            ' Both lists start with `"0"` so the `IN (...)` filters below stay valid even when no
            ' type or module matches.
            tempSet = "0"
            dv = New DataView(Globali.CurrentData.DatasetConfig.Tables("lkp_TipiMod"), "ModType='OUT'", "", DataViewRowState.CurrentRows)
            For j As Integer = 0 To dv.Count - 1
                tempSet = tempSet & "," & dv.Item(j).Item("IDTipoMod").ToString
            Next

            dv = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Moduli"), "(Address>0) and IDTipoMod in (" & tempSet & ")", "Address", DataViewRowState.CurrentRows)
            strItem = "0"
            For i As Integer = 0 To dv.Count - 1
                strItem = strItem & "," & dv.Item(i).Item("Address").ToString
            Next i

            ' Addresses above 1000 and below 3000 are treated as internal modules here, and at
            ' most one is accepted. The file is closed before the early return because the normal
            ' close at the end is skipped.
            Dim dvCheckInternalOUT As New DataView(dv.ToTable(), "Address > 1000 AND Address < 3000", "", DataViewRowState.CurrentRows)

            If dvCheckInternalOUT.Count > 1 Then
                retVal.Code = -1
                retVal.Description = "Wrong number of internal output modules"
                retVal.StrVal = retVal.Description

                file.Close()
                Return retVal
            End If

            ' In DataView expressions `AND` binds tighter than `OR`. A channel is selected when
            ' its module is in the list with `Status` above 1, or when `ModAddr` is above 3000
            ' whatever its status.
            dv = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr in (" & strItem & ") and Status > 1 OR ModAddr > 3000", "ModAddr, Address", DataViewRowState.CurrentRows)
            ' `ToTable(True, ...)` keeps each `ModAddr` once, so every module appears once in the
            ' joined list.
            dt = dv.ToTable(True, "ModAddr")
            strItem = ""
            For Each dr In dt.Rows
                strItem = strItem & "," & dr.Item("ModAddr").ToString
            Next
            numMod = 0
            If strItem.Length > 0 Then
                ' Drops the leading comma that the loop puts before the first address.
                strItem = strItem.Substring(1)

                dv = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Moduli"), "Address in (" & strItem & ")", "Address", DataViewRowState.CurrentRows)
                numMod = dv.Count
            Else
                ' The always-false filter yields an empty view that still has the `tab_Moduli`
                ' columns, so `ToTable` and the added column below still work.
                dv = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Moduli"), "1=0", "", DataViewRowState.CurrentRows)
            End If

            dt = dv.ToTable
            ' `SortAddress` only drives ordering, and the mapping below matches the one used for
            ' the written address. For example, 1500 becomes 0, 3005 becomes 5, 4012 becomes 12,
            ' and 8 stays 8.
            dt.Columns.Add("SortAddress", GetType(Integer))
            For Each dr In dt.Rows
                dr("SortAddress") = dr("Address")
                If Globali.Nz(dr("Address"), 0) > 1000 Then
                    If Globali.Nz(dr("Address"), 0) < 3000 Then
                        dr("SortAddress") = 0
                    ElseIf Globali.Nz(dr("Address"), 0) < 4000 Then
                        dr("SortAddress") -= 3000
                    Else
                        dr("SortAddress") -= 4000
                    End If
                End If
            Next

            dv = New DataView(dt, "", "SortAddress", DataViewRowState.CurrentRows)

            data = Nothing

            AddByte(data, CByte(numMod))
            AddByte(data, CByte(0))
            AddByte(data, CByte(0))
            AddByte(data, CByte(0))

            Dim addr As Integer

            ' Each record is zone id, serial number, description, mapped address, firmware code
            ' from `lkp_TipiMod`, a zero byte, and `Loop` minus one. For example, `Loop` 1 is
            ' written as 0.
            For Each dataRowV In dv
                addr = Globali.Nz(dataRowV("Address"), 0)
                If addr > 1000 Then
                    If addr < 3000 Then
                        addr = 0
                    ElseIf addr < 4000 Then
                        addr -= 3000
                    Else
                        addr -= 4000
                    End If
                End If
                AddByte(data, Get4ByteInteger(Globali.Nz(dataRowV("IDZona"), 0)))
                AddByte(data, Get4ByteInteger(Globali.Nz(dataRowV("SN"), 0)))
                AddByte(data, Get12ByteString(dataRowV("DescMod").ToString))
                ' `CByte` throws for any mapped address above 255, and the `Catch` turns that into
                ' -97.
                AddByte(data, CByte(Globali.Nz(addr, 0)))
                Dim fw As Integer = CInt(Globali.CurrentData.ConfigLookup("CodFw", "lkp_TipiMod", "IDTipoMod = " & dataRowV("IDTipoMod").ToString))
                AddByte(data, CByte(fw))
                AddByte(data, CByte(0))
                AddByte(data, CByte(dataRowV("Loop") - 1))
            Next

            For i As Integer = 0 To data.Length - 1
                file.WriteByte(data(i))
            Next

            retVal.Code = 0
            retVal.StrVal = "OK"
            retVal.Description = "OK"
        Catch
            retVal.Code = -97
            retVal.StrVal = "I/O Error"
            retVal.Description = "I/O Error"
        End Try

        file.Close()

        Return retVal

    End Function

    ''' <summary>
    ''' Writes `Settings.cfg` from the `tab_Centrale` row with `IDCent=1` and the panel users.
    ''' Returns 0 on success, -96 when a user group has no password and no hardware key is used, and
    ''' -97 when building or writing fails.
    ''' </summary>
    Private Function InitSettingsFile(ByVal folder As String) As CommunicationReturnValue
        Dim retVal As New CommunicationReturnValue()
        Dim file As FileStream
        Dim i As Integer
        Dim data As Byte()
        Dim warmup As Integer
        Dim maintenanceTime As Integer
        Dim dr As DataRow()

        file = New FileStream(folder & "\Settings.cfg", IO.FileMode.Create)

        Try
            data = Nothing

            maintenanceTime = 0

            ' If no row has `IDCent=1`, `dr(0)` throws and the result is -97.
            dr = Globali.CurrentData.DatasetConfig.Tables("tab_Centrale").Select("IDCent=1", "")

            warmup = dr(0)("WarmupTime") * 60
            ' Two minute values are packed into one integer. The low 16 bits hold warmup seconds
            ' and the high 16 bits hold buzzer seconds. For example, `WarmupTime` 2 and
            ' `BuzzerReactTime` 1 give 120 + 60 * 65536 = 3932280.
            warmup += dr(0)("BuzzerReactTime") * 60 * 65536

            maintenanceTime = dr(0)("MaintenanceTime")

            AddByte(data, Get2X2ByteInteger(warmup, _isBigEndian))
            AddByte(data, Get12ByteString(dr(0)("Company").ToString))
            AddByte(data, Get12ByteString(dr(0)("Plant").ToString))
            AddByte(data, CByte(0))
            AddByte(data, CByte(0))

            ' The flag byte is 1 when the bus type has `LoopAperti` set, or when `rs485_devices`
            ' is `False`; otherwise it is 0.
            If CBool(Globali.Nz(Globali.CurrentData.ConfigLookup("LoopAperti", "lkp_TipiBus", "IDTipoBus=" & Globali.Nz((dr(0)("IDTipoBus")), 0)), False)) Or Not rs485_devices Then
                AddByte(data, CByte(1))
            Else
                AddByte(data, CByte(0))
            End If

            AddByte(data, CByte(dr(0)("SlaveAddr")))

            AddByte(data, CByte(maintenanceTime))

            ' Only users with a nonempty password are counted, split by `IDTipoUtente` 1, 2 and 3.
            Dim technicianUsers = Globali.CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente=1 and password<>''", "")
            Dim maintenanceUsers = Globali.CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente=2 and password<>''", "")
            Dim commonUsers = Globali.CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente=3 and password<>''", "")

            ' With a hardware key the user table is ignored. Each group gets a count of 1 and a
            ' single fixed entry.
            If Globali.TipoCentrale("HardwareKey") = True Then

                AddByte(data, CByte(1)) 'Num of Users TEC
                AddByte(data, CByte(1)) 'Num of Users MT
                AddByte(data, CByte(1)) 'Num of Users COM

                'Technicians
                For i = 1 To 32
                    If i <= 1 Then
                        AddByte(data, Get4ByteString("0001"))
                    Else
                        AddByte(data, Get4ByteInteger(0))
                    End If
                Next

                'Maintenance
                For i = 1 To 16
                    If i <= 1 Then
                        AddByte(data, Get4ByteString("0002"))
                    Else
                        AddByte(data, Get4ByteInteger(0))
                    End If
                Next

                'Common
                For i = 1 To 16
                    If i <= 1 Then
                        AddByte(data, Get4ByteString("0003"))
                    Else
                        AddByte(data, Get4ByteInteger(0))
                    End If
                Next

                For i = 0 To data.Length - 1
                    file.WriteByte(data(i))
                Next

                retVal.Code = 0
                retVal.StrVal = "OK"
                retVal.Description = "OK"

            ElseIf Not (technicianUsers.Length = 0 Or commonUsers.Length = 0 Or maintenanceUsers.Length = 0) Then

                AddByte(data, CByte(technicianUsers.Length))
                AddByte(data, CByte(maintenanceUsers.Length))
                AddByte(data, CByte(commonUsers.Length))

                'Technicians
                For i = 1 To 32
                    If i <= technicianUsers.Length Then
                        AddByte(data, Get4ByteString(technicianUsers(i - 1).Item("password")))
                    Else
                        AddByte(data, Get4ByteInteger(0))
                    End If
                Next

                'Maintenance
                For i = 1 To 16
                    If i <= maintenanceUsers.Length Then
                        AddByte(data, Get4ByteString(maintenanceUsers(i - 1).Item("password")))
                    Else
                        AddByte(data, Get4ByteInteger(0))
                    End If
                Next

                'Common
                For i = 1 To 16
                    If i <= commonUsers.Length Then
                        AddByte(data, Get4ByteString(commonUsers(i - 1).Item("password")))
                    Else
                        AddByte(data, Get4ByteInteger(0))
                    End If
                Next

                For i = 0 To data.Length - 1
                    file.WriteByte(data(i))
                Next

                retVal.Code = 0
                retVal.StrVal = "OK"
                retVal.Description = "OK"

            Else

                ' On this path nothing is written, so `Settings.cfg` is left empty because
                ' `FileMode.Create` has already truncated it.
                retVal.Code = -96
                retVal.StrVal = "Error, missing CPU passwords."
                retVal.Description = "Error, missing CPU passwords."

            End If

        Catch
            retVal.Code = -97
            retVal.StrVal = "I/O Error"
            retVal.Description = "I/O Error"
        End Try

        file.Close()

        Return retVal
    End Function

End Class
