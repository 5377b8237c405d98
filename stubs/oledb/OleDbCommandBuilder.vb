' Stand-in for System.Data.OleDb.OleDbCommandBuilder (Jet OLE DB is missing under Mono), compiled
' into DALRITRO off Windows: the commands are written by System.Data's DbCommandBuilder from the
' select command's schema, with the quoting the caller sets and named SQLite parameters.
Namespace Global.System.Data.OleDb

    Friend Class OleDbCommandBuilder
        Inherits Common.DbCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            DataAdapter = adapter
        End Sub

        Protected Overrides Sub ApplyParameterInfo(parameter As Common.DbParameter, row As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return GetParameterName(parameterOrdinal)
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As Common.DbDataAdapter)
            If adapter Is DataAdapter Then
                RemoveHandler CType(adapter, OleDbDataAdapter).RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler CType(adapter, OleDbDataAdapter).RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(sender As Object, e As Common.RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

    End Class

End Namespace
