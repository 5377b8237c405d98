' Reads a fixed-width text log from the current user's application data folder and shows it in a
' grid, with each row coloured by its severity. The Load handler gets the path from FindMSLogPath,
' cuts each line into fields by character offset, fills a DataTable and binds it. RowPrePaint then
' reads the level column of each bound row to choose its background colour. Lines that fail to
' parse are skipped without any message.
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms

Public Class FormUserLog
    Private Sub FormUserLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strLogPath As String = FindMSLogPath()
        ' If the path is empty or the file is missing, a message is shown and the grid stays
        ' unbound.
        If strLogPath = "" OrElse Not File.Exists(strLogPath) Then
            MessageBox.Show(My.Resources.strNoLog, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'crea datatable in cui inserire dati da leggere
        Dim dt As New DataTable
        dt.Columns.Add("data", GetType(DateTime))
        dt.Columns.Add("user", GetType(String))
        dt.Columns.Add("evttype", GetType(String))
        dt.Columns.Add("event", GetType(String))
        dt.Columns.Add("level", GetType(Integer))

        'provo a leggere il log, ignorando le righe in caso di errori
        Dim sr As New StreamReader(strLogPath)
        While Not sr.EndOfStream
            Try
                Dim line As String = sr.ReadLine()
                Dim dr As DataRow = dt.NewRow
                ' The fields sit at fixed offsets: date at 0 to 18, level at 20 to 24, user at 26
                ' to 35, event type at 37 to 46, and the message from 48 on. Any line shorter than
                ' 48 characters throws in Substring and is dropped by the Catch. The "/" in the
                ' format matches the current culture's date separator.
                dr.Item("data") = DateTime.ParseExact(line.Substring(0, 19), "dd/MM/yyyy HH:mm:ss", CultureInfo.CurrentCulture)
                dr.Item("user") = line.Substring(26, 10).Trim()
                dr.Item("evttype") = line.Substring(37, 10).Trim()
                dr.Item("event") = line.Substring(48).Trim()
                ' A blank level becomes 0 and WARN becomes 1. Any other text, such as "ERROR",
                ' becomes 2.
                Select Case line.Substring(20, 5).Trim()
                    Case "WARN" : dr.Item("level") = 1
                    Case "" : dr.Item("level") = 0
                    Case Else : dr.Item("level") = 2
                End Select
                ' A row is added only after every field has parsed, so a failed line leaves no
                ' partial row behind.
                dt.Rows.Add(dr)
            Catch ex As Exception
                'log corrotto?
            End Try
        End While
        sr.Close()

        'alla fine bindo la datatable risultante
        uxGrid1.AutoGenerateColumns = False
        uxGrid1.DataSource = dt
    End Sub

    Private Sub uxGrid1_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles uxGrid1.RowPrePaint
        'colora le righe in base al livello
        If uxGrid1.Rows(e.RowIndex).DataBoundItem Is Nothing Then Exit Sub
        ' Level 0 matches neither case, so that row keeps its default background.
        Select Case DirectCast(uxGrid1.Rows(e.RowIndex).DataBoundItem, DataRowView).Item("level")
            Case 1
                uxGrid1.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Yellow
            Case 2
                uxGrid1.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Red
        End Select
    End Sub

    ''' <summary>
    ''' The file the Logger writes: FormMain_Load enables it while no panel model is chosen (GALDALOR_0).
    ''' </summary>
    Private Function FindMSLogPath() As String
        ' The path is fixed under the current user's roaming application data folder, so each
        ' Windows account reads its own log.
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Miroza\GALDALOR_0\mslog.txt")
    End Function

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
