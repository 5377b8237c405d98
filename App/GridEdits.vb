''' <summary>
''' Windows Forms under Mono, for a grid whose users add rows to its DataTable: a value picked in a
''' combo-box cell would be committed as its display text (Mono's combo cell looks up no value for
''' it), and the grid's new row gets no data row after the first one added. KeepGridEdits puts each
''' pick into its cell, and keeps a blank row at the end of the table in place of the new row; the
''' form leaves that row out when it saves. The columns are not sorted: a sorted view moves rows while
''' Mono's grid commits a cell, which its edit does not survive.
''' </summary>
Module GridEdits

    Public Sub KeepGridEdits(grid As DataGridView, table As DataTable)
        grid.AllowUserToAddRows = False
        For Each column As DataGridViewColumn In grid.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        table.Rows.Add(table.NewRow())
        AddHandler grid.CellValueChanged, Sub(s, e) If e.RowIndex = grid.Rows.Count - 1 Then table.Rows.Add(table.NewRow())
        AddHandler grid.EditingControlShowing, AddressOf EditorShowing
    End Sub

    Private Sub EditorShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
        If TypeOf e.Control Is ComboBox Then
            RemoveHandler CType(e.Control, ComboBox).SelectionChangeCommitted, AddressOf Picked
            AddHandler CType(e.Control, ComboBox).SelectionChangeCommitted, AddressOf Picked
        End If
    End Sub

    Private Sub Picked(sender As Object, e As EventArgs)
        Dim grid As DataGridView = CType(sender, IDataGridViewEditingControl).EditingControlDataGridView
        grid.CurrentCell.Value = CType(sender, ComboBox).SelectedValue
        grid.CancelEdit()
    End Sub
End Module
