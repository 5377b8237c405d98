''' <summary>
''' Edits the input channels of the loaded configuration through two views: a map tab with one
''' ChannelMap per input module, and a grid tab bound to the channel list. Choosing a channel in the
''' map, the grid or an overview control ends in FormMain.SetCurrentChannel, and the page reacts to
''' the form's CurrentChannelChanged event by loading that channel's row into the editor. The
''' profile, gas, full-scale and detector combos form a cascade, each selection rebinding the next
''' list. User edits are written back by Salva to the channel row and to its redundant partner, if
''' it has one. _drChan holds the row being edited, and _loading keeps programmatic fills of
''' controls from being treated as user edits.
''' </summary>
Public Class PageCanali

    ''' <summary>
    ''' Row of the channel shown in the editor. It is cleared at the start of every channel switch
    ''' and set again just before Carica, so handlers that check it for Nothing write nothing while
    ''' it is unset.
    ''' </summary>
    Private _drChan As DataRow

    ''' <summary>
    ''' Plain flag, not a counter: any method that sets it and then clears it also clears it for a
    ''' caller that set it first. Change handlers and Salva do nothing while it is True.
    ''' </summary>
    Private _loading As Boolean = False

    ''' <summary>
    ''' Runs only at run time and only once the page sits on a form, because ParentForm is Nothing
    ''' before that. The cast assumes the hosting form is a FormMain.
    ''' </summary>
    Private Sub PageCanali_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Me.DesignMode Then
            If Me.ParentForm IsNot Nothing Then
                AddHandler CType(Me.ParentForm, FormMain).CurrentChannelChanged, AddressOf OnCurrentChannelChanged
                AggiornaMappaCanali()
                ' The timer's tick keeps the grid on an input channel whenever the form's current
                ' module is an output module or missing.
                tmrPerAttivareCanale.Enabled = True
                ' A configuration whose format string contains PARK hides the new-detector button
                ' here. OnCurrentChannelChanged may still change its visibility for each channel.
                If Not TipoCentrale("FormatoConfig").ToString.Contains("PARK") Then
                    btnNewDet.Visible = True
                Else
                    btnNewDet.Visible = False
                End If
                ' The zone combo and its label depend on the central type's Zone flag, converted
                ' to Boolean.
                ComboBoxZones.Visible = CType((TipoCentrale("Zone")), Boolean)
                ComboBoxZones.Enabled = CType((TipoCentrale("Zone")), Boolean)
                LabelChannelZone.Visible = CType((TipoCentrale("Zone")), Boolean)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each refresh runs only when its own tab is selected, so at most one of these two calls does
    ''' any work.
    ''' </summary>
    Public Sub SyncBindings()
        AggiornaMappaCanali()
        AggiornaGrigliaCanali()
    End Sub


    ''' <summary>
    ''' Handles the form's current-channel change. When the form reports module 0, all channel
    ''' panels are hidden. Otherwise the method picks the overview control from the module's channel
    ''' count and sets the editor up for the input type. It then rebinds the combos and loads the
    ''' row through Carica. The zero test reads the form's current module, not the modAddr argument.
    ''' </summary>
    Private Sub OnCurrentChannelChanged(ByVal modAddr As Integer, ByVal chanAddr As Integer)
        If Me.ParentForm IsNot Nothing AndAlso (CType(Me.ParentForm, FormMain)).GetCurrentChannelMod() = 0 Then
            uxOverviewLoop.Visible = False
            uxOverviewAim.Visible = False
            EventsOverview1.Visible = False
            Panel3.Visible = False
            TabControlChannelManager.Visible = False

        Else

            EventsOverview1.Visible = True
            Panel3.Visible = True
            TabControlChannelManager.Visible = True
            EventsOverview1.BringToFront()
            ' This read only checks that the channel exists and gives its input type and status.
            ' The row is read again into _drChan after the combos are rebound.
            Dim dr As DataRow = CurrentData.GetChannel(modAddr, chanAddr)

            ' With no matching row, the grid is unbound and any error from unbinding is swallowed.
            ' The panels shown just above stay visible.
            If dr Is Nothing Then
                Try
                    dgvCanali.DataSource = Nothing
                Catch
                End Try
            Else

                CurrentData.GetModule(modAddr)
                ' A missing NumChan becomes 0 and so selects the loop overview. For example,
                ' NumChan 8 shows the addressable overview, and NumChan 2 or a null shows the loop
                ' overview.
                Dim numChan As Object = Nz(CurrentData.GetModuleType(modAddr)("NumChan"), 0)

                If numChan = 4 OrElse numChan = 6 OrElse numChan = 8 OrElse numChan = 16 Then
                    ' Modulo Adressabile
                    uxOverviewAim.Visible = True
                    uxOverviewLoop.Visible = False
                Else
                    ' Modulo LOOP
                    uxOverviewAim.Visible = False
                    uxOverviewLoop.Visible = True
                End If

                ' Cleared before the radio buttons are toggled below. Their shared CheckedChanged
                ' handler then does nothing, instead of applying a profile to and saving the
                ' previously loaded channel.
                _drChan = Nothing

                ' Abilitazione o disablitazione del tipo di ingresso

                If (dr.Item("InputType") >= 5) Then
                    ' Tab pages are addressed by index, so reordering the pages of
                    ' TabControlChannelManager changes which ones get locked.
                    TabControlChannelManager.TabPages(1).Enabled = False
                    TabControlChannelManager.TabPages(2).Enabled = False
                    rbDetector.Checked = False
                    rbDetector.Enabled = False
                    rbRemoteACK.Enabled = True


                    ComboBoxProfile.Visible = False
                    LabelProfile.Visible = False
                    LabelRange.Visible = False
                    TextBoxRange.Visible = False
                    ComboBoxGasType.Visible = False
                    LabelGasType.Visible = False
                    LabelFormula.Visible = False
                    TextBoxFormula.Visible = False
                    ComboBoxFullscales.Visible = False
                    LabelFullScale.Visible = False
                    LabelDescription.Visible = False
                    ComboBoxDetectorModel.Visible = False
                    LabelDetectorModel.Visible = False
                    btnNewDet.Visible = False

                    CtlSoglie1.Visible = False
                    LabelProfileTitle.Visible = False
                    lblProfile.Visible = False
                    LabelGasTitle.Visible = False
                    lblGas.Visible = False
                    LabelDetectorModel.Visible = False
                    lblDetector.Visible = False

                    ButtonCloneChannel.Enabled = False

                    ' The remote-acknowledge radio reflects a non-zero Status. Because _drChan is
                    ' Nothing at this point, the change does not trigger a save.
                    rbRemoteACK.Checked = dr.Item("Status") <> 0

                Else

                    TabControlChannelManager.TabPages(1).Enabled = True
                    TabControlChannelManager.TabPages(2).Enabled = True
                    rbDetector.Enabled = True
                    rbDetector.Checked = True
                    rbRemoteACK.Checked = False
                    rbRemoteACK.Enabled = False

                    ComboBoxProfile.Visible = True
                    LabelProfile.Visible = True
                    LabelRange.Visible = True
                    TextBoxRange.Visible = True
                    ComboBoxGasType.Visible = True
                    LabelGasType.Visible = True
                    LabelFormula.Visible = True
                    TextBoxFormula.Visible = True
                    ComboBoxFullscales.Visible = True
                    LabelFullScale.Visible = True
                    LabelDescription.Visible = True
                    ComboBoxDetectorModel.Visible = True
                    LabelDetectorModel.Visible = True
                    btnNewDet.Visible = True

                    CtlSoglie1.Visible = True
                    LabelProfileTitle.Visible = True
                    lblProfile.Visible = True
                    LabelGasTitle.Visible = True
                    lblGas.Visible = True
                    LabelDetectorModel.Visible = True
                    lblDetector.Visible = True

                    ButtonCloneChannel.Enabled = True

                End If

                ' The combos are rebound before _drChan is set. BindComboProfili clears _loading,
                ' so the SelectedValueChanged cascade runs here, but only the user-driven
                ' SelectionChangeCommitted handlers save.
                BindComboProfili()
                BindComboDesc()
                BindComboZones()
                _drChan = CurrentData.GetChannel(modAddr, chanAddr)
                ' Carica pushes the row's values into the freshly bound combos.
                Carica()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Copies _drChan into the controls with _loading set. Any exception is shown in a message box
    ''' and skips the remaining steps, but _loading is still cleared because the reset comes after
    ''' the Try block.
    ''' </summary>
    Private Sub Carica()
        _loading = True
        Try
            ' The order matters. Setting the profile raises SelectedValueChanged, which rebinds
            ' the gas list; setting the gas rebinds the full scales, and so on. Each value is set
            ' only after its parent, so that the list already holds it.
            ComboBoxProfile.SelectedValue = _drChan("IDProf")
            ComboBoxGasType.SelectedValue = _drChan("IDGas")
            ComboBoxFullscales.SelectedValue = _drChan("FullScale")
            ComboBoxDetectorModel.SelectedValue = _drChan("IDRiv")
            ' A null DisableBuzzForThr1 unchecks the box.
            chkDisableBuzzer.Checked = Nz(_drChan("DisableBuzzForThr1"), False)
            ComboBoxChannelDescription.Text = _drChan("DescChan").ToString

            Dim drModule As DataRow = CurrentData.GetModule(CType(_drChan("ModAddr"), Integer))
            Dim drModuleType As DataRow = CurrentData.GetModuleType(CType(_drChan("ModAddr"), Integer))
            ' The channel's own zone is used, or the module's zone when the channel's is null. For
            ' example, a channel IDZona of null with a module IDZona of 2 selects zone 2.
            Dim drZone As DataRow = CurrentData.GetZone(Nz(_drChan("IDZona"), drModule("IDZona")))
            ComboBoxZones.SelectedValue = drZone("IDZona")

            TextBoxModuleDescr.Text = drModuleType("DescTipoMod").ToString
            TextBoxModuleOtherInfo.Text = drModule("OtherInfo").ToString
            lblModule.Text = _drChan("ModAddr").ToString
            If Nz(_drChan("RedundantChannelMod"), 0) <> 0 Then
                ' The partner is shown as a three-digit module followed by a two-digit channel.
                ' For example, module 12 and channel 3 give "01203".
                lblRedundant.Text = Format(_drChan("RedundantChannelMod"), "000") & Format(_drChan("RedundantChannelChan"), "00")
                CtlRedundantWarning1.Visible = True
                ButtonChangeRedundantChannel.Enabled = True
                ButtonRemoveRedundantChannel.Enabled = True
            Else
                lblRedundant.Text = "---"
                CtlRedundantWarning1.Visible = False
                ButtonChangeRedundantChannel.Enabled = True
                ButtonRemoveRedundantChannel.Enabled = False

            End If
            PrintRedundantChannelInfo()
            lblMaintenance.Text = _drChan("MaintenanceInterval").ToString
            lblProfile.Text = ComboBoxProfile.Text
            lblGas.Text = ComboBoxGasType.Text
            lblDetector.Text = ComboBoxFullscales.Text

            ' Clone and reset need a non-zero Status, and clone also needs an InputType below 5.
            ' This overrides the clone state set in OnCurrentChannelChanged.
            If Nz(_drChan("Status"), 0) <> 0 Then
                ButtonCloneChannel.Enabled = True And _drChan("Inputtype") < 5
                ButtonResetChannel.Enabled = True
            Else
                ButtonCloneChannel.Enabled = False
                ButtonResetChannel.Enabled = False
            End If

            ' The thresholds and alarms child controls are pointed at the same module and channel
            ' address.
            CtlSoglie1.SelectChannel(CType(_drChan("ModAddr"), Integer), CType(_drChan("Address"), Integer))
            CtlAllarmi1.SelectChannel(CType(_drChan("ModAddr"), Integer), CType(_drChan("Address"), Integer))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        _loading = False
    End Sub


    ''' <summary>
    ''' Fills the labels that describe the redundant partner channel. Under On Error with Resume
    ''' Next, a lookup that fails, such as indexing a row that was not found, skips only that one
    ''' statement. The remaining labels are still filled, and a label whose source failed keeps its
    ''' previous text.
    ''' </summary>
    Private Sub PrintRedundantChannelInfo()
        On Error GoTo Err_
        If Nz(_drChan("RedundantChannelMod"), 0) <> 0 Then

            Dim drRed As DataRow = CurrentData.GetChannel(CType(Nz(_drChan("RedundantChannelMod"), 0), Integer), CType(Nz(_drChan("RedundantChannelChan"), 0), Integer))
            lblRedMod.Text = drRed("ModAddr").ToString
            lblRedChan.Text = drRed("Address").ToString

            Dim drModule As DataRow = CurrentData.GetModule(CType(Nz(drRed("ModAddr"), 0), Integer))
            lblRedBus.Text = drModule("Loop").ToString

            Dim drModuleType As DataRow = CurrentData.GetModuleType(CType(Nz(drRed("ModAddr"), 0), Integer))
            lblRedModType.Text = drModuleType("DescTipoMod").ToString

            Dim drProfile As DataRow = CurrentData.GetProfile(CType(Nz(drRed("IDProf"), 0), Integer))
            lblRedProf.Text = drProfile("DescProf").ToString

            Dim drGas As DataRow = CurrentData.GetGas(CType(Nz(drRed("IDGas"), 0), Integer), "")
            lblRedGas.Text = drGas("DescGas").ToString

            Dim drDet As DataRow = CurrentData.GetDetector(CType(Nz(drRed("IDRiv"), 0), Integer))
            lblRedDet.Text = drDet("CodRiv").ToString & " - " & drDet("DescRiv").ToString

        Else
            ' With no partner, all partner labels are blanked so that no values from a previously
            ' shown channel remain.
            lblRedMod.Text = ""
            lblRedChan.Text = ""
            lblRedBus.Text = ""
            lblRedModType.Text = ""
            lblRedProf.Text = ""
            lblRedGas.Text = ""
            lblRedDet.Text = ""
        End If
        Exit Sub
