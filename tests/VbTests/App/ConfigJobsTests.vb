Imports System.Linq

''' <summary>
''' The configuration-editing jobs as a user runs them: FormMain, created as the program creates it,
''' logged in as the administrator, a panel model picked, a new configuration opened from the start
''' page, then edited through its pages.
''' </summary>
<Collection("App start")>
Public Class ConfigJobsTests

    ''' <summary>A field of the program's Globali module (Friend to App).</summary>
    Private Shared Function Glob(name As String) As Object
        Return GetType(FormMain).Assembly.GetType("Globali").GetField(name).GetValue(Nothing)
    End Function

    Private Shared Function Data() As DALRITRO.GaldalorData.GaldalorData
        Return CType(Glob("CurrentData"), DALRITRO.GaldalorData.GaldalorData)
    End Function

    Private Shared Function Find(Of T As Control)(f As Control, name As String) As T
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Logs in, picks the panel model (PARK or rack) and opens a new configuration.</summary>
    Private Shared Function NewConfiguration(park As Boolean) As FormMain
        Dim f As New FormMain()
        f.Show()
        Application.DoEvents()
        Find(Of TextBox)(f, "TextBoxUserName").Text = "admin"
        Find(Of TextBox)(f, "TextBoxPassword").Text = "admin123"
        ' The login also opens a file named on the command line: the test host's arguments give
        ' a "not valid" message, closed here.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each o As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If o IsNot f Then o.Close()
                               Next
                           End Sub
        t.Start()
        Find(Of Button)(f, "ButtonLogin").PerformClick()
        t.Dispose()
        Find(Of CheckBox)(f, "chkParkCU").Checked = park
        Dim models As ComboBox = Find(Of ComboBox)(f, "cmbCU")
        models.SelectedIndex = 1
        Find(Of Button)(f, "btnOk").PerformClick()
        Dim link As LinkLabel = Find(Of LinkLabel)(f, "LinkLabelNewMultiscan")
        f.GetType().GetMethod("LinkLabelNewMultiscan_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {link, Nothing})
        Application.DoEvents()
        Return f
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub NewConfigurationEditedOnItsPagesIsSavedAndOpensAgain(park As Boolean)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".cfg")
        Using f As FormMain = NewConfiguration(park)
            Assert.True(Find(Of TabControl)(f, "TabControlMain").Visible)
            Assert.Equal(If(park, "PARK", ""), CType(Glob("TipoCentrale"), DataRow)("FormatoConfig").ToString())
            Find(Of TextBox)(f, "Distributor").Text = "ACME"
            Find(Of TextBox)(f, "Distributor").DataBindings(0).WriteValue()
            Dim ds As DataSet = Data().DatasetConfig
            Data().SaveConfig(file)
            f.OpenConfig(file)
            Assert.Equal("ACME", Data().DatasetConfig.Tables("tab_Centrale").Rows(0)("Distributor"))
        End Using
        IO.File.Delete(file)
    End Sub
End Class
