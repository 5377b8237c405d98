' Drives the relay page, which has a channel map tab of output modules, a channel grid tab, and an
' editor for the selected channel's description, zone, redundancy, reset and clone. Selection
' always goes through the parent FormMain. Map buttons, grid row changes and the timer call
' SetCurrentChannel, the form raises CurrentChannelChanged, and OnCurrentChannelChanged loads the
' row into _drChan through Carica. Edits are written back by Salva into the shared CurrentData
' rows, and then the grid and map are rebuilt. _loading is raised around programmatic refreshes so
' that events fired by rebinding neither re-select nor save.
Imports obdelia

''' <summary>
''' The page casts ParentForm to FormMain in many places, so it only works when hosted by that form.
''' </summary>
Public Class PageRelay
    ''' <summary>
    ''' Holds the row shown in the editor; while it is Nothing, Salva writes nothing.
    ''' </summary>
    Private _drChan As DataRow ' canale seleccionado
    ''' <summary>
    ''' While True, Salva returns at once and dgvCanali_CurrentCellChanged ignores cell changes
    ''' caused by rebinding; it is a plain flag, set and cleared, not a counter.
    ''' </summary>
    Private _loading As Boolean = False

    ''' <summary>
    ''' Runs nothing in the designer or before the page has a parent form, because later steps cast
    ''' ParentForm to FormMain and subscribe to its event.
    ''' </summary>
    Private Sub PageRelay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DesignMode Then Return
        If ParentForm Is Nothing Then Return

        ' When the panel type description lacks the marker string, the relay settings group box
        ' stays hidden for the life of the page.
        If TipoCentrale("DescTipoCent").ToString.Contains("Galileo") = False Then
            'Nascondi groupbox le impostazioni che servono solo per Galileo
            GroupBoxrelaysettings.Visible = False
        End If

        ' From here on, every SetCurrentChannel call on the form reaches OnCurrentChannelChanged.
        AddHandler CType(ParentForm, FormMain).CurrentChannelChanged, AddressOf OnCurrentChannelChanged

        CtlOperationMode1.Init()
        CtlManageEvents1.Init()

        ' generazione mappa canali
        AggiornaMappaCanali()
        ' Starts the timer whose Tick may auto-select the first grid row.
        tmrPerAttivareRele.Enabled = True

    End Sub

    ''' <summary>
    ''' Each refresh acts only when its own tab is selected (grid on TabPage2, map on TabPage1), so
    ''' a call updates at most one of the two views.
    ''' </summary>
    Public Sub SyncBindings()
        AggiornaGrigliaCanali()
        AggiornaMappaCanali()
    End Sub

    ''' <summary>
    ''' Receives the new selection from FormMain; a current module of 0 means nothing is selected
    ''' and the editor is hidden.
    ''' </summary>
    Private Sub OnCurrentChannelChanged(ByVal moduleAddr As Integer, ByVal chanAddr As Integer)
        ' se la pagina non è collegata ad una form esci
        If ParentForm Is Nothing Then Return

        ' se non viene selezionato alcun canale...
        If CType(ParentForm, FormMain).GetCurrentChannelMod = 0 Then
            ' disabilita la scheda di gestione del canale
            uxOverviewRelay.Visible = False
            Panel15.Visible = False
            TabControlEventsManager.Visible = False
            Return
        End If

        ' rendi fruibile lo schema del canale e la gestione del canale
        uxOverviewRelay.Visible = True
        Panel15.Visible = True
        TabControlEventsManager.Visible = True

        ' annulla la selezione corrente (in modo da evitare errori)
        _drChan = Nothing

        ' assegna le descrizioni dei canali
        BindComboDesc()
        BindComboZones()

        ' carica le impostazioni del canale
        _drChan = CurrentData.GetChannel(moduleAddr, chanAddr)

        Carica()
    End Sub

    ' carica le impostazioni del canale
    Private Sub Carica()
        ' Enabling happens inside the Try, while the locking blocks after it run even if the Try
        ' failed, so for a locked channel the final state is always disabled.
        _loading = True
        Try
            ' For ModAddr 1001 with Address 1 this block is skipped, and the lock block below
            ' disables the controls.
            If _drChan("ModAddr") <> 1001 Or _drChan("Address") <> 1 Then
                CtlOperationMode1.Enabled = True
                CtlManageEvents1.Enabled = True
                CheckBoxHasSettingsG8.Enabled = True
                ComboBoxRelayDescription.Enabled = True
                ComboBoxRelayZone.Enabled = True
                btnResetChannelRelay.Enabled = True
                ButtonRemoveRedundantRelay.Enabled = True
                ButtonChangeRedundantRelay.Enabled = True
            End If

            If _drChan("ModAddr") = 1001 And _drChan("Address") = 2 Then

                CtlOperationMode1.Enabled = True
                CtlManageEvents1.Enabled = True
                CheckBoxHasSettingsG8.Enabled = True
                ComboBoxRelayDescription.Enabled = True
                ComboBoxRelayZone.Enabled = True
                btnResetChannelRelay.Enabled = True
                ButtonRemoveRedundantRelay.Enabled = True
                ButtonChangeRedundantRelay.Enabled = True

            End If

            'imposta la descrizione nella combobox
            ComboBoxRelayDescription.Text = _drChan("DescChan").ToString
            'imposta la zona nella combobox
            Dim modulo As DataRow = CurrentData.GetModule(_drChan("ModAddr"))
            Dim tipoModulo As DataRow = CurrentData.GetModuleType(_drChan("ModAddr"))

            ' If the channel has no zone (null IDZona), the module's zone is used before the zone
            ' description is looked up.
            ComboBoxRelayZone.Text = CurrentData.GetZone(Nz(_drChan("IDZona"), modulo("IDZona")))("DescZona")
            lblModule.Text = _drChan("ModAddr").ToString

            If CurrentData.HasRedundantChannel(_drChan) Then
                ' Shows module and channel as zero-padded digits, for example module 5 and channel
                ' 3 give "00503".
                lblRedundant.Text = Format(_drChan("RedundantChannelMod"), "000") & Format(_drChan("RedundantChannelChan"), "00")
                CtlRedundantWarning1.Visible = True
                ButtonChangeRedundantRelay.Enabled = True
                ButtonRemoveRedundantRelay.Enabled = True
            Else
                lblRedundant.Text = "---"
                CtlRedundantWarning1.Visible = False
                ' Changing the redundancy stays available either way; removing it is only possible
                ' when a partner exists.
                ButtonChangeRedundantRelay.Enabled = True
                ButtonRemoveRedundantRelay.Enabled = False
            End If
            ' Fills the separate labels describing the redundant partner.
            PrintRedundantChannelInfo()

            ' il canale è configurato
            ' oppure è un relè nel tab Mod Output
            If CurrentData.IsSet(_drChan) Then
                btnCloneRelay.Enabled = True
                btnResetChannelRelay.Enabled = True
            Else
                btnCloneRelay.Enabled = False
                btnResetChannelRelay.Enabled = False
            End If

            'nascondi o mostra le impostazioni della told G8
            If tipoModulo("IDTipoMod") = 4 Then
                CheckBoxHasSettingsG8.Checked = True
            Else
                CheckBoxHasSettingsG8.Checked = False

            End If

            ' se il canale è set (status=2) disabilita l'inserimento canali
            Me.Panel15.Enabled = _drChan("Status") <> 2
            ' Any Status other than 2 leaves the channel editor panel and the event tabs usable.
            Me.TabControlEventsManager.Enabled = _drChan("Status") <> 2

        Catch ex As Exception
            ' A failing lookup shows its message and skips the rest of the Try, but the locking
            ' blocks below still run.
            MsgBox(ex.Message)
        End Try

        'non si deve poter editare le care caratteristiche del sys fault
        If (_drChan("ModAddr") = 1001 Or (_drChan("ModAddr") > 3000 And _drChan("ModAddr") < 4000)) AndAlso _drChan("Address") = 1 Then
            CtlOperationMode1.Enabled = False
            CtlManageEvents1.Enabled = False
            CheckBoxHasSettingsG8.Enabled = False
            ComboBoxRelayDescription.Text = lblSysFault.Text
            ComboBoxRelayDescription.Enabled = False
            ComboBoxRelayZone.Enabled = True
            btnResetChannelRelay.Enabled = False
            ButtonRemoveRedundantRelay.Enabled = False
            ButtonChangeRedundantRelay.Enabled = False

        End If



        ' For panel type 8, the same lock also covers ModAddr 1001 with Address 2.
        If TIPO_CENTRALE = 8 AndAlso _drChan("ModAddr") = 1001 AndAlso _drChan("Address") = 2 Then
            CtlOperationMode1.Enabled = False
            CtlManageEvents1.Enabled = False
            CheckBoxHasSettingsG8.Enabled = False
            ComboBoxRelayDescription.Text = lblSysFault.Text
            ComboBoxRelayDescription.Enabled = False
            ComboBoxRelayZone.Enabled = True
            btnResetChannelRelay.Enabled = False
            ButtonRemoveRedundantRelay.Enabled = False
            ButtonChangeRedundantRelay.Enabled = False


        End If

        ' For panel types 2 and 3, the lock covers ModAddr 1001 with Address 2 or 3.
        If TIPO_CENTRALE = 2 Or TIPO_CENTRALE = 3 Then
            If _drChan("ModAddr") = 1001 AndAlso (_drChan("Address") = 2 Or _drChan("Address") = 3) Then
                CtlOperationMode1.Enabled = False
                CtlManageEvents1.Enabled = False
                CheckBoxHasSettingsG8.Enabled = False
                ComboBoxRelayDescription.Text = lblSysFault.Text
                ComboBoxRelayDescription.Enabled = False
                ComboBoxRelayZone.Enabled = True
                btnResetChannelRelay.Enabled = False
                ButtonRemoveRedundantRelay.Enabled = False
                ButtonChangeRedundantRelay.Enabled = False

            End If
        End If


        ' Cleared only after all locking blocks, so control changes made above cannot trigger a
        ' save.
        _loading = False
    End Sub

    ''' <summary>
    ''' Fills the partner labels; On Error Resume Next makes a failing lookup skip only that
    ''' statement, leaving the label with its previous text.
    ''' </summary>
    Private Sub PrintRedundantChannelInfo()
        On Error GoTo L0
        If CurrentData.HasRedundantChannel(_drChan) Then
            Dim drCanRid As DataRow
            Dim drCanMdRid As DataRow
            Dim drTipoMod As DataRow

            drCanRid = CurrentData.GetRedundantChannel(_drChan)

            lblRedMod.Text = drCanRid("ModAddr").ToString
            lblRedChan.Text = drCanRid("Address").ToString

            ' A partner with a null ModAddr is looked up as module 0.
            drCanMdRid = CurrentData.GetModule(Nz(drCanRid("ModAddr"), 0))
            lblRedBus.Text = drCanMdRid("Loop").ToString()


            drTipoMod = CurrentData.GetModuleType(drCanRid("ModAddr"))

            lblRedModType.Text = drTipoMod("DescTipoMod").ToString
        Else
            lblRedMod.Text = ""
            lblRedBus.Text = ""
            lblRedModType.Text = ""
            lblRedChan.Text = ""
        End If
        Return
