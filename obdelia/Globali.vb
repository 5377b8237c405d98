' Finds the detector model row for a module address by parsing the module's note into key/value
' pairs and matching its SensorCode against the model codes; Nz maps Nothing or DBNull to a
' default.
Option Strict Off
Option Explicit On

Imports System.runtime.InteropServices


Public Module Globali

    Public CPU_TYPE As Integer


    Public Function FindModelloSensoreRow(ds As MultiSystemDataSet, dsProf As dsProfiles, moduleAddress As Integer) As DataRow
        Dim ml As DataRow()
        ml = ds.ModulesLoop.Select("Address = " & moduleAddress)
        If ml.Length = 0 Then Return Nothing
        Dim kv As New KeyValues(ml(0)("note").ToString)
        ' A note without SensorCode throws here; the string value converts to Integer implicitly
        ' because Option Strict is Off.
        Dim SensorType As Integer = kv("SensorCode")
        Dim ModelloRow As DataRow()
        ModelloRow = dsProf.ModelliDetector.Select("Codice = " & SensorType)
        If ModelloRow.Length = 0 Then Return Nothing
        Return ModelloRow(0)
    End Function

    Function Nz(ByVal o As Object, Optional ifNull As Object = 0) As Object
        If o Is Nothing Then Return ifNull

        If o Is DBNull.Value Then Return ifNull
        Return o
    End Function

End Module
