Imports System.IO
Imports System.Threading

''' <summary>
''' Test helper: runs stubs/panel/start-panel.sh in the current folder (where Mono finds "COMn")
''' on a port number of its own, with the panel's folder prepared by the test, and stops it.
''' </summary>
Public Class PanelStandIn
    Implements IDisposable

    ''' <summary>
    ''' Shared by every instance and advanced atomically, so the first panel gets port 61, the next
    ''' 62, and tests running in parallel never share a port or a folder.
    ''' </summary>
    Shared _next As Integer = 60
    Public ReadOnly Port As Integer = Interlocked.Increment(_next)
    Public ReadOnly Dir As String
    Dim _p As Process

    Public Sub New(ByVal options As String, Optional ByVal prepare As Action(Of String) = Nothing)
        ' The folder is named after the port, e.g. "panel61". A leftover from an earlier run is
        ' deleted so the panel's state and files start empty.
        Dir = Path.Combine(Environment.CurrentDirectory, "panel" & Port)
        If Directory.Exists(Dir) Then Directory.Delete(Dir, True)
        Directory.CreateDirectory(Path.Combine(Dir, "files"))
        ' prepare runs after "files" exists and before the script starts, so anything it writes,
        ' such as eventlog.bin, is in place when the panel starts.
        If prepare IsNot Nothing Then prepare(Dir)
        Dim script As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "panel", "start-panel.sh"))
        ' Quoted script path and current folder, then the port, then the options string appended
        ' as is, so one string can carry several flags.
        Dim si As New ProcessStartInfo("bash", """" & script & """ """ & Environment.CurrentDirectory & """ " & Port & " " & options)
        si.UseShellExecute = False
        si.RedirectStandardOutput = True
        si.EnvironmentVariables.Remove("LD_PRELOAD")
        _p = Process.Start(si)
        ' Blocks until the script prints its first line. End of output (Nothing) or a line without
        ' "ready" means the panel did not come up.
        Dim line As String = _p.StandardOutput.ReadLine()
        If line Is Nothing OrElse Not line.Contains("ready") Then Throw New InvalidOperationException("panel stand-in did not start: " & line)
    End Sub

    ''' <summary>
    ''' Rereads state.txt on every call and returns the text after the first line beginning "key=",
    ''' e.g. "login=1" gives "1", or Nothing if no line matches.
    ''' </summary>
    Public Function State(ByVal key As String) As String
        For Each l As String In File.ReadAllLines(Path.Combine(Dir, "state.txt"))
            If l.StartsWith(key & "=") Then Return l.Substring(key.Length + 1)
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs kill to send SIGTERM and waits for kill to finish, then gives the script up to 5
        ' seconds before the folder is deleted.
        Process.Start("kill", "-TERM " & _p.Id).WaitForExit()
        _p.WaitForExit(5000)
        Directory.Delete(Dir, True)
    End Sub
End Class
