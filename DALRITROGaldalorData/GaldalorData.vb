' Keeps a control-unit configuration and a gas and detector profile catalogue in two in-memory
' DataSets, each loaded from and saved to Jet databases through IDbMgr managers. Init has to run
' first: it opens the lookup, base and profile databases, loads the profile catalogue and starts a
' new configuration. The editing methods for zones, modules, channels, redundancy and relay events
' change DatasetConfig in place and set ConfigurationChanged. After structural edits,
' SistemaCanali realigns channels and events with the module list, and SistemaIDEventi renumbers
' the events of each relay. SaveConfig writes either an encrypted XML text file or a copy of the
' base database filled from the DataSet, and the Export methods produce text or Excel reports.
Imports DALRITRO.DbMgr
Imports DALRITRO.Encryption
Imports System.IO
Imports System.Text
Imports System.Data.OleDb

Public Class GaldalorData

  ''' <summary>
  ''' Configuration being edited: the tab_ tables from a config or base database plus the lkp_
  ''' tables copied from the lookup database. Every edit method works on this set and calls
  ''' AcceptChanges, so row state does not record edits; SaveConfig marks all rows Added again
  ''' before writing.
  ''' </summary>
  Private _dsConfig As DataSet = Nothing
  ''' <summary>
  ''' Profile catalogue (lkp_Gas, lkp_Rivelatori, tab_Profiles, tab_RivOfProf), loaded once by
  ''' LoadProfile and reloaded table by table after AddDetector or AddGas.
  ''' </summary>
  Private _dsProf As DataSet = Nothing
  ''' <summary>
  ''' Manager for the config file currently open. LoadConfig and the database branch of SaveConfig
  ''' set it, and NewConfig sets it to Nothing, so DbMgr is Nothing for a configuration that has not
  ''' been saved yet.
  ''' </summary>
  Private _dbmgrCfg As IDbMgr = Nothing
  Private _dbmgrProf As IDbMgr = Nothing
  ''' <summary>
  ''' Base database: NewConfig reads its tab_ tables as the starting configuration, and SaveConfig
  ''' copies its file to the target path before filling it.
  ''' </summary>
  Private _dbmgrBase As IDbMgr = Nothing
  ''' <summary>
  ''' Lookup database read by LoadLookupTables and LoadConfig for the lkp_ tables; its connection is
  ''' closed after each load.
  ''' </summary>
  Private _dbmgrGmsdb As IDbMgr
  ''' <summary>
  ''' Control unit type passed to Init. It is written into a new tab_Centrale row and drives the
  ''' supported-module and zone-range filters; nothing here refreshes it from tab_Centrale later.
  ''' </summary>
  Private _IDTipoCent As Integer = 0

  ''' <summary>
  ''' Set by each editing method and cleared by a load, by NewConfig and by a committed database
  ''' save; the encrypted text save leaves it as it is.
  ''' </summary>
  Private _configChanged As Boolean = False
  ''' <summary>
  ''' True after NewConfig, so callers can tell that no file stands behind the configuration yet.
  ''' </summary>
  Private _isNewConfig As Boolean = False
  ''' <summary>
  ''' Path of the last loaded or database-saved file. An empty value means SaveConfig must receive a
  ''' path, or it throws.
  ''' </summary>
  Private _fileName As String = ""

  Public ReadOnly Property IsNew As Boolean
    Get
      Return _isNewConfig
    End Get
  End Property

  Public ReadOnly Property FileName As String
    Get
      Return _fileName
    End Get
  End Property

  ''' <summary>
  ''' Replacing the set through this setter does not touch the change, new or file-name state.
  ''' </summary>
  Public Property DatasetConfig As DataSet
    Get
      Return _dsConfig
    End Get
    Set(value As DataSet)
      _dsConfig = value
    End Set
  End Property

  Public Property DatasetProfile As DataSet
    Get
      Return _dsProf
    End Get
    Set(value As DataSet)
      _dsProf = value
    End Set
  End Property

  Public ReadOnly Property DbMgrProf As IDbMgr
    Get
      Return _dbmgrProf
    End Get
  End Property

  Public ReadOnly Property DbMgr As IDbMgr
    Get
      Return _dbmgrCfg
    End Get
  End Property

  ''' <summary>
  ''' Callers may set this directly; SaveConfig clears it only after a committed database save.
  ''' </summary>
  Public Property ConfigurationChanged As Boolean
    Get
      Return _configChanged
    End Get
    Set(value As Boolean)
      _configChanged = value
    End Set
  End Property

  Public ReadOnly Property IDTipoCent As Integer
    Get
      Return _IDTipoCent
    End Get
  End Property

  Public Sub SetTipoCentrale(IdTipoCentrale As Integer)

  End Sub

  ''' <summary>
  ''' Must run before any other member. The three managers and the type are set before LoadProfile
  ''' and NewConfig because those loads need them: LoadConfigInternal writes _IDTipoCent into
  ''' tab_Centrale, and LoadLookupTables reads through _dbmgrGmsdb.
  ''' </summary>
  Public Sub Init(pathToGmsp As String, pathToGmsdb As String, pathToBase As String, IDTipoCent As Integer)
    _dbmgrGmsdb = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pathToGmsdb & ";")

    ' Only the base database is opened with a password here; the lookup and profile databases are
    ' opened without one.
    _dbmgrBase = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pathToBase & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

    _dbmgrProf = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pathToGmsp & ";")
    _IDTipoCent = IDTipoCent

    LoadProfile()
    NewConfig()
  End Sub

  ''' <summary>
  ''' Starts an unsaved configuration from the base database's tables. Because _fileName is cleared,
  ''' the next SaveConfig needs an explicit path.
  ''' </summary>
  Public Sub NewConfig()
    _dsConfig = New DataSet()
    ' Reads from the base database itself, so when the base has no tab_Centrale row, the row that
    ' LoadConfigInternal inserts is written into the base file.
    LoadConfigInternal(_dsConfig, _dbmgrBase)
    _dbmgrCfg = Nothing
    _configChanged = False
    _isNewConfig = True
    _fileName = ""
  End Sub

  ''' <summary>
  ''' Opens an existing configuration database into a new DataSet. The manager stays assigned to the
  ''' path, so DbMgr refers to that file afterwards.
  ''' </summary>
  Public Sub LoadConfig(path As String)
    _dsConfig = New DataSet()
    _dbmgrCfg = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

    ' Me.DatasetConfig is the object just assigned to _dsConfig, so the tables land in the new
    ' set.
    LoadConfigInternal(Me.DatasetConfig, _dbmgrCfg)
    _configChanged = False
    _isNewConfig = False
    _fileName = path

    ' lkp_tipicentrale is read again from the lookup database after LoadLookupTables has already
    ' loaded lkp_TipiCentrale. LoadDataTable removes any table it finds under this name before
    ' adding the new one.
    LoadDataTable(Me.DatasetConfig, "lkp_tipicentrale", _dbmgrGmsdb.Read("select * from lkp_tipicentrale"))
  End Sub

  ''' <summary>
  ''' Loads the seven tab_ tables and then all lookup tables into ds. The control unit is always
  ''' IDCent 1: if tab_Centrale is empty, a row with that id and the Init type is written to db
  ''' first, so GetCentrale can find it. Only tab_Centrale and tab_Zone are restricted to IDCent 1;
  ''' the other tables are read whole.
  ''' </summary>
  Private Sub LoadConfigInternal(ds As DataSet, db As IDbMgr)
    If db.ReadScalar("select count(*) from tab_Centrale") = 0 Then
      db.Write("insert into tab_Centrale(IDCent, IDTipoCent) values(1, @n)", _IDTipoCent)
    End If
    LoadDataTable(ds, "tab_Centrale", db.Read("SELECT * FROM tab_Centrale where IDCent = 1"))
    LoadDataTable(ds, "tab_Zone", db.Read("SELECT * FROM tab_Zone where IDCent = 1"))
    LoadDataTable(ds, "tab_Moduli", db.Read("SELECT * FROM tab_Moduli"))
    LoadDataTable(ds, "tab_Channels", db.Read("SELECT * FROM tab_Channels"))
    ' Files without InputType get the column with default 0. The existing rows take that default,
    ' so ResetChannel, SistemaCanali and the grids can rely on the column being present.
    If Not ds.Tables("tab_Channels").Columns.Contains("InputType") Then
      Dim col As New DataColumn("InputType", GetType(Byte))
      col.DefaultValue = 0
      ds.Tables("tab_Channels").Columns.Add(col)
    End If
    LoadDataTable(ds, "tab_Eventi", db.Read("SELECT * FROM tab_Eventi"))
    ' Only users with a non-empty password are loaded, so blank user entries are left out of the
    ' configuration and out of any later save.
    LoadDataTable(ds, "tab_UtentiCentrale", db.Read("SELECT * FROM tab_UtentiCentrale WHERE LEN(Password) > 0"))
    LoadDataTable(ds, "tab_EventLog", db.Read("SELECT * FROM tab_EventLog"))

    LoadLookupTables(ds)
    ' Everything loaded starts as Unchanged; the ConfigurationChanged flag, not row state, tracks
    ' later edits.
    ds.AcceptChanges()
    ' Closes the manager's connection once all reads are done, so the database is not held open
    ' while editing.
    db.Connection.Close()
  End Sub

  ''' <summary>
  ''' Saves either as encrypted text or as a Jet database. Without a path the last file name is
  ''' used; with neither, it throws. Only a committed database save updates _fileName and clears the
  ''' change and new flags.
  ''' </summary>
  Public Sub SaveConfig(Optional path As String = "", Optional saveTextVersion As Boolean = False)
    If path = "" Then
      If _fileName = "" Then
        Throw New Exception("Nome non specificato")
      Else
        path = _fileName
      End If
    End If

    ' The text format is the dataset XML with its schema, encrypted and prefixed with "GALDALOR".
    ' ImportOldConfig recognises this prefix and strips it before decrypting.
    If saveTextVersion Then
      Dim sb As New StringBuilder()
      Dim sw As New StringWriter(sb)
      _dsConfig.WriteXml(sw, XmlWriteMode.WriteSchema)
      ' The eight-character prefix lets ImportOldConfig tell this format apart from plain XML and
      ' from older files. The key used here must match the one ImportOldConfig uses to decrypt.
      Dim data As String = "GALDALOR" & Encryption.Encryption.EncryptString(sb.ToString, "YOUR_ENCRYPTION_KEY")
      File.WriteAllText(path, data)

    Else
      ' Marks every row Added, so the adapter updates below insert all rows into the freshly
      ' copied file instead of looking for rows to update or delete.
      ReimpostaDataset(_dsConfig)

      ' Create new file
      File.Copy(_dbmgrBase.Connection.DataSource, path, True)
      ' The target has just been overwritten with a copy of the base database file, which gives it
      ' the schema and the base rows. The manager now points at that copy and becomes the config
      ' manager.
      _dbmgrCfg = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

      ' All deletes and inserts run in one transaction, so a failure rolls the file back to the
      ' plain base copy.
      _dbmgrCfg.BeginTrans()
      Try

        'Manually delete tab_Centrale and tab_Zone
        _dbmgrCfg.Write("delete from tab_Centrale")
        ' tab_Centrale and tab_Zone are emptied so that only the DataSet's rows end up in them.
        ' The other tables keep whatever rows the base copy holds and receive the DataSet rows in
        ' addition.
        _dbmgrCfg.Write("delete from tab_Zone")

        ' Opened if it is closed, so the reads and updates below have a live connection.
        If _dbmgrCfg.Connection.State = ConnectionState.Closed Then
          _dbmgrCfg.Connection.Open()
        End If

        ' CompAddr is dropped from the in-memory channel table before the column list is built, so
        ' it is neither selected nor inserted. The column stays removed from DatasetConfig after
        ' the save.
        If _dsConfig.Tables("tab_Channels").Columns.Contains("CompAddr") Then
          _dsConfig.Tables("tab_Channels").Columns.Remove("CompAddr")
        End If

        ' Each table takes the same two steps. First a select names exactly the DataSet table's
        ' columns, bracketed by GetColumns, with where 1=0 so no rows come back; then
        ' Adapter.Update sends that table's Added rows. The order is control unit, zones, modules,
        ' channels, events, users, event log.
        _dbmgrCfg.Read("select " & GetColumns(_dsConfig.Tables("tab_Centrale")) & " from tab_Centrale where 1=0")
        _dbmgrCfg.Adapter.Update(_dsConfig.Tables("tab_Centrale"))

        _dbmgrCfg.Read("select " & GetColumns(_dsConfig.Tables("tab_Zone")) & " from tab_Zone where 1=0")
        _dbmgrCfg.Adapter.Update(_dsConfig.Tables("tab_Zone"))

        _dbmgrCfg.Read("select " & GetColumns(_dsConfig.Tables("tab_Moduli")) & " from tab_Moduli where 1=0")
        _dbmgrCfg.Adapter.Update(_dsConfig.Tables("tab_Moduli"))

        _dbmgrCfg.Read("select " & GetColumns(_dsConfig.Tables("tab_Channels")) & " from tab_Channels where 1=0")
        _dbmgrCfg.Adapter.Update(_dsConfig.Tables("tab_Channels"))

        _dbmgrCfg.Read("select " & GetColumns(_dsConfig.Tables("tab_Eventi")) & " from tab_Eventi where 1=0")
        _dbmgrCfg.Adapter.Update(_dsConfig.Tables("tab_Eventi"))

        _dbmgrCfg.Read("select " & GetColumns(_dsConfig.Tables("tab_UtentiCentrale")) & " from tab_UtentiCentrale where 1=0")
        _dbmgrCfg.Adapter.Update(_dsConfig.Tables("tab_UtentiCentrale"))

        _dbmgrCfg.Read("select " & GetColumns(_dsConfig.Tables("tab_EventLog")) & " from tab_EventLog where 1=0")
        _dbmgrCfg.Adapter.Update(_dsConfig.Tables("tab_EventLog"))

        _dbmgrCfg.Commit()

        ' Rows return to Unchanged only after the commit has succeeded.
        _dsConfig.AcceptChanges()
        _configChanged = False
        _isNewConfig = False
        _fileName = path

      Catch ex As Exception
        ' The error is not rethrown. The transaction is rolled back, the file name and flags keep
        ' their earlier values, and the DataSet rows stay marked Added.
        _dbmgrCfg.Rollback()
      Finally
        ' Runs after success and failure alike and releases the new file.
        _dbmgrCfg.Connection.Close()
      End Try
    End If
  End Sub

  ''' <summary>
  ''' The control unit is the tab_Centrale row with IDCent 1; if that row is missing, the
  ''' configuration is reported as corrupted.
  ''' </summary>
  Public Function GetCentrale() As DataRowView
    Dim dv As New DataView(DatasetConfig.Tables("tab_Centrale"), "IDCent=1", "", DataViewRowState.CurrentRows)
    If dv.Count = 0 Then
      Throw New Exception("Configuration corrupted!")
    End If

    Return dv(0)
  End Function

  ''' <summary>
  ''' Looks up the control unit type in lkp_TipiCentrale. Anything other than exactly one match
  ''' throws, so callers can index the result directly.
  ''' </summary>
  Public Function RecordCentrale(tipo As Integer) As DataRowView
    Dim dv As New DataView(DatasetConfig.Tables("lkp_TipiCentrale"), "IDTipoCent=" & tipo, "", DataViewRowState.CurrentRows)
    If dv.Count <> 1 Then
      Throw New Exception("Invalid central code: " & tipo)
    End If

    Return dv(0)
  End Function

  ''' <summary>
  ''' Reads the ModuliLoop flag of the type's lkp_TipiCentrale row, with False as the fallback
  ''' passed to Nz; SensoriSuLoopEnabled below does the same for SensoriSuLoop.
  ''' </summary>
  Public Function LoopModulesAreEnabled(tipo As Integer) As Boolean
    Dim record As DataRowView = RecordCentrale(tipo)

    Return Nz(record("ModuliLoop"), False)
  End Function

  Public Function SensoriSuLoopEnabled(tipo As Integer) As Boolean
    Dim record As DataRowView = RecordCentrale(tipo)

    Return Nz(record("SensoriSuLoop"), False)
  End Function

  ''' <summary>
  ''' True when the type's ModSupported list contains module type 4. Each entry is compared whole:
  ''' "2,4,7" splits into 2, 4 and 7, and the second entry ends the loop with True, while "2,14"
  ''' gives False.
  ''' </summary>
  Public Function RelaysWithExtensionAreSupported(tipo As Integer) As Boolean
    Dim res As Boolean = False

    Dim record As DataRowView = RecordCentrale(tipo)
    Dim supported As String() = GetSupportedModules(record("IDTipoCent"))
    For Each val As String In supported
      If val = 4 Then
        res = True
        Exit For
      End If
    Next

    Return res
  End Function

  ''' <summary>
  ''' Reads FlagMini using the type stored in tab_Centrale, not the IDTipoCent passed to Init.
  ''' </summary>
  Public Function IsMini() As Boolean
    ' Aggiunto valore flagMini
    Dim row As DataRowView = Me.GetCentrale()
    Dim record As DataRowView = RecordCentrale(row("IDTipoCent"))
    Return Nz(record("FlagMini"), False)
  End Function

  ''' <summary>
  ''' filter is a DataView row filter over lkp_tipicentrale; an empty filter lists every type.
  ''' Results are sorted by description.
  ''' </summary>
  Public Function GetCentralUnits(Optional filter As String = "") As DataView
    Return New DataView(DatasetConfig.Tables("lkp_tipicentrale"), filter, "DescTipoCent", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Sensor module types limited to those the Init control unit type supports. For example,
  ''' ModSupported "3,8" builds the filter IDTipoMod in (3,8) together with ModType 'SENS'. The
  ''' entries are pasted in as text, so they must be numeric ids.
  ''' </summary>
  Public Function GetSensorTypes() As DataView
    Dim list As New List(Of String)
    For Each val As String In GetSupportedModules(Me.IDTipoCent)
      list.Add(val)
    Next
    Dim data As New DataView(DatasetConfig.Tables("lkp_TipiMod"), "ModType = 'SENS' and IDTipoMod in (" & String.Join(",", list.ToArray) & ")", "DescTipoMod", DataViewRowState.CurrentRows)

    Return data
  End Function

  ''' <summary>
  ''' Uses the same supported-type filter for input modules and also leaves out descriptions
  ''' starting with CPU and the type whose CodFw is 38.
  ''' </summary>
  Public Function GetINModuleTypes() As DataView
    Dim list As New List(Of String)
    For Each val As String In GetSupportedModules(Me.IDTipoCent)
      list.Add(val)
    Next
    Dim data As New DataView(DatasetConfig.Tables("lkp_TipiMod"), "ModType = 'IN' and IDTipoMod in (" & String.Join(",", list.ToArray) & ")" & " AND DescTipoMod NOT LIKE 'CPU%' AND CodFw <> 38", "DescTipoMod", DataViewRowState.CurrentRows)

    Return data
  End Function

  ''' <summary>
  ''' Output counterpart of GetINModuleTypes, with the same CPU and CodFw 38 exclusions.
  ''' </summary>
  Public Function GetOUTModuleTypes() As DataView
    Dim list As New List(Of String)
    For Each val As String In GetSupportedModules(Me.IDTipoCent)
      list.Add(val)
    Next
    Dim data As New DataView(DatasetConfig.Tables("lkp_TipiMod"), "ModType = 'OUT' and IDTipoMod in (" & String.Join(",", list.ToArray) & ")" & " AND DescTipoMod NOT LIKE 'CPU%' AND CodFw <> 38", "DescTipoMod", DataViewRowState.CurrentRows)

    Return data
  End Function

  ''' <summary>
  ''' Returns the ModSupported text split at commas, with the entries kept as strings; an unknown
  ''' type throws. Callers compare the entries with integer ids or paste them into row filters.
  ''' </summary>
  Public Function GetSupportedModules(idTipoCent As Integer) As String()
    Dim dv As DataView = New DataView(Me.DatasetConfig.Tables("lkp_TipiCentrale"), "IDTipoCent = " & idTipoCent, "", DataViewRowState.CurrentRows)
    If dv.Count = 0 Then
      Throw New Exception("Invalid central code: " & idTipoCent)
    End If

    Return dv.ToTable.Rows(0)("ModSupported").ToString.Split(",")
  End Function

  ''' <summary>
  ''' Returns Nothing rather than throwing when the profile id is unknown.
  ''' </summary>
  Public Function GetProfile(idProf As Integer) As DataRow
    Dim dr As DataRow() = DatasetProfile.Tables("tab_Profiles").Select("IDProf=" & idProf)
    If dr.Length = 0 Then
      Return Nothing
    Else
      Return dr(0)
    End If
  End Function

  ''' <summary>
  ''' Adds a detector to lkp_Rivelatori and links it to the profile in tab_RivOfProf, both in the
  ''' profile database. Each column of the profile row's table is copied by name into the new link
  ''' row, with IDRiv replaced, so tab_RivOfProf must have every one of those columns. Both tables
  ''' are then reloaded so DatasetProfile shows the change.
  ''' </summary>
  Public Sub AddDetector(profile As DataRow, detector As DataRow)
    Dim max_ID As UInt16 = Me.DbMgrProf.ReadScalar("SELECT MAX(IDRiv) FROM lkp_Rivelatori WHERE IDRiv < 2000")
    ' Only ids below 2000 are considered, and the result has a floor of 1000. For example, a
    ' highest id of 500 gives max_ID 1000, and a highest id of 1200 gives max_ID 1201.
    max_ID = IIf(max_ID < 1000, 1000, max_ID + 1)

    Dim tabRivOfProf As DataTable = Me.DbMgrProf.Read("SELECT * FROM tab_RivOfProf")
    Dim drTabRivOfProf As DataRow = tabRivOfProf.NewRow

    Dim sqlLkpRiv As String = "("
    Dim sqlTabRivOfProf As String = "("

    'Aggiungo il nuovo rivelatore
    Me.DbMgrProf.Write("INSERT INTO lkp_Rivelatori (IDRiv, CodRiv, DescRiv) VALUES(@n, @s, @s)", max_ID + 1, detector("CodRiv"), detector("DescRiv"))

    For Each dcProfile As DataColumn In profile.Table.Columns
    Next

    'Determino le colonne presenti nella datarow del profilo e le uso per caricare la riga della tabella
    For Each dcProfile As DataColumn In profile.Table.Columns
      ' IDRiv gets the same max_ID + 1 used for the lkp_Rivelatori insert, which links the two new
      ' rows.
      drTabRivOfProf(dcProfile.ColumnName) = IIf(dcProfile.ColumnName = "IDRiv", max_ID + 1, profile(dcProfile))
    Next

    sqlLkpRiv = sqlLkpRiv.TrimEnd(",", " ")
    sqlLkpRiv &= ")"
    sqlTabRivOfProf = sqlTabRivOfProf.TrimEnd(",", " ")
    sqlTabRivOfProf &= ")"

    'Aggiungo il rivelatore collegato al profilo agganciando una riga al DB
    tabRivOfProf.Rows.Add(drTabRivOfProf)
    ' Update sends the one Added row through the manager's adapter.
    Me.DbMgrProf.Adapter.Update(tabRivOfProf)

    ' Both tables are reloaded from the database and accepted, so the in-memory catalogue matches
    ' what was written.
    LoadDataTable(Me.DatasetProfile, "lkp_Rivelatori", Me.DbMgrProf.Read("SELECT * FROM lkp_Rivelatori"))
    LoadDataTable(Me.DatasetProfile, "tab_RivOfProf", Me.DbMgrProf.Read("SELECT * FROM tab_RivOfProf"))
    Me.DatasetProfile.AcceptChanges()
    Me.DbMgrProf.Connection.Close()
  End Sub

  ''' <summary>
  ''' Returns the live table, not a copy: changes callers make to it land in DatasetProfile.
  ''' </summary>
  Public Function GetProfiles() As DataTable
    Return Me.DatasetProfile.Tables("tab_Profiles")
  End Function

  ''' <summary>
  ''' Matches by id or by name, and the first hit wins. For example, GetGas(0, "CO") finds the CO
  ''' row unless a gas with id 0 exists. Single quotes in the name are doubled so the filter stays
  ''' valid.
  ''' </summary>
  Public Function GetGas(Optional gasId As Integer = 0, Optional gasName As String = "") As DataRow
    Dim dr As DataRow() = Me.DatasetProfile.Tables("lkp_Gas").Select("IDGas = " & gasId & " Or DescGas = '" & Replace(gasName, "'", "''") & "'")

    If dr.Length = 0 Then
      Return Nothing
    Else
      Return dr(0)
    End If
  End Function

  ''' <summary>
  ''' The next id is the current maximum plus one, and the third column gets an empty string.
  ''' lkp_Gas is reloaded so GetGas sees the new gas.
  ''' </summary>
  Public Sub AddGas(gasName As String)
    Dim max_ID As UInt16 = Me.DbMgrProf.ReadScalar("SELECT MAX(IDGas) FROM lkp_Gas")
    Me.DbMgrProf.Write("INSERT INTO lkp_Gas VALUES (@n, @s, @s)", max_ID + 1, gasName, "")
    LoadDataTable(Me.DatasetProfile, "lkp_Gas", Me.DbMgrProf.Read("SELECT * FROM lkp_Gas"))
    Me.DatasetProfile.AcceptChanges()
    Me.DbMgrProf.Connection.Close()
  End Sub

  ''' <summary>
  ''' Lists the distinct gases used by a profile's detector links, each looked up in lkp_Gas, with a
  ''' blank IDGas 0 row inserted at the start. The view sorts by DescGas, and the empty description
  ''' sorts first.
  ''' </summary>
  Public Function GetGasCombo(profileId) As DataView
    Dim data As DataTable = Me.DatasetProfile.Tables("lkp_Gas").Clone

    Dim dv As New DataView(Me.DatasetProfile.Tables("tab_RivOfProf"), "IDProf=" & profileId, "IDGas", DataViewRowState.CurrentRows)

    Dim unique_gases As DataTable = dv.ToTable(True, "IDGas")
    For Each dr As DataRow In unique_gases.Rows
      Dim gasDR As DataRow = GetGas(dr("IDGas"), "")
      data.ImportRow(gasDR)
    Next

    Dim element As DataRow = data.NewRow
    element("IDGas") = 0
    element("DescGas") = ""
    data.Rows.InsertAt(element, 0)

    Return New DataView(data, "", "DescGas", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' An unknown id yields a new, detached lkp_Rivelatori row holding default values, so callers can
  ''' read its columns without a null check.
  ''' </summary>
  Public Function GetDetector(detectorId As Integer) As DataRow
    Dim dr As DataRow() = Me.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv=" & detectorId)

    If dr.Length = 0 Then
      Return Me.DatasetProfile.Tables("lkp_Rivelatori").NewRow
    Else
      Return dr(0)
    End If
  End Function

  'Nel verbale di oggi é emerso che non ci sono vincoli fra la fullscale e il tipo di rilevatore (che una volta si chiamava detector ed ora rivelatore)
  'e che la sua codifica nella tabella puó rimanere solo quella attuale (camino) con chiave primaria IDRiv che é un numero compreso fra 0 e 65535
  'Per questo motivo la chiave primaria del profilo non é piú idprof, ma idprof+gas+fsc in quanto da un profilo possono dipendere piú di due rivelatori 
  'ponendo giá una distinzione per gas e per fullscale.
  Public Function GetDetectorCombo(profileId As Integer, gasId As Integer, Fullscale As Integer) As DataView
    ' Detector links for one profile, gas and full scale, excluding IDRiv 0, returned as a
    ' separate table with the detector code and description added. A placeholder row with ids 0 is
    ' inserted; its CodRiv stays null, so the CodRiv sort shows it first.
    Dim data As DataTable = New DataView(Me.DatasetProfile.Tables("tab_RivOfProf"), "IDProf =" & profileId & " AND IDGas =" & gasId & " AND FullScale =" & Fullscale & " AND IDRiv <> 0", "IDRiv", DataViewRowState.CurrentRows).ToTable()
    data.Columns.Add("CodRiv", GetType(System.String))
    data.Columns.Add("DescRiv", GetType(System.String))

    For Each dr As DataRow In data.Rows
      Dim drRiv As DataRow = GetDetector(dr("IDRiv"))

      If drRiv IsNot Nothing Then
        dr("CodRiv") = drRiv("CodRiv").ToString
        dr("DescRiv") = drRiv("DescRiv").ToString
      End If
    Next

    Dim element As DataRow = data.NewRow
    element("IDProf") = 0
    element("IDGas") = 0
    element("IDRiv") = 0
    data.Rows.InsertAt(element, 0)

    Return New DataView(data, "", "CodRiv", DataViewRowState.CurrentRows)
  End Function

  'Nel verbale di oggi é emerso che non ci sono vincoli fra la fullscale e il tipo di rilevatore (che una volta si chiamava detector ed ora rivelatore)
  'Per questo motivo aggiungo un metodo che mi restituisce il vettore dei possibili fullscale a partire da idprof+idgas
  Public Function GetFullscalesCombo(profileId As Integer, gasId As Integer) As DataView
    ' Distinct full-scale values of a profile and gas, taken only from links that have a detector;
    ' the added CodRiv and DescRiv columns stay empty.
    Dim data As DataTable = New DataView(Me.DatasetProfile.Tables("tab_RivOfProf"), "IDProf=" & profileId & " and IDGas=" & gasId & " and IDRiv <> 0", "IDRiv", DataViewRowState.CurrentRows).ToTable(True, "FullScale")
    data.Columns.Add("CodRiv", GetType(System.String))
    data.Columns.Add("DescRiv", GetType(System.String))

    Return New DataView(data, "", "FullScale", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Returns the link row from a one-table copy, so changing it does not alter tab_RivOfProf; no
  ''' match throws.
  ''' </summary>
  Public Function GetDetectorFromProfile(profileId As Integer, gasId As Integer, fullscale As Integer, detectorId As Integer) As DataRow
    Dim dv As New DataView(Me.DatasetProfile.Tables("tab_RivOfProf"), "IDProf = " & profileId & " And IDGas = " & gasId & " And FullScale = " & fullscale & " AND IDRiv = " & detectorId, "", DataViewRowState.CurrentRows)
    If dv.Count = 0 Then
      Throw New Exception("Invalid detector Or gas Or profile")
    End If

    Return dv.ToTable.Rows(0)
  End Function

  ''' <summary>
  ''' Builds numbered loop or bus entries for the control unit's bus type. For example, NumLoop 4
  ''' with a DescTipoBusit containing the lowercase word bus gives Bus 1 to Bus 4; otherwise it
  ''' gives Loop 1 to Loop 4.
  ''' </summary>
  Public Function GetLoops() As DataTable
    Dim data As New DataTable()
    data.Columns.Add("Loop", GetType(Int32))
    data.Columns.Add("Descr", GetType(String))

    Dim loopNum As Integer = 1
    ' tab_Centrale row 0 is taken as the control unit, and a null IDTipoBus looks up id 0.
    Dim rows As DataRow() = Me.DatasetConfig.Tables("lkp_TipiBus").Select("IDTipoBus = " & Nz(Me.DatasetConfig.Tables("tab_Centrale").Rows(0)("IDTipoBus"), 0))
    If rows.Length = 0 Then
      'patch per gestire il caso delle configurazioni salvate con il vecchio file galdalor
      'in tal modo la vecchia tabella lkp_TipiBus diventa lkp_TipiBus_old
      'e viene costruita la nuova a partire sempre dal file galdalor
      'quindi la chiave idTipoBus della config che non é mai maggiore di 6 non risulterá corretta con questa tabella aggiornata
      'per poter fare il link devo ricorrere alla stringa CodFw della vecchia tabella che é ancora presente nella nuova tabella sotto il nome CodFw
      Dim rows0 As DataRow() = Me.DatasetConfig.Tables("lkp_TipiBus_old").Select("IDTipoBus = " & Nz(Me.DatasetConfig.Tables("tab_Centrale").Rows(0)("IDTipoBus"), 0))
      ' The old id is mapped to the new table's row through the CodFw value the two tables share.
      ' tab_Centrale is then rewritten with the new IDTipoBus, so later calls find it directly.
      rows = Me.DatasetConfig.Tables("lkp_TipiBus").Select("CodFw = " & rows0(0)("CodFw"))

      Me.DatasetConfig.Tables("tab_Centrale").Rows(0)("IDTipoBus") = rows(0)("IDTipoBus")
    End If

    loopNum = rows(0)("NumLoop")
    ' Contains is case-sensitive, so a description where bus appears only capitalised gets Loop
    ' labels.
    If Nz(rows(0)("DescTipoBusit"), "").ToString.Contains("bus") Then
      For i As Integer = 1 To loopNum
        data.Rows.Add(i, "Bus " & i)
      Next
    Else
      For i As Integer = 1 To loopNum
        data.Rows.Add(i, "Loop " & i)
      Next
    End If

    Return data
  End Function

  'Metodo che mi consente di verificare se il codice utente inserito nella cella della griglia é legato a qualche zona; se é libero lo posso creare, se non lo é devo fare update
  Public Function IsZoneAddressTaken(address As UInt32) As Boolean
    ' Address 0 is always reported as taken, so it can never be used for a new zone.
    If address = 0 Then
      Return True
    End If

    Dim zone As DataRow = GetZone(address)
    If zone Is Nothing Then
      Return False
    End If

    Return True
  End Function

  ''' <summary>
  ''' The range depends only on the Kinetis flag of the Init control unit type: 1 to 40 when it is
  ''' set, 1 to 99 otherwise.
  ''' </summary>
  Public Function GetZoneAddresses(Optional onlyAvailable As Boolean = False) As List(Of Integer)
    Dim res As New List(Of Integer)
    Dim kinetis As Boolean = Me.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent = " & Me.IDTipoCent)(0)("Kinetis")
    Dim maxAddress As Integer = IIf(kinetis, 40, 99)

    For i As Integer = 1 To maxAddress
      res.Add(i)
    Next

    Return res
  End Function

  Public Function GetZones() As DataView
    Return New DataView(Me.DatasetConfig.Tables("tab_Zone"), "", "IDZona", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Returns the first current row with that IDZona, or Nothing.
  ''' </summary>
  Public Function GetZone(address As Integer) As DataRow
    Dim dv As New DataView(Me.DatasetConfig.Tables("tab_Zone"), "IDZona = " & address, "", DataViewRowState.CurrentRows)
    If dv.Count = 0 Then
      Return Nothing
    End If

    Return dv(0).Row
  End Function

  ''' <summary>
  ''' Rejects a duplicate address, then adds the row under control unit 1. AcceptChanges leaves the
  ''' row Unchanged; SaveConfig marks everything Added anyway.
  ''' </summary>
  Public Sub InsertZone(address As Integer, description As String)
    If GetZone(address) IsNot Nothing Then
      Throw New Exception("Zone address already taken.")
    End If

    Dim dr As DataRow = Me.DatasetConfig.Tables("tab_Zone").NewRow
    dr("IDCent") = 1
    dr("IDZona") = address
    dr("DescZona") = description
    Me.DatasetConfig.Tables("tab_Zone").Rows.Add(dr)
    Me.DatasetConfig.Tables("tab_Zone").AcceptChanges()
    _configChanged = True
  End Sub

  ''' <summary>
  ''' Only the description changes; a missing zone throws.
  ''' </summary>
  Public Sub UpdateZone(address As Integer, description As String)
    Dim dr As DataRow = GetZone(address)
    If dr Is Nothing Then
      Throw New Exception("Zone With address " & address & " Not found.")
    End If
    dr("DescZona") = description
    Me.DatasetConfig.Tables("tab_Zone").AcceptChanges()
    _configChanged = True
  End Sub

  ''' <summary>
  ''' Removes a zone and either deletes its modules or moves them to backupZoneId when deleteModules
  ''' is False; in that case the backup zone must exist. Afterwards, SistemaCanali drops channels
  ''' and events left without a module.
  ''' </summary>
  Public Sub DeleteZone(zoneId As Integer, deleteModules As Boolean, Optional backupZoneId As Integer = 0)
    Dim dr As DataRow = GetZone(zoneId)
    If dr Is Nothing Then
      Throw New Exception("Zone With ID = " & zoneId & " Not found.")
    End If

    If Not deleteModules Then
      If GetZone(backupZoneId) Is Nothing Then
        Throw New Exception("The backup zone " & backupZoneId & " Is Not a valid zone")
      End If
    End If

    Dim modules As DataView = GetModulesByZone(zoneId)
    If modules.Count > 0 Then
      If deleteModules Then
        ' The view is filtered on the zone, so each deleted module leaves it and the loop ends
        ' when none remain. DeleteModule takes care of the module's channels and events.
        While modules.Count > 0
          DeleteModule(modules(0)("Address"))
        End While
      Else
        ' Changing IDZona moves the row out of the filtered view, so modules(0) is always the next
        ' module still in the zone.
        While modules.Count > 0
          modules(0)("IDZona") = backupZoneId
        End While
        ' Channels whose own zone is the deleted one follow their modules to the backup zone.
        For Each chan As DataRow In DatasetConfig.Tables("tab_Channels").Select("IDZona = " & zoneId)
          chan("IDZona") = backupZoneId
        Next
      End If
      Me.DatasetConfig.Tables("tab_Moduli").AcceptChanges()
    End If
    ' A channel still on this zone (its own zone, set apart from its module's) takes its module's zone.
    For Each chan As DataRow In DatasetConfig.Tables("tab_Channels").Select("IDZona = " & zoneId)
      chan("IDZona") = GetModule(chan("ModAddr"))("IDZona")
    Next

    ' Delete followed by AcceptChanges removes the zone row from the table at once.
    dr.Delete()
    Me.DatasetConfig.Tables("tab_Zone").AcceptChanges()
    SistemaCanali()
    _configChanged = True
  End Sub


  ' METHODS RELATED TO MODULES '
  Public Function GetModules() As DataView
    ' All modules, including untyped ones and the +4000 companion rows, sorted by address.
    Return New DataView(Me.DatasetConfig.Tables("tab_Moduli"), "", "Address", DataViewRowState.CurrentRows)
  End Function

  Public Function GetModulesByZone(zoneId As Integer) As DataView
    ' Modules at addresses 1001 and 1002 are never listed for a zone, so DeleteZone neither moves
    ' nor deletes them.
    Return New DataView(Me.DatasetConfig.Tables("tab_Moduli"), "IDZona = " & zoneId & " And Address <> 1001 And Address <> 1002", "Address", DataViewRowState.CurrentRows)
  End Function

  Public Function GetModulesByLoop(loopNum As Integer) As DataView
    Return New DataView(Me.DatasetConfig.Tables("tab_Moduli"), "Loop = " & loopNum, "Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Distinct module descriptions for addresses below 1000, sorted. The companion rows that
  ''' AddAimModule places at Address + 4000 are left out.
  ''' </summary>
  Public Function GetModuleDescriptions() As List(Of String)
    Dim res As New List(Of String)
    Dim dv As New DataView(Me.DatasetConfig.Tables("tab_Moduli"), "Address < 1000", "DescMod", DataViewRowState.CurrentRows)
    Dim dt As DataTable = dv.ToTable(True, "DescMod")
    For Each dr As DataRow In dt.Rows
      res.Add(dr("DescMod").ToString())
    Next

    Return res
  End Function


  Public Function GetModule(modAddr As Integer) As DataRow
    Dim dv As New DataView(Me.DatasetConfig.Tables("tab_Moduli"), "Address = " & modAddr, "", DataViewRowState.CurrentRows)
    If dv.Count = 0 Then
      Return Nothing
    End If

    Return dv(0).Row
  End Function

  ''' <summary>
  ''' Returns Nothing when the module is missing, has no type (empty or 0), or has a type absent
  ''' from lkp_TipiMod. Callers that index the result therefore need a typed module.
  ''' </summary>
  Public Function GetModuleType(modAddr As Integer) As DataRow
    Dim [mod] As DataRow = GetModule(modAddr)

    If [mod] Is Nothing Then
      Return Nothing
    End If

    If [mod]("IDTipoMod").ToString = "" OrElse [mod]("IDTipoMod").ToString = "0" Then
      Return Nothing
    End If

    Dim dv As New DataView(Me.DatasetConfig.Tables("lkp_TipiMod"), "IDTipoMod = " & [mod]("IDTipoMod").ToString, "", DataViewRowState.CurrentRows)
    If dv.Count = 0 Then
      Return Nothing
    End If

    Return dv(0).Row
  End Function

  ''' <summary>
  ''' all_inputs widens the set to every type that is not OUT, including sensor, CPU and monitor
  ''' types.
  ''' </summary>
  Public Function GetInputModules(Optional all_inputs As Boolean = False) As DataView
    Return New DataView(_dsConfig.Tables("tab_Moduli"), "IDTipoMod In (" & GetInputModulesInClause(all_inputs) & ")", "Address", DataViewRowState.CurrentRows)
  End Function

  Public Function GetOutputModules(Optional all_outputs As Boolean = False) As DataView
    Return New DataView(_dsConfig.Tables("tab_Moduli"), "IDTipoMod IN (" & GetOutputModulesInClause(all_outputs) & ")", "Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Returns the same set as GetInputModules without all_inputs.
  ''' </summary>
  Public Function GetAimModules() As DataView
    Return New DataView(_dsConfig.Tables("tab_Moduli"), "IDTipoMod IN (" & GetInputModulesInClause() & ")", "Address", DataViewRowState.CurrentRows)
  End Function

  Public Function GetLoopModules() As DataView
    Return New DataView(DatasetConfig.Tables("tab_Moduli"), "IDTipoMod = 2", "Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Looks up each module's type in lkp_TipiMod and copies the SENS ones into a clone of
  ''' tab_Moduli, so the view is detached from the configuration. A module whose type is missing
  ''' from the lookup makes the (0) index throw.
  ''' </summary>
  Public Function GetSensorModules() As DataView
    Dim dt As DataTable = DatasetConfig.Tables("tab_Moduli").Clone
    For Each dr As DataRow In DatasetConfig.Tables("tab_Moduli").Rows
      If DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & dr("IDTipoMod"))(0)("ModType").ToString = "SENS" Then
        dt.ImportRow(dr)
      End If
    Next

    Return New DataView(dt, "", "Address", DataViewRowState.CurrentRows)
  End Function

  Public Function GetRelayModules() As DataView
    Return New DataView(_dsConfig.Tables("tab_Moduli"), "IDTipoMod IN (" & GetOutputModulesInClause() & ")", "Address", DataViewRowState.CurrentRows)
  End Function

  Public Function GetMonitors() As DataView
    Return New DataView(DatasetConfig.Tables("tab_Moduli"), "IDTipoMod = 42", "Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Each channel is reset before the rows are deleted, so events that point at these channels and
  ''' redundancy links on other modules are cleared too.
  ''' So are the module's own events (ChanAddr 0).
  ''' </summary>
  Public Sub DeleteModule(modAddr As Object)

    ' modAddr is concatenated into the filters, so it must hold a number.
    Dim dr As DataRow() = DatasetConfig.Tables("tab_Moduli").Select("Address = " & modAddr)
    If dr.Length > 0 Then
      Dim chans As New DataView(DatasetConfig.Tables("tab_Channels"), "ModAddr = " & modAddr, "", DataViewRowState.CurrentRows)
      ' Reset runs while the channels still exist, because ResetChannel looks each one up, clears
      ' the events where it is relay or source and unlinks its redundant partner. Only then are
      ' the rows removed.
      For i As Integer = 0 To chans.Count - 1
        ResetChannel(modAddr, chans(i)("Address"), False)
      Next
      ' Deleted rows leave the CurrentRows view, so chans(0) is always the next remaining channel.
      While chans.Count > 0
        chans(0).Row.Delete()
      End While
      Me.DatasetConfig.Tables("tab_Channels").AcceptChanges()
      ' Catches every event whose source is this module, whatever its ChanAddr.
      For Each evt As DataRow In DatasetConfig.Tables("tab_Eventi").Select("ModAddr = " & modAddr)
        evt.Delete()
      Next
      Me.DatasetConfig.Tables("tab_Eventi").AcceptChanges()

      dr(0).Delete()
      Me.DatasetConfig.Tables("tab_Moduli").AcceptChanges()
      ' SistemaCanali then deletes any events that still use the module's channels as relay.
      SistemaCanali()
      _configChanged = True
    End If
  End Sub

  ''' <summary>
  ''' Compares address with each typed module's first address and with Address + NumAddr - 1,
  ''' skipping excludeModule. For example, a module at 10 with NumAddr 3 gives True for 10 and for
  ''' 12.
  ''' </summary>
  Public Function IsModuleAddressTaken(address As Integer, Optional excludeModule As Integer = -1) As Boolean
    Dim available As New List(Of Integer)
    For Each dr As DataRow In DatasetConfig.Tables("tab_Moduli").Select("IDTipoMod <> 0 AND Address <> " & excludeModule)
      Dim numAddr As Integer = DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & dr("IDTipoMod"))(0)("NumAddr")
      If address = dr("Address") OrElse address = dr("Address") + numAddr - 1 Then
        Return True
      End If
    Next

    Return False
  End Function

  ''' <summary>
  ''' A module counts as configured once any of its channels has a non-zero Status.
  ''' </summary>
  Public Function IsModuleConfigured(address As Integer) As Boolean
    Dim dv As New DataView(Me.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & address & " And Status <> 0", "", DataViewRowState.CurrentRows)

    Return (dv.Count > 0)
  End Function

  ''' <summary>
  ''' Unlike GetSupportedModules, an unknown control unit type returns False instead of throwing.
  ''' </summary>
  Public Function IsModuleSupported(tipoCentrale As Integer, idTipoMod As Integer) As Boolean
    Dim dv As New DataView(DatasetConfig.Tables("lkp_TipiCentrale"), "IDTipoCent = " & tipoCentrale, "", DataViewRowState.CurrentRows)
    If dv.Count > 0 Then
      Dim supported As String() = dv.ToTable.Rows(0)("ModSupported").ToString.Split(",")
      For Each mod_code As String In supported
        If mod_code = idTipoMod Then
          Return True
        End If
      Next

      Return False
    End If

    Return False
  End Function

  ''' <summary>
  ''' Adds a module. Types 45 to 52 come in pairs: one row at the given address and one at address +
  ''' 4000, with types 4 apart. For example, type 46 at 10 gives rows 10 (type 46) and 4010 (type
  ''' 50), and type 50 at 10 gives the same two rows. Only the given address is checked for a clash.
  ''' </summary>
  Public Sub AddAimModule(tipoCentrale As DataRow, Address As Integer, IDZona As Integer, DescMod As String,
                        [Loop] As Integer, OtherInfo As String, IDTipoMod As Byte)
    If GetModule(Address) IsNot Nothing Then
      Throw New Exception("A module with address " & Address & " already exists!")
    End If

    Dim dr As DataRow = DatasetConfig.Tables("tab_Moduli").NewRow
    dr("IDZona") = IDZona
    dr("DescMod") = DescMod
    ' Types 49 to 52 take the higher address themselves, and their companion gets the given one.
    dr("Address") = IIf(IDTipoMod >= 49 And IDTipoMod <= 52, Address + 4000, Address)
    dr("Loop") = [Loop]
    dr("OtherInfo") = OtherInfo
    dr("IDTipoMod") = IDTipoMod
    DatasetConfig.Tables("tab_Moduli").Rows.Add(dr)

    ' Aggiunta PRE modulo relè ripetutore
    If IDTipoMod >= 45 And IDTipoMod <= 48 Then
      Dim dr1 As DataRow
      dr1 = DatasetConfig.Tables("tab_Moduli").NewRow
      dr1("IDZona") = IDZona
      dr1("DescMod") = DescMod
      dr1("Address") = Address + 4000
      dr1("Loop") = [Loop]
      dr1("OtherInfo") = OtherInfo
      dr1("IDTipoMod") = IDTipoMod + 4
      DatasetConfig.Tables("tab_Moduli").Rows.Add(dr1)

      ' Aggiunta POST modulo relè ripetutore
    ElseIf IDTipoMod >= 49 And IDTipoMod <= 52 Then
      Dim dr2 As DataRow
      dr2 = DatasetConfig.Tables("tab_Moduli").NewRow
      dr2("IDZona") = IDZona
      dr2("DescMod") = DescMod
      dr2("Address") = Address
      dr2("Loop") = [Loop]
      dr2("OtherInfo") = OtherInfo
      dr2("IDTipoMod") = IDTipoMod - 4
      DatasetConfig.Tables("tab_Moduli").Rows.Add(dr2)
    End If

    DatasetConfig.Tables("tab_Moduli").AcceptChanges()
    ' Creates channels 1 to NumChan for each new row.
    SistemaCanali()

    _configChanged = True
  End Sub

  ''' <summary>
  ''' Address identifies the row and is written back unchanged; ChangeModuleAddress is the method
  ''' that moves a module. The module type is not changed here.
  ''' </summary>
  Public Sub UpdateAimModule(tipoCentrale As Integer, Address As Integer, IDZona As Integer, DescMod As String,
                        [Loop] As Integer, OtherInfo As String)
    Dim dr As DataRow = GetModule(Address)
    If dr Is Nothing Then
      Throw New Exception("A module with address " & Address & " does Not exists!")
    End If

    dr("IDZona") = IDZona
    dr("DescMod") = DescMod
    dr("Address") = Address
    dr("Loop") = [Loop]
    dr("OtherInfo") = OtherInfo
    DatasetConfig.Tables("tab_Moduli").AcceptChanges()
    ' Rechecks channels and events after the edit.
    SistemaCanali()

    _configChanged = True
  End Sub

  ''' <summary>
  ''' Moves modules whose loop number is above the highest loop GetLoops now offers back to loop 1.
  ''' For example, if the bus type now has 2 loops, a module on loop 3 goes to loop 1. No
  ''' AcceptChanges is called.
  ''' </summary>
  Public Sub FixModulesForLoopChanged()

    Dim dt As DataTable = GetLoops()
    Dim max_loops As Integer = 0
    For Each dr As DataRow In dt.Rows
      If dr("Loop") > max_loops Then
        max_loops = dr("Loop")
      End If
    Next

    Dim dv As DataView = GetModules()
    For i As Integer = 0 To dv.Count - 1
      If dv(i)("Loop") > max_loops Then
        dv(i).Row("Loop") = 1
        _configChanged = True
      End If
    Next
  End Sub

  ''' <summary>
  ''' Rewrites the address wherever it serves as a key: the module rows, the channels' ModAddr, and
  ''' in events both as relay (RelayMod) and as source (ModAddr).
  ''' </summary>
  Public Sub ChangeModuleAddress(oldAddress As Integer, newAddress As Integer)
    For Each row As DataRow In _dsConfig.Tables("tab_Moduli").Select("Address = " & oldAddress)
      row("Address") = newAddress
    Next

    For Each row As DataRow In _dsConfig.Tables("tab_Channels").Select("ModAddr = " & oldAddress)
      row("ModAddr") = newAddress
    Next

    For Each row As DataRow In _dsConfig.Tables("tab_Eventi").Rows
      If row("RelayMod") = oldAddress Then
        row("RelayMod") = newAddress
      End If

      If row("ModAddr") = oldAddress Then
        row("ModAddr") = newAddress
      End If
    Next

    _configChanged = True
  End Sub

  ' METHODS RELATED TO EVENTS

  Public Function GetEventiSensori() As DataView
    Dim filter As String = ""

    ' Unless the control unit type's description contains Park, sensors are offered only relay
    ' event types with an id below 19.
    If Not DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent = " & IDTipoCent)(0)("DescTipoCent").ToString.Contains("Park") Then
      filter = "IDTipoEvtRelay < 19 And Sensore = True"
    Else
      filter = "Sensore = True"
    End If


    Return New DataView(DatasetConfig.Tables("lkp_TipiEvtRelay"), filter, "IDTipoEvtRelay", DataViewRowState.CurrentRows)
  End Function

  Public Function GetEventiModuli() As DataView
    Return New DataView(DatasetConfig.Tables("lkp_TipiEvtRelay"), "Modulo = True", "IDTipoEvtRelay", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Maps the stored TipoRelay number 0, 1 or 2 to the enum, with 0 as the fallback for null.
  ''' </summary>
  Public Function GetTipoRelay(relay As DataRow) As TipoRelayEnum
    Select Case (Nz(relay("TipoRelay"), 0))
      Case 0
        Return TipoRelayEnum.RelayDiSensore
      Case 1
        Return TipoRelayEnum.RelayDiModulo
      Case 2
        Return TipoRelayEnum.RelayGenerico
    End Select
  End Function

  ''' <summary>
  ''' Changing the relay type also drops every event of the relay and of its redundant partner, and
  ''' resets their Gestione and Voting, through ResetEventsForChannel.
  ''' </summary>
  Public Sub SetTipoRelay(relay As DataRow, tipo As TipoRelayEnum)
    Select Case tipo
      Case TipoRelayEnum.RelayDiSensore
        relay("TipoRelay") = 0

      Case TipoRelayEnum.RelayDiModulo
        relay("TipoRelay") = 1

      Case TipoRelayEnum.RelayGenerico
        relay("TipoRelay") = 2
    End Select

    ResetEventsForChannel(relay("ModAddr"), relay("Address"))

    SistemaIDEventi()
    _configChanged = True
  End Sub

  ''' <summary>
  ''' Makes drRedundant a copy of drChan. Every column except the address keys and redundancy links
  ''' is copied, the two rows are linked to each other, the partner's events are replaced by copies
  ''' of the original's, and both end with the same status.
  ''' </summary>
  Public Sub ApplyRedundancy(drChan As DataRow, drRedundant As DataRow)
    For Each colChan As DataColumn In drChan.Table.Columns
      Select Case colChan.ColumnName
        Case "ModAddr", "Address", "RedundantChannelMod", "RedundantChannelChan"
          ' Non devo distruggere la chiave del record

        Case Else
          drRedundant(colChan) = drChan(colChan)

      End Select
    Next

    ' Copio le celle di riferimento
    drChan("RedundantChannelMod") = drRedundant("ModAddr")
    drChan("RedundantChannelChan") = drRedundant("Address")
    drRedundant("RedundantChannelMod") = drChan("ModAddr")
    drRedundant("RedundantChannelChan") = drChan("Address")

    ' Cancello gli eventi del canale ridondante (dovrebbe essere un array vuoto
    Dim eventi As DataRow() = Me.DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & drRedundant("ModAddr") & " And RelayChan = " & drRedundant("Address"))
    ' Rows.Remove takes the partner's old events out of the table immediately, before the copies
    ' are added.
    For i As Integer = 0 To eventi.Length - 1
      DatasetConfig.Tables("tab_Eventi").Rows.Remove(eventi(i))
    Next

    DatasetConfig.Tables("tab_Eventi").AcceptChanges()
    SistemaIDEventi()

    ' Copio gli eventi dal canale originale a quello ridondante
    eventi = Me.DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & drChan("ModAddr") & " And RelayChan = " & drChan("Address"))
    For i As Integer = 0 To eventi.Length - 1
      ' IDEvt starts at 0 and SistemaIDEventi assigns the real number.
      Dim drNew As DataRow = Me.DatasetConfig.Tables("tab_Eventi").NewRow
      drNew("RelayMod") = drRedundant("ModAddr")
      drNew("RelayChan") = drRedundant("Address")
      drNew("IDEvt") = 0
      drNew("ModAddr") = eventi(i)("ModAddr")
      drNew("ChanAddr") = eventi(i)("ChanAddr")
      drNew("CodEvento") = eventi(i)("CodEvento")
      Me.DatasetConfig.Tables("tab_Eventi").Rows.Add(drNew)
    Next

    SistemaIDEventi()

    ' Status 3 becomes 4, status 2 and 4 stay as they are, and any other value, including 0 and
    ' null, becomes 5. GetStatusString shows 4 as DR and 5 as NDR.
    If Nz(drChan("Status"), 0) = 3 Then
      drChan("Status") = 4
    ElseIf Nz(drChan("Status"), 0) <> 2 AndAlso Nz(drChan("Status"), 0) <> 3 AndAlso Nz(drChan("Status"), 0) <> 4 Then
      drChan("Status") = 5
    End If
    drRedundant("Status") = drChan("Status")

  End Sub

  ''' <summary>
  ''' Copies one channel onto each target in cloneTo, where item(0) is the target module address and
  ''' item(1) the channel address. Targets that don't exist are skipped, and nothing happens if the
  ''' source doesn't exist.
  ''' </summary>
  Public Sub CloneChannel(modAddr As Integer, chanAddr As Integer, cloneTo As Object(), clonaDescrizione As Boolean)
    Dim drChanToClone As DataRow = Nothing
    Dim DrChan As DataRow() = Me.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & modAddr & " And Address = " & chanAddr)

    If DrChan.Length > 0 Then
      drChanToClone = DrChan(0)

      For i As Integer = 0 To cloneTo.Length - 1
        Dim modTo As Integer = cloneTo(i)(0)
        Dim chanTo As Integer = cloneTo(i)(1)

        DrChan = Me.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & modTo & " And Address = " & chanTo)

        If DrChan.Length > 0 Then
          Dim drChanTo As DataRow = DrChan(0)
          ' The target is reset first, which clears its events, its role as event source and its
          ' redundant link, so only the source's settings and relay events remain.
          ResetChannel(modTo, chanTo, False)

          ' Address keys and redundancy links are kept, and DescChan is copied only when
          ' clonaDescrizione is True.
          For Each colFrom As DataColumn In drChanToClone.Table.Columns
            Select Case colFrom.ColumnName
              Case "ModAddr", "Address", "RedundantChannelMod", "RedundantChannelChan"
                ' Non devo distruggere la chiave del record

              Case "DescChan"
                If clonaDescrizione Then
                  drChanTo(colFrom) = drChanToClone(colFrom)
                End If

              Case Else
                drChanTo(colFrom) = drChanToClone(colFrom)
            End Select
          Next

          ' Events where the source channel is the relay are duplicated onto the target. IDEvt is
          ' left unset here and is numbered by SistemaIDEventi at the end.
          Dim drEvents As DataRow() = Me.DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & modAddr & " And RelayChan = " & chanAddr)
          For Each drEvt As DataRow In drEvents
            Dim drNew As DataRow = Me.DatasetConfig.Tables("tab_Eventi").NewRow
            drNew("RelayMod") = modTo
            drNew("RelayChan") = chanTo
            drNew("ModAddr") = drEvt("ModAddr")
            drNew("ChanAddr") = drEvt("ChanAddr")
            drNew("CodEvento") = drEvt("CodEvento")
            Me.DatasetConfig.Tables("tab_Eventi").Rows.Add(drNew)
          Next
          Me.DatasetConfig.Tables("tab_Eventi").AcceptChanges()
        End If
      Next

      SistemaIDEventi()
      _configChanged = True
    End If
  End Sub

  ' METHODS RELATED TO CHANNELS

  Public Function GetChannel(modAddr As Integer, chanAddr As Integer) As DataRow
    ' Returns the first current row for the module and channel address, or Nothing.
    Dim dv As New DataView(Me.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & modAddr & " And Address = " & chanAddr, "", DataViewRowState.CurrentRows)
    If dv.Count = 0 Then
      Return Nothing
    End If

    Return dv(0).Row
  End Function

  Public Function GetChannels(moduleAddress As Integer) As DataView
    Return New DataView(Me.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & moduleAddress, "Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Distinct non-empty channel descriptions, in the order the distinct table returns them.
  ''' </summary>
  Public Function GetChannelDescriptions() As List(Of String)
    Dim channels As DataTable = (New DataView(Me.DatasetConfig.Tables("tab_Channels"), "", "", DataViewRowState.CurrentRows)).ToTable(True, "DescChan")
    Dim descrizioni As New List(Of String)

    For Each dr As DataRow In channels.Rows
      If Nz(dr("DescChan"), "") <> "" Then
        descrizioni.Add(Nz(dr("DescChan"), ""))
      End If
    Next

    Return descrizioni
  End Function

  ''' <summary>
  ''' Channels whose module has any non-OUT type. For example, input modules at 3 and 7 give the
  ''' filter ModAddr In (3,7). With no input modules the filter stays empty and every channel is
  ''' returned.
  ''' </summary>
  Public Function GetInputChannels() As DataView
    Dim inputModules As DataView = GetInputModules(True)
    Dim filter As String = ""
    For i As Integer = 0 To inputModules.Count - 1
      filter = filter & inputModules(i)("Address") & ","
    Next
    If filter.EndsWith(",") Then
      filter = filter.Substring(0, filter.Length - 1)
    End If

    Dim clause As String = ""
    If filter.Trim <> "" Then
      clause = "ModAddr In (" & filter & ")"
    End If

    Return New DataView(_dsConfig.Tables("tab_Channels"), clause, "ModAddr, Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Works on a copy of tab_Channels, so the display columns added here never reach the
  ''' configuration or a saved file. Each row's module type and zone are looked up; a channel whose
  ''' module or module type is missing makes these lookups throw.
  ''' </summary>
  Public Function GetInputChannelsGrid() As DataView
    ' Creo una copia della tabella di riferimento per garantire una distinzione delle due tabelle
    Dim dt As DataTable = Me.DatasetConfig.Tables("tab_Channels").Copy()

    ' Aggiungo le colonne calcolate alla copia della tabella
    dt.Columns.Add("DescTipoMod", GetType(String))
    dt.Columns.Add("ModType", GetType(String))
    dt.Columns.Add("CodFw", GetType(String))
    dt.Columns.Add("DescZona", GetType(String))
    dt.Columns.Add("Ridondante", GetType(String))

    ' calcolo i valori delle colonne inserite in base alla chiave primaria del row del canale
    For Each row As DataRow In dt.Rows
      Dim module_ As DataRow = GetModule(row("ModAddr"))
      Dim moduleType As DataRow = GetModuleType(row("ModAddr"))
      ' The zone is the channel's own IDZona when set, otherwise its module's.
      Dim zona As DataRow = GetZone(Nz(row("IDZona"), module_("IDZona")))

      row("DescTipoMod") = moduleType("DescTipoMod")
      row("ModType") = moduleType("ModType")
      row("CodFw") = moduleType("CodFw")
      row("IDZona") = row("IDZona")
      row("DescZona") = zona("DescZona")

      If HasRedundantChannel(row) Then
        ' For example, a partner at module 7, channel 3 shows as 00703.
        row("Ridondante") = Format(row("RedundantChannelMod"), "000") & Format(row("RedundantChannelChan"), "00")
      Else
        row("Ridondante") = ""
      End If
    Next

    ' Only non-OUT channels are kept, after all rows have been filled.
    Return New DataView(dt, "ModType <> 'OUT'", "ModAddr, Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Same as the input grid, but keeps only the channels of OUT modules.
  ''' </summary>
  Public Function GetOutputChannelsGrid() As DataView
    ' Creo una copia della tabella di riferimento per garantire una distinzione delle due tabelle
    Dim dt As DataTable = Me.DatasetConfig.Tables("tab_Channels").Copy()

    ' Aggiungo le colonne calcolate alla copia della tabella
    dt.Columns.Add("DescTipoMod", GetType(String))
    dt.Columns.Add("ModType", GetType(String))
    dt.Columns.Add("CodFw", GetType(String))
    dt.Columns.Add("DescZona", GetType(String))
    dt.Columns.Add("Ridondante", GetType(String))

    ' calcolo i valori delle colonne inserite in base alla chiave primaria del row del canale
    For Each row As DataRow In dt.Rows
      Dim module_ As DataRow = GetModule(row("ModAddr"))
      Dim moduleType As DataRow = GetModuleType(row("ModAddr"))
      Dim zona As DataRow = GetZone(Nz(row("IDZona"), module_("IDZona")))

      row("DescTipoMod") = moduleType("DescTipoMod")
      row("ModType") = moduleType("ModType")
      row("CodFw") = moduleType("CodFw")
      row("DescZona") = zona("DescZona")

      If HasRedundantChannel(row) Then
        row("Ridondante") = Format(row("RedundantChannelMod"), "000") & Format(row("RedundantChannelChan"), "00")
      Else
        row("Ridondante") = ""
      End If
    Next

    Return New DataView(dt, "ModType = 'OUT'", "ModAddr, Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Complement of GetInputChannels: channels whose module is not of a non-OUT type. With no input
  ''' modules the filter is empty and every channel is returned.
  ''' </summary>
  Public Function GetOutputChannels() As DataView
    Dim inputModules As DataView = GetInputModules(True)
    Dim filter As String = ""
    For i As Integer = 0 To inputModules.Count - 1
      filter = filter & inputModules(i)("Address") & ","
    Next
    If filter.EndsWith(",") Then
      filter = filter.Substring(0, filter.Length - 1)
    End If

    Dim clause As String = ""
    If filter.Trim <> "" Then
      clause = "ModAddr not in (" & filter & ")"
    End If

    Return New DataView(_dsConfig.Tables("tab_Channels"), clause, "ModAddr, Address", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' A channel without a link looks up module 0, channel 0.
  ''' </summary>
  Public Function GetRedundantChannel(drChan As DataRow) As DataRow
    Return GetChannel(Nz(drChan("RedundantChannelMod"), 0), Nz(drChan("RedundantChannelChan"), 0))
  End Function

  ''' <summary>
  ''' Maps Status to a short code: 0 and 1 give ND, 2 gives NE, 3 and 50 give D, 4 gives DR, 5 gives
  ''' NDR, and anything else gives a dash. A null or empty Status fails the CInt conversion.
  ''' </summary>
  Public Function GetStatusString(channel As DataRow) As String
    Select Case CInt(channel("Status").ToString)
      Case 0, 1
        Return "ND"
      Case 2
        Return "NE"
      Case 3, 50
        Return "D"
      Case 4
        Return "DR"
      Case 5
        Return "NDR"
    End Select

    Return "-"
  End Function

  ''' <summary>
  ''' Only RedundantChannelMod is checked; a non-zero module address means the channel is linked.
  ''' </summary>
  Public Function HasRedundantChannel(drChan As DataRow) As Boolean
    If Nz(drChan("RedundantChannelMod"), 0) <> 0 Then
      Return True
    End If

    Return False
  End Function

  Public Function IsSet(moduleAddress As Integer, channelAddress As Integer) As Boolean
    Dim chan As DataRow = GetChannel(moduleAddress, channelAddress)

    If chan IsNot Nothing Then
      Return IsSet(chan)
    End If

    Return False
  End Function

  ''' <summary>
  ''' Status 3 or 4 counts as set; the Excel export prints profile, gas and detector only for such
  ''' channels.
  ''' </summary>
  Public Function IsSet(drChan As DataRow) As Boolean
    If Nz(drChan("Status"), 0) = 3 Or Nz(drChan("Status"), 0) = 4 Then
      Return True
    End If

    Return False
  End Function


  ''' <summary>
  ''' Translates idEvt through lkp_TipiEvtRelay.CodFw, then removes the first event on this relay
  ''' with that CodEvento. If no event matches, indexing (0) throws.
  ''' </summary>
  Public Sub RemoveEventGeneric(relay As DataRow, idEvt As Integer)
    Dim codEvt As Integer = Me.ConfigLookup("CodFw", "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & idEvt)

    Dim eventRow As DataRow = Me.DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & relay("ModAddr") _
                                                        & " AND RelayChan = " & relay("Address") _
                                                        & " AND CodEvento = " & codEvt)(0)

    Me.DatasetConfig.Tables("tab_Eventi").Rows.Remove(eventRow)
    Me.DatasetConfig.Tables("tab_Eventi").AcceptChanges()

    SistemaIDEventi()
    Me._configChanged = True
  End Sub

  ''' <summary>
  ''' Same as RemoveEventGeneric, but the event must also have this channel as its source.
  ''' </summary>
  Public Sub RemoveEventChannel(relay As DataRow, channel As DataRow, idEvt As Integer)
    Dim codEvt As Integer = Me.ConfigLookup("CodFw", "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & idEvt)

    Dim eventRow As DataRow = Me.DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & relay("ModAddr") _
                                                        & " AND RelayChan = " & relay("Address") _
                                                        & " AND ModAddr = " & channel("ModAddr") _
                                                        & " AND ChanAddr = " & channel("Address") _
                                                        & " AND CodEvento = " & codEvt)(0)

    Me.DatasetConfig.Tables("tab_Eventi").Rows.Remove(eventRow)
    Me.DatasetConfig.Tables("tab_Eventi").AcceptChanges()

    SistemaIDEventi()
    Me._configChanged = True
  End Sub

  ''' <summary>
  ''' Unlinks both channels and sets each one with a positive status back to 3, which
  ''' GetStatusString shows as D. Events are not touched.
  ''' </summary>
  Public Sub RemoveRedundancy(drChan As DataRow)
    Dim drRedundant As DataRow = GetRedundantChannel(drChan)
    If drRedundant IsNot Nothing Then
      drRedundant("RedundantChannelMod") = DBNull.Value
      drRedundant("RedundantChannelChan") = DBNull.Value
    End If
    drChan("RedundantChannelMod") = DBNull.Value
    drChan("RedundantChannelChan") = DBNull.Value

    If Nz(drChan("Status"), 0) > 0 Then
      drChan("Status") = 3
    End If

    If drRedundant IsNot Nothing AndAlso Nz(drRedundant("Status"), 0) > 0 Then
      drRedundant("Status") = 3
    End If
  End Sub

  ''' <summary>
  ''' Resets the channel to its column defaults, keeping the address keys, zone and InputType, and
  ''' sets Status 0. It then deletes the events where the channel is relay and where it is source,
  ''' and unlinks its redundant partner.
  ''' </summary>
  Public Sub ResetChannel(modAddr As Integer, chanAddr As Integer, resetRedundantChannelAlso As Boolean)
    Dim drChan As DataRow = GetChannel(modAddr, chanAddr)
    If drChan IsNot Nothing Then
      ' The link values are captured before the column loop, because that loop resets them too.
      Dim hasRedundant As Boolean = HasRedundantChannel(drChan)
      Dim redundantChanMod As Integer = Nz(drChan("RedundantChannelMod"), 0)
      Dim redundantChanChan As Integer = Nz(drChan("RedundantChannelChan"), 0)

      For Each col As DataColumn In drChan.Table.Columns
        Select Case col.ColumnName
          Case "ModAddr", "Address", "Status", "IDZona", "InputType"

          Case Else
            drChan(col) = col.DefaultValue
        End Select
      Next

      drChan("Status") = 0

      ' Cancello gli eventi del canale
      Dim events As DataRow() = DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & modAddr & " and RelayChan = " & chanAddr)
      For Each evt As DataRow In events
        evt.Delete()
      Next

      DatasetConfig.Tables("tab_Eventi").AcceptChanges()

      ' Cancello gli eventi in cui il canale compare come sorgente
      events = DatasetConfig.Tables("tab_Eventi").Select("ModAddr = " & modAddr & " and ChanAddr = " & chanAddr)
      For Each evt As DataRow In events
        evt.Delete()
      Next

      DatasetConfig.Tables("tab_Eventi").AcceptChanges()

      ' Cancello il collegamento al canale ridondante se presente
      If hasRedundant Then
        Dim drRedundant As DataRow = GetChannel(redundantChanMod, redundantChanChan)
        drRedundant("RedundantChannelMod") = DBNull.Value
        drRedundant("RedundantChannelChan") = DBNull.Value

        If resetRedundantChannelAlso Then
          ' Passing False stops the partner from recursing back into this channel.
          ResetChannel(redundantChanMod, redundantChanChan, False)
        End If
      End If

      DatasetConfig.Tables("tab_Channels").AcceptChanges()
      _configChanged = True
    End If
  End Sub

  ''' <summary>
  ''' Copies onto the channel every column that also exists in the matching tab_RivOfProf row,
  ''' except the profile, gas, detector and address keys. GetDetectorFromProfile throws if the
  ''' combination is not found.
  ''' </summary>
  Public Sub SetChannelFromProfile(drChan As DataRow, profileId As Integer, gasId As Integer, fullscale As Integer, detectorId As Integer)
    Dim drDet As DataRow = GetDetectorFromProfile(profileId, gasId, fullscale, detectorId)
    For Each col As DataColumn In drChan.Table.Columns
      Select Case col.ColumnName
        Case "IDProf", "IDGas", "IDRiv", "ModAddr", "Address"

        Case Else
          If drDet.Table.Columns.Contains(col.ColumnName) Then
            ' drDet comes from a one-row copy, so Table.Rows(0) is drDet itself.
            drChan(col) = drDet.Table.Rows(0)(col.ColumnName)
          End If
      End Select
    Next
  End Sub

  ''' <summary>
  ''' Events of the relay ordered by IDEvt; both addresses are turned into text for the filter.
  ''' </summary>
  Public Function GetEvents(relay As DataRow) As DataView

    Return New DataView(DatasetConfig.Tables("tab_Eventi"), "RelayMod = " & relay("ModAddr").ToString & " and RelayChan = " & relay("Address").ToString, "IDEvt", DataViewRowState.CurrentRows)
  End Function

  ''' <summary>
  ''' Reverse lookup from a stored CodEvento to its lkp_TipiEvtRelay row; returns Nothing when the
  ''' code is unknown.
  ''' </summary>
  Public Function GetEventTypeFromEventCode(eventCode As Integer) As DataRow
    Dim dv As New DataView(DatasetConfig.Tables("lkp_TipiEvtRelay"), "CodFw = " & eventCode, "", DataViewRowState.CurrentRows)
    If dv.Count = 0 Then
      Return Nothing
    End If

    Return dv(0).Row
  End Function

  ''' <summary>
  ''' The relay must exist, because GetEvents reads its columns directly.
  ''' </summary>
  Public Sub ResetEventsForChannel(modAddr As Integer, chanAddr As Integer)
    Dim relay As DataRow = GetChannel(modAddr, chanAddr)

    Dim relayEventView As DataView = GetEvents(relay)

    ' Deleted rows leave the view, so the loop ends when the relay has no events left.
    While relayEventView.Count > 0
      relayEventView(0).Row.Delete()
    End While

    DatasetConfig.Tables("tab_Eventi").AcceptChanges()
    relay("Gestione") = "OR"
    relay("Voting") = 0

    If HasRedundantChannel(relay) Then
      Dim drRedundant As DataRow = GetRedundantChannel(relay)
      relayEventView = GetEvents(drRedundant)

      While relayEventView.Count > 0
        relayEventView(0).Row.Delete()
      End While

      DatasetConfig.Tables("tab_Eventi").AcceptChanges()
      drRedundant("Gestione") = "OR"
      drRedundant("Voting") = 0
    End If

    SistemaIDEventi()
    _configChanged = True
  End Sub

  ''' <summary>
  ''' Adds an event fired by channel for the relay. Rows.Add takes values in tab_Eventi's column
  ''' order: RelayMod, RelayChan, IDEvt, ModAddr, ChanAddr, CodEvento. The relay takes the event
  ''' type and status 3, and a redundant partner gets the same event and status.
  ''' </summary>
  Public Sub AddEventChannel(relay As DataRow, channel As DataRow, idEvt As Integer)
    Dim idEventiRelay As Integer = 1
    Dim dv As DataView = GetEvents(relay)
    ' The IDEvt computed here is only provisional, because SistemaIDEventi renumbers all events at
    ' the end.
    For i As Integer = 0 To dv.Count - 1
      If Nz(dv(i)("IDEvt"), 0) > idEventiRelay Then
        idEventiRelay = Nz(dv(i)("IDEvt"), 0) + 1
      End If
    Next

    Dim codEvt As Integer = Me.ConfigLookup("CodFw", "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & idEvt)
    DatasetConfig.Tables("tab_Eventi").Rows.Add(New Object() {relay("ModAddr"), relay("Address"), idEventiRelay, channel("ModAddr"), channel("Address"), codEvt})
    DatasetConfig.Tables("tab_Eventi").AcceptChanges()
    relay("IDTipoEvtRelay") = idEvt
    relay("Status") = 3

    If HasRedundantChannel(relay) Then
      Dim drRedundant As DataRow = GetRedundantChannel(relay)
      DatasetConfig.Tables("tab_Eventi").Rows.Add(New Object() {drRedundant("ModAddr"), drRedundant("Address"), idEventiRelay, channel("ModAddr"), channel("Address"), codEvt})
      DatasetConfig.Tables("tab_Eventi").AcceptChanges()
      drRedundant("IDTipoEvtRelay") = idEvt
      drRedundant("Status") = 3
    End If

    SistemaIDEventi()
    _configChanged = True
  End Sub

  ''' <summary>
  ''' Needs an existing event between relay and channel, or indexing (0) throws; it then adds an
  ''' event with the new type in the same way as AddEventChannel.
  ''' </summary>
  Public Sub UpdateEventChannel(relay As DataRow, channel As DataRow, idEvt As Integer)
    Dim dr As DataRow = DatasetConfig.Tables("tab_Eventi").NewRow
    Dim oldRow As DataRow = DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & relay("ModAddr") _
                                                        & " AND RelayChan = " & relay("Address") _
                                                        & " AND ModAddr = " & channel("ModAddr") _
                                                        & " AND ChanAddr = " & channel("Address"))(0)

    Dim idEventiRelay As Integer = 1
    Dim dv As DataView = GetEvents(relay)
    For i As Integer = 0 To dv.Count - 1
      If Nz(dv(i)("IDEvt"), 0) > idEventiRelay Then
        idEventiRelay = Nz(dv(i)("IDEvt"), 0) + 1
      End If
    Next

    Dim codEvt As Integer = Me.ConfigLookup("CodFw", "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & idEvt)
    DatasetConfig.Tables("tab_Eventi").Rows.Add(New Object() {relay("ModAddr"), relay("Address"), idEventiRelay, channel("ModAddr"), channel("Address"), codEvt})
    DatasetConfig.Tables("tab_Eventi").AcceptChanges()
    relay("IDTipoEvtRelay") = idEvt
    relay("Status") = 3

    If HasRedundantChannel(relay) Then
      Dim drRedundant As DataRow = GetRedundantChannel(relay)
      DatasetConfig.Tables("tab_Eventi").Rows.Add(New Object() {drRedundant("ModAddr"), drRedundant("Address"), idEventiRelay, channel("ModAddr"), channel("Address"), codEvt})
      DatasetConfig.Tables("tab_Eventi").AcceptChanges()
      drRedundant("IDTipoEvtRelay") = idEvt
      drRedundant("Status") = 3
    End If

    SistemaIDEventi()
    _configChanged = True
  End Sub

  ''' <summary>
  ''' Module-level event: ChanAddr is 0 and ModAddr is the module's address. With a partner,
  ''' ApplyRedundancy recopies the whole relay, events included, onto it.
  ''' </summary>
  Public Sub AddEventModule(relay As DataRow, modulo As DataRow, idEvt As Integer)
    Dim idEventiRelay As Integer = 1
    Dim dv As DataView = GetEvents(relay)

    For i As Integer = 0 To dv.Count - 1
      If Nz(dv(i)("IDEvt"), 0) > idEventiRelay Then
        idEventiRelay = Nz(dv(i)("IDEvt"), 0) + 1
      End If
    Next

    Dim codEvt As Integer = Me.ConfigLookup("CodFw", "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & idEvt)
    DatasetConfig.Tables("tab_Eventi").Rows.Add(New Object() {relay("ModAddr"), relay("Address"), idEventiRelay, modulo("Address"), 0, codEvt})
    DatasetConfig.Tables("tab_Eventi").AcceptChanges()
    relay("IDTipoEvtRelay") = idEvt
    relay("Status") = 3

    If HasRedundantChannel(relay) Then
      ApplyRedundancy(relay, GetRedundantChannel(relay))
    End If

    SistemaIDEventi()
    _configChanged = True
  End Sub

  ''' <summary>
  ''' Generic event with source 0/0; codEvento is stored as given, without translation through
  ''' lkp_TipiEvtRelay, and Gestione is set to OR.
  ''' </summary>
  Public Sub AddEventGeneric(relay As DataRow, codEvento As Integer)
    Dim idEventiRelay As Integer = 1
    Dim dv As DataView = Me.GetEvents(relay)

    For i = 0 To dv.Count - 1
      If Nz(dv(i)("IDEvt"), 0) > idEventiRelay Then
        idEventiRelay = Nz(dv(i)("IDEvt"), 0) + 1
      End If
    Next

    DatasetConfig.Tables("tab_Eventi").Rows.Add(New Object() {relay("ModAddr"), relay("Address"), idEventiRelay, 0, 0, codEvento})
    DatasetConfig.Tables("tab_Eventi").AcceptChanges()
    relay("Status") = 3
    relay("Gestione") = "OR"

    If HasRedundantChannel(relay) Then
      ApplyRedundancy(relay, GetRedundantChannel(relay))
    End If

    SistemaIDEventi()
    _configChanged = True
  End Sub

  ' EXPORT

  Public Sub ExportToTextFile(fileName As String)
    ' Writes five sections, each made of a title, a line of 80 dashes and a tab-separated dump of
    ' one table: control unit, zones, modules, channels, events.
    Dim sb As New StringBuilder()
    sb.AppendLine("Control Unit Info")
    sb.AppendLine(New String("-"c, 80))
    sb.Append(ExportDataTableToText(Me.DatasetConfig.Tables("tab_Centrale")))
    sb.AppendLine()

    sb.AppendLine("Zones")
    sb.AppendLine(New String("-"c, 80))
    sb.Append(ExportDataTableToText(Me.DatasetConfig.Tables("tab_Zone")))
    sb.AppendLine()

    sb.AppendLine("Modules")
    sb.AppendLine(New String("-"c, 80))
    sb.Append(ExportDataTableToText(Me.DatasetConfig.Tables("tab_Moduli")))
    sb.AppendLine()

    sb.AppendLine("Channels")
    sb.AppendLine(New String("-"c, 80))
    sb.Append(ExportDataTableToText(Me.DatasetConfig.Tables("tab_Channels")))
    sb.AppendLine()

    sb.AppendLine("Events")
    sb.AppendLine(New String("-"c, 80))
    sb.Append(ExportDataTableToText(Me.DatasetConfig.Tables("tab_Eventi")))

    File.WriteAllText(fileName, sb.ToString)
  End Sub

  ''' <summary>
  ''' Writes a header of column names, then one line per row, with fields separated by tabs and no
  ''' trailing tab. Values go through ToString, so nulls come out empty.
  ''' </summary>
  Private Function ExportDataTableToText(dt As DataTable) As String
    Dim sb As New StringBuilder()
    For Each col As DataColumn In dt.Columns
      sb.Append(col.ColumnName)
      If dt.Columns.IndexOf(col) < dt.Columns.Count - 1 Then
        sb.Append(vbTab)
      End If
    Next
    sb.AppendLine()

    For Each dr As DataRow In dt.Rows
      For Each col As DataColumn In dt.Columns
        sb.Append(dr(col).ToString)
        If dt.Columns.IndexOf(col) < dt.Columns.Count - 1 Then
          sb.Append(vbTab)
        End If
      Next
      sb.AppendLine()
    Next

    Return sb.ToString
  End Function

  ''' <summary>
  ''' Fills a copy of the embedded xlsexport workbook through Excel automation and saves it as
  ''' fileName. The template is first written to a fresh random folder under the temp path, and the
  ''' sheets are filled from row 4 down while a progress form advances per row.
  ''' </summary>
  Public Sub ExportToExcel(fileName As String)

    Dim frm As New FormProgressbar
    Dim tempPath As String = IO.Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName)).FullName
    File.WriteAllBytes(tempPath & "\xlsexport.xls", My.Resources.xlsexport)
    Dim xlsApp, xlsSheet, xlsNewFile
    xlsApp = CreateObject("Excel.Application")
    xlsNewFile = xlsApp.Workbooks.Open(fileName:=tempPath & "\xlsexport.xls")

    ' tab 1
    xlsSheet = xlsNewFile.Worksheets("System Information")
    ' Cell A1 gets the description of the Init control unit type.
    xlsSheet.Cells(1, 1).Value = RecordCentrale(Me._IDTipoCent)("DescTipoCent").ToString
    Dim dataCentrale As DataRowView = GetCentrale()
    xlsSheet.Cells(2, 2).Value = dataCentrale("Distributor").ToString
    xlsSheet.Cells(3, 2).Value = dataCentrale("ContactDetails").ToString
    xlsSheet.Cells(4, 2).Value = dataCentrale("PanelType").ToString
    xlsSheet.Cells(5, 2).Value = dataCentrale("SN").ToString
    xlsSheet.Cells(2, 4).Value = dataCentrale("Company").ToString
    xlsSheet.Cells(3, 4).Value = dataCentrale("Plant").ToString
    xlsSheet.Cells(4, 4).Value = dataCentrale("PlantContactDetails").ToString
    xlsSheet.Cells(5, 4).Value = dataCentrale("Resp").ToString
    xlsSheet.Cells(6, 4).Value = dataCentrale("RespContactDetails").ToString
    xlsSheet.Cells(9, 2).Value = dataCentrale("WarmupTime").ToString
    xlsSheet.Cells(10, 2).Value = dataCentrale("MaintenanceTime").ToString
    xlsSheet.Cells(11, 2).Value = dataCentrale("BuzzerReactTime").ToString

    xlsSheet.Cells(12, 2).Value = Nz(ConfigLookup("DescTipoBusit", "lkp_TipiBus", "IDTipoBus = " & Nz(dataCentrale("IDTipoBus"), 0)), "")
    frm.Show()
    ' tab 2
    xlsSheet = xlsNewFile.Worksheets("Zones")
    Dim dataZona As DataView = GetZones()
    frm.Text = "Saving Zones"
    frm.pgbConf.Maximum = dataZona.Count
    Dim c As Integer = 4
    For Each rowZona As DataRowView In dataZona
      xlsSheet.Cells(c, 1).Value = rowZona("IDZona").ToString
      xlsSheet.Cells(c, 2).Value = rowZona("DescZona").ToString
      c += 1
      frm.pgbConf.Increment(1)
    Next

    ' tab 3
    xlsSheet = xlsNewFile.Worksheets("Modules")
    Dim dataModInput As DataView = GetInputModules()
    frm.Text = "Saving Input Modules"
    frm.pgbConf.Value = 0
    frm.pgbConf.Maximum = dataModInput.Count
    c = 4

    ' Input and output modules share one running row counter, so the output modules follow the
    ' input list on the same sheet.
    For Each rowMod As DataRowView In dataModInput
      xlsSheet.Cells(c, 1).Value = GetModuleType(rowMod("Address"))("DescTipoMod").ToString
      xlsSheet.Cells(c, 2).Value = rowMod("SN").ToString
      xlsSheet.Cells(c, 3).Value = rowMod("IDZona").ToString
      xlsSheet.Cells(c, 4).Value = rowMod("DescMod").ToString
      xlsSheet.Cells(c, 5).Value = rowMod("Address").ToString
      xlsSheet.Cells(c, 6).Value = rowMod("Loop").ToString
      xlsSheet.Cells(c, 7).Value = rowMod("OtherInfo").ToString
      c += 1
      frm.pgbConf.Increment(1)
    Next

    Dim dataModOutput As DataView = GetOutputModules()
    frm.Text = "Saving Output Modules"
    frm.pgbConf.Value = 0
    frm.pgbConf.Maximum = dataModOutput.Count
    For Each rowMod As DataRowView In dataModOutput
      xlsSheet.Cells(c, 1).Value = GetModuleType(rowMod("Address"))("DescTipoMod").ToString
      xlsSheet.Cells(c, 2).Value = rowMod("SN").ToString
      xlsSheet.Cells(c, 3).Value = rowMod("IDZona").ToString
      xlsSheet.Cells(c, 4).Value = rowMod("DescMod").ToString
      xlsSheet.Cells(c, 5).Value = rowMod("Address").ToString
      xlsSheet.Cells(c, 6).Value = rowMod("Loop").ToString
      xlsSheet.Cells(c, 7).Value = rowMod("OtherInfo").ToString
      c += 1
      frm.pgbConf.Increment(1)
    Next

    ' tab 4
    xlsSheet = xlsNewFile.Worksheets("Channels")
    Dim dataChanInput As DataView = GetInputChannels()
    frm.Text = "Saving Channels"
    frm.pgbConf.Value = 0
    frm.pgbConf.Maximum = dataChanInput.Count
    c = 4
    For Each rowChan As DataRowView In dataChanInput
      Dim rowMod As DataRow = GetModule(rowChan("ModAddr"))
      ' The zone printed here is the module's zone, not the channel's own IDZona.
      Dim rowZona As DataRow = GetZone(rowMod("IDZona"))

      ' The channel id is the module address padded to three digits followed by the channel padded
      ' to two; for example, module 12, channel 5 gives 01205.
      xlsSheet.Cells(c, 1).Value = String.Format("{0:000}{1:00}", rowChan("ModAddr"), rowChan("Address"))
      xlsSheet.Cells(c, 2).Value = GetModuleType(rowChan("ModAddr"))("DescTipoMod").ToString
      xlsSheet.Cells(c, 3) = rowZona("DescZona").ToString
      xlsSheet.Cells(c, 4).Value = rowChan("DescChan").ToString

      xlsSheet.Cells(c, 5) = GetStatusString(rowChan.Row)

      ' Profile, gas, detector, thresholds and the rest are filled only for channels in status 3
      ' or 4.
      If IsSet(rowChan("ModAddr"), rowChan("Address")) Then
        xlsSheet.Cells(c, 6) = GetProfile(rowChan("IDProf"))("DescProf").ToString
        xlsSheet.Cells(c, 7) = GetGas(rowChan("IDGas"))("DescGas").ToString
        xlsSheet.Cells(c, 8) = GetDetector(rowChan("IDRiv"))("DescRiv").ToString

        xlsSheet.Cells(c, 9).Value = String.Format("{0:000}{1:00}", rowChan("RedundantChannelMod"), rowChan("RedundantChannelChan"))

        If rowChan("UseInstantThr") Then
          xlsSheet.Cells(c, 10).Value = rowChan("Thr1").ToString
          xlsSheet.Cells(c, 11).Value = rowChan("Thr2").ToString
          xlsSheet.Cells(c, 12).Value = rowChan("Thr3").ToString
        End If

        If rowChan("UseAveThr") Then
          xlsSheet.Cells(c, 13).Value = rowChan("AveThr1").ToString
          xlsSheet.Cells(c, 14).Value = rowChan("AveThr2").ToString
          xlsSheet.Cells(c, 15).Value = rowChan("AveThr3").ToString
        End If

        xlsSheet.Cells(c, 16).Value = rowChan("Overrange").ToString

        xlsSheet.Cells(c, 17).Value = rowChan("Hysteresis").ToString

      End If

      c += 1
      frm.pgbConf.Increment(1)
    Next

    ' tab 5
    xlsSheet = xlsNewFile.Worksheets("Relays")
    Dim dataRelay As DataView = GetOutputChannels()
    frm.Text = "Saving Relays"
    frm.pgbConf.Value = 0
    frm.pgbConf.Maximum = dataRelay.Count
    c = 4
    For Each rowCanali As DataRowView In dataRelay
      Dim rowMod As DataRow = GetModule(rowCanali("ModAddr"))
      Dim rowZona As DataRow = GetZone(rowMod("IDZona"))

      xlsSheet.Cells(c, 1).Value = String.Format("{0:000}{1:00}", rowCanali("ModAddr"), rowCanali("Address"))
      xlsSheet.Cells(c, 2) = rowZona("DescZona").ToString
      xlsSheet.Cells(c, 3).Value = rowCanali("DescChan").ToString
      xlsSheet.Cells(c, 4) = GetStatusString(rowCanali.Row)
      xlsSheet.Cells(c, 5).Value = String.Format("{0:000}{1:00}", rowCanali("RedundantChannelMod"), rowCanali("RedundantChannelChan"))
      xlsSheet.Cells(c, 6).Value = rowCanali("NormalmenteEccitato").ToString
      xlsSheet.Cells(c, 7).Value = rowCanali("DisableCPU1").ToString
      xlsSheet.Cells(c, 8).Value = rowCanali("DisableCPU2").ToString

      ' OperationMode may hold a digit or a letter; both map to the same label, and any other
      ' value leaves the cell blank.
      Dim operationMode As Object = Nz(rowCanali("OperationMode"), "")
      If operationMode = "0" OrElse operationMode = "S" Then
        xlsSheet.Cells(c, 9).Value = "Steady"
      ElseIf operationMode = "1" OrElse operationMode = "P" Then
        xlsSheet.Cells(c, 9).Value = "Pulsed"
      ElseIf operationMode = "2" OrElse operationMode = "T" Then
        xlsSheet.Cells(c, 9).Value = "Timed"
      End If

      xlsSheet.Cells(c, 10).Value = rowCanali("DelayAtt").ToString
      xlsSheet.Cells(c, 11).Value = rowCanali("DelayDisatt").ToString
      ' The description column is chosen by UI language, for example DescTipoEvtRelayit for
      ' Italian.
      xlsSheet.Cells(c, 12).Value = Nz(ConfigLookup("DescTipoEvtRelay" & Nz(My.Application.UICulture.TwoLetterISOLanguageName.ToLower, "en"), "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & Nz(rowCanali("IDTipoEvtRelay"), 0)), "")
      If rowCanali("Gestione").ToString.ToUpper = "OR" Then
        xlsSheet.Cells(c, 13).Value = "Or"
      Else
        xlsSheet.Cells(c, 13).Value = "Voting"
        xlsSheet.Cells(c, 14).Value = rowCanali("Voting").ToString
      End If

      xlsSheet.Cells(c, 15).Value = rowCanali("FaultAsAlarm").ToString
      Dim tipoRelay As Object = Nz(rowCanali("TipoRelay"), 0)
      If tipoRelay = TipoRelayEnum.RelayDiSensore Then
        xlsSheet.Cells(c, 16).Value = "Sensor relay"
      ElseIf tipoRelay = TipoRelayEnum.RelayDiModulo Then
        xlsSheet.Cells(c, 16).Value = "Module relay"
      ElseIf tipoRelay = TipoRelayEnum.RelayGenerico Then
        xlsSheet.Cells(c, 16).Value = "Generic relay"
      End If

      Dim eventi As DataView = GetEvents(rowCanali.Row)
      Dim eventiString As New StringBuilder

      For i As Integer = 0 To eventi.Count - 1
        Dim EventoAttuale As String = Nz(ConfigLookup("DescTipoEvtRelay" & Nz(My.Application.UICulture.TwoLetterISOLanguageName.ToLower, "en"), "lkp_TipiEvtRelay", "CodFw = " & eventi(i)("CodEvento")), "")
        ' Each event reads as its source id plus description, joined with " - "; a generic event
        ' shows source 00000.
        eventiString.AppendFormat("{0:000}{1:00} {2}", eventi(i)("ModAddr"), eventi(i)("ChanAddr"), EventoAttuale)
        If i < eventi.Count - 1 Then
          eventiString.Append(" - ")
        End If
      Next

      xlsSheet.Cells(c, 17).Value = eventiString.ToString
      c += 1
      frm.pgbConf.Increment(1)
    Next


    frm.Close()

    xlsApp.Sheets("System Information").Select()

    Dim filePath As String = ""
    xlsNewFile.SaveAs(fileName:=fileName)

    ' Excel is closed and the COM objects are released, then two collect-and-finalize passes run
    ' so the Excel process can end.
    xlsApp.Quit()
    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlsNewFile)
    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlsSheet)
    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlsApp)

    GC.Collect()
    GC.WaitForPendingFinalizers()
    GC.Collect()
    GC.WaitForPendingFinalizers()
  End Sub

  ' UTILITY

  Public Function GetAddresses(Optional onlyAvailable As Boolean = False) As List(Of Integer)
    ' Module addresses run from 1 to 255; with onlyAvailable, each one is checked with
    ' IsModuleAddressTaken.
    Dim maxAddress As Integer = 255
    Dim i As Integer = 1
    Dim res As New List(Of Integer)

    For i = 1 To maxAddress
      If onlyAvailable Then
        If Not IsModuleAddressTaken(i) Then
          res.Add(i)
        End If
      Else
        res.Add(i)
      End If
    Next

    Return res
  End Function

  ''' <summary>
  ''' Replaces any table with the same name and renames dt to it, so repeated loads do not duplicate
  ''' tables.
  ''' </summary>
  Public Sub LoadDataTable(ds As DataSet, tableName As String, dt As DataTable)
    If ds.Tables.Contains(tableName) Then
      ds.Tables.Remove(tableName)
    End If

    dt.TableName = tableName
    ds.Tables.Add(dt)
  End Sub

  ''' <summary>
  ''' Loads every lkp_ table from the lookup database into ds, replacing older copies; lkp_TipiEvt
  ''' also has its descriptions localised.
  ''' </summary>
  Private Sub LoadLookupTables(ds As DataSet)
    LoadDataTable(ds, "lkp_TipiBus", _dbmgrGmsdb.Read("select * from lkp_TipiBus"))
    LoadDataTable(ds, "lkp_TipiBus_old", _dbmgrGmsdb.Read("select * from lkp_TipiBus_old"))
    LoadDataTable(ds, "lkp_TipiCentrale", _dbmgrGmsdb.Read("select * from lkp_TipiCentrale"))
    LoadDataTable(ds, "lkp_TipiDev", _dbmgrGmsdb.Read("select * from lkp_TipiDev"))
    LoadDataTable(ds, "lkp_TipiEvt", _dbmgrGmsdb.Read("select * from lkp_TipiEvt"))
    SistemaLinguaTabelle(ds.Tables("lkp_TipiEvt"), "DescTipoEvt")
    LoadDataTable(ds, "lkp_TipiEvtRelay", _dbmgrGmsdb.Read("select * from lkp_TipiEvtRelay"))
    LoadDataTable(ds, "lkp_TipiMod", _dbmgrGmsdb.Read("select * from lkp_TipiMod"))
    LoadDataTable(ds, "lkp_TipiUtente", _dbmgrGmsdb.Read("select * from lkp_TipiUtente"))
    LoadDataTable(ds, "lkp_TipiEvtMini", _dbmgrGmsdb.Read("select * from lkp_TipiEvtMini"))

    _dbmgrGmsdb.Connection.Close()
  End Sub

  ''' <summary>
  ''' Reads the four profile tables, accepts them and closes the profile connection.
  ''' </summary>
  Private Sub LoadProfile()
    DatasetProfile = New DataSet

    LoadDataTable(DatasetProfile, "lkp_Gas", DbMgrProf.Read("select * from lkp_Gas"))
    LoadDataTable(DatasetProfile, "lkp_Rivelatori", DbMgrProf.Read("select * from lkp_Rivelatori"))
    LoadDataTable(DatasetProfile, "tab_Profiles", DbMgrProf.Read("select * from tab_Profiles"))
    LoadDataTable(DatasetProfile, "tab_RivOfProf", DbMgrProf.Read("select * from tab_RivOfProf"))

    DatasetProfile.AcceptChanges()
    DbMgrProf.Connection.Close()
  End Sub

  ''' <summary>
  ''' AcceptChanges comes first because DataRow.SetAdded only works on Unchanged rows.
  ''' </summary>
  Private Sub ReimpostaDataset(ds As DataSet)
    ds.AcceptChanges()

    ReimpostaDataTable(ds.Tables("tab_Centrale"))
    ReimpostaDataTable(ds.Tables("tab_Zone"))
    ReimpostaDataTable(ds.Tables("tab_Moduli"))
    ReimpostaDataTable(ds.Tables("tab_Channels"))
    ReimpostaDataTable(ds.Tables("tab_Eventi"))
    ReimpostaDataTable(ds.Tables("tab_UtentiCentrale"))

  End Sub

  Private Sub ReimpostaDataTable(dt As DataTable)
    For Each dr As DataRow In dt.Rows
      dr.SetAdded()
    Next
  End Sub

  ''' <summary>
  ''' Copies the language-specific column into the base column for the UI language. For example,
  ''' with an Italian UI and colonna DescTipoEvt, DescTipoEvtit overwrites DescTipoEvt in each row
  ''' where it is not null; without such a column nothing changes.
  ''' </summary>
  Public Shared Sub SistemaLinguaTabelle(dt As DataTable, colonna As String)
    Dim lingua As String = Nz(My.Application.UICulture.TwoLetterISOLanguageName.ToLower, "en")
    If dt.Columns.Contains(colonna & lingua) Then
      'PER EVITARE CHE IN USCITA LINGUA SIA PRESENTE INFO NULE
      For Each dr As DataRow In dt.Rows
        If dr(colonna & lingua) IsNot DBNull.Value Then
          dr(colonna) = dr(colonna & lingua)
        End If
      Next
      dt.AcceptChanges()
    End If
  End Sub

  ''' <summary>
  ''' Returns the expression column of the first row in the config table that matches criteri, or
  ''' Nothing when no row matches.
  ''' </summary>
  Public Function ConfigLookup(espressione As String, dominio As String, Optional criteri As String = "") As Object
    Dim dv As New DataView(Me.DatasetConfig.Tables(dominio), criteri, "", DataViewRowState.CurrentRows)
    If dv.Count > 0 Then
      Return dv(0)(espressione)
    Else
      Return Nothing
    End If
  End Function

  ''' <summary>
  ''' Same lookup over DatasetProfile.
  ''' </summary>
  Public Function ProfileLookup(espressione As String, dominio As String, Optional criteri As String = "") As Object
    Dim dv As New DataView(Me.DatasetProfile.Tables(dominio), criteri, "", DataViewRowState.CurrentRows)
    If dv.Count > 0 Then
      Return dv(0)(espressione)
    Else
      Return Nothing
    End If
  End Function

  ''' <summary>
  ''' Treats a file as old whenever opening it as a password-protected Jet database or counting
  ''' tab_Centrale fails, for any reason.
  ''' </summary>
  Public Shared Function CheckIfOldConfig(path As String) As Boolean
    Try
      Dim dbmgr As New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
      Dim count As Integer = dbmgr.ReadScalar("select count(*) from tab_Centrale")
    Catch
      Return True
    End Try

    Return False
  End Function

  ''' <summary>
  ''' Three formats are accepted. The first is "GALDALOR" followed by encrypted XML. The second is plain
  ''' DataSet XML. Anything that fails to parse as XML is handed to ImporterVecchiaConfig, which
  ''' imports into a fresh NewConfig.
  ''' </summary>
  Public Sub ImportOldConfig(path As String, pathToOldProfile As String)
    Dim text As String = File.ReadAllText(path)
    ' The eight prefix characters are cut off before decrypting, and the lookup tables are
    ' reloaded over those stored in the XML. This branch keeps the current file name and flags.
    If text.StartsWith("GALDALOR") Then
      Dim txtContent As String = Encryption.Encryption.DecryptString(text.Substring(8), "YOUR_ENCRYPTION_KEY")
      Dim sr As New StringReader(txtContent)
      Me.DatasetConfig = New DataSet()
      Me.DatasetConfig.ReadXml(sr)

      LoadLookupTables(Me.DatasetConfig)
    Else
      Dim ds As New DataSet
      Try
        ' Any exception counts as a file that is not DataSet XML.
        ds.ReadXml(path, XmlReadMode.Auto)
      Catch ex As Exception
        NewConfig()
        Dim conv As New ImporterVecchiaConfig(path, pathToOldProfile)
        conv.Import(Me)
        Return
      End Try

      ' Plain XML is taken as it is, with its own lookup tables. The file name is cleared, so a
      ' later save needs a path.
      Me._dsConfig = ds
      _isNewConfig = False
      Me._fileName = ""
      _configChanged = False
    End If
  End Sub

  ''' <summary>
  ''' Renumbers IDEvt per relay: events sorted by RelayMod and RelayChan are numbered from 1,
  ''' restarting whenever the relay changes. For example, events on relays 5/1, 5/1 and 5/2 get 1, 2
  ''' and 1.
  ''' </summary>
  Public Sub SistemaIDEventi()
    Dim relayMod As Integer = 0
    Dim relayChan As Integer = 0
    Dim evento As Integer = 0

    ' IDEvt is not part of the sort, so writing it does not move rows inside the view during the
    ' loop.
    Dim dv As New DataView(DatasetConfig.Tables("tab_Eventi"), "", "RelayMod, RelayChan", DataViewRowState.CurrentRows)
    For Each dvr As DataRowView In dv
      Dim dr As DataRow = dvr.Row
      If dr("RelayMod") <> relayMod OrElse dr("RelayChan") <> relayChan Then
        relayMod = dr("RelayMod")
        relayChan = dr("RelayChan")
        evento = 1
      End If

      dr("IDEvt") = evento
      evento += 1
    Next
  End Sub

  ''' <summary>
  ''' Brings channels and events in line with the module list. Every typed module gets channels 1 to
  ''' NumChan; channels above NumChan, or belonging to untyped or missing modules, are deleted; and
  ''' events whose relay is gone are deleted too. Most module and zone edits call it afterwards.
  ''' </summary>
  Public Sub SistemaCanali()
    Dim drChanArray As DataRow()
    ' Pulizia moduli PRIMA DI BBB
    Dim moduleAddresses As String = "0"
    ' moduleAddresses starts as "0", so the not in list is never empty and channels with ModAddr 0
    ' survive.
    For Each mod_row As DataRow In DatasetConfig.Tables("tab_Moduli").Rows
      If Nz(mod_row("IDTipoMod"), 0) <> 0 Then
        moduleAddresses &= "," & mod_row("Address").ToString
        ' For example, a module whose type has NumChan 8 but only channels 1 to 4 gets channels 5
        ' to 8 added, with Status 0 and the module's zone.
        Dim numChan As Integer = DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & mod_row("IDTipoMod"))(0)("NumChan")
        For i As Integer = 1 To numChan
          drChanArray = DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & mod_row("Address") & " and Address = " & i)
          If drChanArray.Length = 0 Then
            ' evidentemente in seguito ad un cambio del modulo il numero canali é aumentato per cui bisogna aumentarli
            Dim drinserito = DatasetConfig.Tables("tab_Channels").NewRow
            drinserito("ModAddr") = mod_row("Address")
            drinserito("Address") = i
            drinserito("Status") = 0
            drinserito("IDZona") = mod_row("IDZona")

            ' CREA MONITOR SE INGRESSO TERMICO
            If mod_row("IDTipoMod") >= 45 And mod_row("IDTipoMod") <= 52 And (i >= 5 And i <= 6) Then
              ' On types 45 to 52, channels 5 and 6 are created with InputType 5.
              drinserito("InputType") = 5  ' Termistore
            Else
              drinserito("InputType") = 0  ' Canale normale
            End If

            DatasetConfig.Tables("tab_Channels").Rows.Add(drinserito)
          End If
        Next
        ' Channels above NumChan are deleted, for example after a switch to a type with fewer
        ' channels.
        Dim dv As New DataView(DatasetConfig.Tables("tab_Channels"), "ModAddr = " & mod_row("Address") & " and Address > " & numChan, "", DataViewRowState.CurrentRows)
        For i As Integer = 0 To dv.Count - 1
          dv(i).Row.Delete()
        Next
      End If
    Next

    ' Pulizia canali relativi a moduli non più in lista PRIMA DI BBB
    drChanArray = DatasetConfig.Tables("tab_Channels").Select("ModAddr not in (" & moduleAddresses & ")")
    For Each chan_row As DataRow In drChanArray
      chan_row.Delete()
    Next

    ' Pulizia eventi relativi a moduli non più in lista PRIMA DI BBB
    For Each evento_row As DataRow In DatasetConfig.Tables("tab_Eventi").Rows
      Dim modArray As DataRow() = DatasetConfig.Tables("tab_Moduli").Select("Address = " & evento_row("RelayMod"))
      Dim chanArray As DataRow() = DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & evento_row("RelayMod") & " and Address = " & evento_row("RelayChan"))

      ' An event whose relay module or relay channel no longer exists is deleted.
      If modArray.Length = 0 OrElse chanArray.Length = 0 Then
        evento_row.Delete()
      Else
        ' Se modAddr e chanAddr != 0 lasciare
        If Nz(evento_row("ModAddr"), 0) <> 0 AndAlso Nz(evento_row("ChanAddr"), 0) <> 0 Then
          ' For an event with a source, the row is deleted only when both the source module and
          ' the source channel are missing; events with source 0 are kept.
          modArray = DatasetConfig.Tables("tab_Moduli").Select("Address = " & evento_row("ModAddr"))
          chanArray = DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & evento_row("ModAddr") & " and Address = " & evento_row("ChanAddr"))

          If modArray.Length = 0 AndAlso chanArray.Length = 0 Then
            evento_row.Delete()
          End If
        End If
      End If
    Next
  End Sub

  ''' <summary>
  ''' Builds a comma list of lkp_TipiMod ids for an IN filter, for example 1,2,5. Without
  ''' all_inputs, sensor, CPU and Monitor types are left out.
  ''' </summary>
  Public Function GetInputModulesInClause(Optional all_inputs As Boolean = False) As String
    Dim dv As DataView

    If all_inputs Then
      dv = New DataView(_dsConfig.Tables("lkp_TipiMod"), "ModType <> 'OUT'", "IDTipoMod", DataViewRowState.CurrentRows)
    Else
      dv = New DataView(_dsConfig.Tables("lkp_TipiMod"), "ModType <> 'OUT' AND ModType <> 'SENS' AND DescTipoMod NOT LIKE '%CPU%' AND DescTipoMod NOT LIKE '%Monitor%'", "IDTipoMod", DataViewRowState.CurrentRows)
    End If

    Dim modulesString As String = ""
    For i As Integer = 0 To dv.Count - 1
      modulesString = modulesString & dv(i)("IDTipoMod") & ","
    Next
    If modulesString.EndsWith(",") Then
      modulesString = modulesString.Substring(0, modulesString.Length - 1)
    End If

    Return modulesString
  End Function

  ''' <summary>
  ''' Mirror for outputs: types that are neither IN nor SENS, optionally without CPU and Monitor
  ''' types.
  ''' </summary>
  Public Function GetOutputModulesInClause(Optional all_outputs As Boolean = False) As String
    Dim dv As DataView
    If all_outputs Then
      dv = New DataView(_dsConfig.Tables("lkp_TipiMod"), "ModType <> 'IN' AND ModType <> 'SENS'", "IDTipoMod", DataViewRowState.CurrentRows)
    Else
      dv = New DataView(_dsConfig.Tables("lkp_TipiMod"), "ModType <> 'IN' AND ModType <> 'SENS' AND DescTipoMod NOT LIKE '%CPU%' AND DescTipoMod NOT LIKE '%Monitor%'", "IDTipoMod", DataViewRowState.CurrentRows)
    End If

    Dim modulesString As String = ""
    For i As Integer = 0 To dv.Count - 1
      modulesString = modulesString & dv(i)("IDTipoMod") & ","
    Next
    If modulesString.EndsWith(",") Then
      modulesString = modulesString.Substring(0, modulesString.Length - 1)
    End If

    Return modulesString
  End Function

  ''' <summary>
  ''' Bracketed, comma-separated column names for the save selects, for example
  ''' [IDCent],[IDTipoCent], so the names stay valid even when they match SQL words.
  ''' </summary>
  Public Function GetColumns(dt As DataTable) As String
    Dim sb As New StringBuilder()
    For Each col As DataColumn In dt.Columns
      If dt.Columns.IndexOf(col) > 0 Then
        sb.Append(",")
      End If
      sb.Append("[").Append(col.ColumnName).Append("]")
    Next

    Return sb.ToString
  End Function

End Class
