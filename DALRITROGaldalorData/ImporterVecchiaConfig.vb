' Builds a GaldalorData configuration from two sources: a file in the older format, loaded into a
' MultiSystemDataSet, and an older profile XML, loaded into a dsProfiles. Import loads both
' sources, then runs one step per table group in a fixed order. Each step appends rows to, or
' edits rows in, gmsd.DatasetConfig. Type ids are turned into the new ids through ConfigLookup
' filters on CodFw. Channel limits come from the detector found in lkp_Rivelatori, and AIM
' channels read them again from the older profile's dtDetector table.
Imports obdelia


''' <summary>
''' Copies a configuration read from an older-format file into the configuration tables of a
''' GaldalorData. This covers the panel, zones, modules, channels with detector values, relay events and
''' users.
''' </summary>
Public Class ImporterVecchiaConfig
    Dim _fileName As String
    ''' <summary>
    ''' Holds the older configuration. It is rebuilt and reloaded on every Import call, and every
    ''' step reads from it.
    ''' </summary>
    Dim _ds As MultiSystemDataSet
    Dim _profile As DataTable = New DataTable
    Private _pathToOldProfile As String
    ''' <summary>
    ''' Holds the older profile's detector table. Only the AIM channel branch reads it, so its
    ''' DetectorID values must match those in lkp_Rivelatori for AIM channels.
    ''' </summary>
    Private _oldProfile As dsProfiles

    ''' <summary>
    ''' Only stores the two paths. Nothing is read or checked until Import runs, so a bad path fails
    ''' there.
    ''' </summary>
    Public Sub New(fileName As String, pathToOldProfile As String)

        _fileName = fileName
        _pathToOldProfile = pathToOldProfile
    End Sub
    ''' <summary>
    ''' Both sources are loaded before any copying, because every step reads _ds. Rows are appended
    ''' to gmsd's tables, so calling Import twice on the same GaldalorData adds the zones (apart
    ''' from zone 1), modules, channels, events and users a second time.
    ''' </summary>
    Public Sub Import(gmsd As GaldalorData)
        _ds = New MultiSystemDataSet
        _ds.LoadData(_fileName)
        _profile = gmsd.DatasetProfile.Tables("tab_ProfilesOld")
        _oldProfile = New dsProfiles
        _oldProfile.ReadXml(_pathToOldProfile, XmlReadMode.ReadSchema)

        ImportCentrale(gmsd)
        ImportZone(gmsd)
        ImportModuli(gmsd)
        ImportCanali(gmsd)
        ImportUtenti(gmsd)

    End Sub
    ''' <summary>
    ''' Fills the single existing panel row in place and adds no row. If tab_Centrale,
    ''' SystemInformation or GeneralSettings has no rows, Rows(0) throws.
    ''' </summary>
    Private Sub ImportCentrale(gmsd As GaldalorData)
        Dim r As DataRow = gmsd.DatasetConfig.Tables("tab_Centrale").Rows(0)
        Dim r2 As DataRow = _ds.Tables("SystemInformation").Rows(0)
        Dim r3 As DataRow = _ds.Tables("GeneralSettings").Rows(0)

        r("IDTipoCent") = gmsd.IDTipoCent
        r("Distributor") = r2("Distributor")
        r("ContactDetails") = r2("ContactDetails")
        r("PanelType") = r2("PanelType")
        r("SN") = r2("SerialNumber")
        r("Company") = r2("EndUserCompanyName")
        r("Plant") = r2("PlantName")
        r("PlantContactDetails") = r2("EndUserContactDetails")
        r("Resp") = r2("Responsable")
        r("RespContactDetails") = r2("ResponsableContactDetails")
        r("WarmupTime") = r3("HeatUpTime")
        ' NumBus is put into the filter without quotes, so NumBus 2 gives "CodFw = 2". The bus
        ' type is the lkp_TipiBus entry whose firmware code matches.
        r("IDTipoBus") = gmsd.ConfigLookup("IDTipoBus", "lkp_TipiBus", $"CodFw = {r3("NumBus").ToString}")
        r("SlaveAddr") = r3("SlaveAddress")
        r("MaintenanceTime") = r3("MaintenanceInterval")
        r("BuzzerReactTime") = r3("ReactivationTime")

    End Sub
    ''' <summary>
    ''' Zone 1 must already exist in tab_Zone, because Select("IDZona = 1")(0) throws on an empty
    ''' result. Zone 1 is renamed in place, while every other area is added as a new row that keeps
    ''' its AreaID as IDZona.
    ''' </summary>
    Private Sub ImportZone(gmsd As GaldalorData)
        For Each riga As MultiSystemDataSet.AreasRow In _ds.Areas.Rows
            If Not riga.AreaID = 1 Then
                Dim nr = gmsd.DatasetConfig.Tables("tab_Zone").NewRow
                nr("IDCent") = 1
                nr("IDZona") = riga.AreaID
                nr("DescZona") = riga.AreaName
                gmsd.DatasetConfig.Tables("tab_Zone").Rows.Add(nr)
            Else
                Dim r = gmsd.DatasetConfig.Tables("tab_Zone").Select("IDZona = 1")(0)
                r("IDCent") = 1
                r("DescZona") = riga.AreaName
            End If
        Next
    End Sub
    Private Sub ImportModuli(gmsd As GaldalorData)
        ' The panel type comes from SystemInformation.ConfigType, quoted as a string against
        ' lkp_TipiCentrale.CodFw. Its ModSupported text is then placed inside an IN (...) filter,
        ' so it must be a comma list of module type ids such as 1,2,5. A ConfigType with no match
        ' throws at (0).
        Dim IDTipoCent As Byte = gmsd.DatasetConfig.Tables("lkp_TipiCentrale").Select("CodFw = '" & _ds.Tables("SystemInformation").Rows(0)("ConfigType") & "'")(0)("IDTipoCent")
        Dim ModSupported As String = gmsd.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent = " & IDTipoCent)(0)("ModSupported")
        ' AIM modules take their type from Prefix, restricted to the types the panel supports.
        ' Each module keeps its own Area as IDZona, so that zone should exist from ImportZone.
        For Each mod1 As MultiSystemDataSet.ModulesAIMRow In _ds.ModulesAIM.Rows
            Dim nr = gmsd.DatasetConfig.Tables("tab_Moduli").NewRow
            nr("IDZona") = mod1.Area
            nr("Address") = mod1.Address
            ' Prefix 7 with ModSupported "1,2,7" gives the filter "CodFw = 7 and IDTipoMod in
            ' (1,2,7)". A type outside the supported list therefore finds nothing.
            nr("IDTipoMod") = Nz(gmsd.ConfigLookup("IDTipoMod", "lkp_TipiMod", "CodFw = " & mod1.Prefix & " and IDTipoMod in (" & ModSupported & ")"), 0)
            nr("DescMod") = mod1.Description
            nr("Loop") = mod1.NumBus
            nr("OtherInfo") = mod1.OtherInfo
            gmsd.DatasetConfig.Tables("tab_Moduli").Rows.Add(nr)
        Next
        For Each mod1 As MultiSystemDataSet.ModulesLoopRow In _ds.ModulesLoop.Rows
            Dim nr = gmsd.DatasetConfig.Tables("tab_Moduli").NewRow
            nr("IDZona") = mod1.Area
            nr("Address") = mod1.Address
            ' For Loop modules, a non-empty Note holds key/value text. Its SensorCode replaces
            ' Prefix as the firmware code to look up, and an empty Note falls back to Prefix as
            ' for AIM modules.
            If Not mod1("Note").ToString = "" Then
                Dim kvNote As New KeyValues(mod1("Note").ToString)
                nr("IDTipoMod") = Nz(gmsd.ConfigLookup("IDTipoMod", "lkp_TipiMod", $"CodFw = {kvNote("SensorCode")} and IDTipoMod in ({ModSupported})"), 0)
            Else
                nr("IDTipoMod") = Nz(gmsd.ConfigLookup("IDTipoMod", "lkp_TipiMod", "CodFw = " & mod1.Prefix & " and IDTipoMod in (" & ModSupported & ")"), 0)
            End If
            nr("DescMod") = mod1.Description
            nr("Loop") = mod1.NumBus
            nr("OtherInfo") = mod1.OtherInfo
            gmsd.DatasetConfig.Tables("tab_Moduli").Rows.Add(nr)
        Next
        For Each mod1 As MultiSystemDataSet.ModulesRelayRow In _ds.ModulesRelay.Rows
            Dim nr = gmsd.DatasetConfig.Tables("tab_Moduli").NewRow
            nr("IDZona") = mod1.Area
            nr("Address") = mod1.Address
            ' Relay modules skip the lookup: Prefix "10" maps to type 3, and any other prefix to
            ' type 4.
            nr("IDTipoMod") = IIf(mod1("Prefix").ToString = "10", 3, 4)
            nr("DescMod") = mod1.Description
            nr("Loop") = mod1.NumBus
            nr("OtherInfo") = mod1.OtherInfo
            gmsd.DatasetConfig.Tables("tab_Moduli").Rows.Add(nr)
        Next

    End Sub
    ''' <summary>
    ''' Channels are copied in three passes: AIM, then Loop, then Relay. Event rows for each relay
    ''' are written before that relay's channel row is added.
    ''' </summary>
    Private Sub ImportCanali(gmsd As GaldalorData)
        For Each chanAIM As MultiSystemDataSet.ChannelAIMRow In _ds.ChannelAIM.Rows
            Dim nr = gmsd.DatasetConfig.Tables("tab_Channels").NewRow
            ' When the profile id is missing from tab_Profiles, the new row is left detached and
            ' never added, so the channel is dropped without any message.
            If gmsd.DatasetProfile.Tables("tab_Profiles").Select("IDProf=" & chanAIM.ProfileID).Length = 0 Then
            Else
                nr("ModAddr") = chanAIM.ModuleAddress
                nr("Address") = chanAIM.ChannelAddress
                nr("Status") = chanAIM.Status
                nr("DescChan") = chanAIM.Description
                nr("IDProf") = chanAIM.ProfileID
                nr("IDGas") = chanAIM.GasID
                ' AIM channels carry no zone of their own. They take the Area of the first AIM
                ' module with the same address, and if no module has that address the (0) index
                ' throws.
                nr("IDZona") = _ds.ModulesAIM.Select("Address = " & chanAIM.ModuleAddress)(0)("Area")
                ' Detector data is optional. With no match, IDRiv and all detector limits below
                ' are left unset.
                Dim detrow As DataRow = TrovaDetector(gmsd, chanAIM.DetectorID)
                If detrow IsNot Nothing Then
                    nr("IDRiv") = detrow("IDRiv")
                End If
                ' RedundantChannel packs module and channel into one string: the first three
                ' characters are the module and the rest is the channel. For example, "012005"
                ' gives module 12 and channel 5. A string shorter than three characters throws in
                ' Substring.
                If chanAIM("RedundantChannel").ToString <> "" Then
                    nr("RedundantChannelMod") = CInt(chanAIM.RedundantChannel.Substring(0, 3))
                    nr("RedundantChannelChan") = CInt(chanAIM.RedundantChannel.Substring(3))
                End If
                nr("Thr1") = chanAIM.Threshold1
                nr("Thr2") = chanAIM.Threshold2
                nr("Thr3") = chanAIM.Threshold3
                nr("LatchingAlarm1") = chanAIM.LatchingAlarm1
                nr("LatchingAlarm2") = chanAIM.LatchingAlarm2
                nr("LatchingAlarm3") = chanAIM.LatchingAlarm3
                nr("LatchingOverrange") = chanAIM.LatchingOverrange
                nr("Overrange") = chanAIM.OverRange
                nr("AverageTime") = chanAIM.AverageTime
                nr("AveThr1") = chanAIM.AverageThreshold1
                nr("AveThr2") = chanAIM.AverageThreshold2
                nr("AveThr3") = chanAIM.AverageThreshold3
                nr("LatchingAlarm1A") = chanAIM.LatchingAlarm1A
                nr("LatchingAlarm2A") = chanAIM.LatchingAlarm2A
                nr("LatchingAlarm3A") = chanAIM.LatchingAlarm3A
                nr("AveTime1") = chanAIM.AverageTimeA1
                nr("AveTime2") = chanAIM.AverageTimeA2
                nr("AveTime3") = chanAIM.AverageTimeA3
                nr("LowerScale") = chanAIM.LowerScale
                nr("Hysteresis") = chanAIM.Hysteresys
                nr("DisableBuzzForThr1") = chanAIM.DisableBuzzer

                ' The block reads dtDetector with Select(...)(0), so a detector present in
                ' lkp_Rivelatori but missing from the older profile throws here.
                If detrow IsNot Nothing Then
                    ' The same detector is read again as a typed row of the older profile. The Loop channel branch
                    ' below uses the untyped detrow for the same fields.
                    Dim r2 As dsProfiles.dtDetectorRow = _oldProfile.dtDetector.Select("DetectorID = " & chanAIM.DetectorID)(0)
                    nr("UseInstantThr") = r2.useIstant
                    nr("UseAveThr") = r2.useAverage
                    nr("StepValue") = r2.StepValue
                    nr("BlkT1") = r2.BlkT1
                    nr("BlkT2") = r2.BlkT2
                    nr("BlkT3") = r2.BlkT3
                    nr("BlkL1") = r2("BlkL1")
                    nr("BlkL2") = r2("BlkL2")
                    nr("BlkL3") = r2("BlkL3")

                    nr("MinThr") = r2.MinInstantAllarmThreshold
                    nr("MaxThr") = r2.MaxInstantAllarmThreshold
                    nr("TipoSoglie") = r2.AllarmThresholdExeededGoingDown
                    ' Stored as a Boolean that is True only when LatchingInOverRange equals 1.
                    nr("LBlkOverrange") = r2.LatchingInOverRange = 1
                    nr("BlkOverRange") = r2.BlkOverRange
                    nr("BlkAveTime") = CInt(r2.AverageTimeBlk)
                    nr("HideAveTime") = r2.hideAvgTime
                    ' CInt turns the stored value into an integer for HideAveTime1, and an empty
                    ' or non-numeric value throws.
                    nr("HideAveTime1") = CInt(r2.hideAvgThreshold1)
                    nr("BlkT1A") = r2.BlkT1A
                    nr("BlkT2A") = r2.BlkT2A
                    nr("BlkT3A") = r2.BlkT3A
                    nr("BlkL1A") = r2("BlkL1A")
                    nr("BlkL2A") = r2("BlkL2A")
                    nr("BlkL3A") = r2("BlkL3A")
                    nr("BlkAveTime1") = r2.BlkT1A
                    nr("BlkAveTime2") = r2.BlkT2A
                    nr("BlkAveTime3") = r2.BlkT3A

                    nr("MinAveThr") = r2.MinAverageAllarmThreshold
                    nr("MaxAveThr") = r2.MaxAverageAllarmThreshold
                    nr("MinAveTime") = r2.MinAverageTime
                    nr("MaxAveTime") = r2.MaxAverageTime
                    nr("UnderScale") = r2.UnderScale
                    nr("FullScale") = r2.FullScale
                    nr("UM") = r2.MiuFullScale
                    nr("BlkHysteresis") = r2.BlkHysteresys
                    nr("MinHysteresis") = r2.MinHysteresis
                    nr("MaxHysteresis") = r2.MaxHysteresis
                    nr("MaintenanceInterval") = r2.MaintennanceInterval
                    nr("ConversionFactor") = r2.ConversionFactor
                    nr("LifeTime") = r2.LifeTime
                    nr("StepTime") = r2.StepTime
                End If

                gmsd.DatasetConfig.Tables("tab_Channels").Rows.Add(nr)
            End If
        Next

        ' Loop channels follow the same steps as AIM channels. The differences are that the zone
        ' comes from the channel's own Area and the detector limits come straight from the
        ' lkp_Rivelatori row.
        For Each chanLoop As MultiSystemDataSet.ChannelLoopRow In _ds.ChannelLoop.Rows
            Dim nr = gmsd.DatasetConfig.Tables("tab_Channels").NewRow
            If gmsd.DatasetProfile.Tables("tab_Profiles").Select("IDProf=" & chanLoop.ProfileID).Length = 0 Then
            Else
                nr("ModAddr") = chanLoop.ModuleAddress
                nr("Address") = chanLoop.ChannelAddress
                nr("Status") = chanLoop.Status
                nr("DescChan") = chanLoop.Description
                nr("IDProf") = chanLoop.ProfileID
                nr("IDGas") = chanLoop.GasID
                nr("IDZona") = chanLoop.Area
                Dim detrow As DataRow = TrovaDetector(gmsd, chanLoop.DetectorID)
                If detrow IsNot Nothing Then
                    nr("IDRiv") = detrow("IDRiv")
                End If
                If chanLoop("RedundantChannel").ToString <> "" Then
                    nr("RedundantChannelMod") = CInt(chanLoop.RedundantChannel.Substring(0, 3))
                    nr("RedundantChannelChan") = CInt(chanLoop.RedundantChannel.Substring(3))
                End If
                nr("Thr1") = chanLoop.Threshold1
                nr("Thr2") = chanLoop.Threshold2
                nr("Thr3") = chanLoop.Threshold3
                nr("LatchingAlarm1") = chanLoop.LatchingAlarm1
                nr("LatchingAlarm2") = chanLoop.LatchingAlarm2
                nr("LatchingAlarm3") = chanLoop.LatchingAlarm3
                nr("LatchingOverrange") = chanLoop.LatchingOverrange
                nr("Overrange") = chanLoop.OverRange
                nr("AverageTime") = chanLoop.AverageTime
                nr("AveThr1") = chanLoop.AverageThreshold1
                nr("AveThr2") = chanLoop.AverageThreshold2
                nr("AveThr3") = chanLoop.AverageThreshold3
                nr("LatchingAlarm1A") = chanLoop.LatchingAlarm1A
                nr("LatchingAlarm2A") = chanLoop.LatchingAlarm2A
                nr("LatchingAlarm3A") = chanLoop.LatchingAlarm3A
                nr("AveTime1") = chanLoop.AverageTimeA1
                nr("AveTime2") = chanLoop.AverageTimeA2
                nr("AveTime3") = chanLoop.AverageTimeA3
                nr("LowerScale") = chanLoop.LowerScale
                nr("Hysteresis") = chanLoop.Hysteresys
                nr("DisableBuzzForThr1") = chanLoop.DisableBuzzer

                If detrow IsNot Nothing Then
                    nr("UseInstantThr") = detrow("useIstant")
                    nr("UseAveThr") = detrow("useAverage")
                    nr("StepValue") = detrow("StepValue")
                    nr("BlkT1") = detrow("BlkT1")
                    nr("BlkT2") = detrow("BlkT2")
                    nr("BlkT3") = detrow("BlkT3")
                    nr("BlkL1") = detrow("BlkL1")
                    nr("BlkL2") = detrow("BlkL2")
                    nr("BlkL3") = detrow("BlkL3")

                    nr("MinThr") = detrow("MinInstantAllarmThreshold")
                    nr("MaxThr") = detrow("MaxInstantAllarmThreshold")
                    nr("TipoSoglie") = detrow("AllarmThresholdExeededGoingDown")
                    ' This is a late-bound Object comparison, so the column gets True only when
                    ' LatchingInOverRange equals 1.
                    nr("LBlkOverrange") = detrow("LatchingInOverRange") = 1
                    nr("BlkOverRange") = detrow("BlkOverRange")
                    nr("BlkAveTime") = CInt(detrow("AverageTimeBlk"))
                    nr("HideAveTime") = detrow("hideAvgTime")
                    nr("HideAveTime1") = CInt(detrow("hideAvgThreshold1"))
                    nr("BlkT1A") = detrow("BlkT1A")
                    nr("BlkT2A") = detrow("BlkT2A")
                    nr("BlkT3A") = detrow("BlkT3A")
                    nr("BlkL1A") = detrow("BlkL1A")
                    nr("BlkL2A") = detrow("BlkL2A")
                    nr("BlkL3A") = detrow("BlkL3A")
                    nr("BlkAveTime1") = detrow("BlkT1A")
                    nr("BlkAveTime2") = detrow("BlkT2A")
                    nr("BlkAveTime3") = detrow("BlkT3A")

                    nr("MinAveThr") = detrow("MinAverageAllarmThreshold")
                    nr("MaxAveThr") = detrow("MaxAverageAllarmThreshold")
                    nr("MinAveTime") = detrow("MinAverageTime")
                    nr("MaxAveTime") = detrow("MaxAverageTime")
                    nr("UnderScale") = detrow("UnderScale")
                    nr("FullScale") = detrow("FullScale")
                    nr("UM") = detrow("MiuFullScale")
                    nr("BlkHysteresis") = detrow("BlkHysteresys")
                    nr("MinHysteresis") = detrow("MinHysteresis")
                    nr("MaxHysteresis") = detrow("MaxHysteresis")
                    nr("MaintenanceInterval") = detrow("MaintennanceInterval")
                    nr("ConversionFactor") = detrow("ConversionFactor")
                    nr("LifeTime") = detrow("LifeTime")
                    nr("StepTime") = detrow("StepTime")
                End If

                gmsd.DatasetConfig.Tables("tab_Channels").Rows.Add(nr)
            End If

        Next
        ' Relay channels have no profile check and no detector. Every relay row is added.
        For Each chanRelay As MultiSystemDataSet.ChannelRelayRow In _ds.ChannelRelay.Rows
            Dim nr = gmsd.DatasetConfig.Tables("tab_Channels").NewRow
            nr("ModAddr") = chanRelay.ModuleAddress
            nr("Address") = chanRelay.ChannelAddress
            nr("Status") = chanRelay.Status
            nr("DescChan") = chanRelay.Description
            nr("IDZona") = chanRelay.Area
            If chanRelay("RedundantChannel").ToString <> "" Then
                nr("RedundantChannelMod") = CInt(chanRelay.RedundantChannel.Substring(0, 3))
                nr("RedundantChannelChan") = CInt(chanRelay.RedundantChannel.Substring(3))
            End If
            nr("TipoRelay") = chanRelay.RelayType
            ' Generic relays get event type 0. Other relays take their event type from the first
            ' EventSelected row for this module and relay address, and if there is none
            ' IDTipoEvtRelay stays unset.
            If nr("TipoRelay") = TipoRelayEnum.RelayGenerico Then
                nr("IDTipoEvtRelay") = 0
            Else
                ' The filter uses the values just written into nr, so module 3, relay 1 gives
                ' "ModuleRelayAddress=3 and RelayAddress=1".
                Dim selectedEvents As MultiSystemDataSet.EventSelectedRow() = _ds.EventSelected.Select("ModuleRelayAddress=" & nr("ModAddr") & " and RelayAddress=" & nr("Address"))
                If selectedEvents.Length > 0 Then
                    nr("IDTipoEvtRelay") = gmsd.ConfigLookup("IDTipoEvtRelay", "lkp_TipiEvtRelay", "CodFw=" & selectedEvents(0).EventKind)
                End If
            End If
            ' EventCombination holds either "OR" or the number of events that must agree, so "2"
            ' becomes VOTING with Voting 2.
            If chanRelay.EventCombination = "OR" Then
                nr("Gestione") = "OR"
                nr("Voting") = 0
            Else
                nr("Gestione") = "VOTING"
                nr("Voting") = chanRelay.EventCombination
            End If
            nr("NormalmenteEccitato") = chanRelay.NormalEnerg
            nr("OperationMode") = chanRelay.operationMode
            nr("DelayAtt") = chanRelay.activationTime
            nr("DelayDisatt") = chanRelay.deactivationTime
            nr("MinDelayAtt") = chanRelay.activationTime
            nr("MaxDelayAtt") = chanRelay.deactivationTime
            nr("MinDelayDisatt") = chanRelay.activationTime
            nr("MaxDelayDisatt") = chanRelay.deactivationTime
            ' DisableCPU is read as two flags: 1 disables CPU 1, 2 disables CPU 2, and 3 disables
            ' both. For example, a value of 2 gives DisableCpu1 False and DisableCpu2 True.
            nr("DisableCpu1") = chanRelay.DisableCPU = 1 Or chanRelay.DisableCPU = 3
            nr("DisableCpu2") = chanRelay.DisableCPU = 2 Or chanRelay.DisableCPU = 3
            nr("FaultAsAlarm") = chanRelay.FaultAsAlarm


            ' IDEvt restarts at 1 for each relay, so it is unique only within one relay. It
            ' follows the order in which Select returns the events, for example 1, 2, 3 for a
            ' relay with three events.
            Dim idEvt As Integer = 1
            ' Runs the same filter again. Every selected event becomes one tab_Eventi row, which
            ' records the relay that owns it and the module and channel it watches.
            For Each evSel In _ds.EventSelected.Select("ModuleRelayAddress=" & nr("ModAddr") & " and RelayAddress=" & nr("Address"))
                Dim nr2 = gmsd.DatasetConfig.Tables("tab_Eventi").NewRow
                Dim er = CType(evSel, MultiSystemDataSet.EventSelectedRow)
                nr2("RelayMod") = er.ModuleRelayAddress
                nr2("RelayChan") = er.RelayAddress
                nr2("IDEvt") = idEvt
                nr2("ModAddr") = er.EventModuleAddress
                nr2("ChanAddr") = er.EventChannelAddress
                nr2("CodEvento") = er.EventKind
                gmsd.DatasetConfig.Tables("tab_Eventi").Rows.Add(nr2)
                idEvt += 1
            Next
            gmsd.DatasetConfig.Tables("tab_Channels").Rows.Add(nr)
        Next
        ' Called once, after the channel rows of all three kinds, and the relay events, are in the
        ' table.
        gmsd.SistemaCanali()
    End Sub
    ''' <summary>
    ''' Users are copied one to one. The older Id is kept as IDUtenteCent, and the Type value is
    ''' stored as IDTipoUtente without any lookup.
    ''' </summary>
    Private Sub ImportUtenti(gmsd As GaldalorData)
        For Each utent As MultiSystemDataSet.dtCPUPasswordRow In _ds.dtCPUPassword.Rows
            Dim nr = gmsd.DatasetConfig.Tables("tab_UtentiCentrale").NewRow
            nr("IDUtenteCent") = utent.Id
            nr("Nome") = utent.Name
            nr("Password") = utent.Password
            nr("IDTipoUtente") = utent.Type
            gmsd.DatasetConfig.Tables("tab_UtentiCentrale").Rows.Add(nr)
        Next
    End Sub

    ''' <summary>
    ''' Returns the first current lkp_Rivelatori row whose IDRiv equals the detector id, or Nothing
    ''' when there is none. For example, id 7 uses the filter "IDRiv = 7". Because the view has no
    ''' sort, which row is first follows the table order when several match.
    ''' </summary>
    Private Function TrovaDetector(gmsd As GaldalorData, detectorId As Integer) As DataRow
        Dim dv As New DataView(gmsd.DatasetProfile.Tables("lkp_Rivelatori"), "IDRiv = " & detectorId, "", DataViewRowState.CurrentRows)
        If dv.Count = 0 Then Return Nothing
        Return dv(0).Row
    End Function
End Class
