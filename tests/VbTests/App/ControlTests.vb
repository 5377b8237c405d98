Imports System.Drawing.Printing

''' <summary>
''' The threshold editor the alarm pages rest on, and the event log's printer.
''' </summary>
Public Class ControlTests

    <Fact>
    Public Sub ThresholdEditorKeepsItsValueWhenValueChangingCancelsAndStaysInItsRange()
        Using ed As New CtlSogliaEditor()
            ed.Maximum = 50
            ed.Minimum = 10
            Dim changed As Integer = 0
            AddHandler ed.ValueChanged, Sub() changed += 1
            ' Any proposed value above 30 is cancelled, so only setting 20 counts as a change.
            AddHandler ed.ValueChanging, Sub(sender As Object, proposed As Decimal, ByRef cancel As Boolean) cancel = proposed > 30
            ed.Value = 20
            ' 40 is within 10 to 50 but cancelled by the handler, so the value stays 20 and
            ' ValueChanged is not raised again.
            ed.Value = 40
            Assert.Equal(20D, ed.Value)
            Assert.Equal(1, changed)
            ' 5 is below Minimum, so the value is asserted to be clamped to 10.
            ed.Value = 5
            Assert.Equal(10D, ed.Value)
        End Using
    End Sub

    <Fact>
    Public Sub EventLogPrinterAsksForAnotherPageWhileRowsRemain()
        ' With AllowUserToAddRows off, the grid holds exactly the 30 rows added, without an empty
        ' new row.
        Using grid As New DataGridView With {.AllowUserToAddRows = False}, doc As New PrintDocument(), bmp As New Bitmap(300, 300), g As Graphics = Graphics.FromImage(bmp)
            grid.Columns.Add("c", "Event")
            For i As Integer = 1 To 30
                grid.Rows.Add("event " & i)
            Next
            Dim printer As New DataGridViewPrinter(grid, doc, True, True, "Log", New Font("Arial", 12), Color.Blue, True)
            Dim pages As Integer = 1
            ' Each True return means another page is wanted, so pages counts the pages printed.
            Do While printer.DrawDataGridView(g)
                pages += 1
            Loop
            Assert.InRange(pages, 2, 10)
            ' A call made after the last page is asserted to return True again.
            Assert.True(printer.DrawDataGridView(g))
        End Using
    End Sub
End Class
