Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Ports
Imports System.Security
Imports DbMgr
Imports dataGridViewExtraColumns
Imports GaldalorData
Imports obdelia
Imports DALRITRO.Encryption

Public Class FormUserManager
    ''' <summary>
    ''' Declared WithEvents so the ColumnChanging handler below follows whichever table is assigned.
    ''' LoadUsers points it at the Users table of the working copy.
    ''' </summary>
    Private WithEvents _dtUsers As DataTable

    ''' <summary>
    ''' Working copy of the user dataset that the grid and the permissions dialog edit. It is only
    ''' written to disk when Button1 is clicked.
    ''' </summary>
    Dim _dsUsers As UserManagerDataSet
    ''' <summary>
    ''' The global dataset is assigned here first, then replaced by a copy in LoadUsers. The
    ''' category list stays bound to the global Category table.
    ''' </summary>
    Private Sub FormUserManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _dsUsers = Globali.UsersDataSet
        LoadCategories()
        LoadUsers()
    End Sub

    Private Sub LoadCategories()

        Dim dt As DataTable = Globali.UsersDataSet.Category

        uxColCategory.ValueMember = "id"
        uxColCategory.DisplayMember = "name"
        uxColCategory.DataSource = dt

    End Sub


    ''' <summary>
    ''' Binds the grid to a copy of the global users table and decrypts each password so the grid
    ''' shows and edits plain text. Button1 re-encrypts before saving.
    ''' </summary>
    Private Sub LoadUsers()

        _dsUsers = Globali.UsersDataSet.Copy
        ' Constraint checks are off so rows edited in the grid, such as new rows with no ID yet,
        ' are accepted until save.
        _dsUsers.EnforceConstraints = False


        _dtUsers = _dsUsers.Users

        For Each r As DataRow In _dsUsers.Users.Rows
            r!Password = DALRITRO.Encryption.Encryption.DecryptString(r!Password.ToString, "ENCRYPTION_KEY_PLACEHOLDER")
        Next

        uxGrid1.AutoGenerateColumns = False
        uxGrid1.DataSource = _dtUsers
        KeepGridEdits(uxGrid1, _dtUsers)
    End Sub


    ''' <summary>
    ''' Starts editing as soon as a category cell is entered and drops its combo list open, so one
    ''' click is enough to pick a category.
    ''' </summary>
    Private Sub uxGrid1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles uxGrid1.CellEnter
        If e.ColumnIndex = uxColCategory.Index Then
            uxGrid1.BeginEdit(False)
            If uxGrid1.EditingControl IsNot Nothing AndAlso TypeOf uxGrid1.EditingControl Is ComboBox Then
                CType(uxGrid1.EditingControl, ComboBox).DroppedDown = True
            End If
        End If
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub

    ''' <summary>
    ''' Saves the working copy. It checks for duplicate usernames, drops blank rows, encrypts
    ''' passwords, numbers new rows, writes Users.xml, prunes permissions of removed users, and then
    ''' closes with OK.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For Each row As DataRow In _dsUsers.Users.Rows
            Dim strFilter As String
            ' Single quotes are doubled for the filter syntax, so O'Brien becomes 'O''Brien'. Any
            ' username matching more than one row stops the save before anything is changed.
            strFilter = "username = '" & row!username.ToString.Replace("'", "''") & "'"
            If _dsUsers.Users.Select(strFilter).Length > 1 Then
                MessageBox.Show(My.Resources.strSameUser, My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        Next
        For Each row As DataRow In _dsUsers.Users.Select("username is null")
            row.Delete()
        Next
        For Each row As DataRow In _dsUsers.Users.Rows
            row!Password = DALRITRO.Encryption.Encryption.EncryptString(row!Password.ToString, "ENCRYPTION_KEY_PLACEHOLDER")
        Next

        ' New rows get IDs after the highest numeric ID. For example, with IDs 1, 2 and 5 and two
        ' new rows, the new rows get 6 and 7.
        Dim id As Integer = 0
        For Each rw As DataRow In _dsUsers.Users.Rows()

            If rw!ID IsNot DBNull.Value AndAlso IsNumeric(rw!ID) AndAlso rw!ID > id Then
                id = rw!ID
            End If
        Next
        id += 1

        For Each rw As DataRow In _dsUsers.Users.Rows()
            ' A DBNull ID gives an empty string here, which marks a row that still needs an ID.
            If rw!ID.ToString = "" Then
                rw!ID = id

                id += 1
            End If

        Next

        Dim appData As String
        appData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        ' WriteSchema stores the table schema with the data, so column types come back when the
        ' file is read.
        _dsUsers.Users.WriteXml(Path.Combine(appData, "Miroza\GALDALOR_0\Users.xml"), XmlWriteMode.WriteSchema)

        ' Deletes permission rows whose username no longer exists in Users. After each removal,
        ' AcceptChanges drops the deleted rows and the For Each restarts, because the row
        ' collection has changed. The loop ends after a full pass finds no orphan.
        Dim done As Boolean
        Do While Not done
            done = True
            For Each rw As DataRow In _dsUsers.NewUserPermissions.Rows()
                Dim find As String = "username = '" & rw!username.ToString.Replace("'", "''") & "'"
                Dim f() As DataRow = _dsUsers.Users.Select(find)
                If f.Length = 0 Then
                    Dim f1() As DataRow = _dsUsers.NewUserPermissions.Select("username = '" & rw!username.ToString.Replace("'", "''") & "'")
                    For Each userrw As DataRow In f1
                        userrw.Delete()
                    Next
                    _dsUsers.NewUserPermissions.AcceptChanges()
                    done = False
                    Exit For
                End If
            Next
        Loop
        _dsUsers.NewUserPermissions.WriteXml(Path.Combine(appData, "Miroza\GALDALOR_0\newuserperm.xml"))

        DialogResult = DialogResult.OK
        Me.Close()
    End Sub


    Private Sub uxGrid1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles uxGrid1.CellClick

        If e.ColumnIndex = uxColBtn.Index Then
            Button2.Focus()
            ' The empty-string test comes first so a DBNull id is never compared with 1. The row
            ' with id 1 never opens the permissions dialog.
            If uxGrid1.CurrentRow.DataBoundItem("id").ToString = "" OrElse uxGrid1.CurrentRow.DataBoundItem("id") <> 1 Then
                If uxGrid1.CurrentRow.DataBoundItem("username").ToString = "" Then
                    MessageBox.Show(My.Resources.strErrMissingUsername, My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                If uxGrid1.CurrentRow.DataBoundItem("Category").ToString = "" Then
                    MessageBox.Show(My.Resources.strMissingCategory, My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If


                Dim frm As New FormNewPermissions
                ' The dialog shares the working copy, so its permission edits are saved along with
                ' the users by Button1.
                frm.UsersDataSet = _dsUsers

                frm.LoadUser(uxGrid1.CurrentRow.DataBoundItem("username").ToString)
                frm.ShowDialog()
                uxGrid1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' After every binding, the ID 1 row's button cell is swapped for a read-only text cell and its
    ''' category is locked. This matches the id 1 check in CellClick.
    ''' </summary>
    Private Sub uxGrid1_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles uxGrid1.DataBindingComplete
        For i As Integer = 0 To uxGrid1.Rows.Count - 1
            Dim row As DataGridViewRow = uxGrid1.Rows(i)
            If row.DataBoundItem IsNot Nothing Then
                Dim rowview As DataRowView = DirectCast(row.DataBoundItem, DataRowView)
                If rowview("ID").ToString = "1" Then
                    row.Cells(uxColBtn.Index) = New DataGridViewTextBoxCell
                    row.Cells(uxColBtn.Index).ReadOnly = True
                    row.Cells(uxColCategory.Index).ReadOnly = True

                End If
            End If
        Next
    End Sub

    Private Sub _dtUsers_ColumnChanging(sender As Object, e As DataColumnChangeEventArgs) Handles _dtUsers.ColumnChanging
        ' When the row's current username is the reserved literal, any new value is replaced by
        ' that same literal, so the name cannot be changed.
        If e.Column.ColumnName.ToLower = "username" AndAlso e.Row("username").ToString = "miroza" Then
            MessageBox.Show(Label2.Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.ProposedValue = "miroza"
        End If
    End Sub

    Private Sub uxGrid1_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles uxGrid1.UserDeletingRow
        ' The row holding the reserved username cannot be deleted from the grid.
        If e.Row.DataBoundItem!username = "miroza" Then
            MessageBox.Show(Label1.Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Cancel = True
        End If
    End Sub

    Private Sub uxGrid1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles uxGrid1.CellContentClick

    End Sub
End Class
