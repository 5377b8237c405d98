''' <summary>
''' Shows a dialog that lists monitored channels as checkable grid rows for one relay event type,
''' lets the user narrow them by module or zone, and closes with OK on confirm. The constructor
''' fills both filter combos and then the grid. `_dt` holds the rows and `_dv` is the view bound to
''' the grid, which the filter handlers and the select-all/none buttons share. `SetRelay` works on
''' `_dt`, so it must run after construction; it pre-checks the channels already tied to a relay
''' output for this event.
''' </summary>
Public Class FormScegliSensori

    Dim _dt As DataTable
    Dim _dv As DataView

    Public Sub New(ByVal event_type As String)

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' The label text must be set before `CaricaGriglia`, because the event code is looked up
        ' by matching this text.
        lblEventType.Text = event_type

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        CaricaComboModuli()
        CaricaComboZone()

        ' The grid is loaded after the combos, so the `SelectedValueChanged` events raised while
        ' the combos bind are ignored: `_dv` is still `Nothing` then.
        CaricaGriglia()
    End Sub

    Private Sub FormScegliSensori_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub SetRelay(ByVal modulo As Integer, ByVal canale As Integer)
        Dim ChEvent As Byte
        ' Matches the label against the description column for the UI language, for example
        ' `DescTipoEvtRelayit` when the language is Italian, and reads `CodFw`. Single quotes are
        ' doubled so the filter expression stays valid. `(0)` throws if no row matches.
        ChEvent = CurrentData.DatasetConfig.Tables("lkp_TipiEvtRelay").Select("DescTipoEvtRelay" & My.Application.UICulture.TwoLetterISOLanguageName & "= '" & lblEventType.Text.Replace("'", "''") & "'")(0).Item("CodFw")
        Dim dv As New DataView(CurrentData.DatasetConfig.Tables("tab_Eventi"), "RelayMod = " & modulo & " AND RelayChan = " & canale & " AND CodEvento = " & ChEvent, "", DataViewRowState.CurrentRows)

        ' scorri elenco...
        For i = 0 To dv.Count - 1
            ' Each event row is matched to grid rows by module and channel address, and the
            ' matches are checked. If an event's channel was left out of the grid, this view is
            ' empty and nothing happens.
            Dim dvCh As New DataView(_dt, "ModuleAddress = " & dv(i)("ModAddr") & " AND ChannelAddress = " & dv(i)("ChanAddr"), "", DataViewRowState.CurrentRows)
            For j = 0 To dvCh.Count - 1
                dvCh(j).Row("Check") = True
            Next
        Next

    End Sub

    ''' <summary>
    ''' riempie l'elenco dei moduli
    ''' </summary>
    Private Sub CaricaComboModuli()
        Dim dtLookup As New DataTable
        Dim dvLookup As DataView
        dtLookup.Columns.Add("Codice", GetType(String))
        dtLookup.Columns.Add("Descr", GetType(String))

        ' The empty `Codice` entry means all modules; the module handler clears the filter when it
        ' is selected.
        dtLookup.Rows.Add("", lblAllModules.Text)

        Dim dv As New DataView(CurrentData.DatasetConfig.Tables("tab_Moduli"), "", "Address", DataViewRowState.CurrentRows)
        For Each dr As DataRowView In dv
            ' Modules of type "OUT" are excluded, just as in the grid. `Nz` turns a missing type
            ' id into 0 and a missing type into "".
            If Nz(CurrentData.ConfigLookup("ModType", "lkp_TipiMod", "IDTipoMod=" & Nz(dr("IDTipoMod"), 0)), "") <> "OUT" Then
                dtLookup.Rows.Add(dr("Address"), dr("DescMod"))
            End If


        Next
        ' Sorting by the string `Codice` puts the empty entry first, but addresses sort as text,
        ' so "10" comes before "9".
        dvLookup = New DataView(dtLookup, "", "Codice", DataViewRowState.CurrentRows)
        cmbFiltroModulo.ValueMember = "Codice"
        cmbFiltroModulo.DisplayMember = "Descr"
        cmbFiltroModulo.DataSource = dvLookup


    End Sub

    Private Sub CaricaComboZone()
        Dim dtLookup As DataTable
        ' The table is copied so that inserting the placeholder row does not change the shared
        ' config table.
        dtLookup = CurrentData.DatasetConfig.Tables("tab_Zone").Copy
        Dim dr = dtLookup.NewRow
        ' -99 is the "all zones" value; the zone handler clears the filter when it is selected.
        dr.Item("IDZona") = -99
        dr.Item("DescZona") = ""
        dtLookup.Rows.InsertAt(dr, 0)

        cmbFiltroZona.ValueMember = "IDZona"
        cmbFiltroZona.DisplayMember = "DescZona"
        cmbFiltroZona.DataSource = dtLookup
    End Sub

    ''' <summary>
    ''' riempie la griglia
    ''' </summary>
    Private Sub CaricaGriglia()
        Dim ChEvent As Byte
        ChEvent = CurrentData.DatasetConfig.Tables("lkp_TipiEvtRelay").Select("DescTipoEvtRelay" & My.Application.UICulture.TwoLetterISOLanguageName & "= '" & lblEventType.Text.Replace("'", "''") & "'")(0).Item("CodFw")

        ' creo la tabella
        _dt = New DataTable

        _dt.Columns.Add("Check", GetType(Boolean))
        _dt.Columns.Add("Channel", GetType(String))
        _dt.Columns.Add("Descr", GetType(String))
        _dt.Columns.Add("ModuleType", GetType(String))
        _dt.Columns.Add("ModuleAddress", GetType(Integer))
        _dt.Columns.Add("ChannelAddress", GetType(Integer))
        _dt.Columns.Add("ZoneID", GetType(Integer))
        _dt.Columns.Add("Zone", GetType(String))

        Dim filtroTipoEventoSuCanale = ""

        ' Codes 1–3 keep only channels with average thresholds on PARK-format centrals, otherwise
        ' instant thresholds. Codes 18–20 keep only instant thresholds. Any other code adds no
        ' extra condition.
        Select Case ChEvent
            Case 1, 2, 3
                If TipoCentrale("FormatoConfig").ToString.Contains("PARK") Then
                    filtroTipoEventoSuCanale = " AND UseAveThr = True"
                Else
                    filtroTipoEventoSuCanale = " AND UseInstantThr = True"
                End If
            Case 18, 19, 20
                filtroTipoEventoSuCanale = " AND UseInstantThr = True"
        End Select

        ' aggiungo le righe
        Dim dv2 As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "Status > 2" + filtroTipoEventoSuCanale, "ModAddr, Address", DataViewRowState.CurrentRows)
        For k = 0 To dv2.Count - 1
            Dim IDtipoMod As Integer
            IDtipoMod = CurrentData.ConfigLookup("IDTipoMod", "tab_Moduli", "Address=" & dv2(k)("ModAddr").ToString)

            If Nz(CurrentData.ConfigLookup("ModType", "lkp_TipiMod", "IDTipoMod=" & IDtipoMod), "") <> "OUT" Then
                Dim dr As DataRow = _dt.NewRow
                dr("Check") = False
                ' The label is a three-digit module plus a two-digit channel: module 5, channel 3
                ' gives "00503". Module 2005, channel 3 also gives "00503", because 2000 is
                ' subtracted first. Modules 1001–2000 show "000" as the module part.
                dr("Channel") = String.Format("{0:000}{1:00}", dv2(k)("ModAddr"), dv2(k)("Address"))
                If dv2(k)("ModAddr") > 2000 Then
                    dr("Channel") = String.Format("{0:000}{1:00}", dv2(k)("ModAddr") - 2000, dv2(k)("Address"))
                ElseIf dv2(k)("ModAddr") > 1000 Then
                    dr("Channel") = String.Format("{0:000}{1:00}", 0, dv2(k)("Address"))
                End If


                dr("Descr") = dv2(k)("DescChan")
                dr("ZoneID") = dv2(k)("IDZona")
                dr("ModuleType") = CurrentData.ConfigLookup("DescTipoMod", "lkp_TipiMod", "IDTipoMod=" & IDtipoMod)
                dr("Zone") = CurrentData.ConfigLookup("DescZona", "tab_Zone", "IDZona=" & dv2(k)("IDZona").ToString)
                dr("ModuleAddress") = dv2(k)("ModAddr")
                dr("ChannelAddress") = dv2(k)("Address")

                _dt.Rows.Add(dr)
            End If
        Next

        _dv = New DataView(_dt)

        ' With column generation off, the grid shows only the columns defined in the designer.
        dgv1.AutoGenerateColumns = False
        dgv1.DataSource = _dv
    End Sub


    Private Sub btnConfirm_Click(sender As System.Object, e As System.EventArgs) Handles btnConfirm.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ' selezione modulo
    Private Sub cmbFiltroModulo_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbFiltroModulo.SelectedValueChanged
        If cmbFiltroModulo.SelectedValue IsNot Nothing AndAlso
            _dv IsNot Nothing Then

            ' Both filter handlers assign `RowFilter` outright, so choosing a module drops any
            ' zone filter, and the reverse.
            If cmbFiltroModulo.SelectedValue.ToString = "" Then
                _dv.RowFilter = ""
            Else
                Dim codice = CType(cmbFiltroModulo.SelectedValue, Integer)
                _dv.RowFilter = "ModuleAddress = " & codice
            End If
        End If
    End Sub

    Private Sub btnSelAll_Click(sender As System.Object, e As System.EventArgs) Handles btnSelAll.Click
        ' Only rows visible through the current filter are changed. Rows that are filtered out
        ' keep their check state.
        For j = 0 To _dv.Count - 1
            _dv(j).Row("Check") = True
        Next
    End Sub

    Private Sub btnSelNone_Click(sender As System.Object, e As System.EventArgs) Handles btnSelNone.Click
        For j = 0 To _dv.Count - 1
            _dv(j).Row("Check") = False
        Next
    End Sub

    Private Sub cmbFiltroZona_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbFiltroZona.SelectedValueChanged
        If cmbFiltroZona.SelectedValue IsNot Nothing AndAlso
            _dv IsNot Nothing Then
            ' `SelectedValue` is an `Object`, so this comparison with -99 relies on late-bound
            ' conversion.
            If cmbFiltroZona.SelectedValue = -99 Then
                _dv.RowFilter = ""
            Else
                Dim IDzona = CType(cmbFiltroZona.SelectedValue, Integer)
                _dv.RowFilter = "ZoneID = " & IDzona
            End If
        End If
    End Sub

End Class
