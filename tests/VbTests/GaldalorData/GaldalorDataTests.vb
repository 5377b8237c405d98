Imports System.IO
Imports DALRITRO.GaldalorData

' GaldalorData driven as FormMain drives it: Init with the three App_Data databases, built afresh
' from their SQL text into a folder per test, as the build does (the copies beside the test assembly
' are written by the tests that start FormMain, and NewConfig writes the panel row into Config.base).
Public Class GaldalorDataTests

  ''' <summary>
  ''' Each test gets its own folder of freshly built databases, because xUnit creates a new instance
  ''' of the class for every test.
  ''' </summary>
  Private ReadOnly _dir As String

  Public Sub New()
    ' Fixes the UI culture before any GaldalorData call, so the texts asserted below do not depend
    ' on the machine's culture.
    Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en")
    _dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    Directory.CreateDirectory(_dir)
    Dim src As String = AppDomain.CurrentDomain.BaseDirectory
    ' Climbs from the test output folder until it reaches the folder that holds App/App.vbproj.
    Do Until File.Exists(Path.Combine(src, "App", "App.vbproj"))
      src = Path.GetDirectoryName(src.TrimEnd(Path.DirectorySeparatorChar))
    Loop
    For Each sql As String In Directory.GetFiles(Path.Combine(src, "App", "App_Data"), "*.sql")
      ' Each .sql script is piped into the sqlite3 tool. It builds a database named after the
      ' script without its extension, in the folder where Init opens its three files.
      Dim p As New Process With {.StartInfo = New ProcessStartInfo("sqlite3", """" & Path.Combine(_dir, Path.GetFileNameWithoutExtension(sql)) & """") With {.UseShellExecute = False, .RedirectStandardInput = True}}
      p.Start()
      p.StandardInput.Write(File.ReadAllText(sql))
      ' Closing stdin ends sqlite3's input. WaitForExit keeps the database from being opened
      ' before the script has finished.
      p.StandardInput.Close()
      p.WaitForExit()
    Next
  End Sub

  Private Function Init(tipo As Integer) As DALRITRO.GaldalorData.GaldalorData
    Dim gd As New DALRITRO.GaldalorData.GaldalorData
    ' The paths are the profile, main and config databases, in that order. The last argument is
    ' the panel model, which becomes the panel row's IDTipoCent.
    gd.Init(Path.Combine(_dir, "Profile.gmsp"), Path.Combine(_dir, "GALDALOR.gmsdb"), Path.Combine(_dir, "Config.base"), tipo)
    Return gd
  End Function

  ' A zone, an analog input module (type 6, 8 channels), a relay module (type 3) whose relay 1
  ' fires on a fault of input 10/1.
  Private Function EditedConfig() As DALRITRO.GaldalorData.GaldalorData
    ' Model 4 is the one named "Rack panel 16".
    Dim gd = Init(4)
    gd.GetCentrale()("Company") = "Acme Gas"
    gd.InsertZone(2, "Boiler room")
    ' Module 10 is type 6, and module 20 below is type 3. Both are in zone 2.
    gd.AddAimModule(Nothing, 10, 2, "Gas rack", 1, "", 6)
    gd.AddAimModule(Nothing, 20, 2, "Relays", 1, "", 3)
    ' Relay channel 20/1 gets an event from input 10/1 with code 6, which the Excel export names
    ' "Fault".
    gd.AddEventChannel(gd.GetChannel(20, 1), gd.GetChannel(10, 1), 6)
    Return gd
  End Function

  <Fact>
  Public Sub InitThenNewConfigGivesAPanelRowOfTheChosenModel()
    Dim gd = Init(5)
    Assert.True(gd.IsNew)
    ' A first Init on fresh databases sets IsNew and writes a panel row of the requested model,
    ' along with a default zone 1.
    Assert.Equal(5, CInt(gd.GetCentrale()("IDTipoCent")))
    Assert.Equal("Park panel 8", gd.RecordCentrale(5)("DescTipoCent"))
    Assert.Equal("Zone 1", gd.GetZone(1)("DescZona"))
  End Sub

  <Fact>
  Public Sub SaveConfigToANewFileThenLoadConfigGivesTheEditBack()
    Dim file As String = Path.Combine(_dir, "plant.gms")
    EditedConfig().SaveConfig(file)

    Dim back = Init(4)
    back.LoadConfig(file)
    Assert.False(back.IsNew)
    Assert.Equal("Acme Gas", back.GetCentrale()("Company"))
    Assert.Equal("Boiler room", back.GetZone(2)("DescZona"))
    ' 16 channels: 8 from the analog module plus 8 from the relay module.
    Assert.Equal(16, back.DatasetConfig.Tables("tab_Channels").Rows.Count)
    Dim evt As DataRowView = back.GetEvents(back.GetChannel(20, 1))(0)
    ' The saved event keeps its source module, source channel and event code.
    Assert.Equal({10, 1, 6}, {CInt(evt("ModAddr")), CInt(evt("ChanAddr")), CInt(evt("CodEvento"))})
    ' A file written by SaveConfig is not taken for an old config. The text form in the next test
    ' is.
    Assert.False(DALRITRO.GaldalorData.GaldalorData.CheckIfOldConfig(file))
  End Sub

  <Fact>
  Public Sub TextVersionCountsAsOldConfigAndImportsBack()
    Dim file As String = Path.Combine(_dir, "plant.txt")
    ' True writes the text form, which starts with "GALDALOR".
    EditedConfig().SaveConfig(file, True)
    Assert.StartsWith("GALDALOR", IO.File.ReadAllText(file))
    Assert.True(DALRITRO.GaldalorData.GaldalorData.CheckIfOldConfig(file))

    Dim back = Init(4)
    ' The text import is given an empty profile path.
    back.ImportOldConfig(file, "")
    Assert.Equal("Acme Gas", back.GetCentrale()("Company"))
    Assert.Equal(1, back.GetEvents(back.GetChannel(20, 1)).Count)
    Assert.Equal("Rack panel 16", back.RecordCentrale(4)("DescTipoCent"))
  End Sub

  ' Fills every column of a new row with its type's empty value, then sets the given pairs.
  Private Shared Sub AddRow(t As DataTable, ParamArray pairs() As Object)
    Dim r As DataRow = t.NewRow()
    For Each c As DataColumn In t.Columns
      ' Computed columns are read-only and autoincrement columns fill themselves, so both are left
      ' alone.
      If c.Expression <> "" OrElse c.AutoIncrement Then Continue For
      ' String has no parameterless constructor, so it gets "". Value types get their default,
      ' e.g. 0 or False.
      r(c) = If(c.DataType Is GetType(String), CObj(""), Activator.CreateInstance(c.DataType))
    Next
    ' pairs is read as name, value, name, value, and so on. An odd count would fail on the last
    ' name.
    For i As Integer = 0 To pairs.Length - 1 Step 2
      r(CStr(pairs(i))) = pairs(i + 1)
    Next
    t.Rows.Add(r)
  End Sub

  <Fact>
  Public Sub OldFormatFileIsImportedThroughImporterVecchiaConfig()
    Dim old As New obdelia.MultiSystemDataSet
    AddRow(old.SystemInformation, "ConfigType", 110, "Distributor", "Old Dist", "EndUserCompanyName", "Old Co")
    ' Numeric settings are given as strings.
    AddRow(old.GeneralSettings, "HeatUpTime", "3", "NumBus", "2", "MaintenanceInterval", "6", "ReactivationTime", "1")
    AddRow(old.Areas, "AreaID", 1, "AreaName", "Hall")
    AddRow(old.Areas, "AreaID", 3, "AreaName", "Garage")
    AddRow(old.ModulesLoop, "Address", 5, "Area", 3, "Prefix", 30, "Description", "CH4 sensor", "NumBus", 1)
    AddRow(old.ChannelLoop, "ModuleAddress", 5, "ChannelAddress", 1, "Status", 3, "ProfileID", 1, "GasID", 1,
           "Area", 3, "DetectorID", 1, "Threshold1", 10, "Threshold2", 20, "Threshold3", 30, "Description", "Garage CH4")
    AddRow(old.ModulesAIM, "Address", 7, "Area", 1, "Prefix", 20, "Description", "AIM", "NumBus", 1)
    AddRow(old.ChannelAIM, "ModuleAddress", 7, "ChannelAddress", 1, "Status", 3, "ProfileID", 2, "GasID", 2,
           "DetectorID", 2, "Threshold1", 30, "LowerScale", "0", "Description", "Boiler CO")
    AddRow(old.ModulesRelay, "Address", 20, "Area", 1, "Prefix", 10, "Description", "Relays", "NumBus", 1)
    AddRow(old.ChannelRelay, "ModuleAddress", 20, "ChannelAddress", 1, "Status", 3, "Area", 1, "RelayType", 0,
           "EventCombination", "OR", "operationMode", 1)
    ' Relay 20/1 fires on event kind 4 of loop channel 5/1. After import this shows as
    ' IDTipoEvtRelay 4.
    AddRow(old.EventSelected, "ModuleRelayAddress", 20, "RelayAddress", 1, "EventModuleAddress", 5, "EventChannelAddress", 1, "EventKind", 4)
    AddRow(old.dtCPUPassword, "Id", 1, "Name", "Tech", "Password", "1234", "Type", 1)
    Dim file As String = Path.Combine(_dir, "old.cfg")
    ' The old data and the old profile are written as two separate files, the profile as XML with
    ' its schema, which ImportOldConfig reads.
    old.SaveData(file)
    Dim oldProfile As String = Path.Combine(_dir, "profile.xml")
    Dim profiles As New obdelia.dsProfiles
    ' Detector 2 is the one AIM channel 7/1 uses, so its full scale 300 and unit ppm come through
    ' on that channel.
    AddRow(profiles.dtDetector, "DetectorID", 2, "useIstant", 1, "FullScale", 300, "MiuFullScale", "ppm", "AverageTimeBlk", "0", "hideAvgThreshold1", "0")
    profiles.WriteXml(oldProfile, XmlWriteMode.WriteSchema)

    Dim gd = Init(4)
    gd.ImportOldConfig(file, oldProfile)
    Dim panel = gd.GetCentrale()
    ' HeatUpTime maps to WarmupTime, NumBus to IDTipoBus, and EndUserCompanyName to Company.
    Assert.Equal({"Old Dist", "Old Co", "3", "2"}, {panel("Distributor"), panel("Company"), panel("WarmupTime").ToString, panel("IDTipoBus").ToString})
    Assert.Equal("Garage", gd.GetZone(3)("DescZona"))
    ' The loop module at address 5 comes in as type 8, and the relay module as type 3.
    Assert.Equal(8, CInt(gd.GetModule(5)("IDTipoMod")))
    Assert.Equal(3, CInt(gd.GetModule(20)("IDTipoMod")))
    Dim chan = gd.GetChannel(5, 1)
    Assert.Equal({1, 30}, {CInt(chan("IDRiv")), CInt(chan("Thr3"))})
    Assert.True(CBool(chan("UseInstantThr")))
    Dim aim = gd.GetChannel(7, 1)
    Assert.Equal({2, 30, 300}, {CInt(aim("IDRiv")), CInt(aim("Thr1")), CInt(aim("FullScale"))})
    Assert.Equal("ppm", aim("UM"))
    Assert.Equal(4, CInt(gd.GetChannel(20, 1)("IDTipoEvtRelay")))
    ' The relay module gets 8 channels, though the old file defined only one.
    Assert.Equal(8, gd.GetChannels(20).Count)
    Assert.Equal(1, gd.GetEvents(gd.GetChannel(20, 1)).Count)
    ' The old CPU password row lands in tab_UtentiCentrale.
    Assert.Equal("1234", gd.DatasetConfig.Tables("tab_UtentiCentrale").Select("Nome = 'Tech'")(0)("Password"))
  End Sub

  <Fact>
  Public Sub GetCentralUnitsAppliesFormMainsFilter()
    Dim gd = Init(4)
    ' Applies the filter to the central-units view and returns the DescTipoCent values in the
    ' view's order.
    Dim names = Function(filter As String) gd.GetCentralUnits(filter).ToTable().AsEnumerable().Select(Function(r) r("DescTipoCent").ToString).ToArray()
    Assert.Equal({"Park panel 8"}, names("Disabled = False AND SIL = 1 AND FormatoConfig = 'PARK'"))
    Assert.Equal({"Rack panel 16", "Rack panel 32"}, names("Disabled = False AND SIL = 1 AND (FormatoConfig Is NULL OR FormatoConfig <> 'PARK')"))
    ' Allowing CodFw 74 adds "Multisystem 32", so that model is disabled and has firmware code 74.
    Assert.Equal({"Multisystem 32", "Rack panel 16", "Rack panel 32"}, names("(Disabled = False OR CodFw = 74) AND SIL = 1 AND (FormatoConfig Is NULL OR FormatoConfig <> 'PARK')"))
  End Sub

  <Fact>
  Public Sub SetTipoRelayClearsTheRelaysEvents()
    Dim gd = EditedConfig()
    Dim relay = gd.GetChannel(20, 1)
    ' Together with the event from EditedConfig, the relay now has two events.
    gd.AddEventGeneric(relay, 10)
    relay("Gestione") = "VOTING"
    relay("Voting") = 2
    ' Changing the relay type removes both events, resets Gestione to "OR" and Voting to 0, and
    ' marks the configuration as changed.
    gd.SetTipoRelay(relay, TipoRelayEnum.RelayGenerico)
    Assert.Equal(0, gd.GetEvents(relay).Count)
    Assert.Equal({"2", "OR", "0"}, {relay("TipoRelay").ToString, relay("Gestione").ToString, relay("Voting").ToString})
    Assert.Equal(TipoRelayEnum.RelayGenerico, gd.GetTipoRelay(relay))
    Assert.True(gd.ConfigurationChanged)
  End Sub

  <Fact>
  Public Sub NewDetectorAndNewGasAreAddedToTheProfile()
    Dim gd = Init(4)
    gd.AddGas("Ammonia")
    Dim detector As DataRow = gd.DatasetProfile.Tables("tab_RivOfProf").NewRow()
    detector("IDProf") = 2
    ' The new gas's IDGas is read back by name. After the reload it is 5.
    detector("IDGas") = gd.GetGas(0, "Ammonia")("IDGas")
    detector("FullScale") = 100
    detector("UM") = "ppm"
    detector("Thr1") = 25
    Dim model As DataRow = gd.DatasetProfile.Tables("lkp_Rivelatori").NewRow()
    model("CodRiv") = "EC-NH3"
    ' AddDetector takes both the profile row and the model row.
    gd.AddDetector(detector, model)

    ' A second Init on the same folder reads the saved profile, showing that AddDetector wrote it
    ' to the database.
    Dim back = Init(4)
    Assert.Equal(5, CInt(back.GetGas(0, "Ammonia")("IDGas")))
    ' The arguments are profile 2, gas 5 and full scale 100. The combo starts with an empty entry,
    ' then the new model with IDRiv 1001.
    Dim combo As DataView = back.GetDetectorCombo(2, 5, 100)
    Assert.Equal({"", "EC-NH3"}, combo.Cast(Of DataRowView).Select(Function(r) r("CodRiv").ToString).ToArray())
    Assert.Equal(1001, CInt(combo(1)("IDRiv")))
    Assert.Equal(25, CInt(back.GetDetectorFromProfile(2, 5, 100, 1001)("Thr1")))
  End Sub

  <Fact>
  Public Sub ExportToExcelFileHoldsThePanelsData()
    Dim gd = EditedConfig()
    Dim file As String = Path.Combine(_dir, "plant.xls")
    gd.ExportToExcel(file)
    ' The exported file is searched as plain text.
    Dim sheets = IO.File.ReadAllText(file)
    ' The expected texts include the zone as "2", a tab, then its name; input 10/1 as "01001";
    ' relay 20/1 as "02001"; and the relay's event as "01001 Fault".
    For Each expected In {"Rack panel 16", "Acme Gas", "2" & vbTab & "Boiler room", "Gas rack", "01001", "02001", "Fault", "01001 Fault"}
      Assert.Contains(expected, sheets)
    Next
  End Sub

  <Fact>
  Public Sub ExportNamesEachRelayEventByItsOwnEvent()
    Dim gd = EditedConfig()
    Dim relay = gd.GetChannel(20, 2)
    gd.AddEventChannel(relay, gd.GetChannel(10, 1), 2)
    gd.AddEventGeneric(relay, 10)
    Dim file As String = Path.Combine(_dir, "plant.xls")
    gd.ExportToExcel(file)
    ' The relay's two events are joined by " - ", each named by its own code: "Alarm 2" for
    ' channel event 2, and "00000 General fault" for generic event 10.
    Assert.Contains("01001 Alarm 2 - 00000 General fault", IO.File.ReadAllText(file))
  End Sub

  <Fact>
  Public Sub OldFormatFileGetsThePanelModelAndItsVotingRelay()
    Dim old As New obdelia.MultiSystemDataSet
    AddRow(old.SystemInformation, "ConfigType", 110)
    AddRow(old.GeneralSettings, "HeatUpTime", "3", "NumBus", "2", "MaintenanceInterval", "12", "ReactivationTime", "0")
    AddRow(old.ModulesRelay, "Address", 20, "Area", 1, "Prefix", 10, "Description", "Relays", "NumBus", 1)
    AddRow(old.ChannelRelay, "ModuleAddress", 20, "ChannelAddress", 1, "Status", 3, "Area", 1, "RelayType", 0,
           "EventCombination", "2", "operationMode", 1)
    Dim file As String = Path.Combine(_dir, "old.cfg")
    old.SaveData(file)
    Dim oldProfile As String = Path.Combine(_dir, "profile.xml")
    Call New obdelia.dsProfiles().WriteXml(oldProfile, XmlWriteMode.WriteSchema)

    ' FormMain's first Init, before a model is picked, leaves Config.base a panel row of model 0.
    Init(0)
    ' Even after that model-0 row, the import following Init(4) must give model 4.
    Dim gd = Init(4)
    gd.ImportOldConfig(file, oldProfile)
    Assert.Equal(4, CInt(gd.GetCentrale()("IDTipoCent")))
    ' An EventCombination of "2" becomes VOTING management with Voting 2.
    Assert.Equal({"VOTING", "2"}, {gd.GetChannel(20, 1)("Gestione").ToString, gd.GetChannel(20, 1)("Voting").ToString})
  End Sub


  <Fact>
  Public Sub DeletedZoneMovesItsModulesWithTheirChannels()
    Dim gd = EditedConfig()
    ' Zone 2's modules move to zone 1 with their channels, so the 8 inputs of the analog module
    ' are still listed.
    gd.DeleteZone(2, False, 1)
    Assert.Equal(8, gd.GetInputChannelsGrid().Count)
  End Sub

  <Fact>
  Public Sub DeletedModuleLeavesNoEventOfItsOwn()
    Dim gd = EditedConfig()
    ' Module 10 is now the source of two events: this one and the 10/1 channel event from
    ' EditedConfig. Deleting the module must remove both.
    gd.AddEventModule(gd.GetChannel(20, 2), gd.GetModule(10), 6)
    gd.DeleteModule(10)
    Assert.Empty(gd.DatasetConfig.Tables("tab_Eventi").Select("ModAddr = 10"))
  End Sub
End Class
