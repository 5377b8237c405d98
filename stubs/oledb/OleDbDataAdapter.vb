' Stand-in for System.Data.OleDb.OleDbDataAdapter (Jet OLE DB is missing under Mono), compiled into
' DALRITRO off Windows: fills from its OleDbCommand, and raises RowUpdating so that an
' OleDbCommandBuilder can write the commands Update needs.
Namespace Global.System.Data.OleDb

    Friend Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Event RowUpdating As EventHandler(Of Common.RowUpdatingEventArgs)

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Protected Overrides Sub OnRowUpdating(value As Common.RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub

    End Class

End Namespace
