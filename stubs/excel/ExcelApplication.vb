' Stand-in for Excel automation (no COM here): CreateObject("Excel.Application") finds this class by
' its ProgId. It has only the members GaldalorData.ExportToExcel calls. A workbook is a text file: a
' line "[sheet name]" starts each sheet, then one line per row with the cells separated by tabs.
' Open reads such a file (the xlsexport template), the cells written are kept, SaveAs writes the
' sheets back in the same form.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace ExcelStub

  <ProgId("Excel.Application"), ComVisible(True)>
  Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks

    Public Function Sheets(name As String) As Worksheet
      Return Workbooks.Last.Worksheets(name)
    End Function

    Public Sub Quit()
      Workbooks.Clear()
    End Sub
  End Class

  Public Class Workbooks
    Inherits List(Of Workbook)

    Public Function Open(fileName As String) As Workbook
      Dim wb As New Workbook
      Dim sheet As Worksheet = Nothing
      For Each line As String In File.ReadAllLines(fileName)
        If line.StartsWith("[") AndAlso line.EndsWith("]") Then
          sheet = New Worksheet(line.Substring(1, line.Length - 2))
          wb.Sheets.Add(sheet)
        ElseIf sheet IsNot Nothing Then
          sheet.AddRow(line.Split(ControlChars.Tab))
        End If
      Next
      Add(wb)
      Return wb
    End Function
  End Class

  Public Class Workbook
    Public ReadOnly Sheets As New List(Of Worksheet)

    Public Function Worksheets(name As String) As Worksheet
      Dim found As Worksheet = Sheets.Find(Function(s) s.Name = name)
      If found Is Nothing Then Throw New ArgumentException("No sheet named " & name)
      Return found
    End Function

    Public Sub SaveAs(fileName As String)
      Using w As New StreamWriter(fileName)
        For Each s As Worksheet In Sheets
          w.WriteLine("[" & s.Name & "]")
          s.Write(w)
        Next
      End Using
    End Sub
  End Class

  Public Class Worksheet
    Public ReadOnly Name As String
    Private ReadOnly _cells As New Dictionary(Of Integer, Dictionary(Of Integer, Range))

    Public Sub New(name As String)
      Me.Name = name
    End Sub

    Friend Sub AddRow(values As String())
      Dim row As Integer = _cells.Count + 1
      _cells(row) = New Dictionary(Of Integer, Range)
      For c As Integer = 1 To values.Length
        If values(c - 1) <> "" Then Cells(row, c).Value = values(c - 1)
      Next
    End Sub

    ' Cells(r, c) = v sets the cell's value, as Excel's default member does.
    Public Property Cells(row As Integer, col As Integer) As Object
      Get
        If Not _cells.ContainsKey(row) Then _cells(row) = New Dictionary(Of Integer, Range)
        If Not _cells(row).ContainsKey(col) Then _cells(row)(col) = New Range
        Return _cells(row)(col)
      End Get
      Set(value As Object)
        Cells(row, col).Value = value
      End Set
    End Property

    Public Sub [Select]()
    End Sub

    Friend Sub Write(w As TextWriter)
      If _cells.Count = 0 Then Return
      For r As Integer = 1 To _cells.Keys.Max
        Dim values As New List(Of String)
        If _cells.ContainsKey(r) AndAlso _cells(r).Count > 0 Then
          For c As Integer = 1 To _cells(r).Keys.Max
            values.Add(If(_cells(r).ContainsKey(c), Convert.ToString(_cells(r)(c).Value), ""))
          Next
        End If
        w.WriteLine(String.Join(ControlChars.Tab, values))
      Next
    End Sub
  End Class

  Public Class Range
    Public Property Value As Object
  End Class

End Namespace
