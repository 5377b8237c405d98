Public Class KeyValues
    Inherits Dictionary(Of String, String)

    Public Sub New()
    End Sub

    Public Sub New(ByVal s As String)
        FromString(s)
    End Sub

    ''' <summary>
    ''' Entries are split on "|" and key from value on "="; a piece without exactly one "=" is
    ''' skipped, and a repeated key makes Add throw.
    ''' </summary>
    Public Sub FromString(ByVal s As String)
        Dim kv() As String = s.Split("|"c)
        Me.Clear()
        For i As Integer = 0 To kv.Length - 1
            Dim xkv = kv(i).Split("="c)
            If xkv.Length = 2 Then Me.Add(xkv(0), xkv(1))
        Next
    End Sub

    ''' <summary>
    ''' Uses the same separators FromString reads, so a key or value containing "|" or "=" does not
    ''' round-trip.
    ''' </summary>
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
