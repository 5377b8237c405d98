' Stand-in for System.Data.OleDb.OleDbTransaction (Jet OLE DB is missing under Mono), compiled into
' DALRITRO off Windows: a transaction of the SQLite connection behind an OleDbConnection.
Namespace Global.System.Data.OleDb

    Friend Class OleDbTransaction
        Inherits Common.DbTransaction

        Friend ReadOnly Inner As SQLite.SQLiteTransaction
        Private ReadOnly _conn As OleDbConnection

        Friend Sub New(conn As OleDbConnection, inner As SQLite.SQLiteTransaction)
            _conn = conn
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
            Get
                Return _conn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

    End Class

End Namespace
