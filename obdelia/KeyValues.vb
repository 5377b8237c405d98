Public Class KeyValues
    Inherits Dictionary(Of String, String)


#Region " Constructor "

    Public Sub New()
        'Inizializza il dizionario
    End Sub


    Public Sub New(s As String)

        FromString(s)
    End Sub

#End Region

#Region " String (De)Serialization "

    Public Sub FromString(s As String)

        Dim KeyValuesArr() As String
        Dim KeyValueArr() As String

        'Splitta gli elementi coppia_chiave 
        KeyValuesArr = s.Split(CChar("|"))
        Me.Clear()

        'Itera le coppie e le inserisce nel dizionario
        For i As Integer = 0 To KeyValuesArr.Length - 1
            'Per ogni coppia_chiave, splitta in Key ed in Value
            KeyValueArr = KeyValuesArr(i).Split(CChar("="))

            ' Pairs without exactly one "=" (e.g. "a=b=c" or an empty segment) are skipped; a
            ' repeated key makes Add throw.
            If KeyValueArr.Length = 2 Then Me.Add(KeyValueArr(0), KeyValueArr(1))

        Next
    End Sub

    ''' <summary>
    ''' Inverse of FromString, but keys or values containing "|" or "=" won't parse back the same.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim s As String = ""
        For Each kvp In Me
            If s = "" Then
                s = kvp.Key & "=" & kvp.Value
            Else
                s = s & "|" & kvp.Key & "=" & kvp.Value
            End If
        Next
        Return s
    End Function

#End Region

End Class
