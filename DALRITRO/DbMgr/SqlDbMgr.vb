Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Text

Namespace DbMgr
''' <summary>
''' Keeps one SqlConnection and at most one tracked SqlTransaction, both shared by every call on the
''' instance. Query text uses small placeholder markers that BuildCommand and BuildCommandSP rewrite
''' into numbered, typed SqlParameters. When encryption is on, they also rewrite marked columns into
''' EncryptByKey/DecryptByKey calls.
''' </summary>
Public Class SqlDbMgr
    Implements IDbMgr

    ''' <summary>
    ''' Raised after each Write, ExecSP or ExecSP2 that runs outside a transaction, or once on
    ''' Commit, and only while _raiseEvents is True.
    ''' </summary>
    Event DataModified() Implements IDbMgr.DataModified
    ''' <summary>
    ''' Created on first use by GetConnection and then reused; Close and auto-close only close it,
    ''' so the next GetConnection reopens the same object.
    ''' </summary>
    Private _conn As SqlConnection = Nothing
    ''' <summary>
    ''' Set between BeginTrans and Commit/Rollback. Every command built while it is set is enlisted
    ''' in it, and all auto-close paths are skipped so the transaction is not ended by closing the
    ''' connection.
    ''' </summary>
    Private _trans As SqlTransaction = Nothing
    Private _connStr As String
    ''' <summary>
    ''' Replaced on every Read, so Adapter and CommandBuilder always refer to the most recent read.
    ''' </summary>
    Private _adapter As SqlDataAdapter
    Private _builder As SqlCommandBuilder
    Private _logActivity As Boolean = False
    ''' <summary>
    ''' Set by OpenKey; used inside the EncryptByKey(Key_GUID(...)) text that the $$ placeholder
    ''' produces.
    ''' </summary>
    Private _keyName As String
    ''' <summary>
    ''' When True, $$ placeholders are encrypted and ^column^ markers are decrypted during command
    ''' building.
    ''' </summary>
    Private _useEncryption As Boolean
    Private _raiseEvents As Boolean = True ' Indica se va innescato anche l'evento DataModified
    ''' <summary>
    ''' In seconds; applied only to commands made by BuildCommand and BuildCommandSP, not to those
    ''' created directly in Write(sql), DoLog or OpenKey.
    ''' </summary>
    Private _timeout As Integer = 30
    ''' <summary>
    ''' Built lazily by the Scaffhold property.
    ''' </summary>
    Private _scaffhold As Scaffhold
    Private _autoCloseConnection As Boolean = False ' se True, dopo la lettura chiude la connessione

    Sub New(connStr As String)
        _connStr = connStr
    End Sub

    ''' <summary>
    ''' Lazily creates the connection and opens it whenever it is not in the Open state, so callers
    ''' never need to open it themselves.
    ''' </summary>
    Private Function GetConnection() As SqlConnection
        If _conn Is Nothing Then
            _conn = New SqlConnection(_connStr)
        End If
        If _conn.State <> ConnectionState.Open Then
            _conn.Open()
        End If
        Return _conn
    End Function


    ''' <summary>
    ''' Opens the connection if needed; commands built afterwards pick up _trans until Commit or
    ''' Rollback clears it.
    ''' </summary>
    Public Sub BeginTrans() Implements IDbMgr.BeginTrans
        _trans = GetConnection.BeginTransaction
    End Sub

    ''' <summary>
    ''' Does nothing when no transaction is tracked. Writes inside a transaction do not raise
    ''' DataModified, so the single event for all of them is raised here.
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
    ''' Discards the transaction's changes without raising DataModified.
    ''' </summary>
    Public Sub Rollback() Implements IDbMgr.Rollback
        If Not _trans Is Nothing Then
            _trans.Rollback()
            _trans = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Placeholders in sql are still rewritten by BuildCommand, but no parameter values are
    ''' attached because params is Nothing.
    ''' </summary>
    Public Function Read(sql As String) As DataTable Implements IDbMgr.Read
        Dim conn = GetConnection()
        Dim cmd = BuildCommand(sql, Nothing)

        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If

        ' A fresh adapter and command builder per read let a caller edit the returned table and
        ' push changes back through Adapter.Update.
        _adapter = New SqlDataAdapter(cmd)
        MakeCommandBuilder()
        Dim tab = New DataTable
        _adapter.Fill(tab)
        ' The connection is kept open while a transaction is active, because closing it would end
        ' the transaction.
        If AutoCloseConnection AndAlso _trans Is Nothing Then
            conn.Close()
        End If
        Return tab
    End Function

    Private Function BuildCommand(sql As String, params As Object()) As SqlCommand

        ' Once WHERE has been seen, decrypted columns get no "AS col" alias, because aliases are
        ' not allowed in a WHERE clause.
        Dim flagWhere As Boolean = False
        Dim conn = GetConnection()
        Dim sb = New StringBuilder
        Dim listaParam As New List(Of String)
        Dim ptr As Integer = 0

        ' A statement mentioning @@Identity is copied verbatim, so its @@ is not read as a
        ' placeholder; no other markers in it are rewritten either.
        If sql Like "*@@Identity*" Then
            sb.Append(sql)

        Else

            While ptr < sql.Length

                Dim c As Char = sql.Substring(ptr, 1)

                ' The character after @ is the type code; both characters are consumed, and
                ' parameters are numbered from 1 in order of appearance.
                If c = "@" Then

                    listaParam.Add(sql.Substring(ptr + 1, 1))
                    sb.Append("@P").Append(listaParam.Count)
                    ptr += 2

                ElseIf c = "$" Then

                    ' Only a doubled $ is a placeholder; a single $ is copied as an ordinary
                    ' character.
                    If sql.Substring(ptr + 1).StartsWith("$") Then
                        listaParam.Add("s")
                        If _useEncryption Then
                            sb.Append("EncryptByKey(Key_GUID('" & _keyName & "'), @P" & listaParam.Count & ")")
                        Else
                            sb.Append("@P").Append(listaParam.Count)
                        End If
                        ptr += 2
                    Else
                        sb.Append(c)
                        ptr += 1
                    End If

                ElseIf c = "^" Then

                    ' pos is the closing ^. An unmatched ^ makes pos -1, and the Substring call
                    ' below then throws.
                    Dim pos As Integer = sql.IndexOf("^", ptr + 1)

                    ' Example with encryption on: "^Nome:int^" outside a WHERE becomes
                    ' "CONVERT(int, CONVERT(varchar, DecryptByKey(Nome))) AS Nome". With
                    ' encryption off it becomes just "Nome". Text with more than one colon appends
                    ' nothing.
                    Dim campo As String = sql.Substring(ptr + 1, pos - ptr - 1)
                    Dim parti = campo.Split(":")

                    If parti.Length = 1 Then
                        If _useEncryption Then
                            sb.Append("CONVERT(varchar, DecryptByKey(" & parti(0) & "))")
                            If Not flagWhere Then
                                sb.Append(" AS " & parti(0))
                            End If
                        Else
                            sb.Append(parti(0))
                        End If
                    ElseIf parti.Length = 2 Then
                        If _useEncryption Then
                            sb.Append("CONVERT(" & parti(1) & ", CONVERT(varchar, DecryptByKey(" & parti(0) & ")))")
                            If Not flagWhere Then
                                sb.Append(" AS " & parti(0))
                            End If
                        Else
                            sb.Append(parti(0))
                        End If
                    End If

                    ' Resumes after the closing ^, so the marker text is never copied literally.
                    ptr = pos + 1

                Else

                    ' Tested at every position and in any case, so any later occurrence of the
                    ' letters WHERE sets the flag for the rest of the statement.
                    If sql.Substring(ptr).ToUpper.StartsWith("WHERE") Then
                        flagWhere = True
                    End If
                    sb.Append(c)
                    ptr += 1

                End If

            End While

        End If


        Dim cmd = New SqlCommand(sb.ToString, conn)
        If Not params Is Nothing Then
            ' Skipped when params is Nothing. Otherwise the number of placeholders found must
            ' equal the number of arguments, matched by position.
            If listaParam.Count <> params.Length Then
                Throw New Exception("Il numero di parametri della query non coincide con il numero di argomenti specificato.")
            End If


            ' Type codes are compared in lower case, so @N behaves like @n; a code matching no
            ' case adds no parameter.
            For ptr = 0 To params.Length - 1
                Select Case listaParam(ptr).ToLower
                    Case "s"
                        ' A Nothing string argument is stored as DBNull in the params array
                        ' itself, so SQL NULL is sent.
                        If params(ptr) Is Nothing Then
                            params(ptr) = DBNull.Value
                        End If
                        cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.NVarChar)).Value = params(ptr)
                    Case "n"
                        ' Non-numeric input becomes NULL. CInt rounds fractions to the nearest
                        ' integer, with halves going to the even number.
                        If IsNumeric(params(ptr)) Then
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Int)).Value = CInt(params(ptr))
                        Else
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Int)).Value = DBNull.Value
                        End If
                    Case "d"
                        If IsDate(params(ptr)) Then
                            ' Dates not later than SqlDateTime.MinValue, such as an uninitialised
                            ' Date, are sent as NULL because a DateTime column cannot hold them.
                            If CDate(params(ptr)) > CType(SqlDateTime.MinValue, Date) Then
                                cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.DateTime)).Value = params(ptr)
                            Else
                                cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.DateTime)).Value = DBNull.Value
                            End If

                        Else
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.DateTime)).Value = DBNull.Value
                        End If
                    Case "r"
                        ' The text is normalised by ParseDecimal first. With a comma culture,
                        ' "1.234,5" becomes "1234,5" and is sent as Real; empty or non-numeric
                        ' text becomes NULL.
                        Dim num = ParseDecimal(Convert.ToString(params(ptr)))
                        If IsNumeric(num) Then
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Real)).Value = num
                        Else
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Real)).Value = DBNull.Value
                        End If
                    Case "b"
                        ' CBool maps Nothing to False, so a missing flag is sent as 0.
                        cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Bit)).Value = IIf(CBool(params(ptr)), 1, 0)
                    Case "x"
                        ' Binary values are passed through unchanged.
                        cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.VarBinary)).Value = params(ptr)
                    Case "m"
                        Dim num = ParseDecimal(Convert.ToString(params(ptr)))
                        If IsNumeric(num) Then
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Money)).Value = num
                        Else
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Money)).Value = DBNull.Value
                        End If
                End Select
            Next
        End If

        ' SqlClient requires a command on a connection with a pending transaction to carry that
        ' transaction.
        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If

        cmd.CommandTimeout = _timeout

        Return cmd

    End Function

    ''' <summary>
    ''' Walks value from right to left and keeps only digits. The first separator met ('.', ',' or
    ''' the culture's currency decimal separator) becomes the culture's separator, and every earlier
    ''' one, such as a thousands mark, is dropped. A '-' is kept only at index 0. Example with a
    ''' comma culture: "1,234.56" gives "1234,56", because the '.' is met first and the ',' is then
    ''' dropped. Empty input gives an empty string.
    ''' </summary>
    Public Function ParseDecimal(value As String) As String Implements IDbMgr.ParseDecimal

        Dim simboloDecimale As String = System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator
        Dim trovatoSeparatore As Boolean = False
        Dim str As New StringBuilder
        For ptr = value.Length - 1 To 0 Step -1
            Dim c As String = value.Substring(ptr, 1)
            If IsNumeric(c) Then
                str.Insert(0, c)
            Else
                If c = "-" And ptr = 0 Then
                    str.Insert(0, c)
                ElseIf trovatoSeparatore OrElse (c <> "." AndAlso c <> "," AndAlso c <> simboloDecimale) Then
                    ' Non lo aggiunge
                Else
                    str.Insert(0, simboloDecimale)
                    trovatoSeparatore = True
                End If
            End If
        Next
        Return str.ToString
    End Function

    ''' <summary>
    ''' Same as Read(sql), but arguments are bound to the placeholders as typed parameters. The
    ''' transaction is attached inside BuildCommand.
    ''' </summary>
    Public Function Read(sql As String, ParamArray params() As Object) As DataTable Implements IDbMgr.Read
        Dim cmd = BuildCommand(sql, params)
        _adapter = New SqlDataAdapter(cmd)
        MakeCommandBuilder()
        Dim tab = New DataTable
        _adapter.Fill(tab)

        If AutoCloseConnection AndAlso _trans Is Nothing Then
            cmd.Connection.Close()
        End If

        Return tab

    End Function


    ''' <summary>
    ''' Returns the first row only, or Nothing when the query yields no rows.
    ''' </summary>
    Public Function ReadSingleRow(sql As String, ParamArray params() As Object) As DataRow Implements IDbMgr.ReadSingleRow
        Dim tab = Read(sql, params)
        If tab.Rows.Count = 0 Then
            Return Nothing
        Else
            Return tab.Rows(0)
        End If
    End Function


    ''' <summary>
    ''' Brackets quote identifiers in the generated statements. SetAllValues makes UPDATE set every
    ''' column. OverwriteChanges builds the WHERE clause from the primary key only, so no
    ''' concurrency check is made on other columns.
    ''' </summary>
    Private Sub MakeCommandBuilder()
        _builder = New SqlCommandBuilder(_adapter)
        _builder.QuotePrefix = "["
        _builder.QuoteSuffix = "]"
        _builder.SetAllValues = True
        _builder.ConflictOption = ConflictOption.OverwriteChanges
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row, Nothing when there are no rows, and DBNull.Value
    ''' for a SQL NULL; Nz can turn either into a default.
    ''' </summary>
    Public Function ReadScalar(sql As String, ParamArray params() As Object) As Object Implements IDbMgr.ReadScalar
        Dim tab = Read(sql, params)
        If tab.Rows.Count = 0 Then
            Return Nothing
        Else
            Return tab.Rows(0)(0)
        End If
    End Function

    ''' <summary>
    ''' Runs sql exactly as given, with no placeholder rewriting and no _timeout. The log row is
    ''' inserted first, on the same connection and transaction.
    ''' </summary>
    Public Function Write(sql As String) As Integer Implements IDbMgr.Write

        DoLog("SQL: " & sql)

        Dim conn = GetConnection()

        Dim cmd = New SqlCommand(sql, conn)
        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If

        Dim rowsAffected = cmd.ExecuteNonQuery()
        If _trans Is Nothing Then
            If _raiseEvents Then
                RaiseEvent DataModified()
            End If
        End If

        ' INSERT statements leave the connection open so that a following GetLastId reads
        ' @@Identity in the same session.
        If (Not sql.ToUpper.StartsWith("INSERT")) AndAlso AutoCloseConnection AndAlso _trans Is Nothing Then
            conn.Close()
        End If

        Return rowsAffected

    End Function

    Public Function Write(sql As String, ParamArray params() As Object) As Integer Implements IDbMgr.Write

        ' recupero delle volte in cui viene chiamata l'esecuzione della query per il log
        Dim str As String = "SQL: """ & sql & """   Params:"
        For k = 0 To params.Length - 1
            If k > 0 Then
                str &= "|"
            End If
            If params(k) Is Nothing Then
                str &= ""
            Else
                str &= params(k).ToString
            End If
        Next
        DoLog(str)

        Dim cmd = BuildCommand(sql, params)

        Dim rowsAffected = cmd.ExecuteNonQuery()
        If _trans Is Nothing Then
            If _raiseEvents Then
                RaiseEvent DataModified()
            End If
        End If

        If (Not sql.ToUpper.StartsWith("INSERT")) AndAlso AutoCloseConnection AndAlso _trans Is Nothing Then
            cmd.Connection.Close()
        End If

        Return rowsAffected

    End Function

    ''' <summary>
    ''' Writes one row to tab_Log when LogActivity is on. Text mentioning tab_Log is skipped so
    ''' statements on the log table are not themselves logged. Because the row goes through the
    ''' shared transaction, a Rollback also discards it.
    ''' </summary>
    Private Sub DoLog(logStr As String)

        If Not _logActivity Then Return
        If logStr.Contains("tab_Log") Then Return

        ' Starts from the My.User name; inside a web request with a "User" object in session, that
        ' object's UserName takes precedence.
        Dim userName = ""
        If Not My.User Is Nothing Then
            userName = My.User.Name
        End If
        If System.Web.HttpContext.Current IsNot Nothing AndAlso
           System.Web.HttpContext.Current.Session("User") IsNot Nothing Then
            userName = System.Web.HttpContext.Current.Session("User")("UserName").ToString
        End If

        Dim conn = GetConnection()
        Dim cmdLog = New SqlCommand("insert into tab_Log(Username, Data, Procedura, Testo) values(@P4, @P1, @P2, @P3)", conn)

        cmdLog.Parameters.Add(New SqlParameter("P4", SqlDbType.NVarChar, -1)).Value = userName
        cmdLog.Parameters.Add(New SqlParameter("P1", SqlDbType.DateTime)).Value = Now()
        cmdLog.Parameters.Add(New SqlParameter("P2", SqlDbType.NVarChar, -1)).Value = "DbMgr"
        cmdLog.Parameters.Add(New SqlParameter("P3", SqlDbType.NVarChar, -1)).Value = logStr
        If Not _trans Is Nothing Then
            cmdLog.Transaction = _trans
        End If
        cmdLog.ExecuteNonQuery()
    End Sub

    Public Function GetLastId() As Integer Implements IDbMgr.GetLastId
        Dim tab = Read("select @@Identity")
        Return CInt(tab.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Only doubles single quotes and adds no surrounding quotes, so the caller must wrap the
    ''' result: "O'Brien" becomes "O''Brien".
    ''' </summary>
    Public Function Quote(value As Object) As String Implements IDbMgr.Quote
        Dim value2 = value.ToString.Replace("'", "''")
        Return value2
    End Function

    ''' <summary>
    ''' Returns a SQL literal for the type code, or the text NULL for an unknown code or a value
    ''' that fails its check. "s" adds no surrounding quotes, while "d" does. "d" uses the yyyyMMdd
    ''' form, which SQL Server reads the same under any language setting. "r" uses invariant
    ''' culture, so 2.5 becomes "2.5". "n" rounds with CLng.
    ''' </summary>
    Public Function Quote(value As Object, tipo As String) As String Implements IDbMgr.Quote
        Dim res = "NULL"
        Select Case tipo
            Case "s" ' stringa
                res = value.ToString.Replace("'", "''")
            Case "d" ' data
                If IsDate(value) Then
                    res = "'" + Format(CDate(value), "yyyyMMdd") + "'"
                End If
            Case "n" ' intero
                If IsNumeric(value) Then
                    res = CLng(value).ToString
                End If
            Case "r" ' reale
                If IsNumeric(value) Then
                    res = CDbl(value).ToString(System.Globalization.CultureInfo.InvariantCulture)
                End If
            Case "b"
                Dim retval As Boolean
                If Boolean.TryParse(value, retval) Then
                    res = IIf(retval, "TRUE", "FALSE")
                End If
        End Select

        Return res

    End Function

    ''' <summary>
    ''' The adapter built by the most recent Read, or Nothing before any read.
    ''' </summary>
    Public ReadOnly Property Adapter() As System.Data.Common.DbDataAdapter Implements IDbMgr.Adapter
        Get
            Return _adapter
        End Get
    End Property

    Public ReadOnly Property CommandBuilder As System.Data.Common.DbCommandBuilder Implements IDbMgr.CommandBuilder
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

    End Sub

    ''' <summary>
    ''' Opens the symmetric key on the shared connection, where it stays open for that connection's
    ''' session. Only the password's quotes are doubled. Afterwards placeholders are rewritten with
    ''' encryption until UseEncryption is set to False.
    ''' </summary>
    Public Sub OpenKey(keyName As String, password As String) Implements IDbMgr.OpenKey
        Dim conn = GetConnection()
        Dim cmd = New SqlCommand("OPEN SYMMETRIC KEY " & keyName & " DECRYPTION by PASSWORD = '" & If(password, "").Replace("'", "''") & "';", conn)
        If Not _trans Is Nothing Then
            cmd.Transaction = _trans
        End If
        cmd.ExecuteNonQuery()
        _keyName = keyName
        _useEncryption = True
    End Sub

    ''' <summary>
    ''' Turning this on without OpenKey enables the rewriting, but the generated SQL refers to
    ''' _keyName as currently set.
    ''' </summary>
    Public Property UseEncryption As Boolean Implements IDbMgr.UseEncryption
        Get
            Return _useEncryption
        End Get
        Set(value As Boolean)
            _useEncryption = value
        End Set
    End Property

    ''' <summary>
    ''' When False, DataModified is never raised, neither by writes nor by Commit.
    ''' </summary>
    Public Property RaiseEvents As Boolean Implements IDbMgr.RaiseEvents
        Get
            Return _raiseEvents
        End Get
        Set(value As Boolean)
            _raiseEvents = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until the first call that needs the connection; afterwards the connection may be
    ''' closed.
    ''' </summary>
    Public ReadOnly Property Connection As DbConnection Implements IDbMgr.Connection
        Get
            Return _conn
        End Get
    End Property

    ''' <summary>
    ''' Nothing outside BeginTrans…Commit/Rollback.
    ''' </summary>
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

    Private Function BuildCommandSP(sql As String, params As Object()) As SqlCommand

        Dim flagWhere As Boolean = False
        Dim conn = GetConnection()
        Dim sb = New StringBuilder
        Dim listaParam As New List(Of String)
        Dim ptr As Integer = 0

        If sql Like "*@@Identity*" Then
            sb.Append(sql)

        Else

            While ptr < sql.Length
                Dim c As Char = sql.Substring(ptr, 1)

                ' The character after % is the type code, handled as in BuildCommand.
                If c = "%" Then

                    listaParam.Add(sql.Substring(ptr + 1, 1))
                    sb.Append("@P").Append(listaParam.Count)
                    ptr += 2

                ElseIf c = "$" Then

                    If sql.Substring(ptr + 1).StartsWith("$") Then
                        listaParam.Add("s")
                        If _useEncryption Then
                            sb.Append("EncryptByKey(Key_GUID('" & _keyName & "'), @P" & listaParam.Count & ")")
                        Else
                            sb.Append("@P").Append(listaParam.Count)
                        End If
                        ptr += 2
                    Else
                        sb.Append(c)
                        ptr += 1
                    End If

                ElseIf c = "^" Then

                    ' As in BuildCommand, an unmatched ^ leaves pos at -1 and the next line
                    ' throws.
                    Dim pos As Integer = sql.IndexOf("^", ptr + 1)

                    Dim campo As String = sql.Substring(ptr + 1, pos - ptr - 1)
                    Dim parti = campo.Split(":")

                    If parti.Length = 1 Then
                        If _useEncryption Then
                            sb.Append("CONVERT(varchar, DecryptByKey(" & parti(0) & "))")
                            If Not flagWhere Then
                                sb.Append(" AS " & parti(0))
                            End If
                        Else
                            sb.Append(parti(0))
                        End If
                    ElseIf parti.Length = 2 Then
                        If _useEncryption Then
                            sb.Append("CONVERT(" & parti(1) & ", CONVERT(varchar, DecryptByKey(" & parti(0) & ")))")
                            If Not flagWhere Then
                                sb.Append(" AS " & parti(0))
                            End If
                        Else
                            sb.Append(parti(0))
                        End If
                    End If

                    ptr = pos + 1

                Else

                    ' Same WHERE detection as BuildCommand, deciding whether decrypted columns get
                    ' an alias.
                    If sql.Substring(ptr).ToUpper.StartsWith("WHERE") Then
                        flagWhere = True
                    End If
                    sb.Append(c)
                    ptr += 1

                End If

            End While

        End If


        Dim cmd = New SqlCommand(sb.ToString, conn)
        If Not params Is Nothing Then
            ' The placeholder count must match the arguments, exactly as in BuildCommand.
            If listaParam.Count <> params.Length Then
                Throw New Exception("Il numero di parametri della query non coincide con il numero di argomenti specificato.")
            End If


            For ptr = 0 To params.Length - 1
                ' Type codes map to the same SqlDbTypes and NULL rules as in BuildCommand.
                Select Case listaParam(ptr).ToLower
                    Case "s"
                        If params(ptr) Is Nothing Then
                            params(ptr) = DBNull.Value
                        End If
                        cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.NVarChar)).Value = params(ptr)
                    Case "n"
                        If IsNumeric(params(ptr)) Then
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Int)).Value = CInt(params(ptr))
                        Else
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Int)).Value = DBNull.Value
                        End If
                    Case "d"
                        If IsDate(params(ptr)) Then
                            If CDate(params(ptr)) > CType(SqlDateTime.MinValue, Date) Then
                                cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.DateTime)).Value = params(ptr)
                            Else
                                cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.DateTime)).Value = DBNull.Value
                            End If

                        Else
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.DateTime)).Value = DBNull.Value
                        End If
                    Case "r"
                        Dim num = ParseDecimal(Convert.ToString(params(ptr)))
                        If IsNumeric(num) Then
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Real)).Value = num
                        Else
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Real)).Value = DBNull.Value
                        End If
                    Case "b"
                        cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Bit)).Value = IIf(CBool(params(ptr)), 1, 0)
                    Case "x"
                        cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.VarBinary)).Value = params(ptr)
                    Case "m"
                        Dim num = ParseDecimal(Convert.ToString(params(ptr)))
                        If IsNumeric(num) Then
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Money)).Value = num
                        Else
                            cmd.Parameters.Add(New SqlParameter("@P" & (ptr + 1), SqlDbType.Money)).Value = DBNull.Value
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
    ''' The command stays CommandType.Text, so sql must be a complete EXEC statement. Returns the
    ''' rows affected as reported by SQL Server, which is -1 when the procedure sets NOCOUNT on.
    ''' </summary>
    Public Function ExecSP(sql As String, ParamArray params() As Object) As Integer Implements IDbMgr.ExecSP

        ' recupero delle volte in cui viene chiamata l'esecuzione della Sp
        Dim str As String = "SQL: """ & sql & """   Params:"
        For k = 0 To params.Length - 1
            If k > 0 Then
                str &= "|"
            End If
            ' String concatenation turns a Nothing argument into an empty string in the log text.
            str &= params(k)
        Next
        DoLog(str)

        Dim cmd = BuildCommandSP(sql, params)

        Dim esito = cmd.ExecuteNonQuery()
        If _trans Is Nothing Then
            If _raiseEvents Then
                RaiseEvent DataModified()
            End If
        End If

        If AutoCloseConnection AndAlso _trans Is Nothing Then
            cmd.Connection.Close()
        End If

        Return esito

    End Function

    ''' <summary>
    ''' Returns the procedure's first result set as a DataTable. DataModified is raised before
    ''' loading, whether or not the procedure changed data. The connection is not auto-closed here.
    ''' </summary>
    Public Function ExecSP2(sql As String, ParamArray params() As Object) As DataTable Implements IDbMgr.ExecSP2

        ' recupero delle volte in cui viene chiamata l'esecuzione della Sp
        Dim str As String = "SQL: """ & sql & """   Params:"
        For k = 0 To params.Length - 1
            If k > 0 Then
                str &= "|"
            End If
            str &= params(k)
        Next
        DoLog(str)

        Dim cmd = BuildCommandSP(sql, params)

        Dim dr = cmd.ExecuteReader
        Try
            If _trans Is Nothing Then
                If _raiseEvents Then
                    RaiseEvent DataModified()
                End If
            End If
            Dim tab As New DataTable
            tab.Load(dr)
            Return tab
        Catch ex As Exception
            Throw ex
        Finally
            ' Closing the reader in Finally frees the shared connection for the next command even
            ' when Load fails.
            dr.Close()
        End Try

    End Function

    ''' <summary>
    ''' When True, reads and non-INSERT writes close the connection after running, but only outside
    ''' a transaction.
    ''' </summary>
    Public Property AutoCloseConnection As Boolean Implements IDbMgr.AutoCloseConnection
        Get
            Return _autoCloseConnection
        End Get
        Set(value As Boolean)
            _autoCloseConnection = value
        End Set
    End Property

    ''' <summary>
    ''' A dominio that does not start with SELECT is treated as a table name. Criteria are appended
    ''' only when the text contains no "where". Example: DLookup("Nome", "Clienti", "Id=5") runs
    ''' "SELECT [Nome] FROM Clienti where Id=5" and returns the first cell, or Nothing when no row
    ''' matches.
    ''' </summary>
    Public Function DLookup(espressione As String, dominio As String, Optional criteri As String = "") As Object Implements IDbMgr.DLookup
        If Not dominio.Trim.ToLower.StartsWith("select") Then
            dominio = "SELECT [" & espressione & "] FROM " & dominio
        End If
        If criteri <> "" AndAlso Not dominio.ToLower.Contains("where") Then
            dominio &= " where " & criteri
        End If
        Dim tab = Read(dominio)
        If tab.Rows.Count = 0 Then
            Return Nothing
        Else
            Return tab.Rows(0)(0)
        End If
    End Function

    ''' <summary>
    ''' Treats both Nothing and DBNull.Value as missing and returns the fallback, which is an empty
    ''' string by default.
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

    ''' <summary>
    ''' Created once on first access and bound to this manager, so it shares its connection and
    ''' transaction.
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
    ''' Closes the connection but keeps the object and _trans, so the next call reopens the
    ''' connection through GetConnection.
    ''' </summary>
    Public Sub Close() Implements IDbMgr.Close
        If Not _conn Is Nothing Then _conn.Close()
    End Sub

End Class
End Namespace
