' Stand-in for the one COM-runtime member ExportToExcel calls, compiled into DALRITROGaldalorData off Windows only
' (like stubs/oledb into DALRITRO: the compiler takes this source type over mscorlib's). There is
' no COM here, so the Excel stand-in's objects are plain managed objects, which Mono's
' Marshal.ReleaseComObject refuses ("Value must be a Com object"). Releasing such an object leaves
' no COM reference behind, so the count returned is 0.
Namespace Global.System.Runtime.InteropServices

  Friend NotInheritable Class Marshal

    Public Shared Function ReleaseComObject(o As Object) As Integer
      If o Is Nothing Then Throw New ArgumentNullException("o")
      Return 0
    End Function

  End Class

End Namespace
