' Declares the contract for a database manager that runs SQL through one object. Reads return a
' DataTable, one DataRow or a scalar Object; Write and ExecSP return an Integer, and ExecSP2
' returns a DataTable. The same instance also exposes transaction control, the underlying ADO.NET
' connection, adapter, command builder and transaction, quoting helpers, Access-style lookups and
' key-based encryption settings.
Imports System.Data.Common

Namespace DbMgr
Public Interface IDbMgr
	Sub BeginTrans()
	Sub Commit()
	Sub Rollback()

	Sub Close()

	Function Read(ByVal sql As String) As DataTable
	''' <summary>
	''' With the ParamArray overloads, callers pass argument values inline after the SQL text, or
	''' pass none at all.
	''' </summary>
	Function Read(ByVal sql As String, ByVal ParamArray [params] As Object()) As DataTable

	Function ReadScalar(ByVal sql As String, ByVal ParamArray [params] As Object()) As Object
	Function ReadSingleRow(ByVal sql As String, ByVal ParamArray [params] As Object()) As DataRow

	Function Write(ByVal sql As String) As Integer
	Function Write(ByVal sql As String, ByVal ParamArray [params] As Object()) As Integer
	Function ExecSP(ByVal sql As String, ByVal ParamArray params As Object()) As Integer
	Function ExecSP2(ByVal sql As String, ByVal ParamArray params As Object()) As DataTable


	Function GetLastId() As Integer
	Function Quote(value As Object) As String
	Function Quote(value As Object, ByVal tipo As String) As String
	Function ParseDecimal(value As String) As String

	Property LogActivity As Boolean
	Event DataModified()
	Property RaiseEvents As Boolean

	ReadOnly Property Connection() As DbConnection
	ReadOnly Property Adapter() As DbDataAdapter
	ReadOnly Property CommandBuilder() As DbCommandBuilder
	ReadOnly Property Transaction() As DbTransaction

	Property Timeout As Integer
	Property AutoCloseConnection As Boolean

	' MS Access
	Function DLookup(ByVal espressione As String, ByVal dominio As String, Optional ByVal criteri As String = "") As Object
	Function Nz(valore As Object, Optional valoreSeNull As Object = "") As Object

	ReadOnly Property Scaffhold As Scaffhold

	Sub OpenKey(ByVal keyName As String, ByVal password As String)
	Sub CloseKey()
	Property UseEncryption As Boolean

End Interface
End Namespace
