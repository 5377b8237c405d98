' Shows the event log held in the shared configuration dataset in a grid, and lets the user
' filter, print and export it. Setting FileDaAprire calls LeggiLog, which fills the zone list and
' adds display columns to the log rows. Those columns are filled from lookup tables and from
' `config` when it is set, so `config` must be assigned first. The filter button rebuilds the
' RowFilter of the view the grid shows. Printing goes through DataGridViewPrinter, and CSV export
' writes the grid's columns joined by the Windows list separator.
Imports Microsoft.Win32

Public Class FormEventLog
    Private _fileDaAprire As String
    Private _log As DataTable
    Private _db As DALRITRO.DbMgr.IDbMgr
    Public uxGridPrinter As DataGridViewPrinter
    Public config As DataSet

    ''' <summary>
    ''' Fills the device, CPU and event-type lists, each with a blank first entry meaning no filter,
    ''' and sets the date range to the last 24 hours ending now.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        'Popola combo Device
        Dim lkpTipiDev As DataTable = New DataView(Globali.CurrentData.DatasetConfig.Tables("lkp_TipiDev"), "IDTipoCent = " & Globali.TipoCentrale("IDTipoCent"), "IDTipoDev", DataViewRowState.CurrentRows).ToTable()
        'aggiungi un blank
        Dim autoRow As DataRow = lkpTipiDev.NewRow()
        ' 99 marks the blank entry; the filter button tests the event-type list for this value,
        ' but tests the device list by its empty text.
        autoRow("CodFw") = 99
        autoRow("DescTipoDev") = ""
        lkpTipiDev.Rows.InsertAt(autoRow, 0)

        uxDevice.ValueMember = "CodFw"
        uxDevice.DisplayMember = "DescTipoDev"
        uxDevice.DataSource = lkpTipiDev

        'Popola combo Cpu
        Dim dt As New DataTable
        dt.Columns.Add("id", GetType(Integer))
        dt.Columns.Add("cpu", GetType(String))
        dt.Rows.Add(0, "")
        dt.Rows.Add(1, "Coldfire 1")
        dt.Rows.Add(2, "Coldfire 2")
        uxCpu.DisplayMember = "cpu"
        uxCpu.ValueMember = "id"
        uxCpu.DataSource = dt

        'Popola combo tipi evento
        Dim lkpTipiEvt As DataTable = New DataView(Globali.CurrentData.DatasetConfig.Tables("lkp_TipiEvt"), "", "IDTipoEvt", DataViewRowState.CurrentRows).ToTable()
        'aggiungi un blank
        autoRow = lkpTipiEvt.NewRow()
        autoRow("CodFw") = 99
        autoRow("DescTipoEvt") = ""
        lkpTipiEvt.Rows.InsertAt(autoRow, 0)

        uxType.DisplayMember = "DescTipoEvt"
        uxType.ValueMember = "CodFw"
        uxType.DataSource = lkpTipiEvt

        Dim dt2 As Date = Date.Now
        Dim dt1 As Date = DateAdd(DateInterval.Hour, -24, dt2)
        uxData1.Value = dt1
        uxData2.Value = dt2

    End Sub

    ''' <summary>
    ''' The area column is hidden unless the current central type has its Zone flag set. The CPU
    ''' list, its label and its column are always hidden.
    ''' </summary>
    Private Sub FormEventLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Globali.Nz(Globali.TipoCentrale("Zone"), False) Then
            colArea.Visible = False
        End If

        lblCpu.Visible = False
        uxCpu.Visible = False
        colCpu.Visible = False

    End Sub

    ''' <summary>
    ''' Setting the file name reloads the log at once, so `config` must already hold the zone and
    ''' user tables for their names to appear.
    ''' </summary>
    Public Property FileDaAprire As String
        Get
            Return _fileDaAprire
        End Get
        Set(fileName As String)
            _fileDaAprire = fileName
            Me.Text = "Event Log - " + fileName
            LeggiLog()
        End Set
    End Property

    ''' <summary>
    ''' Adds each display column only when it is missing, so repeated loads do not fail. `_log` is
    ''' the dataset's own table, not a copy, so the new columns and any blanked Valore stay in the
    ''' shared dataset.
    ''' </summary>
    Private Sub LeggiLog()
        CaricaCombo()

        _log = Globali.CurrentData.DatasetConfig.Tables("tab_EventLog")
        If Not _log.Columns.Contains("DescTipoDev") Then
            _log.Columns.Add("DescTipoDev")
        End If
        If Not _log.Columns.Contains("Channel") Then
            _log.Columns.Add("Channel")
        End If
        If Not _log.Columns.Contains("DescZona") Then
            _log.Columns.Add("DescZona")
        End If


        If Not _log.Columns.Contains("DescCpu") Then
            _log.Columns.Add("DescCpu")
        End If

        If Not _log.Columns.Contains("DescUtente") Then
            _log.Columns.Add("DescUtente")
        End If

        If Not _log.Columns.Contains("DescEvt") Then
            _log.Columns.Add("DescEvt")
        End If

        For Each myrow As DataRow In _log.Rows
            Try
                ' Each row has its own Try. If a lookup finds no match, indexing the empty result
                ' throws, and that row's later display columns stay unfilled while the loop moves
                ' on.
                myrow.Item("DescCpu") = "CPU " + myrow.Item("CPU").ToString

                ' usando i db condivisi il nome dell'evento non deve essere calcolato
                myrow.Item("DescEvt") = Globali.CurrentData.DatasetConfig.Tables("lkp_TipiEvt").Select("CodFw = " + myrow.Item("CodTipoEvt").ToString)(0)("DescTipoEvt").ToString
                If myrow.Item("IDUtenteCent") = 0 Then
                    myrow.Item("DescUtente") = "***"
                ElseIf config IsNot Nothing Then
                    ' Users are looked up one below the log's id: an IDUtenteCent of 3 fetches the
                    ' name of user row 2.
                    myrow.Item("DescUtente") = config.Tables("tab_UtentiCentrale").Select("IDUtenteCent = " & (myrow.Item("IDUtenteCent") - 1))(0)("Nome")
                Else
                    myrow.Item("DescUtente") = myrow.Item("IDUtenteCent")
                End If

                ' The device lookup is limited to the current central type, as the device list
                ' built in the constructor is.
                myrow.Item("DescTipoDev") = Globali.CurrentData.DatasetConfig.Tables("lkp_TipiDev").Select("IDTipoCent = " & Globali.TipoCentrale("IDTipoCent") & " and CodFw = " & myrow.Item("CodTipoDev"))(0)("DescTipoDev").ToString
                If myrow.Item("IDZona") = 0 Then
                    myrow.Item("DescZona") = ""
                ElseIf config IsNot Nothing Then
                    myrow.Item("DescZona") = config.Tables("tab_Zone").Select("IDZona = " & myrow.Item("IDZona"))(0)("DescZona")
                Else
                    myrow.Item("DescZona") = myrow.Item("IDZona")
                End If

                If myrow.Item("AddrMod") = 0 AndAlso myrow.Item("AddrCh") = 0 Then
                    myrow.Item("Channel") = ""
                Else
                    ' The module is padded to three digits and the channel to two, so AddrMod 5
                    ' and AddrCh 7 become "00507".
                    myrow.Item("Channel") = String.Format("{0:000}{1:00}", CInt(myrow.Item("AddrMod")), CInt(myrow.Item("AddrCh")))
                End If

                ' A zero value with no unit of measure is shown as blank rather than "0".
                If myrow.Item("Valore").ToString = "0" AndAlso Trim(myrow.Item("um").ToString()) = "" Then
                    myrow.Item("Valore") = ""
                End If
            Catch ex As Exception
            End Try

        Next

        'imposta i valori della combo dei tipienento
        Dim dt As New DataTable
        ' Builds a list of distinct Evento texts, with a blank first entry so that an empty choice
        ' means no event filter.
        dt.Columns.Add("event", GetType(String))

        dt.Rows.Add("")
        For Each row As DataRow In _log.Rows
            ' Single quotes are doubled for the Select expression, so "Door's open" is searched as
            ' 'Door''s open'.
            If dt.Select("event = '" + row("Evento").ToString.Replace("'", "''") + "'").Length = 0 Then
                dt.Rows.Add(row("Evento").ToString)
            End If
        Next
        uxEvent.ValueMember = "event"
        uxEvent.DisplayMember = "event"
        uxEvent.DataSource = dt

        ' The grid is bound to the table's DefaultView, and the filter button later narrows this
        ' same view.
        Dim logView As DataView = _log.DefaultView
        DGVLogEventi.AutoGenerateColumns = False
        DGVLogEventi.DataSource = logView
        ' The count reflects the view at load time and is not refreshed when the filter changes.
        uxStatus.Text = logView.Count & " records"
    End Sub

    ''' <summary>
    ''' Without `config` the zones come from the shared dataset in its default view order. With
    ''' `config`, its zone view is sorted by IDZona before being copied.
    ''' </summary>
    Private Sub CaricaCombo()

        Dim dt As DataTable = Globali.CurrentData.DatasetConfig.Tables("tab_Zone")
        If config IsNot Nothing Then
            config.Tables("tab_Zone").DefaultView.Sort = "IDZona"
            dt = config.Tables("tab_Zone")
        End If

        'aggiungi un blank
        ' The row goes into a copy in the view's order, as the other lists' blanks do, not into the
        ' configuration's zones; its empty text means no zone filter.
        dt = dt.DefaultView.ToTable()
        Dim autoRow As DataRow = dt.NewRow()
        autoRow("IDZona") = 0
        autoRow("DescZona") = ""
        dt.Rows.InsertAt(autoRow, 0)

        Me.uxAreas.DisplayMember = "DescZona"
        Me.uxAreas.ValueMember = "IDZona"
        Me.uxAreas.DataSource = dt
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The view is Nothing until a file has been loaded.
        Dim view As DataView = DGVLogEventi.DataSource
        If view IsNot Nothing Then
            ' "1=1" lets every condition be appended with " AND ", and leaves all rows visible
            ' when no list has a selection.
            Dim filtro As String = "1=1"
            ' CPU id 0 is the blank entry.
            If uxCpu.SelectedValue > 0 Then
                filtro &= " AND CPU = " & uxCpu.SelectedValue
            End If
            If uxType.SelectedValue <> 99 Then
                filtro &= " AND CodTipoEvt = " & uxType.SelectedValue
            End If
            If uxEvent.Text <> "" Then
                filtro += " AND Evento = '" + uxEvent.Text.Replace("'", "''") + "'"
            End If
            If uxDevice.Text <> "" Then
                filtro &= " AND CodTipoDev = " & uxDevice.SelectedValue
            End If
            If uxAreas.Text <> "" Then
                filtro &= " AND IDZona = " & uxAreas.SelectedValue
            End If
            If uxDate.Checked Then
                If uxOre.Checked Then
                    ' With hours enabled, the start time gets ":00" and the end time gets ":59".
                    ' Times of 08:30 and 17:45 keep rows from 08:30:00 to 17:45:59, so the whole
                    ' end minute is included.
                    filtro += " AND Data >= '" + uxData1.Value.ToShortDateString + " " + uxOra1.Text + ":00'"
                    filtro += " AND Data <= '" + uxData2.Value.ToShortDateString + " " + uxOra2.Text + ":59'"
                Else
                    filtro += " AND Data >= '" + uxData1.Value.ToShortDateString + " 00:00:00'"
                    filtro += " AND Data <= '" + uxData2.Value.ToShortDateString + " 23:59:59'"
                End If
            End If

            ' Assigning RowFilter replaces any earlier filter, so each click applies only the
            ' current selections.
            view.RowFilter = filtro
        End If

    End Sub

    Private Sub uxPrint_Click(sender As Object, e As EventArgs) Handles uxPrint.Click
        Dim dlg As New PrintDialog
        dlg.AllowCurrentPage = False
        dlg.AllowPrintToFile = False
        dlg.AllowSelection = False
        dlg.AllowSomePages = False
        dlg.PrintToFile = False
        dlg.ShowHelp = False
        dlg.ShowNetwork = False

        If dlg.ShowDialog() = DialogResult.OK Then
            ' This name is also passed below as the printed title.
            PrintDocument1.DocumentName = "Multisystem Event Log"
            PrintDocument1.PrinterSettings = dlg.PrinterSettings
            PrintDocument1.DefaultPageSettings = dlg.PrinterSettings.DefaultPageSettings
            ' Printing margins are in hundredths of an inch, so each is a tenth of an inch.
            PrintDocument1.DefaultPageSettings.Margins = New Drawing.Printing.Margins(10, 10, 10, 10)

            'The DataGridViewPrinter Contructor take these exact 8 parameter
            ' 1. The DataGridView to be printed
            ' 2. A reference to the PrintDocument
            ' 3. Center on page? (set it to True or False)
            ' 4. With title (set it to True or False)
            ' 5. Set the title (String)
            ' 6. Set the title's font (System.Drawing.Font)
            ' 7. Set the title's color (System.Drawing.Color)
            ' 8. With border? (set it to True of False)
            uxGridPrinter = New DataGridViewPrinter(DGVLogEventi,
                                                    PrintDocument1,
                                                    True,
                                                    True,
                                                    PrintDocument1.DocumentName,
                                                    New System.Drawing.Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point),
                                                    Color.Blue,
                                                    True)

            Dim preview As PrintPreviewDialog = New PrintPreviewDialog()
            preview.Document = PrintDocument1
            preview.ShowDialog()

        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The grid printer returns True while rows remain. Setting HasMorePages makes the print
        ' document raise PrintPage again for the next page, using the printer object created in
        ' uxPrint_Click.
        Dim newPage As Boolean = uxGridPrinter.DrawDataGridView(e.Graphics)
        If newPage Then
            e.HasMorePages = True
        End If
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnSaveCSV_Click(sender As Object, e As EventArgs) Handles btnSaveCSV.Click
        Dim csvData As String = String.Empty

        Dim csvExportDialog = New SaveFileDialog
        Dim separatore As String
        ' sList holds the user's Windows list separator; ";" is used when the value is absent.
        Using intlKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Control Panel\International", False)
            separatore = intlKey.GetValue("sList", ";")
        End Using

        'header
        For Each column As DataGridViewColumn In Me.DGVLogEventi.Columns
            csvData += column.HeaderText + separatore
        Next
        'remove the last comma
        csvData = csvData.TrimEnd(separatore)
        csvData += vbCrLf

        'now for the data
        For Each row As DataGridViewRow In Me.DGVLogEventi.Rows
            For Each cell As DataGridViewCell In row.Cells
                ' Every column in the grid is written, hidden ones included, and values are not
                ' quoted, so a value containing the separator splits into extra fields.
                csvData += cell.Value.ToString + separatore
            Next

            ' Removes exactly one trailing separator from each data line.
            If csvData.EndsWith(separatore) Then csvData = csvData.Remove(csvData.Length - separatore.Length)
            csvData += vbCrLf
        Next

        csvExportDialog.Filter = "CSV File (*.csv*)|*.csv"
        ' The text is built before the dialog opens; cancelling discards it.
        If csvExportDialog.ShowDialog() = windows.Forms.DialogResult.Cancel Then Exit Sub

        ' False overwrites any existing file rather than appending to it.
        My.Computer.FileSystem.WriteAllText(csvExportDialog.FileName, csvData, False)


    End Sub
End Class
