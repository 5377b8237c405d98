' Stand-in for System.Data.OleDb.OleDbCommand (Jet OLE DB is missing under Mono), compiled into
' DALRITRO off Windows: runs its SQL as written on the SQLite connection behind its OleDbConnection;
' only Jet's @@IDENTITY, which SQLite cannot parse, is read as last_insert_rowid().
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' This class's ConnectionString setter, not a Jet provider, decides what the SQL runs against:
    ''' every command runs on the SQLite connection behind its OleDbConnection.
    ''' </summary>
    Friend Class OleDbCommand
        Inherits Common.DbCommand

        Friend ReadOnly Inner As New SQLite.SQLiteCommand()
        Private _conn As OleDbConnection
        Private _trans As OleDbTransaction

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            DbConnection = connection
        End Sub

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                ' Each read gives a new wrapper around the same SQLite collection, and that
                ' wrapper offers only Add, unlike OleDbCommand, whose Parameters is one full
                ' OleDbParameterCollection.
                Return New OleDbParameterCollection(Inner.Parameters)
            End Get
        End Property

        Public Overrides Property CommandText As String
            Get
                Return Inner.CommandText
            End Get
            Set(value As String)
                ' Reading CommandText back gives the text with @@IDENTITY already replaced, in any
                ' case, unlike OleDbCommand, which returns the text as it was set; @@IDENTITY
                ' followed by a letter, digit or underscore is left unchanged.
                Inner.CommandText = Text.RegularExpressions.Regex.Replace(value, "@@identity\b", "last_insert_rowid()", Text.RegularExpressions.RegexOptions.IgnoreCase)
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return Inner.CommandTimeout
            End Get
            Set(value As Integer)
                Inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return Inner.CommandType
            End Get
            Set(value As CommandType)
                Inner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return Inner.UpdatedRowSource
            End Get
            Set(value As UpdateRowSource)
                Inner.UpdatedRowSource = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return _conn
            End Get
            Set(value As Common.DbConnection)
                _conn = value
                Inner.Connection = If(_conn Is Nothing, Nothing, _conn.Inner)
            End Set
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction
            Get
                Return _trans
            End Get
            Set(value As Common.DbTransaction)
                _trans = value
                Inner.Transaction = If(_trans Is Nothing, Nothing, _trans.Inner)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return Inner.CreateParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Return Inner.ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Inner.ExecuteScalar()
        End Function

        Public Overrides Sub Prepare()
            Inner.Prepare()
        End Sub

        Public Overrides Sub Cancel()
            Inner.Cancel()
        End Sub

    End Class

End Namespace
