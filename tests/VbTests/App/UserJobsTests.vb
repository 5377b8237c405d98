Imports System.IO
Imports System.Linq

''' <summary>
''' The user, permission and settings jobs, walked through FormMain as the program runs them. They
''' write the user files in ~/.config/Miroza/GALDALOR_0 and put them back afterwards; they run
''' with the start tests, alone.
''' </summary>
<Collection("App start")>
Public Class UserJobsTests

    ''' <summary>
    ''' Built from the ApplicationData special folder, so it follows the account that runs the
    ''' tests; Users.xml, newuserperm.xml and mslog.txt are read, changed and put back under it.
    ''' </summary>
    Private Shared ReadOnly UserFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Miroza", "GALDALOR_0")

    Private Shared Function Find(f As Control, name As String) As Control
        ' The search takes in nested controls. Single throws when the name matches no control or
        ' more than one, so the test fails at the lookup and never acts on the wrong control. The
        ' parameter is a Control, so dialogs and their children can be searched too.
        Return f.Controls.Find(name, True).Single()
    End Function

    Private Shared Function MenuItem(f As FormMain, name As String) As ToolStripItem
        ' Items.Find with True also searches drop-down items, so entries inside a menu are found
        ' as well as top-level ones; MenuMain is tried first.
        Dim found = CType(Find(f, "MenuMain"), ToolStrip).Items.Find(name, True)
        ' With no match in MenuMain, the first match in ToolStrip1 is taken. If neither has the
        ' name, indexing the empty array throws and the test fails.
        Return If(found.Length > 0, found(0), CType(Find(f, "ToolStrip1"), ToolStrip).Items.Find(name, True)(0))
    End Function

    ''' <summary>
    ''' Runs the action while a timer hands each other window it opens to onWindow (message boxes
    ''' are closed when onWindow is Nothing).
    ''' </summary>
    Private Shared Sub WithWindows(main As Form, action As Action, Optional onWindow As Action(Of Form) = Nothing)
        ' A Forms timer ticks on the UI thread through the message loop. While action runs, it can
        ' only tick inside a loop that action itself pumps, such as a message box or ShowDialog,
        ' which is when another window is open.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' ToList takes a copy of OpenForms first, so closing a form inside
                               ' the loop does not change the collection being enumerated.
                               For Each w As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If w IsNot main Then
                                       ' Every open form except main is handled on every tick,
                                       ' including forms that action did not open. A window can
                                       ' reach onWindow on several ticks until it closes, which is
                                       ' why callers guard with a done flag or a Nothing check.
                                       If onWindow Is Nothing Then w.Close() Else onWindow(w)
                                   End If
                               Next
                           End Sub
        t.Start()
        ' action runs synchronously, so its modal windows have been dealt with by the time it
        ' returns.
        action()
        ' The timer is stopped and disposed before returning, so it cannot tick later and close
        ' another test's windows.
        t.Stop()
        t.Dispose()
    End Sub

    ''' <summary>
    ''' The login click runs inside WithWindows, so any message box it raises, such as the refusal,
    ''' is closed.
    ''' </summary>
    Private Shared Sub LogIn(f As FormMain, user As String, password As String, chooseModel As Boolean)
        Find(f, "TextBoxUserName").Text = user
        Find(f, "TextBoxPassword").Text = password
        WithWindows(f, Sub() CType(Find(f, "ButtonLogin"), Button).PerformClick())
        ' This is the panel-model choice that follows a login. Index 1 needs at least two entries
        ' in cmbCU; with fewer, SelectedIndex throws.
        If chooseModel Then
            CType(Find(f, "cmbCU"), ComboBox).SelectedIndex = 1
            CType(Find(f, "btnOk"), Button).PerformClick()
        End If
    End Sub

    Private Shared Function StartedAs(user As String, password As String, chooseModel As Boolean) As FormMain
        Dim f As New FormMain()
        ' Show and then DoEvents let the form's load and first layout run before any control is
        ' read.
        f.Show()
        Application.DoEvents()
        LogIn(f, user, password, chooseModel)
        Return f
    End Function

    ''' <summary>Keeps the files and puts them back after the job.</summary>
    Private Shared Sub KeepingFiles(job As Action, ParamArray files As String())
        ' Every file is read before the job runs. A missing file throws here and the job never
        ' starts, and ToDictionary throws if the same path is listed twice.
        Dim kept = files.ToDictionary(Function(n) n, Function(n) File.ReadAllBytes(n))
        Try
            job()
        Finally
            For Each k In kept
                File.WriteAllBytes(k.Key, k.Value)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub AddedUserWithCategoryDefaultsLogsInWithRestrictedMenusAndLogoutHidesThem()
        Using f = StartedAs("admin", "admin123", True)
            ' The administrator has the user manager enabled, in contrast with the added user
            ' checked at the end.
            Assert.True(MenuItem(f, "UserManagerToolStripButton").Enabled)
            KeepingFiles(
                Sub()
                    Using um As New FormUserManager()
                        um.Show()
                        ' The grid's DataSource is the users DataTable, so a row added here is
                        ' what Button1 later saves.
                        Dim users = CType(CType(Find(um, "uxGrid1"), DataGridView).DataSource, DataTable)
                        Dim r = users.NewRow()
                        r("UserName") = "tom" : r("Password") = "tompw" : r("Category") = 2 : r("Name") = "Tom"
                        users.Rows.Add(r)

                        Using perm As New FormNewPermissions()
                            ' The permission form is given the user manager's own dataset, so
                            ' LoadUser can find the unsaved new row; it is set and loaded before
                            ' Show.
                            perm.UsersDataSet = CType(users.DataSet, obdelia.UserManagerDataSet)
                            perm.LoadUser("tom")
                            perm.Show()
                            ' uxSetDef fills the permissions with the defaults for the row's
                            ' category, and uxConfirm stores them.
                            CType(Find(perm, "uxSetDef"), Button).PerformClick()
                            CType(Find(perm, "uxConfirm"), Button).PerformClick()
                        End Using
                        CType(Find(um, "Button1"), Button).PerformClick()
                        ' A DialogResult of OK shows that Button1 accepted and saved the table.
                        Assert.Equal(DialogResult.OK, um.DialogResult)
                    End Using

                    WithWindows(f, Sub() MenuItem(f, "LogoutToolStripButton").PerformClick())
                    Assert.True(Find(f, "PanelLogin").Visible)
                    ' Available is False, so logging out hides these items rather than only
                    ' disabling them.
                    Assert.False(MenuItem(f, "LogoutToolStripButton").Available)
                    Assert.False(MenuItem(f, "NewToolStripButton").Available)

                    ' The user saved above logs in and chooses a model like the administrator. The
                    ' default permissions then keep user management closed while leaving New
                    ' enabled and visible again.
                    LogIn(f, "tom", "tompw", True)
                    Assert.True(f.isLoggedIn)
                    Assert.False(MenuItem(f, "UserManagerToolStripButton").Enabled)
                    Assert.False(Find(f, "LinkLabelAUM").Enabled)
                    Assert.True(MenuItem(f, "NewToolStripButton").Enabled)
                    Assert.True(MenuItem(f, "NewToolStripButton").Available)
                End Sub, Path.Combine(UserFolder, "Users.xml"), Path.Combine(UserFolder, "newuserperm.xml"))
        End Using
    End Sub

    ''' <summary>User > Manage users as the menu opens it: act on its users' table, then Save.</summary>
    Private Shared Sub ManageUsers(f As FormMain, act As Action(Of DataTable))
        ' The timer offers the open windows on every tick. done makes sure act runs only once, on
        ' the first FormUserManager, so a row is not added twice.
        Dim done As Boolean = False
        WithWindows(f, Sub() MenuItem(f, "UserManagerToolStripButton").PerformClick(),
                    Sub(w)
                        If done OrElse TypeOf w IsNot FormUserManager Then Return
                        done = True
                        act(CType(CType(Find(w, "uxGrid1"), DataGridView).DataSource, DataTable))
                        ' Button1 saves the changed table, as it does in the test above.
                        CType(Find(w, "Button1"), Button).PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub UserGetsANewPasswordAndIsDeleted()
        Using f = StartedAs("admin", "admin123", True)
            KeepingFiles(
                Sub()
                    ManageUsers(f, Sub(users)
                                       Dim r = users.NewRow()
                                       r("UserName") = "ann" : r("Password") = "annpw" : r("Category") = 3
                                       users.Rows.Add(r)
                                   End Sub)
                    ' Select returns the saved row. Indexing (0) throws if the earlier save did
                    ' not keep it.
                    ManageUsers(f, Sub(users) users.Select("UserName = 'ann'")(0)("Password") = "newpw")
                    WithWindows(f, Sub() MenuItem(f, "LogoutToolStripButton").PerformClick())
                    ' The old password is refused and the new one accepted, so the changed
                    ' password reached what the login reads. chooseModel is False, so no model
                    ' dialog is expected after either login.
                    LogIn(f, "ann", "annpw", False)
                    Assert.False(f.isLoggedIn)
                    LogIn(f, "ann", "newpw", False)
                    Assert.True(f.isLoggedIn)

                    ' Delete marks the row, and the following save drops it from the file.
                    ManageUsers(f, Sub(users) users.Select("UserName = 'ann'")(0).Delete())
                    Dim saved As New obdelia.UserManagerDataSet()
                    saved.Users.ReadXml(Path.Combine(UserFolder, "Users.xml"))
                    ' The arrays are compared element by element, so the saved file must hold
                    ' exactly one user, the administrator.
                    Assert.Equal({"admin"}, saved.Users.Select(Function(u) u.UserName).ToArray())
                End Sub, Path.Combine(UserFolder, "Users.xml"), Path.Combine(UserFolder, "newuserperm.xml"))
        End Using
    End Sub

    <Fact>
    Public Sub AccessLogListsTheLoginsAfterThePanelModelIsChosen()
        ' The communication form set to Test is expected to write the newest log row, which is
        ' checked below. FormUserLog is created after both forms, so its grid reads the file with
        ' the login and that row.
        Using f = StartedAs("admin", "admin123", True), c As New FormCommunication With {.CommunicationType = FormCommunication.CommunicationTypeEnum.Test}, log As New FormUserLog()
            log.Show()
            Dim rows = CType(CType(Find(log, "uxGrid1"), DataGridView).DataSource, DataTable).Rows.Cast(Of DataRow)
            ' Last with a predicate picks the latest accepted login and throws if there is none.
            Dim last = rows.Last(Function(r) r("event").ToString().StartsWith("Login accepted"))
            Assert.Equal("admin", last("user"))
            ' A timestamp within five minutes of now shows that the row comes from this run and
            ' not from an older entry in the file.
            Assert.InRange(DateTime.Now - CDate(last("data")), TimeSpan.Zero, TimeSpan.FromMinutes(5))
            ' A row the communication logs under the shipped administrator's name.
            last = rows.Last()
            Assert.Equal("Admin", last("user"))
            Assert.Equal("Serial-COM", last("evttype"))
            Assert.StartsWith("Communication type set to", last("event").ToString())
        End Using
        ' With no log file, the dialog says so and lists nothing.
        Dim logFile As String = Path.Combine(UserFolder, "mslog.txt")
        KeepingFiles(Sub()
                         ' The log file is deleted for the check only; KeepingFiles writes it back
                         ' afterwards.
                         File.Delete(logFile)
                         Using log As New FormUserLog()
                             ' Show runs inside WithWindows, so the message it raises about the
                             ' missing file is closed.
                             WithWindows(log, AddressOf log.Show)
                             Assert.Null(CType(Find(log, "uxGrid1"), DataGridView).DataSource)
                         End Using
                     End Sub, logFile)
    End Sub

    <Fact>
    Public Sub PortSettingsAreSavedToTheirXml()
        Using f = StartedAs("admin", "admin123", False), s As New SerialSettings()
            Dim settings As String = Path.Combine(Configuration.GetApplicationVariable("AppDataPath"), "SerialSettings.xml")
            KeepingFiles(
                Sub()
                    s.Show()
                    Dim port = CType(Find(s, "cmbSerialPort"), ComboBox)
                    ' Items.Add returns the new item's index, so COM3 is selected even when the
                    ' machine lists no ports.
                    port.SelectedIndex = port.Items.Add("COM3")
                    ' With no speed chosen, OK says the form is not complete and saves nothing.
                    CType(Find(s, "cmbSerialSpeed"), ComboBox).SelectedIndex = -1
                    ' The lambda skips FormMain, and WithWindows already skips s, so only the
                    ' incomplete-form message is closed.
                    WithWindows(s, AddressOf CType(Find(s, "btnOk"), Button).PerformClick, Sub(w) If TypeOf w IsNot FormMain Then w.Close())
                    Assert.NotEqual(DialogResult.OK, s.DialogResult)
                    CType(Find(s, "cmbSerialSpeed"), ComboBox).SelectedItem = "19200"
                    CType(Find(s, "btnOk"), Button).PerformClick()
                    Assert.Equal(DialogResult.OK, s.DialogResult)

                    Dim saved As New obdelia.SerialSettingsDataSet()
                    saved.ReadXml(settings)
                    ' Saving keeps only the port's number, so the selected COM3 is stored as "3".
                    ' BoundRate is the field name as the dataset declares it.
                    Assert.Equal("3", saved.Settings(0).PortName)
                    Assert.Equal("19200", saved.Settings(0).BoundRate)
                End Sub, settings)
        End Using
    End Sub

    <Fact>
    Public Sub PanelUsersPasswordsOfAllThreeTypesClearPasswordsMissing()
        Using f = StartedAs("admin", "admin123", True)
            MenuItem(f, "NewToolStripButton").PerformClick()
            ' A new configuration shows the label for missing panel passwords.
            Assert.True(MenuItem(f, "CPUPasswordToolStripLabel").Available)

            Dim users As DataTable = Nothing
            WithWindows(f, Sub() MenuItem(f, "CPUPasswordToolStripButton").PerformClick(),
                        Sub(w)
                            ' users is set on the first tick, so later ticks return at once and
                            ' the rows are not typed twice.
                            If users IsNot Nothing Then Return
                            Dim grid = CType(Find(w, "uxGrid"), DataGridView)
                            users = CType(grid.DataSource, DataTable)
                            Try
                                For t As Integer = 1 To 3
                                    ' The last grid row is the new-row placeholder. Typing into it
                                    ' turns it into a real row with a fresh placeholder below, so
                                    ' Count - 2 is the row just typed. On pass t = 2, "122" goes
                                    ' into column 2 and type index 1 is picked.
                                    TypeIn(grid, grid.Rows.Count - 1, 2, "12" & t)
                                    PickIn(grid, grid.Rows.Count - 2, 3, t - 1)
                                Next
                                CType(Find(w, "ButtonOk"), Button).PerformClick()
                            Finally
                                ' Close in Finally ends the modal dialog even when a step throws,
                                ' so the click that opened it returns.
                                w.Close()
                            End Try
                        End Sub)
            ' There is one row for each of the three types.
            Assert.Equal(3, users.Rows.Count)
            ' With all three types set, the missing-passwords label is hidden.
            Assert.False(MenuItem(f, "CPUPasswordToolStripLabel").Available)
        End Using
    End Sub

    <Fact>
    Public Sub AboutNamesThePanelModelAndTheUser()
        Using f = StartedAs("admin", "admin123", True)
            Dim title As String = Nothing, user As String = Nothing
            WithWindows(f, Sub() MenuItem(f, "InfoToolStripButton").PerformClick(),
                        Sub(w)
                            title = Find(w, "ApplicationTitle").Text : user = Find(w, "UserLabelInfo").Text
                            w.Close()
                        End Sub)
            ' The About title must match the main window's caption, which names the panel model.
            Assert.Equal(f.Text, title)
            Assert.Contains("Admin", user)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgramWithNoMessage()
        Using f As New FormMain()
            f.Show()
            Application.DoEvents()
            Dim messages As Integer = 0
            ' DropDownItems is indexed by the item's name; Exit sits under the File menu.
            Dim exitItem = CType(MenuItem(f, "FileToolStripMenuItem"), ToolStripMenuItem).DropDownItems("ExitToolStripMenuItem")
            WithWindows(f, Sub() exitItem.PerformClick(),
                        Sub(w)
                            ' Any window opened during Exit is counted, and the test requires the
                            ' count to stay at zero.
                            messages += 1
                            w.Close()
                        End Sub)
            Assert.Equal(0, messages)
            ' Closing a shown modeless form disposes it, so IsDisposed shows that Exit closed
            ' FormMain.
            Assert.True(f.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub SerialPasswordNeedsSixDigits()
        Using f As New FormSerialPwd()
            f.Show()
            f.Password = "12345"
            ' Five digits leave DialogResult at None, and the message raised about it is closed.
            WithWindows(f, Sub() CType(Find(f, "Button1"), Button).PerformClick())
            Assert.Equal(DialogResult.None, f.DialogResult)
            f.Password = "123456"
            CType(Find(f, "Button1"), Button).PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
    End Sub

    ''' <summary>Types into a grid cell as the user does: its editor, then leaving the cell.</summary>
    Private Shared Sub TypeIn(grid As DataGridView, row As Integer, column As Integer, text As String)
        ' Setting CurrentCell and then BeginEdit(True) opens the cell's editor with its text
        ' selected. EndEdit commits the text to the cell and the bound row.
        grid.CurrentCell = grid(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    ''' <summary>Picks an item of a combo cell's list as a click on it does.</summary>
    Private Shared Sub PickIn(grid As DataGridView, row As Integer, column As Integer, index As Integer)
        grid.CurrentCell = grid(column, row)
        grid.BeginEdit(True)
        Dim combo = CType(grid.EditingControl, ComboBox)
        combo.SelectedIndex = index
        ' Setting SelectedIndex from code does not raise SelectionChangeCommitted. The protected
        ' OnSelectionChangeCommitted is called through reflection so that handlers waiting for a
        ' user's pick run as they would after a click.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(combo, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TwoUsersAddedInTheGridKeepTheirCategoriesAndLogInWithTheirPermissions()
        Using f = StartedAs("admin", "admin123", True)
            KeepingFiles(
                Sub()
                    Dim done As Boolean = False
                    WithWindows(f, Sub() MenuItem(f, "UserManagerToolStripButton").PerformClick(),
                                Sub(w)
                                    If done OrElse TypeOf w IsNot FormUserManager Then Return
                                    done = True
                                    Dim grid = CType(Find(w, "uxGrid1"), DataGridView)
                                    Try
                                        For Each u In {"tom", "ann"}
                                            ' Column 3 is the user name and column 4 the password.
                                            ' The category pick is list index 1 for the first user
                                            ' and 2 for the second.
                                            TypeIn(grid, grid.Rows.Count - 1, 3, u)
                                            TypeIn(grid, grid.Rows.Count - 2, 4, u & "pw")
                                            PickIn(grid, grid.Rows.Count - 2, 5, If(u = "tom", 1, 2))
                                            Using perm As New FormNewPermissions()
                                                ' The permission form is given the grid's dataset so
                                                ' LoadUser finds the row typed just above.
                                                perm.UsersDataSet = CType(CType(grid.DataSource, DataTable).DataSet, obdelia.UserManagerDataSet)
                                                perm.LoadUser(u)
                                                perm.Show()
                                                CType(Find(perm, "uxSetDef"), Button).PerformClick()
                                                CType(Find(perm, "uxConfirm"), Button).PerformClick()
                                            End Using
                                        Next
                                        CType(Find(w, "Button1"), Button).PerformClick()
                                    Finally
                                        w.Close()
                                    End Try
                                End Sub)
                    For Each u In {"tom", "ann"}
                        WithWindows(f, Sub() MenuItem(f, "LogoutToolStripButton").PerformClick())
                        LogIn(f, u, u & "pw", True)
                        Assert.True(f.isLoggedIn)
                        Assert.False(MenuItem(f, "UserManagerToolStripButton").Enabled)
                        ' Only the first user may create or duplicate a configuration, and neither
                        ' user may manage users.
                        Assert.Equal(u = "tom", MenuItem(f, "NewToolStripButton").Enabled)
                        Assert.Equal(u = "tom", MenuItem(f, "ToolStripButtonDuplicate").Enabled)
                        ' The same rights on the items inside the User and File menus.
                        Assert.False(CType(MenuItem(f, "LoginToolStripMenuItem"), ToolStripMenuItem).DropDownItems("UserManagerToolStripMenuItem").Enabled)
                        ' The File menu items must carry the same rights as the matching toolbar
                        ' buttons.
                        Assert.Equal(u = "tom", CType(MenuItem(f, "FileToolStripMenuItem"), ToolStripMenuItem).DropDownItems("NewToolStripMenuItem").Enabled)
                        Assert.Equal(u = "tom", CType(MenuItem(f, "FileToolStripMenuItem"), ToolStripMenuItem).DropDownItems("DuplicateToolStripMenuItem").Enabled)
                    Next
                End Sub, Path.Combine(UserFolder, "Users.xml"), Path.Combine(UserFolder, "newuserperm.xml"))
        End Using
    End Sub

    <Fact>
    Public Sub PagesOfANewConfigurationNameBusAndRelayEventTypesInTheChosenLanguage()
        ' Config.ini is read from AppDataPath. The stored culture defaults to "en" when the entry
        ' is missing, and the thread's UI culture is kept so both can be restored.
        Dim ini As New DALRITRO.IniFile(Path.Combine(Configuration.GetApplicationVariable("AppDataPath"), "Config.ini"))
        Dim chosen As String = ini.Read("Settings", "Culture", "en"), culture = Threading.Thread.CurrentThread.CurrentUICulture
        ' What Settings > Language > Español writes for the program's next start.
        ini.Write("Settings", "Culture", "es")
        Try
            Using f = StartedAs("admin", "admin123", True)
                MenuItem(f, "NewToolStripButton").PerformClick()
                Dim bus = CType(Find(f, "IDTipoBus"), ComboBox), events = CType(Find(f, "cmbEventTypeSensor"), ComboBox)
                ' The first bus and event-type entries must appear in Spanish, so the new
                ' configuration's pages were filled in the chosen language.
                Assert.Equal("1 lazo cerrado", bus.GetItemText(bus.Items(0)))
                Assert.Equal("Alarma 1", events.GetItemText(events.Items(0)))
            End Using
        Finally
            ' The stored culture and the thread's UI culture are both restored, so later tests
            ' start in the language they had before.
            ini.Write("Settings", "Culture", chosen)
            Threading.Thread.CurrentThread.CurrentUICulture = culture
        End Try
    End Sub
End Class
