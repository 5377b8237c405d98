' On load, builds the category file path from the AppDataPath application variable. It reads that
' XML into the dataset's Category table only when the file exists, so a missing file leaves the
' table unloaded.
Imports obdelia.DatabaseStructure

Public Class categoryViewer
    Private Key_AppDataPath As String
    Private DocumentsFolder As String
    ''' <summary>
    ''' The leading backslash supplies the separator, because this is appended straight onto the
    ''' folder path.
    ''' </summary>
    Private categoryFileName As String = "\category.xml"
    Public categoryFile As String
    Private Sub categoryViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' server locations
        Key_AppDataPath = Configuration.GetApplicationVariable("AppDataPath")
        ' client location
        DocumentsFolder = Key_AppDataPath
        ' file location
        categoryFile = DocumentsFolder & categoryFileName
        If Me.CheckFileExistence = True Then
            LoadDataSet()

        End If
    End Sub
    Function CheckFileExistence() As Boolean
        If My.Computer.FileSystem.FileExists(categoryFile) Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Sub LoadDataSet()
        Me.UserManagerDataSet.Category.ReadXml(categoryFile)
    End Sub

End Class