Err_:
        Resume Next
    End Sub


    ''' <summary>
    ''' Writes the editor into the current row and, when a redundant partner exists, into that row
    ''' too, so both carry the same settings. The grid and map are then redrawn with _loading set,
    ''' so restoring the grid's selection does not re-enter the selection handler. Nothing happens
    ''' while loading or when no channel is loaded.
    ''' </summary>
    Private Sub Salva()
        If Not _loading AndAlso _drChan IsNot Nothing Then
            Salva(_drChan)
            If CurrentData.HasRedundantChannel(_drChan) Then
                Salva(CurrentData.GetRedundantChannel(_drChan))
            End If
            _loading = True
            AggiornaGrigliaCanali()
            AggiornaMappaCanali()
            _loading = False
        End If
    End Sub


    ''' <summary>
    ''' Copies the combo and checkbox values into the given row. A combo with no selection gives 0
    ''' through Nz or through CType of Nothing to Integer.
    ''' </summary>
    Private Sub Salva(ByVal dr As DataRow)
        dr("IDProf") = Nz(ComboBoxProfile.SelectedValue, 0)
        dr("IDGas") = Nz(ComboBoxGasType.SelectedValue, 0)
        dr("FullScale") = Nz(ComboBoxFullscales.SelectedValue, 0)
        ' IDRiv is not copied from the detector combo. It is resolved by GetDetectorFromProfile
        ' from all four selections.
        dr("IDRiv") = CurrentData.GetDetectorFromProfile(CType(ComboBoxProfile.SelectedValue, Integer), CType(ComboBoxGasType.SelectedValue, Integer), CType(ComboBoxFullscales.SelectedValue, Integer), CType(ComboBoxDetectorModel.SelectedValue, Integer)).Item("IDRiv")
        dr("DescChan") = ComboBoxChannelDescription.Text
        dr("DisableBuzzForThr1") = chkDisableBuzzer.Checked
        dr("IDZona") = ComboBoxZones.SelectedValue

        ' Once profile, gas and detector are all non-zero, a Status that is null, 0 or 1 becomes
        ' 3. For example, Status 1 becomes 3, while Status 2 or 4 stays as it is.
        If dr("IDProf") <> 0 AndAlso dr("IDGas") <> 0 AndAlso dr("IDRiv") <> 0 Then
            If Nz(dr("Status"), 0) <= 1 Then
                dr("Status") = 3
            End If
        End If
    End Sub


    ''' <summary>
    ''' Refills only the list of suggested descriptions. The combo's text stays free to edit and is
    ''' what Salva stores.
    ''' </summary>
    Private Sub BindComboDesc()
        _loading = True
        ComboBoxChannelDescription.Items.Clear()
        For Each s As String In CurrentData.GetChannelDescriptions()
            ComboBoxChannelDescription.Items.Add(s)
        Next
        _loading = False
    End Sub


    ''' <summary>
    ''' With digital_input set, the list is replaced by one literal item. Otherwise the method binds
    ''' a filtered view of a copy of the profiles table, so the blank first row added here never
    ''' enters the dataset. The only caller here passes no argument.
    ''' </summary>
    Private Sub BindComboProfili(Optional digital_input As Boolean = False)
        _loading = True
        If digital_input Then
            ComboBoxProfile.DataSource = Nothing
            ComboBoxProfile.Items.Clear()
            ComboBoxProfile.Items.Add("Remote Acknowledge")
            _loading = False
        Else
            ComboBoxProfile.ValueMember = "IDProf"
            ComboBoxProfile.DisplayMember = "DescProf"
            Dim dtProf As DataTable = CurrentData.GetProfiles().Copy
            Dim dr As DataRow = dtProf.NewRow
            ' The blank row, with IDProf 0, gives an empty choice that Salva stores as 0.
            dr("IDProf") = 0
            dr("DescProf") = ""
            dtProf.Rows.InsertAt(dr, 0)
            Dim strFilter As String = ""
            ' For example, a non-PARK configuration on central type 8 gets "IdProf <> 9 and IdProf
            ' <> 10 and IdProf <> 11 and IdProf <> 8". The PARK filter admits only 9, 10 and 11,
            ' which also drops the blank row with IDProf 0.
            If Not TipoCentrale("FormatoConfig").ToString.Contains("PARK") Then
                strFilter = "IdProf <> 9 and IdProf <> 10 and IdProf <> 11"
                If TIPO_CENTRALE = 8 Then
                    strFilter = strFilter + " and IdProf <> 8"
                End If
            Else
                strFilter = "IdProf = 9 or IdProf = 10 or IdProf = 11"
            End If
            ' The view sorts by DescProf, so the blank row with an empty description comes first
            ' when the filter keeps it.
            ComboBoxProfile.DataSource = New DataView(dtProf, strFilter, "DescProf", DataViewRowState.CurrentRows)
            _loading = False
        End If
    End Sub


    ''' <summary>
    ''' Binds the zone list with IDZona as value and DescZona as text, under _loading so the bind is
    ''' not read as a user choice.
    ''' </summary>
    Private Sub BindComboZones()
        _loading = True
        ComboBoxZones.ValueMember = "IDZona"
        ComboBoxZones.DisplayMember = "DescZona"
        ' Under Mono a combo on a view of the data set loses its selection, with no event, each
        ' time the data set accepts its changes (SaveConfig); a copy of the rows keeps it.
        ComboBoxZones.DataSource = CurrentData.GetZones.ToTable()
        _loading = False
    End Sub


    ''' <summary>
    ''' Rebuilds the map only when its tab is shown and a configuration is loaded. It adds one
    ''' ChannelMap for each row of GetInputModules(True), each sized to the flow panel's current
    ''' width. SuspendLayout and ResumeLayout batch the layout of all added maps into one pass.
    ''' </summary>
    Private Sub AggiornaMappaCanali()
        If TabControl1.SelectedTab Is TabPage1 AndAlso CurrentData IsNot Nothing AndAlso CurrentData.DatasetConfig IsNot Nothing Then
            Dim w As Integer = uxChannelFlow.Width
            SuspendLayout()

            uxChannelFlow.Controls.Clear()
            Dim dvMods As DataView = CurrentData.GetInputModules(True)
            For i As Integer = 0 To dvMods.Count - 1
                Dim cm As New ChannelMap
                cm.CUType = CurrentData.IDTipoCent
                cm.Address = dvMods.Item(i).Item("Address")
                cm.Width = w
                ' The channel strip takes whatever width is left after the address part. For
                ' example, a flow width of 600 and an address width of 80 leave 520.
                cm.uxChannels.Width = w - cm.uxAddress.Width

                ' Clicking a channel button in a map leads to OnChannelSelected, which switches to
                ' the grid and selects that channel.
                AddHandler cm.ChannelSelected, AddressOf OnChannelSelected
                AddHandler cm.ChannelEnabling, Sub(a As Object, e As EventArgs)
                                                   OnEnableChannel()
                                               End Sub
                AddHandler cm.ChannelDisabling, Sub(a As Object, e As EventArgs)
                                                    OnDisableChannel()
                                                End Sub
                uxChannelFlow.Controls.Add(cm)
            Next
            ResumeLayout()
        End If
    End Sub


    ''' <summary>
    ''' Switches to the grid tab, refreshes the grid under _loading so that restoring the old
    ''' selection is not propagated, and then moves to the clicked channel. If no row matches, the
    ''' current selection is left as it is.
    ''' </summary>
    Private Sub OnChannelSelected(ByVal sender As Object, ByVal btn As ChannelButton)
        Dim mod_ As Integer = btn.Address
        Dim chan As Integer = btn.Channel

        TabControl1.SelectedTab = TabPage2 ' Switch to Config tab
        _loading = True
        AggiornaGrigliaCanali()
        _loading = False
        For Each row As DataGridViewRow In dgvCanali.Rows
            If row.DataBoundItem("ModAddr") = mod_ AndAlso row.DataBoundItem("Address") = chan Then
                dgvCanali.CurrentCell = row.Cells(0)
                ' Called directly because CurrentCellChanged does not fire when the matching cell
                ' is already current. This way the form is always told about the clicked channel.
                dgvCanali_CurrentCellChanged(Nothing, Nothing)
                Return
            End If
        Next
    End Sub

    Private Sub OnEnableChannel()
    End Sub

    Private Sub OnDisableChannel()
    End Sub


    ''' <summary>
    ''' Each view refreshes itself only while its tab is selected, so it is redrawn when it becomes
    ''' visible: index 0 is the map and index 1 is the grid.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        Select Case e.TabPageIndex

            Case 0
                AggiornaMappaCanali()

            Case 1
                AggiornaGrigliaCanali()

        End Select

    End Sub


    ''' <summary>
    ''' Rebinds the grid to the input-channel view while keeping the selected channel. The current
    ''' ModAddr and Address are remembered first, the data is rebound, a display column is derived,
    ''' and the remembered row is selected again. Nothing happens unless the grid tab is shown.
    ''' </summary>
    Private Sub AggiornaGrigliaCanali()
        If TabControl1.SelectedTab Is TabPage2 Then
            SuspendLayout()
            Dim selMOd As Integer = 0
            Dim selChan As Integer = 0
            If dgvCanali.CurrentRow IsNot Nothing Then
                selMOd = dgvCanali.CurrentRow.DataBoundItem("ModAddr")
                selChan = dgvCanali.CurrentRow.DataBoundItem("Address")
            End If
            Dim dv As DataView = CurrentData.GetInputChannelsGrid
            ' Under a PARK configuration, " Park" is appended to the module type text of rows
            ' containing "Mod Input". The change is made on the table behind the view.
            If TipoCentrale("FormatoConfig").ToString.Contains("PARK") Then
                For Each dr As DataRow In dv.Table.Rows
                    If dr("DescTipoMod").ToString.Contains("Mod Input") Then
                        dr("DescTipoMod") &= " Park"
                    End If
                Next

            End If
            dgvCanali.AutoGenerateColumns = False
            dgvCanali.DataSource = dv

            ' RealModAddr is the address shown in the grid. Addresses above 2000 drop 2000, those
            ' above 1000 show 0, and others are kept. For example, 2005 shows 5, 1001 shows 0 and
            ' 12 shows 12.
            For Each row As DataGridViewRow In dgvCanali.Rows
                row.Cells("RealModAddr").Value = row.Cells("ModAddr").Value
                If row.Cells("ModAddr").Value > 2000 Then
                    row.Cells("RealModAddr").Value = row.Cells("ModAddr").Value - 2000
                ElseIf row.Cells("ModAddr").Value > 1000 Then
                    row.Cells("RealModAddr").Value = 0
                End If
            Next

            ' Selection is restored only when both remembered values are non-zero, so a channel at
            ' address 0 is not selected again.
            If selMOd <> 0 AndAlso selChan <> 0 Then
                For Each row As DataGridViewRow In dgvCanali.Rows
                    If row.DataBoundItem("ModAddr") = selMOd AndAlso row.DataBoundItem("Address") = selChan Then
                        dgvCanali.CurrentCell = row.Cells(0)
                        Exit For
                    End If
                Next
            End If
            ResumeLayout()
        End If
    End Sub


    ''' <summary>
    ''' Passes the grid's selection to the form unless _loading is set. It first counts configured
    ''' channels: those outside modules 1001 and 1002, with Status above 2 and no relay fields. When
    ''' that count reaches MAX_NUM_INPUT_MODULE, a row that is not the CPU input module and whose
    ''' Status is not 3 locks the editor instead of being selected. With no current row, the form's
    ''' channel is set to 0, 0.
    ''' </summary>
    Private Sub dgvCanali_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvCanali.CurrentCellChanged
        If Not _loading Then
            If dgvCanali.CurrentRow IsNot Nothing Then

                ' For example, with the limit reached, a row at Status 3 can still be edited,
                ' while a row at Status 1 is locked. The form is not told in that case, so the
                ' editor keeps the channel loaded before.
                If (CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr <> 1001 AND ModAddr <> 1002 AND Status > 2 AND TipoRelay IS NULL AND IDTipoEvtRelay IS NULL").Length >= MAX_NUM_INPUT_MODULE) And dgvCanali.CurrentRow.Cells(0).Value <> "CPU Input Module" And (dgvCanali.CurrentRow.DataBoundItem("Status") <> 3) Then
                    ' The warning is shown only when the manager is still enabled, so moving
                    ' between locked rows shows it once.
                    If TabControlChannelManager.Enabled Then
                        System.Windows.Forms.MessageBox.Show(My.Resources.Resources.strInputLimit, My.Resources.Resources.strWarning, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
                        TabControlChannelManager.Enabled = False
                        ButtonCloneChannel.Enabled = False
                    End If
                Else
                    ButtonCloneChannel.Enabled = True
                    TabControlChannelManager.Enabled = True


                    Dim modAddr As Integer = dgvCanali.CurrentRow.DataBoundItem("ModAddr")
                    Dim chanAddr As Integer = dgvCanali.CurrentRow.DataBoundItem("Address")

                    If Me.ParentForm IsNot Nothing Then
                        CType(Me.ParentForm, FormMain).SetCurrentChannel(modAddr, chanAddr)
                    End If
                End If
            Else
                If Me.ParentForm IsNot Nothing Then
                    CType(Me.ParentForm, FormMain).SetCurrentChannel(0, 0)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Colours every bound row from its data on each repaint, so the colours follow status changes
    ''' without extra code.
    ''' </summary>
    Private Sub dgvCanali_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles dgvCanali.RowPrePaint
        Dim r As DataGridViewRow = dgvCanali.Rows(e.RowIndex)
        If r.DataBoundItem IsNot Nothing Then
            r.DefaultCellStyle.BackColor = GetChannelColor(r.DataBoundItem)
        End If
    End Sub


    ''' <summary>
    ''' Also fires when the profile value is set by code or its data source changes, which is what
    ''' drives the cascade in Carica.
    ''' </summary>
    Private Sub ComboBoxProfile_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxProfile.SelectedValueChanged
        ComboBoxGasType.Enabled = True
        BindComboGas()

    End Sub


    ''' <summary>
    ''' With no profile selected, the gas combo is disabled and keeps its previous list.
    ''' </summary>
    Private Sub BindComboGas()
        If ComboBoxProfile.SelectedValue Is Nothing Then
            ComboBoxGasType.Enabled = False
            Return
        End If
        ComboBoxGasType.ValueMember = "IDGas"
        ComboBoxGasType.DisplayMember = "DescGas"
        ComboBoxGasType.DataSource = CurrentData.GetGasCombo(ComboBoxProfile.SelectedValue)

    End Sub


    ''' <summary>
    ''' With nothing selected, CType of Nothing gives gas 0. The formula box is updated only when
    ''' GetGas finds a row, and the full-scale list is rebound in every case.
    ''' </summary>
    Private Sub ComboBoxGasType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxGasType.SelectedValueChanged
        Dim dr As DataRow = CurrentData.GetGas(CType(ComboBoxGasType.SelectedValue, Integer), "")
        If dr IsNot Nothing Then
            TextBoxFormula.Text = CType(Nz(dr("GasFormula"), ""), String)
        End If
        ComboBoxFullscales.Enabled = True
        BindComboFullScales()
    End Sub


    ''' <summary>
    ''' The detector list depends on all three upper choices. If any is missing, the combo is
    ''' disabled and its old list stays.
    ''' </summary>
    Private Sub BindComboDetector()
        If ComboBoxProfile.SelectedValue Is Nothing OrElse ComboBoxGasType.SelectedValue Is Nothing OrElse ComboBoxFullscales.SelectedValue Is Nothing Then
            ComboBoxDetectorModel.Enabled = False
            Return
        End If
        ComboBoxDetectorModel.ValueMember = "IDRiv"
        ComboBoxDetectorModel.DisplayMember = "CodRiv"

        ComboBoxDetectorModel.DataSource = CurrentData.GetDetectorCombo(CType(ComboBoxProfile.SelectedValue, Integer), CType(ComboBoxGasType.SelectedValue, Integer), CType(ComboBoxFullscales.SelectedValue, Integer))
    End Sub


    ''' <summary>
    ''' Only disables the combo when an upper choice is missing. Saving happens in
    ''' SelectionChangeCommitted, which fires only for user choices.
    ''' </summary>
    Private Sub ComboBoxDetectorModel_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxDetectorModel.SelectedValueChanged
        If ComboBoxProfile.SelectedValue Is Nothing OrElse ComboBoxGasType.SelectedValue Is Nothing OrElse ComboBoxFullscales.SelectedValue Is Nothing Then
            ComboBoxDetectorModel.Enabled = False
            Return
        End If
    End Sub

    ''' <summary>
    ''' FullScale serves as both value and text, and the list depends on the profile and gas chosen.
    ''' </summary>
    Private Sub BindComboFullScales()
        If ComboBoxProfile.SelectedValue Is Nothing OrElse ComboBoxGasType.SelectedValue Is Nothing Then
            ComboBoxFullscales.Enabled = False
            Return
        End If
        ComboBoxFullscales.ValueMember = "FullScale"
        ComboBoxFullscales.DisplayMember = "FullScale"

        ComboBoxFullscales.DataSource = CurrentData.GetFullscalesCombo(CType(ComboBoxProfile.SelectedValue, Integer), CType(ComboBoxGasType.SelectedValue, Integer))
    End Sub


    Private Sub ComboBoxFullscales_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFullscales.SelectedValueChanged
        ComboBoxDetectorModel.Enabled = True
        BindComboDetector()
    End Sub


    ''' <summary>
    ''' Raised only when the user picks a detector. It shows that detector's description and unit,
    ''' and then, for a loaded channel, applies the profile and saves.
    ''' </summary>
    Private Sub ComboBoxDetectorModel_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxDetectorModel.SelectionChangeCommitted
        Dim rv As DataRowView = CType(ComboBoxDetectorModel.SelectedItem, DataRowView)
        If rv IsNot Nothing Then
            TextBoxDescription.Text = rv("DescRiv").ToString
            TextBoxRange.Text = rv("UM").ToString
        End If
        If Not _loading AndAlso _drChan IsNot Nothing Then

            Dim idProf As Integer = CType(ComboBoxProfile.SelectedValue, Integer)
            Dim idGas As Integer = CType(ComboBoxGasType.SelectedValue, Integer)
            Dim fullScale As Integer = CType(ComboBoxFullscales.SelectedValue, Integer)
            Dim idRiv As Integer = CType(ComboBoxDetectorModel.SelectedValue, Integer)

            ' The profile is applied only when all four values are positive. For example, the
            ' blank profile with IDProf 0 skips this step, but Salva below still stores the
            ' selections.
            If idProf > 0 AndAlso idGas > 0 AndAlso fullScale > 0 AndAlso idRiv > 0 Then
                CurrentData.SetChannelFromProfile(_drChan, idProf, idGas, fullScale, idRiv)
                CtlAllarmi1.SelectChannel(CType(_drChan("ModAddr"), Integer), CType(_drChan("Address"), Integer))
            End If

            ComboBoxZones.Enabled = True

            Salva()
        End If
    End Sub


    ''' <summary>
    ''' Saves the description once the combo's text passes validation.
    ''' </summary>
    Private Sub ComboBoxChannelDescription_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxChannelDescription.Validated
        Salva()
    End Sub


    ''' <summary>
    ''' A change of the checkbox's state saves at once, and _loading keeps Carica's own setting from
    ''' saving.
    ''' </summary>
    Private Sub chkDisableBuzzer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDisableBuzzer.CheckedChanged
        Salva()
    End Sub


    Private Sub chkDisableBuzzer_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDisableBuzzer.Validated
        Salva()
    End Sub


    ''' <summary>
    ''' Setting CurrentCell raises CurrentCellChanged, which passes the channel on to the form. A
    ''' channel missing from the grid changes nothing.
    ''' </summary>
    Private Sub uxOverviewAim_SelectedChannelChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxOverviewAim.SelectedChannelChanged
        Dim mod_ As Integer = uxOverviewAim.Address
        Dim chan As Integer = uxOverviewAim.SelectedChannel
        For Each row As DataGridViewRow In dgvCanali.Rows
            If row.DataBoundItem("ModAddr") = mod_ AndAlso row.DataBoundItem("Address") = chan Then
                dgvCanali.CurrentCell = row.Cells(0)
                Return
            End If
        Next
    End Sub


    Private Sub uxOverviewLoop_SelectedChannelChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxOverviewLoop.SelectedChannelChanged
        Dim mod_ As Integer = uxOverviewLoop.Address
        Dim chan As Integer = uxOverviewLoop.SelectedChannel
        For Each row As DataGridViewRow In dgvCanali.Rows
            If row.DataBoundItem("ModAddr") = mod_ AndAlso row.DataBoundItem("Address") = chan Then
                dgvCanali.CurrentCell = row.Cells(0)
                Return
            End If
        Next
    End Sub


    ''' <summary>
    ''' Acts only on a loaded channel with a non-zero Status. A channel with a redundant partner
    ''' asks through the ChannelReset dialog, whose radio chooses whether the partners are reset
    ''' too; any other channel gets a yes/no box. After the reset, the grid is refreshed under
    ''' _loading and the channel is selected again through the form so the editor reloads. The
    ''' dialog is disposed on every path.
    ''' </summary>
    Private Sub ButtonResetChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResetChannel.Click
        If _drChan IsNot Nothing AndAlso Nz(_drChan("Status"), 0) <> 0 Then
            Dim crf As New ChannelReset
            Dim delete_ As Boolean = False
            Dim all_redundant As Boolean = False

            Dim modAddr As Integer = CType(_drChan("ModAddr"), Integer)
            Dim chanAddr As Integer = CType(_drChan("Address"), Integer)

            If CurrentData.HasRedundantChannel(_drChan) Then
                delete_ = (crf.ShowDialog() = DialogResult.OK)
            Else
                delete_ = (MsgBox(My.Resources.Resources.strWarning + vbNewLine + My.Resources.Resources.strDeleteSure, MsgBoxStyle.YesNo) = MsgBoxResult.Yes)
            End If

            If delete_ Then
                all_redundant = crf.RadioButtonChannelResetAll.Checked
                CurrentData.ResetChannel(modAddr, chanAddr, all_redundant)
                _loading = True
                AggiornaGrigliaCanali()
                _loading = False
                CType(Me.ParentForm, FormMain).SetCurrentChannel(modAddr, chanAddr)
            End If
            crf.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Each checked row of the dialog's grid becomes a two-element array of {ModAddr, Address}. For
    ''' example, checked rows (5, 1) and (5, 2) pass two targets. The clone-description checkbox
    ''' decides whether the description is copied as well.
    ''' </summary>
    Private Sub ButtonCloneChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCloneChannel.Click
        Dim cChan As New CloneChannel
        cChan.SourceChannelMod = CType(_drChan("ModAddr"), Integer)
        cChan.SourceChannelChan = CType(_drChan("Address"), Integer)
        cChan.ShowType = CloneChannel.ShowTypeEnum.ShowInputs
        If cChan.ShowDialog() = DialogResult.OK Then
            Dim clones As New List(Of Object)
            Dim dv As DataView = CType(cChan.dgv1.DataSource, DataView)
            For i As Integer = 0 To dv.Count - 1
                If Nz(dv.Item(i).Item("Check"), False) Then
                    clones.Add(New Integer() {dv.Item(i).Item("ModAddr"), dv.Item(i).Item("Address")})
                End If
            Next
            CurrentData.CloneChannel(CType(_drChan("ModAddr"), Integer), CType(_drChan("Address"), Integer), clones.ToArray, cChan.uxCloneDescription.Checked)

            _loading = True
            AggiornaGrigliaCanali()
            _loading = False
            CType(Me.ParentForm, FormMain).SetCurrentChannel(CType(_drChan("ModAddr"), Integer), CType(_drChan("Address"), Integer))
        End If
        cChan.Dispose()
    End Sub


    ''' <summary>
    ''' Requires a configured channel, as judged by IsSet. Any existing redundancy is removed first,
    ''' and a new one is applied only when the dialog returns action 1, so any other action just
    ''' removes. The grid, map and editor are refreshed even when the dialog is cancelled.
    ''' </summary>
    Private Sub ButtonChangeRedundantChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeRedundantChannel.Click
        If CurrentData.IsSet(_drChan) Then
            Dim frm As New RedundantChannel
            frm.SourceChannelMod = CType(Nz(_drChan("ModAddr"), 0), Integer)
            frm.SourceChannelChan = CType(Nz(_drChan("Address"), 0), Integer)
            If frm.ShowDialog() = DialogResult.OK Then
                Dim dr As DataRow = frm.RedundantChannelDataRow
                If CurrentData.HasRedundantChannel(_drChan) Then
                    CurrentData.RemoveRedundancy(_drChan)
                End If
                If frm.RedundantChannelAction = 1 Then
                    CurrentData.ApplyRedundancy(_drChan, dr)
                End If
            End If
            frm.Dispose()

            _loading = True
            AggiornaGrigliaCanali()
            AggiornaMappaCanali()

            _loading = False
            CType(Me.ParentForm, FormMain).SetCurrentChannel(CType(_drChan("ModAddr"), Integer), CType(_drChan("Address"), Integer))
        Else
            MsgBox(My.Resources.Resources.strWarning + ControlChars.NewLine + My.Resources.Resources.strDefChan, MsgBoxStyle.Critical)
        End If
    End Sub


    ''' <summary>
    ''' Requires a configured channel and an OK confirmation. It then refreshes both views and
    ''' reselects the channel so the partner labels clear.
    ''' </summary>
    Private Sub ButtonRemoveRedundantChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemoveRedundantChannel.Click
        If CurrentData.IsSet(_drChan) Then
            If MsgBox(My.Resources.Resources.strWarning + ControlChars.NewLine + My.Resources.Resources.strSureRemove, MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                CurrentData.RemoveRedundancy(_drChan)
                _loading = True
                AggiornaGrigliaCanali()
                AggiornaMappaCanali()
                _loading = False
                CType(Me.ParentForm, FormMain).SetCurrentChannel(CType(_drChan("ModAddr"), Integer), CType(_drChan("Address"), Integer))
            End If
        Else
            MsgBox(My.Resources.Resources.strWarning + ControlChars.NewLine + My.Resources.Resources.strPleaseDefRel, MsgBoxStyle.Critical)
        End If
    End Sub


    ''' <summary>
    ''' Runs only while the main channels-in tab and the grid tab are both shown. If the form's
    ''' current module is missing or of type OUT, the first grid row is selected and its handler is
    ''' called directly. Errors from that step are swallowed.
    ''' </summary>
    Private Sub tmrPerAttivareCanale_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrPerAttivareCanale.Tick
        If Me.ParentForm IsNot Nothing Then
            If (CType(Me.ParentForm, FormMain).TabControlMain.SelectedTab Is (CType(Me.ParentForm, FormMain).TabPageCanaliIn)) Then
                If TabControl1.SelectedTab Is TabPage2 Then
                    Dim mt As DataRow = CurrentData.GetModuleType(CType(Me.ParentForm, FormMain).GetCurrentChannelMod)
                    If mt Is Nothing OrElse mt("ModType").ToString = "OUT" Then
                        If dgvCanali.Rows.Count > 0 Then
                            Try
                                dgvCanali.CurrentCell = dgvCanali.Rows(0).Cells(0)
                                dgvCanali_CurrentCellChanged(dgvCanali, EventArgs.Empty)
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Opens the new-detector form without waiting for it, and no combo is rebound here.
    ''' </summary>
    Private Sub btnNewDet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewDet.Click
        Dim f As New FormNewDetector
        f.Show()
    End Sub


    ''' <summary>
    ''' Only a loaded channel with a selected detector takes the zone. Salva then writes the zone
    ''' again from the combo, and to any redundant partner.
    ''' </summary>
    Private Sub ComboBoxZones_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxZones.SelectionChangeCommitted
        If Not _loading AndAlso _drChan IsNot Nothing AndAlso ComboBoxDetectorModel.SelectedValue IsNot Nothing Then
            _drChan("IDZona") = ComboBoxZones.SelectedValue
            Salva()
        End If
    End Sub


    ''' <summary>
    ''' Shared by both radios. It fires for the one being cleared as well as the one being set, so
    ''' rb.Checked picks the newly chosen mode. Salva still runs on both events.
    ''' </summary>
    Private Sub rbDetector_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRemoteACK.CheckedChanged, rbDetector.CheckedChanged
        If Not _loading AndAlso _drChan IsNot Nothing Then
            Dim rb As RadioButton = CType(sender, RadioButton)
            If rb.Checked Then

                If sender Is rbRemoteACK Then
                    ComboBoxProfile.Visible = False
                    ComboBoxGasType.Visible = False
                    ComboBoxFullscales.Visible = False
                    ComboBoxDetectorModel.Visible = False
                    chkDisableBuzzer.Enabled = False
                    TabControlChannelManager.TabPages(1).Enabled = False
                    TabControlChannelManager.TabPages(2).Enabled = False
                    ' Set in cascade order so that each value is already in its rebuilt list. The
                    ' IDs are fixed values for this mode.
                    ComboBoxProfile.SelectedValue = 3
                    ComboBoxGasType.SelectedValue = 4
                    ' A Double, as the FullScale column: Mono's combo matches the value with Equals.
                    ComboBoxFullscales.SelectedValue = 100.0
                    ComboBoxDetectorModel.SelectedValue = 268

                    ' Read back after setting: a value missing from its list leaves SelectedValue
                    ' as Nothing, CInt turns it into 0, and the profile is then not applied.
                    Dim idProf As Integer = CInt(ComboBoxProfile.SelectedValue)
                    Dim idGas As Integer = CInt(ComboBoxGasType.SelectedValue)
                    Dim fullScale As Integer = CInt(ComboBoxFullscales.SelectedValue)
                    Dim idRiv As Integer = CInt(ComboBoxDetectorModel.SelectedValue)

                    If idProf > 0 AndAlso idGas > 0 AndAlso fullScale > 0 AndAlso idRiv > 0 Then
                        CurrentData.SetChannelFromProfile(_drChan, idProf, idGas, fullScale, idRiv)
                        CtlAllarmi1.SelectChannel(CType(_drChan("ModAddr"), Integer), CType(_drChan("Address"), Integer))
                    End If

                Else
                    ' Choosing Detector re-enables the controls but does not show the combos again
                    ' or reset their values.
                    chkDisableBuzzer.Enabled = True
                    TabControlChannelManager.TabPages(1).Enabled = True
                    TabControlChannelManager.TabPages(2).Enabled = True
                    ComboBoxProfile.Enabled = True
                End If

            End If
            Salva()

        End If
    End Sub
End Class
