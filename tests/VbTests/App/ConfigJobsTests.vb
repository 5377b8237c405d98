Imports System.Linq

''' <summary>
''' The configuration-editing jobs as a user runs them: FormMain, created as the program creates it,
''' logged in as the administrator, a panel model picked, a new configuration opened from the start
''' page, then edited through its pages.
''' </summary>
<Collection("App start")>
Public Class ConfigJobsTests

    ''' <summary>A field of the program's Globali module (Friend to App).</summary>
    Friend Shared Function Glob(name As String) As Object
        ' Globali is looked up by name in the program's assembly and its field read with
        ' GetValue(Nothing), as module members are Shared; an unknown name makes GetField return
        ' Nothing and the read throw.
        Return GetType(FormMain).Assembly.GetType("Globali").GetField(name).GetValue(Nothing)
    End Function

    Friend Shared Function Data() As DALRITRO.GaldalorData.GaldalorData
        ' Read afresh on each call, so after NewConfiguration or OpenConfig callers get the data
        ' object then current.
        Return CType(Glob("CurrentData"), DALRITRO.GaldalorData.GaldalorData)
    End Function

    Friend Shared Function Find(Of T As Control)(f As Control, name As String) As T
        ' Controls.Find with True searches all descendants; Single fails on a missing or repeated
        ' name, and CType fails when the control is of another type.
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Runs <paramref name="action"/> while every window other than <paramref name="f"/> that opens is
    ''' closed (a message box: cancelled); tells whether any opened.</summary>
    Friend Shared Function ClosingOthers(f As Form, action As Action) As Boolean
        Dim opened As Boolean = False
        ' A Windows Forms timer ticks on the UI thread whenever messages are pumped, including
        ' inside the modal loop of a message box or dialog that action opens.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The list is copied first, because closing a form changes
                               ' OpenForms while it is walked.
                               For Each o As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   ' Every window other than f counts as opened and is closed.
                                   If o IsNot f Then opened = True : o.Close()
                               Next
                           End Sub
        t.Start()
        ' Runs synchronously; a modal window it opens blocks here until a tick closes it.
        action()
        ' Disposing stops the timer, so no later window is closed by it.
        t.Dispose()
        Return opened
    End Function

    ''' <summary>Logs in, picks the panel model (PARK or rack) and opens a new configuration.</summary>
    Friend Shared Function NewConfiguration(park As Boolean) As FormMain
        Dim f As New FormMain()
        ' Showing the form creates its controls' handles, so they can be found, filled and
        ' clicked.
        f.Show()
        Application.DoEvents()
        ' The administrator's user name and password are typed into the login boxes.
        Find(Of TextBox)(f, "TextBoxUserName").Text = "admin"
        Find(Of TextBox)(f, "TextBoxPassword").Text = "admin123"
        ' The login also opens a file named on the command line: the test host's arguments give
        ' a "not valid" message, closed here.
        ClosingOthers(f, Sub() Find(Of Button)(f, "ButtonLogin").PerformClick())
        ' The check box picks PARK or rack before the model list is used.
        Find(Of CheckBox)(f, "chkParkCU").Checked = park
        Dim models As ComboBox = Find(Of ComboBox)(f, "cmbCU")
        ' The second model in the list is taken for every new configuration.
        models.SelectedIndex = 1
        Find(Of Button)(f, "btnOk").PerformClick()
        Dim link As LinkLabel = Find(Of LinkLabel)(f, "LinkLabelNewMultiscan")
        ' The link's private handler is called by reflection with the link as sender and no event
        ' arguments, as a click on the link runs it.
        f.GetType().GetMethod("LinkLabelNewMultiscan_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {link, Nothing})
        ' Lets the pages that the new configuration fills process their queued messages before the
        ' caller uses them.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Clicks the button; the modal dialog of type T that it opens gets <paramref name="fill"/>
    ''' (which ends with its OK), every other window it opens is closed.
    ''' </summary>
    Friend Shared Sub ClickWithDialog(Of T As Form)(main As Form, button As Button, fill As Action(Of T))
        ' Fails with the button's and dialog type's names when no dialog of type T opened.
        Assert.True(WithDialog(Of T)(main, AddressOf button.PerformClick, fill), button.Name & " opened no " & GetType(T).Name)
    End Sub

    ''' <summary>As ClickWithDialog, for the dialog that <paramref name="action"/> opens; tells whether it opened.</summary>
    Friend Shared Function WithDialog(Of T As Form)(main As Form, action As Action, fill As Action(Of T)) As Boolean
        Dim filled As Boolean = False
        ' The same timer pattern as ClosingOthers: ticks also run while the dialog's modal loop
        ' blocks action.
        Dim tm As New Timer With {.Interval = 200}
        AddHandler tm.Tick, Sub()
                                For Each o As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    ' Only the first form of type T gets fill; once filled is set,
                                    ' any later T is closed like any other window.
                                    If TypeOf o Is T AndAlso Not filled Then
                                        filled = True
                                        Dim dialog As T = CType(o, T)
                                        ' BeginInvoke posts fill to run after the tick returns, so
                                        ' a window fill opens is handled by later ticks and does
                                        ' not nest inside this one.
                                        dialog.BeginInvoke(Sub() fill(dialog))
                                    ElseIf o IsNot main Then
                                        ' A message box, or the dialog still open after its OK.
                                        o.Close()
                                    End If
                                Next
                            End Sub
        tm.Start()
        ' Blocks until the modal dialog closes, by its OK or by a later tick.
        action()
        tm.Dispose()
        ' False when no form of type T appeared while action ran.
        Return filled
    End Function

    <Fact>
    Public Sub ZoneAndInputModuleAreAddedThroughTheirDialogsAndTheZoneDeletedWithItsModule()
        Using f As FormMain = NewConfiguration(False)
            Dim tabs As TabControl = Find(Of TabControl)(f, "TabControlMain")
            ' The Areas tab is brought forward before its button is clicked.
            tabs.SelectedTab = Find(Of TabPage)(f, "TabPageAreas")
            Dim zones As DataGridView = Find(Of DataGridView)(f, "uxGrid1")
            ClickWithDialog(Of AddZone)(f, Find(Of Button)(f, "ButtonAddZone"),
                                        Sub(d)
                                            ' The new zone is given number 2 and a name typed into
                                            ' the combo.
                                            Find(Of ComboBox)(d, "ComboBoxNumber").SelectedValue = 2
                                            Find(Of ComboBox)(d, "ComboBoxZoneName").Text = "Boiler room"
                                            Find(Of Button)(d, "OK_Button").PerformClick()
                                        End Sub)
            ' The zone grid now holds two rows, the new zone among them.
            Assert.Equal(2, zones.Rows.Count)
            Assert.Equal("Boiler room", Data().GetZone(2)("DescZona"))

            tabs.SelectedTab = Find(Of TabPage)(f, "TabPageModuli")
            ClickWithDialog(Of AddModule)(f, Find(Of Button)(f, "ButtonAddModuleAim"),
                                          Sub(d)
                                              ' The module goes on zone 2 at address 1.
                                              Find(Of ComboBox)(d, "uxZona").SelectedValue = 2
                                              Find(Of ComboBox)(d, "ComboBoxAddress").SelectedItem = 1
                                              Find(Of Button)(d, "OK_Button").PerformClick()
                                          End Sub)
            Assert.Equal(1, Data().GetModulesByZone(2).Count)
            ' Adding the module created its eight channel rows.
            Assert.Equal(8, Data().DatasetConfig.Tables("tab_Channels").Select("ModAddr = 1").Length)

            tabs.SelectedTab = Find(Of TabPage)(f, "TabPageAreas")
            ' The second grid row, zone 2, is made current so Delete acts on it.
            zones.CurrentCell = zones.Rows(1).Cells(1)
            ClickWithDialog(Of DeleteChangeAreaModule)(f, Find(Of Button)(f, "ButtonDeleteZone"),
                                                       Sub(d)
                                                           ' The dialog's delete option removes the zone
                                                           ' together with its module.
                                                           Find(Of RadioButton)(d, "RadioButtonDelete").Checked = True
                                                           Find(Of Button)(d, "OK_Button").PerformClick()
                                                       End Sub)
            Assert.Null(Data().GetZone(2))
            ' No module at address 1 is left.
            Assert.Equal(0, Data().DatasetConfig.Tables("tab_Moduli").Select("Address = 1").Length)
        End Using
    End Sub

    <Fact>
    Public Sub ChannelOnADeletedZoneThatHoldsNoModuleTakesItsModulesZone()
        Using f As FormMain = NewConfiguration(False)
            Data().InsertZone(2, "Boiler room")
            Data().AddAimModule(CType(Glob("TipoCentrale"), DataRow), 3, 1, "Gate", 1, "", 6)
            ' Channel 3.1 is put on zone 2, a zone that holds no module.
            Data().GetChannel(3, 1)("IDZona") = 2
            ' Shown brings the zone grid's tabs forward, so the row and button can be used.
            Dim zones As DataGridView = Shown(Find(Of DataGridView)(f, "uxGrid1"))
            zones.CurrentCell = zones.Rows(1).Cells(1)
            ' Clicked without dialog handling; the deletion must complete without a modal window.
            Find(Of Button)(f, "ButtonDeleteZone").PerformClick()
            Assert.Null(Data().GetZone(2))
            ' The channel falls back to zone 1, the zone of its module.
            Assert.Equal(1, CInt(Data().GetChannel(3, 1)("IDZona")))
        End Using
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub NewConfigurationEditedOnItsPagesIsSavedAndOpensAgain(park As Boolean)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".cfg")
        Using f As FormMain = NewConfiguration(park)
            Assert.True(Find(Of TabControl)(f, "TabControlMain").Visible)
            ' The panel row's FormatoConfig reads "PARK" for the PARK model and is empty for rack.
            Assert.Equal(If(park, "PARK", ""), CType(Glob("TipoCentrale"), DataRow)("FormatoConfig").ToString())
            Find(Of TextBox)(f, "Distributor").Text = "ACME"
            ' The binding writes on validation, so WriteValue pushes the typed text into the data
            ' now.
            Find(Of TextBox)(f, "Distributor").DataBindings(0).WriteValue()
            Find(Of TabControl)(f, "TabControlMain").SelectedTab = Find(Of TabPage)(f, "TabPageGeneralSettings")
            Dim bus As ComboBox = Find(Of ComboBox)(f, "IDTipoBus")
            ' The bus type is picked on General settings.
            Pick(bus, 4)
            Data().SaveConfig(file)
            ' The saved file is opened again in the same form.
            f.OpenConfig(file)
            Assert.Equal("ACME", Data().DatasetConfig.Tables("tab_Centrale").Rows(0)("Distributor"))
            Assert.Equal(4, bus.SelectedValue)
            ' A configuration just opened holds no pending changes.
            Assert.False(Data().DatasetConfig.HasChanges())
            ' Saved twice in a row, after the bus type is written back as a click in it does.
            bus.DataBindings(0).WriteValue()
            ' Both saves go to the file the configuration was opened from; the test passes when
            ' neither throws.
            Data().SaveConfig()
            Data().SaveConfig()
        End Using
        IO.File.Delete(file)
    End Sub
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub RelayModuleAndRemoteMonitorAreAddedThroughTheirDialogs(park As Boolean)
        Using f As FormMain = NewConfiguration(park)
            ' The relay module count before any additions, so the check below holds for either
            ' model.
            Dim relays As Integer = Data().GetRelayModules().Count
            ' The second monitor at 6 is refused: its address is in use; so is one at the relay module's 5.
            For Each b As Integer() In {New Integer() {0, 5}, New Integer() {1, 6}, New Integer() {1, 6}, New Integer() {1, 5}}
                ' Index 0 picks AddRelay and 1 AddMonitor; Shown brings the button's tab forward.
                Dim button As Button = Shown(Find(Of Button)(f, {"AddRelay", "AddMonitor"}(b(0))))
                ClickWithDialog(Of AddModule)(f, button,
                                              Sub(d)
                                                  Find(Of ComboBox)(d, "ComboBoxAddress").SelectedItem = b(1)
                                                  Find(Of Button)(d, "OK_Button").PerformClick()
                                              End Sub)
            Next
            ' Exactly one relay module was added, the one at 5.
            Assert.Equal(relays + 1, Data().GetRelayModules().Count)
            Dim channels As DataTable = Data().DatasetConfig.Tables("tab_Channels")
            ' One channel row each under 2006 and 3006, so the refused second monitor at 6 added
            ' none.
            Assert.Single(channels.Select("ModAddr = 2006"))
            Assert.Single(channels.Select("ModAddr = 3006"))
            ' Only the first monitor was kept.
            Assert.Equal(1, Data().GetMonitors().Count)
        End Using
    End Sub

    ''' <summary>Brings the tabs the control sits on to the front, as the user does.</summary>
    Private Shared Function Shown(Of T As Control)(control As T) As T
        Dim c As Control = control
        ' Walks up every parent, so nested tab pages are all selected, innermost first.
        Do While c.Parent IsNot Nothing
            ' A tab page's parent is taken to be its TabControl.
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
        Return control
    End Function

    ''' <summary>Selects the item whose value is <paramref name="value"/>, as a click on it does.</summary>
    Friend Shared Sub Pick(combo As ComboBox, value As Integer)
        For i As Integer = 0 To combo.Items.Count - 1
            ' Items must be bound DataRowViews; the ValueMember column is compared, and setting
            ' SelectedIndex raises SelectedIndexChanged but not SelectionChangeCommitted.
            If CInt(CType(combo.Items(i), DataRowView)(combo.ValueMember)) = value Then combo.SelectedIndex = i : Return
        Next
        ' Thrown when no item carries the value, so a wrong value fails at once.
        Throw New ArgumentException(combo.Name & " has no " & value)
    End Sub

    <Fact>
    Public Sub ChannelSetOnItsPageDrivesARelayAndTheConfigurationPassesTheCheck()
        Using f As FormMain = NewConfiguration(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = Data()
            d.AddAimModule(CType(Glob("TipoCentrale"), DataRow), 1, 1, "Gate", 1, "", 6)
            d.SistemaCanali()
            Dim relay As DataRow = d.GetChannel(1001, 2)
            d.SetTipoRelay(relay, DALRITRO.GaldalorData.TipoRelayEnum.RelayDiSensore)
            ' Channel 1.1 drives relay 1001.2 on event type 1 before the channel is set up.
            d.AddEventChannel(relay, d.GetChannel(1, 1), 1)
            ' The check fails while the driving channel is still unset.
            Assert.False(CheckConfiguration.Check())
            Assert.Contains("Input channel not set", CheckConfiguration.ErrorString)

            ' The channel page, as the user picks profile, gas, full scale and detector model.
            Find(Of TabControl)(f, "TabControlMain").SelectedTab = Find(Of TabPage)(f, "TabPageCanaliIn")
            Application.DoEvents()
            ' The channel is made current after the page is on screen.
            f.SetCurrentChannel(1, 1)
            Application.DoEvents()
            Pick(Find(Of ComboBox)(f, "ComboBoxProfile"), 2)
            Pick(Find(Of ComboBox)(f, "ComboBoxGasType"), 2)
            Pick(Find(Of ComboBox)(f, "ComboBoxFullscales"), 300)
            Dim detector As ComboBox = Find(Of ComboBox)(f, "ComboBoxDetectorModel")
            ' The detector is picked last, after profile, gas and full scale.
            Pick(detector, 2)
            Dim page As Control = Find(Of UserControl)(f, "PageCanali1")
            ' A SelectedIndex set in code does not raise SelectionChangeCommitted, so the page's
            ' private handler is called by reflection.
            page.GetType().GetMethod("ComboBoxDetectorModel_SelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(page, {detector, EventArgs.Empty})

            Dim chan As DataRow = d.GetChannel(1, 1)
            Assert.Equal(2, CInt(chan("IDProf")))
            ' Thr1 was not set by the test; the page filled it in with 30.
            Assert.Equal(30.0, CDbl(chan("Thr1")))
            ' The error string is the failure message, so a failing check shows what it found.
            Assert.True(CheckConfiguration.Check(), CheckConfiguration.ErrorString)
        End Using
    End Sub
    <Fact>
    Public Sub TimesTypedOnGeneralSettingsAreStoredClamped()
        Using f As FormMain = NewConfiguration(True)
            Dim tabs As TabControl = Find(Of TabControl)(f, "TabControlMain")
            tabs.SelectedTab = Find(Of TabPage)(f, "TabPageGeneralSettings")
            Application.DoEvents()
            ' An emptied box takes the minimum.
            For Each box In {"WarmupTime", "MaintenanceTime", "BuzzerReactTime"}
                ' Each box is focused before typing, so leaving it by the tab switch below
                ' validates it.
                Find(Of TextBox)(f, box).Focus()
                ' WarmupTime is emptied, MaintenanceTime gets 5 and BuzzerReactTime 150.
                Find(Of TextBox)(f, box).Text = If(box = "WarmupTime", "", If(box = "MaintenanceTime", "5", "150"))
            Next
            ' Switching tabs takes focus away from the last box, and the values are written then.
            tabs.SelectedTab = Find(Of TabPage)(f, "TabPageSystemInformation")
            Application.DoEvents()
            ' Stored as 2 for the empty box, 10 for the 5 and 120 for the 150, each held within
            ' its allowed range.
            Assert.Equal({2, 10, 120}, {CInt(Data().GetCentrale()("WarmupTime")), CInt(Data().GetCentrale()("MaintenanceTime")), CInt(Data().GetCentrale()("BuzzerReactTime"))})
        End Using
    End Sub
    <Fact>
    Public Sub TimeTypedAndExitedWithoutLeavingTheBoxIsStoredClamped()
        Using f As FormMain = NewConfiguration(True)
            Find(Of TabControl)(f, "TabControlMain").SelectedTab = Find(Of TabPage)(f, "TabPageGeneralSettings")
            Application.DoEvents()
            Find(Of TextBox)(f, "BuzzerReactTime").Focus()
            ' Typed while the box keeps the focus, so no validation runs before the exit.
            Find(Of TextBox)(f, "BuzzerReactTime").Text = "150"
            ' The exit asks, and the typed value is already stored, clamped from 150 to 120.
            Assert.True(CloseAsks(f, True))
            Assert.Equal(120, CInt(Data().GetCentrale()("BuzzerReactTime")))
        End Using
    End Sub
    ''' <summary>Runs the Close of the toolbar (File > Exit if <paramref name="exitMenu"/>); tells whether it asked anything (the question is closed, i.e. cancelled).</summary>
    Private Shared Function CloseAsks(f As FormMain, Optional exitMenu As Boolean = False) As Boolean
        Return ClosingOthers(f, Sub()
                                    If exitMenu Then
                                        ' The menu item is a private property of the form, read by
                                        ' reflection and clicked.
                                        CType(f.GetType().GetProperty("ExitToolStripMenuItem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ToolStripMenuItem).PerformClick()
                                    Else
                                        ' CloseAction is a private method, called with no
                                        ' arguments.
                                        f.GetType().GetMethod("CloseAction", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
                                    End If
                                End Sub)
    End Function

    <Fact>
    Public Sub SaveDialogCancelledAfterYesToTheCloseQuestionKeepsTheConfigurationOpen()
        Using f As FormMain = NewConfiguration(False)
            Data().InsertZone(2, "Boiler room")
            ' The question is answered Yes, the Save dialog then closed (cancelled).
            Dim t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each o As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If o Is f Then Continue For
                                       ' The button text is compared with the ampersand of its
                                       ' access key removed.
                                       Dim yes As Button = o.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                                       If yes IsNot Nothing Then yes.PerformClick() Else o.Close()
                                   Next
                               End Sub
            t.Start()
            ' The result of CloseAction is returned to the test.
            Dim result As Object = f.GetType().GetMethod("CloseAction", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
            t.Dispose()
            ' Cancelling the Save dialog makes CloseAction return Cancel.
            Assert.Equal(DialogResult.Cancel, result)
            ' The changes are kept as unsaved and the configuration stays open.
            Assert.True(Data().ConfigurationChanged)
            Assert.True(Find(Of TabControl)(f, "TabControlMain").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DuplicateIsOfferedOnlyWhileAConfigurationIsOpen()
        Using f As FormMain = NewConfiguration(False)
            ' The menu item and toolbar button are read by reflection each time offered runs, so
            ' the second call sees their state after the close.
            Dim offered = Function() {"DuplicateToolStripMenuItem", "ToolStripButtonDuplicate"}.Select(Function(n) CType(f.GetType().GetProperty(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ToolStripItem).Available)
            Assert.Equal({True, True}, offered())
            ' Closes the configuration; whether it asked is not checked here.
            CloseAsks(f)
            Assert.Equal({False, False}, offered())
        End Using
    End Sub

    <Fact>
    Public Sub CloseAsksToSaveOnlyWhenTheConfigurationHasUnsavedChanges()
        Using f As FormMain = NewConfiguration(False)
            Using p As New PasswordManagement
                ' The password dialog is opened and confirmed without changes, before the close.
                p.Show()
                Find(Of Button)(p, "ButtonOk").PerformClick()
            End Using
            ' Confirming that dialog leaves the configuration with nothing to save, so Close asks
            ' nothing.
            Assert.False(CloseAsks(f))

            ' A second new configuration is opened through the link handler, as in
            ' NewConfiguration.
            f.GetType().GetMethod("LinkLabelNewMultiscan_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Find(Of LinkLabel)(f, "LinkLabelNewMultiscan"), Nothing})
            Data().InsertZone(2, "Boiler room")
            ' With the added zone unsaved, Close asks.
            Assert.True(CloseAsks(f))
            ' The question was closed unanswered, so the zone is still there.
            Assert.NotNull(Data().GetZone(2))
        End Using
    End Sub

    <Fact>
    Public Sub ThermalModuleRelaysEditedAndRemoteMonitorDeletedFromTheirGridsActOnTheirOwnRows()
        Using f As FormMain = NewConfiguration(False)
            ClickWithDialog(Of AddModule)(f, Shown(Find(Of Button)(f, "ButtonAddModuleAim")),
                                          Sub(d)
                                              ' Module model 45 at address 10 is added on the
                                              ' input modules tab.
                                              Find(Of ComboBox)(d, "ModuleModel").SelectedValue = 45
                                              Find(Of ComboBox)(d, "ComboBoxAddress").SelectedItem = 10
                                              Find(Of Button)(d, "OK_Button").PerformClick()
                                          End Sub)
            ' The relay grid shows the thermal relays (4010, after the relay module at 255) as 10; Edit to
            ' 12 moves the pair, each row keeping its type.
            Dim relays As DataGridView = Shown(Find(Of DataGridView)(f, "dgvRelay"))
            ' The second row of the relay grid is the thermal module's relays.
            relays.CurrentCell = relays.Rows(1).Cells("RealAddressModRelay")
            Assert.Equal("10", relays.CurrentCell.FormattedValue)
            ClickWithDialog(Of AddModule)(f, Find(Of Button)(f, "ModifyRelay"),
                                          Sub(d)
                                              Find(Of ComboBox)(d, "ComboBoxAddress").SelectedItem = 12
                                              Find(Of Button)(d, "OK_Button").PerformClick()
                                          End Sub)
            ' After the edit, module 12 has type 45 and 4012 type 49.
            Assert.Equal({45, 49}, {CInt(Data().GetModule(12)("IDTipoMod")), CInt(Data().GetModule(4012)("IDTipoMod"))})

            ' A monitor at 6 is added and then deleted from its grid.
            ClickWithDialog(Of AddModule)(f, Shown(Find(Of Button)(f, "AddMonitor")),
                                          Sub(d)
                                              Find(Of ComboBox)(d, "ComboBoxAddress").SelectedItem = 6
                                              Find(Of Button)(d, "OK_Button").PerformClick()
                                          End Sub)
            Find(Of Button)(f, "DeleteMonitor").PerformClick()
            ' The delete acted on the monitor row, leaving no monitor.
            Assert.Equal(0, Data().GetMonitors().Count)
        End Using
    End Sub

    <Fact>
    Public Sub ThermalModuleEditedInTheInputGridGivesItsRelayRowTheNewValues()
        Using f As FormMain = NewConfiguration(False)
            Data().AddAimModule(CType(Glob("TipoCentrale"), DataRow), 1, 1, "Gate", 1, "", 6)
            ' A type 6 module at address 1 and a type 45 module at 10.
            Data().AddAimModule(CType(Glob("TipoCentrale"), DataRow), 10, 1, "Gate", 1, "", 45)
            ' The thermal module is the grid's second row.
            Dim aim As DataGridView = Shown(Find(Of DataGridView)(f, "dgvAim"))
            ' The thermal module's row is made current so Modify acts on it.
            aim.CurrentCell = aim.Rows(1).Cells(0)
            ClickWithDialog(Of AddModule)(f, Find(Of Button)(f, "ButtonModifyModuleAIM"),
                                          Sub(d)
                                              Find(Of ComboBox)(d, "ComboBoxDescription").Text = "Boiler"
                                              Find(Of Button)(d, "OK_Button").PerformClick()
                                          End Sub)
            ' Relay row 4010 takes the description typed for module 10.
            Assert.Equal("Boiler", Data().GetModule(4010)("DescMod"))
        End Using
    End Sub

    <Fact>
    Public Sub ConvertConfigMovesTheOpenConfigurationToThePickedModel()
        Using f As FormMain = NewConfiguration(False)
            Data().InsertZone(2, "Boiler room")
            ' Reads a private property of the form by reflection.
            Dim item = Function(name As String) f.GetType().GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
            ' The click fills the combo with the models the configuration can move to.
            CType(item("ConvertConfigToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            ' The global TIPO_CENTRALE reads 4 before any model is picked.
            Assert.Equal(4, Glob("TIPO_CENTRALE"))
            ' The combo inside the toolbar item is used, and model 6 is picked.
            Pick(CType(item("ConvertConfigToolStripComboBox"), ToolStripComboBox).ComboBox, 6)
            Assert.Equal("Rack panel 32", CType(Glob("TipoCentrale"), DataRow)("DescTipoCent"))
            Assert.Equal(6, Data().GetCentrale()("IDTipoCent"))
            ' The zone added before the conversion is still there.
            Assert.Equal("Boiler room", Data().GetZone(2)("DescZona"))
        End Using
    End Sub

    <Fact>
    Public Sub ConvertConfigWithMoreChannelsThanAnyModelHoldsListsNone()
        Using f As FormMain = NewConfiguration(False)
            ' 17 modules of eight channels, 136 input channels in all.
            For addr As Integer = 1 To 17
                Data().AddAimModule(CType(Glob("TipoCentrale"), DataRow), addr, 1, "Gate", 1, "", 6)
            Next
            ' Rows below 1001 are the input channels, left apart from relay rows.
            For Each row As DataRow In Data().DatasetConfig.Tables("tab_Channels").Select("ModAddr < 1001")
                row("Status") = 3
            Next
            Dim item = Function(name As String) f.GetType().GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
            CType(item("ConvertConfigToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            ' No model holds that many set channels, so the list stays empty.
            Assert.Empty(CType(item("ConvertConfigToolStripComboBox"), ToolStripComboBox).Items)
        End Using
    End Sub

    <Fact>
    Public Sub RemoteAcknowledgeSetsAThermalModulesInput()
        Using f As FormMain = NewConfiguration(False)
            Data().AddAimModule(CType(Glob("TipoCentrale"), DataRow), 1, 1, "Boiler", 1, "", 45)
            Find(Of TabControl)(f, "TabControlMain").SelectedTab = Find(Of TabPage)(f, "TabPageCanaliIn")
            Application.DoEvents()
            ' Channel 1.5 of the thermal module is made current.
            f.SetCurrentChannel(1, 5)
            Find(Of RadioButton)(f, "rbRemoteACK").Checked = True
            ' Checking the radio writes detector 268 into the channel, with no other step.
            Assert.Equal(268, CInt(Data().GetChannel(1, 5)("IDRiv")))
        End Using
    End Sub

    <Fact>
    Public Sub FaultOfAnExplosiveGasChannelLeavesTheRelayLatchFree()
        Using f As FormMain = NewConfiguration(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = Data()
            ' The event type the relay page offers as "Fault".
            Dim fault As DataRowView = d.GetEventiSensori().Cast(Of DataRowView).Single(Function(r) r("DescTipoEvtRelayen").ToString() = "Fault")
            d.AddAimModule(CType(Glob("TipoCentrale"), DataRow), 1, 1, "Gate", 1, "", 6)
            Dim gas As DataRow = d.GetChannel(1, 1)
            ' The channel is filled from a profile, then given profile 1 on the next line.
            d.SetChannelFromProfile(gas, 1, 1, 100, 1)
            gas("IDProf") = 1
            ' Relay 1001.2 is driven by the gas channel's fault event.
            d.AddEventChannel(d.GetChannel(1001, 2), gas, CInt(fault("IDTipoEvtRelay")))
            Find(Of TabControl)(f, "TabControlMain").SelectedTab = Find(Of TabPage)(f, "TabPageCanaliOut")
            Application.DoEvents()
            f.SetCurrentChannel(1001, 2)
            ' Alarms 2 and 3 and overrange of a %LFL channel latch the relay; a fault does not.
            Assert.True(Find(Of Control)(f, "LatchButton1").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ValueStillBeingTypedIsSavedAndExitAsksOnlyForUnsavedChanges()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".cfg")
        Using f As FormMain = NewConfiguration(False)
            ' Saved and opened again, so the configuration has a file and no changes.
            Data().SaveConfig(file)
            f.OpenConfig(file)
            Dim box As TextBox = Find(Of TextBox)(f, "Distributor")
            box.Focus()
            ' Typed while the box keeps the focus, without leaving it.
            box.Text = "ACME"
            ' The Save toolbar button is read through its private property and clicked.
            CType(f.GetType().GetProperty("SaveToolStripButton", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ToolStripButton).PerformClick()
            f.OpenConfig(file)
            ' The save stored the text still being typed.
            Assert.Equal("ACME", Data().GetCentrale()("Distributor"))
            box.Focus()
            box.Text = "ACME 2"
            ' The exit writes the typed text into the data, then asks.
            Assert.True(CloseAsks(f, True))
            ' The question was closed, so the configuration stays open with the new value.
            Assert.Equal("ACME 2", Data().GetCentrale()("Distributor"))
            f.OpenConfig(file)
            ' After reopening there is nothing unsaved, and the exit asks nothing.
            Assert.False(CloseAsks(f, True))
        End Using
        IO.File.Delete(file)
    End Sub
End Class