L0:
        Resume Next
    End Sub

    ' salva su db
    Private Sub Salva()
        ' Non salvare se il canale non è caricato
        If _loading OrElse _drChan Is Nothing Then Return

        ' Writes the editor values to the current row and then to its redundant partner, so both
        ' share the description and zone.
        Salva(_drChan)

        If CurrentData.HasRedundantChannel(_drChan) Then
            Salva(CurrentData.GetRedundantChannel(_drChan))
        End If

        ' Rebinding the grid moves its current cell, so _loading stops that from re-selecting a
        ' channel or saving again.
        _loading = True
        AggiornaGrigliaCanali()
        AggiornaMappaCanali()
        _loading = False
    End Sub

    ' salva su db
    Private Sub Salva(ByVal dr As DataRow)
        ' imposta la descrizione e la zona del canale
        dr("DescChan") = ComboBoxRelayDescription.Text
        ' Finds the zone id by matching the selected description, with single quotes doubled for
        ' the filter expression, and takes the first match; if nothing matches, indexing (0)
        ' raises an exception.
        dr("IDZona") = CurrentData.DatasetConfig.Tables("tab_Zone").Select("DescZona = '" & Replace(CStr(ComboBoxRelayZone.SelectedItem), "'", "''") & "'")(0)("IDZona")

        ' RELE'
        ' se lo status è nullo, zero o uno modificalo in 3
        If Nz(dr("Status"), 0) = 0 OrElse Nz(dr("Status"), 0) = 1 Then dr("Status") = 3
    End Sub

    Private Sub BindComboDesc()
        ' Refilling the list can change the combo text, so the flag keeps that from saving.
        _loading = True
        ComboBoxRelayDescription.Items.Clear()

        For Each s As String In CurrentData.GetChannelDescriptions()
            ComboBoxRelayDescription.Items.Add(s)
        Next

        _loading = False
    End Sub

    ''' <summary>
    ''' Fills the zone combo with descriptions only, so Salva must map the chosen text back to an
    ''' id.
    ''' </summary>
    Private Sub BindComboZones()
        _loading = True

        ComboBoxRelayZone.Items.Clear()
        For Each drv As DataRowView In CurrentData.GetZones()
            ComboBoxRelayZone.Items.Add(drv("DescZona"))
        Next

        _loading = False
    End Sub


    ' genera la mappa canali
    Private Sub AggiornaMappaCanali()
        ' se siamo nella pagina dei relè
        If TabControl1.SelectedTab Is TabPage1 Then
            ' Rebuilds only while the map tab is selected and the configuration dataset is loaded.
            If CurrentData IsNot Nothing AndAlso CurrentData.DatasetConfig IsNot Nothing Then

                Me.SuspendLayout()
                ' Each call discards all existing maps and creates one ChannelMap for each row
                ' returned by GetOutputModules(True).
                uxRelayFlow.Controls.Clear()
                Dim dv As DataView = CurrentData.GetOutputModules(True)
                For i As Integer = 0 To dv.Count - 1
                    Dim chmap As New ChannelMap
                    chmap.Address = dv.Item(i)("Address")
                    ' Setting the width to the flow panel's client width gives each module map its
                    ' own full-width row.
                    chmap.Width = uxRelayFlow.ClientSize.Width

                    AddHandler chmap.ChannelSelected, AddressOf OnChannelSelected
                    AddHandler chmap.ChannelEnabling, AddressOf OnEnableChannel
                    AddHandler chmap.ChannelDisabling, AddressOf OnDisableChannel

                    uxRelayFlow.Controls.Add(chmap)
                Next
                Me.ResumeLayout()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Forwards the clicked module and channel to the form, which loads the editor, then shows the
    ''' grid tab, whose Enter handler rebinds the grid.
    ''' </summary>
    Private Sub OnChannelSelected(ByVal sender As Object, ByVal btn As ChannelButton)
        Dim address As Integer = btn.Address
        Dim chan As Integer = btn.Channel
        CType(ParentForm, FormMain).SetCurrentChannel(address, chan)
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub OnEnableChannel()
    End Sub

    Private Sub OnDisableChannel()
    End Sub

    Private Sub AggiornaGrigliaCanali()
        ' se siamo nella mappa canale...
        If TabControl1.SelectedTab Is TabPage2 Then
            ' The current selection is read before rebinding, because setting DataSource moves the
            ' current cell.
            Dim moduleAddr As Integer = 0
            Dim chanAddr As Integer = 0
            moduleAddr = CType(ParentForm, FormMain).GetCurrentChannelMod
            chanAddr = CType(ParentForm, FormMain).GetCurrentChannelChan

            Dim dv As DataView = CurrentData.GetOutputChannelsGrid

            ' When the configuration format contains the marker, " Park" is appended to the module
            ' type description of output module rows in the grid's table.
            If TipoCentrale("FormatoConfig").ToString.Contains("PARK") Then
                For Each row As DataRow In dv.Table.Rows
                    If row("DescTipoMod").ToString.Contains("Mod Output") Then
                        row("DescTipoMod") = row("DescTipoMod") & " Park"
                    End If
                Next
            End If

            ' Automatic column generation is off, so only the designer-defined columns, including
            ' RealModAddr and ModAddr, appear.
            dgvCanali.AutoGenerateColumns = False
            dgvCanali.DataSource = dv

            ' Computes the shown module number; the checks go from highest to lowest, so 4012
            ' shows 12, 3005 shows 5, 1001 shows 0, and addresses up to 1000 are unchanged.
            For Each gridRow As DataGridViewRow In dgvCanali.Rows
                gridRow.Cells("RealModAddr").Value = gridRow.Cells("ModAddr").Value
                If gridRow.Cells("ModAddr").Value > 4000 Then
                    gridRow.Cells("RealModAddr").Value = gridRow.Cells("ModAddr").Value - 4000
                ElseIf gridRow.Cells("ModAddr").Value > 3000 Then
                    gridRow.Cells("RealModAddr").Value = gridRow.Cells("ModAddr").Value - 3000
                ElseIf gridRow.Cells("ModAddr").Value > 1000 Then
                    gridRow.Cells("RealModAddr").Value = 0
                End If
            Next
            ' seleziona la riga del canale corrente

            If moduleAddr <> 0 AndAlso chanAddr <> 0 Then
                ' Re-selecting the current channel fires CurrentCellChanged; callers that refresh
                ' under _loading keep that from re-selecting through the form.
                For Each r As DataGridViewRow In dgvCanali.Rows
                    If r.DataBoundItem("ModAddr") = moduleAddr AndAlso r.DataBoundItem("Address") = chanAddr Then
                        dgvCanali.CurrentCell = r.Cells(0)
                        Return
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies Status and IDTipoEvtRelay from the channel rows into the grid's own table, so row
    ''' colours in RowPrePaint reflect the latest state; it expects DataSource to be a DataView.
    ''' </summary>
    Private Sub RinfrescaGrigliaCanali()
        Dim tblChan As DataTable = CType(dgvCanali.DataSource, DataView).Table
        For Each row As DataRow In tblChan.Rows
            ' carica il canale
            Dim dr As DataRow = CurrentData.GetChannel(row("ModAddr"), row("Address"))
            ' aggiorna lo stato sulla griglia
            row("Status") = dr("Status")
            row("IDTipoEvtRelay") = dr("IDTipoEvtRelay")
        Next
    End Sub

    ' seleziona un canale dalla griglia canali
    Private Sub dgvCanali_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvCanali.CurrentCellChanged
        ' se siamo in fase di caricamento, esiamo subito
        If _loading Then Return

        ' This branch is taken when the count of channels outside modules 1001 and 1002 with
        ' Status above 2 and a relay type reaches MAX_NUM_OUTPUT_MODULE, the row is not the CPU
        ' relay module, and its Status is not 3; because And is used, all three tests are
        ' evaluated.
        If dgvCanali.CurrentRow IsNot Nothing Then

            'se non posso inserire piu canali(>9) mostra una messaggio di avviso e disabilita il control manage events 
            'perchè a questo punto stiamo sicuramente modificando uno esistente.
            If CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr <> 1001 AND ModAddr <> 1002 AND Status > 2 AND TipoRelay IS NOT NULL").Length >= MAX_NUM_OUTPUT_MODULE _
                And sender.CurrentRow.Cells(0).Value <> "CPU Relay Module" _
                And sender.CurrentRow.DataBoundItem("Status") <> 3 Then
                ' The warning appears only while the events control is still enabled, so later
                ' selections over the limit stay silent. In this branch the selection is not
                ' passed to the form, so the editor keeps the previous channel.
                If CtlManageEvents1.Enabled Then
                    MessageBox.Show(My.Resources.strInputLimit,
                                    My.Resources.strWarning,
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    CtlManageEvents1.Enabled = False
                    btnCloneRelay.Enabled = False
                End If
            Else
                ' Below the limit, editing is re-enabled, the grid's status columns are refreshed,
                ' and the selection is passed to the form, which reloads the editor through
                ' Carica.
                btnCloneRelay.Enabled = True
                CtlManageEvents1.Enabled = True
                Dim moduleAddr As Integer = Me.dgvCanali.CurrentRow.DataBoundItem("ModAddr")
                Dim chanAddr As Integer = Me.dgvCanali.CurrentRow.DataBoundItem("Address")
                RinfrescaGrigliaCanali()
                If ParentForm IsNot Nothing Then CType(ParentForm, FormMain).SetCurrentChannel(moduleAddr, chanAddr)
                dgvCanali.Refresh()
            End If
        Else
            ' With no current row, selecting 0,0 makes OnCurrentChannelChanged hide the editor.
            If ParentForm IsNot Nothing Then CType(ParentForm, FormMain).SetCurrentChannel(0, 0)
        End If

    End Sub

    ' personalizza l'aspetto della griglia canali
    Private Sub dgvCanali_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles dgvCanali.RowPrePaint
        ' Colours each bound row from its data through GetChannelColor; unbound rows keep the
        ' default style.
        Dim row As DataGridViewRow = dgvCanali.Rows(e.RowIndex)
        If row.DataBoundItem IsNot Nothing Then
            row.DefaultCellStyle.BackColor = GetChannelColor(row.DataBoundItem)
        End If
    End Sub

    ' seleziona un canale dalla mappa canali
    Private Sub uxOverviewRelay_SelectedChannelChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxOverviewRelay.SelectedChannelChanged
        ' individua il canale sulla griglia
        Dim moduleAddr As Integer = uxOverviewRelay.Address
        ' The overview control gives the module address and channel; switching to the grid tab
        ' rebinds the grid before the search.
        Dim chanAddr As Integer = uxOverviewRelay.SelectedChannel

        ' mostra la griglia canali di questa pagina
        TabControl1.SelectedTab = TabPage2

        ' itera le righe della griglia alla ricerca del canale selezionato
        For Each row As DataGridViewRow In dgvCanali.Rows
            If row.DataBoundItem("ModAddr") = moduleAddr AndAlso row.DataBoundItem("Address") = chanAddr Then
                ' rendi corrente il canale
                dgvCanali.CurrentCell = row.Cells(0)
                Return
            End If
        Next
    End Sub

    Private Sub CtlOperationMode1_DatiModificati(ByVal sender As Object, ByVal e As System.EventArgs) Handles CtlOperationMode1.DatiModificati
        ' Any change in the operation mode control is saved at once, unless loading is in progress
        ' or no channel is loaded.
        Salva()
    End Sub

    Private Sub ComboBoxRelayDescription_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxRelayDescription.TextChanged

    End Sub

    ' permette di creare una redundant zone ad un canale
    Private Sub ButtonChangeRedundantRelay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonChangeRedundantRelay.Click
        ' Redundancy can be edited only on a configured channel; otherwise an error box is shown.
        If CurrentData.IsSet(_drChan) Then
            Using dlgRid As New RedundantChannel()
                dlgRid.IsRelay = True
                dlgRid.SourceChannelMod = Nz(_drChan("ModAddr"), 0)
                dlgRid.SourceChannelChan = Nz(_drChan("Address"), 0)


                If dlgRid.ShowDialog() = DialogResult.OK Then
                    ' cerca se esiste una zona rid e
                    ' se c'è cancellala
                    Dim drCanRid As DataRow = dlgRid.RedundantChannelDataRow

                    ' rimuovi una zona rid già esistente
                    If CurrentData.HasRedundantChannel(_drChan) Then
                        ' Any existing partner is detached before the dialog's choice is applied,
                        ' so confirming with an action other than 1 only removes the redundancy.
                        CurrentData.RemoveRedundancy(_drChan)
                    End If

                    If dlgRid.RedundantChannelAction = 1 Then
                        CurrentData.ApplyRedundancy(_drChan, drCanRid)
                    End If

                End If
            End Using

            ' aggiorna la interfaccia
            _loading = True
            AggiornaGrigliaCanali()
            AggiornaMappaCanali()
            _loading = False
            ' Re-selecting through the form reloads the editor so the redundancy labels and
            ' buttons match the new state.
            CType(ParentForm, FormMain).SetCurrentChannel(_drChan("ModAddr"), _drChan("Address"))
        Else
            MsgBox(My.Resources.strWarning & vbCrLf & My.Resources.strDefChan, MsgBoxStyle.Critical)
        End If
    End Sub

    ' rimuove una zona redundant
    Private Sub ButtonRemoveRedundantRelay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRemoveRedundantRelay.Click
        ' Removal is allowed only when Status is 3 or 4; a null status counts as 0 and shows the
        ' warning instead.
        If Nz(_drChan("Status"), 0) = 3 Or Nz(_drChan("Status"), 0) = 4 Then
            If MsgBox(My.Resources.strWarning & vbCrLf & My.Resources.strSureRemoveRel, MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                CurrentData.RemoveRedundancy(_drChan)
                _loading = True
                AggiornaGrigliaCanali()
                AggiornaMappaCanali()
                _loading = False
                CType(ParentForm, FormMain).SetCurrentChannel(_drChan("ModAddr"), _drChan("Address"))
            End If
        Else
            MsgBox(My.Resources.strWarning & vbCrLf & My.Resources.strPleaseDefRel, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        _loading = True
        ' Entering the map tab rebuilds the module maps under the loading guard.
        AggiornaMappaCanali()
        _loading = False
    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        _loading = True
        AggiornaGrigliaCanali()
        ' The editor panels stay hidden until a channel has been loaded.
        If _drChan Is Nothing Then
            Panel1.Visible = False
            Panel15.Visible = False
        Else
            Panel1.Visible = True
            Panel15.Visible = True
        End If
        _loading = False
    End Sub

    Private Sub ComboBoxRelayDescription_Validated(sender As Object, e As EventArgs) Handles ComboBoxRelayDescription.Validated
        ' Saving runs when the description combo loses focus after validation, not on every
        ' keystroke.
        Salva()
    End Sub

    Private Sub ComboBoxRelayZone_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBoxRelayZone.SelectionChangeCommitted
        ' Only user-committed zone choices save; programmatic changes to the selection do not
        ' raise this event.
        Salva()
    End Sub

    Private Sub btnResetChannelRelay_Click(sender As Object, e As EventArgs) Handles btnResetChannelRelay.Click
        ' Reset is offered only for configured channels; the addresses are captured first because
        ' the reset changes the row.
        If CurrentData.IsSet(_drChan) Then
            Using dlg As New ChannelReset
                Dim doReset As Boolean = False
                Dim resetRedundancy As Boolean = False
                Dim moduleAddr As Integer = _drChan("ModAddr")
                Dim chanAddr As Integer = _drChan("Address")

                If CurrentData.HasRedundantChannel(_drChan) Then
                    ' A channel with a partner gets the ChannelReset dialog; otherwise a yes/no
                    ' box asks for confirmation.
                    doReset = dlg.ShowDialog() = DialogResult.OK
                Else
                    doReset = MsgBox(My.Resources.strWarning & vbCrLf & My.Resources.strDeleteSure, MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                End If

                If doReset Then
                    ' Whether the partner is reset too comes from the dialog's radio button, read
                    ' even when only the yes/no box was shown.
                    resetRedundancy = dlg.RadioButtonChannelResetAll.Checked

                    ' effettua il reset del canale
                    CurrentData.ResetChannel(moduleAddr, chanAddr, resetRedundancy)

                    ' aggiorna la UI
                    _loading = True
                    ' Only the grid is rebuilt here; the form call then reloads the editor for the
                    ' same addresses.
                    AggiornaGrigliaCanali()
                    _loading = False

                    CType(ParentForm, FormMain).SetCurrentChannel(moduleAddr, chanAddr)

                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Clones the current channel's settings onto the channels checked in the dialog; the
    ''' description is copied when the dialog's description option is checked.
    ''' </summary>
    Private Sub btnCloneRelay_Click(sender As Object, e As EventArgs) Handles btnCloneRelay.Click
        Dim dgvDataSource As DataView
        Dim moduleAddr As Integer
        Dim chanAddr As Integer
        Dim chanCheck As Boolean
        'devo fare il clone delle uscite e dei moduli.
        Using dlgClone As New CloneChannel
            dlgClone.SourceChannelMod = _drChan("ModAddr")
            dlgClone.SourceChannelChan = _drChan("Address")
            dlgClone.ShowType = CloneChannel.ShowTypeEnum.ShowOutputs

            If dlgClone.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim listCheck As New List(Of Object)
                dgvDataSource = dlgClone.dgv1.DataSource
                For i As Integer = 0 To dgvDataSource.Count - 1
                    chanCheck = Nz(dgvDataSource.Item(i)("Check"), False)
                    If chanCheck = True Then 'solo se è checkato
                        ' The ModAddr 1001, Address 1 channel is never a clone target; each time
                        ' it is checked, an information box appears and the row is skipped.
                        If dgvDataSource.Item(i)("Modaddr") = 1001 And dgvDataSource.Item(i)("Address") = 1 Then
                            MsgBox(lblChangeNotPossibile.Text & vbCrLf &
                                   lblChIgnored.Text,
                                   MsgBoxStyle.Information)

                        Else
                            moduleAddr = dgvDataSource.Item(i)("ModAddr")
                            chanAddr = dgvDataSource.Item(i)("Address")
                            ' Each target is passed as a two-element array of module and channel.
                            listCheck.Add(New Integer() {moduleAddr, chanAddr})
                        End If
                    End If

                Next

                CurrentData.CloneChannel(_drChan("ModAddr"), _drChan("Address"), listCheck.ToArray, dlgClone.uxCloneDescription.Checked)

                ' aggiorna la UI
                _loading = True
                AggiornaGrigliaCanali()

                _loading = False
                CType(ParentForm, FormMain).SetCurrentChannel(_drChan("ModAddr"), _drChan("Address"))

            End If
        End Using
    End Sub

    Private Sub tmrPerAttivareRele_Tick(sender As Object, e As EventArgs) Handles tmrPerAttivareRele.Tick
        ' Acts only while the output channels tab of the main form and this page's grid tab are
        ' both visible.
        If ParentForm IsNot Nothing AndAlso CType(ParentForm, FormMain).TabControlMain.SelectedTab Is CType(ParentForm, FormMain).TabPageCanaliOut AndAlso TabControl1.SelectedTab Is TabPage2 Then
            Dim DR As DataRow = CurrentData.GetModuleType((CType(ParentForm, FormMain).GetCurrentChannelMod))
            ' Runs when the current module has no type row (for example module 0 with nothing
            ' selected) or its type is not "OUT". The timer stays enabled, so this check repeats
            ' on every tick.
            If DR Is Nothing OrElse DR("ModType").ToString <> "OUT" Then

                If dgvCanali.Rows.Count > 0 Then
                    Panel1.Visible = True
                    Panel15.Visible = True
                    Try
                        dgvCanali.CurrentCell = dgvCanali.Rows(0).Cells(0)
                        ' The handler is called directly after setting the cell, so the first row
                        ' is passed to the form even if the cell was already current; any
                        ' exception is ignored.
                        dgvCanali_CurrentCellChanged(dgvCanali, EventArgs.Empty)

                    Catch ex As Exception

                    End Try

                End If

            End If
        End If

    End Sub
End Class
