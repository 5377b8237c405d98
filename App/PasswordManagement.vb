''' <summary>
''' The control panel's own users (tab_UtentiCentrale of the configuration): id, name, password
''' and user type. OK keeps the edits in the configuration; Cancel puts the table back as it was.
''' </summary>
Public Class PasswordManagement
    ''' <summary>
    ''' The configuration's own table: grid edits land in it directly, and OK only prunes it.
    ''' </summary>
    Private _users As DataTable
    Private _before As DataTable

    Private Sub PasswordManagement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _users = CurrentData.DatasetConfig.Tables("tab_UtentiCentrale")
        ' Copy duplicates schema and rows, so later edits to _users leave this snapshot as it was
        ' on load, ready for Cancel.
        _before = _users.Copy()

        uxGrid.AutoGenerateColumns = False
        uxGrid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "IDUtenteCent", .HeaderText = "Id", .Width = 50})
        uxGrid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "Nome", .HeaderText = "Name", .Width = 150})
        uxGrid.Columns.Add(New dataGridViewExtraColumns.DataGridViewPasswordColumn With {.DataPropertyName = "Password", .HeaderText = "Password", .Width = 100})
        uxGrid.Columns.Add(New DataGridViewComboBoxColumn With {.DataPropertyName = "IDTipoUtente", .HeaderText = "Type", .Width = 110,
                           .DataSource = CurrentData.DatasetConfig.Tables("lkp_TipiUtente"), .ValueMember = "IDTipoUtente", .DisplayMember = "DescTipoUtente"})
        uxGrid.DataSource = _users
        KeepGridEdits(uxGrid, _users)
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        ' Commits the cell being typed first, so a password just entered counts in the null test
        ' below.
        uxGrid.EndEdit()
        ' Select returns an array, so deleting its rows does not disturb the loop; any row left
        ' without a password is dropped.
        For Each row As DataRow In _users.Select("Password is null")
            row.Delete()
        Next
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        uxGrid.CancelEdit()
        ' Detached before the table is emptied; Merge then refills the same table object the
        ' configuration holds with the snapshot's rows.
        uxGrid.DataSource = Nothing
        _users.Clear()
        _users.Merge(_before)
    End Sub
End Class
