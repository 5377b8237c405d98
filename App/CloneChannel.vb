' Lists configured channels other than a source channel so the user can tick which ones to clone
' onto. On load, CaricaCanali filters tab_Channels into a copied table and fills each row with
' module type, zone, profile, gas and detector descriptions from lookup tables. It then binds dgv1
' to a view of either OUT modules or all other module types. It also seeds _channels with a count,
' which the checkbox handler raises or lowers per tick and checks against an input or output
' limit. SourceChannelMod, SourceChannelChan and ShowType must be set before the form loads,
' because loading reads them.
Imports GaldalorData
Imports System.Windows.Forms


Public Class CloneChannel
    ''' <summary>
    ''' Module and channel address of the source channel; the load filter leaves this exact pair out
    ''' of the list.
    ''' </summary>
    Public SourceChannelMod As Integer = 0
    Public SourceChannelChan As Integer = 0
    ''' <summary>
    ''' Decides the grid filter, which rows seed the count, which module column value is not
    ''' counted, and which limit and message apply.
    ''' </summary>
    Public ShowType As ShowTypeEnum = ShowTypeEnum.ShowInputs
    Public Enum ShowTypeEnum As Integer
        ShowInputs = 0
        ShowOutputs = 1
    End Enum
    ''' <summary>
    ''' Count held against the limit. It starts from stored channels, then moves by one for each
    ''' counted tick or untick.
    ''' </summary>
    Private _channels As Byte = 0
    Private _selectall_changed As Boolean = False


    Private Sub cloneChannel_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CaricaCanali()
    End Sub


    Private Sub CaricaCanali()

        Dim dtCanaliUniti As DataTable
        Dim dvCanaliUniti As DataView
        Dim righeMOD() As DataRow
        Dim rigaModello As DataRow
        Dim rigaZona As DataRow
        Dim rigaTipoMod As DataRow
        Dim rigaProfilo As DataRow

        Dim rigaGas As DataRow
        Dim rigaRivelatore As DataRow

        ' Also drops channels that have a redundant partner, channels with Status 2, and channel 1
        ' of module 1001. Rows are ordered by module, then channel. ToTable makes a copy, so the
        ' columns added below do not change the configuration table.
        dtCanaliUniti = New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "(ModAddr <> " & SourceChannelMod & " OR Address <> " & SourceChannelChan & ") " &
                                     " AND (RedundantChannelMod IS NULL OR RedundantChannelMod = 0) AND (RedundantChannelChan IS NULL OR RedundantChannelChan = 0) AND (Status <> 2) AND NOT (ModAddr = 1001 AND Address = 1)",
                                      "ModAddr, Address", DataViewRowState.CurrentRows).ToTable

        If ShowType = ShowTypeEnum.ShowInputs Then
            ' Seeds the count from channels with Status above 2, outside modules 1001 and 1002:
            ' inputs have no relay type and no relay event, outputs have a relay type.
            _channels = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr <> 1001 AND ModAddr <> 1002 AND Status > 2 AND TipoRelay IS NULL AND IDTipoEvtRelay IS NULL").Length()
        Else
            _channels = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr <> 1001 AND ModAddr <> 1002 AND Status > 2 AND TipoRelay IS NOT NULL").Length()
        End If

        dtCanaliUniti.Columns.Add("DescTipoMod")
        dtCanaliUniti.Columns.Add("DescProf")
        dtCanaliUniti.Columns.Add("DescGas")
        dtCanaliUniti.Columns.Add("DescRiv")
        dtCanaliUniti.Columns.Add("DescZona")
        ' New rows hold DBNull here; Nz in the click handler reads that as unticked.
        dtCanaliUniti.Columns.Add("Check", GetType(Boolean))
        dtCanaliUniti.Columns.Add("ModType")

        For Each rigaCanale As DataRow In dtCanaliUniti.Rows
            ' Each channel's module, module type and zone must exist, because taking (0) of an
            ' empty Select result throws.
            righeMOD = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address=" & rigaCanale("ModAddr"))
            rigaModello = righeMOD(0)
            rigaTipoMod = CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod=" & rigaModello("IDTipoMod"))(0)
            rigaCanale("ModType") = rigaTipoMod("ModType")
            rigaCanale("DescTipoMod") = rigaTipoMod("DescTipoMod")
            rigaZona = CurrentData.DatasetConfig.Tables("tab_Zone").Select("IDZona=" & rigaModello("IDZona"))(0)
            rigaCanale("DescZona") = rigaZona("DescZona")


            ' A null or zero id leaves that description blank. The detector lookup also copes with
            ' an id that has no match.
            If Nz(rigaCanale("IDProf"), 0) <> 0 Then
                rigaProfilo = CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf=" & rigaCanale("IDProf"))(0)
                rigaCanale("DescProf") = rigaProfilo("DescProf")
            End If
            If Nz(rigaCanale("IDGas"), 0) <> 0 Then
                rigaGas = CurrentData.DatasetProfile.Tables("lkp_Gas").Select("IDGas=" & rigaCanale("IDGas"))(0)
                rigaCanale("DescGas") = rigaGas("DescGas")
            End If
            If Nz(rigaCanale("IDRiv"), 0) <> 0 Then
                If CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv=" & rigaCanale("IDRiv")).Length > 0 Then
                    rigaRivelatore = CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv=" & rigaCanale("IDRiv"))(0)
                    rigaCanale("DescRiv") = rigaRivelatore("DescRiv")
                End If
            End If

        Next

        If ShowType = ShowTypeEnum.ShowInputs Then
            dvCanaliUniti = New DataView(dtCanaliUniti, "ModType <> 'OUT'", "", DataViewRowState.CurrentRows)
        Else
            dvCanaliUniti = New DataView(dtCanaliUniti, "ModType = 'OUT'", "", DataViewRowState.CurrentRows)
        End If
        dgv1.AutoGenerateColumns = False
        dgv1.DataSource = dvCanaliUniti
    End Sub


    Private Sub dgv1_RowPrePaint(sender As Object, e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles dgv1.RowPrePaint
        Dim row As DataGridViewRow = dgv1.Rows(e.RowIndex)
        If Not row.DataBoundItem Is Nothing Then
            ' DataBoundItem is a DataRowView, so .Row passes the underlying DataRow; rows with no
            ' bound item keep the default colour.
            dgv1.Rows(e.RowIndex).DefaultCellStyle.BackColor = GetChannelColor(row.DataBoundItem.Row)

        End If
    End Sub

    Private Sub dgv1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv1.CellContentClick
        ' Only rows with Status 2 or lower can be toggled.
        If e.ColumnIndex = dgv1.Columns("Check").Index AndAlso dgv1.CurrentRow.DataBoundItem.Row("Status") <= 2 Then
            If Nz(dgv1.Rows(e.RowIndex).Cells("Check").Value, False) = False Then
                dgv1.Rows(e.RowIndex).Cells("Check").Value = True

                ' Rows whose Column2 is "1002" in input mode, or "1001" in output mode, toggle
                ' without changing the count.
                If (dgv1.Rows(e.RowIndex).Cells("Column2").Value <> IIf(ShowType = ShowTypeEnum.ShowInputs, "1002", "1001")) Then

                    _channels += 1

                End If
            Else
                dgv1.Rows(e.RowIndex).Cells("Check").Value = False
                If (dgv1.Rows(e.RowIndex).Cells("Column2").Value <> IIf(ShowType = ShowTypeEnum.ShowInputs, "1002", "1001")) Then
                    _channels -= 1
                End If
            End If
            ' If the limit were 16 and the count 16, a counted tick makes 17, so the tick is
            ' undone, the count returns to 16, RefreshEdit redraws the cell, and the warning is
            ' shown.
            If (_channels > IIf(ShowType = ShowTypeEnum.ShowInputs, Globali.MAX_NUM_INPUT_MODULE, Globali.MAX_NUM_OUTPUT_MODULE)) Then
                dgv1.Rows(e.RowIndex).Cells("Check").Value = False
                _channels -= 1
                dgv1.RefreshEdit()

                Windows.Forms.MessageBox.Show(IIf(ShowType = ShowTypeEnum.ShowInputs, My.Resources.strInputLimit, My.Resources.strOutputLimit), My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

End Class
