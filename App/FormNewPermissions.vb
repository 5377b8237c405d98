' Shows and edits one user's permissions as a checked list, working only on the in-memory
' UserManagerDataSet, which the caller must assign through UsersDataSet before calling LoadUser.
' LoadUser fills the list from NewPermissions, shows the user's name and category, and ticks each
' permission whose stored row allows modification. Confirm replaces that user's NewUserPermissions
' rows with one row per listed item. Set-defaults re-ticks the list from NewPermissionsDefaults
' for the category that LoadUser remembered.
Imports obdelia
Public Class FormNewPermissions
    Private _dsUsers As UserManagerDataSet
    Private _username As String
    Private _userLev As Integer

    ''' <summary>
    ''' Pairs a permission id with its text, and ToString supplies the text that the checked list
    ''' displays.
    ''' </summary>
    Private Class ValueItem
        Public Value As Integer
        Public Description As String

        Public Sub New(ByVal value As Integer, ByVal descr As String)
            Me.Value = value
            Me.Description = descr
        End Sub

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Property UsersDataSet() As UserManagerDataSet
        Get
            Return _dsUsers
        End Get
        Set(value As UserManagerDataSet)
            _dsUsers = value
        End Set
    End Property

    Private Sub FormNewPermissions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LoadPermissions()
        Dim row As DataRow

        uxPermissions.Items.Clear()
        For Each row In UsersDataSet.NewPermissions.Rows
            uxPermissions.Items.Add(New ValueItem(CInt(row("PermID")), CStr(row("PermissionDesc"))), False)
        Next
    End Sub

    Public Sub LoadUser(ByVal username As String)
        Dim selectres() As DataRow
        Dim selectres2() As DataRow
        Dim selectres3() As DataRow
        Dim senr As DataRow
        Dim j As Integer

        LoadPermissions()
        _username = username
        ' Quotes are doubled for the Select filter, so O'Neil becomes 'O''Neil'. Only the first
        ' matching user row is used.
        selectres = _dsUsers.Users.Select("username = '" & Replace(username, "'", "''") & "'")
        uxUser.Text = selectres(0)("Name").ToString()
        selectres2 = _dsUsers.Category.Select("Id = " & selectres(0)("Category"))
        uxUserLevel.Text = selectres2(0)("Name").ToString()
        ' The category is kept so that uxSetDef_Click can look up defaults for it.
        _userLev = CInt(selectres(0)("Category"))

        selectres3 = _dsUsers.NewUserPermissions.Select("username = '" & Replace(username, "'", "''") & "'")
        For Each senr In selectres3
            For j = 0 To uxPermissions.Items.Count - 1
                ' Each stored row is matched to its list entry by PermID. Rows with no matching
                ' item change nothing.
                If CType(uxPermissions.Items(j), ValueItem).Value = senr("PermID") Then
                    If senr("CanModify") Then
                        uxPermissions.SetItemChecked(j, True)
                    Else
                        uxPermissions.SetItemChecked(j, False)
                    End If
                    Exit For
                End If
            Next
        Next
    End Sub

    Private Sub uxConfirm_Click(sender As Object, e As EventArgs) Handles uxConfirm.Click
        Dim selectres3() As DataRow
        Dim srow2 As DataRow
        Dim i As Integer
        Dim nrow As DataRow

        'remove old
        selectres3 = _dsUsers.NewUserPermissions.Select("UserName = '" & Replace(_username, "'", "''") & "'")
        For Each srow2 In selectres3
            srow2.Delete()
        Next
        ' Accepting here removes the deleted rows from the table before the replacements are
        ' added.
        _dsUsers.NewUserPermissions.AcceptChanges()

        For i = 0 To uxPermissions.Items.Count - 1
            ' Every listed permission gets a row. Unticked ones are then turned into read-only
            ' rows, with CanModify False and CanRead True.
            nrow = _dsUsers.NewUserPermissions.AddNewUserPermissionsRow(True, True, CShort(CType(uxPermissions.Items(i), ValueItem).Value), _username)
            If Not uxPermissions.GetItemChecked(i) Then
                nrow("CanModify") = False
                nrow("CanRead") = True
            End If
        Next

        ' Accepting leaves every new row marked Unchanged in the table.
        _dsUsers.NewUserPermissions.AcceptChanges()
    End Sub

    Private Sub uxSetDef_Click(sender As Object, e As EventArgs) Handles uxSetDef.Click
        Dim i As Integer
        Dim selectres() As DataRow
        Dim srow As DataRow
        Dim k As Integer

        ' All ticks are cleared first, so that only the defaults stay ticked.
        For i = 0 To uxPermissions.Items.Count - 1
            uxPermissions.SetItemChecked(i, False)
        Next

        selectres = _dsUsers.NewPermissionsDefaults.Select("CategoryID = " & _userLev)
        For Each srow In selectres
            For k = 0 To uxPermissions.Items.Count - 1
                If CType(uxPermissions.Items(k), ValueItem).Value = srow("PermID") Then
                    ' A default ticks its item only when CanModify is set. Otherwise the item
                    ' stays unticked.
                    If srow("CanModify") Then
                        uxPermissions.SetItemChecked(k, True)
                    Else
                        Exit For
                    End If
                    Exit For
                End If
            Next
        Next

    End Sub
End Class
