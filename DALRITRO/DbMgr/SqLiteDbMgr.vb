Imports System.Data.Common
Imports System.Data.SQLite
Imports System.Web

Namespace DbMgr
Public Class SqLiteDbMgr
    Implements IDbMgr

    ''' <summary>
    ''' Shared by every call. GetConnection creates it on first use and reopens it once it is
    ''' closed, so Close and AutoCloseConnection end the session but keep the object.
    ''' </summary>
    Private _conn As SQLiteConnection = Nothing
    ''' <summary>
    ''' Set from BeginTrans until Commit or Rollback. While it is set, every built command joins it,
    ''' DataModified waits for Commit, and auto-close is skipped so the transaction is not cut off.
    ''' </summary>
    Private _trans As SQLiteTransaction = Nothing
    Private _connStr As String
    ''' <summary>
    ''' Replaced on every Read, together with _builder, so Adapter and CommandBuilder always belong
    ''' to the most recent query and the caller can Update the table it returned.
    ''' </summary>
    Private _adapter As SQLiteDataAdapter
    Private _builder As SQLiteCommandBuilder
    Private _logActivity As Boolean = False
    ''' <summary>
    ''' Set only by OpenKey and used by the marker rewriting to name the key inside EncryptByKey.
    ''' </summary>
    Private _keyName As String
    ''' <summary>
    ''' Chooses whether "$$" and "^field^" markers are wrapped in encrypt or decrypt expressions or
    ''' left as plain parameters and column names.
    ''' </summary>
    Private _useEncryption As Boolean
    Private _raiseEvents As Boolean = True
    ''' <summary>
    ''' Seconds, applied only to commands made by BuildCommand and BuildCommandSP; the command built
    ''' inside Write(sql) keeps the provider default.
    ''' </summary>
    Private _timeout As Integer = 30
    ''' <summary>
    ''' Created on first access of the Scaffhold property and reused after that.
    ''' </summary>
    Private _scaffhold As Scaffhold
    Private _autoCloseConnection As Boolean = False

    Public Event DataModified As IDbMgr.DataModifiedEventHandler Implements IDbMgr.DataModified

    Public Sub New(connStr As String)
        _connStr = connStr
    End Sub

    ''' <summary>
    ''' Reuses the single _conn and reopens it whenever its state is not Open, so a connection
    ''' closed by auto-close works again on the next call with no extra step.
    ''' </summary>
    Private Function GetConnection() As SQLiteConnection
        If _conn Is Nothing Then
            _conn = New SQLiteConnection(_connStr)
        End If
        If _conn.State <> ConnectionState.Open Then
            _conn.Open()
        End If
        Return _conn
    End Function

    ''' <summary>
    ''' Opens the connection if needed and stores the transaction in _trans, where every later
    ''' command picks it up until Commit or Rollback.
    ''' </summary>
    Public Sub BeginTrans() Implements IDbMgr.BeginTrans
        _trans = GetConnection.BeginTransaction
    End Sub

    ''' <summary>
    ''' Does nothing when no transaction is open. Writes made inside the transaction raise no event,
    ''' so DataModified fires once here for all of them.
    ''' </summary>
    Public Sub Commit() Implements IDbMgr.Commit
        If Not _trans Is Nothing Then
            _trans.Commit()
            _trans = Nothing
            If _raiseEvents Then
                RaiseEvent DataModified()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Discards the transaction without raising DataModified, because no change was kept.
    ''' </summary>
    Public Sub Rollback() Implements IDbMgr.Rollback
        If Not _trans Is Nothing Then
            _trans.Rollback()
            _trans = Nothing
        End If
    End Sub

    Public Function Read(sql As String) As DataTable Implements IDbMgr.Read
        Dim conn As SQLiteConnection = GetConnection()
        Dim cmd As SQLiteCommand = BuildCommand(sql, Nothing)
        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If
        ' The adapter and its command builder are rebuilt for this query so that Adapter.Update
        ' can later write changes in the returned table back to the database.
        _adapter = New SQLiteDataAdapter(cmd)
        MakeCommandBuilder()
        Dim dt As New DataTable
        _adapter.Fill(dt)

        ' Closes only when no transaction is open, because closing the connection would end the
        ' transaction.
        If AutoCloseConnection Then
            If _trans Is Nothing Then
                conn.Close()
            End If
        End If
        Return dt
    End Function

    Private Function BuildCommand(sql As String, params() As Object) As SQLiteCommand
        'Definita procedura alternativa per le Stored Procedure
        'BuildCommandSP

        Dim whereToken As Boolean = False
        Dim conn As SQLiteConnection = GetConnection()
        Dim sb As New System.Text.StringBuilder
        Dim paramTypes As New List(Of String)
        Dim i As Integer = 0
        Dim cmd As SQLiteCommand
        ' Like with "*" wildcards matches any SQL that contains this text. Such SQL is copied
        ' unchanged, so it gets no TOP translation and no marker rewriting.
        If sql Like "*select last_insert_rowid();*" Then
            sb.Append(sql)
        Else
            ' Turns TOP into LIMIT. "select top 5 name from t" loses "top 5", and then the second
            ' regex takes the second word of two or more letters as the sort column, giving
            ' "select  name from t ORDER BY name LIMIT 5". When the query already has an ORDER BY,
            ' only the LIMIT is added.
            If sql.ToLower Like "*select top*" Then
                Dim pattern As String = "(top)\s+(\d+)"
                Dim rgx As Object = New System.Text.RegularExpressions.Regex(pattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                Dim limite As String = rgx.Match(sql).Groups(2).Value
                ' When no digits follow TOP, the first regex finds nothing, so the limit falls
                ' back to 1.
                If limite = "" Then limite = "1"
                sql = rgx.Replace(sql, "")
                pattern = ".*?(?:[a-z][a-z]+).*?((?:[a-z][a-z]+))"
                rgx = New System.Text.RegularExpressions.Regex(pattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                Dim m As Object = rgx.Match(sql)
                ' If no second word is found, TOP has still been removed but no LIMIT is added.
                If m.Success Then
                    If sql.ToLower.Contains("order by") Then
                        sql = sql & " LIMIT " & limite
                    Else
                        sql = sql & " ORDER BY " & m.Groups(1).Value & " LIMIT " & limite
                    End If
                End If
            End If
            Do While i < sql.Length
                Select Case sql.Substring(i, 1)
                    ' The character after "@" is taken as the type letter. Both characters are
                    ' skipped, and the parameter number is the count of markers seen so far.
                    Case "@"
                        paramTypes.Add(sql.Substring(i + 1, 1))
                        sb.Append("@P").Append(paramTypes.Count)
                        i += 2
                    Case "$"
                        ' Only a doubled "$" is a marker, read as a string parameter; a single "$"
                        ' is copied as ordinary text.
                        If sql.Substring(i + 1).StartsWith("$") Then
                            paramTypes.Add("s")
                            If _useEncryption Then
                                ' With encryption on, the parameter is wrapped in EncryptByKey
                                ' using the key name recorded by OpenKey.
                                sb.Append("EncryptByKey(Key_GUID('" & _keyName & "'), @P" & CStr(paramTypes.Count) & ")")
                            Else
                                sb.Append("@P").Append(paramTypes.Count)
                            End If
                            i += 2
                        Else
                            sb.Append(sql.Chars(i))
                            i += 1
                        End If
                    Case "^" 'Trasparente di encryption
                        ' The text between this caret and the next one is split on ":" into a
                        ' field name and an optional type to convert to.
                        Dim posFineNomeCampo As Integer = sql.IndexOf("^", i + 1)
                        Dim nomeCampo As String = sql.Substring(i + 1, posFineNomeCampo - i - 1)
                        Dim parti() As String = nomeCampo.Split(":")
                        If parti.Length = 1 Then
                            If _useEncryption Then
                                sb.Append("CONVERT(varchar, DecryptByKey(" & parti(0) & "))")
                                ' The AS alias is added only before the scan reaches WHERE, so
                                ' columns in the select list keep their names while conditions use
                                ' the bare expression.
                                If Not whereToken Then 'perché il campo viene aliasato?
                                    sb.Append(" AS " & parti(0))
                                End If
                            Else
                                sb.Append(parti(0))
                            End If
                        ElseIf parti.Length = 2 Then
                            If _useEncryption Then
                                sb.Append("CONVERT(" & parti(1) & ", CONVERT(varchar, DecryptByKey(" & parti(0) & ")))")
                                If Not whereToken Then 'perché il campo viene aliasato?
                                    sb.Append(" AS " & parti(0))
                                End If
                            Else
                                sb.Append(parti(0))
                            End If
                        End If
                        ' Scanning resumes after the closing caret. A marker with more than one
                        ' ":" falls into neither branch and emits nothing.
                        i = posFineNomeCampo + 1
                    Case Else
                        ' Once any position starting with "WHERE" in any case is reached, every
                        ' later "^" marker is emitted without an alias.
                        If sql.Substring(i).ToUpper.StartsWith("WHERE") Then
                            whereToken = True
                        End If
                        sb.Append(sql.Chars(i))
                        i += 1
                End Select
            Loop
        End If

        cmd = New SQLiteCommand(sb.ToString, conn)

        'Inserimento parametri
        If Not params Is Nothing Then
            ' This check runs only when values are given; a marker count that differs from the
            ' number of values throws.
            If paramTypes.Count <> params.Length Then
                Throw New Exception("Il numero di parametri della query non coincide con il numero di argomenti specificato.")
            End If
            ' Values are bound by position: the i-th value goes to @P(i+1), with the type from the
            ' i-th marker. A letter with no Case below binds nothing.
            For i = 0 To params.Length - 1
                Select Case paramTypes(i).ToLower
                    Case "s" 'stringa
                        ' Nothing is replaced by DBNull inside the caller's own array before
                        ' binding.
                        If params(i) Is Nothing Then
                            params(i) = DBNull.Value
                        End If
                        cmd.Parameters.Add("@P" & CStr(i + 1), DbType.String).Value = params(i)
                    Case "n" 'numero
                        ' A value that is not numeric becomes NULL. CInt rounds fractions to the
                        ' nearest even number, so 2.5 gives 2 and 3.5 gives 4.
                        If IsNumeric(params(i)) Then
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Int32).Value = CInt(params(i))
                        Else
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Int32).Value = DBNull.Value
                        End If
                    Case "d" 'data
                        If IsDate(params(i)) Then
                            ' A date not later than SqlDateTime.MinValue, such as an unset Date,
                            ' is stored as NULL, and so is anything that is not a date.
                            If CDate(params(i)) > SqlTypes.SqlDateTime.MinValue.Value Then
                                cmd.Parameters.Add("@P" & CStr(i + 1), DbType.DateTime).Value = params(i)
                            Else
                                cmd.Parameters.Add("@P" & CStr(i + 1), DbType.DateTime).Value = DBNull.Value
                            End If
                        Else
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.DateTime).Value = DBNull.Value
                        End If
                    Case "r" 'reale
                        ' The text is first normalised by ParseDecimal. The normalised string is
                        ' bound when it is numeric; otherwise NULL is bound.
                        Dim val As Object = ParseDecimal(Convert.ToString(params(i)))
                        If IsNumeric(val) Then
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Single).Value = val
                        Else
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Single).Value = DBNull.Value
                        End If
                    Case "b" 'boolean
                        ' CBool of Nothing is False, so a missing value is stored as 0. Text that
                        ' cannot convert to Boolean throws.
                        cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Boolean).Value = IIf(CBool(params(i)), 1, 0)
                    Case "x" 'byte array
                        cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Binary).Value = params(i)
                    ' Uses the same ParseDecimal normalising as "r" but binds as Decimal.
                    Case "m" 'decimal
                        Dim val As Object = ParseDecimal(Convert.ToString(params(i)))
                        If IsNumeric(val) Then
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Decimal).Value = val
                        Else
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Decimal).Value = DBNull.Value
                        End If
                End Select
            Next
        End If

        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If

        cmd.CommandTimeout = _timeout
        Return cmd
    End Function

    ''' <summary>
    ''' Reads the text from right to left. It keeps digits and a minus sign in the first position,
    ''' and turns the rightmost other character into the culture's currency decimal separator. Every
    ''' other non-digit is dropped. With "," as separator, "1.234,56" and "1,234.56" both give
    ''' "1234,56", and an empty string gives "".
    ''' </summary>
    Public Function ParseDecimal(value As String) As String Implements IDbMgr.ParseDecimal
        Dim separatore As String = System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator
        Dim trovatoSeparatore As Boolean = False
        Dim sb As New System.Text.StringBuilder
        For i As Integer = value.Length - 1 To 0 Step -1
            Dim currChar As String = value.Substring(i, 1)
            If IsNumeric(currChar) Then
                sb.Insert(0, currChar)
            Else
                If currChar = "-" And i = 0 Then
                    sb.Insert(0, currChar)
                Else
                    If Not trovatoSeparatore Then
                        sb.Insert(0, separatore)
                        trovatoSeparatore = True
                    End If
                End If
            End If
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Same as Read(sql), except that the values are bound and checked against the marker count,
    ''' and the transaction is attached by BuildCommand.
    ''' </summary>
    Public Function Read(sql As String, ParamArray params() As Object) As DataTable Implements IDbMgr.Read
        Dim cmd As SQLiteCommand = BuildCommand(sql, params)

        _adapter = New SQLiteDataAdapter(cmd)
        MakeCommandBuilder()
        Dim dt As New DataTable
        _adapter.Fill(dt)

        If AutoCloseConnection Then
            If _trans Is Nothing Then
                cmd.Connection.Close()
            End If
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Returns the first row, or Nothing when there are no rows; any further rows are ignored.
    ''' </summary>
    Public Function ReadSingleRow(sql As String, ParamArray params() As Object) As DataRow Implements IDbMgr.ReadSingleRow
        Dim dt As DataTable = Read(sql, params)
        If dt.Rows.Count = 0 Then
            Return Nothing
        End If
        Return dt.Rows(0)
    End Function

    ''' <summary>
    ''' The builder generates the insert, update and delete commands that Adapter.Update uses.
    ''' Identifiers are quoted in brackets, updates set every column, and OverwriteChanges limits
    ''' the WHERE of updates and deletes to primary key columns.
    ''' </summary>
    Private Sub MakeCommandBuilder()
        _builder = New SQLiteCommandBuilder(_adapter)
        _builder.QuotePrefix = "["
        _builder.QuoteSuffix = "]"
        _builder.SetAllValues = True
        _builder.ConflictOption = ConflictOption.OverwriteChanges
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row, or Nothing when there are no rows. A database
    ''' NULL comes back as DBNull, not Nothing.
    ''' </summary>
    Public Function ReadScalar(sql As String, ParamArray params() As Object) As Object Implements IDbMgr.ReadScalar
        Dim dt As DataTable = Read(sql, params)
        If dt.Rows.Count = 0 Then
            Return Nothing
        End If
        Return dt.Rows(0)(0)
    End Function

    ''' <summary>
    ''' The text is run exactly as given: no marker rewriting and no timeout. The statement is
    ''' logged before it runs.
    ''' </summary>
    Public Function Write(sql As String) As Integer Implements IDbMgr.Write
        DoLog("SQL: " & sql)
        Dim conn As SQLiteConnection = GetConnection()
        Dim cmd As New SQLiteCommand(sql, conn)

        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If
        Dim n As Integer = cmd.ExecuteNonQuery()
        ' Inside a transaction the event is left to Commit.
        If _trans Is Nothing Then
            If _raiseEvents Then
                RaiseEvent DataModified()
            End If
        End If
        ' Statements that start with INSERT keep the connection open, because last_insert_rowid in
        ' GetLastId is tracked per connection. Leading spaces defeat this check.
        If Not sql.ToUpper.StartsWith("INSERT") AndAlso AutoCloseConnection Then
            If _trans Is Nothing Then
                conn.Close()
            End If
        End If
        Return n
    End Function

    ''' <summary>
    ''' Logs the SQL followed by the values joined with "|", with Nothing written as an empty entry.
    ''' Then it binds the values through BuildCommand and runs the statement.
    ''' </summary>
    Public Function Write(sql As String, ParamArray params() As Object) As Integer Implements IDbMgr.Write
        Dim logStr As String = "SQL: """ & sql & """   Params:"
        For i As Integer = 0 To params.Length - 1
            If i > 0 Then
                logStr &= "|"
            End If
            If params(i) Is Nothing Then
                logStr &= ""
            Else
                logStr &= params(i).ToString()
            End If
        Next
        DoLog(logStr)

        Dim cmd As SQLiteCommand = BuildCommand(sql, params)
        Dim n As Integer = cmd.ExecuteNonQuery

        If _trans Is Nothing Then
            If _raiseEvents Then
                RaiseEvent DataModified()
            End If
        End If
        If Not sql.ToUpper.StartsWith("INSERT") AndAlso AutoCloseConnection Then
            If _trans Is Nothing Then
                cmd.Connection.Close()
            End If
        End If
        Return n
    End Function

    ''' <summary>
    ''' Returns at once when logging is off, or when the text mentions tab_Log, so statements on the
    ''' log table are not themselves logged.
    ''' </summary>
    Private Sub DoLog(logStr As String)
        If Not _logActivity Then Exit Sub
        If logStr.Contains("tab_Log") Then
            Exit Sub
        End If

        'gestire il contesto di esecuzione
        Dim user As String = ""
        ' The Windows user name is used first and is replaced by the session user's UserName when
        ' the code runs inside a web request that has a logged-in user.
        If Not My.User Is Nothing Then 'Win app
            user = My.User.Name
        End If
        If Not HttpContext.Current Is Nothing Then
            If Not HttpContext.Current.Session("User") Is Nothing Then
                user = HttpContext.Current.Session("User")("UserName").ToString
            End If
        End If

        Dim conn As SQLiteConnection = GetConnection()
        ' Parameters are matched by name, so their order here does not matter. The insert joins
        ' the open transaction, so a rollback also removes the log row.
        Dim cmd As New SQLiteCommand("insert into tab_Log(Username, Data, Procedura, Testo) values(@P4, @P1, @P2, @P3)", conn)
        cmd.Parameters.Add(New SQLiteParameter("P4", DbType.String) With {.Value = user})
        cmd.Parameters.Add(New SQLiteParameter("P1", DbType.DateTime) With {.Value = Now})
        cmd.Parameters.Add(New SQLiteParameter("P2", DbType.String) With {.Value = "DbMgr"})
        cmd.Parameters.Add(New SQLiteParameter("P3", DbType.String) With {.Value = logStr})
        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If

        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The query text matches the verbatim branch of BuildCommand. It reads the id of the last
    ''' insert made on this same connection, which Write keeps open after an INSERT.
    ''' </summary>
    Public Function GetLastId() As Integer Implements IDbMgr.GetLastId
        Dim dt As DataTable

        dt = Read("select last_insert_rowid();")
        Return CInt(dt.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Only doubles single quotes and adds no surrounding quotes, so the caller places the result
    ''' inside '...'. A Nothing value throws on ToString.
    ''' </summary>
    Public Function Quote(value As Object) As String Implements IDbMgr.Quote
        Dim s As String

        s = value.ToString().Replace("'", "''")
        Return s
    End Function

    ''' <summary>
    ''' Returns the literal text to place in SQL, or "NULL" for an unknown type letter or a value
    ''' that does not convert. Only dates get surrounding quotes.
    ''' </summary>
    Public Function Quote(value As Object, tipo As String) As String Implements IDbMgr.Quote
        Dim s As String = "NULL"
        Select Case tipo
            Case "s" 's=Stringa:  State = SQLiteDbMgr.quote(txtStatoAttuale.Text, "s")
                s = value.ToString().Replace("'", "''")
            Case "d" 'd=Data:     TipoPagamento = SQLiteDbMgr.quote(.CmbTipoPagamento.cboControl.Value,"d")
                If IsDate(value) Then
                    ' For example, a Date value becomes the text 'yyyy-MM-dd' with quotes
                    ' included.
                    s = "'" & Format(CDate(value), "yyyy-MM-dd") & "'"
                End If
            Case "n" 'n=Numero:   Numero = SQLiteDbMgr.quote(txtNumero.Text, "n")
                If IsNumeric(value) Then
                    ' CLng rounds any fractional part away before the number is written.
                    s = CLng(value).ToString
                End If
            Case "r" 'r=Reale:    Totale = SQLiteDbMgr.quote(txtTotale, "r")
                If IsNumeric(value) Then
                    ' Invariant culture makes the decimal separator ".", whatever the thread
                    ' culture is.
                    s = CDbl(value).ToString(System.Globalization.CultureInfo.InvariantCulture) 'importante la virgola decimale
                End If
            Case "b" 'b=Boolean:  Valido = SQLiteDbMgr.quote(chkValido.Value, "b")
                Dim b As Boolean
                ' TryParse accepts only the words True or False in any case, so "1" or "yes" gives
                ' NULL.
                If Boolean.TryParse(CStr(value), b) Then
                    s = CStr(IIf(b, "TRUE", "FALSE"))
                End If
        End Select
        Return s
    End Function

    ''' <summary>
    ''' Nothing until the first Read. After that, it holds the adapter of the latest Read.
    ''' </summary>
    Public ReadOnly Property Adapter As DbDataAdapter Implements IDbMgr.Adapter
        Get
            Return _adapter
        End Get
    End Property

    Public ReadOnly Property CommandBuilder As DbCommandBuilder Implements IDbMgr.CommandBuilder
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

    ''' <summary>
    ''' Has no body, so _keyName and _useEncryption keep the values that OpenKey set.
    ''' </summary>
    Public Sub CloseKey() Implements IDbMgr.CloseKey
    End Sub

    ''' <summary>
    ''' Runs the open statement on the shared connection and, if a transaction is open, inside it.
    ''' The key name and encryption flag are recorded only after the statement succeeds. Quotes in
    ''' the password are doubled, while the key name is inserted as given.
    ''' </summary>
    Public Sub OpenKey(keyName As String, password As String) Implements IDbMgr.OpenKey
        Dim conn As SQLiteConnection = GetConnection()
        Dim cmd As New SQLiteCommand("OPEN SYMMETRIC KEY " & keyName & " DECRYPTION by PASSWORD = '" & Replace(password, "'", "''") & "';", conn)
        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If
        cmd.ExecuteNonQuery()
        _keyName = keyName
        _useEncryption = True
    End Sub

    Public Property UseEncryption As Boolean Implements IDbMgr.UseEncryption
        Get
            Return _useEncryption
        End Get
        Set(value As Boolean)
            _useEncryption = value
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
    ''' Returns the field as it is: Nothing before first use, and possibly closed.
    ''' </summary>
    Public ReadOnly Property Connection As DbConnection Implements IDbMgr.Connection
        Get
            Return _conn
        End Get
    End Property

    Public ReadOnly Property Transaction As DbTransaction Implements IDbMgr.Transaction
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

    Private Function BuildCommandSP(sql As String, params() As Object) As SQLiteCommand
        'Ogni parametro inizia con % e la lettera del data type
        'Il dato null viene passato come nothing
        Dim whereToken As Boolean = False
        Dim conn As SQLiteConnection = GetConnection()
        Dim sb As New System.Text.StringBuilder
        Dim paramTypes As List(Of String) = New List(Of String)
        Dim i As Integer = 0
        Dim cmd As SQLiteCommand
        If sql Like "*@@Identity*" Then
            sb.Append(sql)
        Else
            Do While i < sql.Length
                Select Case sql.Substring(i, 1)
                    Case "%"
                        paramTypes.Add(sql.Substring(i + 1, 1))
                        sb.Append("@P").Append(paramTypes.Count)
                        i += 2
                    Case "$"
                        If sql.Substring(i + 1).StartsWith("$") Then
                            paramTypes.Add("s")
                            If _useEncryption Then
                                sb.Append("EncryptByKey(Key_GUID('" & _keyName & "'), @P" & CStr(paramTypes.Count) & ")")
                            Else
                                sb.Append("@P").Append(paramTypes.Count)
                            End If
                            i += 2
                        Else
                            sb.Append(sql.Chars(i))
                            i += 1
                        End If
                    Case "^" 'Trasparente di encryption
                        Dim posFineNomeCampo As Integer = sql.IndexOf("^", i + 1)
                        Dim nomeCampo As String = sql.Substring(i + 1, posFineNomeCampo - i - 1)
                        Dim parti() As String = nomeCampo.Split(":")
                        If parti.Length = 1 Then
                            If _useEncryption Then
                                sb.Append("CONVERT(varchar, DecryptByKey(" & parti(0) & "))")
                                If Not whereToken Then
                                    sb.Append(" AS " & parti(0))
                                End If
                            Else
                                sb.Append(parti(0))
                            End If
                        ElseIf parti.Length = 2 Then
                            If _useEncryption Then
                                sb.Append("CONVERT(" & parti(1) & ", CONVERT(varchar, DecryptByKey(" & parti(0) & ")))")
                                If Not whereToken Then
                                    sb.Append(" AS " & parti(0))
                                End If
                            Else
                                sb.Append(parti(0))
                            End If
                        End If
                        i = posFineNomeCampo + 1
                    Case Else
                        If sql.Substring(i).ToUpper.StartsWith("WHERE") Then
                            whereToken = True
                        End If
                        sb.Append(sql.Chars(i))
                        i += 1
                End Select
            Loop
        End If
        cmd = New SQLiteCommand(sb.ToString, conn)

        'Inserimento parametri
        If Not params Is Nothing Then
            If paramTypes.Count <> params.Length Then
                Throw New Exception("Il numero di parametri della query non coincide con il numero di argomenti specificato.")
            End If
            For i = 0 To params.Length - 1
                Select Case paramTypes(i).ToLower
                    Case "s" 'stringa
                        If params(i) Is Nothing Then
                            params(i) = DBNull.Value
                        End If
                        cmd.Parameters.Add("@P" & CStr(i + 1), DbType.String).Value = params(i)
                    Case "n" 'numero
                        If IsNumeric(params(i)) Then
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Int32).Value = CInt(params(i))
                        Else
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Int32).Value = DBNull.Value
                        End If
                    Case "d" 'data
                        If IsDate(params(i)) Then
                            If CDate(params(i)) > SqlTypes.SqlDateTime.MinValue.Value Then
                                cmd.Parameters.Add("@P" & CStr(i + 1), DbType.DateTime).Value = params(i)
                            Else
                                cmd.Parameters.Add("@P" & CStr(i + 1), DbType.DateTime).Value = DBNull.Value
                            End If
                        Else
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.DateTime).Value = DBNull.Value
                        End If
                    Case "r" 'reale
                        Dim val As Object = ParseDecimal(Convert.ToString(params(i)))
                        If IsNumeric(val) Then
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Single).Value = val
                        Else
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Single).Value = DBNull.Value
                        End If
                    Case "b" 'boolean
                        cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Boolean).Value = IIf(CBool(params(i)), 1, 0)
                    Case "x" 'byte array
                        cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Binary).Value = params(i)
                    Case "m" 'decimal
                        Dim val As Object = ParseDecimal(Convert.ToString(params(i)))
                        If IsNumeric(val) Then
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Decimal).Value = val
                        Else
                            cmd.Parameters.Add("@P" & CStr(i + 1), DbType.Decimal).Value = DBNull.Value
                        End If
                End Select
            Next
        End If

        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If

        cmd.CommandTimeout = _timeout
        Return cmd
    End Function

    ''' <summary>
    ''' Logs the SQL and values, with Nothing adding nothing to the text, then builds through
    ''' BuildCommandSP. Unlike Write, auto-close here applies to every statement, INSERT included.
    ''' </summary>
    Public Function ExecSP(sql As String, ParamArray params() As Object) As Integer Implements IDbMgr.ExecSP
        'Utilizzare questo metodo per le stored procedures

        Dim logStr As String = "SQL: """ & sql & """   Params:"
        For i As Integer = 0 To params.Length - 1
            If i > 0 Then
                logStr &= "|"
            End If
            logStr &= params(i)
        Next
        DoLog(logStr)

        Dim cmd As SQLiteCommand = BuildCommandSP(sql, params)
        Dim n As Integer = cmd.ExecuteNonQuery()

        If _trans Is Nothing Then
            If _raiseEvents Then
                RaiseEvent DataModified()
            End If
        End If

        If AutoCloseConnection Then
            If _trans Is Nothing Then
                cmd.Connection.Close()
            End If
        End If

        Return n
    End Function

    ''' <summary>
    ''' Returns the reader's rows as a DataTable. DataModified is raised before the rows are loaded,
    ''' and the reader is closed in the Finally block even when loading fails. There is no
    ''' auto-close here.
    ''' </summary>
    Public Function ExecSP2(sql As String, ParamArray params() As Object) As DataTable Implements IDbMgr.ExecSP2
        Dim logStr As String = "SQL: """ & sql & """   Params:"
        For i As Integer = 0 To params.Length - 1
            If i > 0 Then
                logStr &= "|"
            End If
            logStr &= params(i)
        Next
        DoLog(logStr)

        Dim cmd As SQLiteCommand = BuildCommandSP(sql, params)

        'Ottengo un DataReader
        Dim rdr As SQLiteDataReader = cmd.ExecuteReader
        Try

            If _trans Is Nothing Then
                If _raiseEvents Then
                    RaiseEvent DataModified()
                End If
            End If

            Dim dt As New DataTable
            dt.Load(rdr)
            Return dt
        Catch ex As Exception
            Throw ex
        Finally
            rdr.Close()
        End Try
    End Function

    Public Property AutoCloseConnection As Boolean Implements IDbMgr.AutoCloseConnection
        Get
            Return _autoCloseConnection
        End Get
        Set(value As Boolean)
            _autoCloseConnection = value
        End Set
    End Property

    ''' <summary>
    ''' When the domain is not already a SELECT, builds one for the bracketed expression. Criteria
    ''' are added only when the text holds no "where" anywhere. DLookup("Name","Clients","Id=3")
    ''' becomes "SELECT [Name] FROM Clients where Id=3".
    ''' </summary>
    Public Function DLookup(espressione As String, dominio As String, Optional criteri As String = "") As Object _
            Implements IDbMgr.DLookup
        If Not dominio.Trim.ToLower.StartsWith("select") Then
            dominio = "SELECT [" & espressione & "] FROM " & dominio
        End If
        If Not dominio.ToLower.Contains("where") AndAlso criteri <> "" Then
            dominio = dominio & " where " & criteri
        End If
        ' Goes through Read(sql), so markers in the criteria are rewritten but no values are
        ' bound.
        Dim dt As DataTable = Read(dominio)
        If dt.Rows.Count = 0 Then
            Return Nothing
        End If
        Return dt.Rows(0)(0)
    End Function

    ''' <summary>
    ''' Returns the default for both Nothing and DBNull, an empty string unless one is given, and
    ''' any other value unchanged.
    ''' </summary>
    Public Function Nz(valore As Object, Optional valoreSeNull As Object = "") As Object _
            Implements IDbMgr.Nz
        If valore Is Nothing Then
            Return valoreSeNull
        ElseIf valore Is DBNull.Value Then
            Return valoreSeNull
        Else
            Return valore
        End If
    End Function

    ''' <summary>
    ''' Created once, with this manager, and the same instance is returned on every later access.
    ''' </summary>
    Public ReadOnly Property Scaffhold As Scaffhold Implements IDbMgr.Scaffhold
        Get
            If _scaffhold Is Nothing Then
                _scaffhold = New Scaffhold(Me)
            End If
            Return _scaffhold
        End Get
    End Property

    ''' <summary>
    ''' Closes but keeps the connection object, so the next call reopens it through GetConnection.
    ''' </summary>
    Public Sub Close() Implements IDbMgr.Close
        If Not _conn Is Nothing Then _conn.Close()
    End Sub
End Class
End Namespace
