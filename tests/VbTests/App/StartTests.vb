Imports System.Linq

''' <summary>
''' The program's start path: FormMain, created as My.MyApplication creates it, over the App_Data
''' files copied beside App.exe, opens at its login panel, where only the right password gets in.
''' It runs alone: the program's globals and its message boxes would meet other tests' windows.
''' </summary>
<Collection("App start")>
Public Class StartTests

    ''' <summary>
    ''' Clicks the button and, while the click runs, closes every other window it opens (message
    ''' boxes); returns how many there were.
    ''' </summary>
    Private Shared Function ClickClosingMessages(main As Form, button As Button) As Integer
        Dim closed As Integer = 0
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f IsNot main Then closed += 1 : f.Close()
                               Next
                           End Sub
        t.Start()
        button.PerformClick()
        t.Stop()
        t.Dispose()
        Return closed
    End Function

    Private Shared Function Find(f As Form, name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub StartOpensLoginPanelAndAdministratorLogsIn()
        Using f As New FormMain()
            f.Show()
            Application.DoEvents()
            Assert.True(Find(f, "PanelLogin").Visible)
            Assert.False(Find(f, "TabControlMain").Visible)

            Find(f, "TextBoxUserName").Text = "admin"
            Find(f, "TextBoxPassword").Text = "admin123"
            ClickClosingMessages(f, CType(Find(f, "ButtonLogin"), Button))

            Assert.True(f.isLoggedIn)
            Assert.False(Find(f, "PanelLogin").Visible)
            Assert.True(Find(f, "PanelCUDetection").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Using f As New FormMain()
            f.Show()
            Application.DoEvents()
            Find(f, "TextBoxUserName").Text = "admin"
            Find(f, "TextBoxPassword").Text = "admin124"

            Assert.Equal(1, ClickClosingMessages(f, CType(Find(f, "ButtonLogin"), Button)))
            Assert.False(f.isLoggedIn)
            Assert.True(Find(f, "PanelLogin").Visible)
        End Using
    End Sub
End Class

<CollectionDefinition("App start", DisableParallelization:=True)>
Public Class AppStartCollection
End Class
