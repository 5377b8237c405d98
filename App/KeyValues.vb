''' <summary>
''' Stores string pairs and converts them to and from text shaped like a=1|b=2. FromString clears
''' the dictionary first and keeps only segments with exactly one '=', so 'c' and 'd=1=2' are
''' dropped; a repeated key makes Add throw. ToString rebuilds the same shape in enumeration order.
''' </summary>
Public Class KeyValues
    Inherits Dictionary(Of String, String)

    Public Sub New()
    End Sub

    Public Sub New(ByVal s As String)
        FromString(s)
    End Sub

    Public Sub FromString(ByVal s As String)
        Dim entries() As String = s.Split("|"c)
        Me.Clear()
        For i As Integer = 0 To entries.Length - 1
            Dim pair = entries(i).Split("="c)
            If pair.Length = 2 Then Me.Add(pair(0), pair(1))
        Next
    End Sub

    Public Overrides Function ToString() As String
        Dim s As String = ""
        For Each item As KeyValuePair(Of String, String) In Me
            If s = "" Then
                s = item.Key & "=" & item.Value
            Else
                s &= "|" & item.Key & "=" & item.Value
            End If
        Next
        Return s
    End Function

End Class
