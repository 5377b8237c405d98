''' <summary>
''' Shows a panel's modules in five grids (AIM, loop, sensor, relay and monitor) and adds, edits and
''' deletes them in the configuration dataset held by CurrentData. Each Carica* method rebuilds one
''' grid from CurrentData and adds display-only columns. It then calls SistemaSchema, which
''' re-points uxOverviewModuli at the database file and the current datasets. SyncBindings loads all
''' grids with that call held back by m_DoSistemaSchema. Edits go through the AddModule dialog, then
''' change rows through CurrentData methods or directly in tab_Moduli, reload the affected grids and
''' mostly finish with CurrentData.SistemaCanali. Some module kinds occupy paired addresses (AIM and
''' relay rows 4000 apart, monitor rows at +2000 and +3000), and the edit and delete handlers move
''' or remove both rows together.
''' </summary>
Public Class PageModuli

    ''' <summary>
    ''' Gate for SistemaSchema: while False, every Carica* call skips the overview refresh, so
    ''' SyncBindings can reload five grids and configure the overview only once at the end.
    ''' </summary>
    Private m_DoSistemaSchema As Boolean = True

    Private Sub PageModuli_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The tab and column adjustments run only at run time and only once the page sits on a
        ' form, since Globali.CurrentData and the panel type are what decide them.
        If Not Me.DesignMode Then
            If Not Me.ParentForm Is Nothing Then
                'Nascondi i tab dei moduli non supportati
                If Not Globali.CurrentData.LoopModulesAreEnabled(TIPO_CENTRALE) Then TabControl1.TabPages.Remove(tpLoop)

                If Globali.CurrentData.RelaysWithExtensionAreSupported(TIPO_CENTRALE) Then
                    Me.Column5.Visible = True
                Else
                    Me.Column5.Visible = False
                End If

                If Not Globali.CurrentData.SensoriSuLoopEnabled(TIPO_CENTRALE) Then TabControl1.TabPages.Remove(tpSensori)

                ' Panel type 3 drops the AIM, loop and relay tabs regardless of the feature checks
                ' above, so of the tabs handled here only the sensor and monitor tabs can remain.
                If TIPO_CENTRALE = 3 Then
                    TabControl1.TabPages.Remove(tpAIM)
                    TabControl1.TabPages.Remove(tpLoop)
                    TabControl1.TabPages.Remove(tpRele)
                End If

                ' Nz turns a missing "Zone" value into False, which hides the zone column in four
                ' grids at once.
                Dim showZones As Boolean = Globali.Nz(TipoCentrale("Zone"), False)
                Column2.Visible = showZones
                DataGridViewTextBoxColumn2.Visible = showZones
                DataGridViewTextBoxColumn7.Visible = showZones
                DataGridViewTextBoxColumn12.Visible = showZones
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads every grid from CurrentData; call it whenever the underlying configuration has been
    ''' replaced so the grids and the overview match it again.
    ''' </summary>
    Public Sub SyncBindings()
        m_DoSistemaSchema = False

        Call CaricaAim()
        Call CaricaLoop()
        Call CaricaSens()
        Call CaricaRele()
        Call CaricaMonitor()

        ' The flag must be restored before the final call, or SistemaSchema would do nothing and
        ' later single-grid reloads would also skip the overview.
        m_DoSistemaSchema = True
        Call SistemaSchema()
    End Sub

    ''' <summary>
    ''' Creates a new database manager on every call and hands the overview control the current
    ''' configuration and profile datasets, so the overview always reflects whatever CurrentData
    ''' holds at the time of the last reload.
    ''' </summary>
    Private Sub SistemaSchema()
        If m_DoSistemaSchema Then
            ' The database file is looked for in the directory stored under the APPDATAPATH_X
            ' application variable; Path.Combine joins it with the fixed file name.
            Dim dir As String = Configuration.GetApplicationVariable("APPDATAPATH_X")
            Dim file As String = System.IO.Path.Combine(dir, "GALDALOR.gmsdb")
            Me.uxOverviewModuli.db = New DALRITRO.DbMgr.OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file & ";")

            Me.uxOverviewModuli.Configurazione = Globali.CurrentData.DatasetConfig
            Me.uxOverviewModuli.Profilo = Globali.CurrentData.DatasetProfile
        End If
    End Sub

    ''' <summary>
    ''' Copies the AIM modules into a new table and adds a DescZona column filled from the zone
    ''' lookup, so the grid can show zone text without touching the source rows. CInt of a DBNull
    ''' IDZona throws, so each row needs a zone.
    ''' </summary>
    Private Sub CaricaAim()
        Dim dt As DataTable = CurrentData.GetAimModules().ToTable

        dt.Columns.Add("DescZona")
        For Each dr As DataRow In dt.Rows
            dr("DescZona") = CurrentData.GetZone(CInt(dr("IDZona")))("DescZona")
        Next

        ' With AutoGenerateColumns off, only the designer-defined columns appear; they pick their
        ' data by property name from this table.
        dgvAim.AutoGenerateColumns = False
        dgvAim.DataSource = dt

        ' Each loader refreshes the overview itself so a single reload after an edit keeps it
        ' current; during SyncBindings the flag turns this into a no-op.
        Call SistemaSchema()
    End Sub

    ''' <summary>
    ''' Same steps as CaricaAim, applied to the loop modules.
    ''' </summary>
    Private Sub CaricaLoop()
        Dim dt As DataTable = CurrentData.GetLoopModules().ToTable

        dt.Columns.Add("DescZona")
        For Each dr As DataRow In dt.Rows
            dr("DescZona") = CurrentData.GetZone(CInt(dr("IDZona")))("DescZona")
        Next

        dgvLoop.AutoGenerateColumns = False
        dgvLoop.DataSource = dt

        Call SistemaSchema()
    End Sub

    ''' <summary>
    ''' Same steps as CaricaAim, applied to the sensor modules.
    ''' </summary>
    Private Sub CaricaSens()
        Dim dt As DataTable = CurrentData.GetSensorModules().ToTable

        dt.Columns.Add("DescZona")
        For Each dr As DataRow In dt.Rows
            dr("DescZona") = CurrentData.GetZone(CInt(dr("IDZona")))("DescZona")
        Next

        dgvSensors.AutoGenerateColumns = False
        dgvSensors.DataSource = dt

        Call SistemaSchema()
    End Sub

    ''' <summary>
    ''' Besides the zone text, adds a Boolean Extension column and a RealAddress column; RealAddress
    ''' is the grid's display address while Address stays the stored key used by the edit and delete
    ''' handlers.
    ''' </summary>
    Private Sub CaricaRele()
        Dim dt As DataTable = CurrentData.GetRelayModules().ToTable

        dt.Columns.Add("Extension", GetType(Boolean))
        dt.Columns.Add("DescZona")
        dt.Columns.Add("RealAddress")
        For Each dr As DataRow In dt.Rows
            ' Only rows of type 4 get Extension set; every other row leaves it DBNull, which a
            ' check-box column shows as unchecked.
            If dr("IDTipoMod") = 4 Then
                dr("Extension") = True
            End If

            dr("DescZona") = CurrentData.GetZone(CInt(dr("IDZona")))("DescZona")
            ' Addresses above 4000 are shown without the offset, so 4012 displays as 12.
            dr("RealAddress") = dr("Address")
            If dr("Address") > 4000 Then
                dr("RealAddress") = dr("Address") - 4000
            End If
        Next

        dgvRelay.AutoGenerateColumns = False
        dgvRelay.DataSource = dt

        Call SistemaSchema()
    End Sub

    ''' <summary>
    ''' Adds zone text and RealAddress just as CaricaRele does, but strips 2000 instead of 4000; the
    ''' edit and delete handlers keep working with the stored Address.
    ''' </summary>
    Private Sub CaricaMonitor()
        Dim dt As DataTable = CurrentData.GetMonitors().ToTable

        dt.Columns.Add("DescZona")
        dt.Columns.Add("RealAddress")
        For Each dr As DataRow In dt.Rows
            dr("DescZona") = CurrentData.GetZone(CInt(dr("IDZona")))("DescZona")
            ' Addresses above 2000 are shown without the offset, so 2005 displays as 5.
            dr("RealAddress") = dr("Address")
            If dr("Address") > 2000 Then
                dr("RealAddress") = dr("Address") - 2000
            End If
        Next

        dgvMonitor.AutoGenerateColumns = False
        dgvMonitor.DataSource = dt

        Call SistemaSchema()
    End Sub

    ''' <summary>
    ''' Adds a run of consecutive AIM modules, one per address, through CurrentData.AddAimModule,
    ''' passing the model chosen in the dialog.
    ''' </summary>
    Private Sub ButtonAddModuleAim_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddModuleAim.Click
        Dim AddModule As New AddModule(True, False)
        AddModule.ModuleModel.Visible = True
        AddModule.Label16.Visible = True
        If AddModule.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The address text and the sensor count are added as numbers: start "10" with count 3
            ' gives 10 To 12, so modules 10, 11 and 12 are created.
            For i As Integer = AddModule.ComboBoxAddress.Text To (AddModule.ComboBoxAddress.Text + AddModule.ComboBoxNSensors.SelectedItem - 1)
                CurrentData.AddAimModule(TipoCentrale, i, AddModule.uxZona.SelectedValue, AddModule.ComboBoxDescription.Text, AddModule.uxLoop.SelectedValue, AddModule.TextBoxOtherInfo.Text, AddModule.ModuleModel.SelectedValue)
            Next
            Call CaricaAim()
            Call CaricaRele()
        End If
    End Sub

    ''' <summary>
    ''' Edits the selected AIM module by prefilling the dialog from the bound row; the stored
    ''' Address doubles as CurrentAddress so the dialog knows which address the module already owns.
    ''' </summary>
    Private Sub ButtonModifyModuleAIM_Click(sender As System.Object, e As System.EventArgs) Handles ButtonModifyModuleAIM.Click
        If dgvAim.CurrentRow IsNot Nothing Then
            Dim ModifyModule As New AddModule(True, False)
            ModifyModule.uxZona.SelectedValue = dgvAim.CurrentRow.DataBoundItem("IDZona")
            ModifyModule.ComboBoxDescription.Text = dgvAim.CurrentRow.DataBoundItem("DescMod")
            ModifyModule.ComboBoxAddress.Text = dgvAim.CurrentRow.DataBoundItem("Address")
            ModifyModule.uxLoop.SelectedValue = dgvAim.CurrentRow.DataBoundItem("Loop")
            ModifyModule.TextBoxOtherInfo.Text = dgvAim.CurrentRow.DataBoundItem("OtherInfo").ToString
            ModifyModule.CurrentAddress = dgvAim.CurrentRow.DataBoundItem("Address")
            ' The address handler is invoked by hand after the prefill so the dialog sets itself
            ' up for the current address before it opens.
            ModifyModule.ComboBoxAddress_SelectedIndexChanged(Nothing, EventArgs.Empty)

            If ModifyModule.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The address move is done first, so the update below finds the module at its new
                ' address.
                If dgvAim.CurrentRow.DataBoundItem("Address") <> CInt(ModifyModule.ComboBoxAddress.Text) Then
                    CurrentData.ChangeModuleAddress(dgvAim.CurrentRow.DataBoundItem("Address"), ModifyModule.ComboBoxAddress.Text)
                    ' AIM modules of type 45 or 46 also own a row 4000 higher; that row moves with
                    ' them, for example 12 → 15 also moves 4012 → 4015.
                    If dgvAim.CurrentRow.DataBoundItem("IDTipoMod") = 45 Or dgvAim.CurrentRow.DataBoundItem("IDTipoMod") = 46 Then
                        CurrentData.ChangeModuleAddress(dgvAim.CurrentRow.DataBoundItem("Address") + 4000, CInt(ModifyModule.ComboBoxAddress.Text) + 4000)
                    End If
                End If

                CurrentData.UpdateAimModule(TIPO_CENTRALE, CInt(ModifyModule.ComboBoxAddress.Text), CInt(ModifyModule.uxZona.SelectedValue), ModifyModule.ComboBoxDescription.Text, CInt(ModifyModule.uxLoop.SelectedValue), ModifyModule.TextBoxOtherInfo.Text)

                ' The paired row gets the same zone, description, loop and notes, and the relay
                ' grid is reloaded because that is where rows above 4000 are listed.
                If dgvAim.CurrentRow.DataBoundItem("IDTipoMod") = 45 Or dgvAim.CurrentRow.DataBoundItem("IDTipoMod") = 46 Then
                    CurrentData.UpdateAimModule(TIPO_CENTRALE, CInt(ModifyModule.ComboBoxAddress.Text) + 4000, CInt(ModifyModule.uxZona.SelectedValue), ModifyModule.ComboBoxDescription.Text, CInt(ModifyModule.uxLoop.SelectedValue), ModifyModule.TextBoxOtherInfo.Text)
                    Call CaricaRele()
                End If
                Call CaricaAim()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected AIM module after up to two confirmations: a channel list when the
    ''' module is configured, and a Yes/No prompt when events reference it.
    ''' </summary>
    Private Sub ButtonDeleteModuleAIM_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDeleteModuleAIM.Click
        If dgvAim.CurrentRow IsNot Nothing Then
            Dim moduleRow As DataRow = CurrentData.GetModule(CInt(dgvAim.CurrentRow.DataBoundItem("Address")))
            Dim iMod As Integer = CInt(moduleRow("Address"))
            ' The channel list is only built when CurrentData reports the module as configured;
            ' otherwise the flow goes straight to the event check.
            If CurrentData.IsModuleConfigured(iMod) Then
                Dim dt As New DataTable
                dt.Columns.Add("channel", GetType(Integer))
                dt.Columns.Add("description", GetType(String))
                dt.Columns.Add("profile", GetType(String))
                dt.Columns.Add("gas", GetType(String))
                dt.Columns.Add("detector", GetType(String))

                ' Lists channels of both the module and its paired address, for example ModAddr 12
                ' or 4012, sorted by channel Address.
                Dim v As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & iMod & " OR ModAddr = " & iMod + 4000, "Address", DataViewRowState.CurrentRows)
                For I As Integer = 0 To v.Count - 1
                    Dim dr As DataRow = dt.NewRow
                    dr("channel") = v.Item(I)("Address")
                    dr("description") = v.Item(I)("DescChan")

                    ' Nz maps a missing ID to 0, so unset profile, gas or detector cells stay
                    ' empty; a non-zero ID with no matching lookup row makes Select(...)(0) throw.
                    If Globali.Nz(v.Item(I)("IDProf"), 0) <> 0 Then
                        dr("profile") = CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf = " & v.Item(I)("IDProf").ToString)(0)("DescProf")
                    End If
                    If Globali.Nz(v.Item(I)("IDGas"), 0) <> 0 Then
                        dr("gas") = CurrentData.DatasetProfile.Tables("lkp_Gas").Select("IDGas = " & v.Item(I)("IDGas").ToString)(0)("DescGas")
                    End If
                    If Globali.Nz(v.Item(I)("IDRiv"), 0) <> 0 Then
                        dr("detector") = CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv = " & v.Item(I)("IDRiv").ToString)(0)("DescRiv")
                    End If

                    dt.Rows.Add(dr)
                Next


                Dim confirmDialog As New FormConfCancMdl
                confirmDialog.Tabella = dt
                ' Anything but OK on the confirmation dialog jumps past the delete, leaving the
                ' configuration untouched.
                If confirmDialog.ShowDialog() <> DialogResult.OK Then GoTo theend
            End If

            ' Events are matched on the module address only, not on the paired +4000 address.
            Dim vEventi As New DataView(CurrentData.DatasetConfig.Tables("tab_Eventi"), "ModAddr = " & moduleRow("Address"), "", DataViewRowState.CurrentRows)
            If vEventi.Count > 0 AndAlso MsgBox(lblModuleWithRelays.Text + vbNewLine + lblContinue.Text, MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                GoTo theend
            End If

            ' The paired address is deleted together with the module, so the relay grid is
            ' reloaded as well.
            CurrentData.DeleteModule(iMod)
            CurrentData.DeleteModule(iMod + 4000)
            Call CaricaAim()
            Call CaricaRele()

        End If
theend:
    End Sub

    ''' <summary>
    ''' Adds a single loop module by writing a new tab_Moduli row directly, with type 2 fixed rather
    ''' than taken from the dialog.
    ''' </summary>
    Private Sub ButtonAddModuleLoop_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddModuleLoop.Click
        Dim AddModule As New AddModule(True, False)
        If AddModule.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim dr As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").NewRow
            dr("IDZona") = AddModule.uxZona.SelectedValue
            dr("IDTipoMod") = 2
            dr("DescMod") = AddModule.ComboBoxDescription.Text
            dr("Address") = AddModule.ComboBoxAddress.Text
            dr("Loop") = AddModule.uxLoop.SelectedValue
            dr("OtherInfo") = AddModule.TextBoxOtherInfo.Text
            CurrentData.DatasetConfig.Tables("tab_Moduli").Rows.Add(dr)

            Call CaricaLoop()
            ' SistemaCanali runs after the row is added; the loop add, edit and delete handlers
            ' all end this way.
            Call CurrentData.SistemaCanali()
        End If
    End Sub

    ''' <summary>
    ''' Edits the selected loop module; the prefill and address handling follow the AIM edit, but
    ''' the fields are written straight into tab_Moduli.
    ''' </summary>
    Private Sub ButtonModuleLoop_Click(sender As System.Object, e As System.EventArgs) Handles ButtonModuleLoop.Click
        If dgvLoop.CurrentRow IsNot Nothing Then
            Dim ModifyModule As New AddModule(True, False)
            ModifyModule.uxZona.SelectedValue = dgvLoop.CurrentRow.DataBoundItem("IDZona")
            ModifyModule.ComboBoxDescription.Text = dgvLoop.CurrentRow.DataBoundItem("DescMod")
            ModifyModule.ComboBoxAddress.Text = dgvLoop.CurrentRow.DataBoundItem("Address")
            ModifyModule.uxLoop.SelectedValue = dgvLoop.CurrentRow.DataBoundItem("Loop")
            ModifyModule.TextBoxOtherInfo.Text = dgvLoop.CurrentRow.DataBoundItem("OtherInfo").ToString
            ModifyModule.CurrentAddress = dgvLoop.CurrentRow.DataBoundItem("Address")
            ModifyModule.ComboBoxAddress_SelectedIndexChanged(Nothing, EventArgs.Empty)

            If ModifyModule.ShowDialog = Windows.Forms.DialogResult.OK Then
                If dgvLoop.CurrentRow.DataBoundItem("Address") <> ModifyModule.ComboBoxAddress.Text Then
                    CurrentData.ChangeModuleAddress(dgvLoop.CurrentRow.DataBoundItem("Address"), ModifyModule.ComboBoxAddress.Text)
                End If

                ' The row is fetched by the address now in the dialog, which only works because
                ' any address change was made just above; Select(...)(0) throws if no row has that
                ' address.
                Dim dr As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & ModifyModule.ComboBoxAddress.Text)(0)
                dr("IDZona") = ModifyModule.uxZona.SelectedValue
                dr("DescMod") = ModifyModule.ComboBoxDescription.Text
                dr("Address") = ModifyModule.ComboBoxAddress.Text
                dr("Loop") = ModifyModule.uxLoop.SelectedValue
                dr("OtherInfo") = ModifyModule.TextBoxOtherInfo.Text
                Call CaricaLoop()
                Call CurrentData.SistemaCanali()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected loop module after the channel confirmation and the event prompt.
    ''' </summary>
    Private Sub ButtonDeleteModuleLoop_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDeleteModuleLoop.Click
        If dgvLoop.CurrentRow IsNot Nothing Then
            Dim dr As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & dgvLoop.CurrentRow.DataBoundItem("Address"))(0)
            Dim imod As Integer = CInt(dr("Address"))

            ' This view only tests whether any channel of the module has a non-zero Status; when
            ' one does, the dialog lists all the module's channels from v1, whatever their Status.
            Dim v As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & imod & " and Status <> 0", "", DataViewRowState.CurrentRows)
            If v.Count > 0 Then
                Dim dt As New DataTable
                dt.Columns.Add("channel", GetType(Integer))
                dt.Columns.Add("description", GetType(String))
                dt.Columns.Add("profile", GetType(String))
                dt.Columns.Add("gas", GetType(String))
                dt.Columns.Add("detector", GetType(String))

                Dim v1 As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & imod, "Address", DataViewRowState.CurrentRows)

                For I As Integer = 0 To v1.Count - 1
                    Dim dr1 As DataRow = dt.NewRow
                    dr1("channel") = v1.Item(I)("Address")
                    dr1("description") = v1.Item(I)("DescChan")

                    If Globali.Nz(v1.Item(I)("IDProf"), 0) <> 0 Then
                        dr1("profile") = CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf = " & v1.Item(I)("IDProf").ToString)(0)("DescProf")
                    End If
                    If Globali.Nz(v1.Item(I)("IDGas"), 0) <> 0 Then
                        dr1("gas") = CurrentData.DatasetProfile.Tables("lkp_Gas").Select("IDGas = " & v1.Item(I)("IDGas").ToString)(0)("DescGas")
                    End If
                    If Globali.Nz(v1.Item(I)("IDRiv"), 0) <> 0 Then
                        dr1("detector") = CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv = " & v1.Item(I)("IDRiv").ToString)(0)("DescRiv")
                    End If

                    dt.Rows.Add(dr1)
                Next

                Dim confirmDialog As New FormConfCancMdl
                confirmDialog.Tabella = dt
                If confirmDialog.ShowDialog() <> DialogResult.OK Then GoTo theend
            End If

            Dim vEventi As New DataView(CurrentData.DatasetConfig.Tables("tab_Eventi"), "ModAddr = " & dr("Address"), "", DataViewRowState.CurrentRows)
            If vEventi.Count > 0 AndAlso MsgBox(lblModuleWithRelays.Text + vbNewLine + lblContinue.Text, MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                GoTo theend
            End If

            ' Loop modules have no paired address, so only the one row is deleted.
            CurrentData.DeleteModule(imod)
            Call CaricaLoop()
            Call CurrentData.SistemaCanali()

        End If
theend:
    End Sub

    ''' <summary>
    ''' Adds relay modules the same way as AIM modules, through AddAimModule and one call per
    ''' address, but the dialog is built with False as its first argument.
    ''' </summary>
    Private Sub AddRelay_Click(sender As System.Object, e As System.EventArgs) Handles AddRelay.Click
        Dim AddModule As New AddModule(False, False)
        AddModule.ModuleModel.Visible = True
        AddModule.Label16.Visible = True

        If AddModule.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Same arithmetic as the AIM add: start 20 with count 2 creates 20 and 21.
            For i As Integer = AddModule.ComboBoxAddress.Text To (AddModule.ComboBoxAddress.Text + AddModule.ComboBoxNSensors.SelectedItem - 1)
                CurrentData.AddAimModule(TipoCentrale, i, AddModule.uxZona.SelectedValue, AddModule.ComboBoxDescription.Text, AddModule.uxLoop.SelectedValue, AddModule.TextBoxOtherInfo.Text, AddModule.ModuleModel.SelectedValue)
            Next
            Call CaricaRele()
            Call CaricaAim()
        End If
    End Sub

    ''' <summary>
    ''' Edits the selected relay row; a row stored above 4000 is edited at its shown address and
    ''' written back with the offset restored.
    ''' </summary>
    Private Sub ModifyRelay_Click(sender As System.Object, e As System.EventArgs) Handles ModifyRelay.Click
        If dgvRelay.CurrentRow IsNot Nothing Then
            Dim ModifyModule As New AddModule(True, False)
            ' A thermal module's relays (its address + 4000) are edited at the address the grid
            ' shows, and keep their own type.
            Dim offset As Integer = IIf(dgvRelay.CurrentRow.DataBoundItem("Address") > 4000, 4000, 0)
            ' The extension check box is only shown for panel types 1 and 6, and starts checked
            ' for any type other than 3.
            ModifyModule.LabelExtension.Visible = TIPO_CENTRALE = 1 Or TIPO_CENTRALE = 6
            ModifyModule.CheckBoxExtension.Visible = TIPO_CENTRALE = 1 Or TIPO_CENTRALE = 6
            ModifyModule.CheckBoxExtension.Checked = IIf(dgvRelay.CurrentRow.DataBoundItem("IDTipoMod") = 3, False, True)
            ModifyModule.uxZona.SelectedValue = dgvRelay.CurrentRow.DataBoundItem("IDZona")
            ModifyModule.ComboBoxDescription.Text = dgvRelay.CurrentRow.DataBoundItem("DescMod")
            ' Example: stored Address 4012 gives offset 4000, so the dialog shows 12 and
            ' CurrentAddress is 12.
            ModifyModule.ComboBoxAddress.Text = dgvRelay.CurrentRow.DataBoundItem("Address") - offset
            ModifyModule.uxLoop.SelectedValue = dgvRelay.CurrentRow.DataBoundItem("Loop")
            ModifyModule.TextBoxOtherInfo.Text = dgvRelay.CurrentRow.DataBoundItem("OtherInfo").ToString
            ModifyModule.CurrentAddress = dgvRelay.CurrentRow.DataBoundItem("Address") - offset
            ModifyModule.ComboBoxAddress_SelectedIndexChanged(Nothing, EventArgs.Empty)
            If ModifyModule.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The new stored address is the typed address plus the offset: editing 4012 to 15
                ' moves the row to 4015.
                If dgvRelay.CurrentRow.DataBoundItem("Address") <> CInt(ModifyModule.ComboBoxAddress.Text) + offset Then
                    CurrentData.ChangeModuleAddress(dgvRelay.CurrentRow.DataBoundItem("Address"), CInt(ModifyModule.ComboBoxAddress.Text) + offset)

                    ' Types 49 and 50 also move their counterpart 4000 lower: 4012 → 4015 moves 12
                    ' → 15, and the AIM grid is reloaded because that row lives there.
                    If dgvRelay.CurrentRow.DataBoundItem("IDTipoMod") = 49 Or dgvRelay.CurrentRow.DataBoundItem("IDTipoMod") = 50 Then
                        CurrentData.ChangeModuleAddress(dgvRelay.CurrentRow.DataBoundItem("Address") - 4000, CInt(ModifyModule.ComboBoxAddress.Text))
                        Call CaricaAim()
                    End If

                End If

                ' Picks the relay row at its new stored address, so the move above must come
                ' first.
                Dim dr As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & CInt(ModifyModule.ComboBoxAddress.Text) + offset)(0)
                ' Only rows without an offset can switch between types 3 and 4, and only when the
                ' panel supports type 4.
                If CurrentData.IsModuleSupported(TIPO_CENTRALE, 4) AndAlso offset = 0 Then dr("IDTipoMod") = IIf(ModifyModule.CheckBoxExtension.Checked, 4, 3)
                dr("IDZona") = ModifyModule.uxZona.SelectedValue
                dr("DescMod") = ModifyModule.ComboBoxDescription.Text
                dr("Address") = CInt(ModifyModule.ComboBoxAddress.Text) + offset
                dr("Loop") = ModifyModule.uxLoop.SelectedValue
                dr("OtherInfo") = ModifyModule.TextBoxOtherInfo.Text

                ' A second rule sets the same type from the check box for panel types whose
                ' description lacks the text tested here; Select(...)(0) throws if the panel type
                ' has no lookup row.
                Dim panelTypeRow As DataRow = CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent = " & TIPO_CENTRALE)(0)
                If Not panelTypeRow("DescTipoCent").ToString.Contains("Multiscan") AndAlso offset = 0 Then
                    If ModifyModule.CheckBoxExtension.Checked Then
                        dr("IDTipoMod") = 4
                    Else
                        dr("IDTipoMod") = 3
                    End If
                End If

                Call CaricaRele()
                Call CurrentData.SistemaCanali()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected relay row and the row 4000 above its address after the channel
    ''' confirmation; this handler has no event prompt.
    ''' </summary>
    Private Sub DeleteRelay_Click(sender As System.Object, e As System.EventArgs) Handles DeleteRelay.Click
        If dgvRelay.CurrentRow IsNot Nothing Then
            ' The stored Address is used, not RealAddress, so a row shown as 12 but stored as 4012
            ' is deleted as 4012.
            Dim iMod As Integer = CInt(CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & dgvRelay.CurrentRow.DataBoundItem("Address"))(0)("Address"))

            Dim v As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & iMod & " and Status <> 0", "", DataViewRowState.CurrentRows)
            If v.Count > 0 Then
                Dim dt As New DataTable
                dt.Columns.Add("channel", GetType(Integer))
                dt.Columns.Add("description", GetType(String))
                dt.Columns.Add("profile", GetType(String))
                dt.Columns.Add("gas", GetType(String))
                dt.Columns.Add("detector", GetType(String))

                Dim v1 As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & iMod, "Address", DataViewRowState.CurrentRows)

                For I As Integer = 0 To v1.Count - 1
                    Dim dr As DataRow = dt.NewRow
                    dr("channel") = v1.Item(I)("Address")
                    dr("description") = v1.Item(I)("DescChan")

                    If Globali.Nz(v1.Item(I)("IDProf"), 0) <> 0 Then
                        dr("profile") = CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf = " & v1.Item(I)("IDProf").ToString)(0)("DescProf")
                    End If
                    If Globali.Nz(v1.Item(I)("IDGas"), 0) <> 0 Then
                        dr("gas") = CurrentData.DatasetProfile.Tables("lkp_Gas").Select("IDGas = " & v1.Item(I)("IDGas").ToString)(0)("DescGas")
                    End If
                    If Globali.Nz(v1.Item(I)("IDRiv"), 0) <> 0 Then
                        dr("detector") = CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv = " & v1.Item(I)("IDRiv").ToString)(0)("DescRiv")
                    End If

                    dt.Rows.Add(dr)
                Next

                Dim confirmDialog As New FormConfCancMdl
                confirmDialog.Tabella = dt
                If confirmDialog.ShowDialog() <> DialogResult.OK Then
                    GoTo theend
                End If
            End If

            ' Both addresses are passed, and both the AIM and relay grids are reloaded, since
            ' either row may appear in either grid.
            CurrentData.DeleteModule(iMod)
            CurrentData.DeleteModule(iMod + 4000)
            Call Me.CaricaAim()
            ' Sets the shared Globali.ConfigurationChanged flag; among the handlers here, only the
            ' relay and monitor deletes set it.
            Globali.ConfigurationChanged = True
            Call Me.CaricaRele()
            Call CurrentData.SistemaCanali()

        End If
theend:
    End Sub

    ''' <summary>
    ''' Adds a run of sensor rows straight into tab_Moduli with the detector model as the module
    ''' type, one row per address.
    ''' </summary>
    Private Sub AddSensor_Click(sender As System.Object, e As System.EventArgs) Handles AddSensor.Click
        Dim AddModule As New AddModule(True, False)
        AddModule.uxSensorGroup.Visible = True

        If AddModule.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Start 30 with count 4 creates rows 30, 31, 32 and 33, each with the same zone,
            ' description, loop and notes.
            For i As Integer = AddModule.ComboBoxAddress.Text To (AddModule.ComboBoxAddress.Text + AddModule.ComboBoxNSensors.SelectedItem - 1)
                Dim dr As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").NewRow
                dr("IDZona") = AddModule.uxZona.SelectedValue
                dr("IDTipoMod") = AddModule.DetectorModel.SelectedValue
                dr("DescMod") = AddModule.ComboBoxDescription.Text
                dr("Address") = i
                dr("Loop") = AddModule.uxLoop.SelectedValue
                dr("OtherInfo") = AddModule.TextBoxOtherInfo.Text
                CurrentData.DatasetConfig.Tables("tab_Moduli").Rows.Add(dr)
            Next

            Call CaricaSens()
            Call CurrentData.SistemaCanali()
        End If
    End Sub

    ''' <summary>
    ''' Edits the selected sensor row; the model is shown but locked, so a sensor keeps its type and
    ''' only the other fields and the address change.
    ''' </summary>
    Private Sub ModifySensor_Click(sender As System.Object, e As System.EventArgs) Handles ModifySensor.Click
        If dgvSensors.CurrentRow IsNot Nothing Then
            Dim ModifyModule As New AddModule(True, False)
            ModifyModule.uxSensorGroup.Visible = True
            ModifyModule.DetectorModel.SelectedValue = dgvSensors.CurrentRow.DataBoundItem("IDTipoMod")
            ModifyModule.uxZona.SelectedValue = dgvSensors.CurrentRow.DataBoundItem("IDZona")
            ModifyModule.ComboBoxDescription.Text = dgvSensors.CurrentRow.DataBoundItem("DescMod")
            ModifyModule.ComboBoxAddress.Text = dgvSensors.CurrentRow.DataBoundItem("Address")
            ModifyModule.uxLoop.SelectedValue = dgvSensors.CurrentRow.DataBoundItem("Loop")
            ModifyModule.TextBoxOtherInfo.Text = dgvSensors.CurrentRow.DataBoundItem("OtherInfo").ToString
            ModifyModule.CurrentAddress = dgvSensors.CurrentRow.DataBoundItem("Address")
            ModifyModule.ComboBoxAddress_SelectedIndexChanged(Nothing, EventArgs.Empty)
            ' DetectorModel is disabled after the prefill, so the IDTipoMod written below is the
            ' prefilled value.
            ModifyModule.DetectorModel.Enabled = False
            If ModifyModule.ShowDialog = Windows.Forms.DialogResult.OK Then
                If dgvSensors.CurrentRow.DataBoundItem("Address") <> ModifyModule.ComboBoxAddress.Text Then
                    CurrentData.ChangeModuleAddress(dgvSensors.CurrentRow.DataBoundItem("Address"), ModifyModule.ComboBoxAddress.Text)
                End If

                ' Looks the row up at its new address, which relies on the address move just
                ' above; a missing row makes Select(...)(0) throw.
                Dim dr As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & ModifyModule.ComboBoxAddress.Text)(0)
                dr("IDTipoMod") = ModifyModule.DetectorModel.SelectedValue
                dr("IDZona") = ModifyModule.uxZona.SelectedValue
                dr("DescMod") = ModifyModule.ComboBoxDescription.Text
                dr("Address") = ModifyModule.ComboBoxAddress.Text
                dr("Loop") = ModifyModule.uxLoop.SelectedValue
                dr("OtherInfo") = ModifyModule.TextBoxOtherInfo.Text
                dr("IDTipoMod") = ModifyModule.DetectorModel.SelectedValue
                Call CaricaSens()
                Call CurrentData.SistemaCanali()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected sensor row, using the same channel confirmation and event prompt as the
    ''' loop delete.
    ''' </summary>
    Private Sub DeleteSensor_Click(sender As System.Object, e As System.EventArgs) Handles DeleteSensor.Click
        If dgvSensors.CurrentRow IsNot Nothing Then
            Dim dr As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & dgvSensors.CurrentRow.DataBoundItem("Address"))(0)
            Dim imod As Integer = CInt(dr("Address"))

            Dim v As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & imod & " and Status <> 0", "", DataViewRowState.CurrentRows)
            If v.Count > 0 Then
                Dim dt As New DataTable
                dt.Columns.Add("channel", GetType(Integer))
                dt.Columns.Add("description", GetType(String))
                dt.Columns.Add("profile", GetType(String))
                dt.Columns.Add("gas", GetType(String))
                dt.Columns.Add("detector", GetType(String))

                Dim v1 As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & imod, "Address", DataViewRowState.CurrentRows)

                For I As Integer = 0 To v1.Count - 1
                    Dim dr1 As DataRow = dt.NewRow
                    dr1("channel") = v1.Item(I)("Address")
                    dr1("description") = v1.Item(I)("DescChan")

                    If Globali.Nz(v1.Item(I)("IDProf"), 0) <> 0 Then
                        dr1("profile") = CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf = " & v1.Item(I)("IDProf").ToString)(0)("DescProf")
                    End If
                    If Globali.Nz(v1.Item(I)("IDGas"), 0) <> 0 Then
                        dr1("gas") = CurrentData.DatasetProfile.Tables("lkp_Gas").Select("IDGas = " & v1.Item(I)("IDGas").ToString)(0)("DescGas")
                    End If
                    If Globali.Nz(v1.Item(I)("IDRiv"), 0) <> 0 Then
                        dr1("detector") = CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv = " & v1.Item(I)("IDRiv").ToString)(0)("DescRiv")
                    End If

                    dt.Rows.Add(dr1)
                Next

                Dim confirmDialog As New FormConfCancMdl
                confirmDialog.Tabella = dt
                If confirmDialog.ShowDialog() <> DialogResult.OK Then GoTo theend
            End If

            ' Answering No to the prompt leaves the module and its channels in place.
            Dim vEventi As New DataView(CurrentData.DatasetConfig.Tables("tab_Eventi"), "ModAddr = " & dr("Address"), "", DataViewRowState.CurrentRows)
            If vEventi.Count > 0 AndAlso MsgBox(lblModuleWithRelays.Text + vbNewLine + lblContinue.Text, MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                GoTo theend
            End If

            CurrentData.DeleteModule(imod)

            Call CaricaSens()
            Call CurrentData.SistemaCanali()
        End If
theend:
    End Sub

    ''' <summary>
    ''' A monitor is stored as two tab_Moduli rows that share the dialog's fields: a type 43 row at
    ''' address + 3000 and a type 42 row at address + 2000.
    ''' </summary>
    Private Sub AddMonitor_Click(sender As System.Object, e As System.EventArgs) Handles AddMonitor.Click
        Dim AddModule As New AddModule(True, True)
        If AddModule.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim drControl As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").NewRow
            drControl("IDZona") = AddModule.uxZona.SelectedValue
            drControl("DescMod") = AddModule.ComboBoxDescription.Text
            ' Example: address 5 stores rows 3005 (type 43) and 2005 (type 42); CDbl parses the
            ' dialog text before the offset is added.
            drControl("Address") = CDbl(AddModule.ComboBoxAddress.Text) + 3000
            drControl("Loop") = AddModule.uxLoop.SelectedValue
            drControl("OtherInfo") = AddModule.TextBoxOtherInfo.Text
            drControl("IDTipoMod") = 43
            CurrentData.DatasetConfig.Tables("tab_Moduli").Rows.Add(drControl)

            Dim drVisual As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").NewRow
            drVisual("IDZona") = AddModule.uxZona.SelectedValue
            drVisual("DescMod") = AddModule.ComboBoxDescription.Text
            drVisual("Address") = CDbl(AddModule.ComboBoxAddress.Text) + 2000
            drVisual("Loop") = AddModule.uxLoop.SelectedValue
            drVisual("OtherInfo") = AddModule.TextBoxOtherInfo.Text
            drVisual("IDTipoMod") = 42
            CurrentData.DatasetConfig.Tables("tab_Moduli").Rows.Add(drVisual)

            Call CaricaMonitor()
            Call CurrentData.SistemaCanali()
        End If
    End Sub

    ''' <summary>
    ''' Edits the monitor pair: the dialog shows the address without its 2000 offset, and both rows
    ''' are moved and updated together.
    ''' </summary>
    Private Sub ModifyMonitor_Click(sender As System.Object, e As System.EventArgs) Handles ModifyMonitor.Click
        If dgvMonitor.CurrentRow IsNot Nothing Then
            Dim ModifyModule As New AddModule(True, True)
            ModifyModule.uxZona.SelectedValue = dgvMonitor.CurrentRow.DataBoundItem("IDZona")
            ModifyModule.ComboBoxDescription.Text = dgvMonitor.CurrentRow.DataBoundItem("DescMod")
            ModifyModule.ComboBoxAddress.Text = dgvMonitor.CurrentRow.DataBoundItem("Address") - 2000
            ModifyModule.uxLoop.SelectedValue = dgvMonitor.CurrentRow.DataBoundItem("Loop")
            ModifyModule.TextBoxOtherInfo.Text = dgvMonitor.CurrentRow.DataBoundItem("OtherInfo").ToString
            ' CurrentAddress gets the stored address such as 2005, while the dialog text shows 5.
            ModifyModule.CurrentAddress = dgvMonitor.CurrentRow.DataBoundItem("Address")
            ModifyModule.ComboBoxAddress_SelectedIndexChanged(Nothing, EventArgs.Empty)
            If ModifyModule.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A changed address moves both rows: editing 5 to 7 moves 2005 → 2007 and 3005 →
                ' 3007.
                If dgvMonitor.CurrentRow.DataBoundItem("Address") <> CDbl(ModifyModule.ComboBoxAddress.Text) + 2000 Then
                    CurrentData.ChangeModuleAddress(dgvMonitor.CurrentRow.DataBoundItem("Address"), CDbl(ModifyModule.ComboBoxAddress.Text) + 2000)
                    CurrentData.ChangeModuleAddress(dgvMonitor.CurrentRow.DataBoundItem("Address") + 1000, CDbl(ModifyModule.ComboBoxAddress.Text) + 3000)
                End If

                ' Selects both rows of the pair at their new addresses so the shared fields can be
                ' written once to each.
                Dim rows As DataRow() = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & CDbl(ModifyModule.ComboBoxAddress.Text) + 2000 & " OR Address = " & CDbl(ModifyModule.ComboBoxAddress.Text) + 3000)
                For Each dr As DataRow In rows
                    dr("IDZona") = ModifyModule.uxZona.SelectedValue
                    dr("DescMod") = ModifyModule.ComboBoxDescription.Text
                    ' The Address rewrite depends on the row's type, so each row keeps its own
                    ' offset.
                    Select Case dr("IDTipoMod")
                        Case 42
                            dr("Address") = CDbl(ModifyModule.ComboBoxAddress.Text) + 2000
                        Case 43
                            dr("Address") = CDbl(ModifyModule.ComboBoxAddress.Text) + 3000
                    End Select
                    dr("Loop") = ModifyModule.uxLoop.SelectedValue
                    dr("OtherInfo") = ModifyModule.TextBoxOtherInfo.Text
                Next
                Call CaricaMonitor()
                Call CurrentData.SistemaCanali()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes a monitor pair after the channel confirmation; channels are checked only for the row
    ''' shown in the grid.
    ''' </summary>
    Private Sub DeleteMonitor_Click(sender As System.Object, e As System.EventArgs) Handles DeleteMonitor.Click
        If dgvMonitor.CurrentRow IsNot Nothing Then
            Dim imod As Integer = CInt(CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & dgvMonitor.CurrentRow.DataBoundItem("Address"))(0)("Address"))

            Dim v As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & imod & " AND Status <> 0", "", DataViewRowState.CurrentRows)
            If v.Count > 0 Then
                Dim dt As New DataTable
                dt.Columns.Add("channel", GetType(Integer))
                dt.Columns.Add("description", GetType(String))
                dt.Columns.Add("profile", GetType(String))
                dt.Columns.Add("gas", GetType(String))
                dt.Columns.Add("detector", GetType(String))

                Dim v1 As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & imod, "Address", DataViewRowState.CurrentRows)
                For I As Integer = 0 To v1.Count - 1
                    Dim dr As DataRow = dt.NewRow
                    dr("channel") = v1.Item(I)("Address")
                    dr("description") = v1.Item(I)("DescChan")

                    If Globali.Nz(v1.Item(I)("IDProf"), 0) <> 0 Then
                        dr("profile") = CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf = " & v1.Item(I)("IDProf").ToString)(0)("DescProf")
                    End If
                    If Globali.Nz(v1.Item(I)("IDGas"), 0) <> 0 Then
                        dr("gas") = CurrentData.DatasetProfile.Tables("lkp_Gas").Select("IDGas = " & v1.Item(I)("IDGas").ToString)(0)("DescGas")
                    End If
                    If Globali.Nz(v1.Item(I)("IDRiv"), 0) <> 0 Then
                        dr("detector") = CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv = " & v1.Item(I)("IDRiv").ToString)(0)("DescRiv")
                    End If

                    dt.Rows.Add(dr)
                Next

                Dim confirmDialog As New FormConfCancMdl
                confirmDialog.Tabella = dt
                If confirmDialog.ShowDialog() <> DialogResult.OK Then GoTo theend
            End If

            CurrentData.DeleteModule(imod)
            ' The row 1000 above is the other half of the pair, for example 2005 and 3005.
            CurrentData.DeleteModule(imod + 1000)
            Globali.ConfigurationChanged = True

            Call CaricaMonitor()
            Call CurrentData.SistemaCanali()
        End If
theend:
    End Sub

End Class
