' Stand-in for System.Data.OleDb.OleDbParameter and OleDbParameterCollection (Jet OLE DB is missing
' under Mono), compiled into DALRITRO off Windows. A parameter binds by position, as Jet's "?" does,
' through an unnamed SQLite parameter of the matching type.
Namespace Global.System.Data.OleDb

    Friend Class OleDbParameter
        Friend ReadOnly Inner As New SQLite.SQLiteParameter()

        Public Sub New(name As String, type As OleDbType)
            Select Case type
                Case OleDbType.VarWChar : Inner.DbType = DbType.String
                Case OleDbType.Integer : Inner.DbType = DbType.Int32
                Case OleDbType.Date : Inner.DbType = DbType.DateTime
                Case OleDbType.Double : Inner.DbType = DbType.Double
                Case OleDbType.Boolean : Inner.DbType = DbType.Boolean
                Case OleDbType.LongVarBinary : Inner.DbType = DbType.Binary
            End Select
        End Sub

        Public Property Value As Object
            Get
                Return Inner.Value
            End Get
            Set(value As Object)
                Inner.Value = value
            End Set
        End Property
    End Class

    Friend Class OleDbParameterCollection
        Private ReadOnly _inner As SQLite.SQLiteParameterCollection

        Friend Sub New(inner As SQLite.SQLiteParameterCollection)
            _inner = inner
        End Sub

        Public Function Add(parameter As OleDbParameter) As OleDbParameter
            _inner.Add(parameter.Inner)
            Return parameter
        End Function
    End Class

End Namespace
