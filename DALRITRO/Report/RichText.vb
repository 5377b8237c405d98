Imports System.Text
Imports System.IO

Namespace Report
''' <summary>
''' Fills an RTF template whose placeholders appear in the file as "$\{name\}", because RTF escapes
''' literal braces with a backslash.
''' </summary>
Public Class RichText

    Private _templatePath As String
    Private _rtf As String
    Private _sb As StringBuilder

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Must be called before ReplaceTag, GetTags or Save. _rtf keeps the file as read, while _sb is
    ''' the working copy with CRLF pairs removed, which RTF readers ignore, so a placeholder split
    ''' across lines becomes contiguous.
    ''' </summary>
    Public Sub Open(path As String)
        _templatePath = path
        _rtf = File.ReadAllText(path)
        _sb = New StringBuilder(_rtf)
        _sb.Replace(vbNewLine, "")
    End Sub

    ''' <summary>
    ''' Replaces every occurrence in _sb. Because GetTags reads _rtf, it still lists tags that have
    ''' already been replaced.
    ''' </summary>
    Public Sub ReplaceTag(tag As String, value As String)
        _sb.Replace("$\{" & tag & "\}", PrepareValue(value))
    End Sub

    ''' <summary>
    ''' Turns lowercase Italian accented letters into RTF \'hh hex escapes of their code points; for
    ''' example, à (0xE0) becomes \'e0. All other characters, including backslashes and braces, pass
    ''' through unchanged and are read as RTF syntax.
    ''' </summary>
    Private Function PrepareValue(value As String) As String
        value = value.Replace("à", "\'e0")
        value = value.Replace("è", "\'e8")

        value = value.Replace("é", "\'e9")

        value = value.Replace("ì", "\'ec")
        value = value.Replace("ò", "\'f2")
        value = value.Replace("ù", "\'f9")
        Return value
    End Function

    ''' <summary>
    ''' Writes the current contents of _sb, replacing any existing file at the path.
    ''' </summary>
    Public Sub Save(path As String)
        If File.Exists(path) Then
            File.Delete(path)
        End If
        File.WriteAllText(path, _sb.ToString)
    End Sub

    Private Enum ParseStatus
        Idle
        GotDollar
        GotBackslash
        GotOpeningPar
    End Enum

    ''' <summary>
    ''' A "$" resets the scan, a "\" counts only right after "$", and a "{" counts only after "$\".
    ''' Characters are then collected until "}". Tracing "$\{Nome\}": the collected name is "Nome",
    ''' because the "\" before "}" falls into the backslash case and is not appended. Duplicates are
    ''' returned once per occurrence.
    ''' </summary>
    Public Function GetTags() As String()
        Dim tagName As String = ""
        Dim status As ParseStatus = ParseStatus.Idle
        Dim tags As New List(Of String)
        For pos As Integer = 0 To _rtf.Length - 1
            Dim c As Char = _rtf.Substring(pos, 1)
            Select Case c
                Case "$"c
                    tagName = ""
                    status = ParseStatus.GotDollar
                Case "\"c
                    If status = ParseStatus.GotDollar Then
                        status = ParseStatus.GotBackslash
                    End If
                Case "{"c
                    If status = ParseStatus.GotBackslash Then
                        status = ParseStatus.GotOpeningPar
                    End If
                Case "}"c
                    If status = ParseStatus.GotOpeningPar Then
                        tags.Add(tagName)
                        status = ParseStatus.Idle
                    End If
                Case Else
                    If status = ParseStatus.GotOpeningPar Then
                        tagName &= c
                    End If
            End Select
        Next
        Return tags.ToArray
    End Function


    ''' <summary>
    ''' Keeps path1 up to, but not including, its last "}}", optionally adds \page, then appends
    ''' path2 from just after its second "{". For example, "{\rtf1 {x}}" followed by "{\rtf1
    ''' {\fonttbl...}...}" gives "{\rtf1 {x\page\fonttbl...}...}". path1 must contain "}}";
    ''' otherwise pos is 0 and Substring(0, -1) throws.
    ''' </summary>
    Public Shared Sub Combine(path1 As String, path2 As String, pathResult As String, Optional insertPageBreak As Boolean = True)
        Dim sb As New StringBuilder
        Dim rtf1 As String = File.ReadAllText(path1)
        Dim rtf2 As String = File.ReadAllText(path2)

        Dim pos As Integer = InStrRev(rtf1, "}}")
        sb.Append(rtf1.Substring(0, pos - 1))
        If insertPageBreak Then sb.Append("\page")

        pos = rtf2.IndexOf("{")
        pos = rtf2.IndexOf("{", pos + 1)
        sb.Append(rtf2.Substring(pos + 1))


        File.WriteAllText(pathResult, sb.ToString)
    End Sub

    ''' <summary>
    ''' Merges a second RTF file into a first by removing the second file's header groups and
    ''' appending only its body.
    ''' </summary>
    Private Class RTFUtiles

        Private Const cFuentes = "{\fonttbl"
        Private Const cColores = "{\colortbl"
        Private Const cHojaEstilos = "{\stylesheet"
        Private Const cAlmacen = "{\*\datastore"
        Private Const cEstilosLatentes = "{\*\latentstyles"

        Sub New()

        End Sub

        ''' <summary>
        ''' Builds the result in a sibling temporary file, then copies it over the main file and
        ''' deletes it. If the main file does not exist, the second file is simply copied into its
        ''' place.
        ''' </summary>
        Public Shared Sub Merge(ByVal pRtfPrincipalPath As String, ByVal pRtfAnyadirPath As String, insertPageBreak As Boolean)

            If (IO.File.Exists(pRtfPrincipalPath)) Then
                ' For example, report.rtf becomes reportPROV.rtf.
                Dim vNewFilePath As String = pRtfPrincipalPath.Replace(".rtf", "PROV.rtf")
                ' Encoding.Default is used for both reading and writing, so the bytes go through
                ' the same code page in each direction.
                Dim vFileNewWriter As New IO.StreamWriter(vNewFilePath, True, Encoding.Default)

                Using vFileReader As New IO.StreamReader(pRtfPrincipalPath, Encoding.Default)
                    Dim vLine As String = ""
                    ' Reads and tests the line in one expression until ReadLine returns Nothing.
                    While (InlineAssignHelper(vLine, vFileReader.ReadLine) IsNot Nothing)
                        Dim linea As String = vLine
                        ' On the last line the final character, expected to be the document's
                        ' closing brace, is dropped; a "}" is written back after the appended
                        ' content.
                        If vFileReader.EndOfStream Then
                            linea = linea.TrimEnd(New Char() {}).Substring(0, linea.Length - 1)
                        End If
                        vFileNewWriter.WriteLine(linea)
                        vFileNewWriter.Flush()
                    End While
                End Using

                If insertPageBreak Then vFileNewWriter.WriteLine("\page")
                vFileNewWriter.Flush()

                Dim vFileReaderConf As New IO.StreamReader(pRtfAnyadirPath, Encoding.Default)
                Dim vConfString As String = vFileReaderConf.ReadToEnd
                vFileReaderConf.Close()

                ' Contenido receives the second document already trimmed, so its last character is
                ' that document's closing brace.
                vFileNewWriter.WriteLine(Contenido(vConfString.Trim))
                vFileNewWriter.Flush()
                vFileNewWriter.WriteLine("}")
                vFileNewWriter.Flush()
                vFileNewWriter.Close()

                IO.File.Copy(vNewFilePath, pRtfPrincipalPath, True)
                IO.File.Delete(vNewFilePath)
            Else
                IO.File.Copy(pRtfAnyadirPath, pRtfPrincipalPath)
            End If
        End Sub


        ' a partir del segundo nivel
        Private Shared Function Contenido(ByVal pRtf As String) As String
            ' Removes, in order, the text before the first second-level group, then the color
            ' table, font table, stylesheet, datastore and latent-styles groups, and finally the
            ' last character. Each Replace removes every occurrence of the found text.
            Dim vReturn As String = pRtf

            Dim vInicio As String = Inicio(vReturn)
            vReturn = vReturn.Replace(vInicio, "")
            Dim vColores As String = Colores(vReturn)
            vReturn = vReturn.Replace(vColores, "")
            Dim vFuentes As String = Fuentes(vReturn)
            vReturn = vReturn.Replace(vFuentes, "")
            Dim vHojasEstilos As String = HojaEstilos(vReturn)
            vReturn = vReturn.Replace(vHojasEstilos, "")
            Dim vAlmacen As String = Almacen(vReturn)
            vReturn = vReturn.Replace(vAlmacen, "")
            Dim vEstilosLatentes As String = EstilosLatentes(vReturn)
            vReturn = vReturn.Replace(vEstilosLatentes, "")

            vReturn = vReturn.Substring(0, vReturn.Length - 1)

            Return vReturn
        End Function



        Private Shared Function Fuentes(ByVal pRtf As String) As String
            Return BuscarTag(pRtf, cFuentes)
        End Function

        Private Shared Function Colores(ByVal pRtf As String) As String
            Return BuscarTag(pRtf, cColores)
        End Function

        Private Shared Function HojaEstilos(ByVal pRtf As String) As String
            Return BuscarTag(pRtf, cHojaEstilos)
        End Function

        Private Shared Function Almacen(ByVal pRtf As String) As String
            Return BuscarTag(pRtf, cAlmacen)
        End Function

        Private Shared Function EstilosLatentes(ByVal pRtf As String) As String
            Return BuscarTag(pRtf, cEstilosLatentes)
        End Function


        ''' <summary>
        ''' Collects characters until the brace depth reaches 2 and excludes that "{". For example,
        ''' "{\rtf1\ansi{\fonttbl..." gives "{\rtf1\ansi". If depth never reaches 2, the whole
        ''' string is returned.
        ''' </summary>
        Private Shared Function Inicio(ByVal pRtf As String) As String
            Dim vInicioPos As Integer = 0
            Dim vReturn As String = String.Empty
            Dim vChars As Char() = pRtf.ToCharArray()
            Dim vNivel As Integer = 0

            For vPos As Integer = vInicioPos To pRtf.Length - 1
                If (vChars(vPos) = Char.Parse("{")) Then vNivel += 1
                If (vChars(vPos) = Char.Parse("}")) Then vNivel -= 1

                If vNivel = 2 Then Return vReturn

                vReturn += vChars(vPos).ToString()
            Next
            Return vReturn
        End Function

        ''' <summary>
        ''' Starting at the first occurrence of pTag, copies characters until the braces balance
        ''' back to zero, so the group is returned whole, including nested groups.
        ''' </summary>
        Private Shared Function BuscarTag(ByVal pRtf As String, ByVal pTag As String) As String
            Dim vReturn As String = String.Empty
            Dim vIndex As Integer = pRtf.IndexOf(pTag)
            Dim vChars As Char() = pRtf.ToCharArray()

            Try
                ' When pTag is absent, the scan starts at position 0 and returns the first
                ' balanced group found there.
                If (vIndex < 0) Then vIndex = 0

                Dim vNivel As Integer = 0
                For vPos As Integer = vIndex To vChars.Length - 1
                    vReturn += vChars(vPos).ToString()
                    If (vChars(vPos) = Char.Parse("{")) Then vNivel += 1
                    If (vChars(vPos) = Char.Parse("}")) Then vNivel -= 1

                    If (vNivel = 0) Then Return vReturn
                Next
            Catch ex As Exception
                Throw ex
            End Try

            Return vReturn
        End Function


        ''' <summary>
        ''' Lets Merge assign the line read and test it for Nothing within a single While condition.
        ''' </summary>
        Private Shared Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
            target = value
            Return value
        End Function
    End Class


End Class
End Namespace
