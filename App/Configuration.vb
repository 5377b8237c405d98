''' <summary>
''' Holds application-wide state shared across the program: the current user, the loaded data, the
''' serial and user datasets, the logger, the ini file and the save folders. It also offers helpers
''' to filter tables, default null values, pick channel colors, copy folder trees and run 7za.exe to
''' pack or unpack archives. GetChannelColor reads CurrentData, so that field must be assigned
''' before any channel is colored. The Configuration class builds per-unit folder paths from
''' TIPO_CENTRALE in this module, so that value must be set before those paths are requested.
''' </summary>
Friend Module Globali

  Public CurrentUser As New userObject
  Public PasswordSeriale As String = ""

  Public CurrentData As DALRITRO.GaldalorData.GaldalorData
  Public CPU_TYPE As Integer = 0

  Public Versione As String = My.Application.Info.Version.ToString.Substring(2) 'Skip the first 2 digits...Cause I don't want the default MYSELF.

  Public ConfigurationChanged As Boolean = False

  Public TIPO_CENTRALE As Integer = 0

  'Dimension defined into TEst_Mode
  Public MAX_NUM_EQUAZIONI As Integer = 255
  Public MAX_NUM_INPUT_MODULE As Integer = 255
  Public MAX_NUM_OUTPUT_MODULE As Integer = 512

  Public DatasetSerialSettings As obdelia.SerialSettingsDataSet  'Dataset con le settings di tutte le seriali utilizzate
  Public UsersDataSet As obdelia.UserManagerDataSet

  ''' <summary>
  ''' The default serial settings are one string whose four fields are separated by "|".
  ''' </summary>
  Public Const DEFAULTSERIALSETTINGS As String = "115200|N|8|1"

  Public TipoCentrale As DataRow

  Public Logger As DALRITRO.Logger.Logger

  Public ComPortNumber As Integer

  Public ConfigAutoSaveFolder As String
  Public LogsAutoSaveFolder As String

  Public MainForm As FormMain


  Public Ini As DALRITRO.IniFile

  ''' <summary>
  ''' An empty criteria or sort leaves the view unfiltered or in the table's own order. A criteria
  ''' string uses DataView RowFilter syntax, e.g. "Address = 3".
  ''' </summary>
  Public Function GetDataView(ByVal dt As DataTable, Optional ByVal criteria As String = "", Optional ByVal sort As String = "") As DataView

    Dim dv As DataView = New DataView(dt)

    If criteria <> "" Then
      dv.RowFilter = criteria
    End If
    If sort <> "" Then
      dv.Sort = sort
    End If

    Return dv

  End Function

  ''' <summary>
  ''' Both Nothing and DBNull give back ifNull, so database fields can be used without checks. The
  ''' default is 0; callers comparing with text pass "" instead.
  ''' </summary>
  Public Function Nz(ByVal o As Object, Optional ByVal ifNull As Object = 0) As Object
    If o Is Nothing Then Return ifNull
    If o Is System.DBNull.Value Then Return ifNull
    Return o
  End Function

  ''' <summary>
  ''' The channel's ModAddr finds the module type in tab_Moduli, and that type finds the firmware
  ''' code in lkp_TipiMod. A failed lookup yields 0 at either step, which falls into the Case Else
  ''' branches below.
  ''' </summary>
  Public Function GetChannelColor(ByVal drChan As Object) As Color

    Dim modType As Integer = Nz(CurrentData.ConfigLookup("IDTipoMod", "tab_Moduli", "Address = " & drChan("ModAddr").ToString), 0)
    Dim modFwCode As Integer = Nz(CurrentData.ConfigLookup("CodFw", "lkp_TipiMod", "IDTipoMod=" & modType), 0)

    Dim cl As Color = Color.White

    ' Status picks the base color. For statuses 3, 50 and 4 the firmware code refines it: status 4
    ' with code 20 gives LimeGreen, and with an unknown code gives Yellow. Unlisted statuses get
    ' LightCoral, the same as 0 and 1.
    Select Case Nz(drChan("Status"), 0)

      Case 0, 1
        cl = Color.FromName("LightCoral")

      Case 2
        cl = Color.FromName("Gray")

      Case 3, 50
        Select Case modFwCode
          Case 10
            cl = Color.FromName("Gold")
          Case 20
            cl = Color.FromName("LightGreen")
          Case Else
            cl = Color.FromName("LemonChiffon")
        End Select

      Case 4
        Select Case modFwCode

          Case 10
            cl = Color.FromName("Orange")
          Case 20
            cl = Color.FromName("LimeGreen")
          Case Else
            cl = Color.FromName("Yellow")

        End Select

      Case 5
        cl = Color.FromName("Red")

      Case Else
        cl = Color.FromName("LightCoral")
    End Select

    ' A relay event type of "FAULT" overrides every status color: DarkCyan when the status is 4,
    ' otherwise Cyan. It runs last so that it wins over the choice above.
    If Nz(CurrentData.ConfigLookup("TipoEvt", "lkp_TipiEvtRelay", "IDTipoEvtRelay = " & Nz(drChan("IDTipoEvtRelay"), 0)), "") = "FAULT" Then
      If Nz(drChan("status"), 0) = 4 Then
        cl = Color.DarkCyan
      Else
        cl = Color.Cyan
      End If
    End If


    Return cl

  End Function


  ''' <summary>
  ''' Recursively copies files and subfolders; any entry whose name equals exclude, compared
  ''' case-insensitively, is skipped. With Overwrite False, files already present at the destination
  ''' are left untouched.
  ''' </summary>
  Public Sub CopyDirectory(ByVal SourcePath As String, ByVal DestPath As String, Optional ByVal Overwrite As Boolean = False, Optional ByVal exclude As String = ".svn")

    Dim SourceDir As New IO.DirectoryInfo(SourcePath)
    Dim DestDir As New IO.DirectoryInfo(DestPath)

    If SourceDir.Exists Then
      ' Only the last level of the destination is created, so its parent must already exist or the
      ' copy throws before anything is written.
      If Not DestDir.Parent.Exists Then
        Throw New IO.DirectoryNotFoundException("Destination directory does not exist: " & DestDir.Parent.FullName)
      End If
      If Not DestDir.Exists Then
        DestDir.Create()
      End If
    Else
      Throw New IO.DirectoryNotFoundException("Source directory does not exist: " & SourceDir.FullName)
    End If

    Dim aFile As IO.FileInfo
    For Each aFile In SourceDir.GetFiles
      If aFile.Name.ToLower <> exclude.ToLower Then
        If Overwrite Then
          aFile.CopyTo(IO.Path.Combine(DestDir.FullName, aFile.Name), True)
          ' Clearing the attributes removes read-only flags carried over from the source, since an
          ' overwriting CopyTo onto a read-only file would fail on a later run.
          IO.File.SetAttributes(IO.Path.Combine(DestDir.FullName, aFile.Name), IO.FileAttributes.Normal)
        Else
          If (Not IO.File.Exists(IO.Path.Combine(DestDir.FullName, aFile.Name))) Then
            aFile.CopyTo(IO.Path.Combine(DestDir.FullName, aFile.Name), False)
            IO.File.SetAttributes(IO.Path.Combine(DestDir.FullName, aFile.Name), IO.FileAttributes.Normal)
          End If
        End If

      End If

    Next
    For Each aSubDir As IO.DirectoryInfo In SourceDir.GetDirectories
      If aSubDir.Name.ToLower <> exclude.ToLower Then
        ' Subfolders are copied with the exclusion name set to ".svn" rather than the caller's
        ' value.
        CopyDirectory(aSubDir.FullName, IO.Path.Combine(DestDir.FullName, aSubDir.Name), Overwrite, ".svn")
      End If
    Next
  End Sub

  ''' <summary>
  ''' Runs 7za.exe from the application folder with the "a" command at compression level 9, quoting
  ''' both paths so spaces survive. When encrypt is True, a fixed password switch is appended.
  ''' Returns the tool's exit code.
  ''' </summary>
  Public Function SevenZip(srcPath As String, destPath As String, Optional encrypt As Boolean = True) As Integer

    Dim startInfo As New ProcessStartInfo
    If encrypt Then
      startInfo.Arguments = "a -mx9 " + Chr(34) + destPath + Chr(34) + " " + Chr(34) + srcPath + Chr(34) + " -pARCHIVE_PASSWORD"
    Else
      startInfo.Arguments = "a -mx9 " + Chr(34) + destPath + Chr(34) + " " + Chr(34) + srcPath + Chr(34)
    End If
    startInfo.CreateNoWindow = True
    startInfo.UseShellExecute = False
    startInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
    startInfo.FileName = IO.Path.Combine(My.Application.Info.DirectoryPath, "7za.exe")
    startInfo.WorkingDirectory = My.Application.Info.DirectoryPath

    startInfo.RedirectStandardOutput = True

    Dim zipProcess As Process = Process.Start(startInfo)
    ' Standard output is read to the end before WaitForExit; waiting first could block forever
    ' once the redirected output buffer fills.
    Dim output As String = zipProcess.StandardOutput.ReadToEnd()

    zipProcess.WaitForExit()
    Return zipProcess.ExitCode

  End Function

  ''' <summary>
  ''' Extracts with the fixed password into a "temp" folder next to destPath; -y answers yes to
  ''' every prompt. Only the first extracted file is moved onto destPath, replacing any existing
  ''' file, and then the temp folder is deleted.
  ''' </summary>
  Public Function SevenZipUnzip(srcPath As String, destPath As String) As Integer

    Dim fi As New IO.FileInfo(destPath)
    Dim oDir As String = IO.Path.Combine(fi.DirectoryName, "temp")

    IO.Directory.CreateDirectory(oDir)

    Dim startInfo As New ProcessStartInfo
    startInfo.Arguments = "x -mx9 " + Chr(34) + srcPath + Chr(34) + " -pARCHIVE_PASSWORD" + " -o" + Chr(34) + oDir + Chr(34) + " -y"
    startInfo.CreateNoWindow = True
    startInfo.UseShellExecute = False
    startInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
    startInfo.FileName = IO.Path.Combine(My.Application.Info.DirectoryPath, "7za.exe")
    startInfo.WorkingDirectory = My.Application.Info.DirectoryPath

    startInfo.RedirectStandardOutput = True

    Dim zipProcess As Process = Process.Start(startInfo)
    Dim output As String = zipProcess.StandardOutput.ReadToEnd()

    zipProcess.WaitForExit()

    Dim dirInfo As New IO.DirectoryInfo(oDir)
    Dim fileInfos As IO.FileInfo() = dirInfo.GetFiles()

    ' When nothing was extracted, -1 is returned and the temp folder is left in place.
    If fileInfos.Length = 0 Then
      Return -1
    Else
      My.Computer.FileSystem.MoveFile(fileInfos(0).FullName, destPath, True)
      My.Computer.FileSystem.DeleteDirectory(oDir, FileIO.DeleteDirectoryOption.DeleteAllContents)
      Return zipProcess.ExitCode
    End If

  End Function


End Module

Public Class Configuration

  Public Shared Function isDebugMode() As Boolean
#If DEBUG Then
    Return True
#Else
    Return False
#End If
  End Function

  ''' <summary>
  ''' The name is matched case-insensitively and an unknown name throws. APPDATAPATH and LOGPATH
  ''' depend on TIPO_CENTRALE, so it must be set first; e.g. 3 gives "...\Miroza\GALDALOR_3".
  ''' </summary>
  Public Shared Function GetApplicationVariable(variable As String) As String

    ' The name is uppercased first, so "logpath" and "LOGPATH" both match.
    Select Case variable.ToUpper

      Case "APPDATAPATH"
        Return IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), "Miroza\GALDALOR_" & TIPO_CENTRALE)
      Case "APPDATAPATH_MIROZA"
        Return IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), "Miroza")

      Case "SCADAPATH"
        Return IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), "Miroza\GALDALOR_SCADA")

      Case "LOGPATH"
        Return IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), "Miroza\GALDALOR_" & TIPO_CENTRALE)

      ' The App_Data folder is searched for in the program folder, then one level up, then three
      ' levels up, and the first one found is returned. "" means none exists.
      Case "APPDATAPATH_X" 'To be used only in the datamanager
        Dim res As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "App_Data")
        If IO.Directory.Exists(res) = True Then Return res

        res = IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\..\App_Data")
        If IO.Directory.Exists(res) = True Then Return res

        res = IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\..\..\..\App_Data")
        If IO.Directory.Exists(res) = True Then Return res

        Return ""

      ' Returns whatever ConfigAutoSaveFolder holds, which is Nothing until it is assigned.
      Case "CFGDATAPATH" 'new config manager
        Return ConfigAutoSaveFolder

      ' The same search as above for a "test" folder, in the program folder and then three levels
      ' up; "" when neither exists.
      Case "COMMTEMPPATH" 'To be used in the communication tester
        Dim res As String = My.Application.Info.DirectoryPath & "\test"
        If IO.Directory.Exists(res) = True Then Return res

        res = My.Application.Info.DirectoryPath & "\..\..\..\test"
        If IO.Directory.Exists(res) = True Then Return res

        Return ""

      Case Else
        Throw New Exception("GetApplicationVariable error: variable " & variable & " not defined")
    End Select


  End Function

End Class
