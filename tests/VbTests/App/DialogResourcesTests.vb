''' <summary>
''' The dialogs and overviews open from their .resx files:
''' each is created as the program creates it, once the administrator has logged in and chosen a
''' panel model, and every control it lays out is sized, inside its parent and, where it shows
''' text, labelled.
''' </summary>
<Collection("App start")>
Public Class DialogResourcesTests
    Implements IClassFixture(Of ProgramWithPanelModel)

    Public Shared Function Screens() As IEnumerable(Of Object())
        Return From n In {"FormScegliSensori", "FormUserManager", "FormScegliModuli", "RedundantChannel",
                          "selectConfigTypeWnd", "DeleteChangeAreaModule", "AddZone", "FormChangeSerialPwd",
                          "FormConfCancMdl", "FormNewPermissions", "SerialSettings", "PageZone", "FormUserLog",
                          "VotingSettings", "ConfirmWindow", "FormSerialPwd", "UserLogViewer",
                          "EventLogReaderDialog", "FormException", "categoryViewer", "MultiSystemInfo",
                          "AIMOverview", "LOOPOverview", "RelayOverview"}
               Select New Object() {n}
    End Function

    Private Shared Function All(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(All(x)))
    End Function

    <Theory, MemberData(NameOf(Screens))>
    Public Sub ScreenOpensLaidOutAndLabelled(name As String)
        ' FormMain sets the UI culture of Config.ini (en) on the thread that created it; the event
        ' type lookups of FormScegliSensori read the description column of that culture. CtlManageEvents
        ' passes the sensor event type its combo shows.
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en")
        Using screen As Control = If(name = "FormScegliSensori", New FormScegliSensori("Alarm 1"),
                                     CType(Activator.CreateInstance(GetType(FormMain).Assembly.GetType(name, True)), Control))
            Dim ctls = All(screen).ToList()
            Assert.NotEmpty(ctls)
            For Each c In ctls
                Assert.True(c.Width > 0 AndAlso c.Height > 0 AndAlso c.Parent.ClientRectangle.Contains(c.Bounds), name & "." & c.Name & " at " & c.Bounds.ToString())
                If TypeOf c Is Label OrElse TypeOf c Is ButtonBase OrElse TypeOf c Is GroupBox Then
                    Assert.False(String.IsNullOrEmpty(c.Text), name & "." & c.Name & " has no text")
                End If
            Next
            For Each pic In ctls.OfType(Of PictureBox)().Where(Function(p) p.Name = "uxHover" OrElse p.Name = "uxSelected")
                Assert.NotNull(pic.Image)
            Next
        End Using
    End Sub
End Class

''' <summary>
''' FormMain as the program starts it, with the administrator logged in and the first panel model
''' chosen: the state in which the program opens these screens.
''' </summary>
Public Class ProgramWithPanelModel
    Implements IDisposable

    Public ReadOnly Main As New FormMain()

    Public Sub New()
        Main.Show()
        Application.DoEvents()
        Find("TextBoxUserName").Text = "admin"
        Find("TextBoxPassword").Text = "admin123"
        ConfigJobsTests.ClosingOthers(Main, AddressOf CType(Find("ButtonLogin"), Button).PerformClick)
        CType(Find("cmbCU"), ComboBox).SelectedIndex = 1
        ConfigJobsTests.ClosingOthers(Main, AddressOf CType(Find("btnOk"), Button).PerformClick)
    End Sub

    Private Function Find(name As String) As Control
        Return Main.Controls.Find(name, True).Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub
End Class
