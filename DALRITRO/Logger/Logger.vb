Imports System.IO
Imports DALRITRO.DbMgr

Namespace Logger
''' <summary>
''' Each output (database, event log, file) stays off until its Abilita method is called. Log then
''' writes to every enabled output in the order database, event log, file.
''' </summary>
Public Class Logger

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The table name is concatenated into the insert statement text, while the values are passed
    ''' as arguments after it.
    ''' </summary>
    Public Sub AbilitaLogSuDb(dbm As IDbMgr, Optional ByVal nomeTabLog As String = "tab_Log")
        _dbm = dbm
        _logSuDb = True
        _nomeTabLog = nomeTabLog
    End Sub

    Public Sub AbilitaLogSuFile(fileName As String)
        _fileName = fileName
        _logSuFile = True
    End Sub

    Public Sub AbilitaLogSuEventLog(appName As String)
        _logSuEventLog = True
        _appName = appName
    End Sub

    ''' <summary>
    ''' The type chooses a six-character prefix ("ERR*  ", blanks, "WARN  ") so that messages line
    ''' up in the database and file output.
    ''' </summary>
    Public Sub Log(type As LogType, msg As String, Optional user As String = "", Optional procedura As String = "")
        If _logSuDb Then
            Dim testo As String = ""
            Select Case type
                Case LogType.LTError
                    testo = "ERR*  " & msg
                Case LogType.LTInfo
                    testo = "      " & msg
                Case LogType.LTWarning
                    testo = "WARN  " & msg
            End Select
            ' Arguments follow the statement in the column order Data, Username, Procedura, Testo,
            ' with Data being the local time of the call.
            _dbm.Write("insert into " & _nomeTabLog & "(Data, Username, Procedura, Testo) values(@d, @s, @s, @s)", Now, user, procedura, testo)
        End If

        If _logSuEventLog Then
            Dim typ As EventLogEntryType
            Select Case type
                Case LogType.LTError
                    typ = EventLogEntryType.Error
                Case LogType.LTInfo
                    typ = EventLogEntryType.Information
                Case LogType.LTWarning
                    typ = EventLogEntryType.Warning
            End Select
            Dim messaggioDiLog As String = msg

            ' Create the source, if it does not already exist.
            If Not EventLog.SourceExists(_appName) Then
                ' The source is registered under the Application log once; later calls find it and
                ' skip this step.
                EventLog.CreateEventSource(_appName, "Application")
            End If

            ' Create an EventLog instance and assign its source.
            Dim myLog = New EventLog()
            myLog.Source = _appName

            ' Write an informational entry to the event log.    
            myLog.WriteEntry(messaggioDiLog, typ)
        End If

        If _logSuFile Then
            ' Opening with append set to True creates the file if it is missing and otherwise adds
            ' to its end. The writer is opened and closed on every call.
            Dim sw As New StreamWriter(_fileName, True)
            Dim testoDaScrivere As String = Format(Now(), "dd/MM/yyyy HH:mm:ss") & " "
            Select Case type
                Case LogType.LTError
                    testoDaScrivere &= "ERR*  "
                Case LogType.LTInfo
                    testoDaScrivere &= "      "
                Case LogType.LTWarning
                    testoDaScrivere &= "WARN  "
            End Select
            ' The user and procedure are left-aligned in 10-character fields: "abc" becomes "abc"
            ' plus seven spaces. Longer values are kept whole, which shifts the message to the
            ' right.
            testoDaScrivere &= String.Format("{0,-10}", user)
            testoDaScrivere &= " " & String.Format("{0,-10}", procedura)
            testoDaScrivere &= " " & msg
            sw.WriteLine(testoDaScrivere)
            sw.Close()
        End If
    End Sub

    Private _logSuDb As Boolean = False
    Private _logSuFile As Boolean = False
    Private _logSuEventLog As Boolean = False
    Private _dbm As DALRITRO.DbMgr.IDbMgr
    Private _fileName As String
    Private _appName As String
    ''' <summary>
    ''' Matches the default of the optional parameter of AbilitaLogSuDb.
    ''' </summary>
    Private _nomeTabLog As String = "tab_Log"

End Class
End Namespace
