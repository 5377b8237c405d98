Imports System.ComponentModel
Imports System.Linq

''' <summary>
''' The configuration pages, their controls and the dialogs they open take their layout and texts
''' from their .resx. Each is created as the program creates it: the pages and the controls inside
''' them by FormMain, once an administrator has logged in and chosen a panel model; the dialogs
''' with the calls the program makes.
''' </summary>
<Collection("App start")>
Public Class ConfigPageResourcesTests
    Implements IClassFixture(Of ConfigPageResourcesTests.WorkingMain)

    ''' <summary>FormMain past its login and panel choice, as a user leaves it.</summary>
    Public Class WorkingMain
        Implements IDisposable
        Public ReadOnly Main As FormMain

        Public Sub New()
            Main = New FormMain()
            Main.Show()
            Application.DoEvents()
            Find(Main, "TextBoxUserName").Text = "admin"
            Find(Main, "TextBoxPassword").Text = "admin123"
            ConfigJobsTests.ClosingOthers(Main, AddressOf CType(Find(Main, "ButtonLogin"), Button).PerformClick)
            Dim cu = CType(Find(Main, "cmbCU"), ComboBox)
            cu.SelectedIndex = 1
            ConfigJobsTests.ClosingOthers(Main, AddressOf CType(Find(Main, "btnOk"), Button).PerformClick)
            ' A new configuration, from the toolbar.
            For Each strip In All(Main).OfType(Of ToolStrip)()
                For Each item In strip.Items.Find("NewToolStripButton", True)
                    ConfigJobsTests.ClosingOthers(Main, AddressOf item.PerformClick)
                Next
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Main.Dispose()
        End Sub
    End Class

    Private Shared Function Find(parent As Control, name As String) As Control
        Return parent.Controls.Find(name, True).Single()
    End Function

    Private Shared Iterator Function All(parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each d In All(c)
                Yield d
            Next
        Next
    End Function

    Private ReadOnly _main As FormMain

    Public Sub New(working As WorkingMain)
        _main = working.Main
    End Sub

    Public Shared ReadOnly Iterator Property Screens As IEnumerable(Of Object())
        Get
            For Each name In {"PageSystemInfo1", "PageGeneralSettings1", "PageModuli1", "PageCanali1", "PageRelay1",
                              "CtlSoglie1", "CtlAllarmi1", "CtlManageEvents", "CtlOperationMode", "CtlAllarmiPark",
                              "FormCommunication", "FormEventLog", "FormChannelOverview", "FormNewDetector", "CloneChannel", "AddModule"}
                Yield New Object() {name}
            Next
        End Get
    End Property

    Private Function Create(name As String) As Control
        Select Case name
            Case "CtlManageEvents" : Return All(_main).OfType(Of CtlManageEvents)().Single()
            Case "CtlOperationMode" : Return All(_main).OfType(Of CtlOperationMode)().Single()
            Case "CtlAllarmiPark" : Return New CtlAllarmiPark
            Case "FormCommunication" : Return New FormCommunication
            Case "FormEventLog" : Return New FormEventLog
            Case "FormChannelOverview" : Return New FormChannelOverview
            Case "FormNewDetector" : Return New FormNewDetector
            Case "CloneChannel" : Return New CloneChannel
            Case "AddModule" : Return New AddModule(True, False)
            Case Else : Return Find(_main, name)
        End Select
    End Function

    <Theory>
    <MemberData(NameOf(Screens))>
    Public Sub ScreenIsCreatedWithItsLayout(name As String)
        Dim screen = Create(name)
        Assert.True(screen.Width > 100 AndAlso screen.Height > 50, name & " " & screen.Size.ToString())
        If TypeOf screen Is Form Then Assert.NotEqual("", screen.Text)
        ' Every control keeps inside its container. Tab pages, flow panels' children and the status
        ' strip are placed by their container; the texts kept hidden are skipped; controls of
        ' their own (user controls) are screens of their own.
        Dim res As New ComponentResourceManager(screen.GetType())
        Dim walk As Action(Of Control) = Nothing
        walk = Sub(parent)
                   For Each c As Control In parent.Controls
                       If False.Equals(res.GetObject(c.Name & ".Visible")) Then Continue For
                       If Not (TypeOf c Is TabPage OrElse TypeOf parent Is FlowLayoutPanel OrElse TypeOf c Is StatusStrip) Then
                           Assert.True(c.Width > 0 AndAlso c.Height > 0 AndAlso parent.ClientRectangle.Contains(c.Bounds), name & ": " & c.Name & " " & c.Bounds.ToString())
                       End If
                       If Not TypeOf c Is UserControl Then walk(c)
                   Next
               End Sub
        walk(screen)
        If TypeOf screen Is Form Then screen.Dispose()
    End Sub
End Class
