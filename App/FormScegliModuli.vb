''' <summary>
''' A WinForms dialog that lists input and output modules from the configuration dataset in a grid
''' with a check column, so the user can tick modules and confirm with OK. The constructor loads the
''' zone combo and then the grid, which is backed by a private table and a view over it. The zone
''' combo filters that view. The select-all and select-none buttons and SetRelay change the Check
''' values. SetRelay pre-ticks modules already tied to a given relay and must run after
''' construction, once the grid's DataSource is set.
''' </summary>
Public Class FormScegliModuli
    ''' <summary>
    ''' Working copy of the listed modules; Check starts False for every row and is the only column
    ''' the dialog edits.
    ''' </summary>
    Private _dt As DataTable
    Private _dv As DataView

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The combo is filled before the grid exists, so the SelectedValueChanged event raised
        ' during binding finds _dv still Nothing and skips filtering.
        CaricaComboZone()

        ' Add any initialization after the InitializeComponent() call.
        CaricaGriglia()


    End Sub

    Sub SetRelay(modulo As Integer, canale As Integer)
        Dim dvw As DataView
        Dim iCurRow As Integer
        Dim dvwMod As DataView
        Dim iCurMod As Integer

        ' This view is _dv, so the temporary RowFilter replaces any zone filter, and clearing it
        ' afterwards also removes that filter.
        dvw = CType(dgv1.DataSource, DataView)
        dvw.RowFilter = "Address = " & modulo

        While dvw.Count > 0
            ' Deleting removes the row from the filtered view, so index 0 always points at the
            ' next match. AcceptChanges then makes the deletion final.
            dvw.Item(0).Row.Delete()
        End While
        dvw.Table.AcceptChanges()
        dvw.RowFilter = ""

        ' For example, modulo 5 and canale 2 with events whose ModAddr values are 3 and 7 will
        ' tick the rows for addresses 3 and 7.
        dvw = New DataView(CurrentData.DatasetConfig.Tables("tab_Eventi"), "RelayMod = " & modulo & " AND RelayChan = " & canale, "", DataViewRowState.CurrentRows)
        For iCurRow = 0 To dvw.Count - 1
            dvwMod = New DataView(_dt, "Address = " & dvw.Item(iCurRow).Item("ModAddr"), "", DataViewRowState.CurrentRows)
            For iCurMod = 0 To dvwMod.Count - 1
                dvwMod.Item(iCurMod).Row.Item("Check") = True
            Next
        Next

    End Sub

    Private Sub CaricaComboZone()
        ' The table is copied so the blank entry is not added to the configuration table. The
        ' value -99 means no zone filter.
        Dim dt As DataTable = CurrentData.DatasetConfig.Tables("tab_Zone").Copy()
        Dim drTmp As DataRow

        drTmp = dt.NewRow
        drTmp("IDZona") = -99
        drTmp("DescZona") = ""
        dt.Rows.InsertAt(drTmp, 0)

        cmbFiltroZona.ValueMember = "IDZona"
        cmbFiltroZona.DisplayMember = "DescZona"
        cmbFiltroZona.DataSource = dt
    End Sub


    Private Sub CaricaGriglia()
        Dim iCur As Integer
        Dim drTmp As DataRow
        Dim dvwMod As DataView
        Dim sTipoMod As String

        _dt = New DataTable
        _dt.Columns.Add("Check", GetType(Boolean))
        _dt.Columns.Add("Address", GetType(Integer))
        _dt.Columns.Add("Descr", GetType(String))
        _dt.Columns.Add("ModuleType", GetType(String))
        _dt.Columns.Add("ZoneID", GetType(Integer))
        _dt.Columns.Add("Zone", GetType(String))

        dvwMod = New DataView(CurrentData.DatasetConfig.Tables("tab_Moduli"), "", "Address", DataViewRowState.CurrentRows)

        For iCur = 0 To dvwMod.Count - 1
            ' A null lookup result yields "0", which matches neither IN nor OUT, so that module is
            ' left out.
            sTipoMod = Nz(CurrentData.ConfigLookup("ModType", "lkp_TipiMod", "IDTipoMod=" & dvwMod.Item(iCur).Item("IDTipoMod").ToString), 0)

            If sTipoMod = "IN" OrElse sTipoMod = "OUT" Then
                drTmp = _dt.NewRow
                drTmp.Item("Check") = False
                drTmp.Item("Address") = dvwMod.Item(iCur).Item("Address")
                drTmp.Item("Descr") = dvwMod.Item(iCur).Item("DescMod")
                drTmp.Item("ZoneID") = dvwMod.Item(iCur).Item("IDZona")
                drTmp.Item("ModuleType") = CurrentData.ConfigLookup("DescTipoMod", "lkp_TipiMod", "IDTipoMod=" & dvwMod.Item(iCur).Item("IDTipoMod").ToString)
                drTmp.Item("Zone") = CurrentData.ConfigLookup("DescZona", "tab_Zone", "IDZona=" & dvwMod.Item(iCur).Item("IDZona").ToString)
                _dt.Rows.Add(drTmp)
            End If
        Next

        _dv = New DataView(_dt)

        ' Grid columns come from the designer and bind to the column names set above.
        dgv1.AutoGenerateColumns = False
        dgv1.DataSource = _dv

    End Sub

    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub btnSelAll_Click(sender As Object, e As EventArgs) Handles btnSelAll.Click
        Dim iCur As Integer

        ' Only rows that pass the current zone filter are changed.
        For iCur = 0 To _dv.Count - 1
            _dv.Item(iCur).Row.Item("Check") = True
        Next
    End Sub

    Private Sub btnSelNone_Click(sender As Object, e As EventArgs) Handles btnSelNone.Click
        Dim iCur As Integer

        For iCur = 0 To _dv.Count - 1
            _dv.Item(iCur).Row.Item("Check") = False
        Next
    End Sub

    Private Sub FormScegliModuli_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmbFiltroZona_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbFiltroZona.SelectedValueChanged
        Dim iCurID As Integer

        If cmbFiltroZona.SelectedValue IsNot Nothing AndAlso _dv IsNot Nothing Then
            ' -99 is the blank entry added in CaricaComboZone.
            If cmbFiltroZona.SelectedValue = -99 Then
                _dv.RowFilter = ""
            Else
                iCurID = CInt(cmbFiltroZona.SelectedValue)
                _dv.RowFilter = "ZoneID = " & iCurID
            End If
        End If
    End Sub
End Class
