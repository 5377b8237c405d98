''' <summary>
''' Holds the identity of the logged-in user and checks credentials against the Users and Category
''' tables of UsersDataSet. Login finds the row for the user name, decrypts its stored password and
''' compares it with the given one. On a match it fills every identity field. On a mismatch the
''' fields keep their previous values, and Reset clears them back to their defaults. Each outcome is
''' returned as a LoginResult value and logged.
''' </summary>
Public Class userObject
  Public Id As Integer = 0
  Public Name As String = ""
  Public SurName As String = ""
  Public Category As Integer = 0
  Public CategoryName As String = ""
  Public UserName As String = ""
  Private Key_AppDataPath As String

  Public Enum LoginResult
    Accepted = 1
    Rejected = 2
    DataError = 3
  End Enum

  Public Sub Reset()
    Id = 0
    Category = 0
    CategoryName = ""
    Name = ""
    SurName = ""
    UserName = ""

  End Sub

  Public Function Login(ByVal UserName As String, ByVal password As String) As Integer

    Key_AppDataPath = Configuration.GetApplicationVariable("AppDataPath")
    Dim DocumentsFolder As String = Key_AppDataPath
    Dim usersFileName As String = "\users.xml"
    Dim usersFile As String = DocumentsFolder & usersFileName
    Dim categoryFileName As String = "\category.xml"
    Dim categoryFile As String = DocumentsFolder & categoryFileName

    ' DataError is returned before any lookup when the dataset has not been loaded.
    If UsersDataSet Is Nothing Then
      Return LoginResult.DataError
    End If

    ' Single quotes are doubled so the name is read literally inside the filter, for example
    ' O'Neil becomes UserName='O''Neil'.
    Dim rec() As DataRow = UsersDataSet.Users.Select("UserName='" & Replace(UserName, "'", "''") & "'")
    ' An unknown user name is rejected and logged in the same way as a wrong password.
    If rec.Length = 0 Then
      Logger.Log(DALRITRO.Logger.LogType.LTWarning, "Invalid login: User=" & UserName, "", "")
      Return LoginResult.Rejected
    End If
    ' If several rows share the user name, only the first is checked.
    If DALRITRO.Encryption.Encryption.DecryptString(rec(0)("Password").ToString, "ENCRYPTION_KEY_PLACEHOLDER") = password Then
      Id = rec(0)("Id")
      Category = rec(0)("Category").ToString
      ' If no category matches, CategoryName is left empty rather than raising an error.
      Dim recCat() As DataRow = UsersDataSet.Category.Select("Id=" & Category, "")
      If recCat.Length > 0 Then
        Me.CategoryName = recCat(0)("Name")
      Else
        CategoryName = ""
      End If
      Name = rec(0)("Name").ToString
      SurName = rec(0)("SurName").ToString
      ' The stored user name is kept, not the text that was typed.
      Me.UserName = rec(0)("Username").ToString

      Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Login accepted: User=" & UserName, UserName, "")
      Return LoginResult.Accepted
    Else
      Logger.Log(DALRITRO.Logger.LogType.LTWarning, "Invalid login: User=" & UserName, "", "")
      Return LoginResult.Rejected
    End If


  End Function

End Class
