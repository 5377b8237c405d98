Imports System.IO
Imports System.Linq
Imports System.Text

''' <summary>
''' The program's panel jobs as its users run them from FormMain, against the panel stand-in:
''' every window a job opens (the communication dialog, the password prompt, the event log,
''' message boxes) is answered by a timer as a user would. The profile folder is a fresh one
''' (XDG_CONFIG_HOME), holding the stand-in's port in SerialSettings.xml.
''' </summary>
<Collection("App start")>
Public Class PanelJobTests
    Implements IDisposable

    ReadOnly _xdg As String = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")
    ReadOnly _profile As String = Path.Combine(Path.GetTempPath(), "paneljobs-" & Guid.NewGuid().ToString("N"))
    ''' <summary>Type names of the windows the job opened, in order.</summary>
    ReadOnly _windows As New List(Of String)
    ''' <summary>The communication dialog's last status line.</summary>
    Dim _status As String
    Dim _downloaded As String
    Dim _logRows As DataRowView()
    Dim _logFile As String
    ''' <summary>The panel passwords typed, one for each Start of the communication dialog, and its status lines after each.</summary>
    Dim _tries As String() = {"001234"}
    Dim _password As String = "001234"
    ReadOnly _statuses As New List(Of String)

    Public Sub New()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", _profile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", _xdg)
        If Directory.Exists(_profile) Then Directory.Delete(_profile, True)
    End Sub

    Private Shared Function Find(c As Control, name As String) As Control
        Return c.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Click(c As Control, name As String)
        CType(Find(c, name), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs action while a timer answers each modal window once: the communication dialog is
    ''' started and closed, the password prompt gets the stand-in's password (six digits), the event
    ''' log's rows are kept, message boxes are closed (No).
    ''' </summary>
    Private Sub Drive(action As Action, Optional other As Action(Of Form) = Nothing)
        Dim seen As New List(Of Form)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each w As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not w.Modal OrElse seen.Contains(w) Then Continue For
                                   seen.Add(w)
                                   _windows.Add(w.GetType().Name)
                                   Dim form As Form = w
                                   Select Case w.GetType().Name
                                       Case "FormCommunication"
                                           w.BeginInvoke(Sub()
                                                             For Each p As String In _tries
                                                                 _password = p
                                                                 Click(form, "uxStart")
                                                                 _statuses.Add(Find(form, "uxStatus").Text)
                                                             Next
                                                             _status = Find(form, "uxStatus").Text
                                                             _downloaded = CType(form, FormCommunication).DownloadedConfigFileName
                                                             _logFile = CType(form, FormCommunication).DownloadedLogFileName
                                                             Click(form, "uxClose")
                                                         End Sub)
                                       Case "FormSerialPwd"
                                           Find(w, "TextBox1").Text = _password
                                           w.BeginInvoke(Sub() Click(form, "Button1"))
                                       Case "FormEventLog"
                                           _logRows = CType(CType(Find(w, "DGVLogEventi"), DataGridView).DataSource, DataView).Cast(Of DataRowView).ToArray()
                                           w.BeginInvoke(Sub() form.Close())
                                       Case Else
                                           If other IsNot Nothing Then other(w) Else w.BeginInvoke(Sub() form.Close())
                                   End Select
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    Private Shared Function MenuItem(f As Form, name As String) As ToolStripItem
        Dim pending As New Queue(Of Object)({f})
        Do While pending.Count > 0
            Dim o As Object = pending.Dequeue()
            If TypeOf o Is ToolStripItem AndAlso CType(o, ToolStripItem).Name = name Then Return o
            If TypeOf o Is Control Then
                For Each c As Control In CType(o, Control).Controls
                    pending.Enqueue(c)
                Next
            End If
            If TypeOf o Is ToolStrip Then
                For Each i As ToolStripItem In CType(o, ToolStrip).Items
                    pending.Enqueue(i)
                Next
            End If
            If TypeOf o Is ToolStripDropDownItem Then
                For Each i As ToolStripItem In CType(o, ToolStripDropDownItem).DropDownItems
                    pending.Enqueue(i)
                Next
            End If
        Loop
        Throw New ArgumentException(name)
    End Function

    ''' <summary>
    ''' The port the program's link jobs read: PortName of SerialSettings.xml in its profile folder.
    ''' </summary>
    Private Shared Sub UsePort(port As Integer)
        Dim dir As String = Configuration.GetApplicationVariable("AppDataPath")
        Directory.CreateDirectory(dir)
        File.WriteAllText(dir & "\SerialSettings.xml", "<?xml version=""1.0"" standalone=""yes""?><SerialSettingsDataSet xmlns=""http://tempuri.org/SerialSettingsDataSet.xsd""><Settings><PortName>" & port & "</PortName><BoundRate>115200</BoundRate></Settings></SerialSettingsDataSet>")
    End Sub

    Private Sub LogIn(f As FormMain)
        f.Show()
        Application.DoEvents()
        Find(f, "TextBoxUserName").Text = "admin"
        Find(f, "TextBoxPassword").Text = "admin123"
        Drive(Sub() Click(f, "ButtonLogin"))
        _windows.Clear()
    End Sub

    ''' <summary>
    ''' Logs in as the administrator and, with detect, lets the program detect the panel model,
    ''' else picks the rack model (IDTipoCent 4); then confirms it.
    ''' </summary>
    Private Sub Start(f As FormMain, port As Integer, Optional detect As Boolean = False)
        LogIn(f)
        UsePort(port)
        If detect Then
            Drive(Sub() Click(f, "btnAutoDetection"))
        Else
            CType(Find(f, "cmbCU"), ComboBox).SelectedValue = 4
        End If
        Drive(Sub() Click(f, "btnOk"))
        UsePort(port)
    End Sub

    <Theory>
    <InlineData("", "Rack panel 16")>
    <InlineData("--fw 111", "Park panel 8")>
    Public Sub DetectFromThePanelPicksItsModel(options As String, model As String)
        Using panel As New PanelStandIn(options), f As New FormMain()
            Start(f, panel.Port, True)
            Assert.Empty(_windows)
            Assert.Equal(model, f.Text)
            ' Config mode for the query, then back to SCADA: still not configured.
            Assert.Equal("3", panel.State("mode"))
        End Using
    End Sub

    <Fact>
    Public Sub TestTheLinkSetsThePanelsDateAndLogsOut()
        Using panel As New PanelStandIn(""), f As New FormMain()
            Start(f, panel.Port)
            Drive(Sub() MenuItem(f, "TestToolStripMenuItem").PerformClick())
            Assert.DoesNotContain("MessageBoxForm", _windows)
            Assert.Equal(Now.ToString("yyyy-MM-dd"), panel.State("date").Substring(0, 10))
            Assert.Equal("0", panel.State("login"))
            Assert.StartsWith("Logout", _status)
        End Using
    End Sub

    ''' <summary>
    ''' Up to 3000 records come as the panel's Log file (its own header), more are capped to the
    ''' newest 3000, read record by record under a header the program writes.
    ''' </summary>
    ReadOnly _t0 As Integer = CInt((Date.Now.AddHours(-1) - New Date(1970, 1, 1)).TotalSeconds)

    ''' <summary>
    ''' count records of the panel's event log (big-endian), record i at _t0 + i seconds, by user 2
    ''' (the configuration's user1) in zone 1, on channel 005 and i Mod 10.
    ''' </summary>
    Private Function EventLog(count As Integer) As Byte()
        Dim log As New List(Of Byte)
        For i As Integer = 1 To count
            log.AddRange(BitConverter.GetBytes(i).Reverse())
            log.AddRange(BitConverter.GetBytes(_t0 + i).Reverse())
            log.AddRange(Encoding.ASCII.GetBytes(("Alarm " & i).PadRight(32, ChrW(0))))
            log.AddRange(Encoding.ASCII.GetBytes("12.5".PadRight(8, ChrW(0)) & "ppm" & ChrW(0)))
            ' CPU, user, event type, device type, zone, module, channel, spare, loop, 3 spare.
            log.AddRange({1, 2, 2, 2, 1, 5, CByte(i Mod 10), 0, AscW("A"), 0, 0, 0})
        Next
        Return log.ToArray()
    End Function

    <Theory>
    <InlineData(3)>
    <InlineData(3001)>
    Public Sub EventLogReadFromThePanelShowsItsNewestRecords(count As Integer)
        Using panel As New PanelStandIn("", Sub(d) File.WriteAllBytes(Path.Combine(d, "eventlog.bin"), EventLog(count))), f As New FormMain()
            Start(f, panel.Port)
            Drive(Sub() MenuItem(f, "LoadEventLogToolStripMenuItem").PerformClick())
            ' No message box: the header's signature is the model's.
            Assert.DoesNotContain("MessageBoxForm", _windows)
            Assert.Contains("FormEventLog", _windows)
            Dim shown As Integer = Math.Min(count, 3000)
            Assert.Equal(Enumerable.Range(count - shown + 1, shown), _logRows.Select(Function(r) CInt(r("IDEvento"))))
            Dim last As DataRowView = _logRows(shown - 1)
            Assert.Equal("Alarm " & count, last("Evento"))
            Assert.Equal("ppm", last("UM"))
            Assert.Equal("005" & (count Mod 10).ToString("00"), last("Channel"))
            Assert.Equal(New Date(1970, 1, 1).AddSeconds(_t0 + count), last("Data"))
            File.Delete(_logFile)
        End Using
    End Sub

    ''' <summary>
    ''' A rack configuration file that can be sent: company, zone, module and the three panel users.
    ''' </summary>
    Private Function Config() As String
        Dim cfg As String = Path.Combine(_profile, "sent.gms")
        Directory.CreateDirectory(_profile)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data", "Config.base"), cfg)
        Dim db As New DALRITRO.DbMgr.OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & cfg & ";")
        ' Config.base's panel row is the one the program last wrote there, if any.
        db.Write("delete from tab_Centrale")
        db.Write("insert into tab_Centrale (IDCent, IDTipoCent, Company, Plant) values (1, @n, @s, @s)", 4, "ACME", "North")
        db.Write("insert into tab_Moduli values (1, 1, 2, @s, 1, NULL, 7)", "Loop 1")
        For i As Integer = 1 To 3
            db.Write("insert into tab_UtentiCentrale values (@n, @s, @s, @n)", i, "user" & i, i & i & i & i, i)
        Next
        db.Connection.Close()
        Return cfg
    End Function

    <Fact>
    Public Sub SentConfigurationComesBackFromThePanel()
        Dim cfg As String = Config()
        ' A set ppm channel (full scale 300) with a hysteresis of 3.
        Dim db As New DALRITRO.DbMgr.OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & cfg & ";")
        db.Write("insert into tab_Channels (ModAddr, Address, Status, IDZona, IDProf, IDGas, IDRiv, UseInstantThr, FullScale, UM, TipoSoglie, Thr1, Thr2, Thr3, Hysteresis, MaxHysteresis, LifeTime, ConversionFactor) values (1, 1, 3, 1, 2, 2, 2, True, 300, @s, 1, 30, 60, 150, 3, 5, 60, 1)", "ppm")
        ' Input module 2 drives no channel; module 2005 (above 2000) has one, not set.
        db.Write("insert into tab_Moduli values (1, 2, 6, @s, 1, NULL, 8)", "Gate")
        db.Write("insert into tab_Moduli values (1, 2005, 6, @s, 1, NULL, 9)", "Far")
        db.Write("insert into tab_Channels (ModAddr, Address, Status, IDZona) values (2005, 1, 0, 1)")
        db.Connection.Close()
        Using panel As New PanelStandIn("", Sub(d) File.WriteAllBytes(Path.Combine(d, "eventlog.bin"), New Byte(63) {}))
            Using f As New FormMain()
                Start(f, panel.Port)
                f.OpenConfig(cfg)
                ' Without its maintenance interval the channel's detectors file cannot be written,
                ' and nothing is sent.
                Drive(Sub() MenuItem(f, "SequenzaSendToCPUToolStripMenuItem").PerformClick())
                Assert.False(_status.StartsWith("Logout"), _status)
                Assert.False(File.Exists(Path.Combine(panel.Dir, "files", "9.bin")))
                ConfigJobsTests.Data().GetChannel(1, 1)("MaintenanceInterval") = 6
                Drive(Sub() MenuItem(f, "SequenzaSendToCPUToolStripMenuItem").PerformClick())
                Assert.StartsWith("Logout", _status)
                ' The input modules file lists the modules that channels command: 1 and 2005.
                Assert.Equal(2, CInt(File.ReadAllBytes(Path.Combine(panel.Dir, "files", "8.bin"))(0)))
                ' The event log is reset and the date set before the files are sent; the end of
                ' configuration puts the panel back in normal mode.
                Assert.Equal("0", panel.State("events"))
                Assert.NotEqual("", panel.State("date"))
                Assert.Equal("0", panel.State("mode"))
                ' The detectors file (transfer 9) holds the hysteresis as its thresholds, in thousandths
                ' of a percent of full scale (3 of 300 is 1%), after the 4-byte header, the zone and
                ' the six thresholds, in either byte order.
                Dim hysteresis As Byte() = File.ReadAllBytes(Path.Combine(panel.Dir, "files", "9.bin")).Skip(32).Take(4).ToArray()
                Assert.Contains(1000, {BitConverter.ToInt32(hysteresis, 0), BitConverter.ToInt32(hysteresis.Reverse().ToArray(), 0)})
            End Using
            _windows.Clear()
            Using f As New FormMain()
                Start(f, panel.Port)
                Drive(Sub() MenuItem(f, "SequenzaReceiveFromCPUToolStripMenuItem").PerformClick())
                Assert.DoesNotContain("MessageBoxForm", _windows)
                Assert.True(File.Exists(_downloaded), _status)
                Dim back As New DALRITRO.DbMgr.OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _downloaded & ";")
                Assert.Equal("ACME", back.ReadScalar("select Company from tab_Centrale"))
                Assert.Equal(3L, CLng(back.ReadScalar("select count(*) from tab_UtentiCentrale")))
                back.Connection.Close()
                File.Delete(_downloaded)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub EventLogReadWithAConfigurationOpenLeavesItsEditToBeSavedInItsFile()
        Dim cfg As String = Config(), sent As String = Path.Combine(_profile, "12.bin")
        Using panel As New PanelStandIn("")
            Using f As New FormMain()
                Start(f, panel.Port)
                f.OpenConfig(cfg)
                Drive(Sub() MenuItem(f, "SequenzaSendToCPUToolStripMenuItem").PerformClick())
            End Using
            File.Copy(Path.Combine(panel.Dir, "files", "12.bin"), sent)
        End Using
        Using panel As New PanelStandIn("", Sub(d)
                                                File.Copy(sent, Path.Combine(d, "files", "12.bin"))
                                                File.WriteAllBytes(Path.Combine(d, "eventlog.bin"), EventLog(2))
                                            End Sub), f As New FormMain()
            Start(f, panel.Port)
            f.OpenConfig(cfg)
            ConfigJobsTests.Data().InsertZone(2, "Zone 2")
            Drive(Sub() MenuItem(f, "LoadEventLogToolStripMenuItem").PerformClick())
            Assert.Equal(2, _logRows.Length)
            Assert.True(ConfigJobsTests.Data().ConfigurationChanged)
            MenuItem(f, "SaveToolStripMenuItem").PerformClick()
            File.Delete(_logFile)
        End Using
        Dim back As New DALRITRO.DbMgr.OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & cfg & ";")
        Assert.Equal("ACME", back.ReadScalar("select Company from tab_Centrale"))
        Assert.Equal("Zone 2", back.ReadScalar("select DescZona from tab_Zone where IDZona = 2"))
        back.Connection.Close()
    End Sub

    <Fact>
    Public Sub ChangedSerialPasswordIsThePanels()
        Using panel As New PanelStandIn(""), f As New FormMain()
            Start(f, panel.Port, True)
            Dim caption As String = Nothing
            Drive(Sub() MenuItem(f, "uxChangeSerialPwd").PerformClick(),
                  Sub(w)
                      If TypeOf w Is FormChangeSerialPwd Then
                          Find(w, "uxOldPwd").Text = "001234"
                          Find(w, "uxNewPwd").Text = "004321"
                          Find(w, "uxNewPwd2").Text = "004321"
                          w.BeginInvoke(Sub() Click(w, "Button1"))
                      Else
                          caption = w.Text
                          w.BeginInvoke(Sub() w.Close())
                      End If
                  End Sub)
            Assert.Equal("Done", caption)
            Assert.Equal("4321", panel.State("password"))
        End Using
    End Sub

    ''' <summary>
    ''' Answers Mono's file or folder dialog with path: the folder dialog (its tree's) selected
    ''' path, or the file name box; then its OK, Open or Save button. Other windows are closed.
    ''' </summary>
    Private Shared Sub ChooseFile(w As Form, path As String)
        If w.GetType().Name <> "DialogForm" Then
            w.BeginInvoke(Sub() w.Close())
            Return
        End If
        Dim all As New List(Of Control)
        Dim pending As New Queue(Of Control)({w})
        Do While pending.Count > 0
            For Each c As Control In pending.Dequeue().Controls
                all.Add(c)
                pending.Enqueue(c)
            Next
        Loop
        Dim tree As TreeView = all.OfType(Of TreeView).FirstOrDefault()
        If tree IsNot Nothing Then
            CType(tree.GetType().GetField("parentDialog", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(tree), FolderBrowserDialog).SelectedPath = path
        Else
            all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        End If
        w.BeginInvoke(Sub() all.OfType(Of Button).First(Function(b) {"OK", "Open", "Save"}.Contains(b.Text)).PerformClick())
    End Sub

    <Fact>
    Public Sub SecondStartAfterARefusedLoginSendsTheConfiguration()
        _tries = {"009999", "001234"}
        Using panel As New PanelStandIn(""), f As New FormMain()
            Start(f, panel.Port)
            f.OpenConfig(Config())
            Drive(Sub() MenuItem(f, "SequenzaSendToCPUToolStripMenuItem").PerformClick())
            Assert.StartsWith("Error", _statuses(0))
            Assert.StartsWith("Logout", _statuses(1))
            Assert.Equal("0", panel.State("mode"))
        End Using
    End Sub

    <Fact>
    Public Sub PasswordTypedAfterTheRememberedOneIsRefusedSendsTheConfiguration()
        Using panel As New PanelStandIn(""), other As New PanelStandIn("--password 4321"), f As New FormMain()
            Start(f, panel.Port)
            ' Receive from a panel holding no configuration stops after the login, remembering its password.
            Drive(Sub() MenuItem(f, "SequenzaReceiveFromCPUToolStripMenuItem").PerformClick())
            UsePort(other.Port)
            f.OpenConfig(Config())
            _windows.Clear()
            _tries = {"004321"}
            Drive(Sub() MenuItem(f, "SequenzaSendToCPUToolStripMenuItem").PerformClick())
            Assert.Contains("FormSerialPwd", _windows)
            Assert.StartsWith("Logout", _status)
            Assert.Equal("0", other.State("mode"))
        End Using
    End Sub

    <Fact>
    Public Sub DetectFromAPanelSwitchedOffAfterADetectionRecognizesNone()
        Using panel As New PanelStandIn(""), off As New PanelStandIn("--no-panel"), f As New FormMain()
            LogIn(f)
            UsePort(panel.Port)
            Drive(Sub() Click(f, "btnAutoDetection"))
            UsePort(off.Port)
            Drive(Sub() Click(f, "btnAutoDetection"))
            Assert.Contains("MessageBoxForm", _windows)
        End Using
    End Sub

    <Fact>
    Public Sub DownloadedEventLogOpensFromItsFileInANewRun()
        Using panel As New PanelStandIn("", Sub(d) File.WriteAllBytes(Path.Combine(d, "eventlog.bin"), EventLog(4)))
            Using f As New FormMain()
                Start(f, panel.Port)
                Drive(Sub() MenuItem(f, "LoadEventLogToolStripMenuItem").PerformClick())
            End Using
            Assert.True(File.Exists(_logFile))
            _logRows = Nothing
            Using f As New FormMain()
                Start(f, panel.Port)
                f.OpenConfig(Config())
                Drive(Sub() MenuItem(f, "OpenLogFileToolStripMenuItem").PerformClick(), Sub(w) ChooseFile(w, _logFile))
            End Using
            File.Delete(_logFile)
            Assert.Equal({1, 2, 3, 4}, _logRows.Select(Function(r) CInt(r("IDEvento"))))
            Assert.Equal(New Date(1970, 1, 1).AddSeconds(_t0 + 4), _logRows(3)("Data"))
            Assert.Equal("00504", _logRows(3)("Channel"))
        End Using
    End Sub

    <Fact>
    Public Sub TextEventLogWrittenOutNumbersItsRecordsInOrder()
        Dim dir As String = Configuration.GetApplicationVariable("AppDataPath")
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "profile.xml"), "<profile />")
        Dim cfg As String = Path.Combine(_profile, "cfg.xml"), log As String = Path.Combine(_profile, "log.txt")
        Call New obdelia.MultiSystemDataSet().WriteXml(cfg)
        Dim line As String = "evt:{0},cpu:2,user:3,type:4,desc:Gas,dev:5,area:6,addr:01203,val:10,date: 24/03/2014 11:45"
        File.WriteAllLines(log, {String.Format(line, 7), String.Format(line, 8)})
        Assert.True(New MLogWriter().Write(cfg, log, Path.Combine(_profile, "log.xml")))
        Dim ds As New DataSet()
        ds.ReadXml(Path.Combine(_profile, "~log.xml"))
        Assert.Equal({1, 2}, ds.Tables("Log").Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ID"))))
    End Sub

    <Fact>
    Public Sub OpenFromSDShowsTheEventsWithTheirUsersAndZonesAndItsConfigurationOnThePages()
        Dim sd As String = Path.Combine(_profile, "sd")
        Using panel As New PanelStandIn("")
            Using f As New FormMain()
                Start(f, panel.Port)
                f.OpenConfig(Config())
                Drive(Sub() MenuItem(f, "SequenzaSendToCPUToolStripMenuItem").PerformClick())
            End Using
            Directory.CreateDirectory(sd)
            File.Copy(Path.Combine(panel.Dir, "files", "12.bin"), Path.Combine(sd, "CONFIG.ZIP"))
        End Using
        File.WriteAllBytes(Path.Combine(sd, "LOGFILE.BIN"), EventLog(4))
        _windows.Clear()
        Using f As New FormMain()
            Start(f, 1)
            Drive(Sub() MenuItem(f, "uxOpenFromSD").PerformClick(), Sub(w) ChooseFile(w, sd))
            Assert.Equal("ACME", Find(f, "Company").Text)
            Assert.False(MenuItem(f, "CPUPasswordToolStripLabel").Available)
            ' The log's zone filter adds its blank row to a copy, not to the configuration's zones.
            Assert.Empty(ConfigJobsTests.Data().DatasetConfig.Tables("tab_Zone").Select("IDZona = 0"))
        End Using
        ' No message box: the header's signature is the model's.
        Assert.DoesNotContain("MessageBoxForm", _windows)
        Assert.Equal("user1", _logRows(0)("DescUtente"))
        Assert.Equal("Zone 1", _logRows(0)("DescZona"))
    End Sub

    <Fact>
    Public Sub BlackMagicFileHoldsThePreparedConfiguration()
        Dim zip As String = Path.Combine(_profile, "magic.zip")
        Using f As New FormMain()
            Start(f, 1)
            f.OpenConfig(Config())
            Drive(Sub() MenuItem(f, "BlackMagicFileToolStripMenuItem").PerformClick(), Sub(w) ChooseFile(w, zip))
            Assert.Contains("cfg.7z", Encoding.ASCII.GetString(File.ReadAllBytes(zip)))
            ' Over a file that is not an archive, its overwrite confirmed, the failed archive is said.
            File.WriteAllText(zip, "text")
            Dim boxes As Integer = 0
            Drive(Sub() MenuItem(f, "BlackMagicFileToolStripMenuItem").PerformClick(),
                  Sub(w)
                      If w.GetType().Name <> "MessageBoxForm" Then ChooseFile(w, zip) : Return
                      boxes += 1
                      If boxes = 1 Then w.BeginInvoke(Sub() w.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()) Else w.BeginInvoke(Sub() w.Close())
                  End Sub)
            Assert.Equal(2, boxes)
            ' A set channel without its maintenance interval: the detectors file cannot be written,
            ' which is said, and no file is made.
            File.Delete(zip)
            _windows.Clear()
            ConfigJobsTests.Data().GetChannel(1, 1)("Status") = 3
            Drive(Sub() MenuItem(f, "BlackMagicFileToolStripMenuItem").PerformClick(), Sub(w) ChooseFile(w, zip))
            Assert.Contains("MessageBoxForm", _windows)
            Assert.False(File.Exists(zip))
        End Using
    End Sub
End Class
