' Lets the user edit which events drive the selected relay channel: events from sensor channels,
' events from whole modules, or a fixed set of generic events picked with check boxes. The parent
' form's CurrentChannelChanged event reaches OnCurrentChannelChanged, which stores the channel row
' and calls CaricaCanale. CaricaCanale reloads the relay row and its event view, shows the
' matching panel through the radio buttons, fills the grid and sets the latch button. User
' handlers write into the data rows or through Globali.CurrentData, then call
' ApplicaModificheARidondante so a redundant channel gets the same settings. The _loading flag
' stops handlers from writing back while code sets the controls.
Imports dataGridViewExtraColumns
Imports DALRITRO.GaldalorData

Public Class CtlManageEvents

    ''' <summary>
    ''' Channel row of the relay being edited, set only by OnCurrentChannelChanged; until the first
    ''' channel change it is Nothing and CaricaCanale shows no relay.
    ''' </summary>
    Private _drChan As DataRow
    ''' <summary>
    ''' True while code is setting controls; the radio button, combo and check box handlers return
    ''' early or skip their writes when it is set, so a load is not recorded as a user change.
    ''' </summary>
    Private _loading As Boolean = False


    ''' <summary>
    ''' Relay row fetched again from CurrentData with the address of _drChan; Gestione, Voting,
    ''' FaultAsAlarm and SetTipoRelay go to this row, while IDTipoEvtRelay and LatchingRelay are
    ''' written to _drChan.
    ''' </summary>
    Private _drRelay As DataRow
    ''' <summary>
    ''' Events of the relay from GetEvents; the grid tables are built from it row by row in the same
    ''' order, so table row k describes _dve(k), which ModificaEventi relies on.
    ''' </summary>
    Private _dve As DataView
    ''' <summary>
    ''' Set once a sensor event with code 2, 3 or 4 comes from a channel with IDProf 1; the latch is
    ''' then forced on, the button is disabled and CaricaCanale does not overwrite the latch with
    ''' the stored value.
    ''' </summary>
    Private contains_LFL As Boolean = False

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If Not Me.DesignMode Then
            ' The combos are filled here and again in Init, because both loaders return without
            ' binding while CurrentData or its config dataset is missing. Checking rbSensore under
            ' _loading shows the sensor panel without storing a relay type.
            Try
                CaricaComboEventiSensori()
                CaricaComboEventiModuli()
                _loading = True
                rbSensore.Checked = True
                _loading = False
                ' Whether latching is offered comes from the LatchEventi setting of the panel
                ' type; a null setting hides the button.
                LatchButton1.Visible = Nz(Globali.TipoCentrale("LatchEventi"), False)

            Catch ex As Exception

            End Try
        End If
    End Sub

    Public Sub Init()
        CaricaComboEventiSensori()
        CaricaComboEventiModuli()
        ' ParentForm is only known once the control has been placed on a form, so Init has to be
        ' called after that and the host must be a FormMain for the cast.
        AddHandler CType(Me.ParentForm, FormMain).CurrentChannelChanged, AddressOf OnCurrentChannelChanged

    End Sub


    Private Sub OnCurrentChannelChanged(modAddr As Integer, chanAddr As Integer)
        If modAddr = 0 Then
            Return 'don't stay on FW!
        End If
        ' A channel with an empty Gestione is put into OR mode with no voting count before it is
        ' shown.
        _drChan = Globali.CurrentData.GetChannel(modAddr, chanAddr)
        If _drChan("Gestione").ToString() = "" Then
            _drChan("Gestione") = "OR"
            _drChan("Voting") = DBNull.Value
        End If
        CaricaCanale()
    End Sub

    Private Sub CaricaComboEventiSensori()
        If Globali.CurrentData Is Nothing OrElse Globali.CurrentData.DatasetConfig Is Nothing Then Return
        ' ValueMember and DisplayMember are set before DataSource so the binding uses them at
        ' once. The display column is chosen by the two-letter UI language, for example
        ' DescTipoEvtRelay plus it for an Italian culture.
        cmbEventTypeSensor.ValueMember = "IDTipoEvtRelay"
        cmbEventTypeSensor.DisplayMember = "DescTipoEvtRelay" & My.Application.UICulture.TwoLetterISOLanguageName
        cmbEventTypeSensor.DataSource = Globali.CurrentData.GetEventiSensori()

    End Sub
    Private Sub CaricaComboEventiModuli()
        If Globali.CurrentData Is Nothing OrElse Globali.CurrentData.DatasetConfig Is Nothing Then Return
        cmbEventTypeModule.ValueMember = "IDTipoEvtRelay"
        ' Same binding as the sensor combo, for the module event types; Nz gives en only when the
        ' language name is Nothing.
        cmbEventTypeModule.DisplayMember = "DescTipoEvtRelay" & Nz(My.Application.UICulture.TwoLetterISOLanguageName.ToLower(), "en")
        cmbEventTypeModule.DataSource = Globali.CurrentData.GetEventiModuli()

    End Sub

    ''' <summary>
    ''' Rebuilds the whole panel from the data: relay row, event view, relay type panel and latch
    ''' state. Module relays are hidden on a mini panel.
    ''' </summary>
    Private Sub CaricaCanale()
        LatchButton1.Enabled = True
        If Globali.CurrentData Is Nothing Then Return
        _loading = True
        If Globali.CurrentData.IsMini() Then
            rbModulo.Visible = False
        Else
            rbModulo.Visible = True
        End If

        ' Both are cleared first so that, when the channel or relay is missing, handlers that
        ' check them for Nothing do nothing.
        _drRelay = Nothing
        _dve = Nothing

        If _drChan IsNot Nothing Then

            _drRelay = Globali.CurrentData.GetChannel(_drChan!ModAddr, _drChan!Address)
            If _drRelay IsNot Nothing Then
                _dve = Globali.CurrentData.GetEvents(_drRelay)
                ' A null TipoRelay becomes 0, and a value matching none of the three branches
                ' leaves the panels and grids as they were.
                Dim tipoRelay = Nz(_drRelay("TipoRelay"), 0)
                If tipoRelay = TipoRelayEnum.RelayDiSensore Then 'SENSORE
                    CaricaTipoSensore()
                ElseIf tipoRelay = TipoRelayEnum.RelayDiModulo Then 'MODULO
                    CaricaTipoModulo()
                ElseIf tipoRelay = TipoRelayEnum.RelayGenerico Then 'EVENTI GENERICI
                    CaricaTipoGenerico()
                End If
                ' The LatchingRelay column may be absent from the channel table; every read and
                ' write of it below is guarded by this test.
                Dim hasLatchColumn As Boolean = _drChan.Table.Columns.Contains("LatchingRelay")
                ' The stored value is shown unless an LFL event has locked the latch on.
                If hasLatchColumn AndAlso Not (tipoRelay = TipoRelayEnum.RelayDiSensore AndAlso contains_LFL) Then
                    If Nz(_drChan("LatchingRelay"), False) Then
                        LatchButton1.Latch = LatchState.LatchOn
                    Else
                        LatchButton1.Latch = LatchState.LatchOff
                    End If
                End If
                LatchButton1.Visible = Nz(Globali.TipoCentrale("LatchEventi"), False)
                lblLatchDescription.Visible = Nz(Globali.TipoCentrale("LatchEventi"), False)
                ' The button state is written back, where the table has the column, so
                ' LatchingRelay matches what is shown after every load.
                If LatchButton1.Latch = LatchState.LatchOn Then
                    If hasLatchColumn Then _drChan("LatchingRelay") = True
                    lblLatchDescription.Text = lblLatchOn.Text
                Else
                    If hasLatchColumn Then _drChan("LatchingRelay") = False
                    lblLatchDescription.Text = lblLatchingOff.Text
                End If

                ' _loading is cleared only here, after every control has been set.
                _loading = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds a display table of the sensor events, selects the stored event type in the combo and
    ''' refreshes the voting label. It also decides whether the latch must be locked on.
    ''' </summary>
    Private Sub CaricaTipoSensore()
        ' Reset on every load so the lock is worked out again from the current events.
        contains_LFL = False
        rbSensore.Checked = True
        cmbEventTypeSensor.SelectedValue = Nz(_drChan("IDTipoEvtRelay"), 0)
        AggiornaVotingSensore()
        If _drChan("Gestione").ToString() = "" Then
            rbOrSensor.Checked = True

        End If
        Dim dt = New DataTable()
        dt.Columns.Add("Channel", GetType(String))
        dt.Columns.Add("Descr", GetType(String))
        dt.Columns.Add("Detector", GetType(String))
        dt.Columns.Add("Event", GetType(String))

        For k = 0 To _dve.Count - 1
            Dim dr = dt.NewRow()
            ' Module and channel are packed into one code, for example module 3 channel 7 gives
            ' 00307.
            dr("Channel") = String.Format("{0:000}{1:00}", _dve(k)!ModAddr, _dve(k)!ChanAddr)
            ' The event description is read from the event type row in the column of the current
            ' UI language.
            dr("Event") = Globali.CurrentData.GetEventTypeFromEventCode(_dve(k)!CodEvento)("DescTipoEvtRelay" & My.Application.UICulture.TwoLetterISOLanguageName)
            Dim r2 = Globali.CurrentData.GetChannel(_dve(k)!ModAddr, _dve(k)!ChanAddr)
            If r2 IsNot Nothing Then
                dr("Descr") = r2("DescChan")
                ' After the first LFL match the check is skipped for the remaining rows; the latch
                ' stays locked for this load.
                If Not contains_LFL Then
                    Select Case _dve(k)!CodEvento
                        Case 2, 3, 4
                            If r2("IDProf") = 1 Then 'LFL
                                LatchButton1.Latch = LatchState.LatchOn
                                LatchButton1.Enabled = False
                                contains_LFL = True
                            End If
                    End Select
                End If
            Else
                ' Events whose source channel is not found are still listed, with *** in place of
                ' the channel data.
                dr("Descr") = "***"
                dr("Detector") = "***"
            End If
            dt.Rows.Add(dr)
        Next

        ' With AutoGenerateColumns off, only the grid's designer columns are shown, bound to this
        ' table's columns by name.
        dgvEventsSensors.AutoGenerateColumns = False
        dgvEventsSensors.DataSource = dt
    End Sub


    ''' <summary>
    ''' Same as CaricaTipoSensore for module events: the address is the module address and the type
    ''' and description come from the module row.
    ''' </summary>
    Private Sub CaricaTipoModulo()
        rbModulo.Checked = True
        cmbEventTypeModule.SelectedValue = Nz(_drChan("IDTipoEvtRelay"), 0)
        AggiornaVotingModulo()
        If _drChan("Gestione").ToString() = "" Then
            rbOrModule.Checked = True
        End If
        Dim dt = New DataTable()
        dt.Columns.Add("Address", GetType(String))
        dt.Columns.Add("Descr", GetType(String))
        dt.Columns.Add("ModuleType", GetType(String))
        dt.Columns.Add("Event", GetType(String))

        For k = 0 To _dve.Count - 1
            Dim dr = dt.NewRow()
            dr("Address") = _dve(k)!ModAddr
            dr("Event") = Globali.CurrentData.GetEventTypeFromEventCode(_dve(k)!CodEvento)("DescTipoEvtRelay" & My.Application.UICulture.TwoLetterISOLanguageName)
            Dim r2 = Globali.CurrentData.GetModule(_dve(k)!ModAddr)

            If r2 IsNot Nothing Then
                dr("ModuleType") = Globali.CurrentData.GetModuleType(_dve(k)!ModAddr)("DescTipoMod").ToString()
                dr("Descr") = r2("DescMod")
            Else
                dr("ModuleType") = "***"
                dr("Descr") = "***"

            End If
            dt.Rows.Add(dr)
        Next

        dgvEventsModules.AutoGenerateColumns = False
        dgvEventsModules.DataSource = dt
    End Sub
    ''' <summary>
    ''' Clears every chkE box, then checks the box whose number equals each event code; for example
    ''' code 12 checks chkE12, and codes with no matching box are ignored.
    ''' </summary>
    Private Sub CaricaTipoGenerico()
        rbGenerico.Checked = True
        ' The caller's flag is saved and restored, so CaricaCanale keeps _loading set and
        ' chkGenerico_CheckedChanged does not rewrite the events while the boxes are set.
        Dim oldLoading = _loading
        _loading = True
        For Each ctl As Control In pnlRelayGeneric.Controls
            If TypeOf ctl Is CheckBox Then
                Dim chk As CheckBox = ctl
                If chk.Name.StartsWith("chkE") Then
                    chk.Checked = False
                End If
            End If
        Next
        For k = 0 To _dve.Count - 1

            Dim IDevent As Integer = Nz(_dve(k)!CodEvento, 0)
            Dim chk As CheckBox = pnlRelayGeneric.Controls("chkE" & IDevent)
            If chk IsNot Nothing Then
                chk.Checked = True
            End If
        Next
        _loading = oldLoading
    End Sub
    ''' <summary>
    ''' Shows OR or voting for a sensor relay. The label reads Voting - event count, for example
    ''' Voting 2 with 3 events gives 2 - 3, with the text of Label10 in brackets when FaultAsAlarm
    ''' is set.
    ''' </summary>
    Private Sub AggiornaVotingSensore()
        If _drRelay Is Nothing OrElse _dve Is Nothing Then Return
        ' Gestione is compared in upper case, so OR in any case counts as OR and any other value
        ' counts as voting.
        If _drRelay("Gestione").ToString().ToUpper() = "OR" Then
            lblVotingSensor.Visible = False
            rbOrSensor.Checked = True
        Else
            lblVotingSensor.Visible = True
            rbVotingSensor.Checked = True
            If CBool(Nz(_drRelay("FaultAsAlarm"), False)) Then
                lblVotingSensor.Text = _drRelay("Voting") & " - " & _dve.Count & " (" & Me.Label10.Text & ")"
            Else
                lblVotingSensor.Text = _drRelay("Voting") & " - " & _dve.Count
            End If
        End If
    End Sub
    ''' <summary>
    ''' Module panel counterpart of AggiornaVotingSensore, with the same label format.
    ''' </summary>
    Private Sub AggiornaVotingModulo()
        If _drRelay Is Nothing OrElse _dve Is Nothing Then Return
        If _drRelay("Gestione").ToString().ToUpper() = "OR" Then
            lblVotingModulo.Visible = False
            rbOrModule.Checked = True
        Else
            lblVotingModulo.Visible = True
            rbVotingModule.Checked = True
            If CBool(Nz(_drRelay("FaultAsAlarm"), False)) Then
                lblVotingModulo.Text = _drRelay("Voting") & " - " & _dve.Count & " (" & Me.Label10.Text & ")"
            Else
                lblVotingModulo.Text = _drRelay("Voting") & " - " & _dve.Count
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler for the three type buttons; the button being unchecked also raises the event and
    ''' returns at once. Only a user change stores the new relay type and copies it to the redundant
    ''' channel. The grids are cleared and CaricaCanale reloads, choosing the panel again from the
    ''' stored TipoRelay.
    ''' </summary>
    Private Sub rbSensore_CheckedChanged(sender As Object, e As EventArgs) Handles rbSensore.CheckedChanged, rbGenerico.CheckedChanged, rbModulo.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Return
        If sender Is rbSensore Then 'SENSORE
            pnlRelaySensor.Visible = True
            pnlRelayModule.Visible = False
            pnlRelayGeneric.Visible = False
            If Not _loading AndAlso _drRelay IsNot Nothing Then
                Globali.CurrentData.SetTipoRelay(_drRelay, TipoRelayEnum.RelayDiSensore)
                ApplicaModificheARidondante()
            End If

        End If
        If sender Is rbModulo Then 'MODULO
            pnlRelaySensor.Visible = False
            pnlRelayModule.Visible = True
            pnlRelayGeneric.Visible = False
            If Not _loading AndAlso _drRelay IsNot Nothing Then
                Globali.CurrentData.SetTipoRelay(_drRelay, TipoRelayEnum.RelayDiModulo)
                ApplicaModificheARidondante()
            End If

        End If
        If sender Is rbGenerico Then 'eventi generici
            pnlRelaySensor.Visible = False
            pnlRelayModule.Visible = False
            pnlRelayGeneric.Visible = True
            If Not _loading AndAlso _drRelay IsNot Nothing Then
                Globali.CurrentData.SetTipoRelay(_drRelay, TipoRelayEnum.RelayGenerico)
                ApplicaModificheARidondante()
            End If
        End If
        dgvEventsModules.DataSource = Nothing
        dgvEventsSensors.DataSource = Nothing

        CaricaCanale()
    End Sub

    ''' <summary>
    ''' With no event type chosen, the first one in the list is selected before the dialog opens.
    ''' </summary>
    Private Sub btnAddSensor_Click(sender As Object, e As EventArgs) Handles btnAddSensor.Click
        If (cmbEventTypeSensor.SelectedValue Is DBNull.Value OrElse cmbEventTypeSensor.SelectedValue Is Nothing) AndAlso
            cmbEventTypeSensor.Items.Count > 0 Then
            cmbEventTypeSensor.SelectedIndex = 0
        End If
        ' The firmware event code of the chosen type is needed to find existing events in
        ' tab_Eventi.
        Dim eventCode As Integer = Globali.CurrentData.ConfigLookup("CodFw", "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & cmbEventTypeSensor.SelectedValue)
        Dim frm As New FormScegliSensori(cmbEventTypeSensor.Text)
        frm.SetRelay(_drChan!ModAddr, _drChan!Address)

        If frm.ShowDialog() = DialogResult.OK Then
            Dim dt As DataTable = frm.dgv1.DataSource.Table
            For Each dr2 As DataRow In dt.Rows
                Dim drFound = Globali.CurrentData.GetChannel(dr2("ModuleAddress"), dr2("ChannelAddress"))
                ' Looks for an existing event of this relay, sensor channel and code. A checked
                ' row with no such event is added and an unchecked row with one is removed, so
                ' rows already in the right state are left alone.
                Dim events() = Globali.CurrentData.DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & _drChan!ModAddr & " AND RelayChan = " & _drChan!Address & " AND ModAddr = " & dr2("ModuleAddress") & " AND ChanAddr = " & dr2("ChannelAddress") & " And CodEvento = " & eventCode)
                If CBool(dr2("Check")) AndAlso events.Length = 0 Then
                    Globali.CurrentData.AddEventChannel(_drChan, drFound, cmbEventTypeSensor.SelectedValue)
                ElseIf Not dr2("Check") AndAlso events.Length > 0 Then
                    Globali.CurrentData.RemoveEventChannel(_drChan, drFound, cmbEventTypeSensor.SelectedValue)
                End If
                ' The latch lock is set here with the chosen code; CaricaCanale then rebuilds the
                ' grid and works out contains_LFL again from the stored events.
                If Not contains_LFL AndAlso eventCode >= 2 AndAlso eventCode <= 4 Then
                    If drFound("IDProf") = 1 Then 'LFL
                        LatchButton1.Latch = LatchState.LatchOn
                        LatchButton1.Enabled = False
                        contains_LFL = True

                    End If

                End If

            Next
            ApplicaModificheARidondante()
            CaricaCanale()

        End If

    End Sub

    ''' <summary>
    ''' Module counterpart of btnAddSensor_Click; only checked rows are acted on, and each adds an
    ''' event.
    ''' </summary>
    Private Sub btnAddModule_Click(sender As Object, e As EventArgs) Handles btnAddModule.Click
        If (cmbEventTypeModule.SelectedValue Is DBNull.Value OrElse cmbEventTypeModule.SelectedValue Is Nothing) AndAlso
            cmbEventTypeModule.Items.Count > 0 Then
            cmbEventTypeModule.SelectedIndex = 0
        End If

        Dim frm As New FormScegliModuli()
        frm.lblEventType.Text = cmbEventTypeModule.Text
        frm.SetRelay(_drChan!ModAddr, _drChan!Address)
        If frm.ShowDialog() = DialogResult.OK Then
            Dim dt As DataTable = frm.dgv1.DataSource.Table

            For Each dr2 As DataRow In dt.Rows
                If CBool(dr2("Check")) Then
                    Dim drFound = Globali.CurrentData.GetModule(dr2("Address"))
                    Globali.CurrentData.AddEventModule(_drChan, drFound, cmbEventTypeModule.SelectedValue)
                End If

            Next
            ApplicaModificheARidondante()
            CaricaCanale()
        End If


    End Sub

    ''' <summary>
    ''' The height is set from the sensor panel and the top of FlowLayoutPanel1 on every resize, so
    ''' the control always snaps back to that height.
    ''' </summary>
    Private Sub CtlManageEvents_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Me.Height = pnlRelaySensor.Height + FlowLayoutPanel1.Top
    End Sub

    ''' <summary>
    ''' Shared by both combos; each Modify button is enabled only when its combo has a value and its
    ''' grid has at least one selected row.
    ''' </summary>
    Private Sub cmbEventTypeSensor_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbEventTypeSensor.SelectedValueChanged, cmbEventTypeModule.SelectedValueChanged
        If _loading Then Return
        If cmbEventTypeModule.SelectedValue <> Nothing And
           dgvEventsModules.SelectedRows.Count > 0 Then
            btnModifyModule.Enabled = True
        Else
            btnModifyModule.Enabled = False
        End If

        If cmbEventTypeSensor.SelectedValue <> Nothing And
           dgvEventsSensors.SelectedRows.Count > 0 Then
            btnModifySensor.Enabled = True
        Else
            btnModifySensor.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The voting dialog offers thresholds from 1 to the number of events in the grid, for example
    ''' 1, 2 and 3 for three events. Confirming stores VOTING with the chosen threshold and fault
    ''' option; the redundant channel is updated whether or not the dialog was confirmed.
    ''' </summary>
    Private Sub rbVotingSensor_CheckedChanged(sender As Object, e As EventArgs) Handles rbVotingSensor.CheckedChanged
        If _loading OrElse Not rbVotingSensor.Checked Then Return
        Dim fr = New VotingSettings
        fr.ComboBoxVoting.Items.Clear()
        Dim dtEvents = CType(dgvEventsSensors.DataSource, DataTable)
        If dtEvents Is Nothing OrElse dtEvents.Rows.Count <= 0 Then Return 'nothing to do

        For k = 0 To dtEvents.Rows.Count - 1
            fr.ComboBoxVoting.Items.Add(k + 1)
        Next
        ' A null Voting becomes 0, which is not in the list, so the dialog opens with no threshold
        ' selected.
        fr.ComboBoxVoting.SelectedItem = CInt(Nz(_drRelay("Voting"), 0))
        fr.CheckBoxIsFaultAlarm.Checked = Nz(_drRelay("FaultAsAlarm"), False)
        fr.ListViewSelectedEventsItemsCount = dtEvents.Rows.Count

        If fr.ShowDialog() = DialogResult.OK Then
            _drRelay("Gestione") = "VOTING"
            _drRelay("Voting") = fr.ComboBoxVoting.SelectedItem
            _drRelay("FaultAsAlarm") = fr.CheckBoxIsFaultAlarm.Checked
            AggiornaVotingSensore()
        End If
        ApplicaModificheARidondante()
    End Sub
    ''' <summary>
    ''' Module panel counterpart of rbVotingSensor_CheckedChanged, counting the rows of the module
    ''' grid.
    ''' </summary>
    Private Sub rbVotingModule_CheckedChanged(sender As Object, e As EventArgs) Handles rbVotingModule.CheckedChanged
        If _loading OrElse Not rbVotingModule.Checked Then Return
        Dim fr = New VotingSettings
        fr.ComboBoxVoting.Items.Clear()
        Dim dtEvents = CType(dgvEventsModules.DataSource, DataTable)
        If dtEvents Is Nothing OrElse dtEvents.Rows.Count <= 0 Then Return 'nothing to do
        For k = 0 To dtEvents.Rows.Count - 1
            fr.ComboBoxVoting.Items.Add(k + 1)
        Next

        fr.ComboBoxVoting.SelectedItem = CInt(Nz(_drRelay("Voting"), 0))
        fr.CheckBoxIsFaultAlarm.Checked = Nz(_drRelay("FaultAsAlarm"), False)
        fr.ListViewSelectedEventsItemsCount = dtEvents.Rows.Count

        If fr.ShowDialog() = DialogResult.OK Then
            _drRelay("Gestione") = "VOTING"
            _drRelay("Voting") = fr.ComboBoxVoting.SelectedItem
            _drRelay("FaultAsAlarm") = fr.CheckBoxIsFaultAlarm.Checked
            AggiornaVotingModulo()
        End If
        ApplicaModificheARidondante()
    End Sub
    ''' <summary>
    ''' Shared by both OR buttons; returning to OR clears the voting count, and the sender decides
    ''' which label is refreshed.
    ''' </summary>
    Private Sub rbOrSensor_CheckedChanged(sender As Object, e As EventArgs) Handles rbOrModule.CheckedChanged, rbOrSensor.CheckedChanged
        If _loading OrElse _drRelay Is Nothing OrElse Not CType(sender, RadioButton).Checked Then Return
        _drRelay("Gestione") = "OR"
        _drRelay("Voting") = DBNull.Value
        If sender Is rbOrModule Then AggiornaVotingModulo() Else AggiornaVotingSensore()
        ApplicaModificheARidondante()
    End Sub

    ''' <summary>
    ''' Any change of a generic box rewrites all generic events of the channel: the existing events
    ''' are reset, then one event is added per checked box, with the number taken from the name
    ''' after chkE, for example chkE15 gives event 15.
    ''' </summary>
    Private Sub chkGenerico_CheckedChanged(sender As Object, e As EventArgs) Handles chkE1.CheckedChanged, chkE10.CheckedChanged, chkE11.CheckedChanged, chkE12.CheckedChanged, chkE13.CheckedChanged, chkE14.CheckedChanged, chkE15.CheckedChanged, chkE16.CheckedChanged, chkE2.CheckedChanged, chkE3.CheckedChanged, chkE4.CheckedChanged, chkE5.CheckedChanged, chkE9.CheckedChanged
        If _loading Then Return
        Globali.CurrentData.ResetEventsForChannel(_drChan!ModAddr, _drChan!Address)
        For Each ctl As Control In pnlRelayGeneric.Controls 'resetto tutti gli eventi esistenti
            If TypeOf ctl Is CheckBox Then
                Dim chk As CheckBox = ctl
                If chk.Name.StartsWith("chkE") AndAlso chk.Checked Then
                    Dim IDevent = CInt(chk.Name.Substring(4))
                    Globali.CurrentData.AddEventGeneric(_drChan, IDevent)
                End If
            End If
        Next
        ApplicaModificheARidondante()
    End Sub


    ''' <summary>
    ''' Copies the edited channel's settings onto its redundant channel when GetRedundantChannel
    ''' returns one; does nothing when no channel is selected.
    ''' </summary>
    Private Sub ApplicaModificheARidondante()

        If _drChan Is Nothing Then Return

        Dim rCH = Globali.CurrentData.GetRedundantChannel(_drChan)
        If rCH IsNot Nothing Then
            Globali.CurrentData.ApplyRedundancy(_drChan, rCH)
        End If

    End Sub

    ''' <summary>
    ''' Keeps LatchingRelay and the description label in step with the button.
    ''' </summary>
    Private Sub LatchButton1_LatchChanged(sender As Object, e As EventArgs) Handles LatchButton1.LatchChanged
        On Error Resume Next
        If LatchButton1.Latch = LatchState.LatchOn Then
            _drChan("LatchingRelay") = True
            lblLatchDescription.Text = lblLatchOn.Text
        Else
            _drChan("LatchingRelay") = False
            lblLatchDescription.Text = lblLatchingOff.Text
        End If

    End Sub

    Private Sub btnModifyModule_Click(sender As Object, e As EventArgs) Handles btnModifyModule.Click
        ModificaEventi(dgvEventsModules, "ModEvent", cmbEventTypeModule)

    End Sub

    ''' <summary>
    ''' The chosen type is stored in the events of the selected rows (each grid row is the event of
    ''' _dve at the same position), and the redundant channel takes them too.
    ''' </summary>
    Private Sub ModificaEventi(dgv As DataGridView, colonna As String, cmb As ComboBox)
        ' The firmware event code of the chosen type, written to every selected event.
        Dim codEvt As Integer = Globali.CurrentData.ConfigLookup("CodFw", "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & cmb.SelectedValue)
        For Each dvr As DataGridViewRow In dgv.SelectedRows
            dvr.Cells(colonna).Value = cmb.Text
            ' The bound row is looked up in the grid table and its position is used as the index
            ' into _dve, so the match still holds when the grid is sorted.
            _dve(CType(dgv.DataSource, DataTable).Rows.IndexOf(CType(dvr.DataBoundItem, DataRowView).Row))("CodEvento") = codEvt
        Next
        ' The chosen type is also kept on the channel, where the loaders read it to preselect the
        ' combo.
        _drChan("IDTipoEvtRelay") = cmb.SelectedValue
        ApplicaModificheARidondante()
    End Sub

    Private Sub btnModifySensor_Click(sender As Object, e As EventArgs) Handles btnModifySensor.Click
        ModificaEventi(dgvEventsSensors, "SensEvent", cmbEventTypeSensor)

        dgvEventsSensors.Update()
        LatchButton1.Enabled = True
        ' Latching starts off and unlocked. It is forced on and locked when any of this relay's own
        ' events with code 2 to 4 comes from a channel with IDProf 1 or 11.
        LatchButton1.Latch = LatchState.LatchOff
        ' The first matching event locks the latch and ends the method, so later events cannot
        ' unlock it.
        For Each dr2 As DataRowView In _dve
            Select Case dr2!CodEvento
                Case 2, 3, 4
                    Select Case Globali.CurrentData.GetChannel(dr2!ModAddr, dr2!ChanAddr)!IDProf
                        Case 1, 11
                            LatchButton1.Latch = LatchState.LatchOn
                            LatchButton1.Enabled = False
                            Return
                    End Select
            End Select


        Next

    End Sub

    ''' <summary>
    ''' Same enabling rule as the combo handler, run when the module grid selection changes.
    ''' </summary>
    Private Sub dgvEventsModules_SelectionChanged(sender As Object, e As EventArgs) Handles dgvEventsModules.SelectionChanged
        If cmbEventTypeModule.SelectedValue <> Nothing And
           dgvEventsModules.SelectedRows.Count > 0 Then
            btnModifyModule.Enabled = True
        Else
            btnModifyModule.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same enabling rule for the sensor grid and its Modify button.
    ''' </summary>
    Private Sub dgvEventsSensors_SelectionChanged(sender As Object, e As EventArgs) Handles dgvEventsSensors.SelectionChanged
        If cmbEventTypeSensor.SelectedValue <> Nothing And
           dgvEventsSensors.SelectedRows.Count > 0 Then
            btnModifySensor.Enabled = True
        Else
            btnModifySensor.Enabled = False
        End If

    End Sub
End Class
