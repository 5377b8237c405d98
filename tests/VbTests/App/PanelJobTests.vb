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
                                                             Click(form, "uxStart")
                                                             _status = Find(form, "uxStatus").Text
                                                             _downloaded = CType(form, FormCommunication).DownloadedConfigFileName
                                                             Click(form, "uxClose")
                                                         End Sub)
                                       Case "FormSerialPwd"
                                           Find(w, "TextBox1").Text = "001234"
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

    ''' <summary>
    ''' Logs in as the administrator and, with detect, lets the program detect the panel model,
    ''' else picks the rack model (IDTipoCent 4); then confirms it.
    ''' </summary>
    Private Sub Start(f As FormMain, port As Integer, Optional detect As Boolean = False)
        f.Show()
        Application.DoEvents()
        Find(f, "TextBoxUserName").Text = "admin"
        Find(f, "TextBoxPassword").Text = "admin123"
        Drive(Sub() Click(f, "ButtonLogin"))
        _windows.Clear()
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
    <Theory>
    <InlineData(3)>
    <InlineData(3001)>
    Public Sub EventLogReadFromThePanelShowsItsNewestRecords(count As Integer)
        Dim t0 As Integer = CInt((Date.Now.AddHours(-1) - New Date(1970, 1, 1)).TotalSeconds)
        Dim log As New List(Of Byte)
        For i As Integer = 1 To count
            log.AddRange(BitConverter.GetBytes(i).Reverse())
            log.AddRange(BitConverter.GetBytes(t0 + i).Reverse())
            log.AddRange(Encoding.ASCII.GetBytes(("Alarm " & i).PadRight(32, ChrW(0))))
            log.AddRange(Encoding.ASCII.GetBytes("12.5".PadRight(8, ChrW(0)) & "ppm" & ChrW(0)))
            ' CPU, user, event type, device type, zone, module, channel, spare, loop, 3 spare.
            log.AddRange({1, 0, 2, 2, 1, 5, CByte(i Mod 10), 0, AscW("A"), 0, 0, 0})
        Next
        Using panel As New PanelStandIn("", Sub(d) File.WriteAllBytes(Path.Combine(d, "eventlog.bin"), log.ToArray())), f As New FormMain()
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
            Assert.Equal(New Date(1970, 1, 1).AddSeconds(t0 + count), last("Data"))
        End Using
    End Sub

    <Fact>
    Public Sub SentConfigurationComesBackFromThePanel()
        Dim cfg As String = Path.Combine(_profile, "sent.gms")
        Directory.CreateDirectory(_profile)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data", "Config.base"), cfg)
        Dim db As New DALRITRO.DbMgr.OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & cfg & ";")
        db.Write("update tab_Centrale set IDTipoCent = @n, Company = @s, Plant = @s", 4, "ACME", "North")
        db.Write("insert into tab_Zone values (1, 1, @s)", "Zone 1")
        db.Write("insert into tab_Moduli values (1, 1, 2, @s, 1, NULL, 7)", "Loop 1")
        For i As Integer = 1 To 3
            db.Write("insert into tab_UtentiCentrale values (@n, @s, @s, @n)", i, "user" & i, i & i & i & i, i)
        Next
        db.Connection.Close()
        Using panel As New PanelStandIn("", Sub(d) File.WriteAllBytes(Path.Combine(d, "eventlog.bin"), New Byte(63) {}))
            Using f As New FormMain()
                Start(f, panel.Port)
                f.OpenConfig(cfg)
                Drive(Sub() MenuItem(f, "SequenzaSendToCPUToolStripMenuItem").PerformClick())
                Assert.StartsWith("Logout", _status)
                ' The event log is reset and the date set before the files are sent; the end of
                ' configuration puts the panel back in normal mode.
                Assert.Equal("0", panel.State("events"))
                Assert.NotEqual("", panel.State("date"))
                Assert.Equal("0", panel.State("mode"))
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
End Class
