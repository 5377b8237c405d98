Namespace DbMgr
''' <summary>
''' Dialog that lets the user edit the rows of a lookup table through the IDbMgr it is given.
''' </summary>
Public Class FormLkpEditor
    Inherits Form

    Private _db As IDbMgr
    Private _table As DataTable
    Private WithEvents uxGrid As New DataGridView
    Private WithEvents uxOk As New Button
    Private WithEvents uxCancel As New Button

    Public Sub New(db As IDbMgr, tableName As String, title As String)
        _db = db
        Me.Text = title
        Me.ClientSize = New Size(600, 400)
        uxGrid.Dock = DockStyle.Fill
        uxOk.Text = "OK"
        uxCancel.Text = "Cancel"
        uxCancel.DialogResult = DialogResult.Cancel
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 32, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.Add(uxCancel)
        buttons.Controls.Add(uxOk)
        Me.Controls.Add(uxGrid)
        Me.Controls.Add(buttons)
        Me.AcceptButton = uxOk
        Me.CancelButton = uxCancel
        _table = _db.Read("select * from " & tableName)
        uxGrid.DataSource = _table
    End Sub

    ''' <summary>Writes the edited rows back to the table.</summary>
    Public Function Save() As Boolean
        uxGrid.EndEdit()
        If _table.GetChanges Is Nothing Then Return False
        _db.Adapter.Update(_table)
        Return True
    End Function

    Private Sub uxOk_Click(sender As Object, e As EventArgs) Handles uxOk.Click
        Me.DialogResult = If(Save(), DialogResult.OK, DialogResult.Cancel)
    End Sub

    ''' <summary>Shows the editor; True when the table was changed.</summary>
    Public Shared Function Apri(db As IDbMgr, tableName As String, title As String) As Boolean
        Using f As New FormLkpEditor(db, tableName, title)
            Return f.ShowDialog() = DialogResult.OK
        End Using
    End Function
End Class
End Namespace
