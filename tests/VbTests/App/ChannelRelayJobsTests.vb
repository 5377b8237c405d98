Imports System.Linq

''' <summary>
''' The channel and relay jobs of the Input and Output channels pages, run as ConfigJobsTests runs
''' the configuration jobs: a new configuration, a channel picked on its page, then edited there or
''' in the dialogs that page opens.
''' </summary>
<Collection("App start")>
Public Class ChannelRelayJobsTests

    ''' <summary>
    ''' Delegates to ConfigJobsTests.Find, so a name that matches no control, or more than one,
    ''' fails the test there instead of returning Nothing.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(f As Control, name As String) As T
        Return ConfigJobsTests.Find(Of T)(f, name)
    End Function

    ''' <summary>A new configuration with input module 1 (its eight channels) added.</summary>
    Private Shared Function WithInputModule(park As Boolean) As FormMain
        ' The data object read through ConfigJobsTests.Data is the one current once the new
        ' configuration is open, so every call below acts on the configuration this form shows.
        Dim f As FormMain = ConfigJobsTests.NewConfiguration(park)
        ' Adds input module 1 under the panel row held in TipoCentrale; the tests here then read
        ' channel rows 1.n and relay rows 1001.n, all of which they expect to exist after this
        ' call and SistemaCanali.
        ConfigJobsTests.Data().AddAimModule(CType(ConfigJobsTests.Glob("TipoCentrale"), DataRow), 1, 1, "Gate", 1, "", 6)
        ' SistemaCanali runs once the module is in place, and every test in this class reads
        ' channel rows only after it has run.
        ConfigJobsTests.Data().SistemaCanali()
        Return f
    End Function

    ''' <summary>
    ''' Brings the page and its channel settings tab to the front and makes the channel current, as
    ''' a click on the channel does; returns the page.
    ''' </summary>
    Private Shared Function ShowChannel(f As FormMain, tab As String, page As String, modAddr As Integer, chanAddr As Integer) As Control
        ' The main tab is selected first, so the page looked up next is the one on screen when the
        ' channel is made current.
        Find(Of TabControl)(f, "TabControlMain").SelectedTab = Find(Of TabPage)(f, tab)
        Dim p As Control = Find(Of UserControl)(f, page)
        ' TabPage2 of the page's own TabControl1 is brought forward, so the controls the tests
        ' look up on that tab are laid out and visible.
        Find(Of TabControl)(p, "TabControl1").SelectedTab = Find(Of TabPage)(p, "TabPage2")
        ' SetCurrentChannel takes the module address, then the channel address, and it is what
        ' loads the channel's row into the page's controls.
        f.SetCurrentChannel(modAddr, chanAddr)
        ' DoEvents lets the messages queued by the tab changes and the selection run before the
        ' caller reads or edits any control.
        Application.DoEvents()
        Return p
    End Function

    ''' <summary>Relay 1001.2 driven by channel 1.1 (profile 2) on Alarm 2 (event type 2).</summary>
    Private Shared Function RelayOnAlarm2() As DataRow
        Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
        ' The input channel gets profile 2 before it is linked to the relay; the latch test
        ' contrasts this profile with profile 1.
        d.GetChannel(1, 1)("IDProf") = 2
        Dim relay As DataRow = d.GetChannel(1001, 2)
        ' The relay is made sensor-driven before AddEventChannel links it to channel 1.1, the
        ' order the other tests keep when they add events.
        d.SetTipoRelay(relay, DALRITRO.GaldalorData.TipoRelayEnum.RelayDiSensore)
        ' The last argument is the event type, 2 here; the row is returned so callers can give the
        ' relay more settings or a redundant partner.
        d.AddEventChannel(relay, d.GetChannel(1, 1), 2)
        Return relay
    End Function

    <Fact>
    Public Sub EventsOverviewShowsTheRelayBesideTheAlarmThatDrivesIt()
        ' False opens a rack configuration; the PARK panel is only used by the persistence
        ' hysteresis test.
        Using f As FormMain = WithInputModule(False)
            ' Only the side effect is needed here: relay 1001.2 driven by channel 1.1 on event
            ' type 2.
            RelayOnAlarm2()
            ' Alarm 3 persistent (20) has no row of its own and shows nowhere.
            ConfigJobsTests.Data().AddEventChannel(ConfigJobsTests.Data().GetChannel(1001, 3), ConfigJobsTests.Data().GetChannel(1, 1), 20)
            ' The overview is looked up inside the Input channels page, with channel 1.1 current.
            Dim overview As EventsOverview = Find(Of EventsOverview)(ShowChannel(f, "TabPageCanaliIn", "PageCanali1", 1, 1), "EventsOverview1")
            Assert.True(overview.Visible)
            ' The label lists the relay as the module type's description followed by its address,
            ' module 1001 and channel 2 padded to two digits, giving "1001.02".
            Assert.Equal(ConfigJobsTests.Data().GetModuleType(1001)("DescTipoMod") & " 1001.02", Find(Of Label)(overview, "uxAlarm2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AppliedSensorEventTypeIsStoredForTheRelayAndItsRedundantPartner()
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            ' Pairs relay 1001.2, already driven by channel 1.1, with 1001.3; the assertion below
            ' expects two event rows for channel 1.1 afterwards, one for each relay of the pair.
            d.ApplyRedundancy(RelayOnAlarm2(), d.GetChannel(1001, 3))
            Dim events As Control = Find(Of CtlManageEvents)(ShowChannel(f, "TabPageCanaliOut", "PageRelay1", 1001, 2), "CtlManageEvents1")
            Dim grid As DataGridView = Find(Of DataGridView)(events, "dgvEventsSensors")
            ' The Modify button acts on the selected grid row, so the first event row is selected
            ' before the new type is picked.
            grid.Rows(0).Selected = True
            ' Pick selects the combo item whose value is 3, as a click on it does; the grid later
            ' shows this type as "Alarm 3".
            ConfigJobsTests.Pick(Find(Of ComboBox)(events, "cmbEventTypeSensor"), 3)
            Find(Of Button)(events, "btnModifySensor").PerformClick()

            ' The event rows are filtered by the driving channel's address; {3, 3} means both the
            ' relay's row and its partner's now carry event code 3.
            Assert.Equal({3, 3}, d.DatasetConfig.Tables("tab_Eventi").Select("ModAddr = 1 AND ChanAddr = 1").Select(Function(r) CInt(r("CodEvento"))))
            ' Moving to 1001.3 and back reloads the grid from the data, so the next assertion
            ' checks what was stored rather than what was picked.
            f.SetCurrentChannel(1001, 3)
            f.SetCurrentChannel(1001, 2)
            Assert.Equal("Alarm 3", grid.Rows(0).Cells("SensEvent").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AppliedModuleEventTypeIsStoredAndShownAgain()
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            ' The page is shown before the relay becomes module-driven, so the type combo is read
            ' as the page first fills it.
            Dim page As Control = ShowChannel(f, "TabPageCanaliOut", "PageRelay1", 1001, 2)
            Dim types As ComboBox = Find(Of ComboBox)(page, "cmbEventTypeModule")
            ' The first and last items of the type list are the stored type and the new one; the
            ' test needs the list to hold at least two items.
            Dim first As DataRowView = CType(types.Items(0), DataRowView)
            Dim other As DataRowView = CType(types.Items(types.Items.Count - 1), DataRowView)
            Dim relay As DataRow = d.GetChannel(1001, 2)
            d.SetTipoRelay(relay, DALRITRO.GaldalorData.TipoRelayEnum.RelayDiModulo)
            ' The relay gets module 1's event with the first item's IDTipoEvtRelay, the value
            ' AddEventModule takes.
            d.AddEventModule(relay, d.GetModule(1), CInt(first("IDTipoEvtRelay")))
            ' Made current again so the page reloads and its module grid shows the event just
            ' added.
            f.SetCurrentChannel(1001, 2)

            Dim grid As DataGridView = Find(Of DataGridView)(page, "dgvEventsModules")
            grid.Rows(0).Selected = True
            types.SelectedItem = other
            Find(Of Button)(page, "btnModifyModule").PerformClick()

            ' The stored CodEvento is compared with the chosen item's CodFw, not with the
            ' IDTipoEvtRelay that AddEventModule was given.
            Assert.Equal(CInt(other("CodFw")), CInt(d.GetEvents(relay)(0)("CodEvento")))
            f.SetCurrentChannel(1001, 3)
            f.SetCurrentChannel(1001, 2)
            ' After the reload the grid shows the chosen item's DescTipoEvtRelayen text, read back
            ' from the stored code.
            Assert.Equal(other("DescTipoEvtRelayen"), grid.Rows(0).Cells("ModEvent").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AppliedSensorEventTypeLatchesOnlyARelayWithAnLflEventOfItsOwn()
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            RelayOnAlarm2()
            ' Relay 1001.3 is driven by LFL channel 1.2 on Alarm 2.
            d.GetChannel(1, 2)("IDProf") = 1
            d.AddEventChannel(d.GetChannel(1001, 3), d.GetChannel(1, 2), 2)
            Dim events As Control = Find(Of CtlManageEvents)(ShowChannel(f, "TabPageCanaliOut", "PageRelay1", 1001, 2), "CtlManageEvents1")
            ' A single latch button on the events control reflects the latch of whichever relay is
            ' current.
            Dim latch As LatchButton = Find(Of LatchButton)(events, "LatchButton1")
            ' Shown after a latched relay, the LFL relay, stored unlatched, shows and stores its latch on.
            d.GetChannel(1001, 2)("LatchingRelay") = True
            f.SetCurrentChannel(1001, 2)
            ' Reset without showing the relay again, so the button still reads on when 1001.3 is
            ' shown, while 1001.2's row goes back to unlatched for the check made after apply(2).
            d.GetChannel(1001, 2)("LatchingRelay") = False
            f.SetCurrentChannel(1001, 3)
            Assert.Equal(LatchState.LatchOn, latch.Latch)
            Assert.True(CBool(d.GetChannel(1001, 3)("LatchingRelay")))
            ' apply shows the relay, selects its first sensor event row, picks type 3 and runs
            ' Modify, as a user does on the relay page.
            Dim apply = Sub(chan As Integer)
                            f.SetCurrentChannel(1001, chan)
                            Find(Of DataGridView)(events, "dgvEventsSensors").Rows(0).Selected = True
                            ConfigJobsTests.Pick(Find(Of ComboBox)(events, "cmbEventTypeSensor"), 3)
                            Find(Of Button)(events, "btnModifySensor").PerformClick()
                        End Sub

            ' Relay 1001.2 is driven by channel 1.1, which has profile 2, so applying type 3
            ' leaves it unlatched and the latch button stays usable.
            apply(2)
            Assert.False(CBool(d.GetChannel(1001, 2)("LatchingRelay")))
            Assert.True(latch.Enabled)
            ' Relay 1001.3 is driven by channel 1.2, which has profile 1, so applying the same
            ' type stores its latch on and disables the button.
            apply(3)
            Assert.True(CBool(d.GetChannel(1001, 3)("LatchingRelay")))
            Assert.False(latch.Enabled)
        End Using
    End Sub

    ''' <summary>The Redundant column of the page's grid, on the row of the channel.</summary>
    Private Shared Function RedundantShown(f As FormMain, tab As String, page As String, modAddr As Integer, chanAddr As Integer) As Object
        ' Shows the channel first, so the grid holds the page's current rows.
        Dim grid As DataGridView = Find(Of DataGridView)(ShowChannel(f, tab, page, modAddr, chanAddr), "dgvCanali")
        ' The row is matched through its bound row's ModAddr and Address, not its index, so
        ' sorting does not matter; First throws when no row matches.
        Return grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(CType(r.DataBoundItem, DataRowView)("ModAddr")) = modAddr AndAlso CInt(CType(r.DataBoundItem, DataRowView)("Address")) = chanAddr).Cells("Column6").Value
    End Function

    <Fact>
    Public Sub RedundantColumnShowsTheChannelsAndTheRelaysPartner()
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            ' Two pairs: input 1.4 with 1.5, and relay 1001.2 with 1001.3.
            d.ApplyRedundancy(d.GetChannel(1, 4), d.GetChannel(1, 5))
            d.ApplyRedundancy(d.GetChannel(1001, 2), d.GetChannel(1001, 3))
            ' The input partner is shown as module and channel padded to three and two digits:
            ' module 1 and channel 5 give "001" and "05", that is "00105".
            Assert.Equal("00105", RedundantShown(f, "TabPageCanaliIn", "PageCanali1", 1, 4))
            ' The same layout for the relay partner: module 1001 and channel 3 give "100103".
            Assert.Equal("100103", RedundantShown(f, "TabPageCanaliOut", "PageRelay1", 1001, 2))
        End Using
    End Sub

    <Fact>
    Public Sub RedundantRelayWithOtherEventsIsNotTakenUnconfirmed()
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            Dim relay As DataRow = RelayOnAlarm2()
            ' Status is set to 3 on the relay before the copy below, so 1001.3 takes it too.
            relay("Status") = 3
            ' Relay 1001.3 takes 1001.2's settings, but none of its events.
            For Each c As DataColumn In relay.Table.Columns
                ' The address columns are skipped so 1001.3 keeps its own identity; events live in
                ' their own table and are not copied.
                If c.ColumnName <> "ModAddr" AndAlso c.ColumnName <> "Address" Then d.GetChannel(1001, 3)(c) = relay(c)
            Next
            Dim page As Control = ShowChannel(f, "TabPageCanaliOut", "PageRelay1", 1001, 2)
            ' The Redundancy tab of the events manager is brought forward, so the button is on
            ' screen before it is clicked.
            Find(Of TabControl)(page, "TabControlEventsManager").SelectedTab = Find(Of TabPage)(page, "TabPageRedundancy")
            ' The assignment dialog asks, and is closed.
            ConfigJobsTests.ClickWithDialog(Of RedundantChannel)(f, Find(Of Button)(page, "ButtonChangeRedundantRelay"),
                                                                 Sub(dialog)
                                                                     ' The dialog's grid lists the candidate relays.
                                                                     Dim grid As DataGridView = Find(Of DataGridView)(dialog, "dgv1")
                                                                     ' The row of relay 1001.3 is found through its bound
                                                                     ' data, not by position.
                                                                     Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(CType(r.DataBoundItem, DataRowView)("ModAddr")) = 1001 AndAlso CInt(CType(r.DataBoundItem, DataRowView)("Address")) = 3)
                                                                     ' A DataGridView refuses a current cell in a hidden
                                                                     ' column, so the first visible cell of the row is
                                                                     ' chosen.
                                                                     grid.CurrentCell = row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                                                                     Find(Of Button)(dialog, "ButtonRedundantChannelAccept").PerformClick()
                                                                 End Sub)
            ' The pairing is not made when the question raised on Accept is closed unanswered;
            ' ToString turns DBNull into "", so an empty value and a null one both pass.
            Assert.Equal("", relay("RedundantChannelMod").ToString())
        End Using
    End Sub

    ''' <summary>
    ''' Relay 1001.2, given its two events by <paramref name="drive"/>, votes 2 of them; its Voting
    ''' radio (unchecked, as before the user's click) is clicked again: the dialog shows 2, and its OK
    ''' keeps 2.
    ''' </summary>
    Private Shared Sub ReopenedVotingKeepsTheStoredCount(drive As Action(Of DataRow), radio As String)
        Using f As FormMain = WithInputModule(False)
            Dim relay As DataRow = ConfigJobsTests.Data().GetChannel(1001, 2)
            ' drive gives relay 1001.2 its two events, sensor or module ones.
            drive(relay)
            ' The voting settings are written straight into the row, as a configuration saved with
            ' 2 of 2 votes holds them.
            relay("Gestione") = "VOTING" : relay("Voting") = 2 : relay("FaultAsAlarm") = False
            Dim voting As RadioButton = Find(Of RadioButton)(ShowChannel(f, "TabPageCanaliOut", "PageRelay1", 1001, 2), radio)
            ' Clearing the radio means PerformClick changes its state, as the user's click on an
            ' unchecked radio does, and so reaches the dialog.
            voting.Checked = False
            Dim shown As Object = Nothing
            ' WithDialog runs the click and fills the VotingSettings dialog that it opens.
            ConfigJobsTests.WithDialog(Of VotingSettings)(f, AddressOf voting.PerformClick,
                                                          Sub(dialog)
                                                              ' The combo's selection is read before OK, since the
                                                              ' dialog closes afterwards.
                                                              shown = Find(Of ComboBox)(dialog, "ComboBoxVoting").SelectedItem
                                                              Find(Of Button)(dialog, "OK_Button").PerformClick()
                                                          End Sub)
            ' The item is compared with a boxed Integer, so the voting combo holds Integer items.
            Assert.Equal(2, shown)
            ' OK writes the count back into the row, and it stays 2.
            Assert.Equal(2, CInt(relay("Voting")))
        End Using
    End Sub

    <Fact>
    Public Sub ReopenedSensorVotingKeepsTheStoredCount()
        ' The relay passed in is not used here: RelayOnAlarm2 returns the same row, 1001.2, and
        ' receives the second event from channel 1.2.
        ReopenedVotingKeepsTheStoredCount(Sub(relay)
                                              Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
                                              ' Channel 1.2 is given profile 2 like channel 1.1,
                                              ' so both events come from channels of the same
                                              ' profile.
                                              d.GetChannel(1, 2)("IDProf") = 2
                                              d.AddEventChannel(RelayOnAlarm2(), d.GetChannel(1, 2), 2)
                                          End Sub, "rbVotingSensor")
    End Sub

    <Fact>
    Public Sub ReopenedModuleVotingKeepsTheStoredCount()
        ReopenedVotingKeepsTheStoredCount(Sub(relay)
                                              Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
                                              ' The relay is made module-driven before its two
                                              ' module events are added.
                                              d.SetTipoRelay(relay, DALRITRO.GaldalorData.TipoRelayEnum.RelayDiModulo)
                                              ' One event from input module 1 and one from relay
                                              ' module 1001, both with event type 6.
                                              d.AddEventModule(relay, d.GetModule(1), 6)
                                              d.AddEventModule(relay, d.GetModule(1001), 6)
                                          End Sub, "rbVotingModule")
    End Sub

    <Fact>
    Public Sub OrOnAModuleRelayShownAfterAVotingSensorRelayClearsItsCount()
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            ' Relay 1001.2 is the voting sensor relay; 1001.3 is made a module relay below.
            Dim sensor As DataRow = RelayOnAlarm2()
            Dim relay As DataRow = d.GetChannel(1001, 3)
            d.SetTipoRelay(relay, DALRITRO.GaldalorData.TipoRelayEnum.RelayDiModulo)
            d.AddEventModule(relay, d.GetModule(1), 6)
            For Each r As DataRow In {sensor, relay}
                ' Both relays start as VOTING with a count of 1.
                r("Gestione") = "VOTING" : r("Voting") = 1 : r("FaultAsAlarm") = False
            Next
            ' 1001.2 is shown first, so the page still carries a sensor relay's voting state when
            ' 1001.3 comes up.
            ShowChannel(f, "TabPageCanaliOut", "PageRelay1", 1001, 2)
            ' OR is clicked on module relay 1001.3.
            Find(Of RadioButton)(ShowChannel(f, "TabPageCanaliOut", "PageRelay1", 1001, 3), "rbOrModule").PerformClick()
            Assert.Equal("OR", relay("Gestione"))
            ' The count is cleared to DBNull, not left at the 1 it held.
            Assert.True(IsDBNull(relay("Voting")))
        End Using
    End Sub

    <Fact>
    Public Sub ParkPersistenceHysteresisShowsAndStoresTheChannelsOwnValue()
        ' True opens a PARK configuration, the one this alarm control belongs to here.
        Using f As FormMain = WithInputModule(True)
            Dim chan As DataRow = ConfigJobsTests.Data().GetChannel(1, 1)
            ' The stored value is set before the channel is shown, so the editor must read it from
            ' the row.
            chan("PersistenceHyst") = 2
            ' The PARK alarm control is found by type among CtlAllarmi1's direct children; Single
            ' fails when there is none or more than one.
            Dim park As CtlAllarmiPark = Find(Of CtlAllarmi)(ShowChannel(f, "TabPageCanaliIn", "PageCanali1", 1, 1), "CtlAllarmi1").Controls.OfType(Of CtlAllarmiPark)().Single()
            Dim box As CtlSogliaEditor = Find(Of CtlSogliaEditor)(park, "uxPersistenceHyst")
            ' The editor's Value is a Decimal, hence 2D.
            Assert.Equal(2D, box.Value)
            box.Value = 4
            ' Setting the editor's value writes it into the row at once, with no focus change.
            Assert.Equal(4.0, CDbl(chan("PersistenceHyst")))
        End Using
    End Sub

    <Fact>
    Public Sub AverageThresholdEditedAfterAnotherChannelKeepsTheChannelsOwnInstantThresholds()
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            ' Channel 1.1 has instant thresholds, 1.2 average ones only.
            For Each c As Integer In {1, 2}
                Dim chan As DataRow = d.GetChannel(1, c)
                ' Both channels share profile, full scale and threshold type.
                chan("IDProf") = 2 : chan("FullScale") = 300 : chan("TipoSoglie") = 1
                chan("MinThr") = 3 : chan("MaxThr") = 300 : chan("MinAveThr") = 3 : chan("MaxAveThr") = 300
                ' Instant thresholds scale with the channel number: 30, 60, 90 on channel 1.1 and
                ' 60, 120, 180 on 1.2.
                chan("Thr1") = 30 * c : chan("Thr2") = 60 * c : chan("Thr3") = 90 * c
                chan("AveThr1") = 25 : chan("AveThr2") = 50 : chan("AveThr3") = 100
                ' Only channel 1.1 uses instant thresholds; both use average ones.
                chan("UseInstantThr") = (c = 1) : chan("UseAveThr") = True
            Next
            ' 1.1 is shown first, so the page moves from a channel with instant thresholds to one
            ' without.
            ShowChannel(f, "TabPageCanaliIn", "PageCanali1", 1, 1)
            Dim alarms As CtlAllarmi = Find(Of CtlAllarmi)(ShowChannel(f, "TabPageCanaliIn", "PageCanali1", 1, 2), "CtlAllarmi1")
            ' Average alarm 1 of channel 1.2 is raised from 25 to 26.
            Find(Of CtlSogliaEditor)(alarms, "uxAveA1Soglia").Value = 26
            Dim second As DataRow = d.GetChannel(1, 2)
            ' Channel 1.2 keeps its own instant thresholds, 60, 120, 180, not 1.1's 30, 60, 90,
            ' next to the edited average.
            Assert.Equal({26.0, 60.0, 120.0, 180.0}, {"AveThr1", "Thr1", "Thr2", "Thr3"}.Select(Function(c) CDbl(second(c))))
        End Using
    End Sub

    <Fact>
    Public Sub ChannelDescriptionEditedAfterASaveIsStoredWithTheChannelsZone()
        ' A fresh name in the temp folder, so no earlier file is overwritten.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".cfg")
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            d.InsertZone(2, "Boiler room")
            Dim chan As DataRow = d.GetChannel(1, 1)
            ' The channel is set up and placed on zone 2 before it is shown.
            chan("IDProf") = 2 : chan("IDGas") = 2 : chan("FullScale") = 300 : chan("IDRiv") = 2 : chan("IDZona") = 2
            Dim page As Control = ShowChannel(f, "TabPageCanaliIn", "PageCanali1", 1, 1)
            ' The save comes after the page shows the channel, so the edit below is made on a page
            ' loaded before the save.
            d.SaveConfig(file)
            Dim description As ComboBox = Find(Of ComboBox)(page, "ComboBoxChannelDescription")
            description.Text = "Door"
            ' Setting Text raises no Validated event, so the page's private handler is called by
            ' reflection with the combo as sender.
            page.GetType().GetMethod("ComboBoxChannelDescription_Validated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(page, {description, EventArgs.Empty})
            Assert.Equal("Door", chan("DescChan"))
            ' The channel stays on zone 2 after the description is stored.
            Assert.Equal(2, CInt(chan("IDZona")))
        End Using
        ' Runs after the form is disposed.
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub NewDetectorDialogOpensWithSaveDisabled()
        Using f As FormMain = WithInputModule(False)
            ' The dialog opened by this button is found among the open forms after the click
            ' returns, so it is shown without blocking.
            Find(Of Button)(ShowChannel(f, "TabPageCanaliIn", "PageCanali1", 1, 1), "btnNewDet").PerformClick()
            ' Single expects exactly one such dialog; Using disposes it at the end.
            Using dialog As FormNewDetector = Application.OpenForms.OfType(Of FormNewDetector)().Single()
                Assert.False(Find(Of Button)(dialog, "btnSave").Enabled)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Opens dialog T with the button of channel 1.1 (set) on the Input channels page: its Detector
    ''' column shows channel 1.2's detector (2).
    ''' </summary>
    Private Shared Sub DialogShowsEachChannelsDetector(Of T As Form)(button As String)
        Using f As FormMain = WithInputModule(False)
            Dim d As DALRITRO.GaldalorData.GaldalorData = ConfigJobsTests.Data()
            ' Channel 1.1 is given status 3 before the dialog opens.
            d.GetChannel(1, 1)("Status") = 3
            ' Channel 1.2 gets detector 2, the value the dialog must show on that channel's row.
            d.GetChannel(1, 2)("IDRiv") = 2
            Dim detector As Object = Nothing
            Dim b As Button = Find(Of Button)(ShowChannel(f, "TabPageCanaliIn", "PageCanali1", 1, 1), button)
            ' The tab the button sits on is brought to the front, as the user does.
            If TypeOf b.Parent Is TabPage Then CType(b.Parent.Parent, TabControl).SelectedTab = CType(b.Parent, TabPage)
            ' The dialog is filled while modal; fill here closes it instead of pressing OK.
            ConfigJobsTests.ClickWithDialog(Of T)(f, b,
                                                Sub(dialog)
                                                    Dim grid As DataGridView = Find(Of DataGridView)(dialog, "dgv1")
                                                    ' The row is found by Address 2, channel 1.2's, and
                                                    ' its Column6 value is kept for the assertion.
                                                    detector = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(CType(r.DataBoundItem, DataRowView)("Address")) = 2).Cells("Column6").Value
                                                    dialog.Close()
                                                End Sub)
            ' The expected text is the DescRiv of detector 2 in the profile dataset's
            ' lkp_Rivelatori table.
            Assert.Equal(d.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv = 2")(0)("DescRiv"), detector)
        End Using
    End Sub

    <Fact>
    Public Sub CloneDialogShowsEachChannelsDetector()
        ' The same check through the clone dialog.
        DialogShowsEachChannelsDetector(Of CloneChannel)("ButtonCloneChannel")
    End Sub

    <Fact>
    Public Sub RedundantChannelDialogShowsEachChannelsDetector()
        ' The same check through the redundant channel dialog.
        DialogShowsEachChannelsDetector(Of RedundantChannel)("ButtonChangeRedundantChannel")
    End Sub
End Class
