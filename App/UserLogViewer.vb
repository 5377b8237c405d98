Imports obdelia

Public Class UserLogViewer

  Private Key_AppDataPath As String
  Private DocumentsFolder As String
  Private usersLogFileName As String = "\usersLog.xml"
  Public usersLogFile As String

  Private Sub UserLogViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' The log path is rebuilt on each load from the AppDataPath application setting.
    Key_AppDataPath = Configuration.GetApplicationVariable("AppDataPath")
    DocumentsFolder = Key_AppDataPath
    ' The file name starts with a backslash, so plain concatenation places the file directly
    ' inside the AppDataPath folder.
    usersLogFile = DocumentsFolder & usersLogFileName

    ' When no log file exists yet, nothing is read and the UsersLog table stays empty.
    If CheckFileExistence() = True Then
      LoadDataSet()
    End If
  End Sub

  Public Function CheckFileExistence() As Boolean
    If My.Computer.FileSystem.FileExists(usersLogFile) Then
      Return True
    Else
      Return False
    End If
  End Function

  Public Sub LoadDataSet()
    UserManagerDataSet.UsersLog.ReadXml(usersLogFile)

  End Sub

End Class

''' <summary>
''' Records one user action by reading the whole XML log, adding a row and rewriting the file on
''' every call.
''' </summary>
Public Class userLogObject

  Private Key_AppDataPath As String
  Private DocumentsFolder As String
  Private usersLogFileName As String = "UsersLog.xml"
  Private usersLogFile As String

  Public Sub AddLog(ByVal UserId As Integer, ByVal ActionId As Integer)
    ' Path.Combine supplies the separator, so this file name has no leading backslash.
    usersLogFile = IO.Path.Combine(Configuration.GetApplicationVariable("LOGPATH"), usersLogFileName)

    Dim fi As New IO.FileInfo(usersLogFile)
    ' The folder is created first so that WriteXml can succeed the first time anything is logged.
    If Not IO.Directory.Exists(fi.DirectoryName) Then
      IO.Directory.CreateDirectory(fi.DirectoryName)
    End If

    Dim UserLogDataSet As New UserManagerDataSet
    ' With no existing file the dataset starts empty, and the write creates a file that holds only
    ' this entry.
    If My.Computer.FileSystem.FileExists(usersLogFile) Then
      UserLogDataSet.UsersLog.ReadXml(usersLogFile)
    End If

    Dim Rec As UserManagerDataSet.UsersLogRow

    Rec = UserLogDataSet.UsersLog.NewRow
    Rec.User = UserId
    Rec.Action = ActionId
    Rec.TimeStamp = Now
    UserLogDataSet.UsersLog.AddUsersLogRow(Rec)

    ' WriteSchema stores the table schema with the rows, so the next ReadXml restores the column
    ' types.
    UserLogDataSet.UsersLog.WriteXml(usersLogFile, System.Data.XmlWriteMode.WriteSchema)

 End Sub

End Class
