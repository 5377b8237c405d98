' Wraps one OLE DB connection to run SQL reads and writes, with optional transactions and
' positional typed parameters. GetConnection lazily creates and reopens a single shared
' connection, and every read and write goes through it. BeginTrans stores a transaction that each
' later command joins until Commit or Rollback clears it. The parameterized overloads go through
' BuildCommand, which rewrites @-markers into ? placeholders typed by the letter after the @. Each
' Read replaces the shared adapter and command builder. DataModified fires after a write outside a
' transaction, or on Commit, when RaiseEvents is on.
Imports System.Text

Namespace DbMgr

    Public Class OleDbMgr
        Implements IDbMgr

        ''' <summary>
        ''' Shared by every operation and created on first use by GetConnection; Close closes it but
        ''' keeps the object, so a later call reopens it.
        ''' </summary>
        Private _conn As OleDb.OleDbConnection = Nothing

        ''' <summary>
        ''' While set, every new command joins this transaction and auto-close is skipped, because
        ''' the transaction belongs to the open connection.
        ''' </summary>
        Private _trans As OleDb.OleDbTransaction = Nothing

        Private _connStr As String
        ''' <summary>
        ''' Replaced on each Read, so Adapter and CommandBuilder always refer to the most recent
        ''' query.
        ''' </summary>
        Private _adapter As OleDb.OleDbDataAdapter
        Private _builder As OleDb.OleDbCommandBuilder
        Private _logActivity As Boolean
        Private _raiseEvents As Boolean = True

        ''' <summary>
        ''' In seconds; applied only to commands built by BuildCommand, not to the raw-SQL Read and
        ''' Write overloads.
        ''' </summary>
        Private _timeout As Integer = 30

        Dim _scaffhold As Scaffhold
        ''' <summary>
        ''' False by default, so the connection stays open across calls until Close is called.
        ''' </summary>
        Private _autoCloseConnection As Boolean = False

        Sub New(connStr As String)
            _connStr = connStr
        End Sub

        ''' <summary>
        ''' Reopens a connection that auto-close or Close has shut, so callers never need to open it
        ''' themselves.
        ''' </summary>
        Private Function GetConnection() As OleDb.OleDbConnection

            If _conn Is Nothing Then _conn = New OleDb.OleDbConnection(_connStr)
            If _conn.State <> ConnectionState.Open Then
                _conn.Open()
            End If

            Return _conn

        End Function

        ''' <summary>
        ''' The transaction is bound to the shared connection; no check is made for one already
        ''' pending, and the field is simply overwritten.
        ''' </summary>
        Public Sub BeginTrans() Implements IDbMgr.BeginTrans
            _trans = GetConnection.BeginTransaction
        End Sub

        ''' <summary>
        ''' DataModified fires once here for the whole transaction, because Write suppresses it
        ''' while a transaction is pending.
        ''' </summary>
        Public Sub Commit() Implements IDbMgr.Commit
            If _trans IsNot Nothing Then
                _trans.Commit()
                _trans = Nothing
                If _raiseEvents Then
                    RaiseEvent DataModified()
                End If
            End If
        End Sub

        ''' <summary>
        ''' Rollback raises no DataModified event, since nothing was kept.
        ''' </summary>
        Public Sub Rollback() Implements IDbMgr.Rollback
            If _trans IsNot Nothing Then
                _trans.Rollback()
                _trans = Nothing
            End If
        End Sub

        ''' <summary>
        ''' Runs the SQL text as given, with no parameter substitution; embed values with Quote.
        ''' </summary>
        Public Function Read(sql As String) As DataTable Implements IDbMgr.Read

            Dim conn = GetConnection()

            Dim cmd As New OleDb.OleDbCommand(sql, conn)

            If _trans IsNot Nothing Then cmd.Transaction = _trans

            _adapter = New OleDb.OleDbDataAdapter(cmd)
            ' Attaches a builder so the adapter can produce insert, update and delete commands for
            ' the filled table.
            MakeCommandBuilder()

            Dim dt As New DataTable

            _adapter.Fill(dt)

            If AutoCloseConnection AndAlso _trans Is Nothing Then conn.Close()

            Return dt

        End Function

        Private Function BuildCommand(sql As String, params() As Object) As OleDb.OleDbCommand

            Dim conn = GetConnection()

            Dim sb As New System.Text.StringBuilder

            Dim p As New List(Of String)

            Dim i As Integer = 0

            Do While i < sql.Length
                Dim currChar As Char = sql.Substring(i, 1)

                If currChar = "@" Then
                    ' An @ as the last character makes Substring throw, because there is no code
                    ' letter after it.
                    p.Add(sql.Substring(i + 1, 1))
                    sb.Append("?")
                    i = i + 2
                Else
                    sb.Append(currChar)
                    i = i + 1
                End If

            Loop

            ' Checked before the command exists: the markers and the arguments must match one to
            ' one, or an exception is thrown.
            If p.Count <> params.Length Then
                Throw New Exception("Il numero di parametri della query non coincide con il numero di argomenti specificato.")
            End If

            Dim cmd As New OleDb.OleDbCommand(sb.ToString, conn)

            ' The names @P1, @P2 are labels only; OLE DB binds ? placeholders by position, so
            ' argument order must match marker order.
            For i = 0 To params.Length - 1
                ' ToLower makes @S and @s equivalent; Case Else adds no parameter for an
                ' unrecognized letter.
                Select Case p(i).ToLower()
                    Case "s"
                        ' stringa
                        If params(i) Is Nothing Then
                            ' Nothing becomes DBNull so the provider sends NULL instead of
                            ' failing.
                            params(i) = DBNull.Value
                        End If
                        cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.VarWChar)).Value = params(i)

                    Case "n"
                        ' numero
                        If IsNumeric(params(i)) Then
                            cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Integer)).Value = params(i)
                        Else
                            cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Integer)).Value = DBNull.Value
                        End If

                    Case "d"
                        ' data
                        If IsDate(params(i)) Then
                            cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Date)).Value = params(i)
                        Else
                            cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Date)).Value = DBNull.Value
                        End If

                    Case "r"
                        ' valuta
                        Dim x As Object = ParseDecimal(Convert.ToString(params(i)))

                        If IsNumeric(x) Then
                            cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Double)).Value = x
                        Else
                            cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Double)).Value = DBNull.Value
                        End If

                    Case "b"
                        ' booleano
                        cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Boolean)).Value = params(i)

                    Case "x"
                        ' array di byte
                        cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.LongVarBinary)).Value = params(i)

                    Case "m"
                        ' valuta
                        Dim x As Object = ParseDecimal(Convert.ToString(params(i)))

                        If IsNumeric(x) Then
                            cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Currency)).Value = x
                        Else
                            cmd.Parameters.Add(New OleDb.OleDbParameter("@P" & i + 1, OleDb.OleDbType.Currency)).Value = DBNull.Value
                        End If

                    Case Else
                End Select
            Next

            ' Joins the pending transaction so the command runs inside it.
            If _trans IsNot Nothing Then cmd.Transaction = _trans

            cmd.CommandTimeout = _timeout

            Return cmd

        End Function

        ''' <summary>
        ''' Scans from right to left, keeping digits. The first non-digit it meets becomes the
        ''' culture's currency decimal separator, and any further ones are dropped. A minus sign
        ''' survives only at index 0. With a "." culture, "1,234.50" gives "1234.50"; with a ","
        ''' culture, "1.234,50" gives "1234,50".
        ''' </summary>
        Public Function ParseDecimal(value As String) As String Implements IDbMgr.ParseDecimal

            Dim cr As String = Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator
            Dim sep As Boolean = False

            Dim n As New System.Text.StringBuilder

            For i As Integer = value.Length - 1 To 0 Step -1

                Dim currChar As String = value.Substring(i, 1)

                If IsNumeric(currChar) Then
                    n.Insert(0, currChar)
                Else
                    If currChar = "-" And i = 0 Then
                        n.Insert(0, currChar)
                    ElseIf sep Then
                        ' skip - accetto un solo separatore decimale
                    Else
                        n.Insert(0, cr)
                        sep = True
                    End If
                End If
            Next

            Return n.ToString

        End Function

        ''' <summary>
        ''' Same flow as the raw Read, but the command comes from BuildCommand, so it has typed
        ''' parameters, the transaction and the timeout.
        ''' </summary>
        Public Function Read(sql As String, ParamArray params() As Object) As DataTable Implements IDbMgr.Read

            Dim cmd = BuildCommand(sql, params)

            _adapter = New OleDb.OleDbDataAdapter(cmd)
            MakeCommandBuilder()

            Dim dt As New DataTable

            _adapter.Fill(dt)

            If AutoCloseConnection AndAlso _trans Is Nothing Then cmd.Connection.Close()

            Return dt

        End Function

        ''' <summary>
        ''' Returns the first row, or Nothing when the query matches no rows; any extra rows are
        ''' ignored.
        ''' </summary>
        Public Function ReadSingleRow(sql As String, ParamArray params() As Object) As DataRow Implements IDbMgr.ReadSingleRow
            Dim dt = [Read](sql, params)
            If dt.Rows.Count = 0 Then
                Return Nothing
            Else
                Return dt.Rows(0)
            End If
        End Function

        ''' <summary>
        ''' Brackets quote names that contain spaces or reserved words. SetAllValues writes every
        ''' column in updates. OverwriteChanges matches rows by key only, so the last writer wins.
        ''' </summary>
        Private Sub MakeCommandBuilder()
            _builder = New OleDb.OleDbCommandBuilder(_adapter)
            _builder.QuotePrefix = "["
            _builder.QuoteSuffix = "]"
            _builder.SetAllValues = True
            _builder.ConflictOption = ConflictOption.OverwriteChanges
        End Sub

        ''' <summary>
        ''' Returns Nothing when there are no rows, but DBNull when the first cell holds NULL; Nz
        ''' collapses both cases.
        ''' </summary>
        Public Function ReadScalar(sql As String, ParamArray params() As Object) As Object Implements IDbMgr.ReadScalar

            Dim dt = [Read](sql, params)
            If dt.Rows.Count = 0 Then
                Return Nothing
            Else
                Return dt.Rows(0)(0)
            End If

        End Function

        Public Function Write(sql As String) As Integer Implements IDbMgr.Write

            Dim conn = GetConnection()

            Dim cmd As New OleDb.OleDbCommand(sql, conn)

            If _trans IsNot Nothing Then cmd.Transaction = _trans

            Dim n = cmd.ExecuteNonQuery()

            ' Inside a transaction no event fires here; Commit raises it once at the end.
            If _trans Is Nothing Then
                If _raiseEvents Then
                    RaiseEvent DataModified()
                End If
            End If

            ' After an insert the connection stays open, so GetLastId reads the identity of this session.
            If Not sql.ToUpper.StartsWith("INSERT") AndAlso AutoCloseConnection AndAlso _trans Is Nothing Then conn.Close()

            Return n
        End Function

        Public Function Write(sql As String, ParamArray params() As Object) As Integer Implements IDbMgr.Write

            Dim cmd = BuildCommand(sql, params)
            Dim n = cmd.ExecuteNonQuery()

            If _trans Is Nothing Then
                If _raiseEvents Then
                    RaiseEvent DataModified()
                End If
            End If

            ' Same rule as the raw overload: an INSERT keeps the connection open so that GetLastId
            ' can follow it.
            If Not sql.ToUpper.StartsWith("INSERT") AndAlso AutoCloseConnection AndAlso _trans Is Nothing Then cmd.Connection.Close()

            Return n

        End Function


        Public Function GetLastId() As Integer Implements IDbMgr.GetLastId

            Return [Read]("select @@Identity").Rows(0)(0)

        End Function

        ''' <summary>
        ''' Doubles single quotes so the text can sit inside a '...' literal; the caller adds the
        ''' surrounding quotes.
        ''' </summary>
        Public Function Quote(value As Object) As String Implements IDbMgr.Quote
            ' effettua il quote del valore per poterlo inserire in query o gestire con VB
            Return value.ToString.Replace("'", "''")
        End Function

        ''' <summary>
        ''' Returns a literal ready for SQL text, or NULL when the value does not fit the type code
        ''' or the code is unknown. "s" is escaped but not enclosed in quotes. "n" goes through
        ''' CLng, so 2.5 becomes 2 and 3.5 becomes 4. "r" uses the invariant culture, so the decimal
        ''' mark is always ".".
        ''' </summary>
        Public Function Quote(value As Object, tipo As String) As String Implements IDbMgr.Quote
            ' effettua il quote del valore per poterlo inserire in query o gestire con VB
            Dim s As String = "NULL"

            Select Case tipo
                Case "s"
                    s = value.ToString.Replace("'", "''")

                Case "d"
                    If IsDate(value) Then
                        ' Dates use the #...# literal form with the time part dropped.
                        s = "#" & Format(CDate(value), "MM/dd/yyyy") & "#"
                    End If

                Case "n"
                    If IsNumeric(value) Then
                        s = CLng(value).ToString
                    End If

                Case "r"
                    If IsNumeric(value) Then
                        s = CDbl(value).ToString(System.Globalization.CultureInfo.InvariantCulture)
                    End If

                Case "b"
                    Dim b As Boolean
                    ' The value is converted to text for TryParse, so only "true" or "false", in
                    ' any case, produce a literal.
                    If Boolean.TryParse(value, b) Then
                        s = IIf(b, "TRUE", "FALSE")
                    End If

            End Select

            Return s
        End Function

        ReadOnly Property Adapter As System.Data.Common.DbDataAdapter Implements IDbMgr.Adapter
            Get
                Return _adapter
            End Get
        End Property

        ReadOnly Property CommandBuilder As System.Data.Common.DbCommandBuilder Implements IDbMgr.CommandBuilder
            Get
                Return _builder
            End Get
        End Property

        Public Property LogActivity As Boolean Implements IDbMgr.LogActivity
            Get
                Return _logActivity
            End Get
            Set(value As Boolean)
                _logActivity = value
            End Set
        End Property

        Public Sub CloseKey() Implements IDbMgr.CloseKey
            Throw New Exception("Not implemented")
        End Sub

        Public Sub OpenKey(keyName As String, password As String) Implements IDbMgr.OpenKey
            Throw New Exception("Not implemented")
        End Sub

        Public Property UseEncryption As Boolean Implements IDbMgr.UseEncryption
            Get
                Throw New Exception("Not implemented")
            End Get
            Set(value As Boolean)
                Throw New Exception("Not implemented")
            End Set
        End Property

        Public Property RaiseEvents As Boolean Implements IDbMgr.RaiseEvents
            Get
                Return _raiseEvents
            End Get
            Set(value As Boolean)
                _raiseEvents = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing until the first operation has opened a connection.
        ''' </summary>
        ReadOnly Property Connection As System.Data.Common.DbConnection Implements IDbMgr.Connection
            Get
                Return _conn
            End Get
        End Property

        ReadOnly Property Transaction As System.Data.Common.DbTransaction Implements IDbMgr.Transaction
            Get
                Return _trans
            End Get
        End Property


        Public Property Timeout As Integer Implements IDbMgr.Timeout
            Get
                Return _timeout
            End Get
            Set(value As Integer)
                _timeout = value
            End Set
        End Property

        Public Function ExecSP(sql As String, ParamArray params() As Object) As Integer Implements IDbMgr.ExecSP
            Throw New Exception("Non implementato")
        End Function

        Public Function ExecSP2(sql As String, ParamArray params() As Object) As DataTable Implements IDbMgr.ExecSP2
            Throw New Exception("Non implementato")
        End Function

        Property AutoCloseConnection As Boolean Implements IDbMgr.AutoCloseConnection
            Get
                Return _autoCloseConnection
            End Get
            Set(value As Boolean)
                _autoCloseConnection = value
            End Set
        End Property

        ''' <summary>
        ''' Adds SELECT [expression] FROM when the domain is not already a query. Criteria are
        ''' appended only if the text contains no "where" at all. For example
        ''' ("Nome","Clienti","Id=5") runs "SELECT [Nome] FROM Clienti where Id=5" and returns the
        ''' first cell, or Nothing when no row matches.
        ''' </summary>
        Public Function DLookup(espressione As String, dominio As String, Optional criteri As String = "") As Object Implements IDbMgr.DLookup

            If Not dominio.Trim.ToLower.StartsWith("select") Then dominio = "SELECT [" + espressione + "] FROM " + dominio
            If Not dominio.ToLower.Contains("where") AndAlso criteri <> "" Then dominio += " where " + criteri

            Dim dt = [Read](dominio)

            If dt.Rows.Count = 0 Then
                Return Nothing
            Else
                Return dt.Rows(0)(0)
            End If

        End Function

        ''' <summary>
        ''' Treats Nothing and DBNull alike, returning the fallback, which is an empty string by
        ''' default.
        ''' </summary>
        Public Function Nz(valore As Object, Optional valoreSeNull As Object = "") As Object Implements IDbMgr.Nz
            If valore Is Nothing Then
                Return valoreSeNull
            ElseIf valore Is DBNull.Value Then
                Return valoreSeNull
            Else
                Return valore
            End If
        End Function

        Public Event DataModified() Implements IDbMgr.DataModified

        ''' <summary>
        ''' Created on first access with this manager passed in, and the same instance is returned
        ''' on every later access.
        ''' </summary>
        Public ReadOnly Property Scaffhold As Scaffhold Implements IDbMgr.Scaffhold
            Get
                If _scaffhold Is Nothing Then _scaffhold = New Scaffhold(Me)
                Return _scaffhold
            End Get
        End Property

        Public Sub Close() Implements IDbMgr.Close
            If Not _conn Is Nothing Then _conn.Close()
        End Sub

    End Class

End Namespace
