' Stand-in for System.Data.OleDb.OleDbConnection (Jet OLE DB is missing under Mono), compiled into
' DALRITRO off Windows. "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=FILE;..." opens FILE as an
' SQLite database through System.Data.SQLite; the Jet password is not used. Jet's LEN, which SQLite
' lacks, is registered with SQLite on every Open.
Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Inherits Common.DbConnection

        Friend ReadOnly Inner As New SQLite.SQLiteConnection()
        Private _connStr As String
        Private _file As String

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connStr
            End Get
            Set(value As String)
                Dim jet As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                ' Only Data Source is kept, with its backslashes turned into the platform's
                ' separator, and every other Jet keyword, the password included, is dropped,
                ' unlike OleDbConnection, which passes the whole string to its provider.
                _file = CStr(jet("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
                Dim sqlite As New Common.DbConnectionStringBuilder
                sqlite("Data Source") = _file
                sqlite("FailIfMissing") = True
                Inner.ConnectionString = sqlite.ConnectionString
                _connStr = value
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _file
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Inner.Open()
            ' LEN is bound again after each Open, so a reopened connection still has it.
            Inner.BindFunction(New SQLite.SQLiteFunctionAttribute("LEN", 1, SQLite.FunctionType.Scalar), New JetLen())
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ' Jet's LEN: the length of the text, Null for Null.
        Private Class JetLen
            Inherits SQLite.SQLiteFunction

            Public Overrides Function Invoke(args() As Object) As Object
                If args(0) Is DBNull.Value Then Return DBNull.Value
                Return CStr(args(0)).Length
            End Function
        End Class

    End Class

End Namespace
