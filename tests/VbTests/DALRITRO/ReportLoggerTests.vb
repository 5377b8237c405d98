Imports System.IO
Imports DALRITRO.Logger
Imports DALRITRO.Report

Public Class ReportLoggerTests
    <Fact>
    Public Sub RichTextFillsTemplateTagsAndSaves()
        Dim template As String = Path.GetTempFileName(), result As String = Path.GetTempFileName()
        ' Tags are written $\{Name\} because braces are escaped in RTF. GetTags lists them in the
        ' order they appear.
        File.WriteAllText(template, "{\rtf1\ansi" & vbCrLf & "Nome: $\{Nome\}\par" & vbCrLf & "Citta: $\{Citta\}}")
        Dim rt As New RichText()
        rt.Open(template)
        Assert.Equal({"Nome", "Citta"}, rt.GetTags())
        rt.ReplaceTag("Nome", "Nicolò")
        rt.ReplaceTag("Citta", "Forlì")
        rt.Save(result)
        ' The saved text has the CRLFs removed, and the non-ASCII letters become RTF \'xx escapes
        ' of their Windows-1252 codes: ò is f2 and ì is ec.
        Assert.Equal("{\rtf1\ansiNome: Nicol\'f2\parCitta: Forl\'ec}", File.ReadAllText(result))
    End Sub

    <Fact>
    Public Sub LoggerAppendsLinesToFile()
        Dim file As String = Path.GetTempFileName()
        Dim log As New Logger()
        log.AbilitaLogSuFile(file)
        log.Log(LogType.LTWarning, "Disk full", "admin", "Salva")
        log.Log(LogType.LTError, "Port closed")
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(2, lines.Length)
        ' Layout: date, time, level padded to 5, user and procedure each padded to 10, then the
        ' message.
        Assert.Matches("^\d\d\D\d\d\D\d{4} \d\d:\d\d:\d\d WARN  admin      Salva      Disk full$", lines(0))
        ' With user and procedure left out, 24 spaces stand between "ERR*" and the message.
        Assert.EndsWith(" ERR*" & New String(" "c, 24) & "Port closed", lines(1))
        ' Logged to a database, the rows go to the table named.
        Dim db As New DALRITRO.DbMgr.SqLiteDbMgr("Data Source=" & Path.GetTempFileName())
        db.Write("create table app_log (Data datetime, Username text, Procedura text, Testo text)")
        log.AbilitaLogSuDb(db, "app_log")
        log.Log(LogType.LTInfo, "Saved", "admin", "Salva")
        ' In the database, the Testo column holds the message with six leading spaces.
        Assert.Equal("      Saved", db.ReadScalar("select Testo from app_log where Username = @s", "admin"))
    End Sub
End Class
