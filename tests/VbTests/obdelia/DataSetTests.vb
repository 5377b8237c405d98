Imports System.IO
Imports obdelia

''' <summary>
''' Putting this class in the "App start" xUnit collection keeps it from running in parallel with
''' other tests in that collection, which matters because the load test watches every open form.
''' </summary>
<Collection("App start")>
Public Class MultiSystemDataSetTests
    <Fact>
    Public Sub SaveThenLoadGivesSameRowsAndFileIsEncrypted()
        ' A GUID-based name in the temp folder keeps concurrent or repeated runs from sharing a
        ' file.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".gms")
        Dim ds As New MultiSystemDataSet
        ds.Areas.AddAreasRow(1, "North", "Red", 1)
        ds.ModulesLoop.AddModulesLoopRow(1, "Sensor", 12, 0, 345, "", 0, 1, "North", "SensorCode=7")
        ds.SaveData(file)

        Dim onDisk As String = IO.File.ReadAllText(file)
        ' Neither the row text nor an XML declaration may appear on disk, so the saved data must
        ' not be plain DataSet XML.
        Assert.DoesNotContain("North", onDisk)
        Assert.DoesNotContain("<?xml", onDisk)

        Dim back As New MultiSystemDataSet
        ' A LoadData result of 0 means success, and areaIDAndName is expected to join the area ID
        ' and name as "1 - North".
        Assert.Equal(0, back.LoadData(file))
        Assert.Equal("1 - North", back.Areas(0).areaIDAndName)
        Assert.Equal(12, back.ModulesLoop(0).Address)
        Assert.Equal("SensorCode=7", back.ModulesLoop(0).Note)
        Assert.Equal(345, back.ModulesLoop(0).SerialNumber)
    End Sub

    <Fact>
    Public Sub LoadOfAFileThatIsNotADataSetWarnsAndReturnsMinusOne()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".gms")
        IO.File.WriteAllText(file, "not a configuration")
        Dim captions As New List(Of String)
        Dim result As Integer
        ' Forms other tests left open (hidden popups) are not this call's.
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        ' LoadData blocks while it shows its warning, and this timer is what lets it return: its
        ' ticks still run during that wait, record the caption of each form opened since the
        ' snapshot, and close it.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).Except(before).ToList()
                                            captions.Add(f.Text)
                                            f.Close()
                                        Next
                                    End Sub
            closer.Start()
            result = New MultiSystemDataSet().LoadData(file)
        End Using
        ' A file that is not a saved data set must give -1.
        Assert.Equal(-1, result)
        ' Exactly one new form must have appeared during the call, with the caption "Loading
        ' data".
        Assert.Equal({"Loading data"}, captions.ToArray())
    End Sub
End Class

Public Class LanguageSettingsDataSetTests
    <Fact>
    Public Sub SaveThenLoad()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml")
        Dim ds As New LanguageSettingsDataSet
        ds.Languages.AddLanguagesRow("en", "English")
        ds.Languages.AddLanguagesRow("it", "Italiano")
        ds.SaveData(file)
        ' The language file must not hold the language names in readable form either.
        Assert.DoesNotContain("English", IO.File.ReadAllText(file))

        Dim back As New LanguageSettingsDataSet
        Assert.Equal(0, back.LoadData(file))
        ' Rows must come back in the order they were added.
        Assert.Equal({"en=English", "it=Italiano"}, back.Languages.Select(Function(r) r.LanguageID & "=" & r.LanguageName).ToArray())
        ' A file that does not exist also gives -1.
        Assert.Equal(-1, New LanguageSettingsDataSet().LoadData(file & ".missing"))
    End Sub
End Class

Public Class KeyValuesTests
    <Fact>
    Public Sub FromAndToString()
        ' "broken" has no '=' and "a=b=c" has two, and the expected count of 2 shows both are
        ' dropped.
        Dim kv As New KeyValues("SensorCode=7|Range=100|broken|a=b=c")
        Assert.Equal(2, kv.Count)
        Assert.Equal("7", kv("SensorCode"))
        ' ToString rejoins the kept pairs with '|' in their original order.
        Assert.Equal("SensorCode=7|Range=100", kv.ToString())
        ' A key that repeats must raise ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() kv.FromString("x=1|x=2"))
    End Sub
End Class

Public Class GlobaliTests
    <Fact>
    Public Sub FindModelloSensoreRow()
        Dim ds As New MultiSystemDataSet
        ds.ModulesLoop.AddModulesLoopRow(1, "Sensor", 12, 0, 1, "", 0, 1, "", "SensorCode=7")
        ds.ModulesLoop.AddModulesLoopRow(1, "Sensor", 13, 0, 2, "", 1, 1, "", "SensorCode=8")
        Dim prof As New dsProfiles
        ' Address 12 has SensorCode=7, which matches this model row. Address 13 has code 8 with no
        ' model row, and address 99 has no module row, so both lookups are expected to return
        ' Nothing.
        prof.ModelliDetector.AddModelliDetectorRow("Catalytic", "SIL2", 1, 7)

        Assert.Equal("Catalytic", Globali.FindModelloSensoreRow(ds, prof, 12)("Descrizione"))
        Assert.Null(Globali.FindModelloSensoreRow(ds, prof, 13))
        Assert.Null(Globali.FindModelloSensoreRow(ds, prof, 99))
    End Sub
End Class
